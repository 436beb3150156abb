' Builds a printable report whose header, page and column captions are swapped for Gjuhet_MKSQ
' texts only when the saved print-language setting is "MKSQ"; otherwise the captions stay as
' InitializeComponent set them.
Option Compare Text

Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Rpt_MAT_Kalkulacii_OI_Print
    Inherits Telerik.Reporting.Report


    Public Sub New()
        MyBase.New()
        ' This call is required by the designer.
        InitializeComponent()
        Dim Jazik As String = My.Settings.Prg_Print_Jazik
        ' Option Compare Text makes this match case-insensitive, so a setting of "mksq" also
        ' switches the captions.
        If Jazik = "MKSQ" Then
            j_Edb.Value = Gjuhet_MKSQ._MKSQ_EDB
            j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
            j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
            j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
            j_Titulli.Value = Gjuhet_MKSQ._MKSQ_PriemniListi

            ' Column headings come after the page header texts; all are set only after
            ' InitializeComponent has created the text boxes.
            t_J_OI.Value = Gjuhet_MKSQ._MKSQ_OpremaInventar2L
            t_J_Data.Value = Gjuhet_MKSQ._MKSQ_Data2Line
            t_J_tipDok.Value = Gjuhet_MKSQ._MKSQ_TipDok2Line
            t_J_brDok.Value = Gjuhet_MKSQ._MKSQ_Brdok
            t_J_Dobavuvac.Value = Gjuhet_MKSQ._MKSQ_dobavuvac2L
            t_J_Dobavuvacime.Value = Gjuhet_MKSQ._MKSQ_dobavuvac_Ime
            t_J_Brfak.Value = Gjuhet_MKSQ._MKSQ_BrFak2L
            t_J_NabBezDDV.Value = Gjuhet_MKSQ._MKSQ_NabBezDDV2L
            t_J_NabDDV.Value = Gjuhet_MKSQ._MKSQ_NabDDV2L
            t_J_NabVkup.Value = Gjuhet_MKSQ._MKSQ_NabVkup2L

            t_J_Vkupno1.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine

        End If

    End Sub

End Class
