' Sets up a browse form: on start it restores the saved date-range mode, fills four lookup combos
' from MySQL, presets the document type and sales point, puts column totals from grid DG into the
' total boxes and then calls refreshGrid. Each combo loader follows the same steps: run one SELECT
' into a new DataSet, bind it, hide the key columns and show only the combined EMRI text column.
' What the user may change depends on My.Settings.Prg_Nivo. Option Compare Text makes the string
' comparisons on settings below case-insensitive, so "d" matches "D".
Option Compare Text

Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Linq
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Partial Public Class MatEX_Prodazba_Ispratnica_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set from My.Settings.Firma_EdbMK when the form starts: False when that setting is 0,
    ''' otherwise True.
    ''' </summary>
    Private DDVMK As Boolean

    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmb_subKupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Checked at startup only when the saved range mode Prg_Browse_Sot is "D".
    ''' </summary>
    Friend WithEvents chk_denes As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' Takes the saved range mode code from My.Settings.Prg_Browse_Sot when the form starts.
    ''' </summary>
    Friend WithEvents cmb_odberi_meseci As Infragistics.Win.UltraWinEditors.UltraComboEditor


#Region "  Fillimi Forme "
    Sub mbush_cmb_komercialist()

        Dim _Sql_Str As String
        ' Only rows with Komerc_delete = 0 are offered, sorted by first name; EMRI joins first and
        ' last name with a space.
        _Sql_Str = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"

        Dim dsCombo As New DataSet
        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            Dim Scmd As New MySqlCommand()
            dsCombo.Clear()
            Dim sdp As New MySqlDataAdapter(_Sql_Str, cn)
            ' The result goes into table TABELA of a fresh DataSet, which is bound below only
            ' after the connection has closed without error.
            sdp.Fill(dsCombo, "TABELA")
            cn.Close()
            End Using
        Catch ex As Exception
            ' On failure the message is shown and the combo is left unbound.
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_komercialist.DataSource = dsCombo
        cmb_komercialist.DataMember = ""
        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"
        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Column indexes follow the SELECT order: 0 is Komerc_ID (the hidden value), 1 is EMRI
        ' (the only visible text).
        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "   "
        cmb_komercialist.MaxDropDownItems = 20

        Dim _
            filter5 As _
                New IComboFilter(cmb_komercialist, "EMRI")


    End Sub
    Sub mbush_cmb_Sub_Kupuvac()

        Dim _Sql_Str As String
        ' EMRI has the form "ID - name", for example 17 and "Market" give "17 - Market". This
        ' combo is the only one whose query ends with a semicolon.
        _Sql_Str = "SELECT KlientSub_ID, KlientSub_Emri, CONCAT(KlientSub_ID, ' - ' , KlientSub_Emri) AS EMRI FROM  klient_sub ;"

        Dim dsCombo As New DataSet
        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            Dim Scmd As New MySqlCommand()
            dsCombo.Clear()
            Dim sdp As New MySqlDataAdapter(_Sql_Str, cn)
            sdp.Fill(dsCombo, "TABELA")
            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_subKupuvac.DataSource = dsCombo
        cmb_subKupuvac.DataMember = ""
        cmb_subKupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_subKupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_subKupuvac.ValueMember = "KlientSub_ID"
        cmb_subKupuvac.DisplayMember = "EMRI"
        cmb_subKupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Columns 0 and 1 (ID and plain name) are hidden, so the dropdown shows only the combined
        ' EMRI text in column 2.
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_subKupuvac.MaxDropDownItems = 20

        ' The filter is given EMRI, the same column used as DisplayMember.
        Dim _
            filter5 As _
                New IComboFilter(cmb_subKupuvac, "EMRI")


    End Sub
    Private Sub Fillimi_Formes()

        ' A stored "0" is replaced by "G" before use, so Rregullojdata_browse gets "G" instead of
        ' "0".
        If My.Settings.Prg_Browse_Sot = "0" Then
            My.Settings.Prg_Browse_Sot = "G"
        End If

        Rregullojdata_browse(My.Settings.Prg_Browse_Sot)

        ' The date pickers read Forma_Prej_date and Forma_Deri_date only after
        ' Rregullojdata_browse has run with the saved mode.
        cmb_OD.Value = Forma_Prej_date
        cmb_Do.Value = Forma_Deri_date

        cmb_odberi_meseci.Value = My.Settings.Prg_Browse_Sot
        If My.Settings.Prg_Browse_Sot = "D" Then
            chk_denes.Checked = True
        Else
            chk_denes.Checked = False
        End If
        ' Saved here so that a "0" changed to "G" above persists.
        My.Settings.Save()

        ' The combos are filled before they are preset below; cmb_ProdMesto must be bound before
        ' its Value is set.
        mbush_cmb_komercialist()
        mbush_Klient()
        mbush_cmb_ProdMesto()
        mbush_cmb_Sub_Kupuvac()

        cmb_DokTip.Value = "663660"
        ' DisplayIndex only changes the on-screen order; code that reads Cells(13), Cells(16) or
        ' Cells(20) still uses the data index.
        DG.Columns(13).DisplayIndex = 5
        DG.Columns(16).DisplayIndex = 6
        DG.Columns(20).DisplayIndex = 10
        ' Users below level 6 get the sales point fixed to their own unit and cannot change it;
        ' level 6 and above get the same preset but can edit it.
        If My.Settings.Prg_Nivo < 6 Then
            cmb_ProdMesto.ReadOnly = True
            cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        Else
            cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        End If

        ' Both branches fill the same three total boxes from columns 8, 9 and 10; when Firma_EdbMK
        ' is 0, txt_In_5 is also made read-only and grid column 8 is hidden.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            txt_In_5.ReadOnly = True

            ' These totals are computed before refreshGrid is called, so they reflect whatever
            ' rows DG holds at this point.
            txt_In_Komplet.Value = krijo_Shumat_Posht(8)
            txt_In_Bez_DDV.Value = krijo_Shumat_Posht(9)
            txt_In_5.Value = krijo_Shumat_Posht(10)
            DG.Columns(8).Visible = False
        Else
            DDVMK = True
            txt_In_Komplet.Value = krijo_Shumat_Posht(8)
            txt_In_Bez_DDV.Value = krijo_Shumat_Posht(9)
            txt_In_5.Value = krijo_Shumat_Posht(10)
        End If

        refreshGrid()
        _Regullo_Shikimin_Sipas_User_lvl()

    End Sub

    Sub _Regullo_Shikimin_Sipas_User_lvl()

        ' Only levels 9 and 6 enable the second context menu item (index 1); level 1 and every
        ' other level disable it.
        If My.Settings.Prg_Nivo = 9 Then
            ContextMenuStrip1.Items.Item(1).Enabled = True
        ElseIf My.Settings.Prg_Nivo = 6 Then
            ContextMenuStrip1.Items.Item(1).Enabled = True
        ElseIf My.Settings.Prg_Nivo = 1 Then
            ContextMenuStrip1.Items.Item(1).Enabled = False
        Else
            ContextMenuStrip1.Items.Item(1).Enabled = False
        End If

    End Sub

    Sub mbush_cmb_ProdMesto()

        Dim _Sql_Str As String
        ' The value is the account code NjesiaPune_Konto, which matches
        ' My.Settings.Firma_NjesiPune as assigned in Fillimi_Formes.
        _Sql_Str = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"

        Dim dsCombo As New DataSet
        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            Dim Scmd As New MySqlCommand()
            dsCombo.Clear()
            Dim sdp As New MySqlDataAdapter(_Sql_Str, cn)
            sdp.Fill(dsCombo, "TABELA")
            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_ProdMesto.DataSource = dsCombo
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_ProdMesto.MaxDropDownItems = 20

        Dim _
            filter2 As _
                New IComboFilter(cmb_ProdMesto, "EMRI")


    End Sub
    Sub mbush_Klient()

        Dim _Sql_Str As String

        ' Prg_Fin_Subanalitika selects the source: 0 lists analytic accounts whose code starts
        ' with 120, sorted by name; any other value lists clients with Klient_Konto_Zemja = 'D'.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            _Sql_Str = " SELECT Anal_konto, Anal_Emri , CONCAT(Anal_konto, ' - ' , Anal_Emri) as EMRI FROM konplan_anal WHERE Anal_konto LIKE '120%' ORDER BY Anal_Emri ASC"
        Else
            ' Klient_Konto_Sub is aliased as Anal_konto so that the ValueMember set below works
            ' for either query.
            _Sql_Str = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient WHERE klient.Klient_Konto_Zemja = 'D'"
        End If


        Dim dsCombo As New DataSet
        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            Dim Scmd As New MySqlCommand()
            dsCombo.Clear()
            Dim sdp As New MySqlDataAdapter(_Sql_Str, cn)
            sdp.Fill(dsCombo, "TABELA")
            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' The client list is bound to cmb_Prodmesto2, not to a combo named after clients.
        cmb_Prodmesto2.DataSource = dsCombo
        cmb_Prodmesto2.DataMember = ""
        cmb_Prodmesto2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Prodmesto2.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Prodmesto2.ValueMember = "Anal_konto"
        cmb_Prodmesto2.DisplayMember = "EMRI"
        cmb_Prodmesto2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Prodmesto2.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Prodmesto2.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Prodmesto2.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Prodmesto2.DisplayLayout.Bands(0).Columns(2).Header.Caption = "    "
        cmb_Prodmesto2.MaxDropDownItems = 20

        Dim _
            filter3 As _
                New IComboFilter(cmb_Prodmesto2, "EMRI")


    End Sub

