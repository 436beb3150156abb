' Browse form for incoming foreign-currency calculations. On load it sets the date range, then
' fills three account pickers from the MySQL database. It hides the tax-related grid columns when
' the company setting says so, and then loads the grid. Each picker is filled the same way: open a
' connection, fill a DataSet table named TABELA, then bind the first table and show only the
' combined code-and-name column. Creating a new record opens the detail form modally and reloads
' the grid after it closes.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinToolbars
Imports Jalvelix.Funkcionet_Perbashketa
Imports Telerik.Reporting
Imports Telerik.WinControls

Partial Public Class Vlezni_Devizni_Kal_Browse
    Inherits System.Windows.Forms.Form

    Friend WithEvents ШтампајToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ШтампајКАЛКУЛАЦИЈАToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НаправиДОМАШНАФАКТУРАToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НаправиДЕВИЗНАФАКТУРАToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОзначиПЛАТЕНОToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОзначиНеплатеноToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmb_plateno As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ОслободиПромениНаДокументToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Escape closes the form, so the browse can be dismissed from the keyboard without the mouse.
    ''' </summary>
    Private Sub Vlezni_Devizni_Kal_Browse_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the font is set before the controls are filled, and focus goes to the grid
    ''' only after Fillimi_Formes has loaded it, so arrow keys work at once.
    ''' </summary>
    Private Sub Vlezni_Devizni_Kal_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        Fillimi_Formes()
        DG.Select()
        DG.Focus()
    End Sub

    ''' <summary>
    ''' Builds the starting state: the date range, the three pickers, column visibility from the
    ''' company setting, and finally the grid, which is refreshed last so it is read with everything
    ''' else already set.
    ''' </summary>
    Private Sub Fillimi_Formes()
        Funkcionet_Perbashketa.Rregullojdata_browse(My.Settings.Prg_Browse_Sot)
        ' Forma_Prej_date and Forma_Deri_date are read only after Rregullojdata_browse has run.
        ' Each is copied into both the date picker and the global, so both start with the same
        ' range.
        cmb_OD.Value = Forma_Prej_date
        cmb_Do.Value = Forma_Deri_date
        globDataPrej = Forma_Prej_date
        globDataDeri = Forma_Deri_date

        mbush_cmb_ProdaznoMesto()
        mbush_cmb_Dobavuvac()
        mbush_cmb_oprema()

        ' Columns are addressed by position, so reordering or inserting DG columns silently
        ' changes which ones are hidden. When Firma_EdbMK is 0, DDVMK is False, columns 11, 12,
        ' 14, 15 and 16 are hidden, and column 10 gets a new caption. Any other value only sets
        ' DDVMK to True.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(15).Visible = False
            DG.Columns(16).Visible = False
            DG.Columns(10).HeaderText = "Наб. вред. со ДДВ"
        Else
            DDVMK = True
        End If
        refreshGrid()
    End Sub

    ''' <summary>
    ''' Fills Cmb_OE with chart-of-accounts rows whose code starts with any of the four listed
    ''' prefixes. EMRI joins code and name, for example code 6601 and name X becomes "6601 - X".
    ''' </summary>
    Sub mbush_cmb_ProdaznoMesto()
        Dim strCMB As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE " & _
            " konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto LIKE '663%' OR konplan_anal.Anal_konto LIKE '316%' OR konplan_anal.Anal_konto LIKE '310%'  "

        Dim dt_cmb As New DataSet

        Dim MySqlConn As MySqlConnection = Nothing
        Try
            MySqlConn = New MySqlConnection(My.Settings.DBConnStr)
            MySqlConn.Open()

            Dim SQLcmdCMB As MySqlCommand
            SQLcmdCMB = New MySqlCommand
            dt_cmb.Clear()

            ' The adapter runs the query on the connection opened above and writes the rows into
            ' the table TABELA of dt_cmb.
            Dim SDA_CMB As New MySqlDataAdapter(strCMB, MySqlConn)
            SDA_CMB.Fill(dt_cmb, "TABELA")

            MySqlConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        Finally
            ' Runs on success and on failure alike, so the connection is released even when Open
            ' or Fill throws.
            If MySqlConn IsNot Nothing Then MySqlConn.Dispose()
        End Try

        ' With DataMember empty, the combo binds to the first table of the DataSet, the only one
        ' filled above.
        Cmb_OE.DataSource = dt_cmb
        Cmb_OE.DataMember = ""
        Cmb_OE.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Cmb_OE.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' Anal_konto is the stored value and EMRI the shown text. Columns 0 and 1 are hidden, so
        ' only EMRI appears in the 450-wide dropdown.
        Cmb_OE.ValueMember = "Anal_konto"
        Cmb_OE.DisplayMember = "EMRI"
        Cmb_OE.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        Cmb_OE.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Cmb_OE.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Cmb_OE.DisplayLayout.Bands(0).Columns(2).Width = 450
        Cmb_OE.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        Cmb_OE.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' The source of the supplier picker depends on Prg_Fin_Subanalitika. With 0 it lists chart
    ''' accounts starting with 221. Otherwise it lists klient rows whose Klient_Konto_Zemja is 'N'.
    ''' </summary>
    Sub mbush_cmb_Dobavuvac()
        Dim strCMB As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            strCMB = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI " &
           " FROM" &
           " 	konplan_anal" &
           " WHERE" &
           " 	konplan_anal.Anal_konto LIKE '221%' "
        Else
            ' Klient_Konto_Sub is aliased as Anal_konto so the shared ValueMember below works for
            ' both queries. In this branch the hidden column 1 is Klient_Emri, not Anal_Emri.
            strCMB = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient WHERE klient.Klient_Konto_Zemja = 'N'"
        End If


        Dim dt_cmb As New DataSet
        Dim MySqlConn As MySqlConnection = Nothing
        Try
            MySqlConn = New MySqlConnection(My.Settings.DBConnStr)
            MySqlConn.Open()

            Dim SQLcmdCMB As MySqlCommand
            SQLcmdCMB = New MySqlCommand
            dt_cmb.Clear()

            Dim SDA_CMB As New MySqlDataAdapter(strCMB, MySqlConn)
            SDA_CMB.Fill(dt_cmb, "TABELA")

            MySqlConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        Finally
            If MySqlConn IsNot Nothing Then MySqlConn.Dispose()
        End Try

        ' If the query failed, the message has already been shown and the picker is left unbound.
        cmb_klient.DataSource = dt_cmb
        cmb_klient.DataMember = ""
        cmb_klient.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_klient.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_klient.ValueMember = "Anal_konto"
        cmb_klient.DisplayMember = "EMRI"
        cmb_klient.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_klient.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_klient.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_klient.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_klient.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_klient.MaxDropDownItems = 20
        ' Unlike Cmb_OE, this picker is handed to IComboFilter together with the EMRI column it
        ' displays.
        Dim f As IComboFilter = New IComboFilter(cmb_klient, "EMRI")

    End Sub

    ''' <summary>
    ''' Fills cmb_Oprema with accounts chosen by prefix. The first three characters are compared as
    ''' text, so 010, 011, 012 and 013 match, while 014 and 009 do not. Codes starting with 350 or
    ''' 351 are also included.
    ''' </summary>
    Sub mbush_cmb_oprema()
        Dim strCMB As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE " & _
            " LEFT(konplan_anal.Anal_konto, 3) BETWEEN '010' AND '013' OR " & _
            "  konplan_anal.Anal_konto like '351%' OR konplan_anal.Anal_konto like '350%' "

        Dim dt_cmb As New DataSet
        Dim MySqlConn As MySqlConnection = Nothing
        Try
            MySqlConn = New MySqlConnection(My.Settings.DBConnStr)
            MySqlConn.Open()

            Dim SQLcmdCMB As MySqlCommand
            SQLcmdCMB = New MySqlCommand
            dt_cmb.Clear()

            Dim SDA_CMB As New MySqlDataAdapter(strCMB, MySqlConn)
            SDA_CMB.Fill(dt_cmb, "TABELA")

            MySqlConn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        Finally
            If MySqlConn IsNot Nothing Then MySqlConn.Dispose()
        End Try

        ' Binding and layout repeat the pattern of the other two pickers. The column positions
        ' assume the query keeps code, name and EMRI in that order.
        cmb_Oprema.DataSource = dt_cmb
        cmb_Oprema.DataMember = ""
        cmb_Oprema.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Oprema.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Oprema.ValueMember = "Anal_konto"
        cmb_Oprema.DisplayMember = "EMRI"
        cmb_Oprema.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Oprema.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Oprema.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Oprema.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Oprema.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Oprema.MaxDropDownItems = 20
        Dim f As IComboFilter = New IComboFilter(cmb_Oprema, "EMRI")

    End Sub

    Private Sub btn_new_Click(sender As System.Object, e As System.EventArgs) Handles btn_new.Click
        Key_Insert_New()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the detail form closes. refreshGrid then runs every time, whether or
    ''' not anything was saved, so a new row shows up without a manual reload.
    ''' </summary>
    Sub Key_Insert_New()
        Dim FormaDetali As New Vlezni_Devizni_Kal_Par
        FormaDetali.llojforme = "Insert" '// postvuvame vo formata koja oznaka odi kako insert ili update
        FormaDetali.ShowDialog()
        refreshGrid()
    End Sub
End Class
