' Builds one day's turnover list for a unit from a two-part UNION and totals its amount column.
' Load binds the unit combo, selects the configured unit and today, and fills the grid. Leaving
' the unit or date combo refills it. Both SELECT parts return ten columns in the same order: kind,
' unit, user, number, client, amount, save flag, storno flag, FID and first time. btn_Shiko_Click
' reads the grid by these positions and chooses its branch from the text in column 0.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The daily turnover of one unit: the day's cash-register receipts (mat_stavki_out_kasa, one row
''' per receipt) and the day's invoices and delivery notes as mat_promet holds them (types 663550,
''' 663556, 663660), with their total. A chosen row opens in MatEX_Izves_Dneven_Promet_Stavki_Shiko
''' the way the customer list opens its rows.
''' </summary>
Partial Public Class MatEX_Izves_DnevenPromet
    Inherits System.Windows.Forms.Form

    Private Sub MatEX_Izves_DnevenPromet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_data.Value = Today
        Dim DT1 As New DataSet
        Try
            Dim conndb As New MySqlConnection(My.Settings.DBConnStr)
            conndb.Open()
            Dim da As New MySqlDataAdapter(" SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune", conndb)
            da.Fill(DT1, "TABELA")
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
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        mbush_DG(My.Settings.Firma_NjesiPune, Today)
    End Sub

    Public Sub mbush_DG(ByVal OE As String, ByVal Datum As Date)
        DG.Rows.Clear()
        ' The receipt part groups by unit, user, number and save flag, so each receipt gives one
        ' row. MAX marks a receipt as storno if any of its lines is. The document part takes only
        ' rows with a non-zero debit and groups them per type, unit and FID, so rows that only
        ' carry a credit are left out.
        Dim sql As String = "SELECT 'Kasa', Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_User, Mat_Stavki_Out_Kasa_BrDok, '', SUM(Mat_Stavki_Out_Kasa_IznosSoDDV), " & _
                            " Mat_Stavki_Out_Kasa_Save, MAX(Mat_Stavki_Out_Kasa_Storno), '', MIN(Mat_Stavki_Out_Kasa_Datum) FROM mat_stavki_out_kasa " & _
                            " WHERE Mat_Stavki_Out_Kasa_ProdMesto LIKE CONCAT(@oe, '%') AND DATE(Mat_Stavki_Out_Kasa_Datum) = @datum " & _
                            " GROUP BY Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_User, Mat_Stavki_Out_Kasa_BrDok, Mat_Stavki_Out_Kasa_Save " & _
                            " UNION ALL " & _
                            " SELECT mat_promet.MatProm_TipDok, mat_promet.MatProm_ProdMesto, mat_promet.MatProm_User, mat_promet.MatProm_IntBr, IFNULL(klient.Klient_Emri, ''), SUM(mat_promet.MatProm_Dolzi), " & _
                            " 0, 0, mat_promet.MatProm_FID, MIN(mat_promet.MatProm_DataEvd) FROM mat_promet LEFT JOIN klient ON mat_promet.MatProm_Klient_ID = klient.Klient_ID " & _
                            " WHERE mat_promet.MatProm_TipDok IN ('663550', '663556', '663660') AND mat_promet.MatProm_Dolzi <> 0 " & _
                            " AND mat_promet.MatProm_ProdMesto LIKE CONCAT(@oe, '%') AND DATE(mat_promet.MatProm_DataEvd) = @datum " & _
                            " GROUP BY mat_promet.MatProm_TipDok, mat_promet.MatProm_ProdMesto, mat_promet.MatProm_FID "
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            ' A Nothing unit becomes the empty prefix, which matches every unit.
            da.SelectCommand.Parameters.AddWithValue("@oe", If(OE, ""))
            da.SelectCommand.Parameters.AddWithValue("@datum", Format(Datum, "yyyy-MM-dd"))
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The total adds column 5 of both parts, so receipt amounts and document debits are summed
        ' together. For example, receipts of 100 and 250 plus an invoice debit of 400 give 750.
        Dim vkupno As Double = 0
        For i As Integer = 0 To DT.Rows.Count - 1
            DG.Rows.Add()
            ' Exactly ten columns are copied, matching both UNION parts.
            For k As Integer = 0 To 9
                DG.Item(k, i).Value = DT.Rows(i).Item(k)
            Next
            vkupno = vkupno + NotNull(DT.Rows(i).Item(5), 0.0)
        Next
        t_vkupno.Value = vkupno
    End Sub

    Private Sub btn_Shiko_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Shiko.Click, DG.DoubleClick
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim r As Integer = DG.CurrentRow.Index
        Dim TheForm As New MatEX_Izves_Dneven_Promet_Stavki_Shiko
        ' Receipts are identified by the literal "Kasa" in column 0. Every other row is a
        ' document, opened by its type and FID alone.
        If CStr(DG.Item(0, r).Value) = "Kasa" Then
            TheForm.Par_llojDok = "Kasa"
            TheForm.Par_OE = DG.Item(1, r).Value
            TheForm.Par_user = NotNull(DG.Item(2, r).Value, 0)
            TheForm.Par_DokBr = NotNull(DG.Item(3, r).Value, 0)
            TheForm.Par_SmetSave = NotNull(DG.Item(6, r).Value, 0)
            TheForm.Par_SmetStorno = NotNull(DG.Item(7, r).Value, 0)
            ' The receipt's earliest line time gives its date, with today used when it is empty.
            TheForm.Par_Datum = NotNull(DG.Item(9, r).Value, Today)
        Else
            TheForm.Par_llojDok = DG.Item(0, r).Value
            TheForm.Par_OldFID = DG.Item(8, r).Value
        End If
        TheForm.ShowDialog()
    End Sub

    Private Sub cmb_ProdMesto_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave, cmb_data.Leave
        ' Without a date nothing is refreshed. An empty unit lists all units.
        If cmb_data.Value Is Nothing Then Exit Sub
        mbush_DG(NotNull(cmb_ProdMesto.Value, ""), CDate(cmb_data.Value))
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
