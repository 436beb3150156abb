' Configures an invoice report when it is constructed, reading every choice from application
' settings rather than from parameters. After the designer builds the controls, flags decide which
' optional fields are shown and how tall the detail band is. The print-language setting then
' relabels captions, and company data fills the header. An optional image file is attached, and
' the layout of the customer and detail panels may be changed. Option Compare Text makes the
' string Select Case checks below case-insensitive, so "mksq" also matches.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Mat_EX_Print_Faktura_PP30
    Inherits Telerik.Reporting.Report

    Public Sub New()
        ' InitializeComponent must run first, because every control touched below is created
        ' there.
        Me.InitializeComponent()
        Me.detail.Height = Unit.Cm(0.01)
        ' Only exactly 0 hides the panel; any other value shows it.
        If My.Settings.Firma_EdbMK = 0 Then
            P_ddvkalk.Visible = False
        Else
            P_ddvkalk.Visible = True
        End If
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
        ' The And operator evaluates both sides; the fixed 5.74 mm height applies only when both
        ' settings are 0.
        If My.Settings.Prg_Fakt_Barcode = 0 And My.Settings.Prg_Opr_Art_Opis = 0 Then
            detail.Height = Unit.Mm(5.74)
        End If
        ' The caption and its data field are toggled together, so a label never appears without
        ' its value.
        If My.Settings.Prg_Print_Text_ZaostanatDolg = 0 Then
            Me.t_J_ZaostanatDolg.Visible = False
            Me.t_ZaostanatDolgData.Visible = False
        Else
            Me.t_J_ZaostanatDolg.Visible = True
            Me.t_ZaostanatDolgData.Visible = True
        End If

        ' Language values other than MK and MKSQ match no case, so the designer's caption text
        ' stays in place.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                Me.t_J_Potpis.Value = ""

            Case "MKSQ"
                Me.j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                Me.t_J_cenabezddv.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                Me.t_J_CenasoDDV.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                Me.t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                Me.T_j_ddv.Value = Gjuhet_MKSQ._MKSQ_DDVPosto
                Me.T_j_ddvvREDNOST.Value = Gjuhet_MKSQ._MKSQ_DDV2Line
                Me.t_J_Dospeva.Value = Gjuhet_MKSQ._MKSQ_Dospeva
                ' The font is set smaller on these two captions only, presumably to fit the longer
                ' bilingual text.
                Me.t_J_Dospeva.Style.Font.Size = Unit.Point(7.5)
                Me.t_J_Down_DDV18.Value = Gjuhet_MKSQ._MKSQ_DDV18Posto
                Me.t_J_Down_DDV5.Value = Gjuhet_MKSQ._MKSQ_DDV5Posto
                Me.t_J_Down_Den.Value = Gjuhet_MKSQ._MKSQ_Den
                Me.t_J_Down_Den.Style.Font.Size = Unit.Point(7.5)
                Me.t_J_Down_rabat.Value = Gjuhet_MKSQ._MKSQ_RabatLine
                Me.t_J_down_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                Me.t_J_edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                Me.t_J_Godina.Value = Gjuhet_MKSQ._MKSQ_GodinaLine
                Me.t_J_imenuvanje.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
                Me.t_J_interBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                Me.t_J_interenBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                Me.t_J_IznosSoDDV.Value = Gjuhet_MKSQ._MKSQ_IznosSoDDV2Line
                Me.t_J_kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                Me.t_J_Mesec.Value = Gjuhet_MKSQ._MKSQ_Mesec
                Me.t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                Me.t_J_Osnovica.Value = Gjuhet_MKSQ._MKSQ_Osnovica
                Me.t_J_Potpis.Value = ""
                Me.t_J_rabat.Value = Gjuhet_MKSQ._MKSQ_RabatPosto2Line
                Me.T_J_RBR.Value = Gjuhet_MKSQ._MKSQ_Rbr
                Me.t_J_Rok.Value = Gjuhet_MKSQ._MKSQ_Rok
                Me.t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                Me.t_J_Vkup_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                Me.t_J_Vkupno_Vkupno2.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                Me.t_J_VkupDDV.Value = Gjuhet_MKSQ._MKSQ_DDVLine
                Me.t_J_ZaNaplata.Value = Gjuhet_MKSQ._MKSQ_ZaNaplata
                Me.t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                Me.t_JKupuvac.Value = Gjuhet_MKSQ._MKSQ_Kupuvac
                Me.t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                Me.t_j_dena.Value = Gjuhet_MKSQ._MKSQ_Dena
                Me.t_J_ZaostanatDolg.Value = Gjuhet_MKSQ._MKSQ_ZaostanatDolg
        End Select

        t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' The pieces are joined with fixed separators; for example Adresa "Main", AdresaBr "5",
        ' Mesto "Town" and Zip "1000" give "Main  5 * Town * 1000".
        t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web


        t_fZiro.Value = My.Settings.Firma_Ziro1
        t_FDeponent.Value = My.Settings.Firma_Depo1
        t_ziro2.Value = My.Settings.Firma_Ziro2
        t_depo2.Value = My.Settings.Firma_Depo2

        ' A value of exactly 1 gets the "MK " prefix. Any other value appends a language-dependent
        ' suffix, and an unmatched language leaves txt_FEDB unchanged.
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


        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"

                t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Faktura


            Case "MKSQ"

                ' MKSQ stacks the second footer text under the first on a new line.
                t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Faktura & vbNewLine & My.Settings.Prg_Print_Text_Faktura2

        End Select

        ' The file name is built from the company name; for example Firma_Emri "Alfa" looks for
        ' AppStartup\Pecat_Alfa.jpg.
        If IO.File.Exists(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg") Then
            Using img As System.Drawing.Image = System.Drawing.Image.FromFile(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg")
                ' The copy into a new Bitmap lets the Using block dispose the loaded image, which
                ' releases the lock Image.FromFile holds on the file.
                Me.pic_pecat.Value = New System.Drawing.Bitmap(img)
            End Using
        Else
            ' Setting Nothing explicitly clears any image assigned by the designer.
            Me.pic_pecat.Value = Nothing


        End If
        'Logja per kupuvacin ne dy kolone

        If My.Settings.Prg_Print_Klient_Pozita = "D" Then
            ' The customer panel moves 10 cm right and the detail panel to the left edge, both 37
            ' mm from the top, so they sit side by side.
            Me.Panel_Kupuvac.Location = New Telerik.Reporting.Drawing.PointU(New Unit(10, UnitType.Cm), New Unit(37, UnitType.Mm))
            Me.Panel_Detail.Location = New Telerik.Reporting.Drawing.PointU(New Unit(0, UnitType.Mm), New Unit(37, UnitType.Mm))
        End If


    End Sub

End Class
