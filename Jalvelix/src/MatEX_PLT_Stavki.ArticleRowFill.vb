' Fills the current row of the DG grid from one article record and the branch given by OEja.
' _Art_ID_PLT runs one parameterised query that joins the article with its tax rate and pulls in
' branch stock and branch price through subqueries. It then closes the connection and from that
' point only writes grid cells. The column mapping is chosen in layers: document type 663130
' first, then DDVMK, then the three-character prefix of txt_PR1_konto, then the prefix of
' txt_Dob_Konto and several My.Settings flags. The values left in columns 10, 19, 29, 31, 42 and
' 43 are what Art_Ndrim_Cmim later compares in pairs to decide which catalogue prices to update.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the current DG row from one article. artikulli_ID is matched against art.Art_NrIntern,
    ''' not art.Art_ID. OEja selects the branch used for the stock and branch-price lookups. Which
    ''' price columns are filled depends on Par_TipDok, DDVMK, the first three characters of both
    ''' account boxes and several My.Settings values. When the query returns no row, the grid is
    ''' left untouched.
    ''' </summary>
    Public Sub _Art_ID_PLT(ByVal artikulli_ID As String, OEja As String)
        ' Holds the MySQL connection for the one lookup. It is opened just before Fill and closed
        ' in the Finally block, so no connection stays open while the grid is written.
        Dim Tabela_Stoqe As New MySqlConnection
        Dim Adap_Stoqe As MySqlDataAdapter
        ' Receives the query result. Only Rows(0) is ever read, so if several articles share the
        ' same Art_NrIntern, whichever row the server returns first fills the grid.
        Dim Dt_Stoqe As New DataTable
        Tabela_Stoqe.ConnectionString = My.Settings.DBConnStr
        ' Konto takes the first three characters of txt_PR1_konto and picks the outer mapping:
        ' 663/633, 660, 310/630 or anything else. Konto_Dob does the same for the supplier box
        ' inside two of those branches.
        Dim Konto As String
        Dim Konto_Dob As String
        Dim Komanda As String
        ' Rresht, Rresht1 and Rresht2 each hold DG.CurrentRow.Index for one branch: DDVMK true,
        ' DDVMK false and document 663130. Each is assigned only after the query has returned a
        ' row.
        Dim Rresht As Integer

        Dim Rresht1 As Integer
        ' The price variables declared here feed only the margin in column 16. In each pair, the
        ' first value is a sale price (Item(5) or Item(12)) and the second is the supplier net
        ' Item(7).
        Dim CmimiFurnPaTVSH As Double
        Dim CmimiFurnPaTVSH1 As Double

        Dim CmimiFurnMeTVSH As Double
        Dim CmimiFurnMeTVSh1 As Double

        Dim CmimiFurnPaTVSHShMas As Double
        Dim CmimiFurnMeTVSh1ShMas As Double
        ' Ndryshim to Ndryshim4 hold the margin percentage before it is copied into column 16.
        ' Ndryshim1 and Ndryshim3 are each shared by two branches, but only one branch runs per
        ' call.
        Dim Ndryshim As Double
        Dim Ndryshim1 As Double
        Dim Ndryshim2 As Double
        Dim Rresht2 As Integer
        Dim CmimiFurnPaTVSH2 As Double
        Dim CmimiFurnPaTVSH3 As Double
        Dim CmimiFurnMeTVSh2 As Double
        Dim CmimiFurnMeTVSh3 As Double
        Dim CmimiFurnPaTVSHShMas1 As Double
        Dim CmimiFurnMeTVSh1ShMas1 As Double

        Dim Ndryshim3 As Double
        Dim CmimiFurnPaTVSH4 As Double
        Dim CmimiFurnMeTVSh4 As Double
        Dim Ndryshim4 As Double

        ' Positional indexes read below: 0 Art_ID, 1 Art_NrIntern, 2 name and model, 3
        ' Art_Tatim_ID, 4 Art_Njesia, 5 Art_Cmimi_Pakic, 6 Art_Cmimi_Pakic_DDV, 7
        ' Art_Cmimi_Furnizues, 8 Art_Cmimi_Furnizues_DDV, 9 Art_MK, 10 Art_Sherbim, 11
        ' Tatim_Perqin, 12 Art_Cmimi_Shumic, 13 Art_Cmimi_Shumic_DDV, 14 Art_Cmimi_Plan_Furn, 15
        ' stock, 16 artoe_CENA, 17 Art_Cmim_Shites_Gar. Adding, removing or reordering a select
        ' item shifts every index used in this method. Items 15 and 16 come from scalar
        ' subqueries, and each must match at most one row for the article and OEja, or MySQL
        ' rejects the query. No match, or a NULL value, becomes 0, so these two items are never
        ' DBNull. IFNULL on Art_Model keeps the name when the model is NULL, because CONCAT with a
        ' NULL argument returns NULL. The inner join with llojtatimesh means an article whose
        ' Art_Tatim_ID has no tax row returns no row at all.
        Komanda = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, " &
                  "art.Art_Cmimi_Pakic,  art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " &
                  " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, " &
                  " art.Art_Cmimi_Shumic_DDV, art.Art_Cmimi_Plan_Furn, IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra " &
                  " AND Zaliha_PrMesto = @OEja), 0), " &
                  " IFNULL((SELECT art_oe.artoe_CENA FROM art_oe WHERE artoe_SHIFRA = art.Art_NrIntern AND art_oe.artoe_OE = @OEja),0), Art_Cmim_Shites_Gar " &
                  "FROM " & vbTab & "art, " & vbTab & "llojtatimesh WHERE " & vbTab & "art.Art_NrIntern = @Artikulli " &
                  " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"


        ' The connection is held only for Fill. The grid writes below do not touch the database.
        Try
        ' If Open throws, for example because the server cannot be reached, the Finally still
        ' closes the connection. The exception then goes to the caller before any cell has been
        ' written.
        Tabela_Stoqe.Open()
        ' The adapter wraps the single SELECT in Komanda. No insert or update commands are set, so
        ' this call never writes to the database.
        Adap_Stoqe = New MySqlDataAdapter(Komanda, Tabela_Stoqe)
        ' Nothing is sent as an empty string rather than as a null parameter value.
        Adap_Stoqe.SelectCommand.Parameters.AddWithValue("@OEja", If(OEja, ""))
        ' The same @OEja value feeds both scalar subqueries, so stock (item 15) and branch price
        ' (item 16) always refer to the same branch. The article code is compared only with
        ' Art_NrIntern.
        Adap_Stoqe.SelectCommand.Parameters.AddWithValue("@Artikulli", If(artikulli_ID, ""))
        ' Fill leaves the already open connection open for the Finally to close. When nothing
        ' matches, the table stays empty, and every branch below checks Rows.Count before it
        ' touches the grid.
        Adap_Stoqe.Fill(Dt_Stoqe)
        Finally
        ' Closing here runs on success and on failure alike. Every value read after this point
        ' comes from the in-memory Dt_Stoqe.
        Tabela_Stoqe.Close()
        End Try

        ' Both account boxes must hold at least three characters, or Substring throws after the
        ' query has already run. This also applies to Par_TipDok "663130", which never reads
        ' Konto. Only the three-character prefix decides the branch below.
        Konto = txt_PR1_konto.Text.Substring(0, 3)
        ' Konto_Dob is read only in the DDVMK 663/633 and 310/630 branches, but it is computed,
        ' and its Substring can throw, on every call.
        Konto_Dob = txt_Dob_Konto.Text.Substring(0, 3)

        ' For this document type, the account prefixes and pricing settings play no part. Column 4
        ' is 0 here rather than 1 as on the other paths, and the margin and sale columns are
        ' zeroed. Only Item(8) is copied into the price columns 5, 6 and 28 to 31.
        If Par_TipDok = "663130" Then
            ' If no article matches, the current row is left as it was and nothing is cleared.
            If Dt_Stoqe.Rows.Count <> 0 Then
                ' DG must have a current row. Its index is read once, and every write below goes
                ' to that row.
                Rresht2 = DG.CurrentRow.Index
                ' Column 1 gets Art_NrIntern, column 2 the name joined with the model, and column
                ' 3 the unit Art_Njesia. The other paths use the same three assignments.
                DG.Item(1, Rresht2).Value = Dt_Stoqe.Rows(0).Item(1)
                DG.Item(2, Rresht2).Value = Dt_Stoqe.Rows(0).Item(2)
                DG.Item(3, Rresht2).Value = Dt_Stoqe.Rows(0).Item(4)
                DG.Item(4, Rresht2).Value = 0
                ' Item(8) is Art_Cmimi_Furnizues_DDV, so in this document type the net and gross
                ' purchase columns 5 and 6 show the same tax-inclusive figure. Columns 9 and 10
                ' are zeroed instead.
                DG.Item(5, Rresht2).Value = Dt_Stoqe.Rows(0).Item(8)
                DG.Item(6, Rresht2).Value = Dt_Stoqe.Rows(0).Item(8)
                DG.Item(7, Rresht2).Value = 0
                DG.Item(8, Rresht2).Value = 0
                DG.Item(9, Rresht2).Value = 0
                DG.Item(10, Rresht2).Value = 0
                DG.Item(11, Rresht2).Value = 0
                DG.Item(12, Rresht2).Value = 0
                DG.Item(13, Rresht2).Value = 0
                DG.Item(14, Rresht2).Value = 0
                DG.Item(15, Rresht2).Value = 0
                DG.Item(16, Rresht2).Value = 0
                DG.Item(17, Rresht2).Value = 0
                DG.Item(18, Rresht2).Value = 0
                DG.Item(19, Rresht2).Value = 0
                DG.Item(20, Rresht2).Value = 0
                DG.Item(21, Rresht2).Value = 0
                DG.Item(22, Rresht2).Value = 0
                ' Column 27 gets Art_ID, while column 1 gets Art_NrIntern, which is the value the
                ' lookup matched on.
                DG.Item(27, Rresht2).Value = Dt_Stoqe.Rows(0).Item(0)
                DG.Item(28, Rresht2).Value = Dt_Stoqe.Rows(0).Item(8)
                DG.Item(29, Rresht2).Value = Dt_Stoqe.Rows(0).Item(8)
                DG.Item(30, Rresht2).Value = Dt_Stoqe.Rows(0).Item(8)
                DG.Item(31, Rresht2).Value = Dt_Stoqe.Rows(0).Item(8)
                DG.Item(37, Rresht2).Value = 0
                ' Column 38 gets Art_Sherbim unchanged. Column 37 is zeroed just before it, as on
                ' every other path.
                DG.Item(38, Rresht2).Value = Dt_Stoqe.Rows(0).Item(10)
                ' On this path the stock column 39 is set to 0 instead of the branch stock
                ' Item(15) that the other paths copy.
                DG.Item(39, Rresht2).Value = 0
                DG.Item(40, Rresht2).Value = 0
                DG.Item(41, Rresht2).Value = 0
                ' This path skips the BUTIK columns 32 to 36 entirely. Columns 42 and 43 both
                ' start at Art_Cmim_Shites_Gar, and Art_Ndrim_Cmim writes a guaranteed price only
                ' when the two later differ.
                DG.Item(42, Rresht2).Value = Dt_Stoqe.Rows(0).Item(17)
                DG.Item(43, Rresht2).Value = Dt_Stoqe.Rows(0).Item(17)
            End If
        Else
            ' When DDVMK is true, net and tax-inclusive prices are kept in separate columns and
            ' column 15 gets the tax rate Item(11).
            If DDVMK = True Then
                ' No matching article means that none of the columns in this branch are written,
                ' including the identity columns 1 to 3.
                If Dt_Stoqe.Rows.Count <> 0 Then
                    ' The row index is read once. If the current row changes while this runs, the
                    ' writes still go to the row that was current at this point.
                    Rresht = DG.CurrentRow.Index

                    'Ne rast se eshte 0 Dilja 3
                    If Konto = "663" Or Konto = "633" = True Then


                        DG.Item(1, Rresht).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht).Value = Dt_Stoqe.Rows(0).Item(4)
                        ' Column 4 starts at 1 here and on every path except document type 663130.
                        ' In Art_Ndrim_Cmim, column 4 is the numeric gate for confirmed price
                        ' updates.
                        DG.Item(4, Rresht).Value = 1
                        ' Columns 5/6, 9/10 and 11/12 each get the supplier pair Item(7)/Item(8),
                        ' net first and tax-inclusive second.
                        DG.Item(5, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(6, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        DG.Item(7, Rresht).Value = 0
                        DG.Item(8, Rresht).Value = 0
                        DG.Item(9, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(10, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        DG.Item(11, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(12, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)

                        ' Columns 13 and 14 hold Item(8) minus Item(7), passed through NUmDec2
                        ' with 4. For example, 118 and 100 give 18.
                        DG.Item(13, Rresht).Value = NUmDec2(Dt_Stoqe.Rows(0).Item(8) - Dt_Stoqe.Rows(0).Item(7), 4)
                        DG.Item(14, Rresht).Value = NUmDec2(Dt_Stoqe.Rows(0).Item(8) - Dt_Stoqe.Rows(0).Item(7), 4)

                        ' Inside this branch DDVMK is already true, so column 15 always receives
                        ' the tax rate Item(11) here. Art_Ndrim_Cmim later passes that rate to the
                        ' supplier and sale price updates.
                        If DDVMK = True Then
                            DG.Item(15, Rresht).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht).Value = 0
                        End If
                        ' Column 16 is reset to 0 so that it holds 0, not a stale value, when the
                        ' margin below is skipped for a zero supplier price.
                        DG.Item(16, Rresht).Value = 0
                        ' Column 17 is the absolute gap between Item(5) and Item(7). For example,
                        ' 150 and 100 give 50. Column 16 is recomputed as a percentage further
                        ' down.
                        DG.Item(17, Rresht).Value = Dt_Stoqe.Rows(0).Item(5) - Dt_Stoqe.Rows(0).Item(7)

                        ' A supplier account prefix that is not numeric skips the 663/633/660
                        ' checks and goes straight to the Prg_Cena_Org_ED choice.
                        If IsNumeric(Konto_Dob) = True Then
                            If Konto_Dob = "663" Or Konto_Dob = "633" = True Then
                                ' With a 663 or 633 supplier prefix, the sale columns take the
                                ' stored retail pair Item(5)/Item(6), and column 20 repeats the
                                ' tax-inclusive Item(6).
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                ' Columns 21 and 22 take the tax out of the tax-inclusive Item(6)
                                ' using the rate in Item(11). For example, 120 at a rate of 20
                                ' gives 120 / 1.2 = 100, so the tax is 20. Column 30 holds that
                                ' 100. A rate of 0 divides by 1 and leaves 21 and 22 at 0.
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - (Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - (Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))


                                ' Columns 28/29 record the supplier pair as loaded. Art_Ndrim_Cmim
                                ' compares column 29 with column 10, and both start at Item(8),
                                ' for example 118 and 118, so only a later edit of column 10
                                ' triggers a supplier price update.
                                DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                ' Column 31 and column 19 both start at Item(6). Art_Ndrim_Cmim
                                ' pushes a new sale price only when column 19 is later changed
                                ' away from the value kept in column 31.
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)

                            ElseIf Konto_Dob = "660" = True Then
                                ' Only 0 is tested here. Any other Prg_Odluka_Zadolzenie value,
                                ' including 2, takes Item(7) and Item(8). The 310/630 branch
                                ' handles 2 separately.
                                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                    ' Item(12)/Item(13) is the wholesale pair Art_Cmimi_Shumic and
                                    ' Art_Cmimi_Shumic_DDV. The tax in columns 21/22 is
                                    ' back-calculated from Item(13) with the rate: 118 at 18 gives
                                    ' 118 − 100 = 18.
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(13) - (Dt_Stoqe.Rows(0).Item(13) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(13) - (Dt_Stoqe.Rows(0).Item(13) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                Else
                                    ' For any Prg_Odluka_Zadolzenie other than 0, the sale side
                                    ' repeats the supplier pair, so columns 18/19 equal columns
                                    ' 9/10.
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(8) - (Dt_Stoqe.Rows(0).Item(8) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(8) - (Dt_Stoqe.Rows(0).Item(8) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                End If

                                ' A Prg_Odluka_NabCeni value of 3 puts Art_Cmimi_Plan_Furn
                                ' (Item(14)) into both columns 28 and 29, so the net and gross
                                ' purchase columns hold the same figure.
                                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                                Else
                                    ' Without setting 3, columns 28/29 hold the supplier pair and
                                    ' so match columns 9/10, which keeps the supplier check in
                                    ' Art_Ndrim_Cmim at no difference.
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                End If

                                ' Columns 30/31 follow the same setting as 18/19 above, so column
                                ' 31 starts equal to column 19 for either value.
                                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                                Else
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                End If

                            Else
                                ' With Prg_Cena_Org_ED at 0, prices come from Item(6). Any other
                                ' value uses the branch price Item(16). That price is 0 when
                                ' art_oe has no row for this article and OEja, which zeroes
                                ' columns 18 to 22, 30 and 31.
                                If My.Settings.Prg_Cena_Org_ED = 0 Then
                                    ' Column 18 is Item(6) with the tax removed, not the stored
                                    ' net Item(5). For example, Item(6) of 118 at a rate of 18
                                    ' gives 100 in columns 18 and 30, whatever Item(5) holds.
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - (Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - (Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))

                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                Else
                                    ' Item(16) is treated as tax-inclusive. For example, 120 at a
                                    ' rate of 20 gives 100 in columns 18 and 30 and 20 in columns
                                    ' 21 and 22.
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) - (Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) - (Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                    ' The purchase columns 28/29 stay on the catalogue supplier
                                    ' pair even when the sale side comes from the branch price
                                    ' Item(16).
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                End If


                            End If
                        Else
                            ' This is reached when the supplier account prefix is not numeric. It
                            ' makes the same choice as the final Else of the numeric check above.
                            If My.Settings.Prg_Cena_Org_ED = 0 Then
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - (Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - (Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))

                                ' The purchase pair here matches the numeric-prefix paths, so only
                                ' the sale columns depend on Prg_Cena_Org_ED.
                                DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                            Else
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) - (Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) - (Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                            End If
                        End If
                        DG.Item(27, Rresht).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' The margin uses the stored retail net Item(5) over the supplier net
                        ' Item(7), not the sale columns just written. A branch price placed in
                        ' column 18 therefore does not affect column 16.
                        CmimiFurnPaTVSH = NotNull(Dt_Stoqe.Rows(0).Item(5), 0)
                        CmimiFurnMeTVSH = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        ' Any exception raised while computing or writing the margin is only shown
                        ' in a message box, and the fill then goes on to columns 37 to 39 and the
                        ' later ones.
                        Try
                            ' Column 16 becomes the percentage margin of Item(5) over Item(7). For
                            ' example, 150 over 100 gives (15000 - 10000) / 100 = 50. A zero Item(7)
                            ' has no margin (Double division would give Infinity or NaN), so the 0
                            ' written to column 16 earlier stays, as in the paths below.
                            Ndryshim = (CmimiFurnPaTVSH * 100 - CmimiFurnMeTVSH * 100) / CmimiFurnMeTVSH
                            If CmimiFurnMeTVSH <> 0 Then DG.Item(16, Rresht).Value = Ndryshim
                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try

                        DG.Item(37, Rresht).Value = 0
                        DG.Item(38, Rresht).Value = Dt_Stoqe.Rows(0).Item(10)
                        ' Column 38 gets Art_Sherbim and column 39 gets the OEja stock. The query
                        ' already turns missing stock into 0.
                        DG.Item(39, Rresht).Value = Dt_Stoqe.Rows(0).Item(15)

                    ElseIf Konto = "660" = True Then

                        ' The 660 path fills the same identity columns 1 to 3 and sets column 4 to
                        ' 1, but it treats the purchase and margin columns differently from the
                        ' 663/633 path.
                        DG.Item(1, Rresht).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht).Value = Dt_Stoqe.Rows(0).Item(4)
                        DG.Item(4, Rresht).Value = 1
                        DG.Item(5, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(6, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        DG.Item(7, Rresht).Value = 0
                        DG.Item(8, Rresht).Value = 0
                        DG.Item(9, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(10, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        ' Column 11 and the margin columns 13 and 14 are 0 here, while the 663/633
                        ' path copies the supplier pair into 11 and the tax gap into 13/14.
                        DG.Item(11, Rresht).Value = 0
                        If DDVMK = True Then
                            DG.Item(15, Rresht).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht).Value = 0
                        End If

                        DG.Item(13, Rresht).Value = 0
                        DG.Item(14, Rresht).Value = 0
                        DG.Item(16, Rresht).Value = 0

                        ' Prg_Odluka_Zadolzenie picks the source for columns 18/19 here and for
                        ' 30/31 further down. A value of 0 uses Item(12)/Item(13), 2 uses
                        ' Item(5)/Item(6), and any other value uses Item(7)/Item(8). Both blocks
                        ' test the same setting with the same mapping.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                        ElseIf My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                            DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                            DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                        Else
                            DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        End If

                        ' Columns 20 to 22 are zeroed on this path, so no tax amount is shown for
                        ' the sale price, even when DDVMK gives column 15 a rate.
                        DG.Item(20, Rresht).Value = 0
                        DG.Item(21, Rresht).Value = 0
                        DG.Item(22, Rresht).Value = 0

                        'Pjesa e Cmimeve Shites
                        DG.Item(27, Rresht).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' Here the purchase columns 28/29 always take the supplier pair. The
                        ' Prg_Odluka_NabCeni check is made only in the 660 supplier sub-branch of
                        ' the 663/633 and 310/630 paths.
                        DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                        ElseIf My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                            DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                            DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                        Else
                            DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        End If


                        ' In the 660 paths the margin is measured from Item(12) rather than
                        ' Item(5), whatever Prg_Odluka_Zadolzenie is set to. For example, 130 over
                        ' 100 gives 30.
                        CmimiFurnPaTVSH2 = NotNull(Dt_Stoqe.Rows(0).Item(12), 0)
                        CmimiFurnMeTVSh2 = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        Try
                            Ndryshim1 = (CmimiFurnPaTVSH2 * 100 - CmimiFurnMeTVSh2 * 100) / CmimiFurnMeTVSh2

                            If CmimiFurnMeTVSh2 <> 0 Then DG.Item(16, Rresht).Value = Ndryshim1

                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try
                        DG.Item(37, Rresht).Value = 0
                        DG.Item(38, Rresht).Value = Dt_Stoqe.Rows(0).Item(10)
                        ' The stock and Art_Sherbim columns are written after the margin, just as
                        ' on the 663/633 path.
                        DG.Item(39, Rresht).Value = Dt_Stoqe.Rows(0).Item(15)

                    ElseIf Konto = "310" Or Konto = "630" = True Then

                        ' The 310/630 path reads stored price pairs for the tax columns, except
                        ' where it uses the branch price, and it can swap the supplier price for
                        ' the planned price.
                        DG.Item(1, Rresht).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht).Value = Dt_Stoqe.Rows(0).Item(4)
                        DG.Item(4, Rresht).Value = 1
                        DG.Item(7, Rresht).Value = 0
                        DG.Item(8, Rresht).Value = 0
                        ' With Prg_Odluka_NabCeni at 3, the planned supplier price Item(14) fills
                        ' all six purchase columns 5, 6 and 9 to 12. Columns 13/14 are 0 because
                        ' net and gross are the same figure.
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            DG.Item(5, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                            DG.Item(6, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                            DG.Item(9, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                            DG.Item(10, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                            DG.Item(11, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                            DG.Item(12, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                            DG.Item(13, Rresht).Value = 0
                            DG.Item(14, Rresht).Value = 0


                        Else
                            ' Otherwise the mapping matches the 663/633 path: the supplier pair in
                            ' 5/6, 9/10 and 11/12, and the tax gap in 13/14. For example, 118 −
                            ' 100 gives 18.
                            DG.Item(5, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(6, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                            DG.Item(9, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(10, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                            DG.Item(11, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(12, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                            DG.Item(13, Rresht).Value = NUmDec2(Dt_Stoqe.Rows(0).Item(8) - Dt_Stoqe.Rows(0).Item(7), 4)
                            DG.Item(14, Rresht).Value = NUmDec2(Dt_Stoqe.Rows(0).Item(8) - Dt_Stoqe.Rows(0).Item(7), 4)

                        End If
                        ' DDVMK is true throughout this outer branch, so column 15 always receives
                        ' Item(11) here.
                        If DDVMK = True Then
                            DG.Item(15, Rresht).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht).Value = 0
                        End If
                        DG.Item(16, Rresht).Value = 0
                        DG.Item(17, Rresht).Value = Dt_Stoqe.Rows(0).Item(5) - Dt_Stoqe.Rows(0).Item(7)

                        ' A supplier prefix such as "ABC" fails IsNumeric and goes to the
                        ' Prg_Cena_Org_ED choice at the end of this branch.
                        If IsNumeric(Konto_Dob) = True Then
                            If Konto_Dob = "663" Or Konto_Dob = "633" = True Then
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                ' In this branch the tax columns 21 and 22 are the gap between two
                                ' stored prices (Item(6) - Item(5)), not a back-calculation from
                                ' the rate Item(11) as in the 663/633 branch. The two results
                                ' agree only while the stored prices match the rate.
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)

                                ' With setting 3, columns 10 and 29 both hold Item(14). Otherwise
                                ' both hold Item(8). Either way, the supplier price check in
                                ' Art_Ndrim_Cmim starts with no difference.
                                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                                Else
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                End If

                                ' Columns 30/31 repeat the retail pair written to 18/19, so the
                                ' sale price check starts equal.
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)

                            ElseIf Konto_Dob = "660" = True Then
                                ' The three-way choice matches the 660 path, but here the tax
                                ' columns hold the stored gap. For example, Item(13) of 118 and
                                ' Item(12) of 100 give 18 in columns 21/22.
                                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(13) - Dt_Stoqe.Rows(0).Item(12)
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(13) - Dt_Stoqe.Rows(0).Item(12)
                                ElseIf My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)
                                Else
                                    DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                    DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                    DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(8) - Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(8) - Dt_Stoqe.Rows(0).Item(7)
                                End If


                                If My.Settings.Prg_Odluka_NabCeni = 3 Then
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(14)
                                Else
                                    DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                End If
                                ' Columns 30/31 use the same three-way mapping as columns 18/19
                                ' above, so column 31 equals column 19 on each setting.
                                If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)

                                ElseIf My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                Else
                                    DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                    DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                End If

                            Else
                                ' Any other numeric supplier prefix uses the stored retail pair
                                ' Item(5)/Item(6). The tax is their difference, and no rate is
                                ' applied.
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)

                                DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)

                            End If
                        Else
                            ' With Prg_Cena_Org_ED at 0 and a non-numeric supplier prefix, column
                            ' 18 keeps the stored net Item(5). The 663/633 path instead divides
                            ' Item(6) by the rate.
                            If My.Settings.Prg_Cena_Org_ED = 0 Then
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(6) - Dt_Stoqe.Rows(0).Item(5)

                                DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(5)
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(6)
                            Else
                                ' The branch-price path still back-calculates from Item(16) using
                                ' Item(11), as in the 663/633 branch, even though the rest of this
                                ' branch uses stored price pairs.
                                DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                DG.Item(20, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                                DG.Item(21, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) - (Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                DG.Item(22, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) - (Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1))
                                DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                                DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                                DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(16) / ((Dt_Stoqe.Rows(0).Item(11) / 100) + 1)
                                DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(16)
                            End If
                        End If
                        ' Art_ID goes to column 27 only after the supplier-prefix choice, so every
                        ' sub-branch above leaves it the same.
                        DG.Item(27, Rresht).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' As on the 663/633 path, the margin here is retail net Item(5) over
                        ' supplier net Item(7). For example, 150 over 100 gives 50.
                        CmimiFurnPaTVSH1 = NotNull(Dt_Stoqe.Rows(0).Item(5), 0)
                        CmimiFurnMeTVSH1 = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        Try
                            Ndryshim2 = (CmimiFurnPaTVSH1 * 100 - CmimiFurnMeTVSH1 * 100) / CmimiFurnMeTVSH1

                            If CmimiFurnMeTVSH1 <> 0 Then DG.Item(16, Rresht).Value = Ndryshim2

                        Catch ex As Exception
                            MsgBox(ex.ToString)

                        End Try

                        DG.Item(37, Rresht).Value = 0
                        DG.Item(38, Rresht).Value = Dt_Stoqe.Rows(0).Item(10)
                        ' The branch stock goes to column 39 on this path too, and the BUTIK and
                        ' guaranteed-price columns follow after the account branches.
                        DG.Item(39, Rresht).Value = Dt_Stoqe.Rows(0).Item(15)

                    Else


                        ' Any other account prefix leaves the margin columns 13, 14 and 20 to 22
                        ' at 0. Columns 11 and 12 repeat the supplier prices Item(7) and Item(8).
                        DG.Item(1, Rresht).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht).Value = Dt_Stoqe.Rows(0).Item(4)
                        DG.Item(4, Rresht).Value = 1
                        ' On this fallback path, columns 5/6 and 9/10 get the supplier pair
                        ' Item(7)/Item(8), the same as on the 663/633 path.
                        DG.Item(5, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(6, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        DG.Item(7, Rresht).Value = 0
                        DG.Item(8, Rresht).Value = 0
                        DG.Item(9, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(10, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        DG.Item(11, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(12, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        If DDVMK = True Then
                            DG.Item(15, Rresht).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht).Value = 0
                        End If
                        DG.Item(13, Rresht).Value = 0
                        DG.Item(14, Rresht).Value = 0
                        DG.Item(16, Rresht).Value = 0
                        ' Only 0 is tested here. Any other value, including 2, uses the supplier
                        ' pair, whereas on the 660 path a value of 2 selects the retail pair.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                        Else
                            DG.Item(18, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(19, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        End If

                        DG.Item(20, Rresht).Value = 0
                        DG.Item(21, Rresht).Value = 0
                        DG.Item(22, Rresht).Value = 0

                        'Pjesa e Cmimeve Shites
                        DG.Item(27, Rresht).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' The purchase columns 28/29 repeat columns 9/10, so the supplier price
                        ' check starts equal.
                        DG.Item(28, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(29, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        ' Columns 30/31 follow the same test as columns 18/19, so the sale price
                        ' check also starts equal.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(13)
                        Else
                            DG.Item(30, Rresht).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(31, Rresht).Value = Dt_Stoqe.Rows(0).Item(8)
                        End If

                        ' The margin on this fallback path uses the wholesale net Item(12), as on
                        ' the 660 path, and not the retail Item(5).
                        CmimiFurnPaTVSH4 = NotNull(Dt_Stoqe.Rows(0).Item(12), 0)
                        CmimiFurnMeTVSh4 = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        Try
                            Ndryshim4 = (CmimiFurnPaTVSH4 * 100 - CmimiFurnMeTVSh4 * 100) / CmimiFurnMeTVSh4

                            If CmimiFurnMeTVSh4 <> 0 Then DG.Item(16, Rresht).Value = Ndryshim4

                        Catch ex As Exception
                            MsgBox(ex.ToString)

                        End Try

                        ' Column 37 is zeroed on every path in this method.
                        DG.Item(37, Rresht).Value = 0
                        DG.Item(38, Rresht).Value = Dt_Stoqe.Rows(0).Item(10)
                        DG.Item(39, Rresht).Value = Dt_Stoqe.Rows(0).Item(15)

                    End If


                    ' Option Compare Text makes this match regardless of case.
                    If My.Settings.Prg_llojProgrami = "BUTIK" Then

                        ' The text of Art_ID must be at least 13 characters long here, or
                        ' Substring throws. Character 5 is not read. Positions 6-7 are passed to
                        ' Kthe_Kond_Ngjyren and positions 11-12 to Kthe_Kond_Grupen.
                        DG.Item(32, Rresht).Value = NotNull(Dt_Stoqe.Rows(0).Item(0), "").ToString.Substring(0, 5)    'Kodi Sektorit
                        DG.Item(34, Rresht).Value = Kthe_Kond_Ngjyren(NotNull(Dt_Stoqe.Rows(0).Item(0), 0).ToString.Substring(6, 2))  'ngjyra
                        ' Characters 8 to 10 of Art_ID, counted from 0, go into column 35 as they
                        ' are, with no lookup. The two other slices go through Kthe_Kond_Ngjyren
                        ' and Kthe_Kond_Grupen.
                        DG.Item(35, Rresht).Value = NotNull(Dt_Stoqe.Rows(0).Item(0), "").ToString.Substring(8, 3)      'Dizajni
                        DG.Item(36, Rresht).Value = Kthe_Kond_Grupen(NotNull(Dt_Stoqe.Rows(0).Item(0), "").ToString.Substring(11, 2))  'Kodi Grupit

                    End If

                    ' Columns 42 and 43 get Art_Cmim_Shites_Gar on every account path, after the
                    ' branch-specific columns have been written.
                    DG.Item(42, Rresht).Value = Dt_Stoqe.Rows(0).Item(17)
                    DG.Item(43, Rresht).Value = Dt_Stoqe.Rows(0).Item(17)

                End If

            Else
                ' When DDVMK is false, no tax is added to any price. Every gross column repeats
                ' the net figure taken from Item(7), Item(5) or Item(12), and column 15 gets 0.
                If Dt_Stoqe.Rows.Count <> 0 Then
                    ' As in the DDVMK branch, the index is read once and reused for every write on
                    ' this path.
                    Rresht1 = DG.CurrentRow.Index

                    ' Only "663" is matched here. "633", which joins 663 in the DDVMK branch,
                    ' falls through to the final Else.
                    If Konto = "663" = True Then


                        ' Without VAT the 663 path mirrors the DDVMK 663/633 path column for
                        ' column, but it takes Item(7) for every purchase column and Item(5) for
                        ' every sale column.
                        DG.Item(1, Rresht1).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht1).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht1).Value = Dt_Stoqe.Rows(0).Item(4)
                        DG.Item(4, Rresht1).Value = 1
                        DG.Item(5, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(6, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(7, Rresht1).Value = 0
                        DG.Item(8, Rresht1).Value = 0
                        DG.Item(9, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(10, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(11, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(12, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(12, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)

                        DG.Item(13, Rresht1).Value = 0
                        DG.Item(14, Rresht1).Value = 0
                        ' DDVMK is false throughout this outer branch, so column 15 always
                        ' receives 0 here.
                        If DDVMK = True Then
                            DG.Item(15, Rresht1).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht1).Value = 0
                        End If
                        DG.Item(16, Rresht1).Value = 0
                        ' Column 17 is the gap between retail net and supplier net. For example,
                        ' 150 − 100 gives 50. The other two paths in this branch write 0 here.
                        DG.Item(17, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5) - Dt_Stoqe.Rows(0).Item(7)

                        ' Columns 18 to 20 all hold Item(5). Columns 21/22 are 0 because no tax is
                        ' split out.
                        DG.Item(18, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(19, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(20, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(21, Rresht1).Value = 0
                        DG.Item(22, Rresht1).Value = 0

                        DG.Item(27, Rresht1).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' Columns 10 and 29 both hold Item(7), and columns 19 and 31 both hold
                        ' Item(5), so the two price checks in Art_Ndrim_Cmim start equal.
                        DG.Item(28, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(29, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(30, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(31, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)

                        ' The margin is retail net Item(5) over supplier net Item(7). For example,
                        ' 150 over 100 gives 50.
                        CmimiFurnPaTVSHShMas = NotNull(Dt_Stoqe.Rows(0).Item(5), 0)
                        CmimiFurnMeTVSH1ShMas = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        Try
                            Ndryshim3 = (CmimiFurnPaTVSHShMas * 100 - CmimiFurnMeTVSH1ShMas * 100) / CmimiFurnMeTVSH1ShMas

                            If CmimiFurnMeTVSH1ShMas <> 0 Then DG.Item(16, Rresht1).Value = Ndryshim3

                        Catch ex As Exception
                            MsgBox(ex.ToString)

                        End Try

                        DG.Item(37, Rresht1).Value = 0
                        DG.Item(38, Rresht1).Value = Dt_Stoqe.Rows(0).Item(10)
                        DG.Item(39, Rresht1).Value = Dt_Stoqe.Rows(0).Item(15)

                    ElseIf Konto = "660" = True Then

                        ' The non-VAT 660 path takes its sale figures from the wholesale net
                        ' Item(12) or from Item(7), depending on Prg_Odluka_Zadolzenie.
                        DG.Item(1, Rresht1).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht1).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht1).Value = Dt_Stoqe.Rows(0).Item(4)
                        DG.Item(4, Rresht1).Value = 1
                        DG.Item(5, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(6, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(7, Rresht1).Value = 0
                        DG.Item(8, Rresht1).Value = 0
                        DG.Item(9, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(10, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(11, Rresht1).Value = 0
                        If DDVMK = True Then
                            DG.Item(15, Rresht1).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht1).Value = 0
                        End If

                        DG.Item(12, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(13, Rresht1).Value = 0
                        DG.Item(14, Rresht1).Value = 0
                        DG.Item(16, Rresht1).Value = 0
                        ' Column 17 is 0 here, while the non-VAT 663 path stores the
                        ' retail-to-supplier gap in it.
                        DG.Item(17, Rresht1).Value = 0

                        ' A value of 0 takes the net Item(12) for columns 18 to 20. Any other
                        ' value, including 2, takes Item(7).
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            DG.Item(18, Rresht1).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(19, Rresht1).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(20, Rresht1).Value = Dt_Stoqe.Rows(0).Item(12)
                        Else
                            DG.Item(18, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(19, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(20, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        End If

                        DG.Item(21, Rresht1).Value = 0
                        DG.Item(22, Rresht1).Value = 0

                        'Pjesa e Cmimeve Shites
                        DG.Item(27, Rresht1).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' Columns 28/29 both hold Item(7), as does column 10, so the supplier
                        ' check starts equal.
                        DG.Item(28, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(29, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        ' Columns 30/31 use the same test as 18 to 20, so column 31 equals column
                        ' 19.
                        If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                            DG.Item(30, Rresht1).Value = Dt_Stoqe.Rows(0).Item(12)
                            DG.Item(31, Rresht1).Value = Dt_Stoqe.Rows(0).Item(12)
                        Else
                            DG.Item(30, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                            DG.Item(31, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        End If

                        ' The margin is measured from the wholesale net Item(12). For example, 130
                        ' over 100 gives 30.
                        CmimiFurnPaTVSH3 = NotNull(Dt_Stoqe.Rows(0).Item(12), 0)
                        CmimiFurnMeTVSh3 = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        Try
                            Ndryshim1 = (CmimiFurnPaTVSH3 * 100 - CmimiFurnMeTVSh3 * 100) / CmimiFurnMeTVSh3

                            If CmimiFurnMeTVSh3 <> 0 Then DG.Item(16, Rresht1).Value = Ndryshim1

                        Catch ex As Exception
                            MsgBox(ex.ToString)

                        End Try

                        DG.Item(37, Rresht1).Value = 0
                        DG.Item(38, Rresht1).Value = Dt_Stoqe.Rows(0).Item(10)
                        DG.Item(39, Rresht1).Value = Dt_Stoqe.Rows(0).Item(15)

                    Else


                        ' Any prefix other than 663 or 660, including 633, lands here and fills
                        ' the sale side from the retail net Item(5).
                        DG.Item(1, Rresht1).Value = Dt_Stoqe.Rows(0).Item(1)
                        DG.Item(2, Rresht1).Value = Dt_Stoqe.Rows(0).Item(2)
                        DG.Item(3, Rresht1).Value = Dt_Stoqe.Rows(0).Item(4)
                        DG.Item(4, Rresht1).Value = 1
                        DG.Item(5, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(6, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(7, Rresht1).Value = 0
                        DG.Item(8, Rresht1).Value = 0
                        DG.Item(9, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(10, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(11, Rresht1).Value = 0
                        If DDVMK = True Then
                            DG.Item(15, Rresht1).Value = Dt_Stoqe.Rows(0).Item(11)
                        Else
                            DG.Item(15, Rresht1).Value = 0
                        End If
                        DG.Item(12, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(13, Rresht1).Value = 0
                        DG.Item(14, Rresht1).Value = 0
                        DG.Item(16, Rresht1).Value = 0
                        ' Column 17 is 0 on this path, although its margin in column 16 is
                        ' computed from Item(5) exactly as on the 663 path.
                        DG.Item(17, Rresht1).Value = 0

                        ' The sale columns come from Item(5) alone, with no tax split, so columns
                        ' 21 and 22 stay 0.
                        DG.Item(18, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(19, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(20, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(21, Rresht1).Value = 0
                        DG.Item(22, Rresht1).Value = 0


                        DG.Item(27, Rresht1).Value = Dt_Stoqe.Rows(0).Item(0)
                        ' Columns 28/29 hold the supplier net, and columns 30/31 hold the retail
                        ' net, so both price checks start equal.
                        DG.Item(28, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(29, Rresht1).Value = Dt_Stoqe.Rows(0).Item(7)
                        DG.Item(30, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)
                        DG.Item(31, Rresht1).Value = Dt_Stoqe.Rows(0).Item(5)

                        ' The margin is retail net Item(5) over supplier net Item(7), the same
                        ' formula the non-VAT 663 path uses.
                        CmimiFurnPaTVSHShMas1 = NotNull(Dt_Stoqe.Rows(0).Item(5), 0)
                        CmimiFurnMeTVSh1ShMas1 = NotNull(Dt_Stoqe.Rows(0).Item(7), 0)

                        Try
                            Ndryshim3 = (CmimiFurnPaTVSHShMas1 * 100 - CmimiFurnMeTVSh1ShMas1 * 100) / CmimiFurnMeTVSh1ShMas1

                            If CmimiFurnMeTVSh1ShMas1 <> 0 Then DG.Item(16, Rresht1).Value = Ndryshim3

                        Catch ex As Exception
                            MsgBox(ex.ToString)

                        End Try

                        DG.Item(37, Rresht1).Value = 0
                        DG.Item(38, Rresht1).Value = Dt_Stoqe.Rows(0).Item(10)
                        DG.Item(39, Rresht1).Value = Dt_Stoqe.Rows(0).Item(15)


                    End If

                    ' The BUTIK split is the same as in the DDVMK branch, so Art_ID here must also
                    ' be at least 13 characters long.
                    If My.Settings.Prg_llojProgrami = "BUTIK" Then

                        DG.Item(32, Rresht1).Value = NotNull(Dt_Stoqe.Rows(0).Item(0), "").ToString.Substring(0, 5)    'Kodi Sektorit
                        DG.Item(34, Rresht1).Value = Kthe_Kond_Ngjyren(NotNull(Dt_Stoqe.Rows(0).Item(0), 0).ToString.Substring(6, 2))  'ngjyra
                        DG.Item(35, Rresht1).Value = NotNull(Dt_Stoqe.Rows(0).Item(0), "").ToString.Substring(8, 3)      'Dizajni
                        DG.Item(36, Rresht1).Value = Kthe_Kond_Grupen(NotNull(Dt_Stoqe.Rows(0).Item(0), "").ToString.Substring(11, 2))  'Kodi Grupit

                    End If

                    ' Columns 42 and 43 get the same guaranteed price, so Art_ND_Cmim writes no
                    ' guaranteed price until one of them is edited.
                    DG.Item(42, Rresht1).Value = Dt_Stoqe.Rows(0).Item(17)
                    DG.Item(43, Rresht1).Value = Dt_Stoqe.Rows(0).Item(17)

                End If
            End If
        End If


    End Sub

End Class
