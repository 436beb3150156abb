' Posts a negated set of journal lines for an outgoing invoice by calling Nalog_stavka once per
' nonzero amount, with every amount multiplied by -1. The invoice type in pr1_Tip is tested twice
' in turn: first against the explicit codes 310, 351, 633, 660 and 663, then by its first
' character "0". The two tests never both post, because none of the explicit codes starts with
' "0". A type that matches neither test posts nothing. Amounts come from the form's numeric
' fields, accounts from its combo boxes, and all lines share the order number, dates, PLT and FID
' passed in. Option Compare Text makes the string comparisons below case-insensitive text
' comparisons.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every line is written with code 101, the same description, BR_NALOG, krijo_Dita_Fund(Data)
    ''' and Data, so all of them belong to one order. Only the account, the amount, the "D"/"P" flag
    ''' and the two trailing arguments vary. The fourth-from-last argument is SubAnali for customer
    ''' lines and cmb_ProdMesto.Value for all the others. The last argument is cmb_DataDo.Value for
    ''' customer lines and "" for the others.
    ''' </summary>
    Sub Nalog_DDVMK_121_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        '----Knizenje Nalog - Zemanje na Ddv vo Makedonija Ne-platec vo DDV-----

        Select Case pr1_Tip
            ' Types 310 and 351 share one branch, and its goods total goes to the fixed account
            ' 703000. Apart from that account, the branch matches the 633, 660 and 663 branches
            ' line for line.
            Case "310", "351"

                ' The invoice total is posted on the customer account only when the setting is 0.
                ' Any other setting value posts it on the cmb_Analitika account instead, and
                ' exactly one of the two is written.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' The zero test rounds with rumb, but the posted amount is the unrounded
                    ' txt_IznosFaktura.Value negated. A total that rounds to 0 writes no customer
                    ' line at all.
                    If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If


                ' Goods at the 5% rate are posted on cmb_7_5 with flag "P", using the rounded and
                ' negated value. For example, 100 becomes -100.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' Goods at the 18% rate go to cmb_7_18 in the same way. The 5% and 18% lines are
                ' each skipped independently when their rounded value is 0.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The goods total is the sum of the two rounded goods amounts, so it always equals
                ' the sum of the two lines above. For 100 and 200 the total posts -300 to 703000
                ' with "D". If the amounts are 100 and -100, both individual lines post but the
                ' sum is 0, so this line and the cmb_ProdMesto line below are skipped.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If


                ' Service amounts are posted on their own accounts with "P". They never enter the
                ' goods sums, so they get no matching "D" total line.
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The 18% service line mirrors the 5% one, using cmb_Usluga18 and
                ' txt_uslugaIznos18.
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The same goods sum is posted a second time, on the cmb_ProdMesto.Value account
                ' with "P". With 100 and 200 this writes -300 there, and cmb_ProdMesto.Value also
                ' fills the fourth-from-last argument.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Type 633 books revenue to 700000.
            Case "633"

                ' The customer-line choice by Prg_Fin_Subanalitika repeats exactly as in the
                ' 310/351 branch.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If


                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' For 633 the goods total goes to 700000 instead of 703000. All other lines in
                ' this branch are unchanged.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If


                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The goods sum is posted again on cmb_ProdMesto with "P", matching the 310/351
                ' branch.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Only 660 and 663 post anything in Case Else. Any other code, including every type
            ' starting with "0", falls through here without a line and is handled, if at all, by
            ' the next Select.
            Case Else


                If pr1_Tip = "660" Then

                    ' For 660 the customer line uses the same choice by setting.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                            Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                    Else
                        If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                            Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                    End If

                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    ' Type 660 sends the goods total to 701000 with "D".
                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                ElseIf pr1_Tip = "663" Then

                    ' Type 663 is identical to 660, including the 701000 goods total.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                            Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                    Else
                        If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                            Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                    End If

                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    ' The goods total for 663 is posted to 701000, the same as for 660.
                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                    ' The last line of the 663 branch repeats the goods sum on cmb_ProdMesto with
                    ' "P".
                    If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                    End If


                End If

        End Select


        ' This test takes the first character of pr1_Tip, so pr1_Tip must be at least one
        ' character long. An empty string makes Substring throw, and Nothing throws before any
        ' comparison. By the time this runs, the first Select has already posted whatever it
        ' matched.
        Select Case pr1_Tip.Substring(0, 1)
            ' Types starting with "0" post the same lines as 660/663. The order differs: both
            ' service lines come before the two goods-total lines.
            Case "0"

                ' The customer line is chosen by the same setting test as in the first Select.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * -1, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If


                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' Here the cmb_ProdMesto "P" total is written before the 701000 "D" total, the
                ' reverse of the first Select. With goods 100 and 200, both lines post -300.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The goods total goes to 701000 with "D" after the cmb_ProdMesto line. It is
                ' skipped under the same zero-sum condition.
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

        End Select


    End Sub

End Class
