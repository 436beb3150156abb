Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The balance-sheet forms' shared reads and writes: account sums from the closing sheet
''' (zaklucen_list) and the special-data rows (bilans_pospod).
''' </summary>
Module Funkcionet_Bilans

    ''' <summary>
    ''' Sums the zaklucen_list rows whose account starts with konto. The code picks the column pair
    ''' as Fin_Bilans_form's Shuma_F does: P, T, V or S (opening, current, total, balance), then D or
    ''' P (debit or credit). No row, or another code, gives 0.
    ''' </summary>
    Friend Function ShumaPTS(ByVal konto As String, ByVal kodi As String) As Double
        Dim kolonat() As String = {"PD", "PP", "TD", "TP", "VD", "VP", "SD", "SP"}
        Dim i As Integer = Array.IndexOf(kolonat, UCase(kodi))
        If i < 0 Then Return 0
        Dim sql As String = "SELECT Sum(Zakl_List_Poc_Dolzi), Sum(Zakl_List_Poc_Pob), Sum(Zakl_List_Tek_Dolzi), Sum(Zakl_List_Tek_Pob), " &
                            "Sum(Zakl_List_Vkup_Dolzi), Sum(Zakl_List_Vkup_Pob), Sum(Zakl_List_Saldo_Dolzi), Sum(Zakl_List_Saldo_Pob) " &
                            "FROM zaklucen_list WHERE Zakl_List_konto LIKE @konto"
        Dim dt As New DataTable
        Using con As New MySqlConnection(My.Settings.DBConnStr)
            Dim da As New MySqlDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("@konto", konto & "%")
            da.Fill(dt)
        End Using
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(i)) Then Return 0
        Return CDbl(dt.Rows(0)(i))
    End Function

    ''' <summary>Writes one AOP line of the special data (bilans_pospod), as Fin_Bilans_Org_Formulari does.</summary>
    Friend Sub Incizo_PP(ByVal aop As Integer, ByVal vlera As Double)
        Using cnSQL As New MySqlConnection(My.Settings.DBConnStr)
            Try
                Dim cmSql As New MySqlCommand("INSERT INTO bilans_pospod (Bil_PP_AOP, Bil_PP_Vlera_Tek) VALUES (@Bil_PP_AOP, @Bil_PP_Vlera_Tek)", cnSQL)
                cnSQL.Open()
                cmSql.Parameters.AddWithValue("@Bil_PP_AOP", aop)
                cmSql.Parameters.AddWithValue("@Bil_PP_Vlera_Tek", vlera)
                cmSql.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            End Try
        End Using
    End Sub

End Module
