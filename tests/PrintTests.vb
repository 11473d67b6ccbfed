Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Mono's print preview needs an installed printer: README's PDF printer must be running, and
''' it writes what is printed into ~/PDF.
''' </summary>
Public Class PrintTests

    Private ReadOnly main As Global.FCP.frmMain = Global.FCP.My.Forms.frmMain

    Public Sub New()
        ' Clearing both defaults gives each test new forms, so fields and page state from an
        ' earlier test are not carried over.
        Global.FCP.My.Forms.frmTip = Nothing
        Global.FCP.My.Forms.frmTipOpt = Nothing
        main.Show()
    End Sub

    Private Function FilledOptions() As Global.FCP.frmTipOpt
        Dim opt As Global.FCP.frmTipOpt = Global.FCP.My.Forms.frmTipOpt
        ' Tests blank one of these four fields to check that the preview refuses to open.
        opt.TextBox1.Text = "Unitatea"
        opt.TextBox2.Text = "Compartimentul"
        opt.TextBox3.Text = "decembrie"
        opt.TextBox4.Text = "2026"
        Return opt
    End Function

    ''' <summary>
    ''' Renders frmTip's document as its preview does; returns the number of pages.
    ''' </summary>
    Private Function Render() As Integer
        Dim doc As PrintDocument = Global.FCP.My.Forms.frmTip.PrintDocument1
        ' The PreviewPrintController keeps the pages in memory instead of sending them to a
        ' printer, and GetPreviewPageInfo has one entry per page.
        Dim controller As New PreviewPrintController()
        doc.PrintController = controller
        doc.Print()
        Return controller.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub PreviewPaginatesTwentyTwoRowsAPageAndStartsAgainEachRender()
        FilledOptions()
        Fill(45)
        ' At 22 rows a page, 45 rows fill 22 + 22 + 1 = 3 pages. A second render must also give 3,
        ' so paging restarts at each Print, and 22 rows must fit on exactly one page.
        Assert.Equal(3, Render())
        Assert.Equal(3, Render())
        Fill(22)
        Assert.Equal(1, Render())
    End Sub

    <Fact>
    Public Sub OptionsOpenThePreviewOnlyWithEveryFieldFilledAndCloseWithIt()
        ' 25 rows need 22 + 3, that is two pages, which the status labels must report.
        Fill(25)
        Dim opt As Global.FCP.frmTipOpt = FilledOptions()
        opt.TextBox3.Text = ""
        Dim labels As String() = Nothing
        Dim seen = WhileOpen(Sub() main.TipãresteToolStripMenuItem.PerformClick(),
            Sub(f)
                Assert.Same(opt, f)
                Assert.Equal({"Eroare"}, WhileOpen(Sub() opt.Button1.PerformClick()))
                ' After the error, focus must be on the empty field.
                Assert.Same(opt.TextBox3, opt.ActiveControl)
                opt.TextBox3.Text = "decembrie"
                Assert.Equal({"Tipãreste"}, WhileOpen(Sub() opt.Button1.PerformClick(),
                    Sub(t)
                        Dim tip As Global.FCP.frmTip = t
                        Application.DoEvents()
                        tip.ToolStripButton5.PerformClick()
                        ' The expected labels show that these two clicks lead to the last page,
                        ' page 2 of 2, at 50% zoom.
                        tip.ToolStripMenuItem4.PerformClick()
                        labels = {tip.ToolStripStatusLabel1.Text, tip.ToolStripStatusLabel2.Text, tip.ToolStripStatusLabel3.Text}
                        tip.ToolStripButton7.PerformClick()
                    End Sub))
                ' Closing the preview must also dispose the options form.
                Assert.True(opt.IsDisposed)
            End Sub)
        ' The outer timer is stopped while its handler runs, so frmTip is captured only by the
        ' nested call and its caption is not listed here.
        Assert.Equal({"Informatii tipãrire"}, seen)
        Assert.Equal({"Pagina curentã: 2", "Numãr de pagini: 2", "Zoom: 50%"}, labels)
    End Sub

    <Fact>
    Public Sub LastPageOfAnEmptyListStaysOnItsOnlyPage()
        ' An empty list still renders one page, so going to the last page must stay on page 1.
        Fill(0)
        Dim opt = FilledOptions()
        ' Shown modeless, so Button1 is clicked directly and WhileOpen only has to catch frmTip.
        opt.Show()
        Dim label As String = Nothing
        WhileOpen(Sub() opt.Button1.PerformClick(),
            Sub(t)
                Dim tip As Global.FCP.frmTip = t
                Application.DoEvents()
                tip.ToolStripButton5.PerformClick()
                label = tip.ToolStripStatusLabel1.Text
                tip.ToolStripButton7.PerformClick()
            End Sub)
        Assert.Equal("Pagina curentã: 1", label)
    End Sub

    <Fact>
    Public Sub PrintWritesEveryPageLandscapeOnThePrinter()
        Fill(25)
        Dim opt = FilledOptions()
        opt.Show()
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Only a PDF written after this moment counts; the one-second margin allows for coarse
        ' file times.
        Dim started As Date = Date.Now
        WhileOpen(Sub() opt.Button1.PerformClick(),
            Sub(t)
                Dim tip As Global.FCP.frmTip = t
                ' The nested call accepts the print dialog with its AcceptButton, so the print
                ' goes on without anyone waiting at the dialog.
                WhileOpen(Sub() tip.ToolStripButton1.PerformClick(), Sub(d) d.AcceptButton.PerformClick())
                tip.ToolStripButton7.PerformClick()
            End Sub)

        Dim text As String = ""
        ' The loop polls up to 60 × 500 ms = 30 s, until the file holds the PDF end marker %%EOF
        ' and is complete.
        For i As Integer = 1 To 60
            Dim pdf = If(Directory.Exists(folder), New DirectoryInfo(folder).GetFiles("*.pdf").FirstOrDefault(Function(f) f.LastWriteTime >= started.AddSeconds(-1)), Nothing)
            If pdf IsNot Nothing Then text = IO.File.ReadAllText(pdf.FullName)
            If text.Contains("%%EOF") Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Dim pages = Regex.Matches(text, "/MediaBox\s*\[\s*0 0 (\d+) (\d+)").Cast(Of Match)().ToList()
        Assert.Equal(2, pages.Count)
        ' Each page's MediaBox must be wider than it is tall, that is landscape, and 25 rows must
        ' give two pages.
        Assert.All(pages, Sub(m) Assert.True(CInt(m.Groups(1).Value) > CInt(m.Groups(2).Value)))
    End Sub

End Class
