' Lists sales dispatch notes in the grid, prints them, builds a combined loading list and deletes
' documents, all driven by grid cells read by column index. Column 0 is the row's tick box, column
' 3 decides which rows are printed, and column 11 holds the document key that every query and
' delete filters on. The period filters (cmb_odberi_meseci, chk_denes, cmb_OD/cmb_Do) write shared
' date variables and settings and then call refreshGrid. Option Compare Text makes every =
' comparison of strings here ignore case, including the language, period and program-type checks.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX_Prodazba_Ispratnica_Browse
    Inherits System.Windows.Forms.Form

    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton2.Click
        ' The print table is rebuilt before any rows are added, so it holds only the rows of this
        ' run.
        Krijo_Tabela_FinDok_Print()
        For i = 0 To DG.Rows.Count - 1
            ' Rows whose column 3 cell is DBNull are skipped. Each other row becomes one print
            ' line, whether or not it is ticked.
            If IsDBNull(DG(3, i).Value) Then
            Else
                ' Grid columns are passed by position and the literal zeros fill the other
                ' arguments. Changing the grid's column order changes what gets printed.
                _Inser_FinDok_Stavki_Print(DG(1, i).Value, "", "", DG(2, i).Value, DG(3, i).Value, NotNull(DG(4, i).Value, 0), NotNull(DG(6, i).Value, ""), NotNull(DG(7, i).Value, ""), NotNull(DG(5, i).Value, ""), NotNull(DG(13, i).Value, ""), NotNull(DG(16, i).Value, ""), 0, 0, 0, 0, 0, NotNull(DG(9, i).Value, 0), NotNull(DG(10, i).Value, 0), 0, NotNull(DG(8, i).Value, 0), 0, 0, 0, 0, 0)
            End If
        Next
        Dim frm As MatEX_Prodazba_Print

        frm = New MatEX_Prodazba_Print
        ' The report kind string and the date range from cmb_OD/cmb_Do are the only values handed
        ' to the print form.
        frm.Par_llojPrint = "Mat_Ispratnici_Print"
        frm.par_DatumOD = cmb_OD.Value
        frm.par_DatumDO = cmb_Do.Value
        frm.ShowDialog()

    End Sub

    Private Sub UltraButton3_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton3.Click
        _mbush_Grupen_Tovaren_List()
    End Sub
    Sub _mbush_Grupen_Tovaren_List()

        Dim kolona As Integer = 0
        Dim zgolemi As Integer = 0
        ' First pass: counts the ticked rows so the key array can be sized exactly.
        For i = 0 To DG.Rows.Count - 1
            If DG(0, i).Value = True Then
                kolona += 1
            End If
        Next
        ' With three ticked rows the array gets indices 0 to 2. With none, kolona - 1 is -1, which
        ' gives an empty array, so the query loop below never runs.
        Dim inserto_sp_faktura(kolona - 1) As String
        Dim kolona_array As Integer = 0
        For k = 0 To DG.Rows.Count - 1
            If DG(0, k).Value = True Then
                ' Collects the column 11 document key of each ticked row, in grid order.
                inserto_sp_faktura(kolona_array) = DG(11, k).Value
                kolona_array += 1
            End If
        Next

        TovarenList_Artikli = Kthe_Tovaren_Tabelen()
        ' Any rows in the table are removed before this run, so it starts empty and only the items
        ' queried below are added.
        TovarenList_Artikli.Rows.Clear()
        Dim strSQL As String = ""
        Dim conn As MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As DataTable
        ' One connection object is opened and closed once per document key. One DataTable is
        ' reused for every query.
        conn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
        cmd = New MySql.Data.MySqlClient.MySqlCommand()
        dt = New DataTable()
        For k = 0 To UBound(inserto_sp_faktura)
            strSQL = "SELECT Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina FROM  mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID;"
            Try
                conn.Open()

                da = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, conn)
                ' A Nothing key is sent as an empty string, so the query simply returns no rows
                ' for it.
                da.SelectCommand.Parameters.AddWithValue("@Mat_Isprat_Out_FID", If(inserto_sp_faktura(k), ""))
                ' Clearing first keeps the previous document's items from being copied again.
                dt.Clear()
                da.Fill(dt)
                conn.Close()
                Dim NewRow As DataRow
                If dt.Rows.Count > 0 Then
                    For t = 0 To dt.Rows.Count - 1
                        NewRow = TovarenList_Artikli.NewRow()
                        NewRow(0) = dt.Rows(t)(0)
                        NewRow(1) = dt.Rows(t)(1)
                        NewRow(2) = dt.Rows(t)(2)
                        NewRow(3) = dt.Rows(t)(3)
                        NewRow(4) = ""
                        NewRow(5) = ""
                        ' Columns 4 and 5 are left blank, and column 6 defaults to the following
                        ' day.
                        NewRow(6) = Now.AddDays(1)
                        TovarenList_Artikli.Rows.Add(NewRow)
                    Next
                End If
            Catch ex As Exception
                ' An error for one document is shown, and the loop goes on to the next key.
                MsgBox(ex.ToString())
            End Try
        Next
        ' Groups items from all selected documents by article code. If one article has quantity 5
        ' in one note and 3 in another, it becomes a single row with 8.
        Dim GrupirajGP = TovarenList_Artikli.AsEnumerable().GroupBy(Function(p) p.Field(Of String)("Art_ID"))
        ' Clone copies only the columns, so dtt starts empty with the same schema.
        Dim dtt As DataTable = TovarenList_Artikli.Clone()

        For Each gr In GrupirajGP
            ' The name and unit come from the first row of each group. Only the first four columns
            ' are filled.
            dtt.Rows.Add(gr.Key,
        gr.First.Field(Of String)("Art_Emri"),
        gr.First.Field(Of String)("Art_Edmera"),
        gr.Sum(Function(r) r.Field(Of Double)("Art_Sasia")))
        Next

        TovarenList_Artikli.Clear()
        ' The shared table is swapped for the grouped one before the dialog opens. The dialog
        ' itself receives only the mode string.
        TovarenList_Artikli = dtt

        Dim frm As MatEX__Tovarni_List_Par
        frm = New MatEX__Tovarni_List_Par
        frm.Par_llojforme = "Insert"
        frm.ShowDialog()
    End Sub

    Private Sub БришиИспратницаToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles БришиИспратницаToolStripMenuItem.Click
        ' k is 1 only when the user answers Yes.
        Dim k As Byte = 0

        ' The prompt language follows _gjuha(). Any unrecognised value falls back to the same text
        ' as "mk".
        If _gjuha() = "mk" Then
            Select Case MessageBox.Show("Сте избрале Бришење на Документ, Со оваа постапка се бришат и книжењата кои одговараат на овој документ во Финансиско. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    k = 1
                Case System.Windows.Forms.DialogResult.No
                    k = 0
            End Select
        ElseIf _gjuha() = "sq" Then
            Select Case MessageBox.Show("Keni zgjedhur fshirje të dokumentit, me këtë hap fshihen të gjitha evidencat lidhur me këtë dokument. Jeni të sigurtë ?", "KUJDES !!!!", MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    k = 1
                Case System.Windows.Forms.DialogResult.No
                    k = 0
            End Select
        ElseIf _gjuha() = "tr" Then
            Select Case MessageBox.Show("Belgeyi Sil'i seçtiniz, Bu prosedür aynı zamanda Mali'deki bu belgeye karşılık gelen girişleri de siler. Emin misiniz ?", "DIKKAT !!!!", MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    k = 1
                Case System.Windows.Forms.DialogResult.No
                    k = 0
            End Select
        Else
            Select Case MessageBox.Show("Сте избрале Бришење на Документ, Со оваа постапка се бришат и книжењата кои одговараат на овој документ во Финансиско. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                Case System.Windows.Forms.DialogResult.Yes
                    k = 1
                Case System.Windows.Forms.DialogResult.No
                    k = 0
            End Select
        End If
        Select Case k
            Case 1
                ' Needs at least one grid row and a non-negative DG_CurrentRow. Otherwise nothing
                ' is deleted.
                If DG.Rows.Count > 0 AndAlso DG_CurrentRow >= 0 Then
                    ' A blank or Nothing document key skips all deletes.
                    If DG(11, DG_CurrentRow).Value = "" Or DG(11, DG_CurrentRow).Value = Nothing Then
                    Else
                        ' Records are removed in this order, keyed by the column 11 document key;
                        ' Delete_Promet_Out also gets column 1. Each delete shown here catches and
                        ' displays its own error, so a failure in one does not stop the ones after
                        ' it.
                        Call Delete_Promet_Out(DG(11, DG_CurrentRow).Value, DG(1, DG_CurrentRow).Value)
                        Call Delete_Kasa_Out(DG(11, DG_CurrentRow).Value)
                        Call Delete_Isprat_Out(DG(11, DG_CurrentRow).Value)
                        Call Delete_MatStavki_Old(DG(11, DG_CurrentRow).Value)
                        ' The grid is reloaded so the deleted document disappears.
                        Call refreshGrid()
                    End If
                End If

            Case 0
        End Select

    End Sub
    Sub Delete_Isprat_Out(ByVal IspratFID As String)
        ' A blank or Nothing key returns early, so no DELETE runs.
        If IspratFID = "" Or IspratFID = Nothing Then Exit Sub
        Dim strSQL As String
        ' Removes every dispatch item row belonging to the document.
        strSQL = " DELETE FROM mat_stavki_isprat_out  WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd
                .CommandText = strSQL
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    Sub Delete_Kasa_Out(ByVal IspratFID As String)
        ' Same guard as Delete_Isprat_Out. Without a key no cash rows are touched.
        If IspratFID = "" Or IspratFID = Nothing Then Exit Sub
        Dim strSQL As String
        strSQL = " DELETE FROM mat_stavki_out_kasa  WHERE Mat_Stavki_Out_Kasa_FID=@Mat_Stavki_Out_Kasa_FID"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd
                .CommandText = strSQL
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim strSQL As String
        strSQL = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Dim conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd
                .CommandText = strSQL
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", If(MatFinDok_ID, ""))
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub ОслободиПромениToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ОслободиПромениToolStripMenuItem.Click
        ' Only users with Prg_Nivo above 5 can use this. The document key from column 11 of the
        ' current row is passed with 0.
        If My.Settings.Prg_Nivo > 5 Then
            Call _Ispratnica_Edit_mode(DG(11, DG_CurrentRow).Value, 0)
        End If
    End Sub

    Private Sub cmb_subKupuvac_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_subKupuvac.EditorButtonClick
        ' Clearing the buyer filter refreshes the grid at once. Leaving the box refreshes it
        ' again.
        cmb_subKupuvac.Value = ""
        Call refreshGrid()

    End Sub

    Private Sub cmb_subKupuvac_Leave(sender As System.Object, e As System.EventArgs) Handles cmb_subKupuvac.Leave
        Call refreshGrid()
    End Sub

    Private Sub cmb_odberi_meseci_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles cmb_odberi_meseci.SelectionChanged
        ' Rregullojdata_browse is called first; the code then copies Forma_Prej_date and
        ' Forma_Deri_date into the date boxes.
        Rregullojdata_browse(cmb_odberi_meseci.Value)
        ' The chosen period is saved in settings, and My.Settings.Save persists it below.
        My.Settings.Prg_Browse_Sot = cmb_odberi_meseci.Value

        cmb_OD.Value = Forma_Prej_date
        cmb_Do.Value = Forma_Deri_date
        ' Changing Checked raises chk_denes_CheckedChanged: ticking applies its day range and
        ' refreshes, unticking keeps the period chosen here. The grid can be refreshed more than once.
        If cmb_odberi_meseci.Value = "D" Then
            ' Any period other than "D" unticks the box. The handler then exits at its guard and
            ' keeps this period.
            chk_denes.Checked = True
        Else
            chk_denes.Checked = False
        End If
        My.Settings.Save()
        Call refreshGrid()
    End Sub

    Private Sub chk_denes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk_denes.CheckedChanged

        Dim _prejDatum As Date
        Dim _DoDatum As Date
        ' When ticked with program type "KNIG", the range is the whole working year: "01.01." and
        ' "31.12." joined to Prg_Rabotna_Godina and converted to Date. Otherwise the range is
        ' today for both ends.
        If chk_denes.Checked Then
            cmb_odberi_meseci.Value = "D"
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                _prejDatum = "01.01." + My.Settings.Prg_Rabotna_Godina
                _DoDatum = "31.12." + My.Settings.Prg_Rabotna_Godina
            Else
                _prejDatum = Now()
                _DoDatum = Now()
            End If
        Else
            ' When unticked, the period changes only if it is still "D". This guard stops it
            ' overwriting a period just picked in the combo.
            If cmb_odberi_meseci.Value <> "D" Then Exit Sub
            ' Unticking falls back to "G", a whole year: the working year for "KNIG", otherwise
            ' the current calendar year.
            cmb_odberi_meseci.Value = "G"
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                _prejDatum = "01.01." + My.Settings.Prg_Rabotna_Godina
                _DoDatum = "31.12." + My.Settings.Prg_Rabotna_Godina
            Else
                _prejDatum = "01.01." + Now.Year.ToString
                _DoDatum = "31.12." + Now.Year.ToString
            End If
        End If
        cmb_OD.Value = _prejDatum
        cmb_Do.Value = _DoDatum
        ' The range is written to the form variables and the global variables as well as the date
        ' boxes, so every reader sees the same dates.
        Forma_Prej_date = _prejDatum
        Forma_Deri_date = _DoDatum
        globDataPrej = _prejDatum
        globDataDeri = _DoDatum
        Call refreshGrid()
        ' Saves the period that is in effect after the change, so it is kept in settings.
        My.Settings.Prg_Browse_Sot = cmb_odberi_meseci.Value
        My.Settings.Save()
    End Sub
End Class
