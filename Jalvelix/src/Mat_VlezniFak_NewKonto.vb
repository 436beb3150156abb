''' <summary>
''' The new-account window of the invoice and cost forms: the same window as Fin_NewLook_Konto_new
''' (one analytic account of konplan_anal, opened empty for a new account), under the name those
''' forms use for it; Vlezni_Devizni_Kal_Par opens both names from its add buttons.
''' </summary>
Public Class Mat_VlezniFak_NewKonto
    Inherits Fin_NewLook_Konto_new
End Class
