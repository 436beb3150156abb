' Handles keyboard and button input for the sales grid DG on the point-of-sale form. DG_KeyDown
' turns Delete into a logged row removal, PageUp and PageDown into quantity changes, and function
' keys into clicks on the form's buttons, often followed by opening the cash drawer. Each grid
' change follows the same order: edit the cells, recompute the total with mbush_Gjithsejt, then
' rewrite the temporary file with WriteDataGridViewTSV so a reload restores the same rows.
' btn_F5_Click checks the input, the fiscal limit and the payment before Print_Fiskall runs.
' logini and _Ndro_Cmime_shumic each query MySQL with their own connection.
Option Compare Text
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting
Imports Telerik.WinControls.UI
Imports Telerik
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinListBar
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Jalvelix.Fiscal_ECR
Imports System.Drawing.Bitmap
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports Jalvelix.Fiscal

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_F5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_F6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_ESC As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_F11 As Infragistics.Win.Misc.UltraButton

    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        ' Both page keys are marked handled so the grid does not scroll by a page; the code below
        ' uses them to change quantities instead.
        If e.KeyCode = Keys.PageDown Then
            e.Handled = True
        ElseIf e.KeyCode = Keys.PageUp Then
            e.Handled = True
        End If
        Try
            ' Delete acts only on a committed row; pressing it on the empty new row at the bottom
            ' does nothing.
            If Not DG.CurrentRow.IsNewRow Then
                Select Case e.KeyCode
                    Case Keys.Delete
                        ' At Prg_Nivo 1 a password must be entered and accepted by logini before
                        ' the row goes; every other level deletes at once.
                        If My.Settings.Prg_Nivo = 1 Then
                            Dim frm As New Par_Input_Custom

                            Dim Kp_Par As String = "", Vl_Par As String = "", vlera_rete As String = ""

                            Select Case _gjuha()
                                Case "mk"
                                    Kp_Par = "Потребно е Авторизација"
                                    Vl_Par = "За да се избрише редот потребна е Авторизација"
                                Case "sq"
                                    Kp_Par = "Nevojitet Autorizimi"
                                    Vl_Par = "Vendosni Password të personit të autorizuar."
                            End Select

                            ' The caption and prompt follow _gjuha; any language other than sq or
                            ' tr gets the same text as mk.
                            Select Case _gjuha()
                                Case "mk"
                                    Kp_Par = "Потребно е Авторизација"
                                    Vl_Par = "За да се избрише редот потребна е Авторизација"
                                Case "sq"
                                    Kp_Par = "Nevojitet Autorizimi"
                                    Vl_Par = "Vendosni Password të personit të autorizuar."
                                Case "tr"
                                    Kp_Par = "Yetkilendirme gerekli"
                                    Vl_Par = "Yetkili kişinin şifresini ayarlayın."
                                Case Else
                                    Kp_Par = "Потребно е Авторизација"
                                    Vl_Par = "За да се избрише редот потребна е Авторизација"
                            End Select
                            frm.txt_Pass.PasswordChar = "*"
                            ' vlera_rete is passed to the dialog and is then handed to logini as
                            ' the entered password.
                            If frm.ShowDialog(Kp_Par, Vl_Par, "", vlera_rete, False) = Windows.Forms.DialogResult.OK Then

                                If logini(vlera_rete) Then
                                    ' The removal is logged from cells 0, 12, 3 and 4 of the
                                    ' current row before Remove runs, because afterwards
                                    ' CurrentRow points at a different row.
                                    _Incizo_Kasa_del_Art(t_ProdMesto.Text, CInt(My.Settings.App_user_id), My.Settings.Firma_Arka, CInt(t_nrllog.Text), Now, NotNull(DG.Item(0, DG.CurrentRow.Index).Value, 0), DG.Item(12, DG.CurrentRow.Index).Value, CDbl(DG.Item(3, DG.CurrentRow.Index).Value), CDbl(DG.Item(4, DG.CurrentRow.Index).Value))
                                    DG.Rows.Remove(DG.CurrentRow)
                                    mbush_Gjithsejt()
                                    ' Focus returns to column 1 of the new row so the next code
                                    ' can be typed at once.
                                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                    WriteDataGridViewTSV()
                                End If
                            End If
                        Else
                            _Incizo_Kasa_del_Art(t_ProdMesto.Text, CInt(My.Settings.App_user_id), My.Settings.Firma_Arka, CInt(t_nrllog.Text), Now, NotNull(DG.Item(0, DG.CurrentRow.Index).Value, 0), DG.Item(12, DG.CurrentRow.Index).Value, CDbl(DG.Item(3, DG.CurrentRow.Index).Value), CDbl(DG.Item(4, DG.CurrentRow.Index).Value))
                            DG.Rows.Remove(DG.CurrentRow)
                            mbush_Gjithsejt()
                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            WriteDataGridViewTSV()
                        End If
                End Select
            End If
            ' When column 1 of the current row is empty, as on the new row, the page keys change
            ' the row above it, which is the last item entered; otherwise they change the current
            ' row.
            If IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) OrElse DG.Item(1, DG.CurrentRow.Index).Value = Nothing Then
                Select Case e.KeyCode
                    Case Keys.PageUp
                        ' The index check keeps an empty grid from reaching for a row at index -1.
                        If DG.CurrentRow.Index > 0 Then
                            ' Example: price 25 and quantity 2 become quantity 3, and column 5
                            ' becomes 25 * 3 = 75.
                            Dim qmimi As Double = CDbl(DG.Item(4, DG.CurrentRow.Index - 1).Value)
                            Dim sasie As Double = CDbl(DG.Item(3, DG.CurrentRow.Index - 1).Value)
                            sasie += 1
                            Dim vlera As Double = qmimi * sasie
                            DG.Item(3, DG.CurrentRow.Index - 1).Value = sasie
                            DG.Item(5, DG.CurrentRow.Index - 1).Value = vlera
                            mbush_Gjithsejt()
                            ' After the change, focus goes to column 1 of the last row, ready for
                            ' the next code.
                            DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                            WriteDataGridViewTSV()
                        End If
                    Case Keys.PageDown


                        If DG.CurrentRow.Index > 0 Then
                            Dim qmimi As Double = CDbl(DG.Item(4, DG.CurrentRow.Index - 1).Value)
                            Dim sasie As Double = CDbl(DG.Item(3, DG.CurrentRow.Index - 1).Value)
                            ' PageDown never takes the quantity below 1; at 1 or less nothing
                            ' changes, while 3 becomes 2 with column 5 set to twice the price.
                            If sasie <= 1 Then
                            Else
                                sasie -= 1
                                Dim vlera As Double = qmimi * sasie
                                DG.Item(3, DG.CurrentRow.Index - 1).Value = sasie
                                DG.Item(5, DG.CurrentRow.Index - 1).Value = vlera
                                mbush_Gjithsejt()
                                DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                                WriteDataGridViewTSV()
                            End If
                        End If
                End Select
            Else
                Select Case e.KeyCode

                    Case Keys.PageUp
                        If DG.CurrentRow.Index >= 0 Then
                            Dim qmimi As Double = CDbl(DG.Item(4, DG.CurrentRow.Index).Value)
                            Dim sasie As Double = CDbl(DG.Item(3, DG.CurrentRow.Index).Value)
                            sasie += 1
                            Dim vlera As Double = qmimi * sasie
                            DG.Item(3, DG.CurrentRow.Index).Value = sasie
                            DG.Item(5, DG.CurrentRow.Index).Value = vlera
                            mbush_Gjithsejt()
                            DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                            WriteDataGridViewTSV()
                        End If
                    Case Keys.PageDown
                        If DG.CurrentRow.Index >= 0 Then

                            Dim qmimi As Double = CDbl(DG.Item(4, DG.CurrentRow.Index).Value)
                            Dim sasie As Double = CDbl(DG.Item(3, DG.CurrentRow.Index).Value)
                            If sasie <= 1 Then
                            Else
                                sasie -= 1
                                Dim vlera As Double = qmimi * sasie
                                DG.Item(3, DG.CurrentRow.Index).Value = sasie
                                DG.Item(5, DG.CurrentRow.Index).Value = vlera
                                mbush_Gjithsejt()
                                DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                                WriteDataGridViewTSV()
                            End If
                        End If
                End Select
            End If
            ' Right arrow jumps to column 2 only when prices are locked (Prg_Prom_Cena is not
            ' "DA") and the code is not 9000099000099, the one article whose price cell stays
            ' editable.
            If IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) OrElse DG.Item(1, DG.CurrentRow.Index).Value = Nothing Then
                Select Case e.KeyCode
                    Case Keys.Right
                End Select

            Else
                Select Case e.KeyCode
                    Case Keys.Right
                        If DG.CurrentRow.Index >= 0 Then
                            If My.Settings.Prg_Prom_Cena = "DA" Then
                            ElseIf DG.Item(1, DG.CurrentRow.Index).Value = "9000099000099" Then
                            Else
                                DG.CurrentCell = DG.Item(2, DG.CurrentRow.Index)
                            End If
                        End If
                End Select
            End If

            Select Case e.KeyCode
                Case Keys.F1
                    ' F1 and most sales keys need at least one grid row before they fire their
                    ' button.
                    If DG.RowCount >= 1 Then
                        btn_F1.PerformClick()
                    End If
                Case Keys.F3
                    _Smetki_List()

                Case Keys.F4
                    If My.Settings.Prg_llojProgrami = "DICX" Then
                        If DG.RowCount >= 1 Then
                            mbush_cmb_Kupuvac()
                            cmb_Kupuvac.Visible = True
                            lbl_kupuvac.Visible = True
                            btn_Kupuvac.Visible = True
                            cmb_Kupuvac.Focus()
                            cmb_Kupuvac.Select()
                        End If
                    End If

                ' F5 runs the fiscal print path in btn_F5_Click and then opens the drawer.
                Case Keys.F5
                    If DG.RowCount >= 1 Then
                        btn_F5.PerformClick()
                        _Open_Drawer()
                    End If

                Case Keys.F6
                    If DG.RowCount >= 1 Then
                        btn_F6.PerformClick()
                        _Open_Drawer()

                    End If
                Case Keys.F7
                    ' With Prg_Kasa_F7 at 0, F7 only opens the drawer; otherwise it writes the
                    ' scale reading into the quantity and recalculates the row and the total.
                    If CDbl(My.Settings.Prg_Kasa_F7) = 0 Then
                        _Open_Drawer()
                    Else
                        ' In the quantity column the current row is weighed; in the code column
                        ' the row above is weighed, the item just entered.
                        If DG.CurrentCell.ColumnIndex = 3 Then
                            DG.Item(3, DG.CurrentRow.Index).Value = Scale_read()
                            _matematika_3(DG.CurrentRow.Index)
                            mbush_Gjithsejt()
                        ElseIf DG.CurrentCell.ColumnIndex = 1 Then
                            ' On the first row the index here is -1, so the lookup throws and the
                            ' catch below shows the message.
                            DG.Item(3, DG.CurrentRow.Index - 1).Value = Scale_read()
                            _matematika_3(DG.CurrentRow.Index - 1)
                            mbush_Gjithsejt()
                        End If
                    End If

                Case Keys.F8
                    If DG.RowCount >= 1 Then
                        btn_F8.PerformClick()
                        _Open_Drawer()
                    End If
                Case Keys.F9
                    If DG.RowCount >= 1 Then
                        _Buttoni_F9()
                        _Open_Drawer()
                    End If
                Case Keys.F10
                    If DG.RowCount >= 1 Then
                        btn_F10.PerformClick()
                        _Open_Drawer()
                    End If
                Case Keys.F11
                    If DG.RowCount >= 1 Then
                        btn_F11.PerformClick()
                        _Open_Drawer()
                    End If

                Case Keys.F12
                    _F12_CluBcARD()

                Case Keys.Escape
                    btn_ESC.PerformClick()

                Case Keys.Enter
                    ' Enter in the quantity column sends Left presses to bring focus back toward
                    ' the code column, one more when Prg_Kasa_Art_Model is 1.
                    If DG.CurrentCell.ColumnIndex = 3 Then

                        If CDbl(My.Settings.Prg_Kasa_Art_Model) = 1 Then
                            My.Computer.Keyboard.SendKeys("{LEFT}{LEFT}{LEFT}")
                        Else
                            My.Computer.Keyboard.SendKeys("{LEFT}{LEFT}")

                        End If
                    End If

            End Select
            ' Masking out modifier bits compares the plain key, and Modifiers must equal Control
            ' exactly, so Ctrl+Shift+S does not match. Ctrl+S then reprices every row by its
            ' internal number in column 12.
            If (e.KeyCode And Not Keys.Modifiers) = Keys.S AndAlso e.Modifiers = Keys.Control Then
                For i = 0 To DG.Rows.Count - 1
                    _Ndro_Cmime_shumic(i, NotNull(DG.Item(12, i).Value, ""))
                Next
            End If
        Catch ex As Exception
            ' Any exception in the handler, such as a failed CDbl on an empty cell, is shown as a
            ' message and the key has no further effect.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the price in column 4 of one row with Art_Cmimi_Shumic_DDV for the given internal
    ''' number, then recomputes that row with _matematika_3 and the total.
    ''' </summary>
    Public Sub _Ndro_Cmime_shumic(row As Integer, artikulli_id As String)
        ' With only one row, which is the new row when the grid allows adding, nothing is
        ' repriced.
        If DG.Rows.Count > 1 Then
            Dim CN As New MySqlConnection, da As MySqlDataAdapter, dt As New DataTable, SSql As String
            CN.ConnectionString = My.Settings.DBConnStr
            CN.Open()
            SSql = " SELECT Art_Cmimi_Shumic_DDV  FROM art WHERE Art_NrIntern = @artikulli_id ;"
            da = New MySqlDataAdapter(SSql, CN)
            da.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
            dt.Clear()
            Try
            ' The connection is closed in Finally, so a failed query still releases it before the
            ' error reaches the caller.
            da.Fill(dt)
            Finally
            CN.Close()
            End Try
            If dt.Rows.Count <> 0 Then
                ' A stored price of 0, like a missing article, leaves the row's current price as
                ' it is.
                If dt.Rows(0)(0) = 0 Then
                Else
                    DG.Item(4, row).Value = dt.Rows(0)(0)
                    _matematika_3(row)
                    mbush_Gjithsejt()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends a fixed control string as raw data to the printer named in llog_Print_Emri through
    ''' RawPrinter.PrintRaw, bypassing the print driver.
    ''' </summary>
    Public Sub _Open_Drawer()

        Const cRawData = "" & ChrW(27) & "p0@@"

        Dim Floppy As String
        Floppy = My.Settings.llog_Print_Emri

        RawPrinter.PrintRaw(Floppy, cRawData)

    End Sub
    ''' <summary>
    ''' Returns True only when a user whose password equals the input has User_Level above 3; only
    ''' the first matching row is checked.
    ''' </summary>
    Public Function logini(ByVal passi As String) As Boolean
        Dim sql As String
        Dim dt As DataTable
        sql = " SELECT prg_user.User_Level FROM prg_user WHERE prg_user.User_Pass = @passi;"

        dt = New DataTable
        Try
            ' CONNECT TO SERVER
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            dt.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.AddWithValue("@passi", passi)
            da.Fill(dt)
            conn.Close()
            End Using
        Catch ex As Exception
            ' A database error is shown and leaves dt empty, so the function then returns False.
            MsgBox(ex.ToString)
        End Try
        ' No matching password gives False, the same result as a level of 3 or below.
        If dt.Rows.Count = 0 Then
            Return False
        End If
        If dt.Rows(0)(0) > 3 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub btn_F5_Click(sender As System.Object, e As System.EventArgs) Handles btn_F5.Click
        ' Kontrollo must pass first; otherwise a message in the current language is shown and
        ' nothing prints.
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        ' A count of one means only the new row exists, so there is nothing to print.
        If DG.Rows.Count - 1 = 0 Then
            Exit Sub
        End If
        ' A total above Prg_Fiscal_limit is refused with a localized message, and no fiscal
        ' receipt is printed.
        If t_gjithsejt.Value > My.Settings.Prg_Fiscal_limit Then
            Dim Msjesheniet As String = "", Tituulli As String = ""
            Dim gjuhaa As String = _gjuha()
            Select Case gjuhaa
                Case "mk"
                    Msjesheniet = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                    Tituulli = "ВНИМАНИЕ !!!!"
                Case "sq"
                    Msjesheniet = "Sipas Ligjit , llogari fiskale më shume se " & My.Settings.Prg_Fiscal_limit & " den. nuk lejohet të shtypet."
                    Tituulli = "KUJDES !!!!"
                Case "tr"
                    Msjesheniet = "Finans Kanunu’na göre " & My.Settings.Prg_Fiscal_limit & "’in üzerinde mali için yazdıramazsınız."
                    Tituulli = "ÖNLEM !!!!"
                Case Else
                    Msjesheniet = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                    Tituulli = "ВНИМАНИЕ !!!!"

            End Select
            MsgBox(Msjesheniet, MsgBoxStyle.Critical, Tituulli)
            Exit Sub
        End If
        Dim AUT_Kup_Par As POS_Kusur_Par

        ' The payment dialog appears only when change display is on and the total reaches
        ' Prg_arka_vlera; below that, paid and change are set to 0.
        If CDbl(My.Settings.Prg_arka_kusur) = 1 Then
            If t_gjithsejt.Value >= My.Settings.Prg_arka_vlera Then
                AUT_Kup_Par = New POS_Kusur_Par
                AUT_Kup_Par.Par_BrDOk = CDbl(t_gjithsejt.Value)
                AUT_Kup_Par.ShowDialog()


                Dim vler As Double
                vler = AUT_Kup_Par.t_uplata.Value
                t_uplata.Value = vler
                ' Change is paid minus total, for example 1000 - 860 = 140; paying too little
                ' gives a negative change.
                t_Kusur.Value = vler - t_gjithsejt.Value
                AUT_Kup_Par.Dispose()

                ' Cancel is checked only after the paid and change fields are written, so
                ' cancelling leaves them filled but prints nothing.
                If AUT_Kup_Par.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
            Else
                t_uplata.Value = 0
                t_Kusur.Value = 0
            End If
        End If
        ' Printing comes last, after every check and the payment step have passed.
        Print_Fiskall()
        ' When Par_PrejIspratnice is 1, the form closes once the receipt is printed.
        If Par_PrejIspratnice = 1 Then
            Me.Close()
        End If
        ' The tablet display is cleared only after printing, and only when
        ' Prg_Client_Tablet_Display is 1.
        If CDbl(My.Settings.Prg_Client_Tablet_Display) = 1 Then
            _Delete_art_Tablet()
        End If


    End Sub
End Class
