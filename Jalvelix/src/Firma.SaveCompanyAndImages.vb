' Writes the form's company settings into the firma row with Firma_ID=1 of a MySQL database, and
' stores the logo, memo letterhead, stamp and decision pictures as JPEG bytes in columns of that
' same row. Each image method opens its own connection, encodes the picture into a memory stream,
' runs one UPDATE and closes the connection. The logo, memo and stamp methods also write a JPEG
' copy to the startup folder, named from My.Settings.Firma_Emri. get_Odluka_Picture reads the
' decision picture back into its box. Button1_Click only saves when kontrollo passes and two
' VAT-related option values agree. Option Compare Text makes the string comparisons here
' case-insensitive, so the _gjuha checks also match "MK".
Option Compare Text

Imports Jalvelix.Validimet
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Imports Infragistics.Win

Partial Public Class Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the company details, bank accounts and document and print options from the form.
    ''' Database errors during the update are shown in a message box. Errors before the command
    ''' runs, such as a failed connection open, are shown in a message box too.
    ''' </summary>
    Private Sub incizo_KNIG()
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim str As String
            Dim cmdd As New MySqlCommand
            ' Every column is bound through a named parameter, so the AddWithValue calls below do
            ' not have to follow the SET list's order. Only the row with Firma_ID=1 is touched; if
            ' that row does not exist, the update affects no rows and raises no error.
            str = "UPDATE firma SET Firma_Emri=@Emri, Firma_EmriShkurt=@EmriShkurt, Firma_EDBMK=@EDBMK, Firma_Adresa=@Adresa, Firma_AdresaBr=@AdresaBr, Firma_ZIP=@Zip, Firma_Mesto=@Mesto, Firma_VidSop=@VidSop, Firma_Dejnost_ID=@Dejnost_ID, Firma_email=@email, Firma_Tel=@tel, Firma_TelFax=@Telfax, Firma_Maticen=@Maticen, Firma_Tip=@Tip, Firma_Ziro1=@ziro1, Firma_Ziro2=@ziro2, Firma_Ziro3=@ziro3, Firma_Ziro4=@ziro4, Firma_Depo1=@depo1, Firma_Depo2=@depo2, Firma_Depo3=@depo3, Firma_Depo4=@depo4, Firma_Web=@Web, Firma_EDB=@EDB, Firma_Odluka_DDV=@Firma_Odluka_DDV, Firma_Odluka_FifoLifo=@Firma_Odluka_FifoLifo, Firma_Odluka_Ceni=@Firma_Odluka_Ceni,  Firma_Odluka_SubAnalitika=@Firma_Odluka_SubAnalitika, Firma_Odluka_FinStavki=@Firma_Odluka_FinStavki, Firma_Faktura_Barcode=@Firma_Faktura_Barcode, Firma_Opt_Maloprodazba=@Firma_Opt_Maloprodazba, Firma_Opt_ArtOpis=@Firma_Opt_ArtOpis, Firma_Opt_ArtPaket=@Firma_Opt_ArtPaket, Firma_Print_Jazik=@Firma_Print_Jazik, Firma_Print_Text_Faktura=@Firma_Print_Text_Faktura, Firma_Print_Text_Ispratnica=@Firma_Print_Text_Ispratnica, Firma_Print_ZaostanatDolg=@Firma_Print_ZaostanatDolg, Firma_Kusur=@Firma_Kusur, Firma_OptClubCardVkupno=@Firma_OptClubCardVkupno, Firma_Opt_IspratSlika=@Firma_Opt_IspratSlika, Firma_Opt_PromDok=@Firma_Opt_PromDok,  Firma_Print_Text_Faktura2=@Firma_Print_Text_Faktura2, Firma_Print_Text_Ispratnica2=@Firma_Print_Text_Ispratnica2, Firma_Opt_MemoFaktIsp=@Firma_Opt_MemoFaktIsp, Firma_Opt_ArtBarkodChar=@Firma_Opt_ArtBarkodChar, Firma_Opt_PrintKlientPozita=@Firma_Opt_PrintKlientPozita, Firma_Opt_CenaIsprat=@Firma_Opt_CenaIsprat, Firma_Opt_FinStavki_DolziPobaruva=@Firma_Opt_FinStavki_DolziPobaruva, Firma_Opt_FI_Rok=@Firma_Opt_FI_Rok , Firma_Opt_FI_Serija=@Firma_Opt_FI_Serija, Firma_Opt_FK_Br_Interna=@Firma_Opt_FK_Br_Interna, Firma_Email_Info=@Firma_Email_Info,  Firma_Memo_Fakt_cm=@Firma_Memo_Fakt_cm,  Firma_Memo_Isp_cm=@Firma_Memo_Isp_cm,  Firma_Print_Footer=@Firma_Print_Footer,  Firma_Valuta=@Firma_Valuta,  Firma_Cena_OrgED=@Firma_Cena_OrgED,  Firma_Rabnal_Zaliha=@Firma_Rabnal_Zaliha,  Firma_RumbDec=@Firma_RumbDec,  Firma_IspToFaktGrup=@Firma_IspToFaktGrup,  Firma_Grup_Art_Fakt=@Firma_Grup_Art_Fakt,  Firma_Knig_Ista_Programa=@Firma_Knig_Ista_Programa,  Firma_AnalitikaBrKar=@Firma_AnalitikaBrKar  WHERE Firma_ID=1"
            Try
                With cmdd
                    .CommandText = str
                    .Connection = conn
                    ' Text boxes supply their .Text string, while option sets and combos supply
                    ' .Value, so each column receives whatever the control currently holds.
                    .Parameters.AddWithValue("@Emri", txt_emri.Text)
                    .Parameters.AddWithValue("@EmriShkurt", txt_emrishkurt.Text)
                    .Parameters.AddWithValue("@EDBMK", opt_MK.Value)
                    .Parameters.AddWithValue("@Adresa", txt_adresa.Text)
                    .Parameters.AddWithValue("@AdresaBr", txt_adresanum.Text)
                    .Parameters.AddWithValue("@Zip", txt_posta.Text)
                    .Parameters.AddWithValue("@Mesto", txt_qyteti.Text)
                    .Parameters.AddWithValue("@VidSop", cmb_pronsia.Value)
                    .Parameters.AddWithValue("@Dejnost_ID", cmb_regjistri.Value)
                    .Parameters.AddWithValue("@email", txt_email.Text)
                    .Parameters.AddWithValue("@tel", txt_tel.Text)
                    .Parameters.AddWithValue("@Telfax", txt_telfax.Text)
                    .Parameters.AddWithValue("@Maticen", txt_nrAmz.Text)
                    .Parameters.AddWithValue("@Tip", cmb_FirmaTip.Value)
                    .Parameters.AddWithValue("@ziro1", txt_llog1.Text)
                    .Parameters.AddWithValue("@ziro2", txt_llog2.Text)
                    .Parameters.AddWithValue("@ziro3", txt_log3.Text)
                    .Parameters.AddWithValue("@ziro4", txt_llog4.Text)
                    .Parameters.AddWithValue("@depo1", txt_dep1.Text)
                    .Parameters.AddWithValue("@depo2", txt_dep2.Text)
                    .Parameters.AddWithValue("@depo3", txt_dep3.Text)
                    .Parameters.AddWithValue("@depo4", txt_dep4.Text)
                    .Parameters.AddWithValue("@NjesiPune", "")
                    .Parameters.AddWithValue("@EDB", txt_numTatimor.Text)
                    .Parameters.AddWithValue("@web", txt_web.Text)
                    .Parameters.AddWithValue("@Firma_Odluka_DDV", Opt_Mesecen_DDV.Value)
                    .Parameters.AddWithValue("@Firma_Odluka_FifoLifo", opt_NabCena.Value)
                    .Parameters.AddWithValue("@Firma_Odluka_Ceni", opt_Vid_zadolzuvanje.Value)
                    .Parameters.AddWithValue("@Firma_Odluka_SubAnalitika", Opt_Analitika.Value)
                    .Parameters.AddWithValue("@Firma_Odluka_FinStavki", opt_fin.Value)
                    .Parameters.AddWithValue("@Firma_Faktura_Barcode", opt_Barcode.Value)
                    .Parameters.AddWithValue("@Firma_Opt_Maloprodazba", opt_maloprodazba.Value)
                    .Parameters.AddWithValue("@Firma_Opt_ArtOpis", Opt_Art_Opis.Value)
                    .Parameters.AddWithValue("@Firma_Opt_ArtPaket", Opt_Art_Paket.Value)
                    .Parameters.AddWithValue("@Firma_Print_Jazik", c_PrintJazik.Value)
                    ' Each CRLF in the four print texts is replaced by the marker 123321 before
                    ' storing, so the two-line text A CRLF B is saved as A123321B. A lone CR or LF
                    ' is left as it is.
                    .Parameters.AddWithValue("@Firma_Print_Text_Faktura", t_text_Faktura.Text.Replace(vbCrLf, "123321"))
                    .Parameters.AddWithValue("@Firma_Print_Text_Ispratnica", t_text_Ispratnica.Text.Replace(vbCrLf, "123321"))
                    .Parameters.AddWithValue("@Firma_Print_ZaostanatDolg", opt_Zaostanat_Dolg_Faktura.Value)
                    .Parameters.AddWithValue("@Firma_Kusur", opt_Kusur.Value)
                    .Parameters.AddWithValue("@Firma_OptClubCardVkupno", opt_ClubCardVkupno.Value)
                    .Parameters.AddWithValue("@Firma_Opt_IspratSlika", opt_isp_Slika.Value)
                    .Parameters.AddWithValue("@Firma_Opt_PromDok", opt_Prom_Dok.Value)
                    .Parameters.AddWithValue("@Firma_Opt_ArtBarkodChar", opt_ArtBarkod_shk1.Value)
                    .Parameters.AddWithValue("@Firma_Print_Text_Ispratnica2", t_text_Ispratnica_2.Text.Replace(vbCrLf, "123321"))
                    .Parameters.AddWithValue("@Firma_Print_Text_Faktura2", t_text_Faktura_2.Text.Replace(vbCrLf, "123321"))
                    .Parameters.AddWithValue("@Firma_Opt_MemoFaktIsp", opt_Memo_Fakt_Isp.Value)
                    .Parameters.AddWithValue("@Firma_Opt_PrintKlientPozita", Opt_Print_Pozita.Value)
                    .Parameters.AddWithValue("@Firma_Opt_CenaIsprat", opt_Vid_Ceni_Isptanica.Value)
                    .Parameters.AddWithValue("@Firma_Opt_FinStavki_DolziPobaruva", Opt_Fin_Stavki_DolziPob.Value)
                    .Parameters.AddWithValue("@Firma_Opt_FI_Rok", Opt_Kol_Rok.Value)
                    .Parameters.AddWithValue("@Firma_Opt_FI_Serija", Opt_Kol_Serija.Value)
                    .Parameters.AddWithValue("@Firma_Opt_FK_Br_Interna", opt_Fakt_Br.Value)
                    .Parameters.AddWithValue("@Firma_Email_Info", email_info.Text)
                    .Parameters.AddWithValue("@Firma_Memo_Isp_cm", t_Ispt_H.Value)
                    .Parameters.AddWithValue("@Firma_Memo_Fakt_cm", t_Fakt_H.Value)
                    .Parameters.AddWithValue("@Firma_Print_Footer", opt_Print_Footer.Value)
                    .Parameters.AddWithValue("@Firma_Valuta", cmb_valuta.Value)
                    .Parameters.AddWithValue("@Firma_Cena_OrgED", opt_Cena_OE.Value)
                    .Parameters.AddWithValue("@Firma_Rabnal_Zaliha", opt_nam_zaliha_od_rab_nalog.Value)
                    .Parameters.AddWithValue("@Firma_RumbDec", cmb_Rumbulaksim.Value)
                    .Parameters.AddWithValue("@Firma_IspToFaktGrup", opt_IspratToFaktGrup.Value)
                    .Parameters.AddWithValue("@Firma_Grup_Art_Fakt", opt_grup_art_fakt.Value)
                    .Parameters.AddWithValue("@Firma_Knig_Ista_Programa", opt_Knig_prg.Value)
                    .Parameters.AddWithValue("@Firma_AnalitikaBrKar", opt_AnalitikaBrKar.Value)
                    ' The Finally closes the connection whether or not this succeeds. The outer
                    ' Catch therefore only sees failures that happen before this inner Try, such
                    ' as Open.
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                conn.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the company logo in the database and as a JPEG file in the startup folder. A
    ''' failed database update is shown and the file is not written; other errors are swallowed.
    ''' </summary>
    Public Sub setpicture()
        Try
            Dim image1 As Bitmap
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim stream As New System.IO.MemoryStream()
            ' ResizeImage is called with 263 by 224, and its result is JPEG-encoded into the
            ' stream; those bytes are what Firma_Logo receives.
            Dim rimage As Image = ResizeImage(PictureBox1.Image, 263, 224)
            rimage.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
            Dim originalImage As Byte() = stream.ToArray()
            Dim fileSize As UInt32
            fileSize = stream.Length
            stream.Close()
            ' The connection is opened only after encoding, so an encoding failure reaches the
            ' outer Catch before any connection is open.
            conn.Open()

            ' A failed database update is shown here, and the file below is then not written.
            Try
                Dim strQ As String
                strQ = "UPDATE firma SET Firma_Logo=@Firma_Logo  WHERE Firma_ID=1"

                Dim commandUpdate As New MySqlCommand(strQ, conn)
                With commandUpdate
                    .Parameters.AddWithValue("@Firma_Logo", originalImage)
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                ' The connection is closed here because Exit Sub skips the Close further down.
                conn.Close()
                MsgBox(ex.Message)
                Exit Sub
            End Try
            conn.Close()

            ' The file name is built from My.Settings.Firma_Emri, not from txt_emri, so it uses
            ' the setting's value at the time of the call.
            Dim FotoFilePath As String = AppStartup & "\" & My.Settings.Firma_Emri & ".jpg"
            ' Any existing copy is removed first, so if the save below fails, no file remains at
            ' this path.
            If System.IO.File.Exists(FotoFilePath) Then
                System.IO.File.Delete(FotoFilePath)
            End If


            ' The disk copy is cloned from PictureBox1.Image itself, not from the resized rimage,
            ' so the file keeps the picture's own size while the database holds ResizeImage's
            ' result.
            image1 = DirectCast(PictureBox1.Image.Clone(), Bitmap)
            FotoFilePath = AppStartup & "\" & My.Settings.Firma_Emri & ".jpg"

            image1.Save(FotoFilePath, System.Drawing.Imaging.ImageFormat.Jpeg)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Stores the memo letterhead picture, resized with 1100 by 200, in Firma_Logo_Memo and as a
    ''' MemoLogo_ file in the startup folder. When picMemo has no image, nothing is done, and the
    ''' stored column and file stay as they were.
    ''' </summary>
    Public Sub setpictureMemo()
        If Not picMemo.Image Is Nothing Then
            Try
                Dim image1 As Bitmap
                Dim conn As New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim stream As New System.IO.MemoryStream()
                Dim rimage As Image = ResizeImage(picMemo.Image, 1100, 200)
                rimage.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim originalImage As Byte() = stream.ToArray()
                Dim fileSize As UInt32
                fileSize = stream.Length
                stream.Close()

                Try
                    Dim strQ As String
                    strQ = "UPDATE firma SET Firma_Logo_Memo=@Firma_Logo_Memo  WHERE Firma_ID=1"

                    Dim commandUpdate As New MySqlCommand(strQ, conn)
                    With commandUpdate
                        .Parameters.AddWithValue("@Firma_Logo_Memo", originalImage)
                        .ExecuteNonQuery()
                    End With
                Catch ex As Exception
                    ' Unlike setpicture, a failed update is only shown here. Execution continues,
                    ' so the disk file is still replaced even though the database kept its old
                    ' picture.
                    MsgBox(ex.Message)
                End Try
                conn.Close()

                Dim FotoFilePath As String = AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg"
                If System.IO.File.Exists(FotoFilePath) Then
                    System.IO.File.Delete(FotoFilePath)
                End If

                ' The file comes from the resized rimage, the same image whose bytes went to the
                ' database. The DirectCast needs ResizeImage to have returned a Bitmap; otherwise
                ' it throws and the empty Catch drops the error before any file is written.
                image1 = DirectCast(rimage.Clone(), Bitmap)
                FotoFilePath = AppStartup & "\MemoLogo_" & My.Settings.Firma_Emri & ".jpg"

                image1.Save(FotoFilePath, System.Drawing.Imaging.ImageFormat.Jpeg)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as setpictureMemo for the stamp, resized with 150 by 150, into
    ''' Firma_Logo_Pecat and a Pecat_ file. The difference is that an empty pic_Pecat removes the
    ''' stamp from both places.
    ''' </summary>
    Public Sub setpicturePecat()
        If Not pic_Pecat.Image Is Nothing Then
            Try
                Dim image1 As Bitmap
                Dim conn As New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim stream As New System.IO.MemoryStream()
                Dim rimage As Image = ResizeImage(pic_Pecat.Image, 150, 150)
                rimage.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim originalImage As Byte() = stream.ToArray()
                Dim fileSize As UInt32
                fileSize = stream.Length
                stream.Close()

                Try
                    Dim strQ As String
                    strQ = "UPDATE firma SET Firma_Logo_Pecat=@Firma_Logo_Pecat  WHERE Firma_ID=1"

                    Dim commandUpdate As New MySqlCommand(strQ, conn)
                    With commandUpdate
                        .Parameters.AddWithValue("@Firma_Logo_Pecat", originalImage)
                        .ExecuteNonQuery()
                    End With
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
                conn.Close()

                Dim FotoFilePath As String = AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg"
                If System.IO.File.Exists(FotoFilePath) Then
                    System.IO.File.Delete(FotoFilePath)
                End If

                image1 = DirectCast(rimage.Clone(), Bitmap)
                FotoFilePath = AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg"

                image1.Save(FotoFilePath, System.Drawing.Imaging.ImageFormat.Jpeg)
            Catch ex As Exception

            End Try
        Else
            ' To remove the stamp, the file is deleted first, then the column is updated with
            ' Nothing as its value. Open here sits outside any Try, so a connection failure
            ' propagates to the caller after the file is already gone.
            Dim FotoFilePath As String = AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg"
            If System.IO.File.Exists(FotoFilePath) Then
                System.IO.File.Delete(FotoFilePath)
            End If
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Try
                Dim strQ As String
                strQ = "UPDATE firma SET Firma_Logo_Pecat=@Firma_Logo_Pecat  WHERE Firma_ID=1"

                Dim commandUpdate As New MySqlCommand(strQ, conn)
                With commandUpdate
                    .Parameters.AddWithValue("@Firma_Logo_Pecat", Nothing)
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            conn.Close()
        End If
    End Sub
    ''' <summary>
    ''' Stores the decision picture in Firma_Odluka_Foto. An empty picture box first gets a drawn
    ''' placeholder, which is then saved, so a successful update writes either the user's picture or
    ''' the placeholder.
    ''' </summary>
    Public Sub Save_Picture_Odluka()
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)
        ' Open is outside the Try, so a connection failure is not caught by this method and goes
        ' to the caller.
        conn.Open()

        Try
            Dim strQ As String
            Dim stream As New System.IO.MemoryStream()

            If pic_Box_Odluka.Image Is Nothing Then
                Dim bmp As New Bitmap(200, 100)
                Dim g As Graphics = Graphics.FromImage(bmp)
                Dim myindex As Integer
                myindex = 0
                ' l takes the values 11, 31, 51, 71 and 91, five passes in all, while myindex runs
                ' 0, 20, 40, 60, 80 alongside it. Each pass paints a 10-pixel red band at myindex
                ' and a 10-pixel white band starting at l, across the full 200-pixel width.
                For l As Integer = 11 To 100 Step 20
                    g.FillRectangle(Brushes.Red, 0, myindex, 200, 10)
                    g.FillRectangle(Brushes.White, 0, l, 200, 10)
                    myindex += 20
                Next
                g.Dispose()
                ' Because the placeholder is assigned to the picture box, the form shows it
                ' afterwards, and a later call saves it like any other picture.
                pic_Box_Odluka.Image = bmp

                pic_Box_Odluka.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
            Else
                pic_Box_Odluka.Image.Save(stream, System.Drawing.Imaging.ImageFormat.Jpeg)
            End If

            Dim originalImage As Byte() = stream.ToArray()
            Dim fileSize As UInt32
            fileSize = stream.Length
            stream.Close()

            strQ = "UPDATE firma SET Firma_Odluka_Foto=@Firma_Odluka_Foto  WHERE Firma_ID=1"

            Dim commandUpdate As New MySqlCommand(strQ, conn)
            With commandUpdate
                .Parameters.AddWithValue("@Firma_Odluka_Foto", originalImage)
                .ExecuteNonQuery()
            End With

        Catch ex As Exception
            ' The connection is closed before Exit Sub because the Close at the end is skipped on
            ' this path.
            conn.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try

        conn.Close()
    End Sub

    ''' <summary>
    ''' Loads Firma_Odluka_Foto of row 1 into pic_Box_Odluka through Byte2Image. If the query
    ''' returns no row, Rows(0) throws and the empty Catch leaves the picture box unchanged; the
    ''' same happens for any failure while opening or filling.
    ''' </summary>
    Private Sub get_Odluka_Picture()
        Try
            Dim cn As New MySqlConnection
            Dim dap As MySqlDataAdapter
            Dim dt As New DataTable
            cn.ConnectionString = My.Settings.DBConnStr
            cn.Open()
            Dim sql As String = "SELECT  Firma_Odluka_Foto FROM Firma WHERE Firma_ID=1;"
            dap = New MySqlDataAdapter(sql, cn)
            dap.Fill(dt)
            ' The connection can close before the conversion because the DataTable already holds
            ' the bytes.
            cn.Close()
            pic_Box_Odluka.Image = Byte2Image(dt.Rows(0).Item(0))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click

        OpenImage()

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Saving goes ahead only when kontrollo returns True and opt_MK and Opt_Mesecen_DDV are
        ' both zero or both non-zero. For example, opt_MK=1 with Opt_Mesecen_DDV=0 falls to the
        ' Else branch, shows the warning and saves nothing, while 1 and 1 calls incizoj_Tedhenat.
        ' When kontrollo returns False, this handler does nothing further.
        If kontrollo() = True Then
            If (opt_MK.Value = 0) And (Opt_Mesecen_DDV.Value = 0) Then
                incizoj_Tedhenat()
            ElseIf (opt_MK.Value <> 0) And (Opt_Mesecen_DDV.Value <> 0) Then
                incizoj_Tedhenat()
            Else
                ' _gjuha picks the warning's language. Any value other than mk, sq or tr gets the
                ' Macedonian text, the same as mk.
                If _gjuha() = "mk" Then
                    MsgBox("Проверете ги Податоците ДДВ МК ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Ju lutemi kontrolloni të dhënat TVSH ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("KDV verilerini kontrol edin MK ", MsgBoxStyle.Critical, "DIKKAT !!!")
                Else
                    MsgBox("Проверете ги Податоците ДДВ МК ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                Exit Sub
            End If

        End If

    End Sub

End Class
