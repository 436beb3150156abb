' Holds the settings form for the database, fiscal printer, receipt printer, e-mail and
' point-of-sale options. On load every control is filled from My.Settings; the OK button writes
' them back, builds the MySQL connection string, saves and makes a backup of the settings. A
' setting added to one of these two handlers has to be added to the other as well. Two side tasks
' also live here: choosing a background image and sending a test e-mail with the values typed on
' the form.
Option Compare Text
Imports System.Drawing.Printing
Imports System.IO
Imports GemBox.Email
Imports GemBox.Email.Smtp

Public Class Pomos_Par_Prog

    Private Sub btn_ok_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        ' Only password, server and username are required. The database name is saved as entered.
        If txt_Password.Text = "" Or txt_server.Text = "" Or txt_Username.Text = "" Then
            MsgBox("Полињата неможе да бидат празни, Ве молиме пополнетеги полињата за поврзување со MYSQL", 16, "ВНИМАНИЕ !!!!")
        Else
            My.Settings.Prg_Password = txt_Password.Text
            My.Settings.Prg_Server = txt_server.Text
            My.Settings.Prg_Username = txt_Username.Text
            My.Settings.Prg_Database = txt_Database.Text
            My.Settings.Prg_Jazik = cmb_Jazik.Value
            My.Settings.Fiskalna_tip = opt_Fiskalna.Value
            My.Settings.Fiskalna_ComPort = cmb_port.Value
            My.Settings.Fiskalna_Speed = cmb_Speed.Value
            My.Settings.Fiskalna_Lozinka = txt_lozinka.Text
            My.Settings.llog_Print_POJO = cmb_printPOjo.Value
            My.Settings.llog_Print_Emri = txt_PrinterEmri.Text
            My.Settings.llog_Print_Bold = cmb_bold.Value

            ' The database part reads My.Settings.Prg_Database rather than the text box, so it
            ' depends on that setting being assigned from txt_Database just above. For example,
            ' server "db1", user "kasa" and database "shop" give "server=db1;User
            ' Id=kasa;password=…;respect binary flags=false;Persist Security
            ' Info=True;SslMode=Preferred;database=shop".
            Dim DBConnStr As String =
             "server=" + txt_server.Text + ";" _
               & "User Id=" & txt_Username.Text & ";" _
               & "password=" & txt_Password.Text & ";" _
               & "respect binary flags=false;" _
               & "Persist Security Info=True;" _
               & "SslMode=Preferred;" _
           & "database=" + My.Settings.Prg_Database


            My.Settings.DBConnStr = DBConnStr

            My.Settings.Prg_MadhsiaFont = UltraComboEditor1.Value
            My.Settings.App_Beckground = t_beck.Text
            My.Settings.Prg_Zaliha_Kasa = Opt_Kasa_Zaliha.Value
            My.Settings.Prg_Print_Madhesia = cmb_printer_Size.Value
            My.Settings.Prg_SMTP_Email = Email_Adresa.Text
            My.Settings.Prg_SMTP_Pass = Email_Password.Text
            My.Settings.Prg_SMTP_Server = Email_Server.Text
            My.Settings.Prg_SMTP_User = Email_Username.Text
            My.Settings.Prg_Pos_Kursor_Kol = chk_Pos_Kursor_Kol.Value
            My.Settings.Prg_Kasa_Art_Model = chk_Kasa_Art_Model.Value
            My.Settings.Prg_Kasa_Nivelacija = chk_kasa_nivelacija.Value
            My.Settings.Prg_Kasa_GrupaArt = chk_Kasa_GrupaArt.Value
            My.Settings.Prg_Kasa_0 = chk_Kasa_0.Value
            My.Settings.Prg_Predupred_Zaliha = opt_Predupred_Zaliha.Value
            My.Settings.Prg_Client_Tablet_Display = prg_Client_Tablet_Display.Value
            ' _Krijo_DB_Tablet opens its connection from My.Settings.DBConnStr, so this call must
            ' stay after DBConnStr is assigned. It runs on every OK while the flag is 1, not only
            ' when the flag is first switched on.
            If My.Settings.Prg_Client_Tablet_Display = 1 Then
                _Krijo_DB_Tablet()
            End If

            My.Settings.Prg_Fiscal_limit = txt_Fiskal_Limit.Value
            My.Settings.Firma_MultiOE = Opt_FirmaMultioe.Value
            My.Settings.Prg_arka_kusur = opt_kusur.Value
            My.Settings.Prg_arka_vlera = t_kusur_od.Value
            My.Settings.Prg_Kasa_F7 = cmb_f7_uloga.Value

            My.Settings.Firma_Arka = Txt_brKasa.Value
            ' Save runs only after all settings are assigned. The backup is taken after Save, so
            ' it holds the new values.
            My.Settings.Save()

            Funkcionet_Perbashketa.Settings_Krijo_Beckup()
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' Drops and recreates mat_tablet_display, so any rows already in it are lost each time this
    ''' runs. Both statements are sent as one command text. A failure only shows the exception text
    ''' and is not rethrown, so btn_ok still saves and closes afterwards.
    ''' </summary>
    Sub _Krijo_DB_Tablet()

        Dim query As String = "DROP TABLE IF EXISTS `mat_tablet_display`;" & _
                  "CREATE TABLE `mat_tablet_display`(" & _
            "`Tablet_Prmesto` varchar(10) DEFAULT ''," & _
                "`Tablet_Arka` int(11) DEFAULT '0'," & _
                "`Tablet_Rbr` int(11) DEFAULT '0'," & _
                "`Tablet_EmriArt` varchar(200) DEFAULT ''," & _
                "`Tablet_Model` varchar(200) DEFAULT ''," & _
                "`Tablet_Kolicina` double DEFAULT '0'," & _
                "`Tablet_Cmimi` double DEFAULT '0'," & _
                "`Tablet_Shuma` double DEFAULT '0', " & _
                 "`Tablet_UserID`  varchar(200) DEFAULT '') ENGINE=InnoDB DEFAULT CHARSET=utf8;"

        Dim _myOleDbCommand As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Using MyConnection As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()
            With _myOleDbCommand
                .CommandText = query
                .Connection = MyConnection
                .ExecuteNonQuery()
            End With
            MyConnection.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the printer-name combo with the name of each installed printer, in the order
    ''' PrinterSettings.InstalledPrinters returns them.
    ''' </summary>
    Private Sub PopulateInstalledPrintersCombo()
        ' Add list of installed printers found to the combo box.
        ' The pkInstalledPrinters string will be used to provide the display string.
        Dim i As Integer
        Dim pkInstalledPrinters As String
        For i = 0 To PrinterSettings.InstalledPrinters.Count - 1
            pkInstalledPrinters = PrinterSettings.InstalledPrinters.Item(i)
            txt_PrinterEmri.Items.Add(pkInstalledPrinters)
        Next i
    End Sub


    ''' <summary>
    ''' The printer list is loaded first so the saved printer name set on txt_PrinterEmri can match
    ''' an existing item. The remaining lines mirror the assignments in btn_ok_Click in reverse
    ''' direction.
    ''' </summary>
    Private Sub Pomos_Par_Prog_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Add list of installed printers found to the combo box.
        PopulateInstalledPrintersCombo()

        txt_Password.Text = My.Settings.Prg_Password
        txt_server.Text = My.Settings.Prg_Server
        txt_Username.Text = My.Settings.Prg_Username
        txt_Database.Text = My.Settings.Prg_Database
        cmb_printPOjo.Value = My.Settings.llog_Print_POJO
        txt_PrinterEmri.Text = My.Settings.llog_Print_Emri
        cmb_bold.Value = My.Settings.llog_Print_Bold
        cmb_Jazik.Value = My.Settings.Prg_Jazik
        opt_Fiskalna.Value = My.Settings.Fiskalna_tip
        cmb_port.Value = My.Settings.Fiskalna_ComPort
        cmb_Speed.Value = My.Settings.Fiskalna_Speed
        txt_lozinka.Text = My.Settings.Fiskalna_Lozinka

        UltraComboEditor1.Value = My.Settings.Prg_MadhsiaFont
        t_beck.Text = My.Settings.App_Beckground
        Opt_Kasa_Zaliha.Value = My.Settings.Prg_Zaliha_Kasa
        cmb_printer_Size.Value = My.Settings.Prg_Print_Madhesia

        Email_Adresa.Text = My.Settings.Prg_SMTP_Email
        Email_Password.Text = My.Settings.Prg_SMTP_Pass
        Email_Server.Text = My.Settings.Prg_SMTP_Server
        Email_Username.Text = My.Settings.Prg_SMTP_User
        chk_Pos_Kursor_Kol.Value = My.Settings.Prg_Pos_Kursor_Kol
        chk_Kasa_Art_Model.Value = My.Settings.Prg_Kasa_Art_Model
        chk_kasa_nivelacija.Value = My.Settings.Prg_Kasa_Nivelacija
        chk_Kasa_GrupaArt.Value = My.Settings.Prg_Kasa_GrupaArt
        chk_Kasa_0.Value = My.Settings.Prg_Kasa_0
        opt_Predupred_Zaliha.Value = My.Settings.Prg_Predupred_Zaliha
        prg_Client_Tablet_Display.Value = My.Settings.Prg_Client_Tablet_Display


        txt_Fiskal_Limit.Value = My.Settings.Prg_Fiscal_limit

        ' The database label and box are always shown when the form opens.
        UltraLabel4.Visible = True
        txt_Database.Visible = True


        Opt_FirmaMultioe.Value = My.Settings.Firma_MultiOE
        opt_kusur.Value = My.Settings.Prg_arka_kusur
        t_kusur_od.Value = My.Settings.Prg_arka_vlera
        cmb_f7_uloga.Value = My.Settings.Prg_Kasa_F7

        Txt_brKasa.Value = My.Settings.Firma_Arka

    End Sub

    ''' <summary>
    ''' Closes without calling My.Settings.Save, so values typed on the form are not written back to
    ''' the settings.
    ''' </summary>
    Private Sub btn_exit_Click(sender As System.Object, e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the chosen image to images\beck.jpg under AppStartup and overwrites any earlier copy,
    ''' so the program always points to one fixed file. If the dialog is cancelled, both the setting
    ''' and the text box are cleared, which removes the background.
    ''' </summary>
    Sub OpenImage_beck()
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim sFile As String = OpenFileDialog1.FileName
            ' Set before the copy so that, if the copy throws, the text box still shows the
            ' original path. The empty Catch then leaves the setting unchanged.
            t_beck.Text = sFile
            Try
                Dim iFile As String = sFile
                Dim file2 As String = AppStartup & "\images\beck.jpg"
                If File.Exists(iFile) Then
                    File.Copy(iFile, file2, True)
                End If
                ' btn_ok_Click later copies t_beck.Text into this same setting, so the path shown
                ' in the box is the one that finally gets saved.
                My.Settings.App_Beckground = file2
                t_beck.Text = file2


            Catch ex As Exception

            End Try
        Else
            My.Settings.App_Beckground = Nothing
            t_beck.Text = Nothing
        End If
    End Sub


    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton1.Click
        OpenImage_beck()
    End Sub

    ''' <summary>
    ''' Tests the e-mail values currently on the form, not the saved settings, so they can be
    ''' checked before pressing OK. The message is sent from and to the same address, and success is
    ''' reported only after Connect, Authenticate and SendMessage all return without an exception.
    ''' </summary>
    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton2.Click
        Try
            ComponentInfo.SetLicense("GEMBOX-LICENSE-KEY")
            Dim message As MailMessage = _
            New MailMessage(Email_Adresa.Text, Email_Adresa.Text)
            message.Subject = "E-Mail Test."
            message.BodyText = "Mail generated by JalvelixSystem to Test email settings"

            ' Create the client for automatic port and security settings.
            Using smtpClient As SmtpClient = _
            New SmtpClient(Email_Server.Text)

                ' Connect to the mail server.
                smtpClient.Connect()

                ' Authenticate with the username and password.
                smtpClient.Authenticate(Email_Username.Text, Email_Password.Text)

                ' Send the message.
                smtpClient.SendMessage(message)
            End Using
            ' The message box appears only for the language codes "MK" and "SQ". Any other value
            ' from _gjuha shows nothing.
            Select Case Funkcionet_Perbashketa._gjuha()
                Case "MK"
                    MsgBox("Е-Маил Конфигурацијата е во ред", 64, "Mail Config")
                Case "SQ"
                    MsgBox("Е-mail Konfigurimi është në rregull", 64, "Mail Config")
            End Select

        Catch ex As Exception

            ' Any exception from the license call, connect, login or send ends up here. The full
            ' exception text is shown so the cause is visible to the user.
            Select Case Funkcionet_Perbashketa._gjuha()
                Case "MK"
                    MsgBox("Е-Маил Конфигурацијата НЕ Е во ред" & vbNewLine & ex.ToString, 64, "Mail Config")
                Case "SQ"
                    MsgBox("Е-mail Konfigurimi NUK është në rregull" & vbNewLine & ex.ToString, 64, "Mail Config")
            End Select
        End Try
    End Sub
End Class
