''' <summary>
''' Lays out the rows of frmMain.ListView1 as a landscape table of 22 rows per page through
''' PrintDocument1, shows the result in PrintPreviewControl1 and sends it to a printer on request.
''' The PrintPage handler draws one page per call, with header text taken from the four text boxes
''' of frmTipOpt. It carries its position between calls in pageCount and pageTotal, and it resets
''' both after the last page, so a later pass such as Print after the preview starts again from page
''' 0. The toolbar handlers only move PrintPreviewControl1.StartPage and DisplayPage, bounded by
''' nNrOfPages. That bound is 0 until a render pass has counted the pages, so the next and last
''' buttons do nothing before then.
''' </summary>
Public Class frmTip
    ''' <summary>
    ''' pageCount is the 0-based index of the page the next PrintPage call will draw, and pageTotal
    ''' is the page count of the current render pass. A pageTotal of 0 marks a pass that has not
    ''' started, which makes PrintPage count the pages again. Both fields are set back to 0 when a
    ''' pass ends.
    ''' </summary>
    Dim pageCount As Integer = 0, pageTotal As Integer = 0
    ''' <summary>
    ''' DisplayPage is the 0-based page shown in the preview. The status label adds 1 to it, and the
    ''' navigation handlers keep it between 0 and nNrOfPages - 1.
    ''' </summary>
    Dim DisplayPage As Integer = 0
    ''' <summary>
    ''' nNrOfPages is a copy of pageTotal that PrintPage does not clear at the end of a pass, so the
    ''' navigation buttons keep their upper bound after pageTotal is reset to 0.
    ''' </summary>
    Dim nNrOfPages As Integer
    ''' <summary>
    ''' The 0-based index of a page's last row, so one less than the rows per page: the first row
    ''' is drawn apart from the loop.
    ''' </summary>
    Dim lastLine As Integer

    ''' <summary>
    ''' Closing this form also closes frmTipOpt, the form whose text boxes supply the header text
    ''' drawn on every page. Both forms therefore leave together, whether the close comes from the
    ''' close button or from the window frame.
    ''' </summary>
    Private Sub frmTip_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
        frmTipOpt.Close()
    End Sub

    ''' <summary>
    ''' Sets the preview's starting state before the first page is rendered. The zoom value and the
    ''' zoom label are kept in step, as they are in each zoom handler below.
    ''' </summary>
    Private Sub frmTip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrintPreviewControl1.Zoom = 1
        ToolStripStatusLabel3.Text = "Zoom: 100%"
        ToolStripStatusLabel1.Text = "Pagina curentã: 1"
        ' Landscape has to be set before any render pass, because the table is 1000 units wide
        ' plus a 35 margin on each side. Every coordinate in PrintPage assumes the wide side is
        ' horizontal.
        PrintDocument1.DefaultPageSettings.Landscape = True
        ' The document name is set to the page count as text, worked out with the same 22 rows per
        ' page that PrintPage uses as lastLine + 1. For example, 45 items give Ceiling(45 / 22) =
        ' 3, so the name becomes "3". If the rows per page change in PrintPage, this divisor must
        ' change with them.
        PrintDocument1.DocumentName = CInt(Math.Ceiling(frmMain.ListView1.Items.Count / 22))

    End Sub

    ''' <summary>
    ''' Splits the status strip among its three labels, each taking 205/640 of the form width. For
    ''' example, a width of 640 gives 205 each and 615 in all. A width of 800 gives 256.25, which is
    ''' narrowed to 256 on assignment to the Integer Width.
    ''' </summary>
    Private Sub frmTip_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ToolStripStatusLabel1.Width = Me.Width * 205 / 640
        ToolStripStatusLabel2.Width = Me.Width * 205 / 640
        ToolStripStatusLabel3.Width = Me.Width * 205 / 640
    End Sub

    ''' <summary>
    ''' Prints the whole document on the printer the user picks. Print-to-file, selection and page
    ''' ranges are turned off in the dialog, because PrintPage has no way to start at a chosen page.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        PrintDialog1.AllowPrintToFile = False
        PrintDialog1.AllowSelection = False
        PrintDialog1.AllowSomePages = False
        ' The dialog is bound to PrintDocument1 so that it opens with that document's current
        ' printer settings.
        PrintDialog1.Document = PrintDocument1

        If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
            ' The chosen printer settings are copied back so that Print uses the printer picked in
            ' the dialog.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Mono's preview control leaves its PreviewPrintController on the document, so without
            ' this the pages would be rendered into the preview again instead of to the printer.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController()
            ' Print runs a new pass of PrintPage from page 0. That works only because the previous
            ' pass, the preview render, reset pageCount and pageTotal on its last page.
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Jumps to the first page. DisplayPage is reset together with StartPage so that the previous
    ''' and next buttons count from the page actually shown.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        PrintPreviewControl1.StartPage = 0
        DisplayPage = 0
        ToolStripStatusLabel1.Text = "Pagina curentã: 1"
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' At page 0 the button does nothing, so DisplayPage never goes negative.
        If DisplayPage <> 0 Then
            DisplayPage = DisplayPage - 1
            PrintPreviewControl1.StartPage = DisplayPage
            ' The label shows a 1-based number. For example, DisplayPage 1 shows page 2.
            ToolStripStatusLabel1.Text = "Pagina curentã: " & DisplayPage + 1
        End If


    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' nNrOfPages is 0 until a render pass has counted the pages, and then 0 - 1 = -1 blocks
        ' any step. With 3 pages, DisplayPage stops at 2.
        If DisplayPage < nNrOfPages - 1 Then
            DisplayPage = DisplayPage + 1
            PrintPreviewControl1.StartPage = DisplayPage
            ToolStripStatusLabel1.Text = "Pagina curentã: " & DisplayPage + 1
        End If
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' Both values are 0-based, so the last page of 3 is index 2. With no page counted yet, or
        ' none for an empty list, the page shown stays the first.
        If nNrOfPages = 0 Then Exit Sub
        PrintPreviewControl1.StartPage = nNrOfPages - 1
        DisplayPage = nNrOfPages - 1
        ToolStripStatusLabel1.Text = "Pagina curentã: " & DisplayPage + 1
    End Sub

    ''' <summary>
    ''' AutoZoom lets the preview control pick the scale from its own size, so the label shows
    ''' "Auto" rather than a percentage.
    ''' </summary>
    Private Sub LãtimeaPaginiiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LãtimeaPaginiiToolStripMenuItem.Click
        PrintPreviewControl1.AutoZoom = True
        ToolStripStatusLabel3.Text = "Zoom: Auto"
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' Each fixed zoom below sets Zoom, which on the WinForms preview control also turns
        ' AutoZoom off, and writes the matching percentage to the label. For example, 4 shows as
        ' 400% and 0.25 as 25%.
        PrintPreviewControl1.Zoom = 4
        ToolStripStatusLabel3.Text = "Zoom: 400%"
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        PrintPreviewControl1.Zoom = 2
        ToolStripStatusLabel3.Text = "Zoom: 200%"
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        PrintPreviewControl1.Zoom = 1
        ToolStripStatusLabel3.Text = "Zoom: 100%"
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        PrintPreviewControl1.Zoom = 0.5
        ToolStripStatusLabel3.Text = "Zoom: 50%"
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        PrintPreviewControl1.Zoom = 0.25
        ToolStripStatusLabel3.Text = "Zoom: 25%"
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        ' Closing from the toolbar goes through frmTip_FormClosing, so frmTipOpt is closed as
        ' well.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Draws one page each time it is called and uses e.HasMorePages to ask for the next one. The
    ''' drawing order is the header block, title, legend, footer, table heading and empty grid of
    ''' lastLine + 1 rows, then the item text from frmMain.ListView1 starting at item pageCount *
    ''' 22. State between calls lives only in the fields pageCount, pageTotal and lastLine, so the
    ''' pass ends correctly only if every call runs to one of its three exits, each of which also
    ''' frees the fonts and format.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All table coordinates are offsets from this 35-unit margin. The TranslateTransform
        ' origins of the rotated labels further down are absolute values that already include 35,
        ' though, so changing xPos or yPos moves the boxes but not those labels.
        Dim xPos As Single = 35, yPos As Single = 35
        ' lineCount starts at 1, which the empty-page test further down relies on: it compares
        ' pageCount * 22 + 1 with Count + 1.
        Dim sLine As String = "", lineCount As Integer = 1

        ' Four fonts are built for each page: 14 point bold for the title, 11 point bold for the
        ' header block, 9 point for the month line and the legend, and 8 point for the footer and
        ' all table text. Each exit path disposes all of them together with format, so any new
        ' exit must do the same.
        Dim fontTitle As New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point)
        Dim fontAntet As New Font("Arial", 11, FontStyle.Bold, GraphicsUnit.Point)
        Dim font As New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point)
        Dim font1 As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point)
        Dim rectF As RectangleF
        Dim lineTop As Integer
        Dim i As Integer

        ' A pageTotal of 0 means this is the first page of a pass. Here the rows per page are
        ' fixed and the pages are counted from the current item count, so items added between
        ' passes change the count of the next pass.
        If pageTotal = 0 Then
            lastLine = 21
            ' Each page holds lastLine + 1 = 22 rows: one drawn before the fill loop and 21
            ' inside it. For example, 45 items give Ceiling(45 / 22) = 3 pages holding items 0-21,
            ' 22-43 and 44. The Double from Ceiling is narrowed to Integer on assignment.
            pageTotal = Math.Ceiling(frmMain.ListView1.Items.Count / (lastLine + 1))
            ' The count is copied to nNrOfPages for the navigation buttons, and the status label
            ' is updated. An empty list gives Ceiling(0 / 22) = 0 pages here.
            nNrOfPages = pageTotal
            ToolStripStatusLabel2.Text = "Numãr de pagini: " & pageTotal
        End If

        ' The header block occupies a 260 by 100 box in the top-left corner, from x 35 to 295.
        rectF = New RectangleF(xPos, yPos, 260, 100)
        ' NoClip lets text that is too long run past its box instead of being cut. HotkeyPrefix
        ' None makes an "&" typed into frmTipOpt print as itself rather than being treated as an
        ' underline marker. The same format object is reused for the rest of the page, and only
        ' its Alignment is switched.
        Dim format As New StringFormat(StringFormatFlags.NoClip)
        format.Alignment = StringAlignment.Near
        format.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
        ' The unit and department text from frmTipOpt go on two lines with a blank line between
        ' them, drawn in the 11 point bold font.
        e.Graphics.DrawString("Unitatea: " & frmTipOpt.TextBox1.Text & vbCrLf & vbCrLf & "Compartimentul: " & frmTipOpt.TextBox2.Text, fontAntet, Brushes.Black, rectF, format)

        format.Alignment = StringAlignment.Center
        ' The title is centred in the 350-wide band from x 295 to 645, just right of the header
        ' block.
        rectF = New RectangleF(xPos + 260, yPos + 20, 350, 40)
        e.Graphics.DrawString("Foaie colectivã de prezentã", fontTitle, Brushes.Black, rectF, format)

        ' The month line sits 40 units below the top of the title box, centred in the same band.
        rectF = New RectangleF(xPos + 260, yPos + 60, 350, 20)
        ' Month and year are taken from frmTipOpt as typed, with a space between the month and "anul".
        e.Graphics.DrawString("pe luna " & frmTipOpt.TextBox3.Text & " anul " & frmTipOpt.TextBox4.Text, font, Brushes.Black, rectF, format)

        ' The legend is drawn left-aligned in two boxes, at x 657 and at x 835. Each box holds
        ' five codes, and together they name the ten codes used as the last ten column headings of
        ' the table.
        format.Alignment = StringAlignment.Near
        rectF = New RectangleF(xPos + 622, yPos + 12, 190, 100)
        e.Graphics.DrawString("Co - concedii de odihnã" & vbCrLf & "Bo - boalã obisnuitã" & vbCrLf & "Bp - boalã profesionalã" & vbCrLf & "Am - accident de muncã" & vbCrLf & "M - maternitate", font, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 800, yPos + 12, 200, 100)
        e.Graphics.DrawString("I - învoiri si concedii fãrã retrib." & vbCrLf & "O - obligatii cetãtenesti" & vbCrLf & "N - absente nemotivate" & vbCrLf & "Prm - program redus maternitate" & vbCrLf & "Prb - program redus boalã", font, Brushes.Black, rectF, format)

        ' The page number is drawn in the bottom-right corner at y 735. pageCount is 0-based, so
        ' the second of three pages reads "Pagina 2 din 3".
        rectF = New RectangleF(xPos + 920, yPos + 700, 200, 60)
        e.Graphics.DrawString("Pagina " & pageCount + 1 & " din " & pageTotal, font1, Brushes.Black, rectF, format)

        ' A fixed note is drawn in the bottom-left corner, on the same line as the page number.
        rectF = New RectangleF(xPos, yPos + 700, 500, 60)
        e.Graphics.DrawString("Document tipãrit cu FCP - www.vendor-site.example", font1, Brushes.Black, rectF, format)

        'antet tabel
        rectF = New RectangleF(xPos, yPos + 100, 1000, 70)
        e.Graphics.FillRectangle(Brushes.LightGray, Rectangle.Truncate(rectF))
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))


        ' The first column is 16 wide, from x 35 to 51. Its label is drawn rotated:
        ' TranslateTransform moves the origin to (38, 195), 3 in from the left edge and 10 above
        ' the band bottom, and RotateTransform(-90) makes the text run upward with its lines
        ' stacking to the right, inside the cell.
        rectF = New RectangleF(xPos, yPos + 100, 16, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        e.Graphics.TranslateTransform(38, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Nr. Crt.", font1, Brushes.Black, 0, 0)
        ' ResetTransform is needed after each rotated label. Without it the next DrawRectangle or
        ' DrawString would be placed in the rotated, shifted coordinate system.
        e.Graphics.ResetTransform()

        ' The second column is 32 wide, from x 51 to 83, and its rotated two-line label starts at
        ' x 55.
        rectF = New RectangleF(xPos + 16, yPos + 100, 32, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        e.Graphics.TranslateTransform(55, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Numãr" & vbCrLf & "matricol", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        ' Labels from here on are centred in their boxes until the "din care" labels further
        ' right, which use the same centred format.
        format.Alignment = StringAlignment.Center
        rectF = New RectangleF(xPos + 48, yPos + 100, 140, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        ' The name label's box starts 30 units lower than the cell so that the single line sits
        ' near the middle of the 70-high heading cell.
        rectF = New RectangleF(xPos + 48, yPos + 130, 140, 70)
        e.Graphics.DrawString("Numele si prenumele", font1, Brushes.Black, rectF, format)

        ' The next two columns are 32 wide each, x 223 to 255 and x 255 to 287, with rotated
        ' labels starting 3 in from their left edges.
        rectF = New RectangleF(xPos + 188, yPos + 100, 32, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        e.Graphics.TranslateTransform(226, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Numãr" & vbCrLf & "de marcã", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 220, yPos + 100, 32, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        e.Graphics.TranslateTransform(258, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Meseria" & vbCrLf & "sau functia", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        ' The day band is 472 wide, made of 15 day columns of 14 (210), one "Total 1-15" column of
        ' 38, and 16 day columns of 14 (224): 210 + 38 + 224 = 472. It covers x 287 to 759 and is
        ' 20 high, and the day cells below it fill the remaining 50 of the heading.
        rectF = New RectangleF(xPos + 252, yPos + 100, 472, 20)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 252, yPos + 104, 472, 16)
        e.Graphics.DrawString("O R E   Z I L N I C", font1, Brushes.Black, rectF, format)

        ' Each day cell is 14 wide and 50 high, starting at offset 252 and stepping by 14. The
        ' number's box starts 15 below the cell top. The same offsets appear again in the grid
        ' loop and in both fill blocks, so a width change must be made in all four places.
        rectF = New RectangleF(xPos + 252, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 252, yPos + 135, 14, 30)
        e.Graphics.DrawString("1", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 266, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 266, yPos + 135, 14, 30)
        e.Graphics.DrawString("2", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 280, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 280, yPos + 135, 14, 30)
        e.Graphics.DrawString("3", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 294, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 294, yPos + 135, 14, 30)
        e.Graphics.DrawString("4", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 308, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 308, yPos + 135, 14, 30)
        e.Graphics.DrawString("5", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 322, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 322, yPos + 135, 14, 30)
        e.Graphics.DrawString("6", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 336, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 336, yPos + 135, 14, 30)
        e.Graphics.DrawString("7", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 350, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 350, yPos + 135, 14, 30)
        e.Graphics.DrawString("8", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 364, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 364, yPos + 135, 14, 30)
        e.Graphics.DrawString("9", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 378, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 378, yPos + 135, 14, 30)
        e.Graphics.DrawString("10", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 392, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 392, yPos + 135, 14, 30)
        e.Graphics.DrawString("11", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 406, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 406, yPos + 135, 14, 30)
        e.Graphics.DrawString("12", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 420, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 420, yPos + 135, 14, 30)
        e.Graphics.DrawString("13", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 434, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 434, yPos + 135, 14, 30)
        e.Graphics.DrawString("14", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 448, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 448, yPos + 135, 14, 30)
        e.Graphics.DrawString("15", font1, Brushes.Black, rectF, format)

        ' The half-month total column is 38 wide, between day 15 ending at offset 462 and day 16
        ' starting at offset 500.
        rectF = New RectangleF(xPos + 462, yPos + 120, 38, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 462, yPos + 135, 38, 30)
        e.Graphics.DrawString("Total 1-15", font1, Brushes.Black, rectF, format)

        ' Days 16 to 31 continue at offset 500 in steps of 14, so day 31 ends at offset 724, where
        ' the hours total column begins.
        rectF = New RectangleF(xPos + 500, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 500, yPos + 135, 14, 30)
        e.Graphics.DrawString("16", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 514, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 514, yPos + 135, 14, 30)
        e.Graphics.DrawString("17", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 528, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 528, yPos + 135, 14, 30)
        e.Graphics.DrawString("18", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 542, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 542, yPos + 135, 14, 30)
        e.Graphics.DrawString("19", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 556, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 556, yPos + 135, 14, 30)
        e.Graphics.DrawString("20", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 570, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 570, yPos + 135, 14, 30)
        e.Graphics.DrawString("21", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 584, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 584, yPos + 135, 14, 30)
        e.Graphics.DrawString("22", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 598, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 598, yPos + 135, 14, 30)
        e.Graphics.DrawString("23", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 612, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 612, yPos + 135, 14, 30)
        e.Graphics.DrawString("24", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 626, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 626, yPos + 135, 14, 30)
        e.Graphics.DrawString("25", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 640, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 640, yPos + 135, 14, 30)
        e.Graphics.DrawString("26", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 654, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 654, yPos + 135, 14, 30)
        e.Graphics.DrawString("27", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 668, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 668, yPos + 135, 14, 30)
        e.Graphics.DrawString("28", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 682, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 682, yPos + 135, 14, 30)
        e.Graphics.DrawString("29", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 696, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 696, yPos + 135, 14, 30)
        e.Graphics.DrawString("30", font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 710, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 710, yPos + 135, 14, 30)
        e.Graphics.DrawString("31", font1, Brushes.Black, rectF, format)

        ' The total of worked hours column is 34 wide, from offset 724 to 758, and its rotated
        ' label starts at x 763, which is 35 + 724 + 4.
        rectF = New RectangleF(xPos + 724, yPos + 100, 34, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        e.Graphics.TranslateTransform(763, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Total ore" & vbCrLf & "lucrate", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        ' "din care" spans the three 17-wide columns that follow, 3 × 17 = 51, from offset 758 to
        ' 809. Its heading sits in the top 20 of the heading and the three sub-columns fill the 50
        ' below.
        rectF = New RectangleF(xPos + 758, yPos + 100, 51, 20)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 758, yPos + 104, 51, 16)
        e.Graphics.DrawString("din care:", font1, Brushes.Black, rectF, format)
        rectF = New RectangleF(xPos + 758, yPos + 120, 17, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 758, yPos + 135, 17, 30)

        ' The rotated sub-column labels here use origins 2 in from each 17-wide cell: 795 = 35 +
        ' 758 + 2, then 812 and 829. The y of 206 starts them 11 lower than the wider labels.
        e.Graphics.TranslateTransform(795, 206)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("OS 100%", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 775, yPos + 120, 17, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 775, yPos + 135, 17, 30)

        e.Graphics.TranslateTransform(812, 206)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("OS 50%", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 792, yPos + 120, 17, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 792, yPos + 135, 17, 30)

        e.Graphics.TranslateTransform(829, 206)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("O noapte", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        ' The total of non-worked hours column is 34 wide, from offset 809 to 843, with its
        ' rotated label starting at x 848.
        rectF = New RectangleF(xPos + 809, yPos + 100, 34, 70)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        e.Graphics.TranslateTransform(848, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Total ore" & vbCrLf & "nelucrate", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        ' The second "din care" band is 157 wide: one 17-wide column plus ten 14-wide columns, 17
        ' + 10 × 14 = 157, ending at offset 1000, the right edge of the table.
        rectF = New RectangleF(xPos + 843, yPos + 100, 157, 20)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 843, yPos + 104, 157, 16)
        e.Graphics.DrawString("din care:", font1, Brushes.Black, rectF, format)

        ' The first sub-column under this band is 17 wide, from offset 843 to 860, and the ten
        ' 14-wide code columns follow it.
        rectF = New RectangleF(xPos + 843, yPos + 120, 17, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 843, yPos + 135, 17, 30)

        e.Graphics.TranslateTransform(880, 206)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("O înterup.", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 860, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 860, yPos + 135, 14, 30)

        ' The ten code columns run from offset 860 to 1000 in steps of 14. Each rotated label
        ' starts a few units in from its cell, at x 896, 911, 925 and so on, in the same order as
        ' the legend.
        e.Graphics.TranslateTransform(896, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Co", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 874, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 874, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(911, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Bo", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 888, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 888, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(925, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Bp", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 902, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 902, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(939, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Am", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 916, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 916, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(953, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("M", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 930, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 930, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(967, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("I", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 944, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 944, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(981, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("O", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 958, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 958, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(995, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("N", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 972, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 972, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(1009, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Prm", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        rectF = New RectangleF(xPos + 986, yPos + 120, 14, 50)
        e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))
        rectF = New RectangleF(xPos + 986, yPos + 135, 14, 30)

        e.Graphics.TranslateTransform(1021, 195)
        e.Graphics.RotateTransform(-90)
        e.Graphics.DrawString("Prb", font1, Brushes.Black, 0, 0)
        e.Graphics.ResetTransform()

        ' This draws lastLine + 1 = 22 row outlines, 24 high, from y 205 (yPos + 170) down.
        ' The last row spans 709 to 733, just above the footer text at 735. More rows would run
        ' into the footer.
        For i = 0 To lastLine
            lineTop = yPos + i * 24 + 170
            ' Each grid row first gets a full-width outline, then one outline for each column,
            ' with the same x offsets and widths as the heading. The lines are drawn for every row
            ' whether or not an item fills it, so a short last page still shows a complete empty
            ' grid.
            rectF = New RectangleF(xPos, lineTop, 1000, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            ' The row cells follow the heading left to right: two narrow columns, the 140-wide
            ' name column, two 32-wide columns, then the day columns.
            rectF = New RectangleF(xPos, lineTop, 16, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 16, lineTop, 32, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 48, lineTop, 140, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 188, lineTop, 32, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 220, lineTop, 32, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 252, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 266, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 280, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 294, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 308, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 322, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 336, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 350, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 364, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 378, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 392, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 406, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 420, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 434, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 448, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            ' The 38-wide half-month total cell keeps the day columns on both sides lined up with
            ' the heading above.
            rectF = New RectangleF(xPos + 462, lineTop, 38, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 500, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 514, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 528, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 542, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 556, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 570, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 584, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 598, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 612, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 626, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 640, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 654, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 668, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 682, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 696, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 710, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            ' From here the cells match the heading's two totals groups: 34, three of 17, 34, one
            ' of 17, then ten of 14 ending at offset 1000.
            rectF = New RectangleF(xPos + 724, lineTop, 34, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 758, lineTop, 17, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 775, lineTop, 17, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 792, lineTop, 17, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 809, lineTop, 34, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 843, lineTop, 17, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 860, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 874, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 888, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 902, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 916, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 930, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 944, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 958, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 972, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))

            rectF = New RectangleF(xPos + 986, lineTop, 14, 24)
            e.Graphics.DrawRectangle(Pens.Black, Rectangle.Truncate(rectF))


        Next
        ' This checks for a page with no item on it. With lineCount at 1 it matches when Count =
        ' pageCount × 22. pageCount only advances while pageCount < pageTotal, so it matches only
        ' an empty list: 0 × 22 + 1 = 0 + 1. The page keeps its heading and empty grid, and the
        ' pass ends without reading an item.
        If pageCount * (lastLine + 1) + lineCount = frmMain.ListView1.Items.Count + 1 Then
            pageCount = 0
            pageTotal = 0
            lineCount = 1
            e.HasMorePages = False
            fontTitle.Dispose() : fontAntet.Dispose() : font.Dispose() : font1.Dispose() : format.Dispose()
            Exit Sub
        End If
        'aici se completeaza tabelul
        lineTop = yPos + 170
        rectF = New RectangleF(xPos, lineTop, 16, 24)
        ' The item's Text goes in the first column and SubItems(1) to (52) go in the following
        ' columns in order. Every item is read up to SubItems(52), so each ListView item must
        ' carry at least 53 cells in all.
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 16, lineTop, 32, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(1).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 48, lineTop, 140, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(2).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 188, lineTop, 32, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(3).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 220, lineTop, 32, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(4).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 252, lineTop, 14, 24)
        ' SubItems(5) to (19) fill days 1 to 15, with the x offset stepping by 14 for each index.
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(5).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 266, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(6).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 280, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(7).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 294, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(8).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 308, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(9).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 322, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(10).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 336, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(11).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 350, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(12).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 364, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(13).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 378, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(14).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 392, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(15).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 406, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(16).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 420, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(17).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 434, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(18).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 448, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(19).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 462, lineTop, 38, 24)
        ' SubItems(20) fills the 38-wide half-month total, and SubItems(21) to (36) fill days 16
        ' to 31.
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(20).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 500, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(21).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 514, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(22).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 528, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(23).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 542, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(24).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 556, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(25).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 570, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(26).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 584, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(27).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 598, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(28).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 612, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(29).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 626, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(30).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 640, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(31).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 654, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(32).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 668, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(33).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 682, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(34).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 696, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(35).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 710, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(36).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 724, lineTop, 34, 24)
        ' SubItems(37) fills the worked-hours total, and SubItems(38) to (40) fill its three
        ' 17-wide sub-columns.
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(37).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 758, lineTop, 17, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(38).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 775, lineTop, 17, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(39).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 792, lineTop, 17, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(40).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 809, lineTop, 34, 24)
        ' SubItems(41) fills the non-worked total, SubItems(42) fills the 17-wide column after it,
        ' and SubItems(43) to (52) fill the ten code columns in legend order.
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(41).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 843, lineTop, 17, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(42).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 860, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(43).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 874, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(44).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 888, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(45).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 902, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(46).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 916, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(47).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 930, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(48).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 944, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(49).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 958, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(50).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 972, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(51).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        rectF = New RectangleF(xPos + 986, lineTop, 14, 24)
        sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1)).SubItems(52).Text
        e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)


        ' The loop fills rows 1 to lastLine, that is 21 more rows, so together with the first row
        ' a page holds 22 items. The field pageCount is not changed inside the loop, so each row's
        ' item index is pageCount × 22 + lineCount.
        For lineCount = 1 To lastLine
            ' The test runs before a row is drawn, and it matches when that row's item index
            ' equals Count, one past the last item. For example, with 45 items the third page
            ' (pageCount 2) draws item 44 as its first row, then stops at lineCount 1 because 44 +
            ' 1 = 45. The reset makes the next pass start from page 0.
            If pageCount * (lastLine + 1) + lineCount = frmMain.ListView1.Items.Count Then
                pageCount = 0
                pageTotal = 0
                lineCount = 1
                e.HasMorePages = False
                fontTitle.Dispose() : fontAntet.Dispose() : font.Dispose() : font1.Dispose() : format.Dispose()
                Exit Sub
            End If
            ' Row positions step by 24 from y 205. lineCount 21 gives 35 + 504 + 170 = 709, the
            ' last grid row, which matches the grid loop above.
            lineTop = yPos + lineCount * 24 + 170
            rectF = New RectangleF(xPos, lineTop, 16, 24)
            ' For example, on page index 1 with lineCount 5, this reads item 22 + 5 = 27.
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 16, lineTop, 32, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(1).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 48, lineTop, 140, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(2).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 188, lineTop, 32, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(3).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 220, lineTop, 32, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(4).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 252, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(5).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 266, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(6).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 280, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(7).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 294, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(8).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 308, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(9).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 322, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(10).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 336, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(11).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 350, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(12).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 364, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(13).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 378, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(14).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 392, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(15).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 406, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(16).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 420, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(17).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 434, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(18).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 448, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(19).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 462, lineTop, 38, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(20).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 500, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(21).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 514, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(22).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 528, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(23).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 542, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(24).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 556, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(25).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 570, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(26).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 584, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(27).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 598, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(28).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 612, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(29).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 626, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(30).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 640, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(31).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 654, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(32).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 668, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(33).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 682, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(34).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 696, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(35).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 710, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(36).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 724, lineTop, 34, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(37).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 758, lineTop, 17, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(38).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 775, lineTop, 17, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(39).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 792, lineTop, 17, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(40).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 809, lineTop, 34, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(41).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 843, lineTop, 17, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(42).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 860, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(43).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 874, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(44).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 888, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(45).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 902, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(46).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 916, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(47).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 930, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(48).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 944, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(49).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 958, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(50).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 972, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(51).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

            rectF = New RectangleF(xPos + 986, lineTop, 14, 24)
            sLine = frmMain.ListView1.Items(pageCount * (lastLine + 1) + lineCount).SubItems(52).Text
            e.Graphics.DrawString(sLine, font1, Brushes.Black, rectF, format)

        Next lineCount

        ' The loop completed, so all 22 rows of this page were filled, and the next call moves on
        ' to the following block of 22 items.
        pageCount = pageCount + 1

        ' More pages are requested while pages remain. For example, 44 items give pageTotal 2:
        ' after the first page pageCount is 1, so one more page is drawn. That page fills items 22
        ' to 43 without the stop test ever matching, since 22 + 21 = 43, and then pageCount 2 is
        ' not below 2, so the pass ends here.
        If pageCount < pageTotal Then
            e.HasMorePages = True
        Else
            ' The pass ends on a page that is exactly full. The counters go back to 0 so that the
            ' next pass, for example Print after the preview, recounts the pages and starts again
            ' at the first item.
            pageCount = 0
            pageTotal = 0
            lineCount = 1
            e.HasMorePages = False
        End If
        ' This is the normal exit for a full page. The fonts and the format created at the top of
        ' this call are freed here, as they are on the two early exits.
        fontTitle.Dispose() : fontAntet.Dispose() : font.Dispose() : font1.Dispose() : format.Dispose()


    End Sub

End Class
