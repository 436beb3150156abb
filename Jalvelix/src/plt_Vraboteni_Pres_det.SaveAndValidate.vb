' Saves the edits made on an employee detail form. ProcessCmdKey turns Enter into Tab so the user
' can walk through the fields. The save button runs kontrollo first, and only when it passes are
' the dates turned into yyyy-MM-dd text and handed to Update_DB. Update_DB rewrites the
' plt_vraboteni row whose Vrb_ID is in T_sifra, and the form then closes. With T_sifra empty,
' nothing is written and pasterfushat blanks the form instead. Option Compare Text makes the
' string comparisons here ignore case, including the ".." mask checks and the code values tested
' in kontrollo.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class plt_Vraboteni_Pres_det
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before the focused control gets a key. Enter is consumed by returning True and replaced
    ''' by a Tab keystroke, except while the save or exit button has focus, where Enter must still
    ''' press the button. Every other key returns False, which reports it as not handled here.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' The empty branch is deliberate: with either button focused, control drops straight to
        ' Return False, so Enter is not turned into Tab.
        If btn_Snimi.Focused = True Or btn_izlez.Focused = True Then

        ElseIf keyData = Keys.Enter Then

            SendKeys.Send("{Tab}")
            Return True
        End If
        Return False
    End Function
#Region "BUTTONS"

    Private Sub btn_Snimi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Snimi.Click
        Dim Osl_PDD_do As String
        Dim Osl_PDD_od As String
        Dim boloddata As String
        Dim bolododata As String


        ' The dates are converted only once kontrollo has passed, as it refuses a date that is
        ' partly filled. An empty date mask reads as ".." (its separators only) or as an empty
        ' string, and both become Nothing. Other dates are written as yyyy-MM-dd so the database
        ' gets the same text whatever the UI culture.
        If kontrollo() = True Then

            If c_DataVrabot.Text = ".." Or c_DataVrabot.Text = "" Then Osl_PDD_od = Nothing Else Osl_PDD_od = Format(CDate(c_DataVrabot.Text), "yyyy-MM-dd")
            If c_dataPrest.Text = ".." Or c_dataPrest.Text = "" Then Osl_PDD_do = Nothing Else Osl_PDD_do = Format(CDate(c_dataPrest.Text), "yyyy-MM-dd")

            Dim data1 As String
            Dim data2 As String

            If c_VidRabOdnosDO.Text = ".." Or c_VidRabOdnosDO.Text = "" Then data1 = Nothing Else data1 = Format(CDate(c_VidRabOdnosDO.Text), "yyyy-MM-dd")

            If c_pddDatumDo.Text = ".." Or c_pddDatumDo.Text = "" Then data2 = Nothing Else data2 = Format(CDate(c_pddDatumDo.Text), "yyyy-MM-dd")

            If c_BolDataOD.Text = ".." Or c_BolDataOD.Text = "" Then boloddata = Nothing Else boloddata = Format(CDate(c_BolDataOD.Text), "yyyy-MM-dd")
            If c_BolDataDO.Text = ".." Or c_BolDataDO.Text = "" Then bolododata = Nothing Else bolododata = Format(CDate(c_BolDataDO.Text), "yyyy-MM-dd")


            ' T_sifra holds the row key. Comparing a String with Nothing is also true for an empty
            ' string, so a blank key leads to clearing the form and no row is written.
            If T_sifra.Text = Nothing Then
                pasterfushat()
            Else
                Update_DB(Osl_PDD_od, Osl_PDD_do, data1, data2, boloddata, bolododata)
                ' Update_DB catches its own errors and only shows a message box, so the form
                ' closes here whether or not the row was written.
                Me.Close()
            End If

        Else
            ' On any validation failure focus goes to t_deled, even when kontrollo has already
            ' focused the failing control; the LightSalmon colour still marks which field failed.
            t_deled.Focus()
            t_deled.Select()

        End If
    End Sub
#End Region


