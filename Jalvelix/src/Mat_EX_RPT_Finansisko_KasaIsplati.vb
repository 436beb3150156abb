' Sets the report's caption text fields from the Gjuhet_MKSQ strings when the print-language
' setting selects them; otherwise the fields keep their designer values. Option Compare Text makes
' the language check below case-insensitive.
Option Compare Text

Partial Public Class Mat_EX_RPT_Finansisko_KasaIsplati


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' InitializeComponent must run first, because it creates the t_J fields that this code
        ' assigns.
        Dim pom As String
        pom = My.Settings.Prg_Print_Jazik

        ' Only "MKSQ" (in any letter case) has a Case; any other setting, including an empty one,
        ' changes nothing.
        Select Case pom
            Case "MKSQ"
                ' Each caption has two fields, the plain name and the one ending in 2, and both
                ' always get the same string.
                t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
                t_J_Data2.Value = Gjuhet_MKSQ._MKSQ_DataLine

                t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                t_J_Opis2.Value = Gjuhet_MKSQ._MKSQ_OpisLine

                t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
                t_JDeponent2.Value = Gjuhet_MKSQ._MKSQ_Deponent

                t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
                t_JZiro2.Value = Gjuhet_MKSQ._MKSQ_Ziro

                t_J_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB
                t_J_EDB2.Value = Gjuhet_MKSQ._MKSQ_EDB

                t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_KasaIsplati
                t_J_NazivDok2.Value = Gjuhet_MKSQ._MKSQ_KasaIsplati

                t_J_Klient.Value = Gjuhet_MKSQ._MKSQ_KlientLine
                t_J_Klient2.Value = Gjuhet_MKSQ._MKSQ_KlientLine

                t_J_Primil.Value = Gjuhet_MKSQ._MKSQ_Primil
                t_J_Primil2.Value = Gjuhet_MKSQ._MKSQ_Primil

                t_J_Predal.Value = Gjuhet_MKSQ._MKSQ_Predal
                t_J_Predal2.Value = Gjuhet_MKSQ._MKSQ_Predal

                t_J_Kasier.Value = Gjuhet_MKSQ._MKSQ_Kasier
                t_J_Kasier2.Value = Gjuhet_MKSQ._MKSQ_Kasier

                t_J_Iznos.Value = Gjuhet_MKSQ._MKSQ_IznosLine
                t_J_iznos2.Value = Gjuhet_MKSQ._MKSQ_IznosLine

        End Select


    End Sub

End Class
