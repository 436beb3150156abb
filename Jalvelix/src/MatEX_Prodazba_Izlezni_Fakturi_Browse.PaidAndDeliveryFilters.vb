' Fills the DG grid of the outgoing-invoice browse form with one of three filtered views: partly
' paid invoices, fully paid invoices, or delivery documents of type 663551. The first two methods
' build the same grouped query over mat_stavki_out joined to klient. They bind the sales point,
' buyer, agent, document type and optional sub-client as parameters, and differ only in how they
' compare the paid amount with the gross total and in the row colour. The third queries
' mat_stavki_isprat_out on its own and shows every grouped row. Each method clears DG and refills
' it in query order, so calling any one replaces what another showed.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows invoices whose paid amount is above zero but below the gross total as passed through
    ''' rumb, coloured orange. The two dates are inlined into the SQL as yyyy-MM-dd text. The other
    ''' text filters are bound as LIKE prefixes.
    ''' </summary>
    Sub Mbush_DG_Filet_Delumno(ProdMesto As String, kup As String, dataprej As Date, dataderi As Date, komerc As String, VrstaDok As String, SubKlient As String)
        Dim SQLstring As String

        Dim TipDok As String = ""
        ' "999" is not a real type: it selects the three fixed document codes together. Any other
        ' value is bound as @VrstaDok, and that parameter is added below only under the same
        ' condition, so the placeholder and the parameter list stay in step.
        If VrstaDok = "999" Then
            TipDok = "(Mat_Stavki_Out_TipDok LIKE '663550' or Mat_Stavki_Out_TipDok LIKE '663552' OR Mat_Stavki_Out_TipDok LIKE '000101' )"
        Else
            TipDok = " Mat_Stavki_Out_TipDok  = @VrstaDok"
        End If

        Dim kupuvac As String = ""
        ' Buyer text that IsNumeric accepts is matched against the buyer code column, anything
        ' else against the client name, both through the same @kup prefix. Example: "120" finds
        ' codes starting with 120, while "Dom" finds names starting with Dom.
        If IsNumeric(kup) Then
            kupuvac = "Mat_Stavki_Out_Kupuvac LIKE @kup "
        Else
            kupuvac = "Klient_Emri LIKE @kup "
        End If


        Dim Filter_SubKlient As String = ""
        ' A blank SubKlient adds no condition. Otherwise the clause is spliced in right after the
        ' join condition and @SubKlient is bound before the fill.
        If SubKlient = "" Then
            Filter_SubKlient = ""
        Else
            Filter_SubKlient = " AND Mat_Stavki_Out_KlientSub = @SubKlient"
        End If


        ' Cleared before the query runs, so a failed query leaves the grid empty rather than
        ' showing the previous view.
        DG.Rows.Clear()

        ' The loop reads these columns by position: 0 sales point (blanked when MultiOE is 1), 9
        ' FID, 10 to 12 the gross, net and VAT sums, 13 a constant 0, 14 Plateno, 15 PlatenoIznos,
        ' 16 MultiOE, 17 Edit, 18 sub-client id, 19 sub-client name. Inserting a column shifts
        ' every later index. Grouping by TipDok, BrDok and MultiOE merges a document's lines into
        ' one row. The non-aggregated columns need a MySQL mode without ONLY_FULL_GROUP_BY. DATE()
        ' makes the end date cover its whole day, and rows with no agent pass the agent filter.
        SQLstring = " SELECT " &
            "IF(mat_stavki_out.Mat_Stavki_Out_MultiOE = 1, '', mat_stavki_out.Mat_Stavki_Out_ProdMesto), " & _
            "mat_stavki_out.Mat_Stavki_Out_Datum, " &
            "mat_stavki_out.Mat_Stavki_Out_DatumDO, " &
            "mat_stavki_out.Mat_Stavki_Out_TipDok, " &
            "mat_stavki_out.Mat_Stavki_Out_BrDok, " &
            "mat_stavki_out.Mat_Stavki_Out_BrFakt, " &
            "mat_stavki_out.Mat_Stavki_Out_Opis, " &
            "mat_stavki_out.Mat_Stavki_Out_Kupuvac, " &
            "klient.Klient_Emri as KlientEmri, " &
            " " &
            "mat_stavki_out.Mat_Stavki_Out_FID as FID, " & _
            "SUM(Mat_Stavki_Out_IznosSoDDV ), " & _
            "SUM(Mat_Stavki_Out_IznosBezDDV), " &
            "SUM(Mat_Stavki_Out_IznosSoDDV - Mat_Stavki_Out_IznosBezDDV), " & _
            "0, " &
            "mat_stavki_out.Mat_Stavki_Out_Plateno, " &
            "mat_stavki_out.Mat_Stavki_Out_PlatenoIznos , " &
            "Mat_Stavki_Out_MultiOE, " &
            "Mat_Stavki_Out_Edit , " &
            "Mat_Stavki_Out_KlientSub , " &
            "(SELECT klient_sub.KlientSub_Emri from klient_sub where KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) " &
            "FROM " &
            "	mat_stavki_out, " & _
            "klient  " &
            "WHERE " &
            " Mat_Stavki_Out_Kupuvac_ID = klient.Klient_ID   " & Filter_SubKlient & _
            "   AND mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE @ProdMesto AND " & TipDok & _
            " AND " & kupuvac & _
            " AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "'" &
            " AND ( " &
            "	mat_stavki_out.Mat_Stavki_Out_Komercialist IS NULL " &
            "	OR mat_stavki_out.Mat_Stavki_Out_Komercialist LIKE @komerc )  GROUP BY mat_stavki_out.Mat_Stavki_Out_TipDok," & _
            "	mat_stavki_out.Mat_Stavki_Out_BrDok," & _
            "	mat_stavki_out.Mat_Stavki_Out_MultiOE ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok DESC "

        Dim MyConnection As MySqlConnection = Nothing
        Try
            ' A new connection is built from the settings string on each call. It is closed after
            ' Fill and again in Finally, which covers an exception thrown between Open and Close.
            MyConnection = New MySqlConnection((My.Settings.DBConnStr))
            Dim MyDataSet As New DataTable
            MyConnection.Open()
            MyDataSet.Clear()
            Dim myCommand As New Global.MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySqlDataAdapter(SQLstring, MyConnection)
            ' Appending "%" turns each LIKE into a prefix match.
            myAdapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto & "%")
            myAdapter.SelectCommand.Parameters.AddWithValue("@kup", kup & "%")
            myAdapter.SelectCommand.Parameters.AddWithValue("@komerc", komerc & "%")
            ' CDec throws on a non-numeric VrstaDok; the Catch below reports it and the grid stays
            ' empty.
            If VrstaDok <> "999" Then myAdapter.SelectCommand.Parameters.AddWithValue("@VrstaDok", CDec(VrstaDok))
            If SubKlient <> "" Then myAdapter.SelectCommand.Parameters.AddWithValue("@SubKlient", SubKlient)
            myAdapter.Fill(MyDataSet)
            MyConnection.Close()

            Dim denes As Date

            denes = Today()
            Dim k As Integer = 0

            If MyDataSet.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To MyDataSet.Rows.Count - 1
                    ' Only documents with a positive paid amount in column 15 are considered. They
                    ' are then kept only when that amount is below the gross sum in column 10
                    ' after rumb. Example: gross 1200 and paid 500 is shown here. Paid 1200
                    ' belongs to Mbush_DG_Filet_Plateni, and paid 0 appears in neither list.
                    If MyDataSet.Rows(i).Item(15) > 0 Then
                        If MyDataSet.Rows(i).Item(15) < Funkcionet_Perbashketa.rumb(MyDataSet.Rows(i).Item(10)) Then
                            ' k counts only the kept rows, so inserting at k appends them in query
                            ' order (BrDok descending) with no gaps.
                            DG.Rows.Insert(k)
                            DG.Item(0, k).Value = MyDataSet.Rows(i).Item(0) '  prodMesto
                            DG.Item(1, k).Value = MyDataSet.Rows(i).Item(1) ' data 
                            DG.Item(2, k).Value = MyDataSet.Rows(i).Item(2) ' dataDo 
                            DG.Item(3, k).Value = MyDataSet.Rows(i).Item(3) ' tipDok 
                            DG.Item(4, k).Value = MyDataSet.Rows(i).Item(4) ' brDok 
                            DG.Item(5, k).Value = MyDataSet.Rows(i).Item(5) ' brFakt 
                            DG.Item(6, k).Value = MyDataSet.Rows(i).Item(6) ' opis 
                            DG.Item(7, k).Value = MyDataSet.Rows(i).Item(7) ' kupuvacID 
                            DG.Item(8, k).Value = MyDataSet.Rows(i).Item(8) ' kupuvac 
                            ' FID goes to grid column 14, out of sequence; grid columns 9 to 13
                            ' take data columns 10 to 14.
                            DG.Item(14, k).Value = MyDataSet.Rows(i).Item(9)
                            DG.Item(9, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(10), 0) ' Iznos so ddv
                            DG.Item(10, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(11), 0) ' Iznos Bez DDV
                            DG.Item(11, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(12), 0) ' Iznos ddv
                            ' Grid column 12 receives the query's constant 0 and column 13 the
                            ' Plateno flag, both passed through NotNull with 0.
                            DG.Item(12, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(13), 0)
                            DG.Item(13, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(14), 0)
                            ' Grid column 15 gets the paid amount, and columns 18 to 21 get
                            ' MultiOE, Edit, the sub-client id and its name. Columns 16 and 17 are
                            ' not filled here.
                            DG.Item(15, k).Value = MyDataSet.Rows(i).Item(15)
                            DG.Item(18, k).Value = MyDataSet.Rows(i).Item(16)
                            DG.Item(19, k).Value = MyDataSet.Rows(i).Item(17)
                            DG.Item(20, k).Value = MyDataSet.Rows(i).Item(18)
                            DG.Item(21, k).Value = MyDataSet.Rows(i).Item(19)
                            DG.Rows(k).DefaultCellStyle.BackColor = Color.Orange
                            k = k + 1
                        End If
                    End If
                Next
            End If
            DG.Focus()
        Catch ex As Exception
            ' Any failure in connecting, querying or converting ends the fill and shows the full
            ' exception text. Rows already inserted stay in the grid.
            MsgBox(ex.ToString)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same filters and query as Mbush_DG_Filet_Delumno. It keeps only documents whose
    ''' paid amount equals the gross total after rumb and colours them aquamarine. Both methods must
    ''' compare against the same rumb value so that one document cannot land in both lists.
    ''' </summary>
    Sub Mbush_DG_Filet_Plateni(ProdMesto As String, kup As String, dataprej As Date, dataderi As Date, komerc As String, VrstaDok As String, SubKlient As String)
        Dim SQLstring As String
        Dim TipDok As String = ""

        ' Same sentinel as in the partial view: "999" means the three fixed codes, and only other
        ' values bind @VrstaDok.
        If VrstaDok = "999" Then
            TipDok = "(Mat_Stavki_Out_TipDok LIKE '663550' or Mat_Stavki_Out_TipDok LIKE '663552' OR Mat_Stavki_Out_TipDok LIKE '000101' )"
        Else
            TipDok = " Mat_Stavki_Out_TipDok  = @VrstaDok"
        End If
        Dim kupuvac As String = ""
        If IsNumeric(kup) Then
            kupuvac = "Mat_Stavki_Out_Kupuvac LIKE @kup "
        Else
            kupuvac = "Klient_Emri LIKE @kup "
        End If

        Dim Filter_SubKlient As String = ""
        If SubKlient = "" Then
            Filter_SubKlient = ""
        Else
            Filter_SubKlient = " AND Mat_Stavki_Out_KlientSub = @SubKlient"
        End If

        DG.Rows.Clear()

        SQLstring = " SELECT " &
            "IF(mat_stavki_out.Mat_Stavki_Out_MultiOE = 1, '', mat_stavki_out.Mat_Stavki_Out_ProdMesto), " & _
            "mat_stavki_out.Mat_Stavki_Out_Datum, " &
            "mat_stavki_out.Mat_Stavki_Out_DatumDO, " &
            "mat_stavki_out.Mat_Stavki_Out_TipDok, " &
            "mat_stavki_out.Mat_Stavki_Out_BrDok, " &
            "mat_stavki_out.Mat_Stavki_Out_BrFakt, " &
            "mat_stavki_out.Mat_Stavki_Out_Opis, " &
            "mat_stavki_out.Mat_Stavki_Out_Kupuvac, " &
            "klient.Klient_Emri as KlientEmri, " &
            " " &
            "mat_stavki_out.Mat_Stavki_Out_FID as FID, " & _
            "SUM(Mat_Stavki_Out_IznosSoDDV ), " & _
            "SUM(Mat_Stavki_Out_IznosBezDDV), " &
            "SUM(Mat_Stavki_Out_IznosSoDDV - Mat_Stavki_Out_IznosBezDDV), " & _
            "0, " &
            "mat_stavki_out.Mat_Stavki_Out_Plateno, " &
            "mat_stavki_out.Mat_Stavki_Out_PlatenoIznos , " &
            "Mat_Stavki_Out_MultiOE, " &
            "Mat_Stavki_Out_Edit, " &
            "Mat_Stavki_Out_KlientSub , " &
            "(SELECT klient_sub.KlientSub_Emri from klient_sub where KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) " &
            " FROM " &
            "	mat_stavki_out, " & _
            "klient  " &
            "WHERE " &
            " Mat_Stavki_Out_Kupuvac_ID = klient.Klient_ID   " & Filter_SubKlient & _
            "   AND mat_stavki_out.Mat_Stavki_Out_ProdMesto LIKE @ProdMesto AND " & TipDok & _
            " AND " & kupuvac & _
            " AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "'" &
            " AND ( " &
            "	mat_stavki_out.Mat_Stavki_Out_Komercialist IS NULL " &
            "	OR mat_stavki_out.Mat_Stavki_Out_Komercialist LIKE @komerc )  GROUP BY mat_stavki_out.Mat_Stavki_Out_TipDok," & _
            "	mat_stavki_out.Mat_Stavki_Out_BrDok," & _
            "	mat_stavki_out.Mat_Stavki_Out_MultiOE ORDER BY mat_stavki_out.Mat_Stavki_Out_BrDok DESC "

        Dim MyConnection As MySqlConnection = Nothing
        Try

            MyConnection = New MySqlConnection((My.Settings.DBConnStr))
            Dim MyDataSet As New DataTable
            MyConnection.Open()
            MyDataSet.Clear()
            Dim myCommand As New Global.MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySqlDataAdapter(SQLstring, MyConnection)
            myAdapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto & "%")
            myAdapter.SelectCommand.Parameters.AddWithValue("@kup", kup & "%")
            myAdapter.SelectCommand.Parameters.AddWithValue("@komerc", komerc & "%")
            ' As before, the parameter is added only when the TipDok clause actually contains
            ' @VrstaDok.
            If VrstaDok <> "999" Then myAdapter.SelectCommand.Parameters.AddWithValue("@VrstaDok", CDec(VrstaDok))
            If SubKlient <> "" Then myAdapter.SelectCommand.Parameters.AddWithValue("@SubKlient", SubKlient)
            myAdapter.Fill(MyDataSet)
            MyConnection.Close()

            Dim denes As Date

            denes = Today()
            Dim k As Integer = 0

            If MyDataSet.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To MyDataSet.Rows.Count - 1
                    ' The positive check excludes unpaid documents even when their gross total is
                    ' zero.
                    If MyDataSet.Rows(i).Item(15) > 0 Then
                        ' Exact equality with the rumb value of the gross sum. An overpaid
                        ' document, for example paid 1250 against 1200, passes neither this test
                        ' nor the "below" test of the partial view.
                        If MyDataSet.Rows(i).Item(15) = Funkcionet_Perbashketa.rumb(MyDataSet.Rows(i).Item(10)) Then
                            DG.Rows.Insert(k)
                            DG.Item(0, k).Value = MyDataSet.Rows(i).Item(0) '  prodMesto
                            DG.Item(1, k).Value = MyDataSet.Rows(i).Item(1) ' data 
                            DG.Item(2, k).Value = MyDataSet.Rows(i).Item(2) ' dataDo 
                            DG.Item(3, k).Value = MyDataSet.Rows(i).Item(3) ' tipDok 
                            DG.Item(4, k).Value = MyDataSet.Rows(i).Item(4) ' brDok 
                            DG.Item(5, k).Value = MyDataSet.Rows(i).Item(5) ' brFakt 
                            DG.Item(6, k).Value = MyDataSet.Rows(i).Item(6) ' opis 
                            DG.Item(7, k).Value = MyDataSet.Rows(i).Item(7) ' kupuvacID 
                            DG.Item(8, k).Value = MyDataSet.Rows(i).Item(8) ' kupuvac 
                            DG.Item(14, k).Value = MyDataSet.Rows(i).Item(9)
                            DG.Item(9, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(10), 0) ' Iznos so ddv
                            DG.Item(10, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(11), 0) ' Iznos Bez DDV
                            DG.Item(11, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(12), 0) ' Iznos ddv
                            DG.Item(12, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(13), 0)
                            DG.Item(13, k).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Rows(i).Item(14), 0)
                            DG.Item(15, k).Value = MyDataSet.Rows(i).Item(15)
                            DG.Item(18, k).Value = MyDataSet.Rows(i).Item(16)
                            DG.Item(19, k).Value = MyDataSet.Rows(i).Item(17)
                            DG.Item(20, k).Value = MyDataSet.Rows(i).Item(18)
                            DG.Item(21, k).Value = MyDataSet.Rows(i).Item(19)
                            ' The colour tells this view apart from the orange partial one.
                            DG.Rows(k).DefaultCellStyle.BackColor = Color.Aquamarine
                            k = k + 1
                        End If
                    End If
                Next
            End If
            DG.Focus()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub



    ''' <summary>
    ''' Lists delivery documents of the single type 663551 from mat_stavki_isprat_out, filtered by
    ''' sales point prefix, buyer account prefix and date range. Every grouped row is shown, with no
    ''' paid-amount test.
    ''' </summary>
    Sub mbush_DG_Filter_Isprat(ProdMesto As String, kup As String, dataprej As Date, dataderi As Date, komerc As String)
        Dim MyDataSet As DataSet
        Dim SQLstring As String


        DG.Rows.Clear()
        ' Rows are grouped by sales point and FID. The client name is looked up first in
        ' konplan_anal by account, then in klient by sub-account, and IFNULL keeps the first
        ' non-null result. Column 10 sums gross over the group. The subqueries give the net and
        ' VAT sums for Usluga = 0 in columns 11 and 12 and for Usluga = 1 in columns 13 and 14.
        ' Columns 15 and 16 are constant zeros. The buyer is matched only on the account column,
        ' never by name.
        SQLstring = " SELECT mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto, mat_stavki_isprat_out.Mat_Isprat_Out_Datum, mat_stavki_isprat_out.Mat_Isprat_Out_DatumDO, mat_stavki_isprat_out.Mat_Isprat_Out_TipDok, mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, mat_stavki_isprat_out.Mat_Isprat_Out_IspBr, mat_stavki_isprat_out.Mat_Isprat_Out_Opis, mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac, " & _
            " IFNULL((SELECT konplan_anal.Anal_Emri	FROM konplan_anal WHERE Anal_konto = Mat_Isprat_Out_Kupuvac), (SELECT	klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = Mat_Isprat_Out_Kupuvac ) ) AS KlientEmri, " & _
            " mat_stavki_isprat_out.Mat_Isprat_Out_FID AS FID, Sum(mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV), (SELECT SUM(Mat_Isprat_Out_ProdIznosBezDDV) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = FID AND Mat_Isprat_Out_Usluga = 0 ), (SELECT SUM(Mat_Isprat_Out_ProdIznosSoDDV - Mat_Isprat_Out_ProdIznosBezDDV ) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = FID AND Mat_Isprat_Out_Usluga = 0), " & _
            " (SELECT SUM(Mat_Isprat_Out_ProdIznosBezDDV) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = FID AND Mat_Isprat_Out_Usluga = 1 ), (SELECT SUM(Mat_Isprat_Out_ProdIznosSoDDV - Mat_Isprat_Out_ProdIznosBezDDV) FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = FID AND Mat_Isprat_Out_Usluga = 1)," & _
            " 0,0 " & _
            " FROM mat_stavki_isprat_out WHERE mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto like @ProdMesto AND mat_stavki_isprat_out.Mat_Isprat_Out_TipDok like '663551' AND DATE(mat_stavki_isprat_out.Mat_Isprat_Out_Datum) BETWEEN '" & Format(dataprej, "yyyy-MM-dd") & "' AND '" & Format(dataderi, "yyyy-MM-dd") & "' AND  mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac like @kup GROUP BY mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto, mat_stavki_isprat_out.Mat_Isprat_Out_FID ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC "

        Try
            Dim MyConnection As Global.MySql.Data.MySqlClient.MySqlConnection = New Global.MySql.Data.MySqlClient.MySqlConnection((My.Settings.DBConnStr))
            MyDataSet = New DataSet
            MyConnection.Open()
            MyDataSet.Clear()
            Dim myCommand As New Global.MySql.Data.MySqlClient.MySqlCommand
            Dim myAdapter As New MySqlDataAdapter(SQLstring, MyConnection)
            myAdapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto & "%")
            myAdapter.SelectCommand.Parameters.AddWithValue("@kup", kup & "%")
            ' The single result table is named Nalogu and read back as Tables(0).
            myAdapter.Fill(MyDataSet, "Nalogu")
            MyConnection.Close()
            Dim i As Integer
            If MyDataSet.Tables(0).Rows.Count > 0 Then
                For i = 0 To MyDataSet.Tables(0).Rows.Count - 1
                    ' Every data row is inserted, so the grid row index equals the data row index
                    ' i.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = MyDataSet.Tables(0).Rows(i).Item(0) '  prodMesto
                    DG.Item(1, i).Value = MyDataSet.Tables(0).Rows(i).Item(1) ' data 
                    DG.Item(2, i).Value = MyDataSet.Tables(0).Rows(i).Item(2) ' dataDo 
                    DG.Item(3, i).Value = MyDataSet.Tables(0).Rows(i).Item(3) ' tipDok 
                    DG.Item(4, i).Value = MyDataSet.Tables(0).Rows(i).Item(4) ' brDok 
                    DG.Item(5, i).Value = MyDataSet.Tables(0).Rows(i).Item(5) ' brFakt 
                    DG.Item(6, i).Value = MyDataSet.Tables(0).Rows(i).Item(6) ' opis 
                    DG.Item(7, i).Value = MyDataSet.Tables(0).Rows(i).Item(7) ' kupuvacID 
                    DG.Item(8, i).Value = MyDataSet.Tables(0).Rows(i).Item(8) ' kupuvac
                    DG.Item(14, i).Value = MyDataSet.Tables(0).Rows(i).Item(9)
                    DG.Item(9, i).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Tables(0).Rows(i).Item(10), 0) ' Iznos so ddv
                    DG.Item(10, i).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Tables(0).Rows(i).Item(11), 0) ' Iznos Bez DDV
                    DG.Item(11, i).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Tables(0).Rows(i).Item(12), 0) ' Iznos ddv
                    ' Grid columns 12 and 13 receive the Usluga = 1 net and VAT sums, while
                    ' columns 10 and 11 hold the Usluga = 0 ones.
                    DG.Item(12, i).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Tables(0).Rows(i).Item(13), 0) ' Iznos Bez DDV
                    DG.Item(13, i).Value = Funkcionet_Perbashketa.NotNull(MyDataSet.Tables(0).Rows(i).Item(14), 0) ' Iznos ddv
                    DG.Item(15, i).Value = MyDataSet.Tables(0).Rows(i).Item(15)
                    If MyDataSet.Tables(0).Rows(i).Item(15) = 1 Then
                        DG.Item(9, i).Value = MyDataSet.Tables(0).Rows(i).Item(16)
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                Next
            End If

            DG.Focus()
        Catch ex As Exception
            ' Reports any failure with its full text; rows already inserted stay in the grid.
            MsgBox(ex.ToString)
        End Try
    End Sub


End Class
