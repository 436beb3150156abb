' Rebuilds the ledger postings for one month of type 663556 invoices. _MeriTeDhenat reads each
' distinct invoice GUI for Par_Mesec and Par_Godina and totals that invoice's lines into twelve
' accumulators by the line's Usluga flag and VAT rate. It then passes debit (D) and credit (P)
' lines to Funkcionet_Perbashketa._Incizo_Nalog_stavka under type 146. It runs from
' btn_prodolzi_Click after that handler has deleted the month's type 146 rows from Fin_Stav, and
' it sets the form field newfid, which the handler then passes to PrgTemp_KnigStavki. Account
' codes come partly from fixed codes in the code and partly from the account combos and dates set
' up in Load.
Option Compare Text

Partial Public Class Mat_EX_Mesecna_Faktura_Fin_Par
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' For each invoice it runs one loop over the lines to total the amounts, then one block of
    ''' posting calls chosen by the first three characters of cmb_ProdMesto. Every posting call uses
    ''' the same newfid, type 146, Par_Mesec and Par_Godina, so all lines written in one run belong
    ''' together.
    ''' </summary>
    Sub _MeriTeDhenat()
        Dim dat As Date
        Dim mesec As Integer
        Dim dt As DataTable
        Dim opis As String
        Dim konto, analitika As String
        Dim iznosMKD, iznosMKD_Pres As Double
        Dim i2, i3 As Integer
        Dim istor_default_id As Integer
        Dim Sql_Prod_Mesto, strSQL_Stavki As String
        ' For lines with Usluga 1: K7, K18 and K0 hold the base at 5%, 18% and any other rate, and
        ' K5, K23 and Z0 hold PresDDV for those rates. For all other lines: Z5, Z18 and D0 hold
        ' the base, and D5, D18 and iznosMKD_Pres hold PresDDV. The variable names do not follow
        ' one pattern, so check this mapping before changing any posting call.
        Dim K23, K5, K18, D5, D18, D0, K0, K7, Z5, Z18, Z0 As Double
        K18 = 0
        K7 = 0
        K0 = 0
        Z18 = 0
        Z5 = 0
        D0 = 0
        K23 = 0
        K5 = 0
        Z0 = 0
        D18 = 0
        D5 = 0
        iznosMKD_Pres = 0
        Dim OD_Nemaat_DDV_Prilivi As Double = 0
        Sql_Prod_Mesto = ""
        strSQL_Stavki = ""
        dt = New DataTable
        iznosMKD = 0
        ' The counter starts at 1 once per run and is never reset between invoices, so it keeps
        ' rising across all invoices posted in one run.
        istor_default_id = 1
        ' dat comes from Par_Datum, so mesec is that date's month, while Par_Mesec is passed
        ' separately; the browse form sets both from the same date.
        dat = Par_Datum
        mesec = dat.Month
        konto = ""
        ' A fresh GUID is made for each run. The click handler reads it after this method returns,
        ' so it must be set before any posting call.
        newfid = Guid.NewGuid.ToString
        analitika = ""
        Dim strSQL As String
        ' GROUP BY on the GUI gives one row per invoice, whatever the number of its lines. The
        ' filter uses the stored month and year columns, not the date range of the browse list.
        strSQL = " SELECT mat_stavki_out.Mat_Stavki_Out_GUI FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_Mesec = @Mesec AND mat_stavki_out.Mat_Stavki_Out_Godina = @Godina AND  mat_stavki_out.Mat_Stavki_Out_TipDok = '663556' GROUP BY mat_stavki_out.Mat_Stavki_Out_GUI "
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim dtM As New DataTable
            Dim daM As MySql.Data.MySqlClient.MySqlDataAdapter
            conn.Open()
            dtM.Clear()
            daM = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, conn)
            daM.SelectCommand.Parameters.AddWithValue("@Mesec", Par_Mesec)
            daM.SelectCommand.Parameters.AddWithValue("@Godina", Par_Godina)
            daM.Fill(dtM)
            conn.Close()
            ' If the month has no type 663556 invoice, nothing is posted, but the delete done in
            ' the click handler has already run.
            If dtM.Rows.Count > 0 Then
                For i2 = 0 To dtM.Rows.Count - 1
                    ' All accumulators are reset here so that one invoice's amounts do not carry
                    ' into the next.
                    iznosMKD = 0
                    Z0 = 0
                    K5 = 0
                    K23 = 0
                    K0 = 0
                    K7 = 0
                    K18 = 0
                    D0 = 0
                    Z5 = 0
                    Z18 = 0
                    iznosMKD_Pres = 0
                    D5 = 0
                    D18 = 0
                    Sql_Prod_Mesto = ""
                    ' The code below reads this SELECT by position: 0 buyer, 2 invoice number, 3
                    ' base amount, 5 PresDDV, 6 Usluga flag and 7 VAT rate. Column 4 is selected
                    ' but not read.
                    strSQL_Stavki = " SELECT mat_stavki_out.Mat_Stavki_Out_Kupuvac, mat_stavki_out.Mat_Stavki_Out_Datum, mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_IznosBezDDV, mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, mat_stavki_out.Mat_Stavki_Out_PresDDV, mat_stavki_out.Mat_Stavki_Out_Usluga, mat_stavki_out.Mat_Stavki_Out_DDVStapka  FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_GUI = @Gui "
                    ' dt is reused for every invoice. Clearing its rows before Fill drops the
                    ' previous invoice's lines, and the columns kept from the first Fill still
                    ' match.
                    dt.Rows.Clear()
                    ' The same connection inside the Using block is opened and closed again for
                    ' each invoice.
                    conn.Open()
                    daM = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL_Stavki, conn)
                    daM.SelectCommand.Parameters.AddWithValue("@Gui", dtM.Rows(i2).Item(0).ToString)
                    daM.Fill(dt)
                    conn.Close()
                    For i3 = 0 To dt.Rows.Count - 1
                        ' The Usluga flag splits lines into two groups. Only the value 1 goes
                        ' here; any other value falls to the Else branch.
                        If dt.Rows(i3).Item(6) = 1 Then '1-Roba
                            ' A rate of exactly 5 adds the base to K7 and PresDDV to K5.
                            If dt.Rows(i3).Item(7) = 5 Then '5
                                K7 += dt.Rows(i3).Item(3)
                                K5 += dt.Rows(i3).Item(5)
                            ElseIf dt.Rows(i3).Item(7) = 18 Then '18
                                K18 += dt.Rows(i3).Item(3)
                                K23 += dt.Rows(i3).Item(5)
                            Else
                                K0 += dt.Rows(i3).Item(3)
                                Z0 += dt.Rows(i3).Item(5)
                            End If
                        Else
                            ' For lines whose Usluga flag is not 1, a rate of 5 adds the base to
                            ' Z5 and PresDDV to D5.
                            If dt.Rows(i3).Item(7) = 5 Then '5
                                Z5 += dt.Rows(i3).Item(3)
                                D5 += dt.Rows(i3).Item(5)
                            ElseIf dt.Rows(i3).Item(7) = 18 Then '18
                                Z18 += dt.Rows(i3).Item(3)
                                D18 += dt.Rows(i3).Item(5)
                            Else
                                ' Rates other than 5 or 18 put the base in D0 and PresDDV in
                                ' iznosMKD_Pres.
                                D0 += dt.Rows(i3).Item(3)
                                iznosMKD_Pres += dt.Rows(i3).Item(5)
                            End If
                        End If
                        ' These are set on every line, so the text, konto and analitika used in
                        ' the postings come from the invoice's last line.
                        opis = "Фактура - " & dt.Rows(i3).Item(2)
                        ' With Prg_Fin_Subanalitika 1, the buyer goes into konto and the
                        ' sub-ledger combo's account into analitika. Otherwise konto is the fixed
                        ' "999999" and the buyer goes into analitika.
                        If My.Settings.Prg_Fin_Subanalitika = 1 Then
                            analitika = cmb_subAnal.Value
                            konto = dt.Rows(i3).Item(0) ' Sifra_Partner
                        Else
                            konto = "999999" ' Sifra_Partner
                            analitika = dt.Rows(i3).Item(0)
                        End If
                    Next
                    ' The total is every base plus every PresDDV of the invoice. For example, base
                    ' 100 at 18% with PresDDV 18 and base 200 at 5% with PresDDV 10 gives 328.
                    iznosMKD = D0 + Z5 + Z18 + iznosMKD_Pres + D5 + D18 + K0 + K7 + K18 + Z0 + K5 + K23
                    ' D0, Z5, D5 or D18 above zero means the invoice has lines whose Usluga flag
                    ' is not 1, and only then are the prefix-based blocks used. Z18 and
                    ' iznosMKD_Pres are not in this test.
                    If D0 + Z5 + D18 + D5 > 0 Then
                        ' Only the first three characters of the selected account are used. A
                        ' Value that is Nothing or shorter than three characters throws, and the
                        ' outer Catch then ends the whole run.
                        Sql_Prod_Mesto = cmb_ProdMesto.Value.ToString.Substring(0, 3)
                        ' A prefix that matches no Case, such as the codes beginning with 0 that
                        ' the combo also offers, writes no line at all for this invoice, not even
                        ' its total.
                        Select Case Sql_Prod_Mesto
                            ' Lines are posted in this order: total, VAT, base, then the Usluga 1
                            ' amounts. Example for the first invoice of a run, with one line,
                            ' Usluga not 1, rate 18, base 100, PresDDV 18: D 118, P 18 to 230018,
                            ' P 100 to cmb_7_18, D 100 to 703000 and P 100 to cmb_ProdMesto, with
                            ' counter values 1 to 5.
                            Case "310"
                                ' The invoice total is debited to analitika and konto. It is the
                                ' only call that passes c_DataDo.Value as its last argument; every
                                ' other call passes an empty string.
                                If Funkcionet_Perbashketa.rumb(iznosMKD) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, analitika, konto, opis, iznosMKD, "D", newfid, Par_Mesec, Par_Godina, c_DataDo.Value)
                                    istor_default_id += 1
                                End If
                                ' The PresDDV of lines whose flag is not 1 is credited to the
                                ' fixed 230005 for 5% and 230018 for 18%.
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, D5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, D18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' Base amounts at 5% and 18% are credited to the accounts chosen
                                ' in cmb_7_5 and cmb_7_18. An account cleared with the editor
                                ' button is passed as an empty string.
                                If Funkcionet_Perbashketa.rumb(Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_5.Value, konto, opis, Z5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_18.Value, konto, opis, Z18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' The base at any other rate is credited to cmb_7_0. That combo is
                                ' disabled when Firma_EdbMK is 1, but its Value is still read
                                ' here.
                                If Funkcionet_Perbashketa.rumb(D0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_0.Value, konto, opis, D0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' This debit of Z5 plus Z18 pairs with the credit of the same
                                ' amount to cmb_ProdMesto at the end of this Case.
                                If Funkcionet_Perbashketa.rumb(Z18 + Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "703000", konto, opis, Funkcionet_Perbashketa.rumb(Z18 + Z5), "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' The Usluga 1 base at 5% goes to cmb_Usluga5, at 18% to
                                ' cmb_Usluga18 and at other rates to cmb_Usluga0.
                                If Funkcionet_Perbashketa.rumb(K7) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga5.Value, konto, opis, K7, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' The Usluga 1 PresDDV goes to the same fixed accounts as for the
                                ' other lines, so 230005 and 230018 can each receive two credits
                                ' for one invoice.
                                If Funkcionet_Perbashketa.rumb(K5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, K5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga18.Value, konto, opis, K18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K23) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, K23, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga0.Value, konto, opis, K0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' Z0 and iznosMKD_Pres are part of the total debited above, but no
                                ' credit line of their own is written for them.
                                If Funkcionet_Perbashketa.rumb(Z5 + Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_ProdMesto.Value, konto, opis, Funkcionet_Perbashketa.rumb(Z5 + Z18), "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                            ' Posts the same lines, to the same accounts, as the 310 Case.
                            Case "351"
                                If Funkcionet_Perbashketa.rumb(iznosMKD) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, analitika, konto, opis, iznosMKD, "D", newfid, Par_Mesec, Par_Godina, c_DataDo.Value)
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, D5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, D18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_5.Value, konto, opis, Z5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_18.Value, konto, opis, Z18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_0.Value, konto, opis, D0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18 + Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "703000", konto, opis, Funkcionet_Perbashketa.rumb(Z18 + Z5), "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K7) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga5.Value, konto, opis, K7, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, K5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga18.Value, konto, opis, K18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K23) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, K23, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga0.Value, konto, opis, K0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z5 + Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_ProdMesto.Value, konto, opis, Funkcionet_Perbashketa.rumb(Z5 + Z18), "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                            ' Compared with 310, this Case adds debits of D5 and D18 to 634005 and
                            ' 634018, uses 700000 in place of 703000, and enlarges the final
                            ' credit to match.
                            Case "633"
                                If Funkcionet_Perbashketa.rumb(iznosMKD) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, analitika, konto, opis, iznosMKD, "D", newfid, Par_Mesec, Par_Godina, c_DataDo.Value)
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, D5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, D18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' D5 is debited here after being credited to 230005 just above, so
                                ' the same amount appears on both sides for this prefix.
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "634005", konto, opis, D5, "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "634018", konto, opis, D18, "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_5.Value, konto, opis, Z5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_18.Value, konto, opis, Z18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_0.Value, konto, opis, D0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' The debit of the 5% and 18% bases goes to 700000 under this
                                ' prefix.
                                If Funkcionet_Perbashketa.rumb(Z18 + Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "700000", konto, opis, Funkcionet_Perbashketa.rumb(Z18 + Z5), "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K7) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga5.Value, konto, opis, K7, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, K5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga18.Value, konto, opis, K18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K23) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, K23, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga0.Value, konto, opis, K0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' The final credit covers the two bases plus D5 and D18, which
                                ' offsets the extra 634 debits. With Z18 100 and D18 18 it is 118.
                                If Funkcionet_Perbashketa.rumb(Z5 + Z18 + D5 + D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_ProdMesto.Value, konto, opis, Funkcionet_Perbashketa.rumb(Z5 + Z18 + D5 + D18), "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                            ' Same lines as 310, except that the debit of Z5 plus Z18 goes to
                            ' 701000.
                            Case "660"
                                If Funkcionet_Perbashketa.rumb(iznosMKD) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, analitika, konto, opis, iznosMKD, "D", newfid, Par_Mesec, Par_Godina, c_DataDo.Value)
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, D5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, D18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_5.Value, konto, opis, Z5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_18.Value, konto, opis, Z18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_0.Value, konto, opis, D0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18 + Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "701000", konto, opis, Funkcionet_Perbashketa.rumb(Z18 + Z5), "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K7) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga5.Value, konto, opis, K7, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, K5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga18.Value, konto, opis, K18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K23) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, K23, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga0.Value, konto, opis, K0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z5 + Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_ProdMesto.Value, konto, opis, Funkcionet_Perbashketa.rumb(Z5 + Z18), "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                            ' Follows the 633 pattern, but with 664005 and 664018 for the extra
                            ' VAT debits and 701000 for the base debit.
                            Case "663"
                                If Funkcionet_Perbashketa.rumb(iznosMKD) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, analitika, konto, opis, iznosMKD, "D", newfid, Par_Mesec, Par_Godina, c_DataDo.Value)
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, D5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, D18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' As in the 633 Case, D5 is posted twice: credited to 230005 and
                                ' debited here to 664005.
                                If Funkcionet_Perbashketa.rumb(D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "664005", konto, opis, D5, "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "664018", konto, opis, D18, "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_5.Value, konto, opis, Z5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_18.Value, konto, opis, Z18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(D0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_7_0.Value, konto, opis, D0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(Z18 + Z5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "701000", konto, opis, Funkcionet_Perbashketa.rumb(Z18 + Z5), "D", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K7) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga5.Value, konto, opis, K7, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, K5, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K18) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga18.Value, konto, opis, K18, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K23) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, K23, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                If Funkcionet_Perbashketa.rumb(K0) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga0.Value, konto, opis, K0, "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If
                                ' The final credit again includes D5 and D18 so that it offsets
                                ' the 664 debits.
                                If Funkcionet_Perbashketa.rumb(Z5 + Z18 + D18 + D5) <> 0 Then
                                    Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_ProdMesto.Value, konto, opis, Funkcionet_Perbashketa.rumb(Z5 + Z18 + D18 + D5), "P", newfid, Par_Mesec, Par_Godina, "")
                                    istor_default_id += 1
                                End If

                        End Select
                    Else
                        ' Used when the invoice has only Usluga 1 lines. The prefix is not read
                        ' here, so the cmb_ProdMesto value does not matter. Example: base 200 at
                        ' 5% with PresDDV 10 gives P 200 to cmb_Usluga5, P 10 to 230005 and D 210
                        ' for the total.
                        If Funkcionet_Perbashketa.rumb(K7) <> 0 Then
                            Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga5.Value, konto, opis, K7, "P", newfid, Par_Mesec, Par_Godina, "")
                            istor_default_id += 1
                        End If
                        If Funkcionet_Perbashketa.rumb(K5) <> 0 Then
                            Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230005", konto, opis, K5, "P", newfid, Par_Mesec, Par_Godina, "")
                            istor_default_id += 1
                        End If
                        If Funkcionet_Perbashketa.rumb(K18) <> 0 Then
                            Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga18.Value, konto, opis, K18, "P", newfid, Par_Mesec, Par_Godina, "")
                            istor_default_id += 1
                        End If
                        If Funkcionet_Perbashketa.rumb(K23) <> 0 Then
                            Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, "230018", konto, opis, K23, "P", newfid, Par_Mesec, Par_Godina, "")
                            istor_default_id += 1
                        End If
                        If Funkcionet_Perbashketa.rumb(K0) <> 0 Then
                            Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, cmb_Usluga0.Value, konto, opis, K0, "P", newfid, Par_Mesec, Par_Godina, "")
                            istor_default_id += 1
                        End If
                        ' In this branch the total is debited last, not first, so its counter
                        ' value comes after the credits.
                        If Funkcionet_Perbashketa.rumb(iznosMKD) <> 0 Then
                            Funkcionet_Perbashketa._Incizo_Nalog_stavka(146, "Месечна Излезна Фактура", mesec, Funkcionet_Perbashketa.krijo_Dita_Fund(dat), istor_default_id, dat, analitika, konto, opis, iznosMKD, "D", newfid, Par_Mesec, Par_Godina, c_DataDo.Value)
                            istor_default_id += 1
                        End If
                    End If
                Next
            End If
            End Using
        Catch ex As Exception
            ' An error in any query or posting call shows a message and stops the loop there.
            ' Nothing here undoes the calls already made, and the click handler still goes on to
            ' PrgTemp_KnigStavki and closes the form.
            MsgBox(ex.ToString)
        End Try

    End Sub

End Class
