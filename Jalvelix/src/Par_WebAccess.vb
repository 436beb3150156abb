' Lists every article not marked deleted in grid DG with a tick for web orders, and writes back
' only the ticks that changed. Load fills the shared table dt and must run before any other
' handler, since the filter, the bulk tick buttons and Snimi all work on that same table. The
' filter and Site act only on the rows the current view shows. Snimi sends one UPDATE per modified
' row and then marks all rows unchanged.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Web access to the article catalogue: which articles are offered to web orders
''' (art.Art_WebPoracka, also set one by one in the article form). The list can be filtered by
''' code, name or model; Save writes the ticks that changed.
''' </summary>
Public Class Par_WebAccess
    Dim dt As New DataTable

    Private Sub Par_WebAccess_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dt = New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' MySQL gives the comparison as 1, 0 or NULL, so Web arrives as a number rather than a
            ' Boolean.
            Dim da As New MySqlDataAdapter(" SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Model, (Art_WebPoracka = 1) AS Web FROM art WHERE Art_Delete = 0 ORDER BY Art_NrIntern ;", conn)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The copy gives Web a Boolean type so the grid can show it as a tick. The other columns
        ' become strings, which lets the filter use LIKE on Art_ID.
        Dim dtB As New DataTable
        For Each c As DataColumn In dt.Columns
            dtB.Columns.Add(c.ColumnName, If(c.ColumnName = "Web", GetType(Boolean), GetType(String)))
        Next
        For Each r As DataRow In dt.Rows
            ' Values are added by position, so they must follow the SELECT order: Art_ID, code,
            ' name, model, Web.
            dtB.Rows.Add(r.Item(0).ToString, NotNull(r.Item(1), "").ToString, NotNull(r.Item(2), "").ToString, NotNull(r.Item(3), "").ToString, CInt(NotNull(r.Item(4), 0)) = 1)
        Next
        ' Without this every row would stay Added, never Modified, and Snimi would write nothing.
        dtB.AcceptChanges()
        dt = dtB
        For c As Integer = 0 To 3
            dt.Columns(c).ReadOnly = True
        Next
        DG.DataSource = dt
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "BarCode"
            DG.Columns(1).HeaderText = "Shifra"
            DG.Columns(2).HeaderText = "Artikulli"
            DG.Columns(3).HeaderText = "Modeli"
            DG.Columns(4).HeaderText = "Web"
        Else
            DG.Columns(0).HeaderText = "Бар Код"
            DG.Columns(1).HeaderText = "Шифра"
            DG.Columns(2).HeaderText = "Артикал"
            DG.Columns(3).HeaderText = "Модел"
            DG.Columns(4).HeaderText = "Веб"
        End If
        DG.Columns(2).Width = 300
    End Sub

    Private Sub txt_Filter_TextChanged(sender As Object, e As EventArgs) Handles txt_Filter.TextChanged
        ' Quotes are doubled and [, * and % are wrapped in brackets so they match as plain
        ' characters; "a*b" becomes "a[*]b".
        Dim t As String = txt_Filter.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        dt.DefaultView.RowFilter = "Art_NrIntern like '*" & t & "*' OR Art_Emri like '*" & t & "*' OR Art_Model like '*" & t & "*' OR Art_ID like '*" & t & "*'"
    End Sub

    Private Sub Site(ByVal Vrednost As Boolean)
        ' Only rows that pass the current filter are changed; hidden rows keep their ticks.
        For Each v As DataRowView In dt.DefaultView
            v.Item("Web") = Vrednost
            ' ended here, or the grid's current row drops the change when the filter changes
            v.EndEdit()
        Next
    End Sub

    Private Sub btn_Site_Click(sender As Object, e As EventArgs) Handles btn_Site.Click
        Site(True)
    End Sub

    Private Sub btn_Nitu_Click(sender As Object, e As EventArgs) Handles btn_Nitu.Click
        Site(False)
    End Sub

    ''' <summary>
    ''' Writes Art_WebPoracka of the articles whose tick changed and returns how many.
    ''' </summary>
    Public Function Snimi() As Integer
        ' A tick still being edited is committed first, so its row counts as Modified.
        DG.EndEdit()
        Dim n As Integer = 0
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            For Each r As DataRow In dt.Rows
                ' A tick changed and then changed back still leaves the row Modified, so it is
                ' written again.
                If r.RowState = DataRowState.Modified Then
                    Dim c As New MySqlCommand(" UPDATE art SET Art_WebPoracka = @web WHERE Art_ID = @id ;", conn)
                    c.Parameters.AddWithValue("@web", If(CBool(r.Item("Web")), 1, 0))
                    c.Parameters.AddWithValue("@id", r.Item("Art_ID"))
                    n += c.ExecuteNonQuery()
                End If
            Next
            conn.Close()
            ' This is skipped on any error, so failed rows stay Modified.
            dt.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return n
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' The count is not used, and the form closes even after an error.
        Snimi()
        Me.Close()
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub
End Class
