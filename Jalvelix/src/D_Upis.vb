' Loads the payee rows into the grid through a DataTable. On save, it writes them back as numbered
' Emri, Smetka and Banka keys plus a Broj count.
Option Compare Text

''' <summary>
''' The payees that the payment orders offer (name, account, bank), kept in Nalozi.ini; added,
''' changed and removed in the grid.
''' </summary>
Partial Public Class D_Upis
    Inherits System.Windows.Forms.Form

    Dim DT As DataTable

    Private Sub D_Upis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DT = Primaci()
        DG.DataSource = DT
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' Commits the cell still being edited, so its value reaches DT.
        DG.EndEdit()
        Dim Ini As IniFile = Nalozi_Ini()
        Dim n As Integer = 0
        For Each R As DataRow In DT.Rows
            ' OrElse stops before R(0) on deleted rows, whose fields cannot be read. Rows with
            ' blank names are dropped, and n counts only kept rows, so keys run from 1 to n
            ' without gaps.
            If R.RowState = DataRowState.Deleted OrElse Trim(R(0).ToString) = "" Then Continue For
            n += 1
            Ini.SetKeyValue("Primaci", "Emri" & n, R(0).ToString)
            Ini.SetKeyValue("Primaci", "Smetka" & n, R(1).ToString)
            Ini.SetKeyValue("Primaci", "Banka" & n, R(2).ToString)
        Next
        Ini.SetKeyValue("Primaci", "Broj", n.ToString)
        Ini.Save(Nalozi_Pateka())
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
