' Declares the controls of a Windows Forms window and a set of values that code outside the class
' can read and write through public properties. The controls are a data grid with its text and
' check-box columns, a numeric editor with its label, buttons, and a print document paired with a
' preview dialog. Each property simply stores to and returns a private backing field. Three of
' them also convert the value on the way in and out, so a bad input fails when the property is set
' rather than later when the field is used.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports System.Data.SqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinStatusBar

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, like every control field here, so handler methods can attach with
    ''' Handles clauses; assigning a different instance to the field moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents DG_TatimeIN As EnterAsTabDataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The numeric editor is an Infragistics control rather than a standard text box, so its value
    ''' comes back typed as a number.
    ''' </summary>
    Friend WithEvents txt_gjithsejt_harxhime As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' The PrintDocument produces the pages, and PrintPreviewDialog1 can show that same document on
    ''' screen before it is printed.
    ''' </summary>
    Friend WithEvents Print_Label As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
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
    ''' <summary>
    ''' Column9 and Column21 are check-box columns, so their cells hold Boolean values where the
    ''' rest of the columns hold text.
    ''' </summary>
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShites As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShumic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_Sherbim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column41 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Private backing fields for the public properties below. None of them is initialised here, so
    ''' until a setter runs the numbers hold 0, the strings hold Nothing and the dates hold
    ''' Date.MinValue.
    ''' </summary>
    Dim _Par_T_DDV5 As Double
    Dim _Par_T_DDV10 As Double
    Dim _Par_T_DDV18 As Double
    ''' <summary>
    ''' A Date field that is never set stays at 1 January of year 1, not at an empty value, so code
    ''' reading it cannot tell "unset" from that date.
    ''' </summary>
    Dim _Par_DatumPLateno As Date
    Dim _Par_llojFormulari As String
    ''' <summary>
    ''' Stored as Byte although the matching property is Integer, so only values 0 to 255 fit.
    ''' </summary>
    Dim _Par_DobDDV As Byte
    Dim _Par_Plateno As Byte
    Dim _Par_OldFid As String
    Dim _Par_TipDok As String
    Dim _Par_Pr1 As String
    Dim _Par_dobavuvac As String
    Dim _Par_llojForme As String
    ''' <summary>
    ''' Held as a Double even though its property is typed as String; the conversion happens inside
    ''' the property.
    ''' </summary>
    Dim _Par_FakturasoDDV As Double
    Dim _Par_FakturaBr As String
    Dim _Par_Datanal As Date
    Dim _Par_BrDOk As Integer
    Dim _Par_RokDena As Integer

    Public Property Par_T_DDV5() As Double
        Get
            Return _Par_T_DDV5
        End Get
        Set(ByVal value As Double)
            _Par_T_DDV5 = value
        End Set
    End Property

    Public Property Par_T_DDV10() As Double
        Get
            Return _Par_T_DDV10
        End Get
        Set(ByVal value As Double)
            _Par_T_DDV10 = value
        End Set
    End Property

    Public Property Par_T_DDV18() As Double
        Get
            Return _Par_T_DDV18
        End Get
        Set(ByVal value As Double)
            _Par_T_DDV18 = value
        End Set
    End Property

    Public Property Par_DatumPLateno() As Date
        Get
            Return _Par_DatumPLateno
        End Get
        Set(ByVal value As Date)
            _Par_DatumPLateno = value
        End Set
    End Property

    Public Property Par_llojFormulari() As String
        Get
            Return _Par_llojFormulari
        End Get
        Set(ByVal value As String)
            _Par_llojFormulari = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as Integer over a Byte field, which widens on read and narrows on write.
    ''' </summary>
    Public Property Par_DobDDV() As Integer
        Get
            Return _Par_DobDDV
        End Get
        Set(ByVal value As Integer)
            ' CByte throws an OverflowException for anything outside 0–255; for example, setting
            ' 300 or -1 raises the exception and leaves the field unchanged, while 255 is stored
            ' as is.
            _Par_DobDDV = CByte(value)
        End Set
    End Property

    ''' <summary>
    ''' Same Integer-over-Byte arrangement as Par_DobDDV, with the same 0–255 limit.
    ''' </summary>
    Public Property Par_Plateno() As Integer
        Get
            Return _Par_Plateno
        End Get
        Set(ByVal value As Integer)
            ' The range check happens here, when the value is set, not when it is later read.
            _Par_Plateno = CByte(value)
        End Set
    End Property

    Public Property Par_OldFid() As String
        Get
            Return _Par_OldFid
        End Get
        Set(ByVal value As String)
            _Par_OldFid = value
        End Set
    End Property

    Public Property Par_TipDok() As String
        Get
            Return _Par_TipDok
        End Get
        Set(ByVal value As String)
            _Par_TipDok = value
        End Set
    End Property

    Public Property Par_Pr1() As String
        Get
            Return _Par_Pr1
        End Get
        Set(ByVal value As String)
            _Par_Pr1 = value
        End Set
    End Property

    Public Property Par_dobavuvac() As String
        Get
            Return _Par_dobavuvac
        End Get
        Set(ByVal value As String)
            _Par_dobavuvac = value
        End Set
    End Property

    ''' <summary>
    ''' VB names are case-insensitive, so the lower-case "forme" in the property name still refers
    ''' to the same thing as the field _Par_llojForme.
    ''' </summary>
    Public Property Par_llojforme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(ByVal value As String)
            _Par_llojForme = value
        End Set
    End Property

    ''' <summary>
    ''' A string-typed facade over a numeric field, so callers pass text and the value is parsed at
    ''' assignment.
    ''' </summary>
    Public Property Par_FakturasoDDV() As String
        Get
            ' CStr formats the Double with the current culture, so the decimal separator in the
            ' returned text depends on the machine's regional settings.
            Return CStr(_Par_FakturasoDDV)
        End Get
        Set(ByVal value As String)
            ' CDbl parses using the current culture and throws an InvalidCastException for text
            ' that is not a number, such as "abc". With a period as decimal separator, "12.5" is
            ' stored as 12.5 and read back as "12.5".
            _Par_FakturasoDDV = CDbl(value)
        End Set
    End Property

    Public Property Par_FakturaBr() As String
        Get
            Return _Par_FakturaBr
        End Get
        Set(ByVal value As String)
            _Par_FakturaBr = value
        End Set
    End Property

    ''' <summary>
    ''' A plain Date pass-through; like Par_DatumPLateno it reads as Date.MinValue until something
    ''' assigns it.
    ''' </summary>
    Public Property Par_Datanal() As Date
        Get
            Return _Par_Datanal
        End Get
        Set(ByVal value As Date)
            _Par_Datanal = value
        End Set
    End Property

    ''' <summary>
    ''' Matches its field _Par_BrDOk despite the different capitalisation, because VB identifiers
    ''' ignore case.
    ''' </summary>
    Public Property Par_BrDok() As Integer
        Get
            Return _Par_BrDOk
        End Get
        Set(ByVal value As Integer)
            _Par_BrDOk = value
        End Set
    End Property

    ''' <summary>
    ''' Plain Integer pass-through with no range check, so zero or negative values are stored
    ''' exactly as given.
    ''' </summary>
    Public Property Par_RokDena() As Integer
        Get
            Return _Par_RokDena
        End Get
        Set(ByVal value As Integer)
            _Par_RokDena = value
        End Set
    End Property
End Class
