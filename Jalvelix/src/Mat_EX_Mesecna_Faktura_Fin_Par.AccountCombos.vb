' Loads lists of accounts from the konplan_anal table into the form's Infragistics drop-down
' grids, and lets the user clear or reload them. Each mbush_ method runs its own SELECT, filtered
' by account-code prefix, and fills a DataSet on a short-lived MySQL connection. It then binds
' that DataSet to one combo, with the bare code as the value and the "code - name" text as the
' display. The Load handler fills the combos once, filling the sub-analytic one only when settings
' enable it. The button handlers open Mat_VlezniFak_NewKonto modally and then reload one combo,
' and the EditorButtonClick handlers empty a combo's selection. The fill methods repeat one
' binding pattern, so a layout change has to be made in each of them.
Imports MySql.Data.MySqlClient

Partial Public Class Mat_EX_Mesecna_Faktura_Fin_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills cmb_7_18 with the accounts whose code starts with 74. UltraButton2_Click runs it again
    ''' after the new-account dialog closes, so accounts added there appear in the list.
    ''' </summary>
    Public Sub mbush_cmb_7_18()  'popolnivka na gridot 
        Dim sqlstring As String

        ' The SELECT column order matters, because the binding below hides columns 0 and 1 by
        ' index and leaves only the CONCAT column EMRI visible. For an account 7400 named Sales,
        ' EMRI reads "7400 - Sales". There is no ORDER BY, so rows come in whatever order the
        ' server returns.
        sqlstring = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '74%';"

        ' Declared outside the Try so that the binding code after End Try can reach it. It holds
        ' rows only if Fill succeeded.
        Dim ds As New System.Data.DataSet
        Try
            ' The Using block disposes the connection even when Fill throws, and the filled
            ' DataSet stays usable after the connection is gone.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand

            Dim da As MySqlDataAdapter


            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, conn)
            ' The results go into a table named TABELA, the only table in ds, so Bands(0) below
            ' refers to it.
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            ' On any failure the user sees the full exception text, and the method returns before
            ' binding, so the combo keeps its previous data source.
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        cmb_7_18.DataSource = ds
        cmb_7_18.DataMember = ""
        cmb_7_18.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_18.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' ValueMember makes Value the bare account code, such as 7400, while the user sees and
        ' types against the combined EMRI text.
        cmb_7_18.ValueMember = "Anal_konto"
        cmb_7_18.DisplayMember = "EMRI"
        cmb_7_18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        ' Indexes 0 and 1 are Anal_konto and Anal_Emri in SELECT order. Reordering the SELECT
        ' columns would hide the wrong ones and could leave EMRI hidden.
        Me.cmb_7_18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_7_18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_7_18.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_7_18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_7_18.MaxDropDownItems = 20

        ' The IComboFilter is built on the EMRI column, the same column used as DisplayMember.
        Dim Aist_PromeniDDL_AUT As New IComboFilter(Me.cmb_7_18, "EMRI")
    End Sub

    ''' <summary>
    ''' Fills cmb_Usluga18. btn_usl18_Click calls it to reload cmb_Usluga18.
    ''' </summary>
    Public Sub mbush_cmb_Usluga18()  'popolnivka na gridot 
        Dim sqlstring As String

        ' The "7%" pattern also matches every 74 account that cmb_7_18 lists, plus all other
        ' accounts that begin with 7.
        sqlstring = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"
        Dim ds As New System.Data.DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand

            Dim da As MySqlDataAdapter


            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        cmb_Usluga18.DataSource = ds
        cmb_Usluga18.DataMember = ""
        cmb_Usluga18.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga18.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_Usluga18.ValueMember = "Anal_konto"
        cmb_Usluga18.DisplayMember = "EMRI"
        cmb_Usluga18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        Me.cmb_Usluga18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Usluga18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Usluga18.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Usluga18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga18.MaxDropDownItems = 20

        Dim Aist_PromeniDDL_AUT As New IComboFilter(Me.cmb_Usluga18, "EMRI")
    End Sub

    ''' <summary>
    ''' Fills cmb_Usluga0 with the same list of accounts starting with 7 as cmb_Usluga18, and
    ''' UltraButton4_Click reloads it. The Load handler may disable this combo when Firma_EdbMK is
    ''' 1, but the combo is filled either way.
    ''' </summary>
    Public Sub mbush_cmb_Usluga0()  'popolnivka na gridot 
        Dim sqlstring As String

        sqlstring = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"
        Dim ds As New System.Data.DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand

            Dim da As MySqlDataAdapter


            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        cmb_Usluga0.DataSource = ds
        cmb_Usluga0.DataMember = ""
        cmb_Usluga0.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga0.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_Usluga0.ValueMember = "Anal_konto"
        cmb_Usluga0.DisplayMember = "EMRI"
        cmb_Usluga0.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        Me.cmb_Usluga0.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Usluga0.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Usluga0.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Usluga0.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga0.MaxDropDownItems = 20

        Dim Aist_PromeniDDL_AUT As New IComboFilter(Me.cmb_Usluga0, "EMRI")
    End Sub

    ''' <summary>
    ''' Fills cmb_Usluga5. The button handlers call it to reload cmb_Usluga5.
    ''' </summary>
    Public Sub mbush_cmb_Usluga5()  'popolnivka na gridot 
        Dim sqlstring As String

        ' This is the same "7%" query as in mbush_cmb_Usluga0 and mbush_cmb_Usluga18, yet each
        ' combo gets its own DataSet, so reloading one combo leaves the others unchanged.
        sqlstring = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim ds As New System.Data.DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand

            Dim da As MySqlDataAdapter


            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        cmb_Usluga5.DataSource = ds
        cmb_Usluga5.DataMember = ""
        cmb_Usluga5.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga5.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_Usluga5.ValueMember = "Anal_konto"
        cmb_Usluga5.DisplayMember = "EMRI"
        cmb_Usluga5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        Me.cmb_Usluga5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Usluga5.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Usluga5.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Usluga5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga5.MaxDropDownItems = 20

        Dim Aist_PromeniDDL_AUT As New IComboFilter(Me.cmb_Usluga5, "EMRI")
    End Sub

    ''' <summary>
    ''' Fills cmb_ProdMesto from several account groups, and UltraButton5_Click reloads it.
    ''' </summary>
    Public Sub mbush_cmb_ProdMesto()  'popolnivka na gridot 
        Dim sqlstring As String

        ' The WHERE clause joins the prefixes 310, 660, 663, 633 and any code starting with 0 with
        ' OR. Rows sort descending by Anal_konto, so 663 accounts come before 660, then 633, then
        ' 310. Each fragment ends or begins with a space so that the concatenated keywords stay
        ' apart.
        sqlstring = " SELECT " +
                    "	konplan_anal.Anal_konto, " +
                    "	konplan_anal.Anal_Emri, " +
                    "	CONCAT( " +
                    "		konplan_anal.Anal_konto, " +
                    "		' - ', " +
                    "		konplan_anal.Anal_Emri " +
                    "	) AS EMRI " +
                    " FROM " +
                    "	konplan_anal " +
                    "WHERE " +
                    "	konplan_anal.Anal_konto LIKE '310%'  " +
                    " OR konplan_anal.Anal_konto LIKE '660%' " +
                    "OR konplan_anal.Anal_konto LIKE '663%' " +
                    " OR konplan_anal.Anal_konto LIKE '633%' " +
                    "OR konplan_anal.Anal_konto LIKE '0%' " +
                    " ORDER BY konplan_anal.Anal_konto DESC "


        Dim ds As New System.Data.DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand

            Dim da As MySqlDataAdapter


            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        cmb_ProdMesto.DataSource = ds
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_ProdMesto.ValueMember = "Anal_konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        Me.cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_ProdMesto.MaxDropDownItems = 20

        Dim Aist_PromeniDDL_AUT As New IComboFilter(Me.cmb_ProdMesto, "EMRI")
    End Sub

    ''' <summary>
    ''' Runs only from the Load handler, and only when Prg_Fin_Subanalitika is 1. No button on this
    ''' form reloads it.
    ''' </summary>
    Public Sub mbush_cmb_AnalSubanal()  'popolnivka na gridot 
        Dim sqlstring As String

        sqlstring = " SELECT " +
                    "	konplan_anal.Anal_konto, " +
                    "	konplan_anal.Anal_Emri, " +
                    "	CONCAT( " +
                    "		konplan_anal.Anal_konto, " +
                    "		' - ', " +
                    "		konplan_anal.Anal_Emri " +
                    "	) AS EMRI " +
                    " FROM " +
                    "	konplan_anal " +
                    "WHERE " +
                    "	konplan_anal.Anal_konto LIKE '120%'  " +
                    " ORDER BY konplan_anal.Anal_konto DESC "

        ' The connection, error handling and binding steps match the other fill methods, with
        ' cmb_subAnal as the target.
        Dim ds As New System.Data.DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim command As New MySqlCommand

            Dim da As MySqlDataAdapter


            ds.Clear()
            da = New MySqlDataAdapter(sqlstring, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        ' Binds to cmb_subAnal, the combo whose ReadOnly and TabStop settings the Load handler
        ' also controls.
        cmb_subAnal.DataSource = ds
        cmb_subAnal.DataMember = ""
        cmb_subAnal.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_subAnal.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_subAnal.ValueMember = "Anal_konto"
        cmb_subAnal.DisplayMember = "EMRI"
        cmb_subAnal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        Me.cmb_subAnal.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_subAnal.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_subAnal.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_subAnal.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_subAnal.MaxDropDownItems = 20

        Dim Aist_PromeniDDL_AUT As New IComboFilter(Me.cmb_subAnal, "EMRI")
    End Sub

    ''' <summary>
    ''' Each fill call opens its own connection, so loading the form runs one query per combo. When
    ''' the database fails, the user gets one message box per combo, and the form still opens with
    ''' those combos unbound.
    ''' </summary>
    Private Sub Mat_EX_Mesecna_Faktura_Fin_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mbush_cmb_7_0()
        mbush_cmb_7_18()
        mbush_cmb_7_5()
        mbush_cmb_Usluga0()
        mbush_cmb_Usluga5()
        mbush_cmb_Usluga18()
        mbush_cmb_ProdMesto()
        ' When sub-analytics is off, cmb_subAnal is never filled; it becomes read-only and is
        ' skipped by the Tab key, so the user cannot pick from it.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            mbush_cmb_AnalSubanal()
            cmb_subAnal.ReadOnly = False
            cmb_subAnal.TabStop = True
        Else
            cmb_subAnal.ReadOnly = True
            cmb_subAnal.TabStop = False
        End If


        ' The Par_ values are copied once, at load time. Changes made to them after the form has
        ' loaded do not reach these controls.
        c_Data.Value = Par_Datum
        c_DataDo.Value = Par_DatumDO
        t_rokdena.Value = Par_rokdena

        c_Mesec.Value = Par_Mesec
        c_Godina.Value = Par_Godina

        ' Only cmb_7_0 and cmb_Usluga0 are disabled. They were already filled above, so their
        ' lists exist, but the user cannot change their selection.
        If My.Settings.Firma_EdbMK = 1 Then
            cmb_7_0.Enabled = False
            cmb_Usluga0.Enabled = False
        End If

    End Sub
    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles both btn_usl5 and UltraButton6. mbush_cmb_Usluga5 reloads cmb_Usluga5, so both
    ''' buttons refresh that combo after the account dialog closes.
    ''' </summary>
    Private Sub btn_usl5_Click(sender As Object, e As EventArgs) Handles btn_usl5.Click, UltraButton6.Click
        Dim f As New Mat_VlezniFak_NewKonto
        ' ShowDialog blocks until the dialog closes, so the reload that follows sees any account
        ' saved there. The reload runs whatever the dialog result is.
        f.ShowDialog()
        mbush_cmb_Usluga5()
    End Sub

    ''' <summary>
    ''' Reloads cmb_Usluga18 through mbush_cmb_Usluga18.
    ''' </summary>
    Private Sub btn_usl18_Click(sender As Object, e As EventArgs) Handles btn_usl18.Click
        Dim f As New Mat_VlezniFak_NewKonto
        f.ShowDialog()
        mbush_cmb_Usluga18()
    End Sub

    ''' <summary>
    ''' Follows the same dialog-then-reload pattern, here refreshing cmb_Usluga0.
    ''' </summary>
    Private Sub UltraButton4_Click(sender As Object, e As EventArgs) Handles UltraButton4.Click
        Dim f As New Mat_VlezniFak_NewKonto
        f.ShowDialog()
        mbush_cmb_Usluga0()
    End Sub

    ''' <summary>
    ''' Refreshes cmb_ProdMesto once the dialog closes, so its prefix-filtered list picks up new
    ''' accounts in the 310, 660, 663, 633 or 0 groups.
    ''' </summary>
    Private Sub UltraButton5_Click(sender As Object, e As EventArgs) Handles UltraButton5.Click
        Dim f As New Mat_VlezniFak_NewKonto
        f.ShowDialog()
        mbush_cmb_ProdMesto()
    End Sub

    ''' <summary>
    ''' UltraButton2 is paired with cmb_7_18, the list of 74 accounts.
    ''' </summary>
    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        Dim f As New Mat_VlezniFak_NewKonto
        f.ShowDialog()
        mbush_cmb_7_18()
    End Sub

    ''' <summary>
    ''' Reloads cmb_7_5 through mbush_cmb_7_5 after the dialog closes.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        Dim f As New Mat_VlezniFak_NewKonto
        f.ShowDialog()
        mbush_cmb_7_5()
    End Sub
    ''' <summary>
    ''' Reloads cmb_7_0 through mbush_cmb_7_0. The reload runs even when Load has disabled that
    ''' combo, and it leaves the combo disabled.
    ''' </summary>
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        Dim f As New Mat_VlezniFak_NewKonto
        f.ShowDialog()
        mbush_cmb_7_0()
    End Sub

    ''' <summary>
    ''' Clears cmb_Usluga5, the only control it handles.
    ''' </summary>
    Private Sub cmb_Usluga5_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Usluga5.EditorButtonClick
        cmb_Usluga5.Value = ""
    End Sub

    ''' <summary>
    ''' Shared by cmb_Usluga18 and cmb_subAnal, with sender deciding which one to clear. Any sender
    ''' other than cmb_subAnal clears cmb_Usluga18.
    ''' </summary>
    Private Sub cmb_Usluga18_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Usluga18.EditorButtonClick, cmb_subAnal.EditorButtonClick
        ' The Is test compares object identity, so it holds only for the cmb_subAnal control
        ' itself.
        If sender Is cmb_subAnal Then
            cmb_subAnal.Value = ""
        Else
            cmb_Usluga18.Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Setting Value to an empty string removes the selected account code, leaving the bound list
    ''' in place.
    ''' </summary>
    Private Sub cmb_Usluga0_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Usluga0.EditorButtonClick
        cmb_Usluga0.Value = ""
    End Sub

    ''' <summary>
    ''' Clears only the selection. The list of 74 accounts stays bound.
    ''' </summary>
    Private Sub cmb_7_18_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_7_18.EditorButtonClick
        cmb_7_18.Value = ""
    End Sub

    ''' <summary>
    ''' Empties cmb_7_5's Value without reloading its list.
    ''' </summary>
    Private Sub cmb_7_5_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_7_5.EditorButtonClick
        cmb_7_5.Value = ""
    End Sub

    ''' <summary>
    ''' This clears cmb_7_0 even when Load has set Enabled to False. Whether the button can be
    ''' clicked in that state depends on the control.
    ''' </summary>
    Private Sub cmb_7_0_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_7_0.EditorButtonClick
        cmb_7_0.Value = ""
    End Sub

    ''' <summary>
    ''' Empties the selection in cmb_ProdMesto, leaving its sorted multi-prefix list bound.
    ''' </summary>
    Private Sub cmb_ProdMesto_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_ProdMesto.EditorButtonClick
        cmb_ProdMesto.Value = ""
    End Sub

End Class
