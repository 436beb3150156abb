' Handles the lookups and the compensation workflow on the supplier form. Leaving the point or
' article field runs _Kontrolla, which checks point, year, month and article, reloads the record
' data and recalculates the monthly payable total. Leaving the article field also loads the
' article's price and the DG4 grid. The search fields re-query the supplier grid DG, while
' b_fshi_zero lists that month's delivering suppliers in DG, and b_shto_ndales then inserts one
' kat_kompenzim row per listed supplier. The payable total and the DG2 grid both subtract those
' compensation rows, and clicking a tab reloads the grid it shows.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Kooperant_main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All four inputs must be numeric for the record to load. If any one fails, all four fields
    ''' turn salmon and both ID boxes are cleared, so no record stays tied to an incomplete key.
    ''' </summary>
    Public Sub _Kontrolla()
        If IsNumeric(cmb_ProdMesto.Value) And IsNumeric(c_viti.Value) And IsNumeric(c_muaji.Value) _
            And IsNumeric(c_art.Value) Then

            ' An empty supplier ID is passed as 0, so _mbush_tedhenat still runs before a supplier
            ' has been chosen.
            If t_id_kooperant.Text = "" Or t_id_kooperant.Text = Nothing Then
                _mbush_tedhenat(0, cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, c_art.Value)
            Else
                _mbush_tedhenat(t_id_kooperant.Text, cmb_ProdMesto.Value, c_viti.Value, c_muaji.Value, c_art.Value)
            End If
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
        ' Runs in both branches whenever year and month hold numbers, so the monthly total is
        ' refreshed even when the other inputs were rejected.
        If IsNumeric(c_viti.Value) AndAlso IsNumeric(c_muaji.Value) Then
            mbush_Gjithsejt_Pages(c_viti.Value, c_muaji.Value, cmb_ProdMesto.Value)
        End If
    End Sub

    Private Sub cmb_ProdMesto_Leave(sender As Object, e As System.EventArgs) Handles cmb_ProdMesto.Leave
        _Kontrolla()
    End Sub
    ''' <summary>
    ''' There is no As clause, so the result is returned as Object holding a Double. The price is
    ''' taken only when the article number matches exactly one row; no match or several matches give
    ''' 0. A database error or a NULL price shows the exception and also returns 0, because the
    ''' variable still holds its starting value.
    ''' </summary>
    Public Function _mer_cmimin_art(ByVal artsifra As String)

        Dim _cmimi_furnitues_ As Double = 0
        Dim qry As String = "SELECT art.Art_Cmimi_Furnizues_DDV FROM art" & _
                            " WHERE art.Art_NrIntern = @artsifra;"
        Dim adp As MySqlDataAdapter
        Dim ds As DataTable
        ds = New DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            adp = New MySqlDataAdapter(qry, conn)
            adp.SelectCommand.Parameters.AddWithValue("@artsifra", artsifra)
            adp.Fill(ds)
            conn.Close()
            End Using
            If ds.Rows.Count = 1 Then
                _cmimi_furnitues_ = ds.Rows(0).Item(0)
            Else
                _cmimi_furnitues_ = 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return _cmimi_furnitues_
    End Function
    Private Sub c_art_Leave(sender As Object, e As System.EventArgs) Handles c_art.Leave
        _Kontrolla()
        ' This check runs after _Kontrolla, so the field colours and the total are refreshed even
        ' when the article is cleared. Only the price lookup and DG4 are skipped.
        If c_art.Value = "" Or c_art.Value = Nothing Then Exit Sub
        t_cena.Value = _mer_cmimin_art(c_art.Value)

        ' A price already above 0 in t_v_Cmimi is kept, and only a zero or negative one is
        ' replaced by the article price. For example, 0 becomes 30 when the lookup returns 30,
        ' while 28 stays 28.
        If t_v_Cmimi.Value > 0 Then
        Else
            t_v_Cmimi.Value = t_cena.Value
        End If

        ' DG4 is reloaded for the new article only when year and month are numeric.
        If IsNumeric(c_viti.Value) AndAlso IsNumeric(c_muaji.Value) Then mbushDG4(c_viti.Value, c_muaji.Value, cmb_ProdMesto.Value, c_art.Value)
    End Sub


    ''' <summary>
    ''' Each editor button clears its own filter and re-queries DG at once with the remaining three
    ''' filters.
    ''' </summary>
    Private Sub c_mesto_search_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_mesto_search.EditorButtonClick
        c_mesto_search.Text = ""
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    Private Sub c_mesto_search_Leave(sender As Object, e As System.EventArgs) Handles c_mesto_search.Leave
        ' A numeric t_ID_serch means an ID search is in effect, so leaving this field leaves DG as
        ' it is. The editor buttons refill DG regardless.
        If IsNumeric(t_ID_serch.Text) Then Exit Sub
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    Private Sub c_opstina_search_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_opstina_search.EditorButtonClick
        c_opstina_search.Value = ""
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    Private Sub c_opstina_search_Leave(sender As Object, e As System.EventArgs) Handles c_opstina_search.Leave
        If IsNumeric(t_ID_serch.Text) Then Exit Sub
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    Private Sub t_emri_Serch_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles t_emri_Serch.EditorButtonClick
        t_emri_Serch.Text = ""
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub

    Private Sub t_emri_Serch_Leave(sender As Object, e As System.EventArgs) Handles t_emri_Serch.Leave
        If IsNumeric(t_ID_serch.Text) Then Exit Sub
        mbush_DG(t_emri_Serch.Text, c_mesto_search.Text, c_opstina_search.Value, c_linija_Search.Value)
    End Sub


    Private Sub b_fshi_zero_Click(sender As System.Object, e As System.EventArgs) Handles b_fshi_zero.Click

        ' c_viti and c_muaji are converted to Integer at this call, outside the Try in
        ' mbush_DG_zero. A non-numeric year or month therefore raises an exception here instead of
        ' reaching that method's message box.
        mbush_DG_zero(c_viti.Value, c_muaji.Value, cmb_ProdMesto.Value, c_art.Value)
    End Sub
    ''' <summary>
    ''' Lists in DG each supplier with a positive Koop_VkupnoLitri for the point, year, month and
    ''' article. The GROUP BY makes a supplier with several delivery rows appear once. The search
    ''' fields are blanked first so they no longer describe the grid, and year and month are written
    ''' into the SQL as integers.
    ''' </summary>
    Public Sub mbush_DG_zero(ByVal godina As Integer, ByVal muaji As Integer, ByVal oe As String, ByVal Art As String)
        t_emri_Serch.Text = ""
        c_mesto_search.Text = ""
        c_mesto_search.Value = ""
        Me.DG.Rows.Clear()
        Dim dt As DataTable
        dt = New DataTable
        Dim qry As String = "SELECT Koop_Koop_ID, concat(Klient_Emri, ' ' , Klient_Mbiemri), Klient_Vendi" & _
        " FROM  mat_koop , kat_koop" & _
        " WHERE mat_koop.Koop_VkupnoLitri > 0 AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID AND  mat_koop.Koop_OrgEd = @oe" & _
        " AND mat_koop.Koop_Godina = " & godina & " AND mat_koop.Koop_Mesec = " & muaji & " AND Koop_Artikal = @art" & _
        " GROUP BY mat_koop.Koop_Koop_ID  "
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            dt.Clear()
            Dim adp As MySqlDataAdapter = New MySqlDataAdapter(qry, conn)
            adp.SelectCommand.Parameters.AddWithValue("@oe", oe)
            adp.SelectCommand.Parameters.AddWithValue("@art", Art)
            adp.Fill(dt)
            conn.Close()
            End Using
            If dt.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG(0, i).Value = dt.Rows(i)(0)
                    DG(1, i).Value = dt.Rows(i)(1)
                    DG(2, i).Value = dt.Rows(i)(2)
                    ' Column 3 gets a 1-based sequence, so the third supplier gets 3.
                    DG(3, i).Value = i + 1
                Next i
            End If

            Funkcionet_Perbashketa.setRowNumber(DG)
            ' b_shto_ndales becomes usable only after this list is built, because it applies one
            ' deduction to every supplier shown in DG.
            b_shto_ndales.Enabled = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' _Iznos, _Datum and _Obrazlozenie are cleared before the dialog opens and read after it
    ''' closes, so only values set while it is open lead to inserts. An amount of 0 or less inserts
    ''' nothing. The article is fixed in the dialog so that it matches the Kompenzim_Art written for
    ''' each supplier.
    ''' </summary>
    Private Sub b_shto_ndales_Click(sender As System.Object, e As System.EventArgs) Handles b_shto_ndales.Click
        _Obrazlozenie = ""
        _Datum = Nothing
        _Iznos = 0
        Dim frm = New Kooperant_Shto_shpenzime_all
        frm.Par_Godina = c_viti.Value
        frm.Par_Mesec = c_muaji.Value
        frm.Par_Artikal = c_art.Value
        frm.c_art.Enabled = False
        frm.ShowDialog()

        If _Iznos > 0 Then
            Dim i As Integer
            ' Each row whose first cell holds a numeric supplier ID gets its own kat_kompenzim row
            ' with the same date, reason and amount. Rows with an empty first cell are skipped.
            ' For example, three listed suppliers and an amount of 500 give three rows of 500
            ' each.
            For i = 0 To Me.DG.Rows.Count - 1
                If IsNumeric(DG.Item(0, i).Value) Then
                    _Incizo_Odbitok(_Datum, _Obrazlozenie, _Iznos, c_viti.Value, c_muaji.Value, DG.Item(0, i).Value, c_art.Value)
                End If
            Next
        End If
        _Obrazlozenie = ""
        _Datum = Nothing
        _Iznos = 0
        ' The button is disabled and DG is refilled with empty filters, so another b_fshi_zero
        ' click is needed before the next bulk deduction can be applied.
        b_shto_ndales.Enabled = False

        mbush_DG("", "", "", "")
    End Sub
    ''' <summary>
    ''' Inserts one compensation row, storing the date as a yyyy-MM-dd string so any time part is
    ''' dropped. An error is shown and swallowed, so the loop in b_shto_ndales_Click moves on to the
    ''' next supplier even when one insert fails.
    ''' </summary>
    Public Sub _Incizo_Odbitok(ByVal data As DateTime, ByVal emri As String, ByVal vlera As Double, ByVal viti As Integer, ByVal muaji As Integer, ByVal Klient_ID As Integer, ByVal artikli As String)
        Try
            Using conn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySql.Data.MySqlClient.MySqlCommand
            Dim sSQL As String
            sSQL = "INSERT INTO kat_kompenzim ( Kompenzim_KlientID, Kompenzim_Viti, Kompenzim_Muaji, Kompenzim_Data, Kompenzim_Shkaku, Kompenzim_Vlera, Kompenzim_Art " & _
                " )  VALUES (  @Kompenzim_KlientID, @Kompenzim_Viti, @Kompenzim_Muaji, @Kompenzim_Data, @Kompenzim_Shkaku, @Kompenzim_Vlera, @Kompenzim_Art " & _
                " ) "
            conn.Open()
            With CMD
                .CommandText = sSQL
                .Connection = conn
                .Parameters.AddWithValue("@Kompenzim_KlientID", Klient_ID)
                .Parameters.AddWithValue("@Kompenzim_Viti", viti)
                .Parameters.AddWithValue("@Kompenzim_Muaji", muaji)
                .Parameters.AddWithValue("@Kompenzim_Data", Format(data, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Kompenzim_Shkaku", emri)
                .Parameters.AddWithValue("@Kompenzim_Vlera", vlera)
                .Parameters.AddWithValue("@Kompenzim_Art", artikli)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the month's payable amount to t_gjith_pagesa as delivered value minus deductions
    ''' minus compensation. For example, 1000 litres at 30 (30000), less 2000 in deductions and 1500
    ''' in compensation, gives 26500. The article is read from c_art directly rather than passed in,
    ''' so the total follows the current article field.
    ''' </summary>
    Public Sub mbush_Gjithsejt_Pages(ByVal godina As Integer, ByVal muaji As Integer, ByVal oe As String)
        ' The delivery sums are filtered by point, year, month and article. The compensation sum
        ' is filtered by year, month and article, and taken only for the suppliers who delivered
        ' that article at the point that month, as the per-supplier grid (mbushDG2) does.
        ' IFNULL turns a missing compensation into 0.
        Dim qry As String = "SELECT SUM(Koop_Cena * Koop_VkupnoLitri) - SUM(Koop_OdbVlera) - IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE Kompenzim_Viti = " & godina & _
            " AND Kompenzim_Muaji = " & muaji & " AND Kompenzim_Art = @art AND Kompenzim_KlientID IN (SELECT Koop_Koop_ID FROM mat_koop WHERE Koop_OrgEd = @oe AND Koop_Godina = Kompenzim_Viti AND Koop_Mesec = Kompenzim_Muaji AND Koop_Artikal = Kompenzim_Art)),0) " & _
            " FROM mat_koop where mat_koop.Koop_OrgEd = @oe AND mat_koop.Koop_Godina = " & godina & " AND mat_koop.Koop_Mesec = " & muaji & " AND mat_koop.Koop_Artikal = @art; "

        Dim dt As DataTable
        dt = New DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            dt.Clear()
            Dim adp As MySqlDataAdapter = New MySqlDataAdapter(qry, conn)
            adp.SelectCommand.Parameters.AddWithValue("@art", c_art.Value)
            adp.SelectCommand.Parameters.AddWithValue("@oe", oe)
            adp.Fill(dt)
            conn.Close()
            End Using
            ' An aggregate query without GROUP BY returns one row even when nothing matches, so
            ' the 0 branch is reached only if that row is missing.
            If dt.Rows.Count = 1 Then
                t_gjith_pagesa.Value = dt.Rows(0).Item(0)
            Else
                t_gjith_pagesa.Value = 0
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Fills DG2 with one row per supplier for the point, year, month and article: name with place,
    ''' litres, value, deductions and compensation, with the amount to pay in column 5. Column 1
    ''' (litres) is hidden but still filled and summed. The delivery filter uses shifra while the
    ''' compensation subquery uses c_art, so the two agree only when the caller passes the current
    ''' article, as the tab handler does.
    ''' </summary>
    Public Sub mbushDG2(ByVal godina As Integer, ByVal muaji As Integer, ByVal oe As String, ByVal shifra As String)
        Me.DG2.Rows.Clear()
        Me.DG2.Columns(1).Visible = False
        Dim qry As String

        qry = "SELECT CONCAT(Klient_Emri,' ', Klient_Mbiemri,'-', Klient_Vendi), SUM(mat_koop.Koop_VkupnoLitri), SUM(Koop_VkupnoLitri * Koop_Cena), IFNULL(sum(Koop_OdbVlera),0) , IFNULL((select SUM(Kompenzim_Vlera) FROM kat_kompenzim WHERE  mat_koop.Koop_Koop_ID = kat_kompenzim.Kompenzim_KlientID AND Kompenzim_Viti = " & godina & _
        " AND Kompenzim_Muaji = " & muaji & " AND Kompenzim_Art = @art),0) " & _
        " FROM mat_koop , kat_koop WHERE mat_koop.Koop_OrgEd = @oe AND mat_koop.Koop_Godina = " & godina & " AND mat_koop.Koop_Mesec = " & muaji & " AND Koop_Artikal = @shifra AND mat_koop.Koop_Koop_ID = kat_koop.Klient_ID " & _
        "GROUP BY mat_koop.Koop_Koop_ID "

        Dim dt As DataTable
        dt = New DataTable

        Dim Sasia As Double = 0 'sasia
        Dim Arka As Double = 0 'vlera
        Dim Pages As Double = 0 'odbitoci
        Dim PagesaMuaj As Double = 0 'isplata 
        Dim Kosto As Double = 0


        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            dt.Clear()
            Dim adp As MySqlDataAdapter = New MySqlDataAdapter(qry, conn)
            adp.SelectCommand.Parameters.AddWithValue("@art", c_art.Value)
            adp.SelectCommand.Parameters.AddWithValue("@oe", oe)
            adp.SelectCommand.Parameters.AddWithValue("@shifra", shifra)
            adp.Fill(dt)
            conn.Close()
            End Using
            If dt.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To dt.Rows.Count - 1
                    Me.DG2.Rows.Insert(i)
                    DG2(0, i).Value = dt.Rows(i)(0)
                    DG2(1, i).Value = dt.Rows(i)(1)
                    DG2(2, i).Value = dt.Rows(i)(2)
                    DG2(3, i).Value = dt.Rows(i)(3)
                    DG2(4, i).Value = dt.Rows(i)(4)


                    Sasia = Sasia + dt.Rows(i)(1)
                    Arka = Arka + dt.Rows(i)(2)
                    Pages = Pages + dt.Rows(i)(3)
                    Kosto = Kosto + dt.Rows(i)(4)
                    ' Column 5 and PagesaMuaj use the same formula, value minus the sum of
                    ' deductions and compensation. For example, 30000, 2000 and 1500 give 26500,
                    ' so _M_Isplata equals the sum of column 5 once the loop completes.
                    PagesaMuaj = PagesaMuaj + (dt.Rows(i)(2) - (dt.Rows(i)(3) + dt.Rows(i)(4)))

                    DG2(5, i).Value = dt.Rows(i)(2) - (dt.Rows(i)(3) + dt.Rows(i)(4))

                Next i
            End If
            Funkcionet_Perbashketa.setRowNumber(DG2)
            ' _M_odb_proc receives the deduction total and _M_Odbitoci the compensation total. The
            ' five totals are written only when the query and loop finish without an error.
            _M_Kol.Value = Sasia
            _M_Iznos.Value = Arka
            _M_odb_proc.Value = Pages
            _M_Odbitoci.Value = Kosto
            _M_Isplata.Value = PagesaMuaj
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid of the tab selected after a mouse click: tab 1 loads DG2, tab 2 loads DG3
    ''' without the point, and tab 3 loads DG4. B_Snimi is enabled only on tab 0, and switching tabs
    ''' without the mouse does not run this handler.
    ''' </summary>
    Private Sub UltraTabControl1_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles UltraTabControl1.MouseClick

        If UltraTabControl1.Tabs(1).Selected Then
            mbushDG2(c_viti.Value, c_muaji.Value, cmb_ProdMesto.Value, c_art.Value)
            B_Snimi.Enabled = False

        ElseIf UltraTabControl1.Tabs(0).Selected Then
            B_Snimi.Enabled = True
        ElseIf UltraTabControl1.Tabs(2).Selected Then
            mbushDG3(c_viti.Value, c_muaji.Value, c_art.Value)
            B_Snimi.Enabled = False
        ElseIf UltraTabControl1.Tabs(3).Selected Then
            mbushDG4(c_viti.Value, c_muaji.Value, cmb_ProdMesto.Value, c_art.Value)
            B_Snimi.Enabled = False
        End If
    End Sub
End Class
