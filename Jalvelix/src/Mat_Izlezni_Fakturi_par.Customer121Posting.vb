' Turns the amounts on the outgoing-invoice form into journal lines, making one Nalog_stavka call
' for each non-zero amount. Nalog_DDVMK_121 makes two Select Case passes over pr1_Tip. The first
' pass matches whole type codes and the second matches only the first character, and for any one
' type at most one pass writes lines. Each block posts a customer debit from txt_IznosFaktura,
' credits for the three sales bases and the two service amounts, and a pair of equal lines on a
' fixed production account and on cmb_ProdMesto. The caller supplies the journal number, date,
' PLT, FID and SubAnalKonto. Accounts, amounts and My.Settings are read at the moment of the call.
Option Compare Text
Imports System.Data.SqlClient
Imports Jalvelix.Funkcionet_Perbashketa
Imports System.Math
Imports Infragistics.Win
Imports ecr.FiskalenUredCore


Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts the lines of journal BR_NALOG for the invoice shown on this form. The invoice type in
    ''' pr1_Tip picks the accounts. A type matched by neither Select Case below posts nothing. Every
    ''' line is written with type 101, the text "Излезна Фактура" and the same FID. All amounts are
    ''' read from the form controls at call time, so the form must hold the invoice being posted.
    ''' </summary>
    Sub Nalog_DDVMK_121(ByVal BR_NALOG As Integer, ByVal Data As DateTime, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)

      
        ' Exact type codes are handled first. All of them start with "3" or "6", so none is also
        ' caught by the "0" prefix branch further down, and no invoice is posted by both.
        Select Case pr1_Tip

            ' Worked example for this type: an invoice total of 118, an 18% base of 100 and every
            ' other amount at 0 give four calls. They are 118 on the buyer or analytic account on
            ' "D", 100 on cmb_7_18 on "P", 100 on 703000 on "D" and 100 on cmb_ProdMesto on "P".
            ' The zero-rate, 5% and service blocks are skipped.
            Case "310"         
                ' Each line below is written only when its amount is non-zero, so empty fields
                ' produce no journal lines. The test and the posted amount use the same rumb
                ' value.
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    ' With Prg_Fin_Subanalitika = 0 the customer line goes to the buyer's account
                    ' from cmb_Kupuvac. Otherwise it goes to the analytic account in
                    ' cmb_analitika. Only this line carries SubAnalKonto and the cmb_DataDo date.
                    ' The sales lines carry cmb_ProdMesto in that place instead.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' The caller's Data is passed twice, once through krijo_Dita_Fund and once
                        ' as it stands, so every line written in one call shares both values.
                        ' cmb_DataDo.Value is passed exactly as the control holds it.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        ' Only the amount is tested before posting. This line is therefore written
                        ' even when cmb_analitika has no selection, with whatever Value the
                        ' control returns as the account.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                ' The three sales bases go to the accounts chosen in cmb_7_0, cmb_7_5 and
                ' cmb_7_18, each on the "P" side, all under cost centre cmb_ProdMesto.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The zero-rate base is posted to whichever account cmb_7_0 holds. rumb is
                    ' evaluated once for the test and once more for the posted amount, and both
                    ' calls read the same control.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    ' Example: a 5% base of 40 posts 40 on the cmb_7_5 account. The same 40 is
                    ' counted again in the three-base sum that feeds the production and transport
                    ' lines below.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                ' The three rate blocks are independent. An invoice with bases at all three rates
                ' writes three separate credit lines, one per selected account, not one combined
                ' line.
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'produkcija 
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The production line and the transport line further down are built from the
                    ' same sum of the three sales bases, one on "D" and one on "P", so they offset
                    ' each other. Example: bases 100, 200 and 300 give 600 on 703000 "D" and 600
                    ' on the cmb_ProdMesto account "P".
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If                'usluga
                ' Services at 5% and 18% are posted to their own accounts on the "P" side and get
                ' no offsetting production line.
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    ' Service amounts are not part of the three-base sum. A service-only invoice,
                    ' for example 50 at 5% and nothing else, writes the customer line and this
                    ' credit but neither the production line nor the transport line.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The account here is cmb_ProdMesto itself, the same value that is passed as
                    ' the cost centre.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If


            ' Same layout as type 310, but production goes to 700000.
            Case "633"
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        ' With Prg_Fin_Subanalitika set to any value other than 0, for example 1,
                        ' the customer line goes to cmb_analitika instead of cmb_Kupuvac. The
                        ' amount, the "D" side, SubAnalKonto and the cmb_DataDo value stay the
                        ' same.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'produkcija 
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: bases of 0, 30 and 70 at 0%, 5% and 18% give 100 here on 700000
                    ' "D". The transport call below posts the same 100 on cmb_ProdMesto "P".
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'usluga
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' This credit carries the same sum as the 700000 debit above, so for this type
                    ' the pair always holds equal amounts on 700000 and cmb_ProdMesto.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

            ' Same layout as type 310, including production on 703000.
            Case "351"
                ' Types 351 and 310 differ only in their Case label. Their statements are written
                ' out separately, so an edit to one block does not reach the other.
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'produkcija 
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The debit goes to 703000, as for type 310. The amount is recomputed here
                    ' from the three base controls and is not taken from the credits already
                    ' posted.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'usluga
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' When the rumb results of the bases cancel out, for example 50 and -50, the
                    ' sum is 0. The base credits on cmb_7_5 and cmb_7_18 are still written, but
                    ' neither this line nor the 703000 line is.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

            Case "633"
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'produkcija 
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If                'usluga
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_DDV_5.Value) + rumb(Me.txt_DDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
            ' Same layout as type 310, but production goes to 701000.
            Case "660"
                ' The customer debit for type 660 uses the same account choice and arguments as
                ' every other block. Only the production account further down sets this type apart
                ' from 310.
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'produkcija 
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: a single zero-rate base of 80 posts 80 on cmb_7_0 "P", 80 here on
                    ' 701000 "D" and 80 on cmb_ProdMesto "P".
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'usluga
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If


            ' Same accounts as type 660, with production on 701000.
            Case "663"
                ' Like each exact-code block, this one can write up to eight lines for one
                ' invoice: the customer line, three bases, the production line, two services and
                ' the transport line. It writes fewer when some amounts are 0.
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'produkcija 
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If                'usluga
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' The transport credit repeats the guard and sum of the 701000 debit above.
                    ' For type 663 the two lines therefore appear together or not at all.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
        End Select

        ' Second pass, keyed on the first character of the type and run after the exact-code
        ' Select. pr1_Tip must hold at least one character: Substring(0, 1) throws on an empty
        ' string and on Nothing.
        Select Case pr1_Tip.Substring(0, 1)

            ' Any type beginning with "0" uses this block, with production on 701000. Here the
            ' transport "P" line is requested before the production "D" line, the reverse of the
            ' order in the blocks above.
            Case "0"

                ' The customer line follows the same Prg_Fin_Subanalitika rule as in the
                ' exact-code blocks.
                If rumb(Me.txt_IznosFaktura.Value) <> 0 Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        ' Example: a type "010" invoice of 236 with Prg_Fin_Subanalitika at 0 puts
                        ' 236 on the cmb_Kupuvac account on "D". The same 236 would go to
                        ' cmb_analitika for any other setting.
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Kupuvac.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    Else
                        Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_analitika.Value, PLT, rumb(Me.txt_IznosFaktura.Value), "D", FID, SubAnalKonto, Me.cmb_DataDo.Value)
                    End If
                End If

                ' The rate and service credits in this branch match the exact-code blocks line for
                ' line. Only the fixed production account and the order of the last two calls
                ' differ.
                If rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_0.Value, PLT, rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_5.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_ProdVredBezDDV18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_7_18.Value, PLT, rumb(Me.txt_ProdVredBezDDV18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                'usluga
                If rumb(Me.txt_uslugaIznos5.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga5.Value, PLT, rumb(Me.txt_uslugaIznos5.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                If rumb(Me.txt_uslugaIznos18.Value) <> 0 Then
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_Usluga18.Value, PLT, rumb(Me.txt_uslugaIznos18.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If
                'превозна услуга
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Example: bases of 10, 20 and 30 give 60 on cmb_ProdMesto "P" first and then
                    ' 60 on 701000 "D". The amounts are equal because both calls add the same
                    ' three rumb results.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, Me.cmb_ProdMesto.Value, PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "P", FID, Me.cmb_ProdMesto.Value, "")
                End If

                ' The guard repeats the transport test unchanged, so the production line is
                ' written exactly when the transport line above is.
                If rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value) <> 0 Then
                    ' Every code matched by the exact-code Select starts with "3" or "6", so this
                    ' is the only place where a "0" type posts production. Account 701000 is
                    ' shared with types 660 and 663.
                    Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(Me.txt_ProdVredBezDDV5.Value) + rumb(Me.txt_ProdVredBezDDV18.Value) + rumb(Me.txt_ProdVredBezDDV0.Value), "D", FID, Me.cmb_ProdMesto.Value, "")
                End If

        End Select


    End Sub
End Class
