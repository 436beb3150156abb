' Lists and edits deductions for one firm, optionally narrowed to one EMBG, each with an amount
' and a validity period whose end may be open. mbush_DG fills both the field dt and the grid from
' the same query in the same row order, and a grid click takes the dt row at the clicked index
' into izbran. izbran decides the save path: Nothing inserts, a row is updated, and delete
' requires one. Load reads Lloj_Forme, and mbush_DG reads Lloj_Firma and Lloj_EMBG, so callers set
' them before the form loads.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Other deductions of the budget employees (plt_g_odbitoci), kept per firm and EMBG with a
''' period. plt_Buxhet_Vraboteni and Plt_Buxhet_Presmetka_Detail open it for one employee and
''' read the sum back after it closes; the main window opens it for the whole firm.
''' </summary>
Partial Public Class Plt_Buxhet_Odbitoci_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built once per form instance from the program settings; each method opens its own connection
    ''' with it.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ''' <summary>"BrowseEMBG" keeps the list on Lloj_EMBG; "" lets the EMBG be typed.</summary>
    Public Property Lloj_Forme As String
    ''' <summary>
    ''' The firm every listing, insert, update and delete is limited to; left at 0 it matches only
    ''' rows with OdbFirmaID 0.
    ''' </summary>
    Public Property Lloj_Firma As Integer
    ''' <summary>
    ''' Nothing or empty lists the whole firm; a value narrows the list and is the default EMBG for
    ''' a new entry.
    ''' </summary>
    Public Property Lloj_EMBG As String

    ' The row chosen in the grid; its old values find it again on save and delete.
    Dim izbran As DataRow
    ''' <summary>
    ''' Replaced on each reload; its row order matches the grid's, which DG_CellClick relies on.
    ''' </summary>
    Dim dt As New DataTable

    Private Sub Plt_Buxhet_Odbitoci_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Option Compare Text makes this match regardless of letter case. A read-only EMBG keeps
        ' new entries on the preset employee.
        If Lloj_Forme = "BrowseEMBG" Then
            t_embg.ReadOnly = True
        End If
        ' Defaults are set first, then the list is loaded.
        btn_NovUpis_Click(sender, e)
        mbush_DG()
    End Sub

    Public Sub mbush_DG()
        DG.Rows.Clear()
        ' The previously picked row belongs to the table about to be replaced, so it is dropped.
        izbran = Nothing
        ' The LEFT JOIN keeps deductions with no matching employee in the same firm, whose name
        ' column then becomes a single space. With @embg empty the second condition holds for
        ' every row, so the whole firm is listed. OdbFirmaID is selected but not placed in the
        ' grid.
        Dim sSql As String = " SELECT plt_g_odbitoci.OdbEMGB, CONCAT(IFNULL(plt_vraboteni.Vrb_Emri,''), ' ', IFNULL(plt_vraboteni.Vrb_Mbiemri,'')), " & _
                             " plt_g_odbitoci.OdbSuma, plt_g_odbitoci.OdbOdDatum, plt_g_odbitoci.OdbDoDatum, plt_g_odbitoci.OdbFirmaID " & _
                             " FROM plt_g_odbitoci LEFT JOIN plt_vraboteni ON plt_vraboteni.Vrb_EMBG = plt_g_odbitoci.OdbEMGB AND plt_vraboteni.Vrb_Firma = plt_g_odbitoci.OdbFirmaID " & _
                             " WHERE plt_g_odbitoci.OdbFirmaID = @firma AND (@embg = '' OR plt_g_odbitoci.OdbEMGB = @embg) " & _
                             " ORDER BY plt_g_odbitoci.OdbEMGB, plt_g_odbitoci.OdbOdDatum "
        Try
            Dim conn As New MySqlConnection(sqlserver)
            dt = New DataTable
            conn.Open()
            Dim da As New MySqlDataAdapter(sSql, conn)
            da.SelectCommand.Parameters.AddWithValue("@firma", Lloj_Firma)
            da.SelectCommand.Parameters.AddWithValue("@embg", If(Lloj_EMBG, ""))
            da.Fill(dt)
            conn.Close()
            For i As Integer = 0 To dt.Rows.Count - 1
                DG.Rows.Insert(i, New Object() {})
                DG.Item(0, i).Value = dt.Rows(i).Item(0)
                DG.Item(1, i).Value = dt.Rows(i).Item(1)
                DG.Item(2, i).Value = dt.Rows(i).Item(2)
                ' Dates show as day.month.year; a NULL end date leaves the cell empty, meaning the
                ' deduction has no end.
                If Not IsDBNull(dt.Rows(i).Item(3)) Then DG.Item(3, i).Value = Format(CDate(dt.Rows(i).Item(3)), "dd.MM.yyyy")
                If Not IsDBNull(dt.Rows(i).Item(4)) Then DG.Item(4, i).Value = Format(CDate(dt.Rows(i).Item(4)), "dd.MM.yyyy")
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        If DG.Rows.Count = 0 OrElse DG.CurrentRow Is Nothing Then Exit Sub
        ' The grid index is used as the dt index, so this holds only while the grid keeps the
        ' order mbush_DG gave it.
        izbran = dt.Rows(DG.CurrentRow.Index)
        t_embg.Text = NotNull(izbran.Item(0), "")
        t_suma.Value = NotNull(izbran.Item(2), 0)
        If IsDBNull(izbran.Item(3)) Then c_OdDatum.Value = Nothing Else c_OdDatum.Value = CDate(izbran.Item(3))
        ' A NULL end date ticks the no-end box, which in turn disables c_DoDatum.
        chk_BezKraj.Checked = IsDBNull(izbran.Item(4))
        If IsDBNull(izbran.Item(4)) Then c_DoDatum.Value = Nothing Else c_DoDatum.Value = CDate(izbran.Item(4))
    End Sub

    Private Sub btn_NovUpis_Click(sender As Object, e As EventArgs) Handles btn_NovUpis.Click
        izbran = Nothing
        t_embg.Text = If(Lloj_EMBG, "")
        t_suma.Value = 0
        ' A new deduction starts on the 1st of the current month with no end date.
        c_OdDatum.Value = New Date(Today.Year, Today.Month, 1)
        c_DoDatum.Value = Nothing
        chk_BezKraj.Checked = True
        t_suma.Focus()
    End Sub

    Private Sub chk_BezKraj_CheckedValueChanged(sender As Object, e As EventArgs) Handles chk_BezKraj.CheckedValueChanged
        ' The end date can be edited only while the no-end box is cleared.
        c_DoDatum.Enabled = Not chk_BezKraj.Checked
    End Sub

    Function kontrollo() As Boolean
        ' EMBG needs at least 12 characters, the amount must be above zero and a start date is
        ' required. When an end date is in use it must be present and not before the start, so
        ' equal dates pass.
        If t_embg.Text = Nothing OrElse t_embg.Text.Length < 12 Then
            MsgBox("Проверете ЕМБГ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If NotNull(t_suma.Value, 0) <= 0 Then
            MsgBox("Внесете износ на одбитокот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If c_OdDatum.Value Is Nothing Then
            MsgBox("Внесете датум од кога важи одбитокот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If chk_BezKraj.Checked = False AndAlso (c_DoDatum.Value Is Nothing OrElse CDate(c_DoDatum.Value) < CDate(c_OdDatum.Value)) Then
            MsgBox("Крајниот датум не може да биде пред почетниот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The table has no key of its own, so an edited row is found by its old firm, EMBG, amount
    ''' and dates (one row only).
    ''' </summary>
    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If kontrollo() = False Then Exit Sub
        Dim doDatum As Object = DBNull.Value
        ' An open-ended deduction stores NULL as its end; dates go to MySQL as yyyy-MM-dd text.
        If chk_BezKraj.Checked = False Then doDatum = Format(CDate(c_DoDatum.Value), "yyyy-MM-dd")
        Try
            Dim conn As New MySqlConnection(sqlserver)
            conn.Open()
            Dim cmd As New MySqlCommand
            cmd.Connection = conn
            If izbran Is Nothing Then
                cmd.CommandText = "INSERT INTO plt_g_odbitoci (OdbFirmaID, OdbEMGB, OdbSuma, OdbOdDatum, OdbDoDatum) VALUES (@firma, @embg, @suma, @od, @do)"
            Else
                ' The old values come from izbran as loaded. <=> is MySQL's NULL-safe equality, so
                ' a NULL end date in izbran matches a NULL in the table, where = would match
                ' nothing. LIMIT 1 keeps two identical rows from both changing. The firm appears
                ' only in the WHERE, so an edit never moves a row to another firm.
                cmd.CommandText = "UPDATE plt_g_odbitoci SET OdbEMGB=@embg, OdbSuma=@suma, OdbOdDatum=@od, OdbDoDatum=@do " & _
                                  " WHERE OdbFirmaID=@firma AND OdbEMGB=@s_embg AND OdbSuma=@s_suma AND OdbOdDatum <=> @s_od AND OdbDoDatum <=> @s_do LIMIT 1"
                cmd.Parameters.AddWithValue("@s_embg", izbran.Item(0))
                cmd.Parameters.AddWithValue("@s_suma", izbran.Item(2))
                cmd.Parameters.AddWithValue("@s_od", izbran.Item(3))
                cmd.Parameters.AddWithValue("@s_do", izbran.Item(4))
            End If
            cmd.Parameters.AddWithValue("@firma", Lloj_Firma)
            cmd.Parameters.AddWithValue("@embg", t_embg.Text)
            cmd.Parameters.AddWithValue("@suma", t_suma.Value)
            cmd.Parameters.AddWithValue("@od", Format(CDate(c_OdDatum.Value), "yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@do", doDatum)
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Reloading and then clearing leaves izbran as Nothing after a save, whether the command
        ' succeeded or failed.
        mbush_DG()
        btn_NovUpis_Click(sender, e)
    End Sub

    Private Sub btn_Brisi_Click(sender As Object, e As EventArgs) Handles btn_Brisi.Click
        ' Delete works only on a picked row; a typed EMBG alone does nothing.
        If izbran Is Nothing Then Exit Sub
        If MessageBox.Show("Дали сте сигурни дека сакате да го избришете одбитокот", "Внимание", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Exit Sub
        Try
            Dim conn As New MySqlConnection(sqlserver)
            conn.Open()
            ' Same match as the update: the firm plus the row's old EMBG, amount and dates,
            ' NULL-safe on both dates, and at most one row.
            Dim cmd As New MySqlCommand("DELETE FROM plt_g_odbitoci WHERE OdbFirmaID=@firma AND OdbEMGB=@s_embg AND OdbSuma=@s_suma AND OdbOdDatum <=> @s_od AND OdbDoDatum <=> @s_do LIMIT 1", conn)
            cmd.Parameters.AddWithValue("@firma", Lloj_Firma)
            cmd.Parameters.AddWithValue("@s_embg", izbran.Item(0))
            cmd.Parameters.AddWithValue("@s_suma", izbran.Item(2))
            cmd.Parameters.AddWithValue("@s_od", izbran.Item(3))
            cmd.Parameters.AddWithValue("@s_do", izbran.Item(4))
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        mbush_DG()
        btn_NovUpis_Click(sender, e)
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
