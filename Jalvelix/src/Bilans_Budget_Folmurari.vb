' Opens the closing-sheet form over the full working year and provides two lookups that total
' closing-sheet columns for accounts sharing a prefix. The button handler builds 1 January to 31
' December of the year in My.Settings.Prg_Rabotna_Godina, stores the dates in the shared Variables
' globals, then passes them to a new Fin_Zaklucen_List_Stavki window. Sh_Pred reads table
' zaklucen_list_pred and Sh_Tek reads zaklucen_list, with the same eight-column layout and code
' mapping. Option Compare Text makes their Select Case code matching case-insensitive, so "pd"
' selects the same column as "PD".
Option Compare Text

Imports System.Data.Sql
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class Bilans_Budget_Folmurari
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the period from the configured year as text, for example year 2023 gives "01.01.2023"
    ''' through "31.12.2023", then hands it to the closing-sheet form.
    ''' </summary>
    Private Sub UltraButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton3.Click
        Dim TekGod, Datum As String
        Datum = "01.01." + My.Settings.Prg_Rabotna_Godina
        TekGod = "31.12." + My.Settings.Prg_Rabotna_Godina

        Dim K As String
        ' 0/1 = Pocetni salda / Zaklucno ligt
        K = 0 'Avtomatski/Rachno

        ' ParseExact with the invariant culture throws a FormatException if the configured year
        ' does not produce text matching dd.MM.yyyy.
        Variables.globDataPrej = Date.ParseExact(Datum, "dd.MM.yyyy", System.Globalization.DateTimeFormatInfo.InvariantInfo)
        Variables.globDataDeri = Date.ParseExact(TekGod, "dd.MM.yyyy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

        Dim frm As New Fin_Zaklucen_List_Stavki

        ' K holds the text "0", converted implicitly from the integer, so the form always opens in
        ' the mode the comment above lists as 0.
        frm.Par_llojzaklucni = K
        frm.Par_SubAnal = ""
        frm.Par_DataPrej = Variables.globDataPrej
        frm.Par_DataDeri = Variables.globDataDeri
        ' The exchange rate is fixed at 1 and the currency code at "DEN", and the sub-analytic
        ' filter is left empty.
        frm.Par_Kurs = 1
        frm.Par_Valuta = "DEN"

        frm.Show()
    End Sub


    ''' <summary>
    ''' Returns one summed column for all accounts whose code starts with konto, with TekPred
    ''' picking the column. P, T, V and S select the column pair, and the D or P suffix picks the
    ''' first or second of the pair. For example, "TP" returns the fourth sum. A code outside the
    ''' eight cases leaves the result at 0.
    ''' </summary>
    Private Function Sh_Pred(ByVal konto As String, ByVal TekPred As String) As Double
        Dim da As MySqlDataAdapter
        Dim ds As DataSet
        Dim conn As MySqlConnection

        Sh_Pred = 0

        Dim tekst1 As String

        ' The aggregate has no GROUP BY, so it returns a single row even when no account matches.
        ' In that case every sum is NULL, which the checks below turn into 0.
        tekst1 = "SELECT Sum(Zakl_List_Poc_Dolzi), Sum(Zakl_List_Poc_Pob), Sum(Zakl_List_Tek_Dolzi), Sum(Zakl_List_Tek_Pob), Sum(Zakl_List_Vkup_Dolzi), Sum(Zakl_List_Vkup_Pob),  Sum(Zakl_List_Saldo_Dolzi), Sum(Zakl_List_Saldo_Pob) " _
                 + " FROM zaklucen_list_pred WHERE " _
                 + " Zakl_List_konto LIKE  CONCAT(@konto, '%')"

        conn = New MySqlConnection(My.Settings.DBConnStr)
        ds = New DataSet
        ' The connection is opened before the Try, so a failed Open propagates without reaching
        ' the Finally. Once it is open, the Finally closes it even if Fill throws.
        conn.Open()
        Try
            Dim comm As New MySqlCommand
            da = New MySqlDataAdapter(tekst1, conn)
            ' A Nothing konto becomes an empty prefix, so the pattern is just '%' and all rows are
            ' summed. Any % or _ inside konto also act as LIKE wildcards.
            da.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))
            da.Fill(ds, "fin_bilans")
        Finally
            conn.Close()
        End Try

        If ds.Tables(0).Rows.Count > 0 Then
            Select Case TekPred
                Case "PD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(0)) Then
                        Sh_Pred = 0
                    Else
                        ' Assigning the Object cell to the Double result relies on implicit
                        ' conversion, because the code does not convert it explicitly.
                        Sh_Pred = ds.Tables(0).Rows(0).Item(0)
                    End If
                Case "PP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(1)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(1)
                    End If

                Case "TD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(2)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(2)
                    End If

                Case "TP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(3)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(3)
                    End If

                Case "VD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(4)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(4)
                    End If
                Case "VP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(5)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(5)
                    End If

                Case "SD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(6)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(6)
                    End If

                Case "SP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(7)) Then
                        Sh_Pred = 0
                    Else
                        Sh_Pred = ds.Tables(0).Rows(0).Item(7)
                    End If
            End Select
        Else
            Sh_Pred = 0
        End If
    End Function

    ''' <summary>
    ''' Works the same way as Sh_Pred, with the same eight codes and column order, but sums the
    ''' table zaklucen_list.
    ''' </summary>
    Private Function Sh_Tek(ByVal konto As String, ByVal TekPred As String) As Double
        Dim da As MySqlDataAdapter
        Dim ds As DataSet
        Dim conn As MySqlConnection

        Sh_Tek = 0

        Dim tekst1 As String

        tekst1 = "SELECT Sum(Zakl_List_Poc_Dolzi), Sum(Zakl_List_Poc_Pob), Sum(Zakl_List_Tek_Dolzi), Sum(Zakl_List_Tek_Pob), Sum(Zakl_List_Vkup_Dolzi), Sum(Zakl_List_Vkup_Pob),  Sum(Zakl_List_Saldo_Dolzi), Sum(Zakl_List_Saldo_Pob) " _
                 + " FROM zaklucen_list WHERE " _
                 + " Zakl_List_konto LIKE  CONCAT(@konto, '%')"

        conn = New MySqlConnection(My.Settings.DBConnStr)
        ds = New DataSet
        conn.Open()
        Try
            Dim comm As New MySqlCommand
            da = New MySqlDataAdapter(tekst1, conn)
            da.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))
            da.Fill(ds, "fin_bilans")
        Finally
            conn.Close()
        End Try


        ' This branch is always taken for this aggregate query. The else branch is reached only if
        ' the result set comes back without rows.
        If ds.Tables(0).Rows.Count > 0 Then
            Select Case TekPred
                Case "PD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(0)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(0)
                    End If
                Case "PP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(1)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(1)
                    End If

                Case "TD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(2)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(2)
                    End If

                Case "TP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(3)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(3)
                    End If

                Case "VD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(4)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(4)
                    End If
                Case "VP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(5)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(5)
                    End If

                Case "SD"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(6)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(6)
                    End If

                ' "SP" returns the eighth sum, which is the second column of the S pair.
                Case "SP"
                    If IsDBNull(ds.Tables(0).Rows(0).Item(7)) Then
                        Sh_Tek = 0
                    Else
                        Sh_Tek = ds.Tables(0).Rows(0).Item(7)
                    End If
            End Select
        Else
            Sh_Tek = 0
        End If
    End Function

End Class
