' Fills the current invoice-item grid row with the data of one article, checks or picks an article
' by internal number or by name, and recalculates the price, discount and VAT cells of a row.
' ArtID_Kerko reads the article joined to its tax type and copies prices into fixed grid columns.
' The price comes from the retail or wholesale list, chosen by the account prefix, or from an
' average purchase price, chosen by a setting. The two Nuk_Egziston methods fall back to the
' Mat_VlezniFakturi_Art_Browse dialog and write AABrowse into column 1. Each Matematika variant
' starts from a different entered cell, shares the M_ fields as scratch values and marks rows that
' sell below column 17. Option Compare Text makes the string comparisons below, such as the
' account prefix tests, case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up one article by its internal number and overwrites the cells of DG.CurrentRow.
    ''' Columns 1–28 receive code, name, unit, quantity 1, prices, discount 0, VAT, ids and stock.
    ''' Nothing is written when no article matches.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)
        Dim conn As New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As MySqlDataAdapter
        Dim Query, Komitent As String
        Dim data As New DataTable
        Dim reader As MySqlDataReader

        conn.ConnectionString = My.Settings.DBConnStr

        ' Result columns are read by position below, so their order is a contract: 0 Art_ID, 1
        ' internal number, 2 name plus model, 4 unit, 5/6 retail without/with VAT, 7/8 supplier, 9
        ' Art_MK, 10 Art_Sherbim, 11 tax percent, 12/13 wholesale, 14 pack quantity. The inner
        ' join with llojtatimesh means an article without a matching tax type is not found at all.
        Query = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, " & _
                "art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia " & _
                "FROM 	art, " & _
                "	llojtatimesh   " & _
                "WHERE 	art.Art_NrIntern = @artikulli_id " & _
                " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "


        ' The value goes in as a parameter, so quotes in the typed code cannot alter the query.
        conn.Open()
        adapter = New MySqlDataAdapter(Query, conn)
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adapter.Fill(data)
        conn.Close()

        ' The document date from cmb_DataOD is used only for its year, in the average-price
        ' branch.
        Dim datumi As Date = cmb_DataOD.Value

        ' An empty result leaves the row exactly as the user typed it.
        If data.Rows.Count <> 0 Then

            ' A setting of 0 takes prices from the article's own price lists; any other value
            ' prices the row at the average purchase price instead.
            If My.Settings.Prg_Opt_Ispratnica_Cena = 0 Then
                Dim t As String = Funkcionet_Perbashketa.NotNull(txt_PR1_konto.Text, "")

                If txt_PR1_konto.Text.Length >= 3 Then
                    t = txt_PR1_konto.Text.Substring(0, 3)
                Else
                    t = ""
                End If

                ' Requires a current grid row; with none, DG.CurrentRow is Nothing and this line
                ' throws.
                Dim i_row As Integer = DG.CurrentRow.Index

                ' Only the first three characters of the account are compared. An account of fewer
                ' than three characters gives an empty prefix and so takes the same branch as "663".
                If t = "663" Or t = "" Then

                    ' In every branch, columns 9/10 and 11/12 start equal to 5/6 because quantity
                    ' is 1 and discount is 0.
                    DG.Item(1, i_row).Value = data.Rows(0).Item(1)
                    DG.Item(2, i_row).Value = data.Rows(0).Item(2)
                    DG.Item(3, i_row).Value = data.Rows(0).Item(4)

                    DG.Item(4, i_row).Value = 1
                    DG.Item(5, i_row).Value = data.Rows(0).Item(5)
                    DG.Item(6, i_row).Value = data.Rows(0).Item(6)
                    DG.Item(7, i_row).Value = 0
                    DG.Item(8, i_row).Value = 0
                    DG.Item(9, i_row).Value = data.Rows(0).Item(5)
                    DG.Item(10, i_row).Value = data.Rows(0).Item(6)
                    DG.Item(11, i_row).Value = data.Rows(0).Item(5)
                    DG.Item(12, i_row).Value = data.Rows(0).Item(6)
                    ' VAT amount per unit is the difference of the two prices, e.g. 118 with VAT
                    ' and 100 without gives 18.
                    DG.Item(13, i_row).Value = data.Rows(0).Item(6) - data.Rows(0).Item(5)
                    DG.Item(14, i_row).Value = data.Rows(0).Item(10)

                    ' Column 15 carries the tax percent only while DDVMK is True; otherwise it is
                    ' 0, and the Matematika methods then treat the row as VAT-free.
                    If DDVMK = True Then    ' Ova e dodadeno na 04.10.2011 za slucaj kokgas prodaden objekt ima posebno danocno pravilo.
                        DG.Item(15, i_row).Value = data.Rows(0).Item(11)
                    Else
                        DG.Item(15, i_row).Value = 0
                    End If

                    DG.Item(16, i_row).Value = data.Rows(0).Item(0)
                    DG.Item(17, i_row).Value = data.Rows(0).Item(7)
                    DG.Item(18, i_row).Value = data.Rows(0).Item(8)
                    DG.Item(19, i_row).Value = data.Rows(0).Item(10)
                    DG.Item(23, i_row).Value = 0
                    ' Column 24 gets the pack quantity, and column 23 is reset to 0 just before
                    ' it.
                    DG.Item(24, i_row).Value = data.Rows(0).Item(14)

                    ' Columns 27 and 28 keep a second copy of the with-VAT and without-VAT price
                    ' taken at lookup time.
                    DG.Item(27, i_row).Value = data.Rows(0).Item(6)

                    DG.Item(28, i_row).Value = data.Rows(0).Item(5)
                ElseIf t = "660" Then

                    DG.Item(1, i_row).Value = data.Rows(0).Item(1)
                    DG.Item(2, i_row).Value = data.Rows(0).Item(2)
                    DG.Item(3, i_row).Value = data.Rows(0).Item(4)

                    DG.Item(4, i_row).Value = 1
                    ' For an account starting with "660" the wholesale prices (result columns 12
                    ' and 13) replace the retail ones; every other cell is filled as in the first
                    ' branch.
                    DG.Item(5, i_row).Value = data.Rows(0).Item(12)
                    DG.Item(6, i_row).Value = data.Rows(0).Item(13)
                    DG.Item(7, i_row).Value = 0
                    DG.Item(8, i_row).Value = 0
                    DG.Item(9, i_row).Value = data.Rows(0).Item(12)
                    DG.Item(10, i_row).Value = data.Rows(0).Item(13)
                    DG.Item(11, i_row).Value = data.Rows(0).Item(12)
                    DG.Item(12, i_row).Value = data.Rows(0).Item(13)
                    DG.Item(13, i_row).Value = data.Rows(0).Item(13) - data.Rows(0).Item(12)

                    DG.Item(14, i_row).Value = data.Rows(0).Item(10)

                    If DDVMK = True Then    ' Ova e dodadeno na 04.10.2011 za slucaj kokgas prodaden objekt ima posebno danocno pravilo.
                        DG.Item(15, i_row).Value = data.Rows(0).Item(11)
                    Else
                        DG.Item(15, i_row).Value = 0
                    End If

                    DG.Item(16, i_row).Value = data.Rows(0).Item(0)
                    DG.Item(17, i_row).Value = data.Rows(0).Item(7)
                    DG.Item(18, i_row).Value = data.Rows(0).Item(8)
                    DG.Item(19, i_row).Value = data.Rows(0).Item(10)
                    DG.Item(23, i_row).Value = 0
                    DG.Item(24, i_row).Value = data.Rows(0).Item(14)

                    DG.Item(27, i_row).Value = data.Rows(0).Item(13)

                    DG.Item(28, i_row).Value = data.Rows(0).Item(12)


                Else

                    ' This branch writes the same cells from the same retail columns as the "663"
                    ' branch, so among list prices only the "660" prefix changes the result.
                    DG.Item(1, i_row).Value = data.Rows(0).Item(1)
                    DG.Item(2, i_row).Value = data.Rows(0).Item(2)
                    DG.Item(3, i_row).Value = data.Rows(0).Item(4)

                    DG.Item(4, i_row).Value = 1
                    DG.Item(5, i_row).Value = data.Rows(0).Item(5)
                    DG.Item(6, i_row).Value = data.Rows(0).Item(6)
                    DG.Item(7, i_row).Value = 0
                    DG.Item(8, i_row).Value = 0
                    DG.Item(9, i_row).Value = data.Rows(0).Item(5)
                    DG.Item(10, i_row).Value = data.Rows(0).Item(6)
                    DG.Item(11, i_row).Value = data.Rows(0).Item(5)
                    DG.Item(12, i_row).Value = data.Rows(0).Item(6)
                    DG.Item(13, i_row).Value = data.Rows(0).Item(6) - data.Rows(0).Item(5)
                    DG.Item(14, i_row).Value = data.Rows(0).Item(10)

                    If DDVMK = True Then    ' Ova e dodadeno na 04.10.2011 za slucaj kokgas prodaden objekt ima posebno danocno pravilo.
                        DG.Item(15, i_row).Value = data.Rows(0).Item(11)
                    Else
                        DG.Item(15, i_row).Value = 0
                    End If

                    DG.Item(16, i_row).Value = data.Rows(0).Item(0)
                    DG.Item(17, i_row).Value = data.Rows(0).Item(7)
                    DG.Item(18, i_row).Value = data.Rows(0).Item(8)
                    DG.Item(19, i_row).Value = data.Rows(0).Item(10)
                    DG.Item(23, i_row).Value = 0
                    DG.Item(24, i_row).Value = data.Rows(0).Item(14)

                    DG.Item(27, i_row).Value = data.Rows(0).Item(6)

                    DG.Item(28, i_row).Value = data.Rows(0).Item(5)
                End If

                ' Column 21 gets Art_MK in both list-price branches. Column 20 gets what
                ' Mat_Zaliha_Momentalno_Sifra returns for the full account text, the internal
                ' number and the document date.
                DG.Item(21, i_row).Value = data.Rows(0).Item(9)

                DG.Item(20, i_row).Value = Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, data.Rows(0).Item(1), cmb_DataOD.Value)

            Else
                Dim cena As Double
                Dim cenaso As Double
                Dim i_row As Integer = DG.CurrentRow.Index
                ' The average purchase price comes from Prosecna_Nabavna_Cena for the internal
                ' number, the account and the year of the document date.
                cena = Prosecna_Nabavna_Cena(data.Rows(0).Item(1), txt_PR1_konto.Text, datumi.Year)
                ' Tax is added from the article's own percent, e.g. 100 at 18 becomes 100 * 1.18 =
                ' 118. This happens even when column 15 is set to 0 below because DDVMK is False.
                cenaso = cena * (data.Rows(0).Item(11) / 100 + 1)

                DG.Item(1, i_row).Value = data.Rows(0).Item(1)
                DG.Item(2, i_row).Value = data.Rows(0).Item(2)
                DG.Item(3, i_row).Value = data.Rows(0).Item(4)

                DG.Item(4, i_row).Value = 1
                DG.Item(5, i_row).Value = cena
                DG.Item(6, i_row).Value = cenaso
                DG.Item(7, i_row).Value = 0
                DG.Item(8, i_row).Value = 0
                DG.Item(9, i_row).Value = cena
                DG.Item(10, i_row).Value = cenaso
                DG.Item(11, i_row).Value = cena
                DG.Item(12, i_row).Value = cenaso
                DG.Item(13, i_row).Value = cenaso - cena
                DG.Item(14, i_row).Value = data.Rows(0).Item(10)

                If DDVMK = True Then    ' Ova e dodadeno na 04.10.2011 za slucaj kokgas prodaden objekt ima posebno danocno pravilo.
                    DG.Item(15, i_row).Value = data.Rows(0).Item(11)
                Else
                    DG.Item(15, i_row).Value = 0
                End If
                DG.Item(16, i_row).Value = data.Rows(0).Item(0)
                ' In this branch the supplier-price columns 17/18 hold the average price too, so
                ' the below-cost colouring in the Matematika methods compares against it.
                DG.Item(17, i_row).Value = cena
                DG.Item(18, i_row).Value = cenaso
                ' Column 19 is set to True only when Art_Sherbim is 1; otherwise it keeps whatever
                ' the row already held, unlike the list-price branches, which copy the value
                ' unconditionally.
                If data.Rows(0).Item(10) = 1 Then
                    DG.Item(19, i_row).Value = True
                End If
                DG.Item(20, i_row).Value = Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, data.Rows(0).Item(1), cmb_DataOD.Value)
                DG.Item(21, i_row).Value = data.Rows(0).Item(9)
                DG.Item(23, i_row).Value = 0
                DG.Item(24, i_row).Value = data.Rows(0).Item(14)

                DG.Item(27, i_row).Value = cenaso
                DG.Item(28, i_row).Value = cena
            End If
        End If

    End Sub

    ''' <summary>
    ''' Left-pads a number with zeros to six characters, e.g. 7 gives "000007" and 4521 gives
    ''' "004521". Values above 99999 are returned unpadded. CStr keeps any fractional part, so a
    ''' non-integer input yields a longer string.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim ID As String = ""
        If vlera <= 9 Then
            ID = "00000" & CStr(vlera)
        ElseIf vlera <= 99 Then
            ID = "0000" & CStr(vlera)
        ElseIf vlera <= 999 Then
            ID = "000" & CStr(vlera)
        ElseIf vlera <= 9999 Then
            ID = "00" & CStr(vlera)
        ElseIf vlera <= 99999 Then
            ID = "0" & CStr(vlera)
        Else
            ID = vlera.ToString()
        End If
        Return ID
    End Function

    ''' <summary>
    ''' Checks that an internal article number exists. If it exists, it is stored in AABrowse and
    ''' the grid is left alone. If not, the browse dialog opens, seeded with the current column-1
    ''' cell, and afterwards AABrowse is written into that cell.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        Dim conn As New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As MySqlDataAdapter
        Dim Query As String
        Dim data As New DataTable
        Dim reader As MySqlDataReader

        conn.ConnectionString = My.Settings.DBConnStr

        Query = " SELECT art.Art_ID, art.Art_NrIntern  " & _
                "FROM art " & _
                "WHERE art.Art_NrIntern = @artikulli_id ;"

        conn.Open()

        adapter = New MySqlDataAdapter(Query, conn)
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adapter.Fill(data)
        conn.Close()

        If data.Rows.Count() = 0 Then
            Dim Browse_Article As New Mat_VlezniFakturi_Art_Browse
            ' The dialog is seeded from the grid cell, not from the artikulli_id parameter.
            Browse_Article.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            Browse_Article.ShowDialog()

            ' Whatever AABrowse holds when the modal dialog closes is written back, so the cell
            ' depends on that shared value being set during the dialog.
            Me.DG.Item(1, Me.DG.CurrentRow.Index).Value = AABrowse
        Else
            AABrowse = artikulli_id


        End If
    End Sub

    ''' <summary>
    ''' Resolves a typed article name by prefix search. Exactly one match writes its internal number
    ''' into column 1 and into AABrowse. No match or several matches open the browse dialog with the
    ''' typed text, then copy AABrowse into column 1.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim conn As New MySqlConnection
        Dim command As MySqlCommand
        Dim adapter As MySqlDataAdapter
        Dim Query As String
        Dim data As New DataTable
        Dim reader As MySqlDataReader

        conn.ConnectionString = My.Settings.DBConnStr

        ' The name is matched as a prefix through LIKE, so % or _ typed by the user act as
        ' wildcards. As in ArtID_Kerko, articles whose tax type is missing from llojtatimesh are
        ' not counted.
        Query = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri FROM art, llojtatimesh " & _
                "WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID;"


        conn.Open()
        data.Clear()
        adapter = New MySqlDataAdapter(Query, conn)
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri)
        adapter.Fill(data)
        conn.Close()

        If data.Rows.Count() = 0 Then
            Dim Browse_Article As New Mat_VlezniFakturi_Art_Browse
            Browse_Article.T_Art = artikulli_emri
            Browse_Article.ShowDialog()

            Me.DG.Item(1, Me.DG.CurrentRow.Index).Value = AABrowse

        ElseIf data.Rows.Count() = 1 Then
            Me.DG.Item(1, Me.DG.CurrentRow.Index).Value = data.Rows(0).Item(1)
            AABrowse = data.Rows(0).Item(1)

        Else
            Dim Browse_Article As New Mat_VlezniFakturi_Art_Browse
            Browse_Article.T_Art = artikulli_emri
            Browse_Article.ShowDialog()

            Me.DG.Item(1, Me.DG.CurrentRow.Index).Value = AABrowse
        End If

    End Sub

    ''' <summary>
    ''' Scratch values shared by all Matematika methods. Each method assigns every field it reads
    ''' before reading it, so no value carries over from an earlier call or row.
    ''' </summary>
    Dim M_kolicina, M_cena_bezDDV, M_cena_soDDV, M_RabatPosto, M_Rabat_den, M_ProdCena_bezDDV, M_ProdCena_soDDV, M_Iznos_bezDDV, M_Iznos_soDDV, M_DDV, M_DDVStapka As Double
    ''' <summary>
    ''' Works backwards from the with-VAT price in column 6. Given 118 at 18 %, quantity 3 and
    ''' discount 10 %, it derives net price 100, discount amount 30, selling prices 90 and 106.2,
    ''' totals 270 and 318.6 and VAT 48.6. Column 6 is written back as entered.
    ''' </summary>
    Sub Matematika_DDVMK_4(ByVal Row As Integer)
        ' Cena sodvv vnesuvana. Bez DDV, Sodanocna односно Kolicina  se presmetuvaat

        Try
            ' Each cell is converted to Double on read. An empty or non-numeric cell throws, and
            ' the empty Catch then leaves the row unchanged.
            M_cena_soDDV = Me.DG.Item(6, Row).Value
            M_DDVStapka = Me.DG.Item(15, Row).Value
            ' Net price is the gross price divided by 1 plus the rate, e.g. 118 / 1.18 = 100. A
            ' rate of 0 leaves the price unchanged.
            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)


            M_kolicina = Me.DG.Item(4, Row).Value
            M_RabatPosto = Me.DG.Item(7, Row).Value
            ' Discount amount covers the whole line, price times quantity times percent, not one
            ' unit.
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100

            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            M_ProdCena_soDDV = (M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1))

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            Me.DG.Item(4, Row).Value = M_kolicina
            Me.DG.Item(5, Row).Value = M_cena_bezDDV
            Me.DG.Item(6, Row).Value = M_cena_soDDV
            Me.DG.Item(7, Row).Value = M_RabatPosto
            Me.DG.Item(8, Row).Value = M_Rabat_den
            Me.DG.Item(9, Row).Value = M_ProdCena_bezDDV
            Me.DG.Item(10, Row).Value = M_ProdCena_soDDV
            Me.DG.Item(11, Row).Value = M_Iznos_bezDDV
            Me.DG.Item(12, Row).Value = M_Iznos_soDDV
            Me.DG.Item(13, Row).Value = M_DDV

            ' Column 17 is read only after all cells are written, so if it fails to convert the
            ' new values stay but the row colour is not updated.
            Dim cena_nabavna As Double = Me.DG.Item(17, Row).Value

            ' A row whose discounted net price falls below column 17 is tinted LightSalmon;
            ' otherwise it is reset to white.
            If M_ProdCena_bezDDV < cena_nabavna Then
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts from the net price in column 5 and derives the gross price, discount and totals. E.g.
    ''' 100 at 18 %, quantity 2, discount 5 % gives gross 118, discount amount 10, selling prices 95
    ''' and 112.1, totals 190 and 224.2 and VAT 34.2.
    ''' </summary>
    Sub Matematika_DDVMK_5(ByVal Row As Integer)
        ' Cena bez DDV vnesuvana. Sodanocna, Prodajna bez DDV, Iznosi bez i so DDV, DDV, Kolicina, Rabat vo denari i Rabat vo procenti ja presmetuvame

        Try
            M_cena_bezDDV = Me.DG.Item(5, Row).Value
            M_kolicina = Me.DG.Item(4, Row).Value
            M_RabatPosto = Me.DG.Item(7, Row).Value
            M_DDVStapka = Me.DG.Item(15, Row).Value
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            M_cena_soDDV = M_cena_bezDDV * (1 + M_DDVStapka / 100)
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            M_ProdCena_soDDV = M_ProdCena_bezDDV * (1 + M_DDVStapka / 100)

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            Me.DG.Item(4, Row).Value = M_kolicina
            Me.DG.Item(5, Row).Value = M_cena_bezDDV
            Me.DG.Item(6, Row).Value = M_cena_soDDV
            Me.DG.Item(7, Row).Value = M_RabatPosto
            Me.DG.Item(8, Row).Value = M_Rabat_den
            Me.DG.Item(9, Row).Value = M_ProdCena_bezDDV
            Me.DG.Item(10, Row).Value = M_ProdCena_soDDV
            Me.DG.Item(11, Row).Value = M_Iznos_bezDDV
            Me.DG.Item(12, Row).Value = M_Iznos_soDDV
            Me.DG.Item(13, Row).Value = M_DDV


            Dim cena_nabavna As Double = Me.DG.Item(17, Row).Value


            If M_ProdCena_bezDDV < cena_nabavna Then
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts from the gross price in column 6 like Matematika_DDVMK_4. The difference is that it
    ''' recomputes column 6 from the derived net price, so the stored gross value may differ from
    ''' the typed one by floating-point rounding.
    ''' </summary>
    Sub Matematika_DDVMK_6(ByVal Row As Integer)
        ' Cena so DDV vnesuvana. Bez DDV, Sodanocna, Prodajna bez DDV i so DDV,  Iznosi bez i so DDV, DDV Rabat vo denari i Rabat vo procenti ja presmetuvame

        Try
            M_cena_soDDV = Me.DG.Item(6, Row).Value
            M_kolicina = Me.DG.Item(4, Row).Value
            M_RabatPosto = Me.DG.Item(7, Row).Value
            M_DDVStapka = Me.DG.Item(15, Row).Value
            M_cena_bezDDV = M_cena_soDDV / (1 + M_DDVStapka / 100)
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            ' Round trip back to gross, e.g. 118 / 1.18 * 1.18, which returns 118 up to rounding.
            M_cena_soDDV = M_cena_bezDDV * (1 + M_DDVStapka / 100)
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            M_ProdCena_soDDV = M_ProdCena_bezDDV * (1 + M_DDVStapka / 100)

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            Me.DG.Item(4, Row).Value = M_kolicina
            Me.DG.Item(5, Row).Value = M_cena_bezDDV
            Me.DG.Item(6, Row).Value = M_cena_soDDV
            Me.DG.Item(7, Row).Value = M_RabatPosto
            Me.DG.Item(8, Row).Value = M_Rabat_den
            Me.DG.Item(9, Row).Value = M_ProdCena_bezDDV
            Me.DG.Item(10, Row).Value = M_ProdCena_soDDV
            Me.DG.Item(11, Row).Value = M_Iznos_bezDDV
            Me.DG.Item(12, Row).Value = M_Iznos_soDDV
            Me.DG.Item(13, Row).Value = M_DDV


            Dim cena_nabavna As Double = Me.DG.Item(17, Row).Value

            If M_ProdCena_bezDDV < cena_nabavna Then
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Performs the same calculation from the net price in column 5 as Matematika_DDVMK_5, step for
    ''' step.
    ''' </summary>
    Sub Matematika_DDVMK_7(ByVal Row As Integer)
        'Cena bez DDV vnesuvana. Prodajna bez DDV, sodanocna,  Iznosi bez i so DDV, DDV od denari i procenti ja presmetuvame

        Try
            M_cena_bezDDV = Me.DG.Item(5, Row).Value
            M_kolicina = Me.DG.Item(4, Row).Value
            M_RabatPosto = Me.DG.Item(7, Row).Value
            M_DDVStapka = Me.DG.Item(15, Row).Value
            M_Rabat_den = M_cena_bezDDV * M_kolicina * M_RabatPosto / 100
            M_cena_soDDV = M_cena_bezDDV * (1 + M_DDVStapka / 100)
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
            M_ProdCena_soDDV = M_ProdCena_bezDDV * (1 + M_DDVStapka / 100)

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            Me.DG.Item(4, Row).Value = M_kolicina
            Me.DG.Item(5, Row).Value = M_cena_bezDDV
            Me.DG.Item(6, Row).Value = M_cena_soDDV
            Me.DG.Item(7, Row).Value = M_RabatPosto
            Me.DG.Item(8, Row).Value = M_Rabat_den
            Me.DG.Item(9, Row).Value = M_ProdCena_bezDDV
            Me.DG.Item(10, Row).Value = M_ProdCena_soDDV
            Me.DG.Item(11, Row).Value = M_Iznos_bezDDV
            Me.DG.Item(12, Row).Value = M_Iznos_soDDV
            Me.DG.Item(13, Row).Value = M_DDV

            Dim cena_nabavna As Double = Me.DG.Item(17, Row).Value


            If M_ProdCena_bezDDV < cena_nabavna Then
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Starts from the selling price without VAT in column 9 and treats it as the list price,
    ''' overwriting the discount percent and amount with 0. E.g. 50 at 5 % with quantity 4 gives
    ''' gross 52.5, totals 200 and 210 and VAT 10.
    ''' </summary>
    Sub Matematika_DDVMK_9(ByVal Row As Integer)
        'Vnesena prodajna cena bez DDV i gi presmetuvame so DDV, Iznosi bez i so DDV, Kolicina, DDV, Sodanocna i Cena

        Try
            M_ProdCena_bezDDV = Me.DG.Item(9, Row).Value
            M_kolicina = Me.DG.Item(4, Row).Value
            ' Resetting the discount keeps columns 5 and 9 equal, which the copy to M_cena_bezDDV
            ' below relies on.
            M_RabatPosto = 0
            M_DDVStapka = Me.DG.Item(15, Row).Value
            M_Rabat_den = 0
            M_cena_bezDDV = M_ProdCena_bezDDV
            M_cena_soDDV = M_cena_bezDDV * (1 + M_DDVStapka / 100)

            M_ProdCena_soDDV = M_ProdCena_bezDDV * (1 + M_DDVStapka / 100)

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            Me.DG.Item(4, Row).Value = M_kolicina
            Me.DG.Item(5, Row).Value = M_cena_bezDDV
            Me.DG.Item(6, Row).Value = M_cena_soDDV
            Me.DG.Item(7, Row).Value = M_RabatPosto
            Me.DG.Item(8, Row).Value = M_Rabat_den
            Me.DG.Item(9, Row).Value = M_ProdCena_bezDDV
            Me.DG.Item(10, Row).Value = M_ProdCena_soDDV
            Me.DG.Item(11, Row).Value = M_Iznos_bezDDV
            Me.DG.Item(12, Row).Value = M_Iznos_soDDV
            Me.DG.Item(13, Row).Value = M_DDV


            Dim cena_nabavna As Double = Me.DG.Item(17, Row).Value


            If M_ProdCena_bezDDV < cena_nabavna Then
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                Me.DG.Rows(Row).DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
