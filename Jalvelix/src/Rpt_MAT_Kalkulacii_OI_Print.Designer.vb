<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rpt_MAT_Kalkulacii_OI_Print

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule13 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule10 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule11 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule12 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.t_J_Vkupno1 = New Telerik.Reporting.TextBox()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.t_J_Dobavuvacime = New Telerik.Reporting.TextBox()
        Me.t_J_Brfak = New Telerik.Reporting.TextBox()
        Me.t_J_NabBezDDV = New Telerik.Reporting.TextBox()
        Me.t_J_OI = New Telerik.Reporting.TextBox()
        Me.t_J_Data = New Telerik.Reporting.TextBox()
        Me.t_J_tipDok = New Telerik.Reporting.TextBox()
        Me.t_J_brDok = New Telerik.Reporting.TextBox()
        Me.t_J_Dobavuvac = New Telerik.Reporting.TextBox()
        Me.t_J_NabDDV = New Telerik.Reporting.TextBox()
        Me.t_J_NabVkup = New Telerik.Reporting.TextBox()
        Me.RptSQL = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.textBox28 = New Telerik.Reporting.TextBox()
        Me.textBox27 = New Telerik.Reporting.TextBox()
        Me.textBox26 = New Telerik.Reporting.TextBox()
        Me.j_Strana = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.emrifirmes = New Telerik.Reporting.TextBox()
        Me.txt_edb = New Telerik.Reporting.TextBox()
        Me.j_Edb = New Telerik.Reporting.TextBox()
        Me.j_Titulli = New Telerik.Reporting.TextBox()
        Me.tdatumod = New Telerik.Reporting.TextBox()
        Me.tdatumdo = New Telerik.Reporting.TextBox()
        Me.j_Od = New Telerik.Reporting.TextBox()
        Me.j_Do = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23622049391269684R)
        Me.labelsGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.t_J_Vkupno1, Me.TextBox5, Me.TextBox6})
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupFooterSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'TextBox30
        '
        Me.TextBox30.Format = "{0:N0}"
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.062992572784424R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9436238408088684R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "=SUM(Fields.FinDok_Print_NabOsn)"
        '
        'TextBox31
        '
        Me.TextBox31.Format = "{0:N0}"
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.00669527053833R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.945982038974762R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "=SUM(Fields.FinDok_Print_NabDDV5 + Fields.FinDok_Print_NabDDV18)"
        '
        'TextBox32
        '
        Me.TextBox32.Format = "{0:N0}"
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.952756404876709R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "=SUM(Fields.FinDok_Print_NabVkup)"
        '
        't_J_Vkupno1
        '
        Me.t_J_Vkupno1.Format = "{0:N0}"
        Me.t_J_Vkupno1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.655354022979736R), Telerik.Reporting.Drawing.Unit.Inch(7.883707439759746E-05R))
        Me.t_J_Vkupno1.Name = "t_J_Vkupno1"
        Me.t_J_Vkupno1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.3682676553726196R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.t_J_Vkupno1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.t_J_Vkupno1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.t_J_Vkupno1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Vkupno1.Value = "Вкупно :"
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2649470865726471R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.t_J_Dobavuvacime, Me.t_J_Brfak, Me.t_J_NabBezDDV, Me.t_J_OI, Me.t_J_Data, Me.t_J_tipDok, Me.t_J_brDok, Me.t_J_Dobavuvac, Me.t_J_NabDDV, Me.t_J_NabVkup, Me.TextBox1, Me.TextBox2})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.labelsGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.labelsGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        't_J_Dobavuvacime
        '
        Me.t_J_Dobavuvacime.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.070866346359253R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_J_Dobavuvacime.Name = "t_J_Dobavuvacime"
        Me.t_J_Dobavuvacime.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.8897640705108643R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_Dobavuvacime.Style.Font.Bold = True
        Me.t_J_Dobavuvacime.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Dobavuvacime.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Dobavuvacime.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Dobavuvacime.Value = "Име Добавувач"
        '
        't_J_Brfak
        '
        Me.t_J_Brfak.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.960709095001221R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_J_Brfak.Name = "t_J_Brfak"
        Me.t_J_Brfak.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1022827625274658R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_Brfak.Style.Font.Bold = True
        Me.t_J_Brfak.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_Brfak.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Brfak.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Brfak.Value = "Бр Ф-ра."
        '
        't_J_NabBezDDV
        '
        Me.t_J_NabBezDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.063070774078369R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_J_NabBezDDV.Name = "t_J_NabBezDDV"
        Me.t_J_NabBezDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_NabBezDDV.Style.Font.Bold = True
        Me.t_J_NabBezDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_NabBezDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NabBezDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NabBezDDV.Value = "Наб. Без ДДВ"
        '
        't_J_OI
        '
        Me.t_J_OI.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.039370059967041016R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_J_OI.Name = "t_J_OI"
        Me.t_J_OI.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5086973905563354R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_OI.Style.Font.Bold = True
        Me.t_J_OI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_OI.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_OI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_OI.Value = "Опр.Инв."
        '
        't_J_Data
        '
        Me.t_J_Data.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5905511975288391R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_J_Data.Name = "t_J_Data"
        Me.t_J_Data.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6692912578582764R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_Data.Style.Font.Bold = True
        Me.t_J_Data.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Data.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Data.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Data.Value = "Датум"
        '
        't_J_tipDok
        '
        Me.t_J_tipDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.2992125749588013R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_J_tipDok.Name = "t_J_tipDok"
        Me.t_J_tipDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5511811971664429R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_tipDok.Style.Font.Bold = True
        Me.t_J_tipDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_tipDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_tipDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_tipDok.Value = "Тип Док"
        '
        't_J_brDok
        '
        Me.t_J_brDok.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.8897638320922852R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_J_brDok.Name = "t_J_brDok"
        Me.t_J_brDok.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5118107795715332R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_brDok.Style.Font.Bold = True
        Me.t_J_brDok.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.t_J_brDok.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_brDok.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_brDok.Value = "Бр. Док."
        '
        't_J_Dobavuvac
        '
        Me.t_J_Dobavuvac.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.4015748500823975R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.t_J_Dobavuvac.Name = "t_J_Dobavuvac"
        Me.t_J_Dobavuvac.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6299211382865906R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_Dobavuvac.Style.Font.Bold = True
        Me.t_J_Dobavuvac.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.t_J_Dobavuvac.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_Dobavuvac.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_Dobavuvac.Value = "Добав."
        '
        't_J_NabDDV
        '
        Me.t_J_NabDDV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.00669527053833R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_J_NabDDV.Name = "t_J_NabDDV"
        Me.t_J_NabDDV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_NabDDV.Style.Font.Bold = True
        Me.t_J_NabDDV.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_NabDDV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NabDDV.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NabDDV.Value = "Наб ДДВ"
        '
        't_J_NabVkup
        '
        Me.t_J_NabVkup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.952756404876709R), Telerik.Reporting.Drawing.Unit.Inch(7.867813110351562E-05R))
        Me.t_J_NabVkup.Name = "t_J_NabVkup"
        Me.t_J_NabVkup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.t_J_NabVkup.Style.Font.Bold = True
        Me.t_J_NabVkup.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.t_J_NabVkup.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.t_J_NabVkup.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.t_J_NabVkup.Value = "Наб. Вкупно"
        '
        'RptSQL
        '
        Me.RptSQL.Name = "RptSQL"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.11811023205518723R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.textBox28, Me.textBox27, Me.textBox26, Me.j_Strana})
        Me.pageHeader.Name = "pageHeader"
        '
        'textBox28
        '
        Me.textBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.437292098999023R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox28.Name = "textBox28"
        Me.textBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.25360050797462463R), Telerik.Reporting.Drawing.Unit.Cm(0.2999996244907379R))
        Me.textBox28.Style.Font.Name = "Tahoma"
        Me.textBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox28.Value = "/"
        '
        'textBox27
        '
        Me.textBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.675416946411133R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox27.Name = "textBox27"
        Me.textBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.29999977350234985R))
        Me.textBox27.Style.Font.Name = "Tahoma"
        Me.textBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox27.Value = "= PageCount"
        '
        'textBox26
        '
        Me.textBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.670000076293945R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.textBox26.Name = "textBox26"
        Me.textBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7617994546890259R), Telerik.Reporting.Drawing.Unit.Cm(0.29999977350234985R))
        Me.textBox26.Style.Font.Name = "Tahoma"
        Me.textBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.textBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textBox26.Value = "= PageNumber"
        '
        'j_Strana
        '
        Me.j_Strana.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.19999885559082R), Telerik.Reporting.Drawing.Unit.Cm(-5.677342329590829E-08R))
        Me.j_Strana.Name = "j_Strana"
        Me.j_Strana.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.469799518585205R), Telerik.Reporting.Drawing.Unit.Cm(0.2999996244907379R))
        Me.j_Strana.Style.Font.Name = "Tahoma"
        Me.j_Strana.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Strana.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Strana.Value = "Страна :"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox3, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:N0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.952756404876709R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "=Fields.FinDok_Print_NabVkup"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:N0}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.00669527053833R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9459813237190247R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=Fields.FinDok_Print_NabDDV5 + Fields.FinDok_Print_NabDDV18"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.3989531993865967R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6299211382865906R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=Fields.FinDok_Print_Dobavuvac "
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.8897638320922852R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5048391819000244R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "=Fields.FinDok_Print_BrDok"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.3047900199890137R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5456036329269409R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "=Fields.FinDok_Print_TipDok"
        '
        'TextBox20
        '
        Me.TextBox20.Format = "{0:d}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.5863680839538574R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.6705187559127808R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "=Fields.FinDok_Print_Datum "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.03789694979786873R), Telerik.Reporting.Drawing.Unit.Inch(3.941853719879873E-05R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5086973905563354R), Telerik.Reporting.Drawing.Unit.Inch(0.17123396694660187R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "=Fields.FinDok_Print_OI "
        '
        'TextBox22
        '
        Me.TextBox22.Format = "{0:N0}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.063070774078369R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "=Fields.FinDok_Print_NabOsn"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.958333492279053R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1046587228775024R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "=Fields.FinDok_Print_BrFaktura"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.069885015487671R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.8897640705108643R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "=Fields.FinDok_Print_ImeDobavuvac "
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Inch(0.5086613893508911R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.emrifirmes, Me.txt_edb, Me.j_Edb, Me.j_Titulli, Me.tdatumod, Me.tdatumdo, Me.j_Od, Me.j_Do})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.BackgroundColor = System.Drawing.Color.Empty
        '
        'emrifirmes
        '
        Me.emrifirmes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.11033564060926437R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.emrifirmes.Name = "emrifirmes"
        Me.emrifirmes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.446000099182129R), Telerik.Reporting.Drawing.Unit.Cm(0.5080001354217529R))
        Me.emrifirmes.Style.Font.Bold = True
        Me.emrifirmes.Style.Font.Name = "Tahoma"
        Me.emrifirmes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.emrifirmes.Value = "EDB"
        '
        'txt_edb
        '
        Me.txt_edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.5084001421928406R))
        Me.txt_edb.Name = "txt_edb"
        Me.txt_edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.3915998637676239R))
        Me.txt_edb.Style.Font.Name = "Tahoma"
        Me.txt_edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_edb.Value = "EDB"
        '
        'j_Edb
        '
        Me.j_Edb.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1922917664051056R), Telerik.Reporting.Drawing.Unit.Cm(0.5084001421928406R))
        Me.j_Edb.Name = "j_Edb"
        Me.j_Edb.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.3915998637676239R))
        Me.j_Edb.Style.Font.Name = "Tahoma"
        Me.j_Edb.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Edb.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Edb.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Edb.Value = "ЕДБ :"
        '
        'j_Titulli
        '
        Me.j_Titulli.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5084006786346436R))
        Me.j_Titulli.Name = "j_Titulli"
        Me.j_Titulli.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999801635742188R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
        Me.j_Titulli.Style.Font.Bold = True
        Me.j_Titulli.Style.Font.Name = "Tahoma"
        Me.j_Titulli.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.j_Titulli.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.j_Titulli.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Titulli.Value = "Приемни Листи"
        '
        'tdatumod
        '
        Me.tdatumod.Format = "{0:d}"
        Me.tdatumod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.832782745361328R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.tdatumod.Name = "tdatumod"
        Me.tdatumod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.367018699645996R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.tdatumod.Style.Font.Name = "Tahoma"
        Me.tdatumod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumod.Value = " "
        '
        'tdatumdo
        '
        Me.tdatumdo.Format = "{0:d}"
        Me.tdatumdo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tdatumdo.Name = "tdatumdo"
        Me.tdatumdo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.423673391342163R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.tdatumdo.Style.Font.Name = "Tahoma"
        Me.tdatumdo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.tdatumdo.Value = " "
        '
        'j_Od
        '
        Me.j_Od.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.0001998424413613975R))
        Me.j_Od.Name = "j_Od"
        Me.j_Od.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4327826499938965R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Od.Style.Font.Name = "Tahoma"
        Me.j_Od.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Od.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Od.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Od.Value = "ОД :"
        '
        'j_Do
        '
        Me.j_Do.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.j_Do.Name = "j_Do"
        Me.j_Do.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.5080004930496216R))
        Me.j_Do.Style.Font.Name = "Tahoma"
        Me.j_Do.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.j_Do.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.j_Do.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.j_Do.Value = "ДО:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.961808204650879R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435455799102783R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Разлика"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.018183708190918R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435455799102783R), Telerik.Reporting.Drawing.Unit.Inch(0.2580645978450775R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Плански Износ"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:N0}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.013888359069824R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9459813237190247R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "=Fields.FinDok_Print_PlanIznos"
        '
        'TextBox4
        '
        Me.TextBox4.Format = "{0:N0}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.961808204650879R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=Fields.FinDok_Print_PlanRazlika"
        '
        'TextBox5
        '
        Me.TextBox5.Format = "{0:N0}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.959948539733887R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.9435456395149231R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "=SUM(Fields.FinDok_Print_PlanRazlika)"
        '
        'TextBox6
        '
        Me.TextBox6.Format = "{0:N0}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(9.012031555175781R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.945982038974762R), Telerik.Reporting.Drawing.Unit.Inch(0.1712733954191208R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "=SUM(Fields.FinDok_Print_PlanIznos)"
        '
        'Rpt_MAT_Kalkulacii_OI_Print
        '
        Me.DataSource = Me.RptSQL
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.reportHeader, Me.detail})
        Me.Name = "Rpt_Mat_Kalkulacii_Stavki"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule13.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule13.Style.Color = System.Drawing.Color.Black
        StyleRule13.Style.Font.Bold = True
        StyleRule13.Style.Font.Italic = False
        StyleRule13.Style.Font.Name = "Tahoma"
        StyleRule13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule13.Style.Font.Strikeout = False
        StyleRule13.Style.Font.Underline = False
        StyleRule10.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule10.Style.Color = System.Drawing.Color.Black
        StyleRule10.Style.Font.Name = "Tahoma"
        StyleRule10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule11.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule11.Style.Font.Name = "Tahoma"
        StyleRule11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule12.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule12.Style.Font.Name = "Tahoma"
        StyleRule12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule13, StyleRule10, StyleRule11, StyleRule12})
        Me.Width = Telerik.Reporting.Drawing.Unit.Inch(10.905512809753418R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents RptSQL As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents textBox28 As Telerik.Reporting.TextBox
    Friend WithEvents textBox27 As Telerik.Reporting.TextBox
    Friend WithEvents textBox26 As Telerik.Reporting.TextBox
    Friend WithEvents j_Strana As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Dobavuvacime As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Brfak As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NabBezDDV As Telerik.Reporting.TextBox
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents emrifirmes As Telerik.Reporting.TextBox
    Friend WithEvents txt_edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Edb As Telerik.Reporting.TextBox
    Friend WithEvents j_Titulli As Telerik.Reporting.TextBox
    Friend WithEvents tdatumod As Telerik.Reporting.TextBox
    Friend WithEvents tdatumdo As Telerik.Reporting.TextBox
    Friend WithEvents j_Od As Telerik.Reporting.TextBox
    Friend WithEvents j_Do As Telerik.Reporting.TextBox
    Friend WithEvents t_J_OI As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Data As Telerik.Reporting.TextBox
    Friend WithEvents t_J_tipDok As Telerik.Reporting.TextBox
    Friend WithEvents t_J_brDok As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Dobavuvac As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NabDDV As Telerik.Reporting.TextBox
    Friend WithEvents t_J_NabVkup As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents t_J_Vkupno1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
End Class
