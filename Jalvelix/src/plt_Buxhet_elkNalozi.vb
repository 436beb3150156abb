' Declares the controls of a partial Windows Forms form as fields: Infragistics numeric, date,
' combo, masked and text editors, labels, group boxes and buttons, plus one grid of type
' Jalvelix.EnterAsTabDataGridView. Every field is Friend WithEvents, so code in the same assembly
' can reach each control, and methods can attach to its events with Handles clauses. No logic runs
' here, and each field stays Nothing until a control is assigned to it.
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting.Processing
Imports Infragistics.Win.UltraWinGrid
Partial Public Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different control to it moves any Handles-bound
    ''' handlers from the old control to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents v_Baranjebr As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' v_Datum and v_DatumValuta are two separate date editors, so each keeps its own value and
    ''' raises its own events.
    ''' </summary>
    Friend WithEvents v_Datum As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents v_DatumValuta As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents v_VidObrazec As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The p_ text editors here and below are separate controls, so their values are independent
    ''' and nothing in this file keeps them in step.
    ''' </summary>
    Friend WithEvents p_SmetkaPrimac As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents l_t_celDozn As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_celdoznaka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_t_naziv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_naziv As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_t_Smetka As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_t_rashkonto As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_t_datados As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_t_Podprogram As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_podprograma As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_t_EDB As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents t_danocenProj As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' Grouping controls inside group boxes affects only layout and containment; the fields
    ''' themselves are still reachable directly on the form.
    ''' </summary>
    Friend WithEvents UltraGroupBox2 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents btn_PNazivPrimac As Infragistics.Win.Misc.UltraButton
    Friend WithEvents p_Povikuvanje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    ''' <summary>
    ''' p_Iznos is a numeric editor, unlike most p_ fields, which are text editors.
    ''' </summary>
    Friend WithEvents p_Iznos As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents l_P_nacin As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_P_PodPrograma As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_Podprogram As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_P_prihodsmetka As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_Prihodnasmetka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_P_uplatsmet As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_UplatSmetka As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_P_EDB As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_DanBroj As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_P_naziv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_NazivPrimac As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_P_Banka As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_BankaPrimac As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_P_smetka As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents l_P_Povikuvanje As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' DG is the only field whose type comes from the Jalvelix namespace rather than from Windows
    ''' Forms or Infragistics.
    ''' </summary>
    Friend WithEvents DG As Jalvelix.EnterAsTabDataGridView
    ''' <summary>
    ''' Each button field is WithEvents, so its Click event can be wired with a Handles clause on
    ''' the handling method.
    ''' </summary>
    Friend WithEvents btn_NovUpis As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' v_KontrolnaSuma is a numeric editor, like v_Baranjebr and p_Iznos.
    ''' </summary>
    Friend WithEvents v_KontrolnaSuma As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents btn_smimi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_brishi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_snimidiskte As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_stampaj As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_izlez As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' c_Datadospevanost is the only masked editor, so whatever mask it is given limits what the
    ''' user can type into it.
    ''' </summary>
    Friend WithEvents c_Datadospevanost As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents C_Smetka As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents p_nacin As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' t_Konto is an UltraCombo from UltraWinGrid, a grid-based dropdown, unlike the
    ''' UltraComboEditor type used by C_Smetka, p_nacin and v_VidObrazec.
    ''' </summary>
    Friend WithEvents t_Konto As Infragistics.Win.UltraWinGrid.UltraCombo
    ''' <summary>
    ''' t_RBR is a plain text editor, so any number it holds reaches code as text.
    ''' </summary>
    Friend WithEvents t_RBR As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents l_P_LicKart As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents p_LicnaKarta As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btn_Izmeni As Infragistics.Win.Misc.UltraButton
    Friend WithEvents L_TRZ_ID As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' The declarations end with labels; declaring these fields WithEvents also lets their events
    ''' be wired with Handles clauses.
    ''' </summary>
    Friend WithEvents l_Int_tip As Infragistics.Win.Misc.UltraLabel
End Class
