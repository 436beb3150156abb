' Loads the one company-settings row (Firma_ID=1) from MySQL into this form's text boxes, option
' sets, combos and picture boxes, and lets the user pick image files for two picture boxes.
' lexodb_Print opens a connection from My.Settings.DBConnStr, fills a DataSet through an adapter
' and closes the connection. It then copies each column into its control by ordinal position, so
' the SELECT's column order and the Item(n) indexes must be changed together. OpenImage and
' OpenImage_Odluka share OpenFileDialog1, and OpenImage writes to PictureBox1, the same box
' lexodb_Print fills from the stored logo.
Imports MySql.Data.MySqlClient
Partial Public Class Firma
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_dep4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_dep3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_dep2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_dep1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_llog4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_log3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_llog2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_llog1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Filled from column 15, Firma_Maticen, in lexodb_Print.
    ''' </summary>
    Friend WithEvents txt_nrAmz As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Filled from column 25, Firma_EDB; column 24 (Firma_NjesiPune) is skipped.
    ''' </summary>
    Friend WithEvents txt_numTatimor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_emrishkurt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Receives column 4, Firma_EDBMK, as its Value, so that value must match one of this option
    ''' set's item values.
    ''' </summary>
    Friend WithEvents opt_MK As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents txt_web As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_telfax As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_email As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_tel As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_qyteti As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_adresa As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_posta As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_adresanum As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmb_FirmaTip As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents t_text_Faktura As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents c_PrintJazik As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents t_text_Ispratnica As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents opt_Zaostanat_Dolg_Faktura As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents picMemo As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents opt_Memo_Fakt_Isp As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents t_text_Ispratnica_2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_text_Faktura_2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Opt_Print_Pozita As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents pic_Pecat As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents t_Ispt_H As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_Fakt_H As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents opt_Print_Footer As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmb_pronsia As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents opt_IspratToFaktGrup As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmb_Rumbulaksim As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents opt_nam_zaliha_od_rab_nalog As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_Cena_OE As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents cmb_valuta As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents email_info As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents opt_Fakt_Br As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Opt_Kol_Rok As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Opt_Kol_Serija As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents Opt_Fin_Stavki_DolziPob As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_Vid_Ceni_Isptanica As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_ArtBarkod_shk1 As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_Prom_Dok As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_ClubCardVkupno As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_isp_Slika As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents opt_Kusur As Infragistics.Win.UltraWinEditors.UltraOptionSet

    ''' <summary>
    ''' Reads the company row by position into controls, assigning them one at a time; if no row has
    ''' Firma_ID=1, Rows(0) throws before any control is touched, and the Catch shows the error.
    ''' </summary>
    Private Sub lexodb_Print()

        ' Created outside the Try so the Finally block can dispose it even when Open or the query
        ' fails.
        Dim konekcija As New MySqlConnection
        Try

            Dim sdaStudenti As MySqlDataAdapter
            Dim dstStudenti As New DataSet


            konekcija.ConnectionString = My.Settings.DBConnStr
            konekcija.Open()
   ' Item indexes below follow this column list from 0: Firma_ID is 0, Firma_Logo is 30,
   ' Firma_Logo_Memo is 49 and Firma_AnalitikaBrKar is 68. Inserting a column anywhere shifts
   ' every later index.
   Dim strSQLStudenti As String = "SELECT Firma.Firma_ID, Firma.Firma_Emri, Firma.Firma_EmriShkurt,Firma.Firma_ArkaNr, Firma.Firma_EDBMK, Firma.Firma_Adresa, Firma.Firma_AdresaBr,Firma.Firma_zip,Firma.Firma_Mesto,Firma.Firma_VidSop, Firma.Firma_Dejnost_ID, Firma.Firma_email, Firma.Firma_web, Firma.Firma_Tel, Firma.Firma_TelFax, Firma.Firma_Maticen, Firma.Firma_Ziro1, Firma.Firma_Depo1, Firma.Firma_Ziro2, Firma.Firma_Depo2, Firma.Firma_Ziro3, Firma.Firma_Depo3, Firma.Firma_Ziro4, Firma.Firma_Depo4, Firma.Firma_NjesiPune, Firma.Firma_EDB, Firma.Firma_Tip, Firma_Odluka_DDV, Firma_Odluka_FifoLifo, Firma_Odluka_Ceni , Firma_Logo, Firma_Odluka_SubAnalitika, Firma_Odluka_FinStavki, Firma_Faktura_Barcode, Firma_Opt_Maloprodazba, Firma_Opt_ArtOpis, Firma_Opt_ArtPaket, Firma_Print_Jazik, Firma_Print_Text_Faktura, Firma_Print_Text_Ispratnica, Firma_Print_ZaostanatDolg, Firma_Kusur, Firma_OptClubCardVkupno, Firma_Opt_IspratSlika, Firma_Opt_PromDok, Firma_Opt_ArtBarkodChar, Firma_Print_Text_Faktura2, Firma_Print_Text_Ispratnica2, Firma_Opt_MemoFaktIsp, Firma_Logo_Memo, Firma_Opt_PrintKlientPozita, Firma_Logo_Pecat, Firma_Opt_CenaIsprat, Firma_Opt_FinStavki_DolziPobaruva, Firma_Opt_FI_Rok, Firma_Opt_FI_Serija, Firma_Opt_FK_Br_Interna, Firma_Email_Info, Firma_Memo_Fakt_cm , Firma_Memo_Isp_cm, Firma_Print_Footer, Firma_Valuta, Firma_Cena_OrgED, Firma_Rabnal_Zaliha, Firma_RumbDec, Firma_IspToFaktGrup, Firma_Grup_Art_Fakt, Firma_Knig_Ista_Programa, Firma_AnalitikaBrKar FROM Firma WHERE Firma_ID=1;"

            sdaStudenti = New MySqlDataAdapter(strSQLStudenti, konekcija)
            ' The connection is already open, so Fill leaves it open. It is closed right after,
            ' because all later work reads only the in-memory DataSet.
            sdaStudenti.Fill(dstStudenti, "Firma")
            konekcija.Close()

            ' Item returns Object, and assigning it to a String property converts it. A NULL in
            ' any column read this way, but for the optional text fields that go through NotNull,
            ' throws on conversion from DBNull, which ends the load here.
            txt_emri.Text = dstStudenti.Tables(0).Rows(0).Item(1)
            txt_emrishkurt.Text = dstStudenti.Tables(0).Rows(0).Item(2)
            ' The till number comes from the local setting rather than column 3 (Firma_ArkaNr). A
            ' non-numeric setting such as "abc" makes the box show "1".
            If IsNumeric(My.Settings.Firma_Arka) Then txt_arkaNum.Text = My.Settings.Firma_Arka Else txt_arkaNum.Text = 1
            opt_MK.Value = dstStudenti.Tables(0).Rows(0).Item(4)
            txt_adresa.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(5), "")
            txt_adresanum.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(6), "")
            txt_posta.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(7), "")
            txt_qyteti.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(8), "")
            ' Columns 9 and 10 go to combo Values, so the stored values must match the combo
            ' items' data values for an item to be selected.
            cmb_pronsia.Value = dstStudenti.Tables(0).Rows(0).Item(9)
            cmb_regjistri.Value = dstStudenti.Tables(0).Rows(0).Item(10)
            txt_email.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(11), "")
            txt_web.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(12), "")
            txt_tel.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(13), "")
            txt_telfax.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(14), "")
            txt_nrAmz.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(15), "")
            txt_llog1.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(16), "")
            txt_dep1.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(17), "")
            txt_llog2.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(18), "")
            txt_dep2.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(19), "")
            txt_log3.Text = dstStudenti.Tables(0).Rows(0).Item(20)
            txt_dep3.Text = dstStudenti.Tables(0).Rows(0).Item(21)
            txt_llog4.Text = dstStudenti.Tables(0).Rows(0).Item(22)
            txt_dep4.Text = dstStudenti.Tables(0).Rows(0).Item(23)
            txt_numTatimor.Text = dstStudenti.Tables(0).Rows(0).Item(25)
            cmb_FirmaTip.Value = dstStudenti.Tables(0).Rows(0).Item(26)
            ' Columns 27 to 29 are the Odluka decision flags (DDV, FifoLifo, Ceni) and set
            ' option-set values directly.
            Opt_Mesecen_DDV.Value = dstStudenti.Tables(0).Rows(0).Item(27)
            opt_NabCena.Value = dstStudenti.Tables(0).Rows(0).Item(28)
            opt_Vid_zadolzuvanje.Value = dstStudenti.Tables(0).Rows(0).Item(29)
            ' Column 30, Firma_Logo, goes through Byte2Image before being shown.
            PictureBox1.Image = Byte2Image(dstStudenti.Tables(0).Rows(0).Item(30))
            ' Columns 31 to 36 are further option flags, in SELECT order from SubAnalitika to
            ' ArtPaket.
            Opt_Analitika.Value = dstStudenti.Tables(0).Rows(0).Item(31)
            opt_fin.Value = dstStudenti.Tables(0).Rows(0).Item(32)
            opt_Barcode.Value = dstStudenti.Tables(0).Rows(0).Item(33)
            opt_maloprodazba.Value = dstStudenti.Tables(0).Rows(0).Item(34)
            Opt_Art_Opis.Value = dstStudenti.Tables(0).Rows(0).Item(35)
            Opt_Art_Paket.Value = dstStudenti.Tables(0).Rows(0).Item(36)
            ' Column 37, Firma_Print_Jazik, selects the print language in the combo.
            c_PrintJazik.Value = dstStudenti.Tables(0).Rows(0).Item(37)
            ' Stored print texts use the marker "123321" in place of line breaks, so
            ' "Line1123321Line2" shows as two lines. ToString turns a DBNull into an empty string,
            ' so a NULL text does not throw here.
            t_text_Faktura.Text = dstStudenti.Tables(0).Rows(0).Item(38).ToString.Replace("123321", vbNewLine)
            t_text_Ispratnica.Text = dstStudenti.Tables(0).Rows(0).Item(39).ToString.Replace("123321", vbNewLine)


            ' Columns 40 to 45 map in SELECT order from Firma_Print_ZaostanatDolg to
            ' Firma_Opt_ArtBarkodChar.
            opt_Zaostanat_Dolg_Faktura.Value = dstStudenti.Tables(0).Rows(0).Item(40)
            opt_Kusur.Value = dstStudenti.Tables(0).Rows(0).Item(41)
            opt_ClubCardVkupno.Value = dstStudenti.Tables(0).Rows(0).Item(42)
            opt_isp_Slika.Value = dstStudenti.Tables(0).Rows(0).Item(43)
            opt_Prom_Dok.Value = dstStudenti.Tables(0).Rows(0).Item(44)
            opt_ArtBarkod_shk1.Value = dstStudenti.Tables(0).Rows(0).Item(45)
            ' The second invoice and dispatch texts, columns 46 and 47, use the same line-break
            ' marker.
            t_text_Faktura_2.Text = dstStudenti.Tables(0).Rows(0).Item(46).ToString.Replace("123321", vbNewLine)
            t_text_Ispratnica_2.Text = dstStudenti.Tables(0).Rows(0).Item(47).ToString.Replace("123321", vbNewLine)
            opt_Memo_Fakt_Isp.Value = dstStudenti.Tables(0).Rows(0).Item(48)
            ' Column 49 is the memo image. A NULL clears the picture instead of reaching
            ' Byte2Image.
            If IsDBNull(dstStudenti.Tables(0).Rows(0).Item(49)) Then picMemo.Image = Nothing Else picMemo.Image = Byte2Image(dstStudenti.Tables(0).Rows(0).Item(49))
            ' Column 50, Firma_Opt_PrintKlientPozita, sets the client print position option.
            Opt_Print_Pozita.Value = dstStudenti.Tables(0).Rows(0).Item(50)
            ' Column 51 is the stamp image, handled the same way as the memo image.
            If IsDBNull(dstStudenti.Tables(0).Rows(0).Item(51)) Then pic_Pecat.Image = Nothing Else pic_Pecat.Image = Byte2Image(dstStudenti.Tables(0).Rows(0).Item(51))
            ' Columns 52 to 56 map in SELECT order from Firma_Opt_CenaIsprat to
            ' Firma_Opt_FK_Br_Interna.
            opt_Vid_Ceni_Isptanica.Value = dstStudenti.Tables(0).Rows(0).Item(52)
            Opt_Fin_Stavki_DolziPob.Value = dstStudenti.Tables(0).Rows(0).Item(53)
            Opt_Kol_Rok.Value = dstStudenti.Tables(0).Rows(0).Item(54)
            Opt_Kol_Serija.Value = dstStudenti.Tables(0).Rows(0).Item(55)
            opt_Fakt_Br.Value = dstStudenti.Tables(0).Rows(0).Item(56)

            ' Column 57 is Firma_Email_Info.
            email_info.Text = NotNull(dstStudenti.Tables(0).Rows(0).Item(57), "")
            ' Columns 58 and 59 (Firma_Memo_Fakt_cm and Firma_Memo_Isp_cm) fill numeric editors,
            ' so the stored values must fit those editors' ranges.
            t_Fakt_H.Value = dstStudenti.Tables(0).Rows(0).Item(58)
            t_Ispt_H.Value = dstStudenti.Tables(0).Rows(0).Item(59)
            ' Column 60 is Firma_Print_Footer.
            opt_Print_Footer.Value = dstStudenti.Tables(0).Rows(0).Item(60)


            ' Columns 61 to 64 are Firma_Valuta, Firma_Cena_OrgED, Firma_Rabnal_Zaliha and
            ' Firma_RumbDec. The first and last set combo values, which must match existing items.
            cmb_valuta.Value = dstStudenti.Tables(0).Rows(0).Item(61)
            opt_Cena_OE.Value = dstStudenti.Tables(0).Rows(0).Item(62)
            opt_nam_zaliha_od_rab_nalog.Value = dstStudenti.Tables(0).Rows(0).Item(63)
            cmb_Rumbulaksim.Value = dstStudenti.Tables(0).Rows(0).Item(64)

            ' Columns 65 to 68 close the list: IspToFaktGrup, Grup_Art_Fakt, Knig_Ista_Programa
            ' and AnalitikaBrKar.
            opt_IspratToFaktGrup.Value = dstStudenti.Tables(0).Rows(0).Item(65)
            opt_grup_art_fakt.Value = dstStudenti.Tables(0).Rows(0).Item(66)
            opt_Knig_prg.Value = dstStudenti.Tables(0).Rows(0).Item(67)
            opt_AnalitikaBrKar.Value = dstStudenti.Tables(0).Rows(0).Item(68)
            konekcija.Close()
        Catch ex As Exception
            ' Shows the full exception text. Controls assigned before the failing column keep
            ' their new values, and later ones keep whatever they held before.
            MsgBox(ex.ToString)
        Finally
            ' Runs on success and on failure, and closes the connection if it is still open.
            konekcija.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Replaces the logo in PictureBox1 with a user-chosen file. If the file is not a readable
    ''' image, FromFile throws to the caller and the old image stays.
    ''' </summary>
    Public Sub OpenImage()
        ' Cleared so the dialog does not preselect the file chosen in a previous call;
        ' OpenImage_Odluka shares this dialog.
        OpenFileDialog1.FileName = ""
        ' Opens image
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim path As String = OpenFileDialog1.FileName
            Dim oldImage As Image = PictureBox1.Image
            PictureBox1.Image = Image.FromFile(path)
            ' The old image is disposed only after the new one is assigned, so the box never
            ' paints a disposed image. Disposing also releases the lock that Image.FromFile holds
            ' on the earlier file.
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Same dialog flow as OpenImage, but the chosen file is shown in pic_Box_Odluka.
    ''' </summary>
    Public Sub OpenImage_Odluka()
        OpenFileDialog1.FileName = ""
        ' Opens image
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim path As String = OpenFileDialog1.FileName
            ' Image.FromFile keeps the chosen file locked while this image is in use.
            pic_Box_Odluka.Image = Image.FromFile(path)
        End If
    End Sub
End Class
