' Loads ordered quantities per article for the selected date range from MySQL and merges them into
' grid DG, in column 20. Articles already in the grid are matched by the code in column 1, and the
' rest are added as new rows. It also fills each row's price and value from a price chosen by the
' first three characters of column 0, and totals the grid into the summary fields. Leaving the
' location combo, or changing column 1 or 2, reruns mbush_Fillim, then Mbush_Cmimin_Vleren, then
' mbush_Shumen; the order matters because the totals read column 7, which the price step writes.
' Option Compare Text makes every = string comparison here case-insensitive, including code
' matching and the location keys.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Zal_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Code and name of the row being edited, captured in DG_CellBeginEdit so DG_CellEndEdit can
    ''' skip a reload when the value did not change.
    ''' </summary>
    Dim sifraartipara As String
    Dim sifraemripara As String

    ''' <summary>
    ''' Returns one row per article code with the summed quantity, only for document type '000333',
    ''' with columns in the order SIFRA, KOLICINA, NAZIV that callers read by position 0, 1, 2. Any
    ''' failure, including a failed connection, yields an empty table, which the caller treats the
    ''' same as having no orders.
    ''' </summary>
    Function Mbush_Poracka_DT(ByVal DataPrej As Date, ByVal DataDeri As Date) As DataTable
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter
            conn.Open()
            Dim cmd = New MySqlCommand
            Dim query As String

            ' DATE() drops the time part and BETWEEN is inclusive, so a range from the 2nd to the
            ' 5th counts records at any hour of the 5th.
            query = "SELECT Mat_Isprat_Out_Sifra as SIFRA, SUM(Mat_Isprat_Out_Kolicina) as KOLICINA, Mat_Isprat_Out_Naziv as NAZIV FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_TipDok = '000333' AND DATE(Mat_Isprat_Out_Datum) BETWEEN @DataPrej AND @DataDeri  GROUP BY Mat_Isprat_Out_Sifra"

            dt.Clear()
            da = New MySqlDataAdapter(query, conn)
            da.SelectCommand.Parameters.AddWithValue("@DataPrej", Format(DataPrej, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@DataDeri", Format(DataDeri, "yyyy-MM-dd"))
            da.Fill(dt)
            conn.Close()

            Return dt
            End Using

        Catch ex As Exception
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' Copies order quantities into column 20 of matching rows, then appends the remaining orders
    ''' as new rows with columns 3 to 7 zeroed.
    ''' </summary>
    Sub Mbush_Porackat_DG()
        Dim dvv As DataTable
        dvv = Mbush_Poracka_DT(cmb_dataOD.Value, cmb_DataDo.Value)

        Dim NR_Shifres As String = ""
        Dim NR_Shifres_Nga_Tab As String = ""
        ' With no orders the column is only hidden; the grid rows are left as they are.
        If dvv.Rows.Count = 0 Then
            DG.Columns(20).Visible = False
        Else
            Dim i As New Integer
            Dim poz As New Integer


            Try

                DG.Columns(20).Visible = True
                ' Only the displayed position changes; code still addresses the column by index
                ' 20.
                DG.Columns(20).DisplayIndex = 3 '...ne poziciojn e pare...

                Dim Porosite_Filter As New DataTable

                Porosite_Filter.Columns.Add("Sifra", GetType(String))
                Porosite_Filter.Columns.Add("Ime", GetType(String))
                Porosite_Filter.Columns.Add("Kolicina", GetType(Double))

                '...Shenojme Porosit qe gjenden ne Grid...
                For poz = 0 To DG.Rows.Count - 1
                    ' Rows with an empty code jump to Vazhdo, which is the Next of the outer loop.
                    If NotNull(DG.Item(1, poz).Value, "") = "" Then GoTo Vazhdo
                    NR_Shifres = DG.Item(1, poz).Value
                    For i = 0 To dvv.Rows.Count - 1
                        NR_Shifres_Nga_Tab = dvv.Rows(i).Item(0)
                        ' Each matched code is recorded in Porosite_Filter so it is not appended
                        ' again below.
                        If NR_Shifres = NR_Shifres_Nga_Tab Then
                            DG.Item(20, poz).Value = dvv.Rows(i).Item(1)

                            Porosite_Filter.Rows.Add(dvv.Rows(i).Item(0), dvv.Rows(i).Item(2), dvv.Rows(i).Item(1))

                        End If
                    Next
Vazhdo:
                Next

                ' This is the same DataTable object as dvv, so the removals below change dvv
                ' itself.
                Dim _viewShtes As DataTable = dvv

                Dim restRows() As DataRow
                For i = 0 To Porosite_Filter.Rows.Count - 1
                    ' Only the first match is removed per recorded code. If a code appears in two
                    ' grid rows it is recorded twice; the second Select then finds nothing, which
                    ' the Length check covers.
                    restRows = _viewShtes.Select("SIFRA='" & Porosite_Filter.Rows(i).Item(0) & "'")
                    If restRows.Length > 0 Then _viewShtes.Rows.Remove(restRows(0))
                Next

                ' Insertion starts above the current last row, and poz advances so each later
                ' order lands below the previous one. For example, with 10 rows and 2 leftover
                ' orders, they go to indexes 9 and 10 and the old last row ends at 11.
                poz = DG.Rows.Count - 1

                For i = 0 To _viewShtes.Rows.Count - 1
                    DG.Rows.Insert(poz)
                    DG.Item(1, poz).Value = _viewShtes.Rows(i).Item(0)
                    DG.Item(2, poz).Value = _viewShtes.Rows(i).Item(2)
                    DG.Item(20, poz).Value = _viewShtes.Rows(i).Item(1)
                    DG.Item(3, poz).Value = 0
                    DG.Item(4, poz).Value = 0
                    DG.Item(5, poz).Value = 0
                    DG.Item(6, poz).Value = 0
                    DG.Item(7, poz).Value = 0

                    poz = poz + 1
                Next

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        End If

    End Sub

    Public Sub _vendo_artikujt_Porosi(ByVal tabela As DataTable)

    End Sub

    Private Sub btn_Osvezi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Osvezi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A value of 999 in the location combo or in Par_ArtGrup means no filter and is passed on as
    ''' an empty string. _regullo_Shikimin receives the raw combo value before the reload.
    ''' </summary>
    Private Sub cmb_ProdMesto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave
        Dim ProdMesto_Par As String
        Dim ArtGrup_Par As String

        ProdMesto_Par = ""
        If cmb_ProdMesto.Value = 999 Then
            ProdMesto_Par = ""
        Else
            ProdMesto_Par = cmb_ProdMesto.Value
        End If

        ArtGrup_Par = ""

        If Me.Par_ArtGrup = 999 Then
            ArtGrup_Par = ""
        Else
            ArtGrup_Par = Me.Par_ArtGrup
        End If

        Call _regullo_Shikimin(cmb_ProdMesto.Value)

        ' The fifth argument is empty here; DG_CellEndEdit passes the edited code or name in this
        ' slot.
        Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Call Mbush_Cmimin_Vleren()
        Call mbush_Shumen()

    End Sub
    ''' <summary>
    ''' Returns Art_BrutoTezina for the article code. The result is 0 when no row matches or any
    ''' error occurs.
    ''' </summary>
    Function kthe_Tezina(ByVal sifraart As String) As Double
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter
            conn.Open()
            Dim cmd = New MySqlCommand
            Dim query As String

            query = "SELECT art.Art_BrutoTezina FROM art WHERE art.Art_NrIntern = @sifraart;"

            dt.Clear()
            da = New MySqlDataAdapter(query, conn)
            da.SelectCommand.Parameters.AddWithValue("@sifraart", sifraart)

            da.Fill(dt)
            conn.Close()

            If dt.Rows.Count > 0 Then
                kthe_Tezina = NotNull(dt.Rows(0).Item(0), 0)
            Else
                kthe_Tezina = 0
            End If
            End Using

        Catch ex As Exception
            kthe_Tezina = 0
        End Try
    End Function
    Private Sub DG_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DG.CellBeginEdit
        If DG.Rows.Count > 0 Then
            ' Reads the current row rather than the event's row index.
            sifraartipara = DG.Item(1, DG.CurrentRow.Index).Value
            sifraemripara = DG.Item(2, DG.CurrentRow.Index).Value
        End If
    End Sub

    ''' <summary>
    ''' Opens the card form for the double-clicked row's article (column 1) and location (column 0),
    ''' with the same date range and document types. ShowDialog blocks until that form closes.
    ''' </summary>
    Private Sub DG_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        If DG.Rows.Count > 0 Then

            Dim Mat_MateralnaR_Browse_fr As New Mat_Materijalna_Kartica_Browse

            Mat_MateralnaR_Browse_fr.Par_Art = DG.Item(1, DG.CurrentRow.Index).Value
            Mat_MateralnaR_Browse_fr.Par_ProdMesto = DG.Item(0, DG.CurrentRow.Index).Value
            Mat_MateralnaR_Browse_fr.Par_DataPrej = cmb_dataOD.Value
            Mat_MateralnaR_Browse_fr.Par_DataDeri = cmb_DataDo.Value
            Mat_MateralnaR_Browse_fr.Par_TipDokIN = cmb_tip_IN.Value
            Mat_MateralnaR_Browse_fr.Par_TipDokOUT = cmb_tip.Value

            Mat_MateralnaR_Browse_fr.ShowDialog()

        End If

    End Sub

    ''' <summary>
    ''' Only columns 1 and 2 react. An unchanged value, compared case-insensitively, exits at once.
    ''' A changed value reloads the grid and then recomputes prices and totals.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim rowindex As Integer = DG.CurrentRow.Index
        Dim ProdMesto_Par As String
        Dim ArtGrup_Par As String

        Select Case DG.CurrentCell.ColumnIndex

            Case 1
                If sifraartipara = DG.Item(1, DG.CurrentRow.Index).Value Then

                    Exit Sub
                Else

                    ProdMesto_Par = ""
                    If cmb_ProdMesto.Value = 999 Then
                        ProdMesto_Par = ""
                    Else
                        ProdMesto_Par = cmb_ProdMesto.Value
                    End If

                    ArtGrup_Par = ""

                    If Me.Par_ArtGrup = 999 Then
                        ArtGrup_Par = ""
                    Else
                        ArtGrup_Par = Me.Par_ArtGrup
                    End If

                    ' A DBNull or a single-space value reloads with no article filter; any other
                    ' value becomes the filter.
                    If IsDBNull(DG.Item(1, rowindex).Value) Then
                        Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
                        Call Mbush_Cmimin_Vleren()
                        Call mbush_Shumen()

                    Else
                        If DG.Item(1, rowindex).Value = " " Then

                            Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
                            Call Mbush_Cmimin_Vleren()
                            Call mbush_Shumen()
                        Else

                            Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, DG.Item(1, rowindex).Value, cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
                            Call Mbush_Cmimin_Vleren()
                            Call mbush_Shumen()

                        End If
                    End If

                End If
            Case 2
                If sifraemripara = DG.Item(2, DG.CurrentRow.Index).Value Then


                    Exit Sub
                Else

                    ProdMesto_Par = ""
                    If cmb_ProdMesto.Value = 999 Then
                        ProdMesto_Par = ""
                    Else
                        ProdMesto_Par = cmb_ProdMesto.Value
                    End If

                    ArtGrup_Par = ""

                    If Me.Par_ArtGrup = 999 Then
                        ArtGrup_Par = ""
                    Else
                        ArtGrup_Par = Me.Par_ArtGrup
                    End If
                    If IsDBNull(DG.Item(2, rowindex).Value) Then

                        Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
                        Call Mbush_Cmimin_Vleren()
                        Call mbush_Shumen()
                    Else
                        If DG.Item(2, rowindex).Value = " " Then

                            Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
                            Call Mbush_Cmimin_Vleren()
                            Call mbush_Shumen()

                        Else

                            Call mbush_Fillim(ProdMesto_Par, CDate(cmb_dataOD.Value), CDate(cmb_DataDo.Value), ArtGrup_Par, DG.Item(2, rowindex).Value, cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
                            Call Mbush_Cmimin_Vleren()
                            Call mbush_Shumen()

                        End If
                    End If
                End If
        End Select

    End Sub
    ''' <summary>
    ''' Sums columns 7, 16 and 5 over rows whose column 7 is numeric. For example, rows with values
    ''' 10 and 25 give a total of 35. An empty grid leaves the totals unchanged. An error on any row
    ''' skips all three assignments, so the fields keep their previous totals.
    ''' </summary>
    Public Sub mbush_Shumen()
        Try
            Dim Vkup_Prod As Double = 0
            Dim vkup_nab As Double = 0
            Dim Vkup_Kolic As Double = 0
            Dim i As New Integer
            If DG.Rows.Count > 0 Then

                For i = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Item(7, i).Value) Then
                        Vkup_Prod = Vkup_Prod + DG.Item(7, i).Value
                        vkup_nab = vkup_nab + DG.Item(16, i).Value
                        Vkup_Kolic = Vkup_Kolic + DG.Item(5, i).Value
                    End If
                Next


                t_vkup_prod.Value = Vkup_Prod

                t_vkup_nab.Value = vkup_nab
                t_vkup_kolicina.Value = Vkup_Kolic
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Processes only rows with a numeric code and a non-empty column 0 of at least three
    ''' characters, using those three characters as the location key. When Par_PoTezina is 1, the
    ''' price and value are set to 0. Otherwise value is price times column 5 quantity, so 12.5
    ''' times 4 gives 50. Errors are swallowed, so the loop stops at the failing row and earlier
    ''' rows keep their new values.
    ''' </summary>
    Public Sub Mbush_Cmimin_Vleren()
        Try
            Dim prodmesto As String
            Dim Param As Double
            Dim Kolicina As Double
            Dim Cmimi_Vleres As Double
            If DG.Rows.Count > 0 Then

                For i As Integer = 0 To DG.Rows.Count - 1

                    If IsNumeric(DG.Item(1, i).Value) AndAlso NotNull(DG.Item(0, i).Value, "") <> "" Then

                        prodmesto = DG.Item(0, i).Value
                        If prodmesto.Length >= 3 Then
                            prodmesto = prodmesto.Substring(0, 3)

                            If Par_PoTezina = 1 Then
                                Param = 0
                                Kolicina = 0
                                Cmimi_Vleres = 0
                            Else

                                Param = cmimi_art_sipas_Promesto(DG.Item(1, i).Value, prodmesto)
                                Kolicina = DG.Item(5, i).Value
                                Cmimi_Vleres = Param * Kolicina
                            End If

                            DG.Item(6, i).Value = Param
                            DG.Item(7, i).Value = Cmimi_Vleres
                        End If

                    End If

                Next

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Chooses a price by location. "663" uses column 0 and "660" uses column 1. "310" and "630"
    ''' use column 2 when Prg_Odluka_NabCeni is 3, and otherwise Prosecna_Nabavna_Cena with the
    ''' form's Par_ProdMesto, not prodmest, and the start date's year. Any other location uses
    ''' column 2.
    ''' </summary>
    Public Function cmimi_art_sipas_Promesto(ByVal shifraArt As String, ByVal prodmest As String) As Double
        Try

            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            Dim da As MySqlDataAdapter
            conn.Open()
            Dim cmd = New MySqlCommand
            Dim query As String

            ' The setting only changes which column is read as the third field.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                query = " SELECT art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Shumic, art.Art_Cmimi_Plan_Furn FROM art WHERE art.Art_NrIntern = @shifraArt ;"

            Else
                query = " SELECT art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Shumic, art.Art_Cmimi_Furnizues FROM art WHERE art.Art_NrIntern = @shifraArt ;"

            End If


            dt.Clear()
            da = New MySqlDataAdapter(query, conn)
            da.SelectCommand.Parameters.AddWithValue("@shifraArt", shifraArt)

            da.Fill(dt)
            conn.Close()

            ' The year is used only by the Prosecna_Nabavna_Cena branch.
            Dim data_int = CDate(cmb_dataOD.Value)


            If dt.Rows.Count > 0 Then
                If prodmest = "663" Then
                    cmimi_art_sipas_Promesto = dt.Rows(0).Item(0)
                ElseIf prodmest = "660" Then
                    cmimi_art_sipas_Promesto = dt.Rows(0).Item(1)
                ElseIf prodmest = "310" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        cmimi_art_sipas_Promesto = dt.Rows(0).Item(2)
                    Else
                        cmimi_art_sipas_Promesto = Prosecna_Nabavna_Cena(shifraArt, Par_ProdMesto, data_int.Year)
                    End If
                ElseIf prodmest = "630" Then
                    If My.Settings.Prg_Odluka_NabCeni = 3 Then
                        cmimi_art_sipas_Promesto = dt.Rows(0).Item(2)
                    Else
                        cmimi_art_sipas_Promesto = Prosecna_Nabavna_Cena(shifraArt, Par_ProdMesto, data_int.Year)
                    End If
                Else
                    cmimi_art_sipas_Promesto = dt.Rows(0).Item(2)
                End If
            Else
                ' A missing article prices at 0, so its row value becomes 0.
                cmimi_art_sipas_Promesto = 0
            End If
            End Using

        Catch ex As Exception
            ' On any error, such as a DBNull price that cannot convert to Double, the message is
            ' shown and the function returns Double's default, 0.
            MsgBox(ex.ToString)
        End Try
    End Function

End Class
