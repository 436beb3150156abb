' Serves as the main start window. On load it checks the server, shows a background image, runs
' the login sequence and fills a memo list from the prg_memo table, and a timer then keeps that
' list refreshed. Login state lives in the text of status bar panel 5. The marker " >> LOGIN << "
' means nobody is logged in, and the sale form Pos_Shitje opens only when that marker is absent
' and the program type is not "RES". Memo reads and writes use My.Settings.DBConnStr for program
' types DIC, DICX and RES, and konstr otherwise. Option Compare Text makes the = and Select Case
' string tests here case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient

Public Class Jalvelix_New_Start
    ''' <summary>
    ''' Built once, when the form is constructed, from the server, user and password settings, and
    ''' always aimed at the jalvelix_system database. Changing those settings later in the session
    ''' does not change this string. Only the memo methods use it, and only for program types other
    ''' than DIC, DICX and RES.
    ''' </summary>
    Dim konstr As String = "server=" + My.Settings.Prg_Server + ";Port=3306" + ";User Id=" + My.Settings.Prg_Username + ";password=" + My.Settings.Prg_Password + ";database=" + "jalvelix_system" + ";respect binary flags=false;" + "Persist Security Info=True;" + "SslMode=Preferred"
    Sub New()
        Call InitializeComponent()
    End Sub
    ''' <summary>
    ''' Holds the memo_ID of the memo last clicked in RLV2, or 0 when none is picked. MemoMinus
    ''' deletes this ID and then sets it back to 0.
    ''' </summary>
    Dim _RLVIndex As Integer
    Private Sub RadButtonElement37_Click(sender As Object, e As EventArgs) Handles RadButtonElement37.Click
        Dim _rep As New MatEX_Fiscal_Izveshtaj
        _rep.ShowDialog()
    End Sub
    Private Sub RadButtonElement38_Click(sender As Object, e As EventArgs) Handles RadButtonElement38.Click
        Dim _rep As New MatEX_Fiscal_SluzbenVlezPari
        _rep.ShowDialog()
    End Sub
    Private Sub RadButtonElement41_Click(sender As Object, e As EventArgs) Handles RadButtonElement41.Click
        Dim _rep As New MatEX_Prod_ZatDnevProm
        _rep.ShowDialog()
    End Sub

