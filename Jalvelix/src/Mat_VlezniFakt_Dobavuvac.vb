''' <summary>
''' A new supplier account from the receipt's add buttons (supplier, transport, insurance, other
''' costs): the account window of Fin_NewLook_Konto_new, opened with the account group that the
''' caller put in Variables.Var_Mat_Dob_Kup ("220", the suppliers) already written, so the new
''' analytic account lands in that group and shows in the caller's supplier lists.
''' </summary>
Public Class Mat_VlezniFakt_Dobavuvac
    Inherits Fin_NewLook_Konto_new

    Protected Overrides Sub OnLoad(e As EventArgs)
        Par_Konto = If(Variables.Var_Mat_Dob_Kup, "")
        MyBase.OnLoad(e)
    End Sub

End Class

Partial Module Variables
    ''' <summary>The account group (first digits) that the supplier window starts a new account with.</summary>
    Friend Var_Mat_Dob_Kup As String
End Module
