' Runs the main ribbon window of this partial class: its menu clicks, startup and login. Because
' of Option Compare Text, every string equality test and Select Case match on a settings value
' ignores letter case. Most button handlers build a new form and show it modally, sometimes
' setting a parameter property first. On load, if the server check has passed, the form starts its
' timers, shows the database name, loads an optional background image, sets the browser page by
' program type and runs Proc_Loginit. login_NoSuccess hides the working tabs and login_Success
' leaves tab visibility to Lloj_Programi, after which the company name, user name, backup age and
' selling-point list are refreshed from settings and the database.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports DunaComputers.Fiscal.Razvigorec
Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm


    'Aktivitet Partner
    Private Sub RadButtonElement48_Click(sender As Object, e As EventArgs) Handles RadButtonElement48.Click
        ' ShowDialog blocks until the opened form closes, so the handler ends only after the user
        ' leaves that module; the same pattern holds for every modal handler below.
        Dim frm_plt_Vraboteni As New plt_Vraboteni
        frm_plt_Vraboteni.ShowDialog()
    End Sub
    'Pravilnici
    Private Sub RadButtonElement56_Click(sender As Object, e As EventArgs) Handles RadButtonElement56.Click
        Dim Prj_Par_Pod_Mesec As New Plt_Pod_Mesec_Par
        Prj_Par_Pod_Mesec.ShowDialog()
    End Sub
    'Presmetka
    Private Sub RadButtonElement57_Click(sender As Object, e As EventArgs) Handles RadButtonElement57.Click
        Dim Prj_Par_Presmetka As New plt_Presmetka_Par
        ' Par_subjekt is set to an empty string before the form is shown, so the form sees the
        ' value when it loads.
        Prj_Par_Presmetka.Par_subjekt = ""
        Prj_Par_Presmetka.ShowDialog()
    End Sub
    'Plate - Buxhet - Vraboteni - Ikonat deget
    Private Sub RadButtonElement62_Click(sender As Object, e As EventArgs) Handles RadButtonElement62.Click
        Dim Prj_Buxhet_Vraboteni As New plt_Buxhet_Vraboteni
        Prj_Buxhet_Vraboteni.ShowDialog()
    End Sub
    'Plate - Buxhet - Firma
    Private Sub RadButtonElement63_Click(sender As Object, e As EventArgs) Handles RadButtonElement63.Click
        Dim Prj_Buxhet_Firma As New Plt_Buxhet_Firma
        Prj_Buxhet_Firma.ShowDialog()
    End Sub
    'Buxheti - gjendja e llogarive - Par
    Private Sub RadButtonElement59_Click(sender As Object, e As EventArgs) Handles RadButtonElement59.Click
        Dim frm_Prj_Par_Pod_Mesec As New Plt_Pod_Mesec_Par
        ' This is the same form class as the Pravilnici button, but with Par_subjekt set to "G";
        ' the Pravilnici button does not set this property at all.
        frm_Prj_Par_Pod_Mesec.Par_subjekt = "G"
        frm_Prj_Par_Pod_Mesec.ShowDialog()
    End Sub
    'Buxheti - Plan per pagesa
    Private Sub RadButtonElement60_Click(sender As Object, e As EventArgs) Handles RadButtonElement60.Click
        Dim Prj_Buxhet_Presmetka_Par As New plt_Buxhet_Presmetka_Par
        Prj_Buxhet_Presmetka_Par.ShowDialog()
    End Sub


    'Buxheti - Evidenca e uplatnica sipas pridonesit
    Private Sub RadButtonElement64_Click(sender As Object, e As EventArgs) Handles RadButtonElement64.Click
        Dim frm_Buxhet_UplatniSmetkiPridones As New plt_Buxhet_UplatniSmetkiPridones
        frm_Buxhet_UplatniSmetkiPridones.ShowDialog()
    End Sub
    'Buxheti - Elektronet nalozi
    Private Sub RadButtonElement65_Click(sender As Object, e As EventArgs) Handles RadButtonElement65.Click
        Dim frm_plt_Buxhet_elkNalozi_Browse As New plt_Buxhet_elkNalozi_Browse
        frm_plt_Buxhet_elkNalozi_Browse.ShowDialog()
    End Sub

    'Buxheti - SMETKA DHE UPLATNICA
    Private Sub RadButtonElement66_Click(sender As Object, e As EventArgs) Handles RadButtonElement66.Click
        Dim frm_Buxhet_plt_UplatniSmetki As New plt_Buxhet_UplatniSmetki
        frm_Buxhet_plt_UplatniSmetki.ShowDialog()
    End Sub
    'Beckup
    Private Sub RadButtonElement85_Click(sender As Object, e As EventArgs) Handles RadButtonElement85.Click
        Dim frm_Par_Beckup As New Par_Beckup
        frm_Par_Beckup.ShowDialog()
    End Sub
    'Artikuj per shites
    Private Sub RadButtonElement20_Click(sender As Object, e As EventArgs) Handles RadButtonElement20.Click
        ' Holding Ctrl while clicking opens the item browser whatever the program type; otherwise
        ' KNIG installs get the calculation form and every other type gets the browser.
        If My.Computer.Keyboard.CtrlKeyDown Then
            Dim Com_MatEX_PLT_Browse1 As New MatEX_PLT_Browse
            Com_MatEX_PLT_Browse1.ShowDialog()
        ElseIf My.Settings.Prg_llojProgrami = "KNIG" Then
            Dim Mat_Kalkulacijas As New Mat_Kalkulacija
            Mat_Kalkulacijas.ShowDialog()
        Else
            Dim Com_MatEX_PLT_Browse As New MatEX_PLT_Browse
            Com_MatEX_PLT_Browse.ShowDialog()
        End If

    End Sub
    'Kategori
    Private Sub RadButtonElement4_Click(sender As Object, e As EventArgs) Handles RadButtonElement4.Click
        Dim frm_Mat_Kat_ArtGrupa As New Mat_Kat_ArtGrupa
        frm_Mat_Kat_ArtGrupa.ShowDialog()
    End Sub
    'Stapkat DDV
    Private Sub RadButtonElement75_Click(sender As Object, e As EventArgs) Handles RadButtonElement75.Click
        Dim Mat_kat1 As New Mat_Kat_DDVTarifa
        Mat_kat1.ShowDialog()
    End Sub

    'Fiscal - Izvestaj Fiskal
    Private Sub RadButtonElement37_Click(sender As Object, e As EventArgs) Handles RadButtonElement37.Click
        Dim frm_MatEX_Fiscal_Izveshtaj As New MatEX_Fiscal_Izveshtaj
        frm_MatEX_Fiscal_Izveshtaj.ShowDialog()
    End Sub
    'Fiscal - Sluzben vlez
    Private Sub RadButtonElement38_Click(sender As Object, e As EventArgs) Handles RadButtonElement38.Click
        Dim frm_MatEX_Fiscal_SluzbenVlezPari As New MatEX_Fiscal_SluzbenVlezPari
        frm_MatEX_Fiscal_SluzbenVlezPari.ShowDialog()
    End Sub
    'Produkcia - dnevni promet
    Private Sub RadButtonElement41_Click(sender As Object, e As EventArgs) Handles RadButtonElement41.Click
        Dim frm_MatEX_Prod_ZatDnevProm As New MatEX_Prod_ZatDnevProm
        frm_MatEX_Prod_ZatDnevProm.ShowDialog()
    End Sub
    'Korisnici
    Private Sub RadButtonElement82_Click(sender As Object, e As EventArgs) Handles RadButtonElement82.Click
        Dim frm_Par_Korisnici_Browse As New Par_Korisnici_Browse
        frm_Par_Korisnici_Browse.ShowDialog()
    End Sub
    'login
    Private Sub RadButtonElement88_Click(sender As Object, e As EventArgs) Handles RadButtonElement88.Click
        Dim frm_Jalvelix_Start_Login As New Jalvelix_Start_Login
        frm_Jalvelix_Start_Login.ShowDialog()
        ' Only DialogResult.Yes counts as a successful login; No, Cancel or closing the dialog all
        ' go to login_NoSuccess and the tabs stay hidden.
        If frm_Jalvelix_Start_Login.DialogResult = Windows.Forms.DialogResult.Yes Then
            Call login_Success()
            ' On a repeated login this path refreshes only the user name in the status bar, not
            ' the company name, backup check or selling-point list.
            Call _Username_Lexo_Shkruj(My.Settings.App_user_id)
        Else
            Call login_NoSuccess()
        End If
    End Sub
    'login changeuser
    Private Sub RadButtonElement89_Click(sender As Object, e As EventArgs) Handles RadButtonElement89.Click
        ' The tabs are hidden before the dialog opens, so the previous user's ribbon cannot be
        ' used while the new login is pending or after it fails.
        Call login_NoSuccess()
        Dim frm_Jalvelix_Start_Login As New Jalvelix_Start_Login
        frm_Jalvelix_Start_Login.ShowDialog()
        If frm_Jalvelix_Start_Login.DialogResult = Windows.Forms.DialogResult.Yes Then
            Call login_Success()
            Call Shkruaj_Emrin()
            Call Kontrollo_Beckup()
        Else
            Call login_NoSuccess()
        End If
    End Sub
    'Dnevni promet
    Private Sub RadButtonElement31_Click(sender As Object, e As EventArgs) Handles RadButtonElement31.Click
        Dim frm_MatEX_Izves_DnevenPromet As New MatEX_Izves_DnevenPromet
        frm_MatEX_Izves_DnevenPromet.ShowDialog()
    End Sub
    'Help Parametrat e programit
    Private Sub RadButtonElement90_Click(sender As Object, e As EventArgs) Handles RadButtonElement90.Click
        Dim frm_Pomos_Par_Prog As New Pomos_Par_Prog
        ' Show rather than ShowDialog keeps the help window modeless, so it stays open next to the
        ' main form.
        frm_Pomos_Par_Prog.Show()
    End Sub
    'String Nivelacija
    Private Sub RadButtonElement36_Click(sender As Object, e As EventArgs) Handles RadButtonElement36.Click
        Dim frm_Str_MatEX_Nivelacija_Browse As New MatEX_Nivelacija_Browse
        frm_Str_MatEX_Nivelacija_Browse.ShowDialog()
    End Sub
    'popis kartel
    Private Sub RadButtonElement34_Click(sender As Object, e As EventArgs) Handles RadButtonElement34.Click
        Dim frm_MatEX_Popis_Stavki_Par As New MatEX_Popis_Stavki_Par
        frm_MatEX_Popis_Stavki_Par.ShowDialog()
    End Sub
    'Rapor per sherbime
    Private Sub RadButtonElement32_Click(sender As Object, e As EventArgs) Handles RadButtonElement32.Click
        Dim frm_MatEX_Promet_Par As New MatEX_Promet_Par
        ' The service report reuses the turnover form with Par_LlojForme "FIN" and the group combo
        ' disabled; both are set before ShowDialog so the form sees them when it loads.
        frm_MatEX_Promet_Par.Par_LlojForme = "FIN"
        frm_MatEX_Promet_Par.cmb_grupa.Enabled = False
        frm_MatEX_Promet_Par.ShowDialog()
    End Sub
    'Vleznite
    Private Sub RadButtonElement21_Click(sender As Object, e As EventArgs) Handles RadButtonElement21.Click
        Dim Vlezni_Priemnici As New MatEX_Vlezni_Priemnici_Browse
        Vlezni_Priemnici.ShowDialog()

    End Sub

    Private Sub RadButtonElement39_Click(sender As Object, e As EventArgs) Handles RadButtonElement39.Click
        Dim frm_MatEX_Fiscal_Skraten_Izveshtaj As New MatEX_Fiscal_Skraten_Izveshtaj
        ' One form class serves both fiscal reports; only Par_llojforme differs, "Skraten" here
        ' and "Detalen" in the next handler.
        frm_MatEX_Fiscal_Skraten_Izveshtaj.Par_llojforme = "Skraten"
        frm_MatEX_Fiscal_Skraten_Izveshtaj.ShowDialog()
    End Sub

    Private Sub RadButtonElement40_Click(sender As Object, e As EventArgs) Handles RadButtonElement40.Click

        Dim frm_Mat_Skraten_Izveshtaj_Par As New MatEX_Fiscal_Skraten_Izveshtaj
        frm_Mat_Skraten_Izveshtaj_Par.Par_llojforme = "Detalen"
        frm_Mat_Skraten_Izveshtaj_Par.ShowDialog()

    End Sub

    Private Sub RadButtonElement33_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub RadButtonElement61_Click(sender As Object, e As EventArgs) Handles RadButtonElement61.Click
        Dim frm_MatEX_Dhc_PDDGI_Par As New Plt_PDDGI_Par
        frm_MatEX_Dhc_PDDGI_Par.ShowDialog()
    End Sub
    Private Sub RadButtonElement91_Click(sender As Object, e As EventArgs) Handles RadButtonElement91.Click
        Call ultraviewer()
    End Sub
    Private Sub RadButtonElement92_Click(sender As Object, e As EventArgs) Handles RadButtonElement92.Click
        Dim frm_Pomos_Avtor As New Pomos_Avtor
        frm_Pomos_Avtor.ShowDialog()
    End Sub
    Private Sub RadButtonElement93_Click(sender As Object, e As EventArgs) Handles RadButtonElement93.Click
        Dim frm_Pomos_Pravna_Regulativa As New Pomos_Pravna_Regulativa
        frm_Pomos_Pravna_Regulativa.ShowDialog()
    End Sub


    Private Sub Jalvelix_New_Start_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Settings are saved on close so values changed during the session, such as DBConnStr and
        ' Prg_Rabotna_Godina, are kept for the next start.
        My.Settings.Save()
        Jalvelix_SplashScreen.Close()
    End Sub

    Private Sub Jalvelix_New_Start_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized

    End Sub
    Private Sub Jalvelix_New_Start_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' _Server_OK gates all startup work; when it is False the form opens with no timers,
        ' image, browser page or login.
        If _Server_OK = True Then

            Call _GjuhaMenuMajt()

            timer_memo_refresh.Start()
            timer_borxh.Start()
            UltraStatusBar1.Panels(1).Text = My.Settings.Prg_Database
            ' A Nothing or empty path skips the image; a missing or unreadable file is caught by
            ' the empty Catch and the picture box keeps its designed image.
            If My.Settings.App_Beckground = Nothing Or My.Settings.App_Beckground = "" Then
            Else
                Try
                    UltraPictureBox1.Image = Image.FromFile(My.Settings.App_Beckground)

                Catch ex As Exception
                End Try

            End If

            ' Only the value 1 hides RadButtonElement81; any other value leaves it visible.
            If My.Settings.Prg_OnLine_Server = 1 Then
                RadButtonElement81.Visibility = Telerik.WinControls.ElementVisibility.Hidden
            End If

            ' Proc_Loginit is modal, so Mbush_Memo runs only after the login dialog and its
            ' follow-up steps finish, whatever the login result.
            Call web_Browser_Url()
            Call Proc_Loginit()

            Call Mbush_Memo()

        End If
    End Sub
    Public Sub web_Browser_Url()

        ' Several program types share a page: DIC, DICX, BUTIK and KNIGMAT load the DIC page, and
        ' KON and KONX load the KON page. MAK, ALL and any value not listed, for example OBVELIX,
        ' leave the browser Url unchanged.
        Select Case My.Settings.Prg_llojProgrami
            Case "DIC"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/DIC/index.php", UriKind.Absolute)
            Case "DICX"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/DIC/index.php", UriKind.Absolute)
            Case "BUTIK"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/DIC/index.php", UriKind.Absolute)
            Case "MAK"
            Case "ALL"
            Case "RES"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/RES/index.html", UriKind.Absolute)
            Case "KNIG"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/KNIG/index.html", UriKind.Absolute)
            Case "KON"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/KON/index.html", UriKind.Absolute)
            Case "KONX"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/KON/index.html", UriKind.Absolute)
            Case "KNIGMAT"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/DIC/index.php", UriKind.Absolute)
            Case "PLTB"
                WebBrowser1.Url = New Uri("http://srv1.vendor.example/jalvelix/BUCET/index.html", UriKind.Absolute)
        End Select

    End Sub
    Public Sub Proc_Loginit()
        Try
            ' The tabs start hidden, so nothing is usable until one of the branches below calls
            ' login_Success.
            Call login_NoSuccess()
            ' Only "DA" (case-insensitive, so "da" also matches) requires the login dialog; any
            ' other value goes straight to the no-login branch.
            If My.Settings.Prg_Login = "DA" Then
                Dim frm_Jalvelix_Start_Login As New Jalvelix_Start_Login
                frm_Jalvelix_Start_Login.ShowDialog()
                If frm_Jalvelix_Start_Login.DialogResult = Windows.Forms.DialogResult.Yes Then
                    Call login_Success()
                    Call kontrollo_selected_subject()
                    Call Shkruaj_Emrin()
                    Call _Username_Lexo_Shkruj(My.Settings.App_user_id)
                    Call Kontrollo_Beckup()
                    Call mbush_cmb_ProdaznoMesto()
                    ' The combo is filled first so that the stored Firma_NjesiPune value has a
                    ' list entry to select.
                    cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune

                Else
                    Call login_NoSuccess()
                End If
            Else
                ' In the no-login branch the tabs are shown first and the database is then probed.
                ' If it cannot be reached, the company-change dialog is shown and Lloj_Programi
                ' runs again after it closes.
                Call login_Success()
                If Connect() = False Then
                    Dim frm_Par_Promena_Firme As New Par_Promena_Firme
                    frm_Par_Promena_Firme.ShowDialog()

                    Call Lloj_Programi()
                Else
                    Call kontrollo_selected_subject()
                    Call Shkruaj_Emrin()
                    Call _Username_Lexo_Shkruj(My.Settings.App_user_id)
                    Call Kontrollo_Beckup()
                    Call mbush_cmb_ProdaznoMesto()
                    cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune

                    Call Lloj_Programi()
                End If
            End If
        Catch ex As Exception
            ' Any exception stops the rest of the sequence and is shown in a message box; the tabs
            ' stay as they were when the failure happened.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Looks up the first and last name for a user ID and writes them to status bar panel 5, or
    ''' writes " &gt;&gt; LOGIN &lt;&lt; " when no row matches.
    ''' </summary>
    Public Sub _Username_Lexo_Shkruj(ByVal userid As Integer)

        Dim ConnDB As New MySqlConnection
        Try
            Dim SqlCmd As MySqlDataAdapter
            Dim DT As New DataTable
            Dim SqlQuery As String
            ConnDB.ConnectionString = My.Settings.DBConnStr

            ConnDB.Open()

            SqlQuery = "SELECT prg_user.User_Emri, prg_user.User_Mbiemri FROM prg_user WHERE prg_user.User_ID = @userid"
            SqlCmd = New MySqlDataAdapter(SqlQuery, ConnDB)
            ' The ID goes in as a command parameter, not as text joined into the SQL.
            SqlCmd.SelectCommand.Parameters.AddWithValue("@userid", userid)
            SqlCmd.Fill(DT)
            ConnDB.Close()
            If DT.Rows.Count = 0 Then
                UltraStatusBar1.Panels(5).Text = " >> LOGIN << "

            Else

                ' Only the first returned row is used, and the two name columns are joined with a
                ' single space.
                UltraStatusBar1.Panels(5).Text = NotNull(DT.Rows(0).Item(0), "") & " " & NotNull(DT.Rows(0).Item(1), "")


            End If
            ConnDB.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Dispose in Finally releases the connection even when Open or Fill throws before
            ' either Close call is reached.
            ConnDB.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Every tab listed here except RibbonTab8 is hidden and RibbonTab9 is selected, which gives
    ''' the logged-out ribbon.
    ''' </summary>
    Public Sub login_NoSuccess()

        RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab3.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab4.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab5.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab6.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab7.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
        RibbonTab10.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Hidden
        RibbonTab9.IsSelected = True

    End Sub
    Public Sub login_Success()
        ' After a successful login, tab visibility depends entirely on Lloj_Programi.
        Call Lloj_Programi()

    End Sub
    Public Sub kontrollo_selected_subject()

        Dim tmp_cs As String
        Try
            ' Each call rebuilds the connection string from the server, user, password and
            ' database settings and overwrites DBConnStr. In the login sequence this runs before
            ' _Username_Lexo_Shkruj, which reads DBConnStr.
            tmp_cs = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred;database=" & My.Settings.Prg_Database
            My.Settings.DBConnStr = tmp_cs
        Catch ex As Exception
        End Try

        Try
            ' When the panel still reads "NoFirm", the working year is cut to its first four
            ' characters; for example, an eight-character value keeps characters one to four. A
            ' value shorter than four characters makes Substring throw, and the empty Catch then
            ' leaves both the year and the panel unchanged.
            If UltraStatusBar1.Panels(1).Text = "NoFirm" Then
                Dim tmp_Godina As String
                Dim tmp_Godina_str As String
                tmp_Godina = My.Settings.Prg_Rabotna_Godina
                tmp_Godina_str = tmp_Godina.Substring(0, 4)
                My.Settings.Prg_Rabotna_Godina = tmp_Godina_str
                UltraStatusBar1.Panels(1).Text = My.Settings.Prg_Database
            End If
        Catch ex As Exception
        End Try

    End Sub

    Public Sub Shkruaj_Emrin()
        lexodb()
        lbl_emri.Text = My.Settings.Firma_Emri
        ' _gjuha() is evaluated again for each test; any language code other than "mk", "sq" or
        ' "tr" falls to the last branch.
        If _gjuha() = "mk" Then
            ' A Firma_Tip other than O, F, S or B matches no case, so lbl_Tip keeps its previous
            ' text.
            Select Case My.Settings.Firma_Tip
                Case Is = "O"
                    lbl_Tip.Text = "Невладина Организавија"
                Case Is = "F"
                    lbl_Tip.Text = "Фирма - ДООЕЛ"
                Case Is = "S"
                    lbl_Tip.Text = "ТП - СТД"
                Case Is = "B"
                    lbl_Tip.Text = "Буџетски корисник"
            End Select

        ElseIf _gjuha() = "sq" Then
            Select Case My.Settings.Firma_Tip
                Case Is = "O"
                    lbl_Tip.Text = "Organizatë Joqeveritare"

                Case Is = "F"
                    lbl_Tip.Text = "Ndërmarje - SHPK"
                Case Is = "S"
                    lbl_Tip.Text = "TP-Tregtar Privat - STD"
                Case Is = "B"
                    lbl_Tip.Text = "Shfrytëzues Buxhetar"
            End Select

        ElseIf _gjuha() = "tr" Then
            Select Case My.Settings.Firma_Tip
                Case Is = "O"
                    lbl_Tip.Text = "Невладина Организавија"
                Case Is = "F"
                    lbl_Tip.Text = "Фирма - ДООЕЛ"
                Case Is = "S"
                    lbl_Tip.Text = "ТП - СТД"
                Case Is = "B"
                    lbl_Tip.Text = "Буџетски корисник"
            End Select

        Else
            Select Case My.Settings.Firma_Tip
                Case Is = "O"
                    lbl_Tip.Text = "Невладина Организавија"
                Case Is = "F"
                    lbl_Tip.Text = "Фирма - ДООЕЛ"
                Case Is = "S"
                    lbl_Tip.Text = "ТП - СТД"
                Case Is = "B"
                    lbl_Tip.Text = "Буџетски корисник"
            End Select
        End If


        ' KNIG and PLTB show the configured working year; every other program type shows the
        ' current calendar year from the system clock.
        If My.Settings.Prg_llojProgrami = "KNIG" Or My.Settings.Prg_llojProgrami = "PLTB" Then
            lbl_viti.Text = My.Settings.Prg_Rabotna_Godina
        Else
            lbl_viti.Text = Now.Year.ToString
        End If

        ' The account checks run only for KNIG, KNIGMAT and OBVELIX, after the name, type and year
        ' labels are set.
        If My.Settings.Prg_llojProgrami = "KNIG" Or My.Settings.Prg_llojProgrami = "KNIGMAT" Or My.Settings.Prg_llojProgrami = "OBVELIX" Then
            Call Kontrollo_Kontot_Fin_Stav()
            Call Kontrollo_Kontot_Fin_Stav_PrenSaldo()
        End If

    End Sub
    ''' <summary>
    ''' Returns True only if a connection opens with the current DBConnStr. A MySqlException gives
    ''' False, while other exception types reach the caller, which in Proc_Loginit is its own Catch.
    ''' </summary>
    Private Function Connect() As Boolean

        Dim bConnected As Boolean = False
        Dim conDB As MySqlConnection
        conDB = New MySqlConnection
        conDB.ConnectionString = My.Settings.DBConnStr

        Try

            conDB.Open()
            bConnected = True
            conDB.Close()
        Catch ex As MySqlException
        End Try
        Return bConnected
    End Function
