' Option Compare Text makes every string comparison in this file case-insensitive. The form keeps
' two lists per client in MySQL: article lines in table klient_art, shown in grid DG, and
' per-article-group discounts in klient_clubid_grup, shown in grid DG_popust. Each database
' routine opens its own connection from My.Settings.DBConnStr, runs one parameterised statement,
' closes the connection, and shows any exception in a message box instead of rethrowing it. Saving
' deletes all of a client's rows and then inserts each grid row again, so the delete must run
' before the inserts or rows are duplicated. Article lookups write into the current DG row and
' pass the chosen article number through the shared AABrowse value after the browse dialog closes.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Management
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer

Partial Public Class Mat_Kat_Kupuvac_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes every klient_art row for the given client. This is the delete half of rebuilding a
    ''' client's article list before incizo_KlientArt is called once per grid row.
    ''' </summary>
    Sub delete_Klient_art(ByVal Klinet_ID_t As Integer)
        Try
            Dim connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim sql As String = "DELETE FROM klient_art WHERE Klient_Art_Klient_ID=@Klient_Art_Klient_ID;"
            Dim command As New MySqlCommand
            connection.Open()
            With command
                .CommandText = sql
                .Connection = connection
                .Parameters.AddWithValue("@Klient_Art_Klient_ID", Klinet_ID_t)
                .ExecuteNonQuery()
            End With
            connection.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one article line for a client. The four numeric values go through NUmDec2 with 4
    ''' before binding, and the description goes through NotNull with "" as the fallback. Each
    ''' placeholder name must match the SQL text exactly, including the Klinet_Art_DDV spelling used
    ''' by the column.
    ''' </summary>
    Sub incizo_KlientArt(ByVal Klient_Art_Klient_ID As Integer, ByVal Klient_Art_ID_Konto As String, ByVal Klient_Art_Emri As String, ByVal Klient_Art_Sasia As Double, ByVal Klient_Art_Cmimi As Double, ByVal Klinet_Art_DDV As Double, ByVal Klient_Art_Shuma As Double,
                         ByVal Klient_Art_Opis As String)
        Try
            Dim connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As New MySqlCommand
            Dim sql As String = "INSERT INTO klient_art ( Klient_Art_Klient_ID, Klient_Art_ID_Konto, Klient_Art_Emri, Klient_Art_Sasia, Klient_Art_Cmimi, Klinet_Art_DDV, Klient_Art_Shuma, Klient_Art_Opis " &
                                    " )  " &
                                    "VALUES (  @Klient_Art_Klient_ID, @Klient_Art_ID_Konto, @Klient_Art_Emri, @Klient_Art_Sasia, @Klient_Art_Cmimi, @Klinet_Art_DDV, @Klient_Art_Shuma, @Klient_Art_Opis  ) "
            connection.Open()
            With command
                .CommandText = sql
                .Connection = connection
                .Parameters.AddWithValue("@Klient_Art_Klient_ID", Klient_Art_Klient_ID)
                .Parameters.AddWithValue("@Klient_Art_ID_Konto", Klient_Art_ID_Konto)
                .Parameters.AddWithValue("@Klient_Art_Emri", Klient_Art_Emri)
                .Parameters.AddWithValue("@Klient_Art_Sasia", NUmDec2(Klient_Art_Sasia, 4))
                .Parameters.AddWithValue("@Klient_Art_Cmimi", NUmDec2(Klient_Art_Cmimi, 4))
                .Parameters.AddWithValue("@Klinet_Art_DDV", NUmDec2(Klinet_Art_DDV, 4))
                .Parameters.AddWithValue("@Klient_Art_Shuma", NUmDec2(Klient_Art_Shuma, 4))
                .Parameters.AddWithValue("@Klient_Art_Opis", NotNull(Klient_Art_Opis, ""))
                .ExecuteNonQuery()
            End With
            connection.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces DG's contents with the saved article lines of one client. Cells are filled by
    ''' position, so grid columns 0 to 6 must follow the SELECT order: account, name, quantity,
    ''' price, DDV, sum, description.
    ''' </summary>
    Sub mbush_Artikujt(ByVal klient_ID As Integer)
        DG.Rows.Clear()

        Try
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim DataSet As New DataTable
            myConnection.Open()
            Dim command As New MySqlCommand
            Dim sql As String = "SELECT klient_art.Klient_Art_ID_Konto, klient_art.Klient_Art_Emri, klient_art.Klient_Art_Sasia, klient_art.Klient_Art_Cmimi, klient_art.Klinet_Art_DDV, klient_art.Klient_Art_Shuma, Klient_Art_Opis FROM klient_art " &
                               " WHERE klient_art.Klient_Art_Klient_ID = @klient_ID"
            DataSet.Clear()
            Dim DataAdapter As New MySqlDataAdapter(sql, myConnection)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@klient_ID", klient_ID)
            DataAdapter.Fill(DataSet)
            myConnection.Close()
            Dim k As Integer
            ' Inserting at Count - 1 puts each loaded row just above the grid's last remaining
            ' row. For example, one row left after Clear gives k = 0, so three records land at 0,
            ' 1 and 2, and that remaining row ends at index 3.
            k = DG.Rows.Count - 1
            For i = 0 To DataSet.Rows.Count - 1

                ' Insert with an empty value array adds a blank row, which the following lines
                ' fill cell by cell.
                DG.Rows.Insert(k, {})
                DG(0, k).Value = DataSet.Rows(i)(0)
                DG(1, k).Value = DataSet.Rows(i)(1)
                DG(2, k).Value = DataSet.Rows(i)(2)
                DG(3, k).Value = DataSet.Rows(i)(3)
                DG(4, k).Value = DataSet.Rows(i)(4)
                DG(5, k).Value = DataSet.Rows(i)(5)
                DG(6, k).Value = DataSet.Rows(i)(6)
                ' Any error stops loading with a message, keeping the lines inserted so far.
                k = k + 1
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' The Delete key removes the current row only from the grid. The database changes only when
    ''' the list is saved again through the delete-and-insert routines. Any exception thrown by
    ''' Remove is ignored without a message.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown

        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode

                    Case Windows.Forms.Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)

                End Select
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Checks whether an article with this internal number exists. The query joins on the tax type,
    ''' so an article whose Art_Tatim_ID has no llojtatimesh row counts as missing. When nothing
    ''' matches, the browse dialog opens seeded with the current cell's text, and whatever AABrowse
    ''' holds afterwards is written back into column 0. When a match exists, AABrowse simply takes
    ''' the given number. There is no Try block, so database errors reach the caller.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim MmyConnection As New MySqlConnection
        Dim myAdapter As MySqlDataAdapter
        Dim myDataSet As New DataTable
        Dim Kerkimi As String

        MmyConnection.ConnectionString = My.Settings.DBConnStr
        Kerkimi = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, " &
                  "art.Art_Cmimi_Shumic, art.Art_MK,  art.Art_Sherbim, llojtatimesh.Tatim_Perqin  FROM art , llojtatimesh " &
                  " WHERE art.Art_NrIntern = @artikulli_id " &
                  "AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        MmyConnection.Open()
        myAdapter = New MySqlDataAdapter(Kerkimi, MmyConnection)
        myAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        myAdapter.Fill(myDataSet)
        MmyConnection.Close()
        If myDataSet.Rows.Count = 0 Then

            Dim MatVF_ART_br As New Mat_VlezniFakturi_Art_Browse
            MatVF_ART_br.T_Art = DG(0, DG.CurrentRow.Index).Value
            MatVF_ART_br.ShowDialog()
            DG(0, DG.CurrentRow.Index).Value = AABrowse

        Else

            AABrowse = artikulli_id

        End If

    End Sub
    ''' <summary>
    ''' Looks up articles whose name starts with the typed text and, like the number lookup, counts
    ''' only articles with a matching tax type. Exactly one match writes its Art_NrIntern (result
    ''' column 1) to both the cell and AABrowse without a dialog. Zero or several matches open the
    ''' browse dialog seeded with the typed name, and the cell then takes AABrowse.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)

        Dim MmyConnection As New MySqlConnection
        Dim myAdapter As MySqlDataAdapter
        Dim myDataSet As New DataTable
        Dim Kerkimi As String

        MmyConnection.ConnectionString = My.Settings.DBConnStr

        Kerkimi = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " &
                  "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin " &
                  "FROM art, llojtatimesh WHERE art.Art_Emri LIKE @artikulli_emri " &
                  "AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        MmyConnection.Open()
        myDataSet.Clear()
        myAdapter = New MySqlDataAdapter(Kerkimi, MmyConnection)
        ' Appending % makes this a starts-with match; for example "Kaf" finds "Kafe" and "Kafja".
        ' Any % or _ typed by the user still acts as a wildcard.
        myAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        myAdapter.Fill(myDataSet)
        MmyConnection.Close()

        If myDataSet.Rows.Count = 0 Then
            Dim MatVF_ART_br As New Mat_VlezniFakturi_Art_Browse
            MatVF_ART_br.T_Art = artikulli_emri
            MatVF_ART_br.ShowDialog()
            DG(0, DG.CurrentRow.Index).Value = AABrowse
        ElseIf myDataSet.Rows.Count = 1 Then
            DG(0, DG.CurrentRow.Index).Value = myDataSet.Rows(0)(1)
            AABrowse = myDataSet.Rows(0)(1)
        Else

            Dim MatVF_ART_br As New Mat_VlezniFakturi_Art_Browse
            MatVF_ART_br.T_Art = artikulli_emri
            MatVF_ART_br.ShowDialog()
            DG(0, DG.CurrentRow.Index).Value = AABrowse

        End If


    End Sub
    ''' <summary>
    ''' Fills the current DG row from the article with this internal number. The cells get the
    ''' number (result index 1), the name (index 2), a quantity of 1 and the retail price
    ''' Art_Cmimi_Pakic (index 5). Columns 5 and 6 are not touched, and when nothing matches the row
    ''' stays as it was.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)
        'Ka marre vleren e artikullit sipas ID_intern
        Dim MmyConnection As New MySqlConnection
        Dim myAdapter As MySqlDataAdapter
        Dim myDataSet As New DataTable
        Dim Kerkimi As String

        MmyConnection.ConnectionString = My.Settings.DBConnStr
        Kerkimi = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, " &
                  "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia " &
                  "FROM 	art, 	llojtatimesh   " &
                  "WHERE 	art.Art_NrIntern = @artikulli_id " &
                  " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        MmyConnection.Open()
        myAdapter = New MySqlDataAdapter(Kerkimi, MmyConnection)
        myAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        myAdapter.Fill(myDataSet)
        MmyConnection.Close()


        If Not myDataSet.Rows.Count = 0 Then
            Dim m As Integer
            m = DG.CurrentRow.Index
            DG(0, m).Value = myDataSet.Rows(0)(1)
            DG(1, m).Value = myDataSet.Rows(0)(2)
            DG(2, m).Value = 1
            DG(3, m).Value = myDataSet.Rows(0)(5)

            ' The tax percentage Tatim_Perqin (index 11) goes into column 4 only when the
            ' Firma_EdbMK setting is 1; otherwise DDV is set to 0.
            If My.Settings.Firma_EdbMK = 1 Then
                DG(4, m).Value = myDataSet.Rows(0)(11)
            Else
                DG(4, m).Value = 0
            End If

        End If
    End Sub
    ''' <summary>
    ''' Lists every article group in DG_popust as a fresh default row: campaign unchecked, discount
    ''' 0, group name in column 1 and group id in column 3. The stored ArtGrup_Kampanja and
    ''' ArtGrup_Posto values are selected but not used. If the query fails, the message is shown and
    ''' the grid is still cleared, leaving it empty because the table was never filled.
    ''' </summary>
    Sub _pop_Grupa()

        Dim Kerkimi As String
        Kerkimi = "SELECT  artgrup.ArtGrup_Kampanja, artgrup.ArtGrup_Emri,ArtGrup_Posto, artgrup.ArtGrup_ID FROM " &
                "artgrup;"
        Dim myDataSet As New DataTable
        Try
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()
            Dim command As New MySqlCommand

            myDataSet.Clear()
            Dim myAdapter As New MySqlDataAdapter(Kerkimi, myConnection)
            myAdapter.Fill(myDataSet)

            myConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG_popust.Rows.Clear()
        If myDataSet.Rows.Count > 0 Then

            For i As Integer = 0 To myDataSet.Rows.Count - 1

                DG_popust.Rows.Insert(i, {})
                DG_popust(0, i).Value = False
                DG_popust(1, i).Value = myDataSet.Rows(i)(1)
                DG_popust(2, i).Value = 0
                DG_popust(3, i).Value = myDataSet.Rows(i)(3)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Only the discount column (2) is normalised after editing. Numeric text becomes a Double, for
    ''' example "12.5" becomes 12.5, and anything else, including an empty cell, becomes 0. Parsing
    ''' follows the current culture. The row comes from CurrentRow rather than from e.RowIndex.
    ''' </summary>
    Private Sub DG_popust_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_popust.CellEndEdit
        Dim Vl_t As String

        Select Case e.ColumnIndex
            Case 2

                Vl_t = DG_popust(2, DG_popust.CurrentRow.Index).Value

                If (IsNumeric(Vl_t)) Then

                    DG_popust(2, DG_popust.CurrentRow.Index).Value = CDbl(Vl_t)

                Else

                    DG_popust(2, DG_popust.CurrentRow.Index).Value = 0

                End If


        End Select
    End Sub

    ''' <summary>
    ''' Returns True when any client already holds this club card id. It does not exclude the client
    ''' being edited. On a database error the message is shown and the result is False, because the
    ''' table stays empty.
    ''' </summary>
    Public Function _kontrollo_klubID(ByVal klubID As String) As Boolean
        _kontrollo_klubID = False
        Dim Kerkimi As String
        Kerkimi = " SELECT Klient_KlubCardID  FROM klient WHERE Klient_KlubCardID = @klubID;"
        Dim myDataSet As New DataTable
        Try
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()
            Dim command As New MySqlCommand

            myDataSet.Clear()
            Dim myAdapter As New MySqlDataAdapter(Kerkimi, myConnection)
            myAdapter.SelectCommand.Parameters.AddWithValue("@klubID", klubID)
            myAdapter.Fill(myDataSet)

            myConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        If myDataSet.Rows.Count = 0 Then
            _kontrollo_klubID = False
        Else
            _kontrollo_klubID = True
        End If
    End Function

    ''' <summary>
    ''' Reloading the groups replaces any discounts typed into the grid with the defaults from
    ''' _pop_Grupa.
    ''' </summary>
    Private Sub b_vcitaj_grupi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_vcitaj_grupi.Click
        _pop_Grupa()
    End Sub
    ''' <summary>
    ''' Removes all saved group discounts of one client. It is the delete half of
    ''' _Incizo_Gropu_Popust_komplet, and UltraButton1 also calls it directly.
    ''' </summary>
    Sub delete_Grupa_popust(ByVal KlientID As Integer)
        Try
            Dim connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim sql As String = "DELETE FROM klient_clubid_grup WHERE Klient_ClubID_Grup_Klient_ID =@KlientID;"
            Dim command As New MySqlCommand
            connection.Open()
            With command
                .CommandText = sql
                .Connection = connection
                .Parameters.AddWithValue("@KlientID", KlientID)
                .ExecuteNonQuery()
            End With
            connection.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one group-discount row. Kampanja is expected as 1 or 0, and _Popust is stored as
    ''' given, without the NUmDec2 step used for article lines.
    ''' </summary>
    Sub incizo_Grup_Popust(ByVal _KlientID As Integer, ByVal _Konto As String, ByVal _GrupID As Integer, ByVal _Kampanja As Byte, ByVal _Popust As Double)


        Try
            Dim connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As New MySqlCommand
            Dim sql As String = "INSERT INTO klient_clubid_grup ( Klient_ClubID_Grup_Klient_ID, Klient_ClubID_Grup_Konto, Klient_ClubID_Grup_Grup_ID, Klient_ClubID_Grup_Kampanja, Klient_ClubID_Grup_Posto  )  " &
                                "VALUES (  @Klient_ClubID_Grup_Klient_ID, @Klient_ClubID_Grup_Konto, @Klient_ClubID_Grup_Grup_ID, @Klient_ClubID_Grup_Kampanja, @Klient_ClubID_Grup_Posto  ) "
            connection.Open()
            With command
                .CommandText = sql
                .Connection = connection
                .Parameters.AddWithValue("@Klient_ClubID_Grup_Klient_ID", _KlientID)
                .Parameters.AddWithValue("@Klient_ClubID_Grup_Konto", _Konto)
                .Parameters.AddWithValue("@Klient_ClubID_Grup_Grup_ID", _GrupID)
                .Parameters.AddWithValue("@Klient_ClubID_Grup_Kampanja", _Kampanja)
                .Parameters.AddWithValue("@Klient_ClubID_Grup_Posto", _Popust)

                .ExecuteNonQuery()

            End With

            connection.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the discount grid by deleting the client's rows and inserting one row per DG_popust
    ''' row, including rows left at 0. The delete uses the KlientIDja argument, while each insert
    ''' takes its client id from t_id.Text, so both must refer to the same client.
    ''' </summary>
    Sub _Incizo_Gropu_Popust_komplet(ByVal KlientIDja As Integer)
        delete_Grupa_popust(KlientIDja)
        Dim Kampanja As Byte = 0
        Dim Konto As String = ""
        For i As Integer = 0 To DG_popust.Rows.Count - 1

            ' A checked campaign box is stored as 1 and anything else as 0.
            If DG_popust(0, i).Value = True Then

                Kampanja = 1

            Else

                Kampanja = 0

            End If

            ' When the Prg_Fin_Subanalitika setting is 0, the account comes from t_konto; any
            ' other value uses the subanalytic id in t_Id_SubAnal.
            If My.Settings.Prg_Fin_Subanalitika = 0 Then

                Konto = t_konto.Text

            Else

                Konto = t_Id_SubAnal.Text

            End If

            ' The group id comes from hidden column 3, which both _pop_Grupa and _mbush_DG_Popust
            ' fill, so either source can be saved.
            incizo_Grup_Popust(t_id.Text, Konto, DG_popust(3, i).Value, Kampanja, DG_popust(2, i).Value)
        Next

    End Sub
    ''' <summary>
    ''' Loads the client's saved group discounts into DG_popust using the same column layout as
    ''' _pop_Grupa. Because of the inner join with artgrup, saved rows whose group no longer exists
    ''' are not shown, and they are dropped at the next save.
    ''' </summary>
    Sub _mbush_DG_Popust(ByVal klient__ID As Integer)
        Dim Kerkimi As String
        Kerkimi = "SELECT Klient_ClubID_Grup_Kampanja, artgrup.ArtGrup_Emri, Klient_ClubID_Grup_Posto, Klient_ClubID_Grup_Grup_ID FROM " &
                  "klient_clubid_grup, artgrup WHERE ArtGrup_ID = Klient_ClubID_Grup_Grup_ID and Klient_ClubID_Grup_Klient_ID = @klient__ID"
        Dim myDataSet As New DataTable
        Try
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()
            Dim command As New MySqlCommand

            myDataSet.Clear()
            Dim myAdapter As New MySqlDataAdapter(Kerkimi, myConnection)
            myAdapter.SelectCommand.Parameters.AddWithValue("@klient__ID", klient__ID)
            myAdapter.Fill(myDataSet)

            myConnection.Close()
            ' The grid is cleared only after the query succeeds, so a database error leaves the
            ' previously shown rows in place.
            DG_popust.Rows.Clear()
            Dim i As Integer = 0
            If myDataSet.Rows.Count > 0 Then
                For k = 0 To myDataSet.Rows.Count - 1

                    DG_popust.Rows.Insert(i, {})

                    ' A stored campaign value of 1 shows as checked; every other value shows as
                    ' unchecked.
                    If myDataSet.Rows(k)(0) = 1 Then
                        DG_popust(0, i).Value = True
                    Else
                        DG_popust(0, i).Value = False
                    End If

                    DG_popust(1, i).Value = myDataSet.Rows(k)(1)
                    DG_popust(2, i).Value = myDataSet.Rows(k)(2)
                    DG_popust(3, i).Value = myDataSet.Rows(k)(3)

                    i = i + 1

                Next
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Clears the club card id and removes the client's saved group discounts from the database at
    ''' once, before any save, then empties the grid.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        txt_KlubKardID.Text = ""
        delete_Grupa_popust(t_id.Value)
        DG_popust.Rows.Clear()
    End Sub

End Class
