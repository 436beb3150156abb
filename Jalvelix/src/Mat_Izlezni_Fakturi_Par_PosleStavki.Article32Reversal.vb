' Option Compare Text makes the string matches on pr1_Tip compare as text rather than as binary.
' Nalog_DDVMK_32_120_Storno reverses an outgoing invoice: it reads amounts from the form's
' controls, rounds most of them with rumb, negates them and writes each line through Nalog_stavka
' under order BR_NALOG. For every line it shares with Nalog_DDVMK_32_120, it uses the same account
' and side and flips only the sign. Control passes through two Select blocks in turn, first on the
' whole pr1_Tip and then on its first character. Nothing is kept between calls: every value comes
' from the arguments, the form controls and My.Settings.
Option Compare Text
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls.UI
Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reverses an outgoing invoice into order BR_NALOG. Every amount from the form is negated and
    ''' posted to the same side it would have on the original invoice. The set of lines and the
    ''' fixed revenue-side account depend on pr1_Tip. A type that is neither listed nor starts with
    ''' "0" posts nothing and raises no error. All lines share BR_NALOG, Data, PLT and FID.
    ''' </summary>
    Public Sub Nalog_DDVMK_32_120_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ' Fixed accounts by type: 310 and 351 use 703000, 633 and 630 use 700000, and 660 and 663
        ' use 701000. Codes starting with "0" also use 701000, in the block below.
        Select Case pr1_Tip
            ' Only an exact match of the whole pr1_Tip enters this branch. A code such as "0310"
            ' takes none of the full-code branches and is handled by the "0" block further down
            ' instead.
            Case "310"
                ' With Prg_Fin_Subanalitika = 0 the customer line goes to cmb_Kupuvac, otherwise
                ' to cmb_Analitika. Only this line carries SubAnali and cmb_DataDo.Value; the
                ' revenue lines pass cmb_ProdMesto.Value and an empty string instead.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then

                        ' The guard rounds the invoice total with rumb, but the amount posted is
                        ' the unrounded value negated. The revenue lines differ: they post
                        ' rumb(...) * (-1). A total that rounds to zero is skipped entirely.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)

                    End If
                Else
                    ' This line has the same guard and amount as the cmb_Kupuvac line and changes
                    ' only the account. When the total is nonzero after rounding, exactly one
                    ' customer line is posted in this branch.
                    If rumb(txt_IznosFaktura.Value) <> 0 Then

                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)

                    End If
                End If

                ' Goods revenue is reversed per tax rate on the "P" side. Each rate posts only
                ' when it is nonzero after rounding, so no zero-amount lines are written.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    ' rumb is applied before the sign flips, so the amount is the negated rounded
                    ' base. A 5% base of 100.004 that rounds to 100.00 posts -100.00 on the P
                    ' side, the opposite of the original credit.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Each rate is tested on its own. An invoice with only 18% goods posts the
                ' cmb_7_18 line and skips the cmb_7_5 line.
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' This "D" line and the cmb_ProdMesto "P" line at the end of the block carry
                    ' the same negated goods sum, so they offset each other. Example: goods of
                    ' 100.00 at 5% and 200.00 at 18% post -100.00 to cmb_7_5 and -200.00 to
                    ' cmb_7_18. They also post -300.00 here and -300.00 to cmb_ProdMesto.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If
                ' Services are reversed per rate to cmb_Usluga5 and cmb_Usluga18 only. No
                ' fixed-account or cmb_ProdMesto line is posted for them, so service amounts do
                ' not enter the offsetting pair.
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    ' Like every line except the customer line, the service lines pass
                    ' cmb_ProdMesto.Value as the subanalytic argument and an empty string as the
                    ' last argument.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' The two service rates are tested independently. A 5% service of 0 and an 18%
                ' service of 40 post a single line of -40 to cmb_Usluga18.
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' This test is the same as the one for the fixed-account line, so the offsetting
                ' pair is either posted together or skipped together. If the two bases round to
                ' opposite values, such as 50 and -50, their sum is 0 and neither goods-sum line
                ' is posted, even though both rate lines were.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Type 633 matches 310 line for line, and only the fixed debit account becomes 700000.
            ' No 664005 or 664018 lines are posted for this type in this method.
            Case "633"
                ' Prg_Fin_Subanalitika is read from My.Settings on every call. If the setting
                ' changes between the original posting and this reversal, the customer line goes
                ' to the other of cmb_Kupuvac and cmb_Analitika.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")

                End If


                ' Whatever the subanalytic setting, this credit still goes to cmb_ProdMesto,
                ' because the setting only moves the customer line.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Type 351 is identical to 310 in every line, including the 703000 debit, so both
            ' codes produce the same reversal.
            Case "351"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Type 630 uses 700000 like 633, and its lines match 633 except for the test on the
            ' final cmb_ProdMesto line.
            Case "630"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' This test also adds the rounded VAT fields txt_DDV_5 and txt_DDV18, unlike the
                ' test on the 700000 line above. The amount posted is still only the negated goods
                ' sum.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV18.Value) <> 0 Then
                    ' Example: goods of 100 and 200 with VAT of 5 and 36 give a test sum of 341,
                    ' and the line posts -300.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
            Case "660"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Type 660 differs from 310 and 351 only in this fixed account, 701000.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Type 663 matches 660 line for line, with 701000 as the fixed account. As in every
            ' other branch here, the customer line passes SubAnali, and no 664005 or 664018 lines
            ' are posted.
            Case "663"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

        End Select
        ' This second Select runs after the first one on every call. None of the full codes
        ' matched above starts with "0", so for any pr1_Tip at most one of the two blocks posts
        ' lines. pr1_Tip must hold at least one character here, or Substring throws.
        Select Case pr1_Tip.Substring(0, 1)
            ' This branch is reached by any pr1_Tip whose first character is "0", whatever follows
            ' it, for example "0", "012" or "0ab".
            Case "0"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        ' The customer line chooses its account and passes its arguments exactly
                        ' as in the full-code branches, including the negated unrounded total.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                ' This block posts all of the rate and service credits before either goods-sum
                ' line, so every per-rate line is grouped ahead of the offsetting pair.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Services post to cmb_Usluga5 and cmb_Usluga18 as in the full-code branches, and
                ' they stay out of the goods-sum pair.
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' For codes starting with "0", the cmb_ProdMesto line is posted before the
                    ' 701000 line, the reverse of the order in the blocks above. Both carry the
                    ' same negated goods sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' This test is the same as the one on the cmb_ProdMesto line just above, so the
                ' two goods-sum lines are posted together or not at all. The extra parentheses do
                ' not change the value.
                If (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * (-1), "D", FID, cmb_ProdMesto.Value, "")
                End If


        End Select
    End Sub
End Class
