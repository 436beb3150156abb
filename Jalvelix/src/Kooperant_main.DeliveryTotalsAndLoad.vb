' Loads one client's monthly record of 31 daily quantities from MySQL into the form and keeps its
' totals current. A record is chosen by selling point, year, month and article. A grid click, or
' the return from the compensation dialog, first checks the filter controls and then calls
' _mbush_tedhenat. That method fills the day fields, percentage, compensation sum, price and
' stored value, or zeroes them when no single row matches. matematika then derives litres, value,
' the percentage deduction and the amount to pay, and it runs again whenever a day field, the
' percentage or t_cena loses focus.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Kooperant_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every derived total from the form fields. For example, days summing to 120 at
    ''' price 0.5 give a value of 60, and a 10 percent field gives a deduction of rumb(6); with
    ''' compensation 5 the amount to pay is then 55 minus rumb(6). Any exception is swallowed, so
    ''' fields after the failing step keep their old values.
    ''' </summary>
    Public Sub matematika()
        Try
            t_v_litra.Value = d1.Value + d2.Value + d3.Value + d4.Value + d5.Value + d6.Value + d7.Value + d8.Value + d9.Value + d10.Value + d11.Value + d12.Value + d13.Value + d14.Value + d15.Value + d16.Value + d17.Value + d18.Value + d19.Value + d20.Value + d21.Value + d22.Value + d23.Value + d24.Value + d25.Value + d26.Value + d27.Value + d28.Value + d29.Value + d30.Value + d31.Value
            t_v_Vlera.Value = t_v_litra.Value * t_v_Cmimi.Value
            t_v_h20_vlera.Value = rumb(t_v_h2o_perq.Value / 100 * t_v_Vlera.Value)
            t_v_gjithsejt_pages.Value = t_v_Vlera.Value - t_v_h20_vlera.Value - t_v_kompenzim.Value
            ' The compensation button is usable only when there is a nonzero value to deduct from.
            If t_v_Vlera.Value = 0 Then
                b_odbitoci.Enabled = False
            Else
                b_odbitoci.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
#Region "Funksionet pas ndrrimevet"
    Private Sub c_muaji_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_muaji.ValueChanged
        regullo_sipas_muajit(c_muaji.Value)
    End Sub

#End Region
    Private Sub b_odbitoci_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_odbitoci.Click
        ' With no client loaded the click does nothing. In VB an empty string also equals Nothing,
        ' so both tests cover the same case.
        If t_id_kooperant.Text = "" Or t_id_kooperant.Text = Nothing Then
        Else

            ' The dialog receives month, year, article and client ID as properties, and ShowDialog
            ' blocks until it closes.
            Dim p As New Kooperant_kompenzacii
            p.Par_Mesec = c_muaji.Value
            p.Par_Godina = c_viti.Value
            p.Par_Artikal = c_art.Value
            p.Par_KlientID = t_id_kooperant.Text
            p.ShowDialog()


            ' After the dialog closes, the current grid row is reloaded so that the new
            ' compensation sum reaches t_v_kompenzim and the totals. The same steps run in
            ' DG_CellClick.
            If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) Then
                If IsNumeric(cmb_ProdMesto.Value) And IsNumeric(c_viti.Value) And IsNumeric(c_muaji.Value) And IsNumeric(c_art.Value) Then
                    _mbush_tedhenat(DG.Item(0, DG.CurrentRow.Index).Value, cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, c_art.Value)
                    cmb_ProdMesto.Appearance.BackColor = Color.White
                    c_viti.Appearance.BackColor = Color.White
                    c_muaji.Appearance.BackColor = Color.White
                    c_art.Appearance.BackColor = Color.White
                Else
                    ' Invalid filters are flagged in salmon and the loaded IDs are cleared, while
                    ' the other fields keep their previous values.
                    cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
                    c_viti.Appearance.BackColor = Color.LightSalmon
                    c_muaji.Appearance.BackColor = Color.LightSalmon
                    c_art.Appearance.BackColor = Color.LightSalmon
                    t_id_kooperant.Text = ""
                    t_id.Text = ""
                End If
            End If
        End If
    End Sub

