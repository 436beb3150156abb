' Fills and recalculates invoice lines in the DG grid, with each line held in two currencies and
' the second one reached by dividing by M_Kursi. When a code or name is typed in column 1,
' DG_CellEndEdit first resolves it with Art_ID_Nuk_Egziston or Art_Emri_Nuk_Egziston, which leave
' the chosen code in AABrowse. It then passes AABrowse to ArtID_Kerko, which reads the article
' from MySQL and fills the current row, so the resolver must always run first. The three
' Matematika methods recompute a row's discount, sale price, foreign values and totals from
' whichever price column was edited, sharing the M_ fields as scratch space. Row colour then flags
' a sale price below the cost in column 14.
Option Compare Text

Partial Public Class MatEX_DeviznaFakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Working values shared by the three Matematika methods. Each call overwrites them from one
    ''' row before writing back, so they hold only the last row computed and carry nothing from one
    ''' call to the next.
    ''' </summary>
    Dim M_kolicina As Double
    Dim M_cena_bezDDV As Double
    Dim M_RabatPosto As Double
    Dim M_Rabat_den As Double
    Dim M_ProdCena_bezDDV As Double
    Dim M_Dev_Cena As Double
    Dim M_Iznos_bezDDV As Double
    Dim M_Dev_Iznos As Double
    Dim M_DDVStapka As Double

    ''' <summary>
    ''' Looks up one article by code, joined with its tax type, and overwrites the current row with
    ''' it. It writes the code, name, unit, quantity 1, the price in both currencies with no
    ''' discount, the article id and the cost floor. It also fills the costing price and method in
    ''' 18 and 19, stock in 15 and tax percent in 20.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)

        Dim sqlConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim custDA As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim AA_DT As New DataTable()

        sqlConnection1.ConnectionString = My.Settings.DBConnStr
        ' Every Item(n) index below relies on this column order: 0 id, 1 code, 2 name, 4 unit, 5
        ' Art_Cmimi_Pakic, 7 and 8 supplier prices, 11 tax percent, 12 Art_Cmimi_Shumic, 14
        ' costing method, 15 plan price. Inserting a column shifts all of them.
        Dim sqlSelect As String = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri , ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV , Art_TipCena, Art_Cmimi_Plan_Furn" & _
                                  " FROM 	art, 	llojtatimesh  " & _
                                  " WHERE 	art.Art_NrIntern = @artikulli_id " & _
                                  " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
        Dim Row As Integer

        ' Open is outside Try, so a failed connection goes straight to the caller with nothing to
        ' close. Finally closes the connection even when Fill throws.
        sqlConnection1.Open()
        Try
        custDA = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlSelect, sqlConnection1)
        custDA.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        ' If several articles share the code, only the first returned row is used below.
        custDA.Fill(AA_DT)
        Finally
        sqlConnection1.Close()
        End Try

        ' When no article has this code the row is left exactly as it was.
        If AA_DT.Rows.Count <> 0 Then

            Dim Konto As String

            ' A shorter account text is taken whole; only the first three characters select the
            ' pricing branch.
            Konto = Microsoft.VisualBasic.Left(txt_PR1_konto.Text, 3)

            ' Option Compare Text makes this and the costing-method tests case-insensitive, so
            ' "pros" still matches "PROS".
            If Konto = "663" Then
                ' The row filled is the grid's current row, not a parameter, so DG must have a
                ' current row when this runs.
                Row = DG.CurrentRow.Index
                DG(1, Row).Value = AA_DT.Rows(0).Item(1)
                DG(2, Row).Value = AA_DT.Rows(0).Item(2)
                DG(3, Row).Value = AA_DT.Rows(0).Item(4)
                DG(4, Row).Value = 1
                DG(5, Row).Value = AA_DT.Rows(0).Item(5)
                DG(6, Row).Value = 0
                DG(7, Row).Value = 0
                DG(8, Row).Value = AA_DT.Rows(0).Item(5)
                ' Example: item 5 of 123 with M_Kursi 61.5 puts 123 in columns 5, 8 and 10 and 2
                ' in columns 9 and 11. The totals equal the prices because the quantity starts at
                ' 1.
                DG(9, Row).Value = AA_DT.Rows(0).Item(5) / M_Kursi
                DG(10, Row).Value = AA_DT.Rows(0).Item(5)
                DG(11, Row).Value = AA_DT.Rows(0).Item(5) / M_Kursi
                DG(12, Row).Value = 0
                DG(13, Row).Value = AA_DT.Rows(0).Item(0)
                ' Column 14 holds the supplier price that the Matematika methods use as the cost
                ' floor for the salmon highlight.
                DG(14, Row).Value = AA_DT.Rows(0).Item(7)

                If Konto = "740" Then
                    DG(18, Row).Value = 0
                    DG(19, Row).Value = ""
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "PROS" Then
                    'Prosecna
                    DG(18, Row).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(AA_DT.Rows(0).Item(1), txt_PR1_konto.Text, CDate(cmb_DataOD.Value).Year)
                    ' Column 19 keeps the method text. DG_CellEndEdit tests it for FIFO to decide
                    ' whether an edit splits the line or spreads to every line with this code.
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "FIFO" Then
                    DG(18, Row).Value = 0
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                    ' FIFO leaves no cost in column 18 and also resets the quantity set above to
                    ' 0.
                    DG(4, Row).Value = 0
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "LIFO" Then
                    ' This branch takes the LIFO and default cost from item 7
                    ' (Art_Cmimi_Furnizues); the 660/633 branch and the fallback branch take item
                    ' 8 (Art_Cmimi_Furnizues_DDV).
                    DG(18, Row).Value = AA_DT.Rows(0).Item(7)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "PLAN" Then
                    ' PLAN takes the plan supplier price, item 15, in every branch.
                    DG(18, Row).Value = AA_DT.Rows(0).Item(15)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                Else
                    DG(18, Row).Value = AA_DT.Rows(0).Item(7)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                End If

            ElseIf Konto = "660" Or Konto = "633" Then
                Row = DG.CurrentRow.Index
                DG(1, Row).Value = AA_DT.Rows(0).Item(1)
                DG(2, Row).Value = AA_DT.Rows(0).Item(2)
                DG(3, Row).Value = AA_DT.Rows(0).Item(4)
                DG(4, Row).Value = 1
                ' Accounts 660 and 633 price the row from Art_Cmimi_Shumic (item 12); every other
                ' account uses Art_Cmimi_Pakic (item 5).
                DG(5, Row).Value = AA_DT.Rows(0).Item(12)
                DG(6, Row).Value = 0
                DG(7, Row).Value = 0

                DG(8, Row).Value = AA_DT.Rows(0).Item(12)

                DG(9, Row).Value = AA_DT.Rows(0).Item(12) / M_Kursi
                DG(10, Row).Value = AA_DT.Rows(0).Item(12)
                DG(11, Row).Value = AA_DT.Rows(0).Item(12) / M_Kursi
                DG(12, Row).Value = 0
                DG(13, Row).Value = AA_DT.Rows(0).Item(0)
                ' Column 14 gets the supplier price from item 7 in all three branches, even where
                ' column 18 takes item 8.
                DG(14, Row).Value = AA_DT.Rows(0).Item(7)

                If Konto = "740" Then
                    DG(18, Row).Value = 0
                    DG(19, Row).Value = ""
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "PROS" Then
                    'Prosecna
                    DG(18, Row).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(AA_DT.Rows(0).Item(1), txt_PR1_konto.Text, CDate(cmb_DataOD.Value).Year)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "FIFO" Then
                    DG(18, Row).Value = 0
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                    DG(4, Row).Value = 0
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "LIFO" Then
                    DG(18, Row).Value = AA_DT.Rows(0).Item(8)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "PLAN" Then
                    DG(18, Row).Value = AA_DT.Rows(0).Item(15)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                Else
                    DG(18, Row).Value = AA_DT.Rows(0).Item(8)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                End If

            Else
                ' Every account other than 663, 660 and 633 lands here, including 740, the only
                ' account for which columns 18 and 19 are cleared.
                Row = DG.CurrentRow.Index
                DG(1, Row).Value = AA_DT.Rows(0).Item(1)
                DG(2, Row).Value = AA_DT.Rows(0).Item(2)
                DG(3, Row).Value = AA_DT.Rows(0).Item(4)
                DG(4, Row).Value = 1
                DG(5, Row).Value = AA_DT.Rows(0).Item(5)
                DG(6, Row).Value = 0
                DG(7, Row).Value = 0
                DG(8, Row).Value = AA_DT.Rows(0).Item(5)
                DG(9, Row).Value = AA_DT.Rows(0).Item(5) / M_Kursi
                DG(10, Row).Value = AA_DT.Rows(0).Item(5)
                DG(11, Row).Value = AA_DT.Rows(0).Item(5) / M_Kursi
                DG(12, Row).Value = 0
                DG(13, Row).Value = AA_DT.Rows(0).Item(0)
                DG(14, Row).Value = AA_DT.Rows(0).Item(7)

                If Konto = "740" Then
                    DG(18, Row).Value = 0
                    DG(19, Row).Value = ""
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "PROS" Then
                    'Prosecna
                    DG(18, Row).Value = Funkcionet_Perbashketa.Prosecna_Nabavna_Cena(AA_DT.Rows(0).Item(1), txt_PR1_konto.Text, CDate(cmb_DataOD.Value).Year)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "FIFO" Then
                    DG(18, Row).Value = 0
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                    DG(4, Row).Value = 0
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "LIFO" Then
                    DG(18, Row).Value = AA_DT.Rows(0).Item(8)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                ElseIf Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "") = "PLAN" Then
                    DG(18, Row).Value = AA_DT.Rows(0).Item(15)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                Else
                    DG(18, Row).Value = AA_DT.Rows(0).Item(8)
                    DG(19, Row).Value = Funkcionet_Perbashketa.NotNull(AA_DT.Rows(0).Item(14), "")
                End If

            End If

            ' Runs after the branch, so it reads the code just written to column 1; Row is
            ' assigned in every branch.
            DG(15, Row).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG(1, Row).Value, cmb_DataOD.Value)
            ' Column 16 gets the name from column 2 passed through Char_Convert_Kir_To_Lat, and
            ' NotNull turns a null result into an empty string.
            DG(16, Row).Value = Funkcionet_Perbashketa.NotNull(Funkcionet_Perbashketa.Char_Convert_Kir_To_Lat(DG(2, Row).Value), "")
            ' Column 20 gets the tax percent from the joined tax table. The FIFO split in
            ' DG_CellEndEdit divides lot prices by 1 plus this value over 100.
            DG(20, Row).Value = AA_DT.Rows(0).Item(11)
        End If

    End Sub

    ''' <summary>
    ''' Pads a numeric code with leading zeros to six characters, the form the code lookups compare
    ''' with Art_NrIntern. DG_CellEndEdit applies it to numeric entries before Art_ID_Nuk_Egziston.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String

        Dim KodiRi As String
        ' Starts empty, so a value that matches none of the tests below is returned as an empty
        ' string.
        KodiRi = ""

        ' Pads to six characters: 42 gives "000042"; values of 100000 and up are not padded.
        If vlera <= 9 Then

            KodiRi = "00000" & vlera

        ElseIf vlera <= 99 Then

            KodiRi = "0000" & vlera


        ElseIf vlera <= 999 Then
            KodiRi = "000" & vlera


        ElseIf vlera <= 9999 Then
            KodiRi = "00" & vlera


        ElseIf vlera <= 99999 Then


            KodiRi = "0" & vlera

        ElseIf vlera >= 100000 Then
            KodiRi = vlera.ToString

        End If

        GenerateID = KodiRi


    End Function

    ''' <summary>
    ''' Checks that an article with this code exists. If it does, the code goes to AABrowse. If not,
    ''' a browse dialog opens and the current cell then takes AABrowse. DG_CellEndEdit passes
    ''' AABrowse to ArtID_Kerko right after this returns.
    ''' </summary>
    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim sqlConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim custDA As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim AA_DT As New DataTable


        sqlConnection1.ConnectionString = My.Settings.DBConnStr

        Dim sqlSelect As String = " SELECT art.Art_ID, art.Art_NrIntern" & _
                                  " FROM art" & _
                                  " WHERE art.Art_NrIntern = @artikulli_id ;"

        sqlConnection1.Open()
        Try
        custDA = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlSelect, sqlConnection1)
        custDA.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        custDA.Fill(AA_DT)
        Finally
        sqlConnection1.Close()
        End Try

        If AA_DT.Rows.Count = 0 Then

            Dim fr As New Mat_VlezniFakturi_Art_Browse
            ' Seeds the dialog with the cell text as typed, not the zero-padded code passed in,
            ' because the padded form is never written to the cell before this point.
            fr.T_Art = DG(1, DG.CurrentRow.Index).Value
            ' ShowDialog blocks until the browse form closes, so the next line reads AABrowse only
            ' after the dialog is done.
            fr.ShowDialog()

            ' Writes back whatever AABrowse holds once the dialog closes.
            DG(1, DG.CurrentRow.Index).Value = AABrowse

        Else
            ' Sets AABrowse on success too, so the caller reads the chosen code from one place
            ' either way.
            AABrowse = artikulli_id
        End If

    End Sub

    ''' <summary>
    ''' Resolves a typed name to an article code. When exactly one name starts with the text, column
    ''' 1 and AABrowse are set directly. No match, or several matches, open the browse dialog seeded
    ''' with the typed text.
    ''' </summary>
    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)

        Dim sqlConnection1 As New MySql.Data.MySqlClient.MySqlConnection
        Dim custDA As MySql.Data.MySqlClient.MySqlDataAdapter
        Dim AA_DT As New DataTable


        sqlConnection1.ConnectionString = My.Settings.DBConnStr

        Dim sqlSelect As String = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri " & _
                                  " FROM art" & _
                                  " WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') ;"

        sqlConnection1.Open()
        Try
        AA_DT.Clear()
        custDA = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlSelect, sqlConnection1)
        custDA.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri)
        custDA.Fill(AA_DT)
        Finally
        sqlConnection1.Close()
        End Try

        If AA_DT.Rows.Count = 0 Then

            Dim fr As New Mat_VlezniFakturi_Art_Browse
            fr.T_Art = artikulli_emri
            fr.ShowDialog()

            DG(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf AA_DT.Rows.Count = 1 Then

            DG(1, DG.CurrentRow.Index).Value = AA_DT.Rows(0).Item(1)
            ' AABrowse gets the same code, so the ArtID_Kerko call that follows fills the row from
            ' it.
            AABrowse = AA_DT.Rows(0).Item(1)

        Else

            Dim fr As New Mat_VlezniFakturi_Art_Browse
            fr.T_Art = artikulli_emri
            fr.ShowDialog()
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        End If
    End Sub

    ''' <summary>
    ''' Recalculates a row from its quantity (4), base price (5) and discount percent (6), giving
    ''' the discount amount, sale price, foreign price and both totals. It then colours the row by
    ''' comparing the sale price with the cost in column 14. DG_CellEndEdit calls it after edits to
    ''' columns 4, 5 and 6 and for each FIFO lot line.
    ''' </summary>
    Public Sub Matematika_DDVMK_4(ByVal Row As Integer)

        Try

            ' All reads and the arithmetic come before any write. A cell that cannot convert to
            ' Double throws here, the Catch shows its message, and the row keeps its old values.
            M_cena_bezDDV = CType(DG(5, Row).Value, Double)
            M_kolicina = CType(DG(4, Row).Value, Double)
            M_RabatPosto = CType(DG(6, Row).Value, Double)
            M_DDVStapka = CType(DG(12, Row).Value, Double)

            ' Example: price 100, discount 10 gives discount 10 and sale price 90; with M_Kursi
            ' 61.5 the foreign price is 1.4634 and for quantity 3 the totals are 270 and 4.3902.
            M_Rabat_den = M_cena_bezDDV * M_RabatPosto / 100
            M_ProdCena_bezDDV = M_cena_bezDDV - M_Rabat_den

            M_Dev_Cena = M_ProdCena_bezDDV / M_Kursi

            ' Totals use the unrounded prices; rounding to four decimals happens only when values
            ' are written to the grid.
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Dev_Iznos = M_Dev_Cena * M_kolicina

            ' NUmDec2 with 4 is applied to every value written, including the inputs, so quantity,
            ' price and discount percent also show rounded after the edit.
            DG(4, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG(5, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG(6, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG(7, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)
            DG(8, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG(9, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Dev_Cena, 4)
            DG(10, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG(11, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Dev_Iznos, 4)

            ' The rate in column 12 is read above but always reset to 0 here, so it never enters
            ' the totals.
            DG(12, Row).Value = 0

            Dim CenaNabavna As Double

            CenaNabavna = Funkcionet_Perbashketa.NUmDec2(DG(14, Row).Value, 4)

            ' Compares the unrounded sale price with the cost rounded to four decimals.
            If M_ProdCena_bezDDV < CenaNabavna Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Reverse of Matematika_DDVMK_4 for an edited sale price in column 8. The base price stays,
    ''' the discount amount and percent are derived from the difference, and then the same totals,
    ''' rounding and colouring follow.
    ''' </summary>
    Public Sub Matematika_DDVMK_8(ByVal Row As Integer)
        Try

            M_ProdCena_bezDDV = DG(8, Row).Value
            M_cena_bezDDV = CType(DG(5, Row).Value, Double)
            M_kolicina = CType(DG(4, Row).Value, Double)

            ' Works back from the entered sale price: price 100 and sale price 90 give discount 10
            ' and discount percent 10.
            M_Rabat_den = M_cena_bezDDV - M_ProdCena_bezDDV
            ' With a zero base price this Double division yields NaN or infinity instead of
            ' raising an error.
            M_RabatPosto = (M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV * 100

            M_DDVStapka = CType(DG(12, Row).Value, Double)
            M_Dev_Cena = M_ProdCena_bezDDV / M_Kursi

            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Dev_Iznos = M_Dev_Cena * M_kolicina

            ' Column 6 is rewritten with the derived percent. A sale price above the base gives
            ' negative values: base 100 and sale 110 give discount -10 and percent -10.
            DG(4, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG(5, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG(6, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG(7, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)
            DG(8, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG(9, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Dev_Cena, 4)
            DG(10, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG(11, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Dev_Iznos, 4)

            DG(12, Row).Value = 0

            Dim CenaNabavna As Double

            CenaNabavna = Funkcionet_Perbashketa.NUmDec2(DG(14, Row).Value, 4)

            ' Same cost check as Matematika_DDVMK_4, so a sale price typed below the cost in
            ' column 14 turns the row salmon.
            If M_ProdCena_bezDDV < CenaNabavna Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Recalculates a row from an edited foreign price in column 9. The base price is rebuilt with
    ''' M_Kursi, the discount is dropped and the sale price is set equal to the base price.
    ''' </summary>
    Public Sub Matematika_DDVMK_9(ByVal Row As Integer)

        Try

            M_kolicina = CType(DG(4, Row).Value, Double)
            M_DDVStapka = CType(DG(12, Row).Value, Double)
            M_Dev_Cena = CType(DG(9, Row).Value, Double)
            ' The foreign price drives the row: 2 times M_Kursi 61.5 gives a base price of 123,
            ' and any discount is cleared to 0.
            M_cena_bezDDV = M_Dev_Cena * M_Kursi
            M_RabatPosto = 0
            M_Rabat_den = 0
            M_ProdCena_bezDDV = M_cena_bezDDV

            ' With foreign price 2, M_Kursi 61.5 and quantity 3, the totals are 369 and 6.
            M_Iznos_bezDDV = M_cena_bezDDV * M_kolicina
            M_Dev_Iznos = M_Dev_Cena * M_kolicina

            DG(4, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_kolicina, 4)
            DG(5, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_cena_bezDDV, 4)
            DG(6, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_RabatPosto, 4)
            DG(7, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Rabat_den, 4)
            DG(8, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_ProdCena_bezDDV, 4)
            DG(9, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Dev_Cena, 4)
            DG(10, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Iznos_bezDDV, 4)
            DG(11, Row).Value = Funkcionet_Perbashketa.NUmDec2(M_Dev_Iznos, 4)

            DG(12, Row).Value = 0

            Dim CenaNabavna As Double

            CenaNabavna = Funkcionet_Perbashketa.NUmDec2(DG(14, Row).Value, 4)

            ' Because the discount was cleared, this compares the rebuilt base price directly with
            ' the cost in column 14.
            If M_ProdCena_bezDDV < CenaNabavna Then
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
            Else
                DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try


    End Sub
End Class
