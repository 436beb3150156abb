Partial Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_Otkazi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents BTN_PRODOLZI As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_EdMera As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_Sop_Proizvod As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_MakProiz As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents txt_MatUsl As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Txt_minZaliha As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Cena_malo_SoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_cena_malo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_CenGolemoSoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Txt_cenaGolemo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_nabCenaSoDDV As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_nabCena As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Grupa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Tarifa As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_cmimiexta1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lnaziv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_cmimiextra0 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_tatim_vlera As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Bkode As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txt_Sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_normativ As Infragistics.Win.Misc.UltraButton

    Friend WithEvents Pic_Box As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Odberi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lbl_PicSelect As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btn_Brish As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_NextSifra As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_NextSifraText As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl_ZaRest As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_ZaRestDane As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_kon_Sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_kon_MZ As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents t_Kon_Golemina As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
End Class
