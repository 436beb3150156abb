' Posts a reversal for an outgoing invoice as ledger lines, calling Nalog_stavka once for each
' nonzero amount on the form with that amount negated. The invoice type in pr1_Tip picks which
' amounts get their own lines and which fixed account takes the summed goods value. The first
' Select Case matches five exact type codes. The second matches any code whose first character is
' "0". None of the five exact codes starts with "0", so at most one block posts for a given type,
' and any other type posts nothing.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every line is posted under order BR_NALOG with code 101, the same description,
    ''' krijo_Dita_Fund(Data) and Data, so PLT and FID are passed through unchanged. Each amount is
    ''' read through rumb and multiplied by -1, so the lines carry the opposite sign of the form's
    ''' values. No line here takes a separate tax amount: only the invoice total, the goods values
    ''' at the two rates and the service amounts are posted.
    ''' </summary>
    Sub Nalog_DDVMKJO_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)

        ' Option Compare Text applies to these string cases, but the codes are all digits, so text
        ' comparison matches them exactly as binary comparison would.
        Select Case pr1_Tip
            Case "310"
                ' The customer line is the only "D" line that takes SubAnalKonto and
                ' cmb_DataDo.Value as its last two arguments. Every other line passes
                ' cmb_ProdMesto.Value and an empty string there.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' A setting of 0 posts the total against the account in cmb_Kupuvac. Any other
                    ' value posts it against the account in cmb_analitika, with the same amount
                    ' and arguments.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                ' For type 310, only the 5 goods value and the 5 service amount get their own "P"
                ' lines. The 18 goods value is never posted on its own line in this case, yet it
                ' still enters the two summed lines below.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                ' This "D" line and the "P" line to cmb_ProdMesto.Value both use the same summed
                ' amount, so they offset each other. For example, goods of 100 at 5 and 50 at 18
                ' post -150 debit to the fixed account and -150 credit to the cmb_ProdMesto.Value
                ' account. The test is on the sum, so values of 100 and -100 skip both lines.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                ' This closing "P" line is the credit half of the pair opened by the fixed-account
                ' line above. Removing one line without the other leaves the reversal unbalanced
                ' by the summed goods value.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
            ' Type 633 posts all four separate amounts, goods and services at both rates. It pairs
            ' the summed goods value with fixed account "700000" instead of "703000".
            Case "633"
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                ' Here the pair uses "700000". Apart from that account, the 633 block is the same
                ' line for line as the 351 block below.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")

            ' Type 351 posts the same lines as 633, but its fixed debit account is "703000", the
            ' one type 310 also uses.
            Case "351"
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")

            ' Type 660 follows the 633 and 351 layout with all four separate amounts, and its
            ' summed pair debits "701000".
            Case "660"
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")

            ' Type 663 posts like 310, with only the 5 goods and 5 service lines, but its summed
            ' pair debits "701000" instead of "703000".
            Case "663"
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)

                    End If
                End If
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
        End Select

        ' Substring(0, 1) throws if pr1_Tip is empty, so the type must have at least one character
        ' before this runs. A code such as "012" lands here, while "310" and the other exact codes
        ' fall through it unmatched.
        Select Case pr1_Tip.Substring(0, 1)
            Case "0"


                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * (-1), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                ' The "0" types post every separate amount: goods and services at both rates, each
                ' skipped only when its own value is zero.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                ' In this block the credit to cmb_ProdMesto.Value is posted before its matching
                ' "701000" debit, the reverse of the order in the exact-code blocks. Both lines
                ' carry the same negated sum, so the pair still offsets.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                ' The debit uses "701000" with the negated sum of both goods values. With 0 at 5
                ' and 200 at 18, it posts -200, matching the -200 credit on the line above.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")

        End Select

    End Sub

End Class
