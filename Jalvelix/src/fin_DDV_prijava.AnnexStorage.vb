' Keeps the VAT return's three schedule grids in step with the database and with the material
' documents. Two buttons fill DG_Zal and DG_IPDO from period queries through Vcitaj_Shtojc. Each
' load then recomputes the totals through mbushshumat. On save, each grid is written row by row
' through Snimi_Shtojc under the return's FID and a TIP, and Update_Insert rewrites the return's
' own fields. The grids' column order is the contract shared by the queries, the saves, the
' loaders and the totals. The saves only insert, so rows already under that FID must be removed
' with Brishi_shtojc_sipas_FID first.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The VAT return's schedules: the totals of its three schedules (stock,
''' IPDO, IPDO-P), their save under the return's FID (fin_ddv_prijava_shtojc, as
''' _mbush_update_shtojc_* read them back), the save of a changed return, and the two loads of the
''' schedules from the material documents of the period.
''' </summary>
Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    ''' <summary>Sum of one column of a schedule's rows.</summary>
    Private Function Shuma_Kolona(ByVal dg As DataGridView, ByVal kolona As Integer) As Double
        ' The placeholder row for new entries is skipped, and a cell that is empty or not numeric
        ' adds nothing, so an empty grid gives 0.
        Dim s As Double = 0
        For Each r As DataGridViewRow In dg.Rows
            If Not r.IsNewRow AndAlso IsNumeric(r.Cells(kolona).Value) Then s += CDbl(r.Cells(kolona).Value)
        Next
        Return s
    End Function

    ''' <summary>The schedules' totals: stock amount and VAT, and the IPDO and IPDO-P amounts.</summary>
    Sub mbushshumat()
        ' Column indices follow the save order: in DG_Zal column 3 is IZNOS and column 4 is DDV,
        ' and in DG_IPDO and DG_IPDO_P column 5 is IZNOS. Reordering a grid's columns means
        ' changing these numbers too.
        Zal_Vkupno_iznos.Value = Shuma_Kolona(DG_Zal, 3)
        Zal_Vkupno_DDV.Value = Shuma_Kolona(DG_Zal, 4)
        IPDO_Vkupno.Value = Shuma_Kolona(DG_IPDO, 5)
        IPDO_P_Vkupno.Value = Shuma_Kolona(DG_IPDO_P, 5)
    End Sub

    ''' <summary>
    ''' Removes every schedule row stored under fid, whatever its TIP. An error is shown and then
    ''' swallowed, so a caller goes on to the inserts even when the delete failed.
    ''' </summary>
    Sub Brishi_shtojc_sipas_FID(ByVal fid As String)
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
                Dim cmd As New MySqlCommand("DELETE FROM fin_ddv_prijava_shtojc WHERE ddv_priav_shtojc_FID = @fid", conn)
                cmd.Parameters.AddWithValue("@fid", fid)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>Writes a schedule's rows under fid and tip; kolonat names, in grid order, the columns the cells go to.</summary>
    Private Sub Snimi_Shtojc(ByVal dg As DataGridView, ByVal fid As String, ByVal tip As String, ByVal ParamArray kolonat() As String)
        ' One connection serves all rows, with one INSERT per grid row and no transaction. An
        ' error shows a message and leaves the rows written before it in place.
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                For Each r As DataGridViewRow In dg.Rows
                    If r.IsNewRow Then Continue For
                    ' The placeholders are numbered to match the names. With three columns, the
                    ' join gives "0, @c1, @c2", and the leading "@c" turns that into "@c0, @c1,
                    ' @c2".
                    Dim cmd As New MySqlCommand("INSERT INTO fin_ddv_prijava_shtojc (ddv_priav_shtojc_FID, ddv_priav_shtojc_TIP, " & String.Join(", ", kolonat) &
                                                ") VALUES (@fid, @tip, @c" & String.Join(", @c", Enumerable.Range(0, kolonat.Length)) & ")", conn)
                    cmd.Parameters.AddWithValue("@fid", fid)
                    cmd.Parameters.AddWithValue("@tip", tip)
                    For i As Integer = 0 To kolonat.Length - 1
                        ' Cell i goes to kolonat(i), so the grid's column order must match the
                        ' order of the names passed in.
                        Dim v As Object = r.Cells(i).Value
                        ' DATUMPLAC needs its own test because it does not end in DATUM. A date
                        ' column gets NULL when the cell does not hold a date.
                        If kolonat(i).EndsWith("DATUM") OrElse kolonat(i).EndsWith("DATUMPLAC") Then
                            cmd.Parameters.AddWithValue("@c" & i, If(IsDate(v), CType(CDate(v), Object), DBNull.Value))
                        ElseIf kolonat(i).EndsWith("EDB") OrElse kolonat(i).EndsWith("NAZIV") Then
                            ' A cell with no value is written as an empty string.
                            cmd.Parameters.AddWithValue("@c" & i, If(v, "").ToString)
                        Else
                            ' Every other column is written as a number, RBR and BROJ included. A
                            ' cell that is not numeric is stored as 0.
                            cmd.Parameters.AddWithValue("@c" & i, If(IsNumeric(v), CDbl(v), 0))
                        End If
                    Next
                    cmd.ExecuteNonQuery()
                Next
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub snimi_zaliha_shtojc(ByVal fid As String)
        ' The six names match, in order, the columns _mbush_update_shtojc_zaliha reads back.
        ' Likewise, the IPDO save below passes six names and the IPDOP save passes seven, as their
        ' loaders expect.
        Snimi_Shtojc(DG_Zal, fid, "ZAL", "ddv_priav_shtojc_RBR", "ddv_priav_shtojc_EDB", "ddv_priav_shtojc_NAZIV", "ddv_priav_shtojc_IZNOS", "ddv_priav_shtojc_DDV", "ddv_priav_shtojc_DATUMPLAC")
    End Sub

    Sub snimi_IPDO_shtojc(ByVal fid As String)
        Snimi_Shtojc(DG_IPDO, fid, "IPDO", "ddv_priav_shtojc_RBR", "ddv_priav_shtojc_EDB", "ddv_priav_shtojc_NAZIV", "ddv_priav_shtojc_BROJ", "ddv_priav_shtojc_DATUM", "ddv_priav_shtojc_IZNOS")
    End Sub

    Sub snimi_IPDOP_shtojc(ByVal fid As String)
        Snimi_Shtojc(DG_IPDO_P, fid, "IPDOP", "ddv_priav_shtojc_RBR", "ddv_priav_shtojc_EDB", "ddv_priav_shtojc_NAZIV", "ddv_priav_shtojc_BROJ", "ddv_priav_shtojc_DATUM", "ddv_priav_shtojc_IZNOS", "ddv_priav_shtojc_DDV")
    End Sub

    ''' <summary>Saves a changed return (ddv_id = Idja) with the values Snimi_Insert writes for a new one.</summary>
    Sub Update_Insert(ByVal Idja As Integer)
        ' The flag is cleared first and set only after the UPDATE runs without an exception. This
        ' lets a caller tell whether the save went through after an error message was already
        ' shown.
        snimiInsertUspeh = False
        Try
            Using MyConn As New MySqlConnection(My.Settings.DBConnStr)
                Dim MyCmd As New MySqlCommand("UPDATE fin_ddv_prijavi SET ddv_OD = @ddv_OD, ddv_DO = @ddv_DO, ddv_Rok = @ddv_Rok, ddv_Datum = @ddv_Datum, ddv_kvartal = @ddv_kvartal, ddv_1 = @ddv_1, ddv_2 = @ddv_2, ddv_3 = @ddv_3, ddv_4 = @ddv_4, ddv_5 = @ddv_5, ddv_6 = @ddv_6, ddv_7 = @ddv_7, ddv_8 = @ddv_8, ddv_9 = @ddv_9, ddv_10 = @ddv_10, ddv_11 = @ddv_11, ddv_12 = @ddv_12, ddv_13 = @ddv_13, ddv_14 = @ddv_14, ddv_15 = @ddv_15, ddv_16 = @ddv_16, ddv_17 = @ddv_17, ddv_18 = @ddv_18, ddv_19 = @ddv_19, ddv_20 = @ddv_20, ddv_21 = @ddv_21, ddv_22 = @ddv_22, ddv_23 = @ddv_23, ddv_24 = @ddv_24, ddv_25 = @ddv_25, ddv_26 = @ddv_26, ddv_27 = @ddv_27, ddv_28 = @ddv_28, ddv_29 = @ddv_29, ddv_30 = @ddv_30, ddv_31 = @ddv_31, ddv_32 = @ddv_32, ddv_31c = @ddv_31c, ddv_32c = @ddv_32c, ddv_p1 = @ddv_p1, ddv_p2 = @ddv_p2, ddv_p3 = @ddv_p3, ddv_p4 = @ddv_p4, ddv_p5 = @ddv_p5, ddv_p6 = @ddv_p6, ddv_p7 = @ddv_p7, ddv_p8 = @ddv_p8 WHERE ddv_id = @ddv_id", MyConn)
                MyConn.Open()
                With MyCmd
                .Parameters.AddWithValue("@ddv_id", Idja)
                ' The period and deadline go in as yyyy-MM-dd text. ddv_Datum takes the current
                ' time on each save.
                .Parameters.AddWithValue("@ddv_OD", Format(cmb_OD.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@ddv_DO", Format(cmb_Do.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@ddv_Rok", Format(cmb_rok.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@ddv_Datum", Format(Now(), "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@ddv_kvartal", Par_Kvartal)
                .Parameters.AddWithValue("@ddv_1", rumb(a1.Value))
                .Parameters.AddWithValue("@ddv_2", rumb(a2.Value))
                .Parameters.AddWithValue("@ddv_3", rumb(a3.Value))
                .Parameters.AddWithValue("@ddv_4", rumb(a4.Value))
                .Parameters.AddWithValue("@ddv_5", rumb(a5.Value))
                .Parameters.AddWithValue("@ddv_6", rumb(a6.Value))
                .Parameters.AddWithValue("@ddv_7", rumb(a7.Value))
                .Parameters.AddWithValue("@ddv_8", rumb(a8.Value))
                .Parameters.AddWithValue("@ddv_9", rumb(a9.Value))
                .Parameters.AddWithValue("@ddv_10", rumb(a10.Value))
                .Parameters.AddWithValue("@ddv_11", rumb(a11.Value))
                .Parameters.AddWithValue("@ddv_12", rumb(a12.Value))
                .Parameters.AddWithValue("@ddv_13", rumb(a13.Value))
                .Parameters.AddWithValue("@ddv_14", rumb(a14.Value))
                .Parameters.AddWithValue("@ddv_15", rumb(a15.Value))
                .Parameters.AddWithValue("@ddv_16", rumb(a16.Value))
                .Parameters.AddWithValue("@ddv_17", rumb(a17.Value))
                .Parameters.AddWithValue("@ddv_18", rumb(a18.Value))
                .Parameters.AddWithValue("@ddv_19", rumb(a19.Value))
                .Parameters.AddWithValue("@ddv_20", rumb(a20.Value))
                .Parameters.AddWithValue("@ddv_21", rumb(a21.Value))
                .Parameters.AddWithValue("@ddv_22", rumb(a22.Value))
                .Parameters.AddWithValue("@ddv_23", rumb(a23.Value))
                .Parameters.AddWithValue("@ddv_24", rumb(a24.Value))
                .Parameters.AddWithValue("@ddv_25", rumb(a25.Value))
                .Parameters.AddWithValue("@ddv_26", rumb(a26.Value))
                .Parameters.AddWithValue("@ddv_27", rumb(a27.Value))
                .Parameters.AddWithValue("@ddv_28", rumb(a28.Value))
                .Parameters.AddWithValue("@ddv_29", rumb(a29.Value))
                .Parameters.AddWithValue("@ddv_30", rumb(a30.Value))
                .Parameters.AddWithValue("@ddv_31", rumb(a31.Value))
                .Parameters.AddWithValue("@ddv_32", rumb(a32.Value))
                .Parameters.AddWithValue("@ddv_p1", rumb(p1.Value))
                .Parameters.AddWithValue("@ddv_p2", rumb(p2.Value))
                .Parameters.AddWithValue("@ddv_p3", rumb(p3.Value))
                .Parameters.AddWithValue("@ddv_p4", rumb(p4.Value))
                .Parameters.AddWithValue("@ddv_p5", rumb(p5.Value))
                .Parameters.AddWithValue("@ddv_p6", rumb(p6.Value))
                .Parameters.AddWithValue("@ddv_p7", rumb(p7.Value))
                .Parameters.AddWithValue("@ddv_p8", rumb(p8.Value))
                ' The two checkboxes are stored as 1 or 0.
                .Parameters.AddWithValue("@ddv_31c", If(c31.Checked, 1, 0))
                .Parameters.AddWithValue("@ddv_32c", If(c32.Checked, 1, 0))
                .ExecuteNonQuery()
                End With
            End Using
            snimiInsertUspeh = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>Fills a schedule's grid with the rows of a query on the period (@od, @do), numbered from 1.</summary>
    Private Sub Vcitaj_Shtojc(ByVal dg As DataGridView, ByVal sql As String)
        Dim dt As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
                Dim da As New MySqlDataAdapter(sql, conn)
                ' Only the date part is passed, and the queries apply DATE() to the document date.
                ' So BETWEEN covers the whole of both end days, and a document timed late on the
                ' last day still counts.
                da.SelectCommand.Parameters.AddWithValue("@od", CDate(cmb_OD.Value).Date)
                da.SelectCommand.Parameters.AddWithValue("@do", CDate(cmb_Do.Value).Date)
                da.Fill(dt)
            End Using
        Catch ex As Exception
            ' When the query fails, the grid keeps its current rows, because the method returns
            ' before clearing it.
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' The loaders that read saved rows leave existing rows in place. This one clears the grid
        ' first, so loading twice replaces the rows instead of appending to them.
        dg.Rows.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            dg.Rows.Insert(i)
            ' Column 0 gets a running number from 1, and query column j goes to grid column j+1.
            ' The SELECT therefore has to list its columns in the grid's order, starting from
            ' column 1.
            dg.Item(0, i).Value = i + 1
            For j As Integer = 0 To dt.Columns.Count - 1
                dg.Item(j + 1, i).Value = dt.Rows(i).Item(j)
            Next
        Next
        ' The totals are recomputed after every successful load.
        mbushshumat()
    End Sub

    'Одбери од Материјално - ПЛТ: the stock schedule from the incoming calculations of the period
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' The query columns land in EDB, NAZIV, IZNOS, DDV and DATUMPLAC. VAT is the difference of
        ' the two amounts: for example, 1180 with VAT and 1000 without gives 180. The LEFT JOIN
        ' keeps documents whose supplier has no client record, with an empty tax number and name.
        Vcitaj_Shtojc(DG_Zal, "SELECT klient.Klient_NrTatimor, klient.Klient_Emri, mat_findok.Mat_FinDok_IznosBezDDV, " &
                      "mat_findok.Mat_FinDok_IznosSoDDV - mat_findok.Mat_FinDok_IznosBezDDV, mat_findok.Mat_FinDok_DataDok " &
                      "FROM mat_findok LEFT JOIN klient ON klient.Klient_Konto_Sub = mat_findok.Mat_FinDok_Dobavuvac " &
                      "WHERE DATE(mat_findok.Mat_FinDok_DataDok) BETWEEN @od AND @do ORDER BY mat_findok.Mat_FinDok_DataDok")
    End Sub

    'Вчитај од Материјално: the IPDO schedule from the outgoing invoices of the period
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The invoice number and date fill BROJ and DATUM, and the total amount fills IZNOS in
        ' column 5, which is the column mbushshumat sums for this schedule.
        Vcitaj_Shtojc(DG_IPDO, "SELECT klient.Klient_NrTatimor, klient.Klient_Emri, mat_findok_out.Mat_FinDok_Out_BrFakt, " &
                      "mat_findok_out.Mat_FinDok_Out_DataDok, mat_findok_out.Mat_FinDok_Out_VkupIznos " &
                      "FROM mat_findok_out LEFT JOIN klient ON klient.Klient_Konto_Sub = mat_findok_out.Mat_FinDok_Out_Kupuvac " &
                      "WHERE DATE(mat_findok_out.Mat_FinDok_Out_DataDok) BETWEEN @od AND @do ORDER BY mat_findok_out.Mat_FinDok_Out_DataDok")
    End Sub

End Class
