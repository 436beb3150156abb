Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Kat_art
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the view from the last load. The barcode and text filters set RowFilter on this view,
    ''' so they act on whatever was loaded last.
    ''' </summary>
    Dim objDV As DataView


    ''' <summary>
    ''' Loads the general catalogue into DG through objDV, filtered by group, manufacturer and the
    ''' product and service checkboxes, and llojcmimi picks which price pair is shown.
    ''' </summary>
    Sub mbush_Fillim(ByVal Grupa As String, ByVal llojcmimi As Integer, ByVal Proizvod As String)
        ' Any failure, from opening the connection to filling the grid, is caught and its message
        ' shown, and the grid may keep its previous content.
        Try
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim mysqlconn As MySql.Data.MySqlClient.MySqlConnection
            Dim selsql As String
            Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim ds As DataSet
            Dim sqlCmimi As String
            Dim t As String
            Dim t1 As String
            Dim sqlGrup As String
            Dim sqlProiz As String

            t1 = ""
            t = ""

            If chk_proizvod.Checked = True Then
                t = " and Art_Prodhim = 1 "
            Else
                t = ""
            End If


            If chk_Usluga.Checked = True Then
                t1 = " AND Art_Sherbim = 1 "
            Else
                t1 = ""
            End If

            sqlCmimi = ""
            ' Each price type adds exactly two columns to the select list, so the columns after it
            ' keep their positions, and type 3 pads with a constant 0 for that reason. A value
            ' outside 0-5 leaves sqlCmimi empty and the result then has two columns fewer.
            If llojcmimi = 0 Then
                sqlCmimi = " Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 1 Then
                sqlCmimi = "art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,"
            ElseIf llojcmimi = 2 Then
                sqlCmimi = " art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, "
            ElseIf llojcmimi = 3 Then
                sqlCmimi = " IFNULL(art.Art_Cmimi_Plan_Furn, 0), 0 , "
            ElseIf llojcmimi = 4 Then
                sqlCmimi = " art.Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 5 Then
                sqlCmimi = " Art_Cmimi_Pakic_DDV, Art_Cmim_Shites_Gar, "
            End If

            sqlGrup = ""
            ' In VB a String compared to Nothing is true both for Nothing and for "", so both
            ' cases skip the group filter. @Grupa is still added below whether or not the text
            ' uses it.
            If Grupa = "" Or Grupa = Nothing = True Then
                sqlGrup = ""
            Else
                sqlGrup = " and Art_Grup_ID = @Grupa"
            End If

            sqlProiz = ""
            If Proizvod = Nothing Or Proizvod = "" = True Then
                sqlProiz = ""
            Else
                sqlProiz = " AND Art_Proiz_ID = @Proizvod"
            End If

            ' Rows come sorted by Art_Rest_Poz, then Art_NrIntern. The comma joins with
            ' llojtatimesh and artgrup act as inner joins, so an article whose tax or group ID has
            ' no match is left out.
            selsql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, ifnull(Art_Model,''), llojtatimesh.Tatim_Perqin, artgrup.ArtGrup_Emri, art.Art_Njesia,   " _
            & sqlCmimi _
            & " art.Art_MK, art.Art_Sherbim, Art_Rest_Poz  FROM art , llojtatimesh ,  artgrup WHERE   art.Art_Tatim_ID = llojtatimesh.Tatim_ID AND art.Art_Grup_ID = artgrup.ArtGrup_ID " _
            & sqlGrup _
            & "  " _
            & sqlProiz _
            & "  " _
            & t _
            & "  " _
            & t1 _
            & " ORDER BY art.Art_Rest_Poz ASC, art.Art_NrIntern ASC"

            mysqlconn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ds = New DataSet
            mysqlconn.Open()
            Try
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()
            adapter = New MySql.Data.MySqlClient.MySqlDataAdapter(selsql, mysqlconn)
            adapter.SelectCommand.Parameters.AddWithValue("@Grupa", Grupa)
            adapter.SelectCommand.Parameters.AddWithValue("@Proizvod", Proizvod)
            adapter.Fill(ds, "Art")
            Finally
            mysqlconn.Close()
            End Try
            objDV = ds.Tables(0).DefaultView
            DG.DataSource = objDV

            rregulloshikim()

            objDV.RowFilter = "Art_NrIntern like '*'"
            ' This assignment replaces the previous one, so only it is in effect. CONVERT lets the
            ' LIKE pattern apply even when Art_NrIntern is not a string column.
            objDV.RowFilter = "CONVERT(Art_NrIntern,System.String) Like '*'"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Friend Sub setRowNumber(ByVal dgv As DataGridView)
        For Each row As DataGridViewRow In dgv.Rows
            ' Index is 0-based, so the first row is numbered 1.
            row.HeaderCell.Value = (row.Index + 1).ToString()
            row.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
        'Auto adjust the width of row header columns to support the width of 
        'the row numbers
        dgv.AutoResizeRowHeadersWidth(DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders)
    End Sub

    ''' <summary>
    ''' Fills DG2 with articles whose model code (characters 4-8 of Art_ID) equals shifr.
    ''' </summary>
    Sub mbush_Fillim_Kon(ByVal shifr As String)
        Try
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim mysqlconn As MySql.Data.MySqlClient.MySqlConnection
            Dim selsql As String
            Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim table As DataTable
            Dim i As Integer

            mysqlconn = New MySqlConnection(My.Settings.DBConnStr)
            table = New DataTable
            mysqlconn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            selsql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV  FROM art WHERE SUBSTR(art_ID FROM 4 FOR 5) = @shifr ;"

            Try
            table.Clear()
            adapter = New MySqlDataAdapter(selsql, mysqlconn)
            adapter.SelectCommand.Parameters.AddWithValue("@shifr", shifr)
            adapter.Fill(table)
            Finally
            mysqlconn.Close()
            End Try


            Try
                DG2.Rows.Clear()
                ' An ID shorter than 13 characters makes Substring throw, and the inner Catch then
                ' ends the loop. Rows already inserted stay in DG2 and the remaining ones are not
                ' shown.
                For i = 0 To table.Rows.Count - 1
                    DG2.Rows.Insert(i)

                    ' Art_ID is read by position here. Characters 3-7 (0-based) are the model
                    ' code, the same span that SUBSTR(art_ID FROM 4 FOR 5) matches in SQL, because
                    ' SUBSTR counts from 1. Index 8 is the gender digit, 9-10 the colour code and
                    ' 11-12 the size, so an ID needs at least 13 characters.
                    DG2.Item(0, i).Value = NotNull(table.Rows(i).Item(0), "").ToString.Substring(3, 5)
                    DG2.Item(1, i).Value = NotNull(table.Rows(i).Item(2), "")
                    Select Case _gjuha()
                        Case "mk"
                            ' A digit other than 1, 2 or 3, or a language other than mk or sq,
                            ' leaves the gender cell empty.
                            Select Case NotNull(table.Rows(i).Item(0), 0).ToString().Substring(8, 1)
                                Case "1" 'Meshkuj
                                    DG2.Item(2, i).Value = "Машки"
                                Case "2" 'Femer
                                    DG2.Item(2, i).Value = "Женски"
                                Case "3" 'Femij
                                    DG2.Item(2, i).Value = "Деца"
                            End Select

                        Case "sq"
                            Select Case NotNull(table.Rows(i).Item(0), 0).ToString().Substring(8, 1)
                                Case "1" 'Meshkuj
                                    DG2.Item(2, i).Value = "Meshkuj"
                                Case "2" 'Femer
                                    DG2.Item(2, i).Value = "Femra"
                                Case "3" 'Femij
                                    DG2.Item(2, i).Value = "Fëmijë"
                            End Select
                    End Select


                    DG2.Item(3, i).Value = Kthe_Kond_Ngjyren(NotNull(table.Rows(i).Item(0), 0).ToString().Substring(9, 2))
                    DG2.Item(4, i).Value = NotNull(table.Rows(i).Item(0), "").ToString.Substring(11, 2)
                    ' The price is copied without NotNull, so a null stays DBNull.Value in the
                    ' cell.
                    DG2.Item(5, i).Value = table.Rows(i).Item(3)
                    DG2.Item(6, i).Value = NotNull(table.Rows(i).Item(4), 0)
                    DG2.Item(7, i).Value = NotNull(table.Rows(i).Item(0), "")
                    DG2.Item(8, i).Value = NotNull(table.Rows(i).Item(1), "")

                Next

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills DG3 with boutique articles whose first five Art_ID characters equal shifr.
    ''' </summary>
    Sub mbush_Fillim_Butik(ByVal shifr As String)
        Try
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim mysqlconn As MySql.Data.MySqlClient.MySqlConnection
            Dim selsql As String
            Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim table As DataTable
            Dim i As Integer

            mysqlconn = New MySqlConnection(My.Settings.DBConnStr)
            table = New DataTable
            mysqlconn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            selsql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV  FROM art WHERE SUBSTR(art_ID FROM 1 FOR 5) = @shifr ;"

            Try
            table.Clear()
            adapter = New MySqlDataAdapter(selsql, mysqlconn)
            adapter.SelectCommand.Parameters.AddWithValue("@shifr", shifr)
            adapter.Fill(table)
            Finally
            mysqlconn.Close()
            End Try


            Try
                DG3.Rows.Clear()
                ' As with DG2, a too-short ID throws inside the loop and leaves only the rows
                ' inserted so far.
                For i = 0 To table.Rows.Count - 1
                    DG3.Rows.Insert(i)

                    ' Boutique IDs use another layout. Characters 0-4 are the prefix matched by
                    ' SUBSTR(art_ID FROM 1 FOR 5), 6-7 the colour, 8-10 the size code and 11-12
                    ' the group, and index 5 is not read. At least 13 characters are needed.
                    DG3.Item(0, i).Value = NotNull(table.Rows(i).Item(0), "").ToString.Substring(0, 5)
                    DG3.Item(1, i).Value = NotNull(table.Rows(i).Item(2), "")
                    DG3.Item(2, i).Value = Kthe_Kond_Ngjyren(NotNull(table.Rows(i).Item(0), 0).ToString().Substring(6, 2))
                    DG3.Item(3, i).Value = Butik_Kthe_Madhesin_Shkronja(table.Rows(i).Item(0).ToString().Substring(8, 3))
                    DG3.Item(4, i).Value = Kthe_Kond_Grupen(table.Rows(i).Item(0).ToString().Substring(11, 2))
                    DG3.Item(5, i).Value = table.Rows(i).Item(3)
                    DG3.Item(6, i).Value = NotNull(table.Rows(i).Item(4), 0)
                    DG3.Item(7, i).Value = NotNull(table.Rows(i).Item(0), "")
                    DG3.Item(8, i).Value = NotNull(table.Rows(i).Item(1), "")
                Next

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills DG2 for the clothing layout with the articles of the combo's group (all with none chosen).
    ''' </summary>
    Sub mbush_Fillim_Kon_Komplet(ByVal Grupa As String)
        Try
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim mysqlconn As MySql.Data.MySqlClient.MySqlConnection
            Dim selsql As String
            Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim table As DataTable
            Dim i As Integer

            mysqlconn = New MySqlConnection(My.Settings.DBConnStr)
            table = New DataTable
            mysqlconn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            selsql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV  FROM art WHERE Art_Grup_ID like IF(@Grupa = '', '%', @Grupa) ;"

            Try
            table.Clear()
            adapter = New MySqlDataAdapter(selsql, mysqlconn)
            ' The filter value comes from cmb_Grupa, not from the Grupa argument. Appending ""
            ' turns Nothing into an empty string, which returns every article.
            adapter.SelectCommand.Parameters.AddWithValue("@Grupa", cmb_Grupa.Value & "")
            adapter.Fill(table)
            Finally
            mysqlconn.Close()
            End Try


            Try
                DG2.Rows.Clear()
                For i = 0 To table.Rows.Count - 1
                    DG2.Rows.Insert(i)

                    DG2.Item(0, i).Value = NotNull(table.Rows(i).Item(0), "").ToString.Substring(3, 5)
                    DG2.Item(1, i).Value = NotNull(table.Rows(i).Item(2), "")
                    Select Case _gjuha()
                        Case "mk"
                            Select Case NotNull(table.Rows(i).Item(0), 0).ToString().Substring(8, 1)
                                Case "1" 'Meshkuj
                                    DG2.Item(2, i).Value = "Машки"
                                Case "2" 'Femer
                                    DG2.Item(2, i).Value = "Женски"
                                Case "3" 'Femij
                                    DG2.Item(2, i).Value = "Деца"
                            End Select

                        Case "sq"
                            Select Case NotNull(table.Rows(i).Item(0), 0).ToString().Substring(8, 1)
                                Case "1" 'Meshkuj
                                    DG2.Item(2, i).Value = "Meshkuj"
                                Case "2" 'Femer
                                    DG2.Item(2, i).Value = "Femra"
                                Case "3" 'Femij
                                    DG2.Item(2, i).Value = "Fëmijë"
                            End Select
                    End Select


                    DG2.Item(3, i).Value = Kthe_Kond_Ngjyren(NotNull(table.Rows(i).Item(0), 0).ToString().Substring(9, 2))
                    DG2.Item(4, i).Value = NotNull(table.Rows(i).Item(0), "").ToString.Substring(11, 2)
                    DG2.Item(5, i).Value = table.Rows(i).Item(3)
                    DG2.Item(6, i).Value = NotNull(table.Rows(i).Item(4), 0)
                    DG2.Item(7, i).Value = NotNull(table.Rows(i).Item(0), "")
                    DG2.Item(8, i).Value = NotNull(table.Rows(i).Item(1), "")

                Next

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Loads every article without a filter for the boutique layout.
    ''' </summary>
    Sub mbush_Fillim_Butik_Komplet()
        Try
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim mysqlconn As MySql.Data.MySqlClient.MySqlConnection
            Dim selsql As String
            Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim table As DataTable
            Dim i As Integer

            mysqlconn = New MySqlConnection(My.Settings.DBConnStr)
            table = New DataTable
            mysqlconn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            selsql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV  FROM art ;"

            Try
            table.Clear()
            adapter = New MySqlDataAdapter(selsql, mysqlconn)
            adapter.Fill(table)
            Finally
            mysqlconn.Close()
            End Try


            Try
                DG3.Rows.Clear()
                For i = 0 To table.Rows.Count - 1
                    DG3.Rows.Insert(i)

                    DG3.Item(0, i).Value = NotNull(table.Rows(i).Item(0), "").ToString.Substring(0, 5)
                    DG3.Item(1, i).Value = NotNull(table.Rows(i).Item(2), "")
                    DG3.Item(2, i).Value = Kthe_Kond_Ngjyren(NotNull(table.Rows(i).Item(0), 0).ToString().Substring(6, 2))
                    DG3.Item(3, i).Value = Butik_Kthe_Madhesin_Shkronja(table.Rows(i).Item(0).ToString().Substring(8, 3))
                    DG3.Item(4, i).Value = Kthe_Kond_Grupen(table.Rows(i).Item(0).ToString().Substring(11, 2))
                    DG3.Item(5, i).Value = table.Rows(i).Item(3)
                    DG3.Item(6, i).Value = NotNull(table.Rows(i).Item(4), 0)
                    DG3.Item(7, i).Value = NotNull(table.Rows(i).Item(0), "")
                    DG3.Item(8, i).Value = NotNull(table.Rows(i).Item(1), "")
                Next

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Mat_Kat_art_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Insert adds, Delete removes, Home edits and PrintScreen prints.
        Select Case e.KeyCode
            Case Keys.Insert
                _novUpus()
            Case Keys.Delete
                _Brisi()
            Case Keys.Home
                _Izmeni()
            Case Keys.PrintScreen
                _print()
        End Select
    End Sub

    Private Sub Mat_Kat_art_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combos are filled before the first load because the fill methods read cmb_Grupa and
        ' cmb_Proiz.
        mbush_cmb_grupa()
        mbush_cmb_proizvoditel()

        ' Price type 0 selects the retail price pair for the first load.
        cmb_cena.Value = 0
        ' Option Compare Text makes these comparisons case-insensitive, so "butik" also matches.
        If My.Settings.Prg_llojProgrami = "BUTIK" Then
            DG3.Visible = True
            mbush_Fillim_Butik_Komplet()
            DG3.Focus()
            DG3.Select()
            ' Selecting cell (0, 0) requires at least one row. With an empty result this access
            ' throws, and Load has no Try around it.
            DG3(0, 0).Selected = True

        ElseIf My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            DG2.Visible = True
            mbush_Fillim_Kon_Komplet(cmb_Grupa.Value)
            DG2.Focus()
            DG2.Select()
            DG2(0, 0).Selected = True
        Else
            DG.Visible = True

            mbush_Fillim(cmb_Grupa.Value, cmb_cena.Value, cmb_Proiz.Value)
            DG.Focus()
            DG.Select()
            DG(0, 0).Selected = True
        End If

    End Sub

    ''' <summary>
    ''' Same load as mbush_Fillim, then narrows the view to IDs containing barcod.
    ''' </summary>
    Sub mbush_Fillim_Barcod(ByVal barcod As String, ByVal llojcmimi As Integer, ByVal Grupa As String, ByVal Proizvod As String)
        Try
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim mysqlconn As MySql.Data.MySqlClient.MySqlConnection
            Dim selsql As String
            Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim ds As DataSet
            Dim sqlCmimi As String
            Dim t As String
            Dim t1 As String
            Dim sqlGrup As String
            Dim sqlProiz As String

            t1 = ""
            t = ""

            If chk_proizvod.Checked = True Then
                t = " and Art_Prodhim = 1 "
            Else
                t = ""
            End If


            If chk_Usluga.Checked = True Then
                t1 = " AND Art_Sherbim = 1 "
            Else
                t1 = ""
            End If
            sqlGrup = ""
            If Grupa = "" Or Grupa = Nothing = True Then
                sqlGrup = ""
            Else
                sqlGrup = " and Art_Grup_ID = @Grupa"
            End If

            sqlProiz = ""
            If Proizvod = Nothing Or Proizvod = "" = True Then
                sqlProiz = ""
            Else
                sqlProiz = " AND Art_Proiz_ID = @Proizvod"
            End If


            sqlCmimi = ""
            If llojcmimi = 0 Then
                sqlCmimi = " Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 1 Then
                sqlCmimi = "art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,"
            ElseIf llojcmimi = 2 Then
                sqlCmimi = " art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, "
            ElseIf llojcmimi = 3 Then
                sqlCmimi = " IFNULL(art.Art_Cmimi_Plan_Furn, 0), 0 , "
            ElseIf llojcmimi = 4 Then
                sqlCmimi = " art.Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic_DDV, "
            ElseIf llojcmimi = 5 Then
                sqlCmimi = " Art_Cmimi_Pakic_DDV, Art_Cmim_Shites_Gar, "
            End If

            mysqlconn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            ds = New DataSet
            mysqlconn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            ' This is the same query as in mbush_Fillim. A change to the column list has to be
            ' made in both places, or DG gets a different layout depending on which load ran.
            selsql = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, IFNULL(Art_Model,''), llojtatimesh.Tatim_Perqin, artgrup.ArtGrup_Emri, art.Art_Njesia,  " _
            & sqlCmimi _
            & " art.Art_MK, art.Art_Sherbim, Art_Rest_Poz  FROM art , llojtatimesh ,  artgrup WHERE   art.Art_Tatim_ID = llojtatimesh.Tatim_ID AND art.Art_Grup_ID = artgrup.ArtGrup_ID " _
            & sqlGrup _
            & "  " _
            & sqlProiz _
            & "  " _
            & t _
            & "  " _
            & t1 _
            & " ORDER BY art.Art_Rest_Poz ASC, art.Art_NrIntern ASC"

            Try
            ds.Clear()
            adapter = New MySql.Data.MySqlClient.MySqlDataAdapter(selsql, mysqlconn)
            adapter.SelectCommand.Parameters.AddWithValue("@Grupa", Grupa)
            adapter.SelectCommand.Parameters.AddWithValue("@Proizvod", Proizvod)
            adapter.Fill(ds, "Art")
            Finally
            mysqlconn.Close()
            End Try

            objDV = ds.Tables(0).DefaultView
            DG.DataSource = objDV

            rregulloshikim()

            ' The filter runs on the rows already loaded, not in SQL, and the barcode may occur
            ' anywhere in Art_ID: 123 matches A12345.
            objDV.RowFilter = "CONVERT(Art_ID,System.String) Like '*" & (barcod & "").Replace("'", "''") & "*'"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