#Region "Login/productlicense"
    ''' <summary>
    ''' Shows the login dialog again without resetting the ribbon tabs first. Only a Yes result
    ''' counts as success, and it then writes the user's name into panel 5. Any other result puts
    ''' the LOGIN marker back, which blocks the sale form.
    ''' </summary>
    Private Sub RadButtonElement88_Click(sender As Object, e As EventArgs) Handles RadButtonElement88.Click
        Dim logi As New Jalvelix_Start_Login
        logi.ShowDialog()
        If logi.DialogResult = Windows.Forms.DialogResult.Yes Then
            login_Success()
            Call _Username_Lexo_Shkruj(My.Settings.App_user_id)
        Else
            Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << "
            login_NoSuccess()
        End If
    End Sub
    ''' <summary>
    ''' Unlike the handler above, this resets the ribbon tabs before showing the dialog. On success
    ''' it refreshes the firm labels through Shkruaj_Emrin and does not touch panel 5.
    ''' </summary>
    Private Sub RadButtonElement89_Click(sender As Object, e As EventArgs) Handles RadButtonElement89.Click
        login_NoSuccess()
        Dim logi As New Jalvelix_Start_Login
        logi.ShowDialog()
        If logi.DialogResult = Windows.Forms.DialogResult.Yes Then
            login_Success()
            Shkruaj_Emrin()
        Else
            Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << "
            login_NoSuccess()
        End If
    End Sub
#End Region
#Region "Raport Skraten/detalen"
    ''' <summary>
    ''' The short and detailed variants open the same report form. Only the Par_llojforme text set
    ''' before ShowDialog tells them apart.
    ''' </summary>
    Private Sub RadButtonElement39_Click(sender As Object, e As EventArgs) Handles RadButtonElement39.Click
        Dim _rep As New MatEX_Fiscal_Skraten_Izveshtaj With {
           .Par_llojforme = "Skraten"
       }
        _rep.ShowDialog()
    End Sub
    Private Sub RadButtonElement40_Click(sender As Object, e As EventArgs) Handles RadButtonElement40.Click
        Dim _rep As New MatEX_Fiscal_Skraten_Izveshtaj With {
           .Par_llojforme = "Detalen"
       }
        _rep.ShowDialog()
    End Sub

    Private Sub RadButtonElement91_Click(sender As Object, e As EventArgs) Handles RadButtonElement91.Click
        Call ultraviewer()
    End Sub
#End Region

    ''' <summary>
    ''' Settings are saved here, so changes made during the session persist, such as a working year
    ''' trimmed by kontrollo_selected_subject. The splash screen form is closed along with this
    ''' window.
    ''' </summary>
    Private Sub Jalvelix_New_Start_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
        Jalvelix_SplashScreen.Close()
    End Sub

    ''' <summary>
    ''' F1 applies the same gate as RadButtonElement109. It does nothing for program type RES, shows
    ''' a localized login warning while panel 5 holds the LOGIN marker, and otherwise opens
    ''' Pos_Shitje modally.
    ''' </summary>
    Private Sub Jalvelix_New_Start_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                If My.Settings.Prg_llojProgrami = "RES" Then
                    Exit Sub
                End If
                If Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
                    Dim mesazhi As String
                    ' _gjuha is called again for each branch. Any code other than mk, sq or tr
                    ' falls through to the mk text.
                    If _gjuha() = "mk" Then
                        mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        mesazhi = "Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        mesazhi = "Lütfen GİRİŞ'e gidin ve uygun şifre ile giriş yapın. "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                Else
                    Dim forma As New Pos_Shitje
                    forma.ShowDialog()
                End If
        End Select
    End Sub

    Private Sub Jalvelix_New_Start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When _Server_OK is false, nothing below runs. The timer stays stopped, no login is
        ' offered and the memo list stays empty.
        If _Server_OK Then
            Me.timer_memo_refresh.Start()
            Me.UltraStatusBar1.Panels(1).Text = My.Settings.Prg_Database
            ' Comparing a String to Nothing with = treats Nothing as "", so an unset or empty path
            ' skips the image load. A path that fails to load is silently ignored, which leaves
            ' the picture box as designed.
            If My.Settings.App_Beckground = Nothing Or My.Settings.App_Beckground = "" Then
            Else
                Try
                    Me.UltraPictureBox1.Image = Image.FromFile(My.Settings.App_Beckground)
                Catch ex As Exception
                End Try
            End If
            ' The login runs before the first memo fill, so the list appears only after the login
            ' dialog and any sale form opened from it have closed.
            Call Proc_Loginit()
            Call Mbush_Memo()
        End If
    End Sub

    ''' <summary>
    ''' Offers two paths, chosen by Prg_Login. "DA" shows the login dialog. Any other value treats
    ''' the user as logged in without a dialog, once a test connection succeeds. Both paths end by
    ''' reading the user's name into panel 5 and, if that left no LOGIN marker, opening the sale
    ''' form. Exceptions anywhere are shown as a message.
    ''' </summary>
    Public Sub Proc_Loginit()
        Try
            ' Starts from the logged-out tab layout, so a failed or cancelled login leaves the
            ' same ribbon as a fresh start.
            Call login_NoSuccess()

            If My.Settings.Prg_Login = "DA" Then
                Dim logi As New Jalvelix_Start_Login
                logi.ShowDialog()
                If logi.DialogResult = Windows.Forms.DialogResult.Yes Then
                    Call login_Success()
                    Call kontrollo_selected_subject()
                    Call Shkruaj_Emrin()
                    ' The LOGIN check below depends on this call. It is this call that turns panel
                    ' 5 into either the user's name or the marker.
                    Call _Username_Lexo_Shkruj(My.Settings.App_user_id)
                    If My.Settings.Prg_llojProgrami = "RES" Then
                        Exit Sub
                    End If
                    If Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
                        Dim mesazhi As String
                        If _gjuha() = "mk" Then
                            mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                            MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        ElseIf _gjuha() = "sq" Then
                            mesazhi = "Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës "
                            MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                        ElseIf _gjuha() = "tr" Then
                            mesazhi = "Lütfen GİRİŞ'e gidin ve uygun şifre ile giriş yapın. "
                            MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                        Else
                            mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                            MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                        End If
                    Else
                        Dim forma As New Pos_Shitje
                        forma.ShowDialog()
                    End If

                Else
                    Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << "
                    login_NoSuccess()
                End If
            Else
                ' Without a login dialog, Connect decides whether to continue. If the database
                ' cannot be opened, the method returns quietly, with no message and no user name.
                login_Success()
                If Connect() Then
                Else
                    Exit Sub
                End If
                Call kontrollo_selected_subject()
                Call Shkruaj_Emrin()
                Call _Username_Lexo_Shkruj(My.Settings.App_user_id)

                If My.Settings.Prg_llojProgrami = "RES" Then Exit Sub
                If Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
                    Dim mesazhi As String
                    If _gjuha() = "mk" Then
                        mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        mesazhi = "Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        mesazhi = "Lütfen GİRİŞ'e gidin ve uygun şifre ile giriş yapın. "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
                    Else
                        mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                        MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                Else
                    Dim forma As New Pos_Shitje
                    forma.ShowDialog()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reads first and last name for userid through DBConnStr and joins them with one space into
    ''' panel 5. NotNull turns a database null into "", so a first name "A" with a null surname
    ''' shows "A ". No matching row, as with an unknown ID, leaves the LOGIN marker, which the
    ''' sale-form gates read as logged out. A query failure shows the message and leaves panel 5
    ''' unchanged.
    ''' </summary>
    Public Sub _Username_Lexo_Shkruj(ByVal userid As Integer)
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Try
            Dim DA As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim DT As New DataTable
            Dim SQL As String
            conn.ConnectionString = My.Settings.DBConnStr
            conn.Open()
            SQL = "SELECT prg_user.User_Emri, prg_user.User_Mbiemri FROM prg_user WHERE prg_user.User_ID = " & userid
            DA = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, conn)
            DA.Fill(DT)
            conn.Close()
            If DT.Rows.Count <= 0 Then
                Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << "
            Else
                Me.UltraStatusBar1.Panels(5).Text = NotNull(DT.Rows(0).Item(0), "") & " " & NotNull(DT.Rows(0).Item(1), "")
            End If
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Makes ribbon tabs 2, 8 and 11 visible and selects tab 2. login_Success only selects tab 2
    ''' and hides nothing, so the visibility set here stays in force after a successful login.
    ''' </summary>
    Public Sub login_NoSuccess()
        Me.RibbonTab2.Visibility = Telerik.WinControls.ElementVisibility.Visible
        Me.RibbonTab8.Visibility = Telerik.WinControls.ElementVisibility.Visible
        Me.RibbonTab11.Visibility = Telerik.WinControls.ElementVisibility.Visible
        Me.RibbonTab2.IsSelected = True
    End Sub
    Public Sub login_Success()
        Me.RibbonTab2.IsSelected = True
    End Sub
    ''' <summary>
    ''' Runs only when panel 1 reads "NoFirm", in any letter case. Panel 1 is filled from
    ''' Prg_Database at load, so this depends on that setting's text. The working year setting is
    ''' cut to its first four characters, so a seven-character value keeps four. A value shorter
    ''' than four makes Substring throw. That exception is swallowed and the setting stays as it
    ''' was.
    ''' </summary>
    Public Sub kontrollo_selected_subject()
        Try
            If Me.UltraStatusBar1.Panels(1).Text = "NoFirm" Then
                Dim _rwg As String = My.Settings.Prg_Rabotna_Godina
                Dim _rwg4 As String
                _rwg4 = _rwg.Substring(0, 4)
                My.Settings.Prg_Rabotna_Godina = _rwg4
                Me.UltraStatusBar1.Panels(1).Text = My.Settings.Prg_Database
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Shkruaj_Emrin()
        ' lexodb runs first so that the Firma_Emri and Firma_Tip settings read below are current.
        lexodb()
        Me.lbl_emri.Text = My.Settings.Firma_Emri
        If _gjuha() = "mk" Then
            ' Firma_Tip codes O, F, S and B map to an organisation-type label. Any other code
            ' leaves lbl_Tip showing its previous text.
            Select Case My.Settings.Firma_Tip
                Case "O"
                    Me.lbl_Tip.Text = "Невладина Организавија"
                Case "F"
                    Me.lbl_Tip.Text = "Фирма - ДООЕЛ"
                Case "S"
                    Me.lbl_Tip.Text = "ТП - СТД"
                Case "B"
                    Me.lbl_Tip.Text = "Буџетски корисник"
            End Select
        ElseIf _gjuha() = "sq" Then
            Select Case My.Settings.Firma_Tip
                Case "O"
                    Me.lbl_Tip.Text = "Organizatë Joqeveritare"
                Case "F"
                    Me.lbl_Tip.Text = "Ndërmarje - SHPK"
                Case "S"
                    Me.lbl_Tip.Text = "TP-Tregtar Privat - STD"
                Case "B"
                    Me.lbl_Tip.Text = "Shfrytëzues Buxhetar"
            End Select
        ElseIf _gjuha() = "tr" Then
            Select Case My.Settings.Firma_Tip
                Case "O"
                    Me.lbl_Tip.Text = "Невладина Организавија"
                Case "F"
                    Me.lbl_Tip.Text = "Фирма - ДООЕЛ"
                Case "S"
                    Me.lbl_Tip.Text = "ТП - СТД"
                Case "B"
                    Me.lbl_Tip.Text = "Буџетски корисник"
            End Select
        Else
            Select Case My.Settings.Firma_Tip
                Case "O"
                    Me.lbl_Tip.Text = "Невладина Организавија"
                Case "F"
                    Me.lbl_Tip.Text = "Фирма - ДООЕЛ"
                Case "S"
                    Me.lbl_Tip.Text = "ТП - СТД"
                Case "B"
                    Me.lbl_Tip.Text = "Буџетски корисник"
            End Select
        End If
        ' Shows the current calendar year from the clock, not the working year setting.
        Me.lbl_viti.Text = Now.Year.ToString
    End Sub

    ''' <summary>
    ''' Returns True only if a connection to DBConnStr opens. Only MySqlException is caught and
    ''' turned into False. Other exceptions, such as a malformed connection string, propagate to the
    ''' caller.
    ''' </summary>
    Private Function Connect() As Boolean
        Dim connected As Boolean = False
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        conn.ConnectionString = My.Settings.DBConnStr
        Try
            conn.Open()
            connected = True
            conn.Close()
        Catch ex As MySql.Data.MySqlClient.MySqlException
        End Try
        Return connected
    End Function

