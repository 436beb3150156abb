' Looks up one item in MySQL by its internal number and writes its name, unit, prices, tax rate,
' stock and a derived margin into the current row of the grid DG. Which query columns feed each
' price cell depends on the account codes in txt_PR1_konto and txt_Dob_Konto and on the settings
' Prg_Odluka_Zadolzenie and Prg_Odluka_NabCeni. The DDVMK field controls the tax cell. Callers
' must select a row in DG and fill both text boxes before the fill runs. A second routine chooses
' between two other fill methods by the form's document type. With Option Compare Text, every "="
' string test in the class ignores case.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.WinControls.UI
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the current DG row from the item whose Art_NrIntern equals artikulli_ID. Source prices
    ''' go to columns 5-14, 28 and 29 and follow the first three characters of txt_PR1_konto. Target
    ''' prices go to columns 18-22, 30 and 31 and follow the first three characters of
    ''' txt_Dob_Konto. When no item matches, the row is left as it was. Any exception ends the method
    ''' through the outer handler, which shows its message, and cells already written keep their new
    ''' values. This includes no current row and a NULL price.
    ''' </summary>
    Public Sub _Art_ID_Prenos_1OE(artikulli_ID As String)

        ' Nothing is written to the grid until the query has returned. Any failure before that
        ' point leaves the row exactly as it was.
        Try
            Dim conn As New MySqlConnection()
            Dim dt_ As New DataTable
            conn.ConnectionString = My.Settings.DBConnStr
            ' Result columns by index: 0 Art_ID, 1 Art_NrIntern, 2 name with the optional model
            ' appended, 3 Art_Tatim_ID, 4 Art_Njesia, 5 and 6 Art_Cmimi_Pakic and its _DDV pair, 7
            ' and 8 Art_Cmimi_Furnizues and its _DDV pair, 9 Art_MK, 10 Art_Sherbim, 11
            ' Tatim_Perqin, 12 and 13 Art_Cmimi_Shumic and its _DDV pair, 14 Art_Cmimi_Plan_Furn,
            ' 15 stock. The subquery gives stock 0 when art_zaliha has no row for the item at
            ' @PrMesto.
            Dim sqlQuery As String = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
                                     "art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " & _
                                     " art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                                     " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, " & _
                                     " art.Art_Cmimi_Shumic_DDV, art.Art_Cmimi_Plan_Furn ," & _
                                     " IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra " & _
                                     " AND Zaliha_PrMesto = @PrMesto), 0)  " & _
                                     "FROM 	art, 	llojtatimesh WHERE 	art.Art_NrIntern = @ArtNrIntern " & _
                                     " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
            ' The Finally block closes and disposes the connection even when Fill throws. The
            ' exception then reaches the outer Catch.
            Try
            conn.Open()
            Dim Da As New MySqlDataAdapter(sqlQuery, conn)
            ' The stock lookup uses the whole text of txt_PR1_konto. The branch choice below uses
            ' only its first three characters.
            Da.SelectCommand.Parameters.AddWithValue("@PrMesto", txt_PR1_konto.Text)
            Da.SelectCommand.Parameters.AddWithValue("@ArtNrIntern", artikulli_ID)
            Da.Fill(dt_)
            Finally
            conn.Close()
                conn.Dispose()
            End Try
            ' If the inner join with llojtatimesh yields several rows, only Rows(0) is used below.
            If dt_.Rows.Count = 0 Then Exit Sub
            Dim Par As String
            Dim Kon As String
            Dim y As Int32

            ' Substring(0, 3) throws when either text box holds fewer than three characters. That
            ' happens before any cell is written, so the row stays unchanged.
            Par = txt_PR1_konto.Text.Substring(0, 3)
            Kon = txt_Dob_Konto.Text.Substring(0, 3)
            y = DG.CurrentRow.Index
            ' Each source branch sets the identifier, name, unit and quantity 1, then a price pair
            ' across columns 5/6, 9/10, 11/12 and 28/29. Columns 7 and 8 are zeroed. If Par
            ' matches none of the five codes, columns 1 to 14, 28 and 29 keep their old values,
            ' but the shared cells after the branches are still written.
            If Par = "663" Then
                DG.Item(1, y).Value = dt_.Rows(0)(1)
                DG.Item(2, y).Value = dt_.Rows(0)(2)
                DG.Item(3, y).Value = dt_.Rows(0)(4)
                DG.Item(4, y).Value = 1
                DG.Item(5, y).Value = dt_.Rows(0)(5)
                DG.Item(6, y).Value = dt_.Rows(0)(6)
                DG.Item(7, y).Value = 0
                DG.Item(8, y).Value = 0
                DG.Item(9, y).Value = dt_.Rows(0)(5)
                DG.Item(10, y).Value = dt_.Rows(0)(6)
                DG.Item(11, y).Value = dt_.Rows(0)(5)
                DG.Item(12, y).Value = dt_.Rows(0)(6)
                ' Columns 13 and 14 get the with-tax minus without-tax difference rounded through
                ' NUmDec2 to 4. For example, prices 100 and 118 pass 18 and 4 to NUmDec2.
                DG.Item(13, y).Value = NUmDec2(dt_.Rows(0)(6) - dt_.Rows(0)(5), 4)
                DG.Item(14, y).Value = NUmDec2(dt_.Rows(0)(6) - dt_.Rows(0)(5), 4)
                DG.Item(28, y).Value = dt_.Rows(0)(5)
                DG.Item(29, y).Value = dt_.Rows(0)(6)
            ElseIf Par = "633" Then
                    DG.Item(1, y).Value = dt_.Rows(0)(1)
                    DG.Item(2, y).Value = dt_.Rows(0)(2)
                    DG.Item(3, y).Value = dt_.Rows(0)(4)
                    DG.Item(4, y).Value = 1
                    DG.Item(5, y).Value = dt_.Rows(0)(5)
                    DG.Item(6, y).Value = dt_.Rows(0)(6)
                    DG.Item(7, y).Value = 0
                    DG.Item(8, y).Value = 0
                    DG.Item(9, y).Value = dt_.Rows(0)(5)
                    DG.Item(10, y).Value = dt_.Rows(0)(6)
                    DG.Item(11, y).Value = dt_.Rows(0)(5)
                    DG.Item(12, y).Value = dt_.Rows(0)(6)
                    DG.Item(13, y).Value = NUmDec2(dt_.Rows(0)(6) - dt_.Rows(0)(5), 4)
                    DG.Item(14, y).Value = NUmDec2(dt_.Rows(0)(6) - dt_.Rows(0)(5), 4)
                    DG.Item(28, y).Value = dt_.Rows(0)(5)
                    DG.Item(29, y).Value = dt_.Rows(0)(6)
                ElseIf Par = "660" Then
                    DG.Item(1, y).Value = dt_.Rows(0)(1)
                    DG.Item(2, y).Value = dt_.Rows(0)(2)
                    DG.Item(3, y).Value = dt_.Rows(0)(4)
                    DG.Item(4, y).Value = 1
                    ' A Prg_Odluka_Zadolzenie of 0 takes the Art_Cmimi_Shumic pair (indexes 12 and
                    ' 13), and 2 takes the Art_Cmimi_Pakic pair (5 and 6). Any other value takes
                    ' the Art_Cmimi_Furnizues pair (7 and 8). In this branch columns 13 and 14 are
                    ' always 0.
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        DG.Item(5, y).Value = dt_.Rows(0)(12)
                        DG.Item(6, y).Value = dt_.Rows(0)(13)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(12)
                        DG.Item(10, y).Value = dt_.Rows(0)(13)
                        DG.Item(11, y).Value = dt_.Rows(0)(12)
                        DG.Item(12, y).Value = dt_.Rows(0)(13)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(12)
                        DG.Item(29, y).Value = dt_.Rows(0)(13)
                    ElseIf My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                        DG.Item(5, y).Value = dt_.Rows(0)(5)
                        DG.Item(6, y).Value = dt_.Rows(0)(6)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(5)
                        DG.Item(10, y).Value = dt_.Rows(0)(6)
                        DG.Item(11, y).Value = dt_.Rows(0)(5)
                        DG.Item(12, y).Value = dt_.Rows(0)(6)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(5)
                        DG.Item(29, y).Value = dt_.Rows(0)(6)
                    Else
                        DG.Item(5, y).Value = dt_.Rows(0)(7)
                        DG.Item(6, y).Value = dt_.Rows(0)(8)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(7)
                        DG.Item(10, y).Value = dt_.Rows(0)(8)
                        DG.Item(11, y).Value = dt_.Rows(0)(7)
                        DG.Item(12, y).Value = dt_.Rows(0)(8)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(7)
                        DG.Item(29, y).Value = dt_.Rows(0)(8)
                    End If
                ElseIf Par = "310" Then
                    DG.Item(1, y).Value = dt_.Rows(0)(1)
                    DG.Item(2, y).Value = dt_.Rows(0)(2)
                    DG.Item(3, y).Value = dt_.Rows(0)(4)
                    DG.Item(4, y).Value = 1
                    ' When Prg_Odluka_NabCeni is 3, Art_Cmimi_Plan_Furn (index 14) fills both
                    ' halves of every pair, so the with-tax and without-tax cells are equal. Any
                    ' other value uses the Art_Cmimi_Furnizues pair.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(5, y).Value = dt_.Rows(0)(14)
                        DG.Item(6, y).Value = dt_.Rows(0)(14)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(14)
                        DG.Item(10, y).Value = dt_.Rows(0)(14)
                        DG.Item(11, y).Value = dt_.Rows(0)(14)
                        DG.Item(12, y).Value = dt_.Rows(0)(14)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(14)
                        DG.Item(29, y).Value = dt_.Rows(0)(14)
                    Else
                        DG.Item(5, y).Value = dt_.Rows(0)(7)
                        DG.Item(6, y).Value = dt_.Rows(0)(8)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(7)
                        DG.Item(10, y).Value = dt_.Rows(0)(8)
                        DG.Item(11, y).Value = dt_.Rows(0)(7)
                        DG.Item(12, y).Value = dt_.Rows(0)(8)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(7)
                        DG.Item(29, y).Value = dt_.Rows(0)(8)
                    End If
                ElseIf Par = "630" Then
                    DG.Item(1, y).Value = dt_.Rows(0)(1)
                    DG.Item(2, y).Value = dt_.Rows(0)(2)
                    DG.Item(3, y).Value = dt_.Rows(0)(4)
                    DG.Item(4, y).Value = 1
                    ' The 630 branch repeats the 310 rule exactly, including the
                    ' Prg_Odluka_NabCeni test.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(5, y).Value = dt_.Rows(0)(14)
                        DG.Item(6, y).Value = dt_.Rows(0)(14)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(14)
                        DG.Item(10, y).Value = dt_.Rows(0)(14)
                        DG.Item(11, y).Value = dt_.Rows(0)(14)
                        DG.Item(12, y).Value = dt_.Rows(0)(14)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(14)
                        DG.Item(29, y).Value = dt_.Rows(0)(14)
                    Else
                        DG.Item(5, y).Value = dt_.Rows(0)(7)
                        DG.Item(6, y).Value = dt_.Rows(0)(8)
                        DG.Item(7, y).Value = 0
                        DG.Item(8, y).Value = 0
                        DG.Item(9, y).Value = dt_.Rows(0)(7)
                        DG.Item(10, y).Value = dt_.Rows(0)(8)
                        DG.Item(11, y).Value = dt_.Rows(0)(7)
                        DG.Item(12, y).Value = dt_.Rows(0)(8)
                        DG.Item(13, y).Value = 0
                        DG.Item(14, y).Value = 0
                        DG.Item(28, y).Value = dt_.Rows(0)(7)
                        DG.Item(29, y).Value = dt_.Rows(0)(8)
                    End If
                End If
                ' Column 15 carries the tax percentage (index 11) only while DDVMK is True.
                ' Otherwise it is 0.
                If DDVMK = True Then
                    DG.Item(15, y).Value = dt_.Rows(0)(11)
                Else
                    DG.Item(15, y).Value = 0
                End If
                ' Columns 16 and 17 start at zero. They keep that value if the margin block at the
                ' end of the method throws.
                DG.Item(16, y).Value = 0
                DG.Item(17, y).Value = 0
                DG.Item(23, y).Value = 0
                DG.Item(24, y).Value = 0
                DG.Item(25, y).Value = ""
                DG.Item(26, y).Value = "V"
                ' Column 26 ends up holding the item's Art_ID (index 0).
                DG.Item(26, y).Value = dt_.Rows(0)(0)
                DG.Item(37, y).Value = 0
                ' Column 38 receives Art_Sherbim, and column 39 receives the stock quantity from
                ' the subquery.
                DG.Item(38, y).Value = dt_.Rows(0)(10)
                DG.Item(39, y).Value = dt_.Rows(0)(15)

                ' The target side follows the same code and settings rules as the source side,
                ' keyed on Kon. Here column 20 repeats column 19. The differences in columns 21
                ' and 22 are computed late-bound on the raw values and not passed through NUmDec2.
                ' If Kon matches none of the codes, these cells keep their old values.
                If Kon = "663" Then
                    DG.Item(18, y).Value = dt_.Rows(0)(5)
                    DG.Item(19, y).Value = dt_.Rows(0)(6)
                    DG.Item(20, y).Value = dt_.Rows(0)(6)
                    DG.Item(21, y).Value = dt_.Rows(0)(6) - dt_.Rows(0)(5)
                    DG.Item(22, y).Value = dt_.Rows(0)(6) - dt_.Rows(0)(5)
                    DG.Item(30, y).Value = dt_.Rows(0)(5)
                    DG.Item(31, y).Value = dt_.Rows(0)(6)
                ElseIf Kon = "633" Then
                    DG.Item(18, y).Value = dt_.Rows(0)(5)
                    DG.Item(19, y).Value = dt_.Rows(0)(6)
                    DG.Item(20, y).Value = dt_.Rows(0)(6)
                    DG.Item(21, y).Value = dt_.Rows(0)(6) - dt_.Rows(0)(5)
                    DG.Item(22, y).Value = dt_.Rows(0)(6) - dt_.Rows(0)(5)
                    DG.Item(30, y).Value = dt_.Rows(0)(5)
                    DG.Item(31, y).Value = dt_.Rows(0)(6)
                ElseIf Kon = "660" Then
                    If My.Settings.Prg_Odluka_Zadolzenie = 0 Then
                        DG.Item(18, y).Value = dt_.Rows(0)(12)
                        DG.Item(19, y).Value = dt_.Rows(0)(13)
                        DG.Item(20, y).Value = dt_.Rows(0)(13)
                        DG.Item(21, y).Value = dt_.Rows(0)(13) - dt_.Rows(0)(12)
                        DG.Item(22, y).Value = dt_.Rows(0)(13) - dt_.Rows(0)(12)
                        DG.Item(30, y).Value = dt_.Rows(0)(12)
                        DG.Item(31, y).Value = dt_.Rows(0)(13)
                    ElseIf My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                        DG.Item(18, y).Value = dt_.Rows(0)(5)
                        DG.Item(19, y).Value = dt_.Rows(0)(6)
                        DG.Item(20, y).Value = dt_.Rows(0)(6)
                        DG.Item(21, y).Value = dt_.Rows(0)(6) - dt_.Rows(0)(5)
                        DG.Item(22, y).Value = dt_.Rows(0)(6) - dt_.Rows(0)(5)
                        DG.Item(30, y).Value = dt_.Rows(0)(5)
                        DG.Item(31, y).Value = dt_.Rows(0)(6)
                    Else
                        DG.Item(18, y).Value = dt_.Rows(0)(7)
                        DG.Item(19, y).Value = dt_.Rows(0)(8)
                        DG.Item(20, y).Value = dt_.Rows(0)(8)
                        DG.Item(21, y).Value = dt_.Rows(0)(8) - dt_.Rows(0)(7)
                        DG.Item(22, y).Value = dt_.Rows(0)(8) - dt_.Rows(0)(7)
                        DG.Item(30, y).Value = dt_.Rows(0)(7)
                        DG.Item(31, y).Value = dt_.Rows(0)(8)
                    End If
                ElseIf Kon = "310" Then
                    ' For 310 and 630 the target cells carry a single price, index 14 or index 7,
                    ' with no with-tax variant. Columns 21 and 22 are set to 0.
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(18, y).Value = dt_.Rows(0)(14)
                        DG.Item(19, y).Value = dt_.Rows(0)(14)
                        DG.Item(20, y).Value = dt_.Rows(0)(14)
                        DG.Item(21, y).Value = 0
                        DG.Item(22, y).Value = 0
                        DG.Item(30, y).Value = dt_.Rows(0)(14)
                        DG.Item(31, y).Value = dt_.Rows(0)(14)
                    Else
                        DG.Item(18, y).Value = dt_.Rows(0)(7)
                        DG.Item(19, y).Value = dt_.Rows(0)(7)
                        DG.Item(20, y).Value = dt_.Rows(0)(7)
                        DG.Item(21, y).Value = 0
                        DG.Item(22, y).Value = 0
                        DG.Item(30, y).Value = dt_.Rows(0)(7)
                        DG.Item(31, y).Value = dt_.Rows(0)(7)
                    End If
                ElseIf Kon = "630" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        DG.Item(18, y).Value = dt_.Rows(0)(14)
                        DG.Item(19, y).Value = dt_.Rows(0)(14)
                        DG.Item(20, y).Value = dt_.Rows(0)(14)
                        DG.Item(21, y).Value = 0
                        DG.Item(22, y).Value = 0
                        DG.Item(30, y).Value = dt_.Rows(0)(14)
                        DG.Item(31, y).Value = dt_.Rows(0)(14)
                    Else
                        DG.Item(18, y).Value = dt_.Rows(0)(7)
                        DG.Item(19, y).Value = dt_.Rows(0)(7)
                        DG.Item(20, y).Value = dt_.Rows(0)(7)
                        DG.Item(21, y).Value = 0
                        DG.Item(22, y).Value = 0
                        DG.Item(30, y).Value = dt_.Rows(0)(7)
                        DG.Item(31, y).Value = dt_.Rows(0)(7)
                    End If
                End If
                Dim cmp As Double
                Dim c2MK As Double
                ' The margin is computed from the cells just written: source column 9 against
                ' target column 18. An empty or unconvertible cell counts as 0 through NotNull.
                cmp = NotNull(DG.Item(9, y).Value, 0)
                c2MK = NotNull(DG.Item(18, y).Value, 0)
                Dim Rezultati As Double
                Try

                    ' This is the percentage markup of the source price over the target price. For
                    ' example, cmp 120 and c2MK 100 give (12000 - 10000) / 100 = 20 in column 16
                    ' and 20 in column 17. With c2MK at 0, Double division gives Infinity or NaN
                    ' rather than an exception.
                    Rezultati = (100 * cmp - 100 * c2MK) / c2MK
                    DG.Item(16, y).Value = Rezultati
                    DG.Item(17, y).Value = NotNull(DG.Item(9, y).Value, 0) - NotNull(DG.Item(18, y).Value, 0)
                Catch ex As Exception
                    ' This inner handler shows the full exception text, while the outer one shows
                    ' only the message. After it runs, the method returns normally with the cells
                    ' already written.
                    MsgBox(ex.ToString)
                End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Routes a lookup by document type. For type "663444" it calls _Art_ID_Prenos with only the
    ''' identifier. For any other type it calls _Art_ID_PLT with the identifier and the full text of
    ''' txt_PR1_konto.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)
        If Par_TipDok = "663444" Then
            _Art_ID_Prenos(artikulli_id)
        Else
            _Art_ID_PLT(artikulli_id, txt_PR1_konto.Text)
        End If
        
    End Sub
End Class
