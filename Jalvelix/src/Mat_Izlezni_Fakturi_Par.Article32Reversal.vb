' Posts a reversal of an outgoing invoice's ledger lines, with every amount read from the form's
' fields and multiplied by -1 before it is passed to Nalog_stavka. The first Select matches the
' full pr1_Tip code. The second matches only its first character. For each code, the method writes
' one customer line, one line per non-zero net sales rate and one line per non-zero service rate.
' It then adds a pair of lines with equal amounts: one to a fixed account on side "D" and one to
' the cmb_ProdMesto account on side "P". Option Compare Text makes the Select Case string matches
' textual, though every case value here is made of digits only.
Option Compare Text
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes negated ledger lines under voucher BR_NALOG. Data, PLT and FID pass unchanged into
    ''' every Nalog_stavka call, and Data also goes through krijo_Dita_Fund for the fourth argument.
    ''' SubAnalKonto and cmb_DataDo.Value are used only on the customer line. The first argument is
    ''' always 101 and the description is always "Излезна Фактура". Nothing is returned; the
    ''' method's only effect is the sequence of Nalog_stavka calls.
    ''' </summary>
    Sub Nalog_DDVMK_32_120_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)
        ' The cases below all begin with "3" or "6", and the second Select only handles a first
        ' character of "0". So for any one pr1_Tip value, at most one of the two blocks posts
        ' lines. A code not listed in either block posts nothing.
        Select Case pr1_Tip
            ' Worked example for 310: with invoice 1416, net 5% 200, net 18% 1000 and every other
            ' field 0, it posts customer -1416 "D", cmb_7_5 -200 "P", cmb_7_18 -1000 "P", 703000
            ' -1200 "D" and cmb_ProdMesto -1200 "P". No txt_DDV field is posted as an amount
            ' anywhere in this method.
            Case "310"

                ' Every line in this method is skipped when its rumb value is 0, so empty or zero
                ' fields produce no ledger lines at all rather than zero-amount lines.
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' When the Prg_Fin_Subanalitika setting is 0, the customer line is booked to
                    ' the account in cmb_Kupuvac; otherwise it goes to cmb_analitika. In both
                    ' branches SubAnalKonto and cmb_DataDo.Value are passed as the last two
                    ' arguments. Only the customer line carries these.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                ' Net sales lines for the 0, 5 and 18 rates go to the accounts chosen in cmb_7_0,
                ' cmb_7_5 and cmb_7_18. They post on side "P" with cmb_ProdMesto.Value as the
                ' eleventh argument and an empty last argument.
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' In this case the fixed-account line sums only the 5% and 18% net values. The
                    ' 0-rate amount and both service amounts are left out of it, even when they
                    ' were posted above.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If


                ' Service lines use the accounts in cmb_Usluga5 and cmb_Usluga18. These amounts
                ' are never added into the paired fixed-account and cmb_ProdMesto lines.
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' This line uses the same test and the same amount as the 703000 line. The two
                    ' are therefore either both written or both skipped, with equal amounts on
                    ' sides "D" and "P". For example, 200 + 1000 gives -1200 on each.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


            ' Case 633 differs from 310 only in the paired lines: they use account 700000, and
            ' both the test and the amount add the 0-rate net value as well.
            Case "633"

                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: net 0-rate 300, 5% 0 and 18% 500 give -800 here and -800 on the
                    ' matching cmb_ProdMesto line below.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


            ' Case 351 posts exactly the lines of case 310, including account 703000 and the 5%
            ' plus 18% sum for the pair.
            Case "351"

                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Case 630 uses account 700000 for the "D" line of the pair. That line still sums only
            ' the 5% and 18% net values.
            Case "630"

                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Example: net 0-rate 300, 5% 0 and 18% 500 post -500 here, because the 0-rate
                    ' amount is not part of this sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Unlike the other cases, the test here also adds txt_DDV_5 and txt_DDV18, but
                    ' the posted amount is the three net values only. For example, net 0-rate 300
                    ' and 18% 500 with VAT 90 post -800 here.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Case 660 books the pair to account 701000 and includes the 0-rate net value in both
            ' the test and the amount of each line.
            Case "660"

                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' The nested checks of the same setting still book the customer line to
                    ' cmb_Kupuvac when the setting is 0 and to cmb_analitika otherwise, the same
                    ' outcome as in the other cases.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                        Else
                            Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                        End If
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: net 0-rate 100, 5% 200 and 18% 300 give -600 on this 701000 line
                    ' and -600 on the matching cmb_ProdMesto line.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Case 663 posts exactly the lines of case 660, including account 701000 and the
            ' three-rate sum, with a single check of the setting.
            Case "663"

                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If


                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If
        End Select

        ' Selects on the first character only, so every code starting with "0" takes the same
        ' path. pr1_Tip must hold at least one character, because Substring(0, 1) raises an
        ' exception on an empty string.
        Select Case pr1_Tip.Substring(0, 1)
            ' This path posts the customer, net sales and service lines just as the cases above
            ' do. Only the paired lines and their order differ.
            Case "0"   'fakturi sto se vo zemja

                'nalog Iso
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)     'izvozni dobavuvaci
                    End If
                End If

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Here the cmb_ProdMesto "P" line is written before the fixed-account "D"
                    ' line, the reverse of the order used in the first Select. Both sum only the
                    ' 5% and 18% net values.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                End If

                'ova me prasa za sporedba so START.MK
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Example: net 5% 200 and 18% 1000 give -1200 on cmb_ProdMesto and then -1200
                    ' on 701000. A 0-rate amount is posted to cmb_7_0 above but takes no part in
                    ' this pair.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                End If
        End Select


    End Sub

End Class
