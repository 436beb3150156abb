' Builds the journal lines for one outgoing invoice by calling Nalog_stavka once for each non-zero
' amount, with the same journal number, date, PLT and FID on every line. The form's invoice type
' pr1_Tip picks the block. Five exact codes are handled in the first Select Case, and any code
' starting with "0" in the second. None of the five codes starts with "0", so at most one block
' runs per call. Each block debits the customer with the invoice total, credits the goods bases
' and the service amounts to accounts chosen in the form, then debits a fixed account with the
' summed goods base and credits cmb_ProdMesto.Value with the same sum. No line takes a VAT amount.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Imports Infragistics.Win
Imports System.Math
Imports MySql.Data.MySqlClient
Imports DunaComputers.Fiscal.Razvigorec

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BR_NALOG, Data, PLT and FID go unchanged into every call, and Data also feeds
    ''' krijo_Dita_Fund for the fourth argument. SubAnali is passed only on the customer debit line.
    ''' Every other line takes cmb_ProdMesto.Value in that position, and an empty string as the last
    ''' argument where the customer line takes cmb_DataDo.Value.
    ''' </summary>
    Sub Nalog_DDVMKJO(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)


        ' Only these five exact codes match here, and Option Compare Text makes the string
        ' comparison ignore case. Any other code falls through to the second Select Case below
        ' with no line written yet.
        Select Case pr1_Tip
            ' Lines are written in this order: customer debit, the two base credits, the
            ' fixed-account debit, the two service credits and then the cmb_ProdMesto credit. The
            ' 633, 351, 660 and 663 blocks keep the same order.
            Case "310"

                ' The customer debit goes to cmb_Kupuvac.Value when the setting is 0 and to
                ' cmb_Analitika.Value for any other value. Amount, side "D", SubAnali and
                ' cmb_DataDo.Value are the same on both paths.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' The zero test uses the rumb result, but the amount passed is CDbl of the raw
                    ' value. So the debit carries the total as entered, not the rumb result.
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' The 5% base is credited ("P") to the account in cmb_7_5, and the next line does
                ' the same for the 18% base with cmb_7_18. Each line is skipped on its own when
                ' its base is zero.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                ' Both bases go to 703000, and each base has its own credit line above.
                ' For example, 100 at 5% and 200 at 18% debit 300 here, and the cmb_ProdMesto
                ' credit below takes the same 300.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                ' Service amounts are credited to cmb_Usluga5 and cmb_Usluga18 but never enter the
                ' goods sum, so the fixed-account debit and the cmb_ProdMesto credit leave them
                ' out. For example, bases 100 and 0 with a 5% service of 40 give credits of 100
                ' and 40, a debit of 100 to 703000 and a credit of 100 to cmb_ProdMesto.
                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                ' Here cmb_ProdMesto.Value is both the account and the subanalytic argument. In
                ' the other lines it fills only the subanalytic position.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Posts the same lines in the same order as 310, except that the summed goods base is
            ' debited to 700000.
            Case "633"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' As in the other types, this test counts only the two bases, so no credit is
                ' written when only VAT is non-zero. The amount is the sum of the two bases.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Same lines, accounts and order as 310, including the debit to 703000; only the
            ' matched code differs.
            Case "351"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Same as 310, but the summed goods base is debited to 701000.
            Case "660"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

            ' Same accounts and order as 660, but every test after the customer debit uses > 0
            ' instead of <> 0.
            Case "663"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' With > 0, a negative base writes no line. Bases of 100 and -30 credit 100 to
                ' cmb_7_5 and skip cmb_7_18, yet the sum of 70 still passes the tests below, so 70
                ' is debited to 701000 and 70 credited to cmb_ProdMesto. Bases of -100 and 0 leave
                ' only the customer debit, whose test still uses <> 0.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")

                ' Negative service amounts are skipped by the same > 0 rule, while the <> 0 blocks
                ' would post them.
                If rumb(CDbl(txt_uslugaIznos5.Value)) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                ' The test and the amount both use the sum of the two bases. With 100 and 50 it
                ' credits 150; with 0 and 50 it credits 50.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) > 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
        End Select
        ' Only the first character is tested, so every code starting with "0" lands here. pr1_Tip
        ' must hold at least one character, since Substring(0, 1) throws on a shorter string.
        Select Case pr1_Tip.Substring(0, 1)
            ' Uses the same accounts as 660 in a different order. The service credits come right
            ' after the base credits, and the cmb_ProdMesto credit comes before the 701000 debit.
            Case "0"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(CDbl(txt_IznosFaktura.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, CDbl(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' The base credits use the same <> 0 tests and the same cmb_7_5 and cmb_7_18
                ' accounts as in 310.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(CDbl(txt_uslugaIznos5.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(CDbl(txt_uslugaIznos5.Value)), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(CDbl(txt_uslugaIznos18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(CDbl(txt_uslugaIznos18.Value)), "P", FID, cmb_ProdMesto.Value, "")

                ' With bases of 0 and 0, neither this credit nor the 701000 debit below is
                ' written, even when the service amounts are non-zero.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "P", FID, cmb_ProdMesto.Value, "")
                ' Bases of 100 and 200 give a debit of 300 to 701000, the same 300 credited to
                ' cmb_ProdMesto on the line above.
                If rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(CDbl(txt_ProdVredBezDDV5.Value)) + rumb(CDbl(txt_ProdVredBezDDV18.Value)), "D", FID, cmb_ProdMesto.Value, "")
        End Select

    End Sub

End Class
