' Declares the fields of a Windows Forms form: its designer-created grid columns, panels, timers,
' print document and refresh button, and its private working state, which all start at their
' default values. Because the file uses Option Compare Text, every string comparison with = or
' Like in this file ignores letter case, so "ABC" equals "abc". The Dispose override releases the
' components container before the base form disposes itself.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Net.Mail
Imports System.Data
Imports System.Management
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Imports CoreScanner
Imports SnapIn.ecr

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are declared WithEvents, any method in the class can handle their events with
    ''' a Handles clause, and reassigning a field rewires those handlers.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These Infragistics panels are layout containers created by the designer; changing their
    ''' declarations by hand can break the designer's regenerated code.
    ''' </summary>
    Friend WithEvents UltraPanel2 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel5 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel8 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel10 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel9 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel7 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel6 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel4 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel11 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraPanel12 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' When Print is called, a PrintDocument raises PrintPage once for each page until the handler
    ''' sets HasMorePages to False.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This second timer is declared separately, so its Tick events can run at an interval
    ''' different from Timer2.
    ''' </summary>
    Friend WithEvents TimerConnection As System.Windows.Forms.Timer
    Friend WithEvents btn_refresh_Art As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' A Byte holds only 0 to 255, and assigning a value outside that range throws an
    ''' OverflowException.
    ''' </summary>
    Private _Par_PrejIspratnice As Byte
    ''' <summary>
    ''' Until code assigns these DataTables they are Nothing, so any access before that throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _Par_TeDhenat As DataTable
    Private Lex_ProdMesto As String
    Private lex_Arketari As String

    Private __BarCodi As String
    Private DT_Art As DataTable
    Private _Artikli_U_Gjet As Byte
    ''' <summary>
    ''' It starts as False until some code sets it.
    ''' </summary>
    Private a_U_Shtyp_Fiskalna As Boolean
    ''' <summary>
    ''' A Dim at class level is Private. Because the field is not WithEvents, its events need
    ''' AddHandler rather than Handles.
    ''' </summary>
    Dim listbox1 As ListBox
    ''' <summary>
    ''' It starts at 0 until some code assigns it.
    ''' </summary>
    Dim Klient_IDja As Integer
    Private _ScanBarcodi As String
    Private _nrsc As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from the finalizer and managed objects are
            ' left alone. AndAlso skips the check when components is Nothing, so no null access
            ' occurs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
