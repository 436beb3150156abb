' Builds the journal entry lines for one outgoing invoice by calling Nalog_stavka once for each
' form amount for which rumb is true. Every line uses type 101, the same document title, the given
' BR_NALOG and Data, and the value krijo_Dita_Fund derives from Data. Both methods read the form's
' fields and settings directly, so the form must be filled before either is called. DDVMK chooses
' between posting one value row and posting the split value rows. The two methods differ in how
' amounts are passed and in whether the DDV fields are posted.
Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Amounts go to Nalog_stavka as the raw field values. rumb only decides whether a line is
    ''' written, so an amount for which rumb is false produces no line at all.
    ''' </summary>
    Public Sub Nalog_Usluga(BR_NALOG As Integer, Data As Date, PLT As String, FID As String, SubAnali As String)

        ' When DDVMK is False, only the ProdVredBezDDV5 amount and the invoice total are posted.
        ' The other value fields and the DDV fields are ignored even if they are filled.
        Select Case DDVMK
            Case False
                If rumb(txt_ProdVredBezDDV5.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value, "P", FID, cmb_ProdMesto.Value, "")
                ' With Prg_Fin_Subanalitika at 0 the total goes to the account in cmb_Kupuvac,
                ' otherwise to cmb_Analitika. In both cases the total line carries SubAnali and
                ' cmb_DataDo instead of the sales place.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If

            Case True
                If rumb(txt_ProdVredBezDDV5.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV0.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, txt_ProdVredBezDDV0.Value, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV10.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value, "P", FID, cmb_ProdMesto.Value, "")

                ' The DDV amounts are posted to the fixed accounts 230005, 230010 and 230018
                ' rather than to a combo-selected account. No DDV line corresponds to the
                ' ProdVredBezDDV0 field.
                If rumb(txt_DDV_5.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, txt_DDV_5.Value, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV_10.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, txt_DDV_10.Value, "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_DDV18.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, txt_DDV18.Value, "P", FID, cmb_ProdMesto.Value, "")

                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value, "D", FID, SubAnali, cmb_DataDo.Value)
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Works like Nalog_Usluga, except that each amount is rumb of its field rather than the field
    ''' value, and the DDV fields are never posted.
    ''' </summary>
    Public Sub Nalog_Usluga32(BR_NALOG As Integer, Data As Date, PLT As String, FID As String, SubAnali As String)

        Select Case DDVMK
            Case False
                If rumb(txt_ProdVredBezDDV5.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If

            Case True
                ' The value rows are posted in 0, 5, 10, 18 order. Each uses its own cmb_7_
                ' account, with cmb_ProdMesto and an empty final argument.
                If rumb(txt_ProdVredBezDDV0.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")

                If rumb(txt_ProdVredBezDDV5.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV10.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, rumb(txt_ProdVredBezDDV10.Value), "P", FID, cmb_ProdMesto.Value, "")
                If rumb(txt_ProdVredBezDDV18.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")


                ' The total line is picked as in Nalog_Usluga. It is written whenever rumb of the
                ' total is true, even if no P line was written.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnali, cmb_DataDo.Value)
                End If

        End Select

    End Sub

End Class
