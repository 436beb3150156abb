' Builds the report and then, depending on the print-language setting, overwrites the header and
' column-caption text boxes with strings from Gjuhet_MKSQ. Option Compare Text makes the string
' match in the Select Case case-insensitive.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Partial Public Class Rpt_MAT_Kalkulacii_Troshoci_Print
    Inherits Telerik.Reporting.Report
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        Dim gjuhi = My.Settings.Prg_Print_Jazik

        Select Case gjuhi
            ' Because of Option Compare Text, "mksq" or "Mksq" also selects this branch.
            Case "MKSQ"
                j_Edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_PriemniListi

                t_J_Troshoci.Value = Gjuhet_MKSQ._MKSQ_Troshoci2L
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_Data2Line
                t_J_tipDok.Value = Gjuhet_MKSQ._MKSQ_TipDok2Line
                t_J_brDok.Value = Gjuhet_MKSQ._MKSQ_Brdok
                t_J_Dobavuvac.Value = Gjuhet_MKSQ._MKSQ_dobavuvac2L
                t_J_Dobavuvacime.Value = Gjuhet_MKSQ._MKSQ_dobavuvac_Ime
                t_J_Brfak.Value = Gjuhet_MKSQ._MKSQ_BrFak2L
                t_J_NabBezDDV.Value = Gjuhet_MKSQ._MKSQ_NabBezDDV2L
                t_J_NabDDV.Value = Gjuhet_MKSQ._MKSQ_NabDDV2L
                ' Three separate caption boxes get the same string.
                t_J_nabDDV2.Value = Gjuhet_MKSQ._MKSQ_NabDDV2L
                t_J_nabDDV3.Value = Gjuhet_MKSQ._MKSQ_NabDDV2L
                t_J_NabVkup1.Value = Gjuhet_MKSQ._MKSQ_NabVkup2L

                t_J_Vkupno1.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine


            ' Any other setting value, including an empty one, keeps the captions set in the
            ' designer.
            Case Else

        End Select


    End Sub
End Class
