' Looks up one article by ID in MySQL, together with its tax percent and its stock on the account
' typed in txt_PR1_konto, and writes prices, quantity totals, margins and parts of the article ID
' into the grid's current row. ArtID_Kerko_Kon and ArtID_Kerko_Butik differ in whether DDVMK picks
' prices with tax, and in how they cut the article ID into parts. Both read the account text after
' the query and fill the row only when its first three characters are 663. Grid events renumber
' the rows, refresh the price panel when a cell is entered, and map keys to deleting a row,
' validating and saving, exiting or printing. Option Compare Text makes every string comparison
' here case-insensitive, including the program type and language checks.
Option Compare Text

Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

#Region "Deklarimet e kolonave dhe pozicioneve"
#End Region

#Region "Variablat"
#End Region

#Region "procedura per kerkimin e nje Artikulli "


    ''' <summary>
    ''' Runs one parameterized query and writes into the current row only if a row comes back. The
    ''' query's columns are, by index: 0 Art_ID, 1 Art_NrIntern, 2 name, 4 unit, 5 and 6 retail
    ''' price without and with tax, 7 and 8 supplier price without and with tax, 10 Art_Sherbim, 11
    ''' tax percent and 14 stock quantity. Every Rows(0)(n) below depends on this order.
    ''' </summary>
    Private Sub ArtID_Kerko_Kon(ByVal artikulli_id As String, ByVal sasia As Double)
        Dim cnn As New MySqlConnection
        Dim sqlAdapter As MySqlDataAdapter
        Dim sqlTable As New DataTable
        Dim str As String
        cnn.ConnectionString = My.Settings.DBConnStr

        ' The scalar subquery returns the stock for this article's internal number at the account
        ' in @konto, and IFNULL turns a missing stock row into 0. The inner join with llojtatimesh
        ' means an article whose tax ID has no match returns no row, so nothing is written.
        str = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " &
        " art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " &
        " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, " &
        " art.Art_Cmimi_Shumic_DDV, IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra AND Zaliha_PrMesto = @konto), 0) " &
        "FROM 	art, 	llojtatimesh WHERE 	art.Art_ID = @artid " &
        " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        ' Finally closes the connection even when Open or Fill throws; the exception still reaches
        ' the caller and the grid is left unchanged.
        Try
        cnn.Open()
        sqlAdapter = New MySqlDataAdapter(str, cnn)
        ' @konto takes the whole account text, while the switch below looks only at its first
        ' three characters, so the stock comes from the exact account typed.
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@konto", txt_PR1_konto.Text)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@artid", artikulli_id)
        sqlAdapter.Fill(sqlTable)
        Finally
        cnn.Close()
        End Try
        'txt_PR1_konto.Text Ndalohet te kryhet ndonje veprim mbi momentin kur txt_PR1_konto nuk eshte gjendje te kote...
        Dim Konto_Cope As String = txt_PR1_konto.Text.Substring(0, 3)
        ' Konto_Cope needs an account text of at least three characters, or Substring throws
        ' before any cell is written. With DDVMK true, the net and gross columns get separate
        ' prices, without and with tax.
        If DDVMK = True Then
            If sqlTable.Rows.Count <> 0 Then
                ' The row written is always the grid's current row, so the caller must have it
                ' positioned there; with no current row, CurrentRow is Nothing and the call
                ' throws.
                Dim row As Integer = DG.CurrentRow.Index
                Select Case Konto_Cope
                    Case "663"
                        DG(1, rowIndex:=row).Value = sqlTable.Rows(0)(1)
                        DG(2, rowIndex:=row).Value = sqlTable.Rows(0)(2)
                        DG(3, rowIndex:=row).Value = sqlTable.Rows(0)(4)
                        DG(4, rowIndex:=row).Value = sasia
                        DG(5, rowIndex:=row).Value = sqlTable.Rows(0)(7)
                        DG(6, rowIndex:=row).Value = sqlTable.Rows(0)(8)
                        DG(7, rowIndex:=row).Value = 0
                        DG(8, rowIndex:=row).Value = 0
                        DG(9, rowIndex:=row).Value = sqlTable.Rows(0)(7)
                        DG(10, rowIndex:=row).Value = sqlTable.Rows(0)(8)
                        ' Worked example: purchase 100, purchase with tax 118 and sasia 3 give
                        ' column 11 = 300, column 12 = 354, column 13 = 18 and column 14 = 54.
                        DG(11, rowIndex:=row).Value = sqlTable.Rows(0)(7) * sasia
                        DG(12, rowIndex:=row).Value = sqlTable.Rows(0)(8) * sasia
                        DG(13, rowIndex:=row).Value = sqlTable.Rows(0)(8) - sqlTable.Rows(0)(7)
                        DG(14, rowIndex:=row).Value = (sqlTable.Rows(0)(8) - sqlTable.Rows(0)(7)) * sasia
                        If DDVMK = True Then DG(15, rowIndex:=row).Value = sqlTable.Rows(0)(11) Else DG(15, rowIndex:=row).Value = 0
                        DG(16, rowIndex:=row).Value = 0


                        ' Column 17 is the absolute retail margin, for example retail 150 minus
                        ' purchase 100 = 50. Columns 19 to 22 mirror 10 to 14 for retail: with tax
                        ' 177 and sasia 3, column 20 = 531, 21 = 27 and 22 = 81.
                        DG(17, rowIndex:=row).Value = sqlTable.Rows(0)(5) - sqlTable.Rows(0)(7)
                        DG(18, rowIndex:=row).Value = sqlTable.Rows(0)(5)
                        DG(19, rowIndex:=row).Value = sqlTable.Rows(0)(6)
                        DG(20, rowIndex:=row).Value = sqlTable.Rows(0)(6) * sasia
                        DG(21, rowIndex:=row).Value = sqlTable.Rows(0)(6) - sqlTable.Rows(0)(5)
                        DG(22, rowIndex:=row).Value = (sqlTable.Rows(0)(6) - sqlTable.Rows(0)(5)) * sasia
                        ' Columns 27 to 31 hold the article ID and the four looked-up prices as
                        ' fetched, apart from the quantity-based columns.
                        DG(27, rowIndex:=row).Value = sqlTable.Rows(0)(0)
                        DG(28, rowIndex:=row).Value = sqlTable.Rows(0)(7)
                        DG(29, rowIndex:=row).Value = sqlTable.Rows(0)(8)
                        DG(30, rowIndex:=row).Value = sqlTable.Rows(0)(5)
                        DG(31, rowIndex:=row).Value = sqlTable.Rows(0)(6)
                        ' Konsipim Tap . . . 
                        Dim kkp As Double = NotNull((sqlTable.Rows(0)(5)), 0)
                        Dim kfp As Double = NotNull(sqlTable.Rows(0)(7), 0)
                        Dim pp_tap As Double
                        Try
                            ' Margin in percent of the purchase price: retail 120 and purchase 100
                            ' give (12000 - 10000) / 100 = 20. A zero purchase price has no margin
                            ' (Double division would give Infinity or NaN), so column 16 keeps 0.
                            pp_tap = (100 * kkp - 100 * kfp) / kfp
                            If kfp <> 0 Then DG(16, rowIndex:=row).Value = pp_tap
                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try
                        ' Konsipim
                        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                            ' In KON or KONX mode the article ID is cut at fixed positions.
                            ' Characters 3 to 7 go to column 32, and character 8 picks one of
                            ' three fixed labels for column 33; any other character leaves that
                            ' cell untouched. Characters 9 to 10 pass through Kthe_Kond_Ngjyren to
                            ' column 34, and 11 to 12 go to column 35. The ID must therefore have
                            ' at least 13 characters, or Substring throws.
                            DG(32, rowIndex:=row).Value = NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(3, 5)
                            Dim Gjinia As String = NotNull(sqlTable.Rows(0)(0), 0).ToString.Substring(8, 1)
                            If Gjinia = "1" Then
                                DG(33, rowIndex:=row).Value = "Машки"
                            ElseIf Gjinia = "2" Then
                                DG(33, rowIndex:=row).Value = "Женски"
                            ElseIf Gjinia = "3" Then
                                DG(33, rowIndex:=row).Value = "Деца"
                            End If
                            DG(34, rowIndex:=row).Value = Kthe_Kond_Ngjyren(NotNull(sqlTable.Rows(0)(0), 0).ToString.Substring(9, 2))
                            DG(35, rowIndex:=row).Value = NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(11, 2)
                        End If
                        ' In this branch columns 37 to 39 are set on every 663 row: 37 is reset to
                        ' 0, 38 gets Art_Sherbim and 39 gets the stock value from the IFNULL
                        ' subquery.
                        DG(37, rowIndex:=row).Value = 0
                        'kjo update te ngelet ne fund 
                        DG(38, rowIndex:=row).Value = sqlTable.Rows(0)(10)
                        'Kjo per sherbimin 
                        DG(39, rowIndex:=row).Value = sqlTable.Rows(0)(14)
                    Case "660"
                End Select
            End If
        Else
            ' Without DDVMK the tax-free prices 7 and 5 are copied into both the net and gross
            ' columns. The gross columns then equal the net ones, and the tax differences in 13,
            ' 14, 21 and 22 are 0; for example purchase 100 and sasia 3 put 300 in both 11 and 12.
            If sqlTable.Rows.Count <> 0 Then
                Dim rowIndex As Integer = DG.CurrentRow.Index
                Select Case Konto_Cope
                    Case "663"
                        DG(1, rowIndex).Value = sqlTable.Rows(0)(1)
                        DG(2, rowIndex).Value = sqlTable.Rows(0)(2)
                        DG(3, rowIndex).Value = sqlTable.Rows(0)(4)
                        DG(4, rowIndex).Value = sasia
                        DG(5, rowIndex).Value = sqlTable.Rows(0)(7)
                        DG(6, rowIndex).Value = sqlTable.Rows(0)(7)
                        DG(7, rowIndex).Value = 0
                        DG(8, rowIndex).Value = 0
                        DG(9, rowIndex).Value = sqlTable.Rows(0)(7)
                        DG(10, rowIndex).Value = sqlTable.Rows(0)(7)
                        DG(11, rowIndex).Value = sqlTable.Rows(0)(7) * sasia
                        DG(12, rowIndex).Value = sqlTable.Rows(0)(7) * sasia
                        DG(13, rowIndex).Value = 0
                        DG(14, rowIndex).Value = 0
                        If DDVMK = True Then DG(15, rowIndex).Value = sqlTable.Rows(0)(11) Else DG(15, rowIndex).Value = 0
                        DG(16, rowIndex).Value = 0 'ne rast se keni lehtesim mbi varje edhe n kolone 16

                        DG(17, rowIndex).Value = sqlTable.Rows(0)(5) - sqlTable.Rows(0)(7)
                        DG(18, rowIndex).Value = sqlTable.Rows(0)(5)
                        DG(19, rowIndex).Value = sqlTable.Rows(0)(5)
                        DG(20, rowIndex).Value = sqlTable.Rows(0)(5) * sasia
                        DG(21, rowIndex).Value = 0
                        DG(22, rowIndex).Value = 0
                        DG(27, rowIndex).Value = sqlTable.Rows(0)(0)
                        DG(28, rowIndex).Value = sqlTable.Rows(0)(7)
                        DG(29, rowIndex).Value = sqlTable.Rows(0)(7)
                        DG(30, rowIndex).Value = sqlTable.Rows(0)(5)
                        DG(31, rowIndex).Value = sqlTable.Rows(0)(5)
                        'Konsipim Tap . . . 
                        Dim kkp As Double = NotNull(sqlTable.Rows(0)(5), 0)
                        Dim kfp As Double = NotNull(sqlTable.Rows(0)(7), 0)
                        Dim pp_tap As Double
                        Try
                            pp_tap = (100 * kkp - 100 * kfp) / kfp
                            DG(16, rowIndex).Value = pp_tap
                        Catch ex As Exception
                            MsgBox(ex.ToString)
                        End Try
                        'Konsipim
                        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                            DG(32, rowIndex).Value = NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(3, 5)
                            Dim Gjinia As String = NotNull(sqlTable.Rows(0)(0), 0).ToString.Substring(8, 1)
                            If Gjinia = "1" Then
                                DG(33, rowIndex).Value = "Машки"
                            ElseIf Gjinia = "2" Then
                                DG(33, rowIndex).Value = "Женски"
                            ElseIf Gjinia = "3" Then
                                DG(33, rowIndex).Value = "Деца"
                            End If
                            DG(34, rowIndex).Value = Kthe_Kond_Ngjyren(NotNull(sqlTable.Rows(0)(0), 0).ToString.Substring(9, 2))
                            DG(35, rowIndex).Value = NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(11, 2)
                            ' In this branch columns 37 to 39 are filled only inside the KON/KONX
                            ' block, so under other program types they keep whatever the row
                            ' already held.
                            DG(37, rowIndex).Value = 0
                            'kjo update te ngelet ne fund 
                            DG(38, rowIndex).Value = sqlTable.Rows(0)(10)
                            'Kjo per sherbimin flm 
                            DG(39, rowIndex).Value = sqlTable.Rows(0)(14)
                        End If
                    Case "660"
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same query and lookup as ArtID_Kerko_Kon but has no DDVMK branch. It always uses
    ''' the with-tax prices 6 and 8 and always decodes the article ID, whatever the program type.
    ''' </summary>
    Private Sub ArtID_Kerko_Butik(ByVal artikulli_id As String, ByVal sasia As Double)
        Dim cnn As New MySqlConnection
        Dim sqlAdapter As MySqlDataAdapter
        Dim sqlTable As New DataTable
        Dim str As String
        cnn.ConnectionString = My.Settings.DBConnStr

        ' The column order matches the query in ArtID_Kerko_Kon, so the same Rows(0)(n) indexes
        ' apply.
        str = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " &
        " art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " &
        " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, " &
        " art.Art_Cmimi_Shumic_DDV , " &
        " IFNULL((SELECT Zaliha_Kol from art_zaliha Where art.Art_NrIntern = art_zaliha.Zaliha_Sifra AND Zaliha_PrMesto = @konto), 0) " &
        "FROM 	art, 	llojtatimesh WHERE 	art.Art_ID = @artid " &
        " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"
        Try
        cnn.Open()
        sqlAdapter = New MySqlDataAdapter(str, cnn)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@konto", txt_PR1_konto.Text)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@artid", artikulli_id)
        sqlAdapter.Fill(sqlTable)
        Finally
        cnn.Close()
        End Try
        'txt_PR1_konto.Text Ndalohet te kryhet ndonje veprim mbi momentin kur txt_PR1_konto nuk eshte gjendje te kote...
        Dim Konto_Cope As String = txt_PR1_konto.Text.Substring(0, 3)
        ' Only a returned row combined with account prefix 663 writes to the grid; any other
        ' prefix leaves the current row as it is.
        If sqlTable.Rows.Count <> 0 Then
            Dim rowIndex As Integer = DG.CurrentRow.Index
            Select Case Konto_Cope
                Case "663"
                    DG(1, rowIndex).Value = sqlTable.Rows(0)(1)
                    DG(2, rowIndex).Value = sqlTable.Rows(0)(2)
                    DG(3, rowIndex).Value = sqlTable.Rows(0)(4)
                    DG(4, rowIndex).Value = sasia
                    DG(5, rowIndex).Value = sqlTable.Rows(0)(7)
                    DG(6, rowIndex).Value = sqlTable.Rows(0)(8)
                    DG(7, rowIndex).Value = 0
                    DG(8, rowIndex).Value = 0
                    DG(9, rowIndex).Value = sqlTable.Rows(0)(7)
                    DG(10, rowIndex).Value = sqlTable.Rows(0)(8)
                    DG(11, rowIndex).Value = sqlTable.Rows(0)(7) * sasia
                    DG(12, rowIndex).Value = sqlTable.Rows(0)(8) * sasia
                    DG(13, rowIndex).Value = sqlTable.Rows(0)(8) - sqlTable.Rows(0)(7)
                    DG(14, rowIndex).Value = (sqlTable.Rows(0)(8) - sqlTable.Rows(0)(7)) * sasia
                    If DDVMK = True Then DG(15, rowIndex).Value = sqlTable.Rows(0)(11) Else DG(15, rowIndex).Value = 0
                    DG(16, rowIndex).Value = 0


                    DG(17, rowIndex).Value = sqlTable.Rows(0)(5) - sqlTable.Rows(0)(7)
                    DG(18, rowIndex).Value = sqlTable.Rows(0)(5)
                    DG(19, rowIndex).Value = sqlTable.Rows(0)(6)
                    DG(20, rowIndex).Value = sqlTable.Rows(0)(6) * sasia
                    DG(21, rowIndex).Value = sqlTable.Rows(0)(6) - sqlTable.Rows(0)(5)
                    DG(22, rowIndex).Value = (sqlTable.Rows(0)(6) - sqlTable.Rows(0)(5)) * sasia
                    DG(27, rowIndex).Value = sqlTable.Rows(0)(0)
                    DG(28, rowIndex).Value = sqlTable.Rows(0)(7)
                    DG(29, rowIndex).Value = sqlTable.Rows(0)(8)
                    DG(30, rowIndex).Value = sqlTable.Rows(0)(5)
                    DG(31, rowIndex).Value = sqlTable.Rows(0)(6)
                    ' Konsipim Tap . . . 
                    Dim kkp As Double = NotNull((sqlTable.Rows(0)(5)), 0)
                    Dim kfp As Double = NotNull(sqlTable.Rows(0)(7), 0)
                    Dim pp_tap As Double
                    Try
                        pp_tap = (100 * kkp - 100 * kfp) / kfp
                        DG(16, rowIndex).Value = pp_tap
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try

                    'Konsipim
                    DG(32, rowIndex).Value = NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(0, 5)
                    ' The boutique ID layout: after characters 0 to 4 in column 32, character 5 is
                    ' skipped. Characters 6 to 7 go through Kthe_Kond_Ngjyren to column 34, 8 to
                    ' 10 through Butik_Kthe_Madhesin_Shkronja to 35, and 11 to 12 through
                    ' Kthe_Kond_Grupen to 36. The ID therefore needs at least 13 characters.
                    DG(34, rowIndex).Value = Kthe_Kond_Ngjyren(NotNull(sqlTable.Rows(0)(0), 0).ToString.Substring(6, 2))
                    DG(35, rowIndex).Value = Butik_Kthe_Madhesin_Shkronja(NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(8, 3))
                    DG(36, rowIndex).Value = Kthe_Kond_Grupen(NotNull(sqlTable.Rows(0)(0), "").ToString.Substring(11, 2))
                    ' As in the other lookup, column 37 is reset, 38 takes Art_Sherbim and 39
                    ' takes the stock quantity.
                    DG(37, rowIndex).Value = 0
                    'kjo update te ngelet ne fund 
                    DG(38, rowIndex).Value = sqlTable.Rows(0)(10)
                    'Kjo per sherbimin 
                    DG(39, rowIndex).Value = sqlTable.Rows(0)(14)

            End Select
        End If


    End Sub

