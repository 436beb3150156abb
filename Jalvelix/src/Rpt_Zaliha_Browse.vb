' Sets a report's caption texts when the report is built, choosing them from one of two string
' sets according to the Prg_Print_Jazik setting. The constructor first creates the designer
' components and then overwrites the Value of each caption item, so any item not assigned here
' keeps its designer text.
Option Compare Text

Partial Public Class Rpt_Zaliha_Browse

    Public Sub New()
        ' This must run first: the t_ items are created here, and the assignments below would fail
        ' on items that don't yet exist.
        Me.InitializeComponent()

        ' Option Compare Text makes these string cases match without regard to letter case, so
        ' "sq" selects the SQ branch; a value matching no case leaves every caption as designed.
        Select Case My.Settings.Prg_Print_Jazik
            ' Nothing is assigned for MK, so the designer texts stay.
            Case "MK"

            ' This branch and MKSQ set the same 19 items from parallel members, so an item added
            ' to one branch needs the same change in the other to keep both outputs alike.
            Case "SQ"
                Me.t_j_edb.Value = Gjuhet_SQ._SQ_EDB
                Me.t_J_ProdCena.Value = Gjuhet_SQ._SQ_CenaSoDDV
                Me.t_Data_Do.Value = Gjuhet_SQ._SQ_DataLine
                Me.t_J_Imeart.Value = Gjuhet_SQ._SQ_Imenuvanje
                Me.t_J_Iznos.Value = Gjuhet_SQ._SQ_IznosSoDDV2Line
                Me.t_J_Sifra.Value = Gjuhet_SQ._SQ_Shifra
                Me.t_j_ziro.Value = Gjuhet_SQ._SQ_Ziro
                Me.t_J_deponent.Value = Gjuhet_SQ._SQ_Deponent
                Me.t_J_Strana.Value = Gjuhet_SQ._SQ_Strana
                Me.t_J_Zaliha_Na_Artikli.Value = Gjuhet_SQ._SQ_Zaliha_Na_Artikli
                Me.t_J_OD.Value = Gjuhet_SQ._SQ_DatumOD
                Me.t_J_Do.Value = Gjuhet_SQ._SQ_DatumDO
                Me.t_J_OE.Value = Gjuhet_SQ._SQ_Org_EdLine
                Me.t_J_Vlez.Value = Gjuhet_SQ._SQ_Vlez2L
                Me.t_J_Izlez.Value = Gjuhet_SQ._SQ_Izlez2L
                Me.t_J_Zaliha.Value = Gjuhet_SQ._SQ_Zaliha2L

                Me.t_J_Grupa.Value = Gjuhet_SQ._SQ_Grupa2Line
                Me.t_J_Nab_Cena.Value = Gjuhet_SQ._SQ_Nab_Cena
                Me.t_J_Nab_Iznos.Value = Gjuhet_SQ._SQ_Nab_Iznos

            Case "MKSQ"
                Me.t_j_edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                Me.t_J_ProdCena.Value = Gjuhet_MKSQ._MKSQ_CenaSoDDV
                Me.t_Data_Do.Value = Gjuhet_MKSQ._MKSQ_DataLine
                Me.t_J_Imeart.Value = Gjuhet_MKSQ._MKSQ_Imenuvanje
                Me.t_J_Iznos.Value = Gjuhet_MKSQ._MKSQ_IznosSoDDV2Line
                Me.t_J_Sifra.Value = Gjuhet_MKSQ._MKSQ_Shifra
                Me.t_j_ziro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                Me.t_J_deponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                Me.t_J_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                Me.t_J_Zaliha_Na_Artikli.Value = Gjuhet_MKSQ._MKSQ_Zaliha_Na_Artikli
                Me.t_J_OD.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                Me.t_J_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                Me.t_J_OE.Value = Gjuhet_MKSQ._MKSQ_Org_EdLine
                Me.t_J_Vlez.Value = Gjuhet_MKSQ._MKSQ_Vlez2L
                Me.t_J_Izlez.Value = Gjuhet_MKSQ._MKSQ_Izlez2L
                Me.t_J_Zaliha.Value = Gjuhet_MKSQ._MKSQ_Zaliha2L
                Me.t_J_Grupa.Value = Gjuhet_MKSQ._MKSQ_Grupa2Line
                Me.t_J_Nab_Cena.Value = Gjuhet_MKSQ._MKSQ_Nab_Cena
                Me.t_J_Nab_Iznos.Value = Gjuhet_MKSQ._MKSQ_Nab_Iznos
        End Select

    End Sub

End Class
