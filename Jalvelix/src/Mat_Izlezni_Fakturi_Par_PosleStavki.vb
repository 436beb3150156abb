' Sets up a Windows Forms form in one of two layouts, chosen from a company setting, and fills
' four Infragistics UltraCombo pickers with account or client rows read from MySQL. load_Fillimi
' reads My.Settings.Firma_EdbMK, records the mode in DDVMK and calls one of the two Regullo_Formen
' routines, then uses Par_VetUsluga and the current document type to adjust the form. The Par_
' properties are plain get/set pairs through which other code hands values to the form. Each
' mbush_cmb_ routine opens its own connection, fills a DataSet table named TABELA and binds it so
' that only the combined "account - name" column shows. Option Compare Text makes the string
' comparisons in this file ignore letter case.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    Dim pr1_Tip As String

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can attach to these controls;
    ''' Regullo_Formen_NeeDDV hides every one of them.
    ''' </summary>
    Friend WithEvents txt_ProdVredBezDDV10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_7_0 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_ProdVredBezDDV0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_UslugaDDV10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_uslugaIznos10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_uslugaIznos0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Usluga10 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_Usluga0 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel


    ''' <summary>
    ''' Backs Par_PlansiIznos; it reads as 0 until a caller sets it.
    ''' </summary>
    Private _Par_PlanskiIznos As Double
    Public Property Par_PlansiIznos() As Double
        Get
            Return _Par_PlanskiIznos
        End Get
        Set(ByVal value As Double)
            _Par_PlanskiIznos = value
        End Set
    End Property

    Private _Par_Analitika As String
    Public Property Par_Analitika() As String
        Get
            Return _Par_Analitika
        End Get
        Set(ByVal value As String)
            _Par_Analitika = value
        End Set
    End Property

    Private _Par_Opis As String
    Public Property Par_Opis() As String
        Get
            Return _Par_Opis
        End Get
        Set(ByVal value As String)
            _Par_Opis = value
        End Set
    End Property

    Private _Par_FIDNgaStavki As String
    Public Property Par_FIDNgaStavki() As String
        Get
            Return _Par_FIDNgaStavki
        End Get
        Set(ByVal value As String)
            _Par_FIDNgaStavki = value
        End Set
    End Property

    Private _Par_OldFID As String
    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property

    ''' <summary>
    ''' The field is a Byte but the property is typed String. Setting it converts the string to a
    ''' Byte, so text that cannot become a number from 0 to 255 throws. Reading it converts back, so
    ''' setting "1" reads back as "1".
    ''' </summary>
    Private _Par_VetUsluga As Byte
    Public Property Par_VetUsluga() As String
        Get
            Return _Par_VetUsluga
        End Get
        Set(ByVal value As String)
            _Par_VetUsluga = value
        End Set
    End Property

    ''' <summary>
    ''' Each of these Par_K properties stores and returns the string exactly as given, with no
    ''' checking, and reads as Nothing until it is set.
    ''' </summary>
    Private _Par_KProdvred5 As String
    Public Property Par_KProdvred5() As String
        Get
            Return _Par_KProdvred5
        End Get
        Set(ByVal value As String)
            _Par_KProdvred5 = value
        End Set
    End Property

    Private _Par_KProdvred0 As String
    Public Property Par_KProdvred0() As String
        Get
            Return _Par_KProdvred0
        End Get
        Set(ByVal value As String)
            _Par_KProdvred0 = value
        End Set
    End Property

    Private _Par_KProdvred18 As String
    Public Property Par_KProdvred18() As String
        Get
            Return _Par_KProdvred18
        End Get
        Set(ByVal value As String)
            _Par_KProdvred18 = value
        End Set
    End Property

    Private _Par_KUsl5 As String
    Public Property Par_KUsl5() As String
        Get
            Return _Par_KUsl5
        End Get
        Set(ByVal value As String)
            _Par_KUsl5 = value
        End Set
    End Property


    Private _Par_KUsl18 As String
    Public Property Par_KUsl18() As String
        Get
            Return _Par_KUsl18
        End Get
        Set(ByVal value As String)
            _Par_KUsl18 = value
        End Set
    End Property

    Private _Par_ArhivBr As String
    Public Property Par_ArhivBr() As String
        Get
            Return _Par_ArhivBr
        End Get
        Set(ByVal value As String)
            _Par_ArhivBr = value
        End Set
    End Property

    ''' <summary>
    ''' Must run after the controls exist, because it changes their visibility and values. The
    ''' layout step comes first because the Par_VetUsluga block below reads the DDVMK flag that the
    ''' layout step sets.
    ''' </summary>
    Public Sub load_Fillimi()
        ' Only an exact 0 selects the NeeDDV layout; any other value of the setting selects the E
        ' layout.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            Call Regullo_Formen_NeeDDV()
        Else
            DDVMK = True
            Call Regullo_Formen_EDDV()
        End If


        ' Par_VetUsluga is a String, so this compares it numerically against 1. For example, after
        ' a caller sets "1", the service group is hidden. In NeeDDV mode the invoice total is then
        ' copied into txt_ProdVredBezDDV5, which Regullo_Formen_NeeDDV has made read-only.
        If Par_VetUsluga = 1 Then
            grp_Usluga.Visible = False
            If DDVMK = False Then
                txt_ProdVredBezDDV5.Value = txt_IznosFaktura.Value
            End If
        End If

        ' Only this one document type value is replaced, and any other current value is left
        ' unchanged. The check runs on every call, so calling this routine again does no further
        ' replacement once the value has changed.
        If cmb_vrsta_Dok.Value = "000101" Then
            cmb_vrsta_Dok.Value = "663550"
        End If
    End Sub


    ''' <summary>
    ''' Hides the 0 and 10 amount fields, every service combo, service amount field and service DDV
    ''' field, their labels, and chkbox_clen32. It leaves the 5 and 18 fields visible but locked.
    ''' Nothing here makes any of these controls visible again.
    ''' </summary>
    Public Sub Regullo_Formen_NeeDDV()
        lbl_edb.Text = "НЕЕ"
        UltraLabel30.Visible = False
        UltraLabel29.Visible = False
        UltraLabel24.Visible = False
        UltraLabel25.Visible = False

        txt_ProdVredBezDDV0.Visible = False
        txt_ProdVredBezDDV10.Visible = False
        txt_DDV_10.Visible = False

        cmb_7_10.Visible = False
        cmb_7_0.Visible = False

        cmb_Usluga0.Visible = False
        cmb_Usluga10.Visible = False
        cmb_Usluga18.Visible = False

        txt_uslugaIznos0.Visible = False
        txt_uslugaIznos10.Visible = False
        txt_uslugaIznos18.Visible = False

        txt_UslugaDDV10.Visible = False
        txt_UslugaDDV5.Visible = False
        txt_UslugaDDV18.Visible = False

        UltraLabel32.Visible = False
        UltraLabel34.Visible = False
        UltraLabel35.Visible = False
        UltraLabel36.Visible = False
        UltraLabel37.Visible = False
        UltraLabel38.Visible = False
        UltraLabel39.Visible = False
        UltraLabel40.Visible = False

        ' ReadOnly together with TabStop False keeps these values on screen while the user cannot
        ' type in them or tab into them.
        txt_DDV_5.ReadOnly = True
        txt_DDV_5.TabStop = False

        txt_DDV18.ReadOnly = True
        txt_DDV18.TabStop = False

        txt_ProdVredBezDDV5.ReadOnly = True
        txt_ProdVredBezDDV5.TabStop = False
        txt_ProdVredBezDDV18.ReadOnly = True
        txt_ProdVredBezDDV18.TabStop = False

        chkbox_clen32.Visible = False
    End Sub
    ''' <summary>
    ''' Changes only the label text, so in this mode every other control keeps whatever visibility
    ''' and editability it already had.
    ''' </summary>
    Public Sub Regullo_Formen_EDDV()

        lbl_edb.Text = " Е "

    End Sub


    ''' <summary>
    ''' Loads the rows for the cmb_Kupuvac picker from one of two sources. Both queries return three
    ''' columns in the same order, an account, a name and their "account - name" concatenation,
    ''' which the column-hiding code below depends on.
    ''' </summary>
    Public Sub mbush_cmb_Kupuvac()
        Dim tabela As DataSet
        Dim SQL As String
        ' With the setting at 0, the picker lists analytic accounts whose number starts with 120
        ' or 121. With any other value it lists every client row using its sub-account, with no
        ' filter.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            SQL = " SELECT konplan_anal.Anal_konto as konto, konplan_anal.Anal_Emri as Kemri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
         "FROM konplan_anal " & _
         "WHERE  konplan_anal.Anal_konto like '120%' OR " & _
         "konplan_anal.Anal_konto like '121%'"
        Else
            SQL = " SELECT klient.Klient_Konto_Sub as Konto,  klient.Klient_Emri as Kemri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI " & _
    "FROM klient "
        End If

        tabela = New DataSet
        ' On any failure the full exception text is shown and nothing is bound to the picker.
        Try
            ' The Using block disposes the connection even when Open or Fill throws, so the Catch
            ' below never leaves a connection open.
            Using conSQL As New MySqlConnection(My.Settings.DBConnStr)

            conSQL.Open()
            Dim cmd2 As New MySqlCommand

            tabela.Clear()
            Dim da As New MySqlDataAdapter(SQL, conSQL)
            da.Fill(tabela, "TABELA")
            conSQL.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' An empty DataMember binds the first table in the DataSet, which is TABELA, the only
        ' table filled here.
        cmb_Kupuvac.DataSource = tabela
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Kupuvac.ValueMember = "konto"
        cmb_Kupuvac.DisplayMember = "EMRI"

        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Hides the first two columns by position, leaving the concatenated EMRI column as the
        ' only one visible, with a width of 450 and its own caption.
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        ' The drop-down lists at most 20 rows at a time before it scrolls.
        cmb_Kupuvac.MaxDropDownItems = 20
        ' The filter is built over EMRI, the same column set as DisplayMember above.
        Dim filter As New IComboFilter(cmb_Kupuvac, "EMRI")

    End Sub


    ''' <summary>
    ''' Fills cmb_7_0 with every analytic account whose number starts with 74. The connection, error
    ''' and binding steps are the same as in mbush_cmb_Kupuvac, except that the value column is
    ''' Anal_konto.
    ''' </summary>
    Public Sub mbush_cmb_7_0()
        Dim tabela As DataSet
        Dim SQL As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
              "FROM konplan_anal " & _
              "WHERE  konplan_anal.Anal_konto like '74%';"
        tabela = New DataSet
        Try
            Using conSQL As New MySqlConnection(My.Settings.DBConnStr)

            conSQL.Open()
            Dim cmd2 As New MySqlCommand

            tabela.Clear()
            Dim da As New MySqlDataAdapter(SQL, conSQL)
            da.Fill(tabela, "TABELA")
            conSQL.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_7_0.DataSource = tabela
        cmb_7_0.DataMember = ""
        cmb_7_0.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_0.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_7_0.ValueMember = "Anal_konto"
        cmb_7_0.DisplayMember = "EMRI"

        cmb_7_0.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_7_0.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_0.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_0.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_0.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_7_0.MaxDropDownItems = 20
        Dim filter As New IComboFilter(cmb_7_0, "EMRI")

    End Sub

    ''' <summary>
    ''' Runs the same 74 account query as mbush_cmb_7_0 over a separate connection and binds the
    ''' result to cmb_7_5. The two pickers therefore hold separate DataSets with the same rows.
    ''' </summary>
    Public Sub mbush_cmb_7_5()
        Dim tabela As DataSet
       Dim SQL As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
                "FROM konplan_anal " & _
                "WHERE  konplan_anal.Anal_konto like '74%';"
        tabela = New DataSet
        Try
            Using conSQL As New MySqlConnection(My.Settings.DBConnStr)

            conSQL.Open()
            Dim cmd2 As New MySqlCommand

            tabela.Clear()
            Dim da As New MySqlDataAdapter(SQL, conSQL)
            da.Fill(tabela, "TABELA")
            conSQL.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_7_5.DataSource = tabela
        cmb_7_5.DataMember = ""
        cmb_7_5.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_5.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_7_5.ValueMember = "Anal_konto"
        cmb_7_5.DisplayMember = "EMRI"

        cmb_7_5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_7_5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_5.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_5.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_7_5.MaxDropDownItems = 20
        Dim filter As New IComboFilter(cmb_7_5, "EMRI")

    End Sub

    ''' <summary>
    ''' Runs the same 74 account query again for cmb_7_10. A failure here shows the error and leaves
    ''' only this picker unbound, while the other pickers keep their data.
    ''' </summary>
    Public Sub mbush_cmb_7_10()
        Dim tabela As DataSet
        Dim SQL As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
              "FROM konplan_anal " & _
              "WHERE  konplan_anal.Anal_konto like '74%';"
        tabela = New DataSet
        Try
            Using conSQL As New MySqlConnection(My.Settings.DBConnStr)

            conSQL.Open()
            Dim cmd2 As New MySqlCommand

            tabela.Clear()
            Dim da As New MySqlDataAdapter(SQL, conSQL)
            da.Fill(tabela, "TABELA")
            conSQL.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_7_10.DataSource = tabela
        cmb_7_10.DataMember = ""
        cmb_7_10.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_7_10.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_7_10.ValueMember = "Anal_konto"
        cmb_7_10.DisplayMember = "EMRI"

        cmb_7_10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_7_10.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_10.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_10.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_10.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_7_10.MaxDropDownItems = 20
        Dim filter As New IComboFilter(cmb_7_10, "EMRI")

    End Sub

End Class
