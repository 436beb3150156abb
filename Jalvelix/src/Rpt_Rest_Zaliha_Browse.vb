' Sets the report's header captions from the configured print language once the designer
' components exist. Option Compare Text makes the language match below ignore letter case.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class Rpt_Rest_Zaliha_Browse
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        ' Under Option Compare Text, "mk", "Mk" and "MK" all match the same case. Any value other
        ' than the three listed also leaves every caption unchanged.
        Select Case My.Settings.Prg_Print_Jazik
            ' Left empty, so the captions keep whatever InitializeComponent assigned.
            Case "MK"

            ' Overwrites the same fourteen header text boxes with the Gjuhet_SQ strings.
            Case "SQ"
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
            ' Mirrors the "SQ" branch text box for text box from Gjuhet_MKSQ, so a new caption
            ' must be added to both branches.
            Case "MKSQ"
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

        End Select
    End Sub
End Class
