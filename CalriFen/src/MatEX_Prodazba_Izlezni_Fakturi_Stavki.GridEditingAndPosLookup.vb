' Keeps the line grid DG consistent as cells are edited, and loads lines handed over from a POS.
' DG_CellEndEdit branches on the edited column. It looks up article codes, converts between
' quantity and pack count, warns about low stock, and recalculates prices through the
' Matematika_DDVMK_* and _Kalkulo_Deviza routines, always ending with mat_Shumat_Gjithsej. For POS
' data, lexo_te_DhenatprejPOS first copies up to 200 lines into columns 1, 4, 6 and 7.
' Mbush_teDhenat_Art then completes each one from the art and llojtatimesh tables through
' ArtID_Kerko_POS. Option Compare Text makes the "FIFO", message-language and code comparisons
' below case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when an edit in DG is committed and reacts by the current column index. Columns 0, 3,
    ''' 8, 11 and 12 do nothing inside the Select, and columns with no Case go straight to the
    ''' totals call at the end. Every stock warning below runs only when column 14 of the row is
    ''' False.
    ''' </summary>
    Private Sub DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim _RowSelected As Integer = DG.CurrentRow.Index
        Dim M_Zalihat_Momentale As Double = 0
        Dim Emri As String
        Dim Artikull_Emri_Val As String
        Dim Artikull_Emri_Val_A As String
        Select Case DG.CurrentCell.ColumnIndex
            Case 0

            Case 1
                ' Reset before any lookup, because the non-numeric branch reads Variables.AABrowse
                ' after Art_Emri_Nuk_Egziston has run.
                Variables.AABrowse = ""
                Dim M As String
                M = DG.Item(1, DG.CurrentRow.Index).Value
                ' Numeric input is treated as a code. More than 6 characters is padded to 13
                ' digits and searched with "B", otherwise it is padded to 6 and searched with "S":
                ' "4521" becomes "004521" and "1234567" becomes "0000001234567". The padding only
                ' changes the local M passed to the lookup.
                If IsNumeric(M) Then
                    If M.Length > 6 Then
                        M = M.PadLeft(13, "0")
                        ' The checkbox chooses ArtID_Kerko_clen32 over ArtID_Kerko; the same
                        ' choice is repeated in the non-numeric branch.
                        If chkbox_clen32.Checked = True Then
                            ArtID_Kerko_clen32(M, "B")
                        Else
                            ArtID_Kerko(M, "B")
                        End If

                    Else
                        M = M.PadLeft(6, "0")
                        If chkbox_clen32.Checked = True Then
                            ArtID_Kerko_clen32(M, "S")
                        Else
                            ArtID_Kerko(M, "S")
                        End If
                    End If
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then

                        M_Zalihat_Momentale = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value)
                        ' Here the warning depends only on stock at Par_ProdaznoMesto being zero
                        ' or negative, not on the quantity; the quantity comparison happens when
                        ' column 4 or 23 is edited. Only "mk" and "sq" set the message text.
                        If M_Zalihat_Momentale <= 0 Then
                            Select Case _gjuha()
                                Case "mk"
                                    Emri = "НЕМА Доволна Залиха.     Залиха: "
                                    Artikull_Emri_Val = "ВНИМАНИЕ !!!!!"
                                Case "sq"
                                    Emri = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                    Artikull_Emri_Val = "ВНИМАНИЕ !!!!!"
                            End Select
                            MessageBox.Show(Emri & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value), Artikull_Emri_Val, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If

                    End If

                    Matematika_DDVMK_4(_RowSelected)

                Else
                    ' Text that is not numeric goes to Art_Emri_Nuk_Egziston, and whatever code
                    ' Variables.AABrowse holds afterwards is searched as an "S" code and used for
                    ' the stock check.
                    Art_Emri_Nuk_Egziston(M)
                    If chkbox_clen32.Checked = True Then
                        ArtID_Kerko_clen32(Variables.AABrowse, "S")
                    Else
                        ArtID_Kerko(Variables.AABrowse, "S")
                    End If
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then

                        M_Zalihat_Momentale = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, Variables.AABrowse)
                        If M_Zalihat_Momentale <= 0 Then
                            Select Case _gjuha()
                                Case "mk"
                                    Artikull_Emri_Val_A = "НЕМА Доволна Залиха.     Залиха: "
                                    Artikull_Emri_Val = "ВНИМАНИЕ !!!!!"
                                Case "sq"
                                    Artikull_Emri_Val_A = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                    Artikull_Emri_Val = "ВНИМАНИЕ !!!!!"
                            End Select
                            MessageBox.Show(Artikull_Emri_Val_A & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, Variables.AABrowse), Artikull_Emri_Val, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If
                    End If
                End If

                ' Runs after both branches, so a numeric code recalculates the row once inside its
                ' branch and once here.
                Matematika_DDVMK_4(_RowSelected)

            Case 2

                ' Editing column 2 zeroes quantity, prices and amounts in columns 4 to 10, 12 and
                ' 13; column 11 keeps its value.
                DG.Item(4, _RowSelected).Value = 0
                DG.Item(5, _RowSelected).Value = 0
                DG.Item(6, _RowSelected).Value = 0
                DG.Item(7, _RowSelected).Value = 0
                DG.Item(8, _RowSelected).Value = 0
                DG.Item(9, _RowSelected).Value = 0
                DG.Item(10, _RowSelected).Value = 0


                DG.Item(12, _RowSelected).Value = 0
                DG.Item(13, _RowSelected).Value = 0

            Case 3

            Case 4

                ' Compares stock with the quantity in column 4. Short stock shows the available
                ' amount and paints the stock cell in column 20 light salmon; enough stock paints
                ' it white.
                If DG.Item(14, DG.CurrentRow.Index).Value = False Then
                    M_Zalihat_Momentale = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value)
                    If M_Zalihat_Momentale < DG.Item(4, _RowSelected).Value Then
                        Select Case _gjuha()
                            Case "mk"
                                Emri = "НЕМА Доволна Залиха.     Залиха: "
                                Artikull_Emri_Val = "ВНИМАНИЕ !!!!!"
                            Case "sq"
                                Emri = "Nuk ka rezerva të mjaftueshme.     Rezerva : "
                                Artikull_Emri_Val = "ВНИМАНИЕ !!!!!"
                        End Select
                        MessageBox.Show(Emri & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, _RowSelected).Value), Artikull_Emri_Val, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.LightSalmon

                    Else
                        DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.White
                    End If
                End If

                ' Column 23 is kept as quantity divided by the pack size in column 24, which
                ' ArtID_Kerko_POS loads from Art_Paket_Sasia. For example, 12 with a pack size of
                ' 6 gives 2. A missing, zero or negative pack size, or a non-numeric quantity,
                ' gives 0.
                If IsNumeric(DG.Item(4, _RowSelected).Value) Then

                    If NotNull(DG.Item(24, _RowSelected).Value, 0) > 0 Then
                        Dim newSasia As Double
                        newSasia = DG.Item(4, _RowSelected).Value
                        DG.Item(23, _RowSelected).Value = newSasia / DG.Item(24, _RowSelected).Value

                    Else
                        DG.Item(23, _RowSelected).Value = 0

                    End If

                Else
                    DG.Item(23, _RowSelected).Value = 0

                End If

                Matematika_DDVMK_4(_RowSelected)

            Case 5
                ' With "FIFO" in column 37, the new column 5 value is copied to every row whose
                ' column 1 equals this row's code as a number, so "000123" and "123" match. Each
                ' such row, this one included, is recalculated by Matematika_DDVMK_5 and
                ' _Kalkulo_Deviza. Rows with non-numeric codes are skipped. Without "FIFO", only
                ' this row is recalculated.
                If NotNull(DG.Item(37, _RowSelected).Value, "") = "FIFO" Then

                    Dim M_C_Pakic_DDV As Double = DG.Item(5, _RowSelected).Value
                    Dim Arttikull_C_pakic_DDV As Double = DG.Item(1, _RowSelected).Value
                    For i As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, i).Value) Then
                            If DG.Item(1, i).Value = Arttikull_C_pakic_DDV Then


                                DG.Item(5, i).Value = M_C_Pakic_DDV
                                Matematika_DDVMK_5(i)
                                _Kalkulo_Deviza(i)

                            End If
                        End If

                    Next
                Else
                    Matematika_DDVMK_5(_RowSelected)
                    _Kalkulo_Deviza(_RowSelected)
                End If

            Case 6
                ' Same propagation as for column 5, applied to column 6 with Matematika_DDVMK_6.
                If NotNull(DG.Item(37, _RowSelected).Value, "") = "FIFO" Then

                    Dim M_C_Pakic_DDV As Double = DG.Item(6, _RowSelected).Value
                    Dim Arttikull_C_pakic_DDV As Double = DG.Item(1, _RowSelected).Value
                    For i As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, i).Value) Then
                            If DG.Item(1, i).Value = Arttikull_C_pakic_DDV Then


                                DG.Item(6, i).Value = M_C_Pakic_DDV
                                Matematika_DDVMK_6(i)
                                _Kalkulo_Deviza(i)
                            End If
                        End If

                    Next
                Else
                    Matematika_DDVMK_6(_RowSelected)
                    _Kalkulo_Deviza(_RowSelected)
                End If

            Case 7
                ' Same propagation as for column 5, applied to column 7 with Matematika_DDVMK_7.
                If NotNull(DG.Item(37, _RowSelected).Value, "") = "FIFO" Then

                    Dim M_C_Pakic_DDV As Double = DG.Item(7, _RowSelected).Value
                    Dim Arttikull_C_pakic_DDV As Double = DG.Item(1, _RowSelected).Value
                    For i As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, i).Value) Then
                            If DG.Item(1, i).Value = Arttikull_C_pakic_DDV Then


                                DG.Item(7, i).Value = M_C_Pakic_DDV
                                Matematika_DDVMK_7(i)
                                _Kalkulo_Deviza(i)
                            End If
                        End If

                    Next
                Else
                    Matematika_DDVMK_7(_RowSelected)
                    _Kalkulo_Deviza(_RowSelected)
                End If


            Case 8

            Case 9
                ' Same propagation as for column 5, applied to column 9 with Matematika_DDVMK_9.
                If NotNull(DG.Item(37, _RowSelected).Value, "") = "FIFO" Then

                    Dim M_C_Pakic_DDV As Double = DG.Item(9, _RowSelected).Value
                    Dim Arttikull_C_pakic_DDV As Double = DG.Item(1, _RowSelected).Value
                    For i As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(1, i).Value) Then
                            If DG.Item(1, i).Value = Arttikull_C_pakic_DDV Then


                                DG.Item(9, i).Value = M_C_Pakic_DDV
                                Matematika_DDVMK_9(i)
                                _Kalkulo_Deviza(i)
                            End If
                        End If

                    Next
                Else
                    Matematika_DDVMK_9(_RowSelected)
                    _Kalkulo_Deviza(_RowSelected)
                End If

            ' Column 10 is recalculated for this row only, whatever column 37 holds.
            Case 10
                Matematika_DDVMK_10(_RowSelected)
                _Kalkulo_Deviza(_RowSelected)
            Case 11
            Case 12
            ' Column 18 holds the price with tax, and column 17 is derived from it with the rate
            ' in column 15: 118 at 18 gives 118 / 1.18 = 100. Non-numeric input sets both to 0,
            ' and both values are written back through NUmDec2 with 4.
            Case 18

                Dim MShum_Vlere_pa_DDV As Double = 0
                Dim MShum_DDV As Double = 0
                ' M_DDVStapka is not declared in this method, so the rate read here stays set
                ' after the handler returns.
                M_DDVStapka = DG.Item(15, _RowSelected).Value
                If IsNumeric(DG.Item(18, _RowSelected).Value) Then
                    MShum_DDV = DG.Item(18, _RowSelected).Value
                    MShum_Vlere_pa_DDV = MShum_DDV / ((M_DDVStapka / 100) + 1)

                Else
                    MShum_DDV = 0
                    MShum_Vlere_pa_DDV = 0

                End If

                DG.Item(17, _RowSelected).Value = NUmDec2(MShum_Vlere_pa_DDV, 4)
                DG.Item(18, _RowSelected).Value = NUmDec2(MShum_DDV, 4)

            ' The reverse of the column 4 case: quantity is packs times pack size, so 2 packs of 6
            ' put 12 in column 4. A missing pack size gives 0.
            Case 23
                If IsNumeric(DG.Item(23, _RowSelected).Value) Then
                    Dim ML_sasia_gr_boca As Double = DG.Item(23, _RowSelected).Value
                    Dim ML_sasia_total As Double = ML_sasia_gr_boca * NotNull(DG.Item(24, _RowSelected).Value, 0)
                    DG.Item(4, _RowSelected).Value = ML_sasia_total
                    DG.Item(23, _RowSelected).Value = ML_sasia_gr_boca

                    ' Checks stock against the new quantity; unlike the other warnings, this one
                    ' also has "tr" text and a default text for any other language.
                    If DG.Item(14, DG.CurrentRow.Index).Value = False Then

                        M_Zalihat_Momentale = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, DG.CurrentRow.Index).Value)
                        If M_Zalihat_Momentale < DG.Item(4, _RowSelected).Value Then
                            Dim Art_Nuk_Ka_Zaliha As String, Art_Nuk_Ka_Zaliha_Fjala As String
                            If _gjuha() = "mk" Then
                                Art_Nuk_Ka_Zaliha = "НЕМА Доволна Залиха."
                                Art_Nuk_Ka_Zaliha_Fjala = "ВНИМАНИЕ !!!"
                            ElseIf _gjuha() = "sq" Then
                                Art_Nuk_Ka_Zaliha = "Nuk ka rezerva të mjaftueshme."
                                Art_Nuk_Ka_Zaliha_Fjala = "KUJDES !!!"
                            ElseIf _gjuha() = "tr" Then
                                Art_Nuk_Ka_Zaliha = "YETERLİ STOK YOK."
                                Art_Nuk_Ka_Zaliha_Fjala = "DIKKAT !!!"
                            Else
                                Art_Nuk_Ka_Zaliha = "НЕМА Доволна Залиха."
                                Art_Nuk_Ka_Zaliha_Fjala = "ВНИМАНИЕ !!!"
                            End If
                            MessageBox.Show(Art_Nuk_Ka_Zaliha & Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Par_ProdaznoMesto, DG.Item(1, _RowSelected).Value), Art_Nuk_Ka_Zaliha_Fjala, MessageBoxButtons.OK, MessageBoxIcon.Information)
                            DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.LightSalmon

                        Else
                            DG.Item(20, DG.CurrentRow.Index).Style.BackColor = Color.White
                        End If
                    End If

                    Matematika_DDVMK_4(_RowSelected)

                    _Kalkulo_Deviza(_RowSelected)


                Else
                    ' A non-numeric pack count zeroes both quantity and pack count without
                    ' recalculating the row.
                    DG.Item(4, _RowSelected).Value = 0
                    DG.Item(23, _RowSelected).Value = 0

                End If

            ' Column 33 holds an organisational unit code and column 34 its name. Only a numeric
            ' entry is looked up; empty or other text clears both.
            Case 33
                Dim Zed_OrgE_Emri As String = ""
                If NotNull(DG.Item(33, _RowSelected).Value, "") = "" Then
                    DG.Item(33, _RowSelected).Value = ""
                    DG.Item(34, _RowSelected).Value = ""
                ElseIf IsNumeric(DG.Item(33, _RowSelected).Value) Then
                    _kthe_Org_Ed(DG.Item(33, _RowSelected).Value)
                Else
                    DG.Item(33, _RowSelected).Value = ""
                    DG.Item(34, _RowSelected).Value = ""

                End If

        End Select

        ' Runs after every edit, whatever the column, so the grid totals follow each change.
        mat_Shumat_Gjithsej()

    End Sub

    ''' <summary>
    ''' Finds njesia_pune rows whose NjesiaPune_Konto contains _OE anywhere and writes code and name
    ''' into columns 33 and 34 of the current row. The code goes in as a parameter inside CONCAT,
    ''' which builds the LIKE pattern on the server.
    ''' </summary>
    Sub _kthe_Org_Ed(_OE As String)


        Dim Tabela_organizata_njesia_pune As DataTable
        Dim Konekt_organizata_njesia_pune As MySqlConnection
        Dim sqlkomand_organizata_njesia_pune As String
        Dim sqladap_organizata_njesia_pune As MySqlDataAdapter
        Tabela_organizata_njesia_pune = New DataTable
        Konekt_organizata_njesia_pune = New MySqlConnection
        Konekt_organizata_njesia_pune.ConnectionString = (My.Settings.DBConnStr)


        sqlkomand_organizata_njesia_pune = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri" &
                            " FROM njesia_pune " &
                            " WHERE njesia_pune.NjesiaPune_Konto like CONCAT('%', @OE, '%');"


        Konekt_organizata_njesia_pune.Open()
        Tabela_organizata_njesia_pune.Clear()
        sqladap_organizata_njesia_pune = New MySqlDataAdapter(sqlkomand_organizata_njesia_pune, Konekt_organizata_njesia_pune)
        sqladap_organizata_njesia_pune.SelectCommand.Parameters.AddWithValue("@OE", _OE)
        sqladap_organizata_njesia_pune.Fill(Tabela_organizata_njesia_pune)
        Konekt_organizata_njesia_pune.Close()
        ' No match clears the code and name, and exactly one match fills both. With several
        ' matches an exact code fills both, otherwise the cells keep what was typed.
        If Tabela_organizata_njesia_pune.Rows.Count = 0 Then
            MsgBox("Во Параметри -> Организациони Единици на претпријатието немате внесено Организациона Единица", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            DG.Item(33, DG.CurrentRow.Index).Value = ""
            DG.Item(34, DG.CurrentRow.Index).Value = ""
        ElseIf Tabela_organizata_njesia_pune.Rows.Count = 1 Then
            DG.Item(33, DG.CurrentRow.Index).Value = Tabela_organizata_njesia_pune.Rows(0)(0)
            DG.Item(34, DG.CurrentRow.Index).Value = Tabela_organizata_njesia_pune.Rows(0)(1)
        Else
            ' With several matches, typing 1 can return codes 1, 10 and 21; only the row whose
            ' code equals "1" is written.
            For Each _Red As DataRow In Tabela_organizata_njesia_pune.Rows
                If _Red(0).ToString() = _OE Then
                    DG.Item(33, DG.CurrentRow.Index).Value = _Red(0)
                    DG.Item(34, DG.CurrentRow.Index).Value = _Red(1)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs the same contains-match query as _kthe_Org_Ed but changes no cells. It returns the name
    ''' of the first row returned, or "" when nothing matches. With several matches, which row comes
    ''' first is up to the server, since the query has no ORDER BY.
    ''' </summary>
    Function _kthe_Org_Ed_Emrin(_OE As String) As String


        Dim Tabela_organizata_njesia_pune As DataTable
        Dim Konekt_organizata_njesia_pune As MySqlConnection
        Dim sqlkomand_organizata_njesia_pune As String
        Dim sqladap_organizata_njesia_pune As MySqlDataAdapter
        Tabela_organizata_njesia_pune = New DataTable
        Konekt_organizata_njesia_pune = New MySqlConnection
        Konekt_organizata_njesia_pune.ConnectionString = (My.Settings.DBConnStr)


        sqlkomand_organizata_njesia_pune = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri" &
                            " FROM njesia_pune " &
                            " WHERE njesia_pune.NjesiaPune_Konto like CONCAT('%', @OE, '%');"


        Konekt_organizata_njesia_pune.Open()
        Tabela_organizata_njesia_pune.Clear()
        sqladap_organizata_njesia_pune = New MySqlDataAdapter(sqlkomand_organizata_njesia_pune, Konekt_organizata_njesia_pune)
        sqladap_organizata_njesia_pune.SelectCommand.Parameters.AddWithValue("@OE", _OE)
        sqladap_organizata_njesia_pune.Fill(Tabela_organizata_njesia_pune)
        Konekt_organizata_njesia_pune.Close()

        If Tabela_organizata_njesia_pune.Rows.Count = 0 Then

            Return ""
        Else
            Return Tabela_organizata_njesia_pune.Rows(0)(1)
        End If

    End Function

    ''' <summary>
    ''' Completes each row that has a numeric quantity in column 4 by looking up its column 1 code,
    ''' padded to 6 digits ("45" becomes "000045"; longer codes stay as they are). Rows without a
    ''' numeric quantity, such as the empty new row, are skipped. ArtID_Kerko_POS reads the cells
    ''' lexo_te_DhenatprejPOS fills, so those rows must be loaded first.
    ''' </summary>
    Sub Mbush_teDhenat_Art()

        Dim M_Bar_Kod As String
        For i As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(4, i).Value) Then
                M_Bar_Kod = NotNull(DG.Item(1, i).Value, "")
                ArtID_Kerko_POS(M_Bar_Kod.PadLeft(6, "0"), i)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills row i from the art row whose Art_NrIntern equals artikulli_id, joined to llojtatimesh
    ''' for the tax percent (result column 11); with no match, the row is left unchanged. The POS
    ''' values already in columns 4, 6 and 7 are kept, and the net price and line amounts are
    ''' derived from them.
    ''' </summary>
    Private Sub ArtID_Kerko_POS(artikulli_id As String, i As Integer)
        Dim pakic_m_TVSH As Double, Cmimi_sh_DDV As Double
        Dim Tabela_Anar As DataTable
        Dim Konekt_Anar As MySqlConnection
        Dim sqlkomand_Arti As String
        Dim sqladap_Anar As MySqlDataAdapter
        Dim qty As Double, M_Cmimi_Sh_DDV As Double
        Tabela_Anar = New DataTable
        Konekt_Anar = New MySqlConnection
        Konekt_Anar.ConnectionString = (My.Settings.DBConnStr)

        sqlkomand_Arti = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia," &
                            " art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " &
                            " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar" &
                            " FROM 	art, 	llojtatimesh  " &
                            " WHERE 	art.Art_NrIntern = @artikulli_id " &
                            " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "


        Konekt_Anar.Open()

        sqladap_Anar = New MySqlDataAdapter(sqlkomand_Arti, Konekt_Anar)
        sqladap_Anar.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        sqladap_Anar.Fill(Tabela_Anar)
        Konekt_Anar.Close()

        If Tabela_Anar.Rows.Count = 0 Then
        Else

            M_Cmimi_Sh_DDV = DG.Item(6, i).Value
            Dim M_Tatimi_Per_produkt As Double
            ' With DDVMK set, the gross price from column 6 is split by the tax percent, so 118 at
            ' 18 gives 100 net. Otherwise the price is taken as net and the rate is 0.
            If DDVMK Then
                pakic_m_TVSH = M_Cmimi_Sh_DDV / ((Tabela_Anar.Rows(0)(11) / 100) + 1)
                M_Tatimi_Per_produkt = Tabela_Anar.Rows(0)(11)
            Else
                pakic_m_TVSH = M_Cmimi_Sh_DDV
                M_Tatimi_Per_produkt = 0
            End If

            Cmimi_sh_DDV = DG.Item(7, i).Value

            qty = DG.Item(4, i).Value

            Dim tvsh As Double = 0

            DG.Item(1, i).Value = Tabela_Anar.Rows(0)(1)
            DG.Item(2, i).Value = Tabela_Anar.Rows(0)(2)
            DG.Item(3, i).Value = Tabela_Anar.Rows(0)(4)

            DG.Item(5, i).Value = pakic_m_TVSH

            DG.Item(6, i).Value = M_Cmimi_Sh_DDV

            DG.Item(7, i).Value = Cmimi_sh_DDV
            DG.Item(7, i).Value = Cmimi_sh_DDV
            ' Column 7 works as a percentage taken off the net amount: net 100, quantity 2 and 10
            ' in column 7 give 100 × 2 × 10 / 100 = 20 in column 8.
            tvsh = pakic_m_TVSH * qty * Cmimi_sh_DDV / 100
            DG.Item(8, i).Value = tvsh

            ' A quantity of 0 is not divided by: the unit prices in columns 9 and 10 come from the
            ' net price and the percentage, and columns 11 to 13 are 0.
            If qty <> 0 Then
                ' Continuing the example: column 9 = (200 − 20) / 2 = 90, column 10 = 90 × 1.18 =
                ' 106.2, column 11 = 90 × 2 = 180, column 12 = 106.2 × 2 = 212.4, and column 13 =
                ' 212.4 − 180 = 32.4, the tax on the line.
                DG.Item(9, i).Value = ((pakic_m_TVSH * qty) - (tvsh)) / (qty)
                DG.Item(10, i).Value = (((pakic_m_TVSH * qty) - (tvsh)) / (qty)) * ((M_Tatimi_Per_produkt / 100) + 1)
                DG.Item(11, i).Value = (((pakic_m_TVSH * qty) - (tvsh)) / (qty)) * (qty)
                DG.Item(12, i).Value = (((pakic_m_TVSH * qty) - (tvsh)) / (qty)) * ((M_Tatimi_Per_produkt / 100) + 1) * (qty)
                DG.Item(13, i).Value = (((pakic_m_TVSH * qty) - (tvsh)) / (qty)) * ((M_Tatimi_Per_produkt / 100) + 1) * (qty) - (((pakic_m_TVSH * qty) - (tvsh)) / (qty)) * (qty)
            Else
                DG.Item(9, i).Value = pakic_m_TVSH * (1 - Cmimi_sh_DDV / 100)
                DG.Item(10, i).Value = pakic_m_TVSH * (1 - Cmimi_sh_DDV / 100) * ((M_Tatimi_Per_produkt / 100) + 1)
                DG.Item(11, i).Value = 0
                DG.Item(12, i).Value = 0
                DG.Item(13, i).Value = 0
            End If
            ' Setting column 14 to False makes the stock checks in DG_CellEndEdit apply to this
            ' row.
            DG.Item(14, i).Value = False
            If DDVMK Then
                DG.Item(15, i).Value = Tabela_Anar.Rows(0)(11)
            Else
                DG.Item(15, i).Value = 0
            End If

            ' Columns 16 to 19 and 21 take Art_ID, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,
            ' Art_Sherbim and Art_MK; column 15 takes the tax percent only when DDVMK is set,
            ' otherwise 0.
            DG.Item(16, i).Value = Tabela_Anar.Rows(0)(0)

            DG.Item(17, i).Value = Tabela_Anar.Rows(0)(7)
            DG.Item(18, i).Value = Tabela_Anar.Rows(0)(8)
            DG.Item(19, i).Value = Tabela_Anar.Rows(0)(10)

            DG.Item(21, i).Value = Tabela_Anar.Rows(0)(9)
            ' The stock call here passes txt_PR1_konto.Text as its first argument, whereas
            ' DG_CellEndEdit passes Par_ProdaznoMesto.
            DG.Item(20, i).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, Tabela_Anar.Rows(0)(1))
            ' The pack count starts at 0 and column 24 gets Art_Paket_Sasia. Columns 25 and 26
            ' keep copies of the column 7 percentage and the net price, and column 36 takes
            ' Art_Cmim_Shites_Gar.
            DG.Item(23, i).Value = 0
            DG.Item(24, i).Value = Tabela_Anar.Rows(0)(14)
            DG.Item(25, i).Value = Cmimi_sh_DDV
            DG.Item(26, i).Value = pakic_m_TVSH
            DG.Item(36, i).Value = Tabela_Anar.Rows(0)(15)
        End If

    End Sub

    ''' <summary>
    ''' Reads Pos_Isp_Faktura_Values as rows 0 to 199 with slots 0 to 3, skipping any row whose slot
    ''' 0 is 0. Any exception ends the whole loop and is swallowed, so later rows are not loaded and
    ''' no message is shown.
    ''' </summary>
    Public Sub lexo_te_DhenatprejPOS()
        Try
            Dim _Cti As Integer
            For coun As Integer = 0 To 199

                If Pos_Isp_Faktura_Values(coun, 0) = 0 Then
                Else
                    ' Rows.Insert needs coun to be no greater than the current row count;
                    ' otherwise it throws and the Catch stops loading.
                    DG.Rows.Insert(coun)

                    ' Slots map to columns: 0 to column 1 (the article code), 1 to column 4
                    ' (quantity), 2 to column 6 (the price that may include tax) and 3 to column 7
                    ' (the percentage used by ArtID_Kerko_POS).
                    For _Cti = 0 To 3

                        Select Case _Cti
                            Case 0
                                DG.Item(1, coun).Value = Pos_Isp_Faktura_Values(coun, _Cti)

                            Case 1
                                DG.Item(4, coun).Value = Pos_Isp_Faktura_Values(coun, _Cti)
                            Case 2
                                DG.Item(6, coun).Value = Pos_Isp_Faktura_Values(coun, _Cti)
                            Case 3
                                DG.Item(7, coun).Value = Pos_Isp_Faktura_Values(coun, _Cti)


                        End Select
                    Next


                End If

            Next

        Catch ex As Exception

        End Try
    End Sub


End Class
