Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The checks that the annual-accounts steps (Fin_Bilans_Plata, _Smetka, _Zaliha, _Konti) show
''' before the closing entries: the debit, credit and balance of the period's postings (fin_bilans,
''' which Fin_Bilans_form fills) per account, for the accounts that start with the given prefixes.
''' </summary>
Module Fin_Bilans_Kontrola

    Friend Function Salda_Konti(ByVal ParamArray prefiksi() As String) As DataTable
        Dim uslov As New List(Of String)
        For i As Integer = 0 To prefiksi.Length - 1
            uslov.Add("Bilans_Konto LIKE @k" & i)
        Next
        Dim DT As New DataTable
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As New MySqlDataAdapter("SELECT Bilans_Konto AS Конто, (SELECT Anal_Emri FROM konplan_anal WHERE Anal_konto = Bilans_Konto) AS Назив, " &
                                           "SUM(Bilans_Dolzi) AS Должи, SUM(Bilans_Pobaruva) AS Побарува, SUM(Bilans_Dolzi) - SUM(Bilans_Pobaruva) AS Салдо " &
                                           "FROM fin_bilans WHERE " & String.Join(" OR ", uslov) & " GROUP BY Bilans_Konto ORDER BY Bilans_Konto", CONN)
            For i As Integer = 0 To prefiksi.Length - 1
                DA.SelectCommand.Parameters.AddWithValue("@k" & i, prefiksi(i) & "%")
            Next
            DA.Fill(DT)
        End Using
        Return DT
    End Function

End Module
