' On load, the form reads the undeleted articles matching T_Art from MySQL once into a DataView,
' binds it to the grid and puts the same text into the search box. After that, each keystroke only
' narrows that in-memory view through RowFilter and runs no new query. Enter in the grid, a
' double-click or the choose button goes through Izberi, which copies the current row's first two
' cells into AABarkodBrowse and AABrowse and closes the form. Escape or the cancel button goes
' through Otkazi, which blanks both. Load also clears both globals first, so the caller reads
' empty strings unless a row was chosen.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Article search of the till for KON and KONX: lists the articles whose internal code starts with
''' the digits typed in the code column (padded to five), or whose model holds them, each size and
''' colour with its own barcode. The chosen row goes back in AABrowse (internal code) and
''' AABarkodBrowse (barcode); Escape or Cancel leaves both empty.
''' </summary>
Public Class POS_Kerko_Art_Kon
    Public Property Lloj_Forme As String
    Public Property T_Art As String

    ''' <summary>
    ''' The view the grid is bound to. Load replaces it with the filled table's DefaultView, and
    ''' txt_sifra_TextChanged filters it in place.
    ''' </summary>
    Dim objDV As New DataView

    Private Sub POS_Kerko_Art_Kon_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AABrowse = ""
        AABarkodBrowse = ""
        Dim dt As New DataTable
        Try
            Dim MyConn As New MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            Dim Myquery As String = " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Model, art.Art_Njesia, art.Art_Cmimi_Pakic_DDV " & _
                                    " FROM art WHERE art.Art_Delete = 0 AND ( art.Art_NrIntern LIKE CONCAT(@sifra, '%') OR art.Art_Model LIKE CONCAT('%', @sifra, '%') ) " & _
                                    " ORDER BY art.Art_NrIntern ;"
            Dim da As New MySqlDataAdapter(Myquery, MyConn)
            ' For example, T_Art "123" matches internal codes that start with 123 and models that
            ' contain 123 anywhere.
            da.SelectCommand.Parameters.AddWithValue("@sifra", If(T_Art, ""))
            da.Fill(dt)
            MyConn.Close()
        Catch ex As Exception
            ' After a failure the table stays empty and has no columns, so the grid binds with
            ' nothing to show.
            MsgBox(ex.ToString)
        End Try
        objDV = dt.DefaultView
        DG.DataSource = objDV
        rregulloshikim()
        ' When this text differs from the box's current text, TextChanged fires, so the in-memory
        ' filter for the same text applies as soon as the form opens.
        txt_sifra.Text = T_Art
        txt_sifra.Select()
    End Sub

    Private Sub rregulloshikim()
        ' This guard covers a failed load, where the grid has no columns and the fixed indexes
        ' below would be out of range.
        If DG.Columns.Count < 6 Then Exit Sub
        If _gjuha() = "sq" Then
            DG.Columns(0).HeaderText = "BarCode"
            DG.Columns(1).HeaderText = "Shifra"
            DG.Columns(2).HeaderText = "Emërtimi i artikullit"
            DG.Columns(3).HeaderText = "Modeli"
            DG.Columns(4).HeaderText = "Njësia"
            DG.Columns(5).HeaderText = "Çmimi Shitës"
        Else
            DG.Columns(0).HeaderText = "Бар Код"
            DG.Columns(1).HeaderText = "Шифра"
            DG.Columns(2).HeaderText = "Име на Артикал"
            DG.Columns(3).HeaderText = "Модел"
            DG.Columns(4).HeaderText = "Ед.М."
            DG.Columns(5).HeaderText = "Продажна Цена"
        End If
        DG.Columns(5).DefaultCellStyle.Format = "N2"
        DG.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DG.Columns(2).Width = 270
        DG.Columns(3).Width = 160
    End Sub

    Private Sub txt_sifra_TextChanged(sender As Object, e As EventArgs) Handles txt_sifra.TextChanged
        ' Escapes the text for a DataView expression. A quote is doubled, and [, * and % are
        ' wrapped in brackets so they match literally instead of as wildcards; for example, 5*2
        ' becomes 5[*]2. The [ is replaced first so that the brackets added afterwards are not
        ' escaped again.
        Dim tekst As String = txt_sifra.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        ' This filter is broader than the load query: besides the internal-code prefix and the
        ' model, it also matches the name and Art_ID anywhere. It can only narrow the rows that
        ' load already fetched.
        objDV.RowFilter = "Art_NrIntern like '" & tekst & "*' OR Art_Model like '*" & tekst & "*' OR Art_Emri like '*" & tekst & "*' OR Art_ID like '*" & tekst & "*'"
    End Sub

    Private Sub Izberi()
        ' There is no current row when the filter leaves the grid empty; then nothing is chosen
        ' and the form stays open.
        If DG.CurrentRow IsNot Nothing Then
            ' Column 0 (Art_ID) goes to the barcode global and column 1 (Art_NrIntern) to the code
            ' global, with "" as the NotNull fallback.
            AABarkodBrowse = NotNull(DG.Item(0, DG.CurrentRow.Index).Value, "")
            AABrowse = NotNull(DG.Item(1, DG.CurrentRow.Index).Value, "")
            Me.Close()
        End If
    End Sub

    Private Sub Otkazi()
        AABrowse = ""
        AABarkodBrowse = ""
        Me.Close()
    End Sub

    Private Sub txt_sifra_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_sifra.KeyDown
        Select Case e.KeyCode
            ' Enter or Down hands focus to the grid, so the arrows and Enter then act on its rows.
            Case Keys.Enter, Keys.Down
                DG.Focus()
            Case Keys.Escape
                Otkazi()
        End Select
    End Sub

    Private Sub DG_KeyDown(sender As Object, e As KeyEventArgs) Handles DG.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Marks the key as handled so the grid does not also act on Enter before the row
                ' is read.
                e.Handled = True
                Izberi()
            Case Keys.Escape
                Otkazi()
        End Select
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        Izberi()
    End Sub

    Private Sub btn_izberi_Click(sender As Object, e As EventArgs) Handles btn_izberi.Click
        Izberi()
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Otkazi()
    End Sub
End Class
