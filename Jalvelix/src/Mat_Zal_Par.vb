' Each list is filled from the database and gets an extra "999" row. Load then selects that row
' and a default date range. kontrollo must pass before a click on Continue creates a new
' Mat_Zal_Browse. The chosen values are copied into its Par_ properties and it is shown modally,
' so the parameter form waits until the browse form closes.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Stock report parameters: sales point and article group ("999" stands for all of them), the date
''' range and the by-weight choice. Continue hands them to Mat_Zal_Browse, which lists the stock.
''' </summary>
Partial Public Class Mat_Zal_Par
    Inherits System.Windows.Forms.Form

    Private Sub Mat_Zal_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        mbush_cmb_ProdMesto()
        mbush_cmb_Grupa()
        ' These assignments only match a row because the two fill calls above have already bound
        ' lists that contain the "999" row.
        cmb_ProdMesto.Value = "999"
        cmb_GrupaArt.Value = "999"
        ' The range defaults to the whole current year so far, from 1 January to today's date.
        cmb_dataOD.Value = New Date(Now.Year, 1, 1)
        cmb_DataDo.Value = Now.Date
    End Sub

    Sub mbush_cmb_ProdMesto()
        Dim TxtSQLQuery As String = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Dim objDataSet As New DataSet
        Try
            Dim objConn As New MySqlConnection(My.Settings.DBConnStr)
            objConn.Open()
            Dim objDataAdapter As New MySqlDataAdapter(TxtSQLQuery, objConn)
            objDataAdapter.Fill(objDataSet, "TABELA")
            ' The "999" row follows the SELECT column order: account, name, combined text.
            Dim dRow As DataRow = objDataSet.Tables(0).NewRow
            dRow(0) = "999"
            dRow(1) = "Сите"
            dRow(2) = "999 - Сите"
            objDataSet.Tables(0).Rows.Add(dRow)
            objConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With cmb_ProdMesto
            .DataSource = objDataSet
            .DataMember = ""
            .ValueMember = "NjesiaPune_Konto"
            .DisplayMember = "EMRI"
            ' Columns are picked by the DataTable's column names, so the account and name are
            ' hidden whatever their position in the band, and only the combined EMRI text shows.
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        ' The filter is tied to the column by name, so "EMRI" must match the alias in the query.
        Dim filter As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub

    Sub mbush_cmb_Grupa()
        Dim TxtSQLQuery As String = " SELECT artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri, CONCAT(artgrup.ArtGrup_ID,' - ',artgrup.ArtGrup_Emri) as EMRI FROM artgrup "
        Dim objDataSet As New DataSet
        Try
            Dim objConn As New MySqlConnection(My.Settings.DBConnStr)
            objConn.Open()
            Dim objDataAdapter As New MySqlDataAdapter(TxtSQLQuery, objConn)
            objDataAdapter.Fill(objDataSet, "TABELA")
            Dim dRow As DataRow = objDataSet.Tables(0).NewRow
            dRow(0) = "999"
            dRow(1) = "Сите"
            dRow(2) = "999 - Сите"
            objDataSet.Tables(0).Rows.Add(dRow)
            objConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With cmb_GrupaArt
            .DataSource = objDataSet
            .DataMember = ""
            .ValueMember = "ArtGrup_ID"
            .DisplayMember = "EMRI"
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        Dim filter As New IComboFilter(cmb_GrupaArt, "EMRI")
    End Sub

    ''' <summary>
    ''' Stops at the first empty field and marks it, as the other parameter forms do.
    ''' </summary>
    Function kontrollo() As Boolean
        ' Each field that passes is reset to white, so a mark left by an earlier failed check
        ' clears once the field is filled. The "999" row passes because its value is not empty.
        If cmb_ProdMesto.Value Is Nothing OrElse cmb_ProdMesto.Value.ToString = "" Then
            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_ProdMesto.Appearance.BackColor = Color.White
        If cmb_GrupaArt.Value Is Nothing OrElse cmb_GrupaArt.Value.ToString = "" Then
            cmb_GrupaArt.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_GrupaArt.Appearance.BackColor = Color.White
        ' Equal dates pass, so a one-day range is allowed; only a start after the end fails.
        If CDate(cmb_dataOD.Value) > CDate(cmb_DataDo.Value) Then
            cmb_DataDo.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_DataDo.Appearance.BackColor = Color.White
        Return True
    End Function

    Private Sub btn_prodolzi_Click(sender As Object, e As EventArgs) Handles btn_prodolzi.Click
        If kontrollo() = False Then
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        Dim Zaliha As New Mat_Zal_Browse
        ' "999" is passed on unchanged here, and the browse form's Load turns it into an empty
        ' string.
        Zaliha.Par_ProdMesto = cmb_ProdMesto.Value
        Zaliha.Par_ArtGrup = cmb_GrupaArt.Value
        Zaliha.Par_DataPrej = cmb_dataOD.Value
        Zaliha.Par_DataDeri = cmb_DataDo.Value
        ' The browse form compares this string with 1 to decide whether to show its by-weight
        ' banner.
        Zaliha.Par_PoTezina = If(chk_PoTezina.Checked, "1", "0")
        Zaliha.ShowDialog()
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

End Class
