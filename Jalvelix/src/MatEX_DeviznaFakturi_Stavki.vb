' Builds the item grid of a foreign-currency invoice form and fills its header from properties the
' caller sets before the form loads. On load, Par_llojForme picks the path: start empty, reload an
' existing document, or copy lines from one or more source documents whose identifiers are in
' Par_ispfakt. Both import routines read database rows by position into grid columns 0 to 17 and
' derive the currency columns by dividing by the rate in txt_Kurs. Lexo_Fillim_Insert has to run
' before any import, because the imports read the rate, warehouse account and date from the
' controls it fills.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.WinControls.UI
Partial Public Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Inputs set by the caller before the form is shown; Lexo_Fillim_Insert copies them into the
    ''' header controls.
    ''' </summary>
    Public Property Par_Opis As String
    Public Property Par_Valuta As String
    Public Property Par_llojForme As String
    Public Property Par_TipDok As String
    Public Property Par_OldFID As String
    Public Property Par_BrDok As Integer
    Public Property Par_FakturaBr As String
    Public Property Par_Kurs As Double
    Public Property Par_ProdaznoMesto As String
    Public Property Par_Kupuvac As String
    Public Property Par_DatumOD As Date
    ''' <summary>
    ''' Source document identifiers for the faktura-plt and faktura-profak modes; each element is
    ''' loaded in turn, so the array must be assigned before those modes run.
    ''' </summary>
    Public Par_ispfakt() As String


    ''' <summary>
    ''' Identifier produced by Krijo_FID each time the form loads, whatever the mode.
    ''' </summary>
    Dim newFID As String
    ''' <summary>
    ''' Exchange rate captured right after the header is filled, so it holds Par_Kurs as placed in
    ''' txt_Kurs.
    ''' </summary>
    Dim M_Kursi As Double
    ''' <summary>
    ''' In Update mode this is read into txt_VkupKolicina right after mat_Shumat_Gjithsej runs.
    ''' </summary>
    Private _VkupnoKolicina As Double

    ''' <summary>
    ''' Appends the lines of one source document to DG, with prices also converted into the invoice
    ''' currency.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejPROFaktura(ByVal fidja As String)
        ' Result columns are read by position, so their order must match the grid: 0 line number,
        ' 1 item code, 2 name with model, 3 unit, 4 quantity, 5 and 8 price, 6 and 7 zero
        ' discounts, 10 price times quantity, 12 VAT rate, 13 item id, 14 planned supplier price
        ' and 17 description; the zeros and empty strings are placeholders.
        Dim mysql As String = "SELECT Mat_Isprat_Out_Rbr, " & _
                              " Mat_Isprat_Out_Sifra, " & _
                              " CONCAT(art.Art_Emri,' ',IFNULL(art.Art_Model, '')), " & _
                              " Art_Njesia, " & _
                              " Mat_Isprat_Out_Kolicina, " & _
                              " Mat_Isprat_Out_ProdCenaSoDDV AS pr, " & _
                              " 0 AS rabatposto, " & _
                              " 0 AS rabden, " & _
                              " Mat_Isprat_Out_ProdCenaSoDDV AS prcen, " & _
                              " 0, " & _
                              " (Mat_Isprat_Out_ProdCenaSoDDV * Mat_Isprat_Out_Kolicina), " & _
                              " 0, " & _
                              " Mat_Isprat_Out_DDVStapka, " & _
                              " Art_ID, " & _
                              " Art_Cmimi_Plan_Furn, " & _
                              " 0, " & _
                              " '', " & _
                              " " & vbTab & "Mat_Isprat_Out_Opis_Art_Opis, " & _
                              "mat_stavki_isprat_out.Mat_Isprat_Out_FID " & _
                              " FROM mat_stavki_isprat_out, " & _
                              " art " & _
                              " WHERE Mat_Isprat_Out_Sifra = art.Art_NrIntern AND Mat_Isprat_Out_FID = @fidja ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC;"
        Try
            Using MyConnection As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim DtSet As System.Data.DataTable = New System.Data.DataTable
            Dim MySqlCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim MyDA As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dr As Integer
            MyConnection.Open()
            DtSet.Clear()
            MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
            MyDA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, MyConnection)
            MyDA.SelectCommand.Parameters.AddWithValue("@fidja", fidja)
            MyDA.Fill(DtSet)
            MyConnection.Close()
            ' With no matching rows the grid is left unchanged.
            If DtSet.Rows.Count > 0 Then
                For dr = 0 To DtSet.Rows.Count - 1
                    ' Rows go in from index 0, so when several documents are loaded one after
                    ' another, each later document's lines end up above the earlier ones.
                    DG.Rows.Insert(dr, New Object() {})
                    DG.Item(0, dr).Value = DtSet.Rows.Item(dr).Item(0)
                    DG.Item(1, dr).Value = DtSet.Rows.Item(dr).Item(1)
                    DG.Item(2, dr).Value = DtSet.Rows.Item(dr).Item(2)
                    DG.Item(3, dr).Value = DtSet.Rows.Item(dr).Item(3)
                    DG.Item(4, dr).Value = DtSet.Rows.Item(dr).Item(4)
                    DG.Item(5, dr).Value = DtSet.Rows.Item(dr).Item(5)
                    DG.Item(6, dr).Value = DtSet.Rows.Item(dr).Item(6)
                    DG.Item(7, dr).Value = DtSet.Rows.Item(dr).Item(7)
                    DG.Item(8, dr).Value = DtSet.Rows.Item(dr).Item(8)
                    ' Unit price in the currency is the price divided by the rate, rounded to 4
                    ' decimals; for example 123 / 61.5 gives 2.
                    DG.Item(9, dr).Value = Funkcionet_Perbashketa.NUmDec2(DtSet.Rows.Item(dr).Item(8) / txt_Kurs.Value, 4)
                    DG.Item(10, dr).Value = Funkcionet_Perbashketa.NUmDec2(DtSet.Rows.Item(dr).Item(10), 4)
                    ' Currency line total is that unit price times the quantity; with 2 and a
                    ' quantity of 3 this gives 6, while column 10 keeps 123 * 3 = 369.
                    DG.Item(11, dr).Value = Funkcionet_Perbashketa.NUmDec2((DtSet.Rows.Item(dr).Item(8) / txt_Kurs.Value) * DtSet.Rows.Item(dr).Item(4), 4)
                    DG.Item(12, dr).Value = DtSet.Rows.Item(dr).Item(12)
                    DG.Item(13, dr).Value = DtSet.Rows.Item(dr).Item(13)
                    DG.Item(14, dr).Value = DtSet.Rows.Item(dr).Item(14)
                    ' Stock for this item code in the warehouse account from txt_PR1_konto, as of
                    ' the date in cmb_DataOD.
                    DG.Item(15, dr).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DtSet.Rows.Item(dr).Item(1), cmb_DataOD.Value)
                    ' Result of Char_Convert_Kir_To_Lat on the name just placed in column 2, with
                    ' an empty string as the NotNull fallback.
                    DG.Item(16, dr).Value = Funkcionet_Perbashketa.NotNull(Of String)(Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(DG.Item(2, dr).Value), "")
                    DG.Item(17, dr).Value = Funkcionet_Perbashketa.NotNull(Of Object)(DtSet.Rows.Item(dr).Item(17), "")
                Next
            Else
            End If
            End Using
        Catch ex As Exception
            ' The error is shown and any rows inserted before the failure stay in the grid.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Same grid mapping as Update_Mbushe_DG_PrejPROFaktura, but the source is the mat_stavki_in
    ''' lines of one document.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejPLT(ByVal fidja As String)
        ' Positions match the other import query; this one has no per-line description, so column
        ' 17 comes back empty.
        Dim mysql As String = "SELECT Mat_ST_IN_Rbr, " & _
                              "Mat_ST_IN_Sifra, " & _
                              "CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
                              "Art_Njesia, " & _
                              " Mat_ST_IN_Kol, " & _
                              "Mat_ST_IN_PCenaBezDDV, " & _
                              "0 AS rabposto," & _
                              "0 AS rabden, " & _
                              "Mat_ST_IN_PCenaBezDDV, " & _
                              "0 , " & _
                              "(Mat_ST_IN_PCenaBezDDV * Mat_ST_IN_Kol) , " & _
                              "0, " & _
                              "Mat_ST_IN_DDVStapka, " & _
                              " art.Art_ID, " & _
                              "Art_Cmimi_Plan_Furn, " & _
                              "0, " & _
                              "'', " & _
                              "'' as artopis " & _
                              " FROM mat_stavki_in , " & _
                              "art " & _
                              "WHERE mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern AND mat_stavki_in.Mat_ST_IN_FID = @fidja ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC;"

        Try
            Using MyConnection As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim DtSet As System.Data.DataTable = New System.Data.DataTable
            Dim MySqlCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim MyDA As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dr As Integer
            MyConnection.Open()
            DtSet.Clear()
            MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
            MyDA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, MyConnection)
            MyDA.SelectCommand.Parameters.AddWithValue("@fidja", fidja)
            MyDA.Fill(DtSet)
            MyConnection.Close()
            If DtSet.Rows.Count > 0 Then
                For dr = 0 To DtSet.Rows.Count - 1
                    ' Inserted from index 0 on, so later documents' rows land above earlier ones.
                    DG.Rows.Insert(dr, New Object() {})
                    DG.Item(0, dr).Value = DtSet.Rows.Item(dr).Item(0)
                    DG.Item(1, dr).Value = DtSet.Rows.Item(dr).Item(1)
                    DG.Item(2, dr).Value = DtSet.Rows.Item(dr).Item(2)
                    DG.Item(3, dr).Value = DtSet.Rows.Item(dr).Item(3)
                    DG.Item(4, dr).Value = DtSet.Rows.Item(dr).Item(4)
                    DG.Item(5, dr).Value = DtSet.Rows.Item(dr).Item(5)
                    DG.Item(6, dr).Value = DtSet.Rows.Item(dr).Item(6)
                    DG.Item(7, dr).Value = DtSet.Rows.Item(dr).Item(7)
                    DG.Item(8, dr).Value = DtSet.Rows.Item(dr).Item(8)
                    ' Currency price is again the price divided by txt_Kurs, rounded to 4
                    ' decimals.
                    DG.Item(9, dr).Value = Funkcionet_Perbashketa.NUmDec2(DtSet.Rows.Item(dr).Item(8) / txt_Kurs.Value, 4)
                    DG.Item(10, dr).Value = Funkcionet_Perbashketa.NUmDec2(DtSet.Rows.Item(dr).Item(10), 4)
                    DG.Item(11, dr).Value = Funkcionet_Perbashketa.NUmDec2((DtSet.Rows.Item(dr).Item(8) / txt_Kurs.Value) * DtSet.Rows.Item(dr).Item(4), 4)
                    DG.Item(12, dr).Value = DtSet.Rows.Item(dr).Item(12)
                    DG.Item(13, dr).Value = DtSet.Rows.Item(dr).Item(13)
                    DG.Item(14, dr).Value = DtSet.Rows.Item(dr).Item(14)
                    DG.Item(15, dr).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DtSet.Rows.Item(dr).Item(1), cmb_DataOD.Value)
                    DG.Item(16, dr).Value = Funkcionet_Perbashketa.NotNull(Of String)(Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(DG.Item(2, dr).Value), "")
                    ' Column 17 is set to an empty string for every line loaded here.
                    DG.Item(17, dr).Value = ""
                Next
            Else
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The Select Case compares text under Option Compare Text, so mode strings match regardless of
    ''' letter case.
    ''' </summary>
    Private Sub MatEX_DeviznaFakturi_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        newFID = Krijo_FID()

        ' Applies the font size from the settings to the whole form.
        Dim myFont = New Font(Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        Font = myFont

        Select Case Par_llojForme
            Case "Insert"
                Lexo_Fillim_Insert()
                M_Kursi = txt_Kurs.Value
            Case "Update"
                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID, Par_BrDok)
                M_Kursi = txt_Kurs.Value
                ' Called after the grid is filled so the totals cover the loaded lines.
                mat_Shumat_Gjithsej()
                txt_VkupKolicina.Value = _VkupnoKolicina

            Case "faktura-plt"
                Lexo_Fillim_Insert()
                M_Kursi = txt_Kurs.Value
                DG.Rows.Clear()
                ' UBound of an array with one element is 0, so the loop runs once per identifier
                ' in Par_ispfakt.
                For i As Integer = 0 To UBound(Par_ispfakt)
                    Update_Mbushe_DG_PrejPLT(Par_ispfakt(i))
                Next
                ' Once the lines are copied, the mode becomes Insert, the same value the plain
                ' new-document path uses.
                Par_llojForme = "Insert"
                mat_Shumat_Gjithsej()
            Case "faktura-profak"
                Lexo_Fillim_Insert()
                M_Kursi = txt_Kurs.Value
                DG.Rows.Clear()
                For i As Integer = 0 To UBound(Par_ispfakt)
                    Update_Mbushe_DG_PrejPROFaktura(Par_ispfakt(i))
                Next
                Par_llojForme = "Insert"
                mat_Shumat_Gjithsej()


        End Select
        ' These two calls run after every path, including a mode string that matches no Case.
        Funkcionet_Perbashketa.MeriteDhenat_Kupuvac(Par_Kupuvac)
        Funkcionet_Perbashketa._Krijo_Zaliha_Art(txt_PR1_konto.Text, CDate(cmb_DataOD.Value))

    End Sub

    ''' <summary>
    ''' Copies the caller's properties into the header controls and sets up the description column;
    ''' the import routines depend on the rate, account and date placed here.
    ''' </summary>
    Public Sub Lexo_Fillim_Insert()

        'Tabela 1
        txt_Br_Dok.Value = Par_BrDok
        txt_Faktura_BR.Text = Par_FakturaBr
        txt_Opis.Text = Par_Opis
        txt_Kurs.Value = Par_Kurs
        txt_valuta.Text = Par_Valuta
        lbl_Valuta.Text = Par_Valuta
        txt_Kup_Konto.Text = Par_Kupuvac
        ' Customer name and address are looked up from the account, not passed in.
        Mbush_Emrin_Adresen_Klient(Par_Kupuvac)

        txt_PR1_konto.Text = Par_ProdaznoMesto
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)

        cmb_DataOD.Value = Par_DatumOD

        ' When Prg_Opr_Art_Opis is 1, grid column 17 is shown and moved to display position 3,
        ' next to the item columns; otherwise it is hidden.
        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            DG.Columns(17).DisplayIndex = 3
            DG.Columns(17).Visible = True
        Else
            DG.Columns(17).Visible = False
        End If
        DG.Focus()
        DG.Select()
        ' Needs the grid to already have a row at index 0, or this line throws.
        DG.Item(0, 0).Selected = True
    End Sub

    ''' <summary>
    ''' Returns the name of the unit registered under the given account, or an empty string.
    ''' </summary>
    Public Function Nama_Emrin_Konto(konto As String) As String
        Dim mysql As String = "SELECT NjesiaPune_Emri FROM njesia_pune WHERE NjesiaPune_Konto = @konto;"
        Dim DtSet As System.Data.DataTable
        DtSet = New System.Data.DataTable
        Try
            Using MyConnection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()
            Dim MySqlCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim MyDA As MySql.Data.MySqlClient.MySqlDataAdapter
            DtSet.Clear()
            MyDA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, MyConnection)
            MyDA.SelectCommand.Parameters.AddWithValue("@konto", konto)
            MyDA.Fill(DtSet)
            MyConnection.Close()
            ' A name is returned only when exactly one row matches; no match or several matches
            ' both give an empty string.
            If DtSet.Rows.Count = 1 Then
                Return DtSet.Rows(0).Item(0)
            Else
                Return ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On a database error the message is shown and the caller still gets an empty string.
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Fills the customer name, street and place fields from the client table for the given
    ''' account.
    ''' </summary>
    Public Sub Mbush_Emrin_Adresen_Klient(ByVal konto As String)
        Dim mysql As String
        ' The Prg_Fin_Subanalitika setting decides whether the account is matched against
        ' Klient_Konto (value 0) or Klient_Konto_Sub (any other value).
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            mysql = " SELECT klient.Klient_Emri, " & _
                   "klient.Klient_Rruga, " & _
                   " klient.Klient_Vendi " & _
                   " FROM klient Where klient.Klient_Konto = @konto;"
        Else
            mysql = " SELECT klient.Klient_Emri, klient.Klient_Rruga,  klient.Klient_Vendi FROM klient WHERE klient.Klient_Konto_Sub =  @konto;"
        End If

        Dim DtSet As System.Data.DataTable
        DtSet = New System.Data.DataTable
        Try
            Using MyConnection As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()
            Dim MySqlCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim MyDA As MySql.Data.MySqlClient.MySqlDataAdapter
            DtSet.Clear()
            MyDA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, MyConnection)
            MyDA.SelectCommand.Parameters.AddWithValue("@konto", konto)
            MyDA.Fill(DtSet)
            MyConnection.Close()
            ' Fields are filled only on exactly one match; otherwise they are cleared so no
            ' earlier customer's data remains.
            If DtSet.Rows.Count = 1 Then
                txt_Kup_Emri.Text = DtSet.Rows(0).Item(0)
                txt_Adresa.Text = DtSet.Rows(0).Item(1)
                txt_Vendi.Text = DtSet.Rows(0).Item(2)

            Else
                txt_Kup_Emri.Text = ""
                txt_Adresa.Text = ""
                txt_Vendi.Text = ""
            End If
            End Using
        Catch ex As Exception
            ' After an error the three fields keep whatever they held before.
            MsgBox(ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Each time a row is entered, column 0 is renumbered 1, 2, 3 and so on down the grid,
    ''' replacing the line numbers loaded from the database and closing gaps left by deleted or
    ''' reordered rows.
    ''' </summary>
    Private Sub DG_RowEnter(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DG.RowEnter
        Dim i As Integer
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub

End Class
