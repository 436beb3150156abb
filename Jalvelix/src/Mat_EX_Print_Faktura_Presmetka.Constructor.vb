' Sets up the invoice report's layout and company header once, when it is constructed, using
' application settings. After InitializeComponent it can blank the price fields, places the client
' and info panels, and fills in the company details. It then uses one of two header styles: a
' letterhead image with the text header hidden, or a logo with the text header. Settings are read
' only here, so a settings change affects only reports created after it. Option Compare Text makes
' the string tests below case-insensitive, so "d" or "mksq" also match.
Option Compare Text

Partial Public Class Mat_EX_Print_Faktura_Presmetka
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every layout change below depends on InitializeComponent having created the controls first,
    ''' so these steps must stay after that call.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitializeComponent()
        ' Replaces the designer height of the detail section with a near-zero value.
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.01, Telerik.Reporting.Drawing.UnitType.Cm)
        ' Any nonzero value blanks the four price fields with a single space rather than hiding
        ' them, so their slots stay in place.
        If Par_PrikazNaCeni <> 0 Then
            t_nabcenaBezDDV.Value = " "
            t_ProdCenaSoDDV.Value = " "
            t_IznosSoDDV.Value = " "
            t_ProdCenaBezDDV.Value = " "
        End If
        ' "D" puts Panel_Info on the left and Panel_Klient on the right; any other value swaps
        ' them. In letterhead mode both panels sit 0.1 cm below the image, for example 3.1 cm when
        ' the setting is 3. Otherwise they sit at a fixed 4 cm.
        If My.Settings.Prg_Print_Klient_Pozita = "D" Then
            If My.Settings.Prg_Opt_MemoFakt = 1 Then
                Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.7, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Else
                Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4, Telerik.Reporting.Drawing.UnitType.Cm))
                Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4, Telerik.Reporting.Drawing.UnitType.Cm))
            End If
        Else
            If My.Settings.Prg_Opt_MemoFakt = 1 Then
                Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Else
                Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4, Telerik.Reporting.Drawing.UnitType.Cm))
                Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.5, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4, Telerik.Reporting.Drawing.UnitType.Cm))
            End If

        End If

        t_FEmriFirmes.Value = My.Settings.Firma_Emri
        t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        t_fZiro.Value = My.Settings.Firma_Ziro1
        t_ziro2.Value = My.Settings.Firma_Ziro2
        t_depo1.Value = My.Settings.Firma_Depo1
        t_depo2.Value = My.Settings.Firma_Depo2
        t_FIban.Value = My.Settings.Firma_IBAN1
        t_FSwift.Value = My.Settings.Firma_SWIFT1
        ' A flag of 1 prefixes the number with "MK ". Otherwise a suffix is added for the two
        ' listed print languages. For any other language txt_FEDB keeps its designer value.
        If My.Settings.Firma_EdbMK = 1 Then
            txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        Else
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник"
                Case "MKSQ"
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник/Nuk është TVSH Obligues"
            End Select
        End If
        ' Letterhead mode hides the logo and every text company field, since the image supplies
        ' that header.
        If My.Settings.Prg_Opt_MemoFakt = 1 Then
            PictureBox1.Visible = False
            t_FEmriFirmes.Visible = False
            t_FAdresa.Visible = False
            t_Femail.Visible = False
            t_JZiro.Visible = False
            t_JDeponent.Visible = False
            j_edb.Visible = False
            t_fZiro.Visible = False
            t_ziro2.Visible = False
            t_depo1.Visible = False
            t_depo2.Visible = False
            t_FIban.Visible = False
            t_FSwift.Visible = False
            t_FIban.Visible = False
            t_FSwift.Visible = False
            txt_FEDB.Visible = False
            TextBox13.Visible = False
            TextBox16.Visible = False

            PicMemo.Visible = True
            ' If the letterhead file for this company name is missing, PicMemo keeps the value it
            ' has from InitializeComponent. The image is copied into memory so the file is not
            ' kept locked.
            If IO.File.Exists(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg") Then
                Using memoImg As System.Drawing.Image = System.Drawing.Image.FromFile(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
                    PicMemo.Value = New System.Drawing.Bitmap(memoImg)
                End Using
            End If
            ' The image height, Panel3's top and the header height all come from one setting. With
            ' 3 cm, Panel3 starts at 7 cm and the header is 7.8 cm. That leaves 0.8 cm below
            ' Panel3's top, and the header grows with the letterhead.
            PicMemo.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm, Telerik.Reporting.Drawing.UnitType.Cm)
            Panel3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 4, Telerik.Reporting.Drawing.UnitType.Cm))
            ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 4 + 0.8, Telerik.Reporting.Drawing.UnitType.Cm)
        Else
            PicMemo.Visible = False
            ' The logo path is the company name with a .jpg extension. If that file is missing,
            ' PictureBox1 keeps its designer image. As with the letterhead, the image is copied so
            ' the file is released.
            If IO.File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
                Using logoImg As System.Drawing.Image = System.Drawing.Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
                    PictureBox1.Value = New System.Drawing.Bitmap(logoImg)
                End Using
            End If

        End If
    End Sub

End Class
