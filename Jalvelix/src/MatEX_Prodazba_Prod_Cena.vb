' Shows one article's sale history to one client within a unit. The history is read once, when the
' form loads. The caller fills the Par_ fields before showing the form, because Load uses them for
' the captions and the query parameters.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The prices at which an article was sold to a client (F12 in the invoice, delivery-note, work
''' order and order forms): the client's invoice and delivery-note lines of the article from the
''' unit, newest first, with quantity, price without VAT, discount and price with VAT.
''' </summary>
Partial Public Class MatEX_Prodazba_Prod_Cena
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Par_ShifArt, Par_Klient and Par_ProdMesto filter the query; the two name fields only feed
    ''' the labels.
    ''' </summary>
    Public Par_ShifArt As String
    Public Par_ArtEmri As String
    Public Par_KomintentEmri As String
    Public Par_Klient As String
    Public Par_ProdMesto As String

    Private Sub MatEX_Prodazba_Prod_Cena_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_Artikl.Text = Par_ShifArt & " - " & Par_ArtEmri
        lbl_Klient.Text = Par_Klient & " - " & Par_KomintentEmri
        ' UNION ALL puts invoice and delivery-note lines side by side without removing duplicates.
        ' The result takes its column names from the first SELECT, which is why ORDER BY can use
        ' the Datum alias for both halves. Column 3 holds BrFakt for invoice lines and IspBr for
        ' delivery-note lines. Rows with the same date have no set order.
        Dim sql As String = "SELECT DATE(Mat_Stavki_Out_Datum) AS Datum, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_CenaSoDDV " & _
                            " FROM mat_stavki_out WHERE Mat_Stavki_Out_Sifra = @sifra AND Mat_Stavki_Out_Kupuvac = @klient AND Mat_Stavki_Out_ProdMesto LIKE CONCAT(@oe, '%') " & _
                            " UNION ALL SELECT DATE(Mat_Isprat_Out_Datum), Mat_Isprat_Out_TipDok, Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_ProdCenaSoDDV " & _
                            " FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_Sifra = @sifra AND Mat_Isprat_Out_Kupuvac = @klient AND Mat_Isprat_Out_ProdMesto LIKE CONCAT(@oe, '%') " & _
                            " ORDER BY Datum DESC"
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            ' A field left Nothing becomes "". For the unit, that matches every unit through the
            ' prefix LIKE; for the article or client, it matches only lines where that value is
            ' empty.
            da.SelectCommand.Parameters.AddWithValue("@sifra", If(Par_ShifArt, ""))
            da.SelectCommand.Parameters.AddWithValue("@klient", If(Par_Klient, ""))
            da.SelectCommand.Parameters.AddWithValue("@oe", If(Par_ProdMesto, ""))
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' ItemArray fills cells by position, so DG needs eight columns in the query's order. After
        ' a failed query DT stays empty, and so does the grid.
        For Each r As DataRow In DT.Rows
            DG.Rows.Add(r.ItemArray)
        Next
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
