Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Public Class ExportTests
    Implements IDisposable

    Private ReadOnly main As Global.FCP.frmMain = Global.FCP.My.Forms.frmMain
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own temporary file, and
    ''' Dispose deletes it.
    ''' </summary>
    Private ReadOnly file As String = Path.GetTempFileName()

    Public Sub New()
        Fill(2)
        ' The non-ASCII letter makes the HTML test fail unless the declared charset decodes the
        ' bytes back to the same text.
        main.ListView1.Items(1).SubItems(2).Text = "Ionescu Ana-Mãria"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(file)
    End Sub

    Private Function Column(ByVal c As Integer) As String
        Return main.ListView1.Columns(c).Text
    End Function

    <Fact>
    Public Sub HtmlHasAHeaderCellPerColumnAndEachRowInItsCellsInTheDeclaredCharset()
        Global.FCP.ExportaHTML(file, main.ListView1, "Foaie colectivã de prezentã")
        Dim bytes = IO.File.ReadAllBytes(file)
        ' The charset declaration is ASCII, so reading the bytes as ASCII is enough to find it
        ' before the whole file is decoded with it.
        Dim charset = Regex.Match(Encoding.ASCII.GetString(bytes), "charset=([\w-]+)").Groups(1).Value
        Dim html = Encoding.GetEncoding(charset).GetString(bytes)

        ' Without Singleline the dot stops at line ends, so each header cell must be on its own
        ' line to match separately.
        Dim headers = Regex.Matches(html, "<th scope=""col"">(.*)</th>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
        Assert.Equal(Enumerable.Range(0, 53).Select(AddressOf Column), headers)
        Dim rows = Regex.Matches(html, "<tr>(.*?)</tr>", RegexOptions.Singleline).Cast(Of Match)().ToList()
        ' Two bare <tr> rows for two list rows means the header cells are not inside such a row.
        Assert.Equal(2, rows.Count)
        For r As Integer = 0 To 1
            Dim cells = Regex.Matches(rows(r).Value, "<td>(.*)</td>").Cast(Of Match)().Select(Function(m) m.Groups(1).Value)
            Assert.Equal(Row(r), cells)
        Next
        Assert.Contains("<title>Foaie colectivã de prezentã</title>", html)
    End Sub

    <Fact>
    Public Sub TextHasACaptionValueLinePerColumnForEachRow()
        Global.FCP.ExportaTXT(file, main.ListView1, "Foaie colectivã de prezentã")
        Dim lines = IO.File.ReadAllLines(file)

        Dim expected As New List(Of String) From {"Foaie colectivã de prezentã", ""}
        For Each item As ListViewItem In main.ListView1.Items
            expected.AddRange(Enumerable.Range(0, 53).Select(Function(c) Column(c) & ":" & item.SubItems(c).Text))
            expected.Add("")
        Next
        ' Take is needed because the file continues after the last row's blank line.
        Assert.Equal(expected, lines.Take(expected.Count))
        Assert.Equal("Tabel generat cu FCP v1.0.0.0", lines(expected.Count))
    End Sub

End Class
