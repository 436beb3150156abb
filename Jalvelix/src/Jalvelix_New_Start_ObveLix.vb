' Acts as the main start window: each ribbon button and each entry in the three side list bars
' opens one module form, most of them modally, and a few switch firm, run an updater or a support
' helper. On load it localizes the menus, reads the background image and start page from
' My.Settings, and then runs the login flow. The login flow checks the database and shows the
' firm, the working year and the user in the status bar and labels. The status bar is shared
' state: panel 1 holds the database name and panel 5 holds the user name or the " >> LOGIN << "
' marker, which the point-of-sale entries read. Option Compare Text makes every string comparison
' in this file case-insensitive, so "MK" matches the "mk" returned by _gjuha.
Option Compare Text
Imports System.IO
Imports MySql.Data.Entity
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System
Imports System.Drawing
Imports System.Text
Imports System.ComponentModel 'Namespace for backgroundworker
Imports System.IO.Path
Imports System.Threading 'Namespace for backgroundworker
Imports System.Threading.Thread
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Data
Imports System.Security.Permissions
Imports DunaComputers.Fiscal.Razvigorec
Imports ini = DunaComputers.Fiscal.Razvigorec.Ini
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.ServiceProcess
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ApplicationServices
Imports Ionic.Zip
Imports System.Management


