' Builds a stock balance listing in the grid DG. A MySQL query sums incoming, outgoing and cash
' register quantities per article and sales point over a date range, and each result row is copied
' into DG with prices, values, package counts and parts of the article code. Control runs in one
' pass: clear the grid, pick the price columns from the sales point prefix, pick the SQL text by
' whether a group filter is given, bind the filters, fill a DataTable, close the connection, copy
' the rows, and finally call Mbush_Porackat_DG. The row copying depends on Par_PoTezina and on the
' settings Prg_Odluka_NabCeni, Prg_llojProgrami and Prg_Opt_Art_Paket. Option Compare Text makes
' every = and Select Case string comparison in this file case-insensitive, so "kon" also selects
' the KON layout.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls

Imports System.Drawing.Printing

Partial Public Class Mat_Zal_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DG with one row per article and sales point for the given date range and filters. Each
    ''' call clears the grid first, so the grid only ever shows the latest result. Any exception
    ''' while filling stops the loop and is shown in a message box. Rows inserted before that stay
    ''' in the grid, and Mbush_Porackat_DG still runs.
    ''' </summary>
    Sub mbush_Fillim(ByVal prodmesto As String, ByVal DataPrej As Date, ByVal DataDeri As Date, ByVal artgrup As String, ByVal art As String, ByVal tipdok As String, ByVal tipdokIn As String, ByVal komerc As String, ByVal poKOl As String)
        DG.Rows.Clear()

        ' selektimi is appended right after art.art_id in the SELECT list, which is why each
        ' choice below starts with a comma.
        Dim selektimi, TeDhenat As String
        ' SQLString is the data adapter that runs the final query; its SelectCommand carries the
        ' named parameters bound further down.
        Dim SQLString As MySqlDataAdapter
        ' The connection string comes from the DBConnStr setting; this method opens the connection
        ' itself and closes it in the Finally after Fill.
        Dim sqlc As New MySqlConnection(My.MySettings.Default.DBConnStr)
        ' dt receives the whole result before any grid row is written, so the connection is
        ' already closed when the grid loop starts.
        Dim dt As New DataTable

        ' Open runs outside any Try, so a connection failure leaves the method with the grid
        ' already cleared and without calling Mbush_Porackat_DG.
        sqlc.Open()
        Dim command As MySqlCommand
        Dim sSQL, SQLInsertString As String

        command = New MySqlCommand()

        ' sSQL holds the salesperson filter that is later bound to @komerc, not SQL text.
        sSQL = ""
        ' Nothing and "" both mean no salesperson filter and are sent as an empty parameter.
        If komerc = Nothing Or komerc = "" Then
            sSQL = ""
        Else : sSQL = komerc

        End If

        ' The three columns chosen here become result columns 9 (price shown in column 6), 10
        ' (price copied to column 15) and 11 (package quantity). The row code reads them by
        ' position, so keep their count and order. The branch depends only on the first three
        ' characters of prodmesto, which must therefore be empty or at least three characters
        ' long; a shorter value throws here, outside the Try.
        If prodmesto = "" Or prodmesto = Nothing Then
            ' No sales point filter gives the same three columns as the 663 prefix and the final
            ' fallback, and Prg_Odluka_NabCeni is not read on this path.
            selektimi = ", art.Art_Cmimi_Pakic_DDV , Art_Cmimi_Furnizues_DDV, art.Art_Paket_Sasia"
        Else : If prodmesto.Substring(0, 3) = "663" Then
                ' For 663 the setting is not read either, so even in mode 3 column 6 starts from
                ' Art_Cmimi_Pakic_DDV rather than the planned price.
                selektimi = ", art.Art_Cmimi_Pakic_DDV , Art_Cmimi_Furnizues_DDV, art.Art_Paket_Sasia"
            Else : If prodmesto.Substring(0, 3) = "660" Then
                    ' When Prg_Odluka_NabCeni is 3, the planned supplier price is used for these
                    ' prefixes. Otherwise the choice differs by prefix.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        ' In mode 3 the 660 prefix shows Art_Cmimi_Plan_Furn, otherwise
                        ' Art_Cmimi_Shumic_DDV. Either way the second column is
                        ' Art_Cmimi_Furnizues without the _DDV suffix, unlike the 663 and fallback
                        ' choice.
                        selektimi = ", art.Art_Cmimi_Plan_Furn , Art_Cmimi_Furnizues, art.Art_Paket_Sasia"
                    Else : selektimi = ", art.Art_Cmimi_Shumic_DDV, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"

                    End If
                Else : If prodmesto.Substring(0, 3) = "310" Then
                        ' The 310, 351 and 630 branches choose identical columns. Outside mode 3
                        ' the same Art_Cmimi_Furnizues column fills both result columns 9 and 10,
                        ' so for 351 and 630 in mode 0 columns 6 and 15 hold the same price; for
                        ' 310 both are then overwritten with the average price.
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            selektimi = ", art.Art_Cmimi_Plan_Furn, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"
                        Else : selektimi = ", art.Art_Cmimi_Furnizues, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"

                        End If
                    Else : If prodmesto.Substring(0, 3) = "351" Then
                            ' Same columns as the 310 branch.
                            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                selektimi = ", art.Art_Cmimi_Plan_Furn, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"
                            Else : selektimi = ", art.Art_Cmimi_Furnizues, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"

                            End If
                        Else : If prodmesto.Substring(0, 3) = "630" Then
                                ' Also identical to 310 and 351; a change made to one of these
                                ' prefixes is not picked up by the others.
                                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                    selektimi = ", art.Art_Cmimi_Plan_Furn, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"
                                Else : selektimi = ", art.Art_Cmimi_Furnizues, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"

                                End If
                            Else : If prodmesto.Substring(0, 3) = "633" Then
                                    ' For 633, mode 3 uses the planned price like the other listed
                                    ' prefixes, but any other mode falls back to the same columns
                                    ' as 663.
                                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                        selektimi = ", art.Art_Cmimi_Plan_Furn, Art_Cmimi_Furnizues, art.Art_Paket_Sasia"
                                    Else : selektimi = ", art.Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV, art.Art_Paket_Sasia"

                                    End If
                                Else : selektimi = ", art.Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV, art.Art_Paket_Sasia"
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Only this test chooses between the two SQL texts. A non-empty group matches only group
        ' IDs equal to it, so a partial ID returns nothing from groups whose ID merely contains
        ' it. In both texts the two dates are written into the SQL as yyyy-MM-dd literals, while
        ' every other filter is a named parameter.
        If artgrup = "" Or artgrup = Nothing Then

            ' Three sources are stacked with UNION ALL: incoming items, outgoing items, and cash
            ' register items. Each is summed per article and sales point within the range, and the
            ' outer query sums them again, so ZALIHA = total in minus total out. Cash register
            ' items are not filtered by salesperson. The range uses DATE() on both ends, so both
            ' whole days are included; when DataPrej equals DataDeri, exactly that one day is
            ' counted.
            SQLInsertString = " SELECT a.PRODMESTO, a.IDs,   CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), Sum(a.QTYIN) as QTYIN, Sum(a.QTYOUT)as QTYOUT, Sum(a.QTYIN) - Sum(a.QTYOUT) as ZALIHA, artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri , art.art_id  " & selektimi _
                   & " FROM   (   SELECT  Mat_ST_IN_Pr1 AS PRODMESTO, Mat_ST_IN_Sifra as IDs , SUM(Mat_ST_IN_Kol) as QTYIN , '' as QTYOUT, Mat_ST_IN_Datum as DATUM FROM mat_stavki_in where DATE(Mat_ST_IN_Datum) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(DataDeri, "yyyy-MM-dd") & "'  and Mat_St_In_Usluga = 0 and Mat_ST_IN_TipDok LIKE CONCAT(@tipdokIn, '%') AND Mat_ST_IN_Komercialist like CONCAT(@komerc, '%') GROUP BY Mat_ST_IN_Sifra , Mat_ST_IN_Pr1   " _
                   & "UNION all    SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, 0 , sum(Mat_Stavki_Out_Kolicina), Mat_Stavki_Out_Datum as DATUM FROM mat_stavki_out WHERE DATE(Mat_Stavki_Out_Datum) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(DataDeri, "yyyy-MM-dd") & "' AND Mat_Stavki_Out_Usluga = 0 AND  mat_stavki_out.Mat_Stavki_Out_TipDok like CONCAT(@tipdokOut, '%') AND Mat_Stavki_Out_Komercialist like CONCAT(@komerc, '%') GROUP BY Mat_Stavki_Out_Sifra , Mat_Stavki_Out_ProdMesto  " _
                   & " UNION all 						   SELECT Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, 0, Sum(Mat_Stavki_Out_Kasa_Kolicina), Mat_Stavki_Out_Kasa_Datum FROM mat_stavki_out_kasa  WHERE DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(DataDeri, "yyyy-MM-dd") & "'  AND Mat_Stavki_Out_Kasa_Usluga = 0 AND Mat_Stavki_Out_Kasa_TipDok like CONCAT(@tipdokOut, '%') GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto   ) AS A , art , artgrup  " _
                   & " WHERE art.Art_NrIntern=a.IDs AND art.Art_Grup_ID = artgrup.ArtGrup_ID   AND a.PRODMESTO like CONCAT(@prodmesto, '%')   AND ArtGrup_ID like CONCAT('%', @artgrup, '%')  AND art.Art_Emri like CONCAT('%', @art, '%') GROUP BY a.IDs , a.PRODMESTO  " _
                   & " ORDER BY a.ids ASC  "

        Else

            ' This branch matches the article group by equality. The other branch uses LIKE
            ' '%...%', where an empty group matches any group. The two SQL strings must otherwise
            ' stay identical, so change both together.
            SQLInsertString = " SELECT a.PRODMESTO, a.IDs,   CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), Sum(a.QTYIN) as QTYIN, Sum(a.QTYOUT)as QTYOUT, Sum(a.QTYIN) - Sum(a.QTYOUT) as ZALIHA, artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri , art.art_id  " & selektimi _
                    & " FROM   (   SELECT  Mat_ST_IN_Pr1 AS PRODMESTO, Mat_ST_IN_Sifra as IDs , SUM(Mat_ST_IN_Kol) as QTYIN , '' as QTYOUT, Mat_ST_IN_Datum as DATUM FROM mat_stavki_in where DATE(Mat_ST_IN_Datum) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(DataDeri, "yyyy-MM-dd") & "'  and Mat_St_In_Usluga = 0 and Mat_ST_IN_TipDok LIKE CONCAT(@tipdokIn, '%')  AND Mat_ST_IN_Komercialist like CONCAT(@komerc, '%') GROUP BY Mat_ST_IN_Sifra , Mat_ST_IN_Pr1   " _
                    & "UNION all    SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, 0 , sum(Mat_Stavki_Out_Kolicina), Mat_Stavki_Out_Datum as DATUM FROM mat_stavki_out WHERE DATE(Mat_Stavki_Out_Datum) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(DataDeri, "yyyy-MM-dd") & "' AND Mat_Stavki_Out_Usluga = 0 AND  mat_stavki_out.Mat_Stavki_Out_TipDok like CONCAT(@tipdokOut, '%')  AND Mat_Stavki_Out_Komercialist like CONCAT(@komerc, '%') GROUP BY Mat_Stavki_Out_Sifra , Mat_Stavki_Out_ProdMesto  " _
                    & " UNION all 						   SELECT Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, 0, Sum(Mat_Stavki_Out_Kasa_Kolicina), Mat_Stavki_Out_Kasa_Datum FROM mat_stavki_out_kasa  WHERE DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN '" & Format(DataPrej, "yyyy-MM-dd") & "' AND '" & Format(DataDeri, "yyyy-MM-dd") & "'  AND Mat_Stavki_Out_Kasa_Usluga = 0 AND Mat_Stavki_Out_Kasa_TipDok like CONCAT(@tipdokOut, '%') GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto   ) AS A , art , artgrup  " _
                    & " WHERE art.Art_NrIntern=a.IDs AND art.Art_Grup_ID = artgrup.ArtGrup_ID   AND a.PRODMESTO like CONCAT(@prodmesto, '%')   AND ArtGrup_ID  = @artgrup  AND art.Art_Emri like CONCAT('%', @art, '%') GROUP BY a.IDs , a.PRODMESTO  " _
                    & " ORDER BY a.ids ASC  "

        End If

        ' In the derived table the incoming subquery emits '' as QTYOUT and the two outgoing
        ' subqueries emit 0 as QTYIN; MySQL's SUM reads '' as 0, so each outer row adds up to its
        ' total in and total out. The join to art and artgrup is an inner join, so movements whose
        ' article code has no art row, or whose group has no artgrup row, do not appear at all.
        dt.Clear()

        ' Because the connection is already open when Fill runs, the adapter leaves it open, which
        ' is why the Finally below closes it explicitly.
        SQLString = New MySqlDataAdapter(SQLInsertString, sqlc)
        ' Every filter becomes a LIKE pattern built from its parameter, and Nothing is sent as "".
        ' An empty filter therefore turns into '%' and matches every non-NULL value. Rows whose
        ' filtered column is NULL never match.
        SQLString.SelectCommand.Parameters.AddWithValue("@prodmesto", If(prodmesto, ""))
        ' Sales point, both document types and salesperson are matched as prefixes ('value%'),
        ' while the article name, and the group in the LIKE branch, match anywhere ('%value%').
        ' For example, the prefix 31 matches sales points 310 and 3105. A % or _ inside a filter
        ' value acts as a wildcard.
        SQLString.SelectCommand.Parameters.AddWithValue("@artgrup", If(artgrup, ""))
        SQLString.SelectCommand.Parameters.AddWithValue("@art", If(art, ""))
        ' The argument tipdok feeds @tipdokOut, which filters both the outgoing and the cash
        ' register subqueries; tipdokIn filters only incoming items.
        SQLString.SelectCommand.Parameters.AddWithValue("@tipdokOut", If(tipdok, ""))
        SQLString.SelectCommand.Parameters.AddWithValue("@tipdokIn", If(tipdokIn, ""))
        ' @komerc is referenced in the incoming and outgoing subqueries; one named parameter
        ' supplies both.
        SQLString.SelectCommand.Parameters.AddWithValue("@komerc", If(sSQL, ""))
        ' Fill has no Catch: a query error closes the connection in the Finally and then leaves
        ' the method, so the grid stays empty and Mbush_Porackat_DG is not called.
        Try
        SQLString.Fill(dt)
        Finally
        sqlc.Close()
        End Try

        Dim I As Integer
        ' J is the next grid row index in weight mode and K in the normal mode. The grid was
        ' cleared at the start, so each equals the number of rows inserted so far and Insert at
        ' that index appends.
        Dim J As Integer = 0
        Dim K As Integer = 0
        Dim TeDhenaKartela As String
        ' Tezina holds the weight kthe_Tezina returns for the current row's article ID.
        Dim Tezina As Double
        ' Kofiçenti_tezinor holds the ratio of ZALIHA to package quantity for the current row; it
        ' is always assigned before it is tested.
        Dim Kofiçenti_tezinor As Double = 0

        Try

            ' An empty result skips the loop and the column sizing, and the grid stays cleared.
            If dt.Rows.Count > 0 Then
                ' Result columns by position: 0 sales point, 1 article ID, 2 name, 3 QTYIN, 4
                ' QTYOUT, 5 ZALIHA, 6 group ID, 7 group name, 8 art_id, then the three selektimi
                ' columns. The name is CONCAT of article name, a space and IFNULL(model, ''), so a
                ' NULL model leaves a trailing space instead of making the whole name NULL.
                For I = 0 To dt.Rows.Count - 1


                    ' Weight mode ignores poKOl and the row colouring, and it skips articles whose
                    ' weight is 0. It fills only columns 0 to 9. It uses its own counter J, so
                    ' rows are appended in query order.
                    If Par_PoTezina = 1 Then

                        ' kthe_Tezina is called once per result row, so an article present at
                        ' three sales points is looked up three times.
                        Tezina = kthe_Tezina(dt.Rows(I).Item(1))
                        If Tezina <> 0 Then
                            DG.Rows.Insert(J)
                            DG.Item(0, J).Value = dt.Rows(I).Item(0)
                            ' Article ID and name are copied unscaled; only the quantities in
                            ' columns 3 to 5 are multiplied.
                            DG.Item(1, J).Value = dt.Rows(I).Item(1)
                            DG.Item(2, J).Value = dt.Rows(I).Item(2)
                            ' Quantities are scaled by the article's weight. For example, QTYIN 4
                            ' with weight 0.5 shows 2.
                            DG.Item(3, J).Value = dt.Rows(I).Item(3) * Tezina
                            DG.Item(4, J).Value = dt.Rows(I).Item(4) * Tezina
                            DG.Item(5, J).Value = dt.Rows(I).Item(5) * Tezina


                            ' The grid puts the group ID and name in columns 8 and 9, after the
                            ' price and value columns 6 and 7, while the result has them at 6 and
                            ' 7. Every branch below uses the same mapping.
                            DG.Item(8, J).Value = dt.Rows(I).Item(6)
                            DG.Item(9, J).Value = dt.Rows(I).Item(7)

                            ' Column 6 takes the first selektimi price as it is; weight mode never
                            ' applies the 310 average price.
                            DG.Item(6, J).Value = dt.Rows(I).Item(9)
                            ' Column 7 uses the unscaled ZALIHA, not the weighted value in column
                            ' 5.
                            DG.Item(7, J).Value = dt.Rows(I).Item(9) * dt.Rows(I).Item(5)


                            ' J moves only when a row was inserted, so skipped zero-weight
                            ' articles leave no empty grid rows.
                            J = J + 1
                        End If

                    Else

                        ' "2" shows all rows, "0" only zero balances, "-1" only negative and "1"
                        ' only positive. Any other value leaves the grid empty. The four branches
                        ' are copies that differ only in that test, so a change to one must be
                        ' repeated in the others.
                        Select Case poKOl

                            Case "2"
                                ' The row is inserted before its cells are set, so DG.Item(c, K)
                                ' always addresses the new row.
                                DG.Rows.Insert(K)
                                DG.Item(0, K).Value = dt.Rows(I).Item(0)
                                DG.Item(1, K).Value = dt.Rows(I).Item(1)
                                DG.Item(2, K).Value = dt.Rows(I).Item(2)
                                DG.Item(3, K).Value = dt.Rows(I).Item(3)
                                DG.Item(4, K).Value = dt.Rows(I).Item(4)

                                ' Negative balances are shaded MistyRose and zero balances Beige.
                                ' Under the "0", "-1" and "1" filters the colour follows from the
                                ' filter itself.
                                If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) < 0 Then
                                    DG.Rows(K).DefaultCellStyle.BackColor = Color.MistyRose
                                Else
                                    If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) = 0 Then DG.Rows(K).DefaultCellStyle.BackColor = Color.Beige
                                End If

                                ' Column 5 shows ZALIHA as returned. The colour above is set on
                                ' the row's default style, so it also covers the cells filled
                                ' after it.
                                DG.Item(5, K).Value = dt.Rows(I).Item(5)

                                DG.Item(8, K).Value = dt.Rows(I).Item(6)
                                DG.Item(9, K).Value = dt.Rows(I).Item(7)

                                DG.Item(6, K).Value = dt.Rows(I).Item(9)
                                ' This value is computed again below, after column 6 may have been
                                ' replaced by the average price.
                                DG.Item(7, K).Value = dt.Rows(I).Item(9) * dt.Rows(I).Item(5)

                                ' For KON and KONX, art_id is cut at fixed positions 3-7, 9-10 and
                                ' 11-12, so it must be at least 13 characters long. A shorter
                                ' value throws and ends the whole fill.
                                If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                                    ' Any program type other than KON, KONX or BUTIK leaves
                                    ' columns 10 to 14 empty, and only BUTIK fills column 14. Here
                                    ' column 10 is characters 3 to 7 of art_id.
                                    DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(3, 5)
                                    ' The two characters at positions 9 and 10 go through
                                    ' Kthe_Kond_Ngjyren; position 8 is not read in this layout.
                                    DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(9, 2))
                                    ' Column 12 takes positions 11 and 12 as raw text, while the
                                    ' BUTIK layout passes its size part through
                                    ' Butik_Kthe_Madhesin_Shkronja.
                                    DG.Item(12, K).Value = (NotNull(dt.Rows(I).Item(8), "").ToString.Substring(11, 2))
                                    ' Column 13 keeps the whole art_id in both layouts.
                                    DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                                    ' For BUTIK, art_id is cut at positions 0-4, 6-7, 8-10 and
                                    ' 11-12, so it also needs at least 13 characters.
                                    DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(0, 5)
                                    ' In the BUTIK layout the colour code sits at positions 6 and
                                    ' 7 instead of 9 and 10, and position 5 is skipped.
                                    DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(6, 2))
                                    ' Three characters, positions 8 to 10, are passed to
                                    ' Butik_Kthe_Madhesin_Shkronja for column 12.
                                    DG.Item(12, K).Value = (Butik_Kthe_Madhesin_Shkronja(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(8, 3)))
                                    DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                    ' Column 14 gets Kthe_Kond_Grupen of positions 11 and 12, the
                                    ' same positions the KON layout shows raw in column 12.
                                    DG.Item(14, K).Value = Kthe_Kond_Grupen(NotNull(dt.Rows(I).Item(8), 0).ToString.Substring(11, 2))
                                End If

                                ' Column 15 is set only when Prg_Odluka_NabCeni is 0. For a sales
                                ' point starting with "310", it holds the average purchase price
                                ' for the article in the year of DataPrej. That price, rounded to
                                ' 4 decimals, also replaces the price in column 6.
                                If My.Settings.Prg_Odluka_NabCeni = 0 Then
                                    ' This tests the filter, not each row's sales point: with no
                                    ' filter, rows from 310 points still take result column 10,
                                    ' not the average price.
                                    If prodmesto = "" Or prodmesto = Nothing Then
                                        ' With no filter, selektimi took the fallback columns, so
                                        ' this is Art_Cmimi_Furnizues_DDV.
                                        DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                    Else
                                        ' The filter only has to start with 310.
                                        ' Prosecna_Nabavna_Cena receives the article ID from grid
                                        ' column 1, the filter string itself rather than the row's
                                        ' sales point, and only the start year of the range.
                                        If prodmesto.Substring(0, 3) = "310" Then
                                            DG.Item(15, K).Value = Prosecna_Nabavna_Cena(DG.Item(1, K).Value, prodmesto, DataPrej.Year)
                                            ' Column 15 keeps the unrounded average and column 6
                                            ' the rounded one, so columns 16 and 7 can differ: an
                                            ' average of 1.23456 with ZALIHA 100 gives 123.456 in
                                            ' column 16 and 123.46 in column 7.
                                            DG.Item(6, K).Value = NUmDec2(DG.Item(15, K).Value, 4)
                                        Else
                                            ' Because this runs only in mode 0, result column 10
                                            ' here is Art_Cmimi_Furnizues_DDV for 663, 633 and
                                            ' unlisted prefixes, and Art_Cmimi_Furnizues for 660,
                                            ' 351 and 630.
                                            DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                        End If
                                    End If
                                End If

                                ' Columns 16 and 7 are price × ZALIHA. For example, price 2.5 and
                                ' balance 10 gives 25. Column 7 is computed again here so that it
                                ' picks up a column 6 replaced above.
                                DG.Item(16, K).Value = DG.Item(15, K).Value * dt.Rows(I).Item(5)
                                DG.Item(7, K).Value = DG.Item(6, K).Value * dt.Rows(I).Item(5)

                                ' Any value other than 1 writes 0 to column 17 without dividing.
                                If My.Settings.Prg_Opt_Art_Paket = 1 Then
                                    Try
                                        ' The package count is ZALIHA / package quantity, rounded
                                        ' to 2 decimals: a balance of 25 with package quantity 10
                                        ' shows 2.5. A package quantity of 0 gives Infinity, or
                                        ' NaN when the balance is also 0, and both show as 0. If
                                        ' the division throws instead, the message is shown,
                                        ' column 17 stays unset, and the row is still completed.
                                        Kofiçenti_tezinor = dt.Rows(I).Item(5) / dt.Rows(I).Item(11)
                                        If Double.IsInfinity(Kofiçenti_tezinor) Then
                                            DG.Item(17, K).Value = 0
                                        Else
                                            If Double.IsNaN(Kofiçenti_tezinor) Then
                                                DG.Item(17, K).Value = 0
                                            Else
                                                ' The quotient is computed again for display; it has
                                                ' the same value already tested in
                                                ' Kofiçenti_tezinor.
                                                DG.Item(17, K).Value = NUmDec2(dt.Rows(I).Item(5) / dt.Rows(I).Item(11), 2)
                                            End If
                                        End If
                                    Catch ex As Exception
                                        ' Shown once for each row whose division throws; the loop
                                        ' then goes on with the next row.
                                        MsgBox(ex.ToString)
                                    End Try
                                Else
                                    DG.Item(17, K).Value = 0
                                End If

                                ' Columns 18 and 19 value the incoming and outgoing quantities at
                                ' the column 6 price. For example, QTYIN 10 at price 2.5 gives 25.
                                ' They are filled only in mode 3 and are 0 otherwise.
                                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                    ' The average-price replacement runs only in mode 0, so in
                                    ' mode 3 column 6 still holds the selektimi price, which is
                                    ' Art_Cmimi_Plan_Furn for the 660, 310, 351, 630 and 633
                                    ' prefixes.
                                    DG.Item(18, K).Value = DG.Item(3, K).Value * DG.Item(6, K).Value
                                    DG.Item(19, K).Value = DG.Item(4, K).Value * DG.Item(6, K).Value
                                Else : DG.Item(18, K).Value = 0
                                    DG.Item(19, K).Value = 0
                                End If

                                ' K counts inserted rows, so each row is appended after the
                                ' previous one and the ORDER BY on article ID is kept.
                                K = K + 1

                            Case "0"
                                ' Rows that fail the test are skipped without moving K, so the
                                ' kept rows stay contiguous from index 0.
                                If dt.Rows(I).Item(5) = 0 Then
                                    DG.Rows.Insert(K)
                                    DG.Item(0, K).Value = dt.Rows(I).Item(0)
                                    DG.Item(1, K).Value = dt.Rows(I).Item(1)
                                    DG.Item(2, K).Value = dt.Rows(I).Item(2)
                                    DG.Item(3, K).Value = dt.Rows(I).Item(3)
                                    DG.Item(4, K).Value = dt.Rows(I).Item(4)

                                    If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) < 0 Then
                                        DG.Rows(K).DefaultCellStyle.BackColor = Color.MistyRose
                                    Else
                                        If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) = 0 Then DG.Rows(K).DefaultCellStyle.BackColor = Color.Beige
                                    End If

                                    DG.Item(5, K).Value = dt.Rows(I).Item(5)

                                    DG.Item(8, K).Value = dt.Rows(I).Item(6)
                                    DG.Item(9, K).Value = dt.Rows(I).Item(7)

                                    DG.Item(6, K).Value = dt.Rows(I).Item(9)
                                    DG.Item(7, K).Value = dt.Rows(I).Item(9) * dt.Rows(I).Item(5)

                                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                                        DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(3, 5)
                                        DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(9, 2))
                                        DG.Item(12, K).Value = (NotNull(dt.Rows(I).Item(8), "").ToString.Substring(11, 2))
                                        DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                    ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                                        DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(0, 5)
                                        DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(6, 2))
                                        DG.Item(12, K).Value = (Butik_Kthe_Madhesin_Shkronja(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(8, 3)))
                                        DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                        DG.Item(14, K).Value = Kthe_Kond_Grupen(NotNull(dt.Rows(I).Item(8), 0).ToString.Substring(11, 2))
                                    End If

                                    If My.Settings.Prg_Odluka_NabCeni = 0 Then
                                        If prodmesto = "" Or prodmesto = Nothing Then
                                            DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                        Else
                                            If prodmesto.Substring(0, 3) = "310" Then
                                                ' Inside this filter Prosecna_Nabavna_Cena runs only
                                                ' for rows with a zero balance, because the call
                                                ' sits inside the balance test.
                                                DG.Item(15, K).Value = Prosecna_Nabavna_Cena(DG.Item(1, K).Value, prodmesto, DataPrej.Year)
                                                DG.Item(6, K).Value = NUmDec2(DG.Item(15, K).Value, 4)
                                            Else
                                                DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                            End If
                                        End If
                                    End If

                                    DG.Item(16, K).Value = DG.Item(15, K).Value * dt.Rows(I).Item(5)
                                    DG.Item(7, K).Value = DG.Item(6, K).Value * dt.Rows(I).Item(5)

                                    If My.Settings.Prg_Opt_Art_Paket = 1 Then
                                        Try
                                            Kofiçenti_tezinor = dt.Rows(I).Item(5) / dt.Rows(I).Item(11)
                                            If Double.IsInfinity(Kofiçenti_tezinor) Then
                                                DG.Item(17, K).Value = 0
                                            Else
                                                If Double.IsNaN(Kofiçenti_tezinor) Then
                                                    DG.Item(17, K).Value = 0
                                                Else
                                                    DG.Item(17, K).Value = NUmDec2(dt.Rows(I).Item(5) / dt.Rows(I).Item(11), 2)
                                                End If
                                            End If
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                        End Try
                                    Else
                                        DG.Item(17, K).Value = 0
                                    End If

                                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                        DG.Item(18, K).Value = DG.Item(3, K).Value * DG.Item(6, K).Value
                                        DG.Item(19, K).Value = DG.Item(4, K).Value * DG.Item(6, K).Value
                                    Else : DG.Item(18, K).Value = 0
                                        DG.Item(19, K).Value = 0
                                    End If

                                    K = K + 1
                                End If
                            Case "-1"
                                ' Strictly negative, so a balance of exactly 0 appears only under
                                ' "0" or "2".
                                If dt.Rows(I).Item(5) < 0 Then
                                    DG.Rows.Insert(K)
                                    DG.Item(0, K).Value = dt.Rows(I).Item(0)
                                    DG.Item(1, K).Value = dt.Rows(I).Item(1)
                                    DG.Item(2, K).Value = dt.Rows(I).Item(2)
                                    DG.Item(3, K).Value = dt.Rows(I).Item(3)
                                    DG.Item(4, K).Value = dt.Rows(I).Item(4)

                                    If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) < 0 Then
                                        DG.Rows(K).DefaultCellStyle.BackColor = Color.MistyRose
                                    Else
                                        If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) = 0 Then DG.Rows(K).DefaultCellStyle.BackColor = Color.Beige
                                    End If

                                    DG.Item(5, K).Value = dt.Rows(I).Item(5)

                                    DG.Item(8, K).Value = dt.Rows(I).Item(6)
                                    DG.Item(9, K).Value = dt.Rows(I).Item(7)

                                    DG.Item(6, K).Value = dt.Rows(I).Item(9)
                                    DG.Item(7, K).Value = dt.Rows(I).Item(9) * dt.Rows(I).Item(5)

                                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                                        DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(3, 5)
                                        DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(9, 2))
                                        DG.Item(12, K).Value = (NotNull(dt.Rows(I).Item(8), "").ToString.Substring(11, 2))
                                        DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                    ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                                        DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(0, 5)
                                        DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(6, 2))
                                        DG.Item(12, K).Value = (Butik_Kthe_Madhesin_Shkronja(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(8, 3)))
                                        DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                        DG.Item(14, K).Value = Kthe_Kond_Grupen(NotNull(dt.Rows(I).Item(8), 0).ToString.Substring(11, 2))
                                    End If

                                    If My.Settings.Prg_Odluka_NabCeni = 0 Then
                                        If prodmesto = "" Or prodmesto = Nothing Then
                                            DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                        Else
                                            If prodmesto.Substring(0, 3) = "310" Then
                                                DG.Item(15, K).Value = Prosecna_Nabavna_Cena(DG.Item(1, K).Value, prodmesto, DataPrej.Year)
                                                DG.Item(6, K).Value = NUmDec2(DG.Item(15, K).Value, 4)
                                            Else
                                                DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                            End If
                                        End If
                                    End If

                                    DG.Item(16, K).Value = DG.Item(15, K).Value * dt.Rows(I).Item(5)
                                    DG.Item(7, K).Value = DG.Item(6, K).Value * dt.Rows(I).Item(5)

                                    If My.Settings.Prg_Opt_Art_Paket = 1 Then
                                        Try
                                            Kofiçenti_tezinor = dt.Rows(I).Item(5) / dt.Rows(I).Item(11)
                                            If Double.IsInfinity(Kofiçenti_tezinor) Then
                                                DG.Item(17, K).Value = 0
                                            Else
                                                If Double.IsNaN(Kofiçenti_tezinor) Then
                                                    DG.Item(17, K).Value = 0
                                                Else
                                                    DG.Item(17, K).Value = NUmDec2(dt.Rows(I).Item(5) / dt.Rows(I).Item(11), 2)
                                                End If
                                            End If
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                        End Try
                                    Else
                                        DG.Item(17, K).Value = 0
                                    End If

                                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                        DG.Item(18, K).Value = DG.Item(3, K).Value * DG.Item(6, K).Value
                                        DG.Item(19, K).Value = DG.Item(4, K).Value * DG.Item(6, K).Value
                                    Else : DG.Item(18, K).Value = 0
                                        DG.Item(19, K).Value = 0
                                    End If

                                    K = K + 1
                                End If

                            Case "1"
                                ' Strictly positive, so rows kept here get no background colour
                                ' from the two tests below.
                                If dt.Rows(I).Item(5) > 0 Then
                                    DG.Rows.Insert(K)
                                    DG.Item(0, K).Value = dt.Rows(I).Item(0)
                                    DG.Item(1, K).Value = dt.Rows(I).Item(1)
                                    DG.Item(2, K).Value = dt.Rows(I).Item(2)
                                    DG.Item(3, K).Value = dt.Rows(I).Item(3)
                                    DG.Item(4, K).Value = dt.Rows(I).Item(4)

                                    If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) < 0 Then
                                        DG.Rows(K).DefaultCellStyle.BackColor = Color.MistyRose
                                    Else
                                        If IsNumeric(dt.Rows(I).Item(5)) And dt.Rows(I).Item(5) = 0 Then DG.Rows(K).DefaultCellStyle.BackColor = Color.Beige
                                    End If

                                    DG.Item(5, K).Value = dt.Rows(I).Item(5)

                                    DG.Item(8, K).Value = dt.Rows(I).Item(6)
                                    DG.Item(9, K).Value = dt.Rows(I).Item(7)

                                    DG.Item(6, K).Value = dt.Rows(I).Item(9)
                                    DG.Item(7, K).Value = dt.Rows(I).Item(9) * dt.Rows(I).Item(5)

                                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                                        DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(3, 5)
                                        DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(9, 2))
                                        DG.Item(12, K).Value = (NotNull(dt.Rows(I).Item(8), "").ToString.Substring(11, 2))
                                        DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                    ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                                        DG.Item(10, K).Value = NotNull(dt.Rows(I).Item(8), "").ToString.Substring(0, 5)
                                        DG.Item(11, K).Value = Kthe_Kond_Ngjyren(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(6, 2))
                                        DG.Item(12, K).Value = (Butik_Kthe_Madhesin_Shkronja(NotNull(dt.Rows(I).Item(8), "").ToString.Substring(8, 3)))
                                        DG.Item(13, K).Value = NotNull(dt.Rows(I).Item(8), "")
                                        DG.Item(14, K).Value = Kthe_Kond_Grupen(NotNull(dt.Rows(I).Item(8), 0).ToString.Substring(11, 2))
                                    End If

                                    If My.Settings.Prg_Odluka_NabCeni = 0 Then
                                        If prodmesto = "" Or prodmesto = Nothing Then
                                            DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                        Else
                                            If prodmesto.Substring(0, 3) = "310" Then
                                                DG.Item(15, K).Value = Prosecna_Nabavna_Cena(DG.Item(1, K).Value, prodmesto, DataPrej.Year)
                                                DG.Item(6, K).Value = NUmDec2(DG.Item(15, K).Value, 4)
                                            Else
                                                DG.Item(15, K).Value = dt.Rows(I).Item(10)
                                            End If
                                        End If
                                    End If

                                    DG.Item(16, K).Value = DG.Item(15, K).Value * dt.Rows(I).Item(5)
                                    DG.Item(7, K).Value = DG.Item(6, K).Value * dt.Rows(I).Item(5)

                                    If My.Settings.Prg_Opt_Art_Paket = 1 Then
                                        Try
                                            Kofiçenti_tezinor = dt.Rows(I).Item(5) / dt.Rows(I).Item(11)
                                            If Double.IsInfinity(Kofiçenti_tezinor) Then
                                                DG.Item(17, K).Value = 0
                                            Else
                                                If Double.IsNaN(Kofiçenti_tezinor) Then
                                                    DG.Item(17, K).Value = 0
                                                Else
                                                    DG.Item(17, K).Value = NUmDec2(dt.Rows(I).Item(5) / dt.Rows(I).Item(11), 2)
                                                End If
                                            End If
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                        End Try
                                    Else
                                        DG.Item(17, K).Value = 0
                                    End If

                                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                        DG.Item(18, K).Value = DG.Item(3, K).Value * DG.Item(6, K).Value
                                        DG.Item(19, K).Value = DG.Item(4, K).Value * DG.Item(6, K).Value
                                    Else : DG.Item(18, K).Value = 0
                                        DG.Item(19, K).Value = 0
                                    End If

                                    ' As in the other filters, K advances only for kept rows.
                                    K = K + 1
                                End If

                        End Select

                    End If

                Next

                ' The name column takes the remaining width once the rows are in.
                DG.Columns(2).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill

            End If
        Catch ex As Exception

            ' ex.ToString includes the stack trace. The message box is modal, so Mbush_Porackat_DG
            ' runs only after it is closed.
            MsgBox(ex.ToString)

        End Try

        ' Runs after every fill, including an empty result or a fill stopped by an error.
        Mbush_Porackat_DG()


    End Sub

End Class
