''' <summary>
''' Rows of known values in frmMain.ListView1.
''' </summary>
Module Rows

    ''' <summary>
    ''' Row r's value in column c: the day columns (5 to 19, 21 to 36) take an hour count from
    ''' their combos' list, the others "r1c0", "r1c1" ...
    ''' </summary>
    Function Value(ByVal r As Integer, ByVal c As Integer) As String
        If (c >= 5 AndAlso c <= 19) OrElse (c >= 21 AndAlso c <= 36) Then Return CStr((r + c) Mod 12 + 1)
        Return "r" & r & "c" & c
    End Function

    ''' <summary>
    ''' Replaces the main list's rows with count rows of Value.
    ''' </summary>
    Sub Fill(ByVal count As Integer)
        Dim list As ListView = Global.FCP.My.Forms.frmMain.ListView1
        list.Items.Clear()
        For Each r As Integer In Enumerable.Range(0, count)
            list.Items.Add(New ListViewItem(Enumerable.Range(0, 53).Select(Function(c) Value(r, c)).ToArray()))
        Next
    End Sub

    ''' <summary>
    ''' The 53 texts of the main list's row i.
    ''' </summary>
    Function Row(ByVal i As Integer) As String()
        Return Global.FCP.My.Forms.frmMain.ListView1.Items(i).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray()
    End Function

End Module
