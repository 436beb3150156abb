' Loads lookup lists (client places, lines, municipalities, group-5 articles and work units under
' konto 310) from MySQL into the form's combo boxes, then lists clients from kat_koop in the DG
' grid. On Load, Lexo_Fillim fills the combos and sets year and month from today. It then computes
' page totals for that year, month and the selected work unit. Next, mbush_DG with empty filters
' lists every non-deleted client, and _Kontrolla runs last. Each filler opens its own connection
' from My.Settings.DBConnStr and shows the full exception text in a message box on failure. Option
' Compare Text makes VB string comparisons in this file case-insensitive.
Option Compare Text

Imports System.Data.SqlClient
Imports Telerik.Reporting.Processing
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.UI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class Kooperant_main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Enter moves focus like Tab and is swallowed by returning True. When B_Snimi or btn_Otkazi
    ''' has focus, the empty first branch skips that, so Enter reaches the focused button. Every
    ''' other key falls through to the final False.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If B_Snimi.Focused = True Or btn_Otkazi.Focused = True Then
        ElseIf (keyData = Keys.Enter) Then
            SendKeys.Send("{Tab}")
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Fills c_mesto_search with one row per distinct client place; the single selected column is
    ''' what the combo shows.
    ''' </summary>
    Public Sub mbush_c_mesto_search()

        Dim DT1 As New DataTable
        Dim CMD1 As New MySqlCommand
        Dim SQL1, sqlSelect1 As String
        Dim DA As MySqlDataAdapter

        ' GROUP BY collapses duplicate places, so a place shared by many clients appears once.
        sqlSelect1 = "SELECT kat_koop.Klient_Vendi FROM kat_koop GROUP BY kat_koop.Klient_Vendi"

        Try
            Using CONN1 As New MySqlConnection(My.Settings.DBConnStr)
            CONN1.Open()
            CMD1 = New MySqlCommand
            DT1.Clear()
            SQL1 = sqlSelect1
            DA = New MySqlDataAdapter(SQL1, CONN1)
            DA.Fill(DT1)
            CONN1.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        ' There is no Exit Sub in the Catch, so after a failed query the combo is still bound, to
        ' the empty DT1.
        c_mesto_search.DataSource = DT1
        c_mesto_search.DisplayStyle = EmbeddableElementDisplayStyle.Default

        c_mesto_search.MaxDropDownItems = 20


    End Sub

    ''' <summary>
    ''' Same pattern as the place list, but over distinct Klient_Linija values. A failed query also
    ''' leaves the combo bound to an empty table.
    ''' </summary>
    Public Sub mbush_c_Linija_search()

        Dim DT1 As New DataTable
        Dim CMD1 As New MySqlCommand
        Dim SQL1, sqlSelect1 As String
        Dim DA As MySqlDataAdapter

        sqlSelect1 = "SELECT Klient_Linija FROM kat_koop GROUP BY Klient_Linija"

        Try
            Dim CONN1 As New MySqlConnection(My.Settings.DBConnStr)
            CONN1.Open()
            CMD1 = New MySqlCommand
            DT1.Clear()
            SQL1 = sqlSelect1
            DA = New MySqlDataAdapter(SQL1, CONN1)
            DA.Fill(DT1)
            CONN1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        c_linija_Search.DataSource = DT1
        c_linija_Search.DisplayStyle = EmbeddableElementDisplayStyle.Default

        c_linija_Search.MaxDropDownItems = 20


    End Sub
    ''' <summary>
    ''' Fills c_opstina_search with municipalities ordered by ID. Each row's EMRI joins ID and name,
    ''' e.g. ID 3 and name "X" give "3 - X", while the stored value stays Opstina_ID.
    ''' </summary>
    Public Sub mbush_c_opstina()
        Dim CMD As MySqlCommand
        Dim sqlSelect, SQL As String
        Dim DS As New DataSet
        Dim DA As MySqlDataAdapter

        sqlSelect = "SELECT Opstina_ID, Opstina_Ime , CONCAT(Opstina_ID, ' - ',Opstina_Ime) as EMRI FROM kat_opstina ORDER BY Opstina_ID ASC "
        Try

            Dim connstring As String

            connstring = My.Settings.DBConnStr
            Using conn As New MySqlConnection(connstring)
            conn.Open()

            CMD = New MySqlCommand
            DS.Clear()
            SQL = sqlSelect
            DA = New MySqlDataAdapter(SQL, conn)
            DA.Fill(DS, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Leaving here on error skips the binding below, so the combo keeps whatever it was
            ' bound to before.
            Exit Sub
        End Try
        c_opstina_search.DataSource = DS
        c_opstina_search.DataMember = ""
        c_opstina_search.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_opstina_search.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        c_opstina_search.ValueMember = "Opstina_ID"
        c_opstina_search.DisplayMember = "EMRI"
        c_opstina_search.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Column indexes follow the SELECT order: 0 is the ID, 1 the name, 2 the combined EMRI.
        ' Hiding 0 and 1 leaves only EMRI visible, 450 wide.
        c_opstina_search.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_opstina_search.DisplayLayout.Bands(0).Columns(1).Hidden = True
        c_opstina_search.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_opstina_search.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        c_opstina_search.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Same layout as the municipality combo, but for articles with Art_Grup_ID 5 only; the value
    ''' is Art_NrIntern.
    ''' </summary>
    Public Sub mbush_ArtikujtC()
        Dim CMD As MySqlCommand
        Dim sqlSelect, SQL As String
        Dim DS As New DataSet
        Dim DA As MySqlDataAdapter

        sqlSelect = "SELECT Art_NrIntern, art.Art_Emri, CONCAT(Art_NrIntern, ' - ', Art_Emri) as EMRI FROM art WHERE Art_Grup_ID = 5"
        Try
            Dim connstring As String
            connstring = My.Settings.DBConnStr
            Dim conn As New MySqlConnection(connstring)
            conn.Open()

            CMD = New MySqlCommand
            DS.Clear()
            SQL = sqlSelect
            DA = New MySqlDataAdapter(SQL, conn)
            DA.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        c_art.DataSource = DS
        c_art.DataMember = ""
        c_art.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_art.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        c_art.ValueMember = "Art_NrIntern"
        c_art.DisplayMember = "EMRI"
        c_art.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        c_art.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_art.DisplayLayout.Bands(0).Columns(1).Hidden = True
        c_art.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_art.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        c_art.MaxDropDownItems = 20
        c_art.DisplayLayout.Appearance.TextHAlign = HAlign.Left

        ' The combo and its EMRI display column are passed to a new IComboFilter after binding, so
        ' it sees the final data source.
        Dim IComboC As IComboFilter
        IComboC = New IComboFilter(c_art, "EMRI")

    End Sub

    ''' <summary>
    ''' Work units whose konto starts with 310 (LIKE '310%'), shown as "konto  -  name" with the
    ''' konto as the value; the visible column gets a two-language header.
    ''' </summary>
    Public Sub mbush_OE()
        Dim CMD As MySqlCommand
        Dim sqlSelect, SQL As String
        Dim DS As New DataSet
        Dim DA As MySqlDataAdapter

        sqlSelect = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune WHERE NjesiaPune_Konto like '310%';"
        Try

            Dim connstring As String

            connstring = My.Settings.DBConnStr
            Dim conn As New MySqlConnection(connstring)
            conn.Open()

            CMD = New MySqlCommand
            DS.Clear()
            SQL = sqlSelect
            DA = New MySqlDataAdapter(SQL, conn)
            DA.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_ProdMesto.DataSource = DS
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име / Emri"
        cmb_ProdMesto.MaxDropDownItems = 20


        Dim IComboC As IComboFilter
        IComboC = New IComboFilter(cmb_ProdMesto, "EMRI")

    End Sub

    Public Sub Lexo_Fillim()

        mbush_ArtikujtC()
        mbush_c_mesto_search()
        mbush_c_opstina()
        mbush_OE()
        c_viti.Value = Now.Year
        c_muaji.Value = Now.Month
        mbush_c_Linija_search()

        Call mbush_Gjithsejt_Pages(CInt(c_viti.Value), CInt(c_muaji.Value), CStr(cmb_ProdMesto.Value))

    End Sub
    ''' <summary>
    ''' Days 30 and 31 are re-enabled first, then disabled by the month read from c_muaji.Value (the
    ''' muaji argument is not read). February loses both; April, June, September and November lose
    ''' 31. For example, month 4 leaves d30 on and d31 off, and month 5 keeps both.
    ''' </summary>
    Public Sub regullo_sipas_muajit(ByVal muaji As Integer)

        d30.Enabled = True
        d31.Enabled = True
        Select Case c_muaji.Value


            Case 2
                d30.Enabled = False
                d31.Enabled = False

            Case 4
                d31.Enabled = False

            Case 6
                d31.Enabled = False

            Case 9
                d31.Enabled = False

            Case 11
                d31.Enabled = False

        End Select


    End Sub
    ''' <summary>
    ''' Lists non-deleted clients matching the filters. The name matches anywhere (%emri%), while
    ''' municipality, place and line match as prefixes, so "Sk" finds places starting with "Sk".
    ''' Nothing is turned into "", which matches any non-NULL value. A row whose filtered column is
    ''' NULL never matches, even with an empty filter.
    ''' </summary>
    Public Sub mbush_DG(ByVal emri As String, ByVal vendi As String, ByVal opshtina As String, ByVal linija As String)
        DG.Rows.Clear()
        ' Column 3 holds the running number and is shown first.
        DG.Columns(3).DisplayIndex = 0

        Dim DT1 As New DataTable
        Dim CMD1 As New MySqlCommand
        Dim SQL1, sqlSelect1 As String
        Dim DA As MySqlDataAdapter

        sqlSelect1 = "SELECT Klient_ID, concat(Klient_Emri, ' ' , Klient_Mbiemri), Klient_Vendi FROM kat_koop WHERE Klient_Emri like CONCAT('%', @emri, '%') " &
                        " AND Klient_Opshtina like CONCAT(@opshtina, '%') AND Klient_Vendi like CONCAT(@vendi, '%') AND Klient_Linija LIKE CONCAT(@linija, '%') AND Klient_delete = 0"

        Try
            Using CONN1 As New MySqlConnection(My.Settings.DBConnStr)
            CONN1.Open()
            DT1.Clear()
            SQL1 = sqlSelect1
            DA = New MySqlDataAdapter(SQL1, CONN1)
            DA.SelectCommand.Parameters.AddWithValue("@emri", If(emri, ""))
            DA.SelectCommand.Parameters.AddWithValue("@opshtina", If(opshtina, ""))
            DA.SelectCommand.Parameters.AddWithValue("@vendi", If(vendi, ""))
            DA.SelectCommand.Parameters.AddWithValue("@linija", If(linija, ""))
            DA.Fill(DT1)
            CONN1.Close()
            End Using

            If DT1.Rows.Count > 0 Then
                For i = 0 To DT1.Rows.Count - 1
                    ' Rows are inserted in order into the cleared grid, so row i lines up with DT1
                    ' row i. Column 3 gets a 1-based number, e.g. the third client gets 3.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = DT1.Rows(i).Item(0)
                    DG.Item(1, i).Value = DT1.Rows(i).Item(1)
                    DG.Item(2, i).Value = DT1.Rows(i).Item(2)

                    DG.Item(3, i).Value = i + 1
                Next
            End If
            setRowNumber(DG)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Shows the single client with this ID. The integer is concatenated straight into the SQL, and
    ''' there is no Klient_delete filter, so a deleted client is still shown here.
    ''' </summary>
    Public Sub mbush_DG_ID(ByVal IDJA As Integer)
        DG.Rows.Clear()
        DG.Columns(3).DisplayIndex = 0
        Dim DT1 As New DataTable
        Dim SQL1, sqlSelect1 As String
        Dim DA As MySqlDataAdapter

        sqlSelect1 = "SELECT Klient_ID, concat(Klient_Emri, ' ' , Klient_Mbiemri), Klient_Vendi " &
            "FROM kat_koop WHERE Klient_ID = " & IDJA

        Try
            Using CONN1 As New MySqlConnection(My.Settings.DBConnStr)
            CONN1.Open()
            DT1.Clear()
            SQL1 = sqlSelect1
            DA = New MySqlDataAdapter(SQL1, CONN1)
            DA.Fill(DT1)
            CONN1.Close()
            End Using

            If DT1.Rows.Count > 0 Then
                For i = 0 To DT1.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = DT1.Rows(i).Item(0)
                    DG.Item(1, i).Value = DT1.Rows(i).Item(1)
                    DG.Item(2, i).Value = DT1.Rows(i).Item(2)
                    DG.Item(3, i).Value = i + 1
                Next
            End If
            setRowNumber(DG)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Opens Mat_Kat_KooperantKat modally with its btn_Otkup button hidden; this form waits until
    ''' the dialog closes.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Dim frapageronit As New Mat_Kat_KooperantKat
        frapageronit.btn_Otkup.Visible = False
        Call frapageronit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Combos and the page totals come first, then the unfiltered client list, then _Kontrolla.
    ''' </summary>
    Private Sub Kooperant_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Lexo_Fillim()
        mbush_DG("", "", "", "")

        Call _Kontrolla()
    End Sub


End Class
