' Builds the journal lines for one outgoing invoice by calling Nalog_stavka once for each non-zero
' amount read from the form's fields. The posting scheme is chosen from pr1_Tip. A first Select
' handles six exact type codes, and a second Select handles any type whose first character is "0".
' None of the six codes starts with "0", so at most one scheme runs per call. All lines share the
' caller's BR_NALOG, Data, PLT and FID, along with the code 101 and the same description text.
' Option Compare Text makes the string tests in both Select statements case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports ecrlib2
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports System.Deployment.Application
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' BR_NALOG, Data, PLT and FID are passed unchanged to every Nalog_stavka call, and Data also
    ''' goes through krijo_Dita_Fund for the fourth argument. SubAnalKonto is used only on the
    ''' customer-side line. Every other line passes cmb_ProdMesto.Value in that position and an
    ''' empty final argument. Nothing is returned; the only effect is the sequence of calls, in the
    ''' order the branches below make them.
    ''' </summary>
    Public Sub Nalog_DDVMK_32_120(ByVal BR_NALOG As Integer, ByVal Data As Date, ByVal PLT As String, ByVal FID As String, ByVal SubAnalKonto As String)
        ' The full type code must match exactly. A code not listed here posts nothing in this
        ' block and is tested again by its first character below.
        Select Case pr1_Tip
            Case "310"
                ' The rounded total is used as a Boolean. Any non-zero result, negative included,
                ' posts the line, and zero skips it. The same test guards every amount below, so a
                ' zero amount produces no line rather than a zero-amount one.
                If rumb(txt_IznosFaktura.Value) Then
                    ' When the Prg_Fin_Subanalitika setting is 0, the customer line goes to the
                    ' account in cmb_Kupuvac; any other value uses cmb_analitika. Both forms keep
                    ' SubAnalKonto and cmb_DataDo as the last two arguments, which only this
                    ' customer line carries.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                ' Each base is posted on the "P" side to its own account, taken from cmb_7_0,
                ' cmb_7_5 or cmb_7_18. The amount is rumb of the field, the same value the guard
                ' tested.
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The 5 and 18 bases are each passed through rumb, summed, and posted as one "D"
                ' line to the fixed account 703000; the zero-rate base is not in the sum. For
                ' example, rumb values of 200 and 300 give one line of 500, while +100 and -100
                ' sum to 0 and skip the line.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                ' Service amounts go on the "P" side to the accounts in cmb_Usluga5 and
                ' cmb_Usluga18. There is no zero-rate service field, and these amounts are not
                ' part of any summed line in this branch.
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The same sum as the 703000 line is posted again on the "P" side to the
                ' cmb_ProdMesto account, so these two lines carry equal amounts on opposite sides.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Type 633 repeats the 310 lines with 700000 in place of 703000, then adds lines for
            ' amounts computed from the bases at the end.
            Case "633"
                If rumb(txt_IznosFaktura.Value) Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

                ' Both parts start at 0, so a base that fails its test below adds nothing to the
                ' total.
                Dim DDV5, DDV18 As Double
                DDV5 = 0 : DDV18 = 0
                ' The test uses the raw field value, not rumb, so a negative base leaves its part
                ' at 0 even though the rumb tests above still posted that base. Example: a 5 base
                ' of 1000 gives rumb(1000 * 5 / 100), that is rumb(50), and an 18 base of 1000
                ' gives rumb(180).
                If txt_ProdVredBezDDV5.Value > 0 Then
                    DDV5 = rumb((txt_ProdVredBezDDV5.Value * 5) / 100)
                End If
                If txt_ProdVredBezDDV18.Value > 0 Then
                    DDV18 = rumb((txt_ProdVredBezDDV18.Value * 18) / 100)
                End If
                ' The sum of both computed parts goes on the "P" side to cmb_ProdMesto. With the
                ' figures above that is 50 plus 180, giving 230 if rumb leaves them unchanged. The
                ' test rounds the sum, but the posted amount is the plain sum of the two already
                ' rounded parts.
                If rumb(DDV5 + DDV18) > 0 Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, DDV5 + DDV18, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Each computed part is then posted on the "D" side by itself: 634005 takes the
                ' 5-percent part and 634018 the 18-percent part. When both parts are positive,
                ' these two lines add up to the cmb_ProdMesto amount just posted.
                If DDV5 > 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634005", PLT, DDV5, "D", FID, cmb_ProdMesto.Value, "")
                If DDV18 > 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "634018", PLT, DDV18, "D", FID, cmb_ProdMesto.Value, "")

            ' Type 351 repeats the 310 scheme line for line, including 703000 for the summed
            ' bases.
            Case "351"
                If rumb(txt_IznosFaktura.Value) Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "703000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
            ' Type 630 follows the 633 lines with 700000 but posts no computed-part lines.
            Case "630"
                If rumb(txt_IznosFaktura.Value) Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "700000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Unlike the other branches, this test also adds rumb of txt_DDV_5 and txt_DDV18,
                ' while the posted amount holds only the two bases. So if both bases are zero and
                ' a DDV field is non-zero, the call still runs with an amount of 0.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_DDV_5.Value) + rumb(txt_DDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Type 660 is the 310 scheme with 701000 as the account for the summed bases.
            Case "660"
                If rumb(txt_IznosFaktura.Value) Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If

            ' Type 663 also uses 701000 but includes the zero-rate base in both summed lines. It
            ' ends with computed-part lines like 633, posted to 664005 and 664018 instead.
            Case "663"
                If rumb(txt_IznosFaktura.Value) Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Example: rumb values of 100 for the zero-rate base, 200 and 300 give a "D" line
                ' of 600 to 701000. The zero-rate base of 100 was also posted by itself to cmb_7_0
                ' above.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' For type 663 the condition and the amount of this "P" line match. Both are the
                ' sum of the two bases and the zero-rate base, as is the 701000 line above.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) + rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If


                ' The parts are computed as in type 633. Each stays 0 unless its raw base is above
                ' 0; otherwise it is rumb of the base times the rate divided by 100.
                Dim DDV665005, DDV664018 As Double
                DDV665005 = 0 : DDV664018 = 0
                If txt_ProdVredBezDDV5.Value > 0 Then
                    DDV665005 = rumb((txt_ProdVredBezDDV5.Value * 5) / 100)
                End If
                If txt_ProdVredBezDDV18.Value > 0 Then
                    DDV664018 = rumb((txt_ProdVredBezDDV18.Value * 18) / 100)
                End If
                If rumb(DDV665005 + DDV664018) > 0 Then
                    ' This VAT total is posted to the cmb_ProdMesto account in addition to the
                    ' amount above, which holds only the bases.
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, DDV665005 + DDV664018, "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The two parts go on the "D" side to 664005 and 664018. When both are positive,
                ' they add up to the cmb_ProdMesto amount posted just above.
                If DDV665005 > 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664005", PLT, DDV665005, "D", FID, cmb_ProdMesto.Value, "")
                If DDV664018 > 0 Then Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "664018", PLT, DDV664018, "D", FID, cmb_ProdMesto.Value, "")

        End Select
        ' This second test is independent of the first and looks only at the first character.
        ' pr1_Tip must hold at least one character, because Substring(0, 1) throws on an empty
        ' string and cannot be called on Nothing. The six codes above all start with other digits,
        ' so they post nothing here.
        Select Case pr1_Tip.Substring(0, 1)
            ' Any type starting with "0" posts the customer line, the three bases and the two
            ' service amounts as in the exact-code branches, with no computed-part lines.
            Case "0"
                If rumb(txt_IznosFaktura.Value) Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Kupuvac.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    Else
                        Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_analitika.Value, PLT, rumb(txt_IznosFaktura.Value), "D", FID, SubAnalKonto, cmb_DataDo.Value)
                    End If

                End If
                If rumb(txt_ProdVredBezDDV0.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_0.Value, PLT, rumb(txt_ProdVredBezDDV0.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_5.Value, PLT, rumb(txt_ProdVredBezDDV5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_7_18.Value, PLT, rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos5.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga5.Value, PLT, rumb(txt_uslugaIznos5.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                If rumb(txt_uslugaIznos18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_Usluga18.Value, PLT, rumb(txt_uslugaIznos18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' Here the "P" line to cmb_ProdMesto comes before the "D" line, the reverse of the
                ' order in the exact-code branches. Both lines carry the sum of the 5 and 18 bases
                ' without the zero-rate base.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, cmb_ProdMesto.Value, PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "P", FID, cmb_ProdMesto.Value, "")
                End If
                ' The summed bases go on the "D" side to 701000, matching the cmb_ProdMesto line
                ' above, so the two lines carry equal amounts on opposite sides.
                If rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value) Then
                    Call Nalog_stavka(101, "Излезна Фактура", BR_NALOG, krijo_Dita_Fund(Data), Data, "701000", PLT, rumb(txt_ProdVredBezDDV5.Value) + rumb(txt_ProdVredBezDDV18.Value), "D", FID, cmb_ProdMesto.Value, "")
                End If
        End Select
    End Sub
End Class
