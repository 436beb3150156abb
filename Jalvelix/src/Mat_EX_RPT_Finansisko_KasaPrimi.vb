' Replaces the designer's caption texts on this Telerik report with strings from Gjuhet_MKSQ when
' the print language setting is MKSQ. Each caption is written to a pair of text boxes.
Option Compare Text

Partial Public Class Mat_EX_RPT_Finansisko_KasaPrimi
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent must run before the Select, because it creates the text boxes whose
    ''' Value the branch assigns.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Telerik Reporting Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim Lang As String = My.Settings.Prg_Print_Jazik

        ' Option Compare Text makes this Case match ignore letter case, so "mksq" also matches.
        ' Any other value, including an empty one, keeps the designer's captions.
        Select Case Lang
            Case "MKSQ"
                '----------------------------- MK-SQ
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                ' Each box with a 2 suffix receives the same string as its partner, so both copies
                ' show identical captions.
                t_J_Data2.Value = Gjuhet_MKSQ._MKSQ_DataLine
                t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                t_J_Opis2.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JDeponent2.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_J_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB
                t_J_EDB2.Value = Gjuhet_MKSQ._MKSQ_EDB
                t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_KasaPrimi
                t_J_NazivDok2.Value = Gjuhet_MKSQ._MKSQ_KasaPrimi
                t_J_Klient.Value = Gjuhet_MKSQ._MKSQ_KlientLine
                t_J_Klient2.Value = Gjuhet_MKSQ._MKSQ_KlientLine
                t_J_Primil.Value = Gjuhet_MKSQ._MKSQ_Primil
                t_J_Primil2.Value = Gjuhet_MKSQ._MKSQ_Primil
                t_J_Predal.Value = Gjuhet_MKSQ._MKSQ_Predal
                t_J_Predal2.Value = Gjuhet_MKSQ._MKSQ_Predal
                t_J_Kasier.Value = Gjuhet_MKSQ._MKSQ_Kasier
                t_J_Kasier2.Value = Gjuhet_MKSQ._MKSQ_Kasier
                t_J_Iznos.Value = Gjuhet_MKSQ._MKSQ_IznosLine
                t_J_Iznos2.Value = Gjuhet_MKSQ._MKSQ_IznosLine
                '----------------------------- MK-SQ
        End Select

    End Sub

End Class
