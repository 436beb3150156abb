' A browse form for outgoing sales invoices is initialised here, with filter data loaded from
' MySQL. Fillimi_Formes runs the start-up: it turns the saved period code into a date range, shows
' or hides controls by program type and user level, fills the lookup combos, fills the footer
' totals, then loads the grid. Each combo loader opens its own connection, fills a DataSet and
' binds it. With Option Compare Text, every string test below ignores case, so "knig" matches
' "KNIG".
Option Compare Text

Imports Jalvelix.Funkcionet_Perbashketa

Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient

Imports Telerik.Reporting
Imports Telerik.Reporting.Processing


Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set from My.Settings.Firma_EdbMK in Fillimi_Formes: False when it is 0, True otherwise.
    ''' </summary>
    Private DDVMK As Boolean

    Friend WithEvents ОзначиНЕПлатеноToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ОслободиПромениНаДокToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents opt_plateno As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmb_subKupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DG_tat As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chk_denes As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmb_odberi_meseci As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents chk_grup_klient As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' Loads sales agents that are not marked deleted, sorted by first name. If the query fails,
    ''' the error is shown and the combo is left unbound.
    ''' </summary>
    Public Sub mbush_cmb_komercialist()
        Dim sSql As String
        Dim ds As DataSet

        sSql = "SELECT komerc.Komerc_ID, " & _
                       "CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI " & _
                "FROM komerc " & _
                "WHERE komerc.Komerc_delete = 0 " & _
                "ORDER BY komerc.Komerc_Emri ASC"

        ds = New DataSet
        Try
            ' The Using block disposes the connection even when Fill throws and control jumps to
            ' the Catch.
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter

            cn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, cn)
            da.Fill(ds, "TABELA")

            cn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_komercialist.DataSource = ds
        cmb_komercialist.DataMember = ""
        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"

        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Columns are taken by position in the SELECT list: 0 is Komerc_ID, which is hidden, and 1
        ' is EMRI, which is shown. Reordering the query's columns changes which one these lines
        ' touch.
        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True


        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450

        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "      "

        cmb_komercialist.MaxDropDownItems = 20
        ' The combo is handed to IComboFilter with EMRI, the same column used as DisplayMember.
        Dim f2 = New IComboFilter(cmb_komercialist, "EMRI")
    End Sub

    Public Sub mbush_cmb_Sub_Kupuvac()
        Dim sSql As String
        Dim ds As DataSet


        ' Unlike the agent query, this one has no delete filter and no ORDER BY. The display text
        ' joins ID and name, so KlientSub_ID 12 with name "Alfa" shows as "12 - Alfa".
        sSql = "SELECT KlientSub_ID, KlientSub_Emri, CONCAT(KlientSub_ID, ' - ' , KlientSub_Emri) AS EMRI FROM  klient_sub ;"

        ds = New DataSet
        Try
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter

            cn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            ds.Clear()

            da = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, cn)
            da.Fill(ds, "TABELA")

            cn.Close()
            End Using

        Catch ex As Exception
            ' On failure the error is shown and the sub exits before binding, so the combo keeps
            ' whatever it was bound to before.
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_subKupuvac.DataSource = ds
        cmb_subKupuvac.DataMember = ""
        cmb_subKupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_subKupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_subKupuvac.ValueMember = "KlientSub_ID"
        cmb_subKupuvac.DisplayMember = "EMRI"
        cmb_subKupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Positions follow the SELECT: 0 is KlientSub_ID and 1 is KlientSub_Emri, both hidden; 2
        ' is the combined EMRI, the only visible column.
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_subKupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "

        cmb_subKupuvac.MaxDropDownItems = 20
        Dim f3 = New IComboFilter(cmb_subKupuvac, "EMRI")

    End Sub
    ''' <summary>
    ''' This is the start-up sequence. The combos must be filled before cmb_ProdMesto gets its
    ''' value, and the totals and filters must be set before refreshGrid loads rows.
    ''' </summary>
    Private Sub Fillimi_Formes()

        ' A stored "0" counts as no period chosen and is replaced by "G". Save below writes that
        ' default back to the settings.
        If My.Settings.Prg_Browse_Sot = "0" Then
            My.Settings.Prg_Browse_Sot = "G"
        End If

        ' After this call the range is read from Forma_Prej_date and Forma_Deri_date, which feed
        ' both the date pickers and the global dates.
        Funkcionet_Perbashketa.Rregullojdata_browse(My.Settings.Prg_Browse_Sot)

        cmb_OD.Value = Forma_Prej_date
        cmb_Do.Value = Forma_Deri_date
        cmb_odberi_meseci.Value = My.Settings.Prg_Browse_Sot


        ' Only the "D" period code ticks chk_denes; any other code, including the "G" default,
        ' leaves it clear.
        If My.Settings.Prg_Browse_Sot = "D" Then
            chk_denes.Checked = True
        Else
            chk_denes.Checked = False
        End If
        My.Settings.Save()

        ' The delete and check buttons are shown only when the program type is "KNIG"; for every
        ' other type they are hidden.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            btn_brishi.Visible = True
            btn_Proverka.Visible = True
        Else
            btn_brishi.Visible = False
            btn_Proverka.Visible = False
        End If


        Call mbush_cmb_Kupuvac()
        Call mbush_cmb_ProdMesto()
        mbush_cmb_komercialist()
        mbush_cmb_Sub_Kupuvac()

        ' The chosen range is copied into the global dates so that other code reading Globdataprej
        ' and Globdataderi sees the same period as the pickers.
        Globdataprej = Forma_Prej_date
        Globdataderi = Forma_Deri_date

        ' The three cases set the point of sale: "KNIG" selects "999"; a user below level 6 is
        ' locked to their own work unit (level 5 gets a read-only combo); level 6 and up gets
        ' their own unit as an editable default.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            cmb_ProdMesto.Value = "999"
        ElseIf My.Settings.Prg_Nivo < 6 Then
            cmb_ProdMesto.ReadOnly = True
            cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        Else
            cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        End If


        ' Grid columns are addressed by index, so adding or removing a designer column shifts what
        ' these three lines act on. Column 21 is moved to display position 9 without changing its
        ' index.
        DG.Columns(3).Visible = False
        DG.Columns(20).Visible = False
        DG.Columns(21).DisplayIndex = 9

        ' When Firma_EdbMK is 0, txt_In_5 is made read-only and only three totals are filled: 8,
        ' 10 and 12. Any other value also fills txt_In_5 and txt_In_5_Usluga from 11 and 13.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            txt_In_5.ReadOnly = True
            txt_In_Komplet.Value = krijo_Shumat_Posht(8)
            txt_In_Bez_DDV.Value = krijo_Shumat_Posht(10)
            txt_In_Bez_DDV_Usluga.Value = krijo_Shumat_Posht(12)

        Else
            DDVMK = True
            txt_In_Bez_DDV.Value = krijo_Shumat_Posht(10)
            txt_In_Bez_DDV_Usluga.Value = krijo_Shumat_Posht(12)
            txt_In_5.Value = krijo_Shumat_Posht(11)
            txt_In_5_Usluga.Value = krijo_Shumat_Posht(13)
            txt_In_Komplet.Value = krijo_Shumat_Posht(8)
        End If

        ' This runs last, so the grid loads with the date range, point of sale and combos already
        ' set.
        refreshGrid()

    End Sub

End Class
