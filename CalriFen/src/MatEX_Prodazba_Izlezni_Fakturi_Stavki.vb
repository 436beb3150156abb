' Declares part of a Windows Forms form: the constructor builds the designer layout, Dispose
' releases the designer's component container and then the base form, and the remaining fields
' hold state for the form's lifetime. The grid column fields are WithEvents, so any handler
' declared with Handles on them attaches automatically when a column object is assigned. The
' numeric fields start at zero and the customer fields start as empty strings or zero, so reading
' them before any assignment yields those values rather than Nothing.
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the designer's InitializeComponent before anything else touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if releasing the component
        ' container throws.
        Try
            ' disposing is False when called from the finalizer, so managed components are
            ' released only on an explicit Dispose; the Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Column19 is a check box column and the columns below hold text; WithEvents lets handlers
    ''' bind to them through Handles clauses.
    ''' </summary>
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column40 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Declarations"

    ''' <summary>
    ''' Public array, so callers can fill it from outside the form; it stays Nothing until assigned.
    ''' </summary>
    Public Par_IspFakt() As String
    Dim DDVMK As Boolean
    Dim PrintFID As String
    Dim newFID As String
    Dim newFIDGUI As String
    Dim M_kolicina As Double
    Dim M_cena_bezDDV As Double
    Dim M_cena_soDDV As Double
    Dim M_RabatPosto As Double
    Dim M_Rabat_den As Double
    Dim M_ProdCena_bezDDV As Double
    Dim M_ProdCena_soDDV As Double
    Dim M_Iznos_bezDDV As Double
    Dim M_Iznos_soDDV As Double
    Dim M_DDV As Double
    Dim M_DDVStapka As Double
    Dim M_Plan_Cena As Double
    Dim M_Plan_Iznos As Double
    Dim M_Gar_cen As Double
    Dim M_Dev_Cena As Double
    Dim M_Dev_Iznos As Double
    Dim v_Vkupno As Double
    Dim V_Prod5 As Double
    Dim V_Prod0 As Double
    Dim V_Prod10 As Double
    Dim V_Prod18 As Double
    Dim V_Rabat As Double
    Dim V_DDV5 As Double
    Dim V_DDV10 As Double
    Dim V_DDV18 As Double
    Dim V_UslVkupno As Double
    Dim V_UslDDV As Double
    Dim V_Usl18BEzDDV As Double
    Dim V_Usl5BezDDV As Double
    Dim V_Usl10BezDDV As Double
    Dim V_Usl0BezDDV As Double
    Dim V_Usl18DDV As Double
    Dim V_Usl10DDV As Double
    Dim V_Usl5DDV As Double
    Dim V_ddvclen32_5 As Double
    Dim V_ddvclen32_18 As Double
    Dim V_Plan_Iznos As Double

    ''' <summary>
    ''' Initialized explicitly so the string fields are empty, not Nothing, before any customer
    ''' values are stored; the Integer fields would be zero anyway.
    ''' </summary>
    Dim Fak_Kupuvac As String = ""
    Dim Fak_Kupuvac_Adresa As String = ""
    Dim Fak_Kupuvac_Mesto As String = ""
    Dim Fak_Kupuvac_ID As Integer = 0
    Dim Fak_Kupuvac_Rabat As Integer = 0

    ''' <summary>
    ''' Private fields: the Date defaults to its minimum value and the Doubles to zero until set.
    ''' </summary>
    Private _datatime As Date
    Private _Nab_Iznos_Bez_DDV As Double
    Private _Nab_Iznos_So_DDV As Double
    Private _Plan_Iznos As Double
#End Region

End Class
