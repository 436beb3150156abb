' Partial Windows Forms class that declares the Infragistics labels, text, numeric, masked, combo
' and check controls of a single record screen, plus one integer property and the form's Load
' handler. The caller sets Par_Vrb_ID, and then the Load handler prepares the form in a fixed
' order. It runs three Rregullo_Baza_ routines, then six mbush_c_ routines named after form
' controls, and finally mbush_Fushat with the stored Par_Vrb_ID. Because mbush_Fushat runs last,
' everything the earlier calls set up is in place before it runs.
Imports Infragistics.Win.UltraWinGrid
Partial Public Class plt_Vraboteni_Pres_det
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets event handlers on this form attach to these controls through Handles
    ''' clauses. It also lets other code in the same assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents T_sifra As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_deled As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Ime As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_prezime As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_embg As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Smetka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents t_deponent As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' UltraCombo is the grid-backed, multi-column dropdown from UltraWinGrid. C_vidRabOdnos uses
    ''' the simpler UltraComboEditor instead, so the two kinds expose different value and row APIs.
    ''' </summary>
    Friend WithEvents C_opstina As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' The date fields use UltraMaskedEdit, so their input is shaped by an input mask rather than
    ''' entered as free text.
    ''' </summary>
    Friend WithEvents c_DataVrabot As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents c_dataPrest As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents c_VidStaz As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_VidRabOdnosDO As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lbl_proc As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_VrstaDejnost As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The amount fields use UltraNumericEditor, which restricts input to numbers.
    ''' </summary>
    Friend WithEvents t_Neto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_Bruto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_Hranarina As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_Odbitoci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_Drugo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_pddDatumDo As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents c_pddOrgan As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents c_BolDataOD As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents c_BolDataDO As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents C_BolOrgan As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_Snimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents C_vidRabOdnos As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_stazGod As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_StazMeseci As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents t_procent As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents c_oznakaZO As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' UltraCheckEditor holds a checked or unchecked state that other code on the form can read.
    ''' </summary>
    Friend WithEvents chk_Pres_OD_Bruto As Infragistics.Win.UltraWinEditors.UltraCheckEditor

    ''' <summary>
    ''' Plain pass-through to _Par_Vrb_ID with no validation. If no caller sets it, the value stays
    ''' at the Integer default of 0, and Load passes that 0 on to mbush_Fushat.
    ''' </summary>
    Public Property Par_Vrb_ID() As Integer
        Get
            Return _Par_Vrb_ID
        End Get
        Set(ByVal value As Integer)
            _Par_Vrb_ID = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for Par_Vrb_ID. The Load handler reads it when the form loads.
    ''' </summary>
    Private _Par_Vrb_ID As Integer

    'evenet od loadot za presmetki
    Private Sub plt_Vraboteni_Pres_det_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'bazi od plati
        Rregullo_Baza_Oslob()
        ' The three Rregullo_Baza_ calls run before any mbush_ call, so their work is finished
        ' before filling begins.
        Rregullo_Baza_VrstDejn()

        Rregullo_Baza_PLT_VID_STAZ()

        ' The six mbush_c_ calls run before mbush_Fushat, so their targets are filled before the
        ' record values are applied.
        mbush_c_BolOrgan()
        mbush_c_opstina()
        mbush_c_pddOrgan()
        mbush_c_vidStaz()
        mbush_c_Vrstadejnost()
        mbush_c_OznakaZO()

        'Za ID od par da ja povika slednata rutina
        mbush_Fushat(Par_Vrb_ID)
    End Sub

End Class
