' Reacts to the end of each cell edit in the grid DG. The edited column decides what happens next.
' Column 1 looks up the article code and checks its stock, column 4 can split a FIFO line into
' several lines by price layer, and the other listed columns recalculate a row with one of the
' Matematika_DDVMK_ routines. Lines marked "FIFO" in column 19 keep columns 5, 6, 8 and 9 equal on
' every row with the same code. The field _art_Fifo_Ceni carries the layers from the FIFO price
' dialog to the splitting loop, and every edit ends with mat_Shumat_Gjithsej recomputing the
' totals. Option Compare Text makes the "FIFO" and code comparisons ignore case.
Option Compare Text
Option Strict Off
Imports System
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Management
Imports System.Drawing.Printing

Partial Public Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per finished edit. i is taken from the current row before any branch inserts or
    ''' removes rows, and those changes only touch rows below i, so i keeps pointing at the edited
    ''' row.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim i As Integer
        Dim Kolicina, _Mag_Zaliha_Momentalno As Double

        i = DG.CurrentRow.Index
        _Mag_Zaliha_Momentalno = 0

        ' Column 0 and columns not listed here only reach the totals refresh at the end.
        Select Case DG.CurrentCell.ColumnIndex
            Case 0
            Case 1

                ' AABrowse is cleared so ArtID_Kerko is not handed a value left from an earlier
                ' lookup.
                AABrowse = ""
                Dim _Sifra As String = DG.Item(1, DG.CurrentRow.Index).Value
                ' A numeric entry is treated as a code and normalised by GenerateID before the
                ' lookup; any other text goes to the lookup by name in the Else branch.
                If IsNumeric(_Sifra) = True Then
                    _Sifra = GenerateID(_Sifra)

                    Art_ID_Nuk_Egziston(_Sifra)
                    ArtID_Kerko(AABrowse)

                    ' Stock is read for Par_ProdaznoMesto as of the date in cmb_DataOD, using the
                    ' code now in column 1 after the lookup. Zero or negative stock only warns;
                    ' the line is kept.
                    _Mag_Zaliha_Momentalno = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value, CType(cmb_DataOD.Value, Date))
                    If _Mag_Zaliha_Momentalno <= 0 Then

                        Dim _Poraka1 As String = ""
                        Dim _Poraka2 As String = ""
                        ' The message text follows the language code, and both languages use the
                        ' same caption.
                        Select Case Funkcionet_Perbashketa._gjuha()
                            Case "mk"
                                _Poraka2 = "НЕМА Доволна Залиха.     Залиха: "
                                _Poraka1 = "ВНИМАНИЕ !!!!!"
                            Case "sq"
                                _Poraka2 = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                _Poraka1 = "ВНИМАНИЕ !!!!!"
                        End Select
                        ' The quantity shown is fetched again with the normalised code _Sifra.
                        MessageBox.Show(_Poraka2 & Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(Par_ProdaznoMesto, _Sifra, CType(cmb_DataOD.Value, Date)), _Poraka1, MessageBoxButtons.OK, MessageBoxIcon.Information)

                    End If
                Else
                    Art_Emri_Nuk_Egziston(_Sifra)
                    ArtID_Kerko(AABrowse)
                End If

            Case 4
                ' Column 19 marks a line priced by FIFO layers; any other line is simply
                ' recalculated at the end of this branch.
                If Funkcionet_Perbashketa.NotNull(DG.Item(19, DG.CurrentRow.Index).Value, "") = "FIFO" Then
                    ' The lines of an earlier split of this line (the FIFO lines below it with its
                    ' code) go first, so what this edit gives replaces them.
                    Do While i + 1 < DG.Rows.Count AndAlso Funkcionet_Perbashketa.NotNull(DG.Item(19, i + 1).Value, "") = "FIFO" AndAlso Funkcionet_Perbashketa.NotNull(DG.Item(1, i + 1).Value, "") = Funkcionet_Perbashketa.NotNull(DG.Item(1, i).Value, "")
                        DG.Rows.RemoveAt(i + 1)
                    Loop
                    ' Only a numeric quantity opens the modal FIFO price dialog for the account in
                    ' txt_PR1_konto, the code and the quantity; a non-numeric entry is reset to 0.
                    If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then
                        Dim frm As New Mat_EX_Prodazba_FIFO_ceni
                        frm.Par_ProdMesto = txt_PR1_konto.Text
                        frm.Par_Sifra = DG.Item(1, DG.CurrentRow.Index).Value
                        frm.Par_Kolicina = DG.Item(4, DG.CurrentRow.Index).Value
                        frm.ShowDialog()
                    Else
                        DG.Item(4, DG.CurrentRow.Index).Value = 0
                        ' No dialog ran, so the layers of an earlier one are not read below.
                        _art_Fifo_Ceni = New DataTable
                    End If
                    ' After the dialog, each row of _art_Fifo_Ceni is one layer. Its column 0 goes
                    ' into grid column 4, and its column 1 is a price that column 18 stores net of
                    ' the rate in column 20. Example: layers (3, 118) and (2, 130) with rate 18
                    ' leave this row at 3 and 100, and insert a row below with 2 and 110.1695.
                    If Funkcionet_Perbashketa.NotNull(_art_Fifo_Ceni.Rows.Count, 0) > 0 Then
                        Dim Pozicija As Integer = DG.CurrentRow.Index
                        For b As Integer = 0 To _art_Fifo_Ceni.Rows.Count - 1
                            If b = 0 Then
                                ' The first layer overwrites the edited row itself. The price is
                                ' divided by 1 + rate/100 and rounded to 4 decimals.
                                DG.Item(18, Pozicija).Value = Funkcionet_Perbashketa.NUmDec2(CType(_art_Fifo_Ceni.Rows(b).Item(1) / ((DG.Item(20, Pozicija).Value / 100) + 1), Double), 4)
                                DG.Item(4, Pozicija).Value = _art_Fifo_Ceni.Rows(b).Item(0)
                                Matematika_DDVMK_4(Pozicija)
                                Pozicija = Pozicija + 1
                                ' A row is inserted only while more layers follow, so no empty row
                                ' is left after the last one.
                                If b < _art_Fifo_Ceni.Rows.Count - 1 Then DG.Rows.Insert(Pozicija)
                            Else
                                ' Each further layer fills the inserted row by copying columns 1
                                ' to 17, 19 and 20 from the row above. Only column 4, column 18
                                ' and column 0 change, and column 0 is set to the row's grid
                                ' index.
                                DG.Item(0, Pozicija).Value = Pozicija
                                DG.Item(1, Pozicija).Value = DG.Item(1, Pozicija - 1).Value
                                DG.Item(2, Pozicija).Value = DG.Item(2, Pozicija - 1).Value
                                DG.Item(3, Pozicija).Value = DG.Item(3, Pozicija - 1).Value
                                DG.Item(4, Pozicija).Value = _art_Fifo_Ceni.Rows(b).Item(0)

                                DG.Item(5, Pozicija).Value = DG.Item(5, Pozicija - 1).Value
                                DG.Item(6, Pozicija).Value = DG.Item(6, Pozicija - 1).Value
                                DG.Item(7, Pozicija).Value = DG.Item(7, Pozicija - 1).Value
                                DG.Item(8, Pozicija).Value = DG.Item(8, Pozicija - 1).Value
                                DG.Item(9, Pozicija).Value = DG.Item(9, Pozicija - 1).Value
                                DG.Item(10, Pozicija).Value = DG.Item(10, Pozicija - 1).Value
                                DG.Item(11, Pozicija).Value = DG.Item(11, Pozicija - 1).Value
                                DG.Item(12, Pozicija).Value = DG.Item(12, Pozicija - 1).Value
                                DG.Item(13, Pozicija).Value = DG.Item(13, Pozicija - 1).Value
                                DG.Item(14, Pozicija).Value = DG.Item(14, Pozicija - 1).Value
                                DG.Item(15, Pozicija).Value = DG.Item(15, Pozicija - 1).Value
                                DG.Item(16, Pozicija).Value = DG.Item(16, Pozicija - 1).Value
                                DG.Item(17, Pozicija).Value = DG.Item(17, Pozicija - 1).Value
                                DG.Item(20, Pozicija).Value = DG.Item(20, Pozicija - 1).Value

                                ' Same net price as for the first layer, using the rate of the row
                                ' above.
                                DG.Item(18, Pozicija).Value = Funkcionet_Perbashketa.NUmDec2(CType(_art_Fifo_Ceni.Rows(b).Item(1) / ((DG.Item(20, Pozicija - 1).Value / 100) + 1), Double), 4)
                                DG.Item(19, Pozicija).Value = DG.Item(19, Pozicija - 1).Value
                                ' Each split row is recalculated on its own, so its amounts follow
                                ' its own quantity and price.
                                Matematika_DDVMK_4(Pozicija)
                                Pozicija = Pozicija + 1
                                If b < _art_Fifo_Ceni.Rows.Count - 1 Then DG.Rows.Insert(Pozicija)
                            End If
                        Next
                    End If
                Else
                    Matematika_DDVMK_4(i)
                End If
            Case 5
                If Funkcionet_Perbashketa.NotNull(DG.Item(19, i).Value, "") = "FIFO" Then
                    ' For FIFO lines, column 5 is kept equal on every row with the same code: the
                    ' new value is copied into each such row, and each row is recalculated. Codes
                    ' are compared as numbers, so rows whose column 1 is empty or not numeric are
                    ' skipped.
                    Kolicina = DG.Item(5, i).Value
                    Dim li_sif As Double = DG.Item(1, i).Value
                    For b As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, b).Value) = True Then
                            If DG.Item(1, b).Value = li_sif Then
                                DG.Item(5, b).Value = Kolicina
                                Matematika_DDVMK_4(b)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_4(i)
                End If
            Case 6
                If Funkcionet_Perbashketa.NotNull(DG.Item(19, i).Value, "") = "FIFO" Then
                    ' Same rule as for column 5, applied to column 6.
                    Dim Vk_pop As Double = DG.Item(6, i).Value
                    Dim li_sif As Double = DG.Item(1, i).Value
                    For b As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, b).Value) = True Then
                            If DG.Item(1, b).Value = li_sif Then
                                DG.Item(6, b).Value = Vk_pop
                                Matematika_DDVMK_4(b)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_4(i)
                End If
            Case 8
                If Funkcionet_Perbashketa.NotNull(DG.Item(19, i).Value, "") = "FIFO" Then
                    ' Column 8 is shared the same way but recalculated with Matematika_DDVMK_8,
                    ' the routine this column also uses on non-FIFO lines.
                    Dim Vk_pop As Double = DG.Item(8, i).Value
                    Dim li_sif As Double = DG.Item(1, i).Value
                    For b As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, b).Value) = True Then
                            If DG.Item(1, b).Value = li_sif Then
                                DG.Item(8, b).Value = Vk_pop
                                Matematika_DDVMK_8(b)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_8(i)
                End If
            Case 9
                If Funkcionet_Perbashketa.NotNull(DG.Item(19, i).Value, "") = "FIFO" Then
                    ' Column 9 likewise, recalculated with Matematika_DDVMK_9.
                    Dim Pop_ As Double = DG.Item(9, i).Value
                    Dim li_sif As Double = DG.Item(1, i).Value
                    For b As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, b).Value) = True Then
                            If DG.Item(1, b).Value = li_sif Then
                                DG.Item(9, b).Value = Pop_
                                Matematika_DDVMK_9(b)
                            End If
                        End If
                    Next
                Else
                    Matematika_DDVMK_9(i)
                End If
        End Select
        ' Totals are refreshed after every edit, whichever column changed and whether or not rows
        ' were added or removed.
        mat_Shumat_Gjithsej()
    End Sub

End Class
