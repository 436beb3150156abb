' Sets the captions of this Telerik report once, at construction, from the print-language setting;
' with Option Compare Text the comparisons of that setting ignore case, so "sq" selects the same
' branch as "SQ".
Option Compare Text

Public Class Rpt_Zaliha_Browse_Po_Dob

    Sub New()

        ' This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        'Preuzmi jazik od postavki
        Dim prg_Jaz As String = My.Settings.Prg_Print_Jazik

        ' The MK branch is empty, so MK, and any value other than SQ or MKSQ, leaves the captions
        ' set in the designer.
        If prg_Jaz = "MK" Then

        ElseIf prg_Jaz = "SQ" Then

            ' Fourteen caption boxes take their Albanian strings from Gjuhet_SQ.
            t_j_edb.Value = Gjuhet_SQ._SQ_EDB
            t_Data_Do.Value = Gjuhet_SQ._SQ_DataLine
            t_J_Imeart.Value = Gjuhet_SQ._SQ_Imenuvanje
            t_J_Sifra.Value = Gjuhet_SQ._SQ_Shifra
            t_j_ziro.Value = Gjuhet_SQ._SQ_Ziro
            t_J_deponent.Value = Gjuhet_SQ._SQ_Deponent
            t_J_Strana.Value = Gjuhet_SQ._SQ_Strana
            t_J_Zaliha_Na_Artikli.Value = Gjuhet_SQ._SQ_Zaliha_Na_Artikli
            t_J_OD.Value = Gjuhet_SQ._SQ_DatumOD
            t_J_Do.Value = Gjuhet_SQ._SQ_DatumDO
            t_J_OE.Value = Gjuhet_SQ._SQ_Org_EdLine
            t_J_Vlez.Value = Gjuhet_SQ._SQ_Vlez2L
            t_J_Izlez.Value = Gjuhet_SQ._SQ_Izlez2L
            t_J_Zaliha.Value = Gjuhet_SQ._SQ_Zaliha2L
        ElseIf prg_Jaz = "MKSQ" Then

            ' The same fourteen boxes as the SQ branch take their text from Gjuhet_MKSQ, so a new
            ' caption box must be assigned in both branches.
            t_j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
            t_Data_Do.Value = Gjuhet_MKSQ._MKSQ_DataLine
            t_J_Imeart.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
            t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
            t_j_ziro.Value = Gjuhet_MKSQ._MKSQ_Ziro
            t_J_deponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
            t_J_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
            t_J_Zaliha_Na_Artikli.Value = Gjuhet_MKSQ._MKSQ_Zaliha_Na_Artikli
            t_J_OD.Value = Gjuhet_MKSQ._MKSQ_DatumOD
            t_J_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
            t_J_OE.Value = Gjuhet_MKSQ._MKSQ_Org_EdLine
            t_J_Vlez.Value = Gjuhet_MKSQ._MKSQ_Vlez2L
            t_J_Izlez.Value = Gjuhet_MKSQ._MKSQ_Izlez2L
            t_J_Zaliha.Value = Gjuhet_MKSQ._MKSQ_Zaliha2L

        End If

    End Sub


End Class
