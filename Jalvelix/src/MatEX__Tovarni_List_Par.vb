' Edits one waybill, stored as one row per goods line with each row repeating the same header.
' Load fills the three combos, then either reads an existing waybill by unit and number or starts
' a new one, numbering it and pulling goods from the calling document. Save checks the header and
' lines, deletes the old rows on Update, and inserts one row per non-empty line with a running
' line number and a shared FID. A new waybill then goes straight to printing. Callers must set
' Par_llojforme, Par_OE, Par_BrDOk and Par_OdDoORGED before ShowDialog, since Load reads them.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' One waybill (mat_tovarenlist, one row per line): unit, number, customer, invoice, carrier
''' (kat_trans), plate, loading and unloading dates and place, and the goods lines. The delivery
''' note, invoice, work order and purchase forms open it for a new waybill ("Insert") after they
''' have put the document's goods into TovarenList_Artikli; the waybill list opens it for a chosen
''' one ("Update", Par_OE and Par_BrDOk), whose lines are rewritten on save. A new waybill is
''' printed once saved (MatEX_Prodazba_Print, "TovarenList").
''' </summary>
Partial Public Class MatEX__Tovarni_List_Par
    Inherits System.Windows.Forms.Form

    Public Par_llojforme As String = "Insert"
    Public Par_OE As String = ""
    Public Par_BrDOk As Integer = 0
    ' 1 when the goods go from one unit of the firm to another (online transfer): the receiver is
    ' then chosen among the units.
    Public Par_OdDoORGED As Integer = 0
    ''' <summary>
    ''' Empty until lexo_Update reads the stored FID or save creates one. Keeping it means an edited
    ''' waybill is rewritten under its old FID.
    ''' </summary>
    Dim Par_FID As String = ""

    Private Sub MatEX__Tovarni_List_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mbush_cmb(cmb_OE, "SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune")
        ' For a transfer, the receiver list holds units keyed by account text; otherwise it holds
        ' customers keyed by numeric ID. Save and lexo_Update rely on this choice when they
        ' convert the receiver value.
        If Par_OdDoORGED = 1 Then
            UltraLabel3.Text = "Прима"
            mbush_cmb(cmb_Klient, "SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune")
        Else
            mbush_cmb(cmb_Klient, "SELECT Klient_ID, CONCAT(Klient_ID, ' - ', Klient_Emri, ' - ', Klient_Vendi) AS EMRI FROM klient ORDER BY Klient_Emri")
        End If
        mbush_cmb(cmb_Trans, "SELECT Trans_ID, CONCAT(Trans_Ime, ' - ', IFNULL(Trans_Mesto, '')) AS EMRI FROM kat_trans ORDER BY Trans_Ime")
        If Par_llojforme = "Update" Then
            lexo_Update(Par_OE, Par_BrDOk)
        Else
            cmb_OE.Value = My.Settings.Firma_NjesiPune
            d_utovar.Value = Today
            d_istovar.Value = Today
            ' This first number is for the configured unit. Mbush_Od_Dokumentot replaces it when
            ' the document names another unit. The number is worked out when the form opens, not
            ' at save.
            t_brdok.Value = Kthe_BrDok(My.Settings.Firma_NjesiPune)
            Mbush_Od_Dokumentot()
        End If
    End Sub

    ''' <summary>
    ''' Fills the unit, the receiver and the lines from the goods that the calling document put in
    ''' TovarenList_Artikli (article, name, unit, quantity, unit, customer's account, date).
    ''' </summary>
    Sub Mbush_Od_Dokumentot()
        If TovarenList_Artikli Is Nothing OrElse TovarenList_Artikli.Rows.Count = 0 Then Exit Sub
        Dim r0 As DataRow = TovarenList_Artikli.Rows(0)
        ' Columns 4 and 5 are read only when the table has them and they are non-empty, so a table
        ' with just article columns still fills the lines.
        If TovarenList_Artikli.Columns.Count > 4 AndAlso CStr(NotNull(r0.Item(4), "")) <> "" Then
            cmb_OE.Value = CStr(r0.Item(4))
            t_brdok.Value = Kthe_BrDok(CStr(r0.Item(4)))
        End If
        If TovarenList_Artikli.Columns.Count > 5 AndAlso CStr(NotNull(r0.Item(5), "")) <> "" Then
            ' For a transfer, the account is the unit code itself. For a customer it is looked up,
            ' and an unmatched account (ID 0) leaves the receiver empty for the user to pick.
            If Par_OdDoORGED = 1 Then
                cmb_Klient.Value = CStr(r0.Item(5))
            Else
                Dim id As Integer = Kthe_Klient_ID(CStr(r0.Item(5)))
                If id <> 0 Then cmb_Klient.Value = id
            End If
        End If
        For Each r As DataRow In TovarenList_Artikli.Rows
            ' Grid columns are name, quantity, gross, package and article code. Gross and package
            ' start empty, the name comes from item 1 and the code from item 0.
            DG.Rows.Add(NotNull(r.Item(1), ""), NotNull(r.Item(3), 0.0), "", "", NotNull(r.Item(0), ""))
        Next
    End Sub

    ''' <summary>
    ''' Returns the ID of the first customer with this sub-account, or 0 when none matches, the
    ''' value is null or the query fails.
    ''' </summary>
    Function Kthe_Klient_ID(ByVal Konto As String) As Integer
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand("SELECT Klient_ID FROM klient WHERE Klient_Konto_Sub = @konto LIMIT 1", conn)
            cmd.Parameters.AddWithValue("@konto", Konto)
            Dim r As Object = cmd.ExecuteScalar()
            conn.Close()
            If r IsNot Nothing AndAlso Not IsDBNull(r) Then Return CInt(r)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return 0
    End Function

    Sub mbush_cmb(ByVal cmb As Infragistics.Win.UltraWinGrid.UltraCombo, ByVal sql As String)
        Dim DS As New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb.DataSource = DS
        cmb.DataMember = ""
        ' The value column is the first column of whatever query is passed, so one routine serves
        ' units, customers and carriers. Every query must name its display column EMRI.
        cmb.ValueMember = DS.Tables(0).Columns(0).ColumnName
        cmb.DisplayMember = "EMRI"
        cmb.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' The next waybill number of the unit: one above the highest stored, 1 when none.
    ''' </summary>
    Function Kthe_BrDok(ByVal OE As String) As Integer
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand("SELECT IFNULL(MAX(mat_tovlist_brdok), 0) FROM mat_tovarenlist WHERE mat_tovlist_OE = @oe", conn)
            cmd.Parameters.AddWithValue("@oe", If(OE, ""))
            ' IFNULL yields 0 for a unit with no rows. If the highest stored number is 41, the
            ' result is 42. A failed query falls through to 1 after the message.
            Dim max As Integer = CInt(cmd.ExecuteScalar())
            conn.Close()
            Return max + 1
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return 1
    End Function

    Sub lexo_Update(ByVal OE As String, ByVal BrDok As Integer)
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT IF(IFNULL(mat_tovlist_klient_ID, 0) = 0, mat_tovlist_Klient, mat_tovlist_klient_ID), mat_tovlist_Transport, mat_tovlist_regtab, mat_tovlist_brfak, mat_tovlist_DataUtovar, mat_tovlist_DataIstovar, " & _
                                           " mat_tovlist_mestoIstovar, mat_tovlist_Zabel, mat_tovlist_prevzema, mat_tovlist_ImeArt, mat_tovlist_kolicina, mat_tovlist_Bruto, mat_tovlist_Zafat, mat_tovlist_artShifra, mat_tovlist_FID " & _
                                           " FROM mat_tovarenlist WHERE mat_tovlist_OE = @oe AND mat_tovlist_brdok = @brdok ORDER BY mat_tovlist_rbr", conn)
            da.SelectCommand.Parameters.AddWithValue("@oe", OE)
            da.SelectCommand.Parameters.AddWithValue("@brdok", BrDok)
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_OE.Value = OE
        t_brdok.Value = BrDok
        DG.Rows.Clear()
        ' When no rows are found, the unit and number are still shown, but the rest of the form
        ' keeps its defaults.
        If DT.Rows.Count = 0 Then Exit Sub
        Dim r0 As DataRow = DT.Rows(0)
        If Par_OdDoORGED = 1 Then
            cmb_Klient.Value = CStr(NotNull(r0.Item(0), ""))
        ElseIf IsNumeric(r0.Item(0)) Then
            cmb_Klient.Value = CInt(r0.Item(0))
        End If
        Par_FID = NotNull(r0.Item(14), "")
        cmb_Trans.Value = NotNull(r0.Item(1), 0)
        t_regtab.Text = NotNull(r0.Item(2), "")
        t_brfak.Text = NotNull(r0.Item(3), "")
        If Not IsDBNull(r0.Item(4)) Then d_utovar.Value = r0.Item(4)
        If Not IsDBNull(r0.Item(5)) Then d_istovar.Value = r0.Item(5)
        t_mesto.Text = NotNull(r0.Item(6), "")
        t_zabel.Text = NotNull(r0.Item(7), "")
        t_prevzema.Text = NotNull(r0.Item(8), "")
        ' Positions 9 to 13 map to name, quantity, gross, package and code, the same order
        ' Mbush_Od_Dokumentot adds.
        For Each r As DataRow In DT.Rows
            DG.Rows.Add(NotNull(r.Item(9), ""), NotNull(r.Item(10), 0.0), NotNull(r.Item(11), ""), NotNull(r.Item(12), ""), NotNull(r.Item(13), ""))
        Next
    End Sub

    ''' <summary>
    ''' The unit, the customer, the carrier, the loading date and at least one line with an article
    ''' are required.
    ''' </summary>
    Function kontrollo_Stavki() As Boolean
        If cmb_OE.Value Is Nothing OrElse CStr(cmb_OE.Value) = "" Then Return False
        If cmb_Klient.Value Is Nothing OrElse CStr(cmb_Klient.Value) = "" Then Return False
        ' The carrier must be numeric because save stores it with CInt.
        If cmb_Trans.Value Is Nothing OrElse Not IsNumeric(cmb_Trans.Value) Then Return False
        If d_utovar.Value Is Nothing Then Return False
        For Each r As DataGridViewRow In DG.Rows
            ' A line counts only by its name cell. Quantity is not checked here, and save stores a
            ' non-numeric one as 0.
            If Not r.IsNewRow AndAlso CStr(NotNull(r.Cells(0).Value, "")) <> "" Then Return True
        Next
        Return False
    End Function

    Private Sub btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_save.Click
        ' EndEdit commits the cell still being typed in. Otherwise its value would be missed by
        ' the check and the save.
        DG.EndEdit()
        If kontrollo_Stavki() = False Then
            MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        ' A new FID is the save time in yyyyMMddHHmmss form followed by the user id. On Update,
        ' the FID read in lexo_Update is kept.
        If Par_FID = "" Then Par_FID = Format(Now, "yyyyMMddHHmmss") & My.Settings.App_user_id
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            If Par_llojforme = "Update" Then
                ' The old rows are found by the keys the form was opened with, not by the edited
                ' combo and number. Changing the unit or number on Update therefore moves the
                ' waybill rather than copying it.
                Dim del As New MySqlCommand("DELETE FROM mat_tovarenlist WHERE mat_tovlist_OE = @oe AND mat_tovlist_brdok = @brdok", conn)
                del.Parameters.AddWithValue("@oe", Par_OE)
                del.Parameters.AddWithValue("@brdok", Par_BrDOk)
                del.ExecuteNonQuery()
            End If
            Dim rbr As Integer = 0
            For Each r As DataGridViewRow In DG.Rows
                ' Blank lines are skipped without using a number, so lines A, blank, B are stored
                ' as 1 and 2.
                If r.IsNewRow OrElse CStr(NotNull(r.Cells(0).Value, "")) = "" Then Continue For
                rbr = rbr + 1
                Dim cmd As New MySqlCommand("INSERT INTO mat_tovarenlist (mat_tovlist_OE, mat_tovlist_Klient, mat_tovlist_Transport, mat_tovlist_regtab, mat_tovlist_brdok, mat_tovlist_brfak, " & _
                    " mat_tovlist_DataUtovar, mat_tovlist_DataIstovar, mat_tovlist_mestoIstovar, mat_tovlist_Zabel, mat_tovlist_rbr, mat_tovlist_ImeArt, mat_tovlist_kolicina, mat_tovlist_prevzema, mat_tovlist_Bruto, mat_tovlist_Zafat, mat_tovlist_klient_ID, mat_tovlist_artShifra, mat_tovlist_FID) " & _
                    " VALUES (@oe, @klient, @trans, @regtab, @brdok, @brfak, @utovar, @istovar, @mesto, @zabel, @rbr, @art, @kol, @prevzema, @bruto, @zafat, @klient_id, @sifra, @fid)", conn)
                cmd.Parameters.AddWithValue("@oe", CStr(cmb_OE.Value))
                cmd.Parameters.AddWithValue("@klient", CStr(cmb_Klient.Value))
                ' For transfers the ID is 0 and the receiver lives only in mat_tovlist_Klient. For
                ' customers both columns hold the ID, the text column as a string.
                cmd.Parameters.AddWithValue("@klient_id", If(Par_OdDoORGED = 1, 0, CInt(cmb_Klient.Value)))
                cmd.Parameters.AddWithValue("@sifra", CStr(NotNull(r.Cells(4).Value, "")))
                cmd.Parameters.AddWithValue("@fid", Par_FID)
                cmd.Parameters.AddWithValue("@trans", CInt(cmb_Trans.Value))
                cmd.Parameters.AddWithValue("@regtab", t_regtab.Text)
                cmd.Parameters.AddWithValue("@brdok", CInt(t_brdok.Value))
                cmd.Parameters.AddWithValue("@brfak", t_brfak.Text)
                cmd.Parameters.AddWithValue("@utovar", Format(CDate(d_utovar.Value), "yyyy-MM-dd"))
                ' An empty unloading date is stored as NULL rather than as text.
                cmd.Parameters.AddWithValue("@istovar", If(d_istovar.Value Is Nothing, CObj(DBNull.Value), Format(CDate(d_istovar.Value), "yyyy-MM-dd")))
                cmd.Parameters.AddWithValue("@mesto", t_mesto.Text)
                cmd.Parameters.AddWithValue("@zabel", t_zabel.Text)
                cmd.Parameters.AddWithValue("@rbr", rbr)
                cmd.Parameters.AddWithValue("@art", CStr(r.Cells(0).Value))
                cmd.Parameters.AddWithValue("@kol", If(IsNumeric(r.Cells(1).Value), CDbl(r.Cells(1).Value), 0.0))
                cmd.Parameters.AddWithValue("@prevzema", t_prevzema.Text)
                cmd.Parameters.AddWithValue("@bruto", CStr(NotNull(r.Cells(2).Value, "")))
                cmd.Parameters.AddWithValue("@zafat", CStr(NotNull(r.Cells(3).Value, "")))
                cmd.ExecuteNonQuery()
            Next
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' Only a new waybill is printed. It is identified by the same unit, number, FID and
        ' transfer flag that the list's Print button passes.
        If Par_llojforme = "Insert" Then
            Dim frm As New MatEX_Prodazba_Print
            frm.Par_llojPrint = "TovarenList"
            frm.Par_OE = CStr(cmb_OE.Value)
            frm.Par_BrDOk = CInt(t_brdok.Value)
            frm.Par_FID = Par_FID
            frm.par_OdDO_OrgED = Par_OdDoORGED
            frm.ShowDialog()
        End If
        Me.Close()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
