' An admin settings form that asks for a password on load, then fills its fields from encrypted
' AppSettings keys in a shared ini file and from My.Settings, and lists client rows from a remote
' MySQL database. Saving writes the fields back to the ini through AES_Encrypt, copies the combo
' choices into My.Settings, creates restdevice for the RES program type, then saves and backs up
' the settings before closing. The lower half edits per-client GUI and limit rows. Clicking a grid
' row loads it into t_id, t_gui, t_limit and c_firma, the plus button inserts or updates depending
' on t_id, and the minus button deletes. Every write reloads the grid through refreshgrid for the
' client in c_firma.
Option Compare Text
Imports ecr.ClassFiles
Imports System.Globalization
Imports IniFileCs
Imports System.Security.Cryptography
Imports feckUtils
Imports fecUtils
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports fecsys.FunctionsClass
Imports MySql.Data.MySqlClient
Public Class Par_Program_Par

    ''' <summary>
    ''' The ini is written before the program-type check, so a save with no program chosen still
    ''' updates the ini while leaving My.Settings untouched. An error in the ini step is shown, but
    ''' the rest of the method still runs.
    ''' </summary>
    Private Sub btn_ok_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        Try
            Dim MyIni As New IniFile
            MyIni.Load(AppStartup & "\JalvelixCommon.ini", True)

            ' Each value is encrypted on its own, so Par_Program_Par_Load decrypts each key
            ' separately.
            MyIni.SetKeyValue("AppSettings", "AppProgramID", AES_Encrypt(t_ProgID.Text))
            ' Dates are stored as dd.MM.yyyy text, the same pattern Par_Program_Par_Load parses
            ' with ParseExact under InvariantCulture, so the two formats must change together.
            MyIni.SetKeyValue("AppSettings", "AppDatumInst", AES_Encrypt(Format(CMB_DatumInst.Value, "dd.MM.yyyy")))

            MyIni.SetKeyValue("AppSettings", "AppGUI", AES_Encrypt(t_gui_kypc.Text))
            ' AppLastStart is stamped with the current date on every save, and this form never
            ' reads it back.
            MyIni.SetKeyValue("AppSettings", "AppLastStart", AES_Encrypt(Format(Now(), "dd.MM.yyyy")))

            MyIni.SetKeyValue("AppSettings", "AppMeseci", AES_Encrypt(t_meseci.Value.ToString))

            MyIni.SetKeyValue("AppSettings", "AppDueDate", AES_Encrypt(Format(cmb_datumDO.Value, "dd.MM.yyyy")))

            MyIni.SetKeyValue("AppSettings", "AppTipApp", AES_Encrypt(My.Settings.Prg_llojProgrami))
            MyIni.Save(AppStartup & "\JalvelixCommon.ini")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' With no program type the form stays open and no My.Settings value is changed.
        If cmb_programa.Value = Nothing Then
            MsgBox("Одберете Вид на Програма", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!!")
            Exit Sub
        End If

        My.Settings.Prg_llojProgrami = cmb_programa.Value
        My.Settings.Prg_LlojProgrami_Online = cmb_online.Value
        My.Settings.Prg_Prom_Cena = cmb_PromCena.Value
        My.Settings.Prg_Login = cmb_Login.Value


        If cmb_programa.Value = "RES" Then
            ' Every save with RES makes restdevice where it is missing; device rows already
            ' stored in it stay.
            Krijo_Bazen_Porosia()
        End If
        My.Settings.Save()
        Settings_Krijo_Beckup()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel or a wrong password closes the form. The right one fills the ini fields, but only
    ''' when the file exists, and it always fills the three combos from My.Settings. The client list
    ''' and grid are loaded after this branch.
    ''' </summary>
    Private Sub Par_Program_Par_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Password As String = ""

        Dim IpI As New Par_Input_Pass
        If IpI.ShowDialog("ADMIN CONFIGURATION", "Password", "Default", Password, False) = DialogResult.Cancel Then
            Me.Close()
        ElseIf Password = "<admin-password>" Then
            If My.Computer.FileSystem.FileExists(AppStartup & "\JalvelixCommon.ini") Then
                Dim MyIni As New IniFile
                MyIni.Load(AppStartup & "\JalvelixCommon.ini", True)

                t_ProgID.Text = AES_Decrypt(MyIni.GetKeyValue("AppSettings", "AppProgramID"))
                ' The text must match the dd.MM.yyyy pattern that btn_ok_Click writes, or
                ' ParseExact throws.
                CMB_DatumInst.Value = Date.ParseExact(AES_Decrypt(MyIni.GetKeyValue("AppSettings", "AppDatumInst")), "dd.MM.yyyy", CultureInfo.InvariantCulture)
                t_meseci.Value = CInt(AES_Decrypt(MyIni.GetKeyValue("AppSettings", "AppMeseci")))
                cmb_datumDO.Value = Date.ParseExact(AES_Decrypt(MyIni.GetKeyValue("AppSettings", "AppDueDate")), "dd.MM.yyyy", CultureInfo.InvariantCulture)
                t_gui_kypc.Text = AES_Decrypt(MyIni.GetKeyValue("AppSettings", "AppGUI"))
                cmb_online.Value = AES_Decrypt(MyIni.GetKeyValue("AppSettings", "Appset"))
            End If
            cmb_programa.Value = My.Settings.Prg_llojProgrami
            cmb_Login.Value = My.Settings.Prg_Login
            cmb_PromCena.Value = My.Settings.Prg_Prom_Cena
        Else
            Me.Close()
        End If

        mbush_c_firma()

        ' An empty client choice loads the grid for id 0.
        If c_firma.Value = Nothing Or c_firma.Value = "" Then
            refreshgrid(0)
        Else
            refreshgrid(c_firma.Value)
        End If
    End Sub

    Private Sub btn_exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs against the database in My.Settings.DBConnStr, not the connection string used by the
    ''' client grid. Device_ID is the primary key, so there is one row per device, and Device_Shank
    ''' and Device_Kujna default to 1. Errors are shown and not rethrown, so btn_ok_Click still
    ''' saves and closes.
    ''' </summary>
    Public Sub Krijo_Bazen_Porosia()
        Dim sql As String
        sql = "CREATE TABLE IF NOT EXISTS `restdevice` ( " & _
              "`Device_ID` varchar(20) NOT NULL, " & _
              "`Device_Puna` varchar(2) DEFAULT '', " & _
              "`Device_Shank` tinyint(4) DEFAULT '1', " & _
              "`Device_Kujna` tinyint(4) DEFAULT '1', " & _
              "PRIMARY KEY (`Device_ID`) " & _
              ") ENGINE=InnoDB DEFAULT CHARSET=utf8; "
        Dim cmd As New MySqlCommand
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd
                .CommandText = sql
                .Connection = conn
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills c_firma with clients, highest Klient_ID first, with IDJA as the value and EMRI as the
    ''' shown text. It runs on load and again after UltraButton1 adds a client. Errors in the layout
    ''' steps are caught and dropped without a message.
    ''' </summary>
    Sub mbush_c_firma()
        Try
            Dim sql As String = "SELECT Klient_ID as IDJA, Klient_Emri as EMRI FROM klient ORDER BY Klient_ID DESC"
            Dim connstring As String = Variables.DB_Conn_srv_zalsatec_net_zalsatec

            Dim t_table As New DataTable

            Try
                Dim conn As New MySqlConnection(connstring)
                conn.Open()
                Dim cmd As New MySqlCommand
                t_table.Clear()
                Dim sda_a As New MySqlDataAdapter(sql, conn)
                sda_a.Fill(t_table)
                conn.Close()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            ' A failed query leaves the table empty, and it is still bound, so the combo
            ' shows no clients.
            With Me.c_firma
                .DataSource = t_table
                .DataMember = ""
                .DisplayLayout.ViewStyle = ViewStyle.SingleBand
                .DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
                .ValueMember = "IDJA"
                .DisplayMember = "EMRI"
                .DisplayStyle = EmbeddableElementDisplayStyle.Default
                ' Columns follow the SELECT, so column 0 is IDJA and column 1 is EMRI.
                .DisplayLayout.Bands(0).Columns(0).Hidden = False
                .DisplayLayout.Bands(0).Columns(1).Width = 450
                .MaxDropDownItems = 20
                Dim filter As New IComboFilter(Me.c_firma, "EMRI")
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears DG before querying, so a failed query leaves the grid empty. The join with klient
    ''' adds the client name to each row of the chosen client. Each result row fills five cells in
    ''' SELECT order: EvdID, client id, name, GUI and limit.
    ''' </summary>
    Public Sub refreshgrid(ByVal IDfirma As Integer)
        DG.Rows.Clear()
        Dim sql As String
        Dim cmd As MySqlCommand
        Dim connstring As String = Variables.DB_Conn_srv_zalsatec_net_zalsatec

        sql = " SELECT EvdID, Evd_KlinetID, Klient_Emri, Evd_KlientGUI, Evd_Klientlimit" & _
              " FROM mat_evd_zalsatec, klient " & _
              " WHERE Evd_KlinetID = klient.Klient_ID AND Evd_KlinetID =  " & IDfirma

        Dim da As MySqlDataAdapter
        Dim conn As MySqlConnection
        Dim dt As DataTable
        Dim i As Integer
        Dim rr As Integer

        Try
            conn = New MySqlConnection(connstring)
            Using conn
            dt = New DataTable

            conn.Open()
            dt.Clear()
            cmd = New MySqlCommand
            da = New MySqlDataAdapter(sql, conn)
            da.Fill(dt)
            conn.Close()
            End Using
            rr = 0

            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    ' Inserting at rr, which grows by one each pass, keeps rows in query order.
                    ' Grid columns follow the SELECT order, which DG_CellMouseClick reads by
                    ' index.
                    DG.Rows.Insert(rr, {})
                    DG.Item(0, rr).Value = dt.Rows.Item(i)(0)
                    DG.Item(1, rr).Value = dt.Rows.Item(i)(1)
                    DG.Item(2, rr).Value = dt.Rows.Item(i)(2)
                    DG.Item(3, rr).Value = dt.Rows.Item(i)(3)
                    DG.Item(4, rr).Value = dt.Rows.Item(i)(4)
                    rr = rr + 1
                Next
            End If
            DG.Focus()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub c_firma_ValueChanged(sender As System.Object, e As System.EventArgs) Handles c_firma.ValueChanged
        ' This also fires when DG_CellMouseClick sets c_firma, so clicking a row reloads the grid
        ' for that row's client.
        refreshgrid(c_firma.Value)
    End Sub

    ''' <summary>
    ''' A DBNull id in column 0 resets the editor to new-entry state with t_id at 0. Otherwise it
    ''' reads column 0 as EvdID, column 1 as the client id, column 3 as the GUI and column 4 as the
    ''' limit. Column 2, the name, is not used.
    ''' </summary>
    Private Sub DG_CellMouseClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DG.CellMouseClick
        If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) Then
            t_id.Value = 0
            t_gui.Text = ""
            t_limit.Value = 0
            c_firma.Value = ""
        Else
            t_id.Value = DG.Item(0, DG.CurrentRow.Index).Value
            t_gui.Text = DG.Item(3, DG.CurrentRow.Index).Value
            t_limit.Value = DG.Item(4, DG.CurrentRow.Index).Value
            c_firma.Value = DG.Item(1, DG.CurrentRow.Index).Value
        End If
    End Sub

    Private Sub b_plus_Click(sender As System.Object, e As System.EventArgs) Handles b_plus.Click
        ' A t_id of 0 means a new record. A nonzero t_id from a clicked row means update, so
        ' clicking the row with EvdID 7 and pressing plus rewrites row 7.
        If t_id.Value = 0 Then
            insert(c_firma.Value, t_gui.Text, t_limit.Value)
        Else
            update(t_id.Value, c_firma.Value, t_gui.Text, t_limit.Value)
        End If
    End Sub

    Public Sub insert(ByVal klinetID As Integer, ByVal klientGUI As String, ByVal klientlimit As Double)
        Dim sql As String
        Dim cmd As New MySqlCommand
        Dim connstring As String = Variables.DB_Conn_srv_zalsatec_net_zalsatec

        sql = "INSERT into mat_evd_zalsatec (Evd_KlinetID, Evd_KlientGUI, Evd_Klientlimit) VALUES ( " _
                      & "@klinetID, " _
                      & "@klientGUI, " _
                      & "@klientlimit); "

        Try
            Using conn As New MySqlConnection(connstring)
            conn.Open()
            With cmd
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@klinetID", klinetID)
                .Parameters.AddWithValue("@klientGUI", klientGUI)
                .Parameters.AddWithValue("@klientlimit", klientlimit)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
            ' Clearing t_id and t_gui makes the next plus press insert again. t_limit keeps its
            ' value for the next entry.
            t_id.Value = 0
            t_gui.Text = ""
            refreshgrid(c_firma.Value)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Also rewrites Evd_KlinetID, so choosing another client in c_firma before pressing plus moves
    ''' the row to that client. t_id is not cleared, so repeated plus presses keep updating the same
    ''' row.
    ''' </summary>
    Public Sub update(ByVal evd_id As Integer, ByVal klinetID As Integer, ByVal klientGUI As String, ByVal klientlimit As Double)
        Dim sql As String
        Dim cmd As New MySqlCommand
        Dim connstring As String = Variables.DB_Conn_srv_zalsatec_net_zalsatec

        sql = "UPDATE mat_evd_zalsatec SET " _
                    & "Evd_KlinetID = @klinetID , " _
                    & "Evd_KlientGUI = @klientGUI, " _
                    & "Evd_Klientlimit = @klientlimit" _
                    & " WHERE EvdID = @evd_id; "

        Try
            Using conn As New MySqlConnection(connstring)
            conn.Open()
            With cmd
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@klinetID", klinetID)
                .Parameters.AddWithValue("@klientGUI", klientGUI)
                .Parameters.AddWithValue("@klientlimit", klientlimit)
                .Parameters.AddWithValue("@evd_id", evd_id)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
            refreshgrid(c_firma.Value)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub b_minus_Click(sender As System.Object, e As System.EventArgs) Handles b_minus.Click
        ' Nothing is deleted while t_id is 0. The id deleted is the one held in t_id.
        If t_id.Value = 0 Then
        Else
            delete(t_id.Value)
        End If
    End Sub

    ''' <summary>
    ''' Removes the row whose EvdID matches and reloads the grid for the client still in c_firma.
    ''' </summary>
    Public Sub delete(ByVal evd_id As Integer)
        Dim sql As String
        Dim cmd As New MySqlCommand
        Dim connstring As String = Variables.DB_Conn_srv_zalsatec_net_zalsatec

        sql = "DELETE FROM  mat_evd_zalsatec WHERE EvdID = " & evd_id & "; "
        Try
            Using conn As New MySqlConnection(connstring)
            conn.Open()
            With cmd
                .CommandText = sql
                .Connection = conn
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
            refreshgrid(c_firma.Value)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
        ' Opens the client form in Insert mode with t_zemja preset to "D" and Par_KupDob preset to
        ' "K". ShowDialog blocks until that form closes, and then mbush_c_firma reloads the combo
        ' so a newly added client shows up.
        Dim klientet As New Mat_Kat_Kupuvac_Par_ZALSATEC
        klientet.Lloj_Forme = "Insert"
        klientet.t_zemja.Value = "D"
        klientet.Par_KupDob = "K"
        klientet.ShowDialog()
        mbush_c_firma()
    End Sub
End Class