#Region "Beckup-it ne Server"
    Public Sub Kontrollo_Beckup()
        ' A Prg_Beckup_15 value of 0 turns the backup reminder off; any other value turns it on.
        If My.Settings.Prg_Beckup_15 = 0 Then
        Else

            Dim date1 As DateTime
            Dim nr_days As Integer
            date1 = Date.Today
            ' DateDiff with "d" counts calendar days from the last backup date to today. A backup
            ' 16 days ago gives 16 > 15 and triggers the reminder, while exactly 15 days does not.
            nr_days = DateDiff("d", My.Settings.Prg_BeckupData, date1)
            If nr_days > 15 Then

                Dim Lang As String = _gjuha()
                ' Only "mk" and "sq" get a warning message; for any other language the backup form
                ' opens with no message.
                Select Case Lang
                    Case Is = "mk"
                        MsgBox("Снимање на податоци не сте направиле повеќе од 15 дена, ве молиме направете Снимање на податоците. " & vbNewLine & "ЗА ВАШЕ ДОБРО" & vbNewLine & vbNewLine & "Програмата ќе ве однесе во модулот за BECKUP", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    Case Is = "sq"
                        MsgBox("Inçizim ( Beckup ) nuk është kryer 15 ditët e fundit, ju lutemi kryeni Beckup të të Dhënave" & vbNewLine & "PËR TË MIRËN TUAJ !!!" & vbNewLine & vbNewLine & "Programi do të ju dërgoj në modulin e Beckup-it", MsgBoxStyle.Critical, "KUJDES  !!!!")
                End Select

                Dim Par_Beckup As New Par_Beckup
                ' The backup dialog is modal, so the startup or user-change sequence continues
                ' only after it closes.
                Par_Beckup.ShowDialog()
            End If
        End If
    End Sub
#End Region
End Class
