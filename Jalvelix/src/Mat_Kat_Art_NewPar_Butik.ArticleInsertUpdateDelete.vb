' Edits rows of the art table from this form: the form's controls are written into parameterised
' INSERT and UPDATE statements, rows are read back into the controls, single rows are deleted, and
' tariff and internal-number lookups are made. Each database method opens its own MySqlConnection
' from My.Settings.DBConnStr inside a Using block. Each one catches every exception, shows it in a
' MsgBox and returns normally, so callers are not told when a call fails. The multi-line
' description is stored with each vbNewLine replaced by the marker "!@#$", and update_Mbush turns
' the marker back into line breaks. Option Compare Text makes the string comparisons below, such
' as the program-type check, case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Kat_Art_NewPar_Butik
    Inherits Form

    ''' <summary>
    ''' Inserts one new art row. ArtID and ArtNrInt come from the caller and are not read from the
    ''' form. Name, tariff, group, unit, the four prices, the description and the weight come from
    ''' the form's controls. The flags come from the other arguments.
    ''' </summary>
    Public Sub incizo_ART_Kon(ByVal artMK As Integer, ByVal usluga As Integer, ByVal sopstvenp As Byte, _
                                  ByVal fotoID As String, _
                                  ByVal ArtID As String, ByVal ArtNrInt As String)
        Dim insertSQL As String

        Try

            Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmdINSERT As New MySqlCommand


            ' The column list and the VALUES placeholders are in the same order. Weekend price,
            ' extra price (both with and without DDV), Art_ZaRest and Art_Delete are always
            ' inserted as 0, so a new row never carries values for them.
            insertSQL = "INSERT INTO art ( Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID, Art_Njesia, Art_Cmimi_Pakic, Art_Prodhim, " _
                & " Art_Cmimi_Furnizues, Art_MK, Art_Sherbim, Art_Delete, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV, Art_Foto_ID, Art_Cmimi_Weekend, Art_Cmimi_Weekend_DDV, Art_Cmimi_Extra, Art_Cmimi_Extra_DDV, Art_ZaRest, Art_Pershkrim, Art_BrutoTezina " _
                & " ) " _
                & " VALUES ( " _
                & " @Art_ID, @Art_NrIntern, @Art_Emri, @Art_Tatim_ID, @Art_Grup_ID, @Art_Njesia, @Art_Cmimi_Pakic, " _
                & " @Art_Prodhim, @Art_Cmimi_Furnizues, " _
                & " @Art_MK, @Art_Sherbim, @Art_Delete, @Art_Cmimi_Pakic_DDV, @Art_Cmimi_Furnizues_DDV, @Art_Foto_ID ," _
                & " @Art_Cmimi_Weekend, @Art_Cmimi_Weekend_DDV, @Art_Cmimi_Extra, @Art_Cmimi_Extra_DDV, @Art_ZaRest, @Art_Pershkrim, @Art_BrutoTezina  ) "

            sqlConnect.Open()

            ' Line breaks are encoded as "!@#$" before storage. update_Mbush reverses this when it
            ' loads the row, so both places must use the same marker.
            Dim newLI As String = txt_Pershkrimi.Text.Replace(vbNewLine, "!@#$")

            With cmdINSERT
                ' Create the INSERT statement and add the parameters.
                .CommandText = insertSQL
                .Connection = sqlConnect

                .Parameters.AddWithValue("@Art_ID", ArtID)
                .Parameters.AddWithValue("@Art_NrIntern", ArtNrInt)
                .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                .Parameters.AddWithValue("@Art_Grup_ID", t_kon_grupa.Value)
                .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                ' Each price goes through NUmDec2 with 4 as its second argument before it is
                ' bound. The UPDATE below uses the same four calls, so both paths store prices the
                ' same way.
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(txt_nabCena.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_MK", artMK)
                .Parameters.AddWithValue("@Art_Sherbim", usluga)
                .Parameters.AddWithValue("@Art_Delete", 0)
                .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                .Parameters.AddWithValue("@Art_ZaRest", 0)
                .Parameters.AddWithValue("@Art_Pershkrim", newLI)
                .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)

                ' Execute the query.
                .ExecuteNonQuery()

            End With

            sqlConnect.Close()
            End Using

        Catch ex As Exception
            ' The exception text with "2" appended is shown, and the method then carries on to the
            ' picture calls below.
            MsgBox(ex.ToString + "2")
        End Try

        ' These four calls sit outside the Try block and receive the same ArtID. They run after
        ' the connection has been disposed, whether or not the insert raised an exception.
        setpicture1(ArtID)
        setpicture2(ArtID)
        setpicture3(ArtID)
        setpicture4(ArtID)

    End Sub

    ''' <summary>
    ''' Rewrites the shared fields of existing art rows from the form's current control values.
    ''' Art_ID and Art_NrIntern are not in the SET list, so every matched row keeps its own
    ''' identifier and internal number.
    ''' </summary>
    Public Sub Update_ART_Kon(ByVal Art_ID As String, ByVal Art_Prodhim As Byte, ByVal Art_MK As Byte, _
                                    ByVal Art_Sherbim As Byte, ByVal art_Foto As String)
        Dim insertSQL As String

        Try

            Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmdINSERT As New MySqlCommand


            ' The WHERE clause compares only the first five characters of art_ID. For example,
            ' passing "12345" updates every row whose art_ID starts with 12345, so all of those
            ' rows get the same name, prices and flags. A value longer than five characters can
            ' never equal the prefix and updates nothing.
            insertSQL = "UPDATE  art  SET " _
               & " Art_Emri=@Art_Emri, Art_Tatim_ID=@Art_Tatim_ID, Art_Grup_ID=@Art_Grup_ID, Art_Njesia=@Art_Njesia, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Prodhim=@Art_Prodhim, " _
               & " Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " _
               & " Art_MK=@Art_MK, Art_Sherbim=@Art_Sherbim, Art_Delete=@Art_Delete, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, " _
               & " Art_Foto_ID=@Art_Foto_ID," _
               & " Art_ZaRest=@Art_ZaRest, Art_Pershkrim=@Art_Pershkrim, Art_BrutoTezina=@Art_BrutoTezina " _
               & " WHERE   SUBSTR(art_ID FROM 1 FOR 5) = @Art_ID"
            sqlConnect.Open()

            Dim newLI As String = txt_Pershkrimi.Text.Replace(vbNewLine, "!@#$")
            With cmdINSERT
                ' Create the UPDATE statement and add the parameters.
                .CommandText = insertSQL
                .Connection = sqlConnect

                .Parameters.AddWithValue("@Art_ID", Art_ID)
                .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                .Parameters.AddWithValue("@Art_Grup_ID", t_kon_grupa.Value)
                .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(txt_cena_malo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(txt_nabCena.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(txt_nabCenaSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_MK", Art_MK)
                .Parameters.AddWithValue("@Art_Sherbim", Art_Sherbim)
                ' Art_Delete and Art_ZaRest are reset to 0 on every matched row, whatever they
                ' held before.
                .Parameters.AddWithValue("@Art_Delete", 0)
                .Parameters.AddWithValue("@Art_Prodhim", Art_Prodhim)
                .Parameters.AddWithValue("@Art_Foto_ID", art_Foto)
                ' The weekend and extra price parameters are bound, but the SET clause has no
                ' placeholders for them, so the stored weekend and extra prices are left unchanged
                ' by this update.
                .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                .Parameters.AddWithValue("@Art_ZaRest", 0)
                .Parameters.AddWithValue("@Art_Pershkrim", newLI)
                .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)

                ' Execute the query.
                .ExecuteNonQuery()

            End With

            sqlConnect.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString + "2")
        End Try


    End Sub

    ''' <summary>
    ''' Loads one art row, matched exactly on art_ID, into the form's controls. It sets the text
    ''' fields, prices (BUTIK only), main photo, description, the four stored pictures, weight and
    ''' the D/N flag. It then calls Kthe_NUmrat_Sipas_Grupes with the group value.
    ''' </summary>
    Public Sub update_Mbush(ByVal artID As String)
        ' Item indexes used below follow this column order: 0 Art_ID, 1 Art_NrIntern, 2 Art_Emri,
        ' 3 Art_Tatim_ID, 5 Art_Njesia, 7–10 the four prices, 14 Art_Sherbim, 15 Art_MK, 16
        ' Art_Prodhim, 17 Art_Foto_ID, 23 Art_Pershkrim (selected a second time), 24–27
        ' Art_DekFoto1–4 and 28 Art_BrutoTezina.
        Dim selectsql As String = " SELECT " _
                                               & "art.Art_ID, " _
                                               & " art.Art_NrIntern, " _
                                               & " art.Art_Emri, " _
                                               & " art.Art_Tatim_ID, " _
                                               & " art.Art_Grup_ID, " _
                                               & " art.Art_Njesia, " _
                                               & " art.Art_Pershkrim, " _
                                               & " art.Art_Cmimi_Pakic, " _
                                               & " art.Art_Cmimi_Pakic_DDV, " _
                                               & " art.Art_Cmimi_Furnizues, " _
                                               & " art.Art_Cmimi_Furnizues_DDV, " _
                                               & " art.Art_Cmimi_Shumic, " _
                                               & " art.Art_Cmimi_Shumic_DDV, " _
                                               & " art.Art_MinZaliha, " _
                                               & " art.Art_Sherbim, " _
                                               & " art.Art_MK, " _
                                               & " art.Art_Prodhim, " _
                                               & "Art_Foto_ID , " _
                                               & "art.Art_Cmimi_Weekend, " _
                                               & "art.Art_Cmimi_Weekend_DDV, " _
                                               & "art.Art_Cmimi_Extra, " _
                                               & "art.Art_Cmimi_Extra_DDV, " _
                                               & "art.Art_ZaRest, " _
                                               & "Art_Pershkrim, " _
                                               & "Art_DekFoto1, " _
                                               & "Art_DekFoto2, " _
                                               & "Art_DekFoto3, " _
                                               & "Art_DekFoto4, " _
                                               & "Art_BrutoTezina " _
                                               & " FROM " _
                                               & " art" _
                                               & " WHERE" _
                                               & " art.art_ID = @Art_ID "

        Dim dt As New DataTable
        Try

            Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)

            sqlConnect.Open()

            ' Here we make the command and we add connection to it 
            Dim sqlCommand As New MySqlCommand
            dt.Clear()
            ' Data Adapter for filling Datatable
            Dim DataAdapter As New MySqlDataAdapter(selectsql, sqlConnect)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@Art_ID", Art_ID)
            DataAdapter.Fill(dt)

            sqlConnect.Close()
            End Using

            ' Controls are filled only when exactly one row comes back. With zero or several rows
            ' every control keeps its previous value.
            If dt.Rows.Count = 1 Then
                txt_Bkode.Text = dt.Rows(0).Item(0)
                txt_Sifra.Text = dt.Rows(0).Item(1)
                txt_naziv.Text = dt.Rows(0).Item(2)
                txt_EdMera.Text = dt.Rows(0).Item(5)
                txt_Tarifa.Value = dt.Rows(0).Item(3)

                ' Because of Option Compare Text, any casing of "BUTIK" takes this branch. Only in
                ' this branch are the code parts and the prices copied into the form.
                If My.Settings.Prg_llojProgrami = "BUTIK" Then
                    ' artID is cut at fixed positions, and character 5 is skipped. For example,
                    ' "1234506789012" gives code "12345", colour "67", size "890" and group
                    ' CInt("12") = 12. An artID shorter than 13 characters makes Substring throw,
                    ' which ends in the Catch below.
                    t_kon_Sifra.Text = artID.Substring(0, 5).ToString
                    t_kon_grupa.Value = CInt(artID.Substring(11, 2).ToString)
                    t_Kon_Boja.Value = artID.Substring(6, 2).ToString
                    t_kon_golemina.Text = artID.Substring(8, 3).ToString
                    txt_cena_malo.Value = dt.Rows(0).Item(7)
                    txt_Cena_malo_SoDDV.Value = dt.Rows(0).Item(8)
                    txt_nabCena.Value = dt.Rows(0).Item(9)
                    txt_nabCenaSoDDV.Value = dt.Rows(0).Item(10)
                End If

                ' OrElse tests for DBNull first, so the Nothing comparison only runs on a real
                ' value. A null or empty path leaves the current Pic_Box image in place instead of
                ' clearing it.
                If IsDBNull(dt.Rows(0).Item(17)) = True OrElse dt.Rows(0).Item(17) = Nothing Then
                Else
                    ' Image.FromFile loads from the stored path and keeps that file open while the
                    ' image is in use.
                    Pic_Box.Image = System.Drawing.Image.FromFile(dt.Rows(0).Item(17))
                End If

                ' Column 23 is assigned to a String, so a NULL description throws here. The
                ' remaining controls below are then left unfilled and the error is shown.
                Dim st As String = dt.Rows(0).Item(23)
                Dim newLI As String = st.Replace("!@#$", vbNewLine)
                txt_Pershkrimi.Text = newLI

                ' Each of the four picture boxes is cleared when NotNull yields Nothing for its
                ' column. Otherwise the stored bytes are turned into an image through Byte2Image.
                If NotNull(dt.Rows(0).Item(24), Nothing) Is Nothing Then
                    PictureBox1.Image = Nothing
                Else
                    PictureBox1.Image = Byte2Image(dt.Rows(0).Item(24))
                End If

                If NotNull(dt.Rows(0).Item(25), Nothing) Is Nothing Then
                    PictureBox2.Image = Nothing
                Else
                    PictureBox2.Image = Byte2Image(dt.Rows(0).Item(25))
                End If

                If NotNull(dt.Rows(0).Item(26), Nothing) Is Nothing Then
                    PictureBox3.Image = Nothing
                Else
                    PictureBox3.Image = Byte2Image(dt.Rows(0).Item(26))
                End If

                If NotNull(dt.Rows(0).Item(27), Nothing) Is Nothing Then
                    PictureBox4.Image = Nothing
                Else
                    PictureBox4.Image = Byte2Image(dt.Rows(0).Item(27))
                End If

                txt_tezina.Value = dt.Rows(0).Item(28)


                ' cmp holds Art_MK (index 15). A value of 0 sets txt_MakProiz to "N" and any other
                ' value sets it to "D".
                Dim cmp As Integer = dt.Rows(0).Item(15)
                Dim stock As Integer = dt.Rows(0).Item(14)
                Dim minimumi As Integer = dt.Rows(0).Item(16)
                If cmp = 0 Then
                    txt_MakProiz.Value = "N"
                Else
                    txt_MakProiz.Value = "D"
                End If

                ' Called last, with the group value that was set above in the BUTIK branch.
                Kthe_NUmrat_Sipas_Grupes(t_kon_grupa.Value)

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Shows the percentage of the selected tariff in lbl_tatim_vlera. When the Firma_EdbMK setting
    ''' is 0, the label is set to 0 without querying the database.
    ''' </summary>
    Sub update_tarifaddv()

        If My.Settings.Firma_EdbMK = 0 Then
            lbl_tatim_vlera.Text = 0
        Else
            Dim selectsql As String = " SELECT llojtatimesh.Tatim_Perqin FROM llojtatimesh WHERE llojtatimesh.Tatim_ID = @Tatim_ID"

            Dim dt As New DataTable
            Try

                Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)
                sqlConnect.Open()

                ' Here we make the command and we add connection to it 
                Dim sqlCommand As New MySqlCommand
                dt.Clear()
                ' Data Adapter for filling Datatable
                Dim DataAdapter As New MySqlDataAdapter(selectsql, sqlConnect)
                DataAdapter.SelectCommand.Parameters.AddWithValue("@Tatim_ID", txt_Tarifa.Value)
                DataAdapter.Fill(dt)

                sqlConnect.Close()
                End Using

                ' A tariff ID that matches no row, or more than one, leaves the label unchanged
                ' and moves the focus back to the tariff control so the user can re-enter it.
                If dt.Rows.Count = 1 Then
                    lbl_tatim_vlera.Text = dt.Rows(0).Item(0)
                Else
                    txt_Tarifa.Focus()
                    txt_Tarifa.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        End If


    End Sub

    ''' <summary>
    ''' Returns Art_NrIntern for the row whose Art_ID equals the argument; the argument is matched
    ''' against Art_ID, not against Art_NrIntern. It returns "" when zero or several rows match, and
    ''' also after an exception has been shown.
    ''' </summary>
    Public Function BarKodiNgaInretnID(ByVal NrIntern As String) As String
        Dim SifraIntern As String = ""

        Dim selectsql As String = " SELECT art.Art_ID, " _
                                            & " art.Art_NrIntern " _
                                            & " FROM " _
                                            & " art" _
                                            & " WHERE" _
                                            & " art.Art_ID = @Art_ID "

        Dim dtIntern As New DataTable
        Try

            Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)
            sqlConnect.Open()

            ' Here we make the command and we add connection to it 
            Dim sqlCommand As New MySqlCommand
            dtIntern.Clear()
            ' Data Adapter for filling Datatable
            Dim DataAdapter As New MySqlDataAdapter(selectsql, sqlConnect)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@Art_ID", NrIntern)
            DataAdapter.Fill(dtIntern)

            sqlConnect.Close()
            End Using

            If dtIntern.Rows.Count = 1 Then
                SifraIntern = dtIntern.Rows(0).Item(1)
            Else
                SifraIntern = ""
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return SifraIntern
        End Try

        Return SifraIntern
    End Function

    ''' <summary>
    ''' Deletes the single row whose Art_ID matches exactly. Unlike Update_ART_Kon, there is no
    ''' five-character prefix match, so rows that only share the base code are not affected.
    ''' </summary>
    Public Sub delete_art_ID(ByVal art_Idja As String)
        Dim deleteKodPak As String

        Try

            Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)

            deleteKodPak = "DELETE FROM art WHERE Art_ID=@Art_ID"
            Dim CmdDelete As New MySqlCommand

            sqlConnect.Open()

            ' Declare the commands
            'Create a command object
            With CmdDelete
                .CommandText = deleteKodPak
                .Connection = sqlConnect
                .Parameters.AddWithValue("@Art_ID", art_Idja)
                .ExecuteNonQuery()
            End With
            ' Close the connection.
            sqlConnect.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Delegates to OpenImage for the main photo. Clearing that photo is handled by btn_Brish.
    ''' </summary>
    Private Sub btn_Odberi_Click(sender As Object, e As EventArgs) Handles btn_Odberi.Click

        OpenImage()

    End Sub

    Private Sub btn_Brish_Click(sender As Object, e As EventArgs) Handles btn_Brish.Click
        Pic_Box.Image = Nothing
    End Sub

    ''' <summary>
    ''' Looks up the first five characters of art_ID to see whether a base code already exists. If
    ''' it does, the first matching row is used as a template for a new variant. If it does not, the
    ''' group field is unlocked for free entry.
    ''' </summary>
    Public Sub kerko_egz_Sifr_Kon_New(ByVal shifra As String)
        Dim selectsql As String
        selectsql = " SELECT " _
                                              & "art.art_ID, " _
                                              & "art.Art_Emri, " _
                                              & " art.Art_Tatim_ID, " _
                                              & " art.Art_Grup_ID, " _
                                              & " art.Art_Njesia, " _
                                              & " art.Art_Pershkrim, " _
                                              & " art.Art_Cmimi_Pakic, " _
                                              & " art.Art_Cmimi_Pakic_DDV," _
                                              & " art.Art_Cmimi_Furnizues, " _
                                              & " art.Art_Cmimi_Furnizues_DDV, " _
                                              & " art.Art_Cmimi_Shumic, " _
                                              & " art.Art_Cmimi_Shumic_DDV, " _
                                              & " art.Art_MinZaliha, " _
                                              & " art.Art_Sherbim, " _
                                              & " art.Art_MK, " _
                                              & " art.Art_Prodhim, " _
                                              & "Art_Foto_ID , " _
                                              & "art.Art_ZaRest " _
                                              & " FROM " _
                                              & " art" _
                                              & " WHERE SUBSTR(art_ID FROM 1 FOR 5) = @shifra;"

        Dim dt As New DataTable
        Try

            Using sqlConnect As New MySqlConnection(My.Settings.DBConnStr)

            sqlConnect.Open()

            ' Here we make the command and we add connection to it 
            Dim sqlCommand As New MySqlCommand
            dt.Clear()
            ' Data Adapter for filling Datatable
            Dim DataAdapter As New MySqlDataAdapter(selectsql, sqlConnect)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@shifra", shifra)
            DataAdapter.Fill(dt)

            sqlConnect.Close()
            End Using

            ' When any row matches, the barcode and internal number are blanked, because they
            ' belong to each variant. Name, unit, group, tariff and the four prices are copied
            ' from the first row.
            If dt.Rows.Count > 0 Then
                txt_Bkode.Text = ""
                txt_Sifra.Text = ""
                txt_naziv.Text = dt.Rows(0).Item(1)
                txt_EdMera.Text = dt.Rows(0).Item(4)
                t_kon_grupa.Value = dt.Rows(0).Item(3)
                txt_Tarifa.Value = dt.Rows(0).Item(2)
                ' Colour and size are cleared so the user must enter new ones for the new variant.
                t_Kon_Boja.Value = Nothing
                t_kon_golemina.Value = Nothing
                txt_cena_malo.Value = dt.Rows(0).Item(6)
                txt_Cena_malo_SoDDV.Value = dt.Rows(0).Item(7)
                txt_nabCena.Value = dt.Rows(0).Item(8)
                txt_nabCenaSoDDV.Value = dt.Rows(0).Item(9)

                ' Column 16 is Art_Foto_ID in this query. This is the same null and empty check as
                ' in update_Mbush, applied at its own index.
                If IsDBNull(dt.Rows(0).Item(16)) = True OrElse dt.Rows(0).Item(16) = Nothing Then
                Else
                    Pic_Box.Image = System.Drawing.Image.FromFile(dt.Rows(0).Item(16))
                End If

                ' The indexes here are one lower than in update_Mbush because this SELECT has no
                ' Art_NrIntern column. Index 14 is Art_MK.
                Dim cmp As Integer = dt.Rows(0).Item(14)
                Dim stock As Integer = dt.Rows(0).Item(13)
                Dim minimumi As Integer = dt.Rows(0).Item(15)
                If cmp = 0 Then
                    txt_MakProiz.Value = "N"
                Else
                    txt_MakProiz.Value = "D"
                End If
                ' The group is locked when the base code exists, so new variants stay in the
                ' existing group. Both branches then call Kthe_NUmrat_Sipas_Grupes with the
                ' current group value.
                t_kon_grupa.ReadOnly = True
                Kthe_NUmrat_Sipas_Grupes(t_kon_grupa.Value)
            Else
                t_kon_grupa.ReadOnly = False
                Kthe_NUmrat_Sipas_Grupes(t_kon_grupa.Value)

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Left-pads a code with zeros to five characters, for example "42" becomes "00042". A string
    ''' that is already five or more characters long is returned as it is, because the loop range is
    ''' then empty. A Nothing argument throws when its Length is read.
    ''' </summary>
    Public Function FixSifraKon(ByVal String1 As String) As String
        Dim maxLen = 5
        If String1.Length <> maxLen Then
            Dim suffix = String1
            For i As Integer = 1 To maxLen - String1.Length
                suffix = "0" + suffix
            Next
            Return suffix
        End If
        Return String1
    End Function


    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' FileName is cleared before each dialog, so the previous selection is not offered again.
        ' The four PictureBox click handlers differ only in which box they fill.
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim imagepath As String = OpenFileDialog1.FileName
            ' The chosen file is loaded directly, and the file stays open while the image is
            ' shown. These boxes hold the images that update_Mbush reads back from Art_DekFoto1–4.
            PictureBox1.Image = System.Drawing.Image.FromFile(imagepath)

        End If


    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim imagepath As String = OpenFileDialog1.FileName
            PictureBox2.Image = System.Drawing.Image.FromFile(imagepath)

        End If

    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim imagepath As String = OpenFileDialog1.FileName
            PictureBox3.Image = System.Drawing.Image.FromFile(imagepath)

        End If

    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim imagepath As String = OpenFileDialog1.FileName
            PictureBox4.Image = System.Drawing.Image.FromFile(imagepath)

        End If

    End Sub

    ''' <summary>
    ''' Button1–Button4 each clear only the matching PictureBox on the form and do not touch the
    ''' database.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PictureBox1.Image = Nothing
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PictureBox2.Image = Nothing
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        PictureBox3.Image = Nothing
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        PictureBox4.Image = Nothing
    End Sub
End Class
