' Builds the journal lines for one invoice from the values on this form. Nalog_DDVMK_120 reads the
' class-level type code pr1_Tip, the amounts in the form's text boxes and the accounts picked in
' its combo boxes. It hands the lines one at a time to Nalog_stavka. Every line carries the same
' code 101, description text, BR_NALOG, date pair, PLT and FID, plus an account, an amount and a
' "D" or "P" side flag. A line is skipped when its amount is zero after rumb. Two settings,
' Prg_Fin_Subanalitika and Prg_Odluka_NabCeni, change which accounts and amounts are used. Option
' Compare Text makes the string matches on the type code textual rather than binary.
Option Compare Text

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports System.Data.OleDb
Imports Infragistics.Shared

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts the lines for the current pr1_Tip in two passes: a Select on the whole code for 310,
    ''' 633, 351, 660, 663, 630 and 740, then a Select on its first character that handles codes
    ''' starting with "0". None of the whole codes starts with "0", so for any one pr1_Tip at most
    ''' one pass posts lines, and a code that matches neither posts nothing. Lines reach
    ''' Nalog_stavka in the order the If statements are written. krijo_Dita_Fund is called again for
    ''' every line, always with the same Data.
    ''' </summary>
    Sub Nalog_DDVMK_120(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ' Holds only the first character of pr1_Tip, for the second Select.
        Dim tipPrvZnak As String
        Select Case pr1_Tip
            Case "310"
                ' Prg_Fin_Subanalitika picks the account for the txt_IznosFaktura line: 0 uses
                ' cmb_Kupuvac, any other value uses cmb_Analitika, and all other arguments are the
                ' same. This line alone passes SubAnali and cmb_DataDo.Value as its last two
                ' arguments. Every other line passes cmb_ProdMesto.Value and an empty string.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' Tax on goods goes on the P side to a fixed code for each rate. For 310 only the
                ' 5 and 18 fields are read, so a value in txt_DDV_10 adds no line for this type.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' Each goods value goes on the P side to the account chosen in the cmb_7_ combo
                ' for its rate. For 310 these are the 0, 5 and 18 rates.
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' With Prg_Odluka_NabCeni = 3, the value Par_PlansiIznos holds at call time goes
                ' on the D side to "700000". Under any other setting the D line goes to "703000"
                ' instead. The same setting is tested again further down to post the matching P
                ' line to cmb_ProdMesto.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    If Par_PlansiIznos <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(Par_PlansiIznos), "D", FID, cmb_ProdMesto.Value, "")
                Else
                    ' The three rumb results are summed for both the test and the amount. For
                    ' example, 100 + 200 + 0 posts 300, while a sum of exactly zero posts nothing,
                    ' even if single fields are nonzero.
                    If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                ' Each service amount goes on the P side to the account in its cmb_Usluga combo.
                ' The 5, 10 and 18 rates are each followed by a tax line to the fixed code for
                ' that rate. The 0 rate has no tax line.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' Service tax at 5 uses the same fixed code as goods tax at 5. When both are
                ' filled, that code receives two separate lines.
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")


                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' This is the P counterpart of the D line posted under the same setting above. It
                ' uses cmb_ProdMesto.Value both as the account and as the eleventh argument, with
                ' the same planned or summed amount.
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    If rumb(Par_PlansiIznos) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(Par_PlansiIznos), "P", FID, cmb_ProdMesto.Value, "")
                Else
                    ' The goods sum is rebuilt here from the same three fields as the D line, so
                    ' both lines carry the same figure.
                    If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' 633 reads all four rates (0, 5, 10 and 18) for goods and services, and it does not
            ' consult Prg_Odluka_NabCeni.
            Case "633"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' Each goods tax amount is posted twice: first on the P side to its fixed tax
                ' code, then on the D side to the matching 634 code in the next group.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' These are the D counterparts of the three tax lines above, with equal amounts,
                ' so each filled tax field adds one P line and one D line.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634005", PLT, rumb(txt_DDV_5.Value), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634010", PLT, rumb(txt_DDV_10.Value), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634018", PLT, rumb(txt_DDV18.Value), "D", FID, cmb_ProdMesto.Value, "")

                ' 633 reads the 10 rate as well, so up to four cmb_7_ lines are posted.
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' The D line to "700000" carries the four goods values without tax. The closing P
                ' line to cmb_ProdMesto adds the three tax amounts on top. Example: goods 1000 at
                ' rate 18 with tax 180 gives 230018 P 180, 634018 D 180, cmb_7_18 P 1000, 700000 D
                ' 1000, and finally cmb_ProdMesto P 1180.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                ' Services are posted in the order 0, 10, 5, 18, each nonzero rate followed by its
                ' tax line.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' The closing P line sums the goods values and the goods tax fields; the service
                ' amounts are not part of it. It is posted last for this type.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
            ' 351 has the same layout as 310 without the Prg_Odluka_NabCeni branch. The goods sum
            ' always goes to "703000". For goods, only the 5 and 18 tax fields and the 0, 5 and 18
            ' value fields are read.
            Case "351"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' Only the 5 and 18 goods tax fields produce lines here; txt_DDV_10 is not read
                ' for this type.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' This is the D line for the goods sum without tax. Its P counterpart with the
                ' same sum is the last line of this case.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                ' Service lines follow in the order 0, 10, 5, 18, with a tax line after every
                ' nonzero rate except 0.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' The P counterpart to cmb_ProdMesto recomputes the same three-field sum, so it
                ' posts exactly when the D line to "703000" does.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")

            ' 660 matches 351 line for line, except that the goods sum goes to "701000" rather
            ' than "703000".
            Case "660"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' Goods tax at 5 and 18 goes to its fixed codes; the 10 field is not read for this
                ' type.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' The D line for the goods sum uses "701000" here. The P line to cmb_ProdMesto at
                ' the end of this case carries the same sum.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' This closes 660 with the P counterpart of the "701000" line. The tax amounts are
                ' not included, unlike 633 and 663.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
            ' 663 follows 633: it reads all four rates, and each goods tax amount is posted twice.
            ' The D copies go to the 664 codes, and the goods sum goes to "701000".
            Case "663"
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If

                ' These are the P tax lines to the fixed codes; each has a D twin in the next
                ' group.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' The D twins of the tax lines above carry equal amounts to the 664 codes.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, rumb(txt_DDV_5.Value), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664010", PLT, rumb(txt_DDV_10.Value), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, rumb(txt_DDV18.Value), "D", FID, cmb_ProdMesto.Value, "")

                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' The goods sum without tax goes on the D side. The closing P line adds the tax
                ' amounts, so goods 200 at rate 5 with tax 10 gives 701000 D 200 and cmb_ProdMesto
                ' P 210.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' The closing P line to cmb_ProdMesto combines the four goods values and the three
                ' goods tax amounts, as in 633.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV10.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV_10.Value) + rumb(txt_DDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")

            ' 630 posts only when Prg_Odluka_NabCeni is 3; under any other setting this type adds
            ' no lines at all. It has no service lines, and its paired lines use Par_PlansiIznos
            ' rather than the goods values.
            Case "630"
                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    Else
                        If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                    ' The tax and goods lines are the same as in 310: goods tax at 5 and 18, and
                    ' goods values at 0, 5 and 18.
                    If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                    If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                    If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                    If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                    If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                    ' The planned amount is posted on the D side to "700000" and then on the P
                    ' side to cmb_ProdMesto. The amount on both lines is rumb of the value
                    ' Par_PlansiIznos holds when the method runs.
                    If Par_PlansiIznos <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(Par_PlansiIznos), "D", FID, cmb_ProdMesto.Value, "")
                    If rumb(Par_PlansiIznos) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(Par_PlansiIznos), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' 740 posts only the txt_IznosFaktura line and the service lines with their tax; goods
            ' values and goods tax fields are not read. Here the zero test wraps the account
            ' choice, and the amount passed is the rumb result.
            Case "740"
                If rumb(txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                    End If
                End If
                ' Service amounts go to their cmb_Usluga accounts in the order 0, 5, 10, 18. Each
                ' rate except 0 is followed by its tax line.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
        End Select
        ' This runs for every pr1_Tip, including those already handled above. pr1_Tip must be at
        ' least one character long, because Substring(0, 1) throws on an empty string and the call
        ' fails on Nothing.
        tipPrvZnak = pr1_Tip
        tipPrvZnak = tipPrvZnak.Substring(0, 1)
        ' There is only a "0" branch, so a code starting with any other character ends here with
        ' whatever the first Select posted.
        Select Case tipPrvZnak
            ' Codes starting with "0" read every rate: goods tax at 5, 10 and 18, goods values at
            ' 0, 5, 10 and 18, and services at all four rates with their tax.
            Case "0"
                ' The account for the txt_IznosFaktura line is chosen the same way as in the first
                ' Select.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If
                ' All three goods tax fields go on the P side to their fixed codes. No D twins are
                ' posted for this branch.
                If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_DDV_5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_DDV_10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_DDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' Each goods value goes on the P side to its cmb_7_ account, including the 10
                ' rate.
                If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")

                ' Service lines follow in the order 0, 10, 5, 18, with a tax line after each
                ' nonzero rate except 0.
                If rumb(txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga0.Value, PLT, rumb(txt_uslugaIznos0.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga10.Value, PLT, rumb(txt_uslugaIznos10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(txt_UslugaDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(txt_UslugaDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(txt_UslugaDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' This pair is posted in reverse order compared with the other cases: first the P
                ' line to cmb_ProdMesto, then the D line to "701000". Both use the sum of the 5,
                ' 18 and 0 goods fields. Example: 500 at rate 5 and 300 at rate 0 give 800 on each
                ' line.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                ' This is the D line for the same three-field sum as the P line above, so the two
                ' post together or not at all.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
        End Select
    End Sub

End Class
