' Handles the end of a cell edit in DG, choosing the work by the edited column: it looks up the
' article and warns on low stock, splits a quantity over FIFO price layers, copies free quantity,
' price and discount edits to rows with the same code, derives the net price from the gross one,
' turns package counts into quantities, and fills the organisational unit. Every path through the
' handler ends in mat_Shumat_Gjithsej, and many paths first run a Matematika_DDVMK_* routine,
' often followed by _Kalkulo_Deviza, on each row they change. Two dialogs pass data back through
' shared state: _art_Fifo_Ceni for the FIFO dialog, and MatEX_Org_Ed with MatEX_Org_Ed_Emri for
' the unit picker. The code reads that state only after ShowDialog returns. Option Compare Text
' makes the string tests with = and Select Case in this file ignore letter case, including the
' "FIFO" marker and the language codes.
Option Compare Text
Imports System.Data.SqlClient
Imports System.Math
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tax rate for the row, copied from column 15 when column 18 is edited. It is a form field, so
    ''' it keeps the last rate between edits. In the shown code only the column 18 case writes it.
    ''' </summary>
    Dim M_DDVStapka As Double


    ''' <summary>
    ''' Every column case reads and writes cells of row i, which is the current row. Column 15 is
    ''' used as a tax rate, column 37 as a "FIFO" marker, and column 1 as the article code that
    ''' groups the rows of one article.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        ' The row index is taken once, before any edit below. The FIFO split only removes and
        ' inserts rows after this one, so i keeps pointing at the edited row.
        Dim i = DG.CurrentRow.Index
        Dim Pom_SelectMal_1 As String
        Dim Pom_Zaliha_Ar = 0.0
        Dim Pom_Msg1 As String
        Dim Pom_Msg2 As String

        ' Columns 0, 3, 8, 11 and 12, and any column not listed, change nothing in the row, but
        ' they still reach the totals call at the end.
        Select Case DG.CurrentCell.ColumnIndex
            Case 0 'redni broj
            Case 1  'sifra na artikal
                ' The branch for a non-numeric entry later passes this value to the article lookup
                ' as the code. Clearing it here means that lookup only sees a value set after this
                ' edit began.
                Variables.AABrowse = ""
                Pom_SelectMal_1 = DG.Item(1, DG.CurrentRow.Index).Value
                ' The VB IsNumeric test also accepts text such as "12.5" or " 12", so such input
                ' takes the code path rather than the name path.
                If IsNumeric(Pom_SelectMal_1) Then
                    ' The length chooses the lookup. More than six characters are padded to 13
                    ' with leading zeros and searched with "B", for example "12345678" becomes
                    ' "0000012345678". Otherwise the value is padded to six and searched with "S",
                    ' so "42" becomes "000042". PadLeft never shortens, so a longer value is
                    ' passed unchanged.
                    If Pom_SelectMal_1.Length > 6 Then
                        Pom_SelectMal_1 = Pom_SelectMal_1.PadLeft(13, "0")
                        ' The checkbox only chooses which of the two lookup routines runs; both
                        ' get the same code and mode.
                        If chkbox_clen32.Checked = True Then
                            ArtID_Kerko_clen32(Pom_SelectMal_1, "B")
                        Else
                            ArtID_Kerko(Pom_SelectMal_1, "B")
                        End If
                    Else
                        Pom_SelectMal_1 = Pom_SelectMal_1.PadLeft(6, "0")
                        If chkbox_clen32.Checked = True Then
                            ArtID_Kerko_clen32(Pom_SelectMal_1, "S")
                        Else
                            ArtID_Kerko(Pom_SelectMal_1, "S")
                        End If
                    End If

                    'SE PROVERUVA DALI IMA ARTIKL NA ZALIHA
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then 'SE PROVERUVA ZALIHA SAMO ZA ARTIKLI KOI NE SE USLUGI
                        ' The stock query reads column 1 again rather than the padded local value,
                        ' so it uses whatever the lookup left in the cell.
                        Pom_Zaliha_Ar = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value)
                        ' At this point the row usually has no quantity yet, so the warning fires
                        ' only when stock is zero or negative. The quantity case compares stock
                        ' against the entered quantity instead.
                        If Pom_Zaliha_Ar <= 0 Then
                            ' The "mk" branch and the Else branch give the same text, and all
                            ' three branches use the same title.
                            Select Case _gjuha()
                                Case "mk"
                                    Pom_Msg1 = "НЕМА Доволна Залиха.     Залиха: "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                                Case "sq"
                                    Pom_Msg1 = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                                Case Else
                                    Pom_Msg1 = "НЕМА Доволна Залиха.     Залиха: "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                            End Select
                            ' The stock routine is called again to build the message, so the
                            ' figure shown is a fresh read and not Pom_Zaliha_Ar.
                            MessageBox.Show(Pom_Msg1 & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value), Pom_Msg2, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If

                    'OVOJ DEL SE OBEZBEDUVA PRESMETKA NA DDV-ID STAPKA % OD PLATIV ILI NEPLATIV NA TOJ ARTIKAL
                    Matematika_DDVMK_4(i)
                Else
                    ' Text that is not numeric is treated as an article name. The code used
                    ' afterwards comes from Variables.AABrowse, is always searched in "S" mode,
                    ' and is not padded.
                    Art_Emri_Nuk_Egziston(Pom_SelectMal_1)
                    If chkbox_clen32.Checked = True Then
                        ArtID_Kerko_clen32(Variables.AABrowse, "S")
                    Else
                        ArtID_Kerko(Variables.AABrowse, "S")
                    End If
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then 'SE PROVERUVA ZALIHA SAMO ZA ARTIKLI KOI NE SE USLUGI
                        ' Here the stock check uses Variables.AABrowse directly rather than
                        ' reading column 1 back.
                        If Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, Variables.AABrowse) <= 0 Then
                            Select Case _gjuha()
                                Case "mk"
                                    Pom_Msg1 = "НЕМА Доволна Залиха.     Залиха: "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                                Case "sq"
                                    Pom_Msg1 = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                                Case Else
                                    Pom_Msg1 = "НЕМА Доволна Залиха.     Залиха: "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                            End Select
                            MessageBox.Show(Pom_Msg1 & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, Variables.AABrowse), Pom_Msg2, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                End If
                'OVOJ DEL SE OBEZBEDUVA PRESMETKA NA DDV-ID STAPKA % OD PLATIV ILI NEPLATIV NA TOJ ARTIKAL
                Matematika_DDVMK_4(i)

            Case 2 'naziv na artikal
                ' Editing the name zeroes the quantity and value columns 4 to 10, 12 and 13, so
                ' the figures must be entered again. Column 11 is left as it is, and no
                ' recalculation runs here, only the totals at the end.
                DG.Item(4, i).Value = 0
                DG.Item(5, i).Value = 0
                DG.Item(6, i).Value = 0
                DG.Item(7, i).Value = 0
                DG.Item(8, i).Value = 0
                DG.Item(9, i).Value = 0
                DG.Item(10, i).Value = 0
                DG.Item(12, i).Value = 0
                DG.Item(13, i).Value = 0
            Case 3 'Kolicini vo KG
            Case 4 'kolicina
                ' Rows marked "FIFO" in column 37 are priced per stock layer, so a new quantity
                ' re-splits the row. Other rows only get a stock check and a package count.
                If NotNull(DG.Item(37, DG.CurrentRow.Index).Value, "") = "FIFO" Then
                    ' The layer rows of an earlier split of this row (the FIFO rows below it with
                    ' its code) go first, so what this edit gives replaces them.
                    Do While i + 1 < DG.Rows.Count AndAlso NotNull(DG.Item(37, i + 1).Value, "") = "FIFO" AndAlso NotNull(DG.Item(1, i + 1).Value, "") = NotNull(DG.Item(1, i).Value, "")
                        ' The loop stops at the first row below that is not FIFO or has a
                        ' different code. For example, with FIFO rows of code 5 at i+1 and i+2 and
                        ' one of code 7 at i+3, two rows are removed and the code 7 row stays.
                        DG.Rows.RemoveAt(i + 1)
                    Loop
                    ' A non-numeric quantity opens no dialog; the quantity becomes 0.
                    If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) Then
                        ' The sales point passed to the dialog is the row's column 33 when
                        ' txt_PR1_konto is empty, and the text box value otherwise.
                        If txt_PR1_konto.Text = "" Or txt_PR1_konto.Text = Nothing Then
                            Dim frm3 As New Mat_EX_Prodazba_FIFO_ceni
                            frm3.Par_ProdMesto = DG.Item(33, DG.CurrentRow.Index).Value
                            frm3.Par_Sifra = DG.Item(1, DG.CurrentRow.Index).Value
                            frm3.Par_Kolicina = DG.Item(4, DG.CurrentRow.Index).Value
                            ' ShowDialog blocks until the dialog closes. Only after that does the
                            ' code read _art_Fifo_Ceni.
                            frm3.ShowDialog()
                        Else
                            Dim frm3 As New Mat_EX_Prodazba_FIFO_ceni
                            frm3.Par_ProdMesto = txt_PR1_konto.Text
                            frm3.Par_Sifra = DG.Item(1, DG.CurrentRow.Index).Value
                            frm3.Par_Kolicina = DG.Item(4, DG.CurrentRow.Index).Value
                            frm3.ShowDialog()
                        End If
                    Else
                        DG.Item(4, DG.CurrentRow.Index).Value = 0
                        ' No dialog ran, so the layers of an earlier one are not read below.
                        _art_Fifo_Ceni = New DataTable
                    End If

                    ' Each row of _art_Fifo_Ceni is read as a layer: item 0 is taken as its
                    ' quantity and item 1 as its price. With no rows, the quantity is set to 0 at
                    ' the Else below.
                    If NotNull(_art_Fifo_Ceni.Rows.Count, 0) > 0 Then
                        ' PomLinn starts at the edited row. The first layer overwrites that row's
                        ' quantity and prices, and each later layer fills the row inserted just
                        ' below the one before it.
                        Dim PomLinn = DG.CurrentRow.Index
                        For PomIII = 0 To _art_Fifo_Ceni.Rows.Count - 1
                            If PomIII = 0 Then
                                ' When Firma_EdbMK is 1, the layer price is treated as including
                                ' tax and divided by (rate/100 + 1) for column 17. For example, 59
                                ' at 18% gives 50 in column 17 and 59 in column 18. Otherwise both
                                ' columns get 59.
                                If My.Settings.Firma_EdbMK = 1 Then
                                    DG.Item(17, PomLinn).Value = NUmDec2(_art_Fifo_Ceni.Rows(PomIII).Item(1) / (DG.Item(15, PomLinn).Value / 100 + 1), 4)
                                Else
                                    DG.Item(17, PomLinn).Value = NUmDec2(_art_Fifo_Ceni.Rows(PomIII).Item(1), 4)
                                End If
                                DG.Item(18, PomLinn).Value = _art_Fifo_Ceni.Rows(PomIII).Item(1)
                                ' The first layer's row is not recalculated inside the loop; the
                                ' Matematika_DDVMK_4(i) call after the FIFO block covers it.
                                DG.Item(4, PomLinn).Value = _art_Fifo_Ceni.Rows(PomIII).Item(0)
                                PomLinn = PomLinn + 1
                                ' A new row is inserted for each later layer, so three layers give
                                ' the edited row and two filled rows below it.
                                If PomIII < _art_Fifo_Ceni.Rows.Count - 1 Then DG.Rows.Insert(PomLinn)
                            Else
                                ' Column 0 of the new row receives its zero-based index PomLinn.
                                DG.Item(0, PomLinn).Value = PomLinn
                                ' Code, name and column 3 come from the row above. For the third
                                ' and later layers that is the previous layer's row, which holds
                                ' the same copied values.
                                DG.Item(1, PomLinn).Value = DG.Item(1, PomLinn - 1).Value
                                DG.Item(2, PomLinn).Value = DG.Item(2, PomLinn - 1).Value
                                DG.Item(3, PomLinn).Value = DG.Item(3, PomLinn - 1).Value
                                DG.Item(4, PomLinn).Value = _art_Fifo_Ceni.Rows(PomIII).Item(0)
                                ' Columns 5 to 16, 19 to 24 and 31 to 34 are copied unchanged.
                                ' Columns 25 to 30, 35 and 36 are not copied and stay as the
                                ' insert left them.
                                DG.Item(5, PomLinn).Value = DG.Item(5, PomLinn - 1).Value
                                DG.Item(6, PomLinn).Value = DG.Item(6, PomLinn - 1).Value
                                DG.Item(7, PomLinn).Value = DG.Item(7, PomLinn - 1).Value
                                DG.Item(8, PomLinn).Value = DG.Item(8, PomLinn - 1).Value
                                DG.Item(9, PomLinn).Value = DG.Item(9, PomLinn - 1).Value
                                DG.Item(10, PomLinn).Value = DG.Item(10, PomLinn - 1).Value
                                DG.Item(11, PomLinn).Value = DG.Item(11, PomLinn - 1).Value
                                DG.Item(12, PomLinn).Value = DG.Item(12, PomLinn - 1).Value
                                DG.Item(13, PomLinn).Value = DG.Item(13, PomLinn - 1).Value
                                DG.Item(14, PomLinn).Value = DG.Item(14, PomLinn - 1).Value
                                DG.Item(15, PomLinn).Value = DG.Item(15, PomLinn - 1).Value
                                DG.Item(16, PomLinn).Value = DG.Item(16, PomLinn - 1).Value
                                If My.Settings.Firma_EdbMK = 1 Then
                                    DG.Item(17, PomLinn).Value = NUmDec2(_art_Fifo_Ceni.Rows(PomIII).Item(1) / (DG.Item(15, PomLinn).Value / 100 + 1), 4)
                                Else
                                    DG.Item(17, PomLinn).Value = NUmDec2(_art_Fifo_Ceni.Rows(PomIII).Item(1), 4)
                                End If
                                DG.Item(18, PomLinn).Value = _art_Fifo_Ceni.Rows(PomIII).Item(1)
                                DG.Item(19, PomLinn).Value = DG.Item(19, PomLinn - 1).Value
                                DG.Item(20, PomLinn).Value = DG.Item(20, PomLinn - 1).Value
                                DG.Item(21, PomLinn).Value = DG.Item(21, PomLinn - 1).Value
                                DG.Item(22, PomLinn).Value = DG.Item(22, PomLinn - 1).Value
                                DG.Item(23, PomLinn).Value = DG.Item(23, PomLinn - 1).Value
                                DG.Item(24, PomLinn).Value = DG.Item(24, PomLinn - 1).Value
                                DG.Item(31, PomLinn).Value = DG.Item(31, PomLinn - 1).Value
                                DG.Item(32, PomLinn).Value = DG.Item(32, PomLinn - 1).Value
                                DG.Item(33, PomLinn).Value = DG.Item(33, PomLinn - 1).Value
                                DG.Item(34, PomLinn).Value = DG.Item(34, PomLinn - 1).Value
                                ' Copying the "FIFO" marker lets the next quantity edit remove
                                ' these rows, and lets the free quantity, price and discount cases
                                ' reach them.
                                DG.Item(37, PomLinn).Value = DG.Item(37, PomLinn - 1).Value
                                ' Each inserted row is recalculated as soon as its values are set.
                                Matematika_DDVMK_4(PomLinn)
                                PomLinn = PomLinn + 1
                                If PomIII < _art_Fifo_Ceni.Rows.Count - 1 Then DG.Rows.Insert(PomLinn)
                            End If

                        Next
                    Else
                        ' No layers came back, so the row keeps quantity 0.
                        DG.Item(4, DG.CurrentRow.Index).Value = 0
                    End If

                Else
                    ' Column 20 is coloured LightSalmon when stock is below the quantity and White
                    ' otherwise. For example, with stock 3, a quantity of 5 warns and colours the
                    ' cell, while 3 does not. A non-numeric quantity also turns the cell White,
                    ' and services keep their colour.
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then 'SE PROVERUVA ZALIHA SAMO ZA ARTIKLI KOI NE SE USLUGI
                        Pom_Zaliha_Ar = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value)
                        If IsNumeric(DG.Item(4, i).Value) AndAlso Pom_Zaliha_Ar < DG.Item(4, i).Value Then
                            Select Case _gjuha()
                                Case "mk"
                                    Pom_Msg1 = "НЕМА Доволна Залиха.     Залиха: "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                                Case "sq"
                                    Pom_Msg1 = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                                Case Else
                                    Pom_Msg1 = "НЕМА Доволна Залиха.     Залиха: "
                                    Pom_Msg2 = "ВНИМАНИЕ !!!!!"
                            End Select
                            MessageBox.Show(Pom_Msg1 & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, i).Value), Pom_Msg2, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.LightSalmon
                        Else
                            DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.White
                        End If
                    End If
                    If IsNumeric(DG.Item(4, i).Value) Then
                        ' Column 23 becomes the quantity divided by column 24; for example, 24
                        ' units at 6 per package give 4. When column 24 is empty or 0, column 23
                        ' is 0, which avoids dividing by zero.
                        If NotNull(DG.Item(24, i).Value, 0) > 0 Then
                            Dim Pom_K_Pak As Double = DG.Item(4, i).Value
                            DG.Item(23, i).Value = Pom_K_Pak / DG.Item(24, i).Value
                        Else
                            DG.Item(23, i).Value = 0
                        End If
                    Else
                        DG.Item(23, i).Value = 0
                    End If
                End If
                ' This runs for both FIFO and non-FIFO rows. For a FIFO split, row i holds the
                ' first layer.
                Matematika_DDVMK_4(i)
            Case 5  'kolicina besplatna
                ' The new free quantity goes to every row whose numeric code equals this row's
                ' code, FIFO or not, and each such row is recalculated. The codes are compared as
                ' numbers, so "000042" and "42" match. Rows with a non-numeric code are skipped.
                If NotNull(DG.Item(37, i).Value, "") = "FIFO" Then
                    Dim Pom5_1 As Double = DG.Item(5, i).Value
                    Dim Pom5_3 As Double = DG.Item(1, i).Value
                    For bbb = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, bbb).Value) Then
                            If DG.Item(1, bbb).Value = Pom5_3 Then
                                DG.Item(5, bbb).Value = Pom5_1
                                Matematika_DDVMK_5(bbb)
                                _Kalkulo_Deviza(bbb)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_5(i)
                    _Kalkulo_Deviza(i)
                End If
            Case 6 'cena - po procent
                ' This uses the same group rule as the free quantity case, applied to column 6
                ' with Matematika_DDVMK_6.
                If NotNull(DG.Item(37, i).Value, "") = "FIFO" Then
                    Dim Pom_F6 As Double = DG.Item(6, i).Value
                    Dim Pom_F3 As Double = DG.Item(1, i).Value
                    For ccc = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, ccc).Value) Then
                            If DG.Item(1, ccc).Value = Pom_F3 Then
                                DG.Item(6, ccc).Value = Pom_F6
                                Matematika_DDVMK_6(ccc)
                                _Kalkulo_Deviza(ccc)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_6(i)
                    _Kalkulo_Deviza(i)
                End If
            Case 7 'vkupna cena - pred rabat
                ' This uses the same group rule for column 7 with Matematika_DDVMK_7.
                If NotNull(DG.Item(37, i).Value, "") = "FIFO" Then
                    Dim Pom_F7 As Double = DG.Item(7, i).Value
                    Dim Pom_F1 As Double = DG.Item(1, i).Value
                    For ddd = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, ddd).Value) Then
                            If DG.Item(1, ddd).Value = Pom_F1 Then
                                DG.Item(7, ddd).Value = Pom_F7
                                Matematika_DDVMK_7(ddd)
                                _Kalkulo_Deviza(ddd)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_7(i)
                    _Kalkulo_Deviza(i)
                End If
            Case 8
            Case 9 'rabat
                ' This uses the same group rule for the discount in column 9 with
                ' Matematika_DDVMK_9.
                If NotNull(DG.Item(37, i).Value, "") = "FIFO" Then
                    Dim Pom_F9 As Double = DG.Item(9, i).Value
                    Dim Pom_F1 As Double = DG.Item(1, i).Value
                    For fff = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, fff).Value) Then
                            If DG.Item(1, fff).Value = Pom_F1 Then
                                DG.Item(9, fff).Value = Pom_F9
                                Matematika_DDVMK_9(fff)
                                _Kalkulo_Deviza(fff)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_9(i)
                    _Kalkulo_Deviza(i)
                End If
            Case 10 'Vkupna cena po rabat
                ' Unlike columns 5, 6, 7 and 9, this edit is not copied to other FIFO rows; only
                ' row i is recalculated.
                Matematika_DDVMK_10(i)
                _Kalkulo_Deviza(i)
            Case 11 'Neto Vrednost
            Case 12 'Vrednost DDV
            Case 18 'Cena So DDV
                Dim PomCenaSoDDV As Double = 0
                Dim PomCenaBezDDV As Double = 0
                M_DDVStapka = DG.Item(15, i).Value
                If IsNumeric(DG.Item(18, i).Value) Then
                    PomCenaSoDDV = DG.Item(18, i).Value
                    ' The net price is the gross price divided by (rate/100 + 1); for example, 118
                    ' at 18% gives 100 in column 17. A non-numeric entry sets both prices to 0. No
                    ' Matematika routine runs here, only the totals.
                    PomCenaBezDDV = PomCenaSoDDV / (M_DDVStapka / 100 + 1)
                Else
                    PomCenaSoDDV = 0
                    PomCenaBezDDV = 0
                End If
                DG.Item(17, i).Value = NUmDec2(PomCenaBezDDV, 4)
                DG.Item(18, i).Value = NUmDec2(PomCenaSoDDV, 4)
            Case 23 'Kolicina vo Pak
                Dim Pom_Kol_Art, Pom_K_Pak As Double
                Dim Pom_Msg, Pom_Msg_Title As String
                If IsNumeric(DG.Item(23, i).Value) Then
                    Pom_K_Pak = DG.Item(23, i).Value
                    ' The quantity is the package count times column 24, with an empty cell
                    ' counting as 0; for example, 4 packages of 6 give 24. This case has no FIFO
                    ' branch, so a FIFO row is not re-split from here.
                    Pom_Kol_Art = Pom_K_Pak * NotNull(DG.Item(24, i).Value, 0)
                    DG.Item(4, i).Value = Pom_Kol_Art
                    DG.Item(23, i).Value = Pom_K_Pak
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then 'SE PROVERUVA ZALIHA SAMO ZA ARTIKLI KOI NE SE USLUGI
                        Pom_Zaliha_Ar = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value)
                        If Pom_Zaliha_Ar < DG.Item(4, i).Value Then
                            ' Unlike the other cases, this one also has a "tr" text and a
                            ' different title for each language. The stock figure is appended
                            ' directly after the message.
                            If _gjuha() = "mk" Then
                                Pom_Msg = "НЕМА Доволна Залиха."
                                Pom_Msg_Title = "ВНИМАНИЕ !!!"
                            ElseIf _gjuha() = "sq" Then
                                Pom_Msg = "Nuk ka rezerva të mjaftueshme."
                                Pom_Msg_Title = "KUJDES !!!"
                            ElseIf _gjuha() = "tr" Then
                                Pom_Msg = "YETERLİ STOK YOK."
                                Pom_Msg_Title = "DIKKAT !!!"
                            Else
                                Pom_Msg = "НЕМА Доволна Залиха."
                                Pom_Msg_Title = "ВНИМАНИЕ !!!"
                            End If
                            MessageBox.Show(Pom_Msg & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, i).Value), Pom_Msg_Title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.LightSalmon
                        Else
                            DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.White
                        End If
                    End If
                    Matematika_DDVMK_4(i)
                    _Kalkulo_Deviza(i)
                Else
                    ' A non-numeric package count zeroes both the quantity and the package columns
                    ' without recalculating the row.
                    DG.Item(4, i).Value = 0
                    DG.Item(23, i).Value = 0
                End If
            Case 33 'Organizaciona Edinica
                Dim Pom_Probna As String = ""
                ' Only a numeric unit code is looked up. An empty or non-numeric entry clears both
                ' the code and the name.
                If NotNull(DG.Item(33, i).Value, "") = "" Then
                    DG.Item(33, i).Value = ""
                    DG.Item(34, i).Value = ""
                Else
                    If IsNumeric(DG.Item(33, i).Value) Then
                        _kthe_Org_Ed(DG.Item(33, i).Value)
                    Else
                        DG.Item(33, i).Value = ""
                        DG.Item(34, i).Value = ""
                    End If
                End If

        End Select

        ' The totals run after every edit, whatever the column and whether or not the row changed.
        Call mat_Shumat_Gjithsej()
    End Sub


    ''' <summary>
    ''' The code is matched with LIKE and % on both sides, so "12" also matches "112" or "1203". The
    ''' results go to columns 33 and 34 of the current row, so the target row must be current when
    ''' this is called.
    ''' </summary>
    Sub _kthe_Org_Ed(ByVal _OE As String)
        Dim connQqq As New MySqlConnection
        Dim daQqq As MySqlDataAdapter
        Dim dtQqq As New DataTable
        connQqq.ConnectionString = My.Settings.DBConnStr
        Dim Sqlstring As String


        Sqlstring = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE njesia_pune.NjesiaPune_Konto like @OE;"

        ' The connection opens before the Try block, so a failed Open propagates without reaching
        ' Close. Finally closes the connection even when Fill throws, and the exception still
        ' reaches the caller.
        connQqq.Open()
        Try
        dtQqq.Clear()
        daQqq = New MySqlDataAdapter(Sqlstring, connQqq)
        daQqq.SelectCommand.Parameters.AddWithValue("@OE", "%" & _OE & "%")
        daQqq.Fill(dtQqq)
        Finally
        connQqq.Close()
        End Try
        If dtQqq.Rows.Count = 0 Then
            ' This message is fixed text and is not chosen through _gjuha(), unlike the stock
            ' warnings.
            MsgBox("Во Параметри -> Организациони Единици на претпријатието немате внесено Организациона Единица", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            DG.Item(33, DG.CurrentRow.Index).Value = ""
            DG.Item(34, DG.CurrentRow.Index).Value = ""
            Exit Sub
        ElseIf dtQqq.Rows.Count = 1 Then
            DG.Item(33, DG.CurrentRow.Index).Value = dtQqq.Rows(0).Item(0)
            DG.Item(34, DG.CurrentRow.Index).Value = dtQqq.Rows(0).Item(1)
        Else
            ' The shared values are blanked before the picker opens. If the form sets nothing,
            ' both cells become "" instead of keeping a value from an earlier selection.
            MatEX_Org_Ed = ""
            MatEX_Org_Ed_Emri = ""
            Dim frm As New MatEX_Select_Prod_Mesto
            frm.ShowDialog()
            DG.Item(33, DG.CurrentRow.Index).Value = MatEX_Org_Ed
            DG.Item(34, DG.CurrentRow.Index).Value = MatEX_Org_Ed_Emri
        End If
    End Sub

    ''' <summary>
    ''' Uses the same substring match as _kthe_Org_Ed but never asks the user. It returns "" when
    ''' nothing matches. When several match it returns the name of the row whose code equals the
    ''' value, or else of the first returned row. The query has no ORDER BY, so that row is not fixed.
    ''' </summary>
    Public Function _kthe_Org_Ed_Emrin(ByVal _OE As String) As String
        Dim connQqq As New MySqlConnection
        Dim daQqq As MySqlDataAdapter
        Dim dtQqq As New System.Data.DataTable
        connQqq.ConnectionString = My.Settings.DBConnStr
        Dim Sqlstring As String


        Sqlstring = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE njesia_pune.NjesiaPune_Konto like @OE;"

        connQqq.Open()
        Try
        dtQqq.Clear()
        daQqq = New MySqlDataAdapter(Sqlstring, connQqq)
        daQqq.SelectCommand.Parameters.AddWithValue("@OE", "%" & _OE & "%")
        daQqq.Fill(dtQqq)
        Finally
        connQqq.Close()
        End Try
        If dtQqq.Rows.Count = 0 Then
            Return ""
        Else
            For Each PomRed As DataRow In dtQqq.Rows
                ' Under Option Compare Text this exact-code test ignores letter case.
                If PomRed.Item(0).ToString = _OE Then
                    Return PomRed.Item(1)
                End If
            Next
            Return dtQqq.Rows(0).Item(1)
        End If
    End Function


    ''' <summary>
    ''' Each row with a numeric quantity is looked up again by its code padded to six digits. Rows
    ''' with an empty or non-numeric quantity are skipped. The row index is passed explicitly, so
    ''' this does not depend on the current row.
    ''' </summary>
    Sub Mbush_teDhenat_Art()
        Dim M_Sif_Art As String
        For i = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(4, i).Value) Then
                M_Sif_Art = NotNull(DG.Item(1, i).Value, "")
                ' This always pads to six, unlike the article code edit, which pads longer codes
                ' to 13. A code longer than six characters passes unchanged.
                ArtID_Kerko_POS(M_Sif_Art.PadLeft(6, "0"), i)
            End If
        Next
    End Sub

End Class
