' Declares the controls and two settable values of a Windows Forms form. The controls are
' Infragistics text, numeric and date editors, drop-down combos, buttons, labels and a panel, plus
' a grid with text-box columns and a context menu strip with one item. Every control is a Friend
' WithEvents field, so any method of the class whose Handles clause names one of them is wired to
' that control's events once the field is assigned. The two public properties carry an Integer and
' a DateTime into the form from whoever holds the instance. Because the class is Partial, these
' declarations merge at compile time with any other Partial declaration of MatEX_Poracka_Stavki.
Imports Infragistics.Win
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports System.Data.OleDb

Partial Public Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents means that assigning a new instance to any of these fields detaches
    ''' Handles-clause handlers from the old control and attaches them to the new one. Setting a
    ''' field to Nothing stops its events from reaching those handlers.
    ''' </summary>
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents A_Naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_barkod As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_rbr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Poracka_BR As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Pr1_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Despite the cmb_ prefix, this is a date editor and not a combo box.
    ''' </summary>
    Friend WithEvents cmb_Data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txt_PR1_konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents VV_Rabat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_Vkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Kup_Konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_VidDOK As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Br_Dok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' Typed as EnterAsTabDataGridView, so code in this class reaches that type's own members
    ''' through DG directly, with no cast.
    ''' </summary>
    Friend WithEvents DG As EnterAsTabDataGridView
    Friend WithEvents txt_Opis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents txt_GUIoo As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' UltraCombo is an Infragistics drop-down whose list is shown as a grid of rows and columns,
    ''' unlike the plain text editors declared above.
    ''' </summary>
    Friend WithEvents cmb_komercialist As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_FakturaOpis As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Kupuvac_Rabat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Menu_DG As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The identifier uses Cyrillic letters, which Visual Basic accepts in names. Any Handles
    ''' clause or code that refers to it must spell it exactly as declared.
    ''' </summary>
    Friend WithEvents ПромениДеталиНаАртикалToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' Also a date editor despite its cmb_ prefix, separate from cmb_Data, so each holds its own
    ''' date value.
    ''' </summary>
    Friend WithEvents cmb_data_porosi As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents VV_Vkupno_SoRabat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Each of these grid columns is a DataGridViewTextBoxColumn, so its cells are edited through a
    ''' text box whatever value type they hold. Code that reads a cell must convert the value
    ''' itself.
    ''' </summary>
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zaliha As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Auto-implemented, so it holds 0 until assigned. Being Public, it can be set on the form
    ''' instance by any code that holds a reference to it.
    ''' </summary>
    Public Property Par_PrejFurnitori As Integer

    ''' <summary>
    ''' DateTime is a value type, so until assigned this holds DateTime.MinValue rather than
    ''' Nothing. A check for "not set" has to compare against that value, not test for null.
    ''' </summary>
    Public Property Par_DatumOD_Porosia As DateTime
End Class
