' Fills the sales-point and article combos from MySQL when the form loads, and defaults the date
' range to 1 January of the current year through today. Both loaders follow the same steps: fill a
' DataSet, bind it to the combo, hide the code and name columns, and show only the combined text.
' The sales-point list gets one extra "999" row that stands for every point. On Continue the
' fields are checked in order, and the parameters are passed to the browse form, which is then
' shown modally.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Material card parameters: sales point ("999" for all of them), article and date range. Continue
''' hands them to Mat_Materijalna_Kartica_Browse, which lists the article's movements.
''' </summary>
Partial Public Class Mat_Materijalna_Kartica
    Inherits System.Windows.Forms.Form

    Private Sub Mat_Materijalna_Kartica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        mbush_cmb_ProdMesto()
        mbush_cmb_Art()
        ' This must come after mbush_cmb_ProdMesto, because the "999" row it selects only exists
        ' once that method has added it to the bound table.
        cmb_ProdMesto.Value = "999"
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
            Dim dRow As DataRow = objDataSet.Tables(0).NewRow
            ' The extra row's fields follow the SELECT's column order: code, name, then combined
            ' text. It is added after the fill, so it sits last in the list.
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
            ' Only the combined "code - name" column shows in the drop-down. The hidden code
            ' column still supplies Value through ValueMember.
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        Dim filter As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub

    ''' <summary>
    ''' Articles by their internal code (Art_NrIntern, the code the stock lines carry). The shown text is trimmed: the
    ''' combo's filter compares it without its trailing blanks, so a text ending in one (no model) would lose the pick.
    ''' </summary>
    Sub mbush_cmb_Art()
        Dim TxtSQLQuery As String = " SELECT art.Art_NrIntern, art.Art_Emri, TRIM(CONCAT(art.Art_NrIntern, ' - ', art.Art_Emri, ' ', IFNULL(art.Art_Model,''))) AS EMRI FROM art ORDER BY art.Art_Emri "
        Dim objDataSet As New DataSet
        Try
            Dim objConn As New MySqlConnection(My.Settings.DBConnStr)
            objConn.Open()
            Dim objDataAdapter As New MySqlDataAdapter(TxtSQLQuery, objConn)
            objDataAdapter.Fill(objDataSet, "TABELA")
            objConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        With cmb_Art
            .DataSource = objDataSet
            .DataMember = ""
            .ValueMember = "Art_NrIntern"
            .DisplayMember = "EMRI"
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(0).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(1).ColumnName).Hidden = True
            .DisplayLayout.Bands(0).Columns(objDataSet.Tables(0).Columns(2).ColumnName).Width = 450
            .MaxDropDownItems = 20
        End With
        Dim filter As New IComboFilter(cmb_Art, "EMRI")
    End Sub

    ''' <summary>
    ''' Stops at the first empty field and marks it, as the other parameter forms do.
    ''' </summary>
    Function kontrollo() As Boolean
        If cmb_ProdMesto.Value Is Nothing OrElse cmb_ProdMesto.Value.ToString = "" Then
            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        ' Each check that passes resets its field to white, so a mark left by an earlier failed
        ' try clears once that field is filled.
        cmb_ProdMesto.Appearance.BackColor = Color.White
        If cmb_Art.Value Is Nothing OrElse cmb_Art.Value.ToString = "" Then
            cmb_Art.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        cmb_Art.Appearance.BackColor = Color.White
        ' A reversed range, such as 10 May to 1 May, marks only the end date. Equal dates pass.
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

        Dim Kartica As New Mat_Materijalna_Kartica_Browse
        Kartica.Par_Art = cmb_Art.Value.ToString
        ' "999" becomes an empty prefix, which the browse query's LIKE CONCAT(@prodmesto, '%')
        ' matches against every sales point. Any other code limits the card to points whose code
        ' starts with it.
        Kartica.Par_ProdMesto = If(cmb_ProdMesto.Value.ToString = "999", "", cmb_ProdMesto.Value.ToString)
        Kartica.Par_DataPrej = cmb_dataOD.Value
        Kartica.Par_DataDeri = cmb_DataDo.Value
        ' Empty prefixes likewise let every document type in and out through the same LIKE match.
        Kartica.Par_TipDokIN = ""
        Kartica.Par_TipDokOUT = ""
        ' The properties are set before ShowDialog because the browse form reads them in its Load
        ' handler to fill the dates and the grid.
        Kartica.ShowDialog()
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

End Class
