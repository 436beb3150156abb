' Posts reversing journal lines for an outgoing invoice through Nalog_stavka, each line the
' negative of an amount read from the form's fields, all under the same order number, dates, PLT
' and FID. pr1_Tip picks which lines are posted: a first Select matches whole codes, and a second
' matches only the first character. None of the five whole codes begins with "0", so at most one
' of the two blocks posts for a given type. Each line is skipped when its amount is zero, so blank
' fields add nothing. Option Compare Text makes the Select Case string comparisons
' case-insensitive.
Option Compare Text
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every call passes 101 and the fixed description first, then BR_NALOG, and
    ''' krijo_Dita_Fund(Data) together with Data. Only the account, amount, "D" or "P" side,
    ''' subanalytic and final argument vary. SubAnali reaches only the customer line; every other
    ''' line takes cmb_ProdMesto.Value as subanalytic and an empty final argument. When pr1_Tip
    ''' matches neither Select, nothing is posted.
    ''' </summary>
    Sub Nalog_DDVMKJO_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ''''Smeta na Obrska so PDV
        Dim pr1 As String

        ' The five cases post the same six kinds of line in the same order and differ only in the
        ' fixed account of the combined goods line. Call goods g5 and g18, services s5 and s18,
        ' and the invoice total F. The "D" side then sums to -(F + g5 + g18) and the "P" side to
        ' -(2(g5 + g18) + s5 + s18), so the two sides match when F = g5 + g18 + s5 + s18.
        Select Case pr1_Tip
            ''Malo ugostitelstvo
            Case "310"
                'ČД 703000 ПО Промет на стоки зависно од даночна ст  
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' With Prg_Fin_Subanalitika at 0 the customer line goes to cmb_Kupuvac,
                    ' otherwise to cmb_Analitika in the branch below. The zero test passes the
                    ' value through rumb, but the amount posted is the raw txt_IznosFaktura value
                    ' negated, so a value rumb maps to zero is not posted at all.
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                'Промет на стоки 
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' Each rate is tested on its own, so with g5 = 0 and g18 = 200 only the cmb_7_18
                ' line is posted, as -200 on the "P" side.
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' This line is skipped only when the sum g5 + g18 is zero. For g5 = 100 and g18 =
                ' -100, the two rate lines above are posted but this line and the closing line are
                ' not. For g5 = 100 and g18 = 200 it posts -300 on "D" to 703000.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                'Приходи од услуги
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' Service amounts post only these "P" lines and enter neither the fixed-account
                ' line nor the closing line; s18 = 50 gives a single -50 line to cmb_Usluga18.
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                'Затвори приходовна конта
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ''''''''''''Slucaj 4
            Case "633" 'ugostitel
                '3 slucaj
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                'Промет на стоки 
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                ' Case 633 differs from 310 only in sending this combined line to "700000". Trace
                ' with g5 = 100, g18 = 200, s18 = 50, F = 350: customer -350 D, -100 and -200 P,
                ' -300 D here, -50 P to cmb_Usluga18, -300 P to cmb_ProdMesto. Both sides total
                ' -650.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                'Приходи од услуги

                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Затвори приходовна конта
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")

            ' Case 351 posts exactly the lines of 310, including the combined goods line to
            ' "703000".
            Case "351"
                '3 slucaj
                'ČД 703000 ПО Промет на стоки зависно од даночна ст  
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                'Промет на стоки 
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                ' The rate fields are summed afresh for each combined line rather than held in a
                ' variable, so both sum lines read the controls' current values.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                'Приходи од услуги
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                'Затвори приходовна конта
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")

            ' Cases 660 and 663 post the same lines as each other and send the combined goods
            ' amount to "701000".
            Case "660"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If

                'Промет на стоки 
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                ' With g5 = 40 and g18 = 0 this posts -40 D to 701000, alongside -40 P to cmb_7_5
                ' and -40 P to cmb_ProdMesto.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")


                'Приходи од услуги
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                'Затвори приходовна конта
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")

            ' Posts the same lines as 660.
            Case "663"
                '3 slucaj
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                'Промет на стоки 
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")

                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
                'Приходи од услуги
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                'Затвори приходовна конта
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
        End Select
        ''''Smeta na smetka 8 slucajnoto
        pr1 = pr1_Tip
        ' pr1_Tip needs at least one character here, because Substring(0, 1) reads the first one.
        ' Only that character selects the next block, so "012" and "0" both match Case "0".
        pr1 = pr1.Substring(0, 1)
        ' This Select runs after the first one, independently of it. The five codes above begin
        ' with 3 or 6, so a type matched there never also reaches Case "0", and no invoice gets
        ' both sets of lines.
        Select Case pr1
            'Трговија на големо и на мало, трговија на мало со моторни возила и вулкнизерски услуги
            Case "0"
                ' For types beginning with "0", the customer line makes the same
                ' Prg_Fin_Subanalitika choice between cmb_Kupuvac and cmb_Analitika as the cases
                ' above.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, (txt_IznosFaktura.Value * -1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                'промет на стоки на мало
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' This block has no combined "D" line between goods and services; its "701000"
                ' line comes last instead, after the closing line.
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                'Приходи од услуги за поправка
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value) * -1, "P", FID, cmb_ProdMesto.Value, "")
                'Затвори приходовна конта
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "P", FID, cmb_ProdMesto.Value, "")
                ' This line comes after the cmb_ProdMesto closing line, the reverse of the order
                ' in the first Select. Both carry the same -(g5 + g18) amount, one on "P" and one
                ' on "D"; with g5 = 100 and g18 = 200 both are -300.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value)) * -1, "D", FID, cmb_ProdMesto.Value, "")
        End Select

    End Sub

End Class
