' Handles the actions on a grid of outgoing documents: opening the current row in an item form,
' building one new document from several checked rows, editing a row's description in the
' database, and re-querying the grid when a filter control is left or cleared. Every handler reads
' its data straight from DG cells by column index (0, 1, 3, 4, 5, 6, 11, 12, 13, 14, 15, 18), so
' the grid's column order must stay as it is. Each dialog is shown modally, and refreshGrid runs
' after it closes so the grid shows any changes. Option Compare Text makes every string = and <>
' in this file case-insensitive, including the document type and grouping checks.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports System.Data.DataTable

Partial Public Class MatEX_Prodazba_Ispratnica_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row index recorded on right-click; the description editor reads its key cells from this row
    ''' rather than from DG.CurrentRow, so the context menu acts on the row that was right-clicked.
    ''' </summary>
    Dim DG_CurrentRow As Integer

    ''' <summary>
    ''' Does nothing on an empty grid and assumes DG.CurrentRow is set whenever rows exist. A row
    ''' with column 18 equal to 1 only gets a message that another user is working on it. When
    ''' column 12 is 0, the item form opens with LLojold as its mode. Otherwise a message naming the
    ''' column 5 number is shown first, and the form then opens in "Display" mode. In both cases
    ''' only the three document types listed in column 3 open a form; any other type is silently
    ''' ignored.
    ''' </summary>
    Public Sub Key_Update()
        If DG.Rows.Count > 0 Then
            If DG.Item(18, DG.CurrentRow.Index).Value = 1 Then
                ' The message text is picked from the language code returned by _gjuha; any code
                ' other than mk, sq or tr gets the Macedonian text.
                If _gjuha() = "mk" Then
                    MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Në këtë dokument ndonjëtjetër shfrytëzues punon për momentin, nuk mund në të njejtin dokument të punojnë më shumë shfrytëzues.", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Birisi zaten bu belge üzerinde çalışıyor, daha fazla kullanıcı aynı belge üzerinde çalışamaz.", MsgBoxStyle.Critical, "DIKKAT !!!")
                Else
                    MsgBox(" На овој документ веќе некој работи, неможе повеќе корисници на ист документ да работи", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If

            Else
                ' Column 12 is the same flag that the invoice and grouping handlers test, where a
                ' value of 1 excludes a row from the selection.
                If DG.Item(12, DG.CurrentRow.Index).Value = 0 Then
                    Dim LLojold As String
                    LLojold = ""

                    If DG.Rows.Count > 0 Then
                        If (DG.Item(3, DG.CurrentRow.Index).Value = "663660" Or DG.Item(3, DG.CurrentRow.Index).Value = "663665" Or DG.Item(3, DG.CurrentRow.Index).Value = "000106") Then

                            If DG.Item(12, DG.CurrentRow.Index).Value = 1 Then
                                LLojold = "Display"
                            Else
                                LLojold = "update"
                            End If

                            Dim forma As New MatEX_Prodazba_Ispratnica_Stavki
                            forma.Par_llojForme = LLojold

                            ' Hands the row's key fields to the item form. Only column 15 goes
                            ' through NotNull, so an empty currency cell arrives as an empty
                            ' string; the other cells are passed as they are.
                            forma.Par_ProdaznoMesto = DG.Item(1, DG.CurrentRow.Index).Value()
                            forma.Par_DatumOD = DG.Item(2, DG.CurrentRow.Index).Value()
                            forma.Par_TipDok = DG.Item(3, DG.CurrentRow.Index).Value()
                            forma.Par_BrDok = DG.Item(4, DG.CurrentRow.Index).Value()
                            forma.Par_FakturaBr = DG.Item(5, DG.CurrentRow.Index).Value()
                            forma.Par_Kupuvac = DG.Item(6, DG.CurrentRow.Index).Value()
                            forma.Par_OldFID = DG.Item(11, DG.CurrentRow.Index).Value()
                            forma.Par_Opis = DG.Item(13, DG.CurrentRow.Index).Value()
                            forma.Par_Kurs = DG.Item(14, DG.CurrentRow.Index).Value()
                            forma.Par_Valuta = NotNull(DG.Item(15, DG.CurrentRow.Index).Value, "")
                            forma.ShowDialog()
                            ' Re-queries after the modal form closes so that edits made there
                            ' appear in the grid.
                            refreshGrid()
                        End If
                    End If
                Else
                    If _gjuha() = "mk" Then
                        MsgBox("За одбраната испратница бр: " & Me.DG.Item(5, Me.DG.CurrentRow.Index).Value & " е издадена Фактура, во Излезни фактури се сите податоци за одбраната испратница", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    ElseIf _gjuha() = "sq" Then
                        MsgBox("Për fletëdërgesat e zgjedhura : " & Me.DG.Item(5, Me.DG.CurrentRow.Index).Value & " është gjeneruar Faturë. ", MsgBoxStyle.Critical, "KUJDES  !!!!")
                    ElseIf _gjuha() = "tr" Then
                        MsgBox("За одбраната испратница бр: " & Me.DG.Item(5, Me.DG.CurrentRow.Index).Value & " е издадена Фактура, во Излезни фактури се сите податоци за одбраната испратница", MsgBoxStyle.Critical, "Dikkat !!!!")
                    Else
                        MsgBox("За одбраната испратница бр: " & Me.DG.Item(5, Me.DG.CurrentRow.Index).Value & " е издадена Фактура, во Излезни фактури се сите податоци за одбраната испратница", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    End If

                    ' After the warning has been dismissed, the same document types still open,
                    ' but always in "Display" mode, whatever LLojold would have been.
                    If DG.Rows.Count > 0 Then
                        If (DG.Item(3, DG.CurrentRow.Index).Value = "663660" Or DG.Item(3, DG.CurrentRow.Index).Value = "663665" Or DG.Item(3, DG.CurrentRow.Index).Value = "000106") Then

                            Dim forma As New MatEX_Prodazba_Ispratnica_Stavki
                            forma.Par_llojForme = "Display"

                            forma.Par_ProdaznoMesto = DG.Item(1, DG.CurrentRow.Index).Value()
                            forma.Par_DatumOD = DG.Item(2, DG.CurrentRow.Index).Value()
                            forma.Par_TipDok = DG.Item(3, DG.CurrentRow.Index).Value()
                            forma.Par_BrDok = DG.Item(4, DG.CurrentRow.Index).Value()
                            forma.Par_FakturaBr = DG.Item(5, DG.CurrentRow.Index).Value()
                            forma.Par_Kupuvac = DG.Item(6, DG.CurrentRow.Index).Value()
                            forma.Par_OldFID = DG.Item(11, DG.CurrentRow.Index).Value()
                            forma.Par_Opis = DG.Item(13, DG.CurrentRow.Index).Value()
                            forma.Par_Kurs = DG.Item(14, DG.CurrentRow.Index).Value()
                            forma.Par_Valuta = NotNull(DG.Item(15, DG.CurrentRow.Index).Value, "")
                            forma.ShowDialog()
                            refreshGrid()
                        End If
                    End If

                End If
            End If
        End If

    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

    Private Sub DG_DoubleClick(sender As Object, e As EventArgs) Handles DG.DoubleClick
        _Ndrim()
    End Sub

    Private Sub UltraLabel6_Click(sender As Object, e As EventArgs) Handles UltraLabel6.Click

    End Sub

    ''' <summary>
    ''' Makes two passes over the grid. The first counts the rows checked in column 0 and joins
    ''' their column 13 text; the second fills four parallel arrays sized to that count. The
    ''' selection is accepted only if all rows share one non-empty column 1 value and one column 6
    ''' value, none has column 12 equal to 1, and at least one row is checked. An accepted selection
    ''' opens the invoice parameter form with the column 11 values as Par_ispfakt.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        Dim i As Integer
        Dim brojac As Integer
        Dim kup As String
        Dim ProdM As String
        Dim t As Integer
        Dim sT As String
        sT = ""

        Dim brojac2 As Integer
        brojac2 = 0

        Dim Broevi() As String
        Dim BroeviProd() As String
        Dim BroeviKup() As String
        Dim BrojKolk() As Integer

        For t = 0 To Me.DG.Rows.Count - 1 Step 1
            If Me.DG.Item(0, t).Value = True Then
                brojac2 = brojac2 + 1
                ' Each description is prefixed with four spaces; two checked rows with
                ' descriptions "A" and "B" give sT = "    A    B", which becomes Par_Opis.
                sT = sT & "    " & Me.DG.Item(13, t).Value
            End If
        Next
        ' With nothing checked, brojac2 is 0 and each array is redimensioned to upper bound -1,
        ' meaning an empty array; the checks below then run zero times, and the brojac2 test
        ' rejects the selection.
        ReDim Broevi(brojac2 - 1)
        ReDim BroeviProd(brojac2 - 1)
        ReDim BroeviKup(brojac2 - 1)
        ReDim BrojKolk(brojac2 - 1)
        i = 0
        kup = ""
        ProdM = ""
        brojac = 0
        For t = 0 To Me.DG.Rows.Count - 1 Step 1
            If Me.DG.Item(0, t).Value = True Then

                Broevi(i) = Me.DG.Item(11, t).Value
                BroeviProd(i) = Me.DG.Item(1, t).Value
                BroeviKup(i) = Me.DG.Item(6, t).Value
                BrojKolk(i) = Me.DG.Item(12, t).Value

                ' After this loop, kup and ProdM hold the last checked row's column 1 and column 6
                ' values; every row is compared against them below, so any mismatch between rows
                ' is caught whatever order they appear in.
                kup = Me.DG.Item(1, t).Value
                ProdM = Me.DG.Item(6, t).Value
                brojac = Me.DG.Item(12, t).Value
                i = i + 1
            End If
        Next

        Dim Prodazno As Boolean
        Prodazno = True

        ' Example: column 1 values "X", "X", "Y" give kup = "Y"; the first entry differs, so
        ' Prodazno becomes False and the loop stops.
        For t = 0 To UBound(BroeviProd)
            If BroeviProd(t) = kup Then
                ' A shared but empty column 1 value also rejects the selection; VB compares a
                ' String to Nothing as if it were an empty string.
                If BroeviProd(t) = "" Or BroeviProd(t) = Nothing Then
                    Prodazno = False
                    Exit For

                End If
            Else
                Prodazno = False
                Exit For
            End If
        Next

        ' Every checked row must carry the same column 6 value as the last one.
        For t = 0 To UBound(BroeviKup)
            If BroeviKup(t) = ProdM Then
            Else
                Prodazno = False
                Exit For
            End If

        Next

        ' A single checked row with column 12 equal to 1 blocks the whole selection.
        For t = 0 To UBound(BrojKolk)
            If BrojKolk(t) = 1 Then
                Prodazno = False
                Exit For
            End If

        Next
        If brojac2 = 0 Then
            Prodazno = False
        End If
        If Prodazno = True Then

            If My.Settings.Prg_Fin_Nalozi = 1 Then
                Dim Forma As New MatEX_Prodazba_Izlezna_Faktura_Par
                Dim Pom As String
                Dim Pom2 As String
                ' The first checked row supplies the column 1 and column 6 values; once the checks
                ' have passed, these equal the values of every other checked row.
                Pom = BroeviProd(0)
                Pom2 = BroeviKup(0)
                Forma.Par_ispfakt = Broevi
                Forma.Par_llojforme = "faktura"
                Forma.Par_ProdMesto = Pom
                Forma.Par_TipDok = "663550"
                Forma.Par_Klient = Pom2
                Forma.Par_Opis = sT
                Forma.ShowDialog()
                refreshGrid()
            Else
                Dim Forma As New MatEX_Prodazba_Izlezna_Faktura_Par
                Dim Pom As String
                Dim Pom2 As String
                Pom = BroeviProd(0)
                Pom2 = BroeviKup(0)
                Forma.Par_ispfakt = Broevi
                Forma.Par_llojforme = "faktura"
                Forma.Par_ProdMesto = Pom
                Forma.Par_TipDok = "663550"
                Forma.Par_Klient = Pom2
                Forma.Par_Opis = sT
                Forma.ShowDialog()
                refreshGrid()
            End If

        Else
            ' One combined message covers every rejection reason; it does not say which check
            ' failed.
            If _gjuha() = "mk" Then
                MsgBox("Фактура е можно да се направи само ако одберете испратници од исто продажно место " & vbNewLine & "Купувачот нее одберен истиот." & vbNewLine & "За избрани испратници веќе е направена Фактура.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Fatuë mund të krijohet vetëm nëse keni zgjedhur fletëdërgesë prej Njësisë organizative të njejtë." & vbNewLine & " Blerësi nuk është i njejtë." & vbNewLine & "Për fletëdërgesat e zgjedhura janë të krijuara fatura.", MsgBoxStyle.Critical, "KUJDES !!!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Фактура е можно да се направи само ако одберете испратници од исто продажно место " & vbNewLine & "Купувачот нее одберен истиот." & vbNewLine & "За избрани испратници веќе е направена Фактура.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Else
                MsgBox("Фактура е можно да се направи само ако одберете испратници од исто продажно место " & vbNewLine & "Купувачот нее одберен истиот." & vbNewLine & "За избрани испратници веќе е направена Фактура.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            End If
        End If


    End Sub

    ''' <summary>
    ''' The editor button clears the filter and re-queries at once; leaving the control re-queries
    ''' with whatever value it then holds.
    ''' </summary>
    Private Sub cmb_Prodmesto2_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Prodmesto2.EditorButtonClick
        cmb_Prodmesto2.Value = ""
        refreshGrid()
    End Sub

    Private Sub cmb_Prodmesto2_Leave(sender As Object, e As EventArgs) Handles cmb_Prodmesto2.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_ProdMesto_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_ProdMesto.EditorButtonClick
        cmb_ProdMesto.Value = ""
        refreshGrid()
    End Sub

    Private Sub cmb_ProdMesto_Leave(sender As Object, e As EventArgs) Handles cmb_ProdMesto.Leave
        refreshGrid()
    End Sub

    ''' <summary>
    ''' These controls re-query only when focus leaves them, not on each edit.
    ''' </summary>
    Private Sub cmb_OD_Leave(sender As Object, e As EventArgs) Handles cmb_OD.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_Do_Leave(sender As Object, e As EventArgs) Handles cmb_Do.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_komercialist_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_komercialist.EditorButtonClick
        cmb_komercialist.Value = ""
        refreshGrid()
    End Sub
    Private Sub cmb_komercialist_Leave(sender As Object, e As EventArgs) Handles cmb_komercialist.Leave
        refreshGrid()
    End Sub

    Private Sub cmb_DokTip_Leave(sender As Object, e As EventArgs) Handles cmb_DokTip.Leave
        refreshGrid()
    End Sub

    ''' <summary>
    ''' A right-click on a data row selects that row and records its index before the context menu
    ''' is shown; a click with RowIndex -1 (the header) or on an empty grid does nothing.
    ''' </summary>
    Private Sub DG_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DG.CellMouseUp
        If e.Button = MouseButtons.Right Then
            If Me.DG.Rows.Count > 0 AndAlso e.RowIndex >= 0 Then
                Me.DG.Rows(e.RowIndex).Selected = True
                Me.DG_CurrentRow = e.RowIndex

                Me.ContextMenuStrip1.Show(DG, e.Location)
                Me.ContextMenuStrip1.Show(Cursor.Position)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks for a new description and writes it to mat_stavki_out and mat_stavki_isprat_out for the
    ''' right-clicked row. Rows are matched on the values of grid columns 4, 6, 1 and 11. A Cancel
    ''' result leaves the database untouched.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

        Dim NoviOpis As String
        Dim naslov As String
        NoviOpis = ""

        Dim fNotes As New Par_Input_Custom
        Dim D As String

        ' The prompt title and label follow the language code from _gjuha, with Macedonian used
        ' for any unlisted code.
        If _gjuha() = "mk" Then
            naslov = "Напишете Опис"
            D = "Напишете Опис"

        ElseIf _gjuha() = "sq" Then
            naslov = "Shkruani Përshkrimin"
            D = "Shkruani Përshkrimin"


        ElseIf _gjuha() = "tr" Then
            naslov = "Notlar"
            D = "Notlar"
        Else
            naslov = "Напишете Опис"
            D = "Напишете Опис"

        End If
        ' Only a result other than Cancel continues; NoviOpis is the value bound to @Opis in both
        ' updates.
        If fNotes.ShowDialog(naslov, D, "", NoviOpis, False) <> DialogResult.Cancel Then

            Try
                ' Each update has its own connection inside Using, so the connection is disposed
                ' even if ExecuteNonQuery throws. Both updates sit in one Try, so an exception in
                ' the first skips the second.
                Using connDB1 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                Dim comm As New MySql.Data.MySqlClient.MySqlCommand

                Dim Str As String
                Str = "update mat_stavki_out SET Mat_Stavki_Out_Opis = @Opis" &
                 " WHERE Mat_Stavki_Out_BrDok = @BrDok" &
                 " AND Mat_Stavki_Out_Kupuvac = @Kupuvac" &
                 " AND Mat_Stavki_Out_ProdMesto = @ProdMesto" &
                 " AND Mat_Stavki_Out_FID = @FID;"

                connDB1.Open()
                With comm
                    .CommandText = Str
                    .Connection = connDB1
                    .Parameters.AddWithValue("@Opis", NoviOpis)
                    ' Null cells become 0 through NotNull, and the key values other than BrDok are
                    ' converted to strings. All values are bound as parameters, so the description
                    ' text never becomes part of the SQL string.
                    .Parameters.AddWithValue("@BrDok", NotNull(DG.Item(4, Me.DG_CurrentRow).Value, 0))
                    .Parameters.AddWithValue("@Kupuvac", CStr(NotNull(DG.Item(6, Me.DG_CurrentRow).Value, 0)))
                    .Parameters.AddWithValue("@ProdMesto", CStr(NotNull(DG.Item(1, Me.DG_CurrentRow).Value, 0)))
                    .Parameters.AddWithValue("@FID", CStr(NotNull(DG.Item(11, Me.DG_CurrentRow).Value, 0)))
                    .ExecuteNonQuery()
                End With
                connDB1.Close()
                End Using

                Using connDB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                Dim comm2 As New MySql.Data.MySqlClient.MySqlCommand

                Dim Str2 As String
                ' The same four key values select the matching row in the second table, so both
                ' tables receive identical description text.
                Str2 = "update mat_stavki_isprat_out SET Mat_Isprat_Out_Opis = @Opis" &
                 " WHERE Mat_Isprat_Out_BrDok = @BrDok" &
                 " AND Mat_Isprat_Out_Kupuvac = @Kupuvac" &
                 " AND Mat_Isprat_Out_ProdMesto = @ProdMesto" &
                 " AND Mat_Isprat_Out_FID = @FID;"

                connDB.Open()
                With comm2
                    .CommandText = Str2
                    .Connection = connDB
                    .Parameters.AddWithValue("@Opis", NoviOpis)
                    .Parameters.AddWithValue("@BrDok", NotNull(DG.Item(4, Me.DG_CurrentRow).Value, 0))
                    .Parameters.AddWithValue("@Kupuvac", CStr(NotNull(DG.Item(6, Me.DG_CurrentRow).Value, 0)))
                    .Parameters.AddWithValue("@ProdMesto", CStr(NotNull(DG.Item(1, Me.DG_CurrentRow).Value, 0)))
                    .Parameters.AddWithValue("@FID", CStr(NotNull(DG.Item(11, Me.DG_CurrentRow).Value, 0)))
                    .ExecuteNonQuery()
                End With
                connDB.Close()
                End Using

            Catch ex As Exception
                ' Errors are shown as full exception text, and the grid refresh below runs either
                ' way.
                MsgBox(ex.ToString)
            End Try
            refreshGrid()
        End If

    End Sub

    ''' <summary>
    ''' Applies the same selection rules as the invoice button, except that an empty shared column 1
    ''' value is allowed. An accepted selection opens the item form in "ispgrup" mode, with the
    ''' column 11 values as Par_IspFakt and the joined descriptions as Par_Opis.
    ''' </summary>
    Private Sub btn_Grupiranje_Click(sender As Object, e As EventArgs) Handles btn_Grupiranje.Click
        Dim i As Integer
        Dim brojac As Integer
        Dim kup As String
        Dim ProdM As String

        Dim t As Integer

        Dim ST As String
        ST = ""

        Dim brojac2 As Integer
        brojac2 = 0

        Dim Broevi() As String
        Dim BroeviProd() As String
        Dim BroeviKup() As String
        Dim BrojKolk() As Integer

        For t = 0 To Me.DG.Rows.Count - 1 Step 1
            If Me.DG.Item(0, t).Value = True Then
                brojac2 = brojac2 + 1
                ' Each checked row's column 13 text is appended with a four-space separator, just
                ' as in the invoice handler.
                ST = ST & "    " & Me.DG.Item(13, t).Value
            End If
        Next
        ' An empty selection produces empty arrays here as well; the brojac2 check below then
        ' rejects it.
        ReDim Broevi(brojac2 - 1)
        ReDim BroeviProd(brojac2 - 1)
        ReDim BroeviKup(brojac2 - 1)
        ReDim BrojKolk(brojac2 - 1)
        i = 0
        kup = ""
        ProdM = ""
        brojac = 0
        For t = 0 To Me.DG.Rows.Count - 1 Step 1
            If Me.DG.Item(0, t).Value = True Then

                Broevi(i) = Me.DG.Item(11, t).Value
                BroeviProd(i) = Me.DG.Item(1, t).Value
                BroeviKup(i) = Me.DG.Item(6, t).Value
                BrojKolk(i) = Me.DG.Item(12, t).Value

                kup = Me.DG.Item(1, t).Value
                ProdM = Me.DG.Item(6, t).Value
                brojac = Me.DG.Item(12, t).Value
                i = i + 1
            End If
        Next

        Dim Prodazno As Boolean
        Prodazno = True

        ' Unlike the invoice check, this loop only tests for equality with the last row, so an
        ' empty shared value passes.
        For t = 0 To UBound(BroeviProd)

            If BroeviProd(t) = kup Then

            Else
                Prodazno = False
                Exit For
            End If
        Next

        For t = 0 To UBound(BroeviKup)
            If BroeviKup(t) = ProdM Then
            Else
                Prodazno = False
                Exit For
            End If

        Next

        ' Rows with column 12 equal to 1 cannot be grouped.
        For t = 0 To UBound(BrojKolk)
            If BrojKolk(t) = 1 Then
                Prodazno = False
                Exit For
            End If

        Next
        If brojac2 = 0 Then
            Prodazno = False
        End If

        If Prodazno = True Then
            Dim Forma As New MatEX_Prodazba_Ispratnica_Stavki
            Dim Pom As String
            Dim Pom2 As String

            ' The column 1 and column 6 values are taken from the first checked row; the checks
            ' guarantee that the rest match.
            Pom = BroeviProd(0)
            Pom2 = BroeviKup(0)
            Forma.Par_IspFakt = Broevi
            Forma.Par_llojForme = "ispgrup"
            Forma.Par_ProdaznoMesto = Pom
            Forma.Par_TipDok = "663660"
            Forma.Par_Kupuvac = Pom2
            Forma.Par_Opis = ST

            Forma.ShowDialog()
            refreshGrid()
        Else
            ' Uses the same rejection messages as the invoice handler, word for word.
            If _gjuha() = "mk" Then
                MsgBox("Фактура е можно да се направи само ако одберете испратници од исто продажно место " & vbNewLine & "Купувачот нее одберен истиот." & vbNewLine & "За избрани испратници веќе е направена Фактура.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Fatuë mund të krijohet vetëm nëse keni zgjedhur fletëdërgesë prej Njësisë organizative të njejtë." & vbNewLine & " Blerësi nuk është i njejtë." & vbNewLine & "Për fletëdërgesat e zgjedhura janë të krijuara fatura.", MsgBoxStyle.Critical, "KUJDES !!!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Фактура е можно да се направи само ако одберете испратници од исто продажно место " & vbNewLine & "Купувачот нее одберен истиот." & vbNewLine & "За избрани испратници веќе е направена Фактура.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Else
                MsgBox("Фактура е можно да се направи само ако одберете испратници од исто продажно место " & vbNewLine & "Купувачот нее одберен истиот." & vbNewLine & "За избрани испратници веќе е направена Фактура.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clearing the description filter re-queries at once; leaving the box re-queries with its
    ''' current text.
    ''' </summary>
    Private Sub txt_opis_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles txt_opis.EditorButtonClick
        txt_opis.Text = ""
        refreshGrid()
    End Sub

    Private Sub txt_opis_Leave(sender As Object, e As EventArgs) Handles txt_opis.Leave
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Any change of check state, including to indeterminate, re-queries the grid.
    ''' </summary>
    Private Sub chk_procesirani_CheckStateChanged(sender As Object, e As EventArgs) Handles chk_procesirani.CheckStateChanged
        refreshGrid()
    End Sub

End Class
