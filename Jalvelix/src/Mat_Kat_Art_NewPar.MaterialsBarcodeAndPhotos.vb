' Handles the article form's normative button, a composite article code built from four entry
' fields into a barcode, and the loading, clearing and saving of article pictures, all against the
' MySQL Art and mat_normativ tables. Leaving the code field pads it to five digits and copies an
' existing article's names, prices and flags into the form. Leaving the size field then assembles
' kon_barkod_ID from the stored parts and turns it into a barcode; when inserting, it rejects a
' barcode already in use before taking a new code from Next_Konto. The normative button opens a
' modal dialog, and on return it refreshes prices and the D/N product flag, whose change shows or
' hides that button. Option Compare Text makes string comparisons in this file case-insensitive,
' so "d" or "res" match "D" or "RES".
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Click handlers below bind through Handles clauses. Images in boxes 1 and
    ''' 2 are written to the database by setpicture1 and setpicture2.
    ''' </summary>
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox



    ''' <summary>
    ''' Size part of the composite code, held as text so kon_barkod_ID can be built by plain
    ''' concatenation; it changes only when t_Kon_Golemina holds a numeric value.
    ''' </summary>
    Dim kon_golemina As String

    ''' <summary>
    ''' Opens the normative dialog that matches the program type, then re-reads whether a normative
    ''' exists for the article and sets the D/N flag to match.
    ''' </summary>
    Private Sub btn_normativ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_normativ.Click


        ' Nothing happens unless the flag is D; txt_Sop_Proizvod_ValueChanged also hides the
        ' button whenever the flag is not D.
        If txt_Sop_Proizvod.Value = "D" Then

            ' The RES program type uses its own dialog and leaves every price field untouched
            ' after it closes.
            If My.Settings.Prg_llojProgrami = "RES" Then
                Dim NewForm_Mat_Kat_Art_Normativ_Rest As New Mat_Kat_Art_Normativ_Rest
                NewForm_Mat_Kat_Art_Normativ_Rest.Par_Lloj_Forme = Me.Lloj_Forme
                NewForm_Mat_Kat_Art_Normativ_Rest.Art_Sifra = txt_Sifra.Text
                NewForm_Mat_Kat_Art_Normativ_Rest.Art_Naziv = txt_naziv.Text
                NewForm_Mat_Kat_Art_Normativ_Rest.Art_Edmera = txt_EdMera.Value
                NewForm_Mat_Kat_Art_Normativ_Rest.Art_Barcode = txt_Bkode.Text
                NewForm_Mat_Kat_Art_Normativ_Rest.ShowDialog()

                ' ShowDialog blocks, so this check runs only after the dialog closes. If no row
                ' remains for the code, the flag becomes N, and the ValueChanged handler then
                ' hides the button.
                If (Funkcionet_Perbashketa.Kontrollo_Egziston_Tabela("mat_normativ") = True) Then

                    If (A_Egziston_Normativ(txt_Sifra.Value) = True) Then
                        txt_Sop_Proizvod.Value = "D"
                    Else
                        txt_Sop_Proizvod.Value = "N"
                    End If

                End If
            Else
                ' _Iznos is reset before the dialog, so the prices written afterwards start from 0
                ' unless _Iznos is changed while the dialog is open.
                _Iznos = 0

                Dim NewForm_Mat_Kat_Art_Normativ As New Mat_Kat_Art_Normativ
                NewForm_Mat_Kat_Art_Normativ.Par_Lloj_Forme = Me.Lloj_Forme
                NewForm_Mat_Kat_Art_Normativ.Art_Sifra = txt_Sifra.Text
                NewForm_Mat_Kat_Art_Normativ.Art_Naziv = txt_naziv.Text
                NewForm_Mat_Kat_Art_Normativ.Art_Edmera = txt_EdMera.Text
                NewForm_Mat_Kat_Art_Normativ.Art_Barcode = txt_Bkode.Text
                NewForm_Mat_Kat_Art_Normativ.ShowDialog()

                ' The price with tax is the net amount times one plus the rate shown in
                ' lbl_tatim_vlera. For example, _Iznos 100 with a label of "18" gives 100 * 1.18 =
                ' 118, passed through NUmDec2 with 2.
                txt_nabCenaSoDDV.Value = Funkcionet_Perbashketa.NUmDec2(_Iznos * (lbl_tatim_vlera.Text / 100 + 1), 2)
                txt_nabCena.Value = Funkcionet_Perbashketa.NUmDec2(_Iznos, 2)
                ' The planned supplier and sale prices both take the same net amount as the
                ' purchase price.
                txt_cena_Plan_Furn.Value = Funkcionet_Perbashketa.NUmDec2(_Iznos, 2)
                txt_cena_Plan_Shit.Value = Funkcionet_Perbashketa.NUmDec2(_Iznos, 2)

                If (Funkcionet_Perbashketa.Kontrollo_Egziston_Tabela("mat_normativ") = True) Then


                    If (A_Egziston_Normativ(txt_Sifra.Value) = True) Then
                        txt_Sop_Proizvod.Value = "D"
                    Else
                        txt_Sop_Proizvod.Value = "N"
                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Bound to both controls but reads only txt_Sop_Proizvod, so a change in either one
    ''' re-evaluates the button's visibility.
    ''' </summary>
    Private Sub txt_Sop_Proizvod_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Sop_Proizvod.ValueChanged, txt_ZaRestDane.ValueChanged
        If txt_Sop_Proizvod.Value = "D" Then
            btn_normativ.Visible = True
        Else
            btn_normativ.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns True when mat_normativ holds at least one row whose normativ_nrintern equals the
    ''' given code.
    ''' </summary>
    Function A_Egziston_Normativ(ByVal nrintern As String) As Boolean

        Dim sSQL As String = " SELECT mat_normativ.normativ_nrintern FROM mat_normativ WHERE mat_normativ.normativ_nrintern = @nrintern ;"

        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        dt = New DataTable
        Try
            Dim myConnection As MySqlConnection
            myConnection = New MySqlConnection
            myConnection.ConnectionString = My.Settings.DBConnStr
            myConnection.Open()

            Dim myCommand As New MySqlCommand
            myCommand.Connection = myConnection
            myCommand.CommandText = sSQL
            ' A Nothing argument is sent as an empty string, so the query always has a value
            ' bound.
            myCommand.Parameters.AddWithValue("@nrintern", If(nrintern, ""))

            dt.Clear()
            da = New MySqlDataAdapter(myCommand)
            da.Fill(dt)
            myConnection.Close()

            If dt.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' Any failure, including a failed connection, reads as no normative; the caller then
            ' sets the flag to N.
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Looks up an existing article whose ID holds the given five-character code and copies its
    ''' data into the form as a template, clearing the fields that must differ.
    ''' </summary>
    Sub kerko_egz_Sifr_Kon_New(ByVal shifra As String)

        ' SUBSTR takes 5 characters starting at position 4 of art_ID. Column indexes used below
        ' follow this list: 1 name, 2 tax, 3 group, 4 unit, 6–11 retail, supplier and wholesale
        ' prices without and with tax, 12 minimum stock, 13–15 the three flag columns, 16
        ' Art_Foto_ID, 18 Art_Model.
        Dim sSQL As String = " SELECT art.art_ID, art.Art_Emri, " & _
                " art.Art_Tatim_ID, " & _
                " art.Art_Grup_ID, " & _
                " art.Art_Njesia, " & _
                " art.Art_Pershkrim, " & _
                " art.Art_Cmimi_Pakic, " & _
                " art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, " & _
                " art.Art_Cmimi_Furnizues_DDV, " & _
                " art.Art_Cmimi_Shumic, " & _
                " art.Art_Cmimi_Shumic_DDV, " & _
                " art.Art_MinZaliha, " & _
                " art.Art_Sherbim, " & _
                " art.Art_MK, " & _
                " art.Art_Prodhim, Art_Foto_ID , art.Art_ZaRest, Art_Model " & _
                " FROM  art WHERE SUBSTR(art_ID FROM 4 FOR 5) = @shifra;"

        Dim da As MySqlDataAdapter
        Dim dt As DataTable
        dt = New DataTable
        Try
            Dim myConnection As MySqlConnection
            myConnection = New MySqlConnection
            myConnection.ConnectionString = My.Settings.DBConnStr
            myConnection.Open()


            Dim myCommand As New MySqlCommand
            myCommand.Connection = myConnection
            myCommand.CommandText = sSQL
            myCommand.Parameters.AddWithValue("@shifra", If(shifra, ""))

            dt.Clear()
            da = New MySqlDataAdapter(myCommand)
            da.Fill(dt)
            myConnection.Close()


            ' Only the first matching row is used. With no match, the form stays as it was.
            If dt.Rows.Count > 0 Then
                ' Barcode and code are blanked, and the three remaining composite parts are
                ' cleared below, so each must be entered again for the new article.
                txt_Bkode.Text = ""
                txt_Sifra.Text = ""
                txt_naziv.Text = dt.Rows(0).Item(1)
                txt_EdMera.Text = dt.Rows(0).Item(4)
                txt_Grupa.Value = dt.Rows(0).Item(3)
                txt_Tarifa.Value = dt.Rows(0).Item(2)

                t_kon_MZ.Value = Nothing
                t_Kon_Boja.Value = Nothing
                t_Kon_Golemina.Value = Nothing

                txt_cena_malo.Value = dt.Rows(0).Item(6)
                txt_Cena_malo_SoDDV.Value = dt.Rows(0).Item(7)
                Txt_cenaGolemo.Value = dt.Rows(0).Item(10)
                txt_CenGolemoSoDDV.Value = dt.Rows(0).Item(11)
                txt_nabCena.Value = dt.Rows(0).Item(8)
                txt_nabCenaSoDDV.Value = dt.Rows(0).Item(9)
                Txt_minZaliha.Value = dt.Rows(0).Item(12)


                ' Art_Foto_ID is used as a file path. A DBNull or empty value skips the load and
                ' keeps whatever image Pic_Box already shows.
                If IsDBNull(dt.Rows(0).Item(16)) OrElse dt.Rows(0).Item(16) = Nothing Then
                Else
                    Pic_Box.Image = Bitmap.FromFile(dt.Rows(0).Item(16))
                End If


                ' Column 14 is Art_MK, 13 is Art_Sherbim and 15 is Art_Prodhim.
                Dim MakProiz As Integer = dt.Rows(0).Item(14)

                Dim MatUsl As Integer = dt.Rows(0).Item(13)
                Dim SopProizvod As Integer = dt.Rows(0).Item(15)

                If (MakProiz = 0) Then
                    txt_MakProiz.Value = "N"
                Else
                    txt_MakProiz.Value = "D"
                End If

                ' Only values 0 to 5 are mapped; any other value leaves txt_MatUsl as it was.
                If (MatUsl = 0) Then
                    txt_MatUsl.Value = "M" 'materijal
                ElseIf (MatUsl = 1) Then
                    txt_MatUsl.Value = "U" 'usluga
                ElseIf (MatUsl = 2) Then
                    txt_MatUsl.Value = "K"
                ElseIf (MatUsl = 3) Then
                    txt_MatUsl.Value = "K2"
                ElseIf (MatUsl = 4) Then
                    txt_MatUsl.Value = "K3"
                ElseIf (MatUsl = 5) Then
                    txt_MatUsl.Value = "K4"
                End If

                ' Any nonzero value becomes D. Setting the value fires
                ' txt_Sop_Proizvod_ValueChanged, which shows or hides the normative button.
                If (SopProizvod = 0) Then
                    txt_Sop_Proizvod.Value = "N"
                Else
                    txt_Sop_Proizvod.Value = "D"
                End If


                txt_Model.Text = dt.Rows(0).Item(18)

            End If
        Catch ex As Exception
            ' Any exception, such as a failed connection or a column value that cannot be
            ' converted, is shown in full. Fields assigned before the failure keep their new
            ' values.
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Accepts only a numeric entry longer than two characters; anything else keeps focus in the
    ''' field.
    ''' </summary>
    Private Sub t_kon_Sifra_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_kon_Sifra.Leave

        If IsNumeric(t_kon_Sifra.Text) And t_kon_Sifra.Text.Length > 2 Then

            ' Padding comes first because the lookup compares exactly five characters. For
            ' example, "123" becomes "00123".
            t_kon_Sifra.Text = FixSifraKon(t_kon_Sifra.Text)

            kerko_egz_Sifr_Kon_New(t_kon_Sifra.Text)

            kon_Sifra = t_kon_Sifra.Text
            ' Parts join in the fixed order code, MZ, colour, size, so the same entries always
            ' yield the same key.
            kon_barkod_ID = kon_Sifra & kon_MZ & kon_boja & kon_golemina
        Else
            t_kon_Sifra.Focus()
            t_kon_Sifra.Select()

        End If

    End Sub

    ''' <summary>
    ''' Left-pads the input with zeros to five characters, so "42" becomes "00042". An input of five
    ''' or more characters is returned unchanged, because the loop range is then empty.
    ''' </summary>
    Function FixSifraKon(ByVal String1 As String) As String

        Dim Shifra As String = String1
        Dim Lenght_Shifr_Art As Integer = 5

        If (String1.Length <> Lenght_Shifr_Art) Then
            For i As Integer = 1 To Lenght_Shifr_Art - String1.Length
                Shifra = "0" & Shifra
            Next
            Return Shifra
        Else
            Return String1
        End If


    End Function

    Private Sub t_kon_MZ_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_kon_MZ.Leave
        ' A non-numeric entry is ignored, and the previous kon_MZ stays in the key.
        If IsNumeric(t_kon_MZ.Value) Then

            kon_MZ = t_kon_MZ.Value
            kon_barkod_ID = kon_Sifra & kon_MZ & kon_boja & kon_golemina

        End If
    End Sub

    Private Sub t_Kon_Golemina_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_Kon_Golemina.Leave

        If IsNumeric(t_Kon_Golemina.Value) Then

            kon_golemina = t_Kon_Golemina.Value
            kon_barkod_ID = kon_Sifra & kon_MZ & kon_boja & kon_golemina

            ' The uniqueness check and the new code apply only to the KON and KONX program types,
            ' and only in Insert mode.
            If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

                Select Case Me.Lloj_Forme
                    Case "Insert"
                        ' Under Option Compare Text, an empty string equals Nothing. A blank part
                        ' therefore counts as missing and sends the user back to the code field.
                        If (kon_barkod_ID = Nothing Or t_kon_Sifra.Value = Nothing Or t_kon_MZ.Value = Nothing Or t_Kon_Boja.Value = Nothing Or t_Kon_Golemina.Value = Nothing) Then
                            t_kon_Sifra.Focus()
                            t_kon_Sifra.Select()
                            Exit Sub
                        End If

                        ' The barcode comes from the concatenated key through FixBarKod. That
                        ' result, not the raw key, is the value checked for duplicates.
                        txt_Bkode.Text = Funkcionet_Perbashketa.FixBarKod(kon_barkod_ID)

                        If (Art_ID_Egziston(txt_Bkode.Text) = True) Then

                            ' Picks the message language from _gjuha. The "tr" case uses the "sq"
                            ' text, and any other language falls back to the "mk" text.
                            If (Funkcionet_Perbashketa._gjuha = "mk") Then
                                MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            ElseIf (Funkcionet_Perbashketa._gjuha = "sq") Then
                                MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical, "KUJDES !!!")
                            ElseIf (Funkcionet_Perbashketa._gjuha = "tr") Then
                                MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical, "KUJDES !!!")
                            Else
                                MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            End If

                            ' The size is cleared so that a different size must be entered before
                            ' the barcode is rebuilt.
                            t_Kon_Golemina.Focus()
                            t_Kon_Golemina.Value = Nothing
                            Exit Sub
                        End If
                        ' A new code is taken only after the barcode passes the duplicate check.
                        txt_Sifra.Text = Next_Konto()
                    ' Update mode does nothing here, so an existing article keeps its code and
                    ' barcode.
                    Case "Update"
                End Select
            End If

        End If

    End Sub


    ''' <summary>
    ''' FileName is cleared so the dialog opens without the previous choice. The old image is
    ''' disposed before replacement, because an image from Bitmap.FromFile keeps its file open until
    ''' disposed.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Me.OpenFileDialog1.FileName = ""

        If Me.OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim filepath As String = Me.OpenFileDialog1.FileName
            Dim newImage As Image = Bitmap.FromFile(filepath)
            If Me.PictureBox1.Image IsNot Nothing Then Me.PictureBox1.Image.Dispose()
            Me.PictureBox1.Image = newImage
        End If

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        Me.OpenFileDialog1.FileName = ""

        If Me.OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim filepath As String = Me.OpenFileDialog1.FileName
            Dim newImage As Image = Bitmap.FromFile(filepath)
            If Me.PictureBox2.Image IsNot Nothing Then Me.PictureBox2.Image.Dispose()
            Me.PictureBox2.Image = newImage

        End If

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.OpenFileDialog1.FileName = ""

        If Me.OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim filepath As String = Me.OpenFileDialog1.FileName
            Dim newImage As Image = Bitmap.FromFile(filepath)
            If Me.PictureBox3.Image IsNot Nothing Then Me.PictureBox3.Image.Dispose()
            Me.PictureBox3.Image = newImage

        End If

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Me.OpenFileDialog1.FileName = ""

        If Me.OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim filepath As String = Me.OpenFileDialog1.FileName
            Dim newImage As Image = Bitmap.FromFile(filepath)
            If Me.PictureBox4.Image IsNot Nothing Then Me.PictureBox4.Image.Dispose()
            Me.PictureBox4.Image = newImage

        End If
    End Sub

    ''' <summary>
    ''' Clears the box without touching the database. The empty box is written only when setpicture1
    ''' runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox1.Image = Nothing
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox2.Image = Nothing
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureBox3.Image = Nothing
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PictureBox4.Image = Nothing
    End Sub

    ''' <summary>
    ''' Writes Pic_Box's image to Art_Foto for the given Art_ID. An empty box writes Nothing
    ''' instead, so removing a picture is saved as well.
    ''' </summary>
    Sub SetArtFoto(ByVal Art_ID As String)

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            ' The empty case issues its own update and exits before any image encoding is
            ' attempted.
            If (Pic_Box.Image Is Nothing) Then
                Try
                    Dim noData As String = Nothing

                    conn.Open()
                    Dim cmd As New MySqlCommand("UPDATE Art SET Art_Foto=@Art_Foto  WHERE Art_ID=@Art_ID", conn)
                    cmd.Parameters.AddWithValue("@Art_Foto", noData)
                    cmd.Parameters.AddWithValue("@Art_ID", Art_ID)
                    cmd.ExecuteNonQuery()
                    conn.Close()

                    Exit Sub
                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                    Exit Sub
                End Try
            End If
            Dim imgStream As New System.IO.MemoryStream
            ' The image is scaled to 180 by 140 and encoded as PNG in memory, and the resulting
            ' byte array becomes the column value.
            Dim imgfoto As Image = Funkcionet_Perbashketa.ResizeImage(Pic_Box.Image, 180, 140)
            imgfoto.Save(imgStream, System.Drawing.Imaging.ImageFormat.Png)  'save as PNG
            imgfoto.Dispose()
            Dim data() As Byte = imgStream.ToArray()
            Dim imgLen As UInt32 = CUInt(imgStream.Length)
            imgStream.Close()

            Try
                conn.Open()
                Dim cmd As New MySqlCommand("UPDATE Art SET Art_Foto=@Art_Foto  WHERE Art_ID=@Art_ID", conn)
                cmd.Parameters.AddWithValue("@Art_Foto", data)
                cmd.Parameters.AddWithValue("@Art_ID", Art_ID)
                cmd.ExecuteNonQuery()
                conn.Close()
            Catch ex As MySqlException
                ' Database errors show their message with "1" appended. Any other error, such as a
                ' failure while encoding, is silently swallowed by the outer Try.
                MsgBox(ex.Message & "1")
            End Try

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as SetArtFoto, but for PictureBox1 and column Art_DekFoto1, scaled to 42 by 42.
    ''' An empty box writes Nothing and returns early.
    ''' </summary>
    Sub setpicture1(ByVal Art_ID As String)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            If (PictureBox1.Image Is Nothing) Then
                Try
                    Dim noData As String = Nothing

                    conn.Open()
                    Dim cmd As New MySqlCommand("UPDATE Art SET Art_DekFoto1=@Art_DekFoto1  WHERE Art_ID=@Art_ID", conn)
                    cmd.Parameters.AddWithValue("@Art_DekFoto1", noData)
                    cmd.Parameters.AddWithValue("@Art_ID", Art_ID)
                    cmd.ExecuteNonQuery()
                    conn.Close()

                    Exit Sub
                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                    Exit Sub
                End Try
            End If
            Dim imgStream As New System.IO.MemoryStream
            Dim imgfoto As Image = Funkcionet_Perbashketa.ResizeImage(PictureBox1.Image, 42, 42)
            imgfoto.Save(imgStream, System.Drawing.Imaging.ImageFormat.Png)  'save as PNG
            imgfoto.Dispose()
            Dim data() As Byte = imgStream.ToArray()
            Dim imgLen As UInt32 = CUInt(imgStream.Length)
            imgStream.Close()

            Try
                conn.Open()
                Dim cmd As New MySqlCommand("UPDATE Art SET Art_DekFoto1=@Art_DekFoto1  WHERE Art_ID=@Art_ID", conn)
                cmd.Parameters.AddWithValue("@Art_DekFoto1", data)
                cmd.Parameters.AddWithValue("@Art_ID", Art_ID)
                cmd.ExecuteNonQuery()
                conn.Close()
            Catch ex As MySqlException
                MsgBox(ex.Message & "1")
            End Try

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for PictureBox2 and column Art_DekFoto2, also scaled to 42 by 42 and stored as
    ''' PNG bytes.
    ''' </summary>
    Sub setpicture2(ByVal Art_ID As String)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            If (PictureBox2.Image Is Nothing) Then
                Try
                    Dim noData As String = Nothing

                    conn.Open()
                    Dim cmd As New MySqlCommand("UPDATE Art SET Art_DekFoto2=@Art_DekFoto2  WHERE Art_ID=@Art_ID", conn)
                    cmd.Parameters.AddWithValue("@Art_DekFoto2", noData)
                    cmd.Parameters.AddWithValue("@Art_ID", Art_ID)
                    cmd.ExecuteNonQuery()
                    conn.Close()

                    Exit Sub
                Catch ex As MySqlException
                    MsgBox(ex.Message & "1")
                    Exit Sub
                End Try
            End If
            Dim imgStream As New System.IO.MemoryStream
            Dim imgfoto As Image = Funkcionet_Perbashketa.ResizeImage(PictureBox2.Image, 42, 42)
            imgfoto.Save(imgStream, System.Drawing.Imaging.ImageFormat.Png)  'save as PNG
            imgfoto.Dispose()
            Dim data() As Byte = imgStream.ToArray()
            Dim imgLen As UInt32 = CUInt(imgStream.Length)
            imgStream.Close()

            Try
                conn.Open()
                Dim cmd As New MySqlCommand("UPDATE Art SET Art_DekFoto2=@Art_DekFoto2  WHERE Art_ID=@Art_ID", conn)
                cmd.Parameters.AddWithValue("@Art_DekFoto2", data)
                cmd.Parameters.AddWithValue("@Art_ID", Art_ID)
                cmd.ExecuteNonQuery()
                conn.Close()
            Catch ex As MySqlException
                MsgBox(ex.Message & "1")
            End Try

        Catch ex As Exception
        End Try

    End Sub


End Class
