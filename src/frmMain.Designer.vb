<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AdaugãToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificãToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutãSusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutãJosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportãHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportãTXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipãresteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader46 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader52 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader51, Me.ColumnHeader52, Me.ColumnHeader53})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(0, 24)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(792, 549)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Nr. crt."
        Me.ColumnHeader1.Width = 50
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Numãr matricol"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Numele si prenumele"
        Me.ColumnHeader3.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Numãr de marcã"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Meseria sau functia"
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "1"
        Me.ColumnHeader6.Width = 30
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "2"
        Me.ColumnHeader7.Width = 30
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "3"
        Me.ColumnHeader8.Width = 30
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "4"
        Me.ColumnHeader9.Width = 30
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "5"
        Me.ColumnHeader10.Width = 30
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "6"
        Me.ColumnHeader11.Width = 30
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "7"
        Me.ColumnHeader12.Width = 30
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "8"
        Me.ColumnHeader13.Width = 30
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "9"
        Me.ColumnHeader14.Width = 30
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "10"
        Me.ColumnHeader15.Width = 30
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "11"
        Me.ColumnHeader16.Width = 30
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "12"
        Me.ColumnHeader17.Width = 30
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "13"
        Me.ColumnHeader18.Width = 30
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "14"
        Me.ColumnHeader19.Width = 30
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "15"
        Me.ColumnHeader20.Width = 30
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Total 1-15"
        Me.ColumnHeader21.Width = 80
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "16"
        Me.ColumnHeader22.Width = 30
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "17"
        Me.ColumnHeader23.Width = 30
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "18"
        Me.ColumnHeader24.Width = 30
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "19"
        Me.ColumnHeader25.Width = 30
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "20"
        Me.ColumnHeader26.Width = 30
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "21"
        Me.ColumnHeader27.Width = 30
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "22"
        Me.ColumnHeader28.Width = 30
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "23"
        Me.ColumnHeader29.Width = 30
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "24"
        Me.ColumnHeader30.Width = 30
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "25"
        Me.ColumnHeader31.Width = 30
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "26"
        Me.ColumnHeader32.Width = 30
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "27"
        Me.ColumnHeader33.Width = 30
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "28"
        Me.ColumnHeader34.Width = 30
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "29"
        Me.ColumnHeader35.Width = 30
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "30"
        Me.ColumnHeader36.Width = 30
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "31"
        Me.ColumnHeader37.Width = 30
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "Total ore lucrate"
        Me.ColumnHeader38.Width = 80
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "OS 100%"
        Me.ColumnHeader39.Width = 80
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "OS 50%"
        Me.ColumnHeader40.Width = 80
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "O noapte"
        Me.ColumnHeader41.Width = 80
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "Total ore nelucrate"
        Me.ColumnHeader42.Width = 80
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "O întrerup."
        Me.ColumnHeader43.Width = 80
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "Co"
        Me.ColumnHeader44.Width = 40
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "Bo"
        Me.ColumnHeader45.Width = 40
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "Bp"
        Me.ColumnHeader46.Width = 40
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "Am"
        Me.ColumnHeader47.Width = 40
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "M"
        Me.ColumnHeader48.Width = 40
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "I"
        Me.ColumnHeader49.Width = 40
        '
        'ColumnHeader50
        '
        Me.ColumnHeader50.Text = "O"
        Me.ColumnHeader50.Width = 40
        '
        'ColumnHeader51
        '
        Me.ColumnHeader51.Text = "N"
        Me.ColumnHeader51.Width = 40
        '
        'ColumnHeader52
        '
        Me.ColumnHeader52.Text = "Prm"
        Me.ColumnHeader52.Width = 40
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "Prb"
        Me.ColumnHeader53.Width = 40
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdaugãToolStripMenuItem, Me.ModificãToolStripMenuItem, Me.MutãSusToolStripMenuItem, Me.MutãJosToolStripMenuItem, Me.ExportãHTMLToolStripMenuItem, Me.ExportãTXTToolStripMenuItem, Me.TipãresteToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AdaugãToolStripMenuItem
        '
        Me.AdaugãToolStripMenuItem.Name = "AdaugãToolStripMenuItem"
        Me.AdaugãToolStripMenuItem.Text = "&Adaugã..."
        '
        'ModificãToolStripMenuItem
        '
        Me.ModificãToolStripMenuItem.Name = "ModificãToolStripMenuItem"
        Me.ModificãToolStripMenuItem.Text = "&Modificã..."
        '
        'MutãSusToolStripMenuItem
        '
        Me.MutãSusToolStripMenuItem.Name = "MutãSusToolStripMenuItem"
        Me.MutãSusToolStripMenuItem.Text = "Mutã &sus"
        '
        'MutãJosToolStripMenuItem
        '
        Me.MutãJosToolStripMenuItem.Name = "MutãJosToolStripMenuItem"
        Me.MutãJosToolStripMenuItem.Text = "Mutã &jos"
        '
        'ExportãHTMLToolStripMenuItem
        '
        Me.ExportãHTMLToolStripMenuItem.Name = "ExportãHTMLToolStripMenuItem"
        Me.ExportãHTMLToolStripMenuItem.Text = "Exportã &HTML..."
        '
        'ExportãTXTToolStripMenuItem
        '
        Me.ExportãTXTToolStripMenuItem.Name = "ExportãTXTToolStripMenuItem"
        Me.ExportãTXTToolStripMenuItem.Text = "Exportã T&XT..."
        '
        'TipãresteToolStripMenuItem
        '
        Me.TipãresteToolStripMenuItem.Name = "TipãresteToolStripMenuItem"
        Me.TipãresteToolStripMenuItem.Text = "&Tipãreste..."
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "html"
        Me.SaveFileDialog1.Filter = "Pagini HTML (*.html)|*.html"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.DefaultExt = "txt"
        Me.SaveFileDialog2.Filter = "Fisiere text (*.txt)|*.txt"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FCP - Foaie colectivã de prezentã"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader37 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader38 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader39 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader40 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader41 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader42 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader43 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader44 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader45 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader46 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader47 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader48 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader49 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader50 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader51 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader52 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader53 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AdaugãToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificãToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MutãSusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MutãJosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportãHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportãTXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TipãresteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
End Class
