Partial Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.UltraTabControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl5.SuspendLayout()
        Me.UltraTabPageControl29.SuspendLayout()
        CType(Me.SPD_ID4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_ID3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_ID2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_ID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_Vkup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_SHUMA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SPD_EMRI1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl33.SuspendLayout()
        Me.UltraTabPageControl31.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.UltraNumericEditor43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl24
        '
        Me.UltraTabPageControl24.Controls.Add(Me.d16)
        Me.UltraTabPageControl24.Controls.Add(Me.d15)
        Me.UltraTabPageControl24.Controls.Add(Me.d14)
        Me.UltraTabPageControl24.Controls.Add(Me.d13)
        Me.UltraTabPageControl24.Controls.Add(Me.d12)
        Me.UltraTabPageControl24.Controls.Add(Me.d11)
        Me.UltraTabPageControl24.Controls.Add(Me.d10)
        Me.UltraTabPageControl24.Controls.Add(Me.d09)
        Me.UltraTabPageControl24.Controls.Add(Me.d08)
        Me.UltraTabPageControl24.Controls.Add(Me.d07)
        Me.UltraTabPageControl24.Controls.Add(Me.d06)
        Me.UltraTabPageControl24.Controls.Add(Me.d05)
        Me.UltraTabPageControl24.Controls.Add(Me.d04)
        Me.UltraTabPageControl24.Controls.Add(Me.d03)
        Me.UltraTabPageControl24.Controls.Add(Me.d01)
        Me.UltraTabPageControl24.Controls.Add(Me.d02)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel626)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel627)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel634)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel637)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel646)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel665)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel666)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel667)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel668)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel669)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel670)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel671)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel672)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel673)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel674)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel675)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel676)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel677)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel678)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel679)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel680)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel681)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel682)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel683)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel684)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel685)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel686)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel687)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel688)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel689)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel690)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel691)
        Me.UltraTabPageControl24.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabPageControl24.Name = "UltraTabPageControl24"
        Me.UltraTabPageControl24.Size = New System.Drawing.Size(996, 567)
        '
        'd16
        '
        Me.d16.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d16.Location = New System.Drawing.Point(829, 519)
        Me.d16.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d16.Name = "d16"
        Me.d16.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d16.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d16.Size = New System.Drawing.Size(158, 21)
        Me.d16.TabIndex = 38
        '
        'd15
        '
        Me.d15.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d15.Location = New System.Drawing.Point(829, 486)
        Me.d15.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d15.Name = "d15"
        Me.d15.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d15.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d15.Size = New System.Drawing.Size(158, 21)
        Me.d15.TabIndex = 39
        '
        'd14
        '
        Me.d14.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d14.Location = New System.Drawing.Point(829, 453)
        Me.d14.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d14.Name = "d14"
        Me.d14.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d14.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d14.Size = New System.Drawing.Size(158, 21)
        Me.d14.TabIndex = 40
        '
        'd13
        '
        Me.d13.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d13.Location = New System.Drawing.Point(829, 420)
        Me.d13.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d13.Name = "d13"
        Me.d13.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d13.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d13.Size = New System.Drawing.Size(158, 21)
        Me.d13.TabIndex = 37
        '
        'd12
        '
        Me.d12.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d12.Location = New System.Drawing.Point(829, 387)
        Me.d12.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d12.Name = "d12"
        Me.d12.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d12.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d12.Size = New System.Drawing.Size(158, 21)
        Me.d12.TabIndex = 34
        '
        'd11
        '
        Me.d11.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d11.Location = New System.Drawing.Point(829, 354)
        Me.d11.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d11.Name = "d11"
        Me.d11.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d11.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d11.Size = New System.Drawing.Size(158, 21)
        Me.d11.TabIndex = 35
        '
        'd10
        '
        Me.d10.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d10.Location = New System.Drawing.Point(829, 321)
        Me.d10.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d10.Name = "d10"
        Me.d10.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d10.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d10.Size = New System.Drawing.Size(158, 21)
        Me.d10.TabIndex = 36
        '
        'd09
        '
        Me.d09.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d09.Location = New System.Drawing.Point(829, 288)
        Me.d09.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d09.Name = "d09"
        Me.d09.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d09.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d09.Size = New System.Drawing.Size(158, 21)
        Me.d09.TabIndex = 41
        '
        'd08
        '
        Me.d08.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d08.Location = New System.Drawing.Point(829, 255)
        Me.d08.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d08.Name = "d08"
        Me.d08.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d08.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d08.Size = New System.Drawing.Size(158, 21)
        Me.d08.TabIndex = 47
        '
        'd07
        '
        Me.d07.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d07.Location = New System.Drawing.Point(829, 222)
        Me.d07.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d07.Name = "d07"
        Me.d07.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d07.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d07.Size = New System.Drawing.Size(158, 21)
        Me.d07.TabIndex = 46
        '
        'd06
        '
        Me.d06.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d06.Location = New System.Drawing.Point(829, 189)
        Me.d06.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d06.Name = "d06"
        Me.d06.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d06.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d06.Size = New System.Drawing.Size(158, 21)
        Me.d06.TabIndex = 49
        '
        'd05
        '
        Me.d05.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d05.Location = New System.Drawing.Point(829, 156)
        Me.d05.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d05.Name = "d05"
        Me.d05.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d05.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d05.Size = New System.Drawing.Size(158, 21)
        Me.d05.TabIndex = 48
        '
        'd04
        '
        Me.d04.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d04.Location = New System.Drawing.Point(829, 123)
        Me.d04.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d04.Name = "d04"
        Me.d04.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d04.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d04.Size = New System.Drawing.Size(158, 21)
        Me.d04.TabIndex = 43
        '
        'd03
        '
        Me.d03.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d03.Location = New System.Drawing.Point(829, 90)
        Me.d03.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d03.Name = "d03"
        Me.d03.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d03.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d03.Size = New System.Drawing.Size(158, 21)
        Me.d03.TabIndex = 42
        '
        'd01
        '
        Me.d01.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d01.Location = New System.Drawing.Point(829, 24)
        Me.d01.MaskInput = "-nnn,nnn,nnn.nn"
        Me.d01.Name = "d01"
        Me.d01.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d01.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d01.Size = New System.Drawing.Size(158, 21)
        Me.d01.TabIndex = 45
        '
        'd02
        '
        Me.d02.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d02.Location = New System.Drawing.Point(829, 57)
        Me.d02.MaskInput = "{LOC}nnn,nnn,nnn.nn"
        Me.d02.Name = "d02"
        Me.d02.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d02.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d02.Size = New System.Drawing.Size(158, 21)
        Me.d02.TabIndex = 44
        '
        'UltraLabel626
        '
        Me.UltraLabel626.Location = New System.Drawing.Point(796, 516)
        Me.UltraLabel626.Name = "UltraLabel626"
        Me.UltraLabel626.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel626.TabIndex = 29
        Me.UltraLabel626.Text = "16"
        '
        'UltraLabel627
        '
        Me.UltraLabel627.Location = New System.Drawing.Point(11, 516)
        Me.UltraLabel627.Name = "UltraLabel627"
        Me.UltraLabel627.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel627.TabIndex = 26
        Me.UltraLabel627.Text = "14. Трошоци за донации направени во согласност со Законот за донации и спонзорст" &
    "ва во јавните дејности, над 5% од вкупниот приход остварен во година"
        '
        'UltraLabel634
        '
        Me.UltraLabel634.Location = New System.Drawing.Point(796, 483)
        Me.UltraLabel634.Name = "UltraLabel634"
        Me.UltraLabel634.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel634.TabIndex = 27
        Me.UltraLabel634.Text = "15"
        '
        'UltraLabel637
        '
        Me.UltraLabel637.Location = New System.Drawing.Point(11, 483)
        Me.UltraLabel637.Name = "UltraLabel637"
        Me.UltraLabel637.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel637.TabIndex = 32
        Me.UltraLabel637.Text = "13. Трошоци за репрезентација "
        '
        'UltraLabel646
        '
        Me.UltraLabel646.Location = New System.Drawing.Point(796, 450)
        Me.UltraLabel646.Name = "UltraLabel646"
        Me.UltraLabel646.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel646.TabIndex = 33
        Me.UltraLabel646.Text = "14"
        '
        'UltraLabel665
        '
        Me.UltraLabel665.Location = New System.Drawing.Point(11, 450)
        Me.UltraLabel665.Name = "UltraLabel665"
        Me.UltraLabel665.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel665.TabIndex = 30
        Me.UltraLabel665.Text = "12. Кусоци кои не се предизвикани од вонредни настани (кражба, пожар или други п" &
    "риродни непогоди)"
        '
        'UltraLabel666
        '
        Me.UltraLabel666.Location = New System.Drawing.Point(794, 417)
        Me.UltraLabel666.Name = "UltraLabel666"
        Me.UltraLabel666.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel666.TabIndex = 31
        Me.UltraLabel666.Text = "13"
        '
        'UltraLabel667
        '
        Me.UltraLabel667.Location = New System.Drawing.Point(9, 417)
        Me.UltraLabel667.Name = "UltraLabel667"
        Me.UltraLabel667.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel667.TabIndex = 28
        Me.UltraLabel667.Text = "11. Скриени исплати на добивки"
        '
        'UltraLabel668
        '
        Me.UltraLabel668.Location = New System.Drawing.Point(794, 384)
        Me.UltraLabel668.Name = "UltraLabel668"
        Me.UltraLabel668.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel668.TabIndex = 9
        Me.UltraLabel668.Text = "12"
        '
        'UltraLabel669
        '
        Me.UltraLabel669.Location = New System.Drawing.Point(9, 384)
        Me.UltraLabel669.Name = "UltraLabel669"
        Me.UltraLabel669.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel669.TabIndex = 8
        Me.UltraLabel669.Text = "10. Надоместоци за лица волонтери и за лица ангажирани за вршење на јавни работи" &
    " над износите утврдени со закон"
        '
        'UltraLabel670
        '
        Me.UltraLabel670.Location = New System.Drawing.Point(794, 351)
        Me.UltraLabel670.Name = "UltraLabel670"
        Me.UltraLabel670.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel670.TabIndex = 10
        Me.UltraLabel670.Text = "11"
        '
        'UltraLabel671
        '
        Me.UltraLabel671.Location = New System.Drawing.Point(9, 351)
        Me.UltraLabel671.Name = "UltraLabel671"
        Me.UltraLabel671.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel671.TabIndex = 12
        Me.UltraLabel671.Text = "9. Трошоци по основ на уплатени премии за осигурување на живот над висината утврд" &
    "ена со закон"
        '
        'UltraLabel672
        '
        Me.UltraLabel672.Location = New System.Drawing.Point(796, 318)
        Me.UltraLabel672.Name = "UltraLabel672"
        Me.UltraLabel672.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel672.TabIndex = 11
        Me.UltraLabel672.Text = "10"
        '
        'UltraLabel673
        '
        Me.UltraLabel673.Location = New System.Drawing.Point(11, 318)
        Me.UltraLabel673.Name = "UltraLabel673"
        Me.UltraLabel673.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel673.TabIndex = 7
        Me.UltraLabel673.Text = "8. Трошоци по основ на уплатени доброволни придонеси во доброволен пензиски фонд" &
    " над висината утврдена со закон"
        '
        'UltraLabel674
        '
        Me.UltraLabel674.Location = New System.Drawing.Point(796, 285)
        Me.UltraLabel674.Name = "UltraLabel674"
        Me.UltraLabel674.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel674.TabIndex = 3
        Me.UltraLabel674.Text = "09"
        '
        'UltraLabel675
        '
        Me.UltraLabel675.Location = New System.Drawing.Point(11, 285)
        Me.UltraLabel675.Name = "UltraLabel675"
        Me.UltraLabel675.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel675.TabIndex = 2
        Me.UltraLabel675.Text = "7. Трошоци по основ на месечни надоместоци на членови на органи на управување над" &
    " висината утврдена со закон"
        '
        'UltraLabel676
        '
        Me.UltraLabel676.Location = New System.Drawing.Point(796, 252)
        Me.UltraLabel676.Name = "UltraLabel676"
        Me.UltraLabel676.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel676.TabIndex = 4
        Me.UltraLabel676.Text = "08"
        '
        'UltraLabel677
        '
        Me.UltraLabel677.Location = New System.Drawing.Point(11, 252)
        Me.UltraLabel677.Name = "UltraLabel677"
        Me.UltraLabel677.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel677.TabIndex = 6
        Me.UltraLabel677.Text = "6. Трошоци за исхрана на вработените кои работат ноќно време, над износите утврде" &
    "ни со закон"
        '
        'UltraLabel678
        '
        Me.UltraLabel678.Location = New System.Drawing.Point(796, 219)
        Me.UltraLabel678.Name = "UltraLabel678"
        Me.UltraLabel678.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel678.TabIndex = 5
        Me.UltraLabel678.Text = "07"
        '
        'UltraLabel679
        '
        Me.UltraLabel679.Location = New System.Drawing.Point(11, 219)
        Me.UltraLabel679.Name = "UltraLabel679"
        Me.UltraLabel679.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel679.TabIndex = 13
        Me.UltraLabel679.Text = "5. Трошоци за хотелско сместување  во износ над 6.000 денари дневно по лице и тро" &
    "шоци за превоз на лица кои не се документирани"
        '
        'UltraLabel680
        '
        Me.UltraLabel680.Location = New System.Drawing.Point(796, 186)
        Me.UltraLabel680.Name = "UltraLabel680"
        Me.UltraLabel680.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel680.TabIndex = 21
        Me.UltraLabel680.Text = "06"
        '
        'UltraLabel681
        '
        Me.UltraLabel681.Location = New System.Drawing.Point(11, 186)
        Me.UltraLabel681.Name = "UltraLabel681"
        Me.UltraLabel681.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel681.TabIndex = 20
        Me.UltraLabel681.Text = " 4. Трошоци за организирана исхрана и превоз над износите утврдени со закон"
        '
        'UltraLabel682
        '
        Me.UltraLabel682.Location = New System.Drawing.Point(796, 153)
        Me.UltraLabel682.Name = "UltraLabel682"
        Me.UltraLabel682.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel682.TabIndex = 22
        Me.UltraLabel682.Text = "05"
        '
        'UltraLabel683
        '
        Me.UltraLabel683.Location = New System.Drawing.Point(796, 120)
        Me.UltraLabel683.Name = "UltraLabel683"
        Me.UltraLabel683.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel683.TabIndex = 24
        Me.UltraLabel683.Text = "04"
        '
        'UltraLabel684
        '
        Me.UltraLabel684.Location = New System.Drawing.Point(11, 153)
        Me.UltraLabel684.Name = "UltraLabel684"
        Me.UltraLabel684.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel684.TabIndex = 23
        Me.UltraLabel684.Text = " 3. Исплатени надоместоци на трошоци на вработените што не се утврдени со член 9 " &
    "став 1 точка 2 од ЗДД"
        '
        'UltraLabel685
        '
        Me.UltraLabel685.Location = New System.Drawing.Point(796, 87)
        Me.UltraLabel685.Name = "UltraLabel685"
        Me.UltraLabel685.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel685.TabIndex = 19
        Me.UltraLabel685.Text = "03"
        '
        'UltraLabel686
        '
        Me.UltraLabel686.Location = New System.Drawing.Point(11, 120)
        Me.UltraLabel686.Name = "UltraLabel686"
        Me.UltraLabel686.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel686.TabIndex = 15
        Me.UltraLabel686.Text = " 2. Исплатени надоместоци на трошоци и други лични примања од работен однос над у" &
    "тврдениот износ"
        '
        'UltraLabel687
        '
        Me.UltraLabel687.Location = New System.Drawing.Point(794, 54)
        Me.UltraLabel687.Name = "UltraLabel687"
        Me.UltraLabel687.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel687.TabIndex = 14
        Me.UltraLabel687.Text = "02"
        '
        'UltraLabel688
        '
        Me.UltraLabel688.Location = New System.Drawing.Point(11, 87)
        Me.UltraLabel688.Name = "UltraLabel688"
        Me.UltraLabel688.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel688.TabIndex = 16
        Me.UltraLabel688.Text = " 1. Расходи кои не се поврзани со вршење на дејноста на субјектот односно не се н" &
    "епосреден услов за извршување на дејноста и не се последица од вршењето на дејно" &
    "ста"
        '
        'UltraLabel689
        '
        Me.UltraLabel689.Location = New System.Drawing.Point(796, 24)
        Me.UltraLabel689.Name = "UltraLabel689"
        Me.UltraLabel689.Size = New System.Drawing.Size(27, 24)
        Me.UltraLabel689.TabIndex = 18
        Me.UltraLabel689.Text = "01"
        '
        'UltraLabel690
        '
        Me.UltraLabel690.Location = New System.Drawing.Point(9, 54)
        Me.UltraLabel690.Name = "UltraLabel690"
        Me.UltraLabel690.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel690.TabIndex = 17
        Me.UltraLabel690.Text = " II. Непризнаени расходи за даночни цели (збир од АОП 03 до АОП 39)"
        '
        'UltraLabel691
        '
        Me.UltraLabel691.Location = New System.Drawing.Point(11, 24)
        Me.UltraLabel691.Name = "UltraLabel691"
        Me.UltraLabel691.Size = New System.Drawing.Size(779, 24)
        Me.UltraLabel691.TabIndex = 25
        Me.UltraLabel691.Text = " I. Финансиски резултат во Биланс на успех"
        '
        'UltraTabPageControl27
        '
        Me.UltraTabPageControl27.Controls.Add(Me.d26)
        Me.UltraTabPageControl27.Controls.Add(Me.d25)
        Me.UltraTabPageControl27.Controls.Add(Me.d24)
        Me.UltraTabPageControl27.Controls.Add(Me.d23)
        Me.UltraTabPageControl27.Controls.Add(Me.d22)
        Me.UltraTabPageControl27.Controls.Add(Me.d21)
        Me.UltraTabPageControl27.Controls.Add(Me.d20)
        Me.UltraTabPageControl27.Controls.Add(Me.d19)
        Me.UltraTabPageControl27.Controls.Add(Me.d18)
        Me.UltraTabPageControl27.Controls.Add(Me.d17)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel727)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel728)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel729)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel730)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel731)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel732)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel733)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel734)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel735)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel736)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel737)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel738)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel739)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel740)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel741)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel742)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel743)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel744)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel745)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel746)
        Me.UltraTabPageControl27.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl27.Name = "UltraTabPageControl27"
        Me.UltraTabPageControl27.Size = New System.Drawing.Size(996, 567)
        '
        'd26
        '
        Me.d26.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d26.Location = New System.Drawing.Point(831, 338)
        Me.d26.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d26.Name = "d26"
        Me.d26.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d26.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d26.Size = New System.Drawing.Size(158, 21)
        Me.d26.TabIndex = 41
        '
        'd25
        '
        Me.d25.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d25.Location = New System.Drawing.Point(831, 305)
        Me.d25.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d25.Name = "d25"
        Me.d25.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d25.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d25.Size = New System.Drawing.Size(158, 21)
        Me.d25.TabIndex = 42
        '
        'd24
        '
        Me.d24.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d24.Location = New System.Drawing.Point(831, 263)
        Me.d24.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d24.Name = "d24"
        Me.d24.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d24.Size = New System.Drawing.Size(158, 21)
        Me.d24.TabIndex = 40
        '
        'd23
        '
        Me.d23.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d23.Location = New System.Drawing.Point(831, 230)
        Me.d23.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d23.Name = "d23"
        Me.d23.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d23.Size = New System.Drawing.Size(158, 21)
        Me.d23.TabIndex = 38
        '
        'd22
        '
        Me.d22.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d22.Location = New System.Drawing.Point(831, 197)
        Me.d22.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d22.Name = "d22"
        Me.d22.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d22.Size = New System.Drawing.Size(158, 21)
        Me.d22.TabIndex = 39
        '
        'd21
        '
        Me.d21.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d21.Location = New System.Drawing.Point(831, 164)
        Me.d21.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d21.Name = "d21"
        Me.d21.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d21.Size = New System.Drawing.Size(158, 21)
        Me.d21.TabIndex = 46
        '
        'd20
        '
        Me.d20.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d20.Location = New System.Drawing.Point(831, 131)
        Me.d20.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d20.Name = "d20"
        Me.d20.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d20.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d20.Size = New System.Drawing.Size(158, 21)
        Me.d20.TabIndex = 47
        '
        'd19
        '
        Me.d19.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d19.Location = New System.Drawing.Point(831, 89)
        Me.d19.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d19.Name = "d19"
        Me.d19.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d19.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d19.Size = New System.Drawing.Size(158, 21)
        Me.d19.TabIndex = 45
        '
        'd18
        '
        Me.d18.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d18.Location = New System.Drawing.Point(831, 56)
        Me.d18.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d18.Name = "d18"
        Me.d18.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d18.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d18.Size = New System.Drawing.Size(158, 21)
        Me.d18.TabIndex = 43
        '
        'd17
        '
        Me.d17.DisplayStyle = CType(9, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.d17.Location = New System.Drawing.Point(831, 23)
        Me.d17.MaskInput = "nnn,nnn,nnn,nnn"
        Me.d17.Name = "d17"
        Me.d17.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.d17.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.d17.Size = New System.Drawing.Size(158, 21)
        Me.d17.TabIndex = 44
        '
        'UltraLabel727
        '
        Me.UltraLabel727.Location = New System.Drawing.Point(798, 335)
        Me.UltraLabel727.Name = "UltraLabel727"
        Me.UltraLabel727.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel727.TabIndex = 36
        Me.UltraLabel727.Text = "26"
        '
        'UltraLabel728
        '
        Me.UltraLabel728.Location = New System.Drawing.Point(13, 335)
        Me.UltraLabel728.Name = "UltraLabel728"
        Me.UltraLabel728.Size = New System.Drawing.Size(779, 35)
        Me.UltraLabel728.TabIndex = 37
        Me.UltraLabel728.Text = "24. Трошоци за нето износот на примањата по основ на деловна успешност над износо" &
    "т на кој се пресметани придонеси согласно со закон"
        '
        'UltraLabel729
        '
        Me.UltraLabel729.Location = New System.Drawing.Point(798, 293)
        Me.UltraLabel729.Name = "UltraLabel729"
        Me.UltraLabel729.Size = New System.Drawing.Size(27, 36)
        Me.UltraLabel729.TabIndex = 32
        Me.UltraLabel729.Text = "25"
        '
        'UltraLabel730
        '
        Me.UltraLabel730.Location = New System.Drawing.Point(13, 293)
        Me.UltraLabel730.Name = "UltraLabel730"
        Me.UltraLabel730.Size = New System.Drawing.Size(779, 36)
        Me.UltraLabel730.TabIndex = 33
        Me.UltraLabel730.Text = "23. Траен отпис на ненаплатени побарувања"
        '
        'UltraLabel731
        '
        Me.UltraLabel731.Location = New System.Drawing.Point(798, 260)
        Me.UltraLabel731.Name = "UltraLabel731"
        Me.UltraLabel731.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel731.TabIndex = 34
        Me.UltraLabel731.Text = "24"
        '
        'UltraLabel732
        '
        Me.UltraLabel732.Location = New System.Drawing.Point(13, 260)
        Me.UltraLabel732.Name = "UltraLabel732"
        Me.UltraLabel732.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel732.TabIndex = 35
        Me.UltraLabel732.Text = "22. Трошоци на кало, растур, крш и расипување "
        '
        'UltraLabel733
        '
        Me.UltraLabel733.Location = New System.Drawing.Point(798, 227)
        Me.UltraLabel733.Name = "UltraLabel733"
        Me.UltraLabel733.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel733.TabIndex = 23
        Me.UltraLabel733.Text = "23"
        '
        'UltraLabel734
        '
        Me.UltraLabel734.Location = New System.Drawing.Point(13, 227)
        Me.UltraLabel734.Name = "UltraLabel734"
        Me.UltraLabel734.Size = New System.Drawing.Size(779, 27)
        Me.UltraLabel734.TabIndex = 22
        Me.UltraLabel734.Text = "21. Трошоци за стипендии"
        '
        'UltraLabel735
        '
        Me.UltraLabel735.Location = New System.Drawing.Point(798, 194)
        Me.UltraLabel735.Name = "UltraLabel735"
        Me.UltraLabel735.Size = New System.Drawing.Size(27, 27)
        Me.UltraLabel735.TabIndex = 24
        Me.UltraLabel735.Text = "22"
    End Sub

End Class
