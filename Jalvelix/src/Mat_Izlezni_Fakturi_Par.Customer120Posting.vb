' Builds the ledger lines for one outgoing invoice by calling Nalog_stavka once per nonzero
' amount. Every call carries the same fixed header: document code 101, the fixed description,
' BR_NALOG, the date passed both through krijo_Dita_Fund and as is, then PLT and FID. Each amount
' is read from a form field through rumb. Each account comes from a combo or from a fixed code
' written into the call. Which lines are written depends on an exact match on pr1_Tip followed by
' a match on its first character. The reversal method in this class posts a subset of these lines
' with the amounts multiplied by -1.
Option Compare Text

Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win
Imports Telerik.Reporting
Imports Telerik.WinControls.UI
Imports Telerik.Reporting.Drawing

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts the ledger entries for the saved outgoing invoice under entry number BR_NALOG. The
    ''' lines posted depend on pr1_Tip. "D" lines are debits and "P" lines are credits. Every amount
    ''' is read from the form controls at call time, so those controls must already hold the final
    ''' invoice values.
    ''' </summary>
    Public Sub Nalog_DDVMK_120(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)
        ' This block matches whole type codes. The second Select below matches only the first
        ' character of the code. None of the codes here begins with "0", so for any one type at
        ' most one of the two blocks posts lines.
        Select Case pr1_Tip
            ' Each Case repeats the full set of calls for its type instead of sharing code. A
            ' change to one posting rule, such as a VAT account, has to be made in every Case that
            ' posts it and in the "0" branch.
            Case "310" 'ОБ-фактура за домашен промет - РЕВЕРС
                ' Every posting in this method is guarded by its own amount being nonzero. A zero
                ' amount posts nothing, while a negative amount still posts on the same debit or
                ' credit side as a positive one.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' With the subanalytics setting at 0 the customer is debited on cmb_Kupuvac;
                    ' otherwise the same amount goes to cmb_analitika.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' Only the customer line carries SubAnalKonto and cmb_DataDo. Every other
                        ' line in this method passes cmb_ProdMesto and an empty string in those
                        ' positions.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        ' Both branches pass the same amount, side, SubAnalKonto and cmb_DataDo
                        ' value, and only the account differs. A change to the customer line must
                        ' therefore be made in both branches.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' For goods, this type posts VAT only at 5% and 18%. The 10% goods fields are read
                ' only by the import types.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    ' In this Case the debits are the invoice total, plus the goods sum on 703000.
                    ' The credits are goods VAT, each goods base, each service amount, each
                    ' service VAT, and the goods sum again on the point-of-sale account. The entry
                    ' therefore balances only when the total equals VAT plus net goods plus
                    ' services plus service VAT. For example, net goods of 1000 at 18% with VAT
                    ' 180 and no services need a total of 1180.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Each VAT rate is tested on its own field. An invoice with VAT at only one rate
                ' posts only that rate's line.
                If rumb(txt_DDV18.Value) <> 0 Then
                    ' VAT accounts are fixed codes written into each call, while revenue accounts
                    ' come from the combos. Moving VAT to another account means editing every call
                    ' that names 230005, 230010 or 230018.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Goods revenue is credited per VAT rate to the account chosen in the matching
                ' cmb_7_ combo.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    ' Goods lines here run in the order 5, 18, 0 percent, while most other types
                    ' post the 0 percent line first. The accounts and amounts are the same either
                    ' way.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The 0 percent base has no VAT line. Its only postings are this revenue credit
                ' and its share of the 703000 and point-of-sale pair.
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' This debit to 703000 is paired with the credit to the point-of-sale account
                ' below, and both use the same summed goods amount. With net goods of 100 at 5%,
                ' 200 at 18% and 50 at 0%, the rate accounts get credits of 100, 200 and 50,
                ' 703000 is debited 350, and cmb_ProdMesto is credited 350.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The pair is guarded by the sum, not by each base. Bases of 100 and -100 with
                    ' 0 at 0 percent post both rate lines above but neither line of the pair.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    ' Services are credited per rate to the cmb_Usluga accounts with no offsetting
                    ' debit, unlike goods.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Services are posted at 0, 5, 10 and 18 percent. In this type, services therefore
                ' get a 10 percent line even though no 10 percent goods line is posted.
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Service VAT goes to the same 2300xx accounts as goods VAT but as a separate
                ' line. One account can therefore receive two credit lines for the same invoice.
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The 10 percent service amount and its VAT are tested separately, so either line
                ' can be posted without the other.
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    ' In 633, 663 and the "0" branch, 230010 also receives 10 percent goods VAT.
                    ' In those types it can hold both a goods line and a service line.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' This credit to the point-of-sale account offsets the 703000 debit above, so
                ' those two lines cancel each other in the entry.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' cmb_ProdMesto.Value is used both as the account and as the analytic argument
                    ' of this line. The point-of-sale choice therefore fills two fields at once.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Import type: unlike 310, this type also posts goods and VAT at 10%.
            Case "633" 'ОБ-фактура за увоз
                ' The customer debit is written the same way in every Case and in the "0" branch.
                ' A change to how the customer is booked has to be repeated in each.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' VAT at each rate is credited here and debited again below on the matching 634
                ' account for the same amount. The VAT pair therefore nets to zero, leaving the
                ' customer debit to balance against revenue.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Only 633, 663 and the "0" branch read the 10 percent goods VAT field. Only the
                ' two import types pair it with a mirror debit.
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                'Увозни Царински
                If rumb(txt_DDV_5.Value) <> 0 Then
                    ' This is the mirror debit for the VAT credited above. For example, VAT of 180
                    ' at 18% gives a credit of 180 to 230018 and a debit of 180 to 634018.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634005", PLT, rumb(txt_DDV_5.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                ' Each mirror debit tests the same field as its credit above. For any rate, the
                ' 2300xx credit and the 634xxx debit are written together or not at all.
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634010", PLT, rumb(txt_DDV_10.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634018", PLT, rumb(txt_DDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The 10 percent goods base is credited to the account chosen in cmb_7_10. It is
                ' also part of the 700000 debit sum below.
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The offsetting debit for this type goes to 700000, not 703000.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: goods of 50 at 0%, 100 at 5%, 200 at 10% and 1000 at 18% give one
                    ' 700000 debit of 1350. That debit stands against four rate credits that also
                    ' total 1350.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The service lines in this Case are the same as in 310. Services get no mirror
                ' debit, so only goods VAT is paired in this type.
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' For import types the point-of-sale credit also includes the goods VAT, and the
                ' line is posted even when only VAT is nonzero. For example, net 1000 at 18% with
                ' VAT 180 credits 1180 here, while 700000 is debited only 1000.
                If rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) _
                 + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) <> 0 Then
                    ' This Case debits the total T, the VAT v again on 634xxx, and net goods g on
                    ' 700000. It credits v, g, g + v on the point-of-sale account, services s and
                    ' service VAT sv. The entry therefore balances when T = g + v + s + sv. For
                    ' example, net 1000 with VAT 180 and no services needs a total of 1180.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) _
                                    + rumb(txt_DDV_5.Value) + rumb(txt_DDV18.Value) + rumb(txt_DDV_10.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' This type follows the same pattern as 310: goods at 0%, 5% and 18%, with the offset
            ' through 703000 and the point-of-sale account.
            Case "351" 'ОБ-фактура за промет - ДОМАШЕН
                ' 351 differs from 310 only in the order of the goods lines and of the summed
                ' terms. Every account, side and test is the same.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' For 351, goods VAT is credited only at 5 and 18 percent, as in 310.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The amounts are added in a different order than in the test above, but they
                    ' are the same three amounts.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The test and the amount list the three bases in different orders. Both
                ' expressions contain the same bases as the 703000 debit above.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' This type has the same layout as 351, but the goods offset is debited to 701000.
            Case "660" 'ОБ-фактура за домашен промет
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' Like 310 and 351, this type reads no 10 percent goods field and no 10 percent
                ' goods VAT field.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Example: goods of 40 at 0%, 60 at 5% and 100 at 18% debit 701000 by 200. The
                    ' point-of-sale credit at the end of this Case is also 200.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' This import type follows 633, but the mirror VAT debits go to 664xxx accounts and
            ' the goods offset goes to 701000.
            Case "663" 'ОБ-фактура за увоз
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' The goods VAT credits for this type are the same three as in 633, including
                ' 230010.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' These are the mirror VAT debits for this type, one per rate, each equal to the
                ' VAT credited above.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    ' Example: VAT of 50 at 5% credits 230005 by 50 above and debits 664005 by 50
                    ' here. The pair leaves the entry's balance unchanged.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, rumb(txt_DDV_5.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664010", PLT, rumb(txt_DDV_10.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, rumb(txt_DDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' This sum includes 10% goods, unlike the domestic types.
                If rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The service postings for this type match those of 633 line for line.
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' As in 633, the point-of-sale credit here includes VAT at all three rates on top
                ' of the net goods amounts.
                If rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) _
                 + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) <> 0 Then
                    ' The entry balances when the invoice total equals net goods at all four
                    ' rates, plus goods VAT, plus services, plus service VAT. For example, 1000 at
                    ' 18% with VAT 180 and 200 at 10% with VAT 20 need a total of 1400 before
                    ' services.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) _
                                    + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' This type posts only the customer debit and the service lines. Any goods or
            ' goods-VAT amounts on the form are not posted for it.
            Case "740" 'ОБ-фактура за увоз
                ' With no goods lines, this debit balances only against the service and service
                ' VAT credits below. The total must therefore equal their sum; services of 100 at
                ' 18% with VAT 18 need a total of 118.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Service VAT for this type goes to the same fixed 2300xx accounts as in the other
                ' Cases.
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
        End Select
        ' This runs after the exact-code block for every type. pr1_Tip must hold at least one
        ' character, because Substring(0, 1) throws on an empty string and on Nothing.
        Select Case pr1_Tip.Substring(0, 1)
            ' This posts for every type code that starts with "0", goods and services at each rate.
            Case "0" 'ОБ-фактура за промет - ДОМАШЕН
                ' Codes such as "0" or "01" reach this branch. A code that is not listed above and
                ' does not start with "0", such as "999", posts no line at all.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' This branch credits goods VAT at 5, 10 and 18 percent with no mirror debits,
                ' unlike the import types.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The 10 percent goods credit is posted here but is left out of the point-of-sale
                ' and 701000 pair below. That pair uses only the 0, 5 and 18 percent bases.
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                'USLUGI
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    ' The service lines in this branch are the same set as in the exact-code Cases
                    ' that post services.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' In this branch the point-of-sale credit is made before the 701000 debit, the
                ' reverse of the exact-code cases. Both use the same three-amount sum, so they
                ' still cancel.
                If rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' The pair below cancels, and the 10 percent base is credited only once. The
                    ' entry therefore balances when the total equals goods VAT, plus net goods at
                    ' all four rates, plus services, plus service VAT.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' This repeats the test above on the same sum. Both lines of the pair are always
                ' posted together or not at all.
                If rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Example: bases of 50, 100, 300 and 200 at 0, 5, 10 and 18 percent make this
                    ' debit and the credit above 350 each. The 300 at 10 percent appears only on
                    ' its cmb_7_10 line.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
        End Select
    End Sub
End Class
