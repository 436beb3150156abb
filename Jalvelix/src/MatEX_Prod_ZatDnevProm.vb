' Lists the work units in the combo, then shows the till lines still open for the chosen unit, one
' row per cashier and payment method, with a grand total. Mbush_Promet is the only reload path:
' Load calls it after binding the combo, the combo's change handler calls it once dtOE has rows,
' and the close button calls it after Kopjo_Nezatvoreni_Stavki_Kasa runs. The close button needs a
' chosen unit and a non-empty grid, then asks for confirmation.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Close of the day's turnover of a sale point: shows the till lines still open in
''' mat_stavki_out_kasa (per cashier and payment) and, on Close, moves them all into
''' mat_stavki_out through Kopjo_Nezatvoreni_Stavki_Kasa.
''' </summary>
Public Class MatEX_Prod_ZatDnevProm
    ''' <summary>
    ''' Filled once at load and kept as the combo's data source. Its row count also tells the change
    ''' handler that loading has finished.
    ''' </summary>
    Dim dtOE As New DataTable

    Private Sub MatEX_Prod_ZatDnevProm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim kveri As String = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune ORDER BY NjesiaPune_Konto"
        Try
            Dim Konekcija As New MySqlConnection(My.Settings.DBConnStr)
            Konekcija.Open()
            Dim Adapter As New MySqlDataAdapter(kveri, Konekcija)
            Adapter.Fill(dtOE)
            Konekcija.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_ProdMesto.DataSource = dtOE
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns("NjesiaPune_Konto").Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns("NjesiaPune_Emri").Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns("EMRI").Width = 400
        ' The configured unit is chosen only after ValueMember is set, so the value is matched
        ' against NjesiaPune_Konto. Mbush_Promet is called directly below so the grid loads even
        ' if no change event fires.
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        Mbush_Promet()
    End Sub

    Sub Mbush_Promet()
        ' The LEFT JOIN keeps lines whose user has no prg_user row, and their cashier shows as a
        ' single space. Smetki counts distinct document numbers, and OD and DO are the first and
        ' last line times. Headers are set by position and the total reads column 5, so the column
        ' order must stay as it is.
        Dim sql As String = " SELECT CONCAT(IFNULL(prg_user.User_Emri,''), ' ', IFNULL(prg_user.User_Mbiemri,'')) AS Korisnik, mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Nacin, " & _
                            " COUNT(DISTINCT mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok) AS Smetki, MIN(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Datum) AS OD, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Datum) AS DO, " & _
                            " SUM(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_IznosSoDDV) AS Vkupno " & _
                            " FROM mat_stavki_out_kasa LEFT JOIN prg_user ON prg_user.User_ID = mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User " & _
                            " WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto = @prmesto " & _
                            " GROUP BY mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User, mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Nacin ;"
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            ' With no unit chosen the parameter is "", so only lines with an empty sales point
            ' match.
            da.SelectCommand.Parameters.AddWithValue("@prmesto", NotNull(cmb_ProdMesto.Value, "").ToString)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG.DataSource = dt
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "Arkëtari"
            DG.Columns(1).HeaderText = "Pagesa"
            DG.Columns(2).HeaderText = "Llogari"
            DG.Columns(3).HeaderText = "Prej"
            DG.Columns(4).HeaderText = "Deri"
            DG.Columns(5).HeaderText = "Gjithsejt"
        Else
            DG.Columns(0).HeaderText = "Касиер"
            DG.Columns(1).HeaderText = "Плаќање"
            DG.Columns(2).HeaderText = "Сметки"
            DG.Columns(3).HeaderText = "Од"
            DG.Columns(4).HeaderText = "До"
            DG.Columns(5).HeaderText = "Вкупно"
        End If
        DG.Columns(0).Width = 220
        DG.Columns(5).DefaultCellStyle.Format = "N2"
        DG.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' NotNull turns a NULL group sum into 0, e.g. groups 1200.50, NULL and 799.50 total
        ' 2000.00.
        Dim Vkupno As Double = 0
        For Each r As DataRow In dt.Rows
            Vkupno += NotNull(r.Item(5), 0.0)
        Next
        t_vkupno.Text = Vkupno.ToString("N2")
    End Sub

    Private Sub cmb_ProdMesto_ValueChanged(sender As Object, e As EventArgs) Handles cmb_ProdMesto.ValueChanged
        ' The check skips reloads while the combo is still being bound during load.
        If dtOE.Rows.Count > 0 Then Mbush_Promet()
    End Sub

    Private Sub btn_zatvori_promet_Click(sender As Object, e As EventArgs) Handles btn_zatvori_promet.Click
        Dim ProdMesto As String = NotNull(cmb_ProdMesto.Value, "").ToString
        If ProdMesto = "" Then
            cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
            If _gjuha() = "sq" Then
                MsgBox("Zgjidhni njësinë organizative.", MsgBoxStyle.Exclamation, "KUJDES !!!")
            Else
                MsgBox("Одберете организациона единица.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        ' This tests the grid as last loaded, so a unit whose query returned no groups is refused
        ' here.
        If DG.Rows.Count = 0 Then
            If _gjuha() = "sq" Then
                MsgBox("Nuk ka qarkullim të pambyllur për këtë njësi.", MsgBoxStyle.Information, "Jalvelix")
            Else
                MsgBox("Нема незатворен промет за оваа единица.", MsgBoxStyle.Information, "Jalvelix")
            End If
            Exit Sub
        End If
        Dim Pyetje As String
        If _gjuha() = "sq" Then
            ' The total in the prompt is the one computed at the last reload, not one read again
            ' from the database.
            Pyetje = "Mbyllet qarkullimi ditor i " & ProdMesto & " (" & t_vkupno.Text & "). Vazhdoni?"
        Else
            Pyetje = "Се затвора дневниот промет на " & ProdMesto & " (" & t_vkupno.Text & "). Продолжи?"
        End If
        If MessageBox.Show(Pyetje, "Jalvelix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Kopjo_Nezatvoreni_Stavki_Kasa(ProdMesto)
            ' The grid reloads after the copy, so it shows whatever open lines remain for the
            ' unit.
            Mbush_Promet()
        End If
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
End Class
