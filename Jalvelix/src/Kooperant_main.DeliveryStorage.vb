' Saves one month of a cooperant's per-day quantities for one article at one place. The save click
' validates the form, then deletes, inserts or updates a single mat_koop row, and afterwards runs
' two follow-up calls for the same place, year and month. Each database method opens its own
' connection from My.Settings.DBConnStr, runs one parameterized statement and disposes the
' connection; it reports any exception in a message box instead of passing it on. Text compare
' mode makes every = between strings here case-insensitive, so a language code of "MK" matches
' "mk".
Option Compare Text

Partial Public Class Kooperant_main


    ''' <summary>
    ''' The branch depends on two form fields: the total litres and the row id in t_id. Zero litres
    ''' means delete, but only if a row id is loaded; a blank id means a new row; anything else
    ''' updates the loaded row. For example, litres 0 with t_id "57" deletes row 57, litres 0 with a
    ''' blank id writes nothing, and litres 120 with a blank id inserts.
    ''' </summary>
    Private Sub BTN_PRODOLZI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Snimi.Click
        ' On failure kontrollo_Stavki has already tinted the offending field, so only the warning
        ' is shown and no database call or follow-up call runs.
        If kontrollo_Stavki() = False Then
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox(" Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                ' Any language code other than the three handled above falls back to the same
                ' Macedonian text as "mk".
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else

            If t_v_litra.Value = 0 Then
                ' Nothing is deleted when no row is loaded, but the two follow-up calls below
                ' still run.
                If t_id.Text <> "" Then _Delete(t_id.Text)
            ElseIf t_id.Text = "" Or t_id.Text = Nothing Then
                ' All 31 day controls are passed whatever the month length, so for a 30-day month
                ' d31 is stored as it stands on the form. The totals, water deduction and
                ' compensation are stored as the form shows them and are not recomputed here.
                _Incizo(cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, t_id_kooperant.Text, c_art.Value, t_v_Cmimi.Value, d1.Value, d2.Value, d3.Value, d4.Value, d5.Value, d6.Value, d7.Value, d8.Value, d9.Value, d10.Value, d11.Value, d12.Value, d13.Value, d14.Value, d15.Value, d16.Value, d17.Value, d18.Value, d19.Value, d20.Value, d21.Value, d22.Value, d23.Value, d24.Value, d25.Value, d26.Value, d27.Value, d28.Value, d29.Value, d30.Value, d31.Value, t_v_litra.Value, t_v_Vlera.Value, t_v_h2o_perq.Value, t_v_h20_vlera.Value, t_v_kompenzim.Value, t_v_gjithsejt_pages.Value)
            Else
                ' The loaded id from t_id is passed last and converted to the Integer parameter.
                ' Place, year, month, cooperant and article go along as well because _Update uses
                ' them in its WHERE clause.
                _Update(cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, t_id_kooperant.Text, c_art.Value, t_v_Cmimi.Value, d1.Value, d2.Value, d3.Value, d4.Value, d5.Value, d6.Value, d7.Value, d8.Value, d9.Value, d10.Value, d11.Value, d12.Value, d13.Value, d14.Value, d15.Value, d16.Value, d17.Value, d18.Value, d19.Value, d20.Value, d21.Value, d22.Value, d23.Value, d24.Value, d25.Value, d26.Value, d27.Value, d28.Value, d29.Value, d30.Value, d31.Value, t_v_litra.Value, t_v_Vlera.Value, t_v_h2o_perq.Value, t_v_h20_vlera.Value, t_v_kompenzim.Value, t_v_gjithsejt_pages.Value, t_id.Text)
            End If

            ' Both calls run after whichever branch ran, and also when the write itself failed,
            ' because the database methods only show the error and return.
            _Kontrolla()
            _incizo_ne_MAT(cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value)
        End If


    End Sub

    '-----------------------------------------------------------------------------------------------
    '--- Kontrola na SNIMANjE
    '-----------------------------------------------------------------------------------------------
    Function kontrollo_Stavki() As Boolean


        ' The checks run in this order and stop at the first failure, so a later field keeps
        ' whatever tint it had from an earlier attempt until the earlier fields pass. The place
        ' must be numeric, so a blank or null selection fails here.
        If IsNumeric(cmb_ProdMesto.Value) = True Then : cmb_ProdMesto.Appearance.BackColor = Color.White
        Else : cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon : Return False : End If

        ' The article value must also be numeric, although it is later passed on and stored as a
        ' string.
        If IsNumeric(c_art.Value) = True Then : c_art.Appearance.BackColor = Color.White
        Else : c_art.Appearance.BackColor = Color.LightSalmon : Return False : End If

        ' A price is required only when litres were entered: litres 120 with price 0 fails and
        ' tints the price, while litres 0 with price 0 passes and leads to the delete path. And
        ' evaluates both sides, which does no harm here because both sides are plain reads.
        If t_v_litra.Value > 0 And t_v_Cmimi.Value = 0 Then : t_v_Cmimi.Appearance.BackColor = Color.LightSalmon : Return False : Else : t_v_Cmimi.Appearance.BackColor = Color.White : End If

        ' Reaching this line means every check passed and each checked field has been reset to
        ' white.
        Return True

    End Function

    '-----------------------------------------------------------------------------------------------
    '--- Incizo vo tabela mat_koop
    '-----------------------------------------------------------------------------------------------
    Sub _Incizo(ByVal Koop_OrgEd As String, ByVal Koop_Godina As Integer, ByVal Koop_Mesec As Integer, ByVal Koop_Koop_ID As Integer, ByVal Koop_Artikal As String, ByVal Koop_Cena As Double, ByVal Koop_d1 As Double, ByVal Koop_d2 As Double, ByVal Koop_d3 As Double, ByVal Koop_d4 As Double, ByVal Koop_d5 As Double, ByVal Koop_d6 As Double, ByVal Koop_d7 As Double, ByVal Koop_d8 As Double, ByVal Koop_d9 As Double, ByVal Koop_d10 As Double, ByVal Koop_d11 As Double, ByVal Koop_d12 As Double, ByVal Koop_d13 As Double, ByVal Koop_d14 As Double, ByVal Koop_d15 As Double, ByVal Koop_d16 As Double, ByVal Koop_d17 As Double, ByVal Koop_d18 As Double, ByVal Koop_d19 As Double, ByVal Koop_d20 As Double, ByVal Koop_d21 As Double, ByVal Koop_d22 As Double, ByVal Koop_d23 As Double, ByVal Koop_d24 As Double, ByVal Koop_d25 As Double, ByVal Koop_d26 As Double, ByVal Koop_d27 As Double, ByVal Koop_d28 As Double, ByVal Koop_d29 As Double, ByVal Koop_d30 As Double, ByVal Koop_d31 As Double, ByVal Koop_VkupnoLitri As Double, ByVal Koop_VkupVlera As Double, ByVal Koop_OdbProc As Double, ByVal Koop_OdbVlera As Double, ByVal Koop_Kompenzacii As Double, ByVal Koop_VkupnaVrednost As Double)


        ' Inserts one new row filling the 43 mat_koop columns listed below. The statement supplies
        ' no koop_ID value, so the id is not chosen by this code.
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim Query As String
        Dim Command As MySql.Data.MySqlClient.MySqlCommand

        Try
            ' The connection is created inside Try, so a bad connection string is caught and
            ' reported like any other failure.
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Command = New MySql.Data.MySqlClient.MySqlCommand


            ' Values are bound below as named parameters, so they match the placeholders by name,
            ' not by position. Adding a column means adding it to both lists and binding one more
            ' parameter.
            Query = "INSERT INTO mat_koop ( Koop_OrgEd,  Koop_Godina, Koop_Mesec, Koop_Koop_ID, Koop_Artikal, Koop_Cena, Koop_d1, Koop_d2, Koop_d3, Koop_d4, Koop_d5, Koop_d6, Koop_d7, Koop_d8,Koop_d9,Koop_d10,Koop_d11,Koop_d12,Koop_d13,Koop_d14,Koop_d15,Koop_d16,Koop_d17,Koop_d18,Koop_d19,Koop_d20,Koop_d21,Koop_d22,Koop_d23,Koop_d24,Koop_d25,Koop_d26,Koop_d27,Koop_d28,Koop_d29,Koop_d30,Koop_d31, Koop_VkupnoLitri,Koop_VkupnoVlera,Koop_OdbProc,Koop_OdbVlera,Koop_Kompenzacii,Koop_VkupnaVrednost  )  VALUES (  @Koop_OrgEd,@Koop_Godina,@Koop_Mesec,@Koop_Koop_ID,@Koop_Artikal,@Koop_Cena,@Koop_d1,@Koop_d2,@Koop_d3,@Koop_d4,@Koop_d5,@Koop_d6,@Koop_d7,@Koop_d8,@Koop_d9,@Koop_d10,@Koop_d11,@Koop_d12,@Koop_d13,@Koop_d14,@Koop_d15,@Koop_d16,@Koop_d17,@Koop_d18,@Koop_d19,@Koop_d20,@Koop_d21,@Koop_d22,@Koop_d23,@Koop_d24,@Koop_d25,@Koop_d26,@Koop_d27,@Koop_d28,@Koop_d29,@Koop_d30,@Koop_d31, @Koop_VkupnoLitri,@Koop_VkupnoVlera,@Koop_OdbProc,@Koop_OdbVlera,@Koop_Kompenzacii,@Koop_VkupnaVrednost  ) "
            conn.Open()
            With Command
                .CommandText = Query
                .Connection = conn

                .Parameters.AddWithValue("@Koop_OrgEd", Koop_OrgEd)
                .Parameters.AddWithValue("@Koop_Godina", Koop_Godina)
                .Parameters.AddWithValue("@Koop_Mesec", Koop_Mesec)
                .Parameters.AddWithValue("@Koop_Koop_ID", Koop_Koop_ID)
                .Parameters.AddWithValue("@Koop_Artikal", Koop_Artikal)
                .Parameters.AddWithValue("@Koop_Cena", Koop_Cena)

                .Parameters.AddWithValue("@Koop_d1", Koop_d1)
                .Parameters.AddWithValue("@Koop_d2", Koop_d2)
                .Parameters.AddWithValue("@Koop_d3", Koop_d3)
                .Parameters.AddWithValue("@Koop_d4", Koop_d4)
                .Parameters.AddWithValue("@Koop_d5", Koop_d5)
                .Parameters.AddWithValue("@Koop_d6", Koop_d6)
                .Parameters.AddWithValue("@Koop_d7", Koop_d7)
                .Parameters.AddWithValue("@Koop_d8", Koop_d8)
                .Parameters.AddWithValue("@Koop_d9", Koop_d9)
                .Parameters.AddWithValue("@Koop_d10", Koop_d10)
                .Parameters.AddWithValue("@Koop_d11", Koop_d11)
                .Parameters.AddWithValue("@Koop_d12", Koop_d12)
                .Parameters.AddWithValue("@Koop_d13", Koop_d13)
                .Parameters.AddWithValue("@Koop_d14", Koop_d14)
                .Parameters.AddWithValue("@Koop_d15", Koop_d15)
                .Parameters.AddWithValue("@Koop_d16", Koop_d16)
                .Parameters.AddWithValue("@Koop_d17", Koop_d17)
                .Parameters.AddWithValue("@Koop_d18", Koop_d18)
                .Parameters.AddWithValue("@Koop_d19", Koop_d19)
                .Parameters.AddWithValue("@Koop_d20", Koop_d20)
                .Parameters.AddWithValue("@Koop_d21", Koop_d21)
                .Parameters.AddWithValue("@Koop_d22", Koop_d22)
                .Parameters.AddWithValue("@Koop_d23", Koop_d23)
                .Parameters.AddWithValue("@Koop_d24", Koop_d24)
                .Parameters.AddWithValue("@Koop_d25", Koop_d25)
                .Parameters.AddWithValue("@Koop_d26", Koop_d26)
                .Parameters.AddWithValue("@Koop_d27", Koop_d27)
                .Parameters.AddWithValue("@Koop_d28", Koop_d28)
                .Parameters.AddWithValue("@Koop_d29", Koop_d29)
                .Parameters.AddWithValue("@Koop_d30", Koop_d30)
                .Parameters.AddWithValue("@Koop_d31", Koop_d31)
                .Parameters.AddWithValue("@Koop_VkupnoLitri", Koop_VkupnoLitri)
                ' The argument named Koop_VkupVlera is bound to the placeholder @Koop_VkupnoVlera.
                ' The names differ, and renaming only one side would break the binding.
                .Parameters.AddWithValue("@Koop_VkupnoVlera", Koop_VkupVlera)

                .Parameters.AddWithValue("@Koop_OdbProc", Koop_OdbProc)
                .Parameters.AddWithValue("@Koop_OdbVlera", Koop_OdbVlera)
                .Parameters.AddWithValue("@Koop_Kompenzacii", Koop_Kompenzacii)
                .Parameters.AddWithValue("@Koop_VkupnaVrednost", Koop_VkupnaVrednost)


                ' The affected-row count is not checked; the insert counts as done whenever no
                ' exception is thrown.
                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            ' The full exception text is shown and the error is swallowed, so the caller cannot
            ' tell a failed insert from a successful one.
            MsgBox(ex.ToString)

        Finally
            ' Disposing here closes the connection even when Open or ExecuteNonQuery threw before
            ' the Close above was reached.
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub
    '-----------------------------------------------------------------------------------------------
    '--- Azuriraj vo mat_koop
    '-----------------------------------------------------------------------------------------------
    Sub _Update(ByVal Koop_OrgEd As String, ByVal Koop_Godina As Integer, ByVal Koop_Mesec As Integer, ByVal Koop_Koop_ID As Integer, ByVal Koop_Artikal As String, ByVal Koop_Cena As Double, ByVal Koop_d1 As Double, ByVal Koop_d2 As Double, ByVal Koop_d3 As Double, ByVal Koop_d4 As Double, ByVal Koop_d5 As Double, ByVal Koop_d6 As Double, ByVal Koop_d7 As Double, ByVal Koop_d8 As Double, ByVal Koop_d9 As Double, ByVal Koop_d10 As Double, ByVal Koop_d11 As Double, ByVal Koop_d12 As Double, ByVal Koop_d13 As Double, ByVal Koop_d14 As Double, ByVal Koop_d15 As Double, ByVal Koop_d16 As Double, ByVal Koop_d17 As Double, ByVal Koop_d18 As Double, ByVal Koop_d19 As Double, ByVal Koop_d20 As Double, ByVal Koop_d21 As Double, ByVal Koop_d22 As Double, ByVal Koop_d23 As Double, ByVal Koop_d24 As Double, ByVal Koop_d25 As Double, ByVal Koop_d26 As Double, ByVal Koop_d27 As Double, ByVal Koop_d28 As Double, ByVal Koop_d29 As Double, ByVal Koop_d30 As Double, ByVal Koop_d31 As Double, ByVal Koop_VkupnoLitri As Double, ByVal Koop_Vlera As Double, ByVal Koop_OdbProc As Double, ByVal Koop_OdbVlera As Double, ByVal Koop_Kompenzacii As Double, ByVal Koop_VkupnaVrednost As Double, ByVal Idja As Integer)


        ' Overwrites the price, the 31 day values and the totals of one existing row. Place, year,
        ' month, cooperant and article appear only in WHERE, so they are never changed.
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim Query As String
        Dim Command As MySql.Data.MySqlClient.MySqlCommand

        Try
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Command = New MySql.Data.MySqlClient.MySqlCommand


            ' The WHERE clause needs the id and all five key columns to match. If any of those
            ' form values no longer equals the stored row, zero rows change and no error is
            ' raised; for example, id 57 stored for month 3 while the form shows month 4 updates
            ' nothing.
            Query = "UPDATE mat_koop SET  Koop_Cena=@Koop_Cena,Koop_d1=@Koop_d1,Koop_d2=@Koop_d2,Koop_d3=@Koop_d3,Koop_d4=@Koop_d4,Koop_d5=@Koop_d5, Koop_d6=@Koop_d6,Koop_d7=@Koop_d7,Koop_d8=@Koop_d8,Koop_d9=@Koop_d9,Koop_d10=@Koop_d10,  Koop_d11=@Koop_d11,Koop_d12=@Koop_d12,Koop_d13=@Koop_d13,Koop_d14=@Koop_d14,Koop_d15=@Koop_d15,  Koop_d16=@Koop_d16,Koop_d17=@Koop_d17,Koop_d18=@Koop_d18,Koop_d19=@Koop_d19,Koop_d20=@Koop_d20,  Koop_d21=@Koop_d21,Koop_d22=@Koop_d22,Koop_d23=@Koop_d23,Koop_d24=@Koop_d24,Koop_d25=@Koop_d25,  Koop_d26=@Koop_d26,Koop_d27=@Koop_d27,Koop_d28=@Koop_d28,Koop_d29=@Koop_d29,Koop_d30=@Koop_d30,Koop_d31=@Koop_d31,  Koop_VkupnoLitri=@Koop_VkupnoLitri,Koop_VkupnoVlera=@Koop_VkupnoVlera,Koop_OdbProc=@Koop_OdbProc,Koop_OdbVlera=@Koop_OdbVlera,Koop_Kompenzacii=@Koop_Kompenzacii,Koop_VkupnaVrednost=@Koop_VkupnaVrednost  WHERE koop_ID=@koop_ID AND Koop_OrgEd=@Koop_OrgEd AND Koop_Godina=@Koop_Godina AND Koop_Mesec=@Koop_Mesec AND Koop_Koop_ID=@Koop_Koop_ID AND Koop_Artikal=@Koop_Artikal ; "
            conn.Open()
            With Command
                .CommandText = Query
                .Connection = conn

                ' The row id is used only in the WHERE clause, together with the five key
                ' parameters that follow. The price parameter and those after it feed the SET
                ' list.
                .Parameters.AddWithValue("@koop_ID", Idja)

                .Parameters.AddWithValue("@Koop_OrgEd", Koop_OrgEd)
                .Parameters.AddWithValue("@Koop_Godina", Koop_Godina)
                .Parameters.AddWithValue("@Koop_Mesec", Koop_Mesec)
                .Parameters.AddWithValue("@Koop_Koop_ID", Koop_Koop_ID)
                .Parameters.AddWithValue("@Koop_Artikal", Koop_Artikal)
                .Parameters.AddWithValue("@Koop_Cena", Koop_Cena)

                .Parameters.AddWithValue("@Koop_d1", Koop_d1)
                .Parameters.AddWithValue("@Koop_d2", Koop_d2)
                .Parameters.AddWithValue("@Koop_d3", Koop_d3)
                .Parameters.AddWithValue("@Koop_d4", Koop_d4)
                .Parameters.AddWithValue("@Koop_d5", Koop_d5)
                .Parameters.AddWithValue("@Koop_d6", Koop_d6)
                .Parameters.AddWithValue("@Koop_d7", Koop_d7)
                .Parameters.AddWithValue("@Koop_d8", Koop_d8)
                .Parameters.AddWithValue("@Koop_d9", Koop_d9)
                .Parameters.AddWithValue("@Koop_d10", Koop_d10)
                .Parameters.AddWithValue("@Koop_d11", Koop_d11)
                .Parameters.AddWithValue("@Koop_d12", Koop_d12)
                .Parameters.AddWithValue("@Koop_d13", Koop_d13)
                .Parameters.AddWithValue("@Koop_d14", Koop_d14)
                .Parameters.AddWithValue("@Koop_d15", Koop_d15)
                .Parameters.AddWithValue("@Koop_d16", Koop_d16)
                .Parameters.AddWithValue("@Koop_d17", Koop_d17)
                .Parameters.AddWithValue("@Koop_d18", Koop_d18)
                .Parameters.AddWithValue("@Koop_d19", Koop_d19)
                .Parameters.AddWithValue("@Koop_d20", Koop_d20)
                .Parameters.AddWithValue("@Koop_d21", Koop_d21)
                .Parameters.AddWithValue("@Koop_d22", Koop_d22)
                .Parameters.AddWithValue("@Koop_d23", Koop_d23)
                .Parameters.AddWithValue("@Koop_d24", Koop_d24)
                .Parameters.AddWithValue("@Koop_d25", Koop_d25)
                .Parameters.AddWithValue("@Koop_d26", Koop_d26)
                .Parameters.AddWithValue("@Koop_d27", Koop_d27)
                .Parameters.AddWithValue("@Koop_d28", Koop_d28)
                .Parameters.AddWithValue("@Koop_d29", Koop_d29)
                .Parameters.AddWithValue("@Koop_d30", Koop_d30)
                .Parameters.AddWithValue("@Koop_d31", Koop_d31)
                .Parameters.AddWithValue("@Koop_VkupnoLitri", Koop_VkupnoLitri)
                ' The same name mismatch as in _Incizo applies: the argument Koop_Vlera goes into
                ' the Koop_VkupnoVlera column.
                .Parameters.AddWithValue("@Koop_VkupnoVlera", Koop_Vlera)
                .Parameters.AddWithValue("@Koop_OdbProc", Koop_OdbProc)
                .Parameters.AddWithValue("@Koop_OdbVlera", Koop_OdbVlera)
                .Parameters.AddWithValue("@Koop_Kompenzacii", Koop_Kompenzacii)
                .Parameters.AddWithValue("@Koop_VkupnaVrednost", Koop_VkupnaVrednost)


                ' As in _Incizo, the row count is ignored, so a WHERE that matches nothing goes
                ' unnoticed.
                .ExecuteNonQuery()

            End With
            conn.Close()


        Catch ex As Exception
            ' Errors are reported and swallowed the same way as in _Incizo.
            MsgBox(ex.ToString)

        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub
    '-----------------------------------------------------------------------------------------------
    '--- Brisi od eden specificen zapis
    '-----------------------------------------------------------------------------------------------
    Sub _Delete(ByVal Idja As Integer)


        ' Removes one row by its id only, regardless of place, period or cooperant. An id that
        ' matches nothing deletes nothing and raises no error.
        Dim conn As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim Query As String
        Dim Command As MySql.Data.MySqlClient.MySqlCommand

        Try
            conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Command = New MySql.Data.MySqlClient.MySqlCommand


            ' Unlike the UPDATE, the DELETE does not check the key columns, so whatever row
            ' carries this id is removed.
            Query = "DELETE FROM mat_koop  WHERE koop_ID=@koop_ID"
            conn.Open()
            With Command
                .CommandText = Query
                .Connection = conn

                .Parameters.AddWithValue("@koop_ID", Idja)


                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            ' The caller goes on to the follow-up calls even when this delete failed.
            MsgBox(ex.ToString)

        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try

    End Sub


End Class
