' Lists foreign-currency invoice documents for a unit and a date range and is the starting point
' for creating, opening and deleting them. On load the filters get their defaults, the unit combo
' is filled from njesia_pune and refreshGrid fills the grid. Each action reads the selected grid
' row by column position, so the grid's column order must follow the SELECT in refreshGrid. Every
' action that changes data, and leaving any filter, ends in another refreshGrid so the list shows
' the current state.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Foreign-currency invoices (type 663700 in mat_stavki_out): a new one starts in
''' MatEX_DeviznaFakturi_Par, a chosen one opens in MatEX_DeviznaFakturi_Stavki.
''' </summary>
Partial Public Class MatEX_DeviznaFakturi_Browse
    Inherits System.Windows.Forms.Form

    Private Sub MatEX_DeviznaFakturi_Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The range ends on 31 December of the current year, given as a day.month.year string, so
        ' year Y gives "31.12.Y".
        cmb_OD.Value = _DataMin_Out()
        cmb_Do.Value = "31.12." & Now.Year
        ' The combo must be filled before its value is set, or the default unit from the settings
        ' has no row to match.
        mbush_cmb_ProdMesto()
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        refreshGrid()
    End Sub

    Sub mbush_cmb_ProdMesto()
        Dim DT1 As New DataSet
        ' Column 0 is the value member and is hidden below; column 1 is the text the user sees.
        Dim cmdsel As String = " SELECT njesia_pune.NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(cmdsel, conndb)
            dataAdapter.Fill(DT1, "TABELA")
            conndb.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_ProdMesto.DataSource = DT1
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' Lists the documents of the chosen unit (every unit when it is empty) and period, newest
    ''' first, one row per document. The foreign invoice's save keeps a line's value in denars
    ''' without VAT (posted so to the customer, VAT-free) and its currency in Dev_Valuta.
    ''' </summary>
    Public Sub refreshGrid()
        ' Clearing first means a refresh that exits early or fails leaves an empty grid rather
        ' than stale rows.
        DG.Rows.Clear()
        If cmb_OD.Value Is Nothing Or cmb_Do.Value Is Nothing Then Exit Sub
        ' GROUP BY FID gives one row per document, and columns that are not summed come from one
        ' of its lines. Column 8 is a literal 0 between two copies of the same sum. Indices 10,
        ' 11, 15 and 16 (FID, description, rate, currency) are read by position in
        ' btn_update_Click and btn_delete_Click. The LIKE is a prefix match: an empty unit matches
        ' every unit, and unit "10" also matches "100".
        Dim SQLCmd As String = "SELECT Mat_Stavki_Out_ProdMesto, DATE(Mat_Stavki_Out_Datum), Mat_Stavki_Out_TipDok, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Kupuvac, " & _
                " IFNULL((SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = Mat_Stavki_Out_Kupuvac LIMIT 1), Mat_Stavki_Out_Klient_Emri), " & _
                " SUM(Mat_Stavki_Out_IznosBezDDV), 0, SUM(Mat_Stavki_Out_IznosBezDDV), Mat_Stavki_Out_FID, Mat_Stavki_Out_Opis, " & _
                " Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_KlientSub, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Kurs, Mat_Stavki_Out_Dev_Valuta " & _
                " FROM mat_stavki_out WHERE Mat_Stavki_Out_TipDok = '663700' AND Mat_Stavki_Out_ProdMesto LIKE CONCAT(@oe, '%') " & _
                " AND DATE(Mat_Stavki_Out_Datum) BETWEEN @od AND @do GROUP BY Mat_Stavki_Out_FID ORDER BY Mat_Stavki_Out_Datum DESC, Mat_Stavki_Out_BrDok DESC"
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            conndb.Open()
            Dim dataAdapter As New MySqlDataAdapter(SQLCmd, conndb)
            dataAdapter.SelectCommand.Parameters.AddWithValue("@oe", NotNull(cmb_ProdMesto.Value, ""))
            ' Both bounds are sent as yyyy-MM-dd text so they compare with
            ' DATE(Mat_Stavki_Out_Datum) with no time part.
            dataAdapter.SelectCommand.Parameters.AddWithValue("@od", Format(CDate(cmb_OD.Value), "yyyy-MM-dd"))
            dataAdapter.SelectCommand.Parameters.AddWithValue("@do", Format(CDate(cmb_Do.Value), "yyyy-MM-dd"))
            dataAdapter.Fill(DT)
            conndb.Close()
            ' Cells are copied by position, so DG needs at least as many columns as the SELECT
            ' returns (17).
            For i As Integer = 0 To DT.Rows.Count - 1
                DG.Rows.Add()
                For k As Integer = 0 To DT.Columns.Count - 1
                    DG.Item(k, i).Value = DT.Rows(i).Item(k)
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_new.Click
        Dim forma As New MatEX_DeviznaFakturi_Par
        forma.Par_llojforme = "Insert"
        forma.Par_TipDok = "663700"
        forma.ShowDialog()
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid runs the same handler as the button.
    ''' </summary>
    Private Sub btn_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_update.Click, DG.DoubleClick
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = DG.CurrentRow.Index
        Dim forma As New MatEX_DeviznaFakturi_Stavki
        forma.Par_llojForme = "Update"
        forma.Par_ProdaznoMesto = DG.Item(0, r).Value
        forma.Par_DatumOD = DG.Item(1, r).Value
        forma.Par_TipDok = DG.Item(2, r).Value
        forma.Par_BrDok = DG.Item(3, r).Value
        forma.Par_FakturaBr = NotNull(DG.Item(4, r).Value, "")
        forma.Par_Kupuvac = DG.Item(5, r).Value
        ' The form gets the document's FID as its old key.
        forma.Par_OldFID = DG.Item(10, r).Value
        forma.Par_Opis = NotNull(DG.Item(11, r).Value, "")
        forma.Par_Kurs = NotNull(DG.Item(15, r).Value, 0.0)
        forma.Par_Valuta = NotNull(DG.Item(16, r).Value, "")
        forma.ShowDialog()
        refreshGrid()
    End Sub

    Private Sub btn_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_delete.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        ' The default button is No, so pressing Enter does not delete.
        If MessageBox.Show("Дали сте сигурни дека сакате да го избришете документот ?", "ВНИМАНИЕ !!!!  /  KUJDES !!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' Every line that shares the FID is deleted, so the whole document is removed and not
            ' just one line.
            Dim cmd As New MySqlCommand("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @key", conn)
            cmd.Parameters.AddWithValue("@key", DG.Item(10, DG.CurrentRow.Index).Value)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The grid is refreshed even when the delete threw.
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Leaving any of the three filter controls reloads the grid with the new values.
    ''' </summary>
    Private Sub cmb_ProdMesto_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave, cmb_OD.Leave, cmb_Do.Leave
        refreshGrid()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
