' Sets up a blank invoice report in its constructor, using only application settings. It shows or
' hides optional fields and sizes the detail band. In bilingual mode it swaps the caption texts.
' It also fills in the company header and footer, loads a seal image and can move the client and
' detail panels. Option Compare Text makes every string test here case-insensitive, so "mksq" or
' "d" also match.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Mat_EX_Print_Faktura_PP30_Blanko
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        ' The band starts near zero height and is set to a fixed 5.74 mm only in the case tested
        ' below.
        Me.detail.Height = Unit.Cm(0.01)

        ' Zero hides the VAT calculation panel, and any other value shows it.
        If My.Settings.Firma_EdbMK = 0 Then
            P_ddvkalk.Visible = False
        Else
            P_ddvkalk.Visible = True
        End If

        ' Only the value 1 shows the article description or the barcode; any other value hides it.
        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            t_art_Opis.Visible = True

        Else
            t_art_Opis.Visible = False
        End If
        If My.Settings.Prg_Fakt_Barcode = 1 Then
            Barcode1.Visible = True
        Else
            Barcode1.Visible = False
        End If

        ' Both settings must be exactly 0; if either one is 2, the band keeps its near-zero
        ' height.
        If My.Settings.Prg_Fakt_Barcode = 0 And My.Settings.Prg_Opr_Art_Opis = 0 Then
            Me.detail.Height = Unit.Mm(5.74)
        End If
        If My.Settings.Prg_Print_Text_ZaostanatDolg = 0 Then
            t_J_ZaostanatDolg.Visible = False
            t_ZaostanatDolgData.Visible = False
        Else
            t_J_ZaostanatDolg.Visible = True
            t_ZaostanatDolgData.Visible = True
        End If

        ' Only "MK" and "MKSQ" are handled; any other value leaves the captions as designed. For
        ' MKSQ every caption comes from Gjuhet_MKSQ, and the due-date and day labels drop to 7.5
        ' pt.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                ' The signature caption is blanked in both languages.
                Me.t_J_Potpis.Value = ""
            Case "MKSQ"
                j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                t_J_cenabezddv.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                t_J_CenasoDDV.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                T_j_ddv.Value = Gjuhet_MKSQ._MKSQ_DDVPosto
                T_j_ddvvREDNOST.Value = Gjuhet_MKSQ._MKSQ_DDV2Line
                t_J_Dospeva.Value = Gjuhet_MKSQ._MKSQ_Dospeva
                t_J_Dospeva.Style.Font.Size = Unit.Point(7.5)
                t_J_Down_DDV18.Value = Gjuhet_MKSQ._MKSQ_DDV18Posto
                t_J_Down_DDV5.Value = Gjuhet_MKSQ._MKSQ_DDV5Posto
                t_J_Down_Den.Value = Gjuhet_MKSQ._MKSQ_Den
                t_J_Down_Den.Style.Font.Size = Unit.Point(7.5)
                t_J_Down_rabat.Value = Gjuhet_MKSQ._MKSQ_RabatLine
                t_J_down_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                t_J_edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                t_J_Godina.Value = Gjuhet_MKSQ._MKSQ_GodinaLine
                t_J_imenuvanje.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
                t_J_interBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                t_J_interenBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                t_J_IznosSoDDV.Value = Gjuhet_MKSQ._MKSQ_IznosSoDDV2Line
                t_J_kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                t_J_Mesec.Value = Gjuhet_MKSQ._MKSQ_Mesec
                t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                t_J_Osnovica.Value = Gjuhet_MKSQ._MKSQ_Osnovica
                t_J_Potpis.Value = ""
                t_J_rabat.Value = Gjuhet_MKSQ._MKSQ_RabatPosto2Line
                T_J_RBR.Value = Gjuhet_MKSQ._MKSQ_Rbr
                t_J_Rok.Value = Gjuhet_MKSQ._MKSQ_Rok
                t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                t_J_Vkup_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                t_J_Vkupno_Vkupno2.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                t_J_VkupDDV.Value = Gjuhet_MKSQ._MKSQ_DDVLine
                t_J_ZaNaplata.Value = Gjuhet_MKSQ._MKSQ_ZaNaplata
                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JKupuvac.Value = Gjuhet_MKSQ._MKSQ_Kupuvac
                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                t_j_dena.Value = Gjuhet_MKSQ._MKSQ_Dena
                t_J_ZaostanatDolg.Value = Gjuhet_MKSQ._MKSQ_ZaostanatDolg
        End Select

        t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' The address parts are joined into one line with " * " separators; an empty setting still
        ' leaves its separator.
        t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        t_fZiro.Value = My.Settings.Firma_Ziro1
        t_FDeponent.Value = My.Settings.Firma_Depo1
        t_Ziro2.Value = My.Settings.Firma_Ziro2
        t_depo2.Value = My.Settings.Firma_Depo2

        ' Only 1 prints the tax number with an "MK " prefix. Any other value appends a
        ' not-a-VAT-payer note in the print language. For an unhandled language, the field keeps
        ' its designed value.
        If My.Settings.Firma_EdbMK = 1 Then
            txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        Else
            Select Case My.Settings.Prg_Print_Jazik

                Case "MK"
                    Me.txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник"
                Case "MKSQ"
                    Me.txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник/Nuk është TVSH Obligues"
            End Select
        End If

        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Faktura
            Case "MKSQ"
                ' In bilingual mode the second footer text goes on its own line after the first.
                t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Faktura & vbNewLine & My.Settings.Prg_Print_Text_Faktura2

        End Select

        ' The seal is looked up as Pecat_ plus the company name next to the program, so that name
        ' must be valid in a file name.
        If System.IO.File.Exists(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg") = True Then
            ' The image is copied, so the file is not kept open.
            Using img As Image = Image.FromFile(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg")
                pic_pecat.Value = New Bitmap(img)
            End Using
        Else
            ' Without the file the seal area prints empty.
            pic_pecat.Value = Nothing

        End If
        ' With "D" both panels move to 37 mm from the top: the client panel 10 cm in, the detail
        ' panel at the left edge. Any other value keeps the designed positions.
        If My.Settings.Prg_Print_Klient_Pozita = "D" Then
            Me.Panel_Klient.Location = New PointU(Unit.Cm(10), Unit.Mm(37))
            Me.Panel_Detail.Location = New PointU(Unit.Mm(0), Unit.Mm(37))
        Else
        End If

    End Sub
End Class
