' Sets up this Telerik report from My.Settings when it is constructed, so the layout is fixed
' before any data is bound. The steps run in order: show or hide the description, barcode and debt
' fields, then place the client and info panels, then pick the memo letterhead or the plain logo
' header, then swap in language captions, then apply the article-image mode, then fill the company
' header fields. Later steps overwrite earlier ones, so barcode visibility and the code cell end
' up as the last step sets them. Option Compare Text makes the string checks on settings such as
' "D", "SQ" and "MKSQ" ignore case.
Option Compare Text

Partial Public Class Mat_EX_Print_Ispratnica
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' These three are plain auto-properties, and nothing in this constructor reads them.
    ''' </summary>
    Public Property Par_llojforme As String
    Public Property Par_Dev_Iznos As Integer
    Public Property Par_PrikazNaCeni As Integer

    Public Sub New()
        InitializeComponent()

        ' The detail section starts at a near-zero height. The only override is the 5.74 mm height
        ' further down, which applies when both the barcode and the description settings are 0.
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.01, Telerik.Reporting.Drawing.UnitType.Cm)

        ' Only the value 1 shows the description. Any other value, not just 0, hides it.
        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            t_art_Opis.Visible = True
        Else
            t_art_Opis.Visible = False
        End If

        ' The pack quantity field is always hidden, whatever the settings.
        txt_PakKol.Visible = False


        ' This is only the first pass at barcode visibility. The image mode may hide it, and the
        ' last block sets it again from this same setting.
        If My.Settings.Prg_Fakt_Barcode = 1 Then
            txt_BarCode.Visible = True
        Else
            txt_BarCode.Visible = False
        End If

        ' Both settings must be exactly 0 for this. A value such as 2 hides the field above but
        ' still keeps the near-zero height.
        If My.Settings.Prg_Fakt_Barcode = 0 And My.Settings.Prg_Opr_Art_Opis = 0 Then
            detail.Height = New Telerik.Reporting.Drawing.Unit(5.74, Telerik.Reporting.Drawing.UnitType.Mm)
        End If

        ' The debt caption and the debt value are toggled together, so they never show apart. A
        ' setting of 0 hides both, and any other value shows both.
        If My.Settings.Prg_Print_Text_ZaostanatDolg = 0 Then
            t_J_ZaostanatDolg.Visible = False
            t_ZaostanatDolgData.Visible = False
        Else
            t_J_ZaostanatDolg.Visible = True
            t_ZaostanatDolgData.Visible = True
        End If

        ' There are four layouts, chosen by client position and memo mode. With "D", the client
        ' panel goes 10 or 9.5 cm from the left and the info panel 0.3 cm. Otherwise the client
        ' panel goes 0.1 cm from the left and the info panel 8.7 cm. With the memo on and a memo
        ' height of 4 cm, both panels sit at 4.1 cm from the top. Without the memo they sit at a
        ' fixed 2.7 cm.
        If My.Settings.Prg_Print_Klient_Pozita = "D" Then
            If My.Settings.Prg_Opt_MemoFakt = 1 Then

                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(10, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))


            Else

                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.5, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.3, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))


            End If

        Else
            If My.Settings.Prg_Opt_MemoFakt = 1 Then

                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.7, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Else

                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.7, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(2.7, Telerik.Reporting.Drawing.UnitType.Cm))
            End If

        End If


        ' In memo mode the letterhead image replaces the company text block. That is why the logo
        ' and every printed company field are hidden here.
        If My.Settings.Prg_Opt_MemoFakt = 1 Then
            PictureBox1.Visible = False

            t_FEmriFirmes.Visible = False
            t_FAdresa.Visible = False
            t_Femail.Visible = False
            t_JZiro.Visible = False
            t_JDeponent.Visible = False
            j_edb.Visible = False
            t_fZiro.Visible = False
            t_FDeponent.Visible = False
            t_Ziro2.Visible = False
            t_deponent2.Visible = False
            TextBox1.Visible = False
            txt_FEDB.Visible = False
            PicMemo.Visible = True
            ' The file path is the startup folder plus "MemoLogo_" plus the company name plus
            ' ".jpg". If no such file exists, PicMemo keeps its designer value. The image is
            ' copied into a new Bitmap so the file can be disposed, and so unlocked, when the
            ' Using block ends.
            If System.IO.File.Exists(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg") Then
                Using img As Image = Image.FromFile(AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg")
                    PicMemo.Value = New Bitmap(img)
                End Using
            End If
            ' The memo image gets the same height as the memo setting, so the panels placed 0.1 cm
            ' lower start just below it.
            PicMemo.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm, Telerik.Reporting.Drawing.UnitType.Cm)


            ' Panel2 sits 3.1 cm below the memo top, and the header is 0.8 cm taller than that.
            ' With a memo height of 4 cm, Panel2 is at 7.1 cm and the header is 7.9 cm.
            Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 3.1, Telerik.Reporting.Drawing.UnitType.Cm))
            ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Isp_Cm + 3.1 + 0.8, Telerik.Reporting.Drawing.UnitType.Cm)
        Else
            PicMemo.Visible = False
            ' Without the memo, the logo file is named only by the company name. If it is missing,
            ' PictureBox1 stays unchanged.
            If System.IO.File.Exists(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg") Then
                Using img As Image = Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")
                    PictureBox1.Value = New Bitmap(img)
                End Using
            End If
        End If


        ' "MK" and any value not listed leave every caption at its designer text. Only "SQ" and
        ' "MKSQ" replace them.
        Select Case My.Settings.Prg_Print_Jazik

            Case "MK"
                'lokalno za sekoj pecatac

            Case "SQ"
                j_edb.Value = Gjuhet_SQ._SQ_EDB

                t_J_cenabezddv.Value = Gjuhet_SQ._SQ_CenaBezDDV
                t_J_CenasoDDV.Value = Gjuhet_SQ._SQ_CenaSoDDV
                t_J_Data.Value = Gjuhet_SQ._SQ_DataLine
                T_j_ddv.Value = Gjuhet_SQ._SQ_DDVPosto
                T_j_ddvvREDNOST.Value = Gjuhet_SQ._SQ_DDV2Line
                t_J_Down_Den.Value = Gjuhet_SQ._SQ_Den
                ' Only the two translated languages shrink this caption to 7.5 pt. "MK" keeps the
                ' designer font size.
                t_J_Down_Den.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.5, Telerik.Reporting.Drawing.UnitType.Point)

                t_J_Down_rabat.Value = Gjuhet_SQ._SQ_RabatLine
                t_J_down_Vkupno.Value = Gjuhet_SQ._SQ_VkupnoLine
                t_J_edmera.Value = Gjuhet_SQ._SQ_Edmera2Line
                j_kurs.Value = Gjuhet_SQ._SQ_Kurs
                j_Valuta.Value = Gjuhet_SQ._SQ_Valuta

                t_J_imenuvanje.Value = Gjuhet_SQ._SQ_Imenuvanje
                t_J_interBr.Value = Gjuhet_SQ._SQ_IntBr
                ' Both internal-number captions get the same string.
                t_J_interenBr.Value = Gjuhet_SQ._SQ_IntBr
                t_J_IznosSoDDV.Value = Gjuhet_SQ._SQ_IznosSoDDV2Line
                t_J_kolicina.Value = Gjuhet_SQ._SQ_Kolicina
                t_J_Opis.Value = Gjuhet_SQ._SQ_OpisLine
                t_J_Primil.Value = Gjuhet_SQ._SQ_Primil
                t_J_rabat.Value = Gjuhet_SQ._SQ_RabatPosto2Line

                T_J_RBR.Value = Gjuhet_SQ._SQ_Rbr
                t_J_Sifra.Value = Gjuhet_SQ._SQ_Shifra
                t_J_ZaNaplata.Value = Gjuhet_SQ._SQ_ZaNaplata
                t_JDeponent.Value = Gjuhet_SQ._SQ_Deponent
                t_JKupuvac.Value = Gjuhet_SQ._SQ_Kupuvac
                t_JZiro.Value = Gjuhet_SQ._SQ_Ziro
                t_J_ZaostanatDolg.Value = Gjuhet_SQ._SQ_ZaostanatDolg
                j_Dev_Iznos.Value = Gjuhet_SQ._SQ_DevIznos
                t_J_Plateno.Value = Gjuhet_SQ._SQ_plateno
                t_j_komercialist.Value = Gjuhet_SQ._SQ_komercialist

            Case "MKSQ"
                j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB

                t_J_cenabezddv.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
                t_J_CenasoDDV.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                T_j_ddv.Value = Gjuhet_MKSQ._MKSQ_DDVPosto
                T_j_ddvvREDNOST.Value = Gjuhet_MKSQ._MKSQ_DDV2Line
                t_J_Down_Den.Value = Gjuhet_MKSQ._MKSQ_Den
                t_J_Down_Den.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(7.5, Telerik.Reporting.Drawing.UnitType.Point)
                t_J_Down_rabat.Value = Gjuhet_MKSQ._MKSQ_RabatLine
                t_J_down_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                t_J_edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                j_kurs.Value = Gjuhet_MKSQ._MKSQ_Kurs
                j_Valuta.Value = Gjuhet_MKSQ._MKSQ_Valuta

                t_J_imenuvanje.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
                t_J_interBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                ' As in the SQ branch, both internal-number captions share the single IntBr
                ' string.
                t_J_interenBr.Value = Gjuhet_MKSQ._MKSQ_IntBr
                t_J_IznosSoDDV.Value = Gjuhet_MKSQ._MKSQ_IznosSoDDV2Line
                t_J_kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                t_J_Primil.Value = Gjuhet_MKSQ._MKSQ_Primil
                t_J_rabat.Value = Gjuhet_MKSQ._MKSQ_RabatPosto2Line

                T_J_RBR.Value = Gjuhet_MKSQ._MKSQ_Rbr
                t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                t_J_ZaNaplata.Value = Gjuhet_MKSQ._MKSQ_ZaNaplata
                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JKupuvac.Value = Gjuhet_MKSQ._MKSQ_Kupuvac
                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                t_J_ZaostanatDolg.Value = Gjuhet_MKSQ._MKSQ_ZaostanatDolg
                j_Dev_Iznos.Value = Gjuhet_MKSQ._MKSQ_DevIznos
                t_J_Plateno.Value = Gjuhet_MKSQ._MKSQ_plateno
                t_j_komercialist.Value = Gjuhet_MKSQ._MKSQ_komercialist
        End Select


        ' Image mode blanks the number and code cells with a space and hides the barcode. It also
        ' shows a 25 by 18 mm picture bound to the ArtFoto field. The final barcode block can
        ' still undo the barcode and code-cell changes.
        If My.Settings.Prg_Opt_Isp_Slika = 1 Then
            txt_rbr.Value = " "
            txt_rbrShifra.Value = " "
            txt_BarCode.Visible = False
            PicArt.Visible = True

            Me.PicArt.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(25, Telerik.Reporting.Drawing.UnitType.Mm), New Telerik.Reporting.Drawing.Unit(18, Telerik.Reporting.Drawing.UnitType.Mm))

            PicArt.Value = "=Fields.ArtFoto"
            ' The doubled quotes put a literal two-space string into the Telerik expression, so
            ' each row prints the code, two spaces, and then the name.
            txt_nazivArt.Value = "=Fields.Mat_Isprat_Out_Sifra + ""  "" + Fields.Mat_Isprat_Out_Naziv "

        Else
            PicArt.Visible = False
        End If


        ' These fields are filled even in memo mode, where most of them were hidden above.
        ' txt_iban_Swift is never hidden in either mode.
        t_FEmriFirmes.Value = My.Settings.Firma_Emri
        ' The address joins street and number with two spaces, then adds place and zip separated
        ' by " * ". Empty settings still leave the separators in place.
        t_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " * " & My.Settings.Firma_Mesto & " * " & My.Settings.Firma_Zip
        t_Femail.Value = My.Settings.Firma_Tel & " * " & My.Settings.Firma_email & " * " & My.Settings.Firma_web
        t_fZiro.Value = My.Settings.Firma_Ziro1
        t_FDeponent.Value = My.Settings.Firma_Depo1
        t_Ziro2.Value = My.Settings.Firma_Ziro2
        t_deponent2.Value = My.Settings.Firma_Depo2
        txt_iban_Swift.Value = My.Settings.Firma_IBAN1 & " / " & My.Settings.Firma_SWIFT1

        ' A setting of 1 prints "MK" before the tax number. Otherwise a non-VAT-payer note is
        ' appended in the print language, and an unlisted language leaves txt_FEDB at its designer
        ' value.
        If My.Settings.Firma_EdbMK = 1 Then
            txt_FEDB.Value = "MK " & My.Settings.Firma_EDB
        Else
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник"
                Case "SQ"
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Nuk është TVSH Obligues"
                Case "MKSQ"
                    txt_FEDB.Value = My.Settings.Firma_EDB & " Нее ДДВ Обврзник/Nuk është TVSH Obligues"
            End Select
        End If

        ' The signature picture is always bound to the potpis field, whatever the settings.
        picpotpis.Value = "=Fields.potpis"
        ' This block runs last, so it wins over image mode. With both barcode and image on, the
        ' barcode shows again and the code cell shows Art_ID instead of a blank.
        If My.Settings.Prg_Fakt_Barcode = 1 Then
            txt_BarCode.Visible = True
            txt_rbrShifra.Value = "=Fields.Art_ID"
        Else
            txt_BarCode.Visible = False
        End If

    End Sub
End Class
