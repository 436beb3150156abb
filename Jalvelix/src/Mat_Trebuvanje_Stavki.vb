' Declares the form's editors, labels, buttons and grid, and the Par_ properties that a calling
' screen sets before the form is used. The totals routine reads grid DG and writes the VV_
' editors. The F9 save reads DG together with the account, date, number and invoice editors, and
' Par_llojForme and Par_TipDok decide which branch it takes. On update, Par_OldFID and Par_BrDok
' select the old lines that are deleted before the grid rows are written again. PrintFID keeps the
' ID of the latest save.
Imports System.Data.OleDb
Imports System.Object
Imports MySql.Data.MySqlClient
Imports System.String
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports BarcodeLib
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinMaskedEdit

Partial Public Class Mat_Trebuvanje_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind to them. Assigning a new
    ''' instance to one of these fields detaches its handlers from the old control and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents A_ProdCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents A_Marza As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents A_Naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_barkod As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_NabCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents A_rbr As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents A_sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Its Text is passed unchanged as the invoice number to both the requisition insert and the
    ''' dispatch insert for every saved row.
    ''' </summary>
    Friend WithEvents txt_Faktura_BR As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Btn_Print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Pr1_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' The save passes its Value twice to Insert_Incizo_Stavki and once to
    ''' Insert_Incizo_Stavki_Ispratnica, so all the dates on a saved line come from this one editor.
    ''' </summary>
    Friend WithEvents cmb_DataOD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    ''' <summary>
    ''' This Text and txt_Kup_Konto.Text are the first two accounts passed, in that order, to both
    ''' insert calls. Swapping the two controls would swap the stored accounts.
    ''' </summary>
    Friend WithEvents txt_PR1_konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Only mat_Shumat_Gjithsej writes the VV_ editors. VV_Pro5, VV_Pro18, VV_DDV5 and VV_DDV18
    ''' receive only non-service rows at rate 5 or 18, and VV_UslVkupno and VV_UslDDV receive only
    ''' service rows. VV_Vkupno is the only one passed through rumb.
    ''' </summary>
    Friend WithEvents VV_Pro5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_UslVkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_Rabat As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_Vkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_Pro18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_DDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents VV_UslDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Kup_Emri As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Kup_Konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' It is passed only to the dispatch insert and never to Insert_Incizo_Stavki, so changing it
    ''' affects dispatch lines only.
    ''' </summary>
    Friend WithEvents txt_Usluga_Konto As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Despite the txt_ prefix, this field is an UltraNumericEditor, not a text editor, so code
    ''' that treats it as one of the text boxes must allow for that.
    ''' </summary>
    Friend WithEvents txt_Br_Dok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    ''' <summary>
    ''' The totals and save code read cells by index 0 to 15, not by column name. Adding, removing
    ''' or reordering columns changes which values are summed and saved.
    ''' </summary>
    Friend WithEvents DG As Jalvelix.EnterAsTabDataGridView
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
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents o_option As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel

    ''' <summary>
    ''' These auto-implemented String properties start as Nothing. A caller that never assigns one
    ''' leaves it Nothing, not an empty string, so any code that reads them must handle Nothing.
    ''' </summary>
    Public Property Par_vIDCeni As String
    ''' <summary>
    ''' Under Option Compare Text in the save routine, "insert" and "update" match regardless of
    ''' letter case. Any other value, or Nothing, writes no lines. On update, the save still picks a
    ''' fresh ID for the new lines.
    ''' </summary>
    Public Property Par_llojForme As String
    ''' <summary>
    ''' Only "000150" leads to a write. The same string is also stored as the document type through
    ''' Insert_Incizo_Stavki.
    ''' </summary>
    Public Property Par_TipDok As String
    ''' <summary>
    ''' It is read only in the update branch, where it is paired with Par_BrDok to delete the
    ''' previous dispatch lines first and then the previous requisition lines.
    ''' </summary>
    Public Property Par_OldFID As String

    ''' <summary>
    ''' Par_FakturaBr is an auto-implemented String like the Par_ properties above, so it is also
    ''' Nothing until the calling screen assigns it.
    ''' </summary>
    Public Property Par_FakturaBr As String


End Class
