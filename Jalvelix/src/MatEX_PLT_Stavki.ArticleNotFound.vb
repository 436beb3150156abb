' Resolves the article typed into the current row of grid DG to its internal number. It searches
' the art table by internal number, by Art_ID or by part of the name, each with one parameterised
' query. When exactly one row matches, that row's Art_NrIntern goes straight into column 1 of the
' row and is also saved in the form field AABrowse. Otherwise a browse dialog opens with the
' search text and the account from txt_PR1_konto, and column 1 then gets whatever AABrowse holds
' after the dialog closes, so the dialog and these methods share that field.
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        Dim objConn As New MySqlConnection
        Dim objDA As MySqlDataAdapter
        Dim objDt As New DataTable

        objConn.ConnectionString = My.Settings.DBConnStr

        Dim strsql As String

        ' The inner join on Art_Tatim_ID means an article with no matching llojtatimesh row is
        ' treated as not found. Index 1 of each result row is Art_NrIntern.
        strsql = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK,  art.Art_Sherbim, llojtatimesh.Tatim_Perqin " & _
        " FROM art , llojtatimesh " & _
        " WHERE art.Art_NrIntern = @artikulli_id AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "


        Try
        objConn.Open()

        objDA = New MySqlDataAdapter(strsql, objConn)
        objDA.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)

        objDA.Fill(objDt)

        Finally
        ' The connection closes even if Fill throws. The exception then propagates and the grid
        ' cell is left unchanged.
        objConn.Close()
        End Try

        ' If more than one row matches, neither branch runs, so the cell and AABrowse keep their
        ' earlier values.
        If objDt.Rows.Count = 0 Then

            Dim f As New Mat_VlezniFakturi_Art_Browse

            ' Leading zeros are dropped only from the dialog's search text, e.g. "00123" is passed
            ' as "123".
            artikulli_id = artikulli_id.TrimStart("0"c)

            f.T_Art = artikulli_id

            f.Par_OE = txt_PR1_konto.Text

            f.ShowDialog()
            f.Dispose()

            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf objDt.Rows.Count = 1 Then

            DG.Item(1, DG.CurrentRow.Index).Value = objDt.Rows(0).Item(1)
            AABrowse = CStr(objDt.Rows(0).Item(1))

        End If
    End Sub

    Sub Art_ID_Barcod_Nuk_Egziston(ByVal artikulli_id As String)
        Dim objConn As New MySqlConnection
        Dim objDA As MySqlDataAdapter
        Dim objDt As New DataTable

        objConn.ConnectionString = My.Settings.DBConnStr

        Dim strsql As String

        ' The match is on Art_ID exactly, yet the cell still receives Art_NrIntern from index 1.
        strsql = " SELECT art.Art_ID, art.Art_NrIntern FROM art WHERE art.Art_ID = @artikulli_id ;"

        Try
        objConn.Open()

        objDA = New MySqlDataAdapter(strsql, objConn)
        objDA.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)

        objDA.Fill(objDt)

        Finally
        objConn.Close()
        End Try

        If objDt.Rows.Count = 0 Then

            Dim f As New Mat_VlezniFakturi_Art_Browse

            artikulli_id = artikulli_id.TrimStart("0"c)

            f.T_Art = artikulli_id

            f.Par_OE = txt_PR1_konto.Text

            f.ShowDialog()
            f.Dispose()

            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf objDt.Rows.Count = 1 Then

            DG.Item(1, DG.CurrentRow.Index).Value = objDt.Rows(0).Item(1)
            AABrowse = CStr(objDt.Rows(0).Item(1))

        End If
    End Sub

    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim objConn As New MySqlConnection
        Dim objDA As MySqlDataAdapter
        Dim objDt As New DataTable

        objConn.ConnectionString = My.Settings.DBConnStr

        Dim strsql As String

        ' CONCAT wraps the parameter in % wildcards, so a name containing the fragment anywhere
        ' matches, e.g. "kos" finds any name with "kos" inside it.
        strsql = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri FROM art WHERE art.Art_Emri LIKE CONCAT('%', @artikulli_emri, '%');"

        Try
        objConn.Open()

        objDt.Clear()

        objDA = New MySqlDataAdapter(strsql, objConn)
        objDA.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri)

        objDA.Fill(objDt)

        Finally
        objConn.Close()
        End Try

        If objDt.Rows.Count = 0 Then

            Dim f As New Mat_VlezniFakturi_Art_Browse

            f.T_Art = artikulli_emri

            f.Par_OE = txt_PR1_konto.Text
            f.Par_Prodhim = 2

            f.ShowDialog()
            f.Dispose()


            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf objDt.Rows.Count = 1 Then

            DG.Item(1, DG.CurrentRow.Index).Value = objDt.Rows(0).Item(1)
            AABrowse = CStr(objDt.Rows(0).Item(1))

        Else

            ' Unlike the other two methods, several matches also open the dialog so the user can
            ' pick one. Par_Prodhim is set to 2 in both dialog branches.
            Dim f As New Mat_VlezniFakturi_Art_Browse

            f.Par_Prodhim = 2
            f.Par_OE = txt_PR1_konto.Text
            f.T_Art = artikulli_emri

            f.ShowDialog()
            f.Dispose()

            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        End If

    End Sub

End Class
