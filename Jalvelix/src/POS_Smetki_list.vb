' Load reads mat_stavki_out_kasa grouped by receipt number for the given sale point, till and
' user, binds that table to the upper grid, sums its totals into t_vkupno and shows the lines of
' the first receipt listed. Mbush_Stavki runs a second query with the same three filters plus one
' receipt number and rebinds the lower grid each time; Load calls it, and so does a click on the
' upper grid. Each query opens its own connection from DBConnStr. The till and the user arrive as
' strings and are sent as numbers through Val, while the sale point is sent as text.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' The receipts of the till still open in mat_stavki_out_kasa for this sale point, till and
''' cashier (one row per receipt number, with its total and payment), and the lines of the chosen
''' receipt below.
''' </summary>
Public Class POS_Smetki_list
    ''' <summary>
    ''' Val turns this into a number, so text that does not start with digits becomes 0.
    ''' </summary>
    Public Property Par_Kasa As String
    Public Property Par_OE As String
    ''' <summary>
    ''' Converted with Val like Par_Kasa. Par_User_Text is used only for the label.
    ''' </summary>
    Public Property Par_User As String
    Public Property Par_User_Text As String

    Private Sub POS_Smetki_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lbl_info.Text = Par_OE & "   /   " & Par_Kasa & "   /   " & Par_User_Text
        ' Returns one row per BrDok. MIN gives the earliest line's date, COUNT the number of lines
        ' and SUM the total with VAT; MAX takes the largest payment and storno value among the
        ' lines. For example, lines of 100, 50 and 25 give Stavki 3 and Vkupno 175. DESC puts the
        ' highest receipt number first, which Load relies on below.
        Dim sql As String = " SELECT Mat_Stavki_Out_Kasa_BrDok, MIN(Mat_Stavki_Out_Kasa_Datum) AS Datum, COUNT(*) AS Stavki, " & _
                            " SUM(Mat_Stavki_Out_Kasa_IznosSoDDV) AS Vkupno, MAX(Mat_Stavki_Out_Kasa_Nacin) AS Nacin, MAX(Mat_Stavki_Out_Kasa_Storno) AS Storno " & _
                            " FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @oe AND Mat_Stavki_Out_Kasa_BrKasa = @kasa AND Mat_Stavki_Out_Kasa_User = @user " & _
                            " GROUP BY Mat_Stavki_Out_Kasa_BrDok ORDER BY Mat_Stavki_Out_Kasa_BrDok DESC ;"
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.AddWithValue("@oe", If(Par_OE, ""))
            da.SelectCommand.Parameters.AddWithValue("@kasa", Val(Par_Kasa))
            da.SelectCommand.Parameters.AddWithValue("@user", Val(Par_User))
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG.DataSource = dt
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "Nr. Llog."
            DG.Columns(1).HeaderText = "Data"
            DG.Columns(2).HeaderText = "Rreshta"
            DG.Columns(3).HeaderText = "Gjithsejt"
            DG.Columns(4).HeaderText = "Pagesa"
            DG.Columns(5).HeaderText = "Storno"
        Else
            DG.Columns(0).HeaderText = "Бр. Сметка"
            DG.Columns(1).HeaderText = "Датум"
            DG.Columns(2).HeaderText = "Ставки"
            DG.Columns(3).HeaderText = "Вкупно"
            DG.Columns(4).HeaderText = "Плаќање"
            DG.Columns(5).HeaderText = "Сторно"
        End If
        DG.Columns(3).DefaultCellStyle.Format = "N2"
        DG.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Grand total of the listed receipts. NotNull gives 0.0 for a DBNull sum; for example,
        ' receipts of 175 and 40.5 show 215.50.
        Dim Vkupno As Double = 0
        For Each r As DataRow In dt.Rows
            Vkupno += NotNull(r.Item(3), 0.0)
        Next
        t_vkupno.Text = Vkupno.ToString("N2")
        ' Because of the DESC order, row 0 holds the highest receipt number. With no rows, the
        ' lower grid stays unbound.
        If dt.Rows.Count > 0 Then Mbush_Stavki(dt.Rows(0).Item(0))
    End Sub

    ''' <summary>
    ''' The caller passes a grid cell value, which is converted to Integer on the call. The lines
    ''' come back in Rbr order.
    ''' </summary>
    Sub Mbush_Stavki(ByVal BrDok As Integer)
        Dim sql As String = " SELECT Mat_Stavki_Out_Kasa_Rbr, Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_Naziv, Mat_Stavki_Out_Kasa_Kolicina, " & _
                            " Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_Rabat_Posto, Mat_Stavki_Out_Kasa_IznosSoDDV " & _
                            " FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @oe AND Mat_Stavki_Out_Kasa_BrKasa = @kasa AND Mat_Stavki_Out_Kasa_User = @user " & _
                            " AND Mat_Stavki_Out_Kasa_BrDok = @brdok ORDER BY Mat_Stavki_Out_Kasa_Rbr ;"
        Dim dt As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.AddWithValue("@oe", If(Par_OE, ""))
            da.SelectCommand.Parameters.AddWithValue("@kasa", Val(Par_Kasa))
            da.SelectCommand.Parameters.AddWithValue("@user", Val(Par_User))
            da.SelectCommand.Parameters.AddWithValue("@brdok", BrDok)
            da.Fill(dt)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG_Stavki.DataSource = dt
        If _gjuha() = "sq" Then
            DG_Stavki.Columns(0).HeaderText = "Nr."
            DG_Stavki.Columns(1).HeaderText = "Shifra"
            DG_Stavki.Columns(2).HeaderText = "Artikulli"
            DG_Stavki.Columns(3).HeaderText = "Sasia"
            DG_Stavki.Columns(4).HeaderText = "Çmimi"
            DG_Stavki.Columns(5).HeaderText = "Rabat %"
            DG_Stavki.Columns(6).HeaderText = "Shuma"
        Else
            DG_Stavki.Columns(0).HeaderText = "Р.Бр."
            DG_Stavki.Columns(1).HeaderText = "Шифра"
            DG_Stavki.Columns(2).HeaderText = "Артикал"
            DG_Stavki.Columns(3).HeaderText = "Количина"
            DG_Stavki.Columns(4).HeaderText = "Цена"
            DG_Stavki.Columns(5).HeaderText = "Рабат %"
            DG_Stavki.Columns(6).HeaderText = "Износ"
        End If
        DG_Stavki.Columns(2).Width = 260
        ' Columns 3 to 6 hold quantity, price, discount percent and amount; each shows two
        ' decimals, right-aligned.
        For c As Integer = 3 To 6
            DG_Stavki.Columns(c).DefaultCellStyle.Format = "N2"
            DG_Stavki.Columns(c).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub

    Private Sub DG_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellClick
        ' Row index -1 is the header, so it is skipped. Column 0 holds the receipt number that
        ' filters the lines.
        If e.RowIndex >= 0 Then Mbush_Stavki(DG.Item(0, e.RowIndex).Value)
    End Sub

    Private Sub btn_zatvori_Click(sender As Object, e As EventArgs) Handles btn_zatvori.Click
        Me.Close()
    End Sub
End Class
