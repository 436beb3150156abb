' Both methods post reversing entries for an outgoing invoice into a journal order. Each reads
' amounts and accounts from this form's controls, negates every amount that passes the rumb check,
' and passes it to Nalog_stavka under code 101 together with the order number, date, PLT, FID and
' SubAnali it was given. Which lines get written depends on DDVMK and on the first three
' characters of the buyer value in cmb_Kupuvac. The two methods differ only in their "120" branch.
' Because of Option Compare Text, the Select Case tests on those three characters compare as text,
' not as binary.
Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

#Region "Storno Nalog"
    ''' <summary>
    ''' cmb_Kupuvac.Value must be non-null and at least three characters long. Otherwise ToString or
    ''' Substring throws before any entry is posted. For example, a buyer value of "120450" gives
    ''' Sifra_Dobav "120".
    ''' </summary>
    Public Sub Nalog_Usluga_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        ' temp is always True, so the outer Select Case amounts to testing DDVMK against False
        ' (Case Not temp) and then against True.
        Dim temp As Boolean = True
        Dim dobav As String = cmb_Kupuvac.Value.ToString
        Dim Sifra_Dobav As String = dobav.Substring(0, 3)

        Select Case DDVMK
            Case Not temp
                ' Multiplying by -1 reverses the original posting, and the rumb check skips a line
                ' whose amount comes back as zero. For example, a txt_ProdVredBezDDV5 of 250 posts
                ' -250 to the account in cmb_7_5 on side "P", with cmb_ProdMesto as the
                ' subanalytic.
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                ' When Prg_Fin_Subanalitika is 0, the invoice total is posted against the buyer
                ' value itself. Any other setting posts it against cmb_Analitika instead. Both
                ' cases pass SubAnali and cmb_DataDo.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
            ' In the False branch, only the 5 field and the total are reversed, whatever the buyer
            ' prefix is.
            Case temp
                ' In the True branch, lines are written only for the prefixes "120" and "121". Any
                ' other prefix posts nothing at all, not even the buyer line.
                Select Case Sifra_Dobav
                    Case "120"
                        If rumb(txt_ProdVredBezDDV0.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, txt_ProdVredBezDDV0.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")

                        ' The txt_DDV amounts go to the literal accounts "230005", "230010" and
                        ' "230018", not to a combo value. Of all the branches in both methods,
                        ' only this one writes them.
                        If rumb(txt_DDV_5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230005", PLT, txt_DDV_5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_DDV_10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230010", PLT, txt_DDV_10.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_DDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "230018", PLT, txt_DDV18.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")

                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        Else
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                    ' The "121" branch reverses only the 5 and 18 fields plus the total, and it is
                    ' identical in both methods.
                    Case "121"
                        If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")

                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        Else
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Same flow and preconditions as Nalog_Usluga_Storno, except that its "120" branch leaves out
    ''' the txt_ProdVredBezDDV0 line and every txt_DDV line. A change to the shared branches has to
    ''' be made in both methods.
    ''' </summary>
    Public Sub Nalog_Usluga32_Storno(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnali As String)
        Dim temp As Boolean = True
        Dim dobav As String = cmb_Kupuvac.Value.ToString
        Dim Sifra_Dobav As String = dobav.Substring(0, 3)

        Select Case DDVMK
            Case Not temp
                If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                Else
                    If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                End If
            Case temp
                Select Case Sifra_Dobav
                    ' Unlike the other method, this branch posts only the 5, 10 and 18 fields
                    ' before the total.
                    Case "120"
                        If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV10.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_10.Value, PLT, txt_ProdVredBezDDV10.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")

                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        Else
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                    Case "121"
                        If rumb(txt_ProdVredBezDDV5.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, txt_ProdVredBezDDV5.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")
                        If rumb(txt_ProdVredBezDDV18.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, txt_ProdVredBezDDV18.Value * (-1), "P", FID, cmb_ProdMesto.Value, "")

                        ' In every branch of both methods, the "D" line for txt_IznosFaktura is
                        ' posted last, after all "P" lines, and it is chosen by the same setting
                        ' test.
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        Else
                            If rumb(txt_IznosFaktura.Value) <> 0 Then Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Analitika.Value, PLT, txt_IznosFaktura.Value * (-1), "D", FID, SubAnali, cmb_DataDo.Value)
                        End If
                End Select
        End Select
    End Sub
#End Region

End Class
