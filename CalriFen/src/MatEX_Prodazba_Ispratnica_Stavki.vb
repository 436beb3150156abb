' Designer-generated part of a Windows Forms form that declares its controls, its grid columns and
' private state fields, and holds its constructor and Dispose override. The constructor calls
' InitializeComponent before anything else, so every control field is set once the form exists.
' Dispose frees the components container only on an explicit dispose and always hands off to the
' base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers declared with Handles attach to these controls; assigning a
    ''' new object to such a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_clen32 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_SubKupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' Columns for a DataGridView; each is a text column except Column19, which holds check boxes.
    ''' </summary>
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zaliha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public, so any caller may fill it; until assigned it is Nothing and has no length.
    ''' </summary>
    Public Par_IspFakt() As String

    ''' <summary>
    ''' Private parameter fields start at their type defaults: Nothing for strings, 0 for numbers
    ''' and False for Booleans.
    ''' </summary>
    Private _Par_llojForme As String
    Private _Par_TipDok As String
    Private _Par_OldFID As String
    Private _Par_BrDok As Integer
    Private _Par_FakturaBr As String
    Private _Par_ProdaznoMesto As String
    Private _Par_Kupuvac As String
    Private _Par_DatumOD As Date
    ''' <summary>
    ''' Byte limits this value to 0 through 255.
    ''' </summary>
    Private _Par_Clen32 As Byte

    Private _Par_Kurs As Double
    Private _Par_Valuta As [String]
    Private _Par_Opis As String
    Private _Par_komercialist As String
    Private DDVMK As Boolean
    Private PrintFID As String

    ''' <summary>
    ''' Dim at class level declares a Private field, just like the Private lines around it.
    ''' </summary>
    Dim _Par_MultiOE As Integer
    Private _Par_SubKupuvac As String
    ''' <summary>
    ''' Double working values that start at 0 until code assigns them.
    ''' </summary>
    Private M_kolicina As Double
    Private M_cena_bezDDV As Double
    Private M_cena_soDDV As Double
    Private M_RabatPosto As Double
    Private M_Rabat_den As Double
    Private M_ProdCena_bezDDV As Double
    Private M_ProdCena_soDDV As Double
    Private M_Iznos_bezDDV As Double
    Private M_Iznos_soDDV As Double
    Private M_DDV As Double
    Private M_DDVStapka As Double
    Private M_Dev_Cena As Double
    Private M_Dev_Iznos As Double
    Private M_Gar_Cena As Double

    Private _datatime As DateTime
    ''' <summary>
    ''' Dim makes this Private too; it starts as False.
    ''' </summary>
    Dim a_U_Shtyp_Fiskalna As Boolean

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base Dispose still runs even if freeing the components throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone; components may also be Nothing if the designer created no container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form then releases its own window handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
