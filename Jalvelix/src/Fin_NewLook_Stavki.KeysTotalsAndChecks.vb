' Keyboard handling, totals, validation and saving for the line grid DG of one accounting order;
' column 0 holds the row number, 1 the date, 2 the account, 3 the description, 4 the debit, 5 the
' credit, 6 the FID note and 7 the account name. Grid edits recompute the debit and credit totals
' through shum, and each total change updates the two difference boxes, which turn salmon when
' negative. Saving runs kontrollo over every row, deletes the order's stored lines with
' fshi_stavki or fshi_stavki_Mat, and only when fshiOK is set calls INCIZO and checks incizimiOK.
' Text comparison here is case-insensitive, so Par_LlojForme matches "Mat", "Update" or "insert"
' in any letter case.
Option Compare Text

Imports System.Data.DataSet
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Deployment
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Drawing


Partial Public Class Fin_NewLook_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by rbr to the current cell's column and row when the grid is renumbered.
    ''' </summary>
    Dim col As Integer
    Dim row As Integer

    ''' <summary>
    ''' Cleared to 0 before each INCIZO call; the save closes the form only when it reads 1
    ''' afterwards.
    ''' </summary>
    Dim incizimiOK As Byte
    ''' <summary>
    ''' Cleared at the start of each delete and set only after the DELETE ran, so btn_Snimi_Click
    ''' can stop before re-inserting lines.
    ''' </summary>
    Dim fshiOK As Boolean
#Region "Shumi"
    ' _________________________________________________________________________ 
    Private Function shum(ByVal colona As Integer)
        ' Cells that are blank, DBNull or text are skipped by IsNumeric, so an empty row adds
        ' nothing; the Double result comes back untyped as Object.
        Dim Rez As Double = 0
        For i = 0 To DG.RowCount - 1
            If IsNumeric(DG(colona, i).Value) Then
                Rez += DG(colona, i).Value
            End If
        Next
        Return Rez
    End Function
#End Region

#Region "Br Rbr"
    ' _________________________________________________________________________ 
    Private Sub rbr()
        Dim i As Integer
        col = DG.CurrentCell.ColumnIndex
        row = DG.CurrentCell.RowIndex
        ' Running one past the last index and skipping 0 writes i into row i-1, so the rows are
        ' numbered 1 to Count in column 0.
        For i = 0 To DG.Rows.Count
            If i >= 1 Then
                DG.Rows(i - 1).Cells(0).Value = i
            End If
        Next i
    End Sub
#End Region

#Region "Keys"

    ' _________________________________________________________________________ 
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                Try
                    ' Any exception, for example when a row cannot be removed, is swallowed and
                    ' the totals are then left as they were.
                    DG.Rows.RemoveAt(DG.CurrentRow.Index)
                    txt_pobaruva.Value = shum(5)
                    txt_dolzi.Value = shum(4)
                Catch ex As Exception
                End Try
            Case Keys.Insert
                Try
                    ' The empty row goes directly below the current one, not at the end of the
                    ' grid.
                    DG.Rows.Insert(DG.CurrentRow.Index + 1)
                    DG.Refresh()

                    txt_pobaruva.Value = shum(5)
                    txt_dolzi.Value = shum(4)
                Catch ex As Exception
                End Try

            ' After kopjo copies from the row above, both totals are recomputed because columns 4
            ' or 5 may have changed.
            Case Keys.F12 'Кopiraj posledna
                kopjo()
                txt_pobaruva.Value = shum(5)
                txt_dolzi.Value = shum(4)

            Case Keys.F9 'Snimi
                ' _Edit_Mode 2 also blocks printing under F5, so neither save nor print is
                ' reachable from the keyboard in that mode.
                If _Edit_Mode <> 2 Then btn_Snimi.PerformClick() 'Ne dozvoluva snimanje vo predhodna godina, toa mozi da se dozvoli, ako u slucaj ne e ovaa prazna
            Case Keys.F4
                F4_DnevenPromet()
            Case Keys.F5 'Printaj naloog za knizenje
                If _Edit_Mode <> 2 Then PRINT() 'Ne dozvoluva printanje vo predhodna godina
            Case Keys.F6 'Konto - Analitika
                ' The account in column 2 of the current row is passed to KARTICA.
                KARTICA(DG(2, DG.CurrentRow.Index).Value)
            Case Keys.F8 'Konto - Sintetika
                SINTETIKA()
            Case Keys.Escape
                DILEXIT()
            Case Keys.F11 'Pomosno.
                f11_help()
        End Select

        ' The first row is skipped because both cases below read the row above it.
        If Not (DG.CurrentRow.Index <= 0) Then
            Select Case DG.CurrentCell.ColumnIndex
                Case 1 'Validacija Datum
                    Select Case e.KeyCode
                        Case Keys.Enter
                            ' An empty date takes the date of the row above; the cell goes salmon
                            ' if that row is empty too or its year differs from the working year,
                            ' and white otherwise.
                            If IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) = True Then
                                If IsDBNull(DG.Item(1, DG.CurrentRow.Index - 1).Value) = True Then
                                    DG.CurrentCell.Style.BackColor = Color.LightSalmon
                                Else 'Treba da ja zeme vrednosta od poslednata cela 
                                    Dim DatumString As Date = DG.Item(1, DG.CurrentRow.Index - 1).Value
                                    If DatumString.Year <> My.Settings.Prg_Rabotna_Godina Then
                                        DG.CurrentCell.Style.BackColor = Color.LightSalmon
                                    Else
                                        DG.CurrentCell.Style.BackColor = Color.White
                                    End If
                                    DG(1, DG.CurrentRow.Index).Value = DG(1, DG.CurrentRow.Index - 1).Value
                                End If
                            Else
                                Dim DatumString As Date = DG.Item(1, DG.CurrentRow.Index).Value
                                If DatumString.Year <> My.Settings.Prg_Rabotna_Godina Then
                                    DG.CurrentCell.Style.BackColor = Color.LightSalmon
                                Else
                                    DG.CurrentCell.Style.BackColor = Color.White
                                End If
                            End If
                    End Select
                ' Enter in the description column copies the row above's text over whatever the
                ' current cell holds.
                Case 3 'Rakovanje na Upis!
                    Select Case e.KeyCode
                        Case Keys.Enter
                            DG.Item(3, DG.CurrentRow.Index).Value = DG.Item(3, DG.CurrentRow.Index - 1).Value
                    End Select


            End Select
        End If

    End Sub

    ' _________________________________________________________________________
#End Region

    ''' <summary>
    ''' The register dialog opens only for a dated row with a numeric account and a positive credit
    ''' in column 5.
    ''' </summary>
    Public Sub F4_DnevenPromet()
        If IsDate(DG.Item(1, DG.CurrentRow.Index).Value) = True Then
            If IsNumeric(DG.Item(2, DG.CurrentRow.Index).Value) = True Then
                If DG.Item(5, DG.CurrentRow.Index).Value > 0 Then
                    Dim Konto As String = DG.Item(2, DG.CurrentRow.Index).Value
                    ' An account shorter than three characters matches none. Only its first three are
                    ' compared, so 1020 matches 102.
                    If Konto.Length > 3 Then Konto = Konto.Substring(0, 3)

                    ' Example: account 6631 is cut to 663 and opens the dialog with the row's date
                    ' and credit; 4010 becomes 401 and does nothing.
                    If Konto = "102" Or Konto = "663" Or Konto = "660" Or Konto = "100" Then 'Za Smetki od pobaruvanja i Srestva Obezbedeni od banki
                        Dim F = New Fin_DnevenPromet_Register
                        F.Par_Datum = DG.Item(1, DG.CurrentRow.Index).Value
                        F.Par_Iznos = DG.Item(5, DG.CurrentRow.Index).Value
                        F.ShowDialog()
                    End If
                End If
            End If
        End If

    End Sub

    'Koopjo
    ' _________________________________________________________________________ 
#Region "Kopjo"
    ''' <summary>
    ''' Copies into the current cell from the same row's predecessor, chosen by the current column;
    ''' column 6 is excluded so the FID note that kontrollo checks in Mat mode is never copied.
    ''' </summary>
    Private Sub kopjo()
        Dim Duguva As Double
        Dim Pobaruva As Double

        Try
            If Not (DG.CurrentRow.Index <= 0) Then
                Select Case DG.CurrentCell.ColumnIndex

                    Case 6 ' Ne dozvoluva Kopiranje na ova pole
                    Case 1
                        If IsDate(DG.Item(1, DG.CurrentRow.Index - 1).Value) = True Then
                            DG(1, DG.CurrentRow.Index).Value = DG(1, DG.CurrentRow.Index - 1).Value
                        End If
                    Case 2
                        Try
                            ' Columns 2 and 7 take whatever lbl_konto and lbl_kontoemri hold after
                            ' konto_kerko runs on the account above; a failure leaves both cells
                            ' unchanged.
                            konto_kerko(DG(2, DG.CurrentRow.Index - 1).Value)
                            DG(2, DG.CurrentRow.Index).Value = lbl_konto.Text
                            DG(7, DG.CurrentRow.Index).Value = lbl_kontoemri.Text
                        Catch ex As Exception
                        End Try
                    Case 3
                        Try
                            DG(3, DG.CurrentRow.Index).Value = DG(3, DG.CurrentRow.Index - 1).Value
                        Catch ex As Exception
                        End Try
                    Case 4
                        ' The amount is taken from whichever side of the row above is numeric,
                        ' debit first. Example: a credit of 300 above with the cursor in the debit
                        ' column gives a debit of 300. When neither side is numeric, 0 is written.
                        If IsNumeric(DG(4, (DG.CurrentRow.Index - 1)).Value) = True Then
                            Duguva = DG(4, (DG.CurrentRow.Index - 1)).Value
                        ElseIf IsNumeric(DG(5, (DG.CurrentRow.Index - 1)).Value) = True Then
                            Duguva = DG(5, (DG.CurrentRow.Index - 1)).Value
                        End If
                        DG(4, DG.CurrentRow.Index).Value = Duguva
                    Case 5
                        ' Same rule as column 4, so a debit above is copied into the credit column
                        ' as a credit.
                        If IsNumeric(DG(4, (DG.CurrentRow.Index - 1)).Value) = True Then
                            Pobaruva = DG(4, (DG.CurrentRow.Index - 1)).Value
                        ElseIf IsNumeric(DG(5, (DG.CurrentRow.Index - 1)).Value) = True Then
                            Pobaruva = DG(5, (DG.CurrentRow.Index - 1)).Value
                        End If
                        DG(5, DG.CurrentRow.Index).Value = Pobaruva

                End Select
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
#End Region

#Region "UpdateTotal"
    ' _________________________________________________________________________ 
    Private Sub txt_dolzi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dolzi.ValueChanged
        ' Both differences are recomputed whenever either total changes. Example: debit 1000 and
        ' credit 800 give 200 here and -200 in txt_raz_dolzi, which then turns salmon; a balanced
        ' order gives 0 in both.
        txt_raz_pod.Value = txt_dolzi.Value - txt_pobaruva.Value
        txt_raz_dolzi.Value = txt_pobaruva.Value - txt_dolzi.Value
    End Sub

    Private Sub txt_pobaruva_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_pobaruva.ValueChanged
        txt_raz_pod.Value = txt_dolzi.Value - txt_pobaruva.Value
        txt_raz_dolzi.Value = txt_pobaruva.Value - txt_dolzi.Value
    End Sub

#End Region

#Region "Akcents"
    'AKCENTI NA VREDNOSTITE !!!
    ' _________________________________________________________________________ 
    Private Sub txt_raz_dolzi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_raz_dolzi.ValueChanged
        ' Only a negative difference is highlighted, so at most one of the two boxes is salmon at
        ' a time.
        If txt_raz_dolzi.Value < 0 Then txt_raz_dolzi.Appearance.BackColor = Color.LightSalmon Else txt_raz_dolzi.Appearance.BackColor = Color.White
    End Sub

    Private Sub txt_raz_pod_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_raz_pod.ValueChanged
        If txt_raz_pod.Value < 0 Then txt_raz_pod.Appearance.BackColor = Color.LightSalmon Else txt_raz_pod.Appearance.BackColor = Color.White
    End Sub
#End Region

#Region "SINTETIKA BUTTON"
    ' _________________________________________________________________________ 
    Private Sub UltraButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton4.Click
        SINTETIKA()
    End Sub

#End Region


#Region "Kontrolo1"
    ' _________________________________________________________________________ 
    Private Function kontrollo() As Boolean

        ' Returns False at the first failing cell, which is coloured salmon; cells checked before
        ' it are reset to white.
        Dim Datumot_Promenliva As Date
        Dim Datumot_Promenliva_Godina As Integer

        Dim FID As String
        ' FID is filled only in Mat mode, the only mode that compares against it below.
        If Par_LlojForme = "Mat" Then FID = Par_OldFID


        For i = 0 To DG.Rows.Count - 1 Step 1
            ' The grid's empty new row at the bottom is ignored.
            If DG.Rows(i).IsNewRow = True Then Continue For

            If Funkcionet_Perbashketa.NotNull(DG(1, i).Value, Nothing) Is Nothing Then
                DG(1, i).Style.BackColor = Color.LightSalmon
                Return False
            Else
                ' A present date must fall in the working year; for example, 2023-12-31 with
                ' working year 2024 fails.
                Datumot_Promenliva = DG(1, i).Value
                Datumot_Promenliva_Godina = Datumot_Promenliva.Year
                If Datumot_Promenliva_Godina <> My.Settings.Prg_Rabotna_Godina Then
                    DG(1, i).Style.BackColor = Color.LightSalmon
                    Return False
                Else
                    DG(1, i).Style.BackColor = Color.White
                End If
            End If
            ' The account fails when empty or when it holds only spaces after trimming.
            If Funkcionet_Perbashketa.NotNull(DG(2, i).Value, "") = "" Then
                DG(2, i).Style.BackColor = Color.LightSalmon
                Return False
            Else
                If Trim(DG(2, i).Value) = "" Or Funkcionet_Perbashketa.NotNull(DG(2, i).Value, Nothing) Is Nothing Then
                    DG(2, i).Style.BackColor = Color.LightSalmon
                    Return False
                Else
                    DG(2, i).Style.BackColor = Color.White

                End If
            End If
            ' The description follows the same rule: empty or blank after trimming fails.
            If Funkcionet_Perbashketa.NotNull(DG(3, i).Value, "") = "" Then
                DG(3, i).Style.BackColor = Color.LightSalmon
                Return False
            Else
                If Trim(DG(3, i).Value) = "" Then
                    DG(3, i).Style.BackColor = Color.LightSalmon
                    Return False
                Else
                    DG(3, i).Style.BackColor = Color.White
                End If
            End If

            ' Only with this setting at 0 must exactly one side be positive: 100 debit with 0
            ' credit passes, 0 and 0 fails, 50 and 50 fails. DBNull counts as 0.
            If My.Settings.Prg_Opt_FinStavki_DolziPobaruva = 0 Then
                Dim Dolzi As Object = If(IsDBNull(DG(4, i).Value), 0, DG(4, i).Value)
                Dim Pobaruva As Object = If(IsDBNull(DG(5, i).Value), 0, DG(5, i).Value)
                If Dolzi = 0 And Pobaruva > 0 Then
                    DG(4, i).Style.BackColor = Color.White
                    DG(5, i).Style.BackColor = Color.White
                ElseIf Pobaruva = 0 And Dolzi > 0 Then
                    DG(4, i).Style.BackColor = Color.White
                    DG(5, i).Style.BackColor = Color.White
                Else
                    If Dolzi = 0 And Pobaruva = 0 Then
                        DG(4, i).Style.BackColor = Color.LightSalmon
                        DG(5, i).Style.BackColor = Color.LightSalmon
                        Return False
                    ElseIf Dolzi > 0 And Pobaruva > 0 Then
                        DG(4, i).Style.BackColor = Color.LightSalmon
                        DG(5, i).Style.BackColor = Color.LightSalmon
                        Return False
                    End If
                End If
            End If

            ' The header date is checked inside the loop, once per row; with no data rows the loop
            ' body never runs and the function returns True.
            Datumot_Promenliva = txt_Datum.Value
            Datumot_Promenliva_Godina = Datumot_Promenliva.Year
            If Datumot_Promenliva_Godina <> My.Settings.Prg_Rabotna_Godina Then
                MsgBox("Проверете датум на Книжење ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                Return False
            End If

            If Par_LlojForme = "Mat" Then
                ' In Mat mode every row's column 6 must equal Par_OldFID, so that the stored lines
                ' can later be found again by fshi_stavki_Mat.
                If DG(6, i).Value <> FID Then
                    DG(6, i).Style.BackColor = Color.LightSalmon
                    MsgBox("Полето ФИД/Забелешка треба ОБАВЕЗНО да ја има Оваа Вредност: " & Par_OldFID & "  Во Спротивно ќе има Пореметувања при автоматско книжења помеќу Материјално и Финансиско", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                    Return False
                Else
                    DG(6, i).Style.BackColor = Color.White
                End If
            End If


        Next
        Return True
    End Function
#End Region


#Region "Fshi Stavki"
    ' _________________________________________________________________________ 
    Public Sub fshi_stavki(ByVal tipnal As Integer, ByVal brnal As Integer, ByVal datumnal As Date)
        Dim MySqlConn As MySqlConnection = Nothing
        fshiOK = False
        Try

            MySqlConn = New MySqlConnection(My.Settings.DBConnStr)
            Dim rec As Integer = DG.Rows.Count
            Dim date1 As Date = txt_Datum.Text
            Dim MySqlCmd As New MySqlCommand

            Dim q_brisi_nalog As String
            ' Removes every stored line of the order, matched by order type, order number and
            ' order date together.
            q_brisi_nalog = "DELETE FROM Fin_Stav WHERE Fin_Stav.fin_stav_tip_nal_ID = @tipnal AND Fin_Stav.Fin_Stav_br_Nalog = @brnal  AND Fin_Stav.Fin_Stav_Datum_Nal=@datumnal;"

            MySqlConn.Open()
            With MySqlCmd
                .CommandText = q_brisi_nalog
                .Connection = MySqlConn
                .Parameters.AddWithValue("@tipnal", tipnal)
                .Parameters.AddWithValue("@brnal", brnal)
                ' The date goes to the server as a yyyy-MM-dd string, so only the calendar day has
                ' to match.
                .Parameters.AddWithValue("@datumnal", Format(datumnal, "yyyy-MM-dd"))
                .ExecuteNonQuery()

            End With
            MySqlConn.Close()
            fshiOK = True


        Catch ex As Exception
            ' The error is only shown. The caller does not go on to INCIZO when the delete failed.
            MsgBox(ex.ToString)
        Finally
            If MySqlConn IsNot Nothing Then MySqlConn.Close()
        End Try
    End Sub
    Public Sub fshi_stavki_Mat(ByVal tipnal As Integer, ByVal brnal As Integer, ByVal datumnal As Date, ByVal OldiFidja As String)
        Dim MySqlConn As MySqlConnection = Nothing
        fshiOK = False
        Try

            MySqlConn = New MySqlConnection(My.Settings.DBConnStr)
            Dim rec As Integer = DG.Rows.Count
            Dim date1 As Date = txt_Datum.Text
            Dim MySqlCmd As New MySqlCommand

            Dim q_brisi_nalog As String
            ' The extra description filter deletes only the lines carrying the given FID; other
            ' lines of the same order stay.
            q_brisi_nalog = "DELETE FROM Fin_Stav WHERE fin_stav_tip_nal_ID = @tipnal AND Fin_Stav_br_Nalog = @brnal  AND Fin_Stav_Datum_Nal=@datumnal AND  fin_stav.Fin_Stav_pershkrim = @oldfid;"

            MySqlConn.Open()
            With MySqlCmd
                .CommandText = q_brisi_nalog
                .Connection = MySqlConn
                .Parameters.AddWithValue("@tipnal", tipnal)
                .Parameters.AddWithValue("@brnal", brnal)
                .Parameters.AddWithValue("@datumnal", Format(datumnal, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@oldfid", OldiFidja)
                .ExecuteNonQuery()

            End With
            MySqlConn.Close()
            fshiOK = True


        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MySqlConn IsNot Nothing Then MySqlConn.Close()
        End Try
    End Sub

#End Region


#Region "Snimi"
    ' _________________________________________________________________________ 
    Private Sub btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Snimi.Click
        ' Disabled for the whole save so a second click cannot start another save; each early exit
        ' re-enables it.
        btn_Snimi.Enabled = False
        Select Case Par_LlojForme
            ' In insert mode there are no stored lines yet, so nothing is deleted before INCIZO
            ' and kontrollo is not called here.
            Case "insert"
                incizimiOK = 0
                _Global_Nalog_STOP = 0
                INCIZO()

                If incizimiOK = 1 Then Me.Close()

            Case "Update"
                If kontrollo() = False Then
                    MsgBox("Снимањето нее извршено, Ве молиме во колоните Датум , Конто, Упис и во Должи/Побарува да имаат вредности", MsgBoxStyle.Critical, "ВНИМАНИЕ!!!")
                Else
                    ' Old_Datum is passed, not the header date, so the previously stored lines are
                    ' found even when the date was edited; the delete runs first so the grid's
                    ' rows then replace them instead of being added beside them.
                    fshi_stavki(txt_tipNalog.Text, txt_nalogbr.Text, Old_Datum)
                    If Not fshiOK Then btn_Snimi.Enabled = True : Exit Sub
                    incizimiOK = 0
                    _Global_Nalog_STOP = 0
                    INCIZO()
                    ' If the insert did not report success, the form stays open and the button is
                    ' re-enabled below.
                    If incizimiOK = 1 Then Me.Close()
                End If

            Case "Mat"
                If kontrollo() = False Then
                    MsgBox("Снимањето нее извршено, Ве молиме во колоните Датум , Конто, Упис и во Должи/Побарува да имаат вредности", MsgBoxStyle.Critical, "ВНИМАНИЕ!!!")
                Else
                    ' Only the lines with the current FID are deleted and replaced, leaving the
                    ' order's other lines in place.
                    fshi_stavki_Mat(txt_tipNalog.Text, txt_nalogbr.Text, Old_Datum, Par_OldFID)
                    If Not fshiOK Then btn_Snimi.Enabled = True : Exit Sub
                    incizimiOK = 0
                    _Global_Nalog_STOP = 0
                    INCIZO()
                    ' A failed insert shows a message and keeps the form open; on success the form
                    ' closes.
                    If incizimiOK = 0 Then MsgBox("Проблеми со Снимање на Податоците, Нее можно Снимање на податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!") : btn_Snimi.Enabled = True : Exit Sub
                    Me.Close()
                End If

            Case "Datatable"
                If kontrollo() = False Then
                    MsgBox("Снимањето нее извршено, Ве молиме во колоните Датум , Конто, Упис и во Должи/Побарува да имаат вредности", MsgBoxStyle.Critical, "ВНИМАНИЕ!!!")
                Else
                    ' Same flow as Mat, but the FID to delete by comes from _DT_Old_FID.
                    fshi_stavki_Mat(txt_tipNalog.Text, txt_nalogbr.Text, Old_Datum, _DT_Old_FID)
                    If Not fshiOK Then btn_Snimi.Enabled = True : Exit Sub
                    incizimiOK = 0
                    _Global_Nalog_STOP = 0
                    INCIZO()
                    If incizimiOK = 0 Then MsgBox("Проблеми со Снимање на Податоците, Нее можно Снимање на податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!") : btn_Snimi.Enabled = True : Exit Sub
                    Me.Close()
                End If
        End Select
        btn_Snimi.Enabled = True
    End Sub
#End Region

End Class
