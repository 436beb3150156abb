' Adds, lists, loads and deletes employee rows of the MySQL table plt_vraboteni for a Windows
' form, moving values between the form's editor controls and that table. Leaving the firm combo
' fills the grid DG with that firm's employees (ID, first name, last name). Clicking a grid row
' either clears the editors or loads one employee's full record into them by the ID in the row's
' first cell. Insert_DB writes one new row from the editors plus caller-supplied date strings, and
' Delete_Firma removes one row by ID. Each database method opens its own connection inside a Using
' block and shows any exception in a message box instead of rethrowing it.
Option Compare Text

Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Partial Public Class plt_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the five date strings and the flag string arrive as arguments, already formatted by the
    ''' caller; every other column is read from the form's controls at the moment of the call, so
    ''' the editors must already hold the record to be inserted.
    ''' </summary>
    Sub Insert_DB(ByVal datavrab As String, ByVal datapres As String, ByVal vidRabOdnsDO As String, _
                  ByVal pdddata As String, ByVal bolOD As String, ByVal bolDo As String)
        Try

            ' Builds its own connection string from the saved settings and names the
            ' jalvelix_system database explicitly, unlike mbush_DG and mbush_Fushat, which use the
            ' class field sqlserver.
            Dim sqlserver9 As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                                        ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
            Using conn9 As New MySql.Data.MySqlClient.MySqlConnection(sqlserver9)
            Dim Query9 As String
            Dim sqlComm9 As New MySql.Data.MySqlClient.MySqlCommand


            ' The column list and the VALUES list must keep the same 40 entries in the same order;
            ' Vrb_ID is not supplied here, so the new row's ID is left to the database.
            Query9 = "INSERT INTO plt_vraboteni " &
                     "( Vrb_Firma, Vrb_OrgEd, Vrb_EMBG, Vrb_Emri, Vrb_Mbiemri, " &
                     "Vrb_Nacional, Vrb_Pol, Vrb_Funkcija, Vrb_Mesto, Vrb_Adresa, " &
                     "Vrb_Opstina, Vrb_Skola, Vrb_RabotnaZadaca,  Vrb_Data_Vrab, Vrb_Data_Prestanok, " &
                     "Vrb_Vid_Staz, Vrb_Staz_God, Vrb_Staz_Mes, Vrb_Tel, Vrb_email, " &
                     "Vrb_Smetka, Vrb_Deponent, Vrb_Vid_Rab_Odnos, Vrb_Vid_Rab_Odnos_Datum,  Vrb_Proc_Plac, " &
                     "Vrb_F_Vrs_Dejnost,    Vrb_F_Neto_Plata, Vrb_F_Hranarina, Vrb_F_Drugo, Vrb_F_Bruto_Plata, " &
                     "Vrb_F_PatniTros, Vrb_F_Odbitoci, Vrb_F_Osl_PDD, " &
                     "Vrb_F_Osl_PDD_Oznaka, Vrb_F_Bol_OD, Vrb_F_Bol_DO, Vrb_F_Bol_Tip, Vrb_F_OznZO, Vrb_F_OdBruto, Vrb_konto " &
                     " )  VALUES (  @Vrb_Firma, @Vrb_OrgEd, @Vrb_EMBG, @Vrb_Emri, @Vrb_Mbiemri, " &
                     "@Vrb_Nacional, @Vrb_Pol, @Vrb_Funkcija, @Vrb_Mesto, @Vrb_Adresa, " &
                     "@Vrb_Opstina, @Vrb_Skola, @Vrb_RabotnaZadaca,  @Vrb_Data_Vrab, @Vrb_Data_Prestanok, " &
                     "@Vrb_Vid_Staz, @Vrb_Staz_God, @Vrb_Staz_Mes, @Vrb_Tel, @Vrb_email, " &
                     "@Vrb_Smetka, @Vrb_Deponent, @Vrb_Vid_Rab_Odnos, @Vrb_Vid_Rab_Odnos_Datum,  @Vrb_Proc_Plac, " &
                     "@Vrb_F_Vrs_Dejnost,   @Vrb_F_Neto_Plata, @Vrb_F_Hranarina, @Vrb_F_Drugo, @Vrb_F_Bruto_Plata, " &
                     "@Vrb_F_PatniTros, @Vrb_F_Odbitoci, @Vrb_F_Osl_PDD, " &
                     "@Vrb_F_Osl_PDD_Oznaka, @Vrb_F_Bol_OD, @Vrb_F_Bol_DO, @Vrb_F_Bol_Tip, @Vrb_F_OznZO, @Vrb_F_OdBruto, @Vrb_konto " &
                     " ) "

            conn9.Open()
            With sqlComm9
                .CommandText = Query9
                .Connection = conn9
                ' Each parameter name must match a placeholder in Query9 exactly, otherwise the
                ' MySQL command fails at execution and the Catch below reports it.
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
                ' Travel cost is always written as 0, whatever the form shows; mbush_Fushat reads
                ' the column but never puts it into an editor.
                .Parameters.AddWithValue("@Vrb_F_PatniTros", 0)
                .Parameters.AddWithValue("@Vrb_F_Odbitoci", t_Odbitoci.Value)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD", pdddata)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD_Oznaka", c_pddOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_Bol_OD", bolOD)
                .Parameters.AddWithValue("@Vrb_F_Bol_DO", bolDo)
                .Parameters.AddWithValue("@Vrb_F_Bol_Tip", C_BolOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_OznZO", c_oznakaZO.Value)
                ' The checkbox's Boolean state is bound directly, so the stored flag follows the
                ' checkbox at the moment of the insert.
                .Parameters.AddWithValue("@Vrb_F_OdBruto", chk_Pres_OD_Bruto.Checked)
                .Parameters.AddWithValue("@Vrb_konto", cmb_konto_vrab.Value)
                ' If the insert fails, the Catch shows the exception and the method still returns
                ' normally, so callers get no signal of success or failure.
                .ExecuteNonQuery()
            End With
            conn9.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the grid before querying, so even when the query fails the grid is left empty rather
    ''' than showing the previous firm's employees.
    ''' </summary>
    Public Sub mbush_DG(ByVal firma As Integer)
        DG.Rows.Clear()

        ' firma is an Integer, so only a number can be concatenated into the WHERE clause; ORDER
        ' BY Vrb_Emri gives the grid its alphabetical order by first name.
        Dim SQLL1 As String = " SELECT plt_vraboteni.Vrb_ID, plt_vraboteni.Vrb_Emri, plt_vraboteni.Vrb_Mbiemri FROM plt_vraboteni " & _
                  " WHERE plt_vraboteni.Vrb_Firma = " & firma & " ORDER BY plt_vraboteni.Vrb_Emri ASC "

        Try
            Using Konektimi As New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            Dim dt0 As New DataTable
            Konektimi.Open()
            dt0.Clear()
            Dim sqlcommand0 As New MySql.Data.MySqlClient.MySqlCommand
            Dim SDA0 As New MySql.Data.MySqlClient.MySqlDataAdapter(SQLL1, Konektimi)
            SDA0.Fill(dt0)
            Konektimi.Close()

            If dt0.Rows.Count > 0 Then
                For i = 0 To dt0.Rows.Count - 1
                    ' Rows are inserted at index i in the order the table returned them, so grid
                    ' row i mirrors data row i; column 0 receives Vrb_ID, which DG_CellClick later
                    ' reads to load the record.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dt0.Rows(i).Item(0)
                    DG.Item(1, i).Value = dt0.Rows(i).Item(1)
                    DG.Item(2, i).Value = dt0.Rows(i).Item(2)
                Next
            End If
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only empties the firm selection; the grid is refreshed later, when the control loses focus.
    ''' </summary>
    Private Sub C_firma_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles C_firma.EditorButtonClick
        C_firma.Value = Nothing
    End Sub

    Private Sub C_firma_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_firma.Leave
        ' C_firma.Value is converted to the Integer parameter; after the editor button has cleared
        ' it, Nothing converts to 0, so the call becomes mbush_DG(0).
        mbush_DG(C_firma.Value)
    End Sub

    ''' <summary>
    ''' Any exception raised while clearing or loading is swallowed here without a message, so a
    ''' failed click leaves the editors in whatever state they reached.
    ''' </summary>
    Private Sub DG_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellClick
        Try
            If DG.Rows.Count > 0 Then
                ' An empty ID cell clears the editors for a new entry; any other value is treated
                ' as a Vrb_ID and loaded for the current firm.
                If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) OrElse DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then
                    pasterfushat()
                Else
                    mbush_Fushat(C_firma.Value, DG.Item(0, DG.CurrentRow.Index).Value)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets every editor to the defaults for a blank employee: department "00", C_pol 1,
    ''' c_nacional "M", C_funkcija "R" and a 100 percent rate, with all amounts at 0 and dates and
    ''' lookups empty.
    ''' </summary>
    Sub pasterfushat()
        T_sifra.Text = ""
        t_deled.Text = "00"
        t_Ime.Text = ""
        t_prezime.Text = ""
        t_adresa.Text = ""
        t_embg.Text = ""
        C_pol.Value = 1
        c_nacional.Value = "M"
        C_funkcija.Value = "R"
        T_Mesto.Text = ""
        C_opstina.Value = Nothing
        C_Skola.Value = Nothing
        t_RabZadaca.Text = ""
        c_DataVrabot.Text = Nothing
        c_dataPrest.Text = Nothing
        C_vidRabOdnos.Value = Nothing
        c_VidRabOdnosDO.Text = Nothing
        c_VidStaz.Value = Nothing
        t_stazGod.Value = 0
        t_StazMeseci.Value = 0
        t_Tel.Text = ""
        t_email.Text = ""
        t_Smetka.Text = ""
        t_deponent.Text = ""
        lbl_proc.Text = ""
        C_vidRabOdnos.Value = Nothing
        c_VidRabOdnosDO.Text = Nothing
        c_VrstaDejnost.Value = Nothing
        t_Neto.Value = 0
        t_Bruto.Value = 0
        t_Odbitoci.Value = 0
        t_Hranarina.Value = 0
        t_Drugo.Value = 0
        t_procent.Value = 100
        c_pddDatumDo.Text = Nothing
        c_pddOrgan.Value = Nothing
        c_BolDataOD.Text = Nothing
        c_BolDataDO.Text = Nothing
        C_BolOrgan.Value = Nothing
        c_oznakaZO.Value = Nothing
        chk_Pres_OD_Bruto.CheckState = CheckState.Unchecked
        cmb_konto_vrab.Value = Nothing
    End Sub

    ''' <summary>
    ''' Starts from the pasterfushat defaults, so if no row matches or the load stops partway, the
    ''' editors not yet filled keep those defaults.
    ''' </summary>
    Public Sub mbush_Fushat(ByVal firmaid As Integer, ByVal puntorID As Integer)
        pasterfushat()

        ' The assignments below read columns by position, so this SELECT's order is a contract;
        ' for example, index 24 must stay Vrb_Proc_Plac and index 38 Vrb_F_OdBruto, and inserting
        ' a column shifts every later index.
        Dim SQLfushat As String = " SELECT plt_vraboteni.Vrb_ID, plt_vraboteni.Vrb_OrgEd, plt_vraboteni.Vrb_EMBG, plt_vraboteni.Vrb_Emri," & _
                                " plt_vraboteni.Vrb_Mbiemri, plt_vraboteni.Vrb_Nacional, plt_vraboteni.Vrb_Pol, plt_vraboteni.Vrb_Funkcija," & _
                                " plt_vraboteni.Vrb_Mesto,  plt_vraboteni.Vrb_Adresa, plt_vraboteni.Vrb_Opstina, plt_vraboteni.Vrb_Skola," & _
                                " plt_vraboteni.Vrb_RabotnaZadaca, plt_vraboteni.Vrb_Data_Vrab, plt_vraboteni.Vrb_Data_Prestanok," & _
                                " plt_vraboteni.Vrb_Vid_Staz, plt_vraboteni.Vrb_Staz_God, plt_vraboteni.Vrb_Staz_Mes, " & _
                                " plt_vraboteni.Vrb_Tel, plt_vraboteni.Vrb_email, plt_vraboteni.Vrb_Smetka, plt_vraboteni.Vrb_Deponent," & _
                                " plt_vraboteni.Vrb_Vid_Rab_Odnos, plt_vraboteni.Vrb_Vid_Rab_Odnos_Datum, plt_vraboteni.Vrb_Proc_Plac," & _
                                " plt_vraboteni.Vrb_F_Vrs_Dejnost, plt_vraboteni.Vrb_F_Neto_Plata, " & _
                                " plt_vraboteni.Vrb_F_Hranarina, plt_vraboteni.Vrb_F_Drugo, plt_vraboteni.Vrb_F_Bruto_Plata, " & _
                                " plt_vraboteni.Vrb_F_PatniTros, plt_vraboteni.Vrb_F_Odbitoci, plt_vraboteni.Vrb_F_Osl_PDD, plt_vraboteni.Vrb_F_Osl_PDD_Oznaka," & _
                                " plt_vraboteni.Vrb_F_Bol_OD, plt_vraboteni.Vrb_F_Bol_DO, " & _
                                " plt_vraboteni.Vrb_F_Bol_Tip, plt_vraboteni.Vrb_F_OznZO, Vrb_F_OdBruto, Vrb_konto" & _
                                " FROM plt_vraboteni WHERE plt_vraboteni.Vrb_ID = " & puntorID

        Try
            Using Konektimi As New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            Dim dt0 As New DataTable
            Konektimi.Open()
            dt0.Clear()
            Dim sqlcommand0 As New MySql.Data.MySqlClient.MySqlCommand
            Dim SDA0 As New MySql.Data.MySqlClient.MySqlDataAdapter(SQLfushat, Konektimi)
            SDA0.Fill(dt0)
            Konektimi.Close()

            ' Requires exactly one row; with zero rows the editors keep the defaults, and no
            ' message is shown.
            If dt0.Rows.Count = 1 Then
                ' These columns are assigned without a DBNull guard; a NULL in any of them raises
                ' an exception that the Catch shows, and every field after it keeps its default.
                T_sifra.Text = dt0.Rows(0).Item(0)
                t_deled.Text = dt0.Rows(0).Item(1)
                t_Ime.Text = dt0.Rows(0).Item(3)
                t_prezime.Text = dt0.Rows(0).Item(4)
                t_adresa.Text = dt0.Rows(0).Item(9)
                t_embg.Text = dt0.Rows(0).Item(2)
                C_pol.Value = dt0.Rows(0).Item(6)
                c_nacional.Value = dt0.Rows(0).Item(5)
                C_funkcija.Value = dt0.Rows(0).Item(7)
                T_Mesto.Text = dt0.Rows(0).Item(8)
                C_opstina.Value = dt0.Rows(0).Item(10)
                C_Skola.Value = dt0.Rows(0).Item(11)
                t_RabZadaca.Text = dt0.Rows(0).Item(12)
                ' fixdbnull turns a NULL date into an empty string, so a missing date clears the
                ' editor instead of throwing.
                c_DataVrabot.Text = fixdbnull(dt0.Rows(0).Item(13))
                c_dataPrest.Text = fixdbnull(dt0.Rows(0).Item(14))
                c_VidRabOdnosDO.Text = fixdbnull(dt0.Rows(0).Item(23))
                c_VidStaz.Value = dt0.Rows(0).Item(15)


                ' Only the stored code "0050" shows the value as a percent and forces it to 100;
                ' any other code shows the stored Vrb_Proc_Plac with the label that c_VidStaz_Leave
                ' sets for that code.
                If c_VidStaz.Value = "0050" Then
                    lbl_proc.Text = "%"
                    t_procent.Value = 100
                Else
                    c_VidStaz_Leave(Me, EventArgs.Empty)
                    ' The stored rate is assigned after the Leave handler has run, so it is the
                    ' value left in t_procent whatever that handler does to the field.
                    t_procent.Value = dt0.Rows(0).Item(24)
                End If

                t_stazGod.Value = NotNull(dt0.Rows(0).Item(16), 0)


                t_StazMeseci.Value = NotNull(dt0.Rows(0).Item(17), 0)
                t_Tel.Text = NotNull(dt0.Rows(0).Item(18), "")
                t_email.Text = NotNull(dt0.Rows(0).Item(19), "")


                t_Smetka.Text = NotNull(dt0.Rows(0).Item(20), "")
                t_deponent.Text = NotNull(dt0.Rows(0).Item(21), "")
                C_vidRabOdnos.Value = dt0.Rows(0).Item(22)
                c_VidRabOdnosDO.Text = fixdbnull(dt0.Rows(0).Item(23))
                c_VrstaDejnost.Value = NotNull(dt0.Rows(0).Item(25), Nothing)

                t_Neto.Value = NotNull(dt0.Rows(0).Item(26), 0)
                t_Bruto.Value = NotNull(dt0.Rows(0).Item(29), 0)
                t_Odbitoci.Value = NotNull(dt0.Rows(0).Item(31), 0)
                t_Hranarina.Value = NotNull(dt0.Rows(0).Item(27), 0)
                t_Drugo.Value = NotNull(dt0.Rows(0).Item(28), 0)
                c_pddDatumDo.Text = fixdbnull(dt0.Rows(0).Item(32))
                c_pddOrgan.Value = dt0.Rows(0).Item(33)
                c_BolDataOD.Text = fixdbnull(dt0.Rows(0).Item(34))
                c_BolDataDO.Text = fixdbnull(dt0.Rows(0).Item(35))
                C_BolOrgan.Value = fixdbnull(dt0.Rows(0).Item(36))
                c_oznakaZO.Value = fixdbnull(dt0.Rows(0).Item(37))
                ' A NULL flag becomes an empty string, and Val of an empty string is 0, so the
                ' checkbox ends up unchecked.
                chk_Pres_OD_Bruto.Checked = Val(fixdbnull(dt0.Rows(0).Item(38)))
                cmb_konto_vrab.Value = NotNull(dt0.Rows(0).Item(39), "")
            End If
            ' Returns focus to the grid after loading, so the user can keep moving through
            ' employees.
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Gives DBNull-safe text for editors: DBNull becomes String.Empty, and any other value becomes
    ''' its Convert.ToString form, so a date comes back as text in the current culture's format.
    ''' </summary>
    Function fixdbnull(value As Object) As Object
        If value Is DBNull.Value Then
            Return String.Empty
        Else
            Return Convert.ToString(value)
        End If
    End Function

    ''' <summary>
    ''' Despite its name, removes a single employee row from plt_vraboteni by Vrb_ID; an ID that
    ''' matches nothing deletes zero rows and raises no error.
    ''' </summary>
    Public Sub Delete_Firma(ByVal ID As Integer)

        Dim sqlquery0 As String = " DELETE FROM plt_vraboteni  WHERE Vrb_ID=@Vrb_ID"
        Dim Komand0 As New MySql.Data.MySqlClient.MySqlCommand
        ' Uses the same settings-based connection string as Insert_DB, pointing at the
        ' jalvelix_system database.
        Dim Konektimibaze0 = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"
        Try
            Using conn0 As New MySql.Data.MySqlClient.MySqlConnection(Konektimibaze0)
            conn0.Open()
            With Komand0
                .CommandText = sqlquery0
                .Connection = conn0
                ' The ID is bound as a parameter rather than concatenated, so only the integer
                ' value reaches the WHERE clause.
                .Parameters.AddWithValue("@Vrb_ID", ID)
                .ExecuteNonQuery()
            End With
            conn0.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
