' Fills a monthly report's header and column captions when the report is built: company name, web
' address and email come from application settings, and the captions come from Gjuhet_MKSQ when
' the print-language setting selects it.
Option Compare Text

Partial Public Class Koop_Mesecno
    ''' <summary>
    ''' Option Compare Text makes the Select Case string match case-insensitive.
    ''' </summary>
    Public Sub New()
        ' Must run first, because the report items set below must exist before their Value is
        ' assigned.
        Me.InitializeComponent()

        t_F_FirmaPosht.Value = My.Settings.Firma_Emri
        ' Web address and email share one line, separated by a bullet.
        t_F_webfaqe_Email.Value = (My.Settings.Firma_web & " • " & My.Settings.Firma_email)

        Dim M As String = My.Settings.Prg_Print_Jazik
        ' Any other setting value matches no case, so those captions keep their designer values.
        Select Case M
            Case "MKSQ"

                T_J_RBR.Value = Gjuhet_MKSQ._MKSQ_Rbr

                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_GodinaLine
                t_J_Datado.Value = Gjuhet_MKSQ._MKSQ_Mesec

                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro

                t_J_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB

                'Mesecen Raport
                t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_MesecenRaport

                t_J_OE.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
                t_J_kol.Value = Gjuhet_MKSQ._MKSQ_Kolicina
                t_J_Vrednost.Value = Gjuhet_MKSQ._MKSQ_Vlera2l
                t_J_PosOdbitoci.Value = Gjuhet_MKSQ._MKSQ_Pos_PosOdbitoci2l
                t_J_Odbitoci.Value = Gjuhet_MKSQ._MKSQ_Odbitoci                                                        '' "Одбитоци"
                t_J_ZAIsplata.Value = Gjuhet_MKSQ._MKSQ_Isplata2l

                'Vkupno / Podgotvil
                t_J_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                t_J_Podgotvil.Value = Gjuhet_MKSQ._MKSQ_PodgotvilLine

        End Select
    End Sub

End Class
