' Posts reversing journal lines for an outgoing invoice. Each amount is read from a form field,
' passed through rumb, multiplied by -1 and sent to Nalog_stavka under journal number BR_NALOG, so
' the reversal hits the same accounts and sides with the opposite sign. The invoice type in
' pr1_Tip picks the block that runs: an exact code (310, 633, 351, 660, 663) or a first character
' of 0. None of those exact codes starts with 0, so a given type posts from one block or from
' none. Option Compare Text makes the Select Case string tests case-insensitive, which does not
' matter for these digit codes.
Option Compare Text

Imports Jalvelix.Funkcionet_Perbashketa
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    'Storno na nalog
    Public Sub Nalog_DDVMK_121_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)


        ' Matches on the whole type code. Each of the five cases posts the same sequence of lines:
        ' customer, three VAT-bucket sales lines, the income account, two extra-service lines and
        ' the sales point. They differ only in the fixed income account number. Any other code
        ' posts nothing here and is left to the prefix test further down.
        Select Case pr1_Tip
            Case "310"
                'Storno Domasno Fakturirana Usluga

                'Domasen kupuvac - storno
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' A setting of 0 posts the customer line on the account from cmb_Kupuvac, and
                    ' any other value uses cmb_analitika. Both branches pass SubAnalKonto and
                    ' cmb_DataDo.Value as the last two arguments. Every other line here passes
                    ' cmb_ProdMesto.Value and an empty string instead.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Prodazna vrednost bez DDV 0
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' Each VAT bucket (0, 5, 18) posts to its own account from cmb_7_0, cmb_7_5 or
                ' cmb_7_18, and only when it is non-zero. For example, buckets of 0, 100 and 200
                ' post two lines on side P: -100 on the cmb_7_5 account and -200 on the cmb_7_18
                ' account.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prihod od uslugi
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The income line carries the negated sum of the three buckets, so 0, 100 and
                    ' 200 give -300 on 703000, side D. The guard tests the sum, not each bucket.
                    ' Buckets of 100 and -100 still post their own two lines above, but no income
                    ' line here. The extra-service amounts are not part of this sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                'Dodatni uslugi
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' Extra services post on the accounts chosen in cmb_Usluga5 and cmb_Usluga18, each
                ' negated and skipped when zero. They are posted whether or not the bucket sum is
                ' zero.
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prodazno mesto - storno
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Uses the same sum and the same guard as the income line, so the two are
                    ' posted together or skipped together. This one goes on side P against the
                    ' sales point account. With buckets 0, 100 and 200, the sales point gets -300
                    ' on P, matching the -300 on D above.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Same steps and account sources as 310. Only the income account differs.
            Case "633"
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' The customer line again follows the setting: cmb_Kupuvac when it is 0,
                    ' otherwise cmb_analitika.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Prodazna vrednost bez DDV 0
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' The bucket lines are unchanged from 310, each skipped when its rounded value is
                ' zero.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prihod od uslugi
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The income line for this code goes to 700000 instead of 703000, again side D
                    ' with the negated bucket sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                'Dodatni uslugi
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prodazno mesto - storno
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The sales point line matches 310, so it offsets the 700000 line by the same
                    ' negated sum on side P.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Posts exactly what 310 posts, including the 703000 income account. Only the matched
            ' code differs.
            Case "351"
                'Storno Nadomasno Fakturirana Usluga

                'Domasen kupuvac - storno
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Prodazna vrednost bez DDV 0
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prihod od uslugi
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' As in 310, the income line is 703000 on side D, and the extra services below
                    ' are not added into its sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                'Dodatni uslugi
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prodazno mesto - storno
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Codes 660 and 663 both put the income line on 701000. Every other step matches 310.
            Case "660"
                'Nacelnici vo sluzba

                'Domasen kupuvac - storno
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If

                'Prodazna vrednost bez DDV 0
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prihod od uslugi
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The income account is 701000 here. With buckets 50, 0 and 0, this posts -50
                    ' on D, and the sales point line below posts -50 on P.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                'Dodatni uslugi
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prodazno mesto - storno
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Posts the same lines as 660, including the 701000 income account.
            Case "663"
                'Nacelnici vo sluzba

                'Domasen kupuvac - storno
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If

                'Prodazna vrednost bez DDV 0
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prihod od uslugi
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Uses the same sum, guard and side D as in 660, on account 701000.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                'Dodatni uslugi
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Prodazno mesto - storno
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The sales point line mirrors the income line's amount on side P and is
                    ' skipped when the bucket sum is zero.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
        End Select

        ' A second, separate test on the first character of pr1_Tip, run after the exact-match
        ' block. pr1_Tip must hold at least one character here, because Substring(0, 1) throws
        ' ArgumentOutOfRangeException on an empty string.
        Select Case pr1_Tip.Substring(0, 1)
            ' Codes starting with 0 post the customer, bucket and extra-service lines as the exact
            ' cases do. The order differs: the extra services come before the sum-based lines, and
            ' the sales point line comes before the income line.
            Case "0"
                '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&
                'PRIHODI OD PRODAJBI NA DOMASEN PAZAR'
                '&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&&

                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' The customer account source depends on Prg_Fin_Subanalitika in the same way
                    ' as in the exact cases, with SubAnalKonto and cmb_DataDo.Value passed last.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Prodazna vrednost bez DDV 0
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' Each bucket is posted only when non-zero, side P, with the sales point passed as
                ' the last account argument.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Dodatni uslugi
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' Extra services on the cmb_Usluga5 and cmb_Usluga18 accounts, independent of the
                ' bucket sum tested below.
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                ''Prihod od prodazba na domasen pazar'
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The sales point line on side P carries the negated bucket sum. It has the
                    ' same guard as the income line that follows, so both appear or neither does.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'Prihod od uslugi'
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The income line goes to 701000 on side D with the same negated sum. For
                    ' example, buckets of 0, 40 and 60 give -100 here and -100 on the sales point
                    ' line above. The extra services are not included.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
        End Select
    End Sub

End Class
