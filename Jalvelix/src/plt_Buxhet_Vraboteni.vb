' A form that fills its lookup combos from a MySQL database when it opens, then loads a grid using
' the current company, first name, surname and coefficient filter values. On load, the company
' combo is first given the active company from application settings and the active checkbox is
' ticked. Next come the combo-filling routines, then the grid load (mbush_DG), and last
' BoniReadonly. mbush_c_firmi reads every company ordered by name into a DataSet and binds it to
' C_firma, so its ID becomes the value and its name the displayed text. Option Compare Text makes
' string comparisons with = and Like in this file case-insensitive.
Option Compare Text
Partial Public Class plt_Buxhet_Vraboteni
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents lets handlers in this class attach to their events through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents t_Uslovirab As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Klasen As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_KomParalel As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Procent As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents t_osiguruvanje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_sudzab As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents T_sindikat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_Sponzorstva As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_casa As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_Izmeni As Infragistics.Win.Misc.UltraButton
    Friend WithEvents t_nocRabCas As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_nocRabotaIznos As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel42 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_casa As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel43 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_odbDrugi As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Btn_Drugi_Odbitoci As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel45 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents C_Vid_PromenaF1 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents c_F1Datum As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    ''' <summary>
    ''' The value of this combo is passed as text to the grid load at form start, as the coefficient
    ''' filter.
    ''' </summary>
    Friend WithEvents f_Cmb_Koeficient As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents f_Aktivni As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents f_prezime As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents f_Ime As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel46 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel44 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_Vred_Koef As Infragistics.Win.UltraWinGrid.UltraCombo

    Private Sub plt_Buxhet_Vraboteni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The company value is assigned here, before mbush_c_firmi binds the combo's data source a
        ' few lines below.
        C_firma.Value = My.Settings.Prg_SystemAktivFirma
        f_Aktivni.Checked = True
        mbush_F_Koeficient()
        mbush_c_firmi()
        mbush_c_Koeficient()
        mbush_c_Vred_Koef()
        mbush_c_opstina()
        mbush_c_pddOrgan()
        mbush_c_vidStaz()
        mbush_c_OznakaZO()

        ' The grid load needs every combo fill above to have run, because it reads the company,
        ' name, surname and coefficient filter values at this point. CInt throws if the company
        ' value cannot be converted to an integer.
        mbush_DG(CInt(C_firma.Value), f_Ime.Text, f_prezime.Text, CStr(f_Cmb_Koeficient.Value))
        BoniReadonly()
    End Sub

    Public Sub mbush_c_firmi()
        Dim SqlSelect As String
        Dim ds As DataSet
        ' The name column gets the alias EMRI, and the binding and filter below refer to it by
        ' that alias rather than by Firma_Emri.
        SqlSelect = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri as EMRI" & _
                    " FROM plt_firma" & _
                    " ORDER BY plt_firma.Firma_Emri ASC "
        ds = New DataSet()
        Dim sqlcon As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
            sqlcon = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            sqlcon.Open()
            Dim sqlcom As New MySql.Data.MySqlClient.MySqlCommand

            ds.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(SqlSelect, sqlcon)
            ' Fill creates a table named TABELA inside the DataSet, holding one row per company.
            da.Fill(ds, "TABELA")
            sqlcon.Close()
        Catch ex As Exception
            ' On any failure, the full exception text is shown and the method returns without
            ' rebinding, so the combo keeps whatever data source it had. The Finally block still
            ' disposes the connection on this path.
            MsgBox(ex.ToString)
            Exit Sub
        Finally
            If sqlcon IsNot Nothing Then sqlcon.Dispose()
        End Try

        C_firma.DataSource = ds
        ' With an empty DataMember, the combo binds to the DataSet's first table, which is the
        ' TABELA table filled above.
        C_firma.DataMember = ""
        C_firma.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        C_firma.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' Firma_ID becomes the combo's Value, which the form load converts with CInt. EMRI is the
        ' text the user sees.
        C_firma.ValueMember = "Firma_ID"
        C_firma.DisplayMember = "EMRI"
        C_firma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        ' Column 0 is Firma_ID, which is hidden, so the dropdown shows only the name column.
        C_firma.DisplayLayout.Bands(0).Columns(0).Hidden = True
        C_firma.DisplayLayout.Bands(0).Columns(1).Width = 450
        C_firma.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        C_firma.MaxDropDownItems = 20
        ' The filter object is given the combo and the EMRI display column.
        Dim myfilter1 As New IComboFilter(C_firma, "EMRI")
    End Sub

    ''' <summary>
    ''' Closing the form ends the screen; no changes are saved here.
    ''' </summary>
    Private Sub btn_izlez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
End Class
