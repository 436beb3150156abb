' Windows form that loads chart-of-accounts rows from MySQL into searchable drop-downs and turns
' the Enter key into Tab so the user can move through its fields with Enter. Each loader method
' opens its own connection from My.Settings.DBConnStr and fills a fresh DataSet. It then binds
' that DataSet to one UltraCombo, showing only the combined "code - name" column while the account
' code stays as the value. The two loaders share no state, so they can be called in any order.
' Each can be called again to reload its combo.
Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Kat_OsnSred_Par
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_id As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_brdok As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Tabi As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_dataupot As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents t_datanab As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Location As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_nabvred As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_amort As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_int_Br As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents T_Int_Idt As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_opis As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Dobavuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_amort_grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_konto_pop_sub As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_pop As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents text_kontoSub As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto_sub As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_konto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents t_amort_vrednost As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraPictureBox1 As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents t_emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents chk_active As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Godina As Infragistics.Win.UltraWinEditors.UltraComboEditor

#Region "Public Vars"
    Public Property Par_ID As Integer
    Public Property Par_Lloj_Forme As String

#End Region

#Region "Init Sub"


#End Region

#Region "TAB FUNCTIONS"

    ''' <summary>
    ''' Returning True marks the key as handled, so the focused editor never sees Enter. Returning
    ''' False leaves the key to normal processing.
    ''' </summary>
    Protected Overloads Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' When either button has focus, Enter must pass through untouched so it activates that
        ' button instead of being turned into a Tab.
        If (Me.BTN_PRODOLZI.Focused Or Me.btn_Otkazi.Focused) Then

            Return False
        End If

        If (keyData = Keys.Enter) Then

            ' Tab is queued for the active window, so focus moves to the next control in tab order
            ' as if Tab had been pressed.
            SendKeys.Send("{Tab}")

            Return True
        End If
        Return False
    End Function

#End Region

#Region "Formating"

#End Region

#Region "Sub"


#End Region

#Region "MbushButoanaNgarko"
    ''' <summary>
    ''' Closes the form without touching the database.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub

#End Region

#Region "Mbushe Comboboxet"

#End Region

#Region "Kontroll Forme"

    ''' <summary>
    ''' Loads the combo with every account whose code starts with 010 through 015. For example, 0125
    ''' matches the LIKE '012%' test, while 0160 and 019x match none of the six prefixes and are
    ''' left out.
    ''' </summary>
    Public Sub mbush_cmb_Konto()

        Dim ds As DataSet
        Dim sSql As String
        sSql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE   konplan_anal.Anal_konto LIKE '010%' OR " & _
        " konplan_anal.Anal_konto LIKE '011%' OR " & _
        " konplan_anal.Anal_konto LIKE '012%' OR " & _
        " konplan_anal.Anal_konto LIKE '013%' or " & _
        " konplan_anal.Anal_konto LIKE '014%' OR " & _
        " konplan_anal.Anal_konto LIKE '015%' "


        ' A new DataSet on each call means a reload replaces the combo's previous list rather than
        ' adding to it.
        ds = New DataSet
        Try
            Dim da As MySqlDataAdapter
            ' Using disposes the connection even when Open or Fill throws, before the Catch shows
            ' the error.
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            Dim cm As New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(sSql, cn)
            ' If anything here throws, the error text is shown and the method returns without
            ' binding the combo.
            da.Fill(ds, "TABELA")
            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        ' The DataSet has only the one table TABELA, so with an empty DataMember the combo binds
        ' to that table.
        Me.cmb_konto.DataSource = ds
        Me.cmb_konto.DataMember = ""
        Me.cmb_konto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_konto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' Value returns the bare account code, while the text shows the EMRI string such as "0125
        ' - name".
        Me.cmb_konto.ValueMember = "Anal_konto"
        Me.cmb_konto.DisplayMember = "EMRI"
        Me.cmb_konto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Column indexes follow the SELECT order: 0 is Anal_konto, 1 is Anal_Emri and 2 is EMRI.
        ' Reordering the SELECT would hide or resize the wrong columns.
        Me.cmb_konto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_konto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_konto.DisplayLayout.Bands(0).Columns(2).Width = 450
        ' A blank caption keeps the single visible column without a header title.
        Me.cmb_konto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        Me.cmb_konto.MaxDropDownItems = 20

        Dim combofilter As IComboFilter
        ' The filter is tied to EMRI, the same column used as display text, so typed text is
        ' matched against both code and name.
        combofilter = New IComboFilter(Me.cmb_konto, "EMRI")
    End Sub

    ''' <summary>
    ''' Same load-and-bind steps as mbush_cmb_Konto, but for cmb_konto_pop and only accounts whose
    ''' code starts with 019. For example, 0190 is included and 0101 is not.
    ''' </summary>
    Public Sub mbush_cmb_Kontokorekcija()

        Dim ds As DataSet
        Dim sSql As String
        sSql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE   konplan_anal.Anal_konto LIKE '019%' ; "


        ds = New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            Dim cm As New MySqlCommand
            ds.Clear()
            da = New MySqlDataAdapter(sSql, cn)
            ' Any failure from Open or Fill drops to the Catch, shows the full exception text and
            ' leaves cmb_konto_pop with its earlier binding.
            da.Fill(ds, "TABELA")
            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        ' The binding and layout here match cmb_konto step for step. A change to the query's
        ' column list must be made in both methods, or the hidden-column indexes stop lining up.
        Me.cmb_konto_pop.DataSource = ds
        Me.cmb_konto_pop.DataMember = ""
        Me.cmb_konto_pop.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_konto_pop.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_konto_pop.ValueMember = "Anal_konto"
        Me.cmb_konto_pop.DisplayMember = "EMRI"
        Me.cmb_konto_pop.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_konto_pop.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_konto_pop.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_konto_pop.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_konto_pop.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "
        ' Past 20 rows, the open list scrolls instead of growing taller.
        Me.cmb_konto_pop.MaxDropDownItems = 20

        Dim combofilter As IComboFilter
        ' The filter is created on the EMRI column of cmb_konto_pop, just as in the other loader.
        combofilter = New IComboFilter(Me.cmb_konto_pop, "EMRI")

    End Sub

#End Region
End Class
