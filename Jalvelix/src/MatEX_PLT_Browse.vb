' Browse form that lists documents in the grid DG and shows their totals, filtered by document
' type, issuing unit, supplier, date range and the cmb_plateno value. On load, the font and a
' default document type are set, then Fillimi_Formes restores the saved date preset. It also fills
' the unit and supplier combos from MySQL and applies the user level and the VAT mode kept in
' DDVMK before refreshGrid loads rows and totals. The New button opens an entry dialog and
' refreshes the grid when it closes. Option Compare Text makes every string comparison here
' case-insensitive, so "d" equals "D".
Option Compare Text

Partial Public Class MatEX_PLT_Browse
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_plateno As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents EvidentoPagesëToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПромениКарактерНаДокументToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmb_odberi_meseci As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents chk_denes As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' Set by the caller before the form loads; only "663201" has an effect, replacing the "663001"
    ''' type chosen in Load.
    ''' </summary>
    Public Property Par_TipDok As String
    ''' <summary>
    ''' True unless Firma_EdbMK is 0; Fillimi_Formes sets it before its refreshGrid call, and
    ''' refreshGrid reads it to choose which totals to fill.
    ''' </summary>
    Private DDVMK As Boolean
    Private Sub btn_new_Click(sender As Object, e As EventArgs) Handles btn_new.Click
        _NEW()
    End Sub
    ''' <summary>
    ''' Firma_Ist_Knig = 1 selects matex_PLT_Knig_par, anything else MatEX_PLT_Par; both open in
    ''' "Insert" mode with the current document type preselected. ShowDialog blocks, so refreshGrid
    ''' runs only after the dialog closes.
    ''' </summary>
    Sub _NEW()
        If My.Settings.Firma_Ist_Knig = 1 Then
            Dim f_Viri As New matex_PLT_Knig_par
            f_Viri.Par_llojforme = "Insert"
            f_Viri.cmb_lloj_Dokumenti.Value = cmb_DokTip.Value
            f_Viri.ShowDialog()
            refreshGrid()
        Else
            Dim f_Viri As New MatEX_PLT_Par
            f_Viri.Par_llojforme = "Insert"
            f_Viri.cmb_lloj_Dokumenti.Value = cmb_DokTip.Value
            f_Viri.ShowDialog()
            refreshGrid()
        End If


    End Sub
    ''' <summary>
    ''' The default type is set before Fillimi_Formes so that its refreshGrid call already has a
    ''' type filter.
    ''' </summary>
    Private Sub MatEX_PLT_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        cmb_DokTip.Value = "663001"
        Fillimi_Formes()
    End Sub

    Private Sub Fillimi_Formes()
        Try
            ' A stored "0" counts as no preset and becomes "G"; the change is persisted by the
            ' Save call below.
            If My.Settings.Prg_Browse_Sot = "0" Then My.Settings.Prg_Browse_Sot = "G"

            ' The two date fields are read only after this call, in that order.
            Rregullojdata_browse(My.Settings.Prg_Browse_Sot)
            cmb_OD.Value = Forma_Prej_date
            cmb_Do.Value = Forma_Deri_date
            cmb_odberi_meseci.Value = My.Settings.Prg_Browse_Sot

            ' The "today" box is ticked only for preset "D", or "d" under text comparison.
            If My.Settings.Prg_Browse_Sot = "D" Then
                chk_denes.Checked = True
            Else
                chk_denes.Checked = False
            End If

            My.Settings.Save()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        mbush_cmb_ProdaznoMesto()
        mbush_cmb_Dobavuvac()

        ' Users below level 6 cannot change the unit, but it is still set to their own unit from
        ' Firma_NjesiPune.
        If My.Settings.Prg_Nivo < 6 Then
            Cmb_OE.ReadOnly = True
        End If

        ' Set after the unit list is loaded so the value can match a "konto" row.
        Cmb_OE.Value = My.Settings.Firma_NjesiPune

        If Par_TipDok = "663201" Then
            cmb_DokTip.Value = "663201"
        End If

        ' Without VAT, columns 8, 10, 12 and 14 are hidden.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            DG.Columns(8).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(14).Visible = False

        Else
            DDVMK = True

        End If

        ' Zero is the initial value passed as the last filter argument.
        cmb_plateno.Value = 0
        refreshGrid()
        ' Level 14 hides the totals group, delete and print, and columns 8–14; this runs after
        ' refreshGrid, so totals are computed but not shown.
        If My.Settings.Prg_Nivo = 14 Then
            grp_Vkupno.Visible = False
            btn_delete.Visible = False
            btn_Print.Visible = False

            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Lists units whose konto starts with 663 or 660; columns 0 and 1 are hidden, so only "konto -
    ''' name" shows. On a query error it shows the message and returns without binding the combo.
    ''' </summary>
    Sub mbush_cmb_ProdaznoMesto()

        Dim str As String
        str = "SELECT NjesiaPune_Konto as konto, NjesiaPune_Emri, CONCAT(NjesiaPune_Konto,' - ', NjesiaPune_Emri) as EMRI FROM njesia_pune WHERE NjesiaPune_Konto LIKE '663%' OR NjesiaPune_Konto LIKE '660%'"

        Dim DS As New DataSet
        Dim SQLcn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim SQLcm As New MySql.Data.MySqlClient.MySqlCommand
            Dim SQLdp As MySql.Data.MySqlClient.MySqlDataAdapter

            SQLcn.Open()

            DS.Clear()
            SQLdp = New MySql.Data.MySqlClient.MySqlDataAdapter(str, SQLcn)
            SQLdp.Fill(DS, "TABELA")
            SQLcn.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
            Exit Sub
        Finally
            SQLcn.Close()
        End Try
        With Cmb_OE
            .DataSource = DS
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "konto"
            .DisplayMember = "EMRI"
            .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True

            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = " "
            .MaxDropDownItems = 20
        End With


    End Sub
    ''' <summary>
    ''' Lists clients with Klient_KD = 'D'. Prg_Fin_Subanalitika = 0 uses Klient_Konto, otherwise
    ''' Klient_Konto_Sub; both are aliased Anal_konto, so ValueMember stays the same.
    ''' </summary>
    Sub mbush_cmb_Dobavuvac()
        Dim str As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            str = "SELECT klient.Klient_Konto as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto, ' - ' ,klient.Klient_Emri) as EMRI FROM klient WHERE Klient_KD = 'D' "
        Else
            str = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient WHERE Klient_KD = 'D' "
        End If

        Dim DS As New DataSet
        Dim SQLcn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim SQLcm As New MySql.Data.MySqlClient.MySqlCommand
            Dim SQLdp As MySql.Data.MySqlClient.MySqlDataAdapter

            SQLcn.Open()

            DS.Clear()
            SQLdp = New MySql.Data.MySqlClient.MySqlDataAdapter(str, SQLcn)
            SQLdp.Fill(DS, "TABELA")
            SQLcn.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
            Exit Sub
        Finally
            SQLcn.Close()
        End Try
        With cmb_klient
            .DataSource = DS
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True

            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = " "
            .MaxDropDownItems = 20

            Dim combofilter As IComboFilter
            combofilter = New IComboFilter(cmb_klient, "EMRI")

        End With
    End Sub

    ''' <summary>
    ''' Clears the rows, turns each unset combo into an empty-string filter and passes them to
    ''' mbush_DG_Filter. It then fills the total boxes from krijo_Shumat_Posht with arguments 8–14,
    ''' the same numbers as the DG columns hidden in Fillimi_Formes.
    ''' </summary>
    Sub refreshGrid()

        DG.Rows.Clear()
        Dim s_TDok As String
        ' For example, an empty type combo gives s_TDok = "".
        If cmb_DokTip.Value = Nothing Or cmb_DokTip.Value = "" Then
            s_TDok = ""
        Else
            s_TDok = cmb_DokTip.Value
        End If

        Dim s_Partner As String
        If cmb_klient.Value = Nothing Then
            s_Partner = ""
        Else
            s_Partner = cmb_klient.Value
        End If

        Dim s_Izdavac As String
        If Cmb_OE.Value = Nothing Then
            s_Izdavac = ""
        Else
            s_Izdavac = Cmb_OE.Value
        End If

        mbush_DG_Filter(s_Izdavac, s_Partner, s_TDok, cmb_OD.Value, cmb_Do.Value, cmb_plateno.Value)

        ' Without VAT, both input totals take argument 9. The two VAT boxes become read-only and
        ' are not assigned, so they keep whatever they held.
        If DDVMK = False Then
            txt_In_Bez_DDV.Value = krijo_Shumat_Posht(9)
            txt_In_Komplet.Value = krijo_Shumat_Posht(9)

            txt_IN_DDV.ReadOnly = True
            txt_Marza.Value = krijo_Shumat_Posht(11)
            txt_OUT_DDV.ReadOnly = True
            txt_Vkupno.Value = krijo_Shumat_Posht(13)
        Else
            ' With VAT, six boxes are filled, using arguments 8, 9, 10, 11, 14 and 13.
            txt_In_Bez_DDV.Value = krijo_Shumat_Posht(8)
            txt_In_Komplet.Value = krijo_Shumat_Posht(9)
            txt_IN_DDV.Value = krijo_Shumat_Posht(10)
            txt_Marza.Value = krijo_Shumat_Posht(11)
            txt_OUT_DDV.Value = krijo_Shumat_Posht(14)
            txt_Vkupno.Value = krijo_Shumat_Posht(13)
        End If

    End Sub


End Class
