' Option Compare Text makes string comparisons here case-insensitive. The loaders fill drop-down
' combos on plt_Vraboteni from lookup tables in the jalvelix_system MySQL database, and the save
' button turns the form's date fields into database strings before choosing an insert or an
' update. Each loader opens its own connection, fills a fresh DataSet, closes the connection and
' only then binds the combo. Loaders share no state, so they can run in any order and can be
' called again to reload. ProcessCmdKey makes Enter act like Tab except on the four command
' buttons.
Option Compare Text

Imports System
Imports System.Data
Imports MySql.Data.MySqlClient
Imports BarcodeLib
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls
Imports Infragistics.Win.Misc

Partial Public Class plt_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connection string built from the saved program settings for jalvelix_system; every loader
    ''' except mbush_c_opstina uses it.
    ''' </summary>
    Private sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    Public Sub mbush_c_opstina()

        ' Unlike the other loaders, this one builds its own connection string from settings and
        ' reads from jalvelix_system, not from the sqlserver field.
        Dim SqlServer2 As String = "server=" & My.Settings.Prg_Server & ";" _
        & "User Id=" & My.Settings.Prg_Username & ";" _
        & "password=" & My.Settings.Prg_Password & "; " _
        & "Persist Security Info=True;database=jalvelix_system;"


        Dim connection As MySqlConnection
        Dim SQL As String
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataSet
        Dim command As MySqlCommand
        ' Three columns come back in this order: ID, name, and EMRI, which joins them, so ID 5
        ' with name X gives "5 - X".
        SQL = "SELECT plt_opstina.Opstina_ID, plt_opstina.Opstina_Ime , CONCAT(plt_opstina.Opstina_ID, ' - ',plt_opstina.Opstina_Ime) as EMRI " _
            & "FROM plt_opstina " _
            & "ORDER BY plt_opstina.Opstina_ID ASC "
        Try
            connection = New MySqlConnection(SqlServer2)
            connection.Open()
            command = New MySqlCommand

            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL, connection)
            ' Fill runs the query on the already open connection and stores the rows in a table
            ' named TABELA. Closing here and again in Finally is harmless, because Close on a
            ' closed connection does nothing.
            dataadapter.Fill(ds, "TABELA")
            connection.Close()

        Catch myerror As Exception

            ' If the query fails, the error is shown and the list is not bound.
            MsgBox(myerror.ToString)
            Exit Sub

        Finally
            ' Finally also runs after the Exit Sub in Catch, so the connection is closed on both
            ' paths.
            If connection IsNot Nothing Then connection.Close()
        End Try

        ' Binding happens only after a successful Fill, so the combo keeps its earlier contents
        ' when loading fails.
        C_opstina.DataSource = ds
        C_opstina.DataMember = ""
        C_opstina.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        C_opstina.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        ' With ValueMember on the ID column, the combo's Value gives the numeric ID while the user
        ' sees the EMRI text.
        C_opstina.ValueMember = "Opstina_ID"
        C_opstina.DisplayMember = "EMRI"
        C_opstina.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Indexes 0, 1 and 2 follow the SELECT column order. Hiding 0 and 1 leaves only EMRI
        ' visible, so reordering the SELECT would change which column shows.
        C_opstina.DisplayLayout.Bands(0).Columns(0).Hidden = True
        C_opstina.DisplayLayout.Bands(0).Columns(1).Hidden = True



        C_opstina.DisplayLayout.Bands(0).Columns(2).Width = 450
        C_opstina.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        ' The list shows at most 20 rows before it scrolls.
        C_opstina.MaxDropDownItems = 20


    End Sub
    ''' <summary>
    ''' Same load-and-bind pattern as mbush_c_opstina, but it uses the shared sqlserver field and
    ''' the plt_vid_staz table for c_VidStaz.
    ''' </summary>
    Public Sub mbush_c_vidStaz()
        Dim connection As MySqlConnection
        Dim SQL As String
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataSet
        Dim command As MySqlCommand
        SQL = "SELECT plt_vid_staz.Staz_ID, plt_vid_staz.Staz_Ime , CONCAT(plt_vid_staz.Staz_ID, ' - ',plt_vid_staz.Staz_Ime) as EMRI " _
            & "FROM plt_vid_staz " _
            & "ORDER BY plt_vid_staz.Staz_ID ASC "
        Try
            connection = New MySqlConnection(sqlserver)
            connection.Open()
            command = New MySqlCommand

            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL, connection)
            dataadapter.Fill(ds, "TABELA")
            connection.Close()

        Catch myerror As Exception

            MsgBox(myerror.ToString)
            Exit Sub

        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

        c_VidStaz.DataSource = ds
        c_VidStaz.DataMember = ""
        c_VidStaz.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_VidStaz.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_VidStaz.ValueMember = "Staz_ID"
        c_VidStaz.DisplayMember = "EMRI"
        c_VidStaz.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        c_VidStaz.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_VidStaz.DisplayLayout.Bands(0).Columns(1).Hidden = True



        c_VidStaz.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_VidStaz.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        c_VidStaz.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Fills c_VrstaDejnost from plt_vid_vrabdejnost. The columns are unqualified because only one
    ''' table is queried.
    ''' </summary>
    Public Sub mbush_c_Vrstadejnost()
        Dim connection As MySqlConnection
        Dim SQL As String
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataSet
        Dim command As MySqlCommand
        SQL = "SELECT vrb_dejnost_ID, vrb_dejnost_Ime , CONCAT(vrb_dejnost_ID, ' - ',vrb_dejnost_Ime) as EMRI " _
            & "FROM plt_vid_vrabdejnost " _
            & "ORDER BY vrb_dejnost_ID ASC "
        Try
            connection = New MySqlConnection(sqlserver)
            connection.Open()
            command = New MySqlCommand

            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL, connection)
            dataadapter.Fill(ds, "TABELA")
            connection.Close()

        Catch myerror As Exception

            MsgBox(myerror.ToString)
            Exit Sub

        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

        c_VrstaDejnost.DataSource = ds
        c_VrstaDejnost.DataMember = ""
        c_VrstaDejnost.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_VrstaDejnost.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_VrstaDejnost.ValueMember = "vrb_dejnost_ID"
        c_VrstaDejnost.DisplayMember = "EMRI"
        c_VrstaDejnost.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        c_VrstaDejnost.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_VrstaDejnost.DisplayLayout.Bands(0).Columns(1).Hidden = True



        c_VrstaDejnost.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_VrstaDejnost.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        c_VrstaDejnost.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Runs the same plt_vid_organ query as mbush_c_BolOrgan, but binds it to c_pddOrgan. Each
    ''' combo gets its own DataSet.
    ''' </summary>
    Public Sub mbush_c_pddOrgan()
        Dim connection As MySqlConnection
        Dim SQL As String
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataSet
        Dim command As MySqlCommand
        SQL = "SELECT Nad_Organ_ID, Nad_Organ_Ime , CONCAT(Nad_Organ_ID, ' - ',Nad_Organ_Ime) as EMRI " _
            & "FROM plt_vid_organ " _
            & "ORDER BY Nad_Organ_ID ASC "
        Try
            connection = New MySqlConnection(sqlserver)
            connection.Open()
            command = New MySqlCommand

            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL, connection)
            dataadapter.Fill(ds, "TABELA")
            connection.Close()

        Catch myerror As Exception

            MsgBox(myerror.ToString)
            Exit Sub

        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

        c_pddOrgan.DataSource = ds
        c_pddOrgan.DataMember = ""
        c_pddOrgan.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_pddOrgan.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_pddOrgan.ValueMember = "Nad_Organ_ID"
        c_pddOrgan.DisplayMember = "EMRI"
        c_pddOrgan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        c_pddOrgan.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_pddOrgan.DisplayLayout.Bands(0).Columns(1).Hidden = True



        c_pddOrgan.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_pddOrgan.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        c_pddOrgan.MaxDropDownItems = 20
    End Sub
    ''' <summary>
    ''' Same plt_vid_organ query as mbush_c_pddOrgan, bound to C_BolOrgan, so the two combos offer
    ''' identical choices.
    ''' </summary>
    Public Sub mbush_c_BolOrgan()
        Dim connection As MySqlConnection
        Dim SQL As String
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataSet
        Dim command As MySqlCommand
        SQL = "SELECT Nad_Organ_ID, Nad_Organ_Ime , CONCAT(Nad_Organ_ID, ' - ',Nad_Organ_Ime) as EMRI " _
            & "FROM plt_vid_organ " _
            & "ORDER BY Nad_Organ_ID ASC "
        Try
            connection = New MySqlConnection(sqlserver)
            connection.Open()
            command = New MySqlCommand

            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL, connection)
            dataadapter.Fill(ds, "TABELA")
            connection.Close()

        Catch myerror As Exception

            MsgBox(myerror.ToString)
            Exit Sub

        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

        C_BolOrgan.DataSource = ds
        C_BolOrgan.DataMember = ""
        C_BolOrgan.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        C_BolOrgan.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        C_BolOrgan.ValueMember = "Nad_Organ_ID"
        C_BolOrgan.DisplayMember = "EMRI"
        C_BolOrgan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        C_BolOrgan.DisplayLayout.Bands(0).Columns(0).Hidden = True
        C_BolOrgan.DisplayLayout.Bands(0).Columns(1).Hidden = True



        C_BolOrgan.DisplayLayout.Bands(0).Columns(2).Width = 450
        C_BolOrgan.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        C_BolOrgan.MaxDropDownItems = 20
    End Sub
    ''' <summary>
    ''' Fills c_oznakaZO from plt_oznaka_zo. Oznaka_ZO serves both as the key returned by Value and
    ''' as the left part of EMRI.
    ''' </summary>
    Public Sub mbush_c_OznakaZO()
        Dim connection As MySqlConnection
        Dim SQL As String
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataSet
        Dim command As MySqlCommand
        SQL = "SELECT plt_oznaka_zo.Oznaka_ZO, plt_oznaka_zo.Oznaka_Zo_Ime , CONCAT(plt_oznaka_zo.Oznaka_ZO, ' - ',plt_oznaka_zo.Oznaka_Zo_Ime) as EMRI " _
            & "FROM plt_oznaka_zo " _
            & "ORDER BY plt_oznaka_zo.Oznaka_ZO ASC "
        Try
            connection = New MySqlConnection(sqlserver)
            connection.Open()
            command = New MySqlCommand

            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL, connection)
            dataadapter.Fill(ds, "TABELA")
            connection.Close()

        Catch myerror As Exception

            MsgBox(myerror.ToString)
            Exit Sub

        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

        c_oznakaZO.DataSource = ds
        c_oznakaZO.DataMember = ""
        c_oznakaZO.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_oznakaZO.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        c_oznakaZO.ValueMember = "Oznaka_ZO"
        c_oznakaZO.DisplayMember = "EMRI"
        c_oznakaZO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        c_oznakaZO.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_oznakaZO.DisplayLayout.Bands(0).Columns(1).Hidden = True

        c_oznakaZO.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_oznakaZO.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        c_oznakaZO.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Returning True marks a key as handled. If none of the four command buttons has focus, Enter
    ''' is swapped for Tab so the user moves from field to field. When a command button has focus,
    ''' or for any other key, the function returns False, leaving the key to normal handling.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If btn_Snimi.Focused = True Or btn_izlez.Focused = True Or btn_Brisi.Focused = True Or btn_NovUpis.Focused = True Then

        ElseIf keyData = Keys.Enter Then
            ' SendKeys queues a Tab press, which moves focus to the next control in tab order.
            ' Returning True stops the original Enter from going any further.
            SendKeys.Send("{Tab}")
            Return True
        End If
    End Function

    Private Sub btn_Snimi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Snimi.Click
        ' The save only happens if kontrollo passes, and the dates are converted only then, as it
        ' refuses a date that is partly filled. Otherwise focus moves to t_deled.
        If kontrollo() Then
            Dim datumBolDo, datumBolOd, datumPrest, datumVrabot As String
            ' A text of ".." or an empty text counts as no date and becomes Nothing. Each of the
            ' six date fields follows this rule.
            If c_DataVrabot.Text = ".." Or c_DataVrabot.Text = "" Then
                datumVrabot = Nothing
            Else
                ' The date is reformatted to year-month-day, so 15 March 2021 becomes
                ' "2021-03-15". CDate reads the text using the current culture.
                datumVrabot = Format(CDate(c_DataVrabot.Text), "yyyy-MM-dd")
            End If
            If c_dataPrest.Text = ".." Or c_dataPrest.Text = "" Then
                datumPrest = Nothing
            Else
                datumPrest = Format(CDate(c_dataPrest.Text), "yyyy-MM-dd")
            End If
            Dim datumPddDo, datumRabOdnosDo As String
            If c_VidRabOdnosDO.Text = ".." Or c_VidRabOdnosDO.Text = "" Then
                datumRabOdnosDo = Nothing
            Else
                datumRabOdnosDo = Format(CDate(c_VidRabOdnosDO.Text), "yyyy-MM-dd")
            End If
            If c_pddDatumDo.Text = ".." Or c_pddDatumDo.Text = "" Then
                datumPddDo = Nothing
            Else
                datumPddDo = Format(CDate(c_pddDatumDo.Text), "yyyy-MM-dd")
            End If
            If c_BolDataOD.Text = ".." Or c_BolDataOD.Text = "" Then
                datumBolOd = Nothing
            Else
                datumBolOd = Format(CDate(c_BolDataOD.Text), "yyyy-MM-dd")
            End If
            If c_BolDataDO.Text = ".." Or c_BolDataDO.Text = "" Then
                datumBolDo = Nothing
            Else
                datumBolDo = Format(CDate(c_BolDataDO.Text), "yyyy-MM-dd")
            End If
            ' In Visual Basic, comparing a String to Nothing with = is also true for an empty
            ' string, so a blank T_sifra chooses the insert path.
            If T_sifra.Text = Nothing Then
                ' The six date strings go in a fixed order: employment, termination,
                ' employment-relation end, pdd end, then the Bol from and to dates. Update_DB
                ' takes the same order.
                Insert_DB(datumVrabot, datumPrest, datumRabOdnosDo, datumPddDo, datumBolOd, datumBolDo)
                ' After saving, both paths call mbush_DG with C_firma's value converted to
                ' Integer. Only the insert path then calls pasterfushat.
                mbush_DG(CInt(C_firma.Value))
                pasterfushat()
            Else
                ' A non-empty T_sifra sends the same six values to Update_DB instead of inserting.
                Update_DB(datumVrabot, datumPrest, datumRabOdnosDo, datumPddDo, datumBolOd, datumBolDo)
                mbush_DG(CInt(C_firma.Value))
            End If
        Else
            t_deled.Focus()
            t_deled.Select()
        End If
    End Sub

End Class
