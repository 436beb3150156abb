Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()

        Dim Appearance771 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance772 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance773 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance774 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance775 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance776 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance777 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance778 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance779 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance780 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance781 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance782 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance783 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance784 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance785 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance786 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance787 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance788 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance789 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance790 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance791 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance792 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance793 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance794 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance795 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance796 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance797 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance798 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance799 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance801 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance802 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance803 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance804 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance805 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance806 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance807 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance808 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance809 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance810 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance811 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance812 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance813 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance814 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance815 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance816 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance818 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance819 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'UltraLabel815
        '
        Me.UltraLabel815.Location = New System.Drawing.Point(784, 60)
        Me.UltraLabel815.Name = "UltraLabel815"
        Me.UltraLabel815.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel815.TabIndex = 278
        Me.UltraLabel815.Text = "725"
        '
        'UltraLabel817
        '
        Appearance771.TextHAlignAsString = "Left"
        Appearance771.TextVAlignAsString = "Middle"
        Me.UltraLabel817.Appearance = Appearance771
        Me.UltraLabel817.Location = New System.Drawing.Point(786, 242)
        Me.UltraLabel817.Name = "UltraLabel817"
        Me.UltraLabel817.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel817.TabIndex = 284
        Me.UltraLabel817.Text = "732"
        '
        'UltraLabel819
        '
        Appearance772.TextHAlignAsString = "Left"
        Appearance772.TextVAlignAsString = "Middle"
        Me.UltraLabel819.Appearance = Appearance772
        Me.UltraLabel819.Location = New System.Drawing.Point(784, 34)
        Me.UltraLabel819.Name = "UltraLabel819"
        Me.UltraLabel819.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel819.TabIndex = 282
        Me.UltraLabel819.Text = "724"
        '
        'UltraLabel821
        '
        Appearance773.TextHAlignAsString = "Left"
        Appearance773.TextVAlignAsString = "Middle"
        Me.UltraLabel821.Appearance = Appearance773
        Me.UltraLabel821.Location = New System.Drawing.Point(786, 216)
        Me.UltraLabel821.Name = "UltraLabel821"
        Me.UltraLabel821.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel821.TabIndex = 272
        Me.UltraLabel821.Text = "731"
        '
        'UltraLabel822
        '
        Appearance774.TextHAlignAsString = "Left"
        Appearance774.TextVAlignAsString = "Middle"
        Me.UltraLabel822.Appearance = Appearance774
        Me.UltraLabel822.Location = New System.Drawing.Point(784, 8)
        Me.UltraLabel822.Name = "UltraLabel822"
        Me.UltraLabel822.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel822.TabIndex = 271
        Me.UltraLabel822.Text = "723"
        '
        'UltraLabel824
        '
        Appearance775.TextHAlignAsString = "Left"
        Appearance775.TextVAlignAsString = "Middle"
        Me.UltraLabel824.Appearance = Appearance775
        Me.UltraLabel824.Location = New System.Drawing.Point(786, 190)
        Me.UltraLabel824.Name = "UltraLabel824"
        Me.UltraLabel824.Size = New System.Drawing.Size(35, 20)
        Me.UltraLabel824.TabIndex = 273
        Me.UltraLabel824.Text = "730"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel170)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel172)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel174)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel177)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel179)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel182)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel184)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel186)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel189)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel191)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel192)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel204)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel205)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel206)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel33)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel35)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel43)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel44)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel50)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel51)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel57)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel58)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel61)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel131)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel132)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel133)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel152)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel154)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel156)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel158)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel160)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel162)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel164)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel166)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel168)
        Me.UltraTabPageControl1.Controls.Add(Me.pp764)
        Me.UltraTabPageControl1.Controls.Add(Me.pp763)
        Me.UltraTabPageControl1.Controls.Add(Me.pp762)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel153)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel155)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel157)
        Me.UltraTabPageControl1.Controls.Add(Me.pp761)
        Me.UltraTabPageControl1.Controls.Add(Me.pp756)
        Me.UltraTabPageControl1.Controls.Add(Me.pp760)
        Me.UltraTabPageControl1.Controls.Add(Me.pp755)
        Me.UltraTabPageControl1.Controls.Add(Me.pp759)
        Me.UltraTabPageControl1.Controls.Add(Me.pp754)
        Me.UltraTabPageControl1.Controls.Add(Me.pp758)
        Me.UltraTabPageControl1.Controls.Add(Me.pp753)
        Me.UltraTabPageControl1.Controls.Add(Me.pp757)
        Me.UltraTabPageControl1.Controls.Add(Me.pp752)
        Me.UltraTabPageControl1.Controls.Add(Me.pp751)
        Me.UltraTabPageControl1.Controls.Add(Me.pp750)
        Me.UltraTabPageControl1.Controls.Add(Me.pp749)
        Me.UltraTabPageControl1.Controls.Add(Me.pp748)
        Me.UltraTabPageControl1.Controls.Add(Me.pp747)
        Me.UltraTabPageControl1.Controls.Add(Me.pp746)
        Me.UltraTabPageControl1.Controls.Add(Me.pp745)
        Me.UltraTabPageControl1.Controls.Add(Me.pp744)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel159)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel161)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel163)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel165)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel167)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel169)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel171)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel173)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel175)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel176)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel178)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel180)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel181)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel183)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel185)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel187)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel188)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel190)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(984, 582)
        '
        'UltraLabel170
        '
        Appearance776.TextHAlignAsString = "Left"
        Appearance776.TextVAlignAsString = "Middle"
        Me.UltraLabel170.Appearance = Appearance776
        Me.UltraLabel170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel170.Location = New System.Drawing.Point(618, 179)
        Me.UltraLabel170.Name = "UltraLabel170"
        Me.UltraLabel170.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel170.TabIndex = 472
        Me.UltraLabel170.Text = "4418xx"
        '
        'UltraLabel172
        '
        Appearance777.TextHAlignAsString = "Left"
        Appearance777.TextVAlignAsString = "Middle"
        Me.UltraLabel172.Appearance = Appearance777
        Me.UltraLabel172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel172.Location = New System.Drawing.Point(618, 152)
        Me.UltraLabel172.Name = "UltraLabel172"
        Me.UltraLabel172.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel172.TabIndex = 471
        Me.UltraLabel172.Text = "441"
        '
        'UltraLabel174
        '
        Appearance778.TextHAlignAsString = "Left"
        Appearance778.TextVAlignAsString = "Middle"
        Me.UltraLabel174.Appearance = Appearance778
        Me.UltraLabel174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel174.Location = New System.Drawing.Point(618, 125)
        Me.UltraLabel174.Name = "UltraLabel174"
        Me.UltraLabel174.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel174.TabIndex = 473
        Me.UltraLabel174.Text = "4400xx"
        '
        'UltraLabel177
        '
        Appearance779.TextHAlignAsString = "Left"
        Appearance779.TextVAlignAsString = "Middle"
        Me.UltraLabel177.Appearance = Appearance779
        Me.UltraLabel177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel177.Location = New System.Drawing.Point(618, 99)
        Me.UltraLabel177.Name = "UltraLabel177"
        Me.UltraLabel177.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel177.TabIndex = 474
        Me.UltraLabel177.Text = "440"
        '
        'UltraLabel179
        '
        Appearance780.TextHAlignAsString = "Left"
        Appearance780.TextVAlignAsString = "Middle"
        Me.UltraLabel179.Appearance = Appearance780
        Me.UltraLabel179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel179.Location = New System.Drawing.Point(618, 73)
        Me.UltraLabel179.Name = "UltraLabel179"
        Me.UltraLabel179.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel179.TabIndex = 470
        Me.UltraLabel179.Text = "4419xx"
        '
        'UltraLabel182
        '
        Appearance781.TextHAlignAsString = "Left"
        Appearance781.TextVAlignAsString = "Middle"
        Me.UltraLabel182.Appearance = Appearance781
        Me.UltraLabel182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel182.Location = New System.Drawing.Point(618, 47)
        Me.UltraLabel182.Name = "UltraLabel182"
        Me.UltraLabel182.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel182.TabIndex = 468
        Me.UltraLabel182.Text = "4224xx"
        '
        'UltraLabel184
        '
        Appearance782.TextHAlignAsString = "Left"
        Appearance782.TextVAlignAsString = "Middle"
        Me.UltraLabel184.Appearance = Appearance782
        Me.UltraLabel184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel184.Location = New System.Drawing.Point(618, 21)
        Me.UltraLabel184.Name = "UltraLabel184"
        Me.UltraLabel184.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel184.TabIndex = 469
        Me.UltraLabel184.Text = "4223xx"
        '
        'UltraLabel186
        '
        Appearance783.TextHAlignAsString = "Left"
        Appearance783.TextVAlignAsString = "Middle"
        Me.UltraLabel186.Appearance = Appearance783
        Me.UltraLabel186.Location = New System.Drawing.Point(8, 178)
        Me.UltraLabel186.Name = "UltraLabel186"
        Me.UltraLabel186.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel186.TabIndex = 467
        Me.UltraLabel186.Text = " Надоместок за сместување и исхрана на терен  (< или = АОП 217 од БУ)"
        '
        'UltraLabel189
        '
        Appearance784.TextHAlignAsString = "Left"
        Appearance784.TextVAlignAsString = "Middle"
        Me.UltraLabel189.Appearance = Appearance784
        Me.UltraLabel189.Location = New System.Drawing.Point(8, 151)
        Me.UltraLabel189.Name = "UltraLabel189"
        Me.UltraLabel189.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel189.TabIndex = 466
        Me.UltraLabel189.Text = " Надомести на трошоците на вработените и  подароци "
        '
        'UltraLabel191
        '
        Appearance785.TextHAlignAsString = "Left"
        Appearance785.TextVAlignAsString = "Middle"
        Me.UltraLabel191.Appearance = Appearance785
        Me.UltraLabel191.Location = New System.Drawing.Point(8, 124)
        Me.UltraLabel191.Name = "UltraLabel191"
        Me.UltraLabel191.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel191.TabIndex = 462
        Me.UltraLabel191.Text = " Дневници за службени патувања "
        '
        'UltraLabel192
        '
        Appearance786.TextHAlignAsString = "Left"
        Appearance786.TextVAlignAsString = "Middle"
        Me.UltraLabel192.Appearance = Appearance786
        Me.UltraLabel192.Location = New System.Drawing.Point(8, 98)
        Me.UltraLabel192.Name = "UltraLabel192"
        Me.UltraLabel192.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel192.TabIndex = 461
        Me.UltraLabel192.Text = " Дневници за службени патувања, ноќевања и патни трошоци"
        '
        'UltraLabel204
        '
        Appearance787.TextHAlignAsString = "Left"
        Appearance787.TextVAlignAsString = "Middle"
        Me.UltraLabel204.Appearance = Appearance787
        Me.UltraLabel204.Location = New System.Drawing.Point(8, 72)
        Me.UltraLabel204.Name = "UltraLabel204"
        Me.UltraLabel204.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel204.TabIndex = 464
        Me.UltraLabel204.Text = " Појачана исхрана"
        '
        'UltraLabel205
        '
        Appearance788.TextHAlignAsString = "Left"
        Appearance788.TextVAlignAsString = "Middle"
        Me.UltraLabel205.Appearance = Appearance788
        Me.UltraLabel205.Location = New System.Drawing.Point(8, 46)
        Me.UltraLabel205.Name = "UltraLabel205"
        Me.UltraLabel205.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel205.TabIndex = 465
        Me.UltraLabel205.Text = " Помошти (< или = АОП 217 од БУ)"
        '
        'UltraLabel206
        '
        Appearance789.TextHAlignAsString = "Left"
        Appearance789.TextVAlignAsString = "Middle"
        Me.UltraLabel206.Appearance = Appearance789
        Me.UltraLabel206.Location = New System.Drawing.Point(8, 20)
        Me.UltraLabel206.Name = "UltraLabel206"
        Me.UltraLabel206.Size = New System.Drawing.Size(598, 20)
        Me.UltraLabel206.TabIndex = 463
        Me.UltraLabel206.Text = " Регрес за годишен одмор"
        '
        'UltraLabel1
        '
        Appearance790.TextHAlignAsString = "Left"
        Appearance790.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance790
        Me.UltraLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(620, 540)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel1.TabIndex = 460
        Me.UltraLabel1.Text = "4473xx"
        '
        'UltraLabel6
        '
        Appearance791.TextHAlignAsString = "Left"
        Appearance791.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance791
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(618, 358)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel6.TabIndex = 459
        Me.UltraLabel6.Text = "442"
        '
        'UltraLabel14
        '
        Appearance792.TextHAlignAsString = "Left"
        Appearance792.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance792
        Me.UltraLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(620, 514)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel14.TabIndex = 451
        Me.UltraLabel14.Text = "4472xx"
        '
        'UltraLabel18
        '
        Appearance793.TextHAlignAsString = "Left"
        Appearance793.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance793
        Me.UltraLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(618, 332)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel18.TabIndex = 450
        Me.UltraLabel18.Text = "4412xx"
        '
        'UltraLabel19
        '
        Appearance794.TextHAlignAsString = "Left"
        Appearance794.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance794
        Me.UltraLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(620, 488)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel19.TabIndex = 447
        Me.UltraLabel19.Text = "4471xx"
        '
        'UltraLabel25
        '
        Appearance795.TextHAlignAsString = "Left"
        Appearance795.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance795
        Me.UltraLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel25.Location = New System.Drawing.Point(618, 306)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel25.TabIndex = 448
        Me.UltraLabel25.Text = "4413xx"
        '
        'UltraLabel33
        '
        Appearance796.TextHAlignAsString = "Left"
        Appearance796.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance796
        Me.UltraLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel33.Location = New System.Drawing.Point(620, 462)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel33.TabIndex = 456
        Me.UltraLabel33.Text = "446"
        '
        'UltraLabel34
        '
        Appearance797.TextHAlignAsString = "Left"
        Appearance797.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance797
        Me.UltraLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(618, 280)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel34.TabIndex = 457
        Me.UltraLabel34.Text = "4414xx"
        '
        'UltraLabel35
        '
        Appearance798.TextHAlignAsString = "Left"
        Appearance798.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance798
        Me.UltraLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel35.Location = New System.Drawing.Point(620, 436)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel35.TabIndex = 458
        Me.UltraLabel35.Text = "4451xx"
        '
        'UltraLabel43
        '
        Appearance799.TextHAlignAsString = "Left"
        Appearance799.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance799
        Me.UltraLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel43.Location = New System.Drawing.Point(618, 254)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel43.TabIndex = 455
        Me.UltraLabel43.Text = "4415xx"
        '
        'UltraLabel44
        '
        Appearance801.TextHAlignAsString = "Left"
        Appearance801.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance801
        Me.UltraLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel44.Location = New System.Drawing.Point(620, 410)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel44.TabIndex = 452
        Me.UltraLabel44.Text = "444"
        '
        'UltraLabel50
        '
        Appearance802.TextHAlignAsString = "Left"
        Appearance802.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = Appearance802
        Me.UltraLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel50.Location = New System.Drawing.Point(618, 228)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel50.TabIndex = 454
        Me.UltraLabel50.Text = "4416xx"
        '
        'UltraLabel51
        '
        Appearance803.TextHAlignAsString = "Left"
        Appearance803.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = Appearance803
        Me.UltraLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel51.Location = New System.Drawing.Point(620, 384)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel51.TabIndex = 453
        Me.UltraLabel51.Text = "443"
        '
        'UltraLabel57
        '
        Appearance804.TextHAlignAsString = "Left"
        Appearance804.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = Appearance804
        Me.UltraLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel57.Location = New System.Drawing.Point(618, 202)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(156, 20)
        Me.UltraLabel57.TabIndex = 449
        Me.UltraLabel57.Text = "4417xx"
        '
        'UltraLabel58
        '
        Appearance805.TextHAlignAsString = "Left"
        Appearance805.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = Appearance805
        Me.UltraLabel58.Location = New System.Drawing.Point(6, 280)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel58.TabIndex = 435
        Me.UltraLabel58.Text = " Трошоци за организиран превоз до и од работа (< или = АОП 217 од БУ)"
        '
        'UltraLabel61
        '
        Appearance806.TextHAlignAsString = "Left"
        Appearance806.TextVAlignAsString = "Middle"
        Me.UltraLabel61.Appearance = Appearance806
        Me.UltraLabel61.Location = New System.Drawing.Point(8, 514)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel61.TabIndex = 446
        Me.UltraLabel61.Text = " Придонеси кои не зависат од резултатот (< или = АОП 212 од БУ)"
        '
        'UltraLabel131
        '
        Appearance807.TextHAlignAsString = "Left"
        Appearance807.TextVAlignAsString = "Middle"
        Me.UltraLabel131.Appearance = Appearance807
        Me.UltraLabel131.Location = New System.Drawing.Point(6, 332)
        Me.UltraLabel131.Name = "UltraLabel131"
        Me.UltraLabel131.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel131.TabIndex = 445
        Me.UltraLabel131.Text = " Надомести за повремени и привремени работи  (< или = АОП 217 од БУ)"
        '
        'UltraLabel132
        '
        Appearance808.TextHAlignAsString = "Left"
        Appearance808.TextVAlignAsString = "Middle"
        Me.UltraLabel132.Appearance = Appearance808
        Me.UltraLabel132.Location = New System.Drawing.Point(8, 488)
        Me.UltraLabel132.Name = "UltraLabel132"
        Me.UltraLabel132.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel132.TabIndex = 437
        Me.UltraLabel132.Text = " Даноци кои не зависат од резултатот"
        '
        'UltraLabel133
        '
        Appearance809.TextHAlignAsString = "Left"
        Appearance809.TextVAlignAsString = "Middle"
        Me.UltraLabel133.Appearance = Appearance809
        Me.UltraLabel133.Location = New System.Drawing.Point(6, 306)
        Me.UltraLabel133.Name = "UltraLabel133"
        Me.UltraLabel133.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel133.TabIndex = 436
        Me.UltraLabel133.Text = " Надомести на име авторски хонорари (< или = АОП 217 од БУ)"
        '
        'UltraLabel152
        '
        Appearance810.TextHAlignAsString = "Left"
        Appearance810.TextVAlignAsString = "Middle"
        Me.UltraLabel152.Appearance = Appearance810
        Me.UltraLabel152.Location = New System.Drawing.Point(8, 462)
        Me.UltraLabel152.Name = "UltraLabel152"
        Me.UltraLabel152.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel152.TabIndex = 433
        Me.UltraLabel152.Text = " Надомест за банкарски услуги"
        '
        'UltraLabel154
        '
        Appearance811.TextHAlignAsString = "Left"
        Appearance811.TextVAlignAsString = "Middle"
        Me.UltraLabel154.Appearance = Appearance811
        Me.UltraLabel154.Location = New System.Drawing.Point(6, 540)
        Me.UltraLabel154.Name = "UltraLabel154"
        Me.UltraLabel154.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel154.TabIndex = 434
        Me.UltraLabel154.Text = " Членарини на здруженијата во земјата и странство "
        '
        'UltraLabel156
        '
        Appearance812.TextHAlignAsString = "Left"
        Appearance812.TextVAlignAsString = "Middle"
        Me.UltraLabel156.Appearance = Appearance812
        Me.UltraLabel156.Location = New System.Drawing.Point(8, 436)
        Me.UltraLabel156.Name = "UltraLabel156"
        Me.UltraLabel156.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel156.TabIndex = 442
        Me.UltraLabel156.Text = " Премии за осигурување на имот"
        '
        'UltraLabel158
        '
        Appearance813.TextHAlignAsString = "Left"
        Appearance813.TextVAlignAsString = "Middle"
        Me.UltraLabel158.Appearance = Appearance813
        Me.UltraLabel158.Location = New System.Drawing.Point(6, 254)
        Me.UltraLabel158.Name = "UltraLabel158"
        Me.UltraLabel158.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel158.TabIndex = 443
        Me.UltraLabel158.Text = " Трошоци за организирана исхрана во текот на работа  (< или = АОП 217 од БУ)"
        '
        'UltraLabel160
        '
        Appearance814.TextHAlignAsString = "Left"
        Appearance814.TextVAlignAsString = "Middle"
        Me.UltraLabel160.Appearance = Appearance814
        Me.UltraLabel160.Location = New System.Drawing.Point(8, 410)
        Me.UltraLabel160.Name = "UltraLabel160"
        Me.UltraLabel160.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel160.TabIndex = 444
        Me.UltraLabel160.Text = " Репрезентација"
        '
        'UltraLabel162
        '
        Appearance815.TextHAlignAsString = "Left"
        Appearance815.TextVAlignAsString = "Middle"
        Me.UltraLabel162.Appearance = Appearance815
        Me.UltraLabel162.Location = New System.Drawing.Point(6, 228)
        Me.UltraLabel162.Name = "UltraLabel162"
        Me.UltraLabel162.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel162.TabIndex = 441
        Me.UltraLabel162.Text = " Подароци на вработените"
        '
        'UltraLabel164
        '
        Appearance816.TextHAlignAsString = "Left"
        Appearance816.TextVAlignAsString = "Middle"
        Me.UltraLabel164.Appearance = Appearance816
        Me.UltraLabel164.Location = New System.Drawing.Point(8, 384)
        Me.UltraLabel164.Name = "UltraLabel164"
        Me.UltraLabel164.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel164.TabIndex = 438
        Me.UltraLabel164.Text = " Трошоци за спонзорства "
        '
        'UltraLabel166
        '
        Appearance818.TextHAlignAsString = "Left"
        Appearance818.TextVAlignAsString = "Middle"
        Me.UltraLabel166.Appearance = Appearance818
        Me.UltraLabel166.Location = New System.Drawing.Point(6, 202)
        Me.UltraLabel166.Name = "UltraLabel166"
        Me.UltraLabel166.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel166.TabIndex = 440
        Me.UltraLabel166.Text = " Надомести за одвоен живот "
        '
        'UltraLabel168
        '
        Appearance819.TextHAlignAsString = "Left"
        Appearance819.TextVAlignAsString = "Middle"
        Me.UltraLabel168.Appearance = Appearance819
        Me.UltraLabel168.Location = New System.Drawing.Point(8, 358)
        Me.UltraLabel168.Name = "UltraLabel168"
        Me.UltraLabel168.Size = New System.Drawing.Size(596, 20)
        Me.UltraLabel168.TabIndex = 439
        Me.UltraLabel168.Text = " Трошоци за надомест и други примања на надворешни членови на управен и надзорен " & _
            "одбор, одбор на директори и управители"
    End Sub
End Class
