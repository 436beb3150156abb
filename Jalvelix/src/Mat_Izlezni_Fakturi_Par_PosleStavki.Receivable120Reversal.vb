' Posts the reversal of an outgoing invoice as journal lines through Nalog_stavka, choosing the
' account layout from the invoice type in pr1_Tip. Amounts are read from the form's text and combo
' controls, and the customer account choice comes from My.Settings.Prg_Fin_Subanalitika, so the
' form must still show the invoice being reversed when the method runs. Every posted amount is a
' control value multiplied by -1, and each line has its own zero test, so rates with no value
' leave no line. A first Select handles six exact type codes, then a second Select on the first
' character of pr1_Tip handles codes beginning with "0". Option Compare Text makes the string
' matching in both Selects follow text comparison rules rather than binary ones.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

#Region "Сторно Келкулација"

#Region "Калкулација Ветеринарски апотеки"

#Region "Сторно Калкулација ДДВ->не се плаќаат данок(vo Mk)"

    ''' <summary>
    ''' Posts the reversal of an outgoing invoice into journal BR_NALOG. Each line is written with a
    ''' fixed side ("D" or "P") and the form field's amount multiplied by -1. All amounts are read
    ''' from the form's controls at call time, so they must still hold the invoice's values. PLT and
    ''' FID go unchanged onto every line.
    ''' </summary>
    Public Sub Nalog_DDVMK_120_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ' Holds only the first character of pr1_Tip, for the second Select below.
        Dim ProverkaArtikli_SostaviTort As String

        ' pr1_Tip picks the account layout. A type not listed here posts nothing in this Select,
        ' and the first-character Select further down still runs for it.
        Select Case pr1_Tip
            ' Every Nalog_stavka call in this method has the same shape: 101, the literal
            ' description, BR_NALOG, krijo_Dita_Fund(Data), Data, an account, PLT, an amount, a
            ' side, FID, then two trailing values. Only the account, amount, side and trailing
            ' pair change from call to call, so a new line is safest copied from an existing one
            ' with just those four parts edited.
            Case "310"
                ' With Prg_Fin_Subanalitika at 0 the customer line goes to the account in
                ' cmb_Kupuvac. Any other value sends it to cmb_Analitika. Only the customer line
                ' carries SubAnali and cmb_DataDo in its last two arguments; every other line
                ' passes cmb_ProdMesto and an empty string there.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' The zero test uses the rounded invoice total, but the posted amount is the
                    ' field value negated without rumb.
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                Else
                    ' Identical to the line above except that the account is cmb_Analitika. The
                    ' zero test and the unrounded, negated amount are the same in both branches,
                    ' so both branches must be edited together if the setting is to affect nothing
                    ' but the account.
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                End If

                ' Goods VAT goes to a fixed account per rate: 230005, 230010 and 230018 for 5, 10
                ' and 18 %. Every line in this method is skipped when its rounded amount is zero,
                ' so a rate with no VAT leaves no line, and an all-zero document posts nothing.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Reads txt_DDV_10, the 10 % goods VAT. The amount passed is the tested rumb
                ' result negated, so the guard and the posted value always agree.
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' The 18 % VAT control is named txt_DDV18, without the underscore used by the 5 %
                ' and 10 % controls. Any rename must keep these three references distinct.
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_DDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Goods value without VAT, one line per rate, each to the account chosen in the
                ' matching cmb_7_ combo.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Each goods line tests and posts the same rumb result, so a line is written
                ' exactly when its posted amount is nonzero. Example: a 5 % goods value of 250
                ' posts -250 on side P to the account in cmb_7_5.
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' The account is whatever cmb_7_10.Value holds when the method runs. Nothing here
                ' checks that value before it is posted.
                If rumb(Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_10.Value, PLT, rumb(Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' These four per-rate goods credits are followed by the single 703000 debit, which
                ' rebuilds the total from the same four controls rather than from the amounts
                ' posted here.
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Debits the total goods value to 703000. Example: 0 % = 20, 5 % = 100, 10 % = 0,
                ' 18 % = 50 posts -170. In the test, 5 % and 18 % are rounded one by one and 0 %
                ' and 10 % are added unrounded. In the amount, 5 %, 0 % and 10 % are rounded
                ' together and 18 % on its own.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, (rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value)) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")
                ' Service amounts post to the cmb_Usluga account for their rate. Service VAT uses
                ' the same 230xxx accounts as goods VAT, as separate lines, so one rate can
                ' produce two lines on the same VAT account.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Unlike goods, services get no aggregate total line in this case, so each service
                ' rate stands on its own.
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Service VAT at 5 % posts to 230005 on its own line. It is never added to the
                ' goods-VAT line for the same rate above.
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Here the 10 % service VAT line is written before the 10 % service amount, which
                ' is the reverse of the 5 % and 18 % pairs. Only the order of the calls differs;
                ' the values are the same.
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Service amount at 10 %, posted to the account chosen in cmb_Usluga10.
                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' No service-VAT control is read for 0 %. The same holds on the goods side, which
                ' has no 0 % txt_DDV control.
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' This is the second line on 230018 whenever both goods and services carry 18 %
                ' VAT, because the two VAT amounts are never combined.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' The amount has the same terms as the 703000 line's amount, rumb of the 5 %, 10 %
                ' and 0 % sum plus rumb of 18 %, just reordered, so the two lines carry the same
                ' value; only the zero tests group the rates differently. With the 703000 example
                ' (0 % = 20, 5 % = 100, 10 % = 0, 18 % = 50) this amount is (rumb(120) + rumb(50))
                ' * -1. The cmb_ProdMesto value is both the account and the first trailing
                ' argument here.
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, (rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV10.Value + Me.txt_ProdVredBezDDV0.Value) + rumb(Me.txt_ProdVredBezDDV18.Value)) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
            ' Type 633 differs from 310 in three ways. VAT is posted a second time to 634xxx, the
            ' goods total goes to 700000, and the sales-point credit includes goods VAT.
            Case "633"
                ' For 633 the customer line is built exactly as in 310, with the unrounded negated
                ' amount and SubAnali and cmb_DataDo in the trailing arguments.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                Else
                    ' The Else branch is taken for any nonzero setting value, negative values
                    ' included.
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                End If
                ' In this case each goods-VAT credit is paired with a debit further down, so each
                ' nonzero VAT rate yields two lines.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' The 18 % goods-VAT credit uses txt_DDV18, and so does its 634018 partner below.
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_DDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Mirrors each 230xxx goods-VAT line on the debit side, with the same rounded
                ' amount and the same zero guard. Account 634005 pairs with 230005, 634010 with
                ' 230010 and 634018 with 230018.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")
                ' Uses txt_DDV_10 for both its test and its amount, so this 634010 debit is
                ' written exactly when the 230010 credit is.
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")
                ' Last of the mirrored lines. Service VAT, posted further down to the same 230xxx
                ' accounts, gets no 634xxx partner.
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634018", PLT, rumb(Me.txt_DDV18.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")

                ' The per-rate goods credits are the same four calls as in 310. The grouping
                ' differences between the cases show up only in the totals below.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Before this point, a 633 invoice with 18 % goods VAT of 18 has already written
                ' two lines with -18: 230018 on side P and 634018 on side D.
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_10.Value, PLT, rumb(Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Last per-rate goods credit. The 700000 debit below recomputes its total from the
                ' controls rather than from these posted amounts.
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")


                ' Here 0 % and 5 % are summed and rounded together, while 10 % and 18 % are
                ' rounded individually.
                If rumb(Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, (rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV0.Value) + rumb(Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value)) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")

                ' Service lines for 633 carry the same values as in 310, but at each rate the
                ' amount line comes before its VAT line.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' The 5 % service VAT is credited to 230005 with no 634005 debit, unlike the goods
                ' VAT at the same rate.
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Service VAT at 10 % on 230010. It is a separate line from the goods-VAT credit
                ' and its 634010 mirror.
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Last service line. After it only the sales-point credit remains, and that credit
                ' leaves services out.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' The sales-point credit adds the goods VAT to the goods value. Example: goods 100
                ' at 18 % with VAT 18 posts -118. Service amounts and service VAT are not part of
                ' this total.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_DDV_5.Value) + rumb(Me.txt_DDV_10.Value) + rumb(Me.txt_DDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, ((rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_DDV_5.Value) + rumb(Me.txt_DDV_10.Value) + rumb(Me.txt_DDV18.Value)) * -1), "P", FID, Me.cmb_ProdMesto.Value, "")
            ' Type 351 posts customer, VAT, goods, 703000, service and sales-point lines like 310,
            ' but with its own grouping of the goods totals.
            Case "351"
                ' 351 builds the customer line as the other cases do: the same zero test on the
                ' rumb result and the same unrounded, negated amount.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                Else
                    ' Analytic-account branch, taken for any nonzero Prg_Fin_Subanalitika.
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                End If
                ' No 634xxx or 664xxx mirror is written for 351, so goods VAT produces one line
                ' per nonzero rate.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_DDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' The per-rate goods credits match those of every other case that posts goods.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_10.Value, PLT, rumb(Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 18 % goods credit. Because the totals below round the sum once, they can differ
                ' from the sum of these four separately rounded credits.
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' All four goods values are summed first and rounded once, both in the test and in
                ' the amount.
                If (rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV18.Value + Me.txt_ProdVredBezDDV10.Value + Me.txt_ProdVredBezDDV0.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV18.Value + Me.txt_ProdVredBezDDV10.Value + Me.txt_ProdVredBezDDV0.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")
                ' Service lines follow 633's order: at each rate the amount line comes before its
                ' VAT line.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 10 % service VAT on 230010, written after the 10 % service amount in this case.
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' The 18 % service VAT stays on its own 230018 line, apart from the 18 % goods VAT
                ' above.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' The sales-point credit has the same single-rounded goods total as the 703000
                ' line, without VAT.
                If (rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV18.Value + Me.txt_ProdVredBezDDV10.Value + Me.txt_ProdVredBezDDV0.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value + Me.txt_ProdVredBezDDV18.Value + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
            ' Type 660 follows the 310 layout, except that the goods total is debited to 701000.
            Case "660"
                ' The 660 customer line is identical to the ones in 310 and 351.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                Else
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                End If
                ' Goods-VAT credits without any mirror debit, as in 310 and 351.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_DDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Per-rate goods credits to the cmb_7_ accounts, unchanged from the other cases.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_10.Value, PLT, rumb(Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Last goods credit. The 701000 debit below adds 0 % and 10 % from the controls
                ' without rumb, so it may not equal the sum of the four rounded credits posted
                ' here.
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")


                ' 5 % and 18 % are rounded individually; 0 % and 10 % enter unrounded in both the
                ' test and the amount. Example: 0 % = 0, 5 % = 40, 10 % = 60, 18 % = 0 posts -100.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value + rumb(Me.txt_ProdVredBezDDV18.Value)) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")

                ' Service lines follow the amount-then-VAT order at each rate, as in 633 and 351.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 5 % service VAT on 230005, separate from the goods VAT credited above at the
                ' same rate.
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 10 % service VAT. It has no debit partner in 660, because only 633 and 663 write
                ' VAT mirrors.
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Last service line before the sales-point credit, which excludes service amounts
                ' and service VAT.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")


                ' Same expression as the 701000 line, so the sales-point credit and the 701000
                ' debit carry equal amounts.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, (rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value + rumb(Me.txt_ProdVredBezDDV18.Value)) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

            ' Type 663 follows 633, with 664xxx as the second VAT accounts and 701000 as the goods
            ' account.
            Case "663"
                ' The 663 customer line is unchanged from the other cases.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                Else
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                End If
                ' Goods-VAT credits. Each nonzero rate also gets the matching 664xxx debit just
                ' below.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_DDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Debits 664005, 664010 and 664018 with the same amounts as the matching 230xxx
                ' lines above.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")
                ' Same txt_DDV_10 test and amount as the 230010 credit, so either both lines are
                ' written or neither is.
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, rumb(Me.txt_DDV18.Value) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")

                ' Per-rate goods credits, as in the other cases.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_10.Value, PLT, rumb(Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Example for the 701000 debit that follows: 0 % = 15, 5 % = 200, 10 % = 0 and 18
                ' % = 0 give (rumb(200) + rumb(0) + 15 + rumb(0)) * -1, with the 15 entering
                ' unrounded.
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")


                ' 0 % enters unrounded; the other three rates are rounded individually.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV10.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, (rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_ProdVredBezDDV10.Value)) * -1, "D", FID, Me.cmb_ProdMesto.Value, "")

                ' None of these service amount or service VAT lines is added into the sales-point
                ' total at the end of this case.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 10 % service VAT on 230010, without a 664010 partner; only goods VAT is
                ' mirrored.
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Last service line for 663.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")


                ' Like 633, the sales-point credit includes goods VAT. Example: goods 200 at 5 %
                ' plus VAT 10 posts -210.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_DDV_5.Value) + rumb(Me.txt_DDV_10.Value) + rumb(Me.txt_DDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, (rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV10.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_DDV_5.Value) + rumb(Me.txt_DDV_10.Value) + rumb(Me.txt_DDV18.Value)) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

            ' Type 740 reverses only the customer line and the service lines. It posts no goods
            ' value, no goods VAT, no revenue total and no sales-point line.
            Case "740"
                ' One zero test covers both customer branches. Here the posted amount is rounded
                ' before it is negated, unlike the cases above.
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    ' The setting is read only after the amount test has passed, so a zero invoice
                    ' total writes nothing in either branch.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' The amount is rumb(txt_IznosFaktura) negated. Since that same rumb
                        ' result was tested above, a line written here never carries a zero
                        ' amount.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value) * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                    Else
                        ' Analytic branch, with the same rounded amount as the branch above.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value) * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                    End If
                End If
                ' Negation happens inside rumb, as rumb(x * -1), while the other cases round first
                ' and negate afterwards.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                ' The test applies rumb to the positive value, while the amount applies rumb to
                ' the negated value. Any change to how amounts are rounded must keep both calls in
                ' step.
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 5 % service VAT on 230005. For 740 these service-VAT lines are the only VAT
                ' lines written.
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                ' 18 % service amount, to the account held in cmb_Usluga18.
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Last line for 740. Because "740" starts with "7", the second Select below adds
                ' nothing for it.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
        End Select

        ' This second Select is independent of the first. None of the codes handled above begin
        ' with "0", so any one type is reversed by at most one of the two Selects. A new case
        ' above whose code starts with "0" would post its lines twice. pr1_Tip must be at least
        ' one character long: Substring(0, 1) throws on an empty string, and throws on Nothing as
        ' well.
        ProverkaArtikli_SostaviTort = pr1_Tip
        ' Only the first character is kept, so every code starting with "0" shares one layout.
        ' Example: "045" becomes "0" and takes the branch below, while "310" becomes "3" and
        ' matches nothing there.
        ProverkaArtikli_SostaviTort = ProverkaArtikli_SostaviTort.Substring(0, 1)
        ' Case "0" is the only branch, so any other first character ends the method with no
        ' further lines.
        Select Case ProverkaArtikli_SostaviTort
            ' Type codes starting with "0" post the customer, goods VAT and goods lines, the service
            ' lines at each rate, and a 701000 debit.
            Case "0"
                ' The customer line for "0" types is built as in the first Select's cases, with
                ' the unrounded amount.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                Else
                    If Not rumb(Me.txt_IznosFaktura.Value) = 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Analitika.Value, PLT, Me.txt_IznosFaktura.Value * -1, "D", FID, SubAnali, Me.cmb_DataDo.Value)
                End If
                ' Goods-VAT credits without mirror debits.
                If rumb(Me.txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_DDV_5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_DDV_10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_DDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Per-rate goods credits, the same as in every case that posts goods.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_10.Value, PLT, rumb(Me.txt_ProdVredBezDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Service amounts and service VAT, with the amount line before the VAT line at
                ' each rate.
                If rumb(Me.txt_uslugaIznos0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga0.Value, PLT, rumb(Me.txt_uslugaIznos0.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_UslugaDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, rumb(Me.txt_UslugaDDV5.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_uslugaIznos10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga10.Value, PLT, rumb(Me.txt_uslugaIznos10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                If rumb(Me.txt_UslugaDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, rumb(Me.txt_UslugaDDV10.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Final service line. In this branch the sales-point credit is written before the
                ' 701000 debit, the reverse of the order in the first Select's cases.
                If rumb(Me.txt_UslugaDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, rumb(Me.txt_UslugaDDV18.Value) * -1, "P", FID, Me.cmb_ProdMesto.Value, "")

                ' Credits the sales point with the negated goods total, excluding VAT. 5 % and 18
                ' % are rounded individually, while 0 % and 10 % enter unrounded. Example: 5 % =
                ' 30, 18 % = 70 posts -100.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value + rumb(Me.txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, ((rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV10.Value + Me.txt_ProdVredBezDDV0.Value + rumb(Me.txt_ProdVredBezDDV18.Value)) * (-1)), "P", FID, Me.cmb_ProdMesto.Value, "")
                ' Debits 701000 with the same amount as the sales-point line above, under the same
                ' test.
                If (rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value + rumb(Me.txt_ProdVredBezDDV18.Value)) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, ((rumb(Me.txt_ProdVredBezDDV5.Value) + Me.txt_ProdVredBezDDV0.Value + Me.txt_ProdVredBezDDV10.Value + rumb(Me.txt_ProdVredBezDDV18.Value)) * (-1)), "D", FID, Me.cmb_ProdMesto.Value, "")
        End Select

    End Sub

#End Region

#End Region

#End Region
  
End Class
