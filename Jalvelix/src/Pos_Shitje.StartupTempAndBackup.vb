Option Compare Text
' Members that only CalriFen's copy of Pos_Shitje holds, merged into the copy that is built
' (Jalvelix's; the other copy is left out of the build, README).

Imports CalriFen.GlobalFunctions
Imports CoreScanner
Imports DunaComputers.Fiscal.Razvigorec
Imports GemBox
Imports GemBox.Email
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinTabControl
Imports IniFileCs
Imports Microsoft.Win32
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports SnapIn.ecr
Imports System
Imports System.Data
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports System.Management
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Threading
Imports Telerik.WinControls
Imports ecr

Partial Public Class Pos_Shitje
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel5 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel8 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel10 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel9 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel7 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel6 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel4 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel11 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel12 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This timer also ticks on the UI thread, so slow work in its handler stalls scanning and
    ''' typing at the till.
    ''' </summary>
    Friend WithEvents TimerConnection As System.Windows.Forms.Timer
    Friend WithEvents btn_refresh_Art As Infragistics.Win.Misc.UltraButton
    Private Lex_ProdMesto As String
    Private lex_Arketari As String
    Private DT_Art As DataTable
    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Private a_U_Shtyp_Fiskalna As Boolean
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from the finalizer, so managed members must
            ' not be touched. The components container is Nothing when no component was registered
            ' with it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Putting this in Finally means the base form still releases its window handle and
            ' controls, even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Private Sub btn_F1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F1.Click
        ' A failed check hides F1 until TimerConnection shows it again.
        Dim _Server As Boolean = Funkcionet_Perbashketa.Kontrollo_Server_OK
        If _Server = True Then
            f1_Faktura()
        Else
            btn_F1.Visible = False
            btn_F1.Enabled = False
        End If
    End Sub
    Sub incizo_DB_Temp(ByVal ProdMesto As String, ByVal Kupuvac As String, ByVal BrKasa As Double, ByVal User As Integer, ByVal BrDok As Double, ByVal Datum As DateTime, ByVal Rbr As Double, ByVal Sifra As String, ByVal Kolicina As Double, ByVal ProCenaSoDDV As Double, ByVal IznosSoDDV As Double, ByVal KlientID As Integer, ByVal Art_Opis As String)
        Dim sqlConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim TextSQL As String

        Try
            
            sqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            TextSQL = "INSERT INTO mat_kasa_temp ( Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Kupuvac, Mat_Stavki_Out_Kasa_BrKasa, Mat_Stavki_Out_Kasa_User, Mat_Stavki_Out_Kasa_BrDok, Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_Rbr, Mat_Stavki_Out_Kasa_Sifra,   Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_IznosSoDDV, Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis  )  VALUES (  @Mat_Stavki_Out_Kasa_ProdMesto, @Mat_Stavki_Out_Kasa_Kupuvac, @Mat_Stavki_Out_Kasa_BrKasa, @Mat_Stavki_Out_Kasa_User, @Mat_Stavki_Out_Kasa_BrDok, @Mat_Stavki_Out_Kasa_Datum, @Mat_Stavki_Out_Kasa_Rbr, @Mat_Stavki_Out_Kasa_Sifra,   @Mat_Stavki_Out_Kasa_Kolicina, @Mat_Stavki_Out_Kasa_ProCenaSoDDV, @Mat_Stavki_Out_Kasa_IznosSoDDV, @Mat_Stavki_Out_Kasa_Kupuvac_ID, @Mat_Stavki_Out_Kasa_Art_Opis  ) ;"
            sqlConnection.Open()
            With cmd
                .CommandText = (TextSQL)
                .Connection = sqlConnection
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProdMesto", ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac", Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrKasa", BrKasa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_User", User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrDok", BrDok)
                ' The date is sent as text in year-month-day 24-hour form.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Datum", Format(Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rbr", Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Sifra", Sifra)

                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kolicina", Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaSoDDV", NUmDec2(ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosSoDDV", NUmDec2(IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac_ID", KlientID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Art_Opis", Art_Opis)

                .ExecuteNonQuery()
            End With
            ' Stock moves only after the insert succeeds. A negative quantity (a return) adds
            ' stock back: -2 adds 2.
            If My.Settings.Prg_Zaliha_Kasa = 1 Then
                If Kolicina < 0 Then
                    _Update_Art_Zaliha_plus(ProdMesto, Sifra, Kolicina * -1)
                Else
                    _Update_Art_Zaliha_minus(ProdMesto, Sifra, Kolicina)

                End If
            End If
            sqlConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            If sqlConnection IsNot Nothing Then sqlConnection.Close()
        End Try

    End Sub
    Sub _Incizo_Temp()
        WriteDataGridViewTSV()
    End Sub
    Private Sub TimerConnection_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerConnection.Tick
        ' F1, the club card button and article refresh are shown only while the server check
        ' passes.
        Dim _Server As Boolean = Funkcionet_Perbashketa.Kontrollo_Server_OK
        If _Server = True Then
            UltraStatusBar1.Panels.Item(4).Text = "CONNECTED"
            UltraStatusBar1.Panels.Item(4).Appearance.ForeColor = Color.Green
            btn_F1.Enabled = True
            btn_F1.Visible = True

            btn_ClubCard.Enabled = True
            btn_ClubCard.Visible = True
            btn_refresh_Art.Visible = True

            btn_refresh_Art.Enabled = True


        Else
            UltraStatusBar1.Panels.Item(4).Text = "NOT CONNECTED"

            UltraStatusBar1.Panels.Item(4).Appearance.ForeColor = Color.DarkSalmon

            btn_ClubCard.Enabled = False
            btn_ClubCard.Visible = False

            btn_F1.Enabled = False
            btn_F1.Visible = False
            btn_refresh_Art.Visible = False

            btn_refresh_Art.Enabled = False

        End If
    End Sub
    Private Sub btn_refresh_Art_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_refresh_Art.Click

        Try

            ' The main server is checked before any dump is written or any local table is touched,
            ' so an unreachable server leaves the local data as it was.
            Dim Kontrollo_Server As Boolean = Funkcionet_Perbashketa.Kontrollo_Server_OK

            If Kontrollo_Server = True Then

                ''Ndryshojme  edhe connection StRING te App.config
                My.Settings.DBConnStr = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"


                ' All five tables are dumped from the main server before any restore starts. Each
                ' restore reads the file its dump wrote, e.g. AppStartup\art.sql.
                Krijo_Beckup_TB("art")
                Krijo_Beckup_TB("art_oe")
                Krijo_Beckup_TB("art_zaliha")
                Krijo_Beckup_TB("artgrup")

                Krijo_Beckup_TB("artsubgrup")


                Restore_Beckup("art")
                Restore_Beckup("art_oe")
                Restore_Beckup("art_zaliha")
                Restore_Beckup("artgrup")

                Restore_Beckup("artsubgrup")


                ' The dump files are removed only after every restore has finished. A missing
                ' file is skipped.
                DeleteFile("art")
                DeleteFile("art_oe")
                DeleteFile("art_zaliha")
                DeleteFile("artgrup")
                DeleteFile("artsubgrup")

                DT_Art.Rows.Clear()
                DT_Art = Mbush_DT_art()

                ' This switches DBConnStr back to the local server. An exception before this line
                ' leaves it pointing at the main server.
                My.Settings.DBConnStr = "server=" & My.Settings.Prg_Local_Server & ";Port=3306;User Id=" & My.Settings.Prg_Local_User & ";password=" & My.Settings.Prg_Local_Pass & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"


            Else

                If (Funkcionet_Perbashketa._gjuha = "mk") Then
                    MsgBox("Има Проблеми при поврзување со Главниот Сервер, Ве молиме Проверете !!! ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf (Funkcionet_Perbashketa._gjuha = "sq") Then
                    MsgBox("Ka Problem me Lidhjen seri te Serveri Kryesor, Ju lutem Kontrollojeni !!! ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf (Funkcionet_Perbashketa._gjuha = "tr") Then
                    MsgBox(" ", MsgBoxStyle.Critical, "DIKKAT !!!")
                Else
                    MsgBox("Има Проблеми при поврзување со Главниот Сервер, Ве молиме Проверете !!! ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If

            End If

        Catch EX As Exception
            MsgBox(EX.ToString())

        End Try

    End Sub
    Public Sub Krijo_Beckup_TB(ByVal tabela As String)

        Try
            Dim conStr As String
            Dim backupFile As String
            conStr = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred"


            ' The file name depends only on the table name. Restore_Beckup and DeleteFile build
            ' the same path, so all three must stay in step.
            backupFile = Variables.AppStartup & "\" & tabela & ".sql"

            ' -r writes the dump straight to backupFile. utf8 matches the charset the restore
            ' uses.
            Dim Fileexe As String = " -u " & My.Settings.Prg_Username & " -p" & My.Settings.Prg_Password & " -h " & My.Settings.Prg_Server & " --default-character-set=utf8  " & My.Settings.Prg_Database & " " & tabela & " -r """ & backupFile & """"

            Dim sFileName As String = Variables.AppStartup & "\mysqldump.exe"
            Dim sArguments As String = Fileexe
            Dim ps As New ProcessStartInfo()
            Dim procCommand As New System.Diagnostics.Process()
            ps.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
            ps.WindowStyle = ProcessWindowStyle.Minimized
            ps.FileName = sFileName
            ps.UseShellExecute = False
            ps.CreateNoWindow = True
            ps.Arguments = sArguments
            ps.WorkingDirectory = Variables.AppStartup & "\"
            procCommand.StartInfo = ps
            procCommand.Start()
            ' Blocks until mysqldump exits, so the file is complete before the restore reads it.
            procCommand.WaitForExit()
            If procCommand.ExitCode <> 0 Then
                System.IO.File.Delete(backupFile)
            End If
        Catch EX As Exception
            MsgBox(EX.ToString)
        End Try

    End Sub
    Public Sub Restore_Beckup(ByVal tabela As String)

        Dim backupFile As String

        Try

            backupFile = Variables.AppStartup & "\" & tabela & ".sql"

            Dim Fileexe As String = " -u " & My.Settings.Prg_Local_User & " -p" & My.Settings.Prg_Local_Pass & " -h " & My.Settings.Prg_Local_Server & " --default-character-set=utf8  " & My.Settings.Prg_Database & "  <  """ & backupFile & """"


            ' The "<" redirection needs the command shell, so the restore runs as a batch file
            ' from AppStartup, where mysql.exe is.
            Dim Batch As String = "@ECHO OFF" & vbCrLf &
            "cd \ " & vbCrLf &
            "cd  " & Variables.AppStartup & vbCrLf &
            "mysql.exe  " & Fileexe

            ' Every restore reuses sql.bat. Deleting it first lets the check below write a fresh
            ' script for this table.
            If System.IO.File.Exists(Variables.AppStartup & "\sql.bat") = True Then
                System.IO.File.Delete(Variables.AppStartup & "\sql.bat")
            End If


            Dim _batchFile As String = Variables.AppStartup & "\sql.bat"
            Dim _batchWriter As StreamWriter
            If (File.Exists(_batchFile) = False) Then
                _batchWriter = File.CreateText(_batchFile)
                _batchWriter.WriteLine(Batch)
                _batchWriter.Flush()
                _batchWriter.Close()
            End If


            Dim _process As New Process
            With _process.StartInfo
                .FileName = _batchFile
                .WindowStyle = ProcessWindowStyle.Hidden
            End With
            _process.Start()
            ' This returns only after mysql has finished.
            _process.WaitForExit()


        Catch EX As Exception
            MsgBox(EX.ToString)
        End Try

    End Sub
    Public Sub DeleteFile(ByVal tabela As String)

        Try
            Dim backupFile As String

            backupFile = Variables.AppStartup & "\" & tabela & ".sql"
            If System.IO.File.Exists(backupFile) = True Then
                System.IO.File.Delete(backupFile)
            End If

        Catch ex As Exception

        End Try

    End Sub
    Friend WithEvents pic_logo As System.Windows.Forms.PictureBox
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_F9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_ProdMestoEmri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents cCoreScannerClass As CoreScanner.CCoreScanner
    Private Sub fillimi_Formes()

        ' Option Compare Text makes this comparison case-insensitive.
        If My.Settings.Prg_llojProgrami = "DIC" Then
            btn_F6.Enabled() = False
            btn_F9.Enabled() = False
            btn_F11.Enabled() = False
        End If


        ' Image.FromFile throws if no logo file exists for the company name, and the file stays
        ' locked while the image is in use.
        pic_logo.Image = System.Drawing.Image.FromFile(AppStartup & "\" & My.Settings.Firma_Emri & ".jpg")

        t_data.Value = String.Format("{0:dd.MM.yyyy HH:mm:ss}", Now)
        t_arketari.Text = My.Settings.App_User_login

        t_nrarkes.Text = My.Settings.Firma_Arka

        t_gjithsejt.Value = 0

        mer_ProdMesto(My.Settings.Firma_NjesiPune)

        ' Only a value of 0 hides F5. Any other fiscal type shows it.
        If My.Settings.Fiskalna_tip = 0 Then
            btn_F5.Visible = False
        Else
            btn_F5.Visible = True
        End If

        ' Arka_BR is an Integer, so the register text must convert to a number here.
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)

        'Shfaq kollonen e rabatit ne datagrid
        If My.Settings.Prg_Opt_Maloprodazba = 1 Then
            ' Columns are addressed by index, so reordering the grid's columns changes which ones
            ' are shown. Column 17 is moved to display position 2.
            DG.Columns(17).Visible = True
            DG.Columns(18).Visible = True
            DG.Columns(17).DisplayIndex = 2
        End If

        txt_KlientEmri.Text = ""
        ' The text box is set first so that it and the customer passed to kthe_Klient_ID hold the
        ' same id.
        txt_KlientID.Text = "120999"
        kthe_Klient_ID(txt_KlientID.Text)

        txt_rabat_Vkupno.Value = 0
        t_rabat_komplet.Value = 0


        ' Only 0 hides the refresh button. Any other value shows and enables it.
        If My.Settings.Prg_Work_Local_Server = 0 Then
            btn_refresh_Art.Enabled = False
            btn_refresh_Art.Visible = False
        Else
            btn_refresh_Art.Enabled = True
            btn_refresh_Art.Visible = True
        End If

        ' Select, then CurrentCell, then Focus leaves the cursor in the first editable cell, ready
        ' for the scanner or the keyboard.
        DG.Select()
        ' The grid must already hold a row, and column 1 must be visible, or setting CurrentCell
        ' throws.
        DG.CurrentCell = DG.Rows(0).Cells(1)
        DG.Focus()

    End Sub
    Public Sub mer_ProdMesto(njesia As String)
        Dim mer_ProdMesto_sql As String
        Dim mer_ProdMesto_Dt As DataTable
        Dim Da As MySqlDataAdapter
        Dim DBConn As MySqlConnection
        Dim DBCmd As MySqlCommand
        Dim DBConnStr As String
        Try
            ' The firma table is listed with no join condition, so each matching njesia_pune row
            ' repeats once per firma row. The check below sees exactly one row only when firma
            ' holds one row and the code matches once.
            mer_ProdMesto_sql = "SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri FROM  firma ," & _
           "  njesia_pune" & _
           " WHERE njesia_pune.NjesiaPune_Konto = @njesia; "

            mer_ProdMesto_Dt = New DataTable
            Try
                DBConnStr = My.Settings.DBConnStr

                DBConn = New MySqlConnection(DBConnStr)
                DBConn.Open()
                DBCmd = New MySqlCommand
                mer_ProdMesto_Dt.Clear()

                Da = New MySqlDataAdapter(mer_ProdMesto_sql, DBConn)
                Da.SelectCommand.Parameters.AddWithValue("@njesia", njesia)
                Da.Fill(mer_ProdMesto_Dt)

                DBConn.Close()
            Catch myerror As Exception
                If DBConn IsNot Nothing Then DBConn.Close()
                MsgBox(myerror.ToString)

            End Try

            ' The sales location fields are filled only on exactly one row. On zero or several
            ' rows, or after a failed query, they keep their previous text.
            If mer_ProdMesto_Dt.Rows.Count = 1 Then
                t_ProdMesto.Text = mer_ProdMesto_Dt.Rows(0).Item(0)
                t_ProdMestoEmri.Text = mer_ProdMesto_Dt.Rows(0).Item(1)
            End If
        Catch myerror As Exception

            MsgBox(myerror.ToString)

        End Try
    End Sub
    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal tipsave As Integer, ByVal Arka_BR As Integer) As Integer
        Dim str_CDoc As DataTable
        Dim sql_str As String
        Dim Da As MySqlDataAdapter
        Dim DBConn As MySqlConnection
        Dim DBCmd As MySqlCommand


        Try
            ' MAX is taken per document type, save flag and register, so each register numbers its
            ' receipts on its own.
            sql_str = " SELECT 0 as OE, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok ) FROM mat_stavki_out_kasa" & _
                " WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_TipDok = @tipdok AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & tipsave & _
                "  AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrKasa = " & Arka_BR & " ;"

            str_CDoc = New DataTable
            Try

                DBConn = New MySqlConnection(My.Settings.DBConnStr)
                DBConn.Open()
                DBCmd = New MySqlCommand
                str_CDoc.Clear()

                Da = New MySqlDataAdapter(sql_str, DBConn)
                Da.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
                Da.Fill(str_CDoc)

                DBConn.Close()
            Catch myerror As Exception
                If DBConn IsNot Nothing Then DBConn.Close()
                MsgBox(myerror.ToString)

            End Try

            ' If the inner query failed, the table is empty and this branch fails on Rows(0). The
            ' outer handler then shows a second message and returns 1.
            If str_CDoc.Rows.Count = 1 Then

                ' MAX over no matching rows gives NULL, so the first receipt of a register is
                ' number 1.
                If IsDBNull(str_CDoc.Rows(0).Item(1)) Then
                    Return 1
                Else
                    ' Example: if the highest saved number is 57, the next receipt gets 58.
                    Return CInt(str_CDoc.Rows(0).Item(1)) + 1
                End If

            Else

                Return CInt(str_CDoc.Rows(0).Item(1)) + 1

            End If

        Catch myerror As Exception
            MsgBox(myerror.ToString)

            ' Any failure falls back to 1, so a failed lookup repeats an existing receipt number
            ' instead of stopping the form.
            Return 1


        End Try

    End Function
    Sub _Display_Temp(ByVal prmes As String, ByVal arka As Integer)

        ' Any exception from ReadTSV is shown in full in a message box and not rethrown.
        Try
            ReadTSV()
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub
    ' *********************************************************************************************
    ' *****     DT_Art    *******
    ' *********************************************************************************************
    Public Function Mbush_DT_art() As DataTable
        Dim tb As DataTable

        Try
            Dim cn As MySqlConnection = New MySqlConnection
            Dim sql As String
            Dim da As MySqlDataAdapter
            Dim dt As New DataTable
            cn.ConnectionString = My.Settings.DBConnStr
            cn.Open()
            ' Other code reads these rows by position: 0 Art_ID, 1 Art_NrIntern, 2 name, 3 unit, 5
            ' retail price with VAT, 10 tax percent, 14 Art_Cmim_Shites_Gar. Keep this column
            ' order. The inner joins leave out articles with no matching tax type or group.
            sql = " SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Model, artgrup.ArtGrup_Emri, 0 , Art_Cmim_Shites_Gar   FROM art , llojtatimesh, artgrup WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  AND artgrup.ArtGrup_ID = art.Art_Grup_ID  ;"
            da = New MySqlDataAdapter(sql, cn)
            dt.Clear()
            da.Fill(dt)
            cn.Close()
            tb = dt
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' After the message box, callers get Nothing on failure.
            tb = Nothing
        End Try

        Return tb
    End Function
    Public Sub kerko_barcode_1OE_DT_ART(ByVal artikulli_id As String)
        Dim _1OE As String
        Dim appx As String = ""
        Dim appx1, appx4 As String

        ' Input shorter than two characters gives a shorter prefix, which matches no barcode prefix.
        _1OE = artikulli_id.Substring(0, Math.Min(2, artikulli_id.Length))
        appx1 = ""
        appx4 = ""

        ' Weighed-goods barcodes are read by position. Characters 2-6 are the internal number,
        ' padded to 6 digits. Characters 7-8 are the whole part of the quantity and 9-11 its three
        ' decimals. For "2712345012500" this gives number "012345" and quantity 1.250. The code
        ' needs at least 12 characters; a shorter one is looked up as an Art_ID.
        If (_1OE = "02" Or _1OE = "27" Or _1OE = "01" Or _1OE = "20" Or _1OE = "25" Or _1OE = "26") AndAlso artikulli_id.Length >= 12 Then
            ' Loje qe zakonisht vendoset para barkodit
            appx = artikulli_id.Substring(2, 5)
            appx = appx.PadLeft(6, "0")
            ' Gramazha
            appx1 = artikulli_id.Substring(7, 2)  '--> Pjesa para "." ne gramazh
            'Decimalet e Sasise
            appx4 = artikulli_id.Substring(9, 3)  '--> Vlera per te vendosur ne pjesen pas "." ne Gramazh

            Dim dr As DataRow = DT_Art.Select("Art_NrIntern='" & appx & "'").FirstOrDefault()
            If dr IsNot Nothing Then

                DG.Item(1, DG.CurrentRow.Index).Value = dr.Item(0)
                DG.Item(2, DG.CurrentRow.Index).Value = dr.Item(2)
                DG.Item(3, DG.CurrentRow.Index).Value = Val(appx1 & "." & appx4)
                DG.Item(4, DG.CurrentRow.Index).Value = dr.Item(5)
                ' The line sum is quantity times the VAT-inclusive price and is not rounded here;
                ' 1.250 at 80.00 gives 100.00.
                DG.Item(5, DG.CurrentRow.Index).Value = Val(appx1 & "." & appx4) * dr.Item(5)

                ' With Firma_EdbMK at 0 every line gets tax percent 0.
                If CDbl(My.Settings.Firma_EdbMK) = 0 Then
                    DG.Item(6, DG.CurrentRow.Index).Value = 0
                Else
                    DG.Item(6, DG.CurrentRow.Index).Value = dr.Item(10)
                End If

                DG.Item(7, DG.CurrentRow.Index).Value = dr.Item(7)
                DG.Item(8, DG.CurrentRow.Index).Value = dr.Item(9)
                DG.Item(9, DG.CurrentRow.Index).Value = dr.Item(8)
                DG.Item(10, DG.CurrentRow.Index).Value = dr.Item(3)
                DG.Item(11, DG.CurrentRow.Index).Value = dr.Item(4)
                DG.Item(12, DG.CurrentRow.Index).Value = dr.Item(1)
                DG.Item(13, DG.CurrentRow.Index).Value = dr.Item(5)
                DG.Item(14, DG.CurrentRow.Index).Value = 0
                DG.Item(15, DG.CurrentRow.Index).Value = 0
                DG.Item(16, DG.CurrentRow.Index).Value = 0
                If CDbl(My.Settings.Prg_Kasa_Art_Model) = 1 Then
                    DG.Item(19, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(11), "")
                Else
                    DG.Item(19, DG.CurrentRow.Index).Value = ""
                End If
                If CDbl(My.Settings.Prg_Kasa_GrupaArt) = 1 Then
                    DG.Item(20, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(12), "")
                Else
                    DG.Item(20, DG.CurrentRow.Index).Value = ""
                End If
                DG.Item(21, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(14), 0)
                '
                ' After row point .... 
                _Artikli_U_Gjet = 1
            Else
                ' When nothing is found the row is blanked and marked crimson. The empty column 1
                ' also keeps it out of the tablet display.
                DG.CurrentCell = DG.Item(1, DG.CurrentRow.Index)
                DG.Item(1, DG.CurrentRow.Index).Value = ""
                DG.Item(2, DG.CurrentRow.Index).Value = ""
                DG.Item(3, DG.CurrentRow.Index).Value = 0
                DG.Item(4, DG.CurrentRow.Index).Value = 0
                DG.Item(5, DG.CurrentRow.Index).Value = 0
                DG.Item(19, DG.CurrentRow.Index).Value = ""
                DG.Item(12, DG.CurrentRow.Index).Value = ""
                DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                _Artikli_U_Gjet = 0
            End If
        Else
            Dim dr As DataRow = DT_Art.Select("Art_ID='" & artikulli_id & "'").FirstOrDefault()
            If dr IsNot Nothing Then

                ' A zero or negative price rejects the article: column 1 is cleared, the row turns
                ' crimson, and an Up key press is sent to the active window to move the cursor off
                ' the row.
                If dr.Item(5) <= 0 Then
                    DG.CurrentCell = DG.Item(1, DG.CurrentRow.Index)
                    My.Computer.Keyboard.SendKeys("{UP}")
                    DG.Item(1, DG.CurrentRow.Index).Value = ""
                    DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                    _Artikli_U_Gjet = 0
                Else
                    DG.Item(1, DG.CurrentRow.Index).Value = dr.Item(0)
                    DG.Item(2, DG.CurrentRow.Index).Value = dr.Item(2)
                    DG.Item(3, DG.CurrentRow.Index).Value = 1
                    DG.Item(4, DG.CurrentRow.Index).Value = dr.Item(5)
                    DG.Item(5, DG.CurrentRow.Index).Value = dr.Item(5)
                    '
                    If CDbl(My.Settings.Firma_EdbMK) = 0 Then
                        DG.Item(6, DG.CurrentRow.Index).Value = 0
                    Else
                        DG.Item(6, DG.CurrentRow.Index).Value = dr.Item(10)
                    End If
                    '
                    DG.Item(7, DG.CurrentRow.Index).Value = dr.Item(7)
                    DG.Item(8, DG.CurrentRow.Index).Value = dr.Item(9)
                    DG.Item(9, DG.CurrentRow.Index).Value = dr.Item(8)
                    DG.Item(10, DG.CurrentRow.Index).Value = dr.Item(3)
                    DG.Item(11, DG.CurrentRow.Index).Value = dr.Item(4)
                    DG.Item(12, DG.CurrentRow.Index).Value = dr.Item(1)
                    DG.Item(13, DG.CurrentRow.Index).Value = dr.Item(5)
                    DG.Item(14, DG.CurrentRow.Index).Value = 0
                    DG.Item(15, DG.CurrentRow.Index).Value = 0
                    DG.Item(16, DG.CurrentRow.Index).Value = dr.Item(14)
                    If CDbl(My.Settings.Prg_Kasa_Art_Model) = 1 Then
                        DG.Item(19, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(11), "")
                    Else
                        DG.Item(19, DG.CurrentRow.Index).Value = ""
                    End If
                    If CDbl(My.Settings.Prg_Kasa_GrupaArt) = 1 Then
                        DG.Item(20, DG.CurrentRow.Index).Value = Funkcionet_Perbashketa.NotNull(dr.Item(12), "")
                    Else
                        DG.Item(20, DG.CurrentRow.Index).Value = ""
                    End If
                    DG.Item(21, DG.CurrentRow.Index).Value = dr.Item(14)
                    ' After row point .... 
                    _Artikli_U_Gjet = 1
                    ' Resets any crimson colour left on this row by an earlier failed lookup.
                    DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.White
                End If
            Else
                DG.CurrentCell = DG.Item(1, DG.CurrentRow.Index)
                DG.Item(1, DG.CurrentRow.Index).Value = ""
                DG.Item(2, DG.CurrentRow.Index).Value = ""
                DG.Item(3, DG.CurrentRow.Index).Value = 0
                DG.Item(4, DG.CurrentRow.Index).Value = 0
                DG.Item(5, DG.CurrentRow.Index).Value = 0
                DG.Item(19, DG.CurrentRow.Index).Value = ""
                DG.Item(12, DG.CurrentRow.Index).Value = ""
                DG.Rows(DG.CurrentRow.Index).DefaultCellStyle.BackColor = Color.Crimson
                _Artikli_U_Gjet = 0
            End If 'kerkimio normal.. ben kontroll per barkod DBF
        End If
    End Sub

End Class
