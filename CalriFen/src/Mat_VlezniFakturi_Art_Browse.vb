' Lets the user search a list of articles and pick one, handing the choice back through the shared
' AABrowse value. A caller sets T_Art, and optionally Par_DT, before the form loads; if Par_DT is
' empty, Load fills it from MySQL with Lexo_Artikli. mbush_Fillim binds the grid to Par_DT and
' filters the table's DefaultView held in objDV, and each keystroke in txt_sifra refilters that
' view. Enter or a double-click writes the grid's column 1 value to AABrowse and closes the form.
' Escape or cancel clears AABrowse. Insert opens the new-article dialog, then reloads and
' refilters the list.
Option Compare Text
Imports MySql.Data.MySqlClient
Public Class Mat_VlezniFakturi_Art_Browse
    Dim _T_Art As String
    Dim _PAr_DT As DataTable
    ''' <summary>
    ''' Text comparison makes checks such as _gjuha() = "mk" match regardless of letter case.
    ''' </summary>
    Dim _Par_Prodhim As Integer
    Dim _Par_OE As String
    Public Property T_Art() As String
        Get
            Return _T_Art
        End Get
        Set(ByVal value As String)
            _T_Art = value
        End Set
    End Property
    Public Property Par_Prodhim() As Integer
        Get
            Return _Par_Prodhim
        End Get
        Set(ByVal value As Integer)
            _Par_Prodhim = value
        End Set
    End Property
    Public Property Par_OE As String
        Get
            Return _Par_OE
        End Get
        Set(value As String)
            _Par_OE = value
        End Set
    End Property
    Public Property Par_DT() As DataTable
        Get
            Return _PAr_DT
        End Get
        Set(ByVal value As DataTable)
            _PAr_DT = value
        End Set
    End Property
    ''' <summary>
    ''' Replaced by Par_DT.DefaultView in mbush_Fillim. The grid bound to Par_DT shows that same
    ''' default view, so a RowFilter set here hides rows in the grid.
    ''' </summary>
    Dim objDV As New DataView

    ''' <summary>
    ''' Sets up the columns by position, so Par_DT needs at least 15 columns in the order
    ''' Lexo_Artikli selects them. Only 0, 1, 2, 5 and 11 stay visible: Art_ID, Art_NrIntern,
    ''' Art_Emri, Art_Cmimi_Pakic_DDV and Art_Model.
    ''' </summary>
    Private Sub rregulloshikim()
        DG.Columns(0).Visible = True
        DG.Columns(1).Visible = True
        DG.Columns(2).Visible = True
        DG.Columns(3).Visible = False
        DG.Columns(4).Visible = False
        DG.Columns(5).Visible = True
        DG.Columns(6).Visible = False
        DG.Columns(7).Visible = False
        DG.Columns(8).Visible = False
        DG.Columns(9).Visible = False
        DG.Columns(10).Visible = False
        DG.Columns(11).Visible = True
        DG.Columns(12).Visible = False
        DG.Columns(13).Visible = False
        DG.Columns(14).Visible = False
        ' Moves the model column (index 11) to display position 4, right after the price column.
        DG.Columns(11).DisplayIndex = 4

        If _gjuha() = "mk" Then
            DG.Columns(0).HeaderText = "Бар Код"
            DG.Columns(1).HeaderText = "Шифра"
            DG.Columns(2).HeaderText = "Име на Артикал"
            DG.Columns(3).HeaderText = ""
            DG.Columns(4).HeaderText = ""
            DG.Columns(5).HeaderText = "Продажна Цена "
            DG.Columns(6).HeaderText = ""
            DG.Columns(7).HeaderText = ""
            DG.Columns(8).HeaderText = ""
            DG.Columns(9).HeaderText = ""
            DG.Columns(10).HeaderText = ""
            DG.Columns(11).HeaderText = "Модел"
            DG.Columns(12).HeaderText = ""
            DG.Columns(13).HeaderText = ""
            DG.Columns(14).HeaderText = ""
        ElseIf _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "BarCode"
            DG.Columns(1).HeaderText = "Shifra"
            DG.Columns(2).HeaderText = "Emërtimi i artikullit"
            DG.Columns(3).HeaderText = ""
            DG.Columns(4).HeaderText = ""
            DG.Columns(5).HeaderText = "Çmimi Shitës"
            DG.Columns(6).HeaderText = ""
            DG.Columns(7).HeaderText = ""
            DG.Columns(8).HeaderText = ""
            DG.Columns(9).HeaderText = ""
            DG.Columns(10).HeaderText = ""
            DG.Columns(11).HeaderText = "Modeli"
            DG.Columns(12).HeaderText = ""
            DG.Columns(13).HeaderText = ""
            DG.Columns(14).HeaderText = ""

        ElseIf _gjuha() = "tr" Then
            DG.Columns(0).HeaderText = "BarCode"
            DG.Columns(1).HeaderText = "Şifra"
            DG.Columns(2).HeaderText = "Ürün adı"
            DG.Columns(3).HeaderText = ""
            DG.Columns(4).HeaderText = ""
            DG.Columns(5).HeaderText = "Satış fiyatı"
            DG.Columns(6).HeaderText = ""
            DG.Columns(7).HeaderText = ""
            DG.Columns(8).HeaderText = ""
            DG.Columns(9).HeaderText = ""
            DG.Columns(10).HeaderText = ""
            DG.Columns(11).HeaderText = "Model"
            DG.Columns(12).HeaderText = ""
            DG.Columns(13).HeaderText = ""
            DG.Columns(14).HeaderText = ""
        Else
            DG.Columns(0).HeaderText = "Бар Код"
            DG.Columns(1).HeaderText = "Шифра"
            DG.Columns(2).HeaderText = "Име на Артикал"
            DG.Columns(3).HeaderText = ""
            DG.Columns(4).HeaderText = ""
            DG.Columns(5).HeaderText = "Продажна Цена "
            DG.Columns(6).HeaderText = ""
            DG.Columns(7).HeaderText = ""
            DG.Columns(8).HeaderText = ""
            DG.Columns(9).HeaderText = ""
            DG.Columns(10).HeaderText = ""
            DG.Columns(11).HeaderText = "Модел"
            DG.Columns(12).HeaderText = ""
            DG.Columns(13).HeaderText = ""
            DG.Columns(14).HeaderText = ""

        End If

        DG.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(4).DefaultCellStyle.Format = "N2"
        DG.Columns(5).DefaultCellStyle.Format = "N2"
        DG.Columns(5).DefaultCellStyle.Font = New Font(DG.Font, FontStyle.Bold)
        DG.Columns(0).Width = 120
        DG.Columns(1).Width = 90
        DG.Columns(2).Width = 270
        DG.Columns(5).Width = 150
        DG.Columns(11).Width = 200

        DG.Columns(0).ReadOnly = True
        DG.Columns(1).ReadOnly = True
        DG.Columns(2).ReadOnly = True
        DG.Columns(3).ReadOnly = True
        DG.Columns(4).ReadOnly = True
        DG.Columns(5).ReadOnly = True
        DG.Columns(6).ReadOnly = True
        DG.Columns(7).ReadOnly = True
        DG.Columns(8).ReadOnly = True
        DG.Columns(9).ReadOnly = True
        DG.Columns(10).ReadOnly = True
        DG.Columns(11).ReadOnly = True
        DG.Columns(12).ReadOnly = True
        DG.Columns(13).ReadOnly = True
        DG.Columns(14).ReadOnly = True
    End Sub

    ''' <summary>
    ''' Escapes text for a DataView LIKE pattern. The wildcard and bracket characters are wrapped in
    ''' brackets so they match literally, and a single quote is doubled so it cannot end the string
    ''' literal. Example: "50%" becomes "50[%]" and "O'Neil" becomes "O''Neil". Nothing yields "".
    ''' </summary>
    Private Function FilterText(ByVal text As String) As String
        Dim sb As New System.Text.StringBuilder
        If text IsNot Nothing Then
            For Each c As Char In text
                If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                    sb.Append("[").Append(c).Append("]")
                ElseIf c = "'"c Then
                    sb.Append("''")
                Else
                    sb.Append(c)
                End If
            Next
        End If
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Must run after Par_DT is set, because it binds it. The column setup comes after binding
    ''' because the grid creates its columns when DataSource is assigned. Any exception is silently
    ''' ignored here.
    ''' </summary>
    Public Sub mbush_Fillim(ByVal sifraaaa As String)
        Try
            txt_sifra.Select()
            objDV = Par_DT.DefaultView
            DG.DataSource = Par_DT
            rregulloshikim()
            Dim tekst As String = FilterText(sifraaaa)
            ' Keeps a row when the search text appears anywhere in the name, model, internal
            ' number or ID.
            objDV.RowFilter = "Art_Emri like '*" & tekst & "*' OR Art_Model like '*" & tekst & "*' OR Art_NrIntern like '*" & tekst & "*' OR Art_ID like '*" & tekst & "*'"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Mat_VlezniFakturi_Art_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a program level of exactly 9 shows and enables the insert button. The Insert key in
        ' the text box and the grid still calls _NovUpis at any level.
        If My.Settings.Prg_Nivo = 9 Then
            btn_Insert.Visible = True
            btn_Insert.Enabled = True
        Else
            btn_Insert.Visible = False
            btn_Insert.Enabled = False
        End If

        ' Setting Text raises TextChanged before anything is bound. mbush_Fillim then applies the
        ' same filter again after binding.
        txt_sifra.Text = T_Art
        ' A form that hands over no article list (every caller but the till) gets the catalogue.
        If Par_DT Is Nothing Then Par_DT = New DataTable : Lexo_Artikli()
        mbush_Fillim(T_Art)
    End Sub

    Private Sub txt_sifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_sifra.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                DG.Focus()
            Case Keys.Down
                DG.Focus()
            Case Keys.Escape
                ' An empty AABrowse tells the caller that nothing was chosen.
                AABrowse = ""
                Me.Close()
            Case Keys.Insert
                _NovUpis()
        End Select
    End Sub
    Private Sub txt_sifra_TextChanged(sender As Object, e As EventArgs) Handles txt_sifra.TextChanged
        Try
            Dim tekst As String = FilterText(txt_sifra.Text)
            objDV.RowFilter = "Art_Emri like '*" & tekst & "*' OR Art_Model like '*" & tekst & "*' OR Art_NrIntern like '*" & tekst & "*' OR Art_ID like '*" & tekst & "*'"
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        AABrowse = ""
        Me.Close()
    End Sub

    Private Sub DG_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles DG.MouseDoubleClick
        If DG.RowCount > 0 Then
            ' Column 1 holds Art_NrIntern when the table comes from Lexo_Artikli.
            AABrowse = DG.Item(1, DG.CurrentRow.Index).Value
            Me.Close()
        End If
    End Sub

    Private Sub DG_KeyDown(sender As Object, e As KeyEventArgs) Handles DG.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Prevents a null reference when Enter is pressed with no current row, for example
                ' when the filter hides every row.
                If DG.CurrentRow IsNot Nothing Then
                    AABrowse = DG.Item(1, DG.CurrentRow.Index).Value
                    Me.Close()
                End If
            Case Keys.Escape
                AABrowse = ""
                Me.Close()
            Case Keys.Insert
                _NovUpis()
        End Select
    End Sub

    Private Sub btn_Insert_Click(sender As Object, e As EventArgs) Handles btn_Insert.Click
        _NovUpis()
    End Sub

    ''' <summary>
    ''' Par_DT is always cleared and reloaded from the database after a successful insert, even if a
    ''' caller supplied it. The clear is needed because the adapter's Fill appends rows, which would
    ''' otherwise be duplicated.
    ''' </summary>
    Public Sub _NovUpis()
        Dim f As New Mat_Kat_Art_NewPar
        f.Lloj_Forme = "Insert"
        f.ShowDialog()
        If f.DialogResult = DialogResult.OK Then
            Par_DT.Rows.Clear()
            Lexo_Artikli()
            ' Filters by the current AABrowse value, not by the text in txt_sifra.
            mbush_Fillim(AABrowse)
        End If

    End Sub

    ''' <summary>Reads every article with its tax rate and group into Par_DT.</summary>
    Sub Lexo_Artikli()
            ' Par_DT must already exist, since Fill adds rows to it. Any error is shown in a
            ' message box and leaves the table as it was.
            Try
                Dim MyConn As New MySqlConnection
                MyConn.ConnectionString = My.Settings.DBConnStr
                MyConn.Open()

                Dim Myquery As String
                ' The comma join with WHERE conditions works as an inner join. An article whose
                ' tax ID or group ID has no matching row is left out. The constant 0 fills
                ' position 13 so the column indexes in rregulloshikim line up.
                Myquery = " SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Njesia, " & _
                           "art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, " & _
                           "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                           "art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin , Art_Model, " & _
                           "artgrup.ArtGrup_Emri, 0 , Art_Cmim_Shites_Gar " & _
                           "  FROM art , llojtatimesh, artgrup " & _
                           "WHERE art.Art_Tatim_ID = llojtatimesh.Tatim_ID  " & _
                           "AND artgrup.ArtGrup_ID = art.Art_Grup_ID  ;"


                Dim da As New MySqlDataAdapter(Myquery, MyConn)
                da.Fill(Par_DT)
                MyConn.Close()
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
    End Sub

End Class
