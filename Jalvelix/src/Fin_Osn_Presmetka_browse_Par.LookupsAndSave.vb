' Loads account and client lookup lists from MySQL into grid combos, hides the subanalytic and
' revaluation controls when a setting turns them off, checks the entered values, works out the
' depreciation figures and saves them. The Load handler runs the list fillers first, then the
' visibility rules, then loads the asset record for Par_PresID. Clicking continue runs kontrollo.
' If it passes, the handler saves the main depreciation record and then inserts or updates that
' asset's row for the working year in amortgod. Option Compare Text makes the string comparisons
' in kontrollo case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Telerik.WinControls.UI
Partial Public Class Fin_Osn_Presmetka_browse_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills cmb_konto_Revalor with the analytic accounts whose code starts with 018. Each row
    ''' carries the code, the name and EMRI ("code - name"). The combo's value is the code and its
    ''' visible text is EMRI.
    ''' </summary>
    Public Sub mbush_cmb_revalor()
        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE   konplan_anal.Anal_konto LIKE '018%' ; "

        Dim DS As New DataSet

        Try

            ' Using disposes the connection even if Fill throws. The catch shows the full
            ' exception text and leaves before any binding, so the combo keeps whatever it had
            ' before.
            Using CONN As New MySqlConnection(My.Settings.DBConnStr)

            CONN.Open()
            Dim CMD As New MySqlCommand
            Dim SDA As MySqlDataAdapter

            DS.Clear()
            SDA = New MySqlDataAdapter(SQL, CONN)
            SDA.Fill(DS, "TABELA")
            CONN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' If the query failed, the message has already been shown and the combo is left
        ' unbound.
        cmb_konto_Revalor.DataSource = DS
        cmb_konto_Revalor.DataMember = ""
        cmb_konto_Revalor.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_konto_Revalor.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_konto_Revalor.ValueMember = "Anal_konto"
        cmb_konto_Revalor.DisplayMember = "EMRI"

        cmb_konto_Revalor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns 0 and 1 (code and name) are hidden by position, so only EMRI at index 2 shows.
        ' Reordering the SELECT list would hide the wrong columns.
        cmb_konto_Revalor.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_Revalor.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_konto_Revalor.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_konto_Revalor.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_konto_Revalor.MaxDropDownItems = 20

        ' The filter is built on the combo with the EMRI column, and the instance is not kept in
        ' any field.
        Dim obj As New IComboFilter(Me.cmb_konto_Revalor, "EMRI")


    End Sub

    ''' <summary>
    ''' Same steps as mbush_cmb_revalor, for accounts starting with 43, bound to cmb_amort_grupa.
    ''' </summary>
    Public Sub mbush_cmb_AmortGrupa()
        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE   konplan_anal.Anal_konto LIKE '43%'  "

        Dim DS As New DataSet

        Try

            Using CONN As New MySqlConnection(My.Settings.DBConnStr)

            CONN.Open()
            Dim CMD As New MySqlCommand
            Dim SDA As MySqlDataAdapter

            DS.Clear()
            SDA = New MySqlDataAdapter(SQL, CONN)
            SDA.Fill(DS, "TABELA")
            CONN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_amort_grupa.DataSource = DS
        cmb_amort_grupa.DataMember = ""
        cmb_amort_grupa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_amort_grupa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_amort_grupa.ValueMember = "Anal_konto"
        cmb_amort_grupa.DisplayMember = "EMRI"

        cmb_amort_grupa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_amort_grupa.MaxDropDownItems = 20

        Dim obj As New IComboFilter(Me.cmb_amort_grupa, "EMRI")


    End Sub

    ''' <summary>
    ''' Reads every client's sub-account code and name once and binds that same DataSet to three
    ''' combos, so all three always show the same list. Only cmb_konto_sub gets an IComboFilter.
    ''' </summary>
    Public Sub mbush_cmb_SubAnal()
        Dim SQL As String
        SQL = " SELECT klient.Klient_Konto_Sub, klient.Klient_Emri , CONCAT(Klient_Konto_Sub,' - ',Klient_Emri) AS EMRI FROM klient "

        Dim DS As New DataSet

        Try

            Using CONN As New MySqlConnection(My.Settings.DBConnStr)

            CONN.Open()
            Dim CMD As New MySqlCommand
            Dim SDA As MySqlDataAdapter

            DS.Clear()
            SDA = New MySqlDataAdapter(SQL, CONN)
            SDA.Fill(DS, "TABELA")
            CONN.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        cmb_konto_sub.DataSource = DS
        cmb_konto_sub.DataMember = ""
        cmb_konto_sub.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_konto_sub.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_konto_sub.ValueMember = "Klient_Konto_Sub"
        cmb_konto_sub.DisplayMember = "EMRI"

        cmb_konto_sub.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_konto_sub.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_sub.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_konto_sub.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_konto_sub.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_konto_sub.MaxDropDownItems = 20

        Dim obj As New IComboFilter(Me.cmb_konto_sub, "EMRI")

        ' Reuses the DataSet filled above rather than querying again. Hiding columns 0 and 1
        ' relies on the same column order as in the first combo.
        cmb_konto_pop_sub.DataSource = DS
        cmb_konto_pop_sub.DataMember = ""
        cmb_konto_pop_sub.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_konto_pop_sub.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_konto_pop_sub.ValueMember = "Klient_Konto_Sub"
        cmb_konto_pop_sub.DisplayMember = "EMRI"

        cmb_konto_pop_sub.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_konto_pop_sub.MaxDropDownItems = 20

        'Revalorizacija Sub
        cmb_konto_Revalor_sub.DataSource = DS
        cmb_konto_Revalor_sub.DataMember = ""
        cmb_konto_Revalor_sub.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_konto_Revalor_sub.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_konto_Revalor_sub.ValueMember = "Klient_Konto_Sub"
        cmb_konto_Revalor_sub.DisplayMember = "EMRI"

        cmb_konto_Revalor_sub.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_konto_Revalor_sub.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_Revalor_sub.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_konto_Revalor_sub.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_konto_Revalor_sub.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_konto_Revalor_sub.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' The list fillers run before mbushTedhenatAmortID, so every combo already has its rows when
    ''' the record for Par_PresID is loaded. The name box is set from Par_Emri last of all.
    ''' </summary>
    Private Sub Fin_Osn_Presmetka_browse_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mbush_cmb_revalor()
        mbush_cmb_Konto()
        mbush_cmb_Kontokorekcija()
        mbush_cmb_AmortGrupa()
        mbush_cmb_SubAnal()
        Rregullo_Shikkimin()
        mbushTedhenatAmortID(Par_PresID)

        t_emri.Text = Par_Emri

    End Sub

    Public Sub Rregullo_Shikkimin()
        ' When the subanalytic setting is 0, the sub-account combos, their label and text box are
        ' disabled or hidden, and so are the revaluation account combos. The Else branch is empty,
        ' so in every other case the controls keep their designer state.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Me.cmb_konto_sub.Enabled = False
            Me.cmb_konto_pop_sub.Enabled = False
            Me.cmb_konto_sub.Visible = False
            Me.cmb_konto_pop_sub.Visible = False
            Me.text_kontoSub.Visible = False
            Me.UltraLabel14.Visible = False

            Me.cmb_konto_Revalor.Visible = False
            Me.cmb_konto_Revalor_sub.Visible = False
            Me.UltraLabel15.Visible = False
        Else

        End If

    End Sub
    ''' <summary>
    ''' Stops at the first failing rule and returns False, painting the offending fields
    ''' LightSalmon. Fields that pass are reset to White, so the colours only reflect the last
    ''' check. An empty name fails because VB treats vbNullString as "" in an = comparison.
    ''' </summary>
    Public Function kontrollo() As Boolean
        If t_emri.Text = vbNullString Then
            t_emri.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False

        End If
        t_emri.Appearance.BackColor = Drawing.Color.White

        ' A positive revaluation value needs both a document number and a revaluation account. If
        ' either is missing, both fields are coloured. And does not short-circuit, so both sides
        ' of each test are always evaluated.
        If t_revalor_vlera.Value > 0 And t_reval_brdok.Text = "" Then
            t_reval_brdok.Appearance.BackColor = Drawing.Color.LightSalmon
            cmb_konto_Revalor.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        ElseIf t_revalor_vlera.Value > 0 And cmb_konto_Revalor.Value = "" Then
            t_reval_brdok.Appearance.BackColor = Drawing.Color.LightSalmon
            cmb_konto_Revalor.Appearance.BackColor = Drawing.Color.LightSalmon
            Return False
        End If

        t_reval_brdok.Appearance.BackColor = Drawing.Color.White
        cmb_konto_Revalor.Appearance.BackColor = Drawing.Color.White

        Return True

    End Function

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Current value is purchase value plus revaluation minus accumulated depreciation, and the
    ''' yearly rate is spread over 12 months. Example: 12000 + 0 − 2000 = 10000; at 12% the monthly
    ''' amount before rumb is 10000 × 0.12 / 12 = 100.
    ''' </summary>
    Public Sub Matematika()
        Dim mes As Double = t_amortPOOSTO.Value / 100
        Dim tekovnavred As Double = t_nabvred.Value + t_revalor_vlera.Value - t_amort_vrednost.Value
        t_Tekovna.Value = tekovnavred

        t_Mesecna_Amort.Value = rumb(tekovnavred * mes / 12)
        ' Multiplies the already rounded monthly amount, so its rounding carries into the total.
        ' With 100 per month and 6 months this gives 600.
        t_Vkalk_Amortizacija.Value = rumb(t_Mesecna_Amort.Value * t_Meseci.Value)

    End Sub
    ''' <summary>
    ''' Saves the main depreciation record first, then the working year's amortgod row. The form
    ''' closes afterwards even if one of the saves only showed an error message, because the year
    ''' savers catch their own exceptions.
    ''' </summary>
    Private Sub BTN_PRODOLZI_Click(sender As Object, e As EventArgs) Handles BTN_PRODOLZI.Click

        If kontrollo() = False Then
            MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            t_emri.Select()
        Else

            _INCIZO_Amortizacija(t_presmID.Text, cmb_konto.Value, cmb_konto_sub.Value, cmb_konto_pop.Value, cmb_konto_pop_sub.Value, cmb_konto_Revalor.Value, cmb_konto_Revalor_sub.Value, _
                                 t_amort_vrednost.Value, t_amortPOOSTO.Value, t_Meseci.Value, t_Mesecna_Amort.Value, t_Vkalk_Amortizacija.Value, t_Tekovna.Value, t_revalor_vlera.Value, _
                                 t_reval_brdok.Text, cmb_amort_grupa.Value)


            ' t_amortID.Text is converted implicitly to the Integer parameter, so non-numeric text
            ' throws here, outside any Try. The stored year value is this run's calculation plus
            ' the existing accumulated depreciation, e.g. 600 + 2000 = 2600.
            If A_Egziston_Amort_God(t_amortID.Text, My.Settings.Prg_Rabotna_Godina) = False Then
                _incizo_Amort_God(t_amortID.Text, My.Settings.Prg_Rabotna_Godina, t_Vkalk_Amortizacija.Value + t_amort_vrednost.Value)
            Else
                _Update_Amort_God(t_amortID.Text, My.Settings.Prg_Rabotna_Godina, t_Vkalk_Amortizacija.Value + t_amort_vrednost.Value)
            End If

            Me.Close()


        End If


    End Sub

    ''' <summary>
    ''' A row matches on both asset ID and year, the same pair the update uses in its WHERE clause.
    ''' If the query fails, the message is shown and the function returns True, so the caller
    ''' takes the update path and no second row is inserted.
    ''' </summary>
    Public Function A_Egziston_Amort_God(ByVal Amort_ID As Integer, ByVal Amort_Godina As Integer) As Boolean

        ' Both values are Integers by the time they reach this point, so only numbers are
        ' concatenated into the query text.
        Dim SQL As String = _
            " SELECT amortgod.AmortGod_ID" & _
            " FROM amortgod" & _
            " WHERE amortgod.AmortGod_AmortID = " & Amort_ID & " AND amortgod.AmortGod = " & Amort_Godina

        Dim DT As DataTable
        DT = New DataTable

        Try

            Using CONN As New MySqlConnection(My.Settings.DBConnStr)

            CONN.Open()
            Dim CMD As New MySqlCommand
            Dim SDA As MySqlDataAdapter

            DT.Clear()
            SDA = New MySqlDataAdapter(SQL, CONN)
            SDA.Fill(DT)
            CONN.Close()
            End Using

            ' Any number of matching rows, including duplicates for the same asset and year,
            ' counts as existing.
            If DT.Rows.Count = 0 Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Inserts one amortgod row for the asset, year and value. The year arrives as Double although
    ''' callers pass the integer working-year setting. Errors are shown but not rethrown, so the
    ''' caller carries on and closes the form.
    ''' </summary>
    Public Sub _incizo_Amort_God(ByVal AmortGod_Amort_ID As Integer, ByVal AmortGod_Godina As Double, ByVal AmortGod_Vlera As Double)
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand

            Dim sSql As String

            sSql = "INSERT INTO amortgod " & _
            "( AmortGod_AmortID, AmortGod, AmortGod_Vlera " & _
            " )  VALUES (  @AmortGod_AmortID, @AmortGod, @AmortGod_Vlera  ) "

            conn.Open()
            With comm
                .CommandText = sSql
                .Connection = conn
                .Parameters.AddWithValue("@AmortGod_AmortID", AmortGod_Amort_ID)
                .Parameters.AddWithValue("@AmortGod", AmortGod_Godina)
                .Parameters.AddWithValue("@AmortGod_Vlera", AmortGod_Vlera)
                .ExecuteNonQuery()

            End With
            conn.Close()
            End Using

        Catch ex As System.Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Changes only the value of rows matching both asset and year. If none match, for example
    ''' after A_Egziston_Amort_God returned True because its query failed, ExecuteNonQuery affects
    ''' zero rows and raises no error.
    ''' </summary>
    Public Sub _Update_Amort_God(ByVal AmortGod_Amort_ID As Integer, ByVal AmortGod_Godina As Double, ByVal AmortGod_Vlera As Double)
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand

            Dim sSql As String

            sSql = "UPDATE amortgod SET  AmortGod_Vlera=@AmortGod_Vlera WHERE AmortGod_AmortID=@AmortGod_AmortID AND AmortGod=@AmortGod  ;"


            conn.Open()
            With comm
                .CommandText = sSql
                .Connection = conn
                .Parameters.AddWithValue("@AmortGod_AmortID", AmortGod_Amort_ID)
                .Parameters.AddWithValue("@AmortGod", AmortGod_Godina)
                .Parameters.AddWithValue("@AmortGod_Vlera", AmortGod_Vlera)
                .ExecuteNonQuery()

            End With
            conn.Close()
            End Using

        Catch ex As System.Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Each time focus leaves the sub-account combo, its value is copied into cmb_konto_pop_sub,
    ''' overwriting any earlier choice there. The user can still change the counter sub-account
    ''' afterwards.
    ''' </summary>
    Private Sub cmb_konto_sub_Leave(sender As Object, e As EventArgs) Handles cmb_konto_sub.Leave
        cmb_konto_pop_sub.Value = cmb_konto_sub.Value
    End Sub

End Class
