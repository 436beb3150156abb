' Builds the report layout, then swaps its column-header captions for the configured print
' language; Option Compare Text makes the Select Case matching ignore letter case.
Option Compare Text

Partial Public Class RPT_Normativ_Sasia_Faktura

    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent, which creates the header controls; a value matching no
        ' case keeps the layout's captions.
        Select Case My.Settings.Prg_Print_Jazik
            ' "MK" leaves the captions unchanged.
            Case "MK"

            Case "SQ"
                t_j_Sifra.Value = Gjuhet_SQ._SQ_Shifra
                t_J_Emriart.Value = Gjuhet_SQ._SQ_Ime2Line
                t_J_Kolicina.Value = Gjuhet_SQ._SQ_Kolicina
                t_J_Cena.Value = Gjuhet_SQ._SQ_Cena2L
                t_J_Iznos.Value = Gjuhet_SQ._SQ_Iznos2L
                t_J_Gjithsejt.Value = Gjuhet_SQ._SQ_VkupnoLine
            Case "MKSQ"
                t_j_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                t_J_Emriart.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
                t_J_Kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                t_J_Cena.Value = Gjuhet_MKSQ._MKSQ_Cena2L
                t_J_Iznos.Value = Gjuhet_MKSQ._MKSQ_Iznos2L
                t_J_Gjithsejt.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
        End Select


    End Sub

End Class
