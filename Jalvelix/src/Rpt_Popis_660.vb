Option Compare Text

Partial Public Class Rpt_Popis_660
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The labels are replaced only after InitializeComponent has run. Otherwise that call would
    ''' reset them to the designer text.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Option Compare Text makes these matches case-insensitive. Any value not listed keeps the
        ' Macedonian labels set by the designer.
        Select Case My.Settings.Prg_Print_Jazik
            ' Nothing to change here, because the designer text is already Macedonian.
            Case "MK"
            Case "SQ"

                tj_artikal.Value = Gjuhet_SQ._SQ_AnalitikaLine
                tj_data.Value = Gjuhet_SQ._SQ_DataLine
                tj_edb.Value = Gjuhet_SQ._SQ_EDB
                tj_edmera.Value = Gjuhet_SQ._SQ_Edmera2Line
                tj_kol.Value = Gjuhet_SQ._SQ_Kolicina
                tj_nabcena.Value = Gjuhet_SQ._SQ_Nab_Cena
                tj_nabizn.Value = Gjuhet_SQ._SQ_Nab_Iznos
                tj_numri.Value = "Nr"
                tj_popisTitulli.Value = "REGJISTRIMI"
                tj_prodcena.Value = Gjuhet_SQ._SQ_CenaSoDDV
                tj_prodIzn.Value = Gjuhet_SQ._SQ_Iznos2L
                tj_prodmesto.Value = Gjuhet_SQ._SQ_Org_EdLine
                tj_shifra.Value = Gjuhet_SQ._SQ_Shifra
                tj_vkupno.Value = Gjuhet_SQ._SQ_VkupnoLine

            Case "MKSQ"

                tj_artikal.Value = Gjuhet_MKSQ._MKSQ_AnalitikaLine
                tj_data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                tj_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                tj_edmera.Value = Gjuhet_MKSQ._MKSQ_Edmera2Line
                tj_kol.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                tj_nabcena.Value = Gjuhet_MKSQ._MKSQ_Nab_Cena
                tj_nabizn.Value = Gjuhet_MKSQ._MKSQ_Nab_Iznos
                tj_numri.Value = "Nr"
                tj_popisTitulli.Value = "ПОПИС/REGJISTRIMI"
                tj_prodcena.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                tj_prodIzn.Value = Gjuhet_MKSQ._MKSQ_Iznos2L
                tj_prodmesto.Value = Gjuhet_MKSQ._MKSQ_Org_EdLine
                tj_shifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                tj_vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine

        End Select
    End Sub
End Class
