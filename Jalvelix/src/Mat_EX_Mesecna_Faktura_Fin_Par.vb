' Holds a set of date, term and period parameters and fills two account pickers from the MySQL
' database. Five private fields back public properties for an end date, a date, a term in days, a
' year and a month; the shown code neither reads nor writes them itself. The two fill routines run
' one query for analytic accounts whose code starts with 74. Each loads the rows into a new
' DataSet and binds it to its own UltraCombo, which then shows a combined code-and-name column.
' Either routine needs its combo to exist already, since it sets that combo's bands and columns
' directly.
Option Explicit On

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms.Commands
Imports Telerik.WinControls.UI.Docking
Imports Telerik.WinControls.UI
Imports Infragistics.Win
Imports Telerik.WinControls

Partial Public Class Mat_EX_Mesecna_Faktura_Fin_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing stores for the Par_ properties below; the setters do no checks, so any Date or
    ''' Integer value, including zero, is stored unchanged.
    ''' </summary>
    Private _Par_DatumDO As Date
    Private _Par_Datum As Date
    Private _Par_rokdena As Integer
    Private _Par_Godina As Integer
    Private _Par_Mesec As Integer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events.
    ''' </summary>
    Friend WithEvents t_rokdena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents c_DataDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents c_Data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_Godina As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents c_Mesec As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents grp_Usluga As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btn_usl18 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_usl5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Usluga5 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_Usluga18 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_7_18 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_7_5 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Usluga0 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_7_0 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_subAnal As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel

    Public Property Par_DatumDO() As Date
        Get
            ' Assigning to the property name sets the Get's return value, the same as Return
            ' _Par_DatumDO; the other getters follow this pattern.
            Par_DatumDO = _Par_DatumDO
        End Get
        Set(ByVal value As Date)
            _Par_DatumDO = value
        End Set
    End Property
    Public Property Par_Datum() As Date
        Get
            Par_Datum = _Par_Datum
        End Get
        Set(ByVal value As Date)
            _Par_Datum = value
        End Set
    End Property
    Public Property Par_rokdena() As Integer
        Get
            Par_rokdena = _Par_rokdena
        End Get
        Set(ByVal value As Integer)
            _Par_rokdena = value
        End Set
    End Property
    Public Property Par_Godina() As Integer
        Get
            Par_Godina = _Par_Godina
        End Get
        Set(ByVal value As Integer)
            _Par_Godina = value
        End Set
    End Property
    Public Property Par_Mesec() As Integer
        Get
            Par_Mesec = _Par_Mesec
        End Get
        Set(ByVal value As Integer)
            _Par_Mesec = value
        End Set
    End Property

#Region "Combo"

    ''' <summary>
    ''' Fills cmb_7_5 with accounts. EMRI joins code and name, so account 7410 named X shows as
    ''' "7410 - X". LIKE '74%' matches the code as a text prefix: 74 and 7499 qualify, but 174 does
    ''' not.
    ''' </summary>
    Public Sub mbush_cmb_7_5()

        Dim StrSql As String

        StrSql = " SELECT konplan_anal.Anal_konto, " & _
                    "konplan_anal.Anal_Emri, " & _
                   "CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
                 "FROM konplan_anal " & _
                 "WHERE  konplan_anal.Anal_konto like '74%';"

        Dim ds As New DataSet
        ' On any failure the exception text is shown and the sub exits before touching the combo,
        ' so the combo keeps whatever binding it had before.
        Try
            ' The Using block disposes the connection even if Open or Fill throws; the explicit
            ' Close runs only on the success path.
            Using Con As New MySqlConnection(My.Settings.DBConnStr)
            Con.Open()
            Dim Cmd As New MySqlCommand
            ds.Clear()
            Dim da As New MySqlDataAdapter(StrSql, Con)
            ' Fill puts the rows in a table named TABELA, the only table in ds, which the combo
            ' binds to below.
            da.Fill(ds, "TABELA")
            Con.Close()
            End Using
        Catch ex As System.Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        Me.cmb_7_5.DataSource = ds
        Me.cmb_7_5.DataMember = ""

        Me.cmb_7_5.DisplayLayout.ViewStyle = ViewStyle.SingleBand

        Me.cmb_7_5.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        With Me.cmb_7_5
            ' The selected value is the bare account code, while the text shown is the combined
            ' EMRI string.
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
        End With

        Me.cmb_7_5.DisplayStyle = EmbeddableElementDisplayStyle.Default

        ' Columns are addressed by position: 0 is Anal_konto, 1 is Anal_Emri and 2 is EMRI.
        ' Reordering the SELECT would hide or resize the wrong columns.
        Me.cmb_7_5.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_7_5.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_7_5.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_7_5.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        ' The drop-down shows at most 20 rows before scrolling.
        Me.cmb_7_5.MaxDropDownItems = 20

        ' Wraps the combo in IComboFilter keyed on the EMRI column; the local reference is not
        ' used after construction.
        Dim mipKom As New IComboFilter(Me.cmb_7_5, "EMRI")

    End Sub
    ''' <summary>
    ''' Repeats mbush_cmb_7_5 with the identical 74-prefix query and layout, bound to cmb_7_0
    ''' instead. A change to one query or column layout must be copied to the other to keep the two
    ''' combos alike.
    ''' </summary>
    Public Sub mbush_cmb_7_0()

        Dim StrSql As String

        StrSql = " SELECT konplan_anal.Anal_konto, " & _
                    "konplan_anal.Anal_Emri, " & _
                   "CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI " & _
                 "FROM konplan_anal " & _
                 "WHERE  konplan_anal.Anal_konto like '74%';"

        Dim ds As New DataSet
        Try
            Using Con As New MySqlConnection(My.Settings.DBConnStr)
            Con.Open()
            Dim Cmd As New MySqlCommand
            ds.Clear()
            Dim da As New MySqlDataAdapter(StrSql, Con)
            da.Fill(ds, "TABELA")
            Con.Close()
            End Using
        Catch ex As System.Exception
            ' As above, a failed load leaves cmb_7_0 untouched.
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        Me.cmb_7_0.DataSource = ds
        Me.cmb_7_0.DataMember = ""

        Me.cmb_7_0.DisplayLayout.ViewStyle = ViewStyle.SingleBand

        Me.cmb_7_0.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        With Me.cmb_7_0
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
        End With

        Me.cmb_7_0.DisplayStyle = EmbeddableElementDisplayStyle.Default

        ' The same positional rule holds here: only column 2, EMRI, stays visible.
        Me.cmb_7_0.DisplayLayout.Bands(0).Columns(0).Hidden = True
        Me.cmb_7_0.DisplayLayout.Bands(0).Columns(1).Hidden = True
        Me.cmb_7_0.DisplayLayout.Bands(0).Columns(2).Width = 450
        Me.cmb_7_0.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"


        Me.cmb_7_0.MaxDropDownItems = 20

        Dim mipKom As New IComboFilter(Me.cmb_7_0, "EMRI")

    End Sub

#End Region 'Combo

End Class
