Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The trade book of the KNIG edition: the rows of mat_knig_etu for a sales point and the dates chosen,
''' goods (purchase and sale value, day's turnover, balance) and the services beside them (name, value
''' without VAT, VAT, value with VAT), as the bookkeeping documents write them.
''' </summary>
Partial Public Class Mat_Trgovska_Kniga_Par
    Inherits System.Windows.Forms.Form

    Private Sub Mat_Trgovska_Kniga_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_OD.Value = New Date(Now.Year, 1, 1)
        cmb_Do.Value = Now.Date
        mbush_cmb_ProdMesto()
    End Sub

    ''' <summary>
    ''' Sales points: the accounts starting with 660, 663 or 633.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim qrestr As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto LIKE '663%' OR konplan_anal.Anal_konto LIKE '633%' "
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
    ''' The book's rows for the sales point in the range, in date order; the goods balance is summed as in
    ''' MatEX_Trgovska_Kniga_Par.
    ''' </summary>
    Public Sub mbush_DG()
        DG.Rows.Clear()
        Dim SqlStr As String = " SELECT mat_knig_etu.Mat_Knig_Datum, mat_knig_etu.Mat_knig_TipDok, mat_knig_etu.Mat_Knig_BrDok, mat_knig_etu.Mat_Knig_BrFakt, mat_knig_etu.Mat_Knig_DataFakt, " &
            " mat_knig_etu.Mat_Knig_ETnabvredSoDDV, mat_knig_etu.Mat_Knig_ETprodvredsoDDV, mat_knig_etu.Mat_Knig_ETDnevenPromet, 0, " &
            " mat_knig_etu.Mat_Knig_ETUnazivusl, mat_knig_etu.Mat_Knig_ETUVredBezDDV, mat_knig_etu.Mat_Knig_ETUVredDDV, mat_knig_etu.Mat_Knig_ETUVredsoDDV " &
            " FROM mat_knig_etu WHERE mat_knig_etu.Mat_Knig_ProdMesto = @oe AND mat_knig_etu.Mat_Knig_Datum BETWEEN @od AND @do ORDER BY mat_knig_etu.Mat_Knig_Datum, mat_knig_etu.Mat_Knig_ID "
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
        MatEX_Trgovska_Kniga_Par.Presmetaj_Saldo(DG, 6, 7, 8)
    End Sub

    Private Sub btn_Prikazi_Click(sender As Object, e As EventArgs) Handles btn_Prikazi.Click
        If kontrollo() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        mbush_DG()
    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
