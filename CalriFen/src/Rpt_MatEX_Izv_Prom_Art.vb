' Sets the report's caption fields to Gjuhet_MKSQ texts when the print-language setting is MKSQ;
' otherwise they keep their values from InitializeComponent.
Option Compare Text

Partial Public Class Rpt_MatEX_Izv_Prom_Art

    ''' <summary>
    ''' InitializeComponent must run first so the caption fields exist before their Value is set.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Dim JaziciPrint As String = My.Settings.Prg_Print_Jazik
        ' Option Compare Text makes this comparison case-insensitive, so "mksq" also matches.
        If JaziciPrint = "MKSQ" Then
            Me.j_titulli.Value = Gjuhet_MKSQ._MKSQ_IzveshtajzaProdadeniArtikli
            Me.j_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
            Me.j_strana.Value = Gjuhet_MKSQ._MKSQ_Strana
            Me.j_datum.Value = Gjuhet_MKSQ._MKSQ_DataLine
            Me.j_OrgEd.Value = Gjuhet_MKSQ._MKSQ_Org_EdLine
            Me.j_Shifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
            Me.j_Imeart.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
            Me.j_Kolicina.Value = Gjuhet_MKSQ._MKSQ_Kolicina
            Me.j_Cena.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
            Me.j_Iznos.Value = Gjuhet_MKSQ._MKSQ_IznosSoDDV2Line
            Me.j_Primil.Value = Gjuhet_MKSQ._MKSQ_Primil
            Me.j_Predal.Value = Gjuhet_MKSQ._MKSQ_Predal
        End If
    End Sub

End Class
