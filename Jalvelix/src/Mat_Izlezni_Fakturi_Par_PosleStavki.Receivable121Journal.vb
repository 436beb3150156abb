' Builds the journal lines for one outgoing invoice by calling Nalog_stavka once for each nonzero
' amount, all under journal number BR_NALOG with the same constant 101, text and FID. The invoice
' type in pr1_Tip picks the block: six exact codes are matched first, then a separate test on its
' first character handles codes beginning with "0". None of the six codes starts with "0", so at
' most one block posts per call, and any other type posts nothing. Every block reads its amounts
' and accounts straight from the form's editors and combos, so those must be filled before the
' call. Option Compare Text makes the string matches in both Select Case statements ignore case.
Option Compare Text

Imports System.IO.Ports
Imports Telerik.Reporting

Imports Telerik.ReportViewer.WinForms
Imports Telerik.Reporting.XmlSerialization

Imports Infragistics.Win.UltraWinGrid

Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Imports BarcodeLib.Barcode
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid.ExcelExport

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

#Region "Nalog"
    ''' <summary>
    ''' BR_NALOG, Data, PLT and FID go unchanged into every line. SubAnali reaches only the buyer
    ''' line; the other lines get cmb_ProdMesto.Value in that position and "" as the last argument.
    ''' Data is passed twice, once as is and once through krijo_Dita_Fund. Nothing is returned and
    ''' no totals are compared here, so whether the posted lines balance depends wholly on the
    ''' values on the form.
    ''' </summary>
    Sub Nalog_DDVMK_121(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ' Holds the first character of pr1_Tip for the second Select Case, which runs after the
        ' first one whatever that one matched.
        Dim AN As String
        ' The types differ only in the fixed account that takes the goods total: "310" and "351"
        ' use 703000, "633" and "630" use 700000, and "660", "663" and types starting with "0" use
        ' 701000.
        ' A change to the common lines must be repeated in every case.
        Select Case pr1_Tip
            ' Worked example for this block: goods of 100 at 5%, goods of 200 at 18% and 5%
            ' services of 50 give "P" 100 on cmb_7_5, "P" 200 on cmb_7_18, "D" 300 on 703000, "P"
            ' 50 on cmb_Usluga5 and "P" 300 on cmb_ProdMesto, besides the "D" line for the invoice
            ' total. A zero amount drops its line.
            Case "310"

                ' With the Prg_Fin_Subanalitika setting at 0, the buyer line goes to the account
                ' in cmb_Kupuvac. Any other value sends it to cmb_Analitika instead. SubAnali and
                ' cmb_DataDo.Value are passed only on this line.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' The zero test goes through rumb, but the amount handed to Nalog_stavka is
                    ' the raw txt_IznosFaktura.Value and not the rumb result.
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        ' Same call as the branch above; only the account argument changes to
                        ' cmb_Analitika.Value.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                ' Goods at the 5% rate go to the account chosen in cmb_7_5, with
                ' cmb_ProdMesto.Value in the analytic position. The amount passed here is the rumb
                ' result, unlike the buyer line.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Mirrors the 5% line for the 18% rate, using the account in cmb_7_18.
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The fixed account gets one combined line for both goods amounts. If the 5% and
                ' 18% amounts cancel, e.g. 100 and -100, this line is skipped even though both
                ' rate lines above were posted.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                ' Services are posted per rate to cmb_Usluga5 and cmb_Usluga18. Unlike goods, they
                ' get no fixed-account line and no cmb_ProdMesto line.
                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Same pattern as the 5% service line, for the amount in txt_uslugaIznos18.
                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Here cmb_ProdMesto.Value serves as the account as well as the analytic argument.
                ' The line repeats the goods sum posted on the fixed account, but with "P" instead
                ' of "D".
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


            Case "633"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' Only this fixed account differs from the "310" block; every other call here
                    ' matches it argument for argument.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    ' The guard and the amount posted both use only the goods sum.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


            ' Line for line the same as "310", 703000 included, so the two codes post identical
            ' entries.
            Case "351"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


            ' Matches "633", 700000 included, except for the guard on its last cmb_ProdMesto line.
            Case "630"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Unlike the other blocks, this guard adds the two VAT amounts, txt_DDV_5 and
                ' txt_DDV18, to the goods sum, while the amount posted stays the goods sum alone.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


            ' Same as "310" apart from 701000 as the fixed account.
            Case "660"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


            ' Line for line the same as "660", so the two codes post identical entries.
            Case "663"

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
        End Select

        ' An empty or Nothing pr1_Tip matches none of the codes above and then throws on the
        ' Substring call below, so such a call ends in an exception without posting anything.
        AN = pr1_Tip
        AN = AN.Substring(0, 1)
        ' The six exact codes start with "3" or "6", so this Select only acts on types the first
        ' Select passed over.
        Select Case AN
            ' Any type whose first character is "0", e.g. "012", lands here and posts its combined
            ' goods line to 701000.
            Case "0"

                ' The buyer line follows the same Prg_Fin_Subanalitika rule as in the blocks
                ' above.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If

                ' Rate and service lines follow, with the same amounts and guards as in the other
                ' blocks.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                If rumb(txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Here the cmb_ProdMesto line comes before the fixed-account line, the reverse of
                ' the blocks above. Nalog_stavka therefore receives the lines in a different order
                ' for this type, even though the amounts are the same.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The combined goods sum goes to 701000, with the same guard and amount as the
                ' cmb_ProdMesto line just above, so both lines are posted together or neither is.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If


        End Select

    End Sub
#End Region
End Class
