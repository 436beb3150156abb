' Fills nine drop-down combos on the invoice form with account choices read from MySQL. Each
' method runs its own query into a fresh DataSet, then binds and lays out one combo. The four
' cmb_7_* methods list konplan_anal accounts whose code starts with 74, and the four cmb_Usluga*
' methods widen this to any code starting with 7. mbush_cmb_ProdMesto lists njesia_pune rows
' renamed to the same column names. Because every query returns Anal_konto, Anal_Emri and EMRI in
' that order, one layout pattern serves all nine combos: hide columns 0 and 1, show EMRI, and use
' Anal_konto as the value. The methods share no state beyond the combos, can run in any order, and
' calling one again rebinds its combo to a newly loaded DataSet.
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads cmb_7_0 with accounts whose code starts with 74. LIKE '74%' is a prefix match, so
    ''' codes such as 74, 740 or 7410 are listed while 7 or 75 are not. EMRI joins code and name:
    ''' code 7410 with name "Abc" gives "7410 - Abc".
    ''' </summary>
    Sub mbush_cmb_7_0()
        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '74%';"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            ' The Using block closes the connection once Fill returns or throws, so the DataSet is
            ' already filled and disconnected when it is bound below.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            ' Fill creates table TABELA from the SELECT's columns. An empty result still yields
            ' the table with its three columns, so the layout code below can address them; the
            ' combo then just has no rows.
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            ' Query errors are shown to the user and not rethrown, and the binding below is
            ' skipped.
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' The column settings below come after DataSource because the band's columns exist only
        ' once the combo is bound to the table.
        cmb_7_0.DataSource = tbl
        cmb_7_0.DataMember = ""
        cmb_7_0.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_0.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' The selected value is the raw account code, while the text the user sees is the combined
        ' EMRI string.
        cmb_7_0.ValueMember = "Anal_konto"
        cmb_7_0.DisplayMember = "EMRI"
        cmb_7_0.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns are hidden by position, not by name, so the SELECT must keep Anal_konto first,
        ' Anal_Emri second and EMRI third. Reordering the query would hide the wrong fields.
        cmb_7_0.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_0.DisplayLayout.Bands(0).Columns(1).Hidden = True
        ' Only the EMRI column stays visible, widened to 450 and given the heading shown in the
        ' drop-down.
        cmb_7_0.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_0.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_7_0.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        ' At most 20 rows show when the list opens; longer lists scroll.
        cmb_7_0.MaxDropDownItems = 20

        ' Built from the combo and the EMRI column name, the same column used as DisplayMember,
        ' and only after the binding and layout above are complete.
        Dim flts As New IComboFilter(cmb_7_0, "EMRI")


    End Sub

    ''' <summary>
    ''' Same 74-prefix query and layout as mbush_cmb_7_0, applied to cmb_7_5.
    ''' </summary>
    Sub mbush_cmb_7_5()
        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '74%';"


        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On failure, cmb_7_5 keeps whatever data source it had before this call.
            Exit Sub
        End Try
        ' Binding happens only after a successful Fill, so a partly loaded DataSet is never shown.
        cmb_7_5.DataSource = tbl
        cmb_7_5.DataMember = ""
        cmb_7_5.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_5.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_7_5.ValueMember = "Anal_konto"
        cmb_7_5.DisplayMember = "EMRI"
        cmb_7_5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Positional hiding relies on the same column order as in mbush_cmb_7_0.
        cmb_7_5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_5.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_5.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_7_5.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_7_5.MaxDropDownItems = 20

        ' Created last, after the combo has its data and layout, as in the other cmb_7_* methods.
        Dim flts As New IComboFilter(cmb_7_5, "EMRI")

    End Sub

    ''' <summary>
    ''' Same 74-prefix query and layout, applied to cmb_7_18.
    ''' </summary>
    Sub mbush_cmb_7_18()

        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '74%';"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Leaving here skips both the binding and the IComboFilter construction below.
            Exit Sub
        End Try
        ' From here on, the code differs from mbush_cmb_7_0 only in setting MaxDropDownItems
        ' before TextHAlign. These two settings are independent, so the order has no effect.
        cmb_7_18.DataSource = tbl
        cmb_7_18.DataMember = ""
        cmb_7_18.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_18.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_7_18.ValueMember = "Anal_konto"
        cmb_7_18.DisplayMember = "EMRI"
        cmb_7_18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_7_18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_18.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_7_18.MaxDropDownItems = 20
        cmb_7_18.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left

        ' Built from cmb_7_18 and the EMRI display column.
        Dim flts As New IComboFilter(cmb_7_18, "EMRI")

    End Sub

    ''' <summary>
    ''' Same 74-prefix query and layout, applied to cmb_7_10.
    ''' </summary>
    Sub mbush_cmb_7_10()

        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '74%';"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On failure, cmb_7_10 keeps its earlier data source, if it had one.
            Exit Sub
        End Try
        cmb_7_10.DataSource = tbl
        cmb_7_10.DataMember = ""
        cmb_7_10.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_10.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_7_10.ValueMember = "Anal_konto"
        cmb_7_10.DisplayMember = "EMRI"
        cmb_7_10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns 0 and 1 are the code and the bare name, both already contained in EMRI.
        cmb_7_10.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_10.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_10.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_10.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_7_10.MaxDropDownItems = 20
        cmb_7_10.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left

        ' Built from cmb_7_10 and the EMRI display column.
        Dim flts As New IComboFilter(cmb_7_10, "EMRI")
    End Sub

    ''' <summary>
    ''' Uses '7%' instead of '74%', so every code starting with 7 appears, including the 74 accounts
    ''' offered by the cmb_7_* combos. Unlike those methods, it creates no IComboFilter for its
    ''' combo.
    ''' </summary>
    Sub mbush_cmb_Usluga5()
        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            ' Every code with the 7 prefix is returned in one fill; no row limit is applied to the
            ' query.
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_Usluga5.DataSource = tbl
        cmb_Usluga5.DataMember = ""
        cmb_Usluga5.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga5.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' The value is the account code, as in the 74-prefix combos, so code reading the selected
        ' value sees the same kind of value from either group.
        cmb_Usluga5.ValueMember = "Anal_konto"
        cmb_Usluga5.DisplayMember = "EMRI"
        cmb_Usluga5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(1).Hidden = True

        ' Alignment is set before the column width here. These settings are independent of each
        ' other.
        cmb_Usluga5.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga5.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Same 7-prefix query and layout as mbush_cmb_Usluga5, applied to cmb_Usluga0.
    ''' </summary>
    Sub mbush_cmb_Usluga0()

        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On failure, cmb_Usluga0 keeps its earlier data source.
            Exit Sub
        End Try
        cmb_Usluga0.DataSource = tbl
        cmb_Usluga0.DataMember = ""
        cmb_Usluga0.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga0.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Usluga0.ValueMember = "Anal_konto"
        cmb_Usluga0.DisplayMember = "EMRI"
        cmb_Usluga0.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Positional hiding again depends on the SELECT keeping Anal_konto and Anal_Emri as its
        ' first two columns.
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Usluga0.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga0.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga0.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Same 7-prefix query and layout as mbush_cmb_Usluga5, applied to cmb_Usluga10.
    ''' </summary>
    Sub mbush_cmb_Usluga10()

        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' A second call rebinds the combo to a new DataSet, replacing the rows loaded earlier.
        cmb_Usluga10.DataSource = tbl
        cmb_Usluga10.DataMember = ""
        cmb_Usluga10.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga10.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Usluga10.ValueMember = "Anal_konto"
        cmb_Usluga10.DisplayMember = "EMRI"
        cmb_Usluga10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(1).Hidden = True

        cmb_Usluga10.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga10.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga10.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Same 7-prefix query and layout as mbush_cmb_Usluga5, applied to cmb_Usluga18.
    ''' </summary>
    Sub mbush_cmb_Usluga18()

        Dim sSQL As String
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '7%'"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' As in the other Usluga methods, only binding and layout follow; no IComboFilter is
        ' created.
        cmb_Usluga18.DataSource = tbl
        cmb_Usluga18.DataMember = ""
        cmb_Usluga18.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Usluga18.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Usluga18.ValueMember = "Anal_konto"
        cmb_Usluga18.DisplayMember = "EMRI"
        cmb_Usluga18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Usluga18.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Usluga18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Usluga18.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Loads cmb_ProdMesto from every njesia_pune row, with no WHERE filter.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim sSQL As String
        ' The aliases rename the columns to Anal_konto and Anal_Emri, and EMRI is built the same
        ' way. The shared layout code (ValueMember, DisplayMember, hiding columns 0 and 1)
        ' therefore works unchanged on this table.
        sSQL = "SELECT  njesia_pune.NjesiaPune_Konto as Anal_konto, " & _
            " njesia_pune.NjesiaPune_Emri as Anal_Emri, " & _
            "	CONCAT( njesia_pune.NjesiaPune_Konto, ' - '  ,   njesia_pune.NjesiaPune_Emri	) AS EMRI " & _
            " FROM njesia_pune"

        Dim tbl As New DataSet
        Try
            Dim da As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            tbl.Clear()
            da = New MySqlDataAdapter(sSQL, conn)
            da.Fill(tbl, "TABELA")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On failure, cmb_ProdMesto keeps its earlier data source and no IComboFilter is
            ' built.
            Exit Sub
        End Try
        cmb_ProdMesto.DataSource = tbl
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' Through the alias, the value returned is NjesiaPune_Konto.
        cmb_ProdMesto.ValueMember = "Anal_konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_ProdMesto.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_ProdMesto.MaxDropDownItems = 20

        ' Built from cmb_ProdMesto and the EMRI display column, as for the cmb_7_* combos.
        Dim flts As New IComboFilter(cmb_ProdMesto, "EMRI")

    End Sub


End Class
