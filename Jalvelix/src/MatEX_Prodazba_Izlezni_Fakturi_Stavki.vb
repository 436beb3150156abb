' Partial form class that carries designer-declared grid columns and editors, plus a set of public
' Par_ properties that callers fill in before the form is used. When the form closes, the
' FormClosing handler passes Par_OldFID and 0 to the two edit-mode helpers. KeyDown sends F12, F9
' and F5 to the _F12, _F9 and _F5 routines and reports any exception from them in a message box.
' mbush_cmb_komercialist reads the non-deleted rows of the komerc table through MySQL into a
' DataSet. It binds them to cmb_komercialist, with the ID as the value and a combined name as the
' visible text, and then attaches an IComboFilter on that name column.
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Jalvelix.Funkcionet_Perbashketa

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each column and editor is declared WithEvents, so event handlers elsewhere in the partial
    ''' class can bind to it with Handles clauses.
    ''' </summary>
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_Sub_Kupuvac As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Sub_Kupuvac_IME As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Plain auto-properties with no validation; String ones stay Nothing and numeric ones stay 0
    ''' until a caller sets them, and the FormClosing handler here reads Par_OldFID.
    ''' </summary>
    Public Property Par_PrMest_Sub As String
    Public Property Par_Valuta As String
    Public Property Par_ArhivBr As String
    Public Property Par_kurs As Double
    Public Property Par_DokID As Integer
    Public Property Par_MultiOE As Integer

    Public Property Par_Kont7_18 As String
    Public Property Par_Kont7_10 As String
    Public Property Par_Kont7_5 As String
    Public Property Par_Kont7_0 As String
    Public Property Par_Par_KontU_5 As String
    Public Property Par_Par_KontU_10 As String
    Public Property Par_Par_KontU_18 As String
    Public Property Par_Par_KontU_0 As String
    Public Property Par_VetUsluga As Byte

    Public Property Par_OldFIDGUI As String
    Public Property Par_Analitic As String
    Public Property Par_Opis As String
    Public Property Par_llojForme As String
    Public Property Par_TipDok As String
    Public Property Par_OldFID As String
    Public Property Par_FakturaBr As String
    Public Property Par_ProdaznoMesto As String
    Public Property Par_Kupuvac As String
    Public Property Par_DatumOD As Date
    Public Property Par_DatumDO As Date
    Public Property Par_BrDok As Integer
    Public Property Par_Clen32 As Integer
    Public Property Par_RokDena As Integer
    Public Property Par_komercialist As String
    Public Property Par_PrejFature As String
    Public Property Par_PrejIspratnice As String
    Public Property Par_SubKupuvac As String

    ''' <summary>
    ''' Runs on each close, whatever triggers it, so both helpers always get 0 with the current
    ''' Par_OldFID; if a caller never set Par_OldFID, Nothing is passed.
    ''' </summary>
    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Stavki_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call _MatStavki_OUT_Edit_mode(Par_OldFID, 0)
        Call _MatFinDok_IN_Edit_mode(Par_OldFID, 0)
    End Sub
    ''' <summary>
    ''' A form-level KeyDown receives keys pressed while a child control has focus only when the
    ''' form's KeyPreview is on.
    ''' </summary>
    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Stavki_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.F12
                    _F12()
                Case Keys.F9
                    _F9()
                Case Keys.F5
                    _F5()
                Case Keys.F6
                ' F6, F7, F8, F10 and F11 match empty cases, so they do nothing here, and
                ' e.Handled is left unchanged for every key.
                Case Keys.F7
                Case Keys.F8
                Case Keys.F10
                Case Keys.F11
            End Select
        Catch ex As Exception
            ' Catching here keeps an exception thrown inside _F12, _F9 or _F5 from escaping the
            ' event handler; the user sees the full exception text instead.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Fills cmb_komercialist from the komerc table; it talks to the database only through
    ''' My.Settings.DBConnStr.
    ''' </summary>
    Sub mbush_cmb_komercialist()
        Dim SQL_Read As String
        Dim DS_Read As New DataSet
        ' Only rows with Komerc_delete = 0 are read, sorted by first name. EMRI joins first and
        ' last name with a space, and MySQL CONCAT returns NULL if either part is NULL, so such a
        ' row shows an empty name.
        SQL_Read = "SELECT komerc.Komerc_ID, " _
            & "CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI " _
            & "FROM komerc " _
            & "WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"
        Try
            ' The Using block disposes the connection even when Fill throws, so a failed load does
            ' not leave a connection open.
            Using MyConn1 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn1.Open()
            Dim MyCommand As New MySqlCommand
            DS_Read.Clear()
            Dim da As New MySqlDataAdapter(SQL_Read, MyConn1)
            ' The adapter gets an already open connection, so it leaves it open, and the rows land
            ' in a table named TABELA.
            da.Fill(DS_Read, "TABELA")
            MyConn1.Close()
            End Using
        Catch e As Exception
            ' After this message the combo is left unbound.
            MsgBox(e.ToString)
            Exit Sub
        End Try
        ' Binding runs only after a successful fill, because the Catch block exits the method
        ' first.
        cmb_komercialist.DataSource = DS_Read
        cmb_komercialist.DataMember = ""
        cmb_komercialist.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.GroupLayout
        ' Value is the numeric Komerc_ID while the text shows EMRI; callers that read the combo's
        ' Value get the ID, not the name.
        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"
        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns are addressed by index, following the SELECT order: index 0 is Komerc_ID
        ' (hidden) and index 1 is EMRI (450 wide). Reordering the query would hide or resize the
        ' wrong column.
        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        cmb_komercialist.MaxDropDownItems = 20
        ' The column name passed here must match the EMRI alias in the query and the DisplayMember
        ' set above.
        Dim cmb_w As IComboFilter = New IComboFilter(cmb_komercialist, "EMRI")

    End Sub

End Class
