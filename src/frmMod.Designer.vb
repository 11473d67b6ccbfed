<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(584, 39)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(27, 20)
        Me.TextBox14.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(256, 138)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 13)
        Me.Label30.TabIndex = 82
        Me.Label30.Text = "19:"
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox26.Location = New System.Drawing.Point(205, 135)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox26.TabIndex = 18
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(174, 138)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 13)
        Me.Label31.TabIndex = 80
        Me.Label31.Text = "18:"
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox27.Location = New System.Drawing.Point(123, 135)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox27.TabIndex = 17
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(92, 138)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 13)
        Me.Label32.TabIndex = 78
        Me.Label32.Text = "17:"
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox28.Location = New System.Drawing.Point(41, 135)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox28.TabIndex = 16
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 138)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(25, 13)
        Me.Label33.TabIndex = 76
        Me.Label33.Text = "16:"
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox21.Location = New System.Drawing.Point(41, 73)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox21.TabIndex = 14
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(25, 13)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "15:"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox8.Location = New System.Drawing.Point(533, 46)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox8.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(502, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 13)
        Me.Label13.TabIndex = 60
        Me.Label13.Text = "14:"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox9.Location = New System.Drawing.Point(451, 46)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox9.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(420, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 58
        Me.Label14.Text = "13:"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox10.Location = New System.Drawing.Point(369, 46)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox10.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(338, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "12:"
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox11.Location = New System.Drawing.Point(287, 46)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox11.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(256, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 54
        Me.Label16.Text = "11:"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(6, 68)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(154, 13)
        Me.Label50.TabIndex = 67
        Me.Label50.Text = "Î - Învoiri si concedii fãrã retrib.:"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(160, 91)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(27, 20)
        Me.TextBox22.TabIndex = 9
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(6, 94)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(165, 13)
        Me.Label53.TabIndex = 73
        Me.Label53.Text = "Prm - program redus maternitate:"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(218, 94)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(154, 13)
        Me.Label52.TabIndex = 75
        Me.Label52.Text = "Prb - program redus boalã:"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(100, 314)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(36, 20)
        Me.TextBox13.TabIndex = 6
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(372, 91)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(27, 20)
        Me.TextBox21.TabIndex = 10
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(483, 19)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(73, 20)
        Me.TextBox8.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(392, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Ore de noapte:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(285, 19)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(73, 20)
        Me.TextBox7.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(194, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(85, 13)
        Me.Label23.TabIndex = 37
        Me.Label23.Text = "Ore supl. 50%:"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(584, 65)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(27, 20)
        Me.TextBox17.TabIndex = 8
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(430, 68)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(154, 13)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "N - absente nemotivate:"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(372, 65)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(27, 20)
        Me.TextBox18.TabIndex = 7
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(218, 68)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(154, 13)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "O - obligatii cetatenesti:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(160, 65)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(27, 20)
        Me.TextBox19.TabIndex = 6
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(160, 13)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(27, 20)
        Me.TextBox26.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(6, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(154, 13)
        Me.Label57.TabIndex = 55
        Me.Label57.Text = "Ore de întreruperi:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(96, 19)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(73, 20)
        Me.TextBox6.TabIndex = 0
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(5, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 13)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Ore supl. 100%:"
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox25.Location = New System.Drawing.Point(287, 135)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox25.TabIndex = 19
        '
        'ComboBox41
        '
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox41.Location = New System.Drawing.Point(123, 189)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox41.TabIndex = 31
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(92, 192)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(25, 13)
        Me.Label46.TabIndex = 106
        Me.Label46.Text = "31:"
        '
        'ComboBox42
        '
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox42.Location = New System.Drawing.Point(41, 189)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox42.TabIndex = 30
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(10, 192)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(25, 13)
        Me.Label47.TabIndex = 104
        Me.Label47.Text = "30:"
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox29.Location = New System.Drawing.Point(533, 162)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox29.TabIndex = 29
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(502, 165)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(25, 13)
        Me.Label34.TabIndex = 102
        Me.Label34.Text = "29:"
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox30.Location = New System.Drawing.Point(451, 162)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox30.TabIndex = 28
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(420, 165)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(25, 13)
        Me.Label35.TabIndex = 100
        Me.Label35.Text = "28:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(71, 105)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(36, 20)
        Me.TextBox12.TabIndex = 15
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(6, 42)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(154, 13)
        Me.Label45.TabIndex = 61
        Me.Label45.Text = "Bp - boalã profesionalã:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(584, 13)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(27, 20)
        Me.TextBox10.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(430, 16)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(154, 13)
        Me.Label42.TabIndex = 59
        Me.Label42.Text = "Bo - boalã obisnuitã:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(372, 13)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(27, 20)
        Me.TextBox9.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 108)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 108
        Me.Label20.Text = "Total 1-15:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 317)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(87, 13)
        Me.Label21.TabIndex = 133
        Me.Label21.Text = "Total ore lucrate:"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(218, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(154, 13)
        Me.Label41.TabIndex = 57
        Me.Label41.Text = "Co - concedii de odihnã:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 340)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(638, 56)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Din care:"
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox31.Location = New System.Drawing.Point(369, 162)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox31.TabIndex = 27
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(338, 165)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(25, 13)
        Me.Label36.TabIndex = 98
        Me.Label36.Text = "27:"
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox32.Location = New System.Drawing.Point(287, 162)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox32.TabIndex = 26
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(256, 165)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 13)
        Me.Label37.TabIndex = 96
        Me.Label37.Text = "26:"
        '
        'ComboBox33
        '
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox33.Location = New System.Drawing.Point(205, 162)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox33.TabIndex = 25
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(174, 165)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 13)
        Me.Label38.TabIndex = 94
        Me.Label38.Text = "25:"
        '
        'ComboBox34
        '
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox34.Location = New System.Drawing.Point(123, 162)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox34.TabIndex = 24
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(92, 165)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(25, 13)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "24:"
        '
        'ComboBox35
        '
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox35.Location = New System.Drawing.Point(41, 162)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox35.TabIndex = 23
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(10, 165)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 13)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "23:"
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox22.Location = New System.Drawing.Point(533, 135)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox22.TabIndex = 22
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(502, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(25, 13)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "22:"
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox23.Location = New System.Drawing.Point(451, 135)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox23.TabIndex = 21
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(420, 138)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(25, 13)
        Me.Label28.TabIndex = 86
        Me.Label28.Text = "21:"
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox24.Location = New System.Drawing.Point(369, 135)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox24.TabIndex = 20
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(14, 406)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(99, 13)
        Me.Label25.TabIndex = 132
        Me.Label25.Text = "Total ore nelucrate:"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(372, 39)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(27, 20)
        Me.TextBox15.TabIndex = 4
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(430, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(154, 13)
        Me.Label43.TabIndex = 65
        Me.Label43.Text = "M - maternitate:"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(338, 138)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(25, 13)
        Me.Label29.TabIndex = 84
        Me.Label29.Text = "20:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(113, 403)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(36, 20)
        Me.TextBox11.TabIndex = 8
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(218, 42)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(154, 13)
        Me.Label44.TabIndex = 63
        Me.Label44.Text = "Am - accident de muncã:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox21)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.TextBox26)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 424)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(640, 121)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Din care:"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(160, 39)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(27, 20)
        Me.TextBox16.TabIndex = 3
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox12.Location = New System.Drawing.Point(205, 46)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox12.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(174, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 13)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "10:"
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox13.Location = New System.Drawing.Point(123, 46)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox13.TabIndex = 8
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(92, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "9:"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox7.Location = New System.Drawing.Point(533, 19)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox7.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(502, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "7:"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox6.Location = New System.Drawing.Point(451, 19)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox6.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(420, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "6:"
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox14.Location = New System.Drawing.Point(41, 46)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox14.TabIndex = 7
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 551)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "&Reseteazã"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(494, 551)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "&Modificã"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 49)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(25, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "8:"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox5.Location = New System.Drawing.Point(369, 19)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox5.TabIndex = 4
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(128, 58)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(190, 20)
        Me.TextBox5.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 131
        Me.Label5.Text = "Meseria sau functia:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(462, 32)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(190, 20)
        Me.TextBox4.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(346, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 130
        Me.Label4.Text = "Numãr de marcã:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(128, 32)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(190, 20)
        Me.TextBox3.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 13)
        Me.Label3.TabIndex = 129
        Me.Label3.Text = "Numele si prenumele:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(462, 6)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(190, 20)
        Me.TextBox2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(346, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 13)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "Numãr matricol:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(128, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(190, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Numãr curent:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.ComboBox41)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.ComboBox42)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.ComboBox29)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.ComboBox30)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.ComboBox31)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.ComboBox32)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.ComboBox33)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.ComboBox34)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.ComboBox35)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.ComboBox22)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.ComboBox23)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.ComboBox24)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.ComboBox25)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.ComboBox26)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.ComboBox27)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.ComboBox28)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.ComboBox21)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.ComboBox8)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ComboBox9)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.ComboBox10)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.ComboBox11)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.ComboBox12)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.ComboBox13)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.ComboBox14)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(637, 220)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ore zilnic:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(338, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 13)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "5:"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox4.Location = New System.Drawing.Point(287, 19)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox4.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(256, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "4:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox3.Location = New System.Drawing.Point(205, 19)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox3.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(174, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 13)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "3:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox2.Location = New System.Drawing.Point(123, 19)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox2.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(92, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "2:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"", "-", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})
        Me.ComboBox1.Location = New System.Drawing.Point(41, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "1:"
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(575, 551)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Î&nchide"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmMod
        '
        Me.AcceptButton = Me.Button2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(668, 584)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMod"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Modificã"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
