' Reads summed totals from the MySQL table zaklucen_list and empties the table dan_bilans, inside
' a Windows Forms form whose numeric editors, labels, tab page and buttons are declared here as
' fields. klasa74 adds up the Zakl_List_Tek_Pob column over every account whose number starts with
' a given prefix and returns the total as a Double. fshi_db_ removes every row of dan_bilans. Each
' method opens its own connection from My.Settings.DBConnStr and closes it in a Finally block, so
' the two share no connection state and need no particular call order.
Imports MySql.Data.MySqlClient
Partial Public Class Fin_Bilans_ORG_DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the events of these editors and of the other controls below be bound through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents d21 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d20 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d19 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d18 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d17 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel87 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel86 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel85 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel84 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel83 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel82 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel81 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel80 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel79 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel78 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl7 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents d51 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d50 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d49 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d48 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d47 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d46 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d45 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents d44 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel111 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel50 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel110 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel58 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel59 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel108 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel60 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel113 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel107 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel112 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel61 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel106 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel62 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel105 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel104 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel63 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel64 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel65 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel66 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton

    ''' <summary>
    ''' Returns the sum of Zakl_List_Tek_Pob over accounts whose Zakl_List_konto begins with grupa,
    ''' or 0 when that sum is missing.
    ''' </summary>
    Public Function klasa74(grupa As String) As Double
        Dim da3 As MySqlDataAdapter
        '    ---lidhja me databaz
        Dim sqlconn As MySqlConnection
        Dim ds3 As DataSet
        Dim sSQL3 As String

        ' The SELECT has SUM aggregates and no GROUP BY, so MySQL folds every matching row into
        ' one result row. When no account matches, that row still comes back, but its sums are
        ' NULL.
        sSQL3 = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, sum(zaklucen_list.Zakl_List_Tek_Dolzi), sum(zaklucen_list.Zakl_List_Tek_Pob) FROM zaklucen_list WHERE zaklucen_list.Zakl_List_konto LIKE @grupa"

        sqlconn = New MySqlConnection(My.Settings.DBConnStr)
        ds3 = New DataSet
        ' Open sits outside the Try, so a failed connect throws straight to the caller and Finally
        ' never runs. No connection is open in that case, so nothing is left to close.
        sqlconn.Open()
        Try
        Dim sqlComm3 As New MySqlCommand
        ds3.Clear()
        da3 = New MySqlDataAdapter(sSQL3, sqlconn)
        ' The trailing % makes this a prefix match. For example, grupa "74" becomes "74%" and
        ' matches 740 and 7412 but not 174. Any % or _ inside grupa also acts as a wildcard.
        da3.SelectCommand.Parameters.AddWithValue("@grupa", grupa & "%")
        da3.Fill(ds3, "fin_bilans")
        Finally
        ' The connection is closed even if Fill throws. The filled DataSet stays readable after
        ' the close.
        sqlconn.Close()
        End Try

        If ds3.Tables(0).Rows.Count > 0 Then
            ' Column index 3 is the fourth selected column, SUM(Zakl_List_Tek_Pob). It is DBNull
            ' when no row matched the prefix, which is why this case maps to 0.
            If IsDBNull(ds3.Tables(0).Rows(0).Item(3)) Then
                Return 0
            Else
                ' CDbl converts the decimal sum that MySQL returns into the Double result.
                Return CDbl(ds3.Tables(0).Rows(0).Item(3))
            End If
        Else
            ' Kept as a fallback in case the result table has no rows at all.
            Return 0
        End If

    End Function

    ''' <summary>
    ''' Removes all rows from dan_bilans and does not touch any control on the form.
    ''' </summary>
    Sub fshi_db_()
        '    ---lidhja me databaz
        Dim scmsConn As MySqlConnection
        Dim scmexc As MySqlCommand
        Dim ssql As String

        '-----fshin db--------------
        scmsConn = New MySqlConnection(My.Settings.DBConnStr)
        ' In MySQL, TRUNCATE removes every row in one step, commits implicitly and resets the
        ' AUTO_INCREMENT counter. It cannot be rolled back like a DELETE inside a transaction.
        ssql = "TRUNCATE TABLE dan_bilans"
        scmexc = New MySqlCommand
        ' If Open fails, the exception goes to the caller before the Try begins.
        scmsConn.Open()
        Try
        With scmexc
            .CommandText = ssql
            .Connection = scmsConn
            .ExecuteNonQuery()
        End With
        Finally
        scmsConn.Close()
        End Try
    End Sub

End Class
