Partial Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Do As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_OD As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents btn_izlez_print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_exit As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_update As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_print As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_new As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents ReportViewer1 As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraPanel1 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_komercialist As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_In_Komplet As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_In_5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_In_Bez_DDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_brishi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_In_5_Usluga As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_In_Bez_DDV_Usluga As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_vrsta_Dok As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ШтампајФактураToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ДодадиОписToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_Proverka As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ШтампајПресметкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОзначиПЛАТЕНОToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
