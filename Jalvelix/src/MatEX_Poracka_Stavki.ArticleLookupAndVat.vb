' Fills order lines from the article tables and keeps each line's price, discount and VAT cells
' consistent with one another. ArtID_Kerko looks up an article by one of two codes and writes its
' data into the current row. Art_Emri_Nuk_Egziston resolves a typed name prefix to a code, opening
' a browse dialog unless exactly one article matches. The four Matematika_DDVMK_ methods rebuild a
' row from the column their suffix names, all sharing the M_ fields as scratch state, and
' mat_Shumat_Gjithsej sums every row into the totals fields. Option Compare Text makes the string
' comparisons below case-insensitive, so "s" matches "S" and "MK" matches "mk".
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinEditors
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO


Partial Public Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form

#Region "Deklaracija te Variabli"
    '-----Pravi Promenlivi
    Dim M_kolicina As Double
    ''' <summary>
    ''' Scratch values shared by the four Matematika_DDVMK_ methods. Each call that takes the
    ''' numeric branch sets every one of them before reading it, so no value carries over from one
    ''' row to the next.
    ''' </summary>
    Dim M_cena_bezDDV As Double
    Dim M_cena_soDDV As Double
    Dim M_RabatPosto As Double
    Dim M_Rabat_den As Double
    Dim M_ProdCena_bezDDV As Double
    Dim M_ProdCena_soDDV As Double
    Dim M_Iznos_bezDDV As Double
    Dim M_Iznos_soDDV As Double
    ''' <summary>
    ''' VAT rate as a percent read from column 15; the methods turn it into the factor (rate / 100)
    ''' + 1, so a rate of 18 gives 1.18 and a rate of 0 gives 1.
    ''' </summary>
    Dim M_DDVStapka As Double

#End Region

#Region "Sifra Artikal Kerko"
    ''' <summary>
    ''' _SB = "S" matches the code against Art_NrIntern, and any other value matches it against
    ''' Art_ID. TipDok picks which price columns the query returns, and the first three characters
    ''' of PrMesto pick which of those prices go into the row. A current row must exist, and PrMesto
    ''' must be at least three characters long or Substring throws.
    ''' </summary>
    Private Sub ArtID_Kerko(artikulli_id As String, _SB As String, PrMesto As String, TipDok As String)
        Dim npSettings As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        Dim sSQL As String

        npSettings.ConnectionString = My.Settings.DBConnStr ''sets the connection string

        ' Whichever query runs, it returns ten columns in the same order (indices 0 to 9), so the
        ' row-filling code further down can read the same item indices in every case.
        If TipDok = "000222" Then
            If _SB = "S" Then ' Ako Kerkojme po Sifra Sigurnosna      
                sSQL = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV,  art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia" _
                  & " FROM art, llojtatimesh" _
                  & " WHERE art.Art_NrIntern = @artikulli_id " _
                   & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
            Else ' Ako Kerkojme po Sifra Artikal
                sSQL = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV,  art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia" _
                  & " FROM art, llojtatimesh" _
                  & " WHERE art.Art_ID = @artikulli_id " _
                   & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID  "

            End If

     
        Else
            If _SB = "S" Then ' Ako Kerkojme po Sifra Sigurnosna      
                ' The supplier prices are selected twice, so that items 4/5 and items 6/7 both
                ' hold them; with this query every PMesto branch writes the same two prices.
                sSQL = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia" _
                  & " FROM art, llojtatimesh" _
                  & " WHERE art.Art_NrIntern = @artikulli_id " _
                   & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
            Else ' Ako Kerkojme po Sifra Artikal
                sSQL = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia" _
                  & " FROM art, llojtatimesh" _
                  & " WHERE art.Art_ID = @artikulli_id " _
                   & " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID  "

            End If

        End If


        npSettings.Open()
        da = New MySqlDataAdapter(sSQL, npSettings)
        ' The code is bound as a parameter instead of being joined into the SQL text. If more than
        ' one article matches, only the first returned row is used below.
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        da.Fill(dt)
        npSettings.Close()
        Dim PMesto As String
        PMesto = PrMesto.Substring(0, 3)

        'Kontrola ako ne Egziston ArtiKal
        If dt.Rows.Count = 0 Then
            Dim Msg1 As String = ""
            Dim Msg2 As String = ""

            ' The language code from _gjuha picks the message text. Any code other than the three
            ' handled here falls back to the same text as "mk".
            If _gjuha() = "mk" Then
                Msg1 = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                Msg2 = "ВНИМАНИЕ !!!!"
            ElseIf _gjuha() = "sq" Then
                Msg1 = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                Msg2 = " KUJDES !!! "
            ElseIf _gjuha() = "tr" Then
                Msg1 = "Şifresi girilmiş ürün mevcut değil  – lütfen kontrol edin"
                Msg2 = " DİKKAT !!! "
            Else
                Msg1 = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                Msg2 = "ВНИМАНИЕ !!!!"
            End If

            MsgBox(Msg1, MsgBoxStyle.Critical, Msg2)
  
            ' The unmatched row is removed and focus moves to column 1 of the new row, so the user
            ' can type the code again. Exit Sub makes sure no cell of a half-filled row is
            ' written.
            DG.Rows.Remove(DG.CurrentRow)  ' 		Izbrishi    
            DG.CurrentCell = DG(1, DG.NewRowIndex)
            Exit Sub

        End If

        Dim CurentRo As Integer
        CurentRo = DG.CurrentRow.Index

        ' The three branches differ only in their price source: "660" writes items 6 and 7 into
        ' columns 7 and 8, while "663" and every other value write items 4 and 5. All the other
        ' cells are filled the same way.
        If PMesto = "663" Then
            DG(1, CurentRo).Value = dt.Rows(0).Item(1)
            DG(2, CurentRo).Value = dt.Rows(0).Item(2)
            DG(3, CurentRo).Value = dt.Rows(0).Item(3)

            DG(4, CurentRo).Value = ""
            DG(5, CurentRo).Value = 0

            ' The quantity starts at 1. Columns 10 to 14 start at 0 and keep that value until one
            ' of the Matematika_DDVMK_ methods recomputes the row.
            DG(6, CurentRo).Value = 1
            DG(7, CurentRo).Value = dt.Rows(0).Item(4) 'MPCena
            DG(8, CurentRo).Value = dt.Rows(0).Item(5) 'MPCena

            DG(9, CurentRo).Value = txt_Kupuvac_Rabat.Value
            DG(10, CurentRo).Value = 0
            DG(11, CurentRo).Value = 0
            DG(12, CurentRo).Value = 0
            DG(13, CurentRo).Value = 0
            DG(14, CurentRo).Value = 0

            ' The VAT percent is copied only when Firma_EdbMK is 1. Otherwise column 15 is 0, so
            ' the Matematika_DDVMK_ methods use a factor of 1 and the prices with and without VAT
            ' come out equal.
            If My.Settings.Firma_EdbMK = 1 Then
                DG(15, CurentRo).Value = dt.Rows(0).Item(8)
            Else
                DG(15, CurentRo).Value = 0
            End If

            ' Stanje
            DG(17, CurentRo).Value = Mat_Zaliha_Momentalno_Sifra("", CStr(dt.Rows(0).Item(1)), cmb_Data.Value)

            ' Cena Pakovanje
            If dt.Rows(0).Item(9) = 0 Then
                ' When the package size is 0, column 16 is set to 0, which avoids dividing by it.
                DG(16, CurentRo).Value = 0
            Else
                ' Column 16 is the stock just placed in column 17 divided by the package size. For
                ' example, 25 in stock with a package size of 10 gives 2.5.
                DG(16, CurentRo).Value = NUmDec2(DG(17, CurentRo).Value / dt.Rows(0).Item(9), 2)
            End If

            ' Cena Paketo Sasia
            DG(18, CurentRo).Value = dt.Rows(0).Item(9)

            ' Artikal ID
            DG(19, CurentRo).Value = dt.Rows(0).Item(0)

        ElseIf PMesto = "660" Then
            DG(1, CurentRo).Value = dt.Rows(0).Item(1)
            DG(2, CurentRo).Value = dt.Rows(0).Item(2)
            DG(3, CurentRo).Value = dt.Rows(0).Item(3)

            DG(4, CurentRo).Value = ""
            DG(5, CurentRo).Value = 0

            DG(6, CurentRo).Value = 1
            DG(7, CurentRo).Value = dt.Rows(0).Item(6) 'MPCena
            DG(8, CurentRo).Value = dt.Rows(0).Item(7) 'MPCena

            DG(9, CurentRo).Value = txt_Kupuvac_Rabat.Value
            DG(10, CurentRo).Value = 0
            DG(11, CurentRo).Value = 0
            DG(12, CurentRo).Value = 0
            DG(13, CurentRo).Value = 0
            DG(14, CurentRo).Value = 0
            If My.Settings.Firma_EdbMK = 1 Then
                DG(15, CurentRo).Value = dt.Rows(0).Item(8)
            Else
                DG(15, CurentRo).Value = 0
            End If

            ' Stanje
            DG(17, CurentRo).Value = Mat_Zaliha_Momentalno_Sifra("", CStr(dt.Rows(0).Item(1)), cmb_Data.Value)

            ' Cena Pakovanje
            If dt.Rows(0).Item(9) = 0 Then
                DG(16, CurentRo).Value = 0
            Else
                DG(16, CurentRo).Value = NUmDec2(DG(17, CurentRo).Value / dt.Rows(0).Item(9), 2)
            End If

            ' Cena Paketo Sasia
            DG(18, CurentRo).Value = dt.Rows(0).Item(9)

            ' Artikal ID
            DG(19, CurentRo).Value = dt.Rows(0).Item(0)

        Else

            DG(1, CurentRo).Value = dt.Rows(0).Item(1)
            DG(2, CurentRo).Value = dt.Rows(0).Item(2)
            DG(3, CurentRo).Value = dt.Rows(0).Item(3)

            DG(4, CurentRo).Value = ""
            DG(5, CurentRo).Value = 0

            DG(6, CurentRo).Value = 1
            DG(7, CurentRo).Value = dt.Rows(0).Item(4) 'MPCena
            DG(8, CurentRo).Value = dt.Rows(0).Item(5) 'MPCena

            DG(9, CurentRo).Value = txt_Kupuvac_Rabat.Value
            DG(10, CurentRo).Value = 0
            DG(11, CurentRo).Value = 0
            DG(12, CurentRo).Value = 0
            DG(13, CurentRo).Value = 0
            DG(14, CurentRo).Value = 0

            If My.Settings.Firma_EdbMK = 1 Then
                DG(15, CurentRo).Value = dt.Rows(0).Item(8)
            Else
                DG(15, CurentRo).Value = 0
            End If

            ' Stanje
            DG(17, CurentRo).Value = Mat_Zaliha_Momentalno_Sifra("", CStr(dt.Rows(0).Item(1)), cmb_Data.Value)

            ' Cena Pakovanje
            If dt.Rows(0).Item(9) = 0 Then
                DG(16, CurentRo).Value = 0
            Else
                DG(16, CurentRo).Value = NUmDec2(DG(17, CurentRo).Value / dt.Rows(0).Item(9), 2)
            End If

            ' Cena Paketo Sasia
            DG(18, CurentRo).Value = dt.Rows(0).Item(9)

            ' Artikal ID
            DG(19, CurentRo).Value = dt.Rows(0).Item(0)

        End If


    End Sub
#End Region

#Region "Artikal Emri Nuk Egziston"
    ''' <summary>
    ''' Looks up articles whose name starts with the typed text. With exactly one match, its
    ''' Art_NrIntern goes into column 1 and into AABrowse. With zero or several matches, the browse
    ''' dialog opens with T_Art set, and column 1 then takes whatever AABrowse holds once the modal
    ''' dialog returns.
    ''' </summary>
    Public Sub Art_Emri_Nuk_Egziston(artikulli_emri As String)
        Dim npSettings As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable
        Dim sSQL As String

        npSettings.ConnectionString = My.Settings.DBConnStr ''sets the connection string

        sSQL = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri" _
                  & " FROM art" _
                  & " WHERE art.Art_Emri LIKE @artikulli_emri ;"

        npSettings.Open()

        dt.Clear()
        da = New MySqlDataAdapter(sSQL, npSettings)
        ' Appending "%" makes the pattern a starts-with match. Any % or _ the user types also acts
        ' as a LIKE wildcard.
        da.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        da.Fill(dt)
        npSettings.Close()

        If dt.Rows.Count = 0 Then
            Dim Fp As New Mat_VlezniFakturi_Art_Browse
            Fp.T_Art = artikulli_emri

            Fp.ShowDialog()

            ' In the zero-match case the row gets the same value from AABrowse as in the
            ' several-match case below.
            DG(1, DG.CurrentRow.Index).Value = AABrowse

            Exit Sub
        ElseIf dt.Rows.Count = 1 Then

            DG(1, DG.CurrentRow.Index).Value = dt.Rows(0).Item(1)
            AABrowse = dt.Rows(0).Item(1)
        Else
            Dim Fp As New Mat_VlezniFakturi_Art_Browse
            Fp.T_Art = artikulli_emri

            Fp.ShowDialog()

            DG(1, DG.CurrentRow.Index).Value = AABrowse

        End If

    End Sub
#End Region

#Region "Mat Shumat Gjithsej "
    ''' <summary>
    ''' Recomputes the order totals from every grid row. Each sum is rounded to 2 decimals after
    ''' each addition. Empty or non-numeric cells count as 0. Any other exception leaves all three
    ''' fields at their previous values.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej()
        Try
            Dim Kolk As Double = 0
            Dim VkRabat As Double = 0
            Dim IznosSoRabat As Double = 0
            Dim i As Integer

            '   Zmesti Gi Site Promenlivi
            If DG.Rows.Count > 0 Then
                For i = 0 To DG.Rows.Count - 1
                    ' Kolk adds quantity times the price without VAT, before discount, for each
                    ' row. For example, a row of 2 × 10.5 plus a row of 1 × 3 gives 24. Column 10
                    ' holds the discount amount and column 14 the discounted amount with VAT.
                    Kolk = NUmDec2(Kolk + NotNUmber(DG(6, i).Value, 0) * NotNUmber(DG(7, i).Value, 0), 2)
                    VkRabat = NUmDec2(VkRabat + NotNUmber(DG(10, i).Value, 0), 2)   'Vkupno Rabat
                    IznosSoRabat = NUmDec2(IznosSoRabat + NotNUmber(DG(14, i).Value, 0), 2)      'IznosSoRabat 

                Next i
            End If

            ' Vnesi Gi Vo Polinja
            VV_Vkupno.Value = rumb(Kolk)
            ' Only the first total is passed through rumb; the discount and discounted totals are
            ' stored exactly as they were summed.
            VV_Rabat.Value = VkRabat
            VV_Vkupno_SoRabat.Value = IznosSoRabat

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


#End Region

#Region "Matematika Rab % "
    ''' <summary>
    ''' Rebuilds a row when its quantity is numeric, starting from the price with VAT in column 8.
    ''' Example with quantity 2, price 118, VAT 18 and discount 10: net price 100, discount amount
    ''' 20, sale price 90 net and 106.2 with VAT, line amounts 180 and 212.4.
    ''' </summary>
    Public Sub Matematika_DDVMK_6(Row As Integer)
        Try
            If IsNumeric(DG(6, Row).Value) = True Then
                M_kolicina = DG(6, Row).Value
                M_cena_soDDV = DG(8, Row).Value
                M_RabatPosto = NotNUmber(DG(9, Row).Value, 0)
                M_DDVStapka = NotNUmber(DG(15, Row).Value, 0) '   .Tatim_Perqin

                M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                ' The discount percent is taken off the unit price directly, so a quantity of 0
                ' still gives a valid sale price.
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                DG(6, Row).Value = NUmDec2(M_kolicina, 3)
                DG(7, Row).Value = NUmDec2(M_cena_bezDDV, 3)
                DG(8, Row).Value = NUmDec2(M_cena_soDDV, 3)
                DG(9, Row).Value = NUmDec2(M_RabatPosto, 3)
                DG(10, Row).Value = NUmDec2(M_Rabat_den, 3)
                DG(11, Row).Value = NUmDec2(M_ProdCena_bezDDV, 3)
                DG(12, Row).Value = NUmDec2(M_ProdCena_soDDV, 3)
                DG(13, Row).Value = NUmDec2(M_Iznos_bezDDV, 3)
                DG(14, Row).Value = NUmDec2(M_Iznos_soDDV, 3)

                ' With the package option on and a package size above 0, column 5 gets the number
                ' of packages; for example, 24 / 12 gives 2. In every other case column 5 is 0.
                If My.Settings.Prg_Opt_Art_Paket = 1 Then

                    If NotNull(DG(18, Row).Value, 0) > 0 Then

                        DG(5, Row).Value = NUmDec2(M_kolicina / NotNull(DG(18, Row).Value, 0), 2)

                    Else
                        DG(5, Row).Value = 0

                    End If

                Else
                    DG(5, Row).Value = 0
                End If
            Else

                ' A quantity that isn't numeric clears columns 6 to 14 of the row, so no stale
                ' amounts from an earlier entry stay behind.
                DG(6, Row).Value = 0
                DG(7, Row).Value = 0
                DG(8, Row).Value = 0
                DG(9, Row).Value = 0
                DG(10, Row).Value = 0
                DG(11, Row).Value = 0
                DG(12, Row).Value = 0
                DG(13, Row).Value = 0
                DG(14, Row).Value = 0
            End If
        Catch ex As Exception

        End Try



    End Sub
    ''' <summary>
    ''' Works forward from the price without VAT in column 7, so that price stays exact and the
    ''' price with VAT is derived from it; for example, 100 at 18% gives 118. Unlike _6, this method
    ''' does not update the package count in column 5.
    ''' </summary>
    Public Sub Matematika_DDVMK_7(Row As Integer)
        Try
            If IsNumeric(DG(7, Row).Value) = True Then
                M_kolicina = DG(6, Row).Value
                M_RabatPosto = NotNUmber(DG(9, Row).Value, 0)
                M_DDVStapka = NotNUmber(DG(15, Row).Value, 0) '   .Tatim_Perqin

                M_cena_bezDDV = DG(7, Row).Value
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                DG(6, Row).Value = NUmDec2(M_kolicina, 3)
                DG(7, Row).Value = NUmDec2(M_cena_bezDDV, 3)
                DG(8, Row).Value = NUmDec2(M_cena_soDDV, 3)
                DG(9, Row).Value = NUmDec2(M_RabatPosto, 3)
                DG(10, Row).Value = NUmDec2(M_Rabat_den, 3)
                DG(11, Row).Value = NUmDec2(M_ProdCena_bezDDV, 3)
                DG(12, Row).Value = NUmDec2(M_ProdCena_soDDV, 3)
                DG(13, Row).Value = NUmDec2(M_Iznos_bezDDV, 3)
                DG(14, Row).Value = NUmDec2(M_Iznos_soDDV, 3)
            Else

                DG(6, Row).Value = 0
                DG(7, Row).Value = 0
                DG(8, Row).Value = 0
                DG(9, Row).Value = 0
                DG(10, Row).Value = 0
                DG(11, Row).Value = 0
                DG(12, Row).Value = 0
                DG(13, Row).Value = 0
                DG(14, Row).Value = 0
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Triggered by a numeric discount in column 9, which is read directly, while the price with
    ''' VAT in column 8 remains the source price. The formulas are those of _6, and column 5 is left
    ''' untouched.
    ''' </summary>
    Public Sub Matematika_DDVMK_9(Row As Integer)
        Try
            If IsNumeric(DG(9, Row).Value) = True Then
                M_kolicina = DG(6, Row).Value
                M_cena_soDDV = DG(8, Row).Value
                M_RabatPosto = DG(9, Row).Value
                M_DDVStapka = NotNUmber(DG(15, Row).Value, 0) '   .Tatim_Perqin

                M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                DG(6, Row).Value = NUmDec2(M_kolicina, 3)
                DG(7, Row).Value = NUmDec2(M_cena_bezDDV, 3)
                DG(8, Row).Value = NUmDec2(M_cena_soDDV, 3)
                DG(9, Row).Value = NUmDec2(M_RabatPosto, 3)
                DG(10, Row).Value = NUmDec2(M_Rabat_den, 3)
                DG(11, Row).Value = NUmDec2(M_ProdCena_bezDDV, 3)
                DG(12, Row).Value = NUmDec2(M_ProdCena_soDDV, 3)
                DG(13, Row).Value = NUmDec2(M_Iznos_bezDDV, 3)
                DG(14, Row).Value = NUmDec2(M_Iznos_soDDV, 3)
            Else

                DG(6, Row).Value = 0
                DG(7, Row).Value = 0
                DG(8, Row).Value = 0
                DG(9, Row).Value = 0
                DG(10, Row).Value = 0
                DG(11, Row).Value = 0
                DG(12, Row).Value = 0
                DG(13, Row).Value = 0
                DG(14, Row).Value = 0
            End If
        Catch ex As Exception

        End Try



    End Sub
    ''' <summary>
    ''' Same formulas as _6, starting from the price with VAT in column 8, but without the
    ''' package-count step. A net price derived here can carry more decimals than the three stored
    ''' in column 7.
    ''' </summary>
    Public Sub Matematika_DDVMK_8(Row As Integer)
        Try
            If IsNumeric(DG(8, Row).Value) = True Then
                M_kolicina = DG(6, Row).Value
                M_cena_soDDV = DG(8, Row).Value
                M_RabatPosto = NotNUmber(DG(9, Row).Value, 0)
                M_DDVStapka = NotNUmber(DG(15, Row).Value, 0) '   .Tatim_Perqin

                M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
                M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                DG(6, Row).Value = NUmDec2(M_kolicina, 3)
                DG(7, Row).Value = NUmDec2(M_cena_bezDDV, 3)
                DG(8, Row).Value = NUmDec2(M_cena_soDDV, 3)
                DG(9, Row).Value = NUmDec2(M_RabatPosto, 3)
                DG(10, Row).Value = NUmDec2(M_Rabat_den, 3)
                DG(11, Row).Value = NUmDec2(M_ProdCena_bezDDV, 3)
                DG(12, Row).Value = NUmDec2(M_ProdCena_soDDV, 3)
                DG(13, Row).Value = NUmDec2(M_Iznos_bezDDV, 3)
                DG(14, Row).Value = NUmDec2(M_Iznos_soDDV, 3)
            Else

                DG(6, Row).Value = 0
                DG(7, Row).Value = 0
                DG(8, Row).Value = 0
                DG(9, Row).Value = 0
                DG(10, Row).Value = 0
                DG(11, Row).Value = 0
                DG(12, Row).Value = 0
                DG(13, Row).Value = 0
                DG(14, Row).Value = 0
            End If
        Catch ex As Exception

        End Try

    End Sub

#End Region


#Region "DG Cell Enter "

    ''' <summary>
    ''' Runs on every cell entry, including moves within the same row. Grup_Art_Change is called
    ''' only when the current row's quantity is numeric. If there is no current row, the resulting
    ''' exception is caught and nothing happens.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG(6, DG.CurrentRow.Index).Value) = True Then

                Grup_Art_Change(DG.CurrentRow.Index)


            End If
        Catch ex As Exception

        End Try


    End Sub
#End Region

End Class
