' Saves an outgoing invoice when F9 is pressed, posts what it means for the accounts, and then
' closes the form. _F9 checks the input and runs the save routine. It can also create a
' price-levelling record. It then replaces the earlier turnover entries with a debit/credit pair.
' Last, it rebuilds the ledger order lines and the financial document, depending on program
' settings and the form mode. The shared fields Par_llojForme, Par_TipDok, Par_OldFID and PrintFID
' decide which branch runs: old entries are removed under Par_OldFID and new ones are written
' under PrintFID. Option Compare Text makes every string comparison here case-insensitive,
' including the mode checks.
Option Compare Text

Imports System.Drawing.Printing
Imports System.Drawing.Color
Imports System.Windows
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports System.Management.ManagementException
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports Microsoft.VisualBasic.DateAndTime
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win.UltraWinPivotGrid
Imports Infragistics.UltraChart.Shared.Styles
Imports Infragistics.UltraChart.Resources.Appearance
Imports Infragistics.Win.Presentation
Imports Infragistics.Win.UltraWinCalculator
Imports Infragistics.Win.UltraWinDock
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UIElement
Imports Infragistics.Win.AppStyling.Definitions
Imports Infragistics.Win.AppStyling
Imports Infragistics.Win
Imports MySql.Data.MySqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports Telerik
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Id under which the new turnover entries, order lines and financial document are written; _F9
    ''' reads it but does not set it.
    ''' </summary>
    Dim PrintFID As String
    ''' <summary>
    ''' Used as both the document date and the timestamp of the credit turnover entry, whereas the
    ''' debit entry uses cmb_DataOD and Now(); _F9 reads it but does not set it.
    ''' </summary>
    Dim _datatime As DateTime

    ''' <summary>
    ''' If validation fails, nothing is saved or deleted; the message language follows _gjuha(), and
    ''' any code other than sq or tr gets the Macedonian text.
    ''' </summary>
    Public Sub _F9()
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци .. ", vbOKOnly + vbCritical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat e dhëna .. ", vbOKOnly + vbCritical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin.. ", vbOKOnly + vbCritical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци .. ", vbOKOnly + vbCritical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If

        ' Becomes 1 or 0 from the checkbox and is only passed on to the financial-document
        ' writers.
        Dim chk_32 As Byte
        If chkbox_clen32.Checked = True Then
            chk_32 = 1
        Else
            chk_32 = 0
        End If
        ' The save runs before the monthly-type rewrite below, so it still sees the original
        ' Par_llojForme; every later step sees Mesecno for type 663556.
        Incizo_BTN_F9()
        ' A new monthly invoice (663556), once written, is posted as the monthly mode posts it:
        ' by the month's posting of the monthly-invoice list, not here.
        If Par_TipDok = "663556" Then Par_llojForme = "Mesecno"

        ' The empty Then branch skips levelling in StornoUpdate mode; in other modes levelling
        ' runs only when the setting equals 1.
        If Par_llojForme = "StornoUpdate" Then
        Else
            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                Krijo_Nivelacija()
            End If
        End If

        ' Old turnover for Par_OldFID on the invoice account is removed first, so an edited
        ' invoice is not posted twice; monthly mode keeps it.
        If Par_llojForme <> "Mesecno" Then Promet_Delete_Old(Par_OldFID, txt_PR1_konto.Text)

        ' A zero total or monthly mode writes no turnover; a zero-total invoice therefore ends
        ' with its old entries deleted and no new ones.
        If VV_Vkupno.Value = 0 Then

        ElseIf Par_llojForme = "Mesecno" Then

        Else
            ' Storno modes write the pair under type 663552 with the total negated, so a total of
            ' 1000 gives -1000 on both the D and P sides; otherwise type 663550 is used with
            ' positive amounts. The credit entry is always type 102550.
            If Par_llojForme = "StornoUpdate" Or Par_llojForme = "InsertStorno" Then
                '------------------------------------------------- debil PR1
                Promet_Incizo("663552", txt_PR1_konto.Text, txt_Kup_Konto.Text,
                              "Z", cmb_DataOD.Value, txt_Br_Dok.Value,
                              "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value * (-1), 0, PrintFID,
                              My.Settings.App_user_id, Now(),
                              txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                '------------------------------------------------- kredit PR1
                Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text,
                              "F", _datatime, txt_Br_Dok.Value,
                              "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value * (-1), PrintFID,
                              My.Settings.App_user_id, _datatime,
                              txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
            Else
                '------------------------------------------------- debil PR1
                Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text,
                              "Z", cmb_DataOD.Value, txt_Br_Dok.Value,
                              "F-ra: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID,
                              My.Settings.App_user_id, Now(),
                              txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                '------------------------------------------------- kredit PR1
                Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text,
                              "F", _datatime, txt_Br_Dok.Value,
                              "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID,
                              My.Settings.App_user_id, _datatime,
                              txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
            End If
            '------------------------------------------------ KRAJ NA Prenos

        End If

        If My.Settings.Prg_llojProgrami = "KNIG" Then ' Prenos na knigovodstveni stavki vo Finansi Programot
            If Par_llojForme = "Mesecno" Then

                '----------------------------------  AKo nema promet 0
            ElseIf VV_Vkupno.Value = 0 Then
                ' A zero total removes the old order lines and financial document and writes
                ' nothing new.
                Delete_Nagol_Old(Par_OldFID)
                Delete_Findok_OUT_Old(Par_OldFID)

            Else
                ' Order lines are built here only when the setting equals 1; otherwise only the
                ' financial document is replaced.
                If My.Settings.Prg_Fin_Nalozi = 1 Then

                    ' These modes write no ledger lines or financial document and leave the old
                    ' ones in place.
                    If Par_llojForme = "InsertFakturaNOMAT" Or Par_llojForme = "updateISPRATNICA" Then
                        ' nema da snima knigovodstveni stavki

                    ElseIf Par_MultiOE = 1 Then
                        ' The table is cleared so that only rows loaded by _Multi_OE_GetDATA are
                        ' posted; for a type other than 663550 or 663552 it stays empty, so the
                        ' loop writes nothing.
                        dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
                        dt_nalog_Fin_Mat.Rows.Clear()
                        _Multi_OE_GetDATA()

                        Dim pom_dolguva As Double = 0
                        Dim pom_pobaruva As Double = 0
                        Dim DC_p As String = ""
                        Dim Iznos_p As Double = 0
                        Dim Sifra_p As Integer = 0
                        Dim Vid_p As Integer = 0
                        Dim datum_p As DateTime
                        Dim iznos_Single As Double = 0

                        ' Old entries are deleted before the loop, because the new lines go under
                        ' PrintFID and would otherwise sit beside the old ones.
                        Delete_Nagol_Old(Par_OldFID)
                        Delete_Findok_OUT_Old(Par_OldFID)

                        ' Each row offers two candidate amounts, in columns 4 and 5; the date in
                        ' column 0 supplies the month and year of the line.
                        For i = 0 To dt_nalog_Fin_Mat.Rows.Count - 1
                            pom_dolguva = dt_nalog_Fin_Mat.Rows(i)(4)
                            iznos_Single = dt_nalog_Fin_Mat.Rows(i)(5)
                            datum_p = dt_nalog_Fin_Mat.Rows(i)(0)
                            Iznos_p = 0
                            DC_p = ""
                            '
                            If Par_TipDok = "663552" Then
                                If pom_dolguva * (-1) > iznos_Single * (-1) Then
                                    Iznos_p = pom_dolguva
                                    DC_p = "D"
                                ElseIf iznos_Single * (-1) > pom_dolguva * (-1) Then
                                    Iznos_p = iznos_Single
                                    DC_p = "P"
                                End If
                            ElseIf Par_TipDok = "663550" Then
                                If pom_dolguva > iznos_Single Then
                                    Iznos_p = pom_dolguva
                                    DC_p = "D"
                                ElseIf iznos_Single > pom_dolguva Then
                                    Iznos_p = iznos_Single
                                    DC_p = "P"
                                End If
                            End If
                            '
                            If dt_nalog_Fin_Mat.Rows(i)(1).Substring(0, 3) = "120" Then
                                _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(i)(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(i)(7), dt_nalog_Fin_Mat.Rows(i)(9), i + 1,
                                                      dt_nalog_Fin_Mat.Rows(i)(0), dt_nalog_Fin_Mat.Rows(i)(1),
                                                      dt_nalog_Fin_Mat.Rows(i)(2), dt_nalog_Fin_Mat.Rows(i)(3),
                                                      Iznos_p, DC_p, PrintFID,
                                                      datum_p.Month, datum_p.Year, cmb_DatumDO.Value)
                            Else
                                _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(i)(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(i)(7), dt_nalog_Fin_Mat.Rows(i)(9), i + 1,
                                                       dt_nalog_Fin_Mat.Rows(i)(0), dt_nalog_Fin_Mat.Rows(i)(1),
                                                       dt_nalog_Fin_Mat.Rows(i)(2), dt_nalog_Fin_Mat.Rows(i)(3),
                                                       Iznos_p, DC_p, PrintFID,
                                                       datum_p.Month, datum_p.Year, "")
                            End If

                        Next


                        ' The storno type gets the storno financial document and any other type
                        ' the normal one; PrgTemp_KnigStavki then runs with the same PrintFID.
                        If Par_TipDok = "663552" Then
                            incizo_Fin_Dok_Faktura_Out_Storno(txt_Br_Dok.Value, PrintFID, 1, chk_32)
                        Else
                            incizo_Fin_Dok_Faktura_Out(txt_Br_Dok.Value, PrintFID, 1, chk_32)
                        End If
                        PrgTemp_KnigStavki(PrintFID)
                    Else
                        ' When there is a single organisational unit, posting is handed over
                        ' entirely to _Fin_Posle_Stavki.
                        _Fin_Posle_Stavki()
                    End If

                Else
                    ' Without order lines, only the financial document is deleted and rewritten.
                    Delete_Nagol_Old(Par_OldFID)
                    Delete_Findok_OUT_Old(Par_OldFID)
                    If VV_Vkupno.Value <> 0 Then

                        If Par_TipDok = "663552" Then
                            incizo_Fin_Dok_Faktura_Out_Storno(txt_Br_Dok.Value, PrintFID, 1, chk_32)
                        Else
                            incizo_Fin_Dok_Faktura_Out(txt_Br_Dok.Value, PrintFID, 1, chk_32)
                        End If
                    End If

                End If
            End If

        Else ' Prenos bez knigovodstveni stavki
            ' Mirrors the ledger branch: monthly mode does nothing, a zero total deletes the old
            ' entries, and anything else goes to _NoKnig_FinStavki.
            If Par_llojForme = "Mesecno" Then
            ElseIf VV_Vkupno.Value = 0 Then
                Delete_Nagol_Old(Par_OldFID)
                Delete_Findok_OUT_Old(Par_OldFID)
            Else
                _NoKnig_FinStavki()
            End If
        End If

        ' Every path that passes validation ends by closing the form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Chooses the loader by document type; any other type leaves the table unchanged.
    ''' </summary>
    Public Sub _Multi_OE_GetDATA()
        If Par_TipDok = "663550" Then
            _Multi_OE_GetDATA_fAKTURA()
        ElseIf Par_TipDok = "663552" Then
            _Multi_OE_GetDATA_fAKTURA_Storno()
        End If
    End Sub

End Class
