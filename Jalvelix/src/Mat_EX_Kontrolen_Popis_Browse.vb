Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Control counts of a sales point: the 663800 documents of mat_stavki_in (counted quantity beside the
''' stock before the count), one row per document with its lines and the net difference, for the dates
''' chosen. Print shows the chosen count through MatEX_Prodazba_Print (Mat_EX_Prn_Kontrolen_Popis).
''' </summary>
Partial Public Class Mat_EX_Kontrolen_Popis_Browse
    Inherits System.Windows.Forms.Form

    Private Sub Mat_EX_Kontrolen_Popis_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_OD.Value = New Date(Now.Year, 1, 1)
        cmb_Do.Value = Now.Date
        mbush_cmb_ProdMesto()
    End Sub

    ''' <summary>
    ''' Sales points: the accounts starting with 660, 663, 633 or 310.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim qrestr As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto LIKE '663%' OR konplan_anal.Anal_konto LIKE '633%' OR konplan_anal.Anal_konto LIKE '310%' "
        Dim ds As New DataSet
        Try
            Dim Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Konekcija.Open()
            Dim DataAdapter As New MySqlDataAdapter(qrestr, Konekcija)
            DataAdapter.Fill(ds, "TABELA")
            Konekcija.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With cmb_ProdMesto
            .DataSource = ds
            .DataMember = ""
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(ds.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        Dim filter As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub

    ''' <summary>
    ''' An empty sales point or a range that ends before it starts is marked and refused.
    ''' </summary>
    Function kontrollo() As Boolean
        If cmb_ProdMesto.Value = Nothing Then
            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_ProdMesto.Appearance.BackColor = Color.White
        If CDate(cmb_OD.Value) > CDate(cmb_Do.Value) Then
            cmb_Do.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_Do.Appearance.BackColor = Color.White
        Return True
    End Function

    ''' <summary>
    ''' One row per control count of the sales point in the range: FID, number, date, lines and the counted
    ''' quantity less the stock before the count.
    ''' </summary>
    Public Sub mbush_DG()
        DG.Rows.Clear()
        Dim SqlStr As String = " SELECT mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_BrDok, MIN(mat_stavki_in.Mat_ST_IN_Datum), COUNT(*), SUM(mat_stavki_in.Mat_ST_IN_KolicinaPopis - mat_stavki_in.Mat_ST_IN_PredZaliha) " &
            " FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_TipDok = '663800' AND mat_stavki_in.Mat_ST_IN_Pr1 = @oe AND DATE(mat_stavki_in.Mat_ST_IN_Datum) BETWEEN @od AND @do " &
            " GROUP BY mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_BrDok ORDER BY mat_stavki_in.Mat_ST_IN_BrDok DESC "
        Try
            Dim Cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand(SqlStr, Cn)
            CMD.Parameters.AddWithValue("@oe", cmb_ProdMesto.Value.ToString)
            CMD.Parameters.AddWithValue("@od", CDate(cmb_OD.Value).Date)
            CMD.Parameters.AddWithValue("@do", CDate(cmb_Do.Value).Date)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(CMD)
            Cn.Open()
            da.Fill(ds, "TABELA")
            Cn.Close()
            For Each red As DataRow In ds.Tables(0).Rows
                DG.Rows.Add(red.ItemArray)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_Prikazi_Click(sender As Object, e As EventArgs) Handles btn_Prikazi.Click
        If kontrollo() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        mbush_DG()
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        If DG.CurrentRow Is Nothing Then Exit Sub
        Dim PrintFormular As New MatEX_Prodazba_Print
        PrintFormular.Par_FID = DG.Item(0, DG.CurrentRow.Index).Value.ToString
        PrintFormular.Par_BrDOk = CInt(DG.Item(1, DG.CurrentRow.Index).Value)
        PrintFormular.Print_Kontrolen_Popis()
        PrintFormular.ShowDialog()
    End Sub

    Private Sub DG_DoubleClick(sender As Object, e As EventArgs) Handles DG.DoubleClick
        btn_print_Click(sender, e)
    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
