' Fills the grid DG with outgoing document totals from mat_stavki_out, joined to klient, for one
' filter set: point of sale, document type, buyer, sub-client, date range and salesperson. Both
' methods build the same summed SELECT from optional filter fragments, bind the parameters, load a
' DataTable and copy its columns into fixed grid column indexes. Mbush_DG_Filet_Site lists every
' matched document and colours it by payment state. Mbush_DG_Filet_Neplateni lists only documents
' not fully paid whose due date passed more than five days ago. Each clears DG first, and any
' failure is shown in a message box.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports Telerik.WinControls.UI
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists all matching documents, one grid row per document group, and colours each row by
    ''' comparing the paid amount with the summed total.
    ''' </summary>
    Public Sub Mbush_DG_Filet_Site(ProdMesto As String, kup As String, dataprej As Date, dataderi As Date, komerc As String, VrstaDok As String, SubKlient As String)

        Dim vtipdok As String = ""
        ' "999" selects the three fixed type codes. Any other value is matched exactly through
        ' @VrstaDok, which is bound as a decimal further down, so a non-numeric value throws there
        ' and ends in the catch block.
        If VrstaDok = "999" Then
            vtipdok = "(Mat_Stavki_Out_TipDok LIKE '663550' or Mat_Stavki_Out_TipDok LIKE '663552' OR Mat_Stavki_Out_TipDok LIKE '000101' )"
        Else
            vtipdok = " Mat_Stavki_Out_TipDok  = @VrstaDok"
        End If

        Dim vkup As String = ""
        ' A numeric kup is matched as a prefix of the buyer code, anything else as a prefix of the
        ' client name. An empty kup is not numeric, so it becomes Klient_Emri LIKE '%' and matches
        ' every client with a non-null name.
        If IsNumeric(kup) Then
            vkup = "Mat_Stavki_Out_Kupuvac LIKE CONCAT(@kup, '%') "

        Else
            vkup = "Klient_Emri LIKE CONCAT(@kup, '%') "
        End If
        Dim vsub As String = ""
        ' An empty SubKlient adds no condition. Otherwise the fragment starts with its own AND, so
        ' it can follow the join condition directly.
        If SubKlient = "" Then
            vsub = ""
        Else
            vsub = " AND Mat_Stavki_Out_KlientSub = @SubKlient"
        End If
        Dim query As String = ""

        Dim vProdMesto As String

        ' "999" means every point of sale: LIKE '%' keeps all rows with a non-null value. Any
        ' other value must match exactly. The fragment ends with AND because vtipdok is appended
        ' right after it.
        If ProdMesto = "999" Then
            vProdMesto = " Mat_Stavki_Out_ProdMesto LIKE '%' AND "
        Else
            vProdMesto = " Mat_Stavki_Out_ProdMesto = @ProdMesto AND "
        End If


        ' The grid is cleared before the query runs, so a failed query leaves it empty rather than
        ' showing stale rows.
        DG.Rows.Clear()

        ' Result column order matters, because the grid copy below reads by index. 0 point of sale
        ' (blank when MultiOE is 1), 1 date, 2 due date, 3 type, 4 number, 5 invoice number, 6
        ' description, 7 buyer code, 8 client name, 9 FID, 10 sum with VAT, 11 sum without VAT, 12
        ' VAT sum, 13 literal 0, 14 Plateno, 15 PlatenoIznos, 16 MultiOE, 17 Edit, 18 sub-client
        ' id, 19 sub-client name. The dates are written into the SQL as yyyy-MM-dd. DATE() drops
        ' the time part, so both ends of the range are inclusive. Rows with no salesperson always
        ' pass the salesperson filter.
        query = " SELECT IF(mat_stavki_out.Mat_Stavki_Out_MultiOE = 1, '', mat_stavki_out.Mat_Stavki_Out_ProdMesto), mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_DatumDO, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_BrDok, mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Opis, mat_stavki_out.Mat_Stavki_Out_Kupuvac, klient.Klient_Emri as KlientEmri, " & _
            " mat_stavki_out.Mat_Stavki_Out_FID as FID, SUM(Mat_Stavki_Out_IznosSoDDV ), SUM(Mat_Stavki_Out_IznosBezDDV), SUM(Mat_Stavki_Out_IznosSoDDV - Mat_Stavki_Out_IznosBezDDV), 0, mat_stavki_out.Mat_Stavki_Out_Plateno, mat_stavki_out.Mat_Stavki_Out_PlatenoIznos , Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_Edit, Mat_Stavki_Out_KlientSub ," & _
            " (SELECT klient_sub.KlientSub_Emri from klient_sub where KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) " & _
            " FROM 	mat_stavki_out, klient " & _
            " WHERE Mat_Stavki_Out_Kupuvac_ID = klient.Klient_ID  " _
            & vsub _
            & "  AND " & vProdMesto & vtipdok & " AND " & vkup & " AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "'" & _
            " AND ( 	mat_stavki_out.Mat_Stavki_Out_Komercialist IS NULL 	OR mat_stavki_out.Mat_Stavki_Out_Komercialist LIKE CONCAT(@komerc, '%') )" & _
            "  GROUP BY mat_stavki_out.Mat_Stavki_Out_TipDok,	mat_stavki_out.Mat_Stavki_Out_BrDok,	mat_stavki_out.Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_FID ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok DESC "

        ' The Using block disposes the connection even when Open or Fill throws into the catch
        ' below.
        Try
            Using MyConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim MyDataTabela As New DataTable
            Dim MyDataAdapter As MySqlDataAdapter
            Dim MyCommand As New MySqlCommand
            MyConnection.Open()
            MyDataTabela.Clear()

            MyDataAdapter = New MySqlDataAdapter(query, MyConnection)
            ' Appending "" turns a Nothing argument into an empty string, which makes CONCAT(@kup,
            ' '%') match everything. @ProdMesto is bound even when the "999" branch never
            ' references it.
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@kup", kup & "")
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@komerc", komerc & "")
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto & "")
            ' These two parameters are added only when their SQL fragment was used, mirroring the
            ' conditions above.
            If VrstaDok <> "999" Then MyDataAdapter.SelectCommand.Parameters.AddWithValue("@VrstaDok", CDec(VrstaDok))
            If SubKlient <> "" Then MyDataAdapter.SelectCommand.Parameters.AddWithValue("@SubKlient", CDec(SubKlient))
            MyDataAdapter.Fill(MyDataTabela)
            MyConnection.Close()

            ' Today() carries no time of day, so DateDiff in days counts whole calendar days
            ' against the due date.
            Dim day1 As Date = Today()
            Dim dayDO As Date

            Dim brrbr As Integer = 0

            If MyDataTabela.Rows.Count > 0 Then

                ' The query orders by document number descending, and rows are inserted at
                ' increasing positions, so the grid keeps that order.
                For i = 0 To MyDataTabela.Rows.Count - 1


                    DG.Rows.Insert(brrbr)
                    DG.Item(0, brrbr).Value = MyDataTabela.Rows(i)(0)
                    DG.Item(1, brrbr).Value = MyDataTabela.Rows(i)(1)
                    DG.Item(2, brrbr).Value = MyDataTabela.Rows(i)(2)
                    DG.Item(3, brrbr).Value = MyDataTabela.Rows(i)(3)
                    DG.Item(4, brrbr).Value = MyDataTabela.Rows(i)(4)
                    DG.Item(5, brrbr).Value = MyDataTabela.Rows(i)(5)
                    DG.Item(6, brrbr).Value = MyDataTabela.Rows(i)(6)
                    DG.Item(7, brrbr).Value = MyDataTabela.Rows(i)(7)
                    DG.Item(8, brrbr).Value = MyDataTabela.Rows(i)(8)
                    ' FID goes to grid column 14, and columns 10–14 shift down to grid columns
                    ' 9–13. Null sums become 0 through NotNull.
                    DG.Item(14, brrbr).Value = MyDataTabela.Rows(i)(9)
                    DG.Item(9, brrbr).Value = NotNull(MyDataTabela.Rows(i)(10), 0)
                    DG.Item(10, brrbr).Value = NotNull(MyDataTabela.Rows(i)(11), 0)
                    DG.Item(11, brrbr).Value = NotNull(MyDataTabela.Rows(i)(12), 0)
                    DG.Item(12, brrbr).Value = NotNull(MyDataTabela.Rows(i)(13), 0)
                    DG.Item(13, brrbr).Value = NotNull(MyDataTabela.Rows(i)(14), 0)

                    DG.Item(15, brrbr).Value = MyDataTabela.Rows(i)(15)
                    ' Result columns 16–19 land in grid columns 18–21. Grid columns 16 and 17 are
                    ' not written by this method.
                    DG.Item(18, brrbr).Value = MyDataTabela.Rows(i)(16)
                    DG.Item(19, brrbr).Value = MyDataTabela.Rows(i)(17)
                    DG.Item(20, brrbr).Value = MyDataTabela.Rows(i)(18)
                    DG.Item(21, brrbr).Value = MyDataTabela.Rows(i)(19)
                    brrbr = brrbr + 1

                    ' The paid amount, result column 15, is compared with rumb applied to the
                    ' summed total with VAT. When they are equal, the row is coloured Aquamarine.
                    If MyDataTabela.Rows(i)(15) = rumb(MyDataTabela.Rows(i)(10)) Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
                    ElseIf MyDataTabela.Rows(i)(15) > 0 Then
                        If MyDataTabela.Rows(i)(15) < rumb(MyDataTabela.Rows(i)(10)) Then
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.Orange
                        End If
                    Else

                        ' Only reached when nothing positive is paid. Assigning the due date to a
                        ' Date throws on a null value, which ends the fill in the catch block.
                        dayDO = MyDataTabela.Rows(i)(2)

                        If day1 >= dayDO Then

                            ' The row turns MistyRose only after more than five days past due. For
                            ' example, due on the 1st and today the 7th gives 6 and is coloured,
                            ' while today the 6th gives 5 and is not.
                            If DateDiff(DateInterval.Day, dayDO, day1) > 5 Then
                                DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose

                            End If

                        Else

                            If DateDiff(DateInterval.Day, dayDO, day1) > 5 Then
                                DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose

                            End If
                        End If

                    End If

                Next
            End If
            ' Runs only after a successful fill, so the grid gets focus only when loading
            ' completed.
            DG.Focus()
            End Using

        Catch ex As Exception

            ' The full exception text, including the stack trace, is shown, and the grid keeps
            ' whatever rows were inserted before the failure.
            MsgBox(ex.ToString)

        End Try

    End Sub
    ''' <summary>
    ''' Same query and filters as Mbush_DG_Filet_Site, but it only adds rows that are unpaid and
    ''' overdue, and every added row is coloured MistyRose.
    ''' </summary>
    Public Sub Mbush_DG_Filet_Neplateni(ProdMesto As String, kup As String, dataprej As Date, dataderi As Date, komerc As String, VrstaDok As String, SubKlient As String)

        Dim vtipdok As String = ""
        If VrstaDok = "999" Then
            vtipdok = "(Mat_Stavki_Out_TipDok LIKE '663550' or Mat_Stavki_Out_TipDok LIKE '663552' OR Mat_Stavki_Out_TipDok LIKE '000101' )"
        Else
            vtipdok = " Mat_Stavki_Out_TipDok  = @VrstaDok"
        End If

        Dim vkup As String = ""
        If IsNumeric(kup) Then
            vkup = "Mat_Stavki_Out_Kupuvac LIKE CONCAT(@kup, '%') "
        Else
            vkup = "Klient_Emri LIKE CONCAT(@kup, '%') "
        End If

        Dim vsub As String = ""
        If SubKlient = "" Then
            vsub = ""
        Else
            vsub = " AND Mat_Stavki_Out_KlientSub = @SubKlient"
        End If

        Dim query As String = ""

        DG.Rows.Clear()

        ' Unlike the all-documents query, point of sale is always a prefix match, so "999" is not
        ' treated as "every point of sale" here. FID is also left out of GROUP BY, so documents
        ' that differ only in FID are summed into one row.
        query = " SELECT IF(mat_stavki_out.Mat_Stavki_Out_MultiOE = 1, '', mat_stavki_out.Mat_Stavki_Out_ProdMesto), mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_DatumDO, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_BrDok, mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Opis, mat_stavki_out.Mat_Stavki_Out_Kupuvac, klient.Klient_Emri as KlientEmri, " & _
            " mat_stavki_out.Mat_Stavki_Out_FID as FID, SUM(Mat_Stavki_Out_IznosSoDDV ), SUM(Mat_Stavki_Out_IznosBezDDV), SUM(Mat_Stavki_Out_IznosSoDDV - Mat_Stavki_Out_IznosBezDDV), 0, mat_stavki_out.Mat_Stavki_Out_Plateno, mat_stavki_out.Mat_Stavki_Out_PlatenoIznos , Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_Edit, Mat_Stavki_Out_KlientSub ," & _
            " (SELECT klient_sub.KlientSub_Emri from klient_sub where KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) " & _
            " FROM 	mat_stavki_out, klient " & _
            " WHERE  Mat_Stavki_Out_Kupuvac_ID = klient.Klient_ID   " & vsub & "  " & _
            " AND	mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE CONCAT(@ProdMesto, '%') AND " & vtipdok & " AND " & vkup & " AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "'" & _
            " AND ( 	mat_stavki_out.Mat_Stavki_Out_Komercialist IS NULL 	OR mat_stavki_out.Mat_Stavki_Out_Komercialist LIKE CONCAT(@komerc, '%') )" & _
            "  GROUP BY mat_stavki_out.Mat_Stavki_Out_TipDok,	mat_stavki_out.Mat_Stavki_Out_BrDok,	mat_stavki_out.Mat_Stavki_Out_MultiOE ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok DESC "

        Try
            Using MyConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim MyDataTabela As New DataTable
            Dim MyDataAdapter As MySqlDataAdapter
            Dim MyCommand As New MySqlCommand
            MyConnection.Open()
            MyDataTabela.Clear()

            MyDataAdapter = New MySqlDataAdapter(query, MyConnection)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@kup", kup & "")
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@komerc", komerc & "")
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto & "")
            If VrstaDok <> "999" Then MyDataAdapter.SelectCommand.Parameters.AddWithValue("@VrstaDok", CDec(VrstaDok))
            If SubKlient <> "" Then MyDataAdapter.SelectCommand.Parameters.AddWithValue("@SubKlient", CDec(SubKlient))
            MyDataAdapter.Fill(MyDataTabela)
            MyConnection.Close()

            Dim day1 As Date = Today()
            Dim dayDO As Date

            Dim brrbr As Integer = 0

            ' brrbr counts inserted grid rows separately from i, because skipped result rows leave
            ' no grid row.
            If MyDataTabela.Rows.Count > 0 Then

                For i = 0 To MyDataTabela.Rows.Count - 1

                    ' Documents whose paid amount equals rumb of the summed total are skipped.
                    ' Partly paid and unpaid documents continue to the due-date test.
                    If MyDataTabela.Rows(i)(15) = rumb(MyDataTabela.Rows(i)(10)) Then
                        Continue For
                    Else
                        ' A null due date throws on this assignment and ends the fill in the catch
                        ' block, leaving only the rows inserted so far.
                        dayDO = MyDataTabela.Rows(i)(2)

                        If day1 >= dayDO Then

                            ' Same more-than-five-days rule as the other method. A document due on
                            ' the 1st appears from the 7th onwards.
                            If DateDiff(DateInterval.Day, dayDO, day1) > 5 Then

                                DG.Rows.Insert(brrbr)
                                DG.Item(0, brrbr).Value = MyDataTabela.Rows(i)(0)
                                DG.Item(1, brrbr).Value = MyDataTabela.Rows(i)(1)
                                DG.Item(2, brrbr).Value = MyDataTabela.Rows(i)(2)
                                DG.Item(3, brrbr).Value = MyDataTabela.Rows(i)(3)
                                DG.Item(4, brrbr).Value = MyDataTabela.Rows(i)(4)
                                DG.Item(5, brrbr).Value = MyDataTabela.Rows(i)(5)
                                DG.Item(6, brrbr).Value = MyDataTabela.Rows(i)(6)
                                DG.Item(7, brrbr).Value = MyDataTabela.Rows(i)(7)
                                DG.Item(8, brrbr).Value = MyDataTabela.Rows(i)(8)
                                DG.Item(14, brrbr).Value = MyDataTabela.Rows(i)(9)
                                DG.Item(9, brrbr).Value = NotNull(MyDataTabela.Rows(i)(10), 0)
                                DG.Item(10, brrbr).Value = NotNull(MyDataTabela.Rows(i)(11), 0)
                                DG.Item(11, brrbr).Value = NotNull(MyDataTabela.Rows(i)(12), 0)
                                DG.Item(12, brrbr).Value = NotNull(MyDataTabela.Rows(i)(13), 0)
                                DG.Item(13, brrbr).Value = NotNull(MyDataTabela.Rows(i)(14), 0)

                                DG.Item(15, brrbr).Value = MyDataTabela.Rows(i)(15)
                                DG.Item(18, brrbr).Value = MyDataTabela.Rows(i)(16)
                                DG.Item(19, brrbr).Value = MyDataTabela.Rows(i)(17)
                                DG.Item(20, brrbr).Value = MyDataTabela.Rows(i)(18)
                                DG.Item(21, brrbr).Value = MyDataTabela.Rows(i)(19)

                                ' The colour is set on row brrbr before the counter advances, so
                                ' it lands on the row just filled.
                                DG.Rows(brrbr).DefaultCellStyle.BackColor = Color.MistyRose
                                brrbr = brrbr + 1
                            End If

                        Else

                            If DateDiff(DateInterval.Day, dayDO, day1) > 5 Then

                                DG.Rows.Insert(brrbr)
                                DG.Item(0, brrbr).Value = MyDataTabela.Rows(i)(0)
                                DG.Item(1, brrbr).Value = MyDataTabela.Rows(i)(1)
                                DG.Item(2, brrbr).Value = MyDataTabela.Rows(i)(2)
                                DG.Item(3, brrbr).Value = MyDataTabela.Rows(i)(3)
                                DG.Item(4, brrbr).Value = MyDataTabela.Rows(i)(4)
                                DG.Item(5, brrbr).Value = MyDataTabela.Rows(i)(5)
                                DG.Item(6, brrbr).Value = MyDataTabela.Rows(i)(6)
                                DG.Item(7, brrbr).Value = MyDataTabela.Rows(i)(7)
                                DG.Item(8, brrbr).Value = MyDataTabela.Rows(i)(8)
                                DG.Item(14, brrbr).Value = MyDataTabela.Rows(i)(9)
                                DG.Item(9, brrbr).Value = NotNull(MyDataTabela.Rows(i)(10), 0)
                                DG.Item(10, brrbr).Value = NotNull(MyDataTabela.Rows(i)(11), 0)
                                DG.Item(11, brrbr).Value = NotNull(MyDataTabela.Rows(i)(12), 0)
                                DG.Item(12, brrbr).Value = NotNull(MyDataTabela.Rows(i)(13), 0)
                                DG.Item(13, brrbr).Value = NotNull(MyDataTabela.Rows(i)(14), 0)

                                DG.Item(15, brrbr).Value = MyDataTabela.Rows(i)(15)
                                DG.Item(18, brrbr).Value = MyDataTabela.Rows(i)(16)
                                DG.Item(19, brrbr).Value = MyDataTabela.Rows(i)(17)
                                DG.Item(20, brrbr).Value = MyDataTabela.Rows(i)(18)
                                DG.Item(21, brrbr).Value = MyDataTabela.Rows(i)(19)

                                DG.Rows(brrbr).DefaultCellStyle.BackColor = Color.MistyRose
                                brrbr = brrbr + 1
                            End If

                        End If

                    End If

                Next
            End If
            ' Focus is given only after the whole result has been processed without an exception.
            DG.Focus()
            End Using

        Catch ex As Exception

            ' Any failure, such as a non-numeric VrstaDok or SubKlient, or a connection error, is
            ' reported here, and the grid keeps the rows added before it.
            MsgBox(ex.ToString)

        End Try

    End Sub
End Class