#End Region

    ''' <summary>
    ''' A row whose column 4 holds a number and whose column 1 code is exactly six characters
    ''' reloads the panel through Grup_Art_Change. A numeric row with any other code length leaves
    ''' the panel as it was. A non-numeric column 4 clears the group text and zeroes every price
    ''' field.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        ' Any exception, for example reading Length of an empty column 1, is caught and ignored,
        ' so entering a cell never shows an error.
        Try
            If IsNumeric(DG(4, DG.CurrentRow.Index).Value) Then
                Dim Rr As String = CType(DG(1, DG.CurrentRow.Index).Value, String)
                If Rr.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            Else
                GRP_BOX.Text = ""
                A_Cena.Value = 0
                A_Rabat.Value = 0
                a_CenaBezDDV.Value = 0
                A_IznosDDV.Value = 0
                A_CenaSoDDV.Value = 0
                A_CenaSoDDV2.Value = 0
                A_Marzha_Per.Value = 0
                A_Prod_cenabezDDV.Value = 0
                A_Prod_IznosDDV.Value = 0
                A_Prod_Iznos_SoDDV.Value = 0
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Keys act only when the grid has rows, and exceptions from any action below are caught and
    ''' ignored.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then

            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        ' Removing the row changes the totals, so mat_Shumat_Gjithsej recomputes
                        ' them right after. The number column is refreshed only on the next
                        ' RowEnter.
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()
                    Case Keys.F9
                        ' Saving is blocked when Kontrollo returns False. The warning appears in
                        ' the language _gjuha returns (mk, sq or tr, with any other code falling
                        ' back to the mk text), and the handler exits without saving.
                        If Kontrollo() = False Then
                            If _gjuha() = "mk" Then
                                MsgBox("Проверете ги внесените податоците", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!")
                            ElseIf _gjuha() = "sq" Then
                                MsgBox("Kontrolloni të dhënat", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES !!!")
                            ElseIf _gjuha() = "tr" Then
                                MsgBox(" Bilgileri kontrol edin .. ", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DIKKAT !!!")
                            Else
                                MsgBox("Проверете ги внесените податоците", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!")
                            End If
                            Exit Sub
                        End If
                        ' Document type 663130 is saved through _Snimi_Beleshka alone. Every other
                        ' type calls _SNIMI first and then _NoKnig_FinStavki, in that order.
                        If Par_TipDok = "663130" Then
                            _Snimi_Beleshka()
                        Else
                            _SNIMI()
                            _NoKnig_FinStavki()
                        End If
                    ' Escape calls DILEXIT and F5 calls print; this Select handles no other keys.
                    Case Keys.Escape
                        DILEXIT()
                    Case Keys.F5
                        print()
                End Select
            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Renumbers column 0 from 1 on every row entry, which closes gaps left by deleted rows: after
    ''' removing the second of three rows, the remaining two read 1 and 2.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        For i As Integer = 0 To DG.Rows.Count - 1
            DG(0, i).Value = (i + 1)
        Next
    End Sub

End Class
