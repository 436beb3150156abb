' Loads account lists from MySQL into Infragistics combo boxes on this form, and checks that each
' entered amount has an account chosen for it. Each mbush_ method runs its own SELECT, fills a new
' DataSet through its own connection, then binds the combo. Every combo gets the same settings:
' the value is Anal_konto, the display is the "konto - name" column EMRI, the first two columns
' are hidden, and the third is widened and captioned. On Load the font size comes from settings,
' load_Fillimi runs, and then the chosen cmb_ProdMesto value is saved in pr1. kontrollo_Stavki
' tests amount/account pairs in a fixed order and stops at the first amount above zero with no
' account.
Option Compare Text
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set in the Load handler to the value of cmb_ProdMesto after load_Fillimi has run.
    ''' </summary>
    Dim pr1 As String

    ''' <summary>
    ''' Binds cmb_7_18 to accounts whose code starts with 74, so '740' and '7401' match but '704'
    ''' does not, and attaches a text filter on the display column.
    ''' </summary>
    Public Sub mbush_cmb_7_18()

        Dim SQL As String
        ' For Anal_konto 740 and Anal_Emri "X", CONCAT gives "740 - X". MySQL's CONCAT returns
        ' NULL if either part is NULL, so that row's display text is empty.
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " &
              "FROM konplan_anal WHERE  konplan_anal.Anal_konto like '74%';"

        Dim DS As New DataSet
        ' On any failure the full exception text is shown and the method returns before binding,
        ' so the combo keeps whatever data source it had before.
        Try
            ' The Using block disposes the connection even when Open or Fill throws.
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            ' The DataSet holds only the table TABELA, and that table becomes band 0 in the layout
            ' code below.
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_7_18.DataSource = DS
        cmb_7_18.DataMember = ""
        cmb_7_18.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_7_18.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' Because ValueMember is the account code, the combo's Value is that code, or Nothing when
        ' no row is chosen. kontrollo_Stavki relies on this.
        cmb_7_18.ValueMember = "Anal_konto"
        cmb_7_18.DisplayMember = "EMRI"
        cmb_7_18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' The column indexes follow the SELECT order: 0 is Anal_konto, 1 is Anal_Emri, 2 is EMRI.
        ' Reordering the SELECT would hide or resize the wrong columns.
        cmb_7_18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_18.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        ' The drop-down shows up to 20 rows before it scrolls.
        cmb_7_18.MaxDropDownItems = 20


        ' The filter is tied to EMRI, the same column set as DisplayMember. Among these methods,
        ' only cmb_7_18, cmb_ProdMesto and cmb_Analitika get one.
        Dim combo_filter As New IComboFilter(cmb_7_18, "EMRI")
    End Sub
    ''' <summary>
    ''' Binds cmb_Usluga5 to every account starting with 7. There is no ORDER BY, so rows come in
    ''' whatever order MySQL returns, and no filter is attached.
    ''' </summary>
    Public Sub mbush_cmb_Usluga5()

        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " &
              "FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Usluga5.DataSource = DS
        cmb_Usluga5.DataMember = ""
        cmb_Usluga5.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_Usluga5.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_Usluga5.ValueMember = "Anal_konto"
        cmb_Usluga5.DisplayMember = "EMRI"
        cmb_Usluga5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_Usluga5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_Usluga5.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Same query and layout as mbush_cmb_Usluga5, applied to cmb_Usluga18. This combo's value is
    ''' checked in kontrollo_Stavki against txt_uslugaIznos18.
    ''' </summary>
    Public Sub mbush_cmb_Usluga18()

        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " &
              "FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Usluga18.DataSource = DS
        cmb_Usluga18.DataMember = ""
        cmb_Usluga18.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_Usluga18.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_Usluga18.ValueMember = "Anal_konto"
        cmb_Usluga18.DisplayMember = "EMRI"
        cmb_Usluga18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_Usluga18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_Usluga18.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Same query and layout as mbush_cmb_Usluga5, applied to cmb_Usluga0.
    ''' </summary>
    Public Sub mbush_cmb_Usluga0()

        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " &
              "FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Usluga0.DataSource = DS
        cmb_Usluga0.DataMember = ""
        cmb_Usluga0.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_Usluga0.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_Usluga0.ValueMember = "Anal_konto"
        cmb_Usluga0.DisplayMember = "EMRI"
        cmb_Usluga0.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_Usluga0.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_Usluga0.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Same query and layout as mbush_cmb_Usluga5, applied to cmb_Usluga10.
    ''' </summary>
    Public Sub mbush_cmb_Usluga10()

        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " &
              "FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Usluga10.DataSource = DS
        cmb_Usluga10.DataMember = ""
        cmb_Usluga10.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_Usluga10.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_Usluga10.ValueMember = "Anal_konto"
        cmb_Usluga10.DisplayMember = "EMRI"
        cmb_Usluga10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_Usluga10.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_Usluga10.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' Lists rows of njesia_pune instead of accounts.
    ''' </summary>
    Public Sub mbush_cmb_ProdMesto()

        Dim SQL As String
        ' The columns are aliased to Anal_konto and Anal_Emri so that the shared ValueMember,
        ' DisplayMember and column-index settings below work unchanged on this table.
        SQL = "SELECT " &
              " njesia_pune.NjesiaPune_Konto as Anal_konto, " &
              " njesia_pune.NjesiaPune_Emri as Anal_Emri, " &
              "	CONCAT(" &
              " njesia_pune.NjesiaPune_Konto," &
              " ' - '  ," &
              "   njesia_pune.NjesiaPune_Emri	) AS EMRI " &
              " FROM njesia_pune"

        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_ProdMesto.DataSource = DS
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_ProdMesto.ValueMember = "Anal_konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_ProdMesto.MaxDropDownItems = 20


        ' Lets the user narrow the list by typing against the "konto - name" text.
        Dim combo_filter As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub
    ''' <summary>
    ''' Binds cmb_Analitika to accounts starting with 120, with the highest code first. For example,
    ''' 1201 is listed before 1200.
    ''' </summary>
    Public Sub mbush_cmb_Analitika()
        Dim SQL As String
        ' The DESC sort makes the top code the first row shown in the drop-down.
        SQL = " SELECT " &
               "konplan_anal.Anal_konto, " &
               "konplan_anal.Anal_Emri, " &
               "CONCAT( " &
               "konplan_anal.Anal_konto, " &
               "' - ', " &
               "konplan_anal.Anal_Emri " &
               ") AS EMRI " &
               "FROM " &
                "konplan_anal " &
                "WHERE konplan_anal.Anal_konto LIKE '120%' " &
                "ORDER BY " & "konplan_anal.Anal_konto DESC "


        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Analitika.DataSource = DS
        cmb_Analitika.DataMember = ""
        cmb_Analitika.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_Analitika.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_Analitika.ValueMember = "Anal_konto"
        cmb_Analitika.DisplayMember = "EMRI"
        cmb_Analitika.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_Analitika.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Analitika.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Analitika.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Analitika.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_Analitika.MaxDropDownItems = 20

        ' The filter works on EMRI, so typing part of either the code or the name can match.
        Dim ComboFilter As New IComboFilter(cmb_Analitika, "EMRI")
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler. It
    ''' suppresses Alt+F4 and sets SuppressKeyPress to False for every other key.
    ''' </summary>
    Private Sub Mat_Izlezni_Fakturi_Par_PosleStavki_KeyDown(sender As Object, e As KeyEventArgs)
        e.SuppressKeyPress = e.Alt AndAlso e.KeyCode = Keys.F4
    End Sub

    ''' <summary>
    ''' The order matters: the font is scaled from the Prg_MadhsiaFont setting, converted to Single,
    ''' before the form is filled. pr1 is read only after load_Fillimi, so it holds whatever that
    ''' call left selected in cmb_ProdMesto.
    ''' </summary>
    Private Sub Mat_Izlezni_Fakturi_Par_PosleStavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        load_Fillimi()
        pr1 = cmb_ProdMesto.Value
    End Sub

    ''' <summary>
    ''' Checks four pairs in this order: 5, 10, 18 and service 18. A passing pair has its combo
    ''' reset to white. The first failing pair turns its combo light salmon, focuses it, shows 1, 2,
    ''' 3 or 5, and returns False, leaving later pairs unchecked and their colors as they were. For
    ''' example, with amount 5 at 0 and amount 10 at 100 but no account chosen, cmb_7_5 turns white,
    ''' cmb_7_10 turns salmon, 2 is shown, and the result is False.
    ''' </summary>
    Public Function kontrollo_Stavki() As Boolean

        ' And evaluates both sides even when the amount is not above zero. An amount of exactly 0
        ' never requires an account.
        If (txt_ProdVredBezDDV5.Value > 0 And cmb_7_5.Value = Nothing) Then
            cmb_7_5.Appearance.BackColor = Color.LightSalmon
            cmb_7_5.Select()
            cmb_7_5.Focus()
            MsgBox(1)
            Return False
        Else
            cmb_7_5.Appearance.BackColor = Color.White
        End If

        If (txt_ProdVredBezDDV10.Value > 0 And cmb_7_10.Value = Nothing) Then
            cmb_7_10.Appearance.BackColor = Color.LightSalmon
            cmb_7_10.Select()
            cmb_7_10.Focus()
            MsgBox(2)
            Return False
        Else
            cmb_7_10.Appearance.BackColor = Color.White
        End If

        If (txt_ProdVredBezDDV18.Value > 0 And cmb_7_18.Value = Nothing) Then
            cmb_7_18.Appearance.BackColor = Color.LightSalmon
            cmb_7_18.Select()
            cmb_7_18.Focus()
            MsgBox(3)
            Return False
        Else
            cmb_7_18.Appearance.BackColor = Color.White
        End If

        If (txt_uslugaIznos18.Value > 0 And cmb_Usluga18.Value = Nothing) Then
            cmb_Usluga18.Appearance.BackColor = Color.LightSalmon
            cmb_Usluga18.Select()
            cmb_Usluga18.Focus()
            MsgBox(5)
            Return False
        Else
            cmb_Usluga18.Appearance.BackColor = Color.White
        End If

        ' Reached only when every checked amount is either not above zero or has an account
        ' chosen.
        Return True
    End Function

    ''' <summary>
    ''' Binds cmb_7_5, not a Usluga combo, to all accounts starting with 7. That combo is the first
    ''' one kontrollo_Stavki tests, against txt_ProdVredBezDDV5.
    ''' </summary>
    Public Sub mbush_cmb_Usluga5_VetUsl()

        Dim SQL As String
        SQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " &
              "FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim DS As New DataSet
        Try
            Using CnnB As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            CnnB.Open()
            Dim Comm As New MySql.Data.MySqlClient.MySqlCommand
            DS.Clear()

            Dim DA As New MySql.Data.MySqlClient.MySqlDataAdapter(SQL, CnnB)
            DA.Fill(DS, "TABELA")
            CnnB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        ' Uses the same binding and column layout as the other loaders, but attaches no filter.
        cmb_7_5.DataSource = DS
        cmb_7_5.DataMember = ""
        cmb_7_5.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        cmb_7_5.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_7_5.ValueMember = "Anal_konto"
        cmb_7_5.DisplayMember = "EMRI"
        cmb_7_5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        cmb_7_5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_5.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_5.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_7_5.MaxDropDownItems = 20

    End Sub
End Class
