Option Compare Text

''' <summary>
''' Asks which profit-tax form applies (Bilans_DB: 1 tax on total income, 2 the tax balance,
''' 4 the fifth group) and opens Fin_Bilans_DBVP_DB on it, which saves the form and sets
''' Bilans_Dobivka_Zaguba for the closing entries.
''' </summary>
Partial Public Class Fin_Bilans_DBVPDB_par
    Inherits System.Windows.Forms.Form

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        If opt_DB1.Checked Then
            Bilans_DB = 1
        ElseIf opt_DB2.Checked Then
            Bilans_DB = 2
        Else
            Bilans_DB = 4
        End If
        Dim DB As New Fin_Bilans_DBVP_DB
        Me.Hide()
        DB.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
