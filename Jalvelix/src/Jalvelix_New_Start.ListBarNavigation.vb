' Wires the main ribbon form's navigation: the Finance, Materials and Restaurant list bars and the
' ribbon buttons turn a selected item key or a click into opening a form, usually modally with
' ShowDialog. Several entries are gated by shared state: My.Settings.Prg_llojProgrami, the user
' level in My.Settings.Prg_Nivo, the text of status-bar panel 5, and the user level that
' Admin_logini reads from prg_user. Other members start external programs from fixed paths, and
' kontrollo_Sint makes sure a synthetic account code exists. Option Compare Text makes every
' string comparison here case-insensitive, so "res" matches "RES" and "b" matches "B".
Option Compare Text

Imports System
Imports Telerik.Reporting
Imports System.Data
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Management
Imports System.Data.SqlClient
Imports Microsoft
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.IO.File
Imports MySql.Data.MySqlClient
Imports MySqlBackup

Partial Public Class Jalvelix_New_Start
    Inherits Telerik.WinControls.UI.RadRibbonForm

    ''' <summary>
    ''' Starts an external desktop program from a fixed install folder. Nothing is returned, and a
    ''' failed start shows up only as a message box.
    ''' </summary>
    Sub ultraviewer()
        Dim proc As New Process
        ' On a 64-bit OS the program is looked for under "Program Files (x86)", and on a 32-bit OS
        ' under "Program Files". Any other install location will not be found.
        If Environment.Is64BitOperatingSystem Then
            With proc.StartInfo
                .FileName = "C:\Program Files (x86)\UltraViewer\UltraViewer_Desktop.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        Else
            With proc.StartInfo
                .FileName = "C:\Program Files\UltraViewer\UltraViewer_Desktop.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        End If
        ' If the executable is missing, Process.Start throws. The exception is caught so the error
        ' text is shown instead of ending the handler, for example when "44" is picked in a list
        ' bar.
        Try
        proc.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as ultraviewer, with a different executable under the same
    ''' bitness-dependent folder choice.
    ''' </summary>
    Sub anydesk()
        Dim proc As New Process
        If Environment.Is64BitOperatingSystem Then
            With proc.StartInfo
                .FileName = "C:\Program Files (x86)\AnyDesk\AnyDesk.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        Else
            With proc.StartInfo
                .FileName = "C:\Program Files\AnyDesk\AnyDesk.exe"
                .WindowStyle = ProcessWindowStyle.Normal
            End With
        End If
        Try
        proc.Start()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Checks whether the synthetic code SIntetika exists in konplan_sint. If it is missing and is
    ''' "764", a fixed row is inserted for it. For any other missing code, sqlQuery still holds the
    ''' SELECT, so the second command only re-runs the lookup and nothing is written.
    ''' </summary>
    Sub kontrollo_Sint(ByVal SIntetika As String)
        Try
            Dim sqlQuery As String = " SELECT konplan_sint.Sint_ID_Kod FROM konplan_sint WHERE konplan_sint.Sint_ID_Kod = @sint "
            ''' To initialize the connection
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlCommand1 As MySqlCommand
            Dim sqlDataAdapter1 As MySqlDataAdapter
            Dim sqlData1 As DataSet = New DataSet

            ' The connection is opened here for the lookup and closed again. The Using block still
            ' disposes it if an exception skips the Close calls.
            sqlConnection1.Open()

            sqlCommand1 = New MySqlCommand
            sqlData1.Clear()
            sqlDataAdapter1 = New MySqlDataAdapter(sqlQuery, sqlConnection1)
            ' The code is bound as a parameter, so a value like "764" is compared as text against
            ' Sint_ID_Kod.
            sqlDataAdapter1.SelectCommand.Parameters.AddWithValue("@sint", SIntetika)
            sqlDataAdapter1.Fill(sqlData1, "konplan_sint")
            sqlConnection1.Close()
            ' Fill creates the "konplan_sint" table even when the query matches nothing, so
            ' Tables(0) exists and a count of 0 means the code is missing. Example:
            ' kontrollo_Sint("764") with no such row goes on to insert it.
            If sqlData1.Tables(0).Rows.Count = 0 Then
                ' Only "764" switches sqlQuery to an INSERT with literal values. With
                ' kontrollo_Sint("765") and no row, the SELECT text is kept.
                Select Case SIntetika
                    Case Is = "764"
                        sqlQuery = "INSERT INTO konplan_sint (Sint_ID_Kod, Sint_Emri, Sint_Delete) VALUES ('764','Вишоци',0)"
                End Select
                ' Reopens the same connection for the write and has its own Try, so a failed
                ' insert shows its own critical message and the outer handler is not reached.
                Try
                    Dim SqlCmd As New MySqlCommand
                    sqlConnection1.Open()
                    With SqlCmd
                        .CommandText = sqlQuery
                        .Connection = sqlConnection1
                        ' The INSERT text has no @sint placeholder, so this parameter is used only
                        ' when sqlQuery is still the SELECT.
                        .Parameters.AddWithValue("@sint", SIntetika)
                        .ExecuteNonQuery()
                    End With
                    sqlConnection1.Close()
                Catch myerror As Exception
                    MsgBox(myerror.Message, MsgBoxStyle.Critical)
                End Try
            End If
            End Using
        Catch ex As Exception
            ' Connection or lookup errors end up here, and the method returns without inserting
            ' anything.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches the Finance list bar by the selected item's key. Keys with no matching Case do
    ''' nothing, and unlike LBMat no entry here is gated by Prg_Nivo.
    ''' </summary>
    Private Sub UltraListBar2_ItemSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinListBar.ItemEventArgs) Handles LBFin.ItemSelected
        Select Case (e.Item.Key)

            ' Key "99" calls _Promena_Firme with no level check in this list bar.
            Case "99"
                _Promena_Firme()

            Case "11"
                ' Opened with Show rather than ShowDialog, so the calculation form stays open
                ' while the main form remains usable.
                Dim MatKalk As New Mat_Kalkulacija
                MatKalk.Show()

            Case "12"
                Dim U_Dev_Kal As New Vlezni_Devizni_Kal_Browse
                U_Dev_Kal.ShowDialog()

            Case "13"
                Dim U_Priem As New Mat_Vlezni_Priemnici_Browse
                U_Priem.ShowDialog()

            Case "14"
                Dim U_Troso As New Mat_Vlezni_Trosoci_Browse
                U_Troso.ShowDialog()

            Case "15"
                Dim I_Fakt As New MatEX_Prodazba_Izlezni_Fakturi_Browse
                I_Fakt.ShowDialog()

            Case "21"
                Dim Nov_Par As New Fin_NewLook_Nov_Par
                Nov_Par.ShowDialog()

            Case "22"
                Dim Isprav_Par As New Fin_NewLook_ispravka_par
                Isprav_Par.ShowDialog()

            Case "23"
                Dim Saldo_Konti As New Saldo_NewLook_Konti_par
                Saldo_Konti.ShowDialog()

            Case "24"
                Dim Lista_Zak As New Fin_Zaklucen_List_par
                Lista_Zak.ShowDialog()

            Case "31"
                Dim Obracun_LK As New Plt_Pod_Mesec_Par
                Obracun_LK.ShowDialog()

            Case "32"
                Dim Presmetki As New plt_Presmetka_Par
                Presmetki.ShowDialog()

            Case "33"
                Dim Vrabotueni As New plt_Vraboteni
                Vrabotueni.ShowDialog()

            Case "34"
                Dim Plt_Firma As New Plt_Firma
                Plt_Firma.ShowDialog()

            Case "41"
                Dim Kom_Firma As New Firma
                Kom_Firma.ShowDialog()

            ' Starts DownUpdate.exe from the AppStartup folder and then closes this form. The
            ' updater is started first so it runs after the main window is gone.
            Case "43"
                Process.Start(AppStartup + "\DownUpdate.exe")
                Me.Close()

            ' Key "44" goes through ultraviewer, so a missing executable gives a message box
            ' instead of an exception.
            Case "44"
                ultraviewer()
        End Select
    End Sub

    ''' <summary>
    ''' Dispatches the Materials list bar by item key. Several entries are skipped for users whose
    ''' Prg_Nivo is 1, 2 or 3, and only other levels open them.
    ''' </summary>
    Private Sub LBMat_ItemSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinListBar.ItemEventArgs) Handles LBMat.ItemSelected
        Select Case (e.Item.Key)


            ' When Prg_llojProgrami is "RES" nothing happens. Otherwise, while panel 5 still shows
            ' " >> LOGIN << ", a localized login prompt is shown instead of opening Pos_Shitje.
            ' Languages other than mk, sq and tr get the mk text.
            Case "11"
                If My.Settings.Prg_llojProgrami = "RES" Then
                ElseIf My.Settings.Prg_llojProgrami = "RES" Then
                ElseIf UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
                    Dim msgText As String
                    Dim msgT As String

                    If _gjuha() = "mk" Then
                        msgT = "Логин"
                        msgText = "Внесете потребна лозинка"
                    ElseIf _gjuha() = "sq" Then
                        msgT = "Login"
                        msgText = "Vendosni passwordin"
                    ElseIf _gjuha() = "tr" Then
                        msgT = "Login"
                        msgText = "Gerekli şifreyi girin"
                    Else
                        msgT = "Логин"
                        msgText = "Внесете потребна лозинка"
                    End If

                    MsgBox(msgText, MsgBoxStyle.Critical, msgT)
                Else
                    Dim MatVlezPart As New Pos_Shitje
                    MatVlezPart.ShowDialog()
                End If

            ' An empty Then branch is the gate: for levels 1, 2 or 3 the item does nothing.
            ' Example: Prg_Nivo = 4 opens MatEX_PLT_Browse, while Prg_Nivo = 2 leaves the click
            ' without effect.
            Case "12"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Dim List_Faktir As New MatEX_PLT_Browse
                    List_Faktir.ShowDialog()
                End If

            Case "13"
                Dim List_Faktir As New MatEX_Prodazba_Izlezni_Fakturi_Browse
                List_Faktir.ShowDialog()

            Case "14"
                Dim List_Faktir As New MatEX_Prodazba_Ispratnica_Browse
                List_Faktir.ShowDialog()
            ' The same browse form as key "12", but Par_TipDok is set before ShowDialog so the
            ' form opens with that document type. Unlike "12", this entry has no level gate.
            Case "15"
                Dim DevList_Faktir As New MatEX_PLT_Browse
                DevList_Faktir.Par_TipDok = "663201"
                DevList_Faktir.ShowDialog()
            Case "16"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Dim U_Dev_Kal As New Vlezni_Devizni_Kal_Browse
                    U_Dev_Kal.ShowDialog()
                End If

            Case "21"
                Dim Mat_Trg_Knig As New Mat_Trgovska_Kniga_Par
                Mat_Trg_Knig.ShowDialog()

            Case "22"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Dim MatZal As New Mat_Zal_Par
                    MatZal.ShowDialog()
                End If


            Case "23"
                Dim Promet_Form As New MatEX_Izves_DnevenPromet
                Promet_Form.ShowDialog()

            Case "24"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Dim Mat_Mat_Ka As New Mat_Materijalna_Kartica
                    Mat_Mat_Ka.ShowDialog()
                End If

            Case "25"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Dim Mat_Promet_Form As New MatEX_Promet_Par
                    Mat_Promet_Form.ShowDialog()
                End If

            Case "31"
                Dim GFiskal As New MatEX_Fiscal_Izveshtaj
                GFiskal.ShowDialog()

            Case "32"
                Dim Del_Fiscal As New MatEX_Fiscal_SluzbenVlezPari
                Del_Fiscal.ShowDialog()

            ' Keys "33" and "34" open the same report form and differ only in Par_llojforme,
            ' "Skraten" or "Detalen", which has to be set before the dialog is shown.
            Case "33"
                Dim Fisk_IrDlk As New MatEX_Fiscal_Skraten_Izveshtaj
                Fisk_IrDlk.Par_llojforme = "Skraten"
                Fisk_IrDlk.ShowDialog()


            Case "34"
                Dim Fisk_IrD As New MatEX_Fiscal_Skraten_Izveshtaj
                Fisk_IrD.Par_llojforme = "Detalen"
                Fisk_IrD.ShowDialog()

            Case "35"
                Dim ZatDnevPromet As New MatEX_Prod_ZatDnevProm
                ZatDnevPromet.ShowDialog()
            Case "41"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Dim Kom_Firma As New Firma
                    Kom_Firma.ShowDialog()
                End If

            ' In this list bar, switching firm and starting the updater ("43") are both
            ' level-gated, unlike the same keys in LBFin.
            Case "99"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    _Promena_Firme()
                End If

            Case "43"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Process.Start(AppStartup + "\DownUpdate.exe")
                    Me.Close()
                End If

            Case "44"
                ultraviewer()
        End Select
    End Sub
    ''' <summary>
    ''' Looks up the User_Level of the prg_user row whose User_Pass equals the given text and
    ''' returns it as a Byte. It returns 0 when no row matches or the query fails, and if several
    ''' rows match, only the first is used.
    ''' </summary>
    Function Admin_logini(ByVal passwordi As String) As Byte
        Dim sqlQuery As String = " SELECT prg_user.User_Level FROM prg_user WHERE prg_user.User_Pass = @pass;"
        ' The table is declared outside the Try so the row count can still be checked after an
        ' error. In that case it is empty and the result is 0.
        Dim ds As New DataTable
        Try
            ''' To initialize the connection
            Using sqlConnection1 As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlCommand1 As MySqlCommand
            Dim sqlDataAdapter1 As MySqlDataAdapter

            sqlConnection1.Open()

            sqlCommand1 = New MySqlCommand
            ds.Clear()
            sqlDataAdapter1 = New MySqlDataAdapter(sqlQuery, sqlConnection1)
            ' The password is passed as a parameter, so its characters reach the server as a value
            ' and are not built into the SQL text.
            sqlDataAdapter1.SelectCommand.Parameters.AddWithValue("@pass", passwordi)
            sqlDataAdapter1.Fill(ds)
            sqlConnection1.Close()
            End Using
        Catch myerror As Exception
            MsgBox(myerror.Message, MsgBoxStyle.Critical)
        End Try
        If ds.Rows.Count = 0 Then
            Return 0
        Else
            ' Item(0) is the User_Level column. It is converted implicitly to the Byte return
            ' type, so the caller compares plain numbers such as 9.
            Return ds.Rows(0).Item(0)
        End If
    End Function
    ''' <summary>
    ''' Asks for a password in the current UI language and opens Par_Restorant only when
    ''' Admin_logini returns level 9. Cancel, a wrong password and any other level all end silently.
    ''' </summary>
    Private Sub RadButtonElement12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement12.Click
        Dim Logini As String = ""
        Dim Pass_Forma As New Par_Input_Custom
        Dim logo As String
        Dim Msg As String
        If _gjuha() = "mk" Then
            logo = "Логин"
            Msg = "Внесете потребна лозинка"
        ElseIf _gjuha() = "sq" Then
            logo = "Login"
            Msg = "Vendosni passwordin"
        ElseIf _gjuha() = "tr" Then
            logo = "Login"
            Msg = "Gerekli şifreyi girin"
        Else
            logo = "Логин"
            Msg = "Внесете потребна лозинка"
        End If
        ' Masks the typed characters in the dialog's text box before it is shown.
        Pass_Forma.txt_Pass.PasswordChar = "*"
        ' Only a result other than Cancel goes on to the lookup, and Logini, which starts empty,
        ' is then used as the password.
        If Pass_Forma.ShowDialog(logo, Msg, "", Logini, False) <> Windows.Forms.DialogResult.Cancel Then
            ' Example: if the entered password matches a row with User_Level 9, the settings form
            ' opens. A level of 3, or no match (0), does nothing.
            If Admin_logini(Logini) = 9 Then
                Dim ParRestorant As New Par_Restorant
                ParRestorant.ShowDialog()
            End If
        End If
    End Sub

    Private Sub RadButtonElement16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement16.Click
        Dim Prodazhna As New MatEX_Prodazba_Izlezni_Fakturi_Browse
        Prodazhna.ShowDialog()
    End Sub

    Private Sub RadButtonElement17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement17.Click
        Dim Prodazhna As New MatEX_Prodazba_Ispratnica_Browse
        Prodazhna.ShowDialog()
    End Sub

    Private Sub RadButtonElement18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement18.Click
        Dim Prodazhna As New MatEX_Prodazba_ProFaktura_Browse
        Prodazhna.ShowDialog()
    End Sub

    Private Sub RadButtonElement116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement116.Click
        Dim strA As New Par_Promena_Konto
        strA.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the same invoice browse form as RadButtonElement16, so two ribbon buttons lead to one
    ''' screen.
    ''' </summary>
    Private Sub RadButtonElement111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement111.Click
        Dim Vlezen As New MatEX_Prodazba_Izlezni_Fakturi_Browse
        Vlezen.ShowDialog()
    End Sub

    Private Sub RadButtonElement110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement110.Click
        Dim Prodazhna As New MatEX_Prodazba_Ispratnica_Browse
        Prodazhna.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shown modelessly, unlike most forms here, so the main form stays usable while it is open.
    ''' </summary>
    Private Sub RadButtonElement115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement115.Click
        Dim ParkonverzijaKonto As New Par_Konverzija_Konto
        ParkonverzijaKonto.Show()
    End Sub

    Private Sub RadButtonElement104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Zal_Par As New Mat_Zal_Par
        Zal_Par.ShowDialog()
    End Sub

    ''' <summary>
    ''' Uses the same rule as F1 in the KeyDown handler: nothing happens in "RES" mode, a warning
    ''' appears while panel 5 shows the login marker, and otherwise Pos_Shitje opens modally.
    ''' </summary>
    Private Sub RadButtonElement109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement109.Click
        If My.Settings.Prg_llojProgrami = "RES" Then
        ElseIf UltraStatusBar1.Panels(5).Text = " >> LOGIN << " Then
            Dim msgText As String

            If _gjuha() = "mk" Then
                msgText = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                MsgBox(msgText, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                msgText = "Ju lutemi shkoni në Ndihma - > LOGIN dhe p=rdorni passwordin përkatës "
                MsgBox(msgText, MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                msgText = "Lütfen GİRİŞ'e gidin ve uygun şifre ile giriş yapın. "
                MsgBox(msgText, MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                msgText = "Ве молиме одите на ЛОГИН и логирајте со соодветна лозинка "
                MsgBox(msgText, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If


        Else
            Dim MatVlezPart As New Pos_Shitje
            MatVlezPart.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Par_LlojForme = "FIN" is set before ShowDialog, so this button opens the turnover form in a
    ''' different mode from the plain MatEX_Promet_Par opened by LBMat key "25".
    ''' </summary>
    Private Sub RadButtonElement23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement23.Click

        Dim Nov_Par As New MatEX_Promet_Par
        Nov_Par.Par_LlojForme = "FIN"
        Nov_Par.ShowDialog()
    End Sub

    Private Sub RadButtonElement19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement19.Click
        Dim Promet_Form As New MatEX_Izves_DnevenPromet
        Promet_Form.ShowDialog()
    End Sub

    Private Sub RadButtonElement24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement24.Click
        Dim Zal_Par As New Rest_Zal_Par
        Zal_Par.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each ribbon tab handler selects a group of LBFin by index (0 to 3). Assigning 1 to Selected
    ''' converts to True, and an index with no matching group would throw.
    ''' </summary>
    Private Sub RibbonTab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LBFin.Groups(0).Selected = 1
    End Sub

    Private Sub RibbonTab3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTab3.Click
        LBFin.Groups(1).Selected = 1

    End Sub

    Private Sub RibbonTab4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTab4.Click
        LBFin.Groups(2).Selected = 1

    End Sub

    Private Sub RibbonTab8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonTab8.Click
        LBFin.Groups(3).Selected = 1

    End Sub

    ''' <summary>
    ''' Dispatches the Restaurant list bar. Only firm switching ("99") and the updater ("43") are
    ''' level-gated here, while key "41" opens Firma for any level.
    ''' </summary>
    Private Sub LBRest_ItemSelected(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinListBar.ItemEventArgs) Handles LBRest.ItemSelected
        Select Case (e.Item.Key)

            Case "31"
                Dim GFiskal As New MatEX_Fiscal_Izveshtaj
                GFiskal.ShowDialog()

            Case "32"
                Dim Del_Fiscal As New MatEX_Fiscal_SluzbenVlezPari
                Del_Fiscal.ShowDialog()

            Case "33"
                Dim Fisk_IrDlk As New MatEX_Fiscal_Skraten_Izveshtaj
                Fisk_IrDlk.Par_llojforme = "Skraten"
                Fisk_IrDlk.ShowDialog()


            Case "34"
                Dim Fisk_IrD As New MatEX_Fiscal_Skraten_Izveshtaj
                Fisk_IrD.Par_llojforme = "Detalen"
                Fisk_IrD.ShowDialog()

            Case "35"
                Dim ZatDnevPromet As New MatEX_Prod_ZatDnevProm
                ZatDnevPromet.ShowDialog()
            Case "41"
                Dim Kom_Firma As New Firma
                Kom_Firma.ShowDialog()

            Case "99"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    _Promena_Firme()
                End If

            Case "43"
                If (My.Settings.Prg_Nivo = 1) Or (My.Settings.Prg_Nivo = 2) Or (My.Settings.Prg_Nivo = 3) Then
                Else
                    Process.Start(AppStartup + "\DownUpdate.exe")
                    Me.Close()
                End If

            Case "44"
                ultraviewer()

        End Select
    End Sub

    ''' <summary>
    ''' Firma_Tip "B" (any case) opens Bilans_Budget_Start, and every other value opens
    ''' Fin_Bilans_form. Both are shown modelessly.
    ''' </summary>
    Private Sub RadButtonElement52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement52.Click

        If My.Settings.Firma_Tip = "B" Then
            Dim Fin_Forma As New Bilans_Budget_Start
            Fin_Forma.Show()

        Else
            Dim Fin_Forma As New Fin_Bilans_form
            Fin_Forma.Show()

        End If
    End Sub

    Private Sub RadButtonElement114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement114.Click
        Dim Prodazhna As New MatEX_Prodazba_ProFaktura_Browse
        Prodazhna.ShowDialog()
    End Sub

    Private Sub RadButtonElement119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement119.Click

        Dim Nov_Par As New Par_Llogaria_Forma
        Nov_Par.ShowDialog()
    End Sub

    Private Sub RadButtonElement15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement15.Click
        Dim Prodazhna As New Rest_PLT_Browse
        Prodazhna.ShowDialog()
    End Sub

    Private Sub RadButtonElement9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement9.Click
        Dim Prodazhna As New Rest_Kat_IntMagacin
        Prodazhna.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each of these buttons opens its own order form modally, and none of them needs a login or a
    ''' level.
    ''' </summary>
    Private Sub RadButtonElement67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement67.Click

        Dim PP As New PP_10
        PP.ShowDialog()
    End Sub

    Private Sub RadButtonElement73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement73.Click
        Dim Params_Form As New Parametri_Nalozi
        Params_Form.ShowDialog()
    End Sub

    Private Sub RadButtonElement68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement68.Click

        Dim PP As New PP_30
        PP.ShowDialog()
    End Sub

    Private Sub RadButtonElement69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement69.Click

        Dim PP As New PP_40
        PP.ShowDialog()
    End Sub

    Private Sub RadButtonElement70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement70.Click

        Dim PP As New PP_50
        PP.ShowDialog()
    End Sub

    Private Sub RadButtonElement71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement71.Click     'F_Upis
        Dim FUp As New F_Upis
        FUp.ShowDialog()
    End Sub

    Private Sub RadButtonElement72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement72.Click       'D_Upis
        Dim DUp As New D_Upis
        DUp.ShowDialog()
    End Sub

    Private Sub RadButtonElement121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButtonElement121.Click
        Dim Mat_Kat_KonBoja As New Mat_Kat_Kon_Boja
        Mat_Kat_KonBoja.ShowDialog()
    End Sub

End Class