Public Class Jalvelix_New_Start_ObveLix

    ''' <summary>
    ''' Each handler below creates a new form instance on every click and shows it with ShowDialog,
    ''' so the start window stays blocked until that form closes; handlers that use Show instead
    ''' leave the start window usable.
    ''' </summary>
    Private Sub RadButtonElement76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement76.Click
        Dim Plt_Firma As New Fin_KontenPlan_Sint
        Plt_Firma.ShowDialog()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so a click on RadButtonElement10 does not reach it;
    ''' RadButtonElement10_Click_1 near the end of the class handles that button.
    ''' </summary>
    Private Sub RadButtonElement10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Fin_KontenPlan_Anal As New Fin_KontenPlan_Anal
        Fin_KontenPlan_Anal.ShowDialog()
    End Sub

    Private Sub RadButtonElement77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement77.Click
        Dim Fin_KontenPlan_PerKlas As New Fin_KontenPlan_Klasa
        Fin_KontenPlan_PerKlas.ShowDialog()
    End Sub

    Private Sub RadButtonElement78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement78.Click
        Dim Fin_tip As New Fin_Tip_Nalog
        Fin_tip.ShowDialog()

    End Sub

    Private Sub RadButtonElement44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement44.Click
        Dim Fin_nov_par As New Fin_NewLook_Nov_Par
        Fin_nov_par.ShowDialog()
    End Sub

    Private Sub RadButtonElement45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement45.Click
        Dim Fin_Ispravka_par As New Fin_NewLook_ispravka_par
        Fin_Ispravka_par.ShowDialog()

    End Sub

    Private Sub RadButtonElement49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement49.Click
        Dim Saldo_Konti_Par As New Saldo_NewLook_Konti_par
        Saldo_Konti_Par.ShowDialog()
    End Sub


    Private Sub RadButtonElement54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement54.Click
        Dim Prenos_Salda As New Fin_Preneseni_salda_Stavki
        Prenos_Salda.ShowDialog()
    End Sub

    Private Sub RadButtonElement43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement43.Click
        Dim Fin_Glavna_Kniga As New Fin_Glavna_Kniga
        Fin_Glavna_Kniga.ShowDialog()
    End Sub

    Private Sub RadButtonElement46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement46.Click
        Dim Fin_Nebalansirani_Nalozi As New Fin_NewLook_Nebalansirani_Nalozi_Browse
        Fin_Nebalansirani_Nalozi.ShowDialog()
    End Sub

    Private Sub RadButtonElement51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement51.Click
        Dim Fin_Zaklucen_List As New Fin_Zaklucen_List_par
        Fin_Zaklucen_List.ShowDialog()
    End Sub

    Private Sub RadButtonElement79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement79.Click
        Dim Fin_Firma As New Firma
        Fin_Firma.ShowDialog()
    End Sub

    Private Sub RadButtonElement98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement98.Click
        Dim Fin_Osn_Sredstva As New Fin_Osn_sredstva
        Fin_Osn_Sredstva.ShowDialog()
    End Sub

    Private Sub RadButtonElement99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement99.Click
        Dim fin_amort As New Fin_Osn_Presmetka_amort_Par
        fin_amort.ShowDialog()
    End Sub

    ''' <summary>
    ''' The firm can change in this dialog, so lexodb runs after it closes to refresh whatever the
    ''' start window shows for the firm.
    ''' </summary>
    Private Sub RadButtonElement81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement81.Click
        Dim Promena As New Par_Promena_Firme
        Promena.ShowDialog()
        lexodb()
    End Sub

    Private Sub RadButtonElement83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement83.Click
        ' Opened with Show, not ShowDialog, so the parameter form stays open next to the start
        ' window.
        Dim Program As New Par_Program_Par
        Program.Show()
    End Sub


    Private Sub RadButtonElement50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement50.Click
        Dim Fin_Kartica As New Fin_Kartica_Par
        Fin_Kartica.Show()
    End Sub

    ''' <summary>
    ''' Runs two modal steps in a fixed order: the closing-sheet form first, and the year-transfer
    ''' form only after it closes. The second form opens whatever the first dialog returned.
    ''' </summary>
    Private Sub RadButtonElement55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement55.Click
        Dim Fin_Zaklucen_list As New Fin_Zaklucen_List_par
        Fin_Zaklucen_list.ShowDialog()
        Dim Fin_Prenos_G As New Fin_Prenos_Godina
        Fin_Prenos_G.ShowDialog()


    End Sub

    Private Sub RadButtonElement22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement22.Click
        Dim Devizna As New Vlezni_Devizni_Kal_Browse
        Devizna.ShowDialog()
    End Sub

    Private Sub RadButtonElement74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement74.Click
        Dim Artikli As New Mat_Kat_art
        Artikli.ShowDialog()
    End Sub
    Private Sub RadButtonElement84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement84.Click
        ' The external program is started first and the window closes after it. Closing raises
        ' FormClosing, which saves My.Settings, so the updater starts while the settings are being
        ' written.
        System.Diagnostics.Process.Start(AppStartup + "\DownUpdate.exe")
        Me.Close()
    End Sub

    Private Sub RadButtonElement6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement6.Click
        Dim Kupuvac As New Mat_Kat_Kupuvac
        Kupuvac.ShowDialog()
    End Sub

    Private Sub RadButtonElement80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement80.Click
        Dim OrgEdinica As New Mat_Kat_OrgEdinica
        OrgEdinica.ShowDialog()
    End Sub

    Private Sub RadButtonElement29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement29.Click
        Dim ZalProm As New Mat_Zal_Par
        ZalProm.ShowDialog()
    End Sub

    Private Sub RadButtonElement30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement30.Click

        Dim Kartica As New Mat_Materijalna_Kartica
        Kartica.ShowDialog()
    End Sub

    Private Sub RadButtonElement11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement11.Click
        Dim Prmoet As New MatEX_Trgovska_Kniga_Par
        Prmoet.ShowDialog()

    End Sub


    Private Sub RadButtonElement85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement85.Click
        Dim Beckup As New Par_Beckup
        Beckup.ShowDialog()
    End Sub

    Private Sub RadButtonElement20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement20.Click
        Dim Fakturi As New MatEX_PLT_Browse
        Fakturi.ShowDialog()

    End Sub

    Private Sub RadButtonElement4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement4.Click
        Dim ArtGrupa As New Mat_Kat_ArtGrupa
        ArtGrupa.ShowDialog()
    End Sub

    Private Sub RadButtonElement75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement75.Click
        Dim Da As New Mat_Kat_DDVTarifa
        Da.ShowDialog()
    End Sub

    Private Sub RadButtonElement37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement37.Click
        Dim Izv As New MatEX_Fiscal_Izveshtaj
        Izv.ShowDialog()
    End Sub

    Private Sub RadButtonElement38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement38.Click
        Dim Sv As New MatEX_Fiscal_SluzbenVlezPari
        Sv.ShowDialog()
    End Sub

    Private Sub RadButtonElement41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement41.Click
        Dim Zav As New MatEX_Prod_ZatDnevProm
        Zav.ShowDialog()
    End Sub

    Private Sub RadButtonElement82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement82.Click
        Dim Korisnici As New Par_Korisnici_Browse
        Korisnici.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows the login dialog again. Only a DialogResult of Yes counts as success, and it then
    ''' writes the name of My.Settings.App_user_id into status panel 5; any other result leaves the
    ''' panel as it was.
    ''' </summary>
    Private Sub RadButtonElement88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement88.Click
        Dim Login As New Jalvelix_Start_Login
        Login.ShowDialog()
        If Login.DialogResult = Windows.Forms.DialogResult.Yes Then
            login_Success()
            _Username_Lexo_Shkruj(My.Settings.App_user_id)
        Else
            login_NoSuccess()
        End If
    End Sub

    ''' <summary>
    ''' Unlike RadButtonElement88, this path re-reads the firm labels and checks the backup age, but
    ''' it does not call _Username_Lexo_Shkruj, so status panel 5 keeps its previous text.
    ''' </summary>
    Private Sub RadButtonElement89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement89.Click
        login_NoSuccess()
        Dim Login As New Jalvelix_Start_Login
        Login.ShowDialog()
        If Login.DialogResult = Windows.Forms.DialogResult.Yes Then
            login_Success()
            Shkruaj_Emrin()
            Kontrollo_Beckup()
        Else
            login_NoSuccess()
        End If
    End Sub

    Private Sub RadButtonElement31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement31.Click
        Dim ObveLix_Doloznici As New ObveLix_Doloznici_po_Objekti_Par
        ObveLix_Doloznici.ShowDialog()

    End Sub

    Private Sub RadButtonElement90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement90.Click
        Dim Pomos As New Pomos_Par_Prog
        Pomos.Show()
    End Sub

    Private Sub RadButtonElement36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement36.Click
        Dim Nivelacija As New MatEX_Nivelacija_Browse
        Nivelacija.ShowDialog()
    End Sub

    Private Sub RadButtonElement34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement34.Click
        Dim Popis As New MatEX_Popis_Stavki_Par
        Popis.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks for a password before it opens the turnover parameters in financial mode. The password
    ''' decides the user level, and that level decides whether the method combo is locked.
    ''' </summary>
    Private Sub RadButtonElement32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement32.Click
        Dim Login As String
        Login = ""
        Dim Par_Login As New Par_Input_Custom
        Dim Balkoni, Hyrja As String
        Balkoni = ""
        Hyrja = ""
        ' The prompt captions depend on the language code. For a code other than mk or sq both
        ' captions stay empty, but the dialog still opens.
        Dim Lgj = _gjuha()
        Select Case Lgj
            Case Is = "mk"
                Balkoni = "Логин"
                Hyrja = "Внесете потребна лозинка"
            Case Is = "sq"
                Balkoni = "Login"
                Hyrja = "Vendosni passwordin"
        End Select
        Par_Login.txt_Pass.PasswordChar = "*"
        ' The Login variable is handed to the input dialog, and afterwards that same variable is
        ' what Admin_logini looks up. Anything but Cancel goes on to the level check.
        Dim Login_Lex As DialogResult = Par_Login.ShowDialog(Balkoni, Hyrja, "", Login, False)
        If Login_Lex <> DialogResult.Cancel Then
            ' Admin_logini returns 0 when no user matches, so an unknown password also falls into
            ' the restricted branch. For example, level 3 or 0 locks the combo to "G", while level
            ' 7 leaves it free.
            Dim Level = Admin_logini(Login)
            If Level <= 6 Then
                Dim Promet_ As New MatEX_Promet_Par
                Promet_.Par_LlojForme = "FIN"
                ' At level 6 or below the method combo is forced to "G", disabled and skipped by
                ' Tab, so these users can only run that one method.
                Promet_.cmb_Nacin.Value = "G"
                Promet_.cmb_Nacin.TabStop = False
                Promet_.cmb_Nacin.Enabled = False
                Promet_.ShowDialog()
            Else

                Dim Promet_ As New MatEX_Promet_Par
                Promet_.Par_LlojForme = "FIN"
                Promet_.ShowDialog()
            End If
        End If
    End Sub

    Private Sub RadButtonElement39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement39.Click
        Dim Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
        ' The same report form serves two reports. Par_llojforme selects between "Skraten" and
        ' "Detalen", and it is set before ShowDialog so the form has it when it loads.
        Izveshtaj.Par_llojforme = "Skraten"
        Izveshtaj.ShowDialog()
    End Sub

    Private Sub RadButtonElement40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement40.Click
        Dim Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
        Izveshtaj.Par_llojforme = "Detalen"
        Izveshtaj.ShowDialog()
    End Sub

    Private Sub RadButtonElement33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement33.Click
    End Sub

    Private Sub RadButtonElement91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement91.Click
        ' Starts the remote-support helper; see teamviewer.
        teamviewer()
    End Sub

    Private Sub RadButtonElement92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement92.Click
        Dim Pomos As New Pomos_Avtor
        Pomos.ShowDialog()
    End Sub

    Private Sub RadButtonElement93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement93.Click
        Dim Pomos As New Pomos_Pravna_Regulativa
        Pomos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Persists every change to My.Settings made during the session, for example the connection
    ''' string rebuilt in kontrollo_selected_subject. It then closes the splash form's default
    ''' instance.
    ''' </summary>
    Private Sub Jalvelix_New_Start_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        Jalvelix_SplashScreen.Close()
    End Sub

    Private Sub Jalvelix_New_Start_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Order matters here: the menu captions are localized and the status bar filled before
    ''' Proc_Loginit runs, because the login flow reads and overwrites status panels 1 and 5.
    ''' </summary>
    Private Sub Jalvelix_New_Start_ObveLix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _GjuhaMenuMajt()


        ' Status panel 1 starts as the configured database name. kontrollo_selected_subject later
        ' checks whether this text equals "NoFirm".
        UltraStatusBar1.Panels(1).Text = My.Settings.Prg_Database
        ' An empty background setting skips the image. A path that cannot be loaded as an image is
        ' ignored by the empty Catch, so the default picture stays.
        If My.Settings.App_Beckground = Nothing Then
        Else
            Try
                UltraPictureBox1.Image = Image.FromFile(My.Settings.App_Beckground)
            Catch ex As Exception

            End Try
        End If

        web_Browser_Url()

        Proc_Loginit()
    End Sub

    ''' <summary>
    ''' Picks the start page for the embedded browser from the program kind. DIC, DICX and KNIGMAT
    ''' share one page, KON and KONX share another, and PLTB and OBVELIX share a third. MAK, ALL and
    ''' any unlisted kind leave the current URL untouched; because of Option Compare Text, "obvelix"
    ''' also matches "OBVELIX".
    ''' </summary>
    Sub web_Browser_Url()
        Select Case My.Settings.Prg_llojProgrami
            Case "DIC"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/DIC/index.html", UriKind.Absolute)
            Case "DICX"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/DIC/index.html", UriKind.Absolute)
            Case "MAK"
            Case "ALL"
            Case "RES"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/RES/index.html", UriKind.Absolute)
            Case "KNIG"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/KNIG/index.html", UriKind.Absolute)
            Case "KON"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/KON/index.html", UriKind.Absolute)
            Case "KONX"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/KON/index.html", UriKind.Absolute)
            Case "KNIGMAT"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/DIC/index.html", UriKind.Absolute)
            Case "PLTB"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/BUCET/index.html", UriKind.Absolute)
            Case "OBVELIX"
                WebBrowser1.Url = New Uri("http://www.vendor.example/jalvelix/BUCET/index.html", UriKind.Absolute)
        End Select
    End Sub

    ''' <summary>
    ''' Copies the logo blob of the firm row with ID 1 into DestFilePath, overwriting any file of
    ''' that name. Every failure, whether a missing row, a null blob, or a bad path or connection,
    ''' is swallowed, and no file or only a partial one is left.
    ''' </summary>
    Private Sub SqlBlob2File(ByVal DestFilePath As String)
        Try

            Dim Img() As Byte
            Dim intStartPos As Integer = 0
            Dim objConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim objCmd As New MySqlCommand("SELECT firma.Firma_Logo FROM firma WHERE firma.Firma_ID = 1", objConn)
            Dim objDR As MySqlDataReader
            objConn.Open()
            objDR = objCmd.ExecuteReader
            objDR.Read()
            ' Calling GetBytes with a Nothing buffer returns only the total blob length. The array
            ' is sized to length minus one because VB bounds are inclusive: a 2048-byte logo gives
            ' ReDim Img(2047), which has 2048 elements.
            ReDim Img(objDR.GetBytes(intStartPos, 0, Nothing, 0, Integer.MaxValue) - 1)
            ' The second GetBytes call copies the whole blob from offset 0 into the array that has
            ' just been sized.
            objDR.GetBytes(intStartPos, 0, Img, 0, Img.Length)
            objDR.Close()
            objConn.Close()
            Dim fs As New FileStream(DestFilePath, FileMode.Create, FileAccess.Write)
            fs.Write(Img, 0, Img.Length)
            fs.Close()
        Catch xEr As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs once at startup. When Prg_Login is "DA" (any case) the login dialog decides everything;
    ''' otherwise the user is treated as logged in and the database connection decides the path.
    ''' </summary>
    Sub Proc_Loginit()
        login_NoSuccess()
        If My.Settings.Prg_Login = "DA" Then
            Dim Login As New Jalvelix_Start_Login
            Login.ShowDialog()
            ' Only DialogResult.Yes continues. The order is fixed: the connection string and
            ' working year are fixed first, then the labels, the user name and the backup
            ' reminder.
            If Login.DialogResult = Windows.Forms.DialogResult.Yes Then
                login_Success()
                kontrollo_selected_subject()
                Shkruaj_Emrin()
                _Username_Lexo_Shkruj(My.Settings.App_user_id)
                Kontrollo_Beckup()
            Else
                login_NoSuccess()
            End If
        Else
            login_Success()
            ' Connect tests the DBConnStr already stored in settings, before
            ' kontrollo_selected_subject rebuilds it from server, user, password and database.
            ' When it cannot connect, the firm-change dialog opens so a different firm can be
            ' chosen.
            If Connect() = False Then
                Dim Par_Promena_Frime As New Par_Promena_Firme
                Par_Promena_Frime.ShowDialog()
                ' Lloj_Programi also runs inside login_Success, so on both branches it runs twice.
                Lloj_Programi()

            Else
                kontrollo_selected_subject()
                Shkruaj_Emrin()
                _Username_Lexo_Shkruj(My.Settings.App_user_id)
                Kontrollo_Beckup()

                Lloj_Programi()
            End If


        End If
    End Sub



    ''' <summary>
    ''' Looks up the first and last name for userid with a parameterized query and writes them into
    ''' status panel 5. If no row matches, the panel gets the exact " &gt;&gt; LOGIN &lt;&lt; "
    ''' marker, which the point-of-sale entries test character for character, spaces included.
    ''' </summary>
    Sub _Username_Lexo_Shkruj(ByVal userid As Integer)
        Dim cnn As New MySqlConnection
        Try
            Dim SQL As MySqlDataAdapter
            Dim dt As New DataTable
            cnn.ConnectionString = My.Settings.DBConnStr
            cnn.Open()
            Dim str As String = "SELECT prg_user.User_Emri, prg_user.User_Mbiemri FROM prg_user WHERE prg_user.User_ID = @userid"
            SQL = New MySqlDataAdapter(str, cnn)
            SQL.SelectCommand.Parameters.AddWithValue("@userid", userid)
            SQL.Fill(dt)
            cnn.Close()
            If dt.Rows.Count = 0 Then
                UltraStatusBar1.Panels(5).Text = " >> LOGIN << "
            Else
                ' Both name columns go through NotNull with an empty default, and a single space
                ' joins them.
                UltraStatusBar1.Panels(5).Text = NotNull(dt.Rows(0).Item(0), "") & " " & NotNull(dt.Rows(0).Item(1), "")

            End If
            cnn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            cnn.Close()
        End Try
    End Sub

    Sub login_NoSuccess()
    End Sub

    ''' <summary>
    ''' The login-success hook only runs Lloj_Programi.
    ''' </summary>
    Sub login_Success()

        Lloj_Programi()
    End Sub

    ''' <summary>
    ''' Rebuilds DBConnStr from the separate server, user, password and database settings, so every
    ''' later query uses the firm chosen in those settings.
    ''' </summary>
    Sub kontrollo_selected_subject()
        Dim ConnSTR As String
        Try
            ConnSTR = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";Persist Security Info=True;database=" & My.Settings.Prg_Database

            My.Settings.DBConnStr = ConnSTR
        Catch ex As Exception
        End Try
        Try

            ' Runs only while status panel 1 shows "NoFirm", which happens when the configured
            ' database setting is literally that text. It then cuts the working-year setting to
            ' its first four characters, for example "ABCD12" becomes "ABCD", and shows the
            ' database name.
            If UltraStatusBar1.Panels(1).Text = "NoFirm" Then
                Dim Stringover As String
                Stringover = My.Settings.Prg_Rabotna_Godina
                Dim SubString As String
                ' Substring(0, 4) throws on a value shorter than four characters. The empty Catch
                ' then leaves both the setting and panel 1 as they were.
                SubString = Stringover.Substring(0, 4)
                My.Settings.Prg_Rabotna_Godina = SubString

                UltraStatusBar1.Panels(1).Text = My.Settings.Prg_Database
            End If

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Fills the firm name, firm-type and working-year labels from settings, then calls lexodb. The
    ''' type code O, F or S is mapped to a caption in the current language; any other code, or
    ''' another language, leaves lbl_Tip with its previous text.
    ''' </summary>
    Sub Shkruaj_Emrin()
        lbl_emri.Text = My.Settings.Firma_Emri
        Dim Gjuha = _gjuha()
        Select Case Gjuha
            Case Is = "mk"
                Dim Tipi = My.Settings.Firma_Tip
                If Tipi = "O" Then
                    lbl_Tip.Text = "Невладина Организавија"
                ElseIf Tipi = "F" Then
                    lbl_Tip.Text = "Фирма - ДООЕЛ"
                ElseIf Tipi = "S" Then
                    lbl_Tip.Text = "ТП - СТД"
                End If
            Case Is = "sq"
                Dim Tipi = My.Settings.Firma_Tip
                If Tipi = "O" Then
                    lbl_Tip.Text = "Organizatë Joqeveritare"
                ElseIf Tipi = "F" Then
                    lbl_Tip.Text = "Ndërmarje - SHPK"
                ElseIf Tipi = "S" Then
                    lbl_Tip.Text = "TP-Tregtar Privat - STD"
                End If
        End Select
        lbl_viti.Text = My.Settings.Prg_Rabotna_Godina
        lexodb()
    End Sub

    ''' <summary>
    ''' Returns True only if a connection with the stored DBConnStr opens; the connection is closed
    ''' again at once. Only MySqlException is caught, so any other exception type reaches the
    ''' caller.
    ''' </summary>
    Function Connect() As Boolean
        Dim Flag As Boolean = False
        Dim myConnection As New MySqlConnection
        myConnection.ConnectionString = My.Settings.DBConnStr
        Try
            myConnection.Open()
            Flag = True
            myConnection.Close()
        Catch myerror As MySqlException
        End Try
        Return Flag
    End Function



    ''' <summary>
    ''' Counts whole days from the last recorded backup date to today with DateDiff("d"). The
    ''' reminder and the backup form appear only above 15: a gap of 16 days triggers them, 15 does
    ''' not.
    ''' </summary>
    Sub Kontrollo_Beckup()
        Dim Aktualna As Date
        Dim Datediference As Integer
        Aktualna = Date.Today
        Datediference = DateDiff("d", My.Settings.Prg_BeckupData, Aktualna)
        If Datediference > 15 Then
            Dim Gjuha = _gjuha()
            Select Case Gjuha
                Case Is = "mk"
                    ' The warning shows only for mk or sq, but the backup form below opens for any
                    ' language once the limit is passed.
                    MsgBox("Снимање на податоци не сте направиле повеќе од 15 дена, ве молиме направете Снимање на податоците. " & vbCrLf & "ЗА ВАШЕ ДОБРО" & vbCrLf & vbCrLf & "Програмата ќе ве однесе во модулот за BECKUP", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                Case Is = "sq"
                    MsgBox("Inçizim ( Beckup ) nuk është kryer 15 ditët e fundit, ju lutemi kryeni Beckup të të Dhënave" & vbCrLf & "PËR TË MIRËN TUAJ !!!" & vbCrLf & vbCrLf & "Programi do të ju dërgoj në modulin e Beckup-it", MsgBoxStyle.Critical, "KUJDES  !!!!")
            End Select
            Dim Beckup As New Par_Beckup
            Beckup.ShowDialog()
        End If
    End Sub

    Sub Lloj_Programi()

        loj_Niveli()

    End Sub

    ''' <summary>
    ''' InitializeComponent has to run first, because every handler and _GjuhaMenuMajt index into
    ''' controls that it creates.
    ''' </summary>
    Public Sub New()

        InitializeComponent()
    End Sub

    Sub loj_Niveli()
        Select Case My.Settings.Prg_Nivo
        Case 1

        End Select

    End Sub

    ''' <summary>
    ''' Launches the helper executable from the dll subfolder of AppStartup in a normal window. If
    ''' the file is missing, Start throws out of the click handler that called it, because nothing
    ''' here catches the exception.
    ''' </summary>
    Sub teamviewer()
        Dim _teamviewer As New Process
        With _teamviewer.StartInfo
            .FileName = AppStartup & "\dll\TeamViewerQS.exe"
            .WindowStyle = ProcessWindowStyle.Normal
        End With
        _teamviewer.Start()

    End Sub

    ''' <summary>
    ''' The item Key string picks the form to open. This bar has no user-level checks, unlike LBMat
    ''' and LBRest. Keys with no branch do nothing.
    ''' </summary>
    Private Sub UltraListBar2_ItemSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinListBar.ItemEventArgs) Handles UltraListBar2.ItemSelected
        Dim Par As String = e.Item.Key
        If Par = "99" Then
            Dim Par_Fp As New Par_Promena_Firme
            Par_Fp.ShowDialog()
        ElseIf Par = "11" Then
            ' Calculation is opened modelessly with Show, so several calculation windows can be
            ' open together.
            Dim Kalkulacija As New Mat_Kalkulacija
            Kalkulacija.Show()
        ElseIf Par = "12" Then
            Dim P_Devizna As New Vlezni_Devizni_Kal_Browse
            P_Devizna.ShowDialog()
        ElseIf Par = "13" Then
            Dim V_P_E As New Mat_Vlezni_Priemnici_Browse
            V_P_E.ShowDialog()
        ElseIf Par = "14" Then
            Dim V_T As New Mat_Vlezni_Trosoci_Browse
            V_T.ShowDialog()
        ElseIf Par = "15" Then
            Dim Izlezen As New MatEX_Prodazba_Izlezni_Fakturi_Browse
            Izlezen.ShowDialog()
        ElseIf Par = "21" Then
            Dim FinNew_ As New Fin_NewLook_Nov_Par
            FinNew_.ShowDialog()
        ElseIf Par = "22" Then
            Dim FinNew_ As New Fin_NewLook_ispravka_par
            FinNew_.ShowDialog()
        ElseIf Par = "23" Then
            Dim FinNew_ As New Saldo_NewLook_Konti_par
            FinNew_.ShowDialog()
        ElseIf Par = "24" Then
            Dim FinNew_ As New Fin_Zaklucen_List_par
            FinNew_.ShowDialog()
        ElseIf Par = "31" Then
            Dim Pltt As New Plt_Pod_Mesec_Par
            Pltt.ShowDialog()
        ElseIf Par = "32" Then
            Dim Pltt As New plt_Presmetka_Par
            Pltt.ShowDialog()
        ElseIf Par = "33" Then
            Dim Pltt As New plt_Vraboteni
            Pltt.ShowDialog()
        ElseIf Par = "34" Then
            Dim Pltt As New Plt_Firma
            Pltt.ShowDialog()
        ElseIf Par = "41" Then
            Dim Fin_Firma As New Firma
            Fin_Firma.ShowDialog()
        ElseIf Par = "43" Then
            ' Same sequence as RadButtonElement84: start the updater, then close the window, which
            ' saves settings in FormClosing.
            System.Diagnostics.Process.Start(AppStartup + "\DownUpdate.exe")
            Me.Close()
        ElseIf Par = "44" Then
            teamviewer()

        End If
    End Sub

    ''' <summary>
    ''' Menu for the material module, dispatched by Key. Users with Prg_Nivo 1, 2 or 3 are silently
    ''' refused keys 12, 16, 22, 24, 25, 41, 99 and 43: the click does nothing and shows no message.
    ''' </summary>
    Private Sub LBMat_ItemSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinListBar.ItemEventArgs) Handles LBMat.ItemSelected
        Dim Par As String = e.Item.Key
        If Par = "11" Then
            ' Key 11 opens the point of sale. For program kind RES nothing happens. When panel 5
            ' still shows the " >> LOGIN << " marker, a language-specific message asks the user to
            ' log in. Otherwise the sale form opens modally.
            If My.Settings.Prg_llojProgrami = "RES" Then
            ElseIf My.Settings.Prg_llojProgrami = "RES" Then
            ElseIf UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
                Dim Lgj = _gjuha()
                ' Option Compare Text makes "MK" and "SQ" match the lower-case codes from _gjuha;
                ' for any other language no message appears and nothing opens.
                If Lgj = "MK" Then
                    MsgBox("Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка", vbCritical, "ВНИМАНИЕ !!!")
                ElseIf Lgj = "SQ" Then
                    MsgBox("Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës", vbCritical, "KUJDES !!!")
                End If

            Else
                Dim Pos_Shitja As New Pos_Shitje
                Pos_Shitja.ShowDialog()
            End If
        ElseIf Par = "12" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else


                Dim Fakturi As New MatEX_PLT_Browse
                Fakturi.ShowDialog()
            End If
        ElseIf Par = "13" Then
            Dim Fakturi As New MatEX_Prodazba_Izlezni_Fakturi_Browse
            Fakturi.ShowDialog()
        ElseIf Par = "14" Then
            Dim Fakturi As New MatEX_Prodazba_ProFaktura_Browse
            Fakturi.ShowDialog()
        ElseIf Par = "15" Then

            Dim Fakturi As New MatEX_PLT_Browse
            ' Opens the same browse form as key 12, but with the document type preset to the same
            ' code as RadButtonElement113, and with no level check.
            Fakturi.Par_TipDok = "663201"
            Fakturi.ShowDialog()
        ElseIf Par = "16" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else


                Dim Devizni_Fakturi As New Vlezni_Devizni_Kal_Browse
                Devizni_Fakturi.ShowDialog()


            End If
        ElseIf Par = "21" Then
            Dim Prmoet As New Mat_Trgovska_Kniga_Par
            Prmoet.ShowDialog()
        ElseIf Par = "22" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else
                Dim ZalProm As New Mat_Zal_Par
                ZalProm.ShowDialog()
            End If
        ElseIf Par = "23" Then
            Dim Zavrsuvanje As New MatEX_Izves_DnevenPromet
            Zavrsuvanje.ShowDialog()
        ElseIf Par = "24" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else
                Dim RadButtonElement30_Click As New Mat_Materijalna_Kartica
                RadButtonElement30_Click.ShowDialog()
            End If

        ElseIf Par = "25" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else
                Dim Promet_ As New MatEX_Promet_Par
                Promet_.ShowDialog()
            End If
        ElseIf Par = "31" Then
            Dim Izv As New MatEX_Fiscal_Izveshtaj
            Izv.ShowDialog()
        ElseIf Par = "32" Then
            Dim Sv As New MatEX_Fiscal_SluzbenVlezPari
            Sv.ShowDialog()
        ElseIf Par = "33" Then
            Dim Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
            Izveshtaj.Par_llojforme = "Skraten"
            Izveshtaj.ShowDialog()
        ElseIf Par = "34" Then
            Dim Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
            Izveshtaj.Par_llojforme = "Detalen"
            Izveshtaj.ShowDialog()
        ElseIf Par = "35" Then
            Dim Zav As New MatEX_Prod_ZatDnevProm
            Zav.ShowDialog()
        ElseIf Par = "41" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else
                Dim Fin_Firma As New Firma
                Fin_Firma.ShowDialog()
            End If
        ElseIf Par = "99" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else

                Dim Par_Fp As New Par_Promena_Firme
                Par_Fp.ShowDialog()
            End If
        ElseIf Par = "43" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else
                System.Diagnostics.Process.Start(AppStartup + "\DownUpdate.exe")
                Me.Close()
            End If
        ElseIf Par = "44" Then
            teamviewer()
        End If


    End Sub



    ''' <summary>
    ''' Returns the User_Level of the first user whose stored password equals passwordi, or 0 when
    ''' none matches. A database error shows the full exception text, leaves dt empty and so also
    ''' yields 0.
    ''' </summary>
    Function Admin_logini(ByVal passwordi As String) As Byte
        Dim Sqlss As String
        Sqlss = " SELECT prg_user.User_Level FROM prg_user WHERE prg_user.User_Pass = @passwordi;"
        Dim dt As New DataTable
        Dim myConn As New MySqlConnection(My.Settings.DBConnStr)
        Try
            myConn.Open()
            Dim cmd As New MySqlCommand
            dt.Clear()
            Dim Da As New MySqlDataAdapter(Sqlss, myConn)
            Da.SelectCommand.Parameters.AddWithValue("@passwordi", passwordi)
            Da.Fill(dt)
            myConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            myConn.Close()
        End Try

        If dt.Rows.Count = 0 Then
            Return 0
        Else
            ' The level column is converted implicitly to Byte, so a stored level outside 0 to
            ' 255, or one that is not numeric, throws here, outside the Try.
            Return dt.Rows(0).Item(0)
        End If
    End Function

    Private Sub RadButtonElement113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement113.Click
        Dim Fakturi As New MatEX_PLT_Browse
        Fakturi.Par_TipDok = "663201"
        Fakturi.ShowDialog()

    End Sub

    Private Sub RadButtonElement116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement116.Click
        Dim Par_Promena As New Par_Promena_Konto
        Par_Promena.ShowDialog()
    End Sub

    Private Sub RadButtonElement111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement111.Click
        Dim Fakturi As New MatEX_Prodazba_Izlezni_Fakturi_Browse
        Fakturi.ShowDialog()
    End Sub

    Private Sub RadButtonElement110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement110.Click
        Dim Fakturi As New MatEX_Prodazba_ProFaktura_Browse
        Fakturi.ShowDialog()
    End Sub

    Private Sub RadButtonElement115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement115.Click
        Dim Con As New Par_Konverzija_Konto
        Con.Show()
    End Sub

    ''' <summary>
    ''' Same point-of-sale gate as LBMat key 11: nothing for RES, a login prompt while panel 5 shows
    ''' the marker, otherwise the sale form.
    ''' </summary>
    Private Sub RadButtonElement109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement109.Click
        If My.Settings.Prg_llojProgrami = "RES" Then
        Else

            If UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then

                Dim Lgj = _gjuha()
                If Lgj = "MK" Then
                    MsgBox("Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка", vbCritical, "ВНИМАНИЕ !!!")
                ElseIf Lgj = "SQ" Then
                    MsgBox("Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës", vbCritical, "KUJDES !!!")
                End If


            Else
                Dim Pos_Shitja As New Pos_Shitje
                Pos_Shitja.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Restaurant menu, which offers only the fiscal and parameter entries. The fiscal keys 31 to
    ''' 35 open the same forms as in LBMat, and keys 99 and 43 are refused for levels 1 to 3, as
    ''' they are there.
    ''' </summary>
    Private Sub LBRest_ItemSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinListBar.ItemEventArgs) Handles LBRest.ItemSelected
        Dim Par As String = e.Item.Key
        If Par = "31" Then
            Dim Izv As New MatEX_Fiscal_Izveshtaj
            Izv.ShowDialog()
        ElseIf Par = "32" Then
            Dim Sv As New MatEX_Fiscal_SluzbenVlezPari
            Sv.ShowDialog()
        ElseIf Par = "33" Then
            Dim Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
            Izveshtaj.Par_llojforme = "Skraten"
            Izveshtaj.ShowDialog()
        ElseIf Par = "34" Then
            Dim Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
            Izveshtaj.Par_llojforme = "Detalen"
            Izveshtaj.ShowDialog()
        ElseIf Par = "35" Then
            Dim Zav As New MatEX_Prod_ZatDnevProm
            Zav.ShowDialog()
        ElseIf Par = "41" Then
            Dim Fin_Firma As New Firma
            Fin_Firma.ShowDialog()
        ElseIf Par = "99" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else

                Dim Par_Fp As New Par_Promena_Firme
                Par_Fp.ShowDialog()
            End If
        ElseIf Par = "43" Then
            If My.Settings.Prg_Nivo = 1 Or My.Settings.Prg_Nivo = 2 Or My.Settings.Prg_Nivo = 3 Then
            Else
                System.Diagnostics.Process.Start(AppStartup + "\DownUpdate.exe")
                Me.Close()
            End If
        ElseIf Par = "44" Then
            teamviewer()
        End If
    End Sub

    Private Sub RadButtonElement52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement52.Click
        Dim Fin_Bilans As New Fin_Bilans_form
        Fin_Bilans.Show()
    End Sub

    Private Sub RadButtonElement114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement114.Click
        Dim Fakturi As New MatEX_Prodazba_ProFaktura_Browse
        Fakturi.ShowDialog()
    End Sub



    Private Sub RadButtonElement119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement119.Click
        Dim Llogaria As New Par_Llogaria_Forma
        Llogaria.ShowDialog()
    End Sub

    Private Sub RadButtonElement121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement121.Click
        Dim Objekt As New Mat_Kat_Objekt
        Objekt.ShowDialog()
    End Sub


    ''' <summary>
    ''' Writes localized captions into the three list bars by fixed group and item index. The
    ''' indices must match the designer's item layout, which the Key values in the ItemSelected
    ''' handlers also rely on; a missing group or item throws at load.
    ''' </summary>
    Sub _GjuhaMenuMajt()
        Dim Gjuha = _gjuha()
        Select Case Gjuha
            Case Is = "mk"
                LBMat.Groups(0).Text = "Материјално"
                LBMat.Groups(0).Items(0).Text = "К А С А"
                LBMat.Groups(0).Items(1).Text = "ПЛТ Калкулации"
                LBMat.Groups(0).Items(2).Text = "Фактура"
                LBMat.Groups(0).Items(3).Text = "Испратница"
                LBMat.Groups(0).Items(4).Text = "Повратница"
                LBMat.Groups(0).Items(5).Text = "Девизна Калкулација"
                LBMat.Groups(1).Text = "Рапорти"
                LBMat.Groups(1).Items(0).Text = "Трговска Книга ЕТ"
                LBMat.Groups(1).Items(1).Text = "Залиха"
                LBMat.Groups(1).Items(2).Text = "Дневен Промет"
                LBMat.Groups(1).Items(3).Text = "Материјална Картица"
                LBMat.Groups(1).Items(4).Text = "Промет"
                LBMat.Groups(2).Text = "Фискална"
                LBMat.Groups(2).Items(0).Text = "Дневен Извештај"
                LBMat.Groups(2).Items(1).Text = "Службен Внес на пари"
                LBMat.Groups(2).Items(2).Text = "Краток Извештај од Фискална"
                LBMat.Groups(2).Items(3).Text = "Детален Извештај од Фискална"
                LBMat.Groups(2).Items(4).Text = "Затварање на Дневен Промет"
                LBMat.Groups(3).Text = "Параметри"
                LBMat.Groups(3).Items(0).Text = "Податоци на Фирма"
                LBMat.Groups(3).Items(1).Text = "Промена на Фирма"
                LBMat.Groups(3).Items(2).Text = "Update"
                LBMat.Groups(3).Items(3).Text = "Teamviewer"
                LBRest.Groups(0).Text = "Фискална"
                LBRest.Groups(0).Items(0).Text = "Дневен Извештај"
                LBRest.Groups(0).Items(1).Text = "Службен Внес на пари"
                LBRest.Groups(0).Items(2).Text = "Краток Извештај од Фискална"
                LBRest.Groups(0).Items(3).Text = "Детален Извештај од Фискална"
                LBRest.Groups(0).Items(4).Text = "Затварање на Дневен Промет"
                LBRest.Groups(1).Text = "Параметри"
                LBRest.Groups(1).Items(0).Text = "Податоци на Фирма"
                LBRest.Groups(1).Items(1).Text = "Промена на Фирма"
                LBRest.Groups(1).Items(2).Text = "Update"
                LBRest.Groups(1).Items(3).Text = "Teamviewer"


                ' The mk and sq branches give UltraListBar2 the same captions, so this bar reads
                ' alike in both languages.
                UltraListBar2.Groups(0).Text = "МАТЕРИЈАЛНО"
                UltraListBar2.Groups(0).Items(0).Text = "ПЛТ - Калкулации"
                UltraListBar2.Groups(0).Items(1).Text = "Девизни Калкулации"
                UltraListBar2.Groups(0).Items(2).Text = "Приемници"
                UltraListBar2.Groups(0).Items(3).Text = "Влезни Трошоци"
                UltraListBar2.Groups(0).Items(4).Text = "Излезни Фактури"
                UltraListBar2.Groups(0).Items(5).Text = "Промена на Субјект"
                UltraListBar2.Groups(1).Text = "ФИНАНСИСКО"
                UltraListBar2.Groups(1).Items(0).Text = "Нов Налог"
                UltraListBar2.Groups(1).Items(1).Text = "Исправка на налог"
                UltraListBar2.Groups(1).Items(2).Text = "Салдо Конто"
                UltraListBar2.Groups(1).Items(3).Text = "Заклучен лист"
                UltraListBar2.Groups(1).Items(4).Text = "Промена на Субјект"
                UltraListBar2.Groups(2).Text = "ПЛАТА"
                UltraListBar2.Groups(2).Items(0).Text = "Податоци за Месец"
                UltraListBar2.Groups(2).Items(1).Text = "Пресметка на Плата"
                UltraListBar2.Groups(2).Items(2).Text = "Вработени"
                UltraListBar2.Groups(2).Items(3).Text = "Субјекти"
                UltraListBar2.Groups(2).Items(4).Text = "Промена на Субјект"
                UltraListBar2.Groups(3).Text = "ПАРАМЕТРИ"
                UltraListBar2.Groups(3).Items(0).Text = "Податоци за Субјектот"
                UltraListBar2.Groups(3).Items(1).Text = "Промена на Субјект"
                UltraListBar2.Groups(3).Items(2).Text = "Update"
                UltraListBar2.Groups(3).Items(3).Text = "Teamviewer"
            ' Albanian captions for LBMat and LBRest, laid out at the same positions as the
            ' Macedonian branch.
            Case Is = "sq"
                LBMat.Groups(0).Text = "Evidenca Materiale"
                LBMat.Groups(0).Items(0).Text = "A R K A"
                LBMat.Groups(0).Items(1).Text = "Kalkulimet hyrëse"
                LBMat.Groups(0).Items(2).Text = "Fatura"
                LBMat.Groups(0).Items(3).Text = "Fletdërgesë"
                LBMat.Groups(0).Items(4).Text = "Kthim Malli"
                LBMat.Groups(0).Items(5).Text = "Kalkulim Devizor"
                LBMat.Groups(1).Text = "Raporte"
                LBMat.Groups(1).Items(0).Text = "Libri Tregtar"
                LBMat.Groups(1).Items(1).Text = "Rezervat"
                LBMat.Groups(1).Items(2).Text = "Qarkullimi ditor"
                LBMat.Groups(1).Items(3).Text = "Kartela materiale"
                LBMat.Groups(1).Items(4).Text = "Qarkullimi"
                LBMat.Groups(2).Text = "Aparati Fiskal"
                LBMat.Groups(2).Items(0).Text = "Raport Ditor"
                LBMat.Groups(2).Items(1).Text = "Vendosja e parave zyrtare"
                LBMat.Groups(2).Items(2).Text = "Raport i shkurtër fiskal"
                LBMat.Groups(2).Items(3).Text = "Raport detal fiskal"
                LBMat.Groups(2).Items(4).Text = "Mbyllja e qarkullimit ditor"
                LBMat.Groups(3).Text = "Parametrat"
                LBMat.Groups(3).Items(0).Text = "Të dhënat për ndërmarjen"
                LBMat.Groups(3).Items(1).Text = "Ndrimi i ndërmarjes"
                LBMat.Groups(3).Items(2).Text = "Update"
                LBMat.Groups(3).Items(3).Text = "Teamviewer"
                LBRest.Groups(0).Text = "Aparati Fiskal"
                LBRest.Groups(0).Items(0).Text = "Raport Ditor"
                LBRest.Groups(0).Items(1).Text = "Vendosja e parave zyrtare"
                LBRest.Groups(0).Items(2).Text = "Raport i shkurtër fiskal"
                LBRest.Groups(0).Items(3).Text = "Raport detal fiskal"
                LBRest.Groups(0).Items(4).Text = "Mbyllja e qarkullimit ditor"
                LBRest.Groups(1).Text = "Parametrat"
                LBRest.Groups(1).Items(0).Text = "Të dhënat për ndërmarjen"
                LBRest.Groups(1).Items(1).Text = "Ndrimi i ndërmarjes"
                LBRest.Groups(1).Items(2).Text = "Update"
                LBRest.Groups(1).Items(3).Text = "Teamviewer"

                UltraListBar2.Groups(0).Text = "МАТЕРИЈАЛНО"
                UltraListBar2.Groups(0).Items(0).Text = "ПЛТ - Калкулации"
                UltraListBar2.Groups(0).Items(1).Text = "Девизни Калкулации"
                UltraListBar2.Groups(0).Items(2).Text = "Приемници"
                UltraListBar2.Groups(0).Items(3).Text = "Влезни Трошоци"
                UltraListBar2.Groups(0).Items(4).Text = "Излезни Фактури"
                UltraListBar2.Groups(0).Items(5).Text = "Промена на Субјект"
                UltraListBar2.Groups(1).Text = "ФИНАНСИСКО"
                UltraListBar2.Groups(1).Items(0).Text = "Нов Налог"
                UltraListBar2.Groups(1).Items(1).Text = "Исправка на налог"
                UltraListBar2.Groups(1).Items(2).Text = "Салдо Конто"
                UltraListBar2.Groups(1).Items(3).Text = "Заклучен лист"
                UltraListBar2.Groups(1).Items(4).Text = "Промена на Субјект"
                UltraListBar2.Groups(2).Text = "ПЛАТА"
                UltraListBar2.Groups(2).Items(0).Text = "Податоци за Месец"
                UltraListBar2.Groups(2).Items(1).Text = "Пресметка на Плата"
                UltraListBar2.Groups(2).Items(2).Text = "Вработени"
                UltraListBar2.Groups(2).Items(3).Text = "Субјекти"
                UltraListBar2.Groups(2).Items(4).Text = "Промена на Субјект"
                UltraListBar2.Groups(3).Text = "ПАРАМЕТРИ"
                UltraListBar2.Groups(3).Items(0).Text = "Податоци за Субјектот"
                UltraListBar2.Groups(3).Items(1).Text = "Промена на Субјект"
                UltraListBar2.Groups(3).Items(2).Text = "Update"
                UltraListBar2.Groups(3).Items(3).Text = "Teamviewer"
        End Select
    End Sub


    ''' <summary>
    ''' Opens the turnover form in material mode with the method combo and its label hidden, so,
    ''' unlike the financial path in RadButtonElement32, no password or level check applies.
    ''' </summary>
    Private Sub RadButtonElement124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement124.Click
        Dim Promet_ As New MatEX_Promet_Par
        Promet_.Par_LlojForme = "МАТ"
        Promet_.cmb_Nacin.TabStop = False
        Promet_.cmb_Nacin.Visible = False
        Promet_.UltraLabel2.Visible = False
        Promet_.ShowDialog()
    End Sub

    Private Sub RadButtonElement112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement112.Click
        Dim Fakturi As New MatEX_Izlezna_Popratnica_Browse
        Fakturi.ShowDialog()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it opens the customer catalogue only if the handler is attached
    ''' somewhere else.
    ''' </summary>
    Private Sub RadButtonElement126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Fakturi As New Mat_Kat_Kupuvac
        Fakturi.ShowDialog()
    End Sub



    Private Sub RadButtonElement128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement128.Click
        Dim Prim As New MatEX__Priemnici_Browse
        Prim.ShowDialog()
    End Sub

    Private Sub RadButtonElement127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement127.Click
        Dim Prim As New MatEX__Povrat_Kupuvaci_Browse
        Prim.ShowDialog()
    End Sub

    Private Sub RadButtonElement130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement130.Click
        Dim Dev As New MatEX_DeviznaFakturi_Browse
        Dev.ShowDialog()
    End Sub

    ''' <summary>
    ''' Also has no Handles clause; RadButtonElement133 reaches this code only through a handler
    ''' attached outside this class.
    ''' </summary>
    Private Sub RadButtonElement133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Dev As New MatEX__Tovarni_List_Browse
        Dev.ShowDialog()
    End Sub

    Private Sub RadButtonElement134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement134.Click
        Dim Dev As New MatEX__Torvarni_Transporteri
        Dev.ShowDialog()
    End Sub

    Private Sub RadButtonElement5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement5.Click
        Dim Dob As New Mat_Kat_Dobavuvac
        Dob.ShowDialog()
    End Sub

    Private Sub RadButtonElement42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement42.Click
        Dim Fiscal_Klient As New MatEX_Fiscal_DataOra
        Fiscal_Klient.ShowDialog()
    End Sub

    Private Sub RadButtonElement1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement1.Click
        Dim Kupuvac As New Mat_Kat_Klient_Obvelix
        Kupuvac.ShowDialog()
    End Sub

    Private Sub RadButtonElement2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement2.Click
        Dim Fakturi As New MatEX_Prodazba_Izlezni_Fakturi_Browse_ObveLix
        Fakturi.ShowDialog()
    End Sub

    Private Sub RadButtonElement3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement3.Click
        Dim Opomena As New MatEX_Obvelix_Opomena_Par
        Opomena.ShowDialog()

    End Sub

    Private Sub RadButtonElement7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement7.Click
        Dim Plt_Firma As New Fin_KontenPlan_Anal
        Plt_Firma.ShowDialog()
    End Sub

    ''' <summary>
    ''' The handler actually attached to RadButtonElement10.Click, which opens the cash-receipt
    ''' browse; the older RadButtonElement10_Click above is not attached by Handles.
    ''' </summary>
    Private Sub RadButtonElement10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement10.Click
        Dim KasaPrimi As New ObveLix_Kasa_Primi_Browse
        KasaPrimi.ShowDialog()

    End Sub
End Class
