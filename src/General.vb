' Writes a ListView's column headers and rows to a file, either as an HTML table or as plain
' "column:value" text, and moves the selected row up or down. Both exporters walk the columns by
' index and read SubItems(j) for each one, so every item needs at least as many subitems as there
' are columns. Both exporters end with the application's four-part version and the current time.
Imports System.IO
Module General

    Public Sub ExportaHTML(ByVal sFileName As String, ByVal lvTheListView As ListView, ByVal sTitluTabel As String)
        Using SW As New StreamWriter(sFileName)
            With SW
                .WriteLine("<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">")
                .WriteLine("<html xmlns=""http://www.w3.org/1999/xhtml"">")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"" />")
                .WriteLine("<title>" & sTitluTabel & "</title>")
                .WriteLine("</head>")
                .WriteLine("")
                .WriteLine("<body>")
                .WriteLine("<table width=""100%"" border=""1"">")
                .WriteLine("  <tr bgcolor=""#CCCCCC"">")
                For j As Integer = 0 To lvTheListView.Columns.Count - 1
                    ' Header text is written as it stands, while cell text below is
                    ' entity-escaped.
                    .WriteLine("    <th scope=""col"">" & lvTheListView.Columns.Item(j).Text & "</th>")
                Next
                .WriteLine("  </tr>")
                For i As Integer = 0 To lvTheListView.Items.Count - 1
                    .WriteLine("  <tr>")
                    For j As Integer = 0 To lvTheListView.Columns.Count - 1
                        ' The ampersand is replaced first so the entities added for < and > are
                        ' not escaped a second time. For example, "a<b&c" becomes "a&lt;b&amp;c".
                        .WriteLine("    <td>" & lvTheListView.Items.Item(i).SubItems(j).Text.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;") & "</td>")
                    Next
                    .WriteLine("  </tr>")
                Next
                .WriteLine("  </table>")
                .WriteLine("<p> Tabel generat cu FCP v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision & "</p>")
                ' Now() is converted to text using the current culture's date and time format.
                .WriteLine("<p>" & Now() & "</p>")
                .WriteLine("</body>")
                .Close()
            End With
        End Using
    End Sub

    Public Sub ExportaTXT(ByVal sFileName As String, ByVal lvTheListView As ListView, ByVal sTitluTabel As String)
        Using SW As New StreamWriter(sFileName)
            With SW
                .WriteLine(sTitluTabel)
                .WriteLine("")
                For i As Integer = 0 To lvTheListView.Items.Count - 1
                    For j As Integer = 0 To lvTheListView.Columns.Count - 1
                        ' Each cell goes on its own line as header, a colon, then the value. With
                        ' columns Name and Days and an item holding "Ana" and "20", this writes
                        ' "Name:Ana" and then "Days:20", followed by a blank line from below.
                        .WriteLine(lvTheListView.Columns.Item(j).Text & ":" & lvTheListView.Items.Item(i).SubItems(j).Text)
                    Next
                    .WriteLine("")
                Next
                .WriteLine("Tabel generat cu FCP v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision)
                .WriteLine(Now())
                .Close()
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Only the texts of corresponding subitems are swapped, so the ListViewItem objects themselves
    ''' keep their positions. At least one item must be selected, and only the first selected item
    ''' is moved.
    ''' </summary>
    Public Sub MoveListViewItem(ByRef lv As ListView, ByVal moveUp As Boolean)
        With lv
            ' Get index of selected item
            Dim position As Integer = lv.SelectedItems(0).Index
            ' The swap loop uses the selected item's subitem count, so the neighbouring item must
            ' have at least that many subitems.
            If moveUp Then
                ' Already at top!
                If position = 0 Then Exit Sub

                ' Loop through sub items
                For i As Integer = 0 To lv.Items(position).SubItems.Count - 1

                    ' Temp variable
                    Dim a As String

                    ' Store a
                    a = lv.Items(position - 1).SubItems(i).Text

                    ' Change item above
                    lv.Items(position - 1).SubItems(i).Text = lv.Items(position).SubItems(i).Text

                    ' Change this item
                    lv.Items(position).SubItems(i).Text = a

                Next

                ' Select item above instead of this one
                lv.Items(position).Selected = False
                ' The selection follows the moved text, so repeated calls keep moving the same
                ' row.
                lv.Items(position - 1).Selected = True

                ' Refresh and focus
                lv.Refresh()
                ' Focus returns to the list so the moved selection is shown as active.
                lv.Focus()

            Else

                ' Already at bottom
                If position = lv.Items.Count - 1 Then Exit Sub

                ' Loop through sub items
                For i As Integer = 0 To lv.Items(position).SubItems.Count - 1

                    ' Temp variable
                    Dim a As String

                    ' Store a
                    a = lv.Items(position + 1).SubItems(i).Text

                    ' Change item below
                    lv.Items(position + 1).SubItems(i).Text = lv.Items(position).SubItems(i).Text

                    ' Change this item
                    lv.Items(position).SubItems(i).Text = a

                Next

                ' Select item below instead of this one
                lv.Items(position).Selected = False
                ' The selection follows the text downward, mirroring the upward branch.
                lv.Items(position + 1).Selected = True

                ' Refresh and focus
                lv.Refresh()
                lv.Focus()

            End If
        End With
    End Sub

End Module