#Region "KONTROLI"

    ''' <summary>
    ''' Checks the fields top to bottom and returns False at the first failure, painting that field
    ''' LightSalmon. Each field that passes is reset to White on the way, so fields after the
    ''' failing one keep whatever colour an earlier attempt gave them.
    ''' </summary>
    Function kontrollo() As Boolean

        If t_Ime.Text = Nothing Then t_Ime.Appearance.BackColor = Color.LightSalmon : Return False Else t_Ime.Appearance.BackColor = Color.White
        If t_prezime.Text = Nothing Then t_prezime.Appearance.BackColor = Color.LightSalmon : Return False Else t_prezime.Appearance.BackColor = Color.White
        If t_embg.Text = Nothing Then t_embg.Appearance.BackColor = Color.LightSalmon : Return False Else t_embg.Appearance.BackColor = Color.White
        ' The employment date is required: an untouched mask reads ".." and fails here, while a
        ' partly typed date is caught by the loop below.
        If c_DataVrabot.Text = ".." Then c_DataVrabot.Appearance.BackColor = Color.LightSalmon : Return False Else c_DataVrabot.Appearance.BackColor = Color.White
        If C_opstina.Value = Nothing Then C_opstina.Appearance.BackColor = Color.LightSalmon : Return False Else C_opstina.Appearance.BackColor = Color.White
        If c_VidStaz.Value = Nothing Then c_VidStaz.Appearance.BackColor = Color.LightSalmon : Return False Else c_VidStaz.Appearance.BackColor = Color.White
        ' Net and gross pay fail only on an exact zero.
        If t_Neto.Value = 0 Then t_Neto.Appearance.BackColor = Color.LightSalmon : Return False Else t_Neto.Appearance.BackColor = Color.White
        If t_Bruto.Value = 0 Then t_Bruto.Appearance.BackColor = Color.LightSalmon : Return False Else t_Bruto.Appearance.BackColor = Color.White
        If t_Smetka.Text = Nothing Then t_Smetka.Appearance.BackColor = Color.LightSalmon : Return False Else t_Smetka.Appearance.BackColor = Color.White
        If c_oznakaZO.Value = Nothing Then c_oznakaZO.Appearance.BackColor = Color.LightSalmon : c_oznakaZO.Focus() : Return False Else c_oznakaZO.Appearance.BackColor = Color.White

        ' Stage codes 0047, 0041 and 0057 need a nonzero t_procent. In these one-line nested Ifs
        ' the Else belongs to the inner If, so for any other code t_procent's colour is left
        ' untouched.
        If c_VidStaz.Value = "0047" Then If t_procent.Value = 0 Then t_procent.Appearance.BackColor = Color.LightSalmon : t_procent.Focus() : Return False Else t_procent.Appearance.BackColor = Color.White
        If c_VidStaz.Value = "0041" Then If t_procent.Value = 0 Then t_procent.Appearance.BackColor = Color.LightSalmon : t_procent.Focus() : Return False Else t_procent.Appearance.BackColor = Color.White
        If c_VidStaz.Value = "0057" Then If t_procent.Value = 0 Then t_procent.Appearance.BackColor = Color.LightSalmon : t_procent.Focus() : Return False Else t_procent.Appearance.BackColor = Color.White
        ' Code 0057 also caps the percentage at 10 and requires activity code 123. For example,
        ' 0057 with percent 8 and activity 123 passes, percent 15 stops at this cap check, and
        ' percent 8 with activity 120 stops at the next line.
        If c_VidStaz.Value = "0057" Then If t_procent.Value > 10 Then t_procent.Appearance.BackColor = Color.LightSalmon : t_procent.Focus() : Return False Else t_procent.Appearance.BackColor = Color.White
        ' This Else also runs for every code other than 0057, so the two colours are cleared
        ' whenever the rule does not apply.
        If c_VidStaz.Value = "0057" And c_VrstaDejnost.Value <> "123" Then c_VidStaz.Appearance.BackColor = Color.LightSalmon : c_VrstaDejnost.Appearance.BackColor = Color.LightSalmon : c_VrstaDejnost.Focus() : Return False Else c_VidStaz.Appearance.BackColor = Color.White : c_VrstaDejnost.Appearance.BackColor = Color.White


        ' A date partly filled (neither empty nor a whole date) is refused like a missing field.
        For Each datum In {c_DataVrabot, c_dataPrest, c_VidRabOdnosDO, c_pddDatumDo, c_BolDataOD, c_BolDataDO}
            If datum.Text <> ".." And datum.Text <> "" And Not IsDate(datum.Text) Then datum.Appearance.BackColor = Color.LightSalmon : Return False Else datum.Appearance.BackColor = Color.White
        Next

        Dim dat_1 As Date
        Dim dat_2 As Date
        Dim DD As Byte
        Dim MM As Byte

        ' DD and MM only record whether each sick-leave date converts; the dates themselves are
        ' not used afterwards. The loop above has already refused partial dates, so a failed
        ' conversion here means an empty mask.
        Try
            dat_1 = CDate(c_BolDataOD.Text)
            DD = 1
        Catch ex As Exception
            DD = 0
        End Try
        Try
            dat_2 = CDate(c_BolDataDO.Text)
            MM = 1
        Catch ex As Exception
            MM = 0
        End Try

        ' The sick-leave dates and C_BolOrgan go together. Both dates plus an organ above zero
        ' pass, and so do no dates with no organ. Any mix fails and marks all three: a start date
        ' with no end date gives DD=1 and MM=0 and lands in the Else.
        If (DD = 1 And MM = 1) And C_BolOrgan.Value > 0 Then
            c_BolDataOD.Appearance.BackColor = Color.White : c_BolDataDO.Appearance.BackColor = Color.White : C_BolOrgan.Appearance.BackColor = Color.White
        ElseIf (DD = 0 And MM = 0) And C_BolOrgan.Value = Nothing Then
            c_BolDataOD.Appearance.BackColor = Color.White : c_BolDataDO.Appearance.BackColor = Color.White : C_BolOrgan.Appearance.BackColor = Color.White
        Else
            c_BolDataOD.Appearance.BackColor = Color.LightSalmon : c_BolDataDO.Appearance.BackColor = Color.LightSalmon : C_BolOrgan.Appearance.BackColor = Color.LightSalmon : Return False
        End If

        Return True
    End Function
#End Region

    ''' <summary>
    ''' Writes every editable field of the form back to the plt_vraboteni row whose Vrb_ID equals
    ''' T_sifra. The six date arguments arrive from btn_Snimi_Click as yyyy-MM-dd text or Nothing.
    ''' Any exception, from opening the connection to running the query, is shown in a message box
    ''' and not rethrown, so the caller cannot tell success from failure.
    ''' </summary>
    Sub Update_DB(ByVal datavrab As String, ByVal datapres As String, ByVal vidRabOdnsDO As String, ByVal pdddata As String, ByVal bolOD As String, ByVal bolDo As String)

        Dim SQLconnect As MySqlConnection
        Dim SQLcmd As MySqlCommand
        Dim SQL As String
        Dim ConnectionString As String

        Try

            ' Server and credentials come from the application settings; the database name is
            ' fixed.
            ConnectionString = "server=" + My.Settings.Prg_Server + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + "; Persist Security Info=True;database=jalvelix_system;"
            SQLconnect = New MySqlConnection(ConnectionString)
            SQLcmd = New MySqlCommand

            SQL = "UPDATE plt_vraboteni SET   Vrb_OrgEd=@Vrb_OrgEd,   Vrb_EMBG=@Vrb_EMBG,   Vrb_Emri=@Vrb_Emri,   Vrb_Mbiemri=@Vrb_Mbiemri,   Vrb_Opstina=@Vrb_Opstina,   Vrb_Data_Vrab=@Vrb_Data_Vrab,   Vrb_Data_Prestanok=@Vrb_Data_Prestanok,   Vrb_Vid_Staz=@Vrb_Vid_Staz,   Vrb_Staz_God=@Vrb_Staz_God,   Vrb_Staz_Mes=@Vrb_Staz_Mes,   Vrb_Smetka=@Vrb_Smetka,   Vrb_Deponent=@Vrb_Deponent,   Vrb_Vid_Rab_Odnos=@Vrb_Vid_Rab_Odnos,   Vrb_Vid_Rab_Odnos_Datum=@Vrb_Vid_Rab_Odnos_Datum,   Vrb_Proc_Plac=@Vrb_Proc_Plac,   Vrb_F_Vrs_Dejnost=@Vrb_F_Vrs_Dejnost,   Vrb_F_Neto_Plata=@Vrb_F_Neto_Plata,   Vrb_F_Hranarina=@Vrb_F_Hranarina,   Vrb_F_Drugo=@Vrb_F_Drugo,   Vrb_F_Bruto_Plata=@Vrb_F_Bruto_Plata,   Vrb_F_PatniTros=@Vrb_F_PatniTros,   Vrb_F_Odbitoci=@Vrb_F_Odbitoci,   Vrb_F_Osl_PDD=@Vrb_F_Osl_PDD,   Vrb_F_Osl_PDD_Oznaka=@Vrb_F_Osl_PDD_Oznaka,   Vrb_F_Bol_OD=@Vrb_F_Bol_OD,   Vrb_F_Bol_DO=@Vrb_F_Bol_DO,   Vrb_F_Bol_Tip=@Vrb_F_Bol_Tip,   Vrb_F_OznZO=@Vrb_F_OznZO,  Vrb_F_OdBruto=@Vrb_F_OdBruto  WHERE Vrb_ID=@Vrb_ID"

            SQLconnect.Open()
            With SQLcmd
                .CommandText = SQL
                .Connection = SQLconnect
                ' The parameters are bound by name, so the order of these AddWithValue calls need
                ' not follow the SQL text.
                .Parameters.AddWithValue("@Vrb_ID", T_sifra.Text)
                .Parameters.AddWithValue("@Vrb_OrgEd", t_deled.Text)
                .Parameters.AddWithValue("@Vrb_EMBG", t_embg.Text)
                .Parameters.AddWithValue("@Vrb_Emri", t_Ime.Text)
                .Parameters.AddWithValue("@Vrb_Mbiemri", t_prezime.Text)
                .Parameters.AddWithValue("@Vrb_Opstina", C_opstina.Value)
                .Parameters.AddWithValue("@Vrb_Data_Vrab", datavrab)
                .Parameters.AddWithValue("@Vrb_Data_Prestanok", datapres)
                .Parameters.AddWithValue("@Vrb_Vid_Staz", c_VidStaz.Value)
                ' Stage years and months are sent as the controls' Text, while the amounts and
                ' percentage send Value.
                .Parameters.AddWithValue("@Vrb_Staz_God", t_stazGod.Text)
                .Parameters.AddWithValue("@Vrb_Staz_Mes", t_StazMeseci.Text)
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
                ' Vrb_F_PatniTros is written as 0 on every save, whatever the form holds.
                .Parameters.AddWithValue("@Vrb_F_PatniTros", 0)
                .Parameters.AddWithValue("@Vrb_F_Odbitoci", t_Odbitoci.Value)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD", pdddata)
                .Parameters.AddWithValue("@Vrb_F_Osl_PDD_Oznaka", c_pddOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_Bol_OD", bolOD)
                .Parameters.AddWithValue("@Vrb_F_Bol_DO", bolDo)
                .Parameters.AddWithValue("@Vrb_F_Bol_Tip", C_BolOrgan.Value)
                .Parameters.AddWithValue("@Vrb_F_OznZO", c_oznakaZO.Value)
                .Parameters.AddWithValue("@Vrb_F_OdBruto", chk_Pres_OD_Bruto.CheckState)
                .ExecuteNonQuery()
            End With
            SQLconnect.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Resets the form to an empty new-entry state: the key is cleared, t_deled goes back to "00",
    ''' the dates are blanked, the lookups are set to Nothing and the amounts to 0. btn_Snimi_Click
    ''' calls it when there is no key, so the typed data is discarded, not saved.
    ''' </summary>
    Sub pasterfushat()

        T_sifra.Text = ""
        t_deled.Text = "00"
        t_Ime.Text = ""
        t_prezime.Text = ""
        t_embg.Text = ""
        c_DataVrabot.Text = Nothing
        c_dataPrest.Text = Nothing
        C_vidRabOdnos.Value = Nothing
        c_VidRabOdnosDO.Text = Nothing
        c_VidStaz.Value = Nothing
        t_stazGod.Value = 0
        t_StazMeseci.Value = 0
        t_Smetka.Text = ""
        t_deponent.Text = ""
        C_vidRabOdnos.Value = Nothing
        c_VidRabOdnosDO.Text = Nothing
        c_VrstaDejnost.Value = Nothing


        t_Neto.Value = 0
        t_Bruto.Value = 0
        t_Odbitoci.Value = 0
        t_Hranarina.Value = 0
        t_Drugo.Value = 0
        ' The percentage defaults to 100, not 0. A fresh entry with code 0047 or 0041 therefore
        ' passes the nonzero check, while code 0057 fails its cap of 10 until the value is
        ' lowered.
        t_procent.Value = 100
        c_pddDatumDo.Text = Nothing
        c_pddOrgan.Value = Nothing


        c_BolDataOD.Text = Nothing
        c_BolDataDO.Text = Nothing
        C_BolOrgan.Value = Nothing

        c_oznakaZO.Value = Nothing

    End Sub

End Class
