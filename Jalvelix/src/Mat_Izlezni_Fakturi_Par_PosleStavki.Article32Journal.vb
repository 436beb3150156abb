' Builds the journal lines for one outgoing invoice by calling Nalog_stavka once for each amount
' that is not zero. Every line passes 101, the same description, the journal number BR_NALOG and
' the date Data. The accounts used depend on the form-level pr1_Tip. A first Select matches six
' full codes, and a second Select matches any code whose first character is "0". None of the six
' codes starts with "0", so at most one branch posts on a given call. Every amount is read from
' the form's editors at call time, so the fields must be filled before this runs.
Option Compare Text

Imports System.Math
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BR_NALOG, Data, PLT and FID are passed unchanged to every line. Data appears twice on each
    ''' line, once through krijo_Dita_Fund and once as it is. SubAnali reaches only the buyer line,
    ''' and only outside case "663", which passes an empty string there. Nothing is returned; the
    ''' result is whatever Nalog_stavka records.
    ''' </summary>
    Public Sub Nalog_DDVMK_32_120(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ' Option Compare Text makes these string matches case-insensitive, which has no effect on
        ' codes made only of digits.
        Select Case pr1_Tip
            ' Case "310" posts the buyer line, then one line per rate base and per service amount,
            ' then a balancing pair that uses the fixed account "703000".
            Case "310"
                ' When Prg_Fin_Subanalitika is 0 the buyer line goes to the account in
                ' cmb_Kupuvac; with any other value it goes to the account in cmb_Analitika. The
                ' amount and the other arguments are the same either way, and every branch opens
                ' with this same choice.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' The test uses the rumb-rounded total, but the amount passed is the plain
                    ' CDbl of txt_IznosFaktura, whereas the other lines pass rumb values. Only
                    ' this line receives cmb_DataDo's value; the rest pass an empty string in that
                    ' slot.
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                End If

                ' Each rate base gets its own "P" line on the account in cmb_7_5 or cmb_7_18 and
                ' is skipped when it rounds to zero. These lines put cmb_ProdMesto's value in the
                ' slot where the buyer line puts SubAnali.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                ' The service amounts at the two rates are posted like the bases, but to the
                ' accounts in cmb_Usluga5 and cmb_Usluga18, and no fixed-account line is paired
                ' with them.
                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Case "633" posts the same lines as "310" but uses the fixed account "700000", then
            ' adds the rate-difference lines further down.
            Case "633"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                End If

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' The test counts only the two bases that are posted, so a line with a zero
                ' amount is skipped.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' ova e za razlkata provereno ve
                Dim razlika5, razlika18 As Double
                ' Both differences start at zero, so a base that is zero or negative adds nothing.
                ' The tests below compare the raw editor values, not rumb results, with zero.
                razlika5 = 0
                razlika18 = 0
                ' Each difference is its base times the rate, divided by 100 and rounded by rumb.
                ' For example, a base of 200 at 5 gives 200*5/100 = 10, and a base of 150 at 18
                ' gives 150*18/100 = 27.
                If txt_ProdVredBezDDV5.Value > 0 Then razlika5 = rumb(CDbl((txt_ProdVredBezDDV5.Value * 5) / 100))
                If txt_ProdVredBezDDV18.Value > 0 Then razlika18 = rumb(CDbl((txt_ProdVredBezDDV18.Value * 18) / 100))

                ' The summed difference goes to the "P" side of the cmb_ProdMesto account, and
                ' each part goes to the "D" side of its own fixed account, so the three lines
                ' balance. With differences of 10 and 27 this posts 37 on "P", 10 on "664005" and
                ' 27 on "664018".
                If rumb(razlika5 + razlika18) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, razlika5 + razlika18, "P", FID, cmb_ProdMesto.Value, "")
                If razlika5 > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, razlika5, "D", FID, cmb_ProdMesto.Value, "")
                If razlika18 > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, razlika18, "D", FID, cmb_ProdMesto.Value, "")
            ' Case "351" repeats "310" line for line, including the fixed account "703000", and
            ' has no rate-difference lines.
            Case "351"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                End If

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")


                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
            ' Case "630" uses the fixed account "700000" like "633" but adds no rate-difference
            ' lines.
            Case "630"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                End If

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' This test also adds the rounded txt_DDV_5 and txt_DDV18 amounts, but only the
                ' two bases are posted. So when the bases sum to zero and the VAT amounts do not,
                ' a line is still posted, with amount zero.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) + rumb(CDbl(txt_DDV_5.Value)) + rumb(CDbl(txt_DDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Case "660" uses the fixed account "701000" and adds no rate-difference lines.
            Case "660"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                End If

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Case "663" uses "701000" like "660" and adds the same rate-difference lines as
            ' "633".
            Case "663"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        ' In this case the buyer line passes an empty string where every other
                        ' branch passes SubAnali.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, "", CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, "", CStr(cmb_DataDo.Value))
                    End If
                End If

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' ova e za razlkata provereno ve
                Dim razlika5, razlika18 As Double
                razlika5 = 0
                razlika18 = 0
                ' The rounding works as in "633": a base of 1000 at 18 gives 180, and a negative
                ' base leaves its difference at 0.
                If txt_ProdVredBezDDV5.Value > 0 Then razlika5 = rumb(CDbl((txt_ProdVredBezDDV5.Value * 5) / 100))
                If txt_ProdVredBezDDV18.Value > 0 Then razlika18 = rumb(CDbl((txt_ProdVredBezDDV18.Value * 18) / 100))

                ' The three lines balance in the same way as in "633". Because the "664005" and
                ' "664018" lines each test their own part, a difference of 0 at one rate posts
                ' only the other rate's line.
                If rumb(razlika5 + razlika18) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, razlika5 + razlika18, "P", FID, cmb_ProdMesto.Value, "")
                If razlika5 > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, razlika5, "D", FID, cmb_ProdMesto.Value, "")
                If razlika18 > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, razlika18, "D", FID, cmb_ProdMesto.Value, "")
        End Select
        ' This second Select runs after the first one whatever that one matched, and it looks only
        ' at the first character. Substring(0, 1) needs pr1_Tip to hold at least one character. An
        ' empty string raises ArgumentOutOfRangeException, and Nothing raises
        ' NullReferenceException.
        Select Case pr1_Tip.Substring(0, 1)
            ' A code starting with "0" posts the buyer line, the base and service lines, and then
            ' the balancing pair, with no rate-difference lines.
            Case "0"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, CStr(cmb_DataDo.Value))
                    End If
                End If

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' Here the "P" line on the cmb_ProdMesto account comes before the "D" line on
                ' "701000", the reverse of the order in the cases above. Both lines carry the same
                ' rounded sum of the bases and are skipped together when that sum is zero.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

        End Select

    End Sub

End Class
