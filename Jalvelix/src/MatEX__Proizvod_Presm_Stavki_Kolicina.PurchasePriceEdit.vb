' Keeps a row grid's derived values in step as the user finishes editing a cell, choosing the
' action by the current cell's column. An organisational-unit code fills in its name, an article
' entry is resolved by ID or by name and then searched, and an amount edit multiplies columns 6
' and 7 into column 8. Kthe_nab_Cena_Iznos then re-totals column 8 into Nab_Cena_Iznos.
Option Compare Text

Partial Public Class MatEX__Proizvod_Presm_Stavki_Kolicina
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds up column 8 over every row, skipping cells where NotNull yields zero; an empty grid
    ''' gives 0. Rows of 10, 0 and 2.5 give 12.5.
    ''' </summary>
    Public Function Kthe_nab_Cena_Iznos() As Double
        Kthe_nab_Cena_Iznos = 0
        For R = 0 To DG2.Rows.Count - 1 Step 1
            If NotNull(DG2.Item(8, R).Value, 0) <> 0 Then
                Kthe_nab_Cena_Iznos = Kthe_nab_Cena_Iznos + DG2.Item(8, R).Value
            End If
        Next
    End Function
    Private Sub DG2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG2.CellEndEdit
        Dim Red_Br_Stav As Integer = DG2.CurrentRow.Index
        ' Columns other than 0, 2 and 6 fall through with no action.
        Select Case DG2.CurrentCell.ColumnIndex
            Case 0
                If IsNumeric(DG2.Item(0, DG2.CurrentRow.Index).Value) Then
                    If Kthe_Emrin_Konto(DG2.Item(0, DG2.CurrentRow.Index).Value) = "" Then
                        MsgBox("НЕПОСТОИ Орг. Единица " & DG2.Item(0, DG2.CurrentRow.Index).Value & " Ве молиме одберете валидна Организациона Единица")
                        ' An unknown code removes the whole row, once the grid has ended the edit and moved on. A
                        ' non-numeric code only shows a warning, and the row stays with no name filled in.
                        Me.BeginInvoke(New Action(Of DataGridViewRow)(AddressOf DG2.Rows.Remove), DG2.CurrentRow)
                    Else
                        DG2.Item(1, DG2.CurrentRow.Index).Value = Kthe_Emrin_Konto(DG2.Item(0, DG2.CurrentRow.Index).Value)
                    End If
                Else
                    MsgBox("Ве молиме одберете Организациона Единица со Шифра на Орг. Ед. .. Пр. 310000 или 660000", vbCritical + vbOKOnly, "ВНИМАНИЕ !!!")
                End If
            Case 2
                ' AABrowse is cleared first, so a value left over from an earlier edit reaches
                ' ArtID_Kerko only if this edit's lookup sets it again.
                AABrowse = ""
                Dim F_S As String = DG2.Item(2, DG2.CurrentRow.Index).Value
                ' Numeric text is turned into an ID by GenerateID; any other text is taken as a
                ' name.
                If IsNumeric(F_S) Then
                    F_S = GenerateID(CDbl(F_S))
                    Art_ID_Nuk_EgzistonDG2(F_S)
                    ArtID_Kerko(AABrowse)
                Else
                    Art_Emri_Nuk_EgzistonDG2(F_S)
                    ArtID_Kerko(AABrowse)
                End If
            Case 6
                Dim Vrednost1, Vrednost2, Vrednost3 As Double
                ' Non-numeric values count as 0, and 0 is written back into column 6. For example,
                ' 3 and 4.5 put 13.5 in column 8.
                If IsNumeric(DG2.Item(6, DG2.CurrentRow.Index).Value) Then
                    Vrednost2 = DG2.Item(6, DG2.CurrentRow.Index).Value
                Else
                    Vrednost2 = 0
                End If
                If IsNumeric(DG2.Item(7, DG2.CurrentRow.Index).Value) Then
                    Vrednost1 = DG2.Item(7, DG2.CurrentRow.Index).Value
                Else
                    Vrednost1 = 0
                End If
                Vrednost3 = Vrednost1 * Vrednost2
                DG2.Item(6, DG2.CurrentRow.Index).Value = Vrednost2
                DG2.Item(8, DG2.CurrentRow.Index).Value = Vrednost3
                ' The total is rebuilt from all rows, but only edits to column 6 trigger it, not
                ' edits to column 7.
                Nab_Cena_Iznos = Kthe_nab_Cena_Iznos()

        End Select
    End Sub

End Class
