Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Kat_art
    Inherits System.Windows.Forms.Form

    Public Sub mbush_Fillim_ProzivodBeznorm(ByVal Grupa As String, ByVal llojcmimi As Integer)
        Try
            Dim adapter As MySqlDataAdapter
            Dim conn As MySqlConnection
            Dim Table As DataTable
            Dim selectSQL As String
            Dim comand As MySqlCommand
            Dim DT As Data.DataTable
            Dim i As Integer

            DG.DataSource = Nothing
            DT = New Data.DataTable
            DT.Columns.Add("Column0", GetType(System.String))  'id
            DT.Columns.Add("Column1", GetType(System.String))  '  kodi
            DT.Columns.Add("Column2", GetType(System.String))
            DT.Columns.Add("Column3", GetType(System.String))
            DT.Columns.Add("Column4", GetType(System.Double))
            DT.Columns.Add("Column5", GetType(System.String))
            DT.Columns.Add("Column6", GetType(System.String))
            DT.Columns.Add("Column7", GetType(System.Double))
            DT.Columns.Add("Column8", GetType(System.Double))
            DT.Columns.Add("Column9", GetType(System.Double))
            DT.Columns.Add("Column10", GetType(System.Double))
            DT.Columns.Add("Column11", GetType(System.Double))

            Dim _cmimet As String = ""

            ' Each branch must give exactly two price columns, which land in Column7 and Column8.
            If llojcmimi = 0 Then
                _cmimet = "art.Art_Cmimi_Pakic,art.Art_Cmimi_Pakic_DDV"
            ElseIf llojcmimi = 1 Then
                _cmimet = "art.Art_Cmimi_Shumic,art.Art_Cmimi_Shumic_DDV"
            ElseIf llojcmimi = 2 Then
                _cmimet = "art.Art_Cmimi_Furnizues,art.Art_Cmimi_Furnizues_DDV"
            ElseIf llojcmimi = 3 Then
                _cmimet = "art.Art_Cmimi_Plan_Furn,art.Art_Cmimi_Plan_Shit"
            ElseIf llojcmimi = 5 Then
                ' These names have no art. prefix, so they must stay unique across all three
                ' joined tables.
                _cmimet = " Art_Cmimi_Pakic_DDV, Art_Cmim_Shites_Gar "
            Else

                ' This covers 4 and every other value. The headers set for 4 in cmb_cena_Leave
                ' match this pair.
                _cmimet = "art.Art_Cmimi_Furnizues_DDV,art.Art_Cmimi_Pakic_DDV"
            End If
            conn = New MySqlConnection(My.Settings.DBConnStr)

            Table = New DataTable
            conn.Open()
            comand = New MySqlCommand
            ' The inner joins leave out any article whose tax or group id has no matching row.
            selectSQL = "SELECT  art.Art_ID,art.Art_NrIntern,art.Art_Emri,Art_Model,llojtatimesh.Tatim_Perqin,artgrup.ArtGrup_Emri,art.Art_Njesia, " & _cmimet & " ,art.Art_MK,art.Art_Sherbim,Art_Rest_Poz FROM art , llojtatimesh ,  artgrup WHERE   art.Art_Tatim_ID = llojtatimesh.Tatim_ID AND art.Art_Grup_ID = artgrup.ArtGrup_ID and Art_Grup_ID like @Grupa " _
            & " ORDER BY art.Art_NrIntern ASC"

            Table.Clear()
            adapter = New MySqlDataAdapter(selectSQL, conn)
            ' No group chosen matches every group; a chosen group matches itself alone.
            adapter.SelectCommand.Parameters.AddWithValue("@Grupa", If(Grupa = "", "%", Grupa))
            adapter.Fill(Table)
            conn.Close()

            ' With no rows found, the grid stays unbound after the clear above. When every article
            ' has a norm, an empty table is bound instead.
            If Table.Rows.Count > 0 Then

                For i = 0 To Table.Rows.Count - 1
                    ' This runs one query and opens one connection per article. If that lookup
                    ' fails, the article is listed as having no norm.
                    If _Kthe_Art_A_Ka_Norm(Table.Rows(i).Item(1)) = False Then

                        ' Copies by position, so the query must return exactly 12 columns with
                        ' both prices at 7 and 8. If _cmimet ever holds one or three columns,
                        ' every later field moves into the wrong typed column.
                        DT.Rows.Add(Table.Rows(i).Item(0), Table.Rows(i).Item(1), Table.Rows(i).Item(2), Table.Rows(i).Item(3), Table.Rows(i).Item(4), Table.Rows(i).Item(5), Table.Rows(i).Item(6), Table.Rows(i).Item(7), Table.Rows(i).Item(8), Table.Rows(i).Item(9), Table.Rows(i).Item(10), Table.Rows(i).Item(11))

                    End If
                Next
                DG.DataSource = DT
                Call rregulloshikim()
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Returns True as soon as any normative row carries this internal number. Any error counts as
    ''' no norm.
    ''' </summary>
    Public Function _Kthe_Art_A_Ka_Norm(ByVal _NrIntern As String)
        Dim DT As DataTable
        Dim adapter As MySqlDataAdapter
        Dim conn As MySqlConnection
        Dim selectSQL As String

        selectSQL = "SELECT mat_normativ.normativ_nrintern FROM mat_normativ WHERE mat_normativ.normativ_nrintern = @NrIntern;"
        DT = New DataTable
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            DT.Clear()
            adapter = New MySqlDataAdapter(selectSQL, conn)
            adapter.SelectCommand.Parameters.AddWithValue("@NrIntern", _NrIntern)
            adapter.Fill(DT)
            conn.Close()

            If DT.Rows.Count = 0 Then

                Return False
            End If
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        Return False
    End Function

    ''' <summary>
    ''' The no-norm list ignores the chosen producer. Unchecking reloads with the producer filter.
    ''' </summary>
    Private Sub chk_Pro_no_Norm_CheckedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_Pro_no_Norm.CheckedValueChanged
        If chk_Pro_no_Norm.Checked = True Then
            mbush_Fillim_ProzivodBeznorm(Me.cmb_Grupa.Value, Me.cmb_cena.Value)
        Else
            Call mbush_Fillim(Me.cmb_Grupa.Value, Me.cmb_cena.Value, Me.cmb_Proiz.Value)
        End If
    End Sub

    Private Sub img_Up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles img_Up.Click
        Dim lastRow As Integer = DG.CurrentRow.Index
        ' Reordering is only allowed when one numeric group is chosen, not a free prefix.
        If IsNumeric(Me.cmb_Grupa.Value) Then
            If lastRow - 1 <> -1 Then
                ' Swaps positions by writing grid indices. Moving row 3 up gives its article 2 and
                ' the article above 3. Both cells are read before the reload, so they still hold
                ' the old order.
                _UP_art(lastRow - 1, DG(1, lastRow).Value)
                _UP_art(lastRow, DG(1, lastRow - 1).Value)
                Call mbush_Fillim(Me.cmb_Grupa.Value, Me.cmb_cena.Value, Me.cmb_Proiz.Value)
                DG.ClearSelection()

                ' Selection follows the article to the index it was given.
                DG.CurrentCell = DG.Rows(lastRow - 1).Cells(1)
                DG.Rows(lastRow - 1).Selected = True
            End If
        End If
    End Sub

    Public Sub _UP_art(ByVal row As Integer, ByVal _shifra As String)
        Dim sqlStr As String
        Dim comm As MySqlCommand

        Try
            Dim con As New MySqlConnection(My.Settings.DBConnStr)
            sqlStr = "UPDATE art SET Art_Rest_Poz = " & row & " WHERE Art_NrIntern=@shifra"
            comm = New MySqlCommand
            With comm
                .CommandText = sqlStr
                .Connection = con
                .Parameters.AddWithValue("@shifra", _shifra)

            End With

            con.Open()

            comm.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub img_down_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles img_down.Click
        Dim lastRow As Integer = DG.CurrentRow.Index
        Dim countRow As Integer = DG.Rows.Count
        countRow = countRow - 1

        If IsNumeric(Me.cmb_Grupa.Value) Then
            ' With 10 grid rows, countRow is 9, so rows 8 and 9 cannot move down: row 9 is the
            ' grid's new row and row 8 the last article, with no article below it.
            If lastRow + 1 < countRow Then

                ' Same swap as moving up: the current article gets lastRow + 1 and the one below
                ' gets lastRow.
                _UP_art(lastRow + 1, DG(1, lastRow).Value)
                _UP_art(lastRow, DG(1, lastRow + 1).Value)
                Call mbush_Fillim(Me.cmb_Grupa.Value, Me.cmb_cena.Value, Me.cmb_Proiz.Value)
                DG.ClearSelection()
                DG.CurrentCell = DG.Rows(lastRow + 1).Cells(1)
                DG.Rows(lastRow + 1).Selected = True
            End If
        End If
    End Sub

    Private Sub cmb_cena_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_cena.Leave
        Call mbush_Fillim(Me.cmb_Grupa.Value, Me.cmb_cena.Value, Me.cmb_Proiz.Value)
        ' Headers are set after the reload, and only for 3, 4 and 5. For 0 to 2 they keep their
        ' earlier text.
        If cmb_cena.Value = 4 Then

            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                Me.DG.Columns(7).HeaderText = "Наб. цена со ДДВ"
                Me.DG.Columns(8).HeaderText = "Прод. цена со ДДВ"
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                Me.DG.Columns(7).HeaderText = "Çmimi furn me TVSH"
                Me.DG.Columns(8).HeaderText = "Çmimi shitës me TVSH"
            Else
                Me.DG.Columns(7).HeaderText = "Наб. цена со ДДВ"
                Me.DG.Columns(8).HeaderText = "Прод. цена со ДДВ"
            End If

        ElseIf cmb_cena.Value = 3 Then
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                Me.DG.Columns(7).HeaderText = "План. Цена"
                Me.DG.Columns(8).HeaderText = "План. Цена"
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                Me.DG.Columns(7).HeaderText = "Çmimi plan"
                Me.DG.Columns(8).HeaderText = "Çmimi plan"
            Else
                Me.DG.Columns(7).HeaderText = "План. Цена"
                Me.DG.Columns(8).HeaderText = "План. Цена"
            End If

        ElseIf cmb_cena.Value = 5 Then
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                Me.DG.Columns(7).HeaderText = "Цена Со ДДВ"
                Me.DG.Columns(8).HeaderText = "Гар. Цена"
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                Me.DG.Columns(7).HeaderText = "Çmimi me TVSH"
                Me.DG.Columns(8).HeaderText = "Çmimi garant."
            Else
                Me.DG.Columns(7).HeaderText = "Цена Со ДДВ"
                Me.DG.Columns(8).HeaderText = "Гар. Цена"
            End If
        End If
    End Sub

    Private Sub cmb_Proiz_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Proiz.EditorButtonClick
        Me.cmb_Proiz.Value = Nothing

        ' In these program kinds, clearing or leaving the producer does not reload the list.
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then

        Else
            Call mbush_Fillim(Me.cmb_Grupa.Value, Me.cmb_cena.Value, Me.cmb_Proiz.Value)
        End If
    End Sub

    Private Sub cmb_Proiz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Proiz.Leave
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then

        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then

        Else
            Call mbush_Fillim(Me.cmb_Grupa.Value, Me.cmb_cena.Value, Me.cmb_Proiz.Value)
        End If
    End Sub
End Class
