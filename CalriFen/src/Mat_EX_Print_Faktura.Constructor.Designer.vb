Option Compare Text

Partial Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report
    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()

        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.01, Telerik.Reporting.Drawing.UnitType.Cm)

        If My.MySettings.Default.Firma_EdbMK = 0 Then
            P_ddvkalk.Visible = False
        Else
            P_ddvkalk.Visible = True
        End If

        If My.MySettings.Default.Prg_Opr_Art_Opis = 1 Then
            Me.t_art_Opis.Visible = True
        Else
            Me.t_art_Opis.Visible = False
        End If

        If My.Settings.Prg_Fakt_Barcode = 1 Then
            Me.txt_BarCode.Visible = True
            Me.txt_rbrShifra.Value = "=Fields.Art_ID"
        Else
            Me.txt_BarCode.Visible = False
        End If

        If My.Settings.Prg_Fakt_Barcode = 0 And My.MySettings.Default.Prg_Opr_Art_Opis = 0 Then
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(5.74)
        End If

        If My.MySettings.Default.Prg_Print_Text_ZaostanatDolg = 0 Then
            Me.t_J_ZaostanatDolg.Visible = False
            Me.t_ZaostanatDolgData.Visible = False
        Else
            Me.t_J_ZaostanatDolg.Visible = True
            Me.t_ZaostanatDolgData.Visible = True
        End If


        If Par_Dev_Iznos = 1 Then
            Me.Panel_Deviza.Visible = True
        Else
            Me.Panel_Deviza.Visible = False
        End If


        If Par_PrikazNaCeni <> 0 Then
            Me.t_cenaBezDDV.Value = " "
            Me.t_CenaSo_DDV.Value = " "
            Me.t_IznosSoDDV.Value = " "
            Me.t_vredNaDDV.Value = " "
        End If


        If My.MySettings.Default.Prg_Print_Jazik = "MK" Then
            Me.t_J_Potpis.Value = ""
        ElseIf My.MySettings.Default.Prg_Print_Jazik = "SQ" Then
            Me.j_edb.Value = Gjuhet_SQ._SQ_EDB
            Me.t_J_cenabezddv.Value = Gjuhet_SQ._SQ_CenaBezDDV
            Me.t_J_CenasoDDV.Value = Gjuhet_SQ._SQ_CenaSoDDV
            Me.t_J_Data.Value = Gjuhet_SQ._SQ_DataLine
            Me.T_j_ddv.Value = Gjuhet_SQ._SQ_DDVPosto
            Me.T_j_ddvvREDNOST.Value = Gjuhet_SQ._SQ_DDV2Line
            Me.t_J_Dospeva.Value = Gjuhet_SQ._SQ_Dospeva
            Me.t_J_Dospeva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5)
            Me.t_J_Down_DDV18.Value = Gjuhet_SQ._SQ_DDV18Posto
            Me.t_J_Down_DDV5.Value = Gjuhet_SQ._SQ_DDV5Posto
            Me.t_J_Down_DDV10.Value = Gjuhet_SQ._SQ_DDV10Posto
            Me.t_J_Down_DDV8.Value = Gjuhet_SQ._SQ_DDV8Posto
            Me.t_J_Down_Den.Value = Gjuhet_SQ._SQ_Den
            Me.t_J_Down_Den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5)
            Me.t_J_Down_rabat.Value = Gjuhet_SQ._SQ_RabatLine


            Me.t_J_down_Vkupno.Value = Gjuhet_SQ._SQ_VkupnoLine

            Me.t_J_edmera.Value = Gjuhet_SQ._SQ_Edmera2Line

            Me.t_J_Godina.Value = Gjuhet_SQ._SQ_GodinaLine
            Me.t_J_imenuvanje.Value = Gjuhet_SQ._SQ_Imenuvanje
            Me.t_J_interBr.Value = Gjuhet_SQ._SQ_IntBr
            Me.t_J_interenBr.Value = Gjuhet_SQ._SQ_IntBr
            Me.t_J_IznosSoDDV.Value = Gjuhet_SQ._SQ_IznosSoDDV2Line
            Me.t_J_kolicina.Value = Gjuhet_SQ._SQ_Kolicina

            Me.t_J_Mesec.Value = Gjuhet_SQ._SQ_Mesec
            Me.t_J_Opis.Value = Gjuhet_SQ._SQ_OpisLine
            Me.t_J_Osnovica.Value = Gjuhet_SQ._SQ_Osnovica
            Me.t_J_Potpis.Value = ""
            Me.t_J_Primil.Value = Gjuhet_SQ._SQ_Primil
            Me.t_J_Primil_Footer.Value = Gjuhet_SQ._SQ_Primil
            Me.t_J_rabat.Value = Gjuhet_SQ._SQ_RabatPosto2Line
            Me.T_J_RBR.Value = Gjuhet_SQ._SQ_Rbr
            Me.t_J_Rok.Value = Gjuhet_SQ._SQ_Rok
            Me.t_J_Sifra.Value = Gjuhet_SQ._SQ_Shifra
            Me.t_J_Vkup_Vkupno.Value = Gjuhet_SQ._SQ_VkupnoLine
            Me.t_J_Vkupno_Vkupno2.Value = Gjuhet_SQ._SQ_VkupnoLine
            Me.t_J_VkupDDV.Value = Gjuhet_SQ._SQ_DDVLine
            Me.t_J_ZaNaplata.Value = Gjuhet_SQ._SQ_ZaNaplata
            Me.t_JDeponent.Value = Gjuhet_SQ._SQ_Deponent
            Me.t_JKupuvac.Value = Gjuhet_SQ._SQ_Kupuvac
            Me.t_JZiro.Value = Gjuhet_SQ._SQ_Ziro
            Me.t_j_dena.Value = Gjuhet_SQ._SQ_Dena
            Me.t_J_ZaostanatDolg.Value = Gjuhet_SQ._SQ_ZaostanatDolg
            Me.j_Dev_Iznos.Value = Gjuhet_SQ._SQ_DevIznos
            Me.t_J_IzdadenoOd.Value = Gjuhet_SQ._SQ_IzdadenoOd
            Me.t_J_Fakturiral.Value = Gjuhet_SQ._SQ_Fakturiral
            Me.t_J_Fakturiral_Footer.Value = Gjuhet_SQ._SQ_Fakturiral

            Me.t_j_komerc.Value = Gjuhet_SQ._SQ_komercialist

        ElseIf My.MySettings.Default.Prg_Print_Jazik = "MKSQ" Then

            Me.j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB

            Me.t_J_cenabezddv.Value = Gjuhet_MKSQ._MKSQ_CenaBezDDV
            Me.t_J_CenasoDDV.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
            Me.t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
            Me.T_j_ddv.Value = Gjuhet_MKSQ._MKSQ_DDVPosto
            Me.T_j_ddvvREDNOST.Value = Gjuhet_MKSQ._MKSQ_DDV2Line
            Me.t_J_Dospeva.Value = Gjuhet_MKSQ._MKSQ_Dospeva
            Me.t_J_Dospeva.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5)
            Me.t_J_Down_DDV18.Value = Gjuhet_MKSQ._MKSQ_DDV18Posto
            Me.t_J_Down_DDV5.Value = Gjuhet_MKSQ._MKSQ_DDV5Posto
            Me.t_J_Down_DDV10.Value = Gjuhet_MKSQ._MKSQ_DDV10Posto
            Me.t_J_Down_DDV8.Value = Gjuhet_MKSQ._MKSQ_DDV8Posto
            Me.t_J_Down_Den.Value = Gjuhet_MKSQ._MKSQ_Den
            Me.t_J_Down_Den.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5)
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
            Me.t_J_Primil.Value = Gjuhet_MKSQ._MKSQ_Primil
            Me.t_J_Primil_Footer.Value = Gjuhet_MKSQ._MKSQ_Primil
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
            Me.j_Dev_Iznos.Value = Gjuhet_MKSQ._MKSQ_DevIznos
            Me.t_J_IzdadenoOd.Value = Gjuhet_MKSQ._MKSQ_IzdadenoOd
            Me.t_J_Fakturiral.Value = Gjuhet_MKSQ._MKSQ_Fakturiral
            Me.t_J_Fakturiral_Footer.Value = Gjuhet_MKSQ._MKSQ_Fakturiral

            Me.t_j_komerc.Value = Gjuhet_MKSQ._MKSQ_komercialist

        End If

        If System.IO.File.Exists(Variables.AppStartup & "\Pecat_" & My.MySettings.Default.Firma_Emri & ".jpg") = True Then
            Dim pecatImg As Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Variables.AppStartup & "\Pecat_" & My.MySettings.Default.Firma_Emri & ".jpg")))
            Me.pic_Pecat.Value = pecatImg
            Me.pic_Pecat_Footer.Value = pecatImg
        Else
            Me.pic_Pecat.Value = Nothing
            Me.pic_Pecat_Footer.Value = Nothing
        End If


        If My.MySettings.Default.Prg_Print_Klient_Pozita = "D" Then

            If My.MySettings.Default.Prg_Opt_MemoFakt = 1 Then   ' ako beeirem memo fakt
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.7, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Else
                Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0, Telerik.Reporting.Drawing.UnitType.Cm))
                Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0, Telerik.Reporting.Drawing.UnitType.Cm))
            End If

        ElseIf My.MySettings.Default.Prg_Opt_MemoFakt = 1 Then
            Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.1, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(9.0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 0.1, Telerik.Reporting.Drawing.UnitType.Cm))
        Else
            Me.Panel_Klient.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.Panel_Info.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(8.5, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(4.0, Telerik.Reporting.Drawing.UnitType.Cm))
        End If

        Me.t_FEmriFirmes.Value = My.MySettings.Default.Firma_Emri
        Me.t_FAdresa.Value = My.MySettings.Default.Firma_Adresa + "  " + My.MySettings.Default.Firma_AdresaBr + " * " + My.MySettings.Default.Firma_Mesto + " * " + My.MySettings.Default.Firma_Zip
        Me.t_Femail.Value = My.MySettings.Default.Firma_Tel + " * " + My.MySettings.Default.Firma_email + " * " + My.MySettings.Default.Firma_web
        Me.t_fZiro.Value = My.MySettings.Default.Firma_Ziro1
        Me.t_ziro2.Value = My.MySettings.Default.Firma_Ziro2
        Me.t_depo1.Value = My.MySettings.Default.Firma_Depo1
        Me.t_depo2.Value = My.MySettings.Default.Firma_Depo2
        Me.t_FIban.Value = My.MySettings.Default.Firma_IBAN1
        Me.t_FSwift.Value = My.MySettings.Default.Firma_SWIFT1

        If My.MySettings.Default.Firma_EdbMK = 1 Then
            Me.txt_FEDB.Value = "MK " + My.MySettings.Default.Firma_EDB
        Else
            If My.MySettings.Default.Prg_Print_Jazik = "MK" Then
                Me.txt_FEDB.Value = My.MySettings.Default.Firma_EDB + " Нее ДДВ Обврзник"
            ElseIf My.MySettings.Default.Prg_Print_Jazik = "SQ" Then
                Me.txt_FEDB.Value = My.MySettings.Default.Firma_EDB + " Nuk është TVSH Obligues"
            ElseIf My.MySettings.Default.Prg_Print_Jazik = "MKSQ" Then
                Me.txt_FEDB.Value = My.MySettings.Default.Firma_EDB + " Нее ДДВ Обврзник/Nuk është TVSH Obligues"
            End If

            If My.MySettings.Default.Prg_Print_Jazik = "MK" Then
                Me.t_J_cenabezddv.Value = "Цена со ДДВ"
            ElseIf My.MySettings.Default.Prg_Print_Jazik = "SQ" Then
                Me.t_J_cenabezddv.Value = "Çmimi me TVSH"
            ElseIf My.MySettings.Default.Prg_Print_Jazik = "MKSQ" Then
                Me.t_J_cenabezddv.Value = "Цена со ДДВ" + vbNewLine + "Çmimi me TVSH"
            End If
        End If

        Me.picpotpis.Value = "=Fields.potpis"
        Me.picpotpis_Footer.Value = "=Fields.potpis"

        If My.MySettings.Default.Prg_Print_Jazik = "MK" Then
            Me.t_J_TekstiPosht.Value = My.MySettings.Default.Prg_Print_Text_Faktura
            Me.t_J_TekstiPosht_Footer.Value = My.MySettings.Default.Prg_Print_Text_Faktura
        ElseIf My.MySettings.Default.Prg_Print_Jazik = "SQ" Then
            Me.t_J_TekstiPosht.Value = My.MySettings.Default.Prg_Print_Text_Faktura2
            Me.t_J_TekstiPosht_Footer.Value = My.MySettings.Default.Prg_Print_Text_Faktura2
        ElseIf My.MySettings.Default.Prg_Print_Jazik = "MKSQ" Then
            Me.t_J_TekstiPosht.Value = My.MySettings.Default.Prg_Print_Text_Faktura + vbNewLine + My.MySettings.Default.Prg_Print_Text_Faktura2
            Me.t_J_TekstiPosht_Footer.Value = My.MySettings.Default.Prg_Print_Text_Faktura + vbNewLine + My.MySettings.Default.Prg_Print_Text_Faktura2
        End If


        If My.MySettings.Default.Prg_Opt_MemoFakt = 1 Then   ' ako beeirem memo fakt


            ' header
            Me.PictureBox1.Visible = False
            Me.t_FEmriFirmes.Visible = False
            Me.t_FAdresa.Visible = False
            Me.t_Femail.Visible = False
            Me.t_JZiro.Visible = False
            Me.t_JDeponent.Visible = False
            Me.j_edb.Visible = False

            ' footer
            Me.t_fZiro.Visible = False
            Me.t_ziro2.Visible = False
            Me.t_depo1.Visible = False
            Me.t_depo2.Visible = False
            Me.t_FIban.Visible = False
            Me.t_FSwift.Visible = False
            Me.t_FIban.Visible = False
            Me.t_FSwift.Visible = False
            Me.txt_FEDB.Visible = False
            Me.TextBox13.Visible = False
            Me.TextBox16.Visible = False
            Me.PicMemo.Visible = True

            If System.IO.File.Exists(Variables.AppStartup & "\MemoLogo_" & My.MySettings.Default.Firma_Emri & ".jpg") = True Then
                Me.PicMemo.Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Variables.AppStartup & "\MemoLogo_" & My.MySettings.Default.Firma_Emri & ".jpg")))
            End If

            Me.PicMemo.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm, Telerik.Reporting.Drawing.UnitType.Cm)
            Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Cm), New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 4.0, Telerik.Reporting.Drawing.UnitType.Cm))
            Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(My.Settings.Prg_Print_Memo_Fakt_Cm + 4.0 + 0.8, Telerik.Reporting.Drawing.UnitType.Cm)

        Else
            Me.PicMemo.Visible = False

            If System.IO.File.Exists(Variables.AppStartup & "\" & My.MySettings.Default.Firma_Emri & ".jpg") = True Then
                Me.PictureBox1.Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Variables.AppStartup & "\" & My.MySettings.Default.Firma_Emri & ".jpg")))

            End If
        End If

    End Sub
End Class
