Partial Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fin_DDV_prijava))
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'f5
        '
        Me.f5.Location = New System.Drawing.Point(388, 155)
        Me.f5.Name = "f5"
        Me.f5.Size = New System.Drawing.Size(290, 24)
        Me.f5.TabIndex = 101
        '
        'f4
        '
        Me.f4.Location = New System.Drawing.Point(718, 124)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(290, 24)
        Me.f4.TabIndex = 101
        '
        'f3
        '
        Me.f3.Location = New System.Drawing.Point(388, 125)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(290, 24)
        Me.f3.TabIndex = 101
        '
        'f2
        '
        Me.f2.Location = New System.Drawing.Point(718, 94)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(290, 24)
        Me.f2.TabIndex = 101
        '
        'f1
        '
        Me.f1.Location = New System.Drawing.Point(388, 95)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(290, 24)
        Me.f1.TabIndex = 101
        '
        'UltraLabel61
        '
        Appearance17.BackColor = System.Drawing.Color.Transparent
        Appearance17.TextHAlignAsString = "Right"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel61.Appearance = Appearance17
        Me.UltraLabel61.Location = New System.Drawing.Point(681, 697)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel61.TabIndex = 88
        Me.UltraLabel61.Text = "32"
        '
        'UltraLabel62
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel62.Appearance = Appearance18
        Me.UltraLabel62.Location = New System.Drawing.Point(681, 668)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel62.TabIndex = 89
        Me.UltraLabel62.Text = "31"
        '
        'UltraLabel63
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Appearance19.TextHAlignAsString = "Right"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel63.Appearance = Appearance19
        Me.UltraLabel63.Location = New System.Drawing.Point(681, 637)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel63.TabIndex = 90
        Me.UltraLabel63.Text = "30"
        '
        'UltraLabel64
        '
        Appearance20.BackColor = System.Drawing.Color.Transparent
        Appearance20.TextHAlignAsString = "Right"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = Appearance20
        Me.UltraLabel64.Location = New System.Drawing.Point(681, 607)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel64.TabIndex = 87
        Me.UltraLabel64.Text = "29"
        '
        'UltraLabel65
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel65.Appearance = Appearance21
        Me.UltraLabel65.Location = New System.Drawing.Point(681, 577)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel65.TabIndex = 84
        Me.UltraLabel65.Text = "28"
        '
        'UltraLabel66
        '
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Appearance22.TextHAlignAsString = "Right"
        Appearance22.TextVAlignAsString = "Middle"
        Me.UltraLabel66.Appearance = Appearance22
        Me.UltraLabel66.Location = New System.Drawing.Point(681, 547)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel66.TabIndex = 83
        Me.UltraLabel66.Text = "26"
        '
        'UltraLabel67
        '
        Appearance23.BackColor = System.Drawing.Color.Transparent
        Appearance23.TextHAlignAsString = "Right"
        Appearance23.TextVAlignAsString = "Middle"
        Me.UltraLabel67.Appearance = Appearance23
        Me.UltraLabel67.Location = New System.Drawing.Point(681, 517)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel67.TabIndex = 86
        Me.UltraLabel67.Text = "24"
        '
        'UltraLabel68
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Appearance24.TextHAlignAsString = "Right"
        Appearance24.TextVAlignAsString = "Middle"
        Me.UltraLabel68.Appearance = Appearance24
        Me.UltraLabel68.Location = New System.Drawing.Point(681, 487)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel68.TabIndex = 85
        Me.UltraLabel68.Text = "22"
        '
        'UltraLabel69
        '
        Appearance25.BackColor = System.Drawing.Color.Transparent
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel69.Appearance = Appearance25
        Me.UltraLabel69.Location = New System.Drawing.Point(681, 457)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel69.TabIndex = 98
        Me.UltraLabel69.Text = "20"
        '
        'UltraLabel70
        '
        Appearance31.BackColor = System.Drawing.Color.Transparent
        Appearance31.TextHAlignAsString = "Right"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel70.Appearance = Appearance31
        Me.UltraLabel70.Location = New System.Drawing.Point(681, 427)
        Me.UltraLabel70.Name = "UltraLabel70"
        Me.UltraLabel70.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel70.TabIndex = 97
        Me.UltraLabel70.Text = "19"
        '
        'UltraLabel71
        '
        Appearance32.BackColor = System.Drawing.Color.Transparent
        Appearance32.TextHAlignAsString = "Right"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel71.Appearance = Appearance32
        Me.UltraLabel71.Location = New System.Drawing.Point(681, 396)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel71.TabIndex = 99
        Me.UltraLabel71.Text = "17"
        '
        'UltraLabel72
        '
        Appearance33.BackColor = System.Drawing.Color.Transparent
        Appearance33.TextHAlignAsString = "Right"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel72.Appearance = Appearance33
        Me.UltraLabel72.Location = New System.Drawing.Point(681, 366)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel72.TabIndex = 100
        Me.UltraLabel72.Text = "15"
        '
        'UltraLabel73
        '
        Appearance34.BackColor = System.Drawing.Color.Transparent
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel73.Appearance = Appearance34
        Me.UltraLabel73.Location = New System.Drawing.Point(681, 336)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel73.TabIndex = 96
        Me.UltraLabel73.Text = "13"
        '
        'UltraLabel74
        '
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Appearance35.TextHAlignAsString = "Right"
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel74.Appearance = Appearance35
        Me.UltraLabel74.Location = New System.Drawing.Point(681, 156)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel74.TabIndex = 93
        Me.UltraLabel74.Text = "06"
        '
        'UltraLabel75
        '
        Appearance36.BackColor = System.Drawing.Color.Transparent
        Appearance36.TextHAlignAsString = "Right"
        Appearance36.TextVAlignAsString = "Middle"
        Me.UltraLabel75.Appearance = Appearance36
        Me.UltraLabel75.Location = New System.Drawing.Point(681, 126)
        Me.UltraLabel75.Name = "UltraLabel75"
        Me.UltraLabel75.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel75.TabIndex = 92
        Me.UltraLabel75.Text = "04"
        '
        'UltraLabel76
        '
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Appearance37.TextHAlignAsString = "Right"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel76.Appearance = Appearance37
        Me.UltraLabel76.Location = New System.Drawing.Point(681, 96)
        Me.UltraLabel76.Name = "UltraLabel76"
        Me.UltraLabel76.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel76.TabIndex = 95
        Me.UltraLabel76.Text = "02"
        '
        'UltraLabel77
        '
        Appearance38.BackColor = System.Drawing.Color.Transparent
        Appearance38.TextHAlignAsString = "Right"
        Appearance38.TextVAlignAsString = "Middle"
        Me.UltraLabel77.Appearance = Appearance38
        Me.UltraLabel77.Location = New System.Drawing.Point(348, 576)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel77.TabIndex = 94
        Me.UltraLabel77.Text = "27"
        '
        'UltraLabel78
        '
        Appearance39.BackColor = System.Drawing.Color.Transparent
        Appearance39.TextHAlignAsString = "Right"
        Appearance39.TextVAlignAsString = "Middle"
        Me.UltraLabel78.Appearance = Appearance39
        Me.UltraLabel78.Location = New System.Drawing.Point(348, 546)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel78.TabIndex = 71
        Me.UltraLabel78.Text = "25"
        '
        'UltraLabel83
        '
        Appearance40.BackColor = System.Drawing.Color.Transparent
        Appearance40.TextHAlignAsString = "Right"
        Appearance40.TextVAlignAsString = "Middle"
        Me.UltraLabel83.Appearance = Appearance40
        Me.UltraLabel83.Location = New System.Drawing.Point(348, 516)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel83.TabIndex = 70
        Me.UltraLabel83.Text = "23"
        '
        'UltraLabel84
        '
        Appearance41.BackColor = System.Drawing.Color.Transparent
        Appearance41.TextHAlignAsString = "Right"
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel84.Appearance = Appearance41
        Me.UltraLabel84.Location = New System.Drawing.Point(348, 486)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel84.TabIndex = 73
        Me.UltraLabel84.Text = "21"
        '
        'UltraLabel85
        '
        Appearance42.BackColor = System.Drawing.Color.Transparent
        Appearance42.TextHAlignAsString = "Right"
        Appearance42.TextVAlignAsString = "Middle"
        Me.UltraLabel85.Appearance = Appearance42
        Me.UltraLabel85.Location = New System.Drawing.Point(348, 425)
        Me.UltraLabel85.Name = "UltraLabel85"
        Me.UltraLabel85.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel85.TabIndex = 72
        Me.UltraLabel85.Text = "18"
        '
        'UltraLabel86
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.TextHAlignAsString = "Right"
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel86.Appearance = Appearance43
        Me.UltraLabel86.Location = New System.Drawing.Point(348, 395)
        Me.UltraLabel86.Name = "UltraLabel86"
        Me.UltraLabel86.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel86.TabIndex = 66
        Me.UltraLabel86.Text = "16"
        '
        'UltraLabel87
        '
        Appearance44.BackColor = System.Drawing.Color.Transparent
        Appearance44.TextHAlignAsString = "Right"
        Appearance44.TextVAlignAsString = "Middle"
        Me.UltraLabel87.Appearance = Appearance44
        Me.UltraLabel87.Location = New System.Drawing.Point(348, 305)
        Me.UltraLabel87.Name = "UltraLabel87"
        Me.UltraLabel87.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel87.TabIndex = 67
        Me.UltraLabel87.Text = "11"
        '
        'UltraLabel88
        '
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Appearance45.TextHAlignAsString = "Right"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel88.Appearance = Appearance45
        Me.UltraLabel88.Location = New System.Drawing.Point(348, 275)
        Me.UltraLabel88.Name = "UltraLabel88"
        Me.UltraLabel88.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel88.TabIndex = 69
        Me.UltraLabel88.Text = "10"
        '
        'UltraLabel89
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Appearance26.TextHAlignAsString = "Right"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = Appearance26
        Me.UltraLabel89.Location = New System.Drawing.Point(348, 245)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel89.TabIndex = 68
        Me.UltraLabel89.Text = "09"
        '
        'UltraLabel90
        '
        Appearance30.BackColor = System.Drawing.Color.Transparent
        Appearance30.TextHAlignAsString = "Right"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel90.Appearance = Appearance30
        Me.UltraLabel90.Location = New System.Drawing.Point(348, 185)
        Me.UltraLabel90.Name = "UltraLabel90"
        Me.UltraLabel90.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel90.TabIndex = 74
        Me.UltraLabel90.Text = "07"
        '
        'UltraLabel91
        '
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Appearance46.TextHAlignAsString = "Right"
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel91.Appearance = Appearance46
        Me.UltraLabel91.Location = New System.Drawing.Point(348, 215)
        Me.UltraLabel91.Name = "UltraLabel91"
        Me.UltraLabel91.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel91.TabIndex = 80
        Me.UltraLabel91.Text = "08"
        '
        'UltraLabel92
        '
        Appearance47.BackColor = System.Drawing.Color.Transparent
        Appearance47.TextHAlignAsString = "Right"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel92.Appearance = Appearance47
        Me.UltraLabel92.Location = New System.Drawing.Point(348, 155)
        Me.UltraLabel92.Name = "UltraLabel92"
        Me.UltraLabel92.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel92.TabIndex = 79
        Me.UltraLabel92.Text = "05"
        '
        'UltraLabel93
        '
        Appearance48.BackColor = System.Drawing.Color.Transparent
        Appearance48.TextHAlignAsString = "Right"
        Appearance48.TextVAlignAsString = "Middle"
        Me.UltraLabel93.Appearance = Appearance48
        Me.UltraLabel93.Location = New System.Drawing.Point(348, 94)
        Me.UltraLabel93.Name = "UltraLabel93"
        Me.UltraLabel93.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel93.TabIndex = 82
        Me.UltraLabel93.Text = "01"
        '
        'UltraLabel94
        '
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Appearance27.TextHAlignAsString = "Right"
        Appearance27.TextVAlignAsString = "Middle"
        Me.UltraLabel94.Appearance = Appearance27
        Me.UltraLabel94.Location = New System.Drawing.Point(348, 125)
        Me.UltraLabel94.Name = "UltraLabel94"
        Me.UltraLabel94.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel94.TabIndex = 81
        Me.UltraLabel94.Text = "03"
        '
        'UltraLabel95
        '
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel95.Appearance = Appearance49
        Me.UltraLabel95.Location = New System.Drawing.Point(810, 77)
        Me.UltraLabel95.Name = "UltraLabel95"
        Me.UltraLabel95.Size = New System.Drawing.Size(145, 19)
        Me.UltraLabel95.TabIndex = 76
        Me.UltraLabel95.Text = "ДДВ"
        '
        'UltraLabel96
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel96.Appearance = Appearance2
        Me.UltraLabel96.Location = New System.Drawing.Point(459, 77)
        Me.UltraLabel96.Name = "UltraLabel96"
        Me.UltraLabel96.Size = New System.Drawing.Size(145, 19)
        Me.UltraLabel96.TabIndex = 91
        Me.UltraLabel96.Text = "Основа без ДДВ"
        '
        'UltraLabel97
        '
        Appearance50.BackColor = System.Drawing.Color.Transparent
        Appearance50.TextHAlignAsString = "Right"
        Appearance50.TextVAlignAsString = "Middle"
        Me.UltraLabel97.Appearance = Appearance50
        Me.UltraLabel97.Location = New System.Drawing.Point(348, 365)
        Me.UltraLabel97.Name = "UltraLabel97"
        Me.UltraLabel97.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel97.TabIndex = 77
        Me.UltraLabel97.Text = "14"
        '
        'UltraLabel98
        '
        Appearance51.BackColor = System.Drawing.Color.Transparent
        Appearance51.TextHAlignAsString = "Right"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel98.Appearance = Appearance51
        Me.UltraLabel98.Location = New System.Drawing.Point(348, 335)
        Me.UltraLabel98.Name = "UltraLabel98"
        Me.UltraLabel98.Size = New System.Drawing.Size(31, 24)
        Me.UltraLabel98.TabIndex = 75
        Me.UltraLabel98.Text = "12"
        '
        'UltraLabel79
        '
        Me.UltraLabel79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel79.Location = New System.Drawing.Point(11, 18)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(331, 660)
        Me.UltraLabel79.TabIndex = 63
        Me.UltraLabel79.Text = resources.GetString("UltraLabel79.Text")
        '
        'UltraPanel1
        '
        '
        'UltraPanel1.ClientArea
        '
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel102)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel101)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel100)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_emri)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel104)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.lbl_edb)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.UltraLabel99)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.cmb_rok)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.cmb_Do)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.cmb_OD)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Button4)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Button3)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Button5)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Button2)
        Me.UltraPanel1.ClientArea.Controls.Add(Me.Button1)
        Me.UltraPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraPanel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraPanel1.Name = "UltraPanel1"
        Me.UltraPanel1.Size = New System.Drawing.Size(1015, 90)
        Me.UltraPanel1.TabIndex = 0
        '
        'UltraLabel102
        '
        Appearance52.TextHAlignAsString = "Right"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel102.Appearance = Appearance52
        Me.UltraLabel102.Location = New System.Drawing.Point(327, 60)
        Me.UltraLabel102.Name = "UltraLabel102"
        Me.UltraLabel102.Size = New System.Drawing.Size(74, 24)
        Me.UltraLabel102.TabIndex = 83
        Me.UltraLabel102.Text = "Рок :"
        '
        'UltraLabel101
        '
        Appearance53.TextHAlignAsString = "Right"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel101.Appearance = Appearance53
        Me.UltraLabel101.Location = New System.Drawing.Point(327, 32)
        Me.UltraLabel101.Name = "UltraLabel101"
        Me.UltraLabel101.Size = New System.Drawing.Size(74, 24)
        Me.UltraLabel101.TabIndex = 83
        Me.UltraLabel101.Text = "До:"
        '
        'UltraLabel100
        '
        Appearance54.TextHAlignAsString = "Right"
        Appearance54.TextVAlignAsString = "Middle"
        Me.UltraLabel100.Appearance = Appearance54
        Me.UltraLabel100.Location = New System.Drawing.Point(327, 3)
        Me.UltraLabel100.Name = "UltraLabel100"
        Me.UltraLabel100.Size = New System.Drawing.Size(74, 24)
        Me.UltraLabel100.TabIndex = 83
        Me.UltraLabel100.Text = "Од :"
        '
        'lbl_emri
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Top"
        Me.lbl_emri.Appearance = Appearance6
        Me.lbl_emri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_emri.Location = New System.Drawing.Point(128, 42)
        Me.lbl_emri.Name = "lbl_emri"
        Me.lbl_emri.Size = New System.Drawing.Size(215, 42)
        Me.lbl_emri.TabIndex = 83
        Me.lbl_emri.Text = "SAMPLE TRADE LTD"
        '
        'UltraLabel104
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel104.Appearance = Appearance1
        Me.UltraLabel104.Location = New System.Drawing.Point(12, 42)
        Me.UltraLabel104.Name = "UltraLabel104"
        Me.UltraLabel104.Size = New System.Drawing.Size(110, 23)
        Me.UltraLabel104.TabIndex = 83
        Me.UltraLabel104.Text = "Име на субјект :"
        '
        'lbl_edb
        '
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lbl_edb.Appearance = Appearance29
        Me.lbl_edb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_edb.Location = New System.Drawing.Point(128, 13)
        Me.lbl_edb.Name = "lbl_edb"
        Me.lbl_edb.Size = New System.Drawing.Size(215, 23)
        Me.lbl_edb.TabIndex = 83
        Me.lbl_edb.Text = "4000000000001"
        '
        'UltraLabel99
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.UltraLabel99.Appearance = Appearance28
        Me.UltraLabel99.Location = New System.Drawing.Point(12, 13)
        Me.UltraLabel99.Name = "UltraLabel99"
        Me.UltraLabel99.Size = New System.Drawing.Size(110, 23)
        Me.UltraLabel99.TabIndex = 83
        Me.UltraLabel99.Text = "ЕДБ :"
        '
        'cmb_rok
        '
        Me.cmb_rok.DateTime = New Date(2022, 12, 31, 0, 0, 0, 0)
        Me.cmb_rok.Location = New System.Drawing.Point(407, 60)
        Me.cmb_rok.Name = "cmb_rok"
        Me.cmb_rok.ReadOnly = True
        Me.cmb_rok.Size = New System.Drawing.Size(107, 24)
        Me.cmb_rok.TabIndex = 82
        Me.cmb_rok.Value = New Date(2022, 12, 31, 0, 0, 0, 0)
        '
        'cmb_Do
        '
        Me.cmb_Do.DateTime = New Date(2022, 12, 31, 0, 0, 0, 0)
        Me.cmb_Do.Location = New System.Drawing.Point(407, 32)
        Me.cmb_Do.Name = "cmb_Do"
        Me.cmb_Do.ReadOnly = True
        Me.cmb_Do.Size = New System.Drawing.Size(107, 24)
        Me.cmb_Do.TabIndex = 82
        Me.cmb_Do.Value = New Date(2022, 12, 31, 0, 0, 0, 0)
        '
        'cmb_OD
        '
        Me.cmb_OD.DateTime = New Date(2022, 1, 1, 0, 0, 0, 0)
        Me.cmb_OD.Location = New System.Drawing.Point(407, 3)
        Me.cmb_OD.Name = "cmb_OD"
        Me.cmb_OD.ReadOnly = True
        Me.cmb_OD.Size = New System.Drawing.Size(107, 24)
        Me.cmb_OD.TabIndex = 81
        Me.cmb_OD.Value = New Date(2022, 1, 1, 0, 0, 0, 0)
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.Close_24
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(867, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(142, 37)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Затвори"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.xml_40
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(705, 49)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(142, 37)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Спреми XML"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources._32_invoice
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(705, 8)
        Me.Button5.Name = "Button5"
    End Sub

End Class
