' Holds the declarations of one part of a partial Windows Forms form: its Infragistics editors,
' combos, buttons, check boxes and labels, plus four plain values that code outside this part can
' set or read. The properties only store and return their backing fields, with no checks or side
' effects. Option Compare Text makes string comparisons in this file case-insensitive, including
' the =, <>, Like and InStr operations. So any string test added here treats differently cased
' text as equal.
Option Compare Text

Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient

Partial Public Class Mat_Vlezni_trosoci_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the assembly. WithEvents lets Handles
    ''' clauses bind to the control held in the field. Assigning a new instance to the field moves
    ''' those handlers onto the new control.
    ''' </summary>
    Friend WithEvents btn_Dobavuvac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_usluga As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_Nab_VredBezDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Pren_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Pren_DDV_5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_rokplacanje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_IznosFaktura As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txt_fakturabr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_Dobavuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_vrsta_Dok As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_usluga As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Kamata As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_Kamata As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_kamata As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Osn_5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Osn_18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_datado As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Analitika As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Check editors expose a Checked state. Nothing in this part reads it, so its effect depends
    ''' on the code that uses the control.
    ''' </summary>
    Friend WithEvents chk_Plateno_Kesh As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txt_arhiv_br As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Pren_DDV_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Osn_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_ProdMesto1 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_kontrola As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents chk_Dobavuvac_NeeDDV As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' Pass-through property: any string, including Nothing, is stored as given, and reads return
    ''' exactly the last value set.
    ''' </summary>
    Public Property OldFID() As String
        Get
            Return _OldFID
        End Get
        Set(ByVal value As String)
            _OldFID = value
        End Set
    End Property
    ''' <summary>
    ''' A String field defaults to Nothing, so reading OldFID before any assignment returns Nothing.
    ''' </summary>
    Private _OldFID As String
    Public Property BrDok() As Integer
        Get
            Return _BrDok
        End Get
        Set(ByVal value As Integer)
            _BrDok = value
        End Set
    End Property
    ''' <summary>
    ''' An Integer field defaults to 0, so BrDok reads 0 until a caller assigns it.
    ''' </summary>
    Private _BrDok As Integer

    Public Property Dok_ID() As Integer
        Get
            Return _Dok_ID
        End Get
        Set(ByVal value As Integer)
            _Dok_ID = value
        End Set
    End Property
    ''' <summary>
    ''' Dok_ID also starts at 0, so a value of 0 cannot by itself show whether it was ever set.
    ''' </summary>
    Private _Dok_ID As Integer

    ''' <summary>
    ''' VB identifiers are case-insensitive, so llojforme and _llojForme differ from other members
    ''' only by the underscore. With Option Compare Text this also applies to string comparisons on
    ''' the stored value.
    ''' </summary>
    Public Property llojforme() As String
        Get
            Return _llojForme
        End Get
        Set(ByVal value As String)
            _llojForme = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing until llojforme is assigned.
    ''' </summary>
    Private _llojForme As String
End Class