#Region "Logini Administratorit"

    ''' <summary>
    ''' Picks the Program Files (x86) path on a 64-bit OS and Program Files otherwise. If the
    ''' executable is missing at that fixed path, Start throws and the error text is shown in a
    ''' message box.
    ''' </summary>
    Public Sub ultraviewer()
        Dim notepadProcess As New Process()
        If Environment.Is64BitOperatingSystem Then
            With notepadProcess.StartInfo
                .FileName = "C:\Program Files (x86)\UltraViewer\UltraViewer_Desktop.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        Else
            With notepadProcess.StartInfo
                .FileName = "C:\Program Files\UltraViewer\UltraViewer_Desktop.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        End If
        Try
            notepadProcess.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same bitness-based path choice and error handling as ultraviewer, for a
    ''' different executable.
    ''' </summary>
    Public Sub anydesk()
        Dim notepadProcess As New Process()
        If Environment.Is64BitOperatingSystem Then
            With notepadProcess.StartInfo
                .FileName = "C:\Program Files (x86)\AnyDesk\AnyDesk.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        Else
            With notepadProcess.StartInfo
                .FileName = "C:\Program Files\AnyDesk\AnyDesk.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        End If
        Try
            notepadProcess.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up User_Level for the first user whose User_Pass equals passwordi, passing it as a
    ''' parameter. Any exception is swallowed, so a failed query leaves DT empty and returns 0, the
    ''' same as no match. A matching level is converted to Byte on return.
    ''' </summary>
    Public Function Admin_logini(ByVal passwordi As String) As Byte
        Dim SQL As String
        SQL = " SELECT prg_user.User_Level FROM prg_user WHERE prg_user.User_Pass = @User_Pass;"
        Dim DT As New DataTable
        Try
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand
            DT.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, conn)
            da.SelectCommand.Parameters.AddWithValue("@User_Pass", passwordi)
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
        End Try
        If DT.Rows.Count = 0 Then
            Admin_logini = 0
            Exit Function
        Else
            Admin_logini = DT.Rows(0).Item(0)
        End If
    End Function

