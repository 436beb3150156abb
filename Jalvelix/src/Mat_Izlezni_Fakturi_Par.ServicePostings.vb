' Builds the journal lines of an outgoing invoice from the form's amount fields, calling
' Nalog_stavka once for each amount that is not zero, all under the same journal number, date and
' PLT. Base and VAT amounts go to side "P", and the invoice total goes to side "D" against either
' the buyer or the analytics account, as My.Settings.Prg_Fin_Subanalitika decides. The shared
' DDVMK field chooses between a short set of lines and a full set, and each method reads it on
' every call. The _Storno methods repeat the postings of their pair with every amount negated. The
' 32 pair posts the bases and the total without the separate VAT lines.
Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the line set for all four methods. False gives only the txt_ProdVredBezDDV5 base and
    ''' the total. True adds the other bases and, outside the 32 pair, the three VAT lines. As a
    ''' Boolean field it starts False, so every method takes the short branch until something sets
    ''' it.
    ''' </summary>
    Dim DDVMK As Boolean

    ''' <summary>
    ''' Each amount field is tested through rumb and skipped when that gives zero, so an empty
    ''' bucket writes no line. The order of calls sets the order of lines under BR_NALOG: credit
    ''' lines first, the debit total last. FID and SubAnalKonto default to empty strings and are
    ''' passed to Nalog_stavka unchanged.
    ''' </summary>
    Public Sub Nalog_Usluga(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, Optional ByVal FID As String = "", Optional ByVal SubAnalKonto As String = "")

        ' MK is always True, so the ElseIf below amounts to DDVMK = True. Because the field is
        ' Boolean, the two branches cover every value and one of them always runs.
        Dim MK As Boolean = True

        If DDVMK = False Then

            ' The zero test uses rumb, but the amount posted is the raw field value, so this line
            ' carries the base as entered.
            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                ' Credit line for the base, posted to the account chosen in cmb_7_5 and tagged
                ' with cmb_ProdMesto. This call has eleven arguments, while the total's call has
                ' twelve.
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            ' Debit line for the whole invoice. It posts the rumb result rather than the raw
            ' field, and it passes SubAnalKonto and cmb_DataDo where the base lines pass
            ' cmb_ProdMesto.
            If rumb(txt_IznosFaktura.Value) <> 0 Then

                ' Setting 0 posts the total to the account from cmb_Kupuvac. Any other value posts
                ' it to the account in cmb_analitika instead.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If


        ElseIf DDVMK = MK Then

            ' Full branch: each base bucket has its own account combo (cmb_7_0, cmb_7_5, cmb_7_10,
            ' cmb_7_18), and a bucket is skipped when rumb of its field is zero.
            If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, txt_ProdVredBezDDV0.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            ' The VAT lines use fixed account strings where the base lines use a combo value. For
            ' example, 100 in txt_ProdVredBezDDV18 and 18 in txt_DDV18 give two credit lines: 100
            ' to the cmb_7_18 account and 18 to "230018".
            If rumb(txt_DDV_5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, txt_DDV_5.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_DDV_10.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, txt_DDV_10.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_DDV18.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, txt_DDV18.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            ' The total is posted after all credit lines. With the example above and a total of
            ' 118, the debit line carries rumb(118) against the buyer or analytics account.
            If rumb(txt_IznosFaktura.Value) <> 0 Then

                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reverses what Nalog_Usluga posts for the same form state. It keeps the same branches,
    ''' accounts and line order and multiplies each amount by -1, while the sides P and D stay
    ''' unchanged. The zero test is on the unsigned value, so the same lines are skipped as in the
    ''' forward posting.
    ''' </summary>
    Public Sub Nalog_Usluga_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, Optional ByVal FID As String = "", Optional ByVal SubAnalKonto As String = "")

        Dim MK As Boolean = True

        Dim Konto As String = cmb_Kupuvac.Value.ToString
        ' This runs before any posting, so cmb_Kupuvac must hold a value whose text has at least
        ' three characters. A shorter one makes Substring throw ArgumentOutOfRangeException, and
        ' no line of the reversal is written.
        Konto = Konto.Substring(0, 3)

        If DDVMK = False Then

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                ' The negation comes after the test. A base of 100 is posted as -100 on side P, so
                ' together with the forward posting the account nets to 0.
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If


            If rumb(txt_IznosFaktura.Value) <> 0 Then

                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    ' The reversed total is rumb of the field times -1, which matches the amount
                    ' Nalog_Usluga posted.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If

        ElseIf DDVMK = MK Then

            If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, txt_ProdVredBezDDV0.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            ' The three VAT reversals use the same fixed account strings as Nalog_Usluga, each
            ' with its amount negated.
            If rumb(txt_DDV_5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, txt_DDV_5.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_DDV_10.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, txt_DDV_10.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_DDV18.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, txt_DDV18.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If


            If rumb(txt_IznosFaktura.Value) <> 0 Then

                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Takes the same inputs and chooses its branch the same way as Nalog_Usluga, but the full
    ''' branch posts only the four base buckets and the total. With 100 in txt_ProdVredBezDDV18, 18
    ''' in txt_DDV18 and a total of 118, it writes a credit of 100 and a debit of rumb(118), and
    ''' txt_DDV18 is never read.
    ''' </summary>
    Public Sub Nalog_Usluga32(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, Optional ByVal FID As String = "", Optional ByVal SubAnalKonto As String = "")

        Dim MK As Boolean = True

        Dim Konto As String = cmb_Kupuvac.Value.ToString
        ' As in Nalog_Usluga_Storno, a buyer value shorter than three characters throws here,
        ' before any line is posted.
        Konto = Konto.Substring(0, 3)

        If DDVMK = False Then

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_IznosFaktura.Value) <> 0 Then

                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If

        ElseIf DDVMK = MK Then

            ' These base lines match those of Nalog_Usluga one for one, with the same accounts and
            ' location.
            If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, txt_ProdVredBezDDV0.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_IznosFaktura.Value) <> 0 Then

                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Reverses Nalog_Usluga32 with the same lines, accounts and order, each amount multiplied by
    ''' -1. Like its pair, it posts no VAT field in either branch.
    ''' </summary>
    Public Sub Nalog_Usluga32_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, Optional ByVal FID As String = "", Optional ByVal SubAnalKonto As String = "")

        Dim MK As Boolean = True

        Dim Konto As String = cmb_Kupuvac.Value.ToString
        ' The same three-character requirement on the cmb_Kupuvac text holds here, and it is
        ' checked before the first line is posted.
        Konto = Konto.Substring(0, 3)


        If DDVMK = False Then

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_IznosFaktura.Value) <> 0 Then

                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If

        ElseIf DDVMK = MK Then

            ' The negated bases mirror Nalog_Usluga32. For example, 50 in txt_ProdVredBezDDV0 is
            ' posted as -50 to the cmb_7_0 account.
            If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, txt_ProdVredBezDDV0.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then
                Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value * -1, "P", FID, cmb_ProdMesto.Value)
            End If

            If rumb(txt_IznosFaktura.Value) <> 0 Then
                ' In this branch the receivable line follows Prg_Fin_Subanalitika and the
                ' rounded total, as in Nalog_Usluga32.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                Else
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value) * -1, "D", FID, SubAnalKonto, cmb_DataDo.Value)
                End If
            End If


        End If

    End Sub

End Class
