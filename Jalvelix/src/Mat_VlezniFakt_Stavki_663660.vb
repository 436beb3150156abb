' Hosts the item-entry window for an incoming invoice (ddv, "VAT", appears in the control names).
' The caller fills the public properties before the form is shown. On Load, the form dispatches on
' llojforme: "Insert" runs only the insert-start routine. "Update" loads the header, fills the
' grid, computes totals, and then marks the document and its items as being edited through
' Funkcionet_Perbashketa with flag 1. FormClosing always clears both marks with flag 0 for
' Par_OldFID. Option Compare Text makes the string comparisons in this file case-insensitive, so
' "update" also selects the Update branch.
Option Compare Text
Imports System.Transactions
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports System.Math
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that methods in the class can attach to their
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents t_vlddv18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Opt_Dob_ddv As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents DG_Menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ПромениДеталиНаАртикалToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_Vlezen_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Vkup_Osn10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_vlDDV10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Vkup_Osn0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents V_Vkalk10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' These are the grid's column fields; Column9 and Column21 are checkbox columns and every
    ''' other column here holds text.
    ''' </summary>
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShites As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShumic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_Sherbim As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Load copies this into Opt_Dob_ddv.Value once, so it must be set before the form loads; later
    ''' changes to the property do not move the option set.
    ''' </summary>
    Private _Par_Dobavuvac_DDV As Integer
    Public Property Par_Dobavuvac_DDV() As Integer
        Get
            Return _Par_Dobavuvac_DDV
        End Get
        Set(ByVal value As Integer)
            _Par_Dobavuvac_DDV = value
        End Set
    End Property


    Private _Par_PlatenoKesh As Integer
    Public Property Par_PlatenoKesh() As Integer
        Get
            Return _Par_PlatenoKesh
        End Get
        Set(ByVal value As Integer)
            _Par_PlatenoKesh = value
        End Set
    End Property


    Private _Par_669Konto As String
    Public Property Par_669Konto() As String
        Get
            Return _Par_669Konto
        End Get
        Set(ByVal value As String)
            _Par_669Konto = value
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

    ''' <summary>
    ''' This is the key passed to both edit-mode calls. Update mode sets the flags to 1 for it on
    ''' Load, and FormClosing resets them to 0 for it in every mode, including Insert.
    ''' </summary>
    Private _Par_OldFID As String
    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(ByVal value As String)
            _Par_OldFID = value
        End Set
    End Property

    Private _Par_Rok As Integer
    Public Property Par_Rok() As Integer
        Get
            Return _Par_Rok
        End Get
        Set(ByVal value As Integer)
            _Par_Rok = value
        End Set
    End Property

    Private _BrDokUpdate As Integer
    Public Property BrDokUpdate() As Integer
        Get
            Return _BrDokUpdate
        End Get
        Set(ByVal value As Integer)
            _BrDokUpdate = value
        End Set
    End Property

    Private _BrDokUpdateID As Integer
    Public Property BrDokUpdateID() As Integer
        Get
            Return _BrDokUpdateID
        End Get
        Set(ByVal value As Integer)
            _BrDokUpdateID = value
        End Set
    End Property

    Private _TipDok As String
    Public Property TipDok() As String
        Get
            Return _TipDok
        End Get
        Set(ByVal value As String)
            _TipDok = value
        End Set
    End Property


    Private _Pr1 As String
    Public Property Pr1() As String
        Get
            Return _Pr1
        End Get
        Set(ByVal value As String)
            _Pr1 = value
        End Set
    End Property

    Private _Pr2 As String
    Public Property Pr2() As String
        Get
            Return _Pr2
        End Get
        Set(ByVal value As String)
            _Pr2 = value
        End Set
    End Property


    Private _dobavuvac As String
    Public Property dobavuvac() As String
        Get
            Return _dobavuvac
        End Get
        Set(ByVal value As String)
            _dobavuvac = value
        End Set
    End Property

    ''' <summary>
    ''' Load compares this only with "Insert" and "Update". Any other value, including Nothing,
    ''' matches neither Case, so nothing is read and no edit-mode flags are set.
    ''' </summary>
    Private _llojForme As String
    Public Property llojforme() As String
        Get
            Return _llojForme
        End Get
        Set(ByVal value As String)
            _llojForme = value
        End Set
    End Property

    ''' <summary>
    ''' The value is stored as Double but exposed as String. The setter parses with CDbl under the
    ''' current culture, so "100" stores 100.0 and reading it returns "100". Empty or non-numeric
    ''' text makes CDbl throw InvalidCastException before the field changes.
    ''' </summary>
    Private _FakturasoDDV As Double
    Public Property FakturasoDDV() As String
        Get
            Return _FakturasoDDV
        End Get
        Set(ByVal value As String)
            _FakturasoDDV = CDbl(value)
        End Set
    End Property

    ''' <summary>
    ''' This follows the same String-to-Double pattern as FakturasoDDV, with the same
    ''' culture-dependent parsing and the same exception on non-numeric input.
    ''' </summary>
    Private _FakturabezDDV As Double
    Public Property FakturabezDDV() As String
        Get
            Return _FakturabezDDV
        End Get
        Set(ByVal value As String)
            _FakturabezDDV = CDbl(value)
        End Set
    End Property

    ''' <summary>
    ''' This uses the String-to-Double pattern; the setter throws on text that CDbl cannot convert.
    ''' </summary>
    Private _Prenesen5DDV As Double
    Public Property Prenesen5DDV() As String
        Get
            Return _Prenesen5DDV
        End Get
        Set(ByVal value As String)
            _Prenesen5DDV = CDbl(value)
        End Set
    End Property

    ''' <summary>
    ''' This uses the String-to-Double pattern; the setter throws on text that CDbl cannot convert.
    ''' </summary>
    Private _Prenesen10DDV As Double
    Public Property Prenesen10DDV() As String
        Get
            Return _Prenesen10DDV
        End Get
        Set(ByVal value As String)
            _Prenesen10DDV = CDbl(value)
        End Set
    End Property

    ''' <summary>
    ''' This uses the String-to-Double pattern; the setter throws on text that CDbl cannot convert.
    ''' </summary>
    Private _Prenesen18DDV As Double
    Public Property Prenesen18DDV() As String
        Get
            Return _Prenesen18DDV
        End Get
        Set(ByVal value As String)
            _Prenesen18DDV = CDbl(value)
        End Set
    End Property
    Private _FakturaBr As String
    Public Property FakturaBr() As String
        Get
            Return _FakturaBr
        End Get
        Set(ByVal value As String)
            _FakturaBr = value
        End Set
    End Property

    ''' <summary>
    ''' If the caller never sets this, it holds Date's default value of midnight on 1 January of
    ''' year 1, and nothing here rejects that value.
    ''' </summary>
    Private _Datanal As Date
    Public Property Datanal() As Date
        Get
            Return _Datanal
        End Get
        Set(ByVal value As Date)
            _Datanal = value
        End Set
    End Property

    Private _Usluga As String
    Public Property Usluga() As String
        Get
            Return _Usluga
        End Get
        Set(ByVal value As String)
            _Usluga = value
        End Set
    End Property
    ''' <summary>
    ''' This runs on every close path, whether from the close box, Escape with an empty grid, or a
    ''' button handler that closes the form. It releases the marks that Update mode set on Load by
    ''' writing 0 for both the document and its items.
    ''' </summary>
    Private Sub Mat_VlezniFakt_Stavki_663660_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Funkcionet_Perbashketa._MatFinDok_IN_Edit_mode(Par_OldFID, 0)
        Funkcionet_Perbashketa._MatStavki_IN_Edit_mode(Par_OldFID, 0)
    End Sub
    ''' <summary>
    ''' With at least one grid row, F5, F9 and Escape go through PerformClick, so the print, save
    ''' and cancel buttons run their own Click handlers. With no rows, only Escape does anything,
    ''' and it closes the form directly without the cancel button's handler.
    ''' </summary>
    Private Sub Mat_VlezniFakt_Stavki_663660_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If DG.Rows.Count > 0 Then
            Select Case e.KeyCode
                Case Keys.F5
                    Btn_Print.PerformClick()
                Case Keys.F9
                    Btn_Snimi.PerformClick()
                Case Keys.Escape
                    btn_Otkazi.PerformClick()
            End Select
        ElseIf e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Mat_VlezniFakt_Stavki_663660_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' This keeps the current font family and replaces only the size with the value from
        ' application settings.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        Opt_Dob_ddv.Value = Par_Dobavuvac_DDV
        ' "Case Is =" behaves as a plain equality test here, and under Option Compare Text it
        ' ignores letter case.
        Select Case llojforme
            Case Is = "Insert"
                ' Insert mode sets no edit-mode flags, yet FormClosing still writes 0 for
                ' Par_OldFID.
                Lexo_Fillim_Insert()
            Case Is = "Update"
                ' These four steps run in a fixed order: header read, grid fill, totals, then
                ' flags. If any earlier call throws, the edit-mode flags below are never set to 1.
                Lexo_Fillim_Update()
                Update_Mbushe_DG()
                mat_Shumat_Gjithsej()
                ' Flag 1 marks the document header as being edited; FormClosing sets it back to 0
                ' for the same Par_OldFID.
                Funkcionet_Perbashketa._MatFinDok_IN_Edit_mode(Par_OldFID, 1)
                ' The items get the same mark as the header, so both are released together when
                ' the form closes.
                Funkcionet_Perbashketa._MatStavki_IN_Edit_mode(Par_OldFID, 1)

        End Select
    End Sub


End Class
