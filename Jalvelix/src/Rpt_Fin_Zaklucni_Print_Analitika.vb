' Builds a Telerik report and, when the print-language setting is "MKSQ", replaces the report's
' caption texts with strings taken from Gjuhet_MKSQ. Because Option Compare Text is on, the
' setting comparison ignores letter case. For any other setting, the captions keep the values set
' by InitializeComponent.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Rpt_Fin_Zaklucni_Print_Analitika
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The captions are overwritten only after InitializeComponent has run, so these values replace
    ''' the designer text rather than being replaced by it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Пристап До Gjuhi
        Dim oJazik As String
        oJazik = My.Settings.Prg_Print_Jazik
        '***********************************************************************************************************
        ' MKSQ
        '***********************************************************************************************************
        If oJazik = "MKSQ" Then
            Me.j_Titulli.Value = Gjuhet_MKSQ._MKSQ_ZaklucenList
            Me.j_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB
            Me.J_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
            Me.j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO

            Me.j_Titulli.Value = Gjuhet_MKSQ._MKSQ_ZaklucenList

            Me.j_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
            Me.j_Analitika.Value = Gjuhet_MKSQ._MKSQ_Analitika2Line
            Me.j_Ime.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
            Me.j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana

            Me.j_PocetnoDolzi.Value = Gjuhet_MKSQ._MKSQ_PocetnoDolzi
            Me.j_PocetnoPobaruva.Value = Gjuhet_MKSQ._MKSQ_PocetnoPobaruva
            Me.j_TekovnoDolzi.Value = Gjuhet_MKSQ._MKSQ_TekovnoDolzi
            Me.j_TekovnoPobaruva.Value = Gjuhet_MKSQ._MKSQ_TekovnoPobaruva
            Me.j_VkupnoDolzi.Value = Gjuhet_MKSQ._MKSQ_VkupnoDolzi
            Me.J_Vkupno_Pobaruva.Value = Gjuhet_MKSQ._MKSQ_VkupnoPobaruva
            Me.J_SaldoDolzi.Value = Gjuhet_MKSQ._MKSQ_SaldoDolzi
            Me.J_SaldoPobaruva.Value = Gjuhet_MKSQ._MKSQ_SaldoPobaruva

        End If

    End Sub
End Class
