' Totals the invoice line grid DG into per-rate summary rows in DG_Tatime and into the form's VV_
' total fields. It also builds a digit-only identifier from the current local time and loads one
' customer's name, address, place, ID and percentage from MySQL by account. mat_Shumat_Gjithsej
' keeps its sums in class fields that it zeroes on each call, so the results reflect only the grid
' at that moment. Option Compare Text makes string comparisons such as the empty-cell checks
' case-insensitive.
Option Compare Text

Imports System.Data.DataTable
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    Private v_Vkupno As Double
    ''' <summary>
    ''' Per-rate goods and services accumulators, zeroed and rebuilt by every call to
    ''' mat_Shumat_Gjithsej.
    ''' </summary>
    Private V_Prod5, V_Prod0, V_Prod10, V_Prod18, V_Rabat, V_DDV5, V_DDV10, V_DDV18, V_UslVkupno, V_UslDDV, V_Usl18BEzDDV, V_Usl5BezDDV, V_Usl10BezDDV, V_Usl0BezDDV As Double
    Private V_Usl18DDV, V_Usl10DDV, V_Usl5DDV, V_ddvclen32_5, V_ddvclen32_18, V_Plan_Iznos As Double
    ''' <summary>
    ''' Customer fields are written only when MeriteDhenat_Kupuvac finds exactly one matching row,
    ''' so a failed lookup keeps the previous customer's values.
    ''' </summary>
    Private Fak_Kupuvac, Fak_Kupuvac_Adresa, Fak_Kupuvac_Mesto As String
    Private Fak_Kupuvac_ID As Integer

    ''' <summary>
    ''' Works in two passes: it first fills DG_Tatime with one goods row and one services row per
    ''' rate, then sums every grid row into the fixed 18/10/5/0 buckets and copies them to the VV_
    ''' controls.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()

        Try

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

            ' Each value in the first column of this table is one rate, and every DG row is
            ' scanned once per rate.
            Dim tatimiT As DataTable = DT_Tatime()
            Dim tatimi, prodibrutobezddv, prodibrutosaddv, prodineto, usstatska, uslibrutobezddv, uslibrutosaddv As Double

            tatimi = 0
            Dim countt As Integer = 0

            prodibrutobezddv = 0
            prodibrutosaddv = 0
            prodineto = 0
            uslibrutobezddv = 0
            uslibrutosaddv = 0
            usstatska = 0

            DG_Tatime.Rows.Clear()

            For i As Integer = 0 To tatimiT.Rows.Count - 1
                tatimi = tatimiT.Rows(i).Item(0)

                For c As Integer = 0 To DG.Rows.Count - 1

                    ' Column 15 holds the row's rate and column 14 marks it as a service (True) or
                    ' goods (False). Column 12 minus column 11 is the row's tax. This pass does
                    ' not skip rows whose column 1 is empty, unlike the second pass.
                    If tatimi = DG.Item(15, c).Value And DG.Item(14, c).Value = False Then
                        prodibrutobezddv = prodibrutobezddv + DG.Item(11, c).Value
                        prodibrutosaddv = prodibrutosaddv + DG.Item(12, c).Value
                        prodineto = prodineto + (DG.Item(12, c).Value - DG.Item(11, c).Value)
                    End If

                    If tatimi = DG.Item(15, c).Value And DG.Item(14, c).Value = True Then
                        uslibrutobezddv = uslibrutobezddv + DG.Item(11, c).Value
                        uslibrutosaddv = uslibrutosaddv + DG.Item(12, c).Value
                        usstatska = usstatska + (DG.Item(12, c).Value - DG.Item(11, c).Value)
                    End If
                Next


                ' For a non-zero rate, a summary row is added only when the tax difference is
                ' non-zero, and negative sums are included. At rate 0 the difference is normally
                ' zero, so the gross sum is tested instead. Example: goods at rate 0 with columns
                ' 11 and 12 both 100 give a difference of 0, but the gross of 100 is above 0, so
                ' (0, 100, 0, 0) is added.
                If tatimi <> 0 Then

                    If prodineto = 0 Then
                    Else
                        ' Summary row layout is rate, base, tax, then kind, where kind is 0 for
                        ' goods and 1 for services. The loop below uses the kind value to colour
                        ' the row.
                        DG_Tatime.Rows.Add(tatimi, prodibrutobezddv, prodineto, 0)
                    End If

                    If usstatska = 0 Then
                    Else
                        DG_Tatime.Rows.Add(tatimi, uslibrutobezddv, usstatska, 1)
                    End If

                Else
                    If prodibrutosaddv > 0 Then
                        DG_Tatime.Rows.Add(tatimi, prodibrutobezddv, prodineto, 0)
                    End If
                    If uslibrutosaddv > 0 Then
                        DG_Tatime.Rows.Add(tatimi, uslibrutobezddv, usstatska, 1)
                    End If
                End If

                ' Resetting here stops one rate's sums from carrying into the next rate.
                prodibrutosaddv = 0
                prodibrutobezddv = 0
                prodineto = 0
                uslibrutosaddv = 0
                uslibrutobezddv = 0
                usstatska = 0

            Next

            For C As Integer = 0 To DG_Tatime.Rows.Count - 1
                If DG_Tatime.Item(3, C).Value = 1 Then
                    DG_Tatime.Rows(C).DefaultCellStyle.BackColor = Color.Aquamarine
                Else
                    DG_Tatime.Rows(C).DefaultCellStyle.BackColor = Color.White
                End If
            Next


            If DG.Rows.Count > 0 Then
                For i As Integer = 0 To DG.Rows.Count - 1
                    ' Rows with an empty first cell are left out of every total in this pass.
                    If NotNull(DG.Item(1, i).Value, "") = "" Then
                        Continue For
                    End If


                    v_Vkupno = v_Vkupno + DG.Item(12, i).Value
                    V_Rabat = V_Rabat + DG.Item(8, i).Value
                    V_Plan_Iznos = V_Plan_Iznos + NotNull(DG.Item(32, i).Value, 0)
                    ' Only the exact rates 18, 10, 5 and 0 reach a bucket. A row with any other
                    ' rate still counts toward the grand total, the discount, the plan amount and
                    ' the service totals.
                    If DG.Item(15, i).Value = 18 Then
                        If DG.Item(14, i).Value = False Then
                            V_Prod18 = V_Prod18 + DG.Item(11, i).Value
                            V_DDV18 = V_DDV18 + DG.Item(13, i).Value
                        Else
                            V_Usl18BEzDDV = V_Usl18BEzDDV + DG.Item(11, i).Value
                            V_Usl18DDV = V_Usl18DDV + DG.Item(13, i).Value
                        End If
                        ' Collects column 13 for both goods and services at 18, unlike V_DDV18,
                        ' which holds goods only.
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

                    If DG.Item(15, i).Value = 0 Then
                        If DG.Item(14, i).Value = False Then
                            V_Prod0 = V_Prod0 + DG.Item(11, i).Value
                        Else
                            V_Usl0BezDDV = V_Usl0BezDDV + DG.Item(11, i).Value
                        End If

                    End If

                    ' When this setting is 0, a zero-rate row is counted twice: once in the 0
                    ' buckets above and again in the 5 buckets. Example: a goods row at rate 0
                    ' with a column 11 value of 200 adds 200 to both V_Prod0 and V_Prod5.
                    If My.Settings.Firma_EdbMK = 0 Then
                        'za firmi koi ne se vo sistemot na tvrdokrilen dd kako prod na drobno, 0% smeta kako 5%
                        If DG.Item(15, i).Value = 0 Then
                            If DG.Item(14, i).Value = False Then
                                V_Prod5 = V_Prod5 + DG.Item(11, i).Value
                                V_DDV5 = V_DDV5 + DG.Item(13, i).Value
                            Else
                                V_Usl5BezDDV = V_Usl5BezDDV + DG.Item(11, i).Value
                                V_Usl5DDV = V_Usl5DDV + DG.Item(13, i).Value
                            End If
                            V_ddvclen32_5 = V_ddvclen32_5 + DG.Item(13, i).Value

                        End If
                    End If

                    ' Sums service rows across every rate, including rates that reach no bucket.
                    If DG.Item(14, i).Value = True Then
                        V_UslVkupno = V_UslVkupno + DG.Item(11, i).Value
                        V_UslDDV = V_UslDDV + DG.Item(13, i).Value
                    End If

                Next
            End If

            ' Only the grand total is rounded, using the configured number of decimals. The other
            ' fields receive the raw sums.
            VV_Vkupno.Value = NUmDec2(v_Vkupno, My.Settings.Firma_RumbDec)
            VV_Pro0.Value = V_Prod0
            VV_Pro5.Value = V_Prod5
            VV_Pro10.Value = V_Prod10
            VV_Pro18.Value = V_Prod18
            VV_Rabat.Value = V_Rabat
            VV_DDV5.Value = V_DDV5
            VV_DDV10.Value = V_DDV10
            VV_DDV18.Value = V_DDV18
            VV_UslVkupno.Value = V_UslVkupno
            VV_UslDDV.Value = V_UslDDV
            VV_Plan_Iznos.Value = V_Plan_Iznos

        Catch ex As Exception
            ' A cell that cannot be converted stops the method here. The VV_ fields written before
            ' the failure keep their new values, and the rest keep their old ones.
            MsgBox(ex.ToString)
        Finally
        End Try
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub

    ''' <summary>
    ''' Returns the local time as yyyyMMddHHmmss with its separators stripped, so two calls within
    ''' the same second return the same string.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim tmp As String
        tmp = Now.ToString("yyyy-MM-dd HH:mm:ss")
        tmp = tmp.Replace("-", "")
        tmp = tmp.Replace(" ", "")
        tmp = tmp.Replace(":", "")

        Krijo_FID = tmp
    End Function

    Public Sub MeriteDhenat_Kupuvac(Kontoja As String)

        Dim sql As String
        ' Setting 0 matches Klient_Konto, joined to konplan_anal, and takes the name from
        ' Anal_Emri. Any other value matches Klient_Konto_Sub and takes the name from Klient_Emri.
        ' Both queries return the same seven columns in the same order, so the index reads below
        ' work for either one.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sql = " SELECT konplan_anal.Anal_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_ID, klient.Klient_perqindja FROM klient , konplan_anal WHERE  klient.Klient_Konto = @Kontoja  AND klient.Klient_Konto = konplan_anal.Anal_konto "
        Else
            sql = " SELECT klient.Klient_Emri, klient.Klient_Vendi, klient.Klient_Tel, klient.Klient_Rruga, klient.Klient_RrugaNr, klient.Klient_ID, klient.Klient_perqindja FROM klient WHERE klient.Klient_Konto_Sub = @Kontoja "
        End If

        Dim DT5 As New DataTable
        Dim MyConn5 As MySql.Data.MySqlClient.MySqlConnection = Nothing

        Try
            Dim sSQL As String
            Dim MyDA5 As MySql.Data.MySqlClient.MySqlDataAdapter
            MyConn5 = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConn5.Open()
            Dim cmdSQL As New MySql.Data.MySqlClient.MySqlCommand


            DT5.Clear()

            sSQL = sql
            MyDA5 = New MySql.Data.MySqlClient.MySqlDataAdapter(sSQL, MyConn5)
            ' The account is passed as a parameter, not concatenated into the SQL text.
            MyDA5.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
            MyDA5.Fill(DT5)

            ' Closed right after the fill. Closing again in Finally does nothing on an
            ' already-closed connection but still covers the error path.
            MyConn5.Close()

            ' Zero or several matching rows leave all customer fields unchanged.
            If DT5.Rows.Count = 1 Then


                If IsDBNull(DT5.Rows(0).Item(0)) Then
                    Fak_Kupuvac = ""
                Else
                    Fak_Kupuvac = DT5.Rows(0).Item(0)
                End If

                If IsDBNull(DT5.Rows(0).Item(3)) Then
                    Fak_Kupuvac_Adresa = ""
                Else
                    Fak_Kupuvac_Adresa = DT5.Rows(0).Item(3)
                End If

                ' The street number is appended after a space only when it is present. If the
                ' street is null and the number is not, the address starts with a space.
                If IsDBNull(DT5.Rows(0).Item(4)) Then
                Else
                    Fak_Kupuvac_Adresa = Fak_Kupuvac_Adresa & " " & DT5.Rows(0).Item(4)
                End If

                If IsDBNull(DT5.Rows(0).Item(1)) Then
                    Fak_Kupuvac_Mesto = ""
                Else
                    Fak_Kupuvac_Mesto = DT5.Rows(0).Item(1)
                End If

                If IsDBNull(DT5.Rows(0).Item(5)) Then
                    Fak_Kupuvac_ID = 0
                Else
                    Fak_Kupuvac_ID = DT5.Rows(0).Item(5)
                End If

                ' Column 6 holds the percentage, and a null value is stored as 0.
                If IsDBNull(DT5.Rows(0).Item(6)) Then
                    Fak_Kupuvac_Rabat = 0
                Else
                    Fak_Kupuvac_Rabat = DT5.Rows(0).Item(6)
                End If

            End If
        Catch ex As Exception
            ' Any query or conversion error is shown to the user. Fields already assigned before
            ' the error keep their new values.
            MsgBox(ex.ToString)
        Finally
            If MyConn5 IsNot Nothing Then
                MyConn5.Close()
            End If
        End Try

    End Sub


End Class
