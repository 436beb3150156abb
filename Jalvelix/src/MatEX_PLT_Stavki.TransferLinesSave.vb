Option Compare Text
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.OleDb
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    Private _Klinet_ID As Integer
    Public Sub Incizo_BTN_F9_Prenos_Online()
        Dim Opis As String = ""
        Dim llogaria_Kontablin As String = ""
        Dim FK As Byte = 0
        Dim F_Cash As Byte = 0
        ' One new FID per save. Every line item and both book entries below share it, which ties
        ' them to one document.
        NewFID = Krijo_FID()
        Dim F_Mat As Byte = 0
        If My.Settings.Firma_EdbMK = 0 Then : F_Mat = 0 : Else : F_Mat = 1
        End If
        ' The time of day is taken once, so all rows of this save carry the same time.
        Dim Dita_Tani As String = Format(Now, "HH:mm:ss")
        If Par_llojforme = "Insert" Then
            '----InsertStavki---------'
            Select Case Par_TipDok
                Case "663444"
                    '----------- For Auto Relation ----------------
                    If DG.Rows.Count > 0 Then
                        For i As Integer = 0 To DG.Rows.Count - 1
                            ' A row is saved only when cell 0 is numeric and cell 1 is set. The
                            ' totals below apply the same test together with cell 4.
                            If IsNumeric(DG.Rows(i).Cells(0).Value) = True Then
                                If DG.Rows(i).Cells(1).Value = Nothing Then
                                Else
                                    ' A failing row (either insert) shows its message and ends
                                    ' the save there: the rows after it and the book entries
                                    ' below are not written. Rows saved before it stay; a row
                                    ' whose outgoing line was written before its incoming one
                                    ' failed has that outgoing line removed again.
                                    Dim izlez_Zapishan As Boolean = False
                                    Try
                                        ' Cells 5 and 9 are also passed grossed up by the VAT rate
                                        ' in cell 15. For example, 100 at 18 gives (18 / 100 + 1)
                                        ' * 100 = 118.
                                        Insert_Incizo_Stavki_OUT(txt_PR1_konto.Text, txt_Dob_Konto.Text, Par_TipDok, cmb_Data.Value, txt_Rok.Value, cmb_Data.Value, txt_Br_Kalk.Value, txt_Faktura_BR.Text, 0, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(2).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value, DG.Rows(i).Cells(5).Value, (DG.Rows(i).Cells(15).Value / 100 + 1) * DG.Rows(i).Cells(5).Value, 0, 0, DG.Rows(i).Cells(9).Value, (DG.Rows(i).Cells(15).Value / 100 + 1) * DG.Rows(i).Cells(9).Value, DG.Rows(i).Cells(11).Value, DG.Rows(i).Cells(12).Value, DG.Rows(i).Cells(14).Value, 0, DG.Rows(i).Cells(15).Value, NewFID, My.Settings.App_user_id, Now, Dita_Tani, "", "")
                                        izlez_Zapishan = True
                                        Insert_Incizo_Stavki(txt_Dob_Konto.Text, llogaria_Kontablin, Opis, txt_Br_Kalk.Value, Par_TipDok, txt_PR1_konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value, DG.Rows(i).Cells(5).Value, DG.Rows(i).Cells(6).Value, DG.Rows(i).Cells(7).Value, DG.Rows(i).Cells(8).Value, DG.Rows(i).Cells(9).Value, DG.Rows(i).Cells(10).Value, DG.Rows(i).Cells(11).Value, DG.Rows(i).Cells(12).Value, DG.Rows(i).Cells(13).Value, DG.Rows(i).Cells(14).Value, DG.Rows(i).Cells(15).Value, DG.Rows(i).Cells(16).Value, DG.Rows(i).Cells(17).Value, DG.Rows(i).Cells(18).Value, DG.Rows(i).Cells(19).Value, DG.Rows(i).Cells(20).Value, DG.Rows(i).Cells(21).Value, DG.Rows(i).Cells(22).Value, NewFID, "V"c, My.Settings.App_user_id, Now, FK, F_Cash, txt_Rok.Value, Dita_Tani, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG.Rows(i).Cells(2).Value, ""), NotNull(DG.Rows(i).Cells(37).Value, 0), NotNull(DG.Rows(i).Cells(40).Value, 0), NotNull(DG.Rows(i).Cells(41).Value, 0), NotNull(Of Integer)(_Klinet_ID, 0), txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                    Catch ex As Exception
                                        MsgBox(ex.ToString)
                                        If izlez_Zapishan Then Delete_Stavka_Out(NewFID, DG.Rows(i).Cells(0).Value)
                                        Exit Sub
                                    End Try
                                End If
                            End If
                        Next
                    End If
                    '------END AUTO RELATION ------------

                    Dim Shuma_Debi As Double = 0
                    Dim Shuma_Kred As Double = 0
                    For i As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Rows(i).Cells(4).Value) = True AndAlso IsNumeric(DG.Rows(i).Cells(0).Value) = True AndAlso Not DG.Rows(i).Cells(1).Value = Nothing Then
                            ' Substring(0, 3) throws when the account text is shorter than three
                            ' characters. For classes 310, 660 and 630 the totals include VAT.
                            If txt_PR1_konto.Text.Substring(0, 3) = "310" Or txt_PR1_konto.Text.Substring(0, 3) = "660" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then
                                ' Cell 12 times the VAT factor. For example, 200 at 5% adds 200 *
                                ' 1.05 = 210.
                                Shuma_Debi = Shuma_Debi + (DG.Rows(i).Cells(12).Value * (DG.Rows(i).Cells(15).Value / 100 + 1))
                            Else
                                Shuma_Debi = Shuma_Debi + DG.Rows(i).Cells(12).Value
                            End If

                            If txt_PR1_konto.Text.Substring(0, 3) = "310" Or txt_PR1_konto.Text.Substring(0, 3) = "660" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then
                                Shuma_Kred = Shuma_Kred + (DG.Rows(i).Cells(20).Value * (DG.Rows(i).Cells(15).Value / 100 + 1))
                            Else
                                Shuma_Kred = Shuma_Kred + DG.Rows(i).Cells(20).Value
                            End If
                        End If
                    Next
                    Select Case txt_PR1_konto.Text.Substring(0, 3)
                        Case "663", "633"
                            ' The PR1 account is booked with negated totals and the supplier
                            ' account with positive ones. When both start with 663 or 633, the two
                            ' entries offset each other, for example -210 and +210.
                            PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(Shuma_Debi) * -1, rumb(Shuma_Kred) * -1, 0, "", 0, 0, 0, NewFID, 0)
                    End Select
                    Select Case txt_Dob_Konto.Text.Substring(0, 3)
                        Case "663", "633"
                            PRG_Incizo_Mat_Knig_ETU(txt_Dob_Konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(Shuma_Debi), rumb(Shuma_Kred), 0, "", 0, 0, 0, NewFID, 0)
                    End Select
                Case "663201"
            End Select
        ElseIf Par_llojforme = "Update" Then
            '----UpdateStavki---------'
            Select Case Par_TipDok
                Case "663444"
                    '----------- For Auto Relation ----------------
                    ' Old line items, outgoing items and book entries under Stavki_FID are
                    ' removed before re-inserting. The new rows are saved under NewFID, not
                    ' Stavki_FID. This also happens when the grid has no rows. A failing row
                    ' ends the save as on insert, so it and the rows after it are missing.
                    Delete_MatStavki_Old(Stavki_FID)
                    Delete_MatStavki_Old_Out(Stavki_FID)
                    PRG_Delete_Mat_Knig_ETU(Stavki_FID)
                    If DG.Rows.Count > 0 Then
                        For i As Integer = 0 To DG.Rows.Count - 1
                            If IsNumeric(DG.Rows(i).Cells(0).Value) = True Then
                                If DG.Rows(i).Cells(1).Value = Nothing Then
                                Else
                                    Dim izlez_Zapishan As Boolean = False
                                    Try
                                        Insert_Incizo_Stavki_OUT(txt_PR1_konto.Text, txt_Dob_Konto.Text, Par_TipDok, cmb_Data.Value, txt_Rok.Value, cmb_Data.Value, txt_Br_Kalk.Value, txt_Faktura_BR.Text, 0, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(2).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value, DG.Rows(i).Cells(5).Value, (DG.Rows(i).Cells(15).Value / 100 + 1) * DG.Rows(i).Cells(5).Value, 0, 0, DG.Rows(i).Cells(9).Value, (DG.Rows(i).Cells(15).Value / 100 + 1) * DG.Rows(i).Cells(9).Value, DG.Rows(i).Cells(11).Value, DG.Rows(i).Cells(12).Value, DG.Rows(i).Cells(14).Value, 0, DG.Rows(i).Cells(15).Value, NewFID, My.Settings.App_user_id, Now, Dita_Tani, "", "")
                                        izlez_Zapishan = True
                                        Insert_Incizo_Stavki(txt_Dob_Konto.Text, llogaria_Kontablin, Opis, txt_Br_Kalk.Value, Par_TipDok, txt_PR1_konto.Text, txt_Faktura_BR.Text, Kthe_Osnovica_IN(5), Kthe_Osnovica_IN(18), 0, cmb_Data.Value, DG.Rows(i).Cells(0).Value, DG.Rows(i).Cells(1).Value, DG.Rows(i).Cells(3).Value, DG.Rows(i).Cells(4).Value, DG.Rows(i).Cells(5).Value, DG.Rows(i).Cells(6).Value, DG.Rows(i).Cells(7).Value, DG.Rows(i).Cells(8).Value, DG.Rows(i).Cells(9).Value, DG.Rows(i).Cells(10).Value, DG.Rows(i).Cells(11).Value, DG.Rows(i).Cells(12).Value, DG.Rows(i).Cells(13).Value, DG.Rows(i).Cells(14).Value, DG.Rows(i).Cells(15).Value, DG.Rows(i).Cells(16).Value, DG.Rows(i).Cells(17).Value, DG.Rows(i).Cells(18).Value, DG.Rows(i).Cells(19).Value, DG.Rows(i).Cells(20).Value, DG.Rows(i).Cells(21).Value, DG.Rows(i).Cells(22).Value, NewFID, "V"c, My.Settings.App_user_id, Now, FK, F_Cash, txt_Rok.Value, Dita_Tani, plateno_Opt_Box.Value, Opt_DobDDV.Value, NotNull(DG.Rows(i).Cells(2).Value, ""), NotNull(DG.Rows(i).Cells(37).Value, 0), NotNull(DG.Rows(i).Cells(40).Value, 0), NotNull(DG.Rows(i).Cells(41).Value, 0), NotNull(Of Integer)(_Klinet_ID, 0), txt_gjithsejt_harxhime.Value, Par_DatumPLateno, Par_T_DDV5, Par_T_DDV10, Par_T_DDV18)
                                    Catch ex As Exception
                                        MsgBox(ex.ToString)
                                        If izlez_Zapishan Then Delete_Stavka_Out(NewFID, DG.Rows(i).Cells(0).Value)
                                        Exit Sub
                                    End Try
                                End If
                            End If
                        Next
                    End If
                    '------END AUTO RELATION ------------

                    Dim Shuma_Debi As Double = 0
                    Dim Shuma_Kred As Double = 0
                    For i As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Rows(i).Cells(4).Value) = True AndAlso IsNumeric(DG.Rows(i).Cells(0).Value) = True AndAlso Not DG.Rows(i).Cells(1).Value = Nothing Then
                            ' As on insert, for classes 310, 660 and 630 the totals include VAT.
                            If txt_PR1_konto.Text.Substring(0, 3) = "310" Or txt_PR1_konto.Text.Substring(0, 3) = "660" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then
                                Shuma_Debi = Shuma_Debi + (DG.Rows(i).Cells(12).Value * (DG.Rows(i).Cells(15).Value / 100 + 1))
                                Shuma_Kred = Shuma_Kred + (DG.Rows(i).Cells(20).Value * (DG.Rows(i).Cells(15).Value / 100 + 1))
                            Else
                                Shuma_Debi = Shuma_Debi + DG.Rows(i).Cells(12).Value
                                Shuma_Kred = Shuma_Kred + DG.Rows(i).Cells(20).Value
                            End If
                        End If
                    Next
                    Select Case txt_PR1_konto.Text.Substring(0, 3)
                        Case "663", "633"
                            PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(Shuma_Debi) * -1, rumb(Shuma_Kred) * -1, 0, "", 0, 0, 0, NewFID, 0)
                    End Select
                    Select Case txt_Dob_Konto.Text.Substring(0, 3)
                        Case "663", "633"
                            PRG_Incizo_Mat_Knig_ETU(txt_Dob_Konto.Text, cmb_Data.Value, Par_TipDok, txt_Br_Kalk.Value, txt_Faktura_BR.Text, cmb_Data.Value, rumb(Shuma_Debi), rumb(Shuma_Kred), 0, "", 0, 0, 0, NewFID, 0)
                    End Select
            End Select
        End If
        ' This runs after either branch, whatever the document type. The table is cleared so it
        ' holds only the current grid rows.
        TovarenList_Artikli = Kthe_Tovaren_Tabelen()
        TovarenList_Artikli.Rows.Clear()
        For i As Integer = 0 To DG.Rows.Count - 1
            ' Only rows whose cell 4 is numeric go to the delivery note. Columns 0 to 3 take grid
            ' cells 1 to 4, then the two accounts and the date.
            If IsNumeric(DG.Rows(i).Cells(4).Value) = True Then
                Dim dr As System.Data.DataRow = TovarenList_Artikli.NewRow()
                dr(0) = DG.Rows(i).Cells(1).Value
                dr(1) = DG.Rows(i).Cells(2).Value
                dr(2) = DG.Rows(i).Cells(3).Value
                dr(3) = DG.Rows(i).Cells(4).Value
                dr(4) = txt_PR1_konto.Text
                dr(5) = txt_Dob_Konto.Text
                dr(6) = cmb_Data.Value
                TovarenList_Artikli.Rows.Add(dr)
            End If
        Next
    End Sub

End Class
