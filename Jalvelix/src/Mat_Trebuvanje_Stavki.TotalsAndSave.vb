' Sums the line grid DG into the VV_ summary boxes and saves its rows through Insert_Incizo_Stavki
' and Insert_Incizo_Stavki_Ispratnica. mat_Shumat_Gjithsej reads grid columns 8 and 11 to 15 and
' fills the summary boxes. Incizo_BTN_F9 walks the same grid and, by Par_llojForme and Par_TipDok,
' inserts each usable row; for "update" it first deletes the lines stored under Par_OldFID and
' Par_BrDok. Each save stamps its rows with one FID from Krijo_FID, keeps it in PrintFID and
' reports a failed row through snimanje_Greska. Option Compare Text makes this file's string
' matches, including the Select Case on form mode and document type, ignore letter case.
Option Compare Text
Partial Public Class Mat_Trebuvanje_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the FID of the latest save; Incizo_BTN_F9 sets it before any row is written, so it
    ''' changes even when that save fails.
    ''' </summary>
    Dim PrintFID As String

    ''' <summary>
    ''' Rebuilds every summary box from scratch on each call by rescanning all grid rows; nothing is
    ''' kept between calls, so it can be called after any edit.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej()
        Try
            Dim sh_Vl_Gjithsej As Double
            Dim sh_Vl_Pro_m5 As Double
            Dim sh_Vl_Pro_m18 As Double
            Dim sh_Vl_Rabat As Double
            Dim sh_Vl_ddv_m5 As Double
            Dim sh_Vl_ddv_m18 As Double
            Dim sh_Usl_DDV As Double
            Dim sh_Usl_Gjithsej As Double
            Dim CountR As Int32

            sh_Vl_Gjithsej = 0
            sh_Vl_Pro_m5 = 0
            sh_Vl_Pro_m18 = 0
            sh_Vl_Rabat = 0
            sh_Vl_ddv_m5 = 0
            sh_Vl_ddv_m18 = 0
            sh_Usl_DDV = 0
            sh_Usl_Gjithsej = 0


            ' With no rows the loop is skipped and every box is set to zero.
            If DG.Rows.Count > 0 Then
                For CountR = 0 To DG.Rows.Count - 1
                    ' Every row adds column 12 to the grand total and column 8 to the discount
                    ' sum, whatever its rate or flag.
                    sh_Vl_Gjithsej = sh_Vl_Gjithsej + DG.Rows(CountR).Cells(12).Value
                    sh_Vl_Rabat = sh_Vl_Rabat + DG.Rows(CountR).Cells(8).Value
                    ' Column 15 picks the 18 or 5 bucket, but only for rows whose column 14 flag
                    ' is False. A False row with any other rate counts only toward the grand total
                    ' and discount. For example, a rate-18 row with column 11 = 100 and column 13
                    ' = 18 adds 100 to VV_Pro18 and 18 to VV_DDV18.
                    If DG.Rows(CountR).Cells(15).Value = 18 Then
                        If DG.Rows(CountR).Cells(14).Value = False Then
                            sh_Vl_Pro_m18 = sh_Vl_Pro_m18 + DG.Rows(CountR).Cells(11).Value
                            sh_Vl_ddv_m18 = sh_Vl_ddv_m18 + DG.Rows(CountR).Cells(13).Value

                        End If
                    End If

                    If DG.Rows(CountR).Cells(15).Value = 5 Then
                        If DG.Rows(CountR).Cells(14).Value = False Then
                            sh_Vl_Pro_m5 = sh_Vl_Pro_m5 + DG.Rows(CountR).Cells(11).Value
                            sh_Vl_ddv_m5 = sh_Vl_ddv_m5 + DG.Rows(CountR).Cells(13).Value

                        End If
                    End If

                    ' Rows flagged True in column 14 go to the Usl sums whatever their rate. For
                    ' example, a True row with column 11 = 50 and column 13 = 9 adds 50 to
                    ' VV_UslVkupno and 9 to VV_UslDDV, and nothing to the 5 or 18 buckets.
                    If DG.Rows(CountR).Cells(14).Value = True Then

                        sh_Usl_Gjithsej = sh_Usl_Gjithsej + DG.Rows(CountR).Cells(11).Value
                        sh_Usl_DDV = sh_Usl_DDV + DG.Rows(CountR).Cells(13).Value

                    End If


                Next
            End If

            ' Only this box goes through Funkcionet_Perbashketa.rumb, applied to each of the two
            ' sums separately before they are added. The other boxes take the raw sums.
            VV_Vkupno.Value = Funkcionet_Perbashketa.rumb(sh_Vl_Gjithsej) + Funkcionet_Perbashketa.rumb(sh_Vl_Rabat)
            VV_Pro5.Value = sh_Vl_Pro_m5
            VV_Pro18.Value = sh_Vl_Pro_m18
            VV_Rabat.Value = sh_Vl_Rabat
            VV_DDV5.Value = sh_Vl_ddv_m5
            VV_DDV18.Value = sh_Vl_ddv_m18
            VV_UslVkupno.Value = sh_Usl_Gjithsej
            VV_UslDDV.Value = sh_Usl_DDV

        Catch ex As Exception
            ' All box assignments come after the loop, so a cell value that cannot be added ends
            ' up here and leaves every box with its previous value.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub btn_Otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub
    ''' <summary>
    ''' Builds a 14-digit stamp, year, month, day, hour, minute and second, by formatting the
    ''' current time and stripping the separators. Two calls within the same second return the same
    ''' value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim mFID As String
        mFID = Now.ToString("yyyy-MM-dd HH:mm:ss")
        mFID = mFID.Replace("-", "")
        mFID = mFID.Replace(" ", "")
        mFID = mFID.Replace(":", "")
        Return mFID
    End Function

    ' Set when a line could not be written; the save and print buttons then keep the form open.
    Private snimanje_Greska As Boolean

    ''' <summary>
    ''' Sets snimanje_Greska and PrintFID and writes the grid to storage. Work happens only for
    ''' Par_TipDok "000150"; any other mode or type does nothing and leaves the flag False.
    ''' </summary>
    Public Sub Incizo_BTN_F9()
        ' Reset first so the flag shows only this call's result.
        snimanje_Greska = False
        ' One FID is made per save and passed for every row, so all rows of one save share it; Now
        ' is still read again for each row.
        Dim mFID As String = Krijo_FID()
        PrintFID = mFID
        Dim mTime As String = Format(Now(), "HH:mm:ss")
        ' Only "insert" and "update" are matched, case-insensitively under Option Compare Text.
        Select Case Par_llojForme

            Case "insert"

                Select Case Par_TipDok

                    Case "000150"
                        ' Both branches of this setting make the same two calls with the same
                        ' arguments.
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                For CountR = 0 To DG.Rows.Count - 1
                                    ' A row is written only when column 0 is numeric and column 1
                                    ' is not empty; other rows are skipped without any message.
                                    If IsNumeric(DG.Rows(CountR).Cells(0).Value) Then
                                        If DG.Rows(CountR).Cells(1).Value = Nothing Then
                                            Continue For
                                        End If

                                        ' Each row has its own Try, so a failure shows the
                                        ' exception and ends the save at that row; the rows before
                                        ' it stay saved. The requisition entry is written before
                                        ' the dispatch entry, so if the second call fails the
                                        ' first stays saved.
                                        Try
                                            Dim UseDDV As Integer
                                            ' The Boolean in column 14 is passed as 1 or 0 in
                                            ' place of the raw cell, while column 15 is passed
                                            ' unchanged.
                                            If DG.Rows(CountR).Cells(14).Value = True Then UseDDV = 1 Else UseDDV = 0
                                            ' Columns 0 to 13 go in order after the header fields.
                                            ' cmb_DataOD.Value is passed twice, and the literal
                                            ' zeros are passed as they stand.
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, 0, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                           DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                           DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, mTime)

                                            ' Gets the same row values plus txt_Usluga_Konto and
                                            ' an extra 0 before the time string. Because it
                                            ' follows the first call, a row that fails here
                                            ' already has its first entry saved.
                                            Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                           DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                           DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, 0, mTime)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try
                                    End If
                                Next
                            End If
                        Else
                            ' Same row filter, value mapping and stop-on-first-error handling as
                            ' the branch above.
                            If DG.Rows.Count > 0 Then
                                For CountR = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(CountR).Cells(0).Value) Then
                                        If DG.Rows(CountR).Cells(1).Value = Nothing Then
                                            Continue For
                                        End If

                                        Try
                                            Dim UseDDV As Integer
                                            If DG.Rows(CountR).Cells(14).Value = True Then UseDDV = 1 Else UseDDV = 0
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, 0, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                              DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                              DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, mTime)
                                            Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                           DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                           DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, 0, mTime)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try
                                    End If
                                Next
                            End If
                        End If

                    ' This document type is matched but has no statements, so the save returns
                    ' with snimanje_Greska still False.
                    Case "002005"

                End Select


            ' An update rewrites the document: it removes the stored lines under the old FID, then
            ' inserts all grid rows under the new mFID.
            Case "update"


                Select Case Par_TipDok

                    Case "000150"
                        If My.Settings.Firma_EdbMK = 0 Then
                            If DG.Rows.Count > 0 Then
                                ' The deletes run only when the grid has rows, so an empty grid
                                ' leaves the stored lines as they were. If a later row fails, the
                                ' deleted lines stay gone and only the rows before the failure are
                                ' written back.
                                Delete_Isprat_Out(Par_OldFID, Par_BrDok)
                                Delete_Stavki_Out(Par_OldFID, Par_BrDok)
                                For CountR = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(CountR).Cells(0).Value) Then
                                        If DG.Rows(CountR).Cells(1).Value = Nothing Then
                                            Continue For
                                        End If
                                        Try
                                            Dim UseDDV As Integer
                                            If DG.Rows(CountR).Cells(14).Value = True Then UseDDV = 1 Else UseDDV = 0
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, 0, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                           DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                           DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, mTime)
                                            Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                          DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                          DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, 0, mTime)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try
                                    End If


                                Next
                            End If
                        Else
                            ' Same delete-then-insert sequence and error handling as the branch
                            ' above.
                            If DG.Rows.Count > 0 Then
                                Delete_Isprat_Out(Par_OldFID, Par_BrDok)
                                Delete_Stavki_Out(Par_OldFID, Par_BrDok)
                                For CountR = 0 To DG.Rows.Count - 1
                                    If IsNumeric(DG.Rows(CountR).Cells(0).Value) Then
                                        If DG.Rows(CountR).Cells(1).Value = Nothing Then
                                            Continue For
                                        End If
                                        Try
                                            Dim UseDDV As Integer
                                            If DG.Rows(CountR).Cells(14).Value = True Then UseDDV = 1 Else UseDDV = 0
                                            Insert_Incizo_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, Par_TipDok, cmb_DataOD.Value, 0, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, 0, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                               DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                               DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, mTime)
                                            Insert_Incizo_Stavki_Ispratnica(0, txt_PR1_konto.Text, txt_Kup_Konto.Text, txt_Usluga_Konto.Text, cmb_DataOD.Value, txt_Br_Dok.Value, txt_Faktura_BR.Text, DG.Rows(CountR).Cells(0).Value, DG.Rows(CountR).Cells(1).Value, DG.Rows(CountR).Cells(2).Value, DG.Rows(CountR).Cells(3).Value, DG.Rows(CountR).Cells(4).Value, DG.Rows(CountR).Cells(5).Value,
                                          DG.Rows(CountR).Cells(6).Value, DG.Rows(CountR).Cells(7).Value, DG.Rows(CountR).Cells(8).Value, DG.Rows(CountR).Cells(9).Value, DG.Rows(CountR).Cells(10).Value, DG.Rows(CountR).Cells(11).Value, DG.Rows(CountR).Cells(12).Value, DG.Rows(CountR).Cells(13).Value, UseDDV,
                                          DG.Rows(CountR).Cells(15).Value, mFID, CInt(My.Settings.App_user_id), Now, 0, mTime)
                                        Catch ex As Exception
                                            MsgBox(ex.ToString)
                                            snimanje_Greska = True
                                            Exit Sub
                                        End Try
                                    End If
                                Next
                            End If
                        End If

                    ' Matched but empty, as in the insert case.
                    Case "002005"

                End Select


        End Select

    End Sub

End Class
