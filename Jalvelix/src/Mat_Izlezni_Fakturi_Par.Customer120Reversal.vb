' Reverses one outgoing invoice in the ledger. It reads this form's amount boxes and account combo
' boxes and calls Nalog_stavka once for each non-zero amount. Control passes through two Select
' statements on the form-level code pr1_Tip. The first matches six whole codes, each with its own
' list of entries, and the second looks only at the first character and handles codes beginning
' with "0". The caller must fill pr1_Tip, the amount boxes and the combo boxes before the call,
' because the method reads them directly and takes only BR_NALOG, Data, PLT, FID and SubAnalKonto
' as arguments. Option Compare Text makes the string comparisons in both Select statements ignore
' letter case.
Option Compare Text
Imports Infragistics.Win
Imports Infragistics
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports BarcodeLib
Imports Infragistics.Win.UltraWinGrid
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports System.Data.Sql
Imports Ionic.Zip
Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts the storno of one sales invoice into ledger order BR_NALOG. Every amount is the
    ''' invoice amount with its sign flipped, so these entries cancel the original postings line by
    ''' line. The customer entry carries SubAnalKonto and cmb_DataDo. Every other entry carries
    ''' cmb_ProdMesto and an empty last argument. All entries share the same first argument 101, the
    ''' same text, the same PLT and the same FID, which ties them to one invoice.
    ''' </summary>
    Sub Nalog_DDVMK_120_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)
        ' Only the six codes listed below match here. Any other pr1_Tip posts nothing in this
        ' Select and relies on the second Select further down.
        Select Case pr1_Tip
            'Servisen smetki
            Case "310"
                ' Each entry is guarded by a non-zero check, so a blank or zero field adds no line
                ' to the order. The same rumb value is used both in the check and in the posted
                ' amount.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' With Prg_Fin_Subanalitika at 0 the customer line posts to cmb_Kupuvac.Value.
                    ' With any other value it posts to cmb_analitika.Value. The amount and side
                    ' are the same in both branches.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' The customer line is the only "D" entry that covers service amounts and
                        ' service VAT. The order balances only when txt_IznosFaktura already
                        ' includes them.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        ' Only the account argument differs from the branch above. SubAnalKonto
                        ' and cmb_DataDo are passed in the same places, so switching
                        ' Prg_Fin_Subanalitika moves the storno to another account without
                        ' changing its last two arguments.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' Output VAT for goods goes to a fixed account per rate field. Service VAT further
                ' down goes to the same three accounts, so one account can receive two storno
                ' lines for one invoice.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    ' Every call in this method repeats the same five leading arguments: 101, the
                    ' fixed text, BR_NALOG, krijo_Dita_Fund(Data) and Data. krijo_Dita_Fund is
                    ' evaluated again on each call with the same Data, not once up front.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The 10 box pairs with account 230010, just as the 5 box pairs with 230005 above.
                ' Every case that posts goods VAT keeps this same box-to-account pairing.
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The 18 box is named txt_DDV18, without the underscore that txt_DDV_5 and
                ' txt_DDV_10 carry. A search for txt_DDV_ misses it in every case of this method.
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Each goods net amount goes to the account chosen in its own combo box. An empty
                ' combo still posts if the amount is non-zero.
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Net goods at rate 0 have no VAT line of their own. Their amount reaches side
                    ' D only through the 703000 sum below and through the customer total.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    ' Each cmb_7_ box is read only for the goods line at its own rate. If two
                    ' rates point at one account, that account gets two separate storno lines.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    ' The rate-10 box is part of both the 703000 sum and the sales-point sum in
                    ' this case. The branch for codes starting with "0" at the end leaves it out
                    ' of both.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' This 703000 "D" entry and the sales-point "P" entry at the end of this case use
                ' the same net sum, so they offset each other. Example: net 18 = 1000, VAT 18 =
                ' 180, invoice 1180. "D" gets -1180 and -1000, which is -2180. "P" gets -180,
                ' -1000 and -1000, which is also -2180.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' If the four net boxes cancel out, for example net 5 = 100 and net 18 = -100,
                    ' the check sees 0 and this line is skipped. The two per-rate lines above
                    ' still post -100 and +100 on side P. The sales-point line is skipped by the
                    ' same test, so the order still balances.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                ' Service net amounts and their VAT post only on side "P". There is no sales-point
                ' or 703000 counterpart for them.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    ' Worked balance with services: net 5 = 200, VAT 5 = 10, service 18 = 100,
                    ' service VAT 18 = 18, invoice 328. Side D gets -328 and -200 from 703000,
                    ' which is -528. Side P gets -10, -200, -100, -18 and -200 from the sales
                    ' point, which is also -528.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    ' The service account for each rate comes from its own combo box, cmb_Usluga0
                    ' to cmb_Usluga18. These are independent of the cmb_7_ boxes used for goods at
                    ' the same rate.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    ' There is no service VAT box for rate 0. In every case a rate-0 service posts
                    ' one line, and each of the other three service rates can post two.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The sum is recomputed from the four goods fields rather than read from a total
                ' field. A change to the goods rate fields has to be made here and in the 703000
                ' entry together, or the two lines stop matching.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Both the account and the argument after side and FID are cmb_ProdMesto.Value
                    ' here, so this line names the sales point twice, once as the account it posts
                    ' to.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                'Promenet smetkovodstven plan
            Case "633"
                ' This chart posts VAT twice: once to 2300xx on "P" and once to 6340xx on "D". The
                ' sales-point entry at the end of the case includes VAT to balance that extra "D"
                ' side.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' Case 633 posts its customer line exactly as case 310 does. The differences
                    ' are the second set of VAT lines, the 700000 revenue account and the
                    ' sales-point total.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' The balance rule is the same as in 310. Side D adds the customer amount, the
                ' 6340xx lines and 700000. Side P adds goods VAT, goods, services and a
                ' sales-point line that already holds goods VAT. Example: net 18 = 1000, VAT 18 =
                ' 180, service 0 = 50, invoice 1230. D is -1230, -180 and -1000, or -2410. P is
                ' -180, -1000, -50 and -1180, also -2410.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' These mirror the three VAT entries above with the same amounts on the opposite
                ' side. Removing either group alone unbalances the order.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634005", PLT, rumb(txt_DDV_5.Value) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    ' 634010 takes exactly the amount that 230010 took earlier, and both are gated
                    ' by the same non-zero check, so either both lines exist or neither does.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634010", PLT, rumb(txt_DDV_10.Value) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634018", PLT, rumb(txt_DDV18.Value) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' From here the goods lines repeat those of case 310, with the same cmb_7_
                    ' accounts and the same sign handling.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Here the revenue account is 700000 rather than 703000. The net sum is the same
                ' four goods fields used in the other cases.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' If the net boxes cancel to zero but VAT is not zero, this line is skipped
                    ' while the sales-point line below still posts the VAT part. The 6340xx lines
                    ' then carry that part on side D, so the order still balances.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    ' With only service 10 = 100 and service VAT 10 = 10 on an invoice of 110,
                    ' side D gets -110 and side P gets -100 and -10. No 6340xx, 700000 or
                    ' sales-point line is made, because their checks read goods boxes only.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Unlike cases 310, 351 and 660, this total adds the three goods VAT fields to the
                ' net amounts. Example: net 18 = 1000 and VAT 18 = 180 give "D" -1180, -180 and
                ' -1000, which is -2360. "P" gets -180, -1000 and -1180, which is also -2360.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Service VAT boxes are not part of this seven-term sum, even though they post
                    ' to the same 2300xx accounts as goods VAT. Only the three goods VAT boxes are
                    ' added.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                'ЕСТ,физчки лица
            Case "351"

                ' This case posts the same lines as 310. The customer line, VAT, goods and
                ' services are identical, and revenue goes to 703000.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' Case 351 shares no code with 310. Its lines are written out again, so an
                    ' edit to one case does not reach the other.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' As in the other cases, each of the four goods fields is rounded before they are
                ' added.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    ' The check lists the goods boxes as 5, 18, 0, 10 and the amount lists them as
                    ' 5, 18, 10, 0. Both use the same four boxes, so the check and the amount test
                    ' the same sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The sales-point entry uses net goods only, without VAT, as in case 310.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Example: net 0 = 400, net 10 = 100, VAT 10 = 10, invoice 510. This line and
                    ' 703000 each carry -500. Side D is -510 and -500, and side P is -10, -400,
                    ' -100 and -500, so both sides total -1010.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


            Case "660"

                ' This case posts the same lines as 310, except that revenue goes to 701000
                ' instead of 703000.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' Only the revenue account sets 660 apart from 310 and 351, so their balance
                    ' rule holds here: the invoice equals goods VAT, net goods, services and
                    ' service VAT together.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    ' Apart from the 701000 account, this line has the same arguments and the same
                    ' four-box sum as the 703000 line of case 310.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The amount below adds four separately rounded goods fields. It should stay equal
                ' to the 701000 entry above so the two lines offset.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            Case "663"

                ' This case follows case 633, with 6640xx as the second VAT accounts and 701000 as
                ' the revenue account.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                If rumb(txt_DDV_5.Value) <> 0 Then
                    ' Case 663 posts goods VAT to the same 2300xx accounts as the other cases.
                    ' Only its second VAT set, on side D, differs from 633.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' These three "D" entries repeat the goods VAT amounts and are balanced by the VAT
                ' included in the sales-point total at the end of this case.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, rumb(txt_DDV_5.Value) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664010", PLT, rumb(txt_DDV_10.Value) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, rumb(txt_DDV18.Value) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    ' The check and the amount here both leave goods VAT out, while the
                    ' sales-point total at the end of this case puts it in. The 6640xx lines make
                    ' up the difference on side D.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) + rumb(txt_ProdVredBezDDV10.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    ' As in 633, services are balanced only against the customer amount. The
                    ' invoice box must therefore equal goods, goods VAT, services and service VAT
                    ' together for side D and side P to match.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' This total includes goods VAT, matching the 6640xx entries above. Example: net 5
                ' = 200 and VAT 5 = 10 give "D" -210 (customer), -10 and -200. "P" gets -10, -200
                ' and -210.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' This case posts only the customer line and service lines. It has no goods,
            ' VAT-per-rate or sales-point entries.
            Case "740"
                ' For code 740 the order balances only when the invoice box equals the service
                ' amounts plus service VAT, because no goods or goods VAT box is read anywhere in
                ' this case.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' The customer amount is multiplied by -1, as in every other customer
                        ' line in this method.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    ' Here the sign is flipped inside rumb rather than after it. The non-zero
                    ' check still uses the unsigned value.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    ' Service VAT at 5 still posts to 230005, so this code reaches the output VAT
                    ' accounts even though it posts no goods VAT line.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    ' Example: service 18 = 100, service VAT 18 = 18, invoice 118. Side D gets
                    ' -118 from the customer line, and side P gets -100 and -18, which is also
                    ' -118.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value * -1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Exit Select leaves only this first Select. The second Select below still runs,
                ' but "740" does not start with "0", so nothing further is posted for it.
                Exit Select
        End Select
        ' Substring(0, 1) needs pr1_Tip to be at least one character. An empty string throws
        ' ArgumentOutOfRangeException, and Nothing throws NullReferenceException. None of the six
        ' codes above starts with "0", so a code in this group is posted only by this branch.
        Select Case pr1_Tip.Substring(0, 1)
            ' This branch reads the 0, 5, 10 and 18 goods fields and the 0, 5, 10 and 18 service
            ' fields.
            Case "0"
                ' A code such as "05" reaches only this branch, because it matched no case above.
                ' A code such as "999" matches neither Select, and the method ends without posting
                ' any line.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' Unlike the six codes handled above, this branch posts goods VAT only once, to
                ' the 2300xx accounts on side P. It has no second VAT account on side D.
                If rumb(txt_DDV_5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV_10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Net goods at 10 post here through cmb_7_10, but the sales-point and 701000 lines
                ' at the end of this branch leave this box out of their sums.
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Balance rule for this branch: the invoice box must equal all four net goods
                ' boxes, goods VAT, services and service VAT, because the sales-point and 701000
                ' lines cancel each other.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV10.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_UslugaDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The sales-point total here covers net goods at 0, 5 and 18 without VAT, and it
                ' is posted before the revenue entry.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Revenue here goes to 701000 as in case 660, but this sum has three terms
                    ' where case 660 adds four, so the two expressions are not interchangeable.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The check below uses the same three goods fields as the posted amount, so it
                ' matches the sales-point line above.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: goods 10 = 100, VAT 10 = 10, invoice 110, no other amounts. The
                    ' three-box sum is 0, so neither this line nor the sales-point line posts.
                    ' Side D gets -110, and side P gets -10 and -100 from cmb_7_10, which is also
                    ' -110.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
        End Select
    End Sub

End Class