#Region "Ngarkimi i te dhenave"

    ''' <summary>
    ''' Loads the client whose ID is in the grid's first column, for the filters currently chosen.
    ''' Nothing happens when that cell is not numeric.
    ''' </summary>
    Private Sub DG_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellClick
        If IsNumeric(DG.Item(0, DG.CurrentRow.Index).Value) Then
            If IsNumeric(cmb_ProdMesto.Value) And IsNumeric(c_viti.Value) And IsNumeric(c_muaji.Value) And IsNumeric(c_art.Value) Then
                _mbush_tedhenat(DG.Item(0, DG.CurrentRow.Index).Value, cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, c_art.Value)
                cmb_ProdMesto.Appearance.BackColor = Color.White
                c_viti.Appearance.BackColor = Color.White
                c_muaji.Appearance.BackColor = Color.White
                c_art.Appearance.BackColor = Color.White
            Else
                cmb_ProdMesto.Appearance.BackColor = Color.LightSalmon
                c_viti.Appearance.BackColor = Color.LightSalmon
                c_muaji.Appearance.BackColor = Color.LightSalmon
                c_art.Appearance.BackColor = Color.LightSalmon
                t_id_kooperant.Text = ""
                t_id.Text = ""
            End If
        End If
    End Sub
    Public Sub _mbush_tedhenat(ByVal klientid As Integer, ByVal OE As String, ByVal viti As Integer, ByVal muaji As Integer, ByVal art As String)
        ' Column order matters: index 0 is the record ID, 1 to 31 the days, 32 the percentage, 33
        ' the compensation sum, 34 the price, 35 the stored value and 36 the display name. The
        ' subquery's SUM yields NULL when no compensation rows exist.
        Dim sqlStr As String = "SELECT koop_ID, Koop_d1, Koop_d2, Koop_d3, Koop_d4, Koop_d5, Koop_d6, Koop_d7, Koop_d8, Koop_d9, Koop_d10, Koop_d11, Koop_d12, Koop_d13, Koop_d14, Koop_d15, Koop_d16, Koop_d17, Koop_d18, Koop_d19, Koop_d20, Koop_d21, Koop_d22, Koop_d23, Koop_d24, Koop_d25, Koop_d26, Koop_d27, Koop_d28, Koop_d29, Koop_d30, Koop_d31, Koop_OdbProc, (SELECT SUM(kat_kompenzim.Kompenzim_Vlera) FROM kat_kompenzim WHERE kat_kompenzim.Kompenzim_KlientID = " & klientid & " AND kat_kompenzim.Kompenzim_Viti = " & viti & " AND kat_kompenzim.Kompenzim_Muaji = " & muaji & " AND Kompenzim_Art = @art), " & " Koop_Cena, Koop_VkupnoVlera, CONCAT(kat_koop.Klient_Emri,' ',kat_koop.Klient_Mbiemri, ' / ', kat_koop.Klient_Vendi) " & " FROM mat_koop, kat_koop " & " WHERE Koop_Koop_ID = " & klientid & " AND Koop_OrgEd = @oe AND Koop_Godina = " & viti & " AND Koop_Mesec = " & muaji & " AND Koop_Artikal = @art AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID ;"
        Dim sqlDT As New DataTable
        Try
            Using mySQLConn As New MySqlConnection(My.Settings.DBConnStr)
            mySQLConn.Open()
            sqlDT.Clear()
            Dim sqlDA As New MySqlDataAdapter(sqlStr, mySQLConn)
            sqlDA.SelectCommand.Parameters.AddWithValue("@art", art)
            sqlDA.SelectCommand.Parameters.AddWithValue("@oe", OE)
            sqlDA.Fill(sqlDT)
            mySQLConn.Close()
            End Using
            ' Only an exact single match is loaded. Zero rows, or several, reset the form to an
            ' empty record for this client with t_id blank.
            If sqlDT.Rows.Count = 1 Then
                t_id_kooperant.Text = klientid
                t_id.Text = sqlDT.Rows(0)(0)
                d1.Value = sqlDT.Rows(0)(1)
                d2.Value = sqlDT.Rows(0)(2)
                d3.Value = sqlDT.Rows(0)(3)
                d4.Value = sqlDT.Rows(0)(4)
                d5.Value = sqlDT.Rows(0)(5)
                d6.Value = sqlDT.Rows(0)(6)
                d7.Value = sqlDT.Rows(0)(7)
                d8.Value = sqlDT.Rows(0)(8)
                d9.Value = sqlDT.Rows(0)(9)
                d10.Value = sqlDT.Rows(0)(10)
                d11.Value = sqlDT.Rows(0)(11)
                d12.Value = sqlDT.Rows(0)(12)
                d13.Value = sqlDT.Rows(0)(13)
                d14.Value = sqlDT.Rows(0)(14)
                d15.Value = sqlDT.Rows(0)(15)
                d16.Value = sqlDT.Rows(0)(16)
                d17.Value = sqlDT.Rows(0)(17)
                d18.Value = sqlDT.Rows(0)(18)
                d19.Value = sqlDT.Rows(0)(19)
                d20.Value = sqlDT.Rows(0)(20)
                d21.Value = sqlDT.Rows(0)(21)
                d22.Value = sqlDT.Rows(0)(22)
                d23.Value = sqlDT.Rows(0)(23)
                d24.Value = sqlDT.Rows(0)(24)
                d25.Value = sqlDT.Rows(0)(25)
                d26.Value = sqlDT.Rows(0)(26)
                d27.Value = sqlDT.Rows(0)(27)
                d28.Value = sqlDT.Rows(0)(28)
                d29.Value = sqlDT.Rows(0)(29)
                d30.Value = sqlDT.Rows(0)(30)
                d31.Value = sqlDT.Rows(0)(31)
                t_v_h2o_perq.Value = sqlDT.Rows(0)(32)
                ' A NULL compensation sum from an empty subquery becomes 0 here.
                t_v_kompenzim.Value = NotNull(Of Object)(sqlDT.Rows(0)(33), 0)
                t_v_Cmimi.Value = sqlDT.Rows(0)(34)
                t_v_Vlera.Value = sqlDT.Rows(0)(35)
                t_emriMbiemri.Text = sqlDT.Rows(0)(36)
            Else
                t_id.Text = ""
                t_id_kooperant.Text = klientid
                d1.Value = 0
                d2.Value = 0
                d3.Value = 0
                d4.Value = 0
                d5.Value = 0
                d6.Value = 0
                d7.Value = 0
                d8.Value = 0
                d9.Value = 0
                d10.Value = 0
                d11.Value = 0
                d12.Value = 0
                d13.Value = 0
                d14.Value = 0
                d15.Value = 0
                d16.Value = 0
                d17.Value = 0
                d18.Value = 0
                d19.Value = 0
                d20.Value = 0
                d21.Value = 0
                d22.Value = 0
                d23.Value = 0
                d24.Value = 0
                d25.Value = 0
                d26.Value = 0
                d27.Value = 0
                d28.Value = 0
                d29.Value = 0
                d30.Value = 0
                d31.Value = 0
                t_v_h2o_perq.Value = 0
                t_v_kompenzim.Value = 0
                t_v_Cmimi.Value = 0
                t_v_gjithsejt_pages.Value = 0
                t_v_h20_vlera.Value = 0
                t_v_litra.Value = 0
                t_v_Vlera.Value = 0
                t_emriMbiemri.Text = ""
            End If

            If IsNumeric(c_art.Value) Then
                ' t_cena always shows the article price returned by _mer_cmimin_art. It becomes
                ' the working price only when the record has no positive price, such as an empty
                ' record with price 0.
                t_cena.Value = _mer_cmimin_art(c_art.Value)
                If t_v_Cmimi.Value <= 0 Then
                    t_v_Cmimi.Value = t_cena.Value
                End If
            End If
            ' Recalculation replaces the stored value loaded from column 35 with litres times
            ' price.
            matematika()
        Catch ex As Exception
            ' Any failure in the query or in assigning a column stops the load at that point and
            ' is shown to the user.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region
    Private Sub btn_Otkazi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub
#Region "Funksioni kur ndryshon nje vlere"
    ''' <summary>
    ''' An edit to a day quantity, the percentage or t_cena refreshes the totals once focus leaves
    ''' the field.
    ''' </summary>
    Private Sub d1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles d31.Leave, d30.Leave, d9.Leave, d8.Leave, d7.Leave, d6.Leave, d5.Leave, d4.Leave, d29.Leave, d28.Leave, d27.Leave, d26.Leave, d25.Leave, d24.Leave, d23.Leave, d22.Leave, d21.Leave, d20.Leave, d1.Leave, d19.Leave, d18.Leave, d17.Leave, d16.Leave, d15.Leave, d14.Leave, d13.Leave, d12.Leave, d11.Leave, d10.Leave, d3.Leave, d2.Leave, t_v_h2o_perq.Leave, t_cena.Leave
        matematika()
    End Sub
#End Region

End Class
