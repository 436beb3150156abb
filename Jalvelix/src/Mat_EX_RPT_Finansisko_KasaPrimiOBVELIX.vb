' Telerik report whose constructor builds the designer layout and then, when the print-language
' setting is MKSQ, overwrites label captions with strings from Gjuhet_MKSQ. Option Compare Text
' makes the setting check case-insensitive.
Option Compare Text

Partial Public Class Mat_EX_RPT_Finansisko_KasaPrimiOBVELIX
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' InitializeComponent must run first, because it creates the text boxes whose Value is
    ''' assigned below.
    ''' </summary>
    Public Sub New()
        'This section is required by Windows Report Designer.
        InitializeComponent()

        ' The setting is read once, so a later change affects only reports constructed afterwards.
        Dim _PrgLang As String = My.Settings.Prg_Print_Jazik


        ' Any other value keeps the designer captions. Each label has a second "2" twin, and both
        ' get the same string.
        If _PrgLang = "MKSQ" Then
            'Gjuhet Sqip Macedonian
            Me.t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
            Me.t_J_Data2.Value = Gjuhet_MKSQ._MKSQ_DataLine

            Me.t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
            Me.t_J_Opis2.Value = Gjuhet_MKSQ._MKSQ_OpisLine

            Me.t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
            Me.t_JDeponent2.Value = Gjuhet_MKSQ._MKSQ_Deponent

            Me.t_J_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB
            Me.t_J_EDB2.Value = Gjuhet_MKSQ._MKSQ_EDB

            Me.t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_KasaPrimi
            Me.t_J_NazivDok2.Value = Gjuhet_MKSQ._MKSQ_KasaPrimi

            Me.t_J_Klient.Value = Gjuhet_MKSQ._MKSQ_KlientLine
            Me.t_J_Klient2.Value = Gjuhet_MKSQ._MKSQ_KlientLine


            Me.t_J_Primil.Value = Gjuhet_MKSQ._MKSQ_Primil
            Me.t_J_Primil2.Value = Gjuhet_MKSQ._MKSQ_Primil

            Me.t_J_Predal.Value = Gjuhet_MKSQ._MKSQ_Uplatil
            Me.t_J_Predal2.Value = Gjuhet_MKSQ._MKSQ_Uplatil

            Me.t_J_Kasier.Value = Gjuhet_MKSQ._MKSQ_Kasier
            Me.t_J_Kasier2.Value = Gjuhet_MKSQ._MKSQ_Kasier

            Me.t_J_Iznos.Value = Gjuhet_MKSQ._MKSQ_IznosLine
            Me.t_J_Iznos2.Value = Gjuhet_MKSQ._MKSQ_IznosLine
        End If

        'Add any constructor code after InitializeComponent() call.
    End Sub
End Class
