''' <summary>
''' The finance forms' shared values (closing sheet, annual accounts), kept in
''' Variables beside the others, as the callers name them (Variables.Bilans_MarzaDok633 and the like).
''' </summary>
Partial Module Variables

    'ZAKLUCEN LIST (MOD_Krijo_zaklucen_List)
    ''' <summary>The closing-sheet rows that MOD_Krijo_zaklucen_List built last, for its report.</summary>
    Friend _Fin_Zak_List_final As DataTable

    'BILANS (Fin_Bilans_form and the forms it opens)
    ''' <summary>Which profit-tax form applies: 1, 2 or 4 (Fin_Bilans_DBVPDB_par).</summary>
    Friend Bilans_DB As Integer
    Friend Bilans_DanocnoOslob As Double
    ''' <summary>Profit-tax rate in percent.</summary>
    Friend Bilans_Danok_na_Dobivka As Double
    ''' <summary>Tax on non-deductible expenses (DBVP), as entered on Fin_Bilans_form.</summary>
    Friend Bilans_Danok_na_VP As Double
    Friend Bilans_DobivkaZaguba_DB As Double
    ''' <summary>"D" profit or "Z" loss.</summary>
    Friend Bilans_Dobivka_Zaguba As String = ""
    ''' <summary>Margin totals that the Fin_Bilans_Marza windows gave for the closing entries.</summary>
    Friend Bilans_MarzaDok633 As Double
    Friend Bilans_MarzaDok660 As Double
    Friend Bilans_MarzaDok663 As Double
    ''' <summary>"P" the firm produces, "N" it doesn't ("zakluc" once the closing entry is made).</summary>
    Friend Bilans_Proizvod As String = ""
    Friend Bilans_Proizvodstvo As String = ""
    Friend Bilans_Shuma701 As Double
    Friend Bilans_Shuma702 As Double
    ''' <summary>The profit tax that the closing entries post on 233000 (AOP 252).</summary>
    Friend Bilans_Danok_Dobivka_aop_252 As Double
    ''' <summary>Totals of class 4 (expenses) and class 7 (income) that the closing entries post.</summary>
    Friend Bilans_shuma4 As Double
    Friend Bilans_shuma7 As Double
    Friend bilans_shuma_490000 As Double
    ''' <summary>Number of employees, asked by Fin_Bilans_form for the statistical form.</summary>
    Friend Bilans_Br_Rabotnici As Integer

End Module
