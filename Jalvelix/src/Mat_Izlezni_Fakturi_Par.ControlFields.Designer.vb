Partial Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_stavki As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkbox_clen32 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents txt_uslugaIznos5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_Kupuvac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb_Usluga5 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_ProdMesto As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_ProdVredBezDDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents grp_Usluga As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txt_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_DDV_5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_rokplacanje As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_IznosFaktura As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_brdok As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_data As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents cmb_Kupuvac As Infragistics.Win.UltraWinGrid.UltraCombo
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
    Friend WithEvents lbl_ProdMesto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_ProdVredBezDDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_DataDo As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_BrFakt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_UslugaDDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_7_5 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb_7_10 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txt_UslugaDDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_Usluga As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_uslugaIznos18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_Usluga18 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_vrsta_Dok As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_analitika As Infragistics.Win.UltraWinGrid.UltraCombo

End Class
