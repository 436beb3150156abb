' Validates the fields of a Windows form and writes the form's values back to one row of the MySQL
' table plt_vraboteni. kontrollo checks controls in a fixed order, colouring a failing control
' LightSalmon and stopping at the first failure, while passing controls are reset to White.
' Update_DB sends the form's values plus six date strings supplied by its caller as parameters of
' one UPDATE keyed on T_sifra.Text. The two methods share no state beyond the form's controls.
' Option Compare Text makes every string comparison in the file case-insensitive.
Option Compare Text

Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Themes
Imports Jalvelix.CLS.MyFonts
Imports Jalvelix.CLS

Partial Public Class plt_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run top to bottom and the first failure returns False, so each call newly marks at
    ''' most one check's controls. Controls checked before it are reset to white, while those after
    ''' it keep whatever colour an earlier call left. True comes back only after every check has
    ''' passed.
    ''' </summary>
    Function kontrollo() As Boolean
        If C_firma.Value = Nothing Then
            C_firma.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            C_firma.Appearance.BackColor = Color.White
        End If

        ' A VB string equals Nothing when it is empty, so an empty text box fails here just as a
        ' null one would.
        If t_Ime.Text = Nothing Then
            t_Ime.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_Ime.Appearance.BackColor = Color.White
        End If

        If t_prezime.Text = Nothing Then
            t_prezime.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_prezime.Appearance.BackColor = Color.White
        End If


        If t_embg.Text = Nothing Then
            t_embg.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_embg.Appearance.BackColor = Color.White
        End If

        ' Only the exact text ".." is refused here; any other text passes this check, and the date
        ' loop further down still requires that it parse as a date.
        If c_DataVrabot.Text = ".." Then
            c_DataVrabot.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_DataVrabot.Appearance.BackColor = Color.White
        End If

        If C_opstina.Value = Nothing Then
            C_opstina.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            C_opstina.Appearance.BackColor = Color.White
        End If

        If c_VidStaz.Value = Nothing Then
            c_VidStaz.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            c_VidStaz.Appearance.BackColor = Color.White
        End If


        'neto plata
        If chk_Pres_OD_Bruto.CheckState <> CheckState.Checked Then
            ' The checkbox decides which pay amount is required. When it is unchecked, t_Neto must
            ' be nonzero and t_Bruto is ignored; when it is checked, the reverse applies.
            If t_Neto.Value = 0 Then
                t_Neto.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                t_Neto.Appearance.BackColor = Color.White
            End If
        End If

        'bruto plata
        If chk_Pres_OD_Bruto.CheckState = CheckState.Checked Then
            If t_Bruto.Value = 0 Then
                t_Bruto.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                t_Bruto.Appearance.BackColor = Color.White
            End If
        End If


        If t_Smetka.Text = Nothing Then
            t_Smetka.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_Smetka.Appearance.BackColor = Color.White
        End If

        If C_pol.Value = Nothing Then
            C_pol.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            C_pol.Appearance.BackColor = Color.White
        End If

        'ZAVOD ZA VRABOTUVANJE
        If c_oznakaZO.Value = Nothing Then
            c_oznakaZO.Appearance.BackColor = Color.LightSalmon
            ' Unlike the earlier checks, this one and the checks below also move the focus to the
            ' failing control.
            c_oznakaZO.Focus()
            Return False
        Else
            c_oznakaZO.Appearance.BackColor = Color.White
        End If

        'vo vraboten od
        If c_VidStaz.Value = "0047" Then
            ' t_procent must be nonzero only for the codes "0047", "0057" and "0041"; for any
            ' other c_VidStaz value it is not checked at all.
            If t_procent.Value = 0 Then
                t_procent.Appearance.BackColor = Color.LightSalmon
                t_procent.Focus()
                Return False
            Else
                t_procent.Appearance.BackColor = Color.White
            End If
        End If

        'ne-vraboten do 6 mesec
        If c_VidStaz.Value = "0057" Then
            If t_procent.Value = 0 Then
                t_procent.Appearance.BackColor = Color.LightSalmon
                t_procent.Focus()
                Return False
            Else
                t_procent.Appearance.BackColor = Color.White
            End If
        End If


        'ne-vraboten do 6 mesec
        If c_VidStaz.Value = "0057" Then
            ' For "0057" the percentage also has an upper bound. Combined with the check above, 0
            ' fails, 12 fails and 10 passes.
            If t_procent.Value > 10 Then
                t_procent.Appearance.BackColor = Color.LightSalmon
                t_procent.Focus()
                Return False
            Else
                t_procent.Appearance.BackColor = Color.White
            End If
        End If


        'stazist
        If c_VidStaz.Value = "0057" And c_VrstaDejnost.Value <> "123" Then
            ' "0057" paired with any c_VrstaDejnost other than "123" is refused and both controls
            ' are marked. And does not short-circuit, so both comparisons are evaluated every
            ' time.
            c_VidStaz.Appearance.BackColor = Color.LightSalmon
            c_VrstaDejnost.Appearance.BackColor = Color.LightSalmon
            c_VrstaDejnost.Focus()
            Return False
        Else
            c_VidStaz.Appearance.BackColor = Color.White
            c_VrstaDejnost.Appearance.BackColor = Color.White
        End If


        'vraboten od 0041  PROCENT
        If c_VidStaz.Value = "0041" Then
            If t_procent.Value = 0 Then
                t_procent.Appearance.BackColor = Color.LightSalmon
                t_procent.Focus()
                Return False
            Else
                t_procent.Appearance.BackColor = Color.White
            End If
        End If


        ' A date partly filled (neither empty nor a whole date) is refused like a missing field.
        For Each datum In {c_DataVrabot, c_dataPrest, c_VidRabOdnosDO, c_pddDatumDo, c_BolDataOD, c_BolDataDO}
            ' Text "" and ".." both count as no date and pass; any other text must satisfy IsDate.
            ' Because the loop returns on the first bad control, later controls in the array are
            ' not recoloured on that call.
            If datum.Text <> ".." And datum.Text <> "" And Not IsDate(datum.Text) Then
                datum.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                datum.Appearance.BackColor = Color.White
            End If
        Next


        'bolnicki
        Dim BolnOD As Byte
        Dim BolnDO As Byte
        Dim pom1 As Date
        Dim pom2 As Date
        Try
            ' Assigning the text to a Date converts it implicitly and throws when the text cannot
            ' be converted, so the flag ends as 1 only for a convertible date and 0 otherwise.
            pom1 = c_BolDataOD.Text
            BolnOD = 1
        Catch ex As Exception
            BolnOD = 0
        End Try
        Try
            pom2 = c_BolDataDO.Text
            BolnDO = 1
        Catch ex As Exception
            BolnDO = 0
        End Try

        ' The three Bol fields must be filled together or left empty together. Both dates
        ' converting with C_BolOrgan above 0 passes, and neither converting with C_BolOrgan
        ' Nothing passes. Any mix fails and marks all three; for example, a valid start date with
        ' an unconvertible end date fails.
        If ((BolnOD = 1 And BolnDO = 1) And C_BolOrgan.Value > 0) Then
            c_BolDataOD.Appearance.BackColor = Color.White
            c_BolDataDO.Appearance.BackColor = Color.White
            C_BolOrgan.Appearance.BackColor = Color.White
        ElseIf (BolnOD = 0 And BolnDO = 0) And C_BolOrgan.Value = Nothing Then
            c_BolDataOD.Appearance.BackColor = Color.White
            c_BolDataDO.Appearance.BackColor = Color.White
            C_BolOrgan.Appearance.BackColor = Color.White
        Else
            c_BolDataOD.Appearance.BackColor = Color.LightSalmon
            c_BolDataDO.Appearance.BackColor = Color.LightSalmon
            C_BolOrgan.Appearance.BackColor = Color.LightSalmon
            Return False
        End If

        ' Reached only when no check returned early.
        Return True
    End Function


    ''' <summary>
    ''' The six date columns are not read from controls here but taken from the string arguments, so
    ''' the caller decides their format and what an empty date becomes. Errors never reach the
    ''' caller: they are shown in a message box and the method returns normally, so calling code
    ''' cannot tell a failed update from a successful one.
    ''' </summary>
    Public Sub Update_DB(ByVal datavrab As String, ByVal datapres As String, ByVal vidRabOdnsDO As String, ByVal pdddata As String, ByVal bolOD As String, ByVal bolDo As String)
        Try
            Dim myCon As MySql.Data.MySqlClient.MySqlConnection
            Dim Query As String
            Dim Command As MySql.Data.MySqlClient.MySqlCommand

            Dim builder As String
            ' The connection string is rebuilt from application settings on each call and always
            ' names the database jalvelix_system, whatever the settings hold.
            builder = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=" & "jalvelix_system" & ";"
            myCon = New MySql.Data.MySqlClient.MySqlConnection(builder)
            Command = New MySql.Data.MySqlClient.MySqlCommand

            ' Every value goes through a named parameter, so each @name in this statement needs a
            ' matching AddWithValue below.
            Query = "UPDATE plt_vraboteni SET " & _
          "  Vrb_Firma=@Vrb_Firma, " & _
          "  Vrb_OrgEd=@Vrb_OrgEd, " & _
          "  Vrb_EMBG=@Vrb_EMBG, " & _
          "  Vrb_Emri=@Vrb_Emri, " & _
          "  Vrb_Mbiemri=@Vrb_Mbiemri, " & _
          "  Vrb_Nacional=@Vrb_Nacional, " & _
          "  Vrb_Pol=@Vrb_Pol, " & _
          "  Vrb_Funkcija=@Vrb_Funkcija, " & _
          "  Vrb_Mesto=@Vrb_Mesto, " & _
          "  Vrb_Adresa=@Vrb_Adresa, " & _
          "  Vrb_Opstina=@Vrb_Opstina, " & _
          "  Vrb_Skola=@Vrb_Skola, " & _
          "  Vrb_RabotnaZadaca=@Vrb_RabotnaZadaca, " & _
          "  Vrb_Data_Vrab=@Vrb_Data_Vrab, " & _
          "  Vrb_Data_Prestanok=@Vrb_Data_Prestanok, " & _
          "  Vrb_Vid_Staz=@Vrb_Vid_Staz, " & _
          "  Vrb_Staz_God=@Vrb_Staz_God, " & _
          "  Vrb_Staz_Mes=@Vrb_Staz_Mes, " & _
          "  Vrb_Tel=@Vrb_Tel, " & _
          "  Vrb_email=@Vrb_email, " & _
          "  Vrb_Smetka=@Vrb_Smetka, " & _
          "  Vrb_Deponent=@Vrb_Deponent, " & _
          "  Vrb_Vid_Rab_Odnos=@Vrb_Vid_Rab_Odnos, " & _
          "  Vrb_Vid_Rab_Odnos_Datum=@Vrb_Vid_Rab_Odnos_Datum, " & _
          "  Vrb_Proc_Plac=@Vrb_Proc_Plac, " & _
          "  Vrb_F_Vrs_Dejnost=@Vrb_F_Vrs_Dejnost, " & _
          "  Vrb_F_Neto_Plata=@Vrb_F_Neto_Plata, " & _
          "  Vrb_F_Hranarina=@Vrb_F_Hranarina, " & _
          "  Vrb_F_Drugo=@Vrb_F_Drugo, " & _
          "  Vrb_F_Bruto_Plata=@Vrb_F_Bruto_Plata, " & _
          "  Vrb_F_PatniTros=@Vrb_F_PatniTros, " & _
          "  Vrb_F_Odbitoci=@Vrb_F_Odbitoci, " & _
          "  Vrb_F_Osl_PDD=@Vrb_F_Osl_PDD, " & _
          "  Vrb_F_Osl_PDD_Oznaka=@Vrb_F_Osl_PDD_Oznaka, " & _
          "  Vrb_F_Bol_OD=@Vrb_F_Bol_OD, " & _
          "  Vrb_F_Bol_DO=@Vrb_F_Bol_DO, " & _
          "  Vrb_F_Bol_Tip=@Vrb_F_Bol_Tip, " & _
          "  Vrb_F_OznZO=@Vrb_F_OznZO, " & _
          "  Vrb_F_OdBruto=@Vrb_F_OdBruto, " & _
          "  Vrb_konto=@Vrb_konto " & _
          " WHERE Vrb_ID=@Vrb_ID"


            ' This inner Try starts only after the command object exists. Its Finally therefore
            ' always closes the connection and disposes both objects, even when Open or
            ' ExecuteNonQuery throws, and the exception then continues to the outer Catch.
            Try
            myCon.Open()
            With Command
                .CommandText = Query
                .Connection = myCon
                ' The row is chosen by T_sifra.Text. If no row has that id, the update changes
                ' nothing, no error is raised and the returned row count is ignored.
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
                .Parameters.AddWithValue("@Vrb_Vid_Rab_Odnos_Datum", vidRabOdnsDO)
                .Parameters.AddWithValue("@Vrb_Proc_Plac", t_procent.Value)
                .Parameters.AddWithValue("@Vrb_F_Vrs_Dejnost", c_VrstaDejnost.Value)
                .Parameters.AddWithValue("@Vrb_F_Neto_Plata", t_Neto.Value)
                .Parameters.AddWithValue("@Vrb_F_Hranarina", t_Hranarina.Value)
                .Parameters.AddWithValue("@Vrb_F_Drugo", t_Drugo.Value)
                .Parameters.AddWithValue("@Vrb_F_Bruto_Plata", t_Bruto.Value)
                ' Vrb_F_PatniTros is always written as 0, replacing whatever the row held.
                .Parameters.AddWithValue("@Vrb_F_PatniTros", 0)
                .Parameters.AddWithValue("@Vrb_F_Odbitoci", t_Odbitoci.Value)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD", pdddata)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD_Oznaka", c_pddOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_Bol_OD", bolOD)
                .Parameters.AddWithValue("@Vrb_F_Bol_DO", bolDo)
                .Parameters.AddWithValue("@Vrb_F_Bol_Tip", C_BolOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_OznZO", c_oznakaZO.Value)
                ' The CheckState enum value is passed rather than a Boolean, so an indeterminate
                ' state is sent as a value distinct from checked and unchecked.
                .Parameters.AddWithValue("@Vrb_F_OdBruto", chk_Pres_OD_Bruto.CheckState)
                .Parameters.AddWithValue("@Vrb_konto", cmb_konto_vrab.Value)

                .ExecuteNonQuery()
            End With
            Finally
                myCon.Close()
                Command.Dispose()
                myCon.Dispose()
            End Try
        Catch myerror As Exception
            ' Shows the full exception text, and connection failures and query failures are
            ' reported the same way.
            MsgBox(myerror.ToString)
        End Try
    End Sub

End Class
