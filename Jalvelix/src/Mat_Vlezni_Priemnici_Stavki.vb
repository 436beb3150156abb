' Declares a Windows Forms form's controls and a set of values that callers set on it. The
' controls are Infragistics numeric editors with their labels, a grid's text columns, a context
' menu with one item, and a button. Each property below is a plain pass-through to its own private
' field, with no validation, change notification or side effect, so whatever a caller assigns is
' read back unchanged and the properties can be set in any order. Unassigned values keep the
' language defaults: Nothing for String, 0 for Integer and 0.0 for Double. Three properties expose
' Double fields as String and convert on every get and set.
Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The field is declared WithEvents so that a method can subscribe to this editor's events with
    ''' a Handles clause, and the same holds for every control field in this block. Reassigning a
    ''' WithEvents field detaches the handlers from the old control and attaches them to the new
    ''' one.
    ''' </summary>
    Friend WithEvents V_Pro_Vkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents V_Vkup_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents V_Vkup_DDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents V_Planski_Razlika As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' This context menu owns the item declared next. The item's identifier is spelled in Cyrillic,
    ''' so any code that refers to it must use that exact spelling.
    ''' </summary>
    Friend WithEvents DG_Menu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ПромениДеталиНаАртикалToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents V_Vkup_DDV10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Vkup_Osn10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' These are text columns for a DataGridView. Their numbers run out of sequence, so a column's
    ''' number says nothing about its position in the grid, which depends on the order the columns
    ''' are added and on their DisplayIndex.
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
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These descriptively named columns sit among the numbered ones. Like the others they are
    ''' DataGridViewTextBoxColumn, so their cells show and edit values as formatted text whatever
    ''' the type of the underlying data.
    ''' </summary>
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShites As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShumic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_Sherbim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These editors use a txt_ prefix, while those above use V_ or no prefix (Vkup_Osn10). A
    ''' search for related controls has to cover each spelling.
    ''' </summary>
    Friend WithEvents txt_Osnovica0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Osnovica10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Vlezen_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The button is declared WithEvents so that its Click event can be handled through a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents btn_Osnsred As Infragistics.Win.Misc.UltraButton

#Region "Const"

#End Region

#Region "Variables"

    ''' <summary>
    ''' This backing field stays Nothing until a caller assigns Par_Analitika.
    ''' </summary>
    Private _Par_Analitika As String
    ''' <summary>
    ''' This is a public read/write pass-through, and every property below follows the same pattern.
    ''' None computes a value of its own, so any non-default value has to be assigned before the
    ''' form's code reads it.
    ''' </summary>
    Public Property Par_Analitika() As String
        Get
            Return Me._Par_Analitika
        End Get
        Set(value As String)
            Me._Par_Analitika = value
        End Set
    End Property

    ''' <summary>
    ''' The Integer defaults to 0, so an unset Par_PlatenoKesh reads as 0 rather than failing, and 0
    ''' cannot be told apart from a value that was never assigned.
    ''' </summary>
    Private _Par_PlatenoKesh As Integer
    Public Property Par_PlatenoKesh() As Integer
        Get
            Return Me._Par_PlatenoKesh
        End Get
        Set(value As Integer)
            Me._Par_PlatenoKesh = value
        End Set
    End Property

    Private _Par_Rok As Integer
    Public Property Par_Rok() As Integer
        Get
            Return Me._Par_Rok
        End Get
        Set(value As Integer)
            Me._Par_Rok = value
        End Set
    End Property

    Private _Par_Old_FID As String
    Public Property Par_Old_FID() As String
        Get
            Return Me._Par_Old_FID
        End Get
        Set(value As String)
            Me._Par_Old_FID = value
        End Set
    End Property


    ''' <summary>
    ''' Double amounts default to 0.0, so an unset amount adds zero to any sum that reads it. For
    ''' example, with only Par_TransportIznos set to 50, adding Par_OsigIznos gives 50.
    ''' </summary>
    Private _Par_TransportIznos As Double
    Public Property Par_TransportIznos() As Double
        Get
            Return Me._Par_TransportIznos
        End Get
        Set(value As Double)
            Me._Par_TransportIznos = value
        End Set
    End Property

    ''' <summary>
    ''' This value is stored independently of Par_TransportIznos. Nothing here keeps the split
    ''' amounts consistent with the total, so a caller that changes one must update the related ones
    ''' itself.
    ''' </summary>
    Private _Par_TransportIznos_DDV5 As Double
    Public Property Par_TransportIznos_DDV5() As Double
        Get
            Return Me._Par_TransportIznos_DDV5
        End Get
        Set(value As Double)
            Me._Par_TransportIznos_DDV5 = value
        End Set
    End Property


    Private _Par_TransportIznos_DDV18 As Double
    Public Property Par_TransportIznos_DDV18() As Double
        Get
            Return Me._Par_TransportIznos_DDV18
        End Get
        Set(value As Double)
            Me._Par_TransportIznos_DDV18 = value
        End Set
    End Property


    Private _Par_OsigIznos As Double
    Public Property Par_OsigIznos() As Double
        Get
            Return Me._Par_OsigIznos
        End Get
        Set(value As Double)
            Me._Par_OsigIznos = value
        End Set
    End Property

    Private _Par_OsigIznos_DDV18 As Double
    Public Property Par_OsigIznos_DDV18() As Double
        Get
            Return Me._Par_OsigIznos_DDV18
        End Get
        Set(value As Double)
            Me._Par_OsigIznos_DDV18 = value
        End Set
    End Property


    Private _Par_OsigIznos_DDV5 As Double
    Public Property Par_OsigIznos_DDV5() As Double
        Get
            Return Me._Par_OsigIznos_DDV5
        End Get
        Set(value As Double)
            Me._Par_OsigIznos_DDV5 = value
        End Set
    End Property

    ''' <summary>
    ''' Par_TroshokIznos has no companion split properties, unlike the transport, Osig and Drugo
    ''' amounts.
    ''' </summary>
    Private _Par_TroshokIznos As Double
    Public Property Par_TroshokIznos() As Double
        Get
            Return Me._Par_TroshokIznos
        End Get
        Set(value As Double)
            Me._Par_TroshokIznos = value
        End Set
    End Property


    Private _Par_DrugoIznos As Double
    Public Property Par_DrugoIznos() As Double
        Get
            Return Me._Par_DrugoIznos
        End Get
        Set(value As Double)
            Me._Par_DrugoIznos = value
        End Set
    End Property

    Private _Par_DrugoIznos_DDV18 As Double
    Public Property Par_DrugoIznos_DDV18() As Double
        Get
            Return Me._Par_DrugoIznos_DDV18
        End Get
        Set(value As Double)
            Me._Par_DrugoIznos_DDV18 = value
        End Set
    End Property


    Private _Par_DrugoIznos_DDV5 As Double
    Public Property Par_DrugoIznos_DDV5() As Double
        Get
            Return Me._Par_DrugoIznos_DDV5
        End Get
        Set(value As Double)
            Me._Par_DrugoIznos_DDV5 = value
        End Set
    End Property

    ''' <summary>
    ''' String values such as this default to Nothing. Code that calls string methods on them must
    ''' allow for Nothing when no caller has set them, because calling an instance method on Nothing
    ''' throws NullReferenceException.
    ''' </summary>
    Private _Par_TransportKonto As String
    Public Property Par_TransportKonto() As String
        Get
            Return Me._Par_TransportKonto
        End Get
        Set(value As String)
            Me._Par_TransportKonto = value
        End Set
    End Property


    Private _Par_TransportBrdok As String
    Public Property Par_TransportBrdok() As String
        Get
            Return Me._Par_TransportBrdok
        End Get
        Set(value As String)
            Me._Par_TransportBrdok = value
        End Set
    End Property

    Private _Par_OsigKonto As String
    Public Property Par_OsigKonto() As String
        Get
            Return Me._Par_OsigKonto
        End Get
        Set(value As String)
            Me._Par_OsigKonto = value
        End Set
    End Property

    Private _Par_OsigBrdok As String
    Public Property Par_OsigBrdok() As String
        Get
            Return Me._Par_OsigBrdok
        End Get
        Set(value As String)
            Me._Par_OsigBrdok = value
        End Set
    End Property

    Private _Par_DrugoBrDok As String
    Public Property Par_DrugoBrDok() As String
        Get
            Return Me._Par_DrugoBrDok
        End Get
        Set(value As String)
            Me._Par_DrugoBrDok = value
        End Set
    End Property

    Private _Par_DrugoKonto As String
    Public Property Par_DrugoKonto() As String
        Get
            Return Me._Par_DrugoKonto
        End Get
        Set(value As String)
            Me._Par_DrugoKonto = value
        End Set
    End Property

    ''' <summary>
    ''' BrDokUpdate and BrDokUpdateID are separate Integers, both 0 until set, and nothing here
    ''' links one to the other.
    ''' </summary>
    Private _BrDokUpdate As Integer
    Public Property BrDokUpdate() As Integer
        Get
            Return Me._BrDokUpdate
        End Get
        Set(value As Integer)
            Me._BrDokUpdate = value
        End Set
    End Property

    Private _Par_DobDDVMK As Integer
    Public Property Par_DobDDVMK() As Integer
        Get
            Return Me._Par_DobDDVMK
        End Get
        Set(value As Integer)
            Me._Par_DobDDVMK = value
        End Set
    End Property

    Private _BrDokUpdateID As Integer
    Public Property BrDokUpdateID() As Integer
        Get
            Return Me._BrDokUpdateID
        End Get
        Set(value As Integer)
            Me._BrDokUpdateID = value
        End Set
    End Property

    ''' <summary>
    ''' TipDok holds any text the caller supplies. No check limits it to particular values.
    ''' </summary>
    Private _TipDok As String
    Public Property TipDok() As String
        Get
            Return Me._TipDok
        End Get
        Set(value As String)
            Me._TipDok = value
        End Set
    End Property

    Private _Pr1 As String
    Public Property Pr1() As String
        Get
            Return Me._Pr1
        End Get
        Set(value As String)
            Me._Pr1 = value
        End Set
    End Property

    Private _dobavuvac As String
    Public Property dobavuvac() As String
        Get
            Return Me._dobavuvac
        End Get
        Set(value As String)
            Me._dobavuvac = value
        End Set
    End Property

    ''' <summary>
    ''' The field is spelled _llojForme and the property llojforme. VB identifiers are
    ''' case-insensitive, so llojForme and llojforme name the same property.
    ''' </summary>
    Private _llojForme As String
    Public Property llojforme() As String
        Get
            Return Me._llojForme
        End Get
        Set(value As String)
            Me._llojForme = value
        End Set
    End Property

    ''' <summary>
    ''' The backing field is a Double while the property is a String. The implicit conversions in
    ''' the getter and setter compile only with Option Strict Off.
    ''' </summary>
    Private _FakturasoDDV As Double
    ''' <summary>
    ''' Get converts the stored Double to text in the current culture, so an unset value reads back
    ''' as "0". Set parses the incoming text into a Double, so text that is not a number throws
    ''' InvalidCastException at assignment, not when the value is read.
    ''' </summary>
    Public Property FakturasoDDV() As String
        Get
            Return Me._FakturasoDDV
        End Get
        Set(value As String)
            ' Where the current culture uses a dot as the decimal separator, assigning "118.50"
            ' stores 118.5 and reading it back yields "118.5". The original text, including its
            ' trailing zeros, is not kept.
            Me._FakturasoDDV = value
        End Set
    End Property

    Private _FakturabezDDV As Double
    ''' <summary>
    ''' This property converts the same way as FakturasoDDV, and its field is separate. No relation
    ''' between the two amounts is computed or enforced here.
    ''' </summary>
    Public Property FakturabezDDV() As String
        Get
            Return Me._FakturabezDDV
        End Get
        Set(value As String)
            Me._FakturabezDDV = value
        End Set
    End Property

    Private _Prenesen5DDV As Double
    ''' <summary>
    ''' Prenesen5DDV also round-trips through a Double, so the text read back can differ from the
    ''' text assigned. For example, "7.0" comes back as "7".
    ''' </summary>
    Public Property Prenesen5DDV() As String
        Get
            Return Me._Prenesen5DDV
        End Get
        Set(value As String)
            Me._Prenesen5DDV = value
        End Set
    End Property


#End Region
End Class
