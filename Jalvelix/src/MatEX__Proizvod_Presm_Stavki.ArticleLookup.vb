' Fills the current row of the DG grid from an article record and its material normative held in
' MySQL, and also resolves article names and reads the latest selling price. Both ID lookups read
' the article by its internal number, fill identity, unit, tax and price columns of DG's current
' row, then load the normative lines into DG2 and sum their line values into txt_Nor_Cena.
' ArtID_Kerko_Prosecna prices each normative line through Prosecna_Nabavna_Cena for the year of
' cmb_Data and, when the sum is positive, takes the sale price from Kthe_Posledna_Prodazna_Cena.
' ArtID_Kerko_PlanCena uses plan prices from the article and the stored normative prices, and
' warns when they disagree. Option Compare Text makes the string comparisons here, such as the
' account prefix checks, case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

#Region "Prebaruvanje Po ID , Po Broj Na Fiskalna Kasa i Po Broj  Vo Dokument"

    ''' <summary>
    ''' Looks up the article whose Art_NrIntern equals artikulli_id and prices the current DG row
    ''' from its normative using average purchase prices, but only if Art_Prodhim is 1. An unknown
    ''' article changes nothing. Exceptions not caught by the inner handlers are shown in a message
    ''' box, and the row keeps whatever was written before the failure. These include a missing
    ''' current row and account text shorter than three characters.
    ''' </summary>
    Private Sub ArtID_Kerko_Prosecna(ByVal artikulli_id As String)
        Try

            ' The connection stays open only for the fill, and the normative query below uses its
            ' own connection.
            Dim cnn As New MySqlConnection
            With cnn
                Dim tbl As New DataTable
                .ConnectionString = My.Settings.DBConnStr
                ' The code reads the result by position: 0 Art_ID, 1 Art_NrIntern, 2 Art_Emri, 6
                ' Tatim_Perqin, 7 Art_Prodhim, 8 Art_Njesia. Reordering the select list shifts
                ' every assignment below. The join with the tax table means an article without a
                ' matching tax row is not found.
                Dim strSQL As String = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Prodhim , art.Art_Njesia FROM 	art, 	llojtatimesh  WHERE 	art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

                .Open()
                Dim da1 As New MySqlDataAdapter(strSQL, cnn)
                da1.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
                da1.Fill(tbl)
                .Close()

                ' The year of the document date is passed to Prosecna_Nabavna_Cena for each
                ' normative line.
                Dim CDate_CM As Date = CDate(cmb_Data.Value)

                If tbl.Rows.Count <> 0 Then
                    ' Only rows with Art_Prodhim equal to 1 get priced; any other value goes to
                    ' the warning branch that blanks the row.
                    If tbl.Rows(0)(7) = 1 Then

                        Dim a As Integer
                        Dim RedIndex As Integer
                        RedIndex = DG.CurrentRow.Index

                        ' Both branches write the same values, so the 633 or 630 prefix does not
                        ' change the result here. Substring needs at least three characters in
                        ' txt_PR1_konto.
                        If txt_PR1_konto.Text.Substring(0, 3) = "633" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then

                            ' Column 4 (quantity) starts at 1, and columns 5 to 9 and 11 to 19
                            ' start at 0. The one exception is column 16, which is not touched
                            ' here and is set only when the normative sum is positive.
                            DG.Item(1, RedIndex).Value = tbl.Rows(0)(1)
                            DG.Item(2, RedIndex).Value = tbl.Rows(0)(2)
                            DG.Item(3, RedIndex).Value = tbl.Rows(0)(8)
                            DG.Item(4, RedIndex).Value = 1
                            DG.Item(5, RedIndex).Value = 0
                            DG.Item(6, RedIndex).Value = 0
                            DG.Item(7, RedIndex).Value = 0
                            DG.Item(8, RedIndex).Value = 0
                            DG.Item(9, RedIndex).Value = 0
                            ' Column 10 holds the tax percent only when Firma_EdbMK is nonzero.
                            ' With 0 it stays 0, which later makes column 14 equal to column 13
                            ' and column 17 zero.
                            If My.Settings.Firma_EdbMK = 0 Then
                                DG.Item(10, RedIndex).Value = 0
                            Else
                                DG.Item(10, RedIndex).Value = tbl.Rows(0)(6)
                            End If
                            DG.Item(11, RedIndex).Value = 0
                            DG.Item(12, RedIndex).Value = 0
                            DG.Item(13, RedIndex).Value = 0
                            DG.Item(14, RedIndex).Value = 0
                            DG.Item(15, RedIndex).Value = 0
                            DG.Item(17, RedIndex).Value = 0
                            DG.Item(18, RedIndex).Value = 0
                            DG.Item(19, RedIndex).Value = 0
                            ' Column 20 keeps the Art_ID key, while column 1 shows the internal
                            ' number.
                            DG.Item(20, RedIndex).Value = tbl.Rows(0)(0)

                        Else

                            DG.Item(1, RedIndex).Value = tbl.Rows(0)(1)
                            DG.Item(2, RedIndex).Value = tbl.Rows(0)(2)
                            DG.Item(3, RedIndex).Value = tbl.Rows(0)(8)
                            DG.Item(4, RedIndex).Value = 1
                            DG.Item(5, RedIndex).Value = 0
                            DG.Item(6, RedIndex).Value = 0
                            DG.Item(7, RedIndex).Value = 0
                            DG.Item(8, RedIndex).Value = 0
                            DG.Item(9, RedIndex).Value = 0
                            If My.Settings.Firma_EdbMK = 0 Then
                                DG.Item(10, RedIndex).Value = 0
                            Else
                                DG.Item(10, RedIndex).Value = tbl.Rows(0)(6)
                            End If
                            DG.Item(11, RedIndex).Value = 0
                            DG.Item(12, RedIndex).Value = 0
                            DG.Item(13, RedIndex).Value = 0
                            DG.Item(14, RedIndex).Value = 0
                            DG.Item(15, RedIndex).Value = 0
                            DG.Item(17, RedIndex).Value = 0
                            DG.Item(18, RedIndex).Value = 0
                            DG.Item(19, RedIndex).Value = 0
                            DG.Item(20, RedIndex).Value = tbl.Rows(0)(0)

                        End If

                        ' DG2 is emptied first so that Insert(a) places each normative line at
                        ' index a in query order.
                        DG2.Rows.Clear()
                        ' The 0 AS ProsNabCena placeholder only keeps the column layout. The price
                        ' comes from Prosecna_Nabavna_Cena, which receives normativ_OrgEd (index
                        ' 5) as its second argument.
                        Dim strSQL2 As String = " SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, 0 AS ProsNabCena, mat_normativ.normativ_fid, mat_normativ.normativ_OrgEd FROM mat_normativ  WHERE mat_normativ.normativ_nrintern = @nrintern;"

                        'Zapolnuvanje na dg2 Grid
                        Try
                            Dim cnnn As New MySqlConnection(My.Settings.DBConnStr)
                            Dim da As MySqlDataAdapter
                            Dim tbll As New DataTable
                            cnnn.Open()
                            tbll.Clear()
                            Dim cmmd1 As New MySqlCommand
                            da = New MySqlDataAdapter(strSQL2, cnnn)
                            ' The normative is keyed by the internal number returned by the first
                            ' query, not by the passed text.
                            da.SelectCommand.Parameters.AddWithValue("@nrintern", tbl.Rows(0)(1))
                            da.Fill(tbll)
                            cnnn.Close()

                            If tbll.Rows.Count > 0 Then
                                For a = 0 To tbll.Rows.Count - 1
                                    DG2.Rows.Insert(a)
                                    DG2.Item(0, a).Value = tbll.Rows(a)(0)
                                    DG2.Item(1, a).Value = tbll.Rows(a)(1)
                                    DG2.Item(2, a).Value = tbll.Rows(a)(2)
                                    DG2.Item(3, a).Value = Prosecna_Nabavna_Cena(tbll.Rows(a)(0).ToString, tbll.Rows(a)(5).ToString, CDate_CM.Year)
                                    DG2.Item(4, a).Value = tbll.Rows(a)(4)
                                    ' Line value is quantity times price rounded to 5 decimals,
                                    ' e.g. 2.5 × 4.12 = 10.3.
                                    DG2.Item(5, a).Value = NUmDec2(CDbl(tbll.Rows(a)(2) * DG2.Item(3, a).Value), 5)
                                Next
                            End If
                        Catch ex As Exception
                            ' After an error, the rows inserted so far are removed, so the total
                            ' below is 0.
                            MsgBox(ex.ToString)
                            DG2.Rows.Clear()
                        End Try

                        ' Rows whose quantity cell is not numeric, such as an empty row, are left
                        ' out of the sum.
                        Dim SumNorCena As Double = 0
                        For a = 0 To DG2.Rows.Count - 1
                            If IsNumeric(DG2.Item(2, a).Value) Then
                                SumNorCena = SumNorCena + DG2.Item(5, a).Value
                            End If
                        Next

                        txt_Nor_Cena.Value = SumNorCena
                        ' With a zero or negative sum, the row keeps the zeros written above and
                        ' no sale price is looked up.
                        If SumNorCena > 0 Then
                            ' The normative total becomes the cost in columns 5, 7, 8 and 9, with
                            ' column 6 at 0.
                            DG.Item(5, DG.CurrentRow.Index).Value = txt_Nor_Cena.Value
                            DG.Item(6, DG.CurrentRow.Index).Value = 0
                            DG.Item(7, DG.CurrentRow.Index).Value = txt_Nor_Cena.Value
                            DG.Item(8, DG.CurrentRow.Index).Value = txt_Nor_Cena.Value
                            DG.Item(9, DG.CurrentRow.Index).Value = txt_Nor_Cena.Value

                            ' The sale price is the latest net price for this article in document
                            ' type 633001 at location Pr1, or 0 if there is none.
                            DG.Item(13, DG.CurrentRow.Index).Value = Kthe_Posledna_Prodazna_Cena(tbl.Rows(0)(1), Pr1, "633001")
                            ' Gross price is net × (1 + tax/100); e.g. net 100 at 18% gives 118.
                            DG.Item(14, DG.CurrentRow.Index).Value = DG.Item(13, DG.CurrentRow.Index).Value * ((DG.Item(10, DG.CurrentRow.Index).Value / 100) + 1)

                            DG.Item(15, DG.CurrentRow.Index).Value = DG.Item(13, DG.CurrentRow.Index).Value
                            DG.Item(16, DG.CurrentRow.Index).Value = DG.Item(14, DG.CurrentRow.Index).Value
                            ' Column 17 is the tax per unit (118 − 100 = 18). Column 18 is that
                            ' tax times the quantity in column 4, which is 1 after the fill above,
                            ' giving 18.
                            DG.Item(17, DG.CurrentRow.Index).Value = DG.Item(14, DG.CurrentRow.Index).Value - DG.Item(13, DG.CurrentRow.Index).Value
                            DG.Item(18, DG.CurrentRow.Index).Value = DG.Item(17, DG.CurrentRow.Index).Value * DG.Item(4, DG.CurrentRow.Index).Value
                            DG.Item(19, DG.CurrentRow.Index).Value = ""
                            ' Column 12 is the margin amount (sale − cost) and column 11 the
                            ' margin percent on cost. With cost 80 and sale 100 they become 20 and
                            ' (10000 − 8000) / 80 = 25. An exception here is ignored, and a cell
                            ' not yet written keeps the 0 set earlier.
                            Try
                                DG.Item(12, DG.CurrentRow.Index).Value = DG.Item(13, DG.CurrentRow.Index).Value - DG.Item(5, DG.CurrentRow.Index).Value
                                DG.Item(11, DG.CurrentRow.Index).Value = ((((100) * DG.Item(15, DG.CurrentRow.Index).Value) - (100 * DG.Item(5, DG.CurrentRow.Index).Value))) / DG.Item(5, DG.CurrentRow.Index).Value
                            Catch ex As Exception

                            End Try
                        End If

                    Else
                        ' The article exists but is not marked for production, so the row is
                        ' blanked. Text columns become empty and columns 4 to 20 become 0, except
                        ' column 16, which is left as it was; DG2 is not changed.
                        MsgBox("За Одбраниот Артикал Нема НОРМАТИВ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")

                        DG.Item(1, DG.CurrentRow.Index).Value = ""
                        DG.Item(2, DG.CurrentRow.Index).Value = ""
                        DG.Item(3, DG.CurrentRow.Index).Value = ""
                        DG.Item(4, DG.CurrentRow.Index).Value = 0

                        DG.Item(5, DG.CurrentRow.Index).Value = 0
                        DG.Item(6, DG.CurrentRow.Index).Value = 0
                        DG.Item(7, DG.CurrentRow.Index).Value = 0
                        DG.Item(8, DG.CurrentRow.Index).Value = 0
                        DG.Item(9, DG.CurrentRow.Index).Value = 0
                        DG.Item(10, DG.CurrentRow.Index).Value = 0

                        DG.Item(11, DG.CurrentRow.Index).Value = 0
                        DG.Item(12, DG.CurrentRow.Index).Value = 0

                        DG.Item(13, DG.CurrentRow.Index).Value = 0
                        DG.Item(14, DG.CurrentRow.Index).Value = 0
                        DG.Item(15, DG.CurrentRow.Index).Value = 0


                        DG.Item(17, DG.CurrentRow.Index).Value = 0
                        DG.Item(18, DG.CurrentRow.Index).Value = 0
                        DG.Item(19, DG.CurrentRow.Index).Value = 0
                        DG.Item(20, DG.CurrentRow.Index).Value = 0


                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Does the same article lookup as ArtID_Kerko_Prosecna but prices the row from plan prices
    ''' stored on the article and on each normative line. No handler surrounds the article query or
    ''' the row fill, so database errors, a missing current row or short account text reach the
    ''' caller. Only the normative load catches and reports its own errors.
    ''' </summary>
    Private Sub ArtID_Kerko_PlanCena(ByVal artikulli_id As String)
        Dim cnn As New MySqlConnection
        With cnn
            Dim tbl As New DataTable
            .ConnectionString = My.Settings.DBConnStr
            ' The result is read by position: 0 Art_ID, 1 Art_NrIntern, 2 Art_Emri, 3
            ' Tatim_Perqin, 4 Art_Prodhim, 5 Art_Njesia, 6 plan purchase price, 7 plan selling
            ' price. These indexes differ from the other lookup, so they cannot be copied between
            ' the two.
            Dim strSQL As String = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, llojtatimesh.Tatim_Perqin, art.Art_Prodhim, art.Art_Njesia, art.Art_Cmimi_Plan_Furn, art.Art_Cmimi_Plan_Shit FROM 	art, 	llojtatimesh WHERE 	art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID;"
            .Open()
            Dim da1 As New MySqlDataAdapter(strSQL, cnn)
            da1.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
            da1.Fill(tbl)
            .Close()
            If tbl.Rows.Count <> 0 Then
                If tbl.Rows(0)(4) = 1 Then

                    Dim a As Integer
                    Dim RedIndex As Integer
                    RedIndex = DG.CurrentRow.Index


                    ' Set to the plan purchase price here, then overwritten below by the rounded
                    ' normative sum.
                    txt_Nor_Cena.Value = tbl.Rows(0)(6)
                    ' Plan prices are written only for accounts starting with 633 or 630; other
                    ' accounts get zeros in the price columns.
                    If txt_PR1_konto.Text.Substring(0, 3) = "633" Or txt_PR1_konto.Text.Substring(0, 3) = "630" Then

                        DG.Item(1, RedIndex).Value = tbl.Rows(0)(1)
                        DG.Item(2, RedIndex).Value = tbl.Rows(0)(2)
                        DG.Item(3, RedIndex).Value = tbl.Rows(0)(5)
                        DG.Item(4, RedIndex).Value = 1
                        ' The plan purchase price goes to cost columns 5, 7, 8 and 9, and the plan
                        ' selling price to columns 13 and 15.
                        DG.Item(5, RedIndex).Value = tbl.Rows(0)(6)
                        DG.Item(6, RedIndex).Value = 0
                        DG.Item(7, RedIndex).Value = tbl.Rows(0)(6)
                        DG.Item(8, RedIndex).Value = tbl.Rows(0)(6)
                        DG.Item(9, RedIndex).Value = tbl.Rows(0)(6)
                        If My.Settings.Firma_EdbMK = 0 Then
                            DG.Item(10, RedIndex).Value = 0
                        Else
                            DG.Item(10, RedIndex).Value = tbl.Rows(0)(3)
                        End If
                        DG.Item(11, RedIndex).Value = 0
                        DG.Item(12, RedIndex).Value = 0
                        DG.Item(13, RedIndex).Value = tbl.Rows(0)(7)

                        ' Columns 14 and 16 add the tax percent from column 10; e.g. 200 at 5%
                        ' gives 210, so column 17 is 10 and column 18 is 10 × quantity 1.
                        DG.Item(14, RedIndex).Value = tbl.Rows(0)(7) * ((DG.Item(10, RedIndex).Value / 100) + 1)
                        DG.Item(15, RedIndex).Value = tbl.Rows(0)(7)
                        DG.Item(16, RedIndex).Value = tbl.Rows(0)(7) * ((DG.Item(10, RedIndex).Value / 100) + 1)
                        DG.Item(17, RedIndex).Value = DG.Item(14, RedIndex).Value - DG.Item(13, RedIndex).Value
                        DG.Item(18, RedIndex).Value = DG.Item(17, RedIndex).Value * DG.Item(4, RedIndex).Value
                        DG.Item(19, RedIndex).Value = ""
                        DG.Item(20, RedIndex).Value = tbl.Rows(0)(0)


                    Else

                        ' Other accounts keep identity, unit, quantity 1, tax and key but get zero
                        ' prices. Column 16 is not touched.
                        DG.Item(1, RedIndex).Value = tbl.Rows(0)(1)
                        DG.Item(2, RedIndex).Value = tbl.Rows(0)(2)
                        DG.Item(3, RedIndex).Value = tbl.Rows(0)(5)
                        DG.Item(4, RedIndex).Value = 1
                        DG.Item(5, RedIndex).Value = 0
                        DG.Item(6, RedIndex).Value = 0
                        DG.Item(7, RedIndex).Value = 0
                        DG.Item(8, RedIndex).Value = 0
                        DG.Item(9, RedIndex).Value = 0
                        If My.Settings.Firma_EdbMK = 0 Then
                            DG.Item(10, RedIndex).Value = 0
                        Else
                            DG.Item(10, RedIndex).Value = tbl.Rows(0)(3)
                        End If
                        DG.Item(11, RedIndex).Value = 0
                        DG.Item(12, RedIndex).Value = 0
                        DG.Item(13, RedIndex).Value = 0
                        DG.Item(14, RedIndex).Value = 0
                        DG.Item(15, RedIndex).Value = 0
                        DG.Item(17, RedIndex).Value = 0
                        DG.Item(18, RedIndex).Value = 0
                        DG.Item(19, RedIndex).Value = 0
                        DG.Item(20, RedIndex).Value = tbl.Rows(0)(0)

                    End If


                    DG2.Rows.Clear()
                    Dim ProsNabCena As Double

                    ' Here each line's price is the stored normativ_cena, read as index 3.
                    Dim strSQL2 As String = " SELECT mat_normativ.normativ_sifra, mat_normativ.normativ_naziv, mat_normativ.normativ_kolicina, mat_normativ.normativ_cena AS ProsNabCena, mat_normativ.normativ_fid, mat_normativ.normativ_OrgEd FROM mat_normativ  WHERE mat_normativ.normativ_nrintern = @nrintern"

                    'Zapolnuvanje na dg2 Grid

                    Try
                        Dim cnnn As New MySqlConnection(My.Settings.DBConnStr)
                        Dim da As MySqlDataAdapter
                        Dim tbll As New DataTable
                        cnnn.Open()

                        tbll.Clear()
                        Dim cmmd1 As New MySqlCommand

                        da = New MySqlDataAdapter(strSQL2, cnnn)
                        da.SelectCommand.Parameters.AddWithValue("@nrintern", tbl.Rows(0)(1))
                        da.Fill(tbll)
                        cnnn.Close()

                        If tbll.Rows.Count > 0 Then
                            For a = 0 To tbll.Rows.Count - 1
                                DG2.Rows.Insert(a)
                                DG2.Item(0, a).Value = tbll.Rows(a)(0)
                                DG2.Item(1, a).Value = tbll.Rows(a)(1)
                                DG2.Item(2, a).Value = tbll.Rows(a)(2)
                                DG2.Item(3, a).Value = tbll.Rows(a)(3)
                                DG2.Item(4, a).Value = tbll.Rows(a)(4)
                                ' Line value is quantity times the stored price, rounded to 5
                                ' decimals.
                                DG2.Item(5, a).Value = NUmDec2(CDbl(DG2.Item(2, a).Value * DG2.Item(3, a).Value), 5)

                            Next
                        End If
                    Catch ex As Exception
                        ' Unlike the other lookup, DG2 is not cleared on error, so lines inserted
                        ' before the failure are still summed below.
                        MsgBox(ex.ToString)
                    End Try

                    ' Only lines whose quantity is numeric are summed, and the total is rounded by
                    ' rumb before the comparison.
                    ProsNabCena = 0
                    For a = 0 To DG2.Rows.Count - 1
                        If IsNumeric(DG2.Item(2, a).Value) Then
                            ProsNabCena = ProsNabCena + DG2.Item(5, a).Value
                        End If
                    Next
                    txt_Nor_Cena.Value = rumb(ProsNabCena)
                    If txt_Nor_Cena.Value <> DG.Item(5, DG.CurrentRow.Index).Value Then
                        MsgBox("Планската Цена наведена во Каталог на артикли и цената која произлегува од Нормативот Не се ИСТИ, ве молиме Корегирајте ги цените во Каталог на Артикли", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    End If
                Else
                    ' The article is not marked for production, so the row is blanked as in the
                    ' other lookup, leaving column 16 and DG2 unchanged.
                    MsgBox("За Одбраниот Артикал Нема НОРМАТИВ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")

                    DG.Item(1, DG.CurrentRow.Index).Value = ""
                    DG.Item(2, DG.CurrentRow.Index).Value = ""
                    DG.Item(3, DG.CurrentRow.Index).Value = ""
                    DG.Item(4, DG.CurrentRow.Index).Value = 0

                    DG.Item(5, DG.CurrentRow.Index).Value = 0
                    DG.Item(6, DG.CurrentRow.Index).Value = 0
                    DG.Item(7, DG.CurrentRow.Index).Value = 0
                    DG.Item(8, DG.CurrentRow.Index).Value = 0
                    DG.Item(9, DG.CurrentRow.Index).Value = 0
                    DG.Item(10, DG.CurrentRow.Index).Value = 0

                    DG.Item(11, DG.CurrentRow.Index).Value = 0
                    DG.Item(12, DG.CurrentRow.Index).Value = 0

                    DG.Item(13, DG.CurrentRow.Index).Value = 0
                    DG.Item(14, DG.CurrentRow.Index).Value = 0
                    DG.Item(15, DG.CurrentRow.Index).Value = 0


                    DG.Item(17, DG.CurrentRow.Index).Value = 0
                    DG.Item(18, DG.CurrentRow.Index).Value = 0
                    DG.Item(19, DG.CurrentRow.Index).Value = 0
                    DG.Item(20, DG.CurrentRow.Index).Value = 0
                End If
            End If

        End With
    End Sub

    ''' <summary>
    ''' Turns a name prefix typed by the user into an internal number in column 1 of the current DG
    ''' row. Exactly one match is taken directly and also stored in AABrowse. No match or several
    ''' matches open the browse dialog filtered by the typed text with Par_Prodhim = 1. After the
    ''' dialog closes, column 1 takes whatever AABrowse holds at that moment.
    ''' </summary>
    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)

        Dim cnn As New MySqlConnection
        With cnn
            Dim tbl As New DataTable
            .ConnectionString = My.Settings.DBConnStr

            ' CONCAT(prefix, '%') with LIKE matches names starting with the text, and % or _ in
            ' the input act as wildcards. An empty or Nothing name matches every article that has
            ' a tax row.
            Dim strSQL As String = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin FROM art, llojtatimesh WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
            .Open()
            tbl.Clear()
            Dim da1 As New MySqlDataAdapter(strSQL, cnn)
            da1.SelectCommand.Parameters.AddWithValue("@artikulli_emri", If(artikulli_emri, ""))
            da1.Fill(tbl)
            .Close()

            ' The zero-match and several-match branches run identical code, and both leave the
            ' choice to the dialog.
            If tbl.Rows.Count = 0 Then    'Se prbauva po Naziv
                Dim frm As New Mat_VlezniFakturi_Art_Browse
                frm.T_Art = artikulli_emri
                frm.Par_Prodhim = 1
                frm.ShowDialog()
                DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            ElseIf tbl.Rows.Count = 1 Then
                DG.Item(1, DG.CurrentRow.Index).Value = tbl.Rows(0)(1)
                AABrowse = tbl.Rows(0)(1)
            Else
                Dim frm As New Mat_VlezniFakturi_Art_Browse
                frm.T_Art = artikulli_emri
                frm.Par_Prodhim = 1
                frm.ShowDialog()
                DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            End If

        End With
    End Sub

    ''' <summary>
    ''' Returns the net selling price of the most recent matching row.
    ''' </summary>
    Public Function Kthe_Posledna_Prodazna_Cena(ByVal artikulli_id As String, ByVal Prodmest As String, ByVal tipdok As String) As Double
        ' Finds the newest mat_stavki_in line by Mat_ST_IN_Datum for this document type, location
        ' and article code, sending Nothing arguments as empty strings. Rows sharing the newest
        ' date have no defined order, so any one of them may be returned.
        Dim cnn As New MySqlConnection
        With cnn
            Dim tbl As New DataTable
            .ConnectionString = My.Settings.DBConnStr
            Dim strSQL As String = " SELECT mat_stavki_in.Mat_ST_IN_PCenaBezDDV FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_TipDok = @tipdok AND mat_stavki_in.Mat_ST_IN_Pr1 = @prodmest AND  mat_stavki_in.Mat_ST_IN_Sifra = @artikulli_id ORDER BY mat_stavki_in.Mat_ST_IN_Datum DESC LIMIT 1 "
            .Open()
            Dim da1 As New MySqlDataAdapter(strSQL, cnn)
            da1.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da1.SelectCommand.Parameters.AddWithValue("@prodmest", If(Prodmest, ""))
            da1.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
            da1.Fill(tbl)
            .Close()
            ' No matching line gives 0, the same result as a NULL price.
            If tbl.Rows.Count = 0 Then
                Return 0
            Else
                ' A NULL price becomes 0 here.
                Return NotNull(tbl.Rows(0)(0), 0)
            End If

        End With
    End Function

#End Region

End Class
