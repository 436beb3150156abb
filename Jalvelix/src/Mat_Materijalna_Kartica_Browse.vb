Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.Reporting

''' <summary>
''' Material card of one article: every stock movement at the sales point in the date range, in date
''' order, with the quantity in and out and the balance after it, and the value in at purchase price,
''' the value out at the purchase price the sale carried and the value balance. Opened from
''' Mat_Materijalna_Kartica and from a row of Mat_Zal_Browse; Print lays the same card out in
''' Mat_Materijalna_Kartica_Print_FRM.
''' </summary>
Partial Public Class Mat_Materijalna_Kartica_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>Article code (Art_NrIntern).</summary>
    Public Property Par_Art As String
    ''' <summary>Sales point; empty for all of them.</summary>
    Public Property Par_ProdMesto As String
    Public Property Par_DataPrej As Date
    Public Property Par_DataDeri As Date
    ''' <summary>Document type prefixes of the movements in and out; empty for all types.</summary>
    Public Property Par_TipDokIN As String
    Public Property Par_TipDokOUT As String

    ''' <summary>
    ''' The card's query, with the field names of Mat_Materijalna_Kartica_Print_FRM. Goods in are the
    ''' lines of mat_stavki_in, goods out the lines of mat_stavki_out and of the till
    ''' (mat_stavki_out_kasa, valued at the article's purchase price); services are left out, as in
    ''' Mat_Zal_Browse. The balances are running sums in date and time order. A storno or a return to the supplier
    ''' stores its lines in mat_stavki_in with quantity and prices negated: its value in is the quantity times the
    ''' price's size.
    ''' </summary>
    Public Const Kartica_SQL As String =
        " SELECT ROW_NUMBER() OVER (ORDER BY k.Art_Kart_Datum, k.Red, k.Art_Kart_Vreme, k.Art_Kart_BrDok) AS Art_Kart_Rbr, k.Art_Kart_Datum, k.Art_Kart_TipDok, k.Art_Kart_BrDok, k.Art_Kart_BrFakt, " &
        " k.Art_Kart_Vlez, k.Art_Kart_Izlez, SUM(k.Art_Kart_Vlez - k.Art_Kart_Izlez) OVER (ORDER BY k.Art_Kart_Datum, k.Red, k.Art_Kart_Vreme, k.Art_Kart_BrDok ROWS UNBOUNDED PRECEDING) AS Art_Kart_Sostojba, " &
        " k.Art_Kart_Cena, k.Art_Kart_NabProdCena, k.Art_Kart_FinVlez, k.Art_Kart_FinIzlez, " &
        " SUM(k.Art_Kart_FinVlez - k.Art_Kart_FinIzlez) OVER (ORDER BY k.Art_Kart_Datum, k.Red, k.Art_Kart_Vreme, k.Art_Kart_BrDok ROWS UNBOUNDED PRECEDING) AS Art_Kart_FinSaldo, " &
        " (SELECT art.Art_Njesia FROM art WHERE art.Art_NrIntern = @sifra LIMIT 1) AS Art_EdMera " &
        " FROM ( " &
        "  SELECT 1 AS Red, DATE(Mat_ST_IN_Datum) AS Art_Kart_Datum, Mat_ST_IN_TipDok AS Art_Kart_TipDok, Mat_ST_IN_BrDok AS Art_Kart_BrDok, Mat_ST_IN_BrFaktura AS Art_Kart_BrFakt, " &
        "   Mat_ST_IN_Kol AS Art_Kart_Vlez, 0 AS Art_Kart_Izlez, Mat_ST_IN_KEdinCenBezDDV AS Art_Kart_Cena, Mat_ST_IN_PCenaBezDDV AS Art_Kart_NabProdCena, " &
        "   Mat_ST_IN_Kol * ABS(Mat_ST_IN_KEdinCenBezDDV) AS Art_Kart_FinVlez, 0 AS Art_Kart_FinIzlez, Mat_ST_IN_Datum AS Art_Kart_Vreme " &
        "  FROM mat_stavki_in WHERE Mat_ST_IN_Sifra = @sifra AND Mat_ST_IN_Pr1 LIKE CONCAT(@prodmesto, '%') AND Mat_St_In_Usluga = 0 " &
        "   AND Mat_ST_IN_TipDok LIKE CONCAT(@tipdokIn, '%') AND DATE(Mat_ST_IN_Datum) BETWEEN @od AND @do " &
        "  UNION ALL " &
        "  SELECT 2, DATE(Mat_Stavki_Out_Datum), Mat_Stavki_Out_TipDok, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, " &
        "   0, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_Nab_Cena_BezDDV, 0, Mat_Stavki_Out_Kolicina * Mat_Stavki_Out_Nab_Cena_BezDDV, Mat_Stavki_Out_Datum " &
        "  FROM mat_stavki_out WHERE Mat_Stavki_Out_Sifra = @sifra AND Mat_Stavki_Out_ProdMesto LIKE CONCAT(@prodmesto, '%') AND Mat_Stavki_Out_Usluga = 0 " &
        "   AND Mat_Stavki_Out_TipDok LIKE CONCAT(@tipdokOut, '%') AND DATE(Mat_Stavki_Out_Datum) BETWEEN @od AND @do " &
        "  UNION ALL " &
        "  SELECT 3, DATE(Mat_Stavki_Out_Kasa_Datum), Mat_Stavki_Out_Kasa_TipDok, Mat_Stavki_Out_Kasa_BrDok, '', " &
        "   0, Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_ProCenaBezDDV, (SELECT art.Art_Cmimi_Furnizues FROM art WHERE art.Art_NrIntern = @sifra LIMIT 1), 0, " &
        "   Mat_Stavki_Out_Kasa_Kolicina * (SELECT art.Art_Cmimi_Furnizues FROM art WHERE art.Art_NrIntern = @sifra LIMIT 1), Mat_Stavki_Out_Kasa_Datum " &
        "  FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_Sifra = @sifra AND Mat_Stavki_Out_Kasa_ProdMesto LIKE CONCAT(@prodmesto, '%') AND Mat_Stavki_Out_Kasa_Usluga = 0 " &
        "   AND Mat_Stavki_Out_Kasa_TipDok LIKE CONCAT(@tipdokOut, '%') AND DATE(Mat_Stavki_Out_Kasa_Datum) BETWEEN @od AND @do " &
        " ) AS k ORDER BY Art_Kart_Rbr "

    Private Sub Mat_Materijalna_Kartica_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_OD.Value = Par_DataPrej
        cmb_Do.Value = Par_DataDeri
        Me.Text = Me.Text & " - " & Par_Art & " " & NotNull(Nama_Emrin_Art(Par_Art), "")
        refreshGrid()
    End Sub

    ''' <summary>
    ''' The article's name, or Nothing when no article has this code.
    ''' </summary>
    Function Nama_Emrin_Art(ByVal Sifra As String) As Object
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                Dim CMD As New MySqlCommand("SELECT CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')) FROM art WHERE art.Art_NrIntern = @sifra LIMIT 1", Cn)
                CMD.Parameters.AddWithValue("@sifra", If(Sifra, ""))
                Cn.Open()
                Return CMD.ExecuteScalar()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fills the grid from Kartica_SQL for the dates on the form and puts the totals in and out and
    ''' the closing balance under it.
    ''' </summary>
    Public Sub refreshGrid()
        DG.Rows.Clear()
        Dim VkVlez As Double = 0
        Dim VkIzlez As Double = 0
        Try
            Dim Cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD As New MySqlCommand(Kartica_SQL, Cn)
            CMD.Parameters.AddWithValue("@sifra", If(Par_Art, ""))
            CMD.Parameters.AddWithValue("@prodmesto", If(Par_ProdMesto, ""))
            CMD.Parameters.AddWithValue("@tipdokIn", If(Par_TipDokIN, ""))
            CMD.Parameters.AddWithValue("@tipdokOut", If(Par_TipDokOUT, ""))
            CMD.Parameters.AddWithValue("@od", CDate(cmb_OD.Value).Date)
            CMD.Parameters.AddWithValue("@do", CDate(cmb_Do.Value).Date)
            Dim ds As New DataSet
            Dim da As New MySqlDataAdapter(CMD)
            Cn.Open()
            da.Fill(ds, "TABELA")
            Cn.Close()
            For Each red As DataRow In ds.Tables(0).Rows
                ' Columns 0-4 are the row's number, date, type, number and invoice; 5-12 the
                ' quantities, prices and values; 13 the unit.
                DG.Rows.Add(red(0), red(1), red(2), red(3), red(4), red(5), red(6), red(7), red(8), red(9), red(10), red(11), red(12), red(13))
                VkVlez += CDbl(NotNull(red(5), 0))
                VkIzlez += CDbl(NotNull(red(6), 0))
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        txt_VkVlez.Value = VkVlez
        txt_VkIzlez.Value = VkIzlez
        txt_Zal.Value = VkVlez - VkIzlez
    End Sub

    ''' <summary>
    ''' Prints the card: Mat_Materijalna_Kartica_Print_FRM, or its variant without the value columns
    ''' when the firm keeps no financial orders (Prg_Fin_Nalozi 0).
    ''' </summary>
    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Dim Kartica As Telerik.Reporting.Report
        Dim RptSQL As SqlDataSource
        If My.Settings.Prg_Fin_Nalozi = 0 Then
            Dim K As New Mat_Materijalna_Kartica_Print_FRM_NOFinance
            K.txt_FEmriFirme.Value = My.Settings.Firma_Emri
            K.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " - " & My.Settings.Firma_Mesto
            K.txt_FZiro1.Value = My.Settings.Firma_Ziro1
            K.txt_FDeponent1.Value = My.Settings.Firma_Depo1
            K.txt_FEDB.Value = My.Settings.Firma_EDB
            K.txt_OdDatum.Value = Format(CDate(cmb_OD.Value), "dd.MM.yyyy")
            K.txt_DoDatum.Value = Format(CDate(cmb_Do.Value), "dd.MM.yyyy")
            K.txt_ArtSifra.Value = Par_Art
            K.txt_ArtEmri.Value = NotNull(Nama_Emrin_Art(Par_Art), "")
            K.txt_ProdMesto.Value = Par_ProdMesto
            K.txt_ProdMestoIme.Value = ""
            K.txt_VkVlez.Value = Format(txt_VkVlez.Value, "N2")
            K.txt_vkizlez.Value = Format(txt_VkIzlez.Value, "N2")
            K.Txt_Zal.Value = Format(txt_Zal.Value, "N2")
            Kartica = K
            RptSQL = K.RptSQL
        Else
            Dim K As New Mat_Materijalna_Kartica_Print_FRM
            K.txt_FEmriFirme.Value = My.Settings.Firma_Emri
            K.txt_FAdresa.Value = My.Settings.Firma_Adresa & "  " & My.Settings.Firma_AdresaBr & " - " & My.Settings.Firma_Mesto
            K.txt_FZiro1.Value = My.Settings.Firma_Ziro1
            K.txt_FDeponent1.Value = My.Settings.Firma_Depo1
            K.txt_FEDB.Value = My.Settings.Firma_EDB
            K.txt_OdDatum.Value = Format(CDate(cmb_OD.Value), "dd.MM.yyyy")
            K.txt_DoDatum.Value = Format(CDate(cmb_Do.Value), "dd.MM.yyyy")
            K.txt_ArtSifra.Value = Par_Art
            K.txt_ArtEmri.Value = NotNull(Nama_Emrin_Art(Par_Art), "")
            K.txt_ProdMesto.Value = Par_ProdMesto
            K.txt_ProdMestoIme.Value = ""
            K.txt_VkVlez.Value = Format(txt_VkVlez.Value, "N2")
            K.txt_vkizlez.Value = Format(txt_VkIzlez.Value, "N2")
            K.Txt_Zal.Value = Format(txt_Zal.Value, "N2")
            Kartica = K
            RptSQL = K.RptSQL
        End If

        RptSQL.ProviderName = "MySql.Data.MySqlClient"
        RptSQL.ConnectionString = My.Settings.DBConnStr
        RptSQL.SelectCommandType = SqlDataSourceCommandType.Text
        RptSQL.SelectCommand = Kartica_SQL
        RptSQL.Parameters.Add("@sifra", DbType.String, If(Par_Art, ""))
        RptSQL.Parameters.Add("@prodmesto", DbType.String, If(Par_ProdMesto, ""))
        RptSQL.Parameters.Add("@tipdokIn", DbType.String, If(Par_TipDokIN, ""))
        RptSQL.Parameters.Add("@tipdokOut", DbType.String, If(Par_TipDokOUT, ""))
        RptSQL.Parameters.Add("@od", DbType.Date, CDate(cmb_OD.Value).Date)
        RptSQL.Parameters.Add("@do", DbType.Date, CDate(cmb_Do.Value).Date)

        Dim PrintFormular As New MatEX_Prodazba_Print
        Dim report = New Telerik.Reporting.InstanceReportSource()
        report.ReportDocument = Kartica
        PrintFormular.ReportViewer1.BringToFront()
        PrintFormular.ReportViewer1.Visible = True
        PrintFormular.ReportViewer1.ReportSource = report
        PrintFormular.ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        PrintFormular.ReportViewer1.RefreshReport()
        PrintFormular.ShowDialog()
    End Sub

    Private Sub btn_Osvezi_Click(sender As Object, e As EventArgs) Handles btn_Osvezi.Click
        refreshGrid()
    End Sub

    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