#End Region

    ''' <summary>
    ''' Adds the values in one column over every row of DG, skipping cells that IsNumeric rejects.
    ''' For example, cells 10, empty and 5.5 give 15.5, and an empty grid gives 0.
    ''' </summary>
    Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        krijo_Shumat_Posht = 0

        For J As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Rows(J).Cells(kolona_Index).Value) Then
                krijo_Shumat_Posht = krijo_Shumat_Posht + DG.Rows(J).Cells(kolona_Index).Value
            End If
        Next

    End Function

    ''' <summary>
    ''' Like krijo_Shumat_Posht, but a row counts only when its cell 12 equals 1. For example, rows
    ''' (100, flag 1) and (50, flag 0) give 100.
    ''' </summary>
    Function krijo_Shumat_Posht_Procesed(ByVal kolona_Index As Integer) As Double
        krijo_Shumat_Posht_Procesed = 0

        For J As Integer = 0 To DG.Rows.Count - 1
            ' With And, both conditions are evaluated for every row, so cell 12 is compared even
            ' when the value cell is not numeric.
            If IsNumeric(DG.Rows(J).Cells(kolona_Index).Value) And DG.Rows(J).Cells(12).Value = 1 Then
                krijo_Shumat_Posht_Procesed = krijo_Shumat_Posht_Procesed + DG.Rows(J).Cells(kolona_Index).Value
            End If
        Next

    End Function
End Class
