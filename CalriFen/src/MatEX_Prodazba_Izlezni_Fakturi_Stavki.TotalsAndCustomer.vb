' Computes invoice totals from the item grid DG, rebuilds the per-rate summary grid DG_Tatime, and
' loads buyer details for an account code from MySQL. mat_Shumat_Gjithsej resets the form-level V_
' accumulators, fills them from DG and writes the results to the VV_ editors, so it must run again
' after any change to DG. MeriteDhenat_Kupuvac fills the Fak_Kupuvac fields only when exactly one
' customer row matches. Option Compare Text makes string comparisons such as the empty-string
' check case-insensitive.
Option Compare Text

Imports System.Management
Imports System.Security
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls.UI
Imports GemBox.Email
Imports System.Net.Mail
Imports DunaComputers.Fiscal.Razvigorec
Imports System.Net.Security

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ' VARIABLA GJITH FO2CUAR

    'TOTALS

    Sub mat_Shumat_Gjithsej()
        ' Shumat gjithsej
        Try
            ' These are form fields, so they must be zeroed first; otherwise each recalculation
            ' would add onto the previous totals.
            v_Vkupno = 0
            V_Prod5 = 0
            V_Prod10 = 0
            V_Prod18 = 0
            V_Rabat = 0
            V_DDV5 = 0
            V_DDV18 = 0
            V_DDV10 = 0

            V_UslVkupno = 0
            V_Usl10BezDDV = 0
            V_Usl0BezDDV = 0
            V_Usl10DDV = 0
            V_UslDDV = 0
            V_Usl18BEzDDV = 0
            V_Usl18DDV = 0
            V_Usl5BezDDV = 0
            V_Usl5DDV = 0
            V_ddvclen32_5 = 0
            V_ddvclen32_18 = 0
            V_Plan_Iznos = 0
            V_Prod0 = 0

            Dim DT As DataTable
            ' Column 0 of each DT_Tatime row holds one rate value, and DG is scanned once per
            ' rate.
            DT = DT_Tatime()
            Dim vv_tatime As Double = 0
            Dim p As Integer = 0

            Dim VL_Vkup_P As Double = 0
            Dim VL_Rabat_P As Double = 0
            Dim VL_BezDDV_P As Double = 0

            Dim VL_Vkup_U As Double = 0
            Dim VL_Rabat_U As Double = 0
            Dim VL_BezDDV_U As Double = 0


            ' The summary grid is rebuilt from scratch, so rows from a previous call never remain.
            DG_Tatime.Rows.Clear()


            For k As Integer = 0 To DT.Rows.Count - 1 Step 1
                vv_tatime = DT.Rows(k).Item(0)

                For i As Integer = 0 To DG.Rows.Count - 1 Step 1
                    ' Column 14 splits rows into two groups (False adds to the _P sums, True to
                    ' the _U sums) for the current rate in column 15.
                    If vv_tatime = DG.Item(15, i).Value And DG.Item(14, i).Value = False Then
                        VL_Vkup_P = VL_Vkup_P + DG.Item(11, i).Value
                        VL_Rabat_P = VL_Rabat_P + DG.Item(12, i).Value
                        ' Per-row difference of column 12 minus column 11; for example, 118 and
                        ' 100 add 18.
                        VL_BezDDV_P = VL_BezDDV_P + (DG.Item(12, i).Value - DG.Item(11, i).Value)
                    End If
                    If vv_tatime = DG.Item(15, i).Value And DG.Item(14, i).Value = True Then
                        VL_Vkup_U = VL_Vkup_U + DG.Item(11, i).Value
                        VL_Rabat_U = VL_Rabat_U + DG.Item(12, i).Value
                        VL_BezDDV_U = VL_BezDDV_U + (DG.Item(12, i).Value - DG.Item(11, i).Value)
                    End If
                Next

                ' For a non-zero rate a summary row is added only when the difference sum is
                ' non-zero. A zero rate usually gives a zero difference, so the column 12 sum is
                ' tested instead. For example, a row with 50 in both columns adds a line with
                ' difference 0. The fourth value, 0 or 1, records the group.
                If vv_tatime <> 0 Then
                    If Not VL_BezDDV_P = 0 Then
                        DG_Tatime.Rows.Add(vv_tatime, VL_Vkup_P, VL_BezDDV_P, 0)
                    End If

                    If Not VL_BezDDV_U = 0 Then
                        DG_Tatime.Rows.Add(vv_tatime, VL_Vkup_U, VL_BezDDV_U, 1)
                    End If

                Else
                    If VL_Rabat_P > 0 Then
                        DG_Tatime.Rows.Add(vv_tatime, VL_Vkup_P, VL_BezDDV_P, 0)
                    End If

                    If VL_Rabat_U > 0 Then
                        DG_Tatime.Rows.Add(vv_tatime, VL_Vkup_U, VL_BezDDV_U, 1)
                    End If
                End If


                ' Resets the per-rate sums so the next rate does not inherit this rate's amounts.
                VL_Rabat_P = 0
                VL_Vkup_P = 0
                VL_BezDDV_P = 0

                VL_Rabat_U = 0
                VL_Vkup_U = 0
                VL_BezDDV_U = 0
            Next

            ' Rows flagged 1 in column 3 are highlighted; all others are painted white explicitly.
            For i As Integer = 0 To DG_Tatime.Rows.Count - 1
                If DG_Tatime.Item(3, i).Value = 1 Then
                    DG_Tatime.Rows(i).DefaultCellStyle.BackColor = Color.Aquamarine
                Else
                    DG_Tatime.Rows(i).DefaultCellStyle.BackColor = Color.White
                End If
            Next


            'DG ----------------------------------------

            If DG.Rows.Count > 0 Then

                For i As Integer = 0 To DG.Rows.Count - 1 Step 1
                    ' Rows with an empty column 1, such as the grid's blank new row, are left out
                    ' of every total.
                    If NotNull(DG.Item(1, i).Value, "") = "" Then
                        Continue For
                    End If
                    ' Column 12 goes into the overall total, column 8 into V_Rabat, and column 32
                    ' into the plan amount, where a null counts as 0.
                    v_Vkupno = v_Vkupno + DG.Item(12, i).Value
                    V_Rabat = V_Rabat + DG.Item(8, i).Value
                    V_Plan_Iznos = V_Plan_Iznos + NotNull(DG.Item(32, i).Value, 0)


                    ' At rate 18 the V_ddvclen32_18 field collects column 13 from both groups.
                    ' Rate 10 has no such combined field.
                    If DG.Item(15, i).Value = 18 Then
                        If DG.Item(14, i).Value = False Then
                            V_Prod18 = V_Prod18 + DG.Item(11, i).Value
                            V_DDV18 = V_DDV18 + DG.Item(13, i).Value
                        Else
                            V_Usl18BEzDDV = V_Usl18BEzDDV + DG.Item(11, i).Value
                            V_Usl18DDV = V_Usl18DDV + DG.Item(13, i).Value
                        End If
                        V_ddvclen32_18 = V_ddvclen32_18 + DG.Item(13, i).Value

                    End If
                    If DG.Item(15, i).Value = 10 Then
                        If DG.Item(14, i).Value = False Then
                            V_Prod10 = V_Prod10 + DG.Item(11, i).Value
                            V_DDV10 = V_DDV10 + DG.Item(13, i).Value
                        Else
                            V_Usl10BezDDV = V_Usl10BezDDV + DG.Item(11, i).Value
                            V_Usl10DDV = V_Usl10DDV + DG.Item(13, i).Value
                        End If
                    End If

                    If DG.Item(15, i).Value = 5 Then
                        If DG.Item(14, i).Value = False Then
                            V_Prod5 = V_Prod5 + DG.Item(11, i).Value
                            V_DDV5 = V_DDV5 + DG.Item(13, i).Value
                        Else
                            V_Usl5BezDDV = V_Usl5BezDDV + DG.Item(11, i).Value
                            V_Usl5DDV = V_Usl5DDV + DG.Item(13, i).Value
                        End If
                        V_ddvclen32_5 = V_ddvclen32_5 + DG.Item(13, i).Value
                    End If

                    ' Rate-0 rows add only column 11, because no tax column is accumulated for
                    ' them.
                    If DG.Item(15, i).Value = 0 Then
                        If DG.Item(14, i).Value = False Then
                            V_Prod0 = V_Prod0 + DG.Item(11, i).Value

                        Else
                            V_Usl0BezDDV = V_Usl0BezDDV + DG.Item(11, i).Value
                        End If
                    End If

                    ' With Firma_EdbMK equal to 0, rate-0 rows are added a second time into the
                    ' rate-5 buckets. The V_DDV5 or V_Usl5DDV field and V_ddvclen32_5 are then set
                    ' to 0, which also clears rate-5 amounts gathered from earlier rows.
                    If My.Settings.Firma_EdbMK = 0 Then
                        If DG.Item(15, i).Value = 0 Then
                            If DG.Item(14, i).Value = False Then
                                V_Prod5 = V_Prod5 + DG.Item(11, i).Value

                                V_DDV5 = 0
                            Else
                                V_Usl5BezDDV = V_Usl5BezDDV + DG.Item(11, i).Value
                                V_Usl5DDV = 0
                            End If
                            V_ddvclen32_5 = 0
                        End If
                    End If

                    ' Column 14 True rows are summed here across all rates, independently of the
                    ' per-rate buckets above.
                    If DG.Item(14, i).Value = True Then
                        V_UslVkupno = V_UslVkupno + DG.Item(11, i).Value
                        V_UslDDV = V_UslDDV + DG.Item(13, i).Value
                    End If
                Next

            End If

            ' Only the grand total is rounded, using the decimal count from Firma_RumbDec. The
            ' discount and plan amounts are shown unrounded.
            VV_Vkupno.Value = NUmDec2(v_Vkupno, CInt(My.Settings.Firma_RumbDec))

            VV_Rabat.Value = V_Rabat
            VV_Plan_Iznos.Value = V_Plan_Iznos
        Catch ex As Exception
            ' On any error the full exception is shown, and the fields keep whatever was
            ' accumulated before the failure.
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Closing the form is delegated to DILEXIT.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Call DILEXIT()
    End Sub
    ''' <summary>
    ''' Builds a 14-digit yyyyMMddHHmmss string by stripping the separators. For example, a time of
    ''' 09:05:03 ends in 090503. Two calls within the same second return the same value.
    ''' </summary>
    Function Krijo_FID() As String
        Dim FY As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        FY = FY.Replace("-", "")
        FY = FY.Replace(" ", "")
        FY = FY.Replace(":", "")
        Return FY
    End Function

    Sub MeriteDhenat_Kupuvac(Kontoja As String)
        Dim SQL_STR As String

        ' When Prg_Fin_Subanalitika is 0, the name comes from konplan_anal.Anal_Emri, matched on
        ' Klient_Konto. Otherwise it comes from Klient_Emri, matched on Klient_Konto_Sub. Both
        ' queries keep the same column order, so the indexes used below apply to either one.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            SQL_STR = " SELECT konplan_anal.Anal_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_ID, klient.Klient_perqindja FROM klient , konplan_anal WHERE  klient.Klient_Konto = @Kontoja  AND klient.Klient_Konto = konplan_anal.Anal_konto "
        Else
            SQL_STR = " SELECT klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_ID, klient.Klient_perqindja FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja "
        End If

        Dim cmd As MySqlCommand
        Dim dataadapter As MySqlDataAdapter
        Dim ds As New DataTable


        Try
            Using connect As New MySqlConnection(My.Settings.DBConnStr)
            connect.Open()
            cmd = New MySqlCommand
            ds.Clear()
            dataadapter = New MySqlDataAdapter(SQL_STR, connect)
            ' A Nothing account is sent as an empty string, so the query then looks for an empty
            ' account code.
            dataadapter.SelectCommand.Parameters.AddWithValue("@Kontoja", If(Kontoja, ""))
            dataadapter.Fill(ds)

            connect.Close()
            End Using
            ' Fields are assigned only on exactly one match. With zero or several rows, the
            ' previous Fak_Kupuvac values stay unchanged.
            If ds.Rows.Count = 1 Then
                If IsDBNull(ds.Rows(0).Item(0)) Then
                    Fak_Kupuvac = ""
                Else
                    Fak_Kupuvac = ds.Rows(0).Item(0)
                End If

                If IsDBNull(ds.Rows(0).Item(3)) Then
                    Fak_Kupuvac_Adresa = ""
                Else
                    Fak_Kupuvac_Adresa = ds.Rows(0).Item(3)
                End If

                ' The street number is appended after a space. If the street is null and the
                ' number is present, the address begins with a space.
                If IsDBNull(ds.Rows(0).Item(4)) Then

                Else
                    Fak_Kupuvac_Adresa = Fak_Kupuvac_Adresa & " " & ds.Rows(0).Item(4)
                End If

                If IsDBNull(ds.Rows(0).Item(1)) Then
                    Fak_Kupuvac_Mesto = ""
                Else
                    Fak_Kupuvac_Mesto = ds.Rows(0).Item(1)
                End If

                If IsDBNull(ds.Rows(0).Item(5)) Then
                    Fak_Kupuvac_ID = 0
                Else
                    ' CInt throws on a non-numeric value, and that exception lands in the handler
                    ' below.
                    Fak_Kupuvac_ID = CInt(ds.Rows(0).Item(5))
                End If
                If IsDBNull(ds.Rows(0).Item(6)) Then
                    Fak_Kupuvac_Rabat = 0
                Else
                    Fak_Kupuvac_Rabat = ds.Rows(0).Item(6)
                End If
            End If

        Catch ex As Exception
            ' Any connection or query error is reported in a message box, and the buyer fields are
            ' left as they were.
            MsgBox(ex.ToString)
        End Try


    End Sub

End Class
