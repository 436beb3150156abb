' The fields of the controls that Mat_Kat_Art_NewPar's InitializeComponent (Mat_Kat_Art_NewPar.Designer.vb) creates
' and its other files use.
Partial Class Mat_Kat_Art_NewPar

    ''' <summary>
    ''' WithEvents lets any partial file of this form attach handlers with a Handles clause. A
    ''' Handles clause cannot name a field that lacks WithEvents, so dropping the modifier breaks
    ''' compilation wherever one refers to it.
    ''' </summary>
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents oe_minus As Infragistics.Win.UltraWinEditors.UltraPictureBox
    ''' <summary>
    ''' A click here runs oe_plus_Click, which calls oe_Plusklick. Because the handler is bound by
    ''' name through Handles, renaming or removing this field breaks that binding.
    ''' </summary>
    Friend WithEvents oe_plus As Infragistics.Win.UltraWinEditors.UltraPictureBox
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
