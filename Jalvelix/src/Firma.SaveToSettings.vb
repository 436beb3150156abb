' Takes the company details and program options entered on this form, stores them in My.Settings,
' and then writes the register number to an INI file. incizoj_Tedhenat drives the save. It first
' checks that the register number can be converted to an integer, then runs the settings copy and
' the picture steps in a fixed order. It closes the form only after the INI write succeeds.
' incizosettings moves every control value into My.Settings and ends with the backup call, while
' Button2 leaves without saving.
Partial Public Class Firma
    Inherits System.Windows.Forms.Form

    Sub incizoj_Tedhenat()

        ' The parsed value is thrown away. This block only refuses a register number that CInt
        ' cannot convert, so an entry such as "abc" shows the conversion message and leaves every
        ' setting unchanged.
        Try
            Dim arka_ As Integer = CInt(txt_arkaNum.Text)
        Catch ex As InvalidCastException
            MessageBox.Show(ex.Message, Me.Text)
            Exit Sub
        End Try

        ' None of these six calls is inside a Try, so an exception from one of them goes to the
        ' caller and skips the calls after it and the INI update.
        incizo_KNIG()
        incizosettings()
        Save_Picture_Odluka()
        setpicture()
        setpictureMemo()
        setpicturePecat()

        'Update App.Ini
        Try
            ' This must run after incizosettings, because that is where Firma_Arka is copied from
            ' the text box. Run any earlier, the INI would get the previous register number. Any
            ' failure in this block is reported, and the form stays open.
            Dim app_ As IniFile
            app_ = New IniFile
            ' The value written is the Integer that incizosettings has just stored, not the text
            ' box contents.
            app_.SetKeyValue("AppSettings", "Firma_Arka", My.Settings.Firma_Arka)
            ' The file goes into the folder held by AppStartup, and any failure to write it is
            ' handled by the Catch below.
            app_.Save(AppStartup & "\AppSetting.ini")

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text)
            Exit Sub
        End Try

        ' Reached only when every step above finished without throwing and the INI update
        ' succeeded.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Releases the form without running incizoj_Tedhenat, so no entered value reaches My.Settings
    ''' or the INI file.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Dispose()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies one control into each matching setting and does no checks of its own. It depends on
    ''' incizoj_Tedhenat having already validated the register number.
    ''' </summary>
    Private Sub incizosettings()
        My.Settings.Firma_Emri = txt_emri.Text
        My.Settings.Firma_EmriShkurt = txt_emrishkurt.Text

        My.Settings.Firma_EDB = txt_numTatimor.Text
        My.Settings.Firma_EdbMK = CType(opt_MK.Value, String)
        My.Settings.Firma_NrAmz = txt_nrAmz.Text

        ' CInt reads the text with the current culture; a blank or non-numeric register number is
        ' refused by incizoj_Tedhenat before anything is saved. A fractional entry is rounded to
        ' even, so 2.5 becomes 2 and 3.5 becomes 4.
        My.Settings.Firma_Arka = CInt(txt_arkaNum.Text)
        My.Settings.Firma_Adresa = txt_adresa.Text

        My.Settings.Firma_AdresaBr = txt_adresanum.Text
        My.Settings.Firma_Zip = txt_posta.Text
        My.Settings.Firma_Mesto = txt_qyteti.Text

        My.Settings.Firma_Tel = txt_tel.Text
        My.Settings.Firma_TelFax = txt_telfax.Text

        My.Settings.Firma_email = txt_email.Text
        My.Settings.Firma_web = txt_web.Text

        My.Settings.Firma_Ziro1 = txt_llog1.Text
        My.Settings.Firma_Depo1 = txt_dep1.Text
        My.Settings.Firma_Ziro2 = txt_llog2.Text
        My.Settings.Firma_Depo2 = txt_dep2.Text

        My.Settings.Firma_Tip = CType(cmb_FirmaTip.Value, String)

        '''''VID
        My.Settings.Prg_Odluka_VidDDV = CByte(Opt_Mesecen_DDV.Value)
        My.Settings.Prg_Odluka_NabCeni = CByte(opt_NabCena.Value)
        My.Settings.Prg_Odluka_Zadolzenie = CByte(opt_Vid_zadolzuvanje.Value)
        My.Settings.Prg_Fin_Subanalitika = CByte(Opt_Analitika.Value)

        My.Settings.Firma_IBAN1 = txt_log3.Text
        My.Settings.Firma_SWIFT1 = txt_dep3.Text

        'VKLUCI/ISKLUCI MODUL FINANSISKI NALOZI
        My.Settings.Prg_Fin_Nalozi = CByte(opt_fin.Value)

        'VKLUCI/ISKLUCI Barcode
        My.Settings.Prg_Fakt_Barcode = CByte(opt_Barcode.Value)

        '''''''''MALOPRODAZBA '''''''''''''
        My.Settings.Prg_Opt_Maloprodazba = CType(opt_maloprodazba.Value, String)
        '''''''''''''''''''''''''OPIS ARIKLI ''''''''''
        My.Settings.Prg_Opr_Art_Opis = CType(Opt_Art_Opis.Value, String)
        My.Settings.Prg_Opt_Art_Paket = CType(Opt_Art_Paket.Value, String)
        My.Settings.Prg_Print_Jazik = CType(c_PrintJazik.Value, String)
        My.Settings.Prg_Print_Text_Faktura = t_text_Faktura.Text
        My.Settings.Prg_Print_Text_Ispratnica = t_text_Ispratnica.Text
        ' Converted with CInt instead of CByte like the option flags around it, so a value above
        ' 255 does not throw here.
        My.Settings.Prg_Print_Text_ZaostanatDolg = CInt(opt_Zaostanat_Dolg_Faktura.Value)
        '''''''''''''''' POS KUSUR'''''''''''''''''''
        My.Settings.Prg_POS_Kusur = CByte(opt_Kusur.Value)

        '''''''''CLUB CARD '''''''''''''''''''''''''
        My.Settings.Prg_Opt_Club_Card_Vkupno = CType(opt_ClubCardVkupno.Value, String)
        My.Settings.Prg_Opt_Isp_Slika = CByte(opt_isp_Slika.Value)
        My.Settings.Prg_Opt_PromPostDok = CType(opt_Prom_Dok.Value, String)
        My.Settings.Prg_Opt_Art_Barcode_Char = CType(opt_ArtBarkod_shk1.Value, String)
        My.Settings.Prg_Opt_MemoFakt = CType(opt_Memo_Fakt_Isp.Value, String)
        My.Settings.Prg_Print_Text_Faktura2 = t_text_Faktura_2.Text
        My.Settings.Prg_Print_Text_Ispratnica2 = t_text_Ispratnica_2.Text
        My.Settings.Prg_Print_Klient_Pozita = CType(Opt_Print_Pozita.Value, String)
        My.Settings.Prg_Opt_Ispratnica_Cena = CType(opt_Vid_Ceni_Isptanica.Value, String)
        '''''' KARTICKA NA PARTNER '''''''''''

        My.Settings.Prg_Opt_FinStavki_DolziPobaruva = CType(Opt_Fin_Stavki_DolziPob.Value, String)

        My.Settings.Prg_Opt_FI_Rok = CType(Opt_Kol_Rok.Value, String)
        My.Settings.Prg_Opt_FI_Serija = CType(Opt_Kol_Serija.Value, String)
        My.Settings.Prg_Opt_Fakr_Br_Int = CType(opt_Fakt_Br.Value, String)

        My.Settings.Prg_Email_Info = email_info.Text

        ' CDbl keeps fractional heights, so 2.5 is stored as 2.5 instead of being rounded.
        My.Settings.Prg_Print_Memo_Fakt_Cm = CDbl(t_Fakt_H.Value)
        My.Settings.Prg_Print_Memo_Isp_Cm = CDbl(t_Ispt_H.Value)
        My.Settings.Prg_Print_Footer = CType(opt_Print_Footer.Value, String)

        My.Settings.Prg_Valuta = CType(cmb_valuta.Value, String)
        My.Settings.Prg_Cena_Org_ED = CType(opt_Cena_OE.Value, String)
        My.Settings.Prg_RabNal_Zaliha = CType(opt_nam_zaliha_od_rab_nalog.Value, String)

        My.Settings.Firma_RumbDec = CType(cmb_Rumbulaksim.Value, String)

        My.Settings.Prg_IspToFakt_Grup = CType(opt_IspratToFaktGrup.Value, String)
        My.Settings.Prg_Print_Grup_Art_Fakt = CType(opt_grup_art_fakt.Value, String)
        ' Settings_Krijo_Beckup comes after this last assignment, so it runs only when every
        ' conversion above has succeeded.
        My.Settings.Firma_Ist_Knig = CType(opt_Knig_prg.Value, String)
        ''''----->SETTINGS
        Call Settings_Krijo_Beckup()
    End Sub

End Class
