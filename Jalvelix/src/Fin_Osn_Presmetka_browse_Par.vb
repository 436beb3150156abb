' Backs a form that edits calculation parameters in Infragistics editors and fills two account
' drop-downs from the `konplan_anal` table through MySQL. `ProcessCmdKey` turns Enter into Tab so
' the user steps through the fields, except on the two buttons. The two fill methods run the same
' query-then-bind sequence. Each opens its own connection and fills a new DataSet, then binds it
' to one combo with the same column layout. A failed query shows the exception text and leaves
' that combo unbound.
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Osn_Presmetka_browse_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter on these two buttons is the only Enter that `ProcessCmdKey` leaves alone, so the
    ''' button receives the key instead of it becoming a Tab.
    ''' </summary>
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_amortID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Tabi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_nabvred As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_amortPOOSTO As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_pop_sub As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_pop As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents text_kontoSub As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_sub As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_amort_vrednost As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_revalor_vlera As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Tekovna As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Mesecna_Amort As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_Meseci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_Revalor_sub As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_Revalor As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_Vkalk_Amortizacija As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_amort_grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_presmID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_reval_brdok As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel

    Public Property Par_AmortID As Integer
    Public Property Par_PresID As Integer
    Public Property Par_Emri As String


    ''' <summary>
    ''' This runs before the focused control sees the key. On any other control, Enter is replaced
    ''' by a queued Tab and the method returns True, so focus moves on in tab order. Every other
    ''' key, and Enter on either button, reaches `End Function` and returns the Boolean default,
    ''' False.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' The empty Then branch is the button exclusion: with a button focused, nothing is done
        ' here.
        If BTN_PRODOLZI.Focused Or btn_Otkazi.Focused Then
        Else
            If keyData = Keys.Enter Then
                ' `SendKeys.Send` only queues the Tab, so it is processed after this method
                ' returns True and the original Enter has been swallowed.
                SendKeys.Send("{Tab}")
                Return True
            End If
        End If


    End Function
    ''' <summary>
    ''' Only closes the form; nothing typed into the editors is read or stored here.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Fills `cmb_konto` with accounts whose number starts with 010 through 015.
    ''' </summary>
    Sub mbush_cmb_Konto()
        Dim strSql As String
        ' Each LIKE is a prefix match, so "0101" and "015" match while any 016–019 account does
        ' not; a single '01%' would take those in too. EMRI joins number and name, e.g. "0120" and
        ' "Name" give "0120 - Name".
        strSql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE " & _
                 "  konplan_anal.Anal_konto LIKE '010%' OR " & _
                 " konplan_anal.Anal_konto LIKE '011%' OR " & _
                 " konplan_anal.Anal_konto LIKE '012%' OR " & _
                 " konplan_anal.Anal_konto LIKE '013%' or " & _
                 " konplan_anal.Anal_konto LIKE '014%' OR " & _
                 " konplan_anal.Anal_konto LIKE '015%' "
        ' The DataSet is declared before the Try so it is still in scope for the binding below.
        Dim ds As New DataSet

        ' If the query fails, the error is shown and the combo is left unbound.
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.dbconnstr)
            conn.Open()
            Dim cmd As New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(strSql, conn)
            ' The DataSet holds only this "TABELA" table, so binding with an empty DataMember
            ' shows these rows.
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_konto.DataSource = ds
        cmb_konto.DataMember = ""
        cmb_konto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_konto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' The combo's Value gives the bare account number, while the text shown is the combined
        ' EMRI string.
        cmb_konto.ValueMember = "Anal_konto"
        cmb_konto.DisplayMember = "EMRI"
        cmb_konto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns are hidden by position, which follows the SELECT order: 0 is `Anal_konto`, 1 is
        ' `Anal_Emri`, 2 is EMRI. Reordering the SELECT would hide or widen the wrong columns.
        cmb_konto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_konto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_konto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_konto.MaxDropDownItems = 20

        ' `IComboFilter` is handed the combo only after it is bound and laid out, together with
        ' the EMRI column name. The instance is not kept in any field.
        Dim _with1 = New IComboFilter(cmb_konto, "EMRI")


    End Sub


    ''' <summary>
    ''' Works like `mbush_cmb_Konto` but fills `cmb_konto_pop` with only the 019 accounts, which the
    ''' first list leaves out.
    ''' </summary>
    Sub mbush_cmb_Kontokorekcija()
        Dim strSql As String
        ' The trailing semicolon just ends the single statement; the prefix match works as in the
        ' first query.
        strSql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE " & _
                 "  konplan_anal.Anal_konto LIKE '019%' ; "

        Dim ds As New DataSet

        ' Same failure handling: the exception text is shown and the method exits before
        ' `cmb_konto_pop` is bound.
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.dbconnstr)
            conn.Open()
            Dim cmd As New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(strSql, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_konto_pop.DataSource = ds
        cmb_konto_pop.DataMember = ""
        cmb_konto_pop.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_konto_pop.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_konto_pop.ValueMember = "Anal_konto"
        cmb_konto_pop.DisplayMember = "EMRI"
        cmb_konto_pop.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' The same positional hiding as in `cmb_konto` applies, so this SELECT must keep the same
        ' column order.
        cmb_konto_pop.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_pop.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_konto_pop.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_konto_pop.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        cmb_konto_pop.MaxDropDownItems = 20

        ' Built after binding, as for `cmb_konto`, with the same EMRI display column.
        Dim _with1 = New IComboFilter(cmb_konto_pop, "EMRI")


    End Sub


End Class
