' Fills two drop-down grid combos on this form from MySQL: one with companies from plt_firma and
' one with PDD types from plt_epdd_id. Both loaders follow the same path. Each opens a connection
' with the sqlserver connection string and fills a DataSet table named TABELA. It then binds that
' table with the ID column as the value and the EMRI alias as the displayed text. The layout calls
' rely on column order, since the first selected column is hidden and the second is sized and
' captioned.
Imports System.Drawing.Printing
Imports System.Drawing.Bitmap
Imports MySql.Data.MySqlClient

Imports MySql.Data.Types.MySqlGeometry

Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports Infragistics.Win.UltraWinGrid
Imports System.Math
Imports Infragistics.Win


Partial Public Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that Handles clauses elsewhere in the class can attach
    ''' to their events.
    ''' </summary>
    Friend WithEvents t_netoPrihod As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_VkupnoPDD As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_VkupnoNeto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents T_vkupnoBruto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t_bruto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_Vraboteni As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_trez_Nalozi As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Loads every company, sorted ascending by name, into C_firma. On any database error the full
    ''' exception text is shown and the method returns before binding, so the combo keeps whatever
    ''' data source it had before.
    ''' </summary>
    Public Sub mbush_c_firmi()
        Dim c As String

        c = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri as EMRI FROM plt_firma ORDER BY plt_firma.Firma_Emri ASC "
        Dim dt As New DataSet
        Try
          Using conn1 As New MySqlConnection(sqlserver)
          conn1.Open()
          Dim cmd As MySqlCommand = New MySqlCommand
          dt.Clear()
          Dim da3 As New MySqlDataAdapter(c, conn1)

          ' Fill creates TABELA with the columns Firma_ID and EMRI, in the order the SELECT lists
          ' them.
          da3.Fill(dt, "TABELA")
          conn1.Close()
          End Using
        Catch ex As Exception
          MsgBox(ex.ToString)
          Exit Sub
        End Try

        ' With an empty DataMember the whole DataSet is the source, and TABELA is the only table
        ' in it.
        C_firma.DataSource = dt
        C_firma.DataMember = ""
        C_firma.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        C_firma.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' Code reading the combo's value gets Firma_ID, while the user sees the company name from
        ' the EMRI alias.
        C_firma.ValueMember = "Firma_ID"
        C_firma.DisplayMember = "EMRI"

        C_firma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Index 0 is Firma_ID only because the SELECT lists it first; reordering the query columns
        ' would hide the name and resize the ID instead.
        C_firma.DisplayLayout.Bands(0).Columns(0).Hidden = True

        C_firma.DisplayLayout.Bands(0).Columns(1).Width = 450
        C_firma.DisplayLayout.Bands(0).Columns(1).Header.Caption = ("Име")
        ' At most 20 rows are shown in the open list before it scrolls.
        C_firma.MaxDropDownItems = 20
        ' Passes the combo and its display column to a new IComboFilter; the column name must
        ' match the EMRI alias in the query.
        Dim tf As New IComboFilter(C_firma, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads the PDD types into c_pdd_tip with the same steps and error handling as mbush_c_firmi.
    ''' The query has no ORDER BY, so rows appear in the order the server returns them.
    ''' </summary>
    Public Sub mbush_c_tip_PDD()
       Dim c As String

        ' The displayed text joins ID and name; for example, an EPDD_ID of 3 with the name
        ' "Promet" is shown as "3 - Promet".
        c = " SELECT plt_epdd_id.EPDD_ID, CONCAT ( plt_epdd_id.EPDD_ID, ' - ' , plt_epdd_id.EPDD_Ime) as EMRI FROM plt_epdd_id "

        Dim dt As New DataSet

        Try
          Using conn1 As New MySqlConnection(sqlserver)
          conn1.Open()
          Dim cmd As MySqlCommand = New MySqlCommand
          dt.Clear()
          Dim da3 As New MySqlDataAdapter(c, conn1)

          da3.Fill(dt, "TABELA")
          conn1.Close()
          End Using
        Catch ex As Exception
          MsgBox(ex.ToString)
          Exit Sub
        End Try

        c_pdd_tip.DataSource = dt
        c_pdd_tip.DataMember = ""
        c_pdd_tip.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        c_pdd_tip.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' The combo's value is the bare EPDD_ID, not the combined text shown to the user.
        c_pdd_tip.ValueMember = "EPDD_ID"
        c_pdd_tip.DisplayMember = "EMRI"

        c_pdd_tip.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Hiding column 0 removes the separate ID column from view, but the ID still appears at
        ' the start of each EMRI entry.
        c_pdd_tip.DisplayLayout.Bands(0).Columns(0).Hidden = True

        c_pdd_tip.DisplayLayout.Bands(0).Columns(1).Width = 450
        ' Column 1 is EMRI, the combined ID and name, which explains the wide 450 setting for
        ' entries that carry both parts.
        c_pdd_tip.DisplayLayout.Bands(0).Columns(1).Header.Caption = ("Име")
        c_pdd_tip.MaxDropDownItems = 20
        Dim tf As New IComboFilter(c_pdd_tip, "EMRI")

    End Sub
End Class
