' Handles keys in the sales grid DG and several actions they trigger. These include changing line
' quantities, deleting lines (behind a password at one access level), mapping function keys to
' payment buttons and the cash drawer, reading a scale, and switching prices to wholesale. Nearly
' every path that changes a line then calls mbush_Gjithsejt to refresh the total, and most also
' call _Incizo_Temp to save the open lines as a draft. logini checks a typed password against
' prg_user. btn_F5_Click validates the sale, collects payment and change, and prints the fiscal
' receipt. Option Compare Text makes every string comparison here case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient


Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A value of 1 also makes btn_F5_Click close the form after the fiscal print.
    ''' </summary>
    Public Par_PrejIspratnice As Byte
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown

        ' PageUp and PageDown are marked handled first, so the grid does not page through rows;
        ' below they change a line's quantity instead.
        If e.KeyCode = Keys.PageDown Then
            e.Handled = True
        End If
        If e.KeyCode = Keys.PageUp Then
            e.Handled = True
        End If
        Try

            ' Delete acts only on a real line, never on the new-row placeholder.
            If Not DG.CurrentRow.IsNewRow Then

                Select Case e.KeyCode

                    Case Keys.Delete

                        ' At Prg_Nivo 1, deleting needs the password of a user that logini
                        ' accepts; at any other level the line is deleted at once.
                        If My.Settings.Prg_Nivo = 1 Then

                            Dim dlg As New Par_Input_Custom
                            Dim Titulli As String = ""
                            Dim Pershkrimi As String = ""
                            Dim pass As String = ""
                            Select Case _gjuha()
                                Case "mk"
                                    Titulli = "Потребно е Авторизација"
                                    Pershkrimi = "За да се избрише редот потребна е Авторизација"
                                Case "sq"
                                    Titulli = "Nevojitet Autorizimi"
                                    Pershkrimi = "Vendosni Password të personit të autorizuar."
                            End Select

                            ' This second selection decides the dialog text; an unknown language
                            ' code falls back to the "mk" text.
                            Select Case _gjuha()
                                Case "mk"
                                    Titulli = "Потребно е Авторизација"
                                    Pershkrimi = "За да се избрише редот потребна е Авторизација"
                                Case "sq"
                                    Titulli = "Nevojitet Autorizimi"
                                    Pershkrimi = "Vendosni Password të personit të autorizuar."
                                Case "tr"
                                    Titulli = "Yetkilendirme gerekli"
                                    Pershkrimi = "Yetkili kişinin şifresini ayarlayın."
                                Case Else
                                    Titulli = "Потребно е Авторизација"
                                    Pershkrimi = "За да се избрише редот потребна е Авторизација"
                            End Select

                            dlg.txt_Pass.PasswordChar = "*"

                            If dlg.ShowDialog(Titulli, Pershkrimi, "", pass, False) = DialogResult.OK Then
                                If logini(pass) = True Then
                                    ' The deletion is recorded from columns 0, 12, 3 and 4 before
                                    ' Remove, because those cells belong to the row being removed.
                                    _Incizo_Kasa_del_Art(t_ProdMesto.Text, My.Settings.App_user_id, My.Settings.Firma_Arka, CInt(t_nrllog.Text), Now(), NotNull(DG.Item(0, DG.CurrentRow.Index).Value, 0), DG.Item(12, DG.CurrentRow.Index).Value, CDbl(DG.Item(3, DG.CurrentRow.Index).Value), CDbl(DG.Item(4, DG.CurrentRow.Index).Value))

                                    DG.Rows.Remove(DG.CurrentRow)
                                    mbush_Gjithsejt()
                                    DG.CurrentCell = DG(1, DG.NewRowIndex)
                                End If
                            End If
                        Else
                            _Incizo_Kasa_del_Art(t_ProdMesto.Text, My.Settings.App_user_id, My.Settings.Firma_Arka, CInt(t_nrllog.Text), Now(), NotNull(DG.Item(0, DG.CurrentRow.Index).Value, 0), DG.Item(12, DG.CurrentRow.Index).Value, CDbl(DG.Item(3, DG.CurrentRow.Index).Value), CDbl(DG.Item(4, DG.CurrentRow.Index).Value))
                            DG.Rows.Remove(DG.CurrentRow)

                            mbush_Gjithsejt()
                            DG.CurrentCell = DG(1, DG.NewRowIndex)
                        End If

                        ' Runs after every Delete on a real line, also when the password was wrong
                        ' or the dialog was cancelled.
                        _Incizo_Temp()


                End Select

            End If

            ' An empty code cell means the cursor is on the blank entry row, so PageUp and
            ' PageDown act on the line above. For example, price 50 and quantity 2 become quantity
            ' 3 and value 150.
            If (DG.Item(1, DG.CurrentRow.Index).Value = Nothing) Or IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) Then

                Select Case e.KeyCode

                    Case Keys.PageUp

                        ' A line above is needed; on the first row nothing happens.
                        If DG.CurrentRow.Index > 0 Then
                            Dim TMP_Cmimi As Double = DG.Item(4, DG.CurrentRow.Index - 1).Value
                            Dim TMP_Sasia As Double = DG.Item(3, DG.CurrentRow.Index - 1).Value
                            TMP_Sasia = TMP_Sasia + 1
                            Dim TMP_Vleraja As Double = TMP_Cmimi * TMP_Sasia

                            DG.Item(3, DG.CurrentRow.Index - 1).Value = TMP_Sasia
                            DG.Item(5, DG.CurrentRow.Index - 1).Value = TMP_Vleraja
                            _Incizo_Temp()
                            mbush_Gjithsejt()

                            DG.CurrentCell = DG(1, DG.Rows.Count - 1)
                        End If

                    Case Keys.PageDown

                        If DG.CurrentRow.Index > 0 Then
                            Dim TMP_Cmimi As Double = DG.Item(4, DG.CurrentRow.Index - 1).Value
                            Dim TMP_Sasia As Double = DG.Item(3, DG.CurrentRow.Index - 1).Value
                            ' PageDown never takes the quantity below 1, so a quantity of 1 stays
                            ' 1.
                            If TMP_Sasia > 1 Then
                                TMP_Sasia = TMP_Sasia - 1
                                Dim TMP_Vleraja As Double = TMP_Cmimi * TMP_Sasia

                                DG.Item(3, DG.CurrentRow.Index - 1).Value = TMP_Sasia
                                DG.Item(5, DG.CurrentRow.Index - 1).Value = TMP_Vleraja
                                _Incizo_Temp()
                                mbush_Gjithsejt()


                                DG.CurrentCell = DG(1, DG.Rows.Count - 1)
                            End If
                        End If
                End Select


            Else
                Select Case e.KeyCode


                    Case Keys.PageUp

                        If DG.CurrentRow.Index >= 0 Then


                            Dim TMP_Cmimi As Double = DG.Item(4, DG.CurrentRow.Index).Value
                            Dim TMP_Sasia As Double = DG.Item(3, DG.CurrentRow.Index).Value
                            TMP_Sasia = TMP_Sasia + 1
                            ' Column 5 is set directly to price × quantity, and columns 14 and 15
                            ' keep their discount values, unlike in _matematika_3.
                            Dim TMP_Vleraja As Double = TMP_Cmimi * TMP_Sasia

                            DG.Item(3, DG.CurrentRow.Index).Value = TMP_Sasia
                            DG.Item(5, DG.CurrentRow.Index).Value = TMP_Vleraja

                            _Incizo_Temp()
                            mbush_Gjithsejt()
                            DG.CurrentCell = DG(1, DG.Rows.Count - 1)
                        End If

                    Case Keys.PageDown

                        If DG.CurrentRow.Index >= 0 Then


                            Dim TMP_Cmimi As Double = DG.Item(4, DG.CurrentRow.Index).Value
                            Dim TMP_Sasia As Double = DG.Item(3, DG.CurrentRow.Index).Value
                            If TMP_Sasia > 1 Then
                                TMP_Sasia = TMP_Sasia - 1
                                Dim TMP_Vleraja As Double = TMP_Cmimi * TMP_Sasia


                                DG.Item(3, DG.CurrentRow.Index).Value = TMP_Sasia
                                DG.Item(5, DG.CurrentRow.Index).Value = TMP_Vleraja

                                _Incizo_Temp()
                                mbush_Gjithsejt()
                                DG.CurrentCell = DG(1, DG.Rows.Count - 1)
                            End If
                        End If
                End Select
            End If

            ' Right arrow does nothing when Prg_Prom_Cena is "DA". Otherwise, on a filled line, it
            ' moves the cursor to column 2.
            If (DG.Item(1, DG.CurrentRow.Index).Value = Nothing) Or IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) Then

                Select Case e.KeyCode

                    Case Keys.Right

                End Select
            Else

                Select Case e.KeyCode

                    Case Keys.Right
                        If DG.CurrentRow.Index >= 0 Then


                            If My.Settings.Prg_Prom_Cena = "DA" Then
                                Exit Select
                            Else
                                ' This is the code that CellEndEdit Case 4 gives to lines entered
                                ' without an article code; the cursor stays put on such lines.
                                If DG.Item(1, DG.CurrentRow.Index).Value = "9000099000099" Then

                                Else
                                    DG.CurrentCell = DG(2, DG.CurrentRow.Index)
                                End If

                            End If

                        End If
                End Select

            End If

            Select Case e.KeyCode
                Case Keys.F1 'FISCAL

                    ' RowCount includes the new-row placeholder, so this holds even with no lines;
                    ' btn_F5_Click makes its own empty check.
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

                ' The button runs first, then the drawer opens, whatever the button's click
                ' handler did.
                Case Keys.F5 'FISCAL

                    If DG.RowCount >= 1 Then
                        btn_F5.PerformClick()
                        _Open_Drawer()
                    End If

                Case Keys.F6 'FISCAL

                    If DG.RowCount >= 1 Then
                        btn_F6.PerformClick()
                        _Open_Drawer()
                    End If

                Case Keys.F7

                    If My.Settings.Prg_Kasa_F7 = 0 Then
                        _Open_Drawer()
                    Else
                        ' With Prg_Kasa_F7 not 0, F7 puts the scale reading into the quantity. It
                        ' uses the current line when in column 3, or the line above when the
                        ' cursor is in the code column of the entry row.
                        If DG.CurrentCell.ColumnIndex = 3 Then
                            DG.Item(3, DG.CurrentRow.Index).Value = Scale_read()
                            _matematika_3(DG.CurrentRow.Index)
                            mbush_Gjithsejt()
                        ElseIf DG.CurrentCell.ColumnIndex = 1 Then
                            ' On the first row this index is -1, and the exception ends in the
                            ' Catch below.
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
                    ' Enter in the quantity column sends the cursor back to the code column. One
                    ' extra LEFT covers column 19, shown at display index 3 when
                    ' Prg_Kasa_Art_Model = 1.
                    If DG.CurrentCell.ColumnIndex = 3 Then
                        If My.Settings.Prg_Kasa_Art_Model = 1 Then
                            My.Computer.Keyboard.SendKeys("{LEFT}{LEFT}{LEFT}")
                        Else
                            My.Computer.Keyboard.SendKeys("{LEFT}{LEFT}")
                        End If

                    End If

            End Select

            ' Ctrl+S reprices every row from column 12, the placeholder included; its empty id
            ' finds no article.
            If (e.KeyCode And Keys.KeyCode) = Keys.S AndAlso e.Modifiers = Keys.Control Then

                For zz = 0 To DG.Rows.Count - 1
                    _Ndro_Cmime_shumic(zz, NotNull(DG.Item(12, zz).Value, ""))
                Next
            End If
        Catch ex As Exception
            ' Any exception only shows its message; steps already done, such as a removed row,
            ' stay done.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the price in column 4 of one row with the article's Art_Cmimi_Shumic_DDV, found by
    ''' matching Art_NrIntern to the given id, and then recomputes the line and the total.
    ''' </summary>
    Sub _Ndro_Cmime_shumic(row As Integer, artikulli_id As String)


        ' Runs only when the grid holds at least one line besides the placeholder.
        If DG.Rows.Count > 1 Then
            Dim SQLconn As New MySqlConnection
            Dim SQLcomm As MySqlDataAdapter
            Dim SQL As String
            Dim DT_temp As New DataTable

            SQLconn.ConnectionString = My.Settings.DBConnStr
            SQLconn.Open()

            SQL = " SELECT Art_Cmimi_Shumic_DDV " & _
                   " FROM art WHERE Art_NrIntern = @artikulli_id ;"

            SQLcomm = New MySqlDataAdapter(SQL, SQLconn)
            SQLcomm.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)

            DT_temp.Clear()

            ' The connection is closed even when Fill throws; the exception still reaches the
            ' caller.
            Try
            SQLcomm.Fill(DT_temp)
            Finally
            SQLconn.Close()
            End Try

            If Not DT_temp.Rows.Count = 0 Then
                ' A stored price of 0 leaves the row unchanged, as does an id with no match.
                If DT_temp.Rows(0)(0) = 0 Then
                    Exit Sub
                Else
                    DG.Item(4, row).Value = DT_temp.Rows(0)(0)
                    ' _matematika_3 rounds the quantity and price, clears discount columns 14 and
                    ' 15, and moves the cursor to the entry row.
                    _matematika_3(row)
                    mbush_Gjithsejt()
                End If
            End If

        End If


    End Sub


    ''' <summary>
    ''' Builds a printer control sequence starting with ESC and "p" and passes it to
    ''' RawPrinter.PrintRaw with the printer name from llog_Print_Emri.
    ''' </summary>
    Sub _Open_Drawer()
        Dim Printername As String = ""
        Dim szFileName As String = Printername

        Dim Escape1 As String
        Dim Escape_Part As String

        Dim e As Integer

        Escape_Part = Chr(27) + "p" + Chr(48) + Chr(64) + Chr(64)
        Escape1 = Escape_Part

        Printername = My.Settings.llog_Print_Emri

        szFileName = Printername
        Call RawPrinter.PrintRaw(Printername, Escape1)
        Return

    End Sub

    ''' <summary>
    ''' Returns True only when a prg_user row has this password and the User_Level of the first
    ''' match is above 3. For example, level 4 passes and level 3 fails.
    ''' </summary>
    Function logini(passi As String) As Boolean

        Dim Query As String = " SELECT prg_user.User_Level" &
                     " FROM prg_user" &
                     " WHERE prg_user.User_Pass = @passi;"

        Dim DT_PRODUKTI As New DataTable

        ' A database error is shown in full; the table then stays empty, so the result is False.
        Try

            Dim SQLConn As New MySqlConnection(My.Settings.DBConnStr)
            SQLConn.Open()

            Dim SQLComm As New MySqlCommand

            DT_PRODUKTI.Clear()
            Dim SQLdata As New MySqlDataAdapter(Query, SQLConn)
            SQLdata.SelectCommand.Parameters.AddWithValue("@passi", passi)
            Try
            SQLdata.Fill(DT_PRODUKTI)
            Finally
            SQLConn.Close()
            End Try


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        If DT_PRODUKTI.Rows.Count = 0 Then
            Return False
        End If

        If DT_PRODUKTI.Rows(0)(0) > 3 Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Stops on failed Kontrollo, an empty grid, or a total above Prg_Fiscal_limit. It then
    ''' collects payment when enabled, prints the fiscal receipt, and closes or clears the tablet
    ''' display when configured.
    ''' </summary>
    Private Sub btn_F5_Click(sender As System.Object, e As System.EventArgs) Handles btn_F5.Click

        If Kontrollo() = False Then
            Select Case _gjuha()
                Case "mk"
                    MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Case "sq"
                    MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical, "KUJDES !!!")
                Case "tr"

                    MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical, "DIKAT !!!")
                Case Else
                    MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End Select

            Exit Sub
        End If

        ' Rows.Count - 1 = 0 means only the placeholder row exists.
        If DG.Rows.Count - 1 = 0 Then Exit Sub

        ' A total above Prg_Fiscal_limit is refused before any payment or print step.
        If t_gjithsejt.Value > My.Settings.Prg_Fiscal_limit Then
            Dim msg As String = ""
            Dim tit As String = ""
            Select Case _gjuha()
                Case "mk"
                    msg = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                    tit = "ВНИМАНИЕ !!!!"
                Case "sq"
                    msg = "Sipas Ligjit , llogari fiskale më shume se " & My.Settings.Prg_Fiscal_limit & " den. nuk lejohet të shtypet."
                    tit = "KUJDES !!!!"
                Case "tr"
                    msg = "Finans Kanunu’na göre " & My.Settings.Prg_Fiscal_limit & "’in üzerinde mali için yazdıramazsınız."
                    tit = "ÖNLEM !!!!"
                Case Else
                    msg = "Според закон за Финансии на РСМ фискални повеќе од " & My.Settings.Prg_Fiscal_limit & " ден не сте во мозност да испечатите."
                    tit = "ВНИМАНИЕ !!!!"

            End Select
            MsgBox(msg, MsgBoxStyle.Critical, tit)
            Exit Sub
        End If


        ' With Prg_arka_kusur = 1, a total at or above Prg_arka_vlera opens the payment dialog,
        ' while a smaller total zeroes payment and change. With other values, both fields keep
        ' what they held.
        If My.Settings.Prg_arka_kusur = 1 Then
            If t_gjithsejt.Value >= My.Settings.Prg_arka_vlera Then

                Dim dlg As New POS_Kusur_Par
                dlg.Par_BrDOk = t_gjithsejt.Value
                dlg.ShowDialog()
                Dim TMP_Kusuri As Double = dlg.t_uplata.Value
                t_uplata.Value = TMP_Kusuri
                ' Change is paid minus total; for example, 1000 paid on 740 gives 260.
                t_Kusur.Value = TMP_Kusuri - t_gjithsejt.Value

                ' Payment and change are written before this check, so a cancelled dialog still
                ' leaves them filled, but nothing is printed.
                If dlg.DialogResult = Windows.Forms.DialogResult.Cancel Then

                    Exit Sub
                End If

            Else
                t_uplata.Value = 0
                t_Kusur.Value = 0
            End If
        End If




        Print_Fiskall()

        ' Close does not leave the method, so the tablet display is still cleared afterwards when
        ' enabled.
        If Par_PrejIspratnice = 1 Then Me.Close()
        If My.Settings.Prg_Client_Tablet_Display = 1 Then
            _Delete_art_Tablet()
        End If
    End Sub

End Class