#End Region

    ''' <summary>
    ''' This is the ribbon version of the F1 gate. RES exits, the LOGIN marker shows a localized
    ''' warning, and any user name in panel 5 opens Pos_Shitje.
    ''' </summary>
    Private Sub RadButtonElement109_Click(sender As Object, e As EventArgs) Handles RadButtonElement109.Click

        If My.Settings.Prg_llojProgrami = "RES" Then
            Exit Sub
        End If
        If Me.UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
            Dim mesazhi As String
            If _gjuha() = "mk" Then
                mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                mesazhi = "Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës "
                MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                mesazhi = "Lütfen GİRİŞ'e gidin ve uygun şifre ile giriş yapın. "
                MsgBox(mesazhi, MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                mesazhi = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                MsgBox(mesazhi, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            Dim forma As New Pos_Shitje
            forma.ShowDialog()
        End If
    End Sub

    Private Sub RadButtonElement119_Click(sender As Object, e As EventArgs) Handles RadButtonElement119.Click

        Dim _param As New Par_Llogaria_Forma
        _param.ShowDialog()
    End Sub

    Private Sub RadButtonElement42_Click(sender As Object, e As EventArgs) Handles RadButtonElement42.Click
        Dim _param As New MatEX_Fiscal_DataOra
        _param.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds RLV2 from prg_memo, newest first by descending memo_ID. The list is cleared before
    ''' the query, so a failed query shows the exception text and leaves the list empty. The timer,
    ''' MemoPlus and MemoMinus all call this to refresh.
    ''' </summary>
    Public Sub Mbush_Memo()
        Me.RLV2.Items.Clear()
        Dim SQL As String
        SQL = " SELECT memo_ID, memo_memo FROM prg_memo ORDER BY prg_memo.memo_ID DESC ;"
        Dim DT As New DataTable
        Try
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            ' The program type picks the connection. DIC, DICX and RES use the configured database
            ' string, and every other type uses konstr.
            If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "RES" Then
                Using conn As New MySqlConnection(My.Settings.DBConnStr)
                    conn.Open()
                    Dim command As New MySqlCommand
                    DT.Clear()
                    da = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, conn)
                    da.Fill(DT)
                End Using
            Else
                Using conn As New MySqlConnection(konstr)
                    conn.Open()
                    Dim command As New MySqlCommand
                    DT.Clear()
                    da = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, conn)
                    da.Fill(DT)
                End Using
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The list was cleared above, so each new item's index equals j. That lets Items(j) reach
        ' the item just added to set its key and alignment.
        If DT.Rows.Count > 0 Then
            Me.RLV2.ItemSize = New Size(340, 50)
            For j As Integer = 0 To DT.Rows.Count - 1
                Me.RLV2.Items.Add(DT.Rows(j).Item(1).ToString)
                ' The key is memo_ID as text. RLV2_MouseClick reads it back into _RLVIndex for
                ' deletion.
                Me.RLV2.Items(j).Key = DT.Rows(j).Item(0).ToString
                Me.RLV2.Items(j).TextAlignment = ContentAlignment.TopLeft
            Next
        End If
    End Sub

    ''' <summary>
    ''' Asks for memo text in a localized input dialog. Cancel aborts with no database write.
    ''' Otherwise the text is inserted as a parameter into prg_memo, through the same connection
    ''' choice as Mbush_Memo, and the list is reloaded.
    ''' </summary>
    Private Sub MemoPlus_Click(sender As Object, e As EventArgs) Handles MemoPlus.Click
        Dim memo As String = ""
        Dim _param As New Par_Input_Custom
        Dim titulli As String
        Dim pershkrimi As String = ""
        If _gjuha() = "mk" Then
            titulli = "МЕМО"
            pershkrimi = "Внесете мемо"
        ElseIf _gjuha() = "sq" Then
            titulli = "MEMO"
            pershkrimi = "Vendosni memo"
        ElseIf _gjuha() = "tr" Then
            titulli = "MEMO"
            pershkrimi = "Girmek memo"
        Else
            titulli = "МЕМО"
            pershkrimi = "Внесете мемо"
        End If
        If _param.ShowDialog(titulli, pershkrimi, "", memo, False) = DialogResult.Cancel Then Exit Sub
        Try
            If My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "RES" Then
                Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                    Dim command As New MySql.Data.MySqlClient.MySqlCommand
                    Dim sSQL As String = "INSERT INTO prg_memo ( memo_memo  ) " & " VALUES ( @memo_memo  ); "
                    conn.Open()
                    With command
                        .CommandText = sSQL
                        .Connection = conn
                        .Parameters.AddWithValue("@memo_memo", memo)
                        .ExecuteNonQuery()
                    End With
                End Using
            Else
                Using conn As New MySql.Data.MySqlClient.MySqlConnection(konstr)
                    Dim command As New MySql.Data.MySqlClient.MySqlCommand
                    Dim sSQL As String = "INSERT INTO prg_memo ( memo_memo  ) " & " VALUES ( @memo_memo  ); "
                    conn.Open()
                    With command
                        .CommandText = sSQL
                        .Connection = conn
                        .Parameters.AddWithValue("@memo_memo", memo)
                        .ExecuteNonQuery()
                    End With
                End Using
            End If

            ' The reload sits inside the Try, so a failed insert skips it and shows the exception
            ' instead.
            Call Mbush_Memo()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only left clicks over a list item count. The hit-tested visual element becomes the selected
    ''' item, and its key is stored as the memo to delete. Clicks on empty space leave _RLVIndex
    ''' unchanged.
    ''' </summary>
    Private Sub RLV2_MouseClick(sender As Object, e As MouseEventArgs) Handles RLV2.MouseClick
        If e.Button = MouseButtons.Left Then
            Dim item = _
            TryCast(Me.RLV2.ElementTree.GetElementAtPoint(e.Location), Telerik.WinControls.UI.BaseListViewVisualItem)
            If (Not item Is Nothing) Then
                Me.RLV2.SelectedItem = item.Data
                ' The item key was set from memo_ID text and is converted to Integer here.
                _RLVIndex = Me.RLV2.SelectedItem.Key
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the prg_memo row whose memo_ID equals _RLVIndex, through the same connection choice
    ''' as Mbush_Memo, then resets the index and reloads the list.
    ''' </summary>
    Private Sub MemoMinus_Click(sender As Object, e As EventArgs) Handles MemoMinus.Click
        ' For an Integer, Nothing equals 0, so this exits when no memo has been clicked since the
        ' last delete.
        If _RLVIndex = Nothing Or _RLVIndex = Nothing Then Exit Sub
        Try
            If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "RES" Then
                Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                Dim command As New MySql.Data.MySqlClient.MySqlCommand
                Dim sSQL As String = "DELETE FROM " & "prg_memo" & " WHERE memo_ID=@memo_ID; "
                conn.Open()
                With command
                    .CommandText = sSQL
                    .Connection = conn
                    .Parameters.AddWithValue("@memo_ID", _RLVIndex)
                    .ExecuteNonQuery()
                End With
                conn.Close()
                End Using

                ' Resetting to 0 means a second press of MemoMinus does nothing until another memo
                ' is clicked.
                _RLVIndex = 0
            Else
                Using conn As New MySql.Data.MySqlClient.MySqlConnection(konstr)
                Dim command As New MySql.Data.MySqlClient.MySqlCommand
                Dim sSQL As String = "DELETE FROM " & "prg_memo" & " WHERE memo_ID=@memo_ID; "
                conn.Open()
                With command
                    .CommandText = sSQL
                    .Connection = conn
                    .Parameters.AddWithValue("@memo_ID", _RLVIndex)
                    .ExecuteNonQuery()
                End With
                conn.Close()
                End Using

                _RLVIndex = 0
            End If

            Call Mbush_Memo()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the memo list only while _kontrolo_Server_Work returns True. Other users' added or
    ''' deleted memos therefore appear without any action here.
    ''' </summary>
    Private Sub timer_memo_refresh_Tick(sender As Object, e As EventArgs) Handles timer_memo_refresh.Tick
        If _kontrolo_Server_Work() Then
            Call Mbush_Memo()
        End If
    End Sub

    Private Sub RadButtonElement14_Click(sender As Object, e As EventArgs) Handles RadButtonElement14.Click
        Call anydesk()
    End Sub
    ''' <summary>
    ''' Process.Start hands the web address to the shell, which opens it in the default handler.
    ''' </summary>
    Private Sub RadButtonElement94_Click(sender As Object, e As EventArgs)
        Dim myUrl As String
        myUrl = "https://www.youtube.com/channel/CHANNEL_ID/videos"
        System.Diagnostics.Process.Start(myUrl)
    End Sub

    ''' <summary>
    ''' Opens Pomos_Par_Prog modeless with Show, so this window stays usable while it is open. The
    ''' other forms in this file open modally.
    ''' </summary>
    Private Sub RadRibbonBarGroup2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Pomos As New Pomos_Par_Prog
        Pomos.Show()
    End Sub

    Private Sub RadButtonElement1_Click(sender As Object, e As EventArgs) Handles RadButtonElement1.Click
        Dim forma As New Pomos_Settings
        forma.ShowDialog()
    End Sub
End Class
