' Validates the employee form and then writes its values into the plt_vraboteni MySQL table,
' either as a new row or as changes to the row whose Vrb_ID is in T_sifra. kontrollo walks the
' required fields in a fixed order, colors the first bad one and stops there. Update_DB and
' Insert_DB read the same form controls directly, but take the dates as strings from their caller.
' Any error is shown in a message box rather than passed back. Option Compare Text makes every
' string comparison in the file case-insensitive, including the code checks on c_VidStaz.
Option Compare Text

Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.xml
Imports Infragistics.Win.UltraWinEditors

Partial Public Class plt_Buxhet_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False at the first failing check, so only that control turns LightSalmon and later
    ''' controls keep whatever color they had. Each passing control is reset to white, which clears
    ''' a mark left by an earlier failed attempt. Checking stops at the first failure, so the user
    ''' fixes one field per attempt.
    ''' </summary>
    Function kontrollo() As Boolean
        ' A combo with no selected value fails here. The same test is repeated for every required
        ' combo below.
        If C_firma.Value = Nothing Then C_firma.Appearance.BackColor = Color.LightSalmon : Return False Else C_firma.Appearance.BackColor = Color.White
        If c_Vred_Koef.Value = Nothing Then c_Vred_Koef.Appearance.BackColor = Color.LightSalmon : Return False Else c_Vred_Koef.Appearance.BackColor = Color.White
        ' In Visual Basic an empty string compares equal to Nothing, so a blank text box fails
        ' this check just as an unset one does.
        If t_Ime.Text = Nothing Then t_Ime.Appearance.BackColor = Color.LightSalmon : Return False Else t_Ime.Appearance.BackColor = Color.White
        If t_prezime.Text = Nothing Then t_prezime.Appearance.BackColor = Color.LightSalmon : Return False Else t_prezime.Appearance.BackColor = Color.White
        If t_embg.Text = Nothing Then t_embg.Appearance.BackColor = Color.LightSalmon : Return False Else t_embg.Appearance.BackColor = Color.White

        ' Only the exact text ".." counts as a missing date, and Option Compare Text makes the
        ' comparison case-insensitive. A date partly filled (neither empty nor a whole date) is
        ' refused like a missing field.
        If c_DataVrabot.Text = ".." Then c_DataVrabot.Appearance.BackColor = Color.LightSalmon : Return False Else c_DataVrabot.Appearance.BackColor = Color.White
        ' c_DataVrabot is checked again here, so the employment date must also parse as a date.
        ' The other four dates may stay blank, either as ".." or as "". Because And does not
        ' short-circuit, IsDate runs on every control, even a blank one.
        For Each datum In {c_DataVrabot, c_dataPrest, c_F1Datum, c_BolDataOD, c_BolDataDO}
            If datum.Text <> ".." And datum.Text <> "" And Not IsDate(datum.Text) Then datum.Appearance.BackColor = Color.LightSalmon : Return False Else datum.Appearance.BackColor = Color.White
        Next

        If C_opstina.Value = Nothing Then C_opstina.Appearance.BackColor = Color.LightSalmon : Return False Else C_opstina.Appearance.BackColor = Color.White

        If c_VidStaz.Value = Nothing Then c_VidStaz.Appearance.BackColor = Color.LightSalmon : Return False Else c_VidStaz.Appearance.BackColor = Color.White
        If t_Smetka.Text = Nothing Then t_Smetka.Appearance.BackColor = Color.LightSalmon : Return False Else t_Smetka.Appearance.BackColor = Color.White
        If C_pol.Value = Nothing Then C_pol.Appearance.BackColor = Color.LightSalmon : Return False Else C_pol.Appearance.BackColor = Color.White
        ' Only this check and the hour and percent checks below move the focus to the failing
        ' control; the earlier checks only change the color.
        If c_oznakaZO.Value = Nothing Then c_oznakaZO.Appearance.BackColor = Color.LightSalmon : c_oznakaZO.Focus() : Return False Else c_oznakaZO.Appearance.BackColor = Color.White

        ' For the staz types "0047" and "0041", a zero in t_casa is refused.
        If c_VidStaz.Value = "0047" Then
            If t_casa.Value = 0 Then t_casa.Appearance.BackColor = Color.LightSalmon : t_casa.Focus() : Return False Else t_Procent.Appearance.BackColor = Color.White

        Else
            ' Any other type leaves t_casa white. With "0041" this line runs first, and the next
            ' block then tests the hours.
            t_casa.Appearance.BackColor = Color.White
        End If

        If c_VidStaz.Value = "0041" Then
            If t_casa.Value = 0 Then t_casa.Appearance.BackColor = Color.LightSalmon : t_casa.Focus() : Return False Else t_Procent.Appearance.BackColor = Color.White
        Else
            t_casa.Appearance.BackColor = Color.White
        End If

        ' For type "0050" the hours are not checked. Instead they are overwritten with 40, and a
        ' nonzero t_Procent is required.
        If c_VidStaz.Value = "0050" Then
            ' This write happens even if validation then fails on t_Procent, so calling kontrollo
            ' can change the form. Update_DB and Insert_DB later store this 40 as Vrb_G_Casa.
            t_casa.Value = 40
            If t_Procent.Value = 0 Then t_Procent.Appearance.BackColor = Color.LightSalmon : t_Procent.Focus() : Return False Else t_Procent.Appearance.BackColor = Color.White
        Else
            t_Procent.Appearance.BackColor = Color.White
        End If

        ' Reached only when every check above passed.
        Return True
    End Function

    ''' <summary>
    ''' Overwrites every stored column of the employee whose Vrb_ID equals T_sifra.Text with the
    ''' current form values. The date arguments are written exactly as given, because kontrollo
    ''' checked the date controls and not these strings.
    ''' </summary>
    Public Sub Update_DB(datavrab As String, datapres As String, pdddata As String, bolOD As String, bolDo As String, f1datumi As String)
        Try

            Dim conn As MySqlConnection
            Dim cmd As MySqlCommand
            Dim sqlupdate As String
            Dim constring As String
            ' A new connection is built from the saved settings on each call. The database name is
            ' fixed, so only the server and login come from the settings.
            constring = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=" & "jalvelix_system" & ";"
            conn = New MySqlConnection(constring)
            cmd = New MySqlCommand


            ' The SET list must name every column that Insert_DB writes, or an edit would leave
            ' stale data in that column. If no row has the given Vrb_ID, nothing changes. The
            ' affected-row count from ExecuteNonQuery is discarded, so that case shows no message.
            sqlupdate = "UPDATE plt_vraboteni SET " _
                     & "  Vrb_Firma=@Vrb_Firma,   Vrb_OrgEd=@Vrb_OrgEd,   Vrb_EMBG=@Vrb_EMBG,   Vrb_Emri=@Vrb_Emri,   Vrb_Mbiemri=@Vrb_Mbiemri,  " _
                     & " Vrb_Nacional=@Vrb_Nacional,   Vrb_Pol=@Vrb_Pol,   Vrb_Funkcija=@Vrb_Funkcija,   Vrb_Mesto=@Vrb_Mesto,   Vrb_Adresa=@Vrb_Adresa,  " _
                     & " Vrb_Opstina=@Vrb_Opstina,   Vrb_Skola=@Vrb_Skola,   Vrb_RabotnaZadaca=@Vrb_RabotnaZadaca,  " _
                     & " Vrb_Data_Vrab=@Vrb_Data_Vrab,   Vrb_Data_Prestanok=@Vrb_Data_Prestanok,   Vrb_Vid_Staz=@Vrb_Vid_Staz,  " _
                     & " Vrb_Staz_God=@Vrb_Staz_God,   Vrb_Staz_Mes=@Vrb_Staz_Mes,   Vrb_Tel=@Vrb_Tel,   Vrb_email=@Vrb_email,   Vrb_Smetka=@Vrb_Smetka,  " _
                     & " Vrb_Deponent=@Vrb_Deponent,   Vrb_Vid_Rab_Odnos=@Vrb_Vid_Rab_Odnos,   Vrb_Proc_Plac=@Vrb_Proc_Plac,  " _
                     & " Vrb_F_Osl_PDD_Oznaka=@Vrb_F_Osl_PDD_Oznaka,   Vrb_F_Bol_OD=@Vrb_F_Bol_OD,   Vrb_F_Bol_DO=@Vrb_F_Bol_DO,  " _
                     & " Vrb_F_OznZO=@Vrb_F_OznZO,   Vrb_G_Koeficient=@Vrb_G_Koeficient,   Vrb_G_Usl_Rabota=@Vrb_G_Usl_Rabota,   Vrb_G_Klas_Rak=@Vrb_G_Klas_Rak, " _
                     & " Vrb_G_Komb_Par=@Vrb_G_Komb_Par,  " _
                     & " Vrb_G_Odb_Sind=@Vrb_G_Odb_Sind,   Vrb_G_Odb_Sponz=@Vrb_G_Odb_Sponz,   Vrb_G_Odb_SudZabrana=@Vrb_G_Odb_SudZabrana,  " _
                     & " Vrb_G_Odb_Osiguruvanje=@Vrb_G_Odb_Osiguruvanje,   Vrb_G_Odb_Drugo=@Vrb_G_Odb_Drugo,  " _
                     & " Vrb_G_NocRabCas=@Vrb_G_NocRabCas,   Vrb_G_NocRabProc=@Vrb_G_NocRabProc,   Vrb_G_Casa=@Vrb_G_Casa, " _
                     & " Vrb_F_Bol_Procent=@Vrb_F_Bol_Procent, Vrb_G_ObrF1=@Vrb_G_ObrF1, " _
                     & "Vrb_G_ObrF1Datum=@Vrb_G_ObrF1Datum, Vrb_VredKoef=@Vrb_VredKoef  " _
                     & " WHERE Vrb_ID=@Vrb_ID"


            ' Open sits outside the inner Try, so the Finally below only runs once a connection is
            ' actually open.
            conn.Open()
            ' Finally closes and disposes the connection even when ExecuteNonQuery throws. The
            ' exception then still reaches the outer Catch.
            Try
            With cmd
                .CommandText = sqlupdate
                .Connection = conn

                ' MySqlCommand binds parameters by name, so @Vrb_ID can be added first even though
                ' it appears last in the SQL. The ID is passed as the text in T_sifra.
                .Parameters.AddWithValue("@Vrb_ID", T_sifra.Text)
                .Parameters.AddWithValue("@Vrb_Firma", C_firma.Value)
                .Parameters.AddWithValue("@Vrb_OrgEd", t_deled.Text)
                .Parameters.AddWithValue("@Vrb_EMBG", t_embg.Text)
                .Parameters.AddWithValue("@Vrb_Emri", t_Ime.Text)
                .Parameters.AddWithValue("@Vrb_Mbiemri", t_prezime.Text)
                .Parameters.AddWithValue("@Vrb_Nacional", c_nacional.Value)
                .Parameters.AddWithValue("@Vrb_Pol", C_pol.Value)
                .Parameters.AddWithValue("@Vrb_Funkcija", C_funkcija.Value)
                .Parameters.AddWithValue("@Vrb_Mesto", T_Mesto.Text)
                .Parameters.AddWithValue("@Vrb_Adresa", t_adresa.Text)
                .Parameters.AddWithValue("@Vrb_Opstina", C_opstina.Value)
                .Parameters.AddWithValue("@Vrb_Skola", C_Skola.Value)
                .Parameters.AddWithValue("@Vrb_RabotnaZadaca", t_RabZadaca.Text)
                ' The employment and termination dates come from the caller, not from the date
                ' controls.
                .Parameters.AddWithValue("@Vrb_Data_Vrab", datavrab)
                .Parameters.AddWithValue("@Vrb_Data_Prestanok", datapres)
                .Parameters.AddWithValue("@Vrb_Vid_Staz", c_VidStaz.Value)
                .Parameters.AddWithValue("@Vrb_Staz_God", t_stazGod.Text)
                .Parameters.AddWithValue("@Vrb_Staz_Mes", t_StazMeseci.Text)
                .Parameters.AddWithValue("@Vrb_Tel", t_Tel.Text)
                .Parameters.AddWithValue("@Vrb_email", t_email.Text)
                .Parameters.AddWithValue("@Vrb_Smetka", t_Smetka.Text)
                .Parameters.AddWithValue("@Vrb_Deponent", t_deponent.Text)
                .Parameters.AddWithValue("@Vrb_Vid_Rab_Odnos", C_vidRabOdnos.Value)
                ' t_Procent is stored for every staz type, although kontrollo requires it to be
                ' nonzero only for "0050".
                .Parameters.AddWithValue("@Vrb_Proc_Plac", t_Procent.Value)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD_Oznaka", c_pddOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_Bol_OD", bolOD)
                .Parameters.AddWithValue("@Vrb_F_Bol_DO", bolDo)
                .Parameters.AddWithValue("@Vrb_F_OznZO", c_oznakaZO.Value)
                .Parameters.AddWithValue("@Vrb_G_Koeficient", C_koeficient.Value)
                .Parameters.AddWithValue("@Vrb_G_Usl_Rabota", t_Uslovirab.Value)
                .Parameters.AddWithValue("@Vrb_G_Klas_Rak", t_Klasen.Value)
                .Parameters.AddWithValue("@Vrb_G_Komb_Par", t_KomParalel.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Sind", T_sindikat.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Sponz", t_Sponzorstva.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_SudZabrana", t_sudzab.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Osiguruvanje", t_osiguruvanje.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Drugo", t_odbDrugi.Value)
                .Parameters.AddWithValue("@Vrb_G_NocRabCas", t_nocRabCas.Value)
                .Parameters.AddWithValue("@Vrb_G_NocRabProc", t_nocRabotaIznos.Value)
                ' For staz type "0050" this holds the 40 set by kontrollo, if kontrollo ran first.
                .Parameters.AddWithValue("@Vrb_G_Casa", t_casa.Value)
                ' This column is written as 0 on every save, whatever the form holds.
                .Parameters.AddWithValue("@Vrb_F_Bol_Procent", 0)
                .Parameters.AddWithValue("@Vrb_G_ObrF1", C_Vid_PromenaF1.Value)
                .Parameters.AddWithValue("@Vrb_G_ObrF1Datum", f1datumi)
                .Parameters.AddWithValue("@Vrb_VredKoef", c_Vred_Koef.Value)
                ' A failing statement, for example a value the column refuses, throws here and
                ' ends in the message box below.
                .ExecuteNonQuery()
            End With
            Finally
            conn.Close()
            conn.Dispose()
            End Try

        Catch ex As Exception
            ' Shows the full exception text, stack included, and then returns normally. The caller
            ' cannot tell a failed save from a successful one.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a new employee row built from the same controls that Update_DB uses. Vrb_ID is left
    ''' out, so the new row's key is not taken from T_sifra. Any column added to or removed from one
    ''' method has to be changed in the other as well.
    ''' </summary>
    Public Sub Insert_DB(datavrab As String, datapres As String, pdddata As String, bolOD As String, bolDo As String, f1datum As String)
        Try
            Dim conn As MySqlConnection
            Dim cmd As MySqlCommand
            Dim sqlInsert As String
            Dim constring As String
            ' Same connection settings and fixed database as Update_DB.
            constring = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=" & "jalvelix_system" & ";"
            conn = New MySqlConnection(constring)
            cmd = New MySqlCommand

            ' Each column in the first list pairs by position with the placeholder in the VALUES
            ' list. Both lists must keep the same order and count, or values land in the wrong
            ' columns or the statement fails.
            sqlInsert = "INSERT INTO plt_vraboteni ( Vrb_Firma, Vrb_OrgEd, Vrb_EMBG, Vrb_Emri, Vrb_Mbiemri," _
                & " Vrb_Nacional, Vrb_Pol, Vrb_Funkcija, Vrb_Mesto, Vrb_Adresa, Vrb_Opstina, Vrb_Skola, Vrb_RabotnaZadaca, " _
                & " Vrb_Data_Vrab, Vrb_Data_Prestanok, Vrb_Vid_Staz, Vrb_Staz_God, Vrb_Staz_Mes, Vrb_Tel, Vrb_email, Vrb_Smetka," _
                & " Vrb_Deponent, Vrb_Vid_Rab_Odnos,   Vrb_Proc_Plac, " _
                & "   Vrb_F_Osl_PDD_Oznaka, Vrb_F_Bol_OD, Vrb_F_Bol_DO, Vrb_F_OznZO" _
                & "  , Vrb_G_Koeficient, Vrb_G_Usl_Rabota, Vrb_G_Klas_Rak, Vrb_G_Komb_Par, " _
                & "Vrb_G_Odb_Sind, Vrb_G_Odb_Sponz, Vrb_G_Odb_SudZabrana, Vrb_G_Odb_Osiguruvanje, Vrb_G_Odb_Drugo, " _
                & "Vrb_G_NocRabCas, Vrb_G_NocRabProc, Vrb_G_Casa, Vrb_F_Bol_Procent, " _
                & "Vrb_G_ObrF1, Vrb_G_ObrF1Datum, Vrb_VredKoef " _
                & " )  " _
                & "VALUES ( " _
                & " @Vrb_Firma, @Vrb_OrgEd, @Vrb_EMBG, @Vrb_Emri, @Vrb_Mbiemri," _
                & " @Vrb_Nacional, @Vrb_Pol, @Vrb_Funkcija, @Vrb_Mesto, @Vrb_Adresa, @Vrb_Opstina, @Vrb_Skola, @Vrb_RabotnaZadaca, " _
                & " @Vrb_Data_Vrab, @Vrb_Data_Prestanok, @Vrb_Vid_Staz, @Vrb_Staz_God, @Vrb_Staz_Mes, @Vrb_Tel, @Vrb_email, @Vrb_Smetka," _
                & " @Vrb_Deponent, @Vrb_Vid_Rab_Odnos,  @Vrb_Proc_Plac, " _
                & "   @Vrb_F_Osl_PDD_Oznaka, @Vrb_F_Bol_OD, @Vrb_F_Bol_DO, @Vrb_F_OznZO" _
                & "  , @Vrb_G_Koeficient, @Vrb_G_Usl_Rabota, @Vrb_G_Klas_Rak, @Vrb_G_Komb_Par, " _
                & " @Vrb_G_Odb_Sind, @Vrb_G_Odb_Sponz, @Vrb_G_Odb_SudZabrana, @Vrb_G_Odb_Osiguruvanje, @Vrb_G_Odb_Drugo, " _
                & "@Vrb_G_NocRabCas, @Vrb_G_NocRabProc, @Vrb_G_Casa, @Vrb_F_Bol_Procent, " _
                & "@Vrb_G_ObrF1, @Vrb_G_ObrF1Datum, @Vrb_VredKoef " _
              & " ) "

            ' As in Update_DB, a failure in Open goes straight to the outer Catch without reaching
            ' the Finally.
            conn.Open()
            Try
            With cmd
                .CommandText = sqlInsert
                .Connection = conn

                ' The names must match the VALUES placeholders exactly. The order of these calls
                ' does not matter, because binding is by name.
                .Parameters.AddWithValue("@Vrb_Firma", C_firma.Value)
                .Parameters.AddWithValue("@Vrb_OrgEd", t_deled.Text)
                .Parameters.AddWithValue("@Vrb_EMBG", t_embg.Text)
                .Parameters.AddWithValue("@Vrb_Emri", t_Ime.Text)
                .Parameters.AddWithValue("@Vrb_Mbiemri", t_prezime.Text)
                .Parameters.AddWithValue("@Vrb_Nacional", c_nacional.Value)
                .Parameters.AddWithValue("@Vrb_Pol", C_pol.Value)
                .Parameters.AddWithValue("@Vrb_Funkcija", C_funkcija.Value)
                .Parameters.AddWithValue("@Vrb_Mesto", T_Mesto.Text)
                .Parameters.AddWithValue("@Vrb_Adresa", t_adresa.Text)
                .Parameters.AddWithValue("@Vrb_Opstina", C_opstina.Value)
                .Parameters.AddWithValue("@Vrb_Skola", C_Skola.Value)
                .Parameters.AddWithValue("@Vrb_RabotnaZadaca", t_RabZadaca.Text)
                ' The date strings are stored as passed in, with the same format expectations as
                ' Update_DB.
                .Parameters.AddWithValue("@Vrb_Data_Vrab", datavrab)
                .Parameters.AddWithValue("@Vrb_Data_Prestanok", datapres)
                .Parameters.AddWithValue("@Vrb_Vid_Staz", c_VidStaz.Value)
                .Parameters.AddWithValue("@Vrb_Staz_God", t_stazGod.Text)
                .Parameters.AddWithValue("@Vrb_Staz_Mes", t_StazMeseci.Text)
                .Parameters.AddWithValue("@Vrb_Tel", t_Tel.Text)
                .Parameters.AddWithValue("@Vrb_email", t_email.Text)
                .Parameters.AddWithValue("@Vrb_Smetka", t_Smetka.Text)
                .Parameters.AddWithValue("@Vrb_Deponent", t_deponent.Text)
                .Parameters.AddWithValue("@Vrb_Vid_Rab_Odnos", C_vidRabOdnos.Value)
                .Parameters.AddWithValue("@Vrb_Proc_Plac", t_Procent.Value)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD_Oznaka", c_pddOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_Bol_OD", bolOD)
                .Parameters.AddWithValue("@Vrb_F_Bol_DO", bolDo)
                .Parameters.AddWithValue("@Vrb_F_OznZO", c_oznakaZO.Value)
                .Parameters.AddWithValue("@Vrb_G_Koeficient", C_koeficient.Value)
                .Parameters.AddWithValue("@Vrb_G_Usl_Rabota", t_Uslovirab.Value)
                .Parameters.AddWithValue("@Vrb_G_Klas_Rak", t_Klasen.Value)
                .Parameters.AddWithValue("@Vrb_G_Komb_Par", t_KomParalel.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Sind", T_sindikat.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Sponz", t_Sponzorstva.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_SudZabrana", t_sudzab.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Osiguruvanje", t_osiguruvanje.Value)
                .Parameters.AddWithValue("@Vrb_G_Odb_Drugo", t_odbDrugi.Value)
                .Parameters.AddWithValue("@Vrb_G_NocRabCas", t_nocRabCas.Value)
                .Parameters.AddWithValue("@Vrb_G_NocRabProc", t_nocRabotaIznos.Value)
                .Parameters.AddWithValue("@Vrb_G_Casa", t_casa.Value)
                ' Always written as 0 for a new employee, matching Update_DB.
                .Parameters.AddWithValue("@Vrb_F_Bol_Procent", 0)
                .Parameters.AddWithValue("@Vrb_G_ObrF1", C_Vid_PromenaF1.Value)
                .Parameters.AddWithValue("@Vrb_G_ObrF1Datum", f1datum)
                .Parameters.AddWithValue("@Vrb_VredKoef", c_Vred_Koef.Value)
                ' Errors raised here, such as a column refusing a value, surface in the message
                ' box below after the connection is closed.
                .ExecuteNonQuery()
            End With
            Finally
            conn.Close()
            conn.Dispose()
            End Try

        Catch ex As Exception
            ' Same handling as Update_DB: the error is displayed and swallowed, and the method
            ' returns normally.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
