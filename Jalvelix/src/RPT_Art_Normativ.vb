' Builds the header of a Telerik report for a normative document when the report is constructed.
' It sets the label language from the print-language setting and picks a memo-logo layout or a
' full company-details layout. It then fills the name, address, contact, bank and tax-number
' fields from application settings. Option Compare Text makes the Select Case string matches
' ignore case, so "mksq" selects the same branch as "MKSQ".
Option Compare Text

Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting

Partial Public Class RPT_Art_Normativ
    Inherits Telerik.Reporting.Report
    Public Sub New()
        MyBase.New()

        InitializeComponent()
        detail.Height = New Unit(0.01, UnitType.Cm)
        Select Case My.Settings.Prg_Print_Jazik
            ' "MK" keeps the designer-set label texts. Only "MKSQ" swaps in bilingual strings, and
            ' any other value also leaves the labels unchanged.
            Case "MK"
            Case "MKSQ"
                j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                t_J_edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                t_J_imenuvanje.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
                t_J_kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                t_J_Podgotvil.Value = Gjuhet_MKSQ._MKSQ_Podgotvil
                t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_Normativ
        End Select

        ' Value 1 hides the regular logo and every company-detail field and shows only the memo
        ' logo. The fields below are still filled, just not shown.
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
            ' For a company name X, the file looked for is "MemoLogo_X.jpg" in the startup folder.
            ' If it is absent, the picture stays empty and no error is raised.
            If IO.File.Exists(Variables.AppStartup & "\" & "MemoLogo_" & My.Settings.Firma_Emri & ".jpg") Then
                PicMemo.Value = System.Drawing.Image.FromFile(Variables.AppStartup & "\" & "MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
            End If
        Else
            PicMemo.Visible = False
            If IO.File.Exists(Variables.AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
                PictureBox1.Value = System.Drawing.Image.FromFile(Variables.AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
            End If
        End If

        t_FEmriFirmes.Value = My.Settings.Firma_Emri
        t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        t_fZiro.Value = My.Settings.Firma_Ziro1
        t_ziro2.Value = My.Settings.Firma_Ziro2
        t_depo1.Value = My.Settings.Firma_Depo1
        t_depo2.Value = My.Settings.Firma_Depo2
        ' Only value 1 prefixes "MK ". Otherwise a not-VAT-payer note is appended, and for a
        ' language other than MK or MKSQ the field keeps its designer value.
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

    End Sub

End Class
