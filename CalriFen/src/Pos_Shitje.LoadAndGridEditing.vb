' Loads and edits the line items of a point-of-sale receipt held in the grid DG. On load, the form
' applies settings-driven column visibility and screen-width sizing, focuses the first barcode
' cell and reloads saved lines through ReadTSV. Each finished cell edit is routed by column index:
' barcode or name lookup, quantity, price checks against a minimum and a purchase threshold, and
' discount or net price with a minimum-price clamp. Whatever the column, the receipt total is then
' recomputed by mbush_Gjithsejt and the lines are saved by _Incizo_Temp. CellEnter and CellEndEdit
' share __BarCodi, and Option Compare Text makes every string comparison here case-insensitive,
' including the language and program-type checks.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports GemBox.Email
Imports GemBox
Imports System.Net.Mail
Imports Infragistics.Win
Imports MySql.Data.MySqlClient

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When set to 1, Load hides and disables the F1, F8, F10 and club card buttons; any other
    ''' value leaves them as designed.
    ''' </summary>
    Public Property Par_PrejIspratnice As Byte

    ''' <summary>
    ''' Order matters: fillimi_Formes runs before the stock and article tables are built, and the
    ''' grid must hold at least one row (such as the new-entry row) before Rows(0) is focused at the
    ''' end.
    ''' </summary>
    Private Sub Pos_Shitje_Load(ByVal sender As Object, ByVal e As EventArgs)
        Timer2.Start()
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)

        fillimi_Formes()

        ' Stock rows are prepared only when the register tracks stock, and column 16 is hidden in
        ' the opposite case, so the two settings stay paired.
        If My.Settings.Prg_Zaliha_Kasa = 1 Then Funkcionet_Perbashketa._Krijo_Zaliha_Art(t_ProdMesto.Text, t_data.Text)
        DT_Art = Mbush_DT_art()
        If My.Settings.Prg_Zaliha_Kasa = 0 Then DG.Columns(16).Visible = False

        ' In a single-line If, both colon-separated statements belong to the Then branch, so the
        ' model column moves to display position 3 only when it is shown; the extra Tab sent after
        ' a barcode lookup relies on this position.
        If My.Settings.Prg_Kasa_Art_Model = 1 Then DG.Columns(19).DisplayIndex = 3 : DG.Columns(19).Visible = True Else DG.Columns(19).Visible = False
        If My.Settings.Prg_Kasa_GrupaArt = 1 Then DG.Columns(20).Visible = True Else DG.Columns(20).Visible = False

        Dim centralizedStatus As Boolean
        Dim screenWidth As Integer
        screenWidth = Screen.PrimaryScreen.Bounds.Width
        ' Three width bands: up to 1024 pixels and 1025 to 1366 pixels get 13-point fonts, fixed
        ' column widths and row heights; wider screens only let the name column fill the spare
        ' space.
        If screenWidth <= 1024 Then
            DG.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 13, FontStyle.Regular)
            DG.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 13, FontStyle.Regular)
            DG.AlternatingRowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 13, FontStyle.Regular)
            DG.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            DG.Columns(1).Width = 130
            DG.Columns(2).Width = 200
            DG.Columns(3).Width = 70
            DG.Columns(4).Width = 100
            DG.Columns(5).Width = 100
            DG.Columns(19).Width = 150
            DG.RowTemplate.Height = 25
            DG.RowHeadersWidth = 25
        ElseIf screenWidth > 1024 And screenWidth <= 1366 Then
            DG.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 13, FontStyle.Regular)
            DG.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 13, FontStyle.Regular)
            DG.AlternatingRowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 13, FontStyle.Regular)
            DG.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            DG.Columns(1).Width = 170
            DG.Columns(2).Width = 200
            DG.Columns(3).Width = 80
            DG.Columns(4).Width = 100
            DG.Columns(5).Width = 100
            DG.Columns(19).Width = 200
            DG.RowTemplate.Height = 30
            DG.RowHeadersWidth = 30
        Else
            DG.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
        End If

        If Par_PrejIspratnice = 1 Then
            btn_F1.Visible = False
            btn_F8.Visible = False
            btn_F10.Visible = False
            btn_ClubCard.Visible = False

            btn_F1.Enabled = False
            btn_F8.Enabled = False
            btn_F10.Enabled = False
            btn_ClubCard.Enabled = False
        End If

        ' Starting in column 1 of the first row lets the cashier scan or type a barcode at once.
        DG.Select()
        DG.CurrentCell = DG.Rows(0).Cells(1)
        DG.Focus()

        centralizedStatus = Funkcionet_Perbashketa.Kontrollo_Server_OK()
        ' Restores lines saved earlier for this sales point and register; CInt throws if the
        ' register number text is not numeric.
        _Display_Temp(t_ProdMesto.Text, CInt(t_nrarkes.Text))

    End Sub
    ''' <summary>
    ''' Delegates to ReadTSV and shows any exception text in a message box instead of letting it
    ''' escape, so the form still opens when reloading fails.
    ''' </summary>
    Sub _Display_Temp(ByVal prmes As String, ByVal arka As Integer)

        Try
            ReadTSV()
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Remembers the barcode before editing starts, so CellEndEdit can put it back when a quantity
    ''' is typed into the barcode cell of a filled row.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEnter
        __BarCodi = DG.Item(1, DG.CurrentRow.Index).Value
    End Sub

    ''' <summary>
    ''' Rewrites column 0 of every row with its 1-based position on each row entry, so numbering
    ''' closes up after rows are removed; the cost grows with the row count.
    ''' </summary>
    Private Sub DG_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.RowEnter
        Dim i As Integer
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Handles the end of an edit according to the column that was edited. Every branch that does
    ''' not throw falls through to the total and temporary-save steps after the Select, including
    ''' branches that remove a row; an exception skips those steps and is shown as text.
    ''' </summary>
    Private Sub DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim barcodi As String

        Try

            Select Case DG.CurrentCell.ColumnIndex

                Case 0

                Case 1
                    barcodi = DG.Item(1, DG.CurrentRow.Index).Value
                    ' A whole number is a code: more than 6 characters is padded to 13 and looked
                    ' up as a barcode ("4005808" becomes "0000004005808"), otherwise it is padded
                    ' to 6 and looked up as an internal number ("123" becomes "000123").
                    If IsNumeric(barcodi) Then
                        ' CLng rounds, so a fractional entry such as "2.5" fails this test (2
                        ' versus 2.5) and is taken as a quantity instead of a code.
                        If CLng(barcodi) = CDbl(barcodi) Then
                            If barcodi.Count > 6 Then
                                barcodi = barcodi.PadLeft(13, "0")
                                ArtID_Kerko_Barkod(barcodi)
                            Else
                                barcodi = barcodi.PadLeft(6, "0")
                                ArtID_Kerko_NrIntern(barcodi, DG.CurrentRow.Index)
                            End If
                        Else
                            ' A zero quantity marks the blank entry row, so the number becomes the
                            ' quantity of the row above: typing 2.5 under an item sets that item
                            ' to 2.5, clears this cell and moves the cursor up. On a filled row
                            ' the number becomes this row's quantity and the barcode saved in
                            ' __BarCodi is restored.
                            If (CDbl(DG.Item(3, DG.CurrentRow.Index).Value) = 0) Then
                                Dim a As Double
                                a = DG.Item(1, DG.CurrentRow.Index).Value
                                DG.Item(3, DG.CurrentRow.Index - 1).Value = a
                                DG.Item(1, DG.CurrentRow.Index).Value = ""
                                My.Computer.Keyboard.SendKeys("{UP}")
                                _matematika_3(DG.CurrentRow.Index - 1)
                                mbush_Gjithsejt()
                            Else
                                Dim a As Double
                                a = DG.Item(1, DG.CurrentRow.Index).Value
                                DG.Item(3, DG.CurrentRow.Index).Value = a
                                DG.Item(1, DG.CurrentRow.Index).Value = __BarCodi
                                _matematika_3(DG.CurrentRow.Index)
                                mbush_Gjithsejt()
                            End If
                        End If
                    Else
                        ' Text is searched by name; Art_Kerko_Emer leaves its choice in AABrowse,
                        ' and an empty result means nothing was picked, so the cursor is only
                        ' moved up. With this setting at 1 the chosen code is passed as is,
                        ' otherwise it is padded to 6 characters.
                        If My.Settings.Prg_Opt_Art_Barcode_Char = 1 Then
                            If barcodi = "" Then
                                _Artikli_U_Gjet = 0
                            Else
                                Art_Kerko_Emer(barcodi)
                                If AABrowse = "" Then
                                    My.Computer.Keyboard.SendKeys("{UP}")
                                Else
                                    ArtID_Kerko_NrIntern(AABrowse, DG.CurrentRow.Index)
                                End If
                            End If
                        Else
                            If barcodi = "" Then
                                _Artikli_U_Gjet = 0
                            Else
                                Art_Kerko_Emer(barcodi)
                                barcodi = AABrowse.PadLeft(6, "0")
                                If AABrowse = "" Then
                                    My.Computer.Keyboard.SendKeys("{UP}")
                                Else
                                    ArtID_Kerko_NrIntern(barcodi, DG.CurrentRow.Index)
                                End If
                            End If
                        End If
                    End If

                    ' The simulated keys are processed after this handler returns, moving the
                    ' cursor from the barcode cell onto the row just filled; one extra Tab is
                    ' needed while the model column sits at display position 3.
                    If _Artikli_U_Gjet = 1 Then
                        If My.Settings.Prg_Pos_Kursor_Kol = 1 Then
                            If My.Settings.Prg_Kasa_Art_Model = 1 Then
                                My.Computer.Keyboard.SendKeys("{TAB}{TAB}{TAB}{UP}")
                            Else
                                My.Computer.Keyboard.SendKeys("{TAB}{TAB}{UP}")
                            End If
                        End If
                    End If

                ' A name typed in column 2 is searched and the result is always sent to the
                ' internal-number lookup; an empty result pads to "000000". One Tab fewer is sent
                ' than from column 1 because the edit started one column further right.
                Case 2
                    barcodi = DG.Item(2, DG.CurrentRow.Index).Value
                    Art_Kerko_Emer(barcodi)
                    barcodi = AABrowse.PadLeft(6, "0")
                    ArtID_Kerko_NrIntern(barcodi, DG.CurrentRow.Index)
                    If _Artikli_U_Gjet = 1 Then
                        If My.Settings.Prg_Pos_Kursor_Kol = 1 Then
                            If My.Settings.Prg_Kasa_Art_Model = 1 Then
                                My.Computer.Keyboard.SendKeys("{TAB}{TAB}{UP}")
                            Else
                                My.Computer.Keyboard.SendKeys("{TAB}{UP}")
                            End If
                        End If
                    End If

                Case 3
                    _matematika_3(DG.CurrentRow.Index)

                Case 4
                    Dim ScmimiMeTvsh, CmimiMeTvsh, CmimiPaTvsh, CmimiAShumices, aaa1 As Double
                    Dim _RowIndex As Integer
                    ' With no barcode, a price can only be entered at level 6 or above for program
                    ' types DICX or KONX, which fills the row as a fixed "no code" article with
                    ' quantity 1 and the typed price. In every other case the row is removed.
                    If IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) Or DG.Item(1, DG.CurrentRow.Index).Value = Nothing Then
                        If My.Settings.Prg_Nivo >= 6 Then
                            If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Then
                                DG.Item(1, DG.CurrentRow.Index).Value = "9000099000099"
                                DG.Item(2, DG.CurrentRow.Index).Value = "Artikal bez Kod"
                                DG.Item(3, DG.CurrentRow.Index).Value = 1
                                Dim CmimiManual As Double = DG.Item(4, DG.CurrentRow.Index).Value
                                DG.Item(4, DG.CurrentRow.Index).Value = CmimiManual
                                DG.Item(5, DG.CurrentRow.Index).Value = CmimiManual
                                DG.Item(6, DG.CurrentRow.Index).Value = 5
                                DG.Item(7, DG.CurrentRow.Index).Value = 9
                                DG.Item(8, DG.CurrentRow.Index).Value = 0
                                DG.Item(9, DG.CurrentRow.Index).Value = 1
                                DG.Item(10, DG.CurrentRow.Index).Value = "KOM"
                                DG.Item(11, DG.CurrentRow.Index).Value = 10
                                DG.Item(12, DG.CurrentRow.Index).Value = "000099"
                                DG.Item(14, DG.CurrentRow.Index).Value = 0
                                DG.Item(15, DG.CurrentRow.Index).Value = 0
                                ' Rows.Count - 2 is the last data row, skipping the new-entry row,
                                ' which is taken to be the row just filled.
                                DG.CurrentCell = DG.Item(4, DG.Rows.Count - 2)
                            Else
                                DG.Rows.Remove(DG.CurrentRow)
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            End If

                        Else
                            DG.Rows.Remove(DG.CurrentRow)
                        End If
                    Else
                        If IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) Then
                            Try
                                _RowIndex = DG.CurrentRow.Index
                                ' Quantity is rounded to 4 decimals, the typed price to 2 and the
                                ' column 21 minimum to 4; a price below that minimum is silently
                                ' raised to it, so quantity 2 at 3.50 with a minimum of 4.00 gives
                                ' a line of 8.00.
                                CmimiPaTvsh = Funkcionet_Perbashketa.NUmDec2(DG.Item(3, _RowIndex).Value, 4)
                                ScmimiMeTvsh = Funkcionet_Perbashketa.NUmDec2(DG.Item(4, _RowIndex).Value, 2)
                                CmimiMeTvsh = Funkcionet_Perbashketa.NUmDec2(DG.Item(21, _RowIndex).Value, 4)

                                If DG.Item(7, DG.CurrentRow.Index).Value = Nothing Then
                                    CmimiAShumices = 0
                                Else
                                    CmimiAShumices = DG.Item(7, DG.CurrentRow.Index).Value
                                End If

                                If ScmimiMeTvsh < CmimiMeTvsh Then
                                    ScmimiMeTvsh = CmimiMeTvsh
                                End If

                                aaa1 = CmimiPaTvsh * ScmimiMeTvsh

                                ' A line value of zero or less, or above the fiscal limit setting,
                                ' is rejected with a message in the language from _gjuha(),
                                ' falling back to the Macedonian text, and the cursor returns to
                                ' the quantity of the last data row.
                                If aaa1 <= 0 Or aaa1 > My.Settings.Prg_Fiscal_limit Then
                                    If _gjuha() = "mk" Then
                                        MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 .", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                    ElseIf _gjuha() = "sq" Then
                                        MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 .", MsgBoxStyle.Critical, "KUJDES !!!")
                                    ElseIf _gjuha() = "tr" Then
                                        MsgBox("Ayrıntıları kontrol et, Fiyatın 0'.", MsgBoxStyle.Critical, "KUJDES !!!")
                                    Else
                                        MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 .", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                    End If
                                    DG.CurrentCell = DG.Item(3, DG.NewRowIndex - 1)
                                    ' Exit Try leaves only the inner Try, so the totals and the
                                    ' temporary save after the Select still run.
                                    Exit Try
                                End If
                                ' Column 7 is a lower bound checked only when positive. A price
                                ' under it is accepted when Prg_Odluka_NabCeni is 3; otherwise the
                                ' row is removed after a warning. An accepted price clears both
                                ' discount columns.
                                If CmimiAShumices > 0 Then
                                    If ScmimiMeTvsh < CmimiAShumices Then

                                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                            DG.Item(3, _RowIndex).Value = CmimiPaTvsh
                                            DG.Item(4, _RowIndex).Value = ScmimiMeTvsh
                                            aaa1 = CmimiPaTvsh * ScmimiMeTvsh
                                            DG.Item(5, _RowIndex).Value = aaa1
                                            DG.Item(14, _RowIndex).Value = 0
                                            DG.Item(15, _RowIndex).Value = 0
                                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                            Exit Try
                                        End If

                                        If _gjuha() = "mk" Then
                                            MsgBox(" Продажната цена неможе да биде помала од набавната цена", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        ElseIf _gjuha() = "sq" Then
                                            MsgBox("Çmimi shitës me pakicë nuk mund të jetë më i vogël se çmimi furnizues , me ligj e ndaluar ", MsgBoxStyle.Critical, "KUJDES !!!")
                                        ElseIf _gjuha() = "tr" Then
                                            MsgBox("Satış fiyatı, alış fiyatından az olamaz ", MsgBoxStyle.Critical, "KUJDES !!!")
                                        Else
                                            MsgBox("Продажната цена неможе да биде помала од набавната цена ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        End If
                                        DG.Rows.Remove(DG.CurrentRow)
                                        DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                        Exit Try
                                    Else

                                        DG.Item(3, _RowIndex).Value = CmimiPaTvsh
                                        DG.Item(4, _RowIndex).Value = ScmimiMeTvsh
                                        aaa1 = CmimiPaTvsh * ScmimiMeTvsh
                                        DG.Item(5, _RowIndex).Value = aaa1
                                        DG.Item(14, _RowIndex).Value = 0
                                        DG.Item(15, _RowIndex).Value = 0
                                        DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                        Exit Try
                                    End If
                                Else
                                    DG.Item(3, _RowIndex).Value = CmimiPaTvsh
                                    DG.Item(4, _RowIndex).Value = ScmimiMeTvsh
                                    DG.Item(5, _RowIndex).Value = aaa1
                                    DG.Item(14, _RowIndex).Value = 0
                                    DG.Item(15, _RowIndex).Value = 0
                                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                    Exit Try
                                End If
                            Catch ex As Exception
                                ' Rethrowing passes the error to the outer handler, which shows it
                                ' and skips the total and save steps.
                                Throw
                            End Try
                        Else
                            If _gjuha() = "mk" Then
                                MsgBox("Проверете ги внесените податоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            ElseIf _gjuha() = "sq" Then
                                MsgBox("Kontrolloni të dhënat", MsgBoxStyle.Critical, "KUJDES !!!")
                            ElseIf _gjuha() = "tr" Then
                                MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                            Else
                                MsgBox("Проверете ги внесените податоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            End If
                        End If
                    End If

                ' Column 14 is a discount percent. Here CmimiMeTvsh holds column 3 (quantity) and
                ' CmimiPaTvsh holds column 4 (unit price), whatever the names say.
                Case 14
                    Dim Rabati, CmimiPaTvsh, CmimiMeTvsh, Total As Double
                    Dim _RowIndex As Integer
                    Dim CMimiNeto, RabatiNeto As Double
                    CMimiNeto = DG.Item(21, DG.CurrentRow.Index).Value
                    _RowIndex = DG.CurrentRow.Index

                    If DG.Item(1, _RowIndex).Value = Nothing Then
                        DG.Rows.Remove(DG.CurrentRow)
                        DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                    Else

                        CmimiMeTvsh = DG.Item(3, _RowIndex).Value
                        CmimiPaTvsh = DG.Item(4, _RowIndex).Value
                        Total = DG.Item(5, _RowIndex).Value
                        Rabati = DG.Item(14, _RowIndex).Value

                        ' This reduces to price times (1 - discount/100): quantity 2, price 10 and
                        ' 15% give a net of 8.5 and a total of 17.
                        RabatiNeto = ((CmimiMeTvsh * CmimiPaTvsh) - (CmimiMeTvsh * CmimiPaTvsh * Rabati / 100)) / CmimiMeTvsh

                        Total = RabatiNeto * CmimiMeTvsh
                        ' With a minimum net price in column 21, a discount that goes below it is
                        ' cut back: with a minimum of 9, the example above becomes a total of 18,
                        ' a discount of (1 - 18/20) * 100 = 10% and a net of 9.
                        If CMimiNeto <> 0 Then
                            If (Total / CmimiMeTvsh) < CMimiNeto Then
                                DG.Item(5, _RowIndex).Value = CMimiNeto * CmimiMeTvsh
                                Rabati = (1 - (CMimiNeto * CmimiMeTvsh) / (CmimiMeTvsh * CmimiPaTvsh)) * 100
                                DG.Item(14, _RowIndex).Value = Funkcionet_Perbashketa.NUmDec2(Rabati, 4)
                                DG.Item(15, _RowIndex).Value = Funkcionet_Perbashketa.NUmDec2(CMimiNeto, 4)
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            Else
                                DG.Item(5, _RowIndex).Value = Total
                                DG.Item(14, _RowIndex).Value = Funkcionet_Perbashketa.NUmDec2(Rabati, 4)
                                DG.Item(15, _RowIndex).Value = Funkcionet_Perbashketa.NUmDec2(RabatiNeto, 4)
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            End If
                        Else
                            ' Without a minimum, the discount and net price are stored without
                            ' rounding.
                            DG.Item(5, _RowIndex).Value = Total
                            DG.Item(14, _RowIndex).Value = Rabati
                            DG.Item(15, _RowIndex).Value = RabatiNeto
                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                        End If
                    End If

                ' Column 15 is a net unit price, and the discount is derived from it: price 10 and
                ' net 8 give (10 - 8) / 10 * 100 = 20%, with a total of quantity times 8. As with
                ' column 14, variables hold column 3 as quantity and column 4 as price.
                Case 15

                    Dim Rabati, CmimiMeTvsh, CmimiPaTvsh, CmimiNeto, Total As Double
                    Dim _RowIndex As Integer
                    _RowIndex = DG.CurrentRow.Index
                    Dim CmimiNetoMinimal As Double

                    If DG.Item(1, _RowIndex).Value = Nothing Then
                        DG.Rows.Remove(DG.CurrentRow)
                        DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                    Else
                        CmimiNetoMinimal = DG.Item(21, DG.CurrentRow.Index).Value
                        CmimiMeTvsh = DG.Item(3, _RowIndex).Value
                        CmimiPaTvsh = DG.Item(4, _RowIndex).Value
                        Total = DG.Item(5, _RowIndex).Value
                        Rabati = 0
                        CmimiNeto = DG.Item(15, _RowIndex).Value

                        If CmimiNetoMinimal <> 0 Then
                            ' A net price below the column 21 minimum is replaced by the minimum,
                            ' and the discount is recomputed from it and rounded to 4 decimals;
                            ' the other branches store the discount unrounded.
                            If CmimiNeto < CmimiNetoMinimal Then
                                Rabati = (1 - ((CmimiNetoMinimal * CmimiMeTvsh) / (CmimiMeTvsh * CmimiPaTvsh))) * 100
                                DG.Item(5, _RowIndex).Value = CmimiNetoMinimal * CmimiMeTvsh
                                DG.Item(14, _RowIndex).Value = Funkcionet_Perbashketa.NUmDec2(Rabati, 4)
                                DG.Item(15, _RowIndex).Value = CmimiNetoMinimal
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            Else
                                Rabati = (CmimiPaTvsh - CmimiNeto) / CmimiPaTvsh * 100
                                DG.Item(5, _RowIndex).Value = CmimiMeTvsh * CmimiNeto
                                DG.Item(14, _RowIndex).Value = Rabati
                                DG.Item(15, _RowIndex).Value = CmimiNeto
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            End If
                        Else
                            Rabati = (CmimiPaTvsh - CmimiNeto) / CmimiPaTvsh * 100
                            DG.Item(5, _RowIndex).Value = CmimiNeto * CmimiMeTvsh
                            DG.Item(14, _RowIndex).Value = Rabati
                            DG.Item(15, _RowIndex).Value = CmimiNeto
                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                        End If
                    End If


                ' Leaving the model column sends the cursor to the barcode cell of the new-entry
                ' row.
                Case 19
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                Case Else

            End Select
            ' Every edit that gets here recolours the total, recomputes it through mbush_Gjithsejt
            ' and saves the lines through _Incizo_Temp.
            t_gjithsejt.Appearance.ForeColor = Color.DarkOliveGreen
            mbush_Gjithsejt()

            _Incizo_Temp()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Recomputes one row after its quantity changes and is called from the quantity column and
    ''' from the barcode-cell quantity shortcut. A quantity above 10,000 is reset to 1 with a
    ''' warning, and a row without a barcode only moves the cursor. Any valid change clears discount
    ''' columns 14 and 15, so a quantity edit drops an existing discount.
    ''' </summary>
    Sub _matematika_3(ByVal row As Integer)
        If IsNumeric(DG.Item(3, row).Value) Then
            Try
                Dim cmimiMeTvsh, cmimiPaTvsh, aaa As Double
                Dim _RowIndex As Integer
                If DG.Item(3, row).Value > 10000 Then
                    If _gjuha() = "mk" Then
                        MsgBox("Проверете ги внесените податоци, Нее дозволено количина поголема од 10,000 ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Sasia më e madhe se 10,000 ", MsgBoxStyle.Critical, "KUJDES !!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
                    Else
                        MsgBox("Проверете ги внесените податоци, Нее дозволено количина поголема од 10,000 ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                    cmimiPaTvsh = 1
                    ' After a reset, the line total is just the price rounded to 2 decimals,
                    ' because the quantity is 1.
                    cmimiMeTvsh = Funkcionet_Perbashketa.NUmDec2(DG.Item(4, row).Value, 2)
                    aaa = cmimiPaTvsh * cmimiMeTvsh
                    DG.Item(3, row).Value = cmimiPaTvsh
                    DG.Item(4, row).Value = cmimiMeTvsh
                    DG.Item(5, row).Value = Funkcionet_Perbashketa.NUmDec2(aaa, 2)
                    DG.Item(14, row).Value = 0
                    DG.Item(15, row).Value = 0
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                ElseIf IsDBNull(DG.Item(1, row).Value) Or DG.Item(1, row).Value = Nothing Then
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                Else
                    _RowIndex = row
                    ' Quantity 2.5 at 120.456 is stored as 120.46 with a total of 301.15; this
                    ' total is the plain product and is not rounded again.
                    cmimiPaTvsh = Funkcionet_Perbashketa.NUmDec2(DG.Item(3, _RowIndex).Value, 4)
                    cmimiMeTvsh = Funkcionet_Perbashketa.NUmDec2(DG.Item(4, _RowIndex).Value, 2)
                    aaa = cmimiPaTvsh * cmimiMeTvsh
                    DG.Item(3, _RowIndex).Value = cmimiPaTvsh
                    DG.Item(4, _RowIndex).Value = cmimiMeTvsh
                    DG.Item(5, _RowIndex).Value = aaa
                    DG.Item(14, _RowIndex).Value = 0
                    DG.Item(15, _RowIndex).Value = 0
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                End If
            Catch ex As Exception
                ' Conversion errors in this block are dropped without a message, leaving the row
                ' as far as it was written.
                Exit Sub
            End Try
        Else
            ' A non-numeric quantity only triggers the language-specific warning; the row's values
            ' are left unchanged.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol et ", MsgBoxStyle.Critical, "Dikkat !!!")
            Else
                MsgBox("Проверете ги внесените податоци", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        End If

    End Sub


End Class
