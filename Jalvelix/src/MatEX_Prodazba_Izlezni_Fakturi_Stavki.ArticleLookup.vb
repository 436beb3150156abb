' Fills the current line of the invoice-item grid DG from one article read from MySQL, choosing
' which stored prices become the line's selling, cost and base prices. A parameterised query by
' internal code or Art_ID loads a DataTable, the connection is closed, and everything after that
' reads only row 0 of the table. DDVMK chooses between separate net and gross prices and a
' VAT-inclusive price in both columns. A three-digit account prefix, taken from the header
' account, the row's column 33 or the form mode, picks retail, wholesale, planned or supplier
' prices, and the article's Art_TipCena picks the cost source. The method reads form state (DG's
' current row, txt_PR1_konto, cmb_DataOD, Par_MultiOE, Par_VetUsluga, Par_llojForme,
' Fak_Kupuvac_Rabat) and My.Settings flags, so DG must have a current row when it is called;
' columns 4, 6, 7, 15, 17, 19, 31 and 36 written here are the ones Matematika_DDVMK_4 and
' Matematika_DDVMK_5 later read to recompute the line.
Option Compare Text
Imports System.Data.SqlClient
Imports Infragistics.Win
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the current row of DG from one article. With _SB = "S" the key is matched against
    ''' Art_NrIntern; any other value matches Art_ID. Option Compare Text makes string comparisons
    ''' ignore case, so "s" also selects the internal-code lookup. The same applies to Art_TipCena
    ''' and Par_llojForme below.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String, ByVal _SB As String)
        ' A new connection is made on every call and closed in the Finally below. Nothing outside
        ' this method holds it, so each lookup opens its own connection from
        ' My.Settings.DBConnStr.
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        ' The adapter is only created inside the Try, after Open has succeeded, so a failed Open
        ' leaves it unassigned and nothing below runs.
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
        ' The table starts empty, and Fill adds both the result columns and the rows. Rows.Count
        ' afterwards is the number of matches, which drives every branch below: zero means not
        ' found, and any higher count uses only the first row.
        Dim dt As New DataTable
        conn.ConnectionString = My.Settings.DBConnStr
        ' sqlQuery receives one of two texts that differ only in the WHERE column, so both
        ' branches below can read the result by the same positions.
        Dim sqlQuery As String
        ' Both queries return the same columns in the same order, which dt.Rows(0)(n) below
        ' depends on: 0 Art_ID, 1 Art_NrIntern, 2 name plus model, 3 Art_Tatim_ID, 4 Art_Njesia,
        ' 5/6 Art_Cmimi_Pakic and its _DDV price, 7/8 Art_Cmimi_Furnizues and its _DDV price, 9
        ' Art_MK, 10 Art_Sherbim, 11 Tatim_Perqin, 12/13 Art_Cmimi_Shumic and its _DDV price, 14
        ' Art_Paket_Sasia, 15 Art_Cmim_Plan_Furn, 16 Art_Cmim_Shites_Gar, 17 Art_TipCena.
        If _SB = "S" Then
            ' IFNULL keeps the name when the model is NULL, because MySQL CONCAT returns NULL if
            ' any part is NULL. The join to llojtatimesh means an article whose Art_Tatim_ID has
            ' no tax row is reported as not found.
            sqlQuery = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmim_Shites_Gar, Art_TipCena " & _
                "" & _
                       "FROM 	art, 	llojtatimesh  " & _
                       " WHERE 	art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        Else
            ' The column list must stay in step with the internal-code query; only the WHERE key
            ' differs.
            sqlQuery = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
            " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmim_Shites_Gar, Art_TipCena " & _
                       "FROM 	art, 	llojtatimesh  " & _
                       " WHERE 	art.Art_ID = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        End If
        ' Open sits outside the Try, so if it throws, the exception goes straight to the caller,
        ' Close is not reached, and the grid row stays untouched.
        conn.Open()
        Try
        ' The adapter is built on the connection that is already open, so it does not open or
        ' close the connection itself.
        da = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlQuery, conn)
        ' The key is bound as a parameter in both queries, and it is passed as a string even when
        ' it is compared with Art_ID.
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        ' Because the connection was open before Fill, Fill leaves it open afterwards. The Finally
        ' below closes it, and it does so also when Fill throws.
        da.Fill(dt)
        Finally
        ' Everything below reads only the DataTable, and only its first row. If several articles
        ' share an internal code, the query has no ORDER BY, so which one is used is not fixed.
        conn.Close()
        End Try

        ' When DDVMK is True, prices without and with VAT go into separate columns. Otherwise the
        ' VAT-inclusive price fills both.
        If DDVMK = True Then
            ' Zero rows is the only failure this branch handles. A match never removes the row or
            ' moves focus; it only overwrites cells of the current row.
            If dt.Rows.Count = 0 Then
                ' msg holds the body text and msg1 the caption passed to MsgBox below.
                Dim msg As String = ""
                ' Both strings start empty, and every path of the language test assigns them, so
                ' MsgBox never receives an empty text.
                Dim msg1 As String = ""
                ' The message language follows _gjuha. Any value other than mk, sq or tr falls
                ' back to Macedonian.
                If Funkcionet_Perbashketa._gjuha = "mk" Then
                    msg = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                    msg1 = "ВНИМАНИЕ !!!"

                ElseIf Funkcionet_Perbashketa._gjuha = "sq" Then
                    msg = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                    msg1 = "KUJDES !!!"

                ElseIf Funkcionet_Perbashketa._gjuha = "tr" Then
                    msg = "Şifre girilen ile hiçbir Öğe, kontrol ediniz"
                    msg1 = "DIKKAT !!!"
                Else
                    msg = "Непостои Артикал со внесена Шифра, ве молиме проверет"
                    msg1 = "ВНИМАНИЕ !!!"
                End If
                ' MsgBox is modal, so the row is removed only after the user closes the message.
                ' Until then the typed code is still visible in the grid.
                MsgBox(msg, MsgBoxStyle.Critical, msg1)
                ' Removing the row and putting the cursor in column 1 of the new row lets the user
                ' type another code. DG.CurrentRow must be a committed row, because a DataGridView
                ' will not remove its new-row placeholder.
                DG.Rows.Remove(DG.CurrentRow)
                ' The DataGridView indexer takes (column, row), so this puts the cursor in the
                ' code cell of the new-row line at the bottom of the grid.
                DG.CurrentCell = DG(1, DG.NewRowIndex)
            Else
                ' llojProf is assigned on every path of the If that follows, so the later prefix
                ' tests never read it unset.
                Dim llojProf As String
                ' llojProf is the three-digit account prefix that selects the price set. In
                ' single-unit mode, monthly forms and service-only invoices always count as 740.
                ' Otherwise the prefix is taken from the header account txt_PR1_konto, which needs
                ' at least three characters or Substring throws.
                If Par_MultiOE = 0 Then
                    ' Either condition alone gives 740, so a service-only invoice ignores the
                    ' header account even on a form that is not monthly.
                    If Par_llojForme = "Mesecno" Or Par_VetUsluga = 1 Then
                        ' Prefix 740 is the only value for which the retail branch below zeroes
                        ' the cost columns 17 and 18.
                        llojProf = "740"
                    Else
                        ' For example, a header account of 660200 gives 660 and routes the article
                        ' to the wholesale branch, while 310500 gives 310 and the
                        ' planned-or-supplier branch.
                        llojProf = txt_PR1_konto.Text.Substring(0, 3)
                    End If
                Else
                    ' With Par_MultiOE set, each row carries its own account in column 33. An
                    ' empty cell counts as 663, and a filled one must have at least three
                    ' characters.
                    If Funkcionet_Perbashketa.NotNull(DG.Item(33, DG.CurrentRow.Index).Value, "") = "" Then
                        ' Unlike 740, prefix 663 keeps the retail prices but takes the cost from
                        ' Art_TipCena, so an empty row account still gets a cost price.
                        llojProf = "663"
                    Else
                        ' ToString lets a numeric cell value work as well as text. For example,
                        ' 740150 in column 33 gives 740, and 633010 gives 633.
                        llojProf = DG.Item(33, DG.CurrentRow.Index).Value.ToString.Substring(0, 3)
                    End If
                End If

                ' ID is the grid row index, not an article key. Every branch of the prefix chain
                ' sets it from DG.CurrentRow.Index before writing, and the stock and package code
                ' after the chain reuses it.
                Dim ID As Integer
                ' Prefixes 663 and 740 use the retail prices. Columns 5, 9 and 11 get the price
                ' without VAT, columns 6, 10 and 12 the price with VAT, and column 13 the VAT per
                ' unit, e.g. 118 - 100 = 18. Quantity starts at 1, and column 7 takes the customer
                ' discount Fak_Kupuvac_Rabat.
                If llojProf = "663" Or llojProf = "740" Then
                    ' All writes below address the row through this saved index instead of reading
                    ' CurrentRow again.
                    ID = DG.CurrentRow.Index
                    ' Column 1 is overwritten with Art_NrIntern even when the lookup was by
                    ' Art_ID, so the code cell ends up showing the internal code.
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    ' When Art_Model is NULL the name still carries the separating space, e.g.
                    ' CONCAT of "Bolt", " " and "" gives "Bolt ".
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    ' Column 3 gets Art_Njesia, result index 4. Index 3, Art_Tatim_ID, is read by
                    ' the query but is not copied to any column.
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    ' With quantity 1, the amount columns 11 and 12 equal the unit prices written
                    ' below, so the line total is correct before any recalculation.
                    DG.Item(4, ID).Value = 1
                    ' Column 5 is the retail price without VAT, Art_Cmimi_Pakic.
                    DG.Item(5, ID).Value = dt.Rows(0)(5)
                    DG.Item(6, ID).Value = dt.Rows(0)(6)
                    ' Only the percent is stored. Column 8, the discount amount, starts at 0, and
                    ' columns 9 and 10 are not reduced here: with a discount of 10 and a price of
                    ' 100, column 9 still shows 100 when this method returns.
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    ' The selling prices in 9 and 10 start equal to the list prices in 5 and 6
                    ' because no discount has been applied yet.
                    DG.Item(9, ID).Value = dt.Rows(0)(5)
                    DG.Item(10, ID).Value = dt.Rows(0)(6)
                    ' Amounts equal unit prices because column 4 was just set to 1.
                    DG.Item(11, ID).Value = dt.Rows(0)(5)
                    DG.Item(12, ID).Value = dt.Rows(0)(6)
                    DG.Item(13, ID).Value = dt.Rows(0)(6) - dt.Rows(0)(5)
                    ' Column 14, like column 19 below, holds Art_Sherbim, forced to 1 on
                    ' service-only invoices.
                    If Par_VetUsluga = 1 Then
                        ' Forcing the flag to 1 for service-only invoices makes Matematika_DDVMK_4
                        ' and Matematika_DDVMK_5 treat the line as a service and skip the
                        ' below-cost colouring.
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    ' Column 15 holds the VAT percent only when Firma_EdbMK = 1, and 0 otherwise.
                    ' With 0, the PROS gross cost below equals the net cost.
                    If My.Settings.Firma_EdbMK = 1 Then
                        ' Tatim_Perqin, result index 11, comes from the joined llojtatimesh row.
                        ' It is the rate that Matematika_DDVMK_4 reads from column 15 unless the
                        ' Clen 32 box is checked.
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    If dt.Rows(0)(10) = 1 Then
                        DG.Item(16, ID).Value = True
                    Else
                        DG.Item(16, ID).Value = False
                    End If
                    ' Column 16 ends up holding Art_ID, result index 0, in every branch. It is the
                    ' only column that receives that value.
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    ' Cost price columns 17/18 are 0 for prefix 740. Otherwise they follow the
                    ' article's Art_TipCena, and the method name is stored in column 37 (empty
                    ' when NULL).
                    If llojProf = "740" Then
                        ' For prefix 740 the cost is 0 whatever Art_TipCena says, and column 37
                        ' keeps its previous content. A cost of 0 in column 17 means the
                        ' below-cost colouring in the VAT routines does not fire for non-negative
                        ' prices.
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        ' PROS takes the average purchase price for the internal code, a revenue
                        ' account and the year of cmb_DataOD, which must hold a date for CDate.
                        ' The account comes from the row's column 33 in multi-unit mode, is 740000
                        ' on service-only invoices, and is the header account otherwise.
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            ' Kon_Prihodi is a full account number, unlike the three-digit
                            ' llojProf used to choose the branch.
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                ' In multi-unit mode the row's own account is passed whole, e.g.
                                ' 663100, not just its prefix.
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            ' Only the year of cmb_DataOD is passed, so any two dates in the same
                            ' year give the same cost for the same code and account.
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            ' Gross cost = net cost × (1 + VAT% / 100); e.g. 40 at 18% gives 47.2.
                            ' This must run after column 15 is filled.
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            ' Column 37 records the costing method, so a later reader of the row
                            ' can tell how columns 17 and 18 were filled.
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            ' FIFO writes nothing to the cost columns 17 and 18, so they keep
                            ' whatever the row held before this lookup.
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ' The quantity of 1 written earlier is replaced with 0, so a FIFO line
                            ' starts at quantity 0, and its amounts become 0 once the VAT routines
                            ' recompute the row.
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            ' LIFO uses the supplier prices without and with VAT.
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            ' Index 8 is Art_Cmimi_Furnizues_DDV, so column 18 carries the
                            ' supplier's own gross price, not one worked out from column 15.
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            ' PLAN puts the planned supplier price in both cost columns, with no
                            ' VAT added.
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            ' Both cost columns get the same planned value, e.g. 50 and 50, even
                            ' when column 15 holds a VAT rate.
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            ' Any other method, or an empty one, falls back to the supplier
                            ' prices, the same as LIFO.
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            ' A NULL or unknown Art_TipCena lands here, so column 37 is stored
                            ' empty while the cost still comes from the supplier prices.
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    ' Column 19 is the flag that Matematika_DDVMK_4 and Matematika_DDVMK_5 read
                    ' back: a value of 1 there sets column 14 to True when the row is
                    ' recalculated.
                    If Par_VetUsluga = 1 Then
                        ' Writing 1 here keeps the service flag in place after recalculation,
                        ' because the VAT routines rebuild column 14 from column 19.
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    ' Column 23 starts at 0 for every article that is found, in all branches.
                    DG.Item(23, ID).Value = 0
                    ' Column 24 is the package size, the divisor for the package count in column
                    ' 35.
                    DG.Item(24, ID).Value = dt.Rows(0)(14)

                    ' Column 25 gets the retail price with VAT and column 26 the price without it,
                    ' the same order the other branches follow.
                    DG.Item(25, ID).Value = dt.Rows(0)(6)
                    DG.Item(26, ID).Value = dt.Rows(0)(5)
                    ' Columns 31/32 carry the planned supplier price only when Prg_Odluka_NabCeni
                    ' = 3; otherwise they are 0.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        ' Both planned columns get the same value: column 31 is the planned price
                        ' and column 32 the planned amount, which at quantity 1 equals the price.
                        DG.Item(31, ID).Value = dt.Rows(0)(15)
                        DG.Item(32, ID).Value = dt.Rows(0)(15)
                    Else
                        ' With any other setting the planned columns are zeroed, so a value left
                        ' over from an earlier article on this row is cleared.
                        DG.Item(31, ID).Value = 0
                        DG.Item(32, ID).Value = 0
                    End If

                ElseIf llojProf = "660" Or llojProf = "633" Then
                    ' Prefixes 660 and 633 take the wholesale prices (12/13) for the selling and
                    ' base price columns. Discount, service flag, VAT percent, cost price and
                    ' package columns follow the same rules as the 663/740 rows.
                    ID = DG.CurrentRow.Index
                    ' The code, name and unit columns are filled exactly as in the retail branch;
                    ' only the price source differs.
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    DG.Item(4, ID).Value = 1
                    ' Index 12 is Art_Cmimi_Shumic, the wholesale price without VAT, and index 13
                    ' is its VAT-inclusive counterpart.
                    DG.Item(5, ID).Value = dt.Rows(0)(12)
                    DG.Item(6, ID).Value = dt.Rows(0)(13)
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    DG.Item(9, ID).Value = dt.Rows(0)(12)
                    DG.Item(10, ID).Value = dt.Rows(0)(13)

                    DG.Item(11, ID).Value = dt.Rows(0)(12)
                    DG.Item(12, ID).Value = dt.Rows(0)(13)
                    ' VAT per unit from the wholesale pair, e.g. 236 - 200 = 36.
                    DG.Item(13, ID).Value = (dt.Rows(0)(13) - dt.Rows(0)(12))
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    ' Column 16 receives Art_ID.
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    ' In this branch llojProf is 660 or 633, so this test is false and the cost
                    ' always follows Art_TipCena.
                    If llojProf = "740" Then
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            ' For example, an average cost of 30 with 5 in column 15 gives 31.5 in
                            ' column 18.
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ' A FIFO article sold at wholesale also starts at quantity 0.
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    DG.Item(23, ID).Value = 0
                    ' The package size is copied as stored. A NULL or text value is handled by the
                    ' IsNumeric guard before the package count is worked out.
                    DG.Item(24, ID).Value = dt.Rows(0)(14)
                    'Kolona 25 e prodazna cena so DDV,Kako bazna cena
                    DG.Item(25, ID).Value = dt.Rows(0)(13)
                    'Kolona 26 e prodazna cena bez DDV, Kako bazna cena
                    DG.Item(26, ID).Value = dt.Rows(0)(12)
                    ' The planned columns do not depend on the wholesale choice; they follow only
                    ' Prg_Odluka_NabCeni.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(31, ID).Value = dt.Rows(0)(15)
                        DG.Item(32, ID).Value = dt.Rows(0)(15)
                    Else
                        DG.Item(31, ID).Value = 0
                        DG.Item(32, ID).Value = 0
                    End If

                ElseIf llojProf = "630" Then
                    ' Prefix 630 fills the same retail prices as 663/740, and its cost price is
                    ' always taken from Art_TipCena.
                    ID = DG.CurrentRow.Index
                    ' The 630 branch fills the same cells as the 663/740 branch, so an article
                    ' shows the same prices under either prefix.
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    DG.Item(4, ID).Value = 1
                    ' Retail net price again, Art_Cmimi_Pakic, result index 5.
                    DG.Item(5, ID).Value = dt.Rows(0)(5)
                    DG.Item(6, ID).Value = dt.Rows(0)(6)
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    DG.Item(9, ID).Value = dt.Rows(0)(5)
                    DG.Item(10, ID).Value = dt.Rows(0)(6)

                    DG.Item(11, ID).Value = dt.Rows(0)(5)
                    DG.Item(12, ID).Value = dt.Rows(0)(6)
                    ' VAT per unit from the retail pair, e.g. 59 - 50 = 9.
                    DG.Item(13, ID).Value = (dt.Rows(0)(6) - dt.Rows(0)(5))
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    If dt.Rows(0)(10) = 1 Then
                        DG.Item(16, ID).Value = True
                    Else
                        DG.Item(16, ID).Value = False
                    End If
                    ' Column 16 ends with Art_ID, as in every other branch.
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    If llojProf = "740" Then
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            ' The PROS cost for 630 uses the same account rules as the other
                            ' prefixes, not the 630 prefix itself.
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    ' The remaining columns follow the same retail rules as the 663/740 branch.
                    DG.Item(23, ID).Value = 0
                    DG.Item(24, ID).Value = dt.Rows(0)(14)

                    'Kolona 25 e prodazna cena so DDV,Kako bazna cena
                    DG.Item(25, ID).Value = dt.Rows(0)(6)
                    'Kolona 26 e prodazna cena bez DDV, Kako bazna cena
                    DG.Item(26, ID).Value = dt.Rows(0)(5)
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(31, ID).Value = dt.Rows(0)(15)
                        DG.Item(32, ID).Value = dt.Rows(0)(15)
                    Else
                        DG.Item(31, ID).Value = 0
                        DG.Item(32, ID).Value = 0
                    End If

                ElseIf llojProf = "310" Then
                    ' Prefix 310 depends on Prg_Odluka_NabCeni: setting 3 prices from the planned
                    ' supplier price, and any other setting from the supplier prices.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        ' This part runs only for prefix 310 with Prg_Odluka_NabCeni = 3. The
                        ' planned supplier price, result index 15, becomes the selling price.
                        ID = DG.CurrentRow.Index
                        DG.Item(1, ID).Value = dt.Rows(0)(1)
                        DG.Item(2, ID).Value = dt.Rows(0)(2)
                        DG.Item(3, ID).Value = dt.Rows(0)(4)
                        DG.Item(4, ID).Value = 1
                        DG.Item(5, ID).Value = dt.Rows(0)(15)
                        ' VAT is added from Tatim_Perqin even when Firma_EdbMK is not 1; e.g. a
                        ' planned price of 50 at 18% gives 59.
                        DG.Item(6, ID).Value = dt.Rows(0)(15) * (dt.Rows(0)(11) / 100 + 1)
                        DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                        DG.Item(8, ID).Value = 0
                        ' The net selling price in column 9 is the planned price itself, before
                        ' any discount.
                        DG.Item(9, ID).Value = dt.Rows(0)(15)
                        DG.Item(10, ID).Value = dt.Rows(0)(15) * (dt.Rows(0)(11) / 100 + 1)

                        DG.Item(11, ID).Value = dt.Rows(0)(5)
                        DG.Item(12, ID).Value = dt.Rows(0)(15) * (dt.Rows(0)(11) / 100 + 1)
                        DG.Item(13, ID).Value = (dt.Rows(0)(15) * (dt.Rows(0)(11) / 100 + 1) - dt.Rows(0)(5))
                        If Par_VetUsluga = 1 Then
                            DG.Item(14, ID).Value = 1
                        Else
                            DG.Item(14, ID).Value = dt.Rows(0)(10)
                        End If
                        If My.Settings.Firma_EdbMK = 1 Then
                            DG.Item(15, ID).Value = dt.Rows(0)(11)
                        Else
                            DG.Item(15, ID).Value = 0
                        End If
                        If dt.Rows(0)(10) = 1 Then
                            DG.Item(16, ID).Value = True
                        Else
                            DG.Item(16, ID).Value = False
                        End If
                        DG.Item(16, ID).Value = dt.Rows(0)(0)
                        If llojProf = "740" Then
                            DG.Item(17, ID).Value = 0
                            DG.Item(18, ID).Value = 0
                        Else
                            If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                                Dim Kon_Prihodi As String = ""
                                If Par_MultiOE = 1 Then
                                    Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                                Else
                                    If Par_VetUsluga = 1 Then
                                        Kon_Prihodi = "740000"
                                    Else
                                        Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                    End If
                                End If
                                ' Cost is worked out by Art_TipCena as in the other branches, so a
                                ' PLAN article gets the same planned price as both its selling and
                                ' its cost price.
                                DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                                DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                                DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                            ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                                DG.Item(17, ID).Value = dt.Rows(0)(7)
                                DG.Item(18, ID).Value = dt.Rows(0)(8)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                                DG.Item(17, ID).Value = dt.Rows(0)(15)
                                DG.Item(18, ID).Value = dt.Rows(0)(15)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            Else
                                DG.Item(17, ID).Value = dt.Rows(0)(7)
                                DG.Item(18, ID).Value = dt.Rows(0)(8)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            End If
                        End If
                        If Par_VetUsluga = 1 Then
                            DG.Item(19, ID).Value = 1
                        Else
                            DG.Item(19, ID).Value = dt.Rows(0)(10)
                        End If
                        DG.Item(23, ID).Value = 0
                        DG.Item(24, ID).Value = dt.Rows(0)(14)

                        ' The base price columns 25 and 26 still take the retail prices, indexes 6
                        ' and 5, not the planned price used for the selling columns.
                        DG.Item(25, ID).Value = dt.Rows(0)(6)
                        DG.Item(26, ID).Value = dt.Rows(0)(5)
                        ' Prg_Odluka_NabCeni is already 3 in this branch, so columns 31 and 32
                        ' always get the planned price here.
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            DG.Item(31, ID).Value = dt.Rows(0)(15)
                            DG.Item(32, ID).Value = dt.Rows(0)(15)
                        Else
                            DG.Item(31, ID).Value = 0
                            DG.Item(32, ID).Value = 0
                        End If
                    Else
                        ' The supplier prices (7/8) become the selling prices.
                        ID = DG.CurrentRow.Index
                        ' This part runs for prefix 310 with any other setting; the article is
                        ' priced at what the supplier charges.
                        DG.Item(1, ID).Value = dt.Rows(0)(1)
                        DG.Item(2, ID).Value = dt.Rows(0)(2)
                        DG.Item(3, ID).Value = dt.Rows(0)(4)
                        DG.Item(4, ID).Value = 1
                        ' Index 7 is Art_Cmimi_Furnizues without VAT, and index 8 is its
                        ' VAT-inclusive counterpart.
                        DG.Item(5, ID).Value = dt.Rows(0)(7)
                        DG.Item(6, ID).Value = dt.Rows(0)(8)
                        DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                        DG.Item(8, ID).Value = 0
                        DG.Item(9, ID).Value = dt.Rows(0)(7)
                        DG.Item(10, ID).Value = dt.Rows(0)(8)

                        DG.Item(11, ID).Value = dt.Rows(0)(7)
                        DG.Item(12, ID).Value = dt.Rows(0)(8)
                        ' VAT per unit from the supplier pair, e.g. 94.4 - 80 = 14.4.
                        DG.Item(13, ID).Value = (dt.Rows(0)(8) - dt.Rows(0)(7))
                        If Par_VetUsluga = 1 Then
                            DG.Item(14, ID).Value = 1
                        Else
                            DG.Item(14, ID).Value = dt.Rows(0)(10)
                        End If
                        If My.Settings.Firma_EdbMK = 1 Then
                            DG.Item(15, ID).Value = dt.Rows(0)(11)
                        Else
                            DG.Item(15, ID).Value = 0
                        End If
                        If dt.Rows(0)(10) = 1 Then
                            DG.Item(16, ID).Value = True
                        Else
                            DG.Item(16, ID).Value = False
                        End If
                        DG.Item(16, ID).Value = dt.Rows(0)(0)
                        If llojProf = "740" Then
                            DG.Item(17, ID).Value = 0
                            DG.Item(18, ID).Value = 0
                        Else
                            If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                                Dim Kon_Prihodi As String = ""
                                If Par_MultiOE = 1 Then
                                    Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                                Else
                                    If Par_VetUsluga = 1 Then
                                        Kon_Prihodi = "740000"
                                    Else
                                        Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                    End If
                                End If
                                DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                                DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                                DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                            ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                                ' A LIFO article here gets the same supplier prices as both
                                ' selling and cost price, so the line shows no margin.
                                DG.Item(17, ID).Value = dt.Rows(0)(7)
                                DG.Item(18, ID).Value = dt.Rows(0)(8)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                                DG.Item(17, ID).Value = dt.Rows(0)(15)
                                DG.Item(18, ID).Value = dt.Rows(0)(15)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            Else
                                DG.Item(17, ID).Value = dt.Rows(0)(7)
                                DG.Item(18, ID).Value = dt.Rows(0)(8)
                                DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            End If
                        End If
                        If Par_VetUsluga = 1 Then
                            DG.Item(19, ID).Value = 1
                        Else
                            DG.Item(19, ID).Value = dt.Rows(0)(10)
                        End If
                        DG.Item(23, ID).Value = 0
                        DG.Item(24, ID).Value = dt.Rows(0)(14)
                        ' The base price columns take the supplier prices as well, gross in 25 and
                        ' net in 26.
                        DG.Item(25, ID).Value = dt.Rows(0)(8)
                        DG.Item(26, ID).Value = dt.Rows(0)(7)
                        ' The setting is not 3 in this branch, so columns 31 and 32 are always
                        ' zeroed here.
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            DG.Item(31, ID).Value = dt.Rows(0)(15)
                            DG.Item(32, ID).Value = dt.Rows(0)(15)
                        Else
                            DG.Item(31, ID).Value = 0
                            DG.Item(32, ID).Value = 0
                        End If
                    End If
                Else
                    ' Every other prefix uses the retail prices, as 663/740 does, with the cost
                    ' taken from Art_TipCena.
                    ID = DG.CurrentRow.Index
                    ' This branch catches any prefix not named above, e.g. a header account of
                    ' 120000 gives 120 and lands here.
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    DG.Item(4, ID).Value = 1
                    DG.Item(5, ID).Value = dt.Rows(0)(5)
                    DG.Item(6, ID).Value = dt.Rows(0)(6)
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    DG.Item(9, ID).Value = dt.Rows(0)(5)
                    DG.Item(10, ID).Value = dt.Rows(0)(6)

                    DG.Item(11, ID).Value = dt.Rows(0)(5)
                    DG.Item(12, ID).Value = dt.Rows(0)(6)
                    DG.Item(13, ID).Value = (dt.Rows(0)(6) - dt.Rows(0)(5))
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    ' Column 16 is set straight to Art_ID here, without a service-flag value
                    ' first.
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    ' Prefix 740 is handled by the first branch, so here the cost always follows
                    ' Art_TipCena.
                    If llojProf = "740" Then
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    DG.Item(23, ID).Value = 0
                    DG.Item(24, ID).Value = dt.Rows(0)(14)
                    DG.Item(25, ID).Value = dt.Rows(0)(6)
                    ' Base prices are retail, gross in 25 and net in 26, as in the 663/740 branch.
                    DG.Item(26, ID).Value = dt.Rows(0)(5)
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(31, ID).Value = dt.Rows(0)(15)
                        DG.Item(32, ID).Value = dt.Rows(0)(15)
                    Else
                        DG.Item(31, ID).Value = 0
                        DG.Item(32, ID).Value = 0
                    End If
                End If

                ' Current stock is looked up by the header account txt_PR1_konto and the internal
                ' code now in column 1, even in multi-unit mode.
                DG.Item(20, ID).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, DG.Item(1, ID).Value)
                ' Column 21 gets Art_MK.
                DG.Item(21, ID).Value = dt.Rows(0)(9)
                ' Package count = stock / package size, passed through NUmDec2 with 2; e.g. 24 /
                ' 12 = 2. A zero or non-numeric package size gives 0 instead of dividing.
                If IsNumeric(DG.Item(24, ID).Value) Then
                    ' IsNumeric has already rejected text, so this comparison only sees a number
                    ' or a numeric string.
                    If DG.Item(24, ID).Value = 0 Then
                        DG.Item(35, ID).Value = 0
                    Else
                        ' A NULL stock counts as 0 through the default passed to NotNull, so an
                        ' article with no stock record shows 0 packages.
                        DG.Item(35, ID).Value = Funkcionet_Perbashketa.NUmDec2(Funkcionet_Perbashketa.NotNull(DG.Item(20, ID).Value, 0) / Funkcionet_Perbashketa.NotNull(DG.Item(24, ID).Value, 0), 2)
                    End If
                Else
                    ' A NULL or text package size leaves the package count at 0 instead of
                    ' failing.
                    DG.Item(35, ID).Value = 0
                End If

                ' Column 36 gets Art_Cmim_Shites_Gar.
                DG.Item(36, ID).Value = dt.Rows(0)(16)
            End If
        Else
            ' With DDVMK False, an unknown key does nothing: no message is shown and the row stays
            ' as typed.
            If dt.Rows.Count = 0 Then
            Else
                ' The prefix is chosen by the same rules as in the separate-VAT branch.
                Dim llojProf As String
                ' The same inputs as in the separate-VAT branch give the same prefix, so an
                ' account routes to the same price family in both VAT modes.
                If Par_MultiOE = 0 Then
                    If Par_llojForme = "Mesecno" Or Par_VetUsluga = 1 Then
                        ' As above, 740 here means cost columns 17 and 18 are set to 0.
                        llojProf = "740"
                    Else
                        llojProf = txt_PR1_konto.Text.Substring(0, 3)
                    End If
                Else
                    If Funkcionet_Perbashketa.NotNull(DG.Item(33, DG.CurrentRow.Index).Value, "") = "" Then
                        llojProf = "663"
                    Else
                        llojProf = DG.Item(33, DG.CurrentRow.Index).Value.ToString.Substring(0, 3)
                    End If
                End If

                ' ID again holds the grid row index, and every branch below sets it before the
                ' stock code reads it.
                Dim ID As Integer
                ' Without separate VAT, the VAT-inclusive retail price fills both the net and
                ' gross columns, and column 13 is 0. Columns 31/32 are not touched in this branch.
                If llojProf = "663" Or llojProf = "740" Then
                    ' From here on, column 5 receives the VAT-inclusive price just like column 6,
                    ' so no net price is derived in this mode.
                    ID = DG.CurrentRow.Index
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    DG.Item(4, ID).Value = 1
                    ' Index 6 is the retail price with VAT; e.g. 118 goes into both column 5 and
                    ' column 6.
                    DG.Item(5, ID).Value = dt.Rows(0)(6)
                    DG.Item(6, ID).Value = dt.Rows(0)(6)
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    DG.Item(9, ID).Value = dt.Rows(0)(6)
                    DG.Item(10, ID).Value = dt.Rows(0)(6)

                    DG.Item(11, ID).Value = dt.Rows(0)(6)
                    DG.Item(12, ID).Value = dt.Rows(0)(6)
                    ' VAT per unit is 0 because the net and gross columns hold the same price.
                    DG.Item(13, ID).Value = 0
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    ' Column 15 can still receive a VAT percent when Firma_EdbMK is 1, even though
                    ' columns 5 and 6 carry the same price.
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    ' Only in this branch can llojProf be 740, so it is the only place in the
                    ' no-VAT mode where the cost is zeroed.
                    If llojProf = "740" Then
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            ' With a percent in column 15, the PROS gross cost still adds VAT
                            ' here, even though the selling prices do not separate it.
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            ' FIFO again starts the line at quantity 0 and leaves columns 17 and
                            ' 18 untouched.
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    DG.Item(23, ID).Value = 0
                    DG.Item(24, ID).Value = dt.Rows(0)(14)
                    DG.Item(25, ID).Value = dt.Rows(0)(6)
                    ' Both base price columns get the VAT-inclusive retail price.
                    DG.Item(26, ID).Value = dt.Rows(0)(6)

                ElseIf llojProf = "660" Then
                    ' Only 660 takes wholesale prices here, using the VAT-inclusive wholesale
                    ' price in both columns. Prefixes 633, 630 and 310 are not special without
                    ' separate VAT.
                    ID = DG.CurrentRow.Index
                    ' Prefix 660 here uses Art_Cmimi_Shumic_DDV, result index 13, for every price
                    ' column.
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    DG.Item(4, ID).Value = 1
                    ' Wholesale price with VAT goes into both the net and gross columns, e.g. 236
                    ' in 5 and 6.
                    DG.Item(5, ID).Value = dt.Rows(0)(13)
                    DG.Item(6, ID).Value = dt.Rows(0)(13)
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    DG.Item(9, ID).Value = dt.Rows(0)(13)
                    DG.Item(10, ID).Value = dt.Rows(0)(13)

                    DG.Item(11, ID).Value = dt.Rows(0)(13)
                    DG.Item(12, ID).Value = dt.Rows(0)(13)
                    ' Zero VAT per unit, as net and gross are equal.
                    DG.Item(13, ID).Value = 0
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    ' llojProf is 660 in this branch, so this test is false and the cost follows
                    ' Art_TipCena.
                    If llojProf = "740" Then
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    DG.Item(23, ID).Value = 0
                    DG.Item(24, ID).Value = dt.Rows(0)(14)
                    DG.Item(25, ID).Value = dt.Rows(0)(13)
                    ' Both base price columns get the VAT-inclusive wholesale price.
                    DG.Item(26, ID).Value = dt.Rows(0)(13)
                Else
                    ' Every other prefix, including 633 and 310, takes the VAT-inclusive retail
                    ' price.
                    ID = DG.CurrentRow.Index
                    ' Here 633 and 310 are handled like any other prefix, with the VAT-inclusive
                    ' retail price.
                    DG.Item(1, ID).Value = dt.Rows(0)(1)
                    DG.Item(2, ID).Value = dt.Rows(0)(2)
                    DG.Item(3, ID).Value = dt.Rows(0)(4)
                    DG.Item(4, ID).Value = 1
                    ' Retail price with VAT, result index 6, in both column 5 and column 6.
                    DG.Item(5, ID).Value = dt.Rows(0)(6)
                    DG.Item(6, ID).Value = dt.Rows(0)(6)
                    DG.Item(7, ID).Value = Fak_Kupuvac_Rabat
                    DG.Item(8, ID).Value = 0
                    DG.Item(9, ID).Value = dt.Rows(0)(6)
                    DG.Item(10, ID).Value = dt.Rows(0)(6)

                    DG.Item(11, ID).Value = dt.Rows(0)(6)
                    DG.Item(12, ID).Value = dt.Rows(0)(6)
                    DG.Item(13, ID).Value = 0
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, ID).Value = 1
                    Else
                        DG.Item(14, ID).Value = dt.Rows(0)(10)
                    End If
                    If My.Settings.Firma_EdbMK = 1 Then
                        DG.Item(15, ID).Value = dt.Rows(0)(11)
                    Else
                        DG.Item(15, ID).Value = 0
                    End If
                    ' Column 16 holds Art_ID, as in the separate-VAT mode.
                    DG.Item(16, ID).Value = dt.Rows(0)(0)
                    ' 740 was taken by the first branch, so here the cost follows Art_TipCena.
                    If llojProf = "740" Then
                        DG.Item(17, ID).Value = 0
                        DG.Item(18, ID).Value = 0
                    Else
                        If Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PROS" Then
                            Dim Kon_Prihodi As String = ""
                            If Par_MultiOE = 1 Then
                                Kon_Prihodi = Funkcionet_Perbashketa.NotNull(DG.Item(33, ID).Value, "740000")
                            Else
                                If Par_VetUsluga = 1 Then
                                    Kon_Prihodi = "740000"
                                Else
                                    Kon_Prihodi = CStr(txt_PR1_konto.Value)
                                End If
                            End If
                            DG.Item(17, ID).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(dt.Rows(0)(1), Kon_Prihodi, CDate(cmb_DataOD.Value).Year)
                            DG.Item(18, ID).Value = DG.Item(17, ID).Value * (DG.Item(15, ID).Value / 100 + 1)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "FIFO" Then
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                            DG.Item(4, ID).Value = 0 ''Ovoj artikal treba da se izvadi od FIFO skladista
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "LIFO" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        ElseIf Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "") = "PLAN" Then
                            DG.Item(17, ID).Value = dt.Rows(0)(15)
                            DG.Item(18, ID).Value = dt.Rows(0)(15)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        Else
                            DG.Item(17, ID).Value = dt.Rows(0)(7)
                            DG.Item(18, ID).Value = dt.Rows(0)(8)
                            DG.Item(37, ID).Value = Funkcionet_Perbashketa.NotNull(dt.Rows(0)(17), "")
                        End If
                    End If
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, ID).Value = 1
                    Else
                        DG.Item(19, ID).Value = dt.Rows(0)(10)
                    End If
                    DG.Item(23, ID).Value = 0
                    DG.Item(24, ID).Value = dt.Rows(0)(14)
                    DG.Item(25, ID).Value = dt.Rows(0)(6)
                    ' Base prices are the VAT-inclusive retail price in both columns.
                    DG.Item(26, ID).Value = dt.Rows(0)(6)
                End If

                ' Stock and package count are computed as in the separate-VAT branch.
                DG.Item(20, ID).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, DG.Item(1, ID).Value)
                ' Column 21 receives Art_MK, result index 9, in both VAT modes.
                DG.Item(21, ID).Value = dt.Rows(0)(9)
                ' The same guard as in the separate-VAT branch: a NULL or text package size gives
                ' 0 packages rather than a division error.
                If IsNumeric(DG.Item(24, ID).Value) Then
                    If DG.Item(24, ID).Value = 0 Then
                        DG.Item(35, ID).Value = 0
                    Else
                        ' For example, 30 in stock with a package size of 4 gives 7.5 packages.
                        DG.Item(35, ID).Value = Funkcionet_Perbashketa.NUmDec2(Funkcionet_Perbashketa.NotNull(DG.Item(20, ID).Value, 0) / Funkcionet_Perbashketa.NotNull(DG.Item(24, ID).Value, 0), 2)
                    End If
                Else
                    ' Non-numeric package size: 0 packages.
                    DG.Item(35, ID).Value = 0
                End If

                ' Column 36 gets Art_Cmim_Shites_Gar, result index 16. Matematika_DDVMK_4 and
                ' Matematika_DDVMK_5 read it back as the guaranteed minimum gross price, and a
                ' value of 0 there turns the minimum off.
                DG.Item(36, ID).Value = dt.Rows(0)(16)

            End If

        End If
    End Sub


End Class
