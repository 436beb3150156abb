Imports Infragistics.Win.UltraWinGrid
Public Class EnterAsTabDataGridView
    Inherits Windows.Forms.DataGridView
   


    Protected Overrides Function [ProcessDialogKey](ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Select Case keyData And Keys.KeyCode

            Case Keys.Enter

                ' If the ENTER key
                ' is pressed, then 
                ' call the ProcessTabKey() 
                ' of the base class.
                Return Me.ProcessTabKey(keyData)

        End Select

        ' For other keys call the base class
        ' implementation
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Protected Overrides Function [ProcessDataGridViewKey](ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean

        If e.KeyCode = Keys.Enter Then

            Return Me.ProcessTabKey(e.KeyData)

        Else

            Return MyBase.ProcessDataGridViewKey(e)

        End If

    End Function

End Class
