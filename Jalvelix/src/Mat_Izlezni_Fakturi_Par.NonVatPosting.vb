' Turns the amounts on the outgoing-invoice form into ledger lines for one journal number, calling
' Nalog_stavka once for each non-zero amount. Nalog_DDVMKJO reads the form's amount boxes and
' account combos directly, so those controls and pr1_Tip must be filled before it runs. A first
' Select Case on the full pr1_Tip picks one of six fixed posting layouts. A second Select Case on
' its first character adds the layout for types starting with "0". None of the six fixed codes
' starts with "0", so at most one layout posts for a given type. Option Compare Text makes the
' Select Case string matches textual rather than binary.
Option Compare Text

Imports System.Drawing.Printing
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports System.Runtime.Serialization.Formatters
Imports Telerik.Reporting
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinEditors
Imports System.Xml.Serialization
Imports Jalvelix.DAL.Mat_enums

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the journal lines for one invoice under journal number BR_NALOG. Every Nalog_stavka
    ''' call passes 101, the fixed description, BR_NALOG, krijo_Dita_Fund(Data), Data itself, PLT
    ''' and FID unchanged. Only the account, the amount, the side flag ("D" or "P") and the last two
    ''' arguments vary between lines. Each amount goes through Funkcionet_Perbashketa.rumb before
    ''' its zero test, and a line is skipped when that result is 0, so an invoice whose boxes are
    ''' all zero writes nothing. A pr1_Tip that matches no case and does not start with "0" also
    ''' writes nothing.
    ''' </summary>
    Sub Nalog_DDVMKJO(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)
        ' Holds only the first character of pr1_Tip; the Nothing start value is overwritten before
        ' it is ever read.
        Dim Stavka1 As String = Nothing
        ' Each case writes the receivable line first and then its revenue and service lines. The
        ' set of lines differs from code to code, so compare the cases before copying one block
        ' into another.
        Select Case pr1_Tip
            ' Posts the receivable, the 5% revenue on cmb_7_5, a "D" line on 703000 for the sum of
            ' both net boxes, the 5% service on cmb_Usluga5, and a "P" line on cmb_ProdMesto for
            ' the same net sum. No separate 18% revenue or 18% service line is written here, yet
            ' the 703000 and cmb_ProdMesto amounts still include txt_ProdVredBezDDV18. Example:
            ' net 5% = 100, net 18% = 200 and service 0 give 100 on cmb_7_5 and 300 on both 703000
            ' and cmb_ProdMesto.
            Case "310"
                'Побарувањa
                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' When Prg_Fin_Subanalitika equals 0, the receivable goes to the account
                    ' chosen in cmb_Kupuvac; any other setting value sends it to cmb_analitika
                    ' instead. Both branches pass SubAnalKonto and cmb_DataDo.Value as the last
                    ' two arguments, while the revenue and service lines pass cmb_ProdMesto.Value
                    ' and an empty string.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' The whole invoice amount from txt_IznosFaktura is posted on the "D"
                        ' side. It is not rebuilt from the net and service boxes, so nothing here
                        ' makes it equal their total.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Приходи 7.05%

                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 703 осознатно за затоа што нема овие 2 стапки
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи по договор
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

            ' Full layout with both rates: the receivable, the 5% and 18% revenue on cmb_7_5 and
            ' cmb_7_18, a "D" line on 700000 for the net sum, both service lines, and a "P" line
            ' on cmb_ProdMesto for the same net sum. Example: net 5% = 100, net 18% = 200, invoice
            ' 336 and no services give five lines: 336 D, 100 P, 200 P, 300 D on 700000 and 300 P
            ' on cmb_ProdMesto.
            Case "633"
                'Побарувањa
                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' Same receivable pair as in every other case; only the lines after this
                        ' If differ between the cases.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Приходи 7.05%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 18%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 700 
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 18%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'ddv
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

            ' Same line set and order as 633, except that the net-sum "D" line goes to 703000
            ' instead of 700000.
            Case "351" 'Приходи од ред.осн.дејност од здруж.на стоки

                'Побарувањa
                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' Whatever the combo's Value holds is passed unchecked as the account,
                        ' with no test for an empty selection.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If
                'Приходи 7.5%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 18%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 703 за затоа што нема истите стапки
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 18%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи по договор
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto
            ' Same line set as 633, including the 700000 "D" line, but the last guard also adds
            ' txt_DDV_5 and txt_DDV18, while the posted amount is only the two net boxes. Example:
            ' both net boxes at 0 with txt_DDV_5 = 5 pass that guard and write a line of amount 0
            ' on cmb_ProdMesto, while the 700000 line just above is skipped.
            Case "630"
                'Побарувањa
                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)

                    End If
                End If

                'Приходи 7.05%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 18
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 700 овде нема ова осн.стапкатаовде се намалува побарувањето
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 18%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'ddv
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) + Funkcionet_Perbashketa.rumb(txt_DDV_5.Value) + Funkcionet_Perbashketa.rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

            ' Same line set and order as 633, with the net-sum "D" line on 701000. The extra
            ' parentheses around that guard's sum do not change its result.
            Case "660"
                'Побарувањa
                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If
                End If

                'Приходи 7.05%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 18%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 701
                If (Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 18%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи од клиринг 
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

            ' Posts only the 5% pieces alongside the receivable: the 5% revenue, the 701000 "D"
            ' line, the 5% service and the cmb_ProdMesto "P" line. As in 310, txt_ProdVredBezDDV18
            ' gets no line of its own but is still added into the 701000 and cmb_ProdMesto
            ' amounts, and txt_uslugaIznos18 is never read.
            Case "663"

                'Побарувањa

                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' Each receivable branch here mirrors the one in 310 line for line,
                        ' including the cmb_DataDo.Value argument that no other kind of line
                        ' passes.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)

                    End If
                End If

                'Приходи 7.05%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto
                'Приходи 701 
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'ddv
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto
        End Select

        ' Runs after the first Select for every type, so it is reached even when a fixed code has
        ' already posted. Those six codes start with 3 or 6 and so never reach Case "0" below.
        ' Substring(0, 1) throws when pr1_Tip is an empty string, and a Nothing pr1_Tip fails here
        ' as well.
        Stavka1 = pr1_Tip.Substring(0, 1) 'Pocetokot od tipot vo podtipnii karton ako e 0 toa znci e Robna Faktura
        Select Case Stavka1
            ' Every type starting with "0", such as "0" or "015", uses this layout: the
            ' receivable, both revenue rates, both services, then the cmb_ProdMesto "P" line and
            ' last the 701000 "D" line. This is the reverse of the order used by 660. Example: net
            ' 5% = 40 and net 18% = 60 write 40 on cmb_7_5 and 60 on cmb_7_18, then 100 on
            ' cmb_ProdMesto and 100 on 701000.
            Case "0"
                'Побарувањa
                If Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value) <> 0 Then
                    ' This receivable account switch matches the one in the six fixed cases, so a
                    ' change to that rule has to be made in all seven places.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, Funkcionet_Perbashketa.rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)

                    End If
                End If

                'Приходи 7.5%
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Приходи 18
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 7.5%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto

                'Услуги 18%
                If Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, Funkcionet_Perbashketa.rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto


                'Приходи од клиринг 
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "") 'ProdMesto
                'Приходи 701 
                If Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV5.Value) + Funkcionet_Perbashketa.rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "") 'ProdMesto
        End Select
    End Sub
End Class
