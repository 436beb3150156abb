' Looks up articles and account names in a MySQL database and reacts when a cell edit ends. The
' edit handler branches on the edited column index. Text typed into columns 1 and 2 is resolved
' against the art table joined with llojtatimesh. If no single row matches, a
' Mat_VlezniFakturi_Art_Browse dialog opens instead. Most other columns trigger the matching
' Matematika_DDVMK routine for the edited row. The lookup routines hand the chosen internal number
' back through the shared AABrowse field, which the handler clears first and then passes to
' ArtID_Kerko.
Option Compare Text
Imports MySql.Data.MySqlClient


Partial Public Class MatEX_Povratnica_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns Anal_Emri only when exactly one row has the given Anal_konto, and an empty string
    ''' otherwise. A null konto is sent as an empty string. A database error is shown as the full
    ''' exception text in a message box.
    ''' </summary>
    Function Nama_Emrin_Konto(ByVal konto As String) As String
        Dim dt As New DataTable, da As MySqlDataAdapter, sqlQuery As String
        sqlQuery = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"

        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim comm As New MySqlCommand
            dt.Clear()

            da = New MySqlDataAdapter(sqlQuery, conn)
            da.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))
            da.Fill(dt)
            conn.Close()
            If dt.Rows.Count = 1 Then
                Return dt.Rows(0)(0)
            Else
                Return ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function

    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        ' The row index is captured once, so every recalculation below works on the row whose cell
        ' was edited.
        Dim r = DG.CurrentRow.Index
        Select Case DG.CurrentCell.ColumnIndex
            Case 0
            Case 1
                AABrowse = ""
                Dim id_art As String = DG.Item(1, DG.CurrentRow.Index).Value

                If IsNumeric(id_art) Then

                    ' Numeric text longer than six characters is treated as a barcode (Art_ID) and
                    ' left-padded to 13 digits, so "12345678" becomes "0000012345678". Shorter
                    ' numeric text is treated as an internal number and padded to six digits by
                    ' GenerateID.
                    If id_art.Count > 6 Then

                        id_art = id_art.PadLeft(13, "0")
                        Art_ID_Barcod_Nuk_Egziston(id_art)
                        ArtID_Kerko(AABrowse)
                    Else
                        ' The string is converted implicitly to Double, so "0042" and "42" both
                        ' become "000042".
                        id_art = GenerateID(id_art)
                        Art_ID_Nuk_Egziston(id_art)
                        ArtID_Kerko(AABrowse)
                    End If

                    Matematika_DDVMK_4_5_7(r)
                Else

                    ' Non-numeric text in column 1 is searched as the start of an article name.
                    Art_Emri_Nuk_Egziston(id_art)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4_5_7(r)
                End If
            ' In column 2 only non-numeric text starts a name search, and unlike column 1 no
            ' recalculation follows.
            Case 2
                AABrowse = ""
                Dim id_art As String = DG.Item(2, DG.CurrentRow.Index).Value
                If IsNumeric(id_art) Then
                Else
                    Art_Emri_Nuk_Egziston(id_art)
                    ArtID_Kerko(AABrowse)
                End If
            Case 3
            Case 4
                Matematika_DDVMK_4_5_7(r)
            Case 5
                Matematika_DDVMK_4_5_7(r)
            Case 6
                Matematika_DDVMK_6(r)
            Case 7
                Matematika_DDVMK_4_5_7(r)
            Case 8
                Matematika_DDVMK_8(r)
            Case 9
            Case 10
            Case 11
                Matematika_DDVMK_11(r)
            Case 12
                Matematika_DDVMK_12(r)
            Case 13
            Case 14
            Case 15
            Case 16
                Matematika_DDVMK_16(r)
            Case 18
                Matematika_DDVMK_18(r)
            Case 19
                Matematika_DDVMK_19(r)
            ' Columns 23 and 24 check the flags in columns 19 and 26 respectively. When the flag
            ' is True, columns 13 to 18 and 25 are set to zero instead of being recalculated.
            Case 23   ' Nese eshte sherbim
                If DG.Item(19, r).Value = True Then
                    DG.Item(13, r).Value = 0 : DG.Item(14, r).Value = 0 : DG.Item(15, r).Value = 0 : DG.Item(16, r).Value = 0 : DG.Item(17, r).Value = 0 : DG.Item(18, r).Value = 0
                    DG.Item(25, r).Value = 0
                Else
                    Matematika_DDVMK_4_5_7(r)
                End If
            Case 24   ' Nese eshte sherbim
                If DG.Item(26, r).Value = True Then
                    DG.Item(13, r).Value = 0 : DG.Item(14, r).Value = 0 : DG.Item(15, r).Value = 0 : DG.Item(16, r).Value = 0 : DG.Item(17, r).Value = 0 : DG.Item(18, r).Value = 0
                    DG.Item(25, r).Value = 0
                Else
                    Matematika_DDVMK_4_5_7(r)
                End If
        End Select
        ' After any column, a six-character numeric code in column 1 runs Grup_Art_Change for the
        ' row. Errors are swallowed so the totals call below still runs.
        Try
            If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) Then
                Dim artKodi As String = DG.Item(1, DG.CurrentRow.Index).Value
                If artKodi.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                Else
                End If
            Else
            End If
        Catch ex As Exception

        End Try
        ' Runs after every edit, whatever column was changed.
        mat_Shumat_Gjithsej()
    End Sub

    ''' <summary>
    ''' For whole numbers, prepends zeros by magnitude to reach six digits, so 7 becomes "000007".
    ''' Values of 100000 and above are returned as plain text.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim ReturnString As String = ""
        If (vlera <= 9) Then
            ReturnString = "00000" & vlera
        ElseIf (vlera <= 99) Then
            ReturnString = "0000" & vlera
        ElseIf (vlera <= 999) Then
            ReturnString = "000" & vlera
        ElseIf (vlera <= 9999) Then
            ReturnString = "00" & vlera
        ElseIf (vlera <= 99999) Then
            ReturnString = "0" & vlera
        ElseIf (vlera >= 100000) Then
            ReturnString = vlera.ToString
        End If
        Return ReturnString
    End Function

    ''' <summary>
    ''' Searches by Art_NrIntern. If nothing matches, it opens the browse dialog seeded with column
    ''' 1's unpadded text, then writes AABrowse into column 1 once the dialog closes. If one or more
    ''' rows match, AABrowse receives the padded id.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(artikulli_id As String)
        Dim con As New MySqlConnection,
            dt As New DataTable,
        da As MySqlDataAdapter, SqlQ As String
        con.ConnectionString = My.Settings.DBConnStr
        SqlQ = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK,  art.Art_Sherbim, llojtatimesh.Tatim_Perqin " &
         " FROM art , llojtatimesh " &
        " WHERE art.Art_NrIntern = @artikulli_id AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        Try
        con.Open()
        da = New MySqlDataAdapter(SqlQ, con)
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
        da.Fill(dt)
        Finally
        ' Closing in Finally releases the connection even when Fill throws; the exception still
        ' reaches the caller.
        con.Close()
        End Try
        If dt.Rows.Count = 0 Then
            Dim emrartikull As New Mat_VlezniFakturi_Art_Browse
            emrartikull.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            emrartikull.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            emrartikull.Dispose()
        Else
            AABrowse = artikulli_id
        End If
    End Sub

    ''' <summary>
    ''' Searches by Art_ID (barcode). Exactly one match writes its Art_NrIntern into column 1 and
    ''' into AABrowse. Several matches change neither, so AABrowse keeps whatever value it had
    ''' before the call.
    ''' </summary>
    Sub Art_ID_Barcod_Nuk_Egziston(artikulli_id As String)
        Dim con As New MySqlConnection,
            dt As New DataTable,
        da As MySqlDataAdapter, SqlQ As String
        con.ConnectionString = My.Settings.DBConnStr
        SqlQ = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK,  art.Art_Sherbim, llojtatimesh.Tatim_Perqin " &
         " FROM art , llojtatimesh " &
        " WHERE art.Art_ID = @artikulli_id AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        Try
        con.Open()
        da = New MySqlDataAdapter(SqlQ, con)
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
        da.Fill(dt)
        Finally
        con.Close()
        End Try
        If dt.Rows.Count = 0 Then
            Dim emrartikull As New Mat_VlezniFakturi_Art_Browse

            ' Leading zeros added by the handler are stripped before seeding the dialog, so
            ' "0000012345678" is shown as "12345678".
            artikulli_id = artikulli_id.TrimStart("0")
            emrartikull.T_Art = artikulli_id
            emrartikull.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            emrartikull.Dispose()
        Else
            If dt.Rows.Count = 1 Then
                DG.Item(1, DG.CurrentRow.Index).Value = dt.Rows(0)(1)
                AABrowse = dt.Rows(0)(1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Zero matches and several matches both open the browse dialog seeded with the typed text.
    ''' Only a single match is written straight into column 1 and AABrowse.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(artikulli_emri As String)
        Dim con As New MySqlConnection,
            dt As New DataTable,
        da As MySqlDataAdapter, SqlQ As String
        con.ConnectionString = My.Settings.DBConnStr
        ' CONCAT with '%' makes this a prefix match, so "Mil" matches every name beginning with
        ' "Mil".
        SqlQ = " SELECT " & vbTab & "art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin FROM art, llojtatimesh WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        Try
        con.Open()
        dt.Clear()
        da = New MySqlDataAdapter(SqlQ, con)
        da.SelectCommand.Parameters.AddWithValue("@artikulli_emri", If(artikulli_emri, ""))
        da.Fill(dt)
        Finally
        con.Close()
        End Try

        If dt.Rows.Count = 0 Then
            Dim emrartikull As New Mat_VlezniFakturi_Art_Browse
            emrartikull.T_Art = artikulli_emri
            emrartikull.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            emrartikull.Dispose()
        ElseIf dt.Rows.Count = 1 Then
            DG.Item(1, DG.CurrentRow.Index).Value = dt.Rows(0)(1)
            AABrowse = dt.Rows(0)(1)
        Else
            Dim emrartikull As New Mat_VlezniFakturi_Art_Browse
            emrartikull.T_Art = artikulli_emri
            emrartikull.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            emrartikull.Dispose()
        End If
    End Sub

End Class
