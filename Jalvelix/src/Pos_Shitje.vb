' Runs a point-of-sale sale entry form built around the DG grid. Load applies settings and screen
' width to the columns, optionally pre-fills rows from Par_TeDhenat, and ends with ReadTSV.
' DG_CellEndEdit then acts on the edited column. The code column resolves an article by internal
' number, barcode or name search. The quantity column recalculates, and the price column is
' checked against a minimum, an upper bound and Prg_Fiscal_limit. Columns 14 and 15 derive each
' other and the line value. Every edit ends by refreshing the total, recording the edited cell and
' calling WriteDataGridViewTSV. Option Compare Text makes the string tests on settings and
' AABrowse case-insensitive.
Option Compare Text

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' btn_F1, btn_F8, btn_F10 and btn_ClubCard are always hidden and disabled together in Load
    ''' when Par_PrejIspratnice is 1.
    ''' </summary>
    Friend WithEvents btn_F8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_F1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_F10 As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Its foreground colour is set to DarkOliveGreen after each handled cell edit, just before
    ''' mbush_Gjithsejt runs.
    ''' </summary>
    Friend WithEvents t_gjithsejt As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' Columns are addressed only by index. Column 0 holds the row number, 1 the code, 2 the name
    ''' and 3 the quantity. Column 4 holds the price, 5 the line value, 14 a percentage, 15 the unit
    ''' price after it, 7 an upper price bound and 21 a minimum price.
    ''' </summary>
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents t_ProdMesto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_data As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents txt_KlientID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_ClubCard As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown. Only the value 1 changes
    ''' behaviour.
    ''' </summary>
    Public Property Par_PrejIspratnice As Byte

    ''' <summary>
    ''' Read only when Par_PrejIspratnice is 1. Each row supplies the code in column 0 and the
    ''' quantity in column 1.
    ''' </summary>
    Public Property Par_TeDhenat As DataTable

    ''' <summary>
    ''' Holds the code-column value of the row last entered, captured before any edit. The
    ''' fractional-quantity branch uses it to put the code back after the code cell was overwritten
    ''' by a number.
    ''' </summary>
    Private __BarCodi As String

    ''' <summary>
    ''' Written at the end of each edit handled without an exception, together with
    ''' LastCellEditColumn and CellWasEndEdit.
    ''' </summary>
    Private LastCellEditRow As Integer
    Private LastCellEditColumn As Integer
    Private CellWasEndEdit As Boolean

    ''' <summary>
    ''' Set to 0 when the code cell is left empty. A value of 1 makes DG_CellEndEdit send Tab and Up
    ''' keys to move the cursor after a lookup.
    ''' </summary>
    Private _Artikli_U_Gjet As Byte

    ''' <summary>
    ''' Order matters here. Stock is prepared before DT_Art is filled, and columns are shown or
    ''' sized before rows are read in from Par_TeDhenat. ReadTSV runs last, after every other setup
    ''' step.
    ''' </summary>
    Private Sub Pos_Shitje_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer2.Start()
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        fillimi_Formes()

        If My.Settings.Prg_Zaliha_Kasa = 1 Then
            ' Runs only when Prg_Zaliha_Kasa is 1, taking the current texts of t_ProdMesto and
            ' t_data. It precedes Mbush_DT_art so that DT_Art is filled afterwards.
            Call _Krijo_Zaliha_Art(t_ProdMesto.Text, t_data.Text)
        End If
        DT_Art = Mbush_DT_art()

        If My.Settings.Prg_Zaliha_Kasa = 0 Then
            ' Column 16 is hidden whenever Prg_Zaliha_Kasa is 0, and its visibility is left alone
            ' otherwise.
            DG.Columns(16).Visible = False
        End If
        If My.Settings.Prg_Kasa_Art_Model = 1 Then
            ' Moving column 19 to display position 3 is why the cursor moves after a lookup send
            ' one extra Tab when Prg_Kasa_Art_Model is 1.
            DG.Columns(19).DisplayIndex = 3
            DG.Columns(19).Visible = True
        Else
            DG.Columns(19).Visible = False
        End If
        If My.Settings.Prg_Kasa_GrupaArt = 1 Then
            DG.Columns(20).Visible = True
        Else
            DG.Columns(20).Visible = False

        End If

        ' Three width tiers exist. Up to 1024 pixels gets the narrowest columns, 1025 to 1366 gets
        ' wider ones, and anything wider only sets the name column to fill. For example, a
        ' 1280-pixel screen lands in the middle tier, with a 170-pixel code column and 30-pixel
        ' rows.
        Dim Madhesi As Integer
        Madhesi = Screen.PrimaryScreen.Bounds.Width
        If Madhesi <= 1024 Then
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
        ElseIf Madhesi > 1024 And Madhesi <= 1366 Then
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

        ' A sale built from a passed table cannot use the function-key or club-card buttons. They
        ' are both hidden and disabled before its rows are loaded.
        If Par_PrejIspratnice = 1 Then

            btn_F1.Visible = False
            btn_F8.Visible = False
            btn_F10.Visible = False
            btn_ClubCard.Visible = False

            btn_F1.Enabled = False
            btn_F8.Enabled = False
            btn_F10.Enabled = False
            btn_ClubCard.Enabled = False
            _lexo_prej_Ispratnice(Par_TeDhenat)
        End If
        ' Runs for every sale with the current client text, after any pre-filled rows exist.
        kthe_Klient_ID(txt_KlientID.Text) 'kontrollo Kupelxhijn

        ReadTSV()

    End Sub

    ''' <summary>
    ''' Inserts the table rows at indexes 0, 1, 2 and so on, so grid order matches table order. Each
    ''' row gets its code, the lookup and the quantity, and is recalculated by _matematika_3 before
    ''' the next row. An empty table only refreshes the total.
    ''' </summary>
    Sub _lexo_prej_Ispratnice(DT As DataTable)
        Dim rr As Integer = 0
        For i = 0 To DT.Rows.Count - 1
            DG.Rows.Insert(rr)
            DG.Item(1, rr).Value = DT.Rows(i)(0)
            ' The lookup runs before the quantity is written, so _matematika_3 sees both the
            ' article data and the quantity.
            ArtID_Kerko_NrIntern(DT.Rows(i)(0), rr)
            DG.Item(3, rr).Value = DT.Rows(i)(1)
            _matematika_3(rr)
            rr += 1
        Next
        ' The total is refreshed once after all rows, not per row.
        Call mbush_Gjithsejt()
    End Sub


    ''' <summary>
    ''' Fires before any edit begins, so __BarCodi still holds the code that was in the row before
    ''' the user typed over it.
    ''' </summary>
    Private Sub DG_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        __BarCodi = DG.Item(1, DG.CurrentRow.Index).Value
    End Sub

    ''' <summary>
    ''' Renumbers every row from 1 on each row entry, so numbering stays correct after rows are
    ''' inserted or removed elsewhere.
    ''' </summary>
    Private Sub DG_RowEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Dispatches on the column of the current cell. Exit Try inside the column 4 branch leaves
    ''' only that branch's own Try, so the shared tail (colour, total, recorded cell) still runs.
    ''' WriteDataGridViewTSV sits outside the outer Try and runs even after an exception.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Try
            Dim __ArtID As String

            Select Case DG.CurrentCell.ColumnIndex
                Case 0
                ' For KON, KONX and BUTIK, a numeric entry is classified by length. Fewer than 6
                ' characters opens a search dialog, exactly 6 is an internal number and more than
                ' 6 is a barcode. A non-numeric entry is searched by name.
                Case 1
                    '******************************************************************************************
                    __ArtID = DG.Item(1, DG.CurrentRow.Index).Value
                    '******************************************************************************************
                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Or My.Settings.Prg_llojProgrami = "BUTIK" Then
                        If IsNumeric(__ArtID) Then  'Nqs eshte bere kerkim per NR Intern 
                            '********************************************************************************
                            If __ArtID.Count < 6 Then
                                ' A short entry is left-padded to 5 digits, for example "42"
                                ' becomes "00042". It is passed to the BUTIK or KON search dialog,
                                ' which is shown modally.
                                __ArtID = __ArtID.PadLeft(5, "0")
                                If My.Settings.Prg_llojProgrami = "BUTIK" Then
                                    Dim __POS_kerko = New POS_Kerko_Art_Butik
                                    __POS_kerko.Lloj_Forme = ""
                                    __POS_kerko.Par_ArtID = __ArtID
                                    __POS_kerko.ShowDialog()
                                Else
                                    Dim __POS_kerko = New POS_Kerko_Art_Kon
                                    __POS_kerko.Lloj_Forme = ""
                                    __POS_kerko.T_Art = __ArtID
                                    __POS_kerko.ShowDialog()
                                End If

                                ' An empty AABrowse after the dialog means nothing was chosen, so
                                ' the row is removed and the cursor returns to the new row.
                                ' Otherwise the chosen article is looked up through
                                ' AABarkodBrowse.
                                If AABrowse = "" Then
                                    DG.Rows.Remove(DG.CurrentRow)
                                    DG.CurrentCell = DG(1, DG.NewRowIndex)
                                Else
                                    ArtID_Kerko_Barkod(AABarkodBrowse)
                                End If
                            ElseIf __ArtID.Count = 6 Then
                                ArtID_Kerko_NrIntern(__ArtID, DG.CurrentRow.Index)
                            ElseIf __ArtID.Count > 6 Then
                                ArtID_Kerko_Barkod(__ArtID)
                            End If
                        Else 'Nqs eshte bere kerkim sipas emertimit
                            Art_Kerko_Emer(__ArtID)
                            ' The name-search result is padded to the 6-digit internal-number
                            ' form, so "123" becomes "000123".
                            __ArtID = AABrowse.PadLeft(6, "0")
                            ArtID_Kerko_NrIntern(__ArtID, DG.CurrentRow.Index)
                        End If
                    Else
                        ' For every other program type, a numeric entry is split into whole and
                        ' fractional values. A whole value is a code and a fractional value is a
                        ' quantity.
                        If IsNumeric(__ArtID) Then
                            ' The string is compared numerically with its Long conversion. "12"
                            ' equals 12 and is treated as a code. "2.5" converts to 2, does not
                            ' match, and is treated as a quantity.
                            If (__ArtID = CLng(__ArtID)) Then
                                If __ArtID.Count > 6 Then
                                    ' Whole entries longer than 6 characters become 13-digit
                                    ' barcodes, so a 7-digit entry gains six leading zeros.
                                    __ArtID = __ArtID.PadLeft(13, "0")
                                    ArtID_Kerko_Barkod(__ArtID)

                                Else
                                    ' Entries of up to 6 characters are internal numbers padded to
                                    ' 6 digits, so "57" becomes "000057".
                                    __ArtID = __ArtID.PadLeft(6, "0")
                                    ArtID_Kerko_NrIntern(__ArtID, DG.CurrentRow.Index)
                                End If
                            Else
                                ' A fractional number in the code column is a quantity. On a row
                                ' below the first whose quantity is still 0, it goes to the row
                                ' above. Otherwise it replaces this row's quantity, and the code is
                                ' restored from __BarCodi.
                                If CDbl(DG.Item(3, DG.CurrentRow.Index).Value) = 0 AndAlso DG.CurrentRow.Index > 0 Then
                                    Dim Var___ As Double
                                    Var___ = DG.Item(1, DG.CurrentRow.Index).Value
                                    DG.Item(3, DG.CurrentRow.Index - 1).Value = Var___
                                    DG.Item(1, DG.CurrentRow.Index).Value = ""
                                    ' The simulated Up key moves the cursor onto the row that just
                                    ' received the quantity.
                                    My.Computer.Keyboard.SendKeys("{UP}")
                                    _matematika_3(DG.CurrentRow.Index - 1)
                                    Call mbush_Gjithsejt()
                                Else
                                    '.........................Kercimi per Barkodin
                                    Dim Var___ As Double
                                    Var___ = DG.Item(1, DG.CurrentRow.Index).Value
                                    DG.Item(3, DG.CurrentRow.Index).Value = Var___
                                    DG.Item(1, DG.CurrentRow.Index).Value = __BarCodi
                                    _matematika_3(DG.CurrentRow.Index)
                                    Call mbush_Gjithsejt()
                                End If


                            End If


                        Else
                            ' With Prg_Opt_Art_Barcode_Char at 1, the name-search result is used
                            ' unpadded. Otherwise it is padded to 6 digits first.
                            If My.Settings.Prg_Opt_Art_Barcode_Char = 1 Then

                                If __ArtID = "" Then
                                    _Artikli_U_Gjet = 0
                                Else
                                    Art_Kerko_Emer(__ArtID)
                                    ' An empty AABrowse means the name search found nothing. The
                                    ' cursor is moved up instead of looking anything up.
                                    If AABrowse = "" Then
                                        My.Computer.Keyboard.SendKeys("{UP}")
                                    Else
                                        ArtID_Kerko_NrIntern(AABrowse, DG.CurrentRow.Index)
                                    End If
                                End If
                            Else

                                If __ArtID = "" Then
                                    _Artikli_U_Gjet = 0
                                Else
                                    Art_Kerko_Emer(__ArtID)
                                    __ArtID = AABrowse.PadLeft(6, "0")
                                    If AABrowse = "" Then
                                        My.Computer.Keyboard.SendKeys("{UP}")
                                    Else
                                        ArtID_Kerko_NrIntern(__ArtID, DG.CurrentRow.Index)
                                    End If
                                End If
                            End If

                        End If
                    End If
                    ' After a successful lookup, when Prg_Pos_Kursor_Kol is 1, simulated Tab keys
                    ' move the cursor towards the quantity column, followed by Up. One more Tab is
                    ' sent when column 19 is shown at display position 3.
                    If _Artikli_U_Gjet = 1 Then
                        If My.Settings.Prg_Pos_Kursor_Kol = 1 Then
                            If My.Settings.Prg_Kasa_Art_Model = 1 Then
                                My.Computer.Keyboard.SendKeys("{TAB}{TAB}{TAB}{UP}")
                            Else
                                My.Computer.Keyboard.SendKeys("{TAB}{TAB}{UP}")
                            End If
                        End If
                    End If
                ' A name typed into column 2 is searched, padded to 6 digits and looked up. The
                ' cursor moves use one Tab fewer than in the code column because they start one
                ' column further right.
                Case 2
                    'Kerkim Per Emertim
                    Dim __ArtEMERTIM As String
                    __ArtEMERTIM = DG.Item(2, DG.CurrentRow.Index).Value
                    Art_Kerko_Emer(__ArtEMERTIM)
                    __ArtID = AABrowse.PadLeft(6, "0")
                    ArtID_Kerko_NrIntern(__ArtID, DG.CurrentRow.Index)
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
                    ' A changed quantity only needs _matematika_3 for this row. The shared tail
                    ' refreshes the total.
                    _matematika_3(DG.CurrentRow.Index)
                Case 4
                    ' A price typed on a row without a code follows two paths. At Prg_Nivo 6 or
                    ' higher under DICX or KONX, the row becomes a fixed coded placeholder item.
                    ' Otherwise the row is removed.
                    If IsDBNull(DG.Item(1, DG.CurrentRow.Index).Value) Or DG.Item(1, DG.CurrentRow.Index).Value = Nothing Then
                        If My.Settings.Prg_Nivo >= 6 Then
                            If My.Settings.Prg_llojProgrami = "DICX" Or My.Settings.Prg_llojProgrami = "KONX" Then
                                DG.Item(1, DG.CurrentRow.Index).Value = "9000099000099"
                                DG.Item(2, DG.CurrentRow.Index).Value = "Artikal bez Kod"
                                DG.Item(3, DG.CurrentRow.Index).Value = 1

                                ' Reading the cell into a Double and writing it back stores the
                                ' typed price as a number. The same value then fills column 5 with
                                ' quantity 1.
                                Dim VLERA_NIVEL_5 As Double = DG.Item(4, DG.CurrentRow.Index).Value
                                DG.Item(4, DG.CurrentRow.Index).Value = VLERA_NIVEL_5

                                DG.Item(5, DG.CurrentRow.Index).Value = VLERA_NIVEL_5
                                DG.Item(6, DG.CurrentRow.Index).Value = 5
                                DG.Item(7, DG.CurrentRow.Index).Value = 9
                                DG.Item(8, DG.CurrentRow.Index).Value = 0
                                DG.Item(9, DG.CurrentRow.Index).Value = 1
                                DG.Item(10, DG.CurrentRow.Index).Value = "KOM"
                                DG.Item(11, DG.CurrentRow.Index).Value = 10
                                DG.Item(12, DG.CurrentRow.Index).Value = "000099"
                                DG.Item(14, DG.CurrentRow.Index).Value = 0
                                DG.Item(15, DG.CurrentRow.Index).Value = 0

                                ' Rows.Count - 2 is the last data row above the new row, so the
                                ' cursor stays on the placeholder's price cell.
                                DG.CurrentCell = DG.Item(4, DG.Rows.Count - 2)
                            Else
                                DG.Rows.Remove(DG.CurrentRow)
                                DG.CurrentCell = DG(1, DG.NewRowIndex)
                            End If

                        Else
                            DG.Rows.Remove(DG.CurrentRow)
                        End If
                    Else
                        ' The price check runs only when column 3 holds a number. Otherwise a
                        ' localized message is shown and the row is left as is.
                        If IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) Then
                            Try
                                Dim RR As Integer
                                RR = DG.CurrentRow.Index
                                Dim _Sasia As Double = NUmDec2(DG.Item(3, RR).Value, 4)
                                Dim _Qmimi As Double = NUmDec2(DG.Item(4, RR).Value, 2)
                                ' Quantity goes through NUmDec2 with 4, price with 2 and minimum
                                ' with 4. Column 7 is read as the upper bound, treated as 0 when
                                ' empty.
                                Dim _Qmimi_Min As Double = NUmDec2(DG.Item(21, RR).Value, 4)
                                Dim _Qmimi_Max As Double
                                If DG.Item(7, DG.CurrentRow.Index).Value = Nothing Then
                                    _Qmimi_Max = 0
                                Else
                                    _Qmimi_Max = DG.Item(7, DG.CurrentRow.Index).Value
                                End If

                                ' A price below the minimum is raised to it silently. For example,
                                ' a price of 4.50 with a minimum of 5 and quantity 2 gives a value
                                ' of 10.
                                If _Qmimi < _Qmimi_Min Then
                                    _Qmimi = _Qmimi_Min
                                End If


                                Dim _Vlera As Double = _Sasia * _Qmimi

                                ' A zero or negative value, or one above Prg_Fiscal_limit, shows a
                                ' message in the language from _gjuha. It then puts the cursor on
                                ' the quantity of the last data row without writing the row.
                                If _Vlera <= 0 Or _Vlera > My.Settings.Prg_Fiscal_limit Then
                                    If _gjuha() = "mk" Then
                                        MsgBox(" Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 .", 0 + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                    ElseIf _gjuha() = "sq" Then
                                        MsgBox("Kontrolloni të dhënat, Nuk është e lejuar që Çmimi të jetë 0 .", 0 + MsgBoxStyle.Critical, "KUJDES !!!")
                                    ElseIf _gjuha() = "tr" Then
                                        MsgBox("Ayrıntıları kontrol et, Fiyatın 0'.", 0 + MsgBoxStyle.Critical, "KUJDES !!!")
                                    Else
                                        MsgBox("Проверете ги внесените податоци, Нее дозволено една ставка да биде 0 .", 0 + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                    End If
                                    DG.CurrentCell = DG.Item(3, DG.NewRowIndex - 1)
                                    Exit Try
                                End If


                                ' Column 7 takes part only when it is above 0. A price below it is
                                ' accepted only when Prg_Odluka_NabCeni is 3. Otherwise a message
                                ' is shown and the whole row is removed.
                                If _Qmimi_Max > 0 Then 'Nqs ne Data Grid ka vler maximale me tmim rekomadu

                                    If _Qmimi < _Qmimi_Max Then
                                        'Nqs shitja eshte me zbritje qkjo kufizim ju hiq :O)
                                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                            ' Each accepting branch writes the same fields. It
                                            ' stores quantity, price and their product, clears
                                            ' columns 14 and 15, and returns the cursor to the new
                                            ' row.
                                            DG.Item(3, RR).Value = _Sasia
                                            DG.Item(4, RR).Value = _Qmimi
                                            _Vlera = _Sasia * _Qmimi
                                            DG.Item(5, RR).Value = _Vlera
                                            DG.Item(14, RR).Value = 0
                                            DG.Item(15, RR).Value = 0
                                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                            Exit Try
                                        End If


                                        If _gjuha() = "mk" Then
                                            MsgBox(" Продажната цена неможе да биде помала од набавната цена", 0 + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        ElseIf _gjuha() = "sq" Then
                                            MsgBox("Çmimi shitës me pakicë nuk mund të jetë më i vogël se çmimi furnizues , me ligj e ndaluar ", 0 + MsgBoxStyle.Critical, "KUJDES !!!")
                                        ElseIf _gjuha() = "tr" Then
                                            MsgBox("Satış fiyatı, alış fiyatından az olamaz ", 0 + MsgBoxStyle.Critical, "KUJDES !!!")
                                        Else
                                            MsgBox("Продажната цена неможе да биде помала од набавната цена ", 0 + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                                        End If
                                        DG.Rows.Remove(DG.CurrentRow)
                                        DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                        Exit Try
                                    Else
                                        DG.Item(3, RR).Value = _Sasia
                                        DG.Item(4, RR).Value = _Qmimi
                                        _Vlera = _Sasia * _Qmimi
                                        DG.Item(5, RR).Value = _Vlera
                                        DG.Item(14, RR).Value = 0
                                        DG.Item(15, RR).Value = 0
                                        DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                        Exit Try
                                    End If
                                Else


                                    ' Without an upper bound, the value computed before the limit
                                    ' check is stored unchanged.
                                    DG.Item(3, RR).Value = _Sasia
                                    DG.Item(4, RR).Value = _Qmimi
                                    DG.Item(5, RR).Value = _Vlera
                                    DG.Item(14, RR).Value = 0
                                    DG.Item(15, RR).Value = 0
                                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                                    Exit Try
                                End If

                            Catch ex As Exception
                                MsgBox(ex.ToString)
                            End Try
                        Else
                            If _gjuha() = "mk" Then
                                MsgBox("Проверете ги внесените податоци", 0 + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            ElseIf _gjuha() = "sq" Then
                                MsgBox("Kontrolloni të dhënat", 0 + MsgBoxStyle.Critical, "KUJDES !!!")
                            ElseIf _gjuha() = "tr" Then
                                MsgBox("Girilen verileri kontrol et ", 0 + MsgBoxStyle.Critical, "Dikkat !!!")
                            Else
                                MsgBox("Проверете ги внесените податоци", 0 + MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                            End If
                        End If
                    End If
                ' Column 14 holds a percentage taken off the price. For example, quantity 2, price
                ' 100 and 10 give a unit price of (200 - 20) / 2 = 90, stored in column 15, with
                ' 180 stored in column 5.
                Case 14
                    'Rabati, aty tek vendosja e rabatit te kaloj ne kolonen tjeter
                    Dim Vleraa As Double
                    Dim _Qmimi_Min As Double = DG.Item(21, DG.CurrentRow.Index).Value
                    Dim rr As Integer = DG.CurrentRow.Index
                    ' Leaving column 14 on a row without a code removes the row and moves the
                    ' cursor to the code cell of the last row.
                    If DG.Item(1, rr).Value = Nothing Then
                        DG.Rows.Remove(DG.CurrentRow)
                        DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)
                    Else
                        Dim Sasi As Double = DG.Item(3, rr).Value
                        Dim Rabati As Double
                        Dim Pa_TVSH As Double
                        Dim _Qmimi_Zb_Cm As Double
                        Vleraa = DG.Item(4, rr).Value
                        Rabati = DG.Item(5, rr).Value
                        Pa_TVSH = DG.Item(14, rr).Value
                        _Qmimi_Zb_Cm = (Sasi * Vleraa - (Sasi * Vleraa) * Pa_TVSH / 100) / Sasi
                        Rabati = _Qmimi_Zb_Cm * Sasi

                        ' A minimum of 0 means no floor, so the computed values are stored without
                        ' rounding.
                        If _Qmimi_Min = 0 Then
                            DG.Item(5, rr).Value = Rabati
                            DG.Item(14, rr).Value = Pa_TVSH
                            DG.Item(15, rr).Value = _Qmimi_Zb_Cm
                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)


                        Else
                            ' Below the minimum, the unit price is set to it and the percentage
                            ' recomputed. For example, a minimum of 95 in the earlier example
                            ' gives 190 in column 5 and (1 - 190 / 200) * 100 = 5 in column 14.
                            If Rabati / Sasi < _Qmimi_Min Then
                                'Vendos Shumen minimum
                                DG.Item(5, rr).Value = _Qmimi_Min * Sasi
                                Pa_TVSH = (1 - _Qmimi_Min * Sasi / (Sasi * Vleraa)) * 100
                                DG.Item(14, rr).Value = NUmDec2(Pa_TVSH, 4)
                                DG.Item(15, rr).Value = NUmDec2(_Qmimi_Min, 4)

                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                            Else


                                DG.Item(5, rr).Value = Rabati
                                DG.Item(14, rr).Value = NUmDec2(Pa_TVSH, 4)
                                DG.Item(15, rr).Value = NUmDec2(_Qmimi_Zb_Cm, 4)

                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)
                            End If
                        End If

                    End If


                ' Column 15 is the inverse of column 14. A typed unit price yields the percentage
                ' and the line value. For example, price 100, unit price 80 and quantity 3 give 20
                ' percent and 240.
                Case 15
                    Dim rr As Integer = DG.CurrentRow.Index
                    If DG.Item(1, rr).Value = Nothing Then
                        DG.Rows.Remove(DG.CurrentRow)
                        DG.CurrentCell = DG.Item(1, DG.Rows.Count - 1)

                    Else

                        Dim _Qmimi_Min As Double = DG.Item(21, DG.CurrentRow.Index).Value
                        Dim Sasi As Double = DG.Item(3, rr).Value
                        Dim Vleraa As Double = DG.Item(4, rr).Value
                        Dim Rabati As Double = DG.Item(5, rr).Value
                        Dim Pa_TVSH As Double = 0
                        Dim _Qmimi_cm_pa_TVSH As Double
                        _Qmimi_cm_pa_TVSH = DG.Item(15, rr).Value
                        If _Qmimi_Min = 0 Then
                            'Publik
                            Pa_TVSH = (Vleraa - _Qmimi_cm_pa_TVSH) / Vleraa * 100
                            'osht vlera / qmim pa vlere
                            Rabati = _Qmimi_cm_pa_TVSH * Sasi


                            DG.Item(5, rr).Value = Rabati
                            DG.Item(14, rr).Value = Pa_TVSH
                            DG.Item(15, rr).Value = _Qmimi_cm_pa_TVSH
                            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                        Else
                            ' A unit price below the minimum is replaced by it. For example, a
                            ' minimum of 85 in the earlier example gives 255 and (1 - 255 / 300) *
                            ' 100 = 15 percent.
                            If _Qmimi_cm_pa_TVSH < _Qmimi_Min Then
                                'Nqs eshte ky surage vendos minimumin
                                'Perllogarit perqind e tvsh dhe rabatin
                                Pa_TVSH = (1 - _Qmimi_Min * Sasi / (Sasi * Vleraa)) * 100
                                DG.Item(5, rr).Value = _Qmimi_Min * Sasi
                                DG.Item(14, rr).Value = NUmDec2(Pa_TVSH, 4)
                                DG.Item(15, rr).Value = _Qmimi_Min
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                            Else
                                'Qmimi me TVSH minus vlera e Hyrjes
                                Pa_TVSH = (Vleraa - _Qmimi_cm_pa_TVSH) / Vleraa * 100
                                DG.Item(5, rr).Value = _Qmimi_cm_pa_TVSH * Sasi
                                DG.Item(14, rr).Value = Pa_TVSH
                                DG.Item(15, rr).Value = _Qmimi_cm_pa_TVSH
                                DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

                            End If
                        End If
                    End If


                Case 17
                    ' Passes column 17's value and the row index to Vrb_DG_Vendos.
                    Call Vrb_DG_Vendos(DG(17, DG.CurrentRow.Index).Value, DG.CurrentRow.Index)
                Case 19
                    ' Leaving column 19 only returns the cursor to the code cell of the new row.
                    DG.CurrentCell = DG.Item(1, DG.NewRowIndex)


            End Select
            ' Shared tail for every handled column. It refreshes the total and records the edited
            ' cell for the rest of the form.
            t_gjithsejt.Appearance.ForeColor = Color.DarkOliveGreen
            Call mbush_Gjithsejt()
            CellWasEndEdit = True

            LastCellEditRow = DG.CurrentRow.Index
            LastCellEditColumn = DG.CurrentCell.ColumnIndex
        Catch ex As Exception

            ' Any exception in the handler is shown in full. The recorded cell is then not
            ' updated.
            MsgBox(ex.ToString)
        End Try

        ' Runs after every edit, whether or not the handler succeeded.
        WriteDataGridViewTSV()

    End Sub


End Class
