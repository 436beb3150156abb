' Fills eight Infragistics combo boxes on the form with account choices read from MySQL, one
' public method per combo, and each method runs the same sequence. It picks a SQL text and fills a
' new DataSet table named TABELA through a MySqlDataAdapter on a connection built from
' My.Settings.DBConnStr. It then binds the combo, uses Anal_konto as the value and EMRI as the
' shown text, hides the first two columns and builds an IComboFilter on EMRI. In six methods the
' setting Prg_Fin_Subanalitika decides between konplan_anal accounts limited by number prefix and
' every row of klient, while the last two always read konplan_anal. Apart from the settings, each
' method touches only its own combo, so they can be called in any order.
Imports Jalvelix.Classes
Imports Telerik.WinControls.UI.Localization
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI

Partial Public Class Vlezni_Devizni_Kal_Par
    Inherits System.Windows.Forms.Form

#Region "Pomosni Metodi"
    ''' <summary>
    ''' Loads cmb_dobavuvac. Both SQL texts return the same three columns in the same order
    ''' (account, name, EMRI), and the column setup further down depends on that order by position.
    ''' </summary>
    Public Sub mbush_cmb_Dobavuvaci()
        Dim DS As New DataSet
        Dim query As String

        ' Only the exact value 0 selects the account plan, and 1, 2 or any other value falls
        ' through to the klient query. LIKE '221%' is a prefix match on the account text, so 2210
        ' qualifies and 1221 does not.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '221%' "
        Else
            ' Klient_Konto_Sub is aliased to Anal_konto so that the ValueMember set below finds
            ' the same column name in either branch. EMRI joins account and name with ' - ', so
            ' account 2215 with name Alfa gives '2215 - Alfa'. With no WHERE clause, every client
            ' row is listed.
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient;"
        End If

        Try
            ' The Using block disposes the connection even when Open or Fill throws, so the Catch
            ' below does not leave it open. Fill creates the TABELA table and loads every returned
            ' row into it.
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()
            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            ' The full exception text, stack trace included, is shown to the user. Exit Sub then
            ' skips all the grid setup, so nothing indexes Bands(0) of an unbound combo.
            MsgBox(ex.ToString())
            Exit Sub
        End Try

        ' If the query failed, the error has been shown and the combo is left unbound.
        Me.cmb_dobavuvac.DataSource = DS
        Me.cmb_dobavuvac.DataMember = ""

        ' Binding has to come first, because Bands(0) and its Columns are built from the
        ' DataSource. Moving this layout code above the assignment would fail on the index access.
        Me.cmb_dobavuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_dobavuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_dobavuvac.ValueMember = "Anal_konto"
        Me.cmb_dobavuvac.DisplayMember = "EMRI"

        Me.cmb_dobavuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns are addressed by position, not by name: 0 is the account, 1 is the name and 2 is
        ' EMRI, in SELECT-list order. Reordering the SELECT would hide the wrong columns.
        Me.cmb_dobavuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_dobavuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        ' Only EMRI stays visible, at width 450 and with the caption shown, so the list shows the
        ' combined account-and-name label while the selected Value is the account from column 0.
        Me.cmb_dobavuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_dobavuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        ' At most 20 rows show at once in the open list, and the user scrolls to reach the rest.
        Me.cmb_dobavuvac.MaxDropDownItems = 20

        ' The filter is built from this combo and the EMRI column name. The reference lives only
        ' in this local, so nothing else in this file reaches it after the method returns.
        Dim filter As IComboFilter = New IComboFilter(Me.cmb_dobavuvac, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_Spediter with the same load and binding sequence as cmb_dobavuvac. Only the
    ''' account-plan prefix differs, 220 instead of 221, and the klient branch again lists every
    ''' client.
    ''' </summary>
    Public Sub mbush_cmb_Spediter()
        Dim DS As New DataSet
        Dim query As String

        ' As in the first method, only the value 0 chooses konplan_anal, so with the setting at 2
        ' this combo lists clients.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            query = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' "
        Else
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient "
        End If

        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()
            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            ' On failure cmb_Spediter keeps whatever DataSource an earlier call gave it, since
            ' none of the binding below runs.
            MsgBox(ex.ToString())
            Exit Sub
        End Try

        Me.cmb_Spediter.DataSource = DS
        Me.cmb_Spediter.DataMember = ""

        Me.cmb_Spediter.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_Spediter.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_Spediter.ValueMember = "Anal_konto"
        Me.cmb_Spediter.DisplayMember = "EMRI"

        Me.cmb_Spediter.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_Spediter.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Spediter.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Spediter.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Spediter.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_Spediter.MaxDropDownItems = 20


        Dim filter As IComboFilter = New IComboFilter(Me.cmb_Spediter, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_transport from either every klient row or the konplan_anal accounts beginning with
    ''' 220 or 221, which is the union of the two prefixes used by the methods above.
    ''' </summary>
    Public Sub mbush_cmb_Transport()
        Dim DS As New DataSet
        Dim query As String

        ' The test here is reversed: only the value 1 selects klient, and 0 or any other value
        ' selects konplan_anal. With the setting at 2, this combo shows accounts while
        ' cmb_dobavuvac, cmb_Spediter and cmb_Drugo show clients. Any change to the setting's
        ' range has to account for both test styles.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient "
        Else
            ' The OR joins two prefix matches, so accounts 2205 and 2219 both pass while 2225 does
            ' not.
            query = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' OR 	konplan_anal.Anal_konto LIKE '221%' "
        End If

        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()
            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        Me.cmb_transport.DataSource = DS
        Me.cmb_transport.DataMember = ""

        Me.cmb_transport.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_transport.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_transport.ValueMember = "Anal_konto"
        Me.cmb_transport.DisplayMember = "EMRI"

        Me.cmb_transport.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_transport.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_transport.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_transport.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_transport.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_transport.MaxDropDownItems = 20

        Dim filter As IComboFilter = New IComboFilter(Me.cmb_transport, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_osiguruvanje with exactly the same SQL choice as cmb_transport: klient only when
    ''' the setting equals 1, otherwise the accounts starting with 220 or 221.
    ''' </summary>
    Public Sub mbush_cmb_Osiguruvanje()
        Dim DS As New DataSet
        Dim query As String

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient "
        Else
            query = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' OR 	konplan_anal.Anal_konto LIKE '221%' "
        End If

        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()
            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try

        Me.cmb_osiguruvanje.DataSource = DS
        Me.cmb_osiguruvanje.DataMember = ""

        Me.cmb_osiguruvanje.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_osiguruvanje.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_osiguruvanje.ValueMember = "Anal_konto"
        Me.cmb_osiguruvanje.DisplayMember = "EMRI"

        Me.cmb_osiguruvanje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_osiguruvanje.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_osiguruvanje.MaxDropDownItems = 20

        Dim filter As IComboFilter = New IComboFilter(Me.cmb_osiguruvanje, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_carinskaTaksa. Its SQL choice, binding and column layout match cmb_transport and
    ''' cmb_osiguruvanje line for line, so a change to one of these three usually belongs in all of
    ''' them.
    ''' </summary>
    Public Sub mbush_cmb_Carinskataksa()
        Dim DS As New DataSet
        Dim query As String

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient "
        Else
            query = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%' OR 	konplan_anal.Anal_konto LIKE '221%' "
        End If

        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()

            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try

        Me.cmb_carinskaTaksa.DataSource = DS
        Me.cmb_carinskaTaksa.DataMember = ""

        Me.cmb_carinskaTaksa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_carinskaTaksa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_carinskaTaksa.ValueMember = "Anal_konto"
        Me.cmb_carinskaTaksa.DisplayMember = "EMRI"

        Me.cmb_carinskaTaksa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_carinskaTaksa.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_carinskaTaksa.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_carinskaTaksa.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_carinskaTaksa.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_carinskaTaksa.MaxDropDownItems = 20

        Dim filter As IComboFilter = New IComboFilter(Me.cmb_carinskaTaksa, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_Drugo. It tests for 0 like the first two methods, so any non-zero setting lists
    ''' every klient row.
    ''' </summary>
    Public Sub mbush_cmb_Drugo()
        Dim DS As New DataSet
        Dim query As String

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' Three prefix matches are joined with OR, covering accounts starting with 220, 294 or
            ' 291. MySQL treats the lowercase or the same as OR.
            query = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '220%'  OR konplan_anal.Anal_konto LIKE '294%' or konplan_anal.Anal_konto LIKE '291%' "
        Else
            query = "SELECT klient.Klient_Konto_Sub as Anal_konto, klient.Klient_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ' ,klient.Klient_Emri) as EMRI FROM klient "
        End If

        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()


            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try

        Me.cmb_Drugo.DataSource = DS
        Me.cmb_Drugo.DataMember = ""

        Me.cmb_Drugo.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_Drugo.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_Drugo.ValueMember = "Anal_konto"
        Me.cmb_Drugo.DisplayMember = "EMRI"

        Me.cmb_Drugo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_Drugo.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_Drugo.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_Drugo.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_Drugo.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_Drugo.MaxDropDownItems = 20

        Dim filter As IComboFilter = New IComboFilter(Me.cmb_Drugo, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_SpediterskiUslugi. Unlike the six methods above it reads no setting, so the list
    ''' always comes from konplan_anal whatever Prg_Fin_Subanalitika holds.
    ''' </summary>
    Public Sub mbush_cmb_Spediter_Uslugi()
        Dim DS As New DataSet
        ' '4%' is a one-character prefix, so every account whose number begins with 4 is included,
        ' for example 4, 40 and 4999.
        Dim query As String = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '4%' "


        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()
            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try


        Me.cmb_SpediterskiUslugi.DataSource = DS
        Me.cmb_SpediterskiUslugi.DataMember = ""

        Me.cmb_SpediterskiUslugi.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_SpediterskiUslugi.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_SpediterskiUslugi.ValueMember = "Anal_konto"
        Me.cmb_SpediterskiUslugi.DisplayMember = "EMRI"

        Me.cmb_SpediterskiUslugi.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_SpediterskiUslugi.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_SpediterskiUslugi.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_SpediterskiUslugi.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_SpediterskiUslugi.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_SpediterskiUslugi.MaxDropDownItems = 20

        Dim filter As IComboFilter = New IComboFilter(Me.cmb_SpediterskiUslugi, "EMRI")

    End Sub

    ''' <summary>
    ''' Loads cmb_SpediterskiTroshoci with the same query text as cmb_SpediterskiUslugi, so both
    ''' combos offer the same accounts. Each call opens its own connection and fills its own
    ''' DataSet, so the two combos share no rows.
    ''' </summary>
    Public Sub mbush_cmb_Spediter_Troshoci()
        Dim DS As New DataSet
        Dim query As String = " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI  FROM 	konplan_anal WHERE 	konplan_anal.Anal_konto LIKE '4%' "


        Try
            Using cn As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            cn.Open()

            DS.Clear()
            da = New MySqlDataAdapter(query, cn)
            da.Fill(DS, "TABELA")

            cn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString())
            Exit Sub
        End Try

        Me.cmb_SpediterskiTroshoci.DataSource = DS
        Me.cmb_SpediterskiTroshoci.DataMember = ""

        Me.cmb_SpediterskiTroshoci.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        Me.cmb_SpediterskiTroshoci.ValueMember = "Anal_konto"
        Me.cmb_SpediterskiTroshoci.DisplayMember = "EMRI"

        Me.cmb_SpediterskiTroshoci.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_SpediterskiTroshoci.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        Me.cmb_SpediterskiTroshoci.MaxDropDownItems = 20

        ' As in the other methods, the filter is tied to EMRI, the only column left visible.
        Dim filter As IComboFilter = New IComboFilter(Me.cmb_SpediterskiTroshoci, "EMRI")

    End Sub
#End Region

End Class
