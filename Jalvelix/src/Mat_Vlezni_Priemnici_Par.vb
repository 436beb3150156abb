' Sets up a purchase-receipt entry form. Callers first set the document id, the form mode and the
' item flag, then call Fillimi_Formes, which reads all three. Fillimi_Formes adapts the form to
' two settings flags, fills the combo boxes, and then loads an existing document for the update
' modes or leaves the fields blank for insert. With Option Compare Text, every string comparison
' in the class ignores case.
Option Compare Text

Imports Telerik.WinControls

Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    Friend WithEvents UltraButton7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txt_TrosociVkupno As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_drugo_iznos As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraButton9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_Drugo As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Transport_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Transport_DDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Osig_Iznos_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Osig_Iznos_DDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_drugo_iznos_DDV18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_drugo_iznos_DDV5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_BrDok As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lbl6695 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_6695 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lbl66918 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_66918 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents lbl669vk As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_669vk As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents chk_dob As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_Analitika As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmb_datado As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents chk_Plateno_Kesh As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_Osn_0 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_6690 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txt_66910 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Pren_DDV_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_Osn_10 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txt_kontrola As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents cmb_marza As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel


    Public Property Par_Analitika As String

    Public Property OldFID As String
    Public Property BrDok As Int32
    ''''''' Dok_ID property ke go sodrzi vo sebe ID brojot koj go zema od UPDATE_STAVKI ili INSERT_-a UPSERT_-a MAGACIN-i
    ''''' REFERENCA NA SITE TABELI OD MATERIJALNO PRIEMNICI
    Public Property Dok_ID As Integer


    ''''' property Llojforme eden od tri mozni vrednosti INSERT UPDATE UPDATEP
    Public Property llojforme() As String
        Get
            ' Fillimi_Formes compares this value against "update", "updateP" and "insert" without
            ' regard to case, so "UPDATE" and "update" take the same branch. Any other value
            ' matches no branch: nothing is loaded and all fields stay editable.
            Return _llojForme
        End Get
        Set(ByVal Value As String)
            _llojForme = Value
        End Set
    End Property

    ''''' property Stavki ja nosi vistinskata vrednost koja go vrakja budista 1,0
    Public Property Stavki As Byte


    ''' <summary>
    ''' Call this only after llojforme, Stavki and Dok_ID are set. All combo boxes are filled before
    ''' load_Update runs, and cmb_vrsta_Dok is set only at the very end.
    ''' </summary>
    Public Sub Fillimi_Formes()

        ' A Firma_EdbMK setting of 0 turns DDVMK off and calls Regullo_Formen_NeeDDV to reshape
        ' the form. Any other value, not just 1, turns DDVMK on.
        If My.Settings.Firma_EdbMK = 0 Then
            Me.DDVMK = False
            Call Regullo_Formen_NeeDDV()
        Else
            DDVMK = True  ' TESTIRANJ
        End If
        ' Only a Prg_Fin_Subanalitika value of exactly 1 fills the analytics combo. With 0, 2 or
        ' any other value, the combo and its label UltraLabel30 are hidden instead.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            Call mbush_cmb_Analitika()
        Else
            cmb_Analitika.Visible = False
            UltraLabel30.Visible = False
        End If

        Call mbush_cmb_Vrstadok()
        Call mbush_cmb_Dobavuvac()
        Call mbush_cmb_usluga()
        Call mbush_cmb_Kamata()
        ' Focus is placed on cmb_usluga before the transport, insurance and other combos are
        ' filled, so those later fills run while cmb_usluga already holds focus.
        cmb_usluga.Select()
        cmb_usluga.Focus()

        Call mbush_cmb_Transport()
        Call mbush_cmb_Osiguruvanje()

        Call mbush_cmb_Drugo()

        Select Case llojforme


            ' Both branches load the document and show btn_stavki. A nonzero Stavki also hides
            ' btn_prodolzi. For example, Stavki = 1 loads Dok_ID, shows btn_stavki and hides
            ' btn_prodolzi, while Stavki = 0 leaves btn_prodolzi as it was.
            Case "update"
                If Stavki = 0 Then
                    Call load_Update(Dok_ID)
                    btn_stavki.Visible = True
                Else
                    Call load_Update(Dok_ID)
                    btn_stavki.Visible = True
                    btn_prodolzi.Visible = False
                End If
            ' This mode loads exactly as "update" does. It then locks the service, supplier,
            ' invoice number, date and payment term fields, so only the remaining fields can be
            ' changed.
            Case "updateP"

                If Stavki = 0 Then
                    Call load_Update(Dok_ID)
                    btn_stavki.Visible = True
                Else
                    Call load_Update(Dok_ID)
                    btn_stavki.Visible = True
                    btn_prodolzi.Visible = False
                End If
                cmb_usluga.ReadOnly = True
                cmb_Dobavuvac.ReadOnly = True
                txt_fakturabr.ReadOnly = True
                cmb_data.ReadOnly = True
                txt_rokplacanje.ReadOnly = True
            ' Insert mode does nothing beyond the shared setup, so no record is loaded and every
            ' field stays editable.
            Case "insert"

        End Select
        ' This runs in every mode after the Select Case. It overwrites whatever value load_Update
        ' or an earlier step left in cmb_vrsta_Dok, so the document type always ends up as this
        ' fixed code.
        cmb_vrsta_Dok.Value = "000005"

    End Sub


End Class
