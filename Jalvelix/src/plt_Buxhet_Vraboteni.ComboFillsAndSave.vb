' Fills the form's lookup combo boxes from MySQL tables, sends Enter on as Tab, and saves an
' employee record. Each fill method opens its own connection and loads one query into a new
' DataSet table named "TABELA". It then closes the connection and binds one combo so that the ID
' is its value and a single visible "ID - name" column is shown. The save handler runs only when
' kontrollo returns True. It turns the date fields into yyyy-MM-dd strings, picks Insert_DB or
' Update_DB by whether T_sifra is empty, and then reloads the grid through mbush_DG with the
' current filter fields.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class plt_Buxhet_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection string is built once, when the form object is created, so settings changed
    ''' after that are not seen by the fill methods that use it. Its text is the same as the string
    ''' mbush_c_opstina builds for itself.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ''' <summary>
    ''' Fills the municipality list. It connects to the jalvelix_system database with the program
    ''' settings, not through sqlserver.
    ''' </summary>
    Sub mbush_c_opstina()
        ' CONCAT builds the shown text: ID 12 with name "Abc" gives "12 - Abc". The column order
        ' ID, name, EMRI is what the column indexes below rely on.
        Dim SQL As String = "SELECT plt_opstina.Opstina_ID, plt_opstina.Opstina_Ime ," & _
                " CONCAT(plt_opstina.Opstina_ID, ' - ',plt_opstina.Opstina_Ime) as EMRI" & _
                " FROM plt_opstina" & _
                " ORDER BY plt_opstina.Opstina_ID ASC "

        Dim sConn As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
             ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            Conn = New MySqlConnection(sConn)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            ' "TABELA" is the only table in DSA, so Bands(0) below refers to these rows.
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            ' Finally runs even after the Exit Sub in Catch, so the connection is closed on the
            ' error path too. The Nothing check covers a failure in the constructor, before Conn
            ' was assigned.
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        ' The combo is bound only when the query succeeded. An error is shown in a message box.
        With C_opstina
            .DataSource = DSA
            .DataMember = ""

            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            ' Value returns Opstina_ID, while the user sees the combined EMRI text.
            .ValueMember = "Opstina_ID"
            .DisplayMember = "EMRI"

            C_opstina.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            ' The indexes follow the SELECT order. Columns 0 and 1 are hidden because EMRI already
            ' contains both, so adding or reordering columns in the query shifts which one is
            ' shown.
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

            ' Up to 20 rows are listed before the drop-down scrolls.
            .MaxDropDownItems = 20
        End With
    End Sub

    ''' <summary>
    ''' Only two Staz_ID codes are loaded, compared as strings. Ascending order puts '0047' before
    ''' '0050'.
    ''' </summary>
    Sub mbush_c_vidStaz()
        Dim SQL As String = "SELECT plt_vid_staz.Staz_ID, plt_vid_staz.Staz_Ime ," & _
                " CONCAT(plt_vid_staz.Staz_ID, ' - ',plt_vid_staz.Staz_Ime) as EMRI" & _
                " FROM plt_vid_staz WHERE plt_vid_staz.Staz_ID = '0050' OR plt_vid_staz.Staz_ID = '0047'" & _
                " ORDER BY plt_vid_staz.Staz_ID ASC "


        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            ' On a load error this method, and each fill method below, shows the message and exits
            ' before binding, like mbush_c_opstina, so its combo keeps whatever source it had.
            Conn = New MySqlConnection(sqlserver)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        With c_VidStaz
            .DataSource = DSA
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "Staz_ID"
            .DisplayMember = "EMRI"

            c_VidStaz.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

            .MaxDropDownItems = 20
        End With
    End Sub
    ''' <summary>
    ''' The query has no table prefixes. It loads the whole plt_vid_organ table, keyed by
    ''' Nad_Organ_ID.
    ''' </summary>
    Sub mbush_c_pddOrgan()
        Dim SQL As String = "SELECT Nad_Organ_ID, Nad_Organ_Ime ," & _
                " CONCAT(Nad_Organ_ID, ' - ',Nad_Organ_Ime) as EMRI" & _
                " FROM plt_vid_organ" & _
                " ORDER BY Nad_Organ_ID ASC "


        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            Conn = New MySqlConnection(sqlserver)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        With c_pddOrgan
            .DataSource = DSA
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "Nad_Organ_ID"
            .DisplayMember = "EMRI"

            c_pddOrgan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

            .MaxDropDownItems = 20
        End With
    End Sub

    ''' <summary>
    ''' The value is Koef_ID, but the rows are sorted and labelled by Koef_Koeficient. Four columns
    ''' are selected, so three are hidden and index 3 (EMRI) is the one shown.
    ''' </summary>
    Sub mbush_c_Koeficient()
        Dim SQL As String = "SELECT Koef_ID, Koef_Koeficient, Koef_Ime ," & _
                " CONCAT(Koef_Koeficient, ' - ',Koef_Ime) as EMRI" & _
                " FROM plt_g_koeficient" & _
                " ORDER BY Koef_Koeficient ASC "


        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            Conn = New MySqlConnection(sqlserver)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        With C_koeficient
            .DataSource = DSA
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "Koef_ID"
            .DisplayMember = "EMRI"

            C_koeficient.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Hidden = True
            .DisplayLayout.Bands(0).Columns(3).Width = 450
            .DisplayLayout.Bands(0).Columns(3).Header.Caption = "Име"

            .MaxDropDownItems = 20
        End With
    End Sub
    ''' <summary>
    ''' Only the ID and EMRI are selected. vred_koef_Vred and vred_koef_Opis appear only inside the
    ''' text. With no ORDER BY, the row order is whatever the server returns.
    ''' </summary>
    Sub mbush_c_Vred_Koef()
        Dim SQL As String = "SELECT plt_g_vred_koef.vred_koef_ID " & _
                            ", CONCAT(plt_g_vred_koef.vred_koef_Vred , ' - ' , plt_g_vred_koef.vred_koef_Opis ) as EMRI " & _
                            "FROM plt_g_vred_koef;"


        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            Conn = New MySqlConnection(sqlserver)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        With c_Vred_Koef
            .DataSource = DSA
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "vred_koef_ID"
            .DisplayMember = "EMRI"

            c_Vred_Koef.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            ' With just two columns, index 1 is EMRI, unlike the other combos, where it is index 2
            ' or 3.
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Width = 450
            .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

            .MaxDropDownItems = 20
        End With
    End Sub

    ''' <summary>
    ''' The query and layout are the same as mbush_c_Koeficient, but the result goes to
    ''' f_Cmb_Koeficient. Its Value is passed to mbush_DG as a filter after saving. Each combo gets
    ''' its own DataSet, so the two do not share rows or selection.
    ''' </summary>
    Sub mbush_F_Koeficient()
        Dim SQL As String = "SELECT Koef_ID, Koef_Koeficient, Koef_Ime ," & _
                " CONCAT(Koef_Koeficient, ' - ',Koef_Ime) as EMRI" & _
                " FROM plt_g_koeficient" & _
                " ORDER BY Koef_Koeficient ASC "


        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            Conn = New MySqlConnection(sqlserver)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        With f_Cmb_Koeficient
            .DataSource = DSA
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "Koef_ID"
            .DisplayMember = "EMRI"

            f_Cmb_Koeficient.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Hidden = True
            .DisplayLayout.Bands(0).Columns(3).Width = 450
            .DisplayLayout.Bands(0).Columns(3).Header.Caption = "Име"

            .MaxDropDownItems = 20
        End With
    End Sub
    Sub mbush_c_OznakaZO()
        Dim SQL As String = "SELECT plt_oznaka_zo.Oznaka_ZO, plt_oznaka_zo.Oznaka_Zo_Ime ," & _
                " CONCAT(plt_oznaka_zo.Oznaka_ZO, ' - ',plt_oznaka_zo.Oznaka_Zo_Ime) as EMRI" & _
                " FROM plt_oznaka_zo" & _
                " ORDER BY plt_oznaka_zo.Oznaka_ZO ASC "


        Dim DSA As New DataSet

        Dim DA As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim cmd As MySqlCommand
        Dim ex As Exception

        Try
            Conn = New MySqlConnection(sqlserver)
            Conn.Open()
            cmd = New MySqlCommand

            DSA.Clear()

            DA = New MySqlDataAdapter(SQL, Conn)
            DA.Fill(DSA, "TABELA")

            Conn.Close()
        Catch ex
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If Conn IsNot Nothing Then Conn.Close()
        End Try


        ' Here the value member is the Oznaka_ZO code itself, not a separate numeric ID.
        With c_oznakaZO
            .DataSource = DSA
            .DataMember = ""

            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

            .ValueMember = "Oznaka_ZO"
            .DisplayMember = "EMRI"
            c_oznakaZO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard


            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


            .MaxDropDownItems = 20
        End With
    End Sub
    ''' <summary>
    ''' Enter moves focus like Tab through the data-entry controls. Returning True marks the key as
    ''' handled, so the focused control never receives it.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        ' While one of these four buttons has focus, returning False lets Enter reach the button
        ' as usual, so it can be pressed from the keyboard.
        If btn_Snimi.Focused = True Or btn_izlez.Focused = True Or _
            btn_Brisi.Focused = True Or btn_NovUpis.Focused = True Then Return False

        If keyData = Keys.Enter Then
            SendKeys.Send("{Tab}")
            Return True
        End If
        ' Every other key returns False and goes on to the focused control unchanged.
        Return False
    End Function

    ''' <summary>
    ''' Saves the form. It validates, converts the dates, then inserts or updates and reloads the
    ''' list.
    ''' </summary>
    Private Sub btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Snimi.Click
        ' The dates are held as strings and stay Nothing for an empty field, so the insert and
        ' update routines receive Nothing for a missing date.
        Dim DataVrabot As String
        Dim DataPrest As String
        Dim F1Datum As String
        Dim BolDataOD As String
        Dim BolDataDO As String

        ' The dates are converted only once kontrollo has passed, as it refuses a date that is
        ' partly filled.
        If kontrollo() = True Then
            ' Text of ".." (the date separators with no digits) or "" counts as no date. Option
            ' Compare Text has no effect here, since neither value contains letters.
            If c_DataVrabot.Text = ".." Or c_DataVrabot.Text = "" Then
                DataVrabot = Nothing
            Else
                ' CDate reads the text by the current culture, and Format gives the database form: a
                ' d.M.yyyy entry becomes yyyy-MM-dd. Text CDate cannot read was refused by kontrollo.
                DataVrabot = Format(CDate(c_DataVrabot.Text), "yyyy-MM-dd")
            End If
            If c_dataPrest.Text = ".." Or c_dataPrest.Text = "" Then
                DataPrest = Nothing
            Else
                DataPrest = Format(CDate(c_dataPrest.Text), "yyyy-MM-dd")
            End If



            If c_F1Datum.Text = ".." Or c_F1Datum.Text = "" Then
                F1Datum = Nothing
            Else
                F1Datum = Format(CDate(c_F1Datum.Text), "yyyy-MM-dd")
            End If


            ' This variable is never assigned after this line, so the third argument to Insert_DB
            ' and Update_DB is always Nothing.
            Dim BolDataBolDataOD As String = Nothing
            If c_BolDataOD.Text = ".." Or c_BolDataOD.Text = "" Then
                BolDataOD = Nothing
            Else
                BolDataOD = Format(CDate(c_BolDataOD.Text), "yyyy-MM-dd")
            End If


            If c_BolDataDO.Text = ".." Or c_BolDataDO.Text = "" Then
                BolDataDO = Nothing
            Else
                BolDataDO = Format(CDate(c_BolDataDO.Text), "yyyy-MM-dd")
            End If
            ' BoniReadonly runs only after every date has been converted, so it happens only when
            ' all the CDate calls succeeded.
            BoniReadonly()
            ' VB treats an empty string as equal to Nothing, so a blank T_sifra, meaning a record
            ' with no code yet, takes the insert path.
            If T_sifra.Text = Nothing Then
                Insert_DB(DataVrabot, DataPrest, BolDataBolDataOD, BolDataOD, BolDataDO, F1Datum)
                ' The grid reload uses the current firm, name, surname and coefficient filter
                ' values, so the saved row appears only if it matches them.
                mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
                pasterfushat()
            Else
                ' After an update, pasterfushat is not called, so the fields keep the values just
                ' saved.
                Update_DB(DataVrabot, DataPrest, BolDataBolDataOD, BolDataOD, BolDataDO, F1Datum)
                mbush_DG(C_firma.Value, f_Ime.Text, f_prezime.Text, f_Cmb_Koeficient.Value)
            End If
        Else
            ' When kontrollo returns False, nothing is converted or written, and focus moves to
            ' t_deled. Focus and then Select are both called on it.
            t_deled.Focus()
            t_deled.Select()
        End If
    End Sub

End Class
