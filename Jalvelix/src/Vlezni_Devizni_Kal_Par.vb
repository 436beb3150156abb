' Drives a Windows Forms dialog whose Load handler fills account-picker combos from the
' konplan_anal table and hides controls according to application settings. It then either loads an
' existing document or starts a new one dated now. The caller must set llojforme, and for updates
' Dok_ID and OldFID, before the form is shown, because Load reads them at once. Each combo filler
' opens its own MySQL connection, fills a fresh DataSet and binds it, showing the combined
' "account - name" column while returning the account code as the value. With Option Compare Text,
' string tests such as the settings check and the Select Case on llojforme ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Data.Common
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Vlezni_Devizni_Kal_Par
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Valuta As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_primeno2 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraButton8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_SpediterskiUslugi As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_SpedUslugiVkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_brDok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_analitika_221 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_analitika_domas As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' True when My.Settings.Firma_EdbMK is nonzero and false when it is zero; it is recomputed on
    ''' every run of Fillimi_Formes.
    ''' </summary>
    Dim DDVMK As Boolean
    Private _llojForme As String

    ''' <summary>
    ''' Passed to _MatFinDok_IN_Edit_mode twice: with 1 when the form opens in Update mode, and with
    ''' 0 when it closes.
    ''' </summary>
    Private _OldFID As String
    Public Property OldFID() As String
        Get
            Return _OldFID
        End Get
        Set(ByVal value As String)
            _OldFID = value
        End Set
    End Property
    Private _BrDok As Integer
    Public Property BrDok() As Integer
        Get
            Return _BrDok
        End Get
        Set(ByVal value As Integer)
            _BrDok = value
        End Set
    End Property
    ''' <summary>
    ''' Read only in the Update branch of Fillimi_Formes, where it is handed to load_Update.
    ''' </summary>
    Private _Dok_ID As Integer
    Public Property Dok_ID() As Integer
        Get
            Return _Dok_ID
        End Get
        Set(ByVal value As Integer)
            _Dok_ID = value
        End Set
    End Property

    ''' <summary>
    ''' Only "Update" and "Insert", in any casing, change behaviour in Fillimi_Formes. Any other
    ''' value, including Nothing, leaves the date and fields as the designer set them.
    ''' </summary>
    Public Property llojforme() As String
        Get
            Return _llojForme
        End Get
        Set(ByVal Value As String)
            _llojForme = Value
        End Set
    End Property

    ''' <summary>
    ''' Runs on every close whatever llojforme is, so an Insert form also makes this call with 0. It
    ''' pairs with the call passing 1 in the Update branch of Fillimi_Formes.
    ''' </summary>
    Private Sub Vlezni_Devizni_Kal_Par_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        _MatFinDok_IN_Edit_mode(OldFID, 0)
    End Sub


    Private Sub Vlezni_Devizni_Kal_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the current font family and replaces only the size with the configured value,
        ' before any combo is filled.
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        Fillimi_Formes()
    End Sub

    Public Sub Fillimi_Formes()
        ' Under Option Compare Text this test ignores case, so "knig" or "Knig" also keeps both
        ' group boxes visible.
        If My.Settings.Prg_llojProgrami <> "KNIG" Then
            UltraGroupBox2.Visible = False
            UltraGroupBox1.Visible = False
        End If

        ' All combos are filled before the mode branch below, so an Update load runs against
        ' controls that are already bound.
        Call mbush_cmb_PrimenoVo()
        Call mbush_cmb_DDV()
        Call mbush_cmb_Dobavuvaci()
        Call mbush_cmb_Spediter()
        Call mbush_cmb_Spediter_Uslugi()
        Call mbush_cmb_Valuta()
        Call mbush_cmb_PrimenoVo2()
        Call mbush_cmb_Transport()
        Call mbush_cmb_Osiguruvanje()
        Call mbush_cmb_Carinskataksa()
        Call mbush_cmb_Drugo()
        Call mbush_cmb_Spediter_Troshoci()


        ' Only the exact value 1 fills the two subanalytic combos. Any other value hides them and
        ' their labels, and skips both queries.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            Call mbush_cmb_Analitika_domas()
            Call mbush_cmb_analitika221()
        Else
            cmb_analitika_221.Visible = False
            cmb_analitika_domas.Visible = False
            UltraLabel19.Visible = False
            UltraLabel23.Visible = False
        End If

        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If
        Select Case llojforme
            Case "Update"
                ' The document is loaded first, then OldFID is sent with 1. The matching call with
                ' 0 comes from FormClosing.
                load_Update(Dok_ID)
                _MatFinDok_IN_Edit_mode(OldFID, 1)

            Case "Insert"
                ' Insert only presets the date; every other control keeps whatever the fill
                ' routines left in it.
                cmb_data.Value = DateTime.Now


        End Select


    End Sub

    ''' <summary>
    ''' Lists analytic accounts whose code begins with 221, highest code first, so for example 2219
    ''' appears before 2210. The dropdown shows "konto - name" and Value yields the code.
    ''' </summary>
    Sub mbush_cmb_analitika221()
        Dim ConnStr As String = My.Settings.DBConnStr
        Dim cmdStr As String
        cmdStr =
        " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI " &
        " FROM 	konplan_anal " &
        " WHERE konplan_anal.Anal_konto LIKE '221%' " &
        " ORDER BY konplan_anal.Anal_konto DESC "


        Dim myDataset As New DataSet
        Dim myDataAdapter As MySqlDataAdapter

        Try
            ' Leaving the Using disposes the connection even when Fill throws, so the Catch below
            ' never has an open connection to release.
            Using ConMysql = New MySqlConnection(ConnStr)
            ConMysql.Open()
            Dim cmdMysql = New MySqlCommand
            myDataset.Clear()
            myDataAdapter = New MySqlDataAdapter(cmdStr, ConMysql)
            ' The result table is named TABELA inside a DataSet created fresh on each call, so
            ' calling this again rebinds new rows rather than appending to old ones.
            myDataAdapter.Fill(myDataset, "TABELA")
            ConMysql.Close()
            End Using


        Catch ex As Exception
            ' On a database error the message is shown and the combo is left unbound.
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_analitika_221.DataSource = myDataset
        cmb_analitika_221.DataMember = ""
        cmb_analitika_221.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_analitika_221.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The value and display members point at different columns. Selecting row 2210 with a name
        ' shows "2210 - name" while Value returns 2210.
        cmb_analitika_221.ValueMember = "Anal_konto"
        cmb_analitika_221.DisplayMember = "EMRI"
        cmb_analitika_221.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Columns 0 and 1 are Anal_konto and Anal_Emri in SELECT order, and hiding them leaves
        ' only EMRI visible. These indexes must move if the column order of the query changes.
        cmb_analitika_221.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_analitika_221.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_analitika_221.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_analitika_221.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_analitika_221.MaxDropDownItems = 20
        ' The filter object receives the combo and the same EMRI column the dropdown displays. It
        ' is created only after binding and layout are done.
        Dim DR1 As New IComboFilter(cmb_analitika_221, "EMRI")
    End Sub

    ''' <summary>
    ''' Same steps as mbush_cmb_analitika221, but selects codes starting with 220 and binds
    ''' cmb_analitika_domas.
    ''' </summary>
    Sub mbush_cmb_Analitika_domas()
        Dim ConnStr As String = My.Settings.DBConnStr
        Dim cmdStr As String
        cmdStr =
        " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI " &
        " FROM 	konplan_anal " &
        " WHERE konplan_anal.Anal_konto LIKE '220%' " &
        " ORDER BY konplan_anal.Anal_konto DESC "


        Dim myDataset As New DataSet
        Dim myDataAdapter As MySqlDataAdapter

        Try
            Using ConMysql = New MySqlConnection(ConnStr)
            ConMysql.Open()
            Dim cmdMysql = New MySqlCommand
            myDataset.Clear()
            myDataAdapter = New MySqlDataAdapter(cmdStr, ConMysql)
            myDataAdapter.Fill(myDataset, "TABELA")
            ConMysql.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_analitika_domas.DataSource = myDataset
        cmb_analitika_domas.DataMember = ""
        cmb_analitika_domas.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_analitika_domas.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_analitika_domas.ValueMember = "Anal_konto"
        cmb_analitika_domas.DisplayMember = "EMRI"
        cmb_analitika_domas.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_analitika_domas.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_analitika_domas.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_analitika_domas.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_analitika_domas.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_analitika_domas.MaxDropDownItems = 20
        Dim DR1 As New IComboFilter(cmb_analitika_domas, "EMRI")
    End Sub

    ''' <summary>
    ''' Same pattern, matching codes that start with 660 or 663. For example 6631 and 6601 both
    ''' qualify and 6611 does not. The result is bound to cmb_PrimenoVo.
    ''' </summary>
    Sub mbush_cmb_PrimenoVo()
        Dim ConnStr As String = My.Settings.DBConnStr
        Dim cmdStr As String
        cmdStr =
        " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI " &
        " FROM 	konplan_anal " &
        " WHERE konplan_anal.Anal_konto LIKE '660%' OR konplan_anal.Anal_konto LIKE '663%' " &
        " ORDER BY konplan_anal.Anal_konto DESC "


        Dim myDataset As New DataSet
        Dim myDataAdapter As MySqlDataAdapter

        Try
            Using ConMysql = New MySqlConnection(ConnStr)
            ConMysql.Open()
            Dim cmdMysql = New MySqlCommand
            myDataset.Clear()
            myDataAdapter = New MySqlDataAdapter(cmdStr, ConMysql)
            myDataAdapter.Fill(myDataset, "TABELA")
            ConMysql.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        cmb_PrimenoVo.DataSource = myDataset
        cmb_PrimenoVo.DataMember = ""
        cmb_PrimenoVo.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_PrimenoVo.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_PrimenoVo.ValueMember = "Anal_konto"
        cmb_PrimenoVo.DisplayMember = "EMRI"
        cmb_PrimenoVo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_PrimenoVo.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_PrimenoVo.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_PrimenoVo.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_PrimenoVo.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_PrimenoVo.MaxDropDownItems = 20
        Dim DR1 As New IComboFilter(cmb_PrimenoVo, "EMRI")
    End Sub

    ''' <summary>
    ''' Matches nine code prefixes joined by OR: 010 to 013, 016, 026, 310, 316 and 351. For example
    ''' 3101 qualifies through 310, while 3111 matches none of them. The result is bound to
    ''' cmb_primeno2.
    ''' </summary>
    Sub mbush_cmb_PrimenoVo2()
        Dim ConnStr As String = My.Settings.DBConnStr
        Dim cmdStr As String
        cmdStr =
        " SELECT 	konplan_anal.Anal_konto, 	konplan_anal.Anal_Emri, 	CONCAT( 		konplan_anal.Anal_konto, 		' - ', 		konplan_anal.Anal_Emri 	) AS EMRI " &
        " FROM 	konplan_anal" &
        " WHERE 	konplan_anal.Anal_konto LIKE '010%' OR konplan_anal.Anal_konto LIKE '011%' OR konplan_anal.Anal_konto LIKE '012%'  OR konplan_anal.Anal_konto LIKE '013%' OR konplan_anal.Anal_konto LIKE '351%'  OR konplan_anal.Anal_konto LIKE '310%' " &
        " OR konplan_anal.Anal_konto LIKE '316%'    OR konplan_anal.Anal_konto LIKE '016%'    OR konplan_anal.Anal_konto LIKE '026%' " &
        " ORDER BY konplan_anal.Anal_konto DESC "

        Dim myDataset As New DataSet
        Dim myDataAdapter As MySqlDataAdapter

        Try
            Using ConMysql = New MySqlConnection(ConnStr)
            ConMysql.Open()
            Dim cmdMysql = New MySqlCommand
            myDataset.Clear()
            myDataAdapter = New MySqlDataAdapter(cmdStr, ConMysql)
            myDataAdapter.Fill(myDataset, "TABELA")
            ConMysql.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' Binding and layout match the other fillers, so cmb_primeno2 shows the same three-column
        ' result with only EMRI visible.
        cmb_primeno2.DataSource = myDataset
        cmb_primeno2.DataMember = ""
        cmb_primeno2.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_primeno2.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_primeno2.ValueMember = "Anal_konto"
        cmb_primeno2.DisplayMember = "EMRI"
        cmb_primeno2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_primeno2.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_primeno2.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_primeno2.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_primeno2.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        ' Caps the open dropdown at 20 visible rows; longer account lists scroll.
        cmb_primeno2.MaxDropDownItems = 20

        ' Attached last, like in the other fillers, after DisplayMember already names EMRI.
        Dim DR1 As New IComboFilter(cmb_primeno2, "EMRI")
    End Sub

End Class
