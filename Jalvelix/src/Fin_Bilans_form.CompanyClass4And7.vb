' Builds closing entries for class 4 and class 7 accounts. Each routine reads balances from
' zaklucen_list, adds one row per account to _Fin_stavki, adds balancing rows on fixed accounts,
' and ends with INCIZO_nalog and then FIN_krijo_zaklucen_list. Klasa4_F also books document
' margins and uses Shuma_F to read the balance of 491000; Shuma_F sums one chosen balance column
' over an account prefix. Klasa7_F fills shared fields for other code: Bilans_Shuma701,
' Bilans_Shuma702, and the profit/loss fields Firma_Dobivka_F, Bilans_Dobivka_Zaguba and
' Bilans_DobivkaZaguba_DB. Option Compare Text makes the VB string comparisons here
' case-insensitive, including the TekPred cases and the 701/702 prefix checks.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posts every class 4 balance except 491000 onto 491000, then carries the net to 700000.
    ''' Example: two rows with balances 100 and 50 give saldo_4 = 150, posted as a 491000 row with
    ''' 150 in the first amount. If Shuma_F reports 30 for 491000, saldo_4 becomes 120, which is
    ''' posted on 491000 (second amount) and on 700000 (first amount), and bilans_shuma_490000
    ''' becomes 30.
    ''' </summary>
    Private Sub Klasa4_F()
        Dim DSkonta As MySqlDataAdapter
        Dim DataSet_konta As DataTable
        Dim konto As String

        Dim SqlProg As MySqlCommand

        ' Running total of the class 4 balances; it is later reduced by the balance already on
        ' 491000.
        Dim saldo_4 As Double = 0
        Dim Saldo_Dok As Double
        Dim SqlSelect As String
        ' Subanalytic code of the current row; the margin loop further down reuses it.
        Dim Anal491 As String


        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' zatvoranje na konta od klasa 4
        '
        ' analitike
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' 491000 is left out because the class 4 total is posted to it; including it would
            ' close that account into itself.
            SqlSelect = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi " & _
                        "FROM zaklucen_list " & _
                        "WHERE  not (  zaklucen_list.Zakl_List_konto = '491000') and " & _
                               " zaklucen_list.Zakl_List_konto LIKE '4%'"
        Else
            ' The fourth column is selected only when subanalytics are on, and index 3 is read
            ' only under that same setting.
            SqlSelect = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, Zakl_List_SubAnal " & _
                        "FROM zaklucen_list " & _
                        "WHERE  not (  zaklucen_list.Zakl_List_konto = '491000') and " & _
                               " zaklucen_list.Zakl_List_konto LIKE '4%'"
        End If

        ' This one connection serves the account query here and is opened again for the
        ' bilans_marza query.
        Dim SqlConnectionstrSql As New MySqlConnection(My.Settings.DBConnStr)
        DataSet_konta = New DataTable()
        SqlConnectionstrSql.Open()

        SqlProg = New MySqlCommand
        DataSet_konta.Clear()

        DSkonta = New MySqlDataAdapter(SqlSelect, SqlConnectionstrSql)
        DSkonta.Fill(DataSet_konta)
        SqlConnectionstrSql.Close()


        ' With no rows, saldo_4 stays 0, and the 491000 and 700000 rows are still added with zero
        ' amounts.
        If DataSet_konta.Rows.Count > 0 Then
            For i = 0 To DataSet_konta.Rows.Count - 1
                If IsDBNull(DataSet_konta.Rows(i)(0)) = True Then
                    ' Because konto is a String, a null account becomes the text "0".
                    konto = 0
                Else
                    konto = DataSet_konta.Rows(i)(0)
                End If

                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' A null subanalytic and an empty one both become "". Or evaluates both
                    ' operands.
                    If IsDBNull(DataSet_konta.Rows(i)(3)) = True Or NotNull(DataSet_konta.Rows(i)(3), "") = "" Then
                        Anal491 = ""
                    Else
                        Anal491 = DataSet_konta.Rows(i)(3)
                    End If
                Else
                    Anal491 = ""
                End If
                If IsDBNull(DataSet_konta.Rows(i)(2)) = True Then
                    Saldo_Dok = 0
                Else
                    Saldo_Dok = DataSet_konta.Rows(i)(2)
                End If
                ' Each balance goes into the second amount with 0 in the first; its counterpart is
                ' posted once, in total, on 491000.
                _Fin_stavki.Rows.Add(GlobDataDeri, konto, Anal491, "", "ЗАКЛУЧНИ КНИЖЕЊА 4", 0, Saldo_Dok)
                saldo_4 += Saldo_Dok
            Next
        End If

        Anal491 = ""

        ' kontrolokonto_F is called with each fixed account just before a row for that account is
        ' added.
        kontrolokonto_F("491000")
        _Fin_stavki.Rows.Add(GlobDataDeri, "491000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА ", saldo_4, 0)

        ''''''''''''''
        '
        '  konto 491 pocetna sostojba
        '
        ''''''''''''''

        If Shuma_F("491000", "SP") > 0 Then
            ' Only a positive SP value (the summed Zakl_List_Saldo_Pob of 491000) is subtracted. A
            ' zero or negative value leaves saldo_4 and bilans_shuma_490000 as they were. Each
            ' Shuma_F call runs its own query.
            saldo_4 -= Shuma_F("491000", "SP")
            bilans_shuma_490000 = Shuma_F("491000", "SP")
        End If

        ' 491000 thus gets the gross total in the first amount and the reduced total in the
        ' second.
        _Fin_stavki.Rows.Add(GlobDataDeri, "491000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА ", 0, saldo_4)

        kontrolokonto_F("700000")
        _Fin_stavki.Rows.Add(GlobDataDeri, "700000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА ", saldo_4, 0)

        '''''''''''''''''''''
        '
        ' ако има маржа од документ
        ' се затвораат конта 660 и 663 во резултат на дел од приходите
        '
        '''''''''''''''''''''
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            ' Without subanalytics, the 660 and 663 margins are booked as one sum, and a zero sum
            ' books nothing. Example: 40 and 10 give 50 on kontrolla_669_F() (first amount) and 50
            ' on kontrolla_701_F() (second amount).
            If Bilans_MarzaDok660 + Bilans_MarzaDok663 <> 0 Then
                kontrolokonto_F(kontrolla_669_F())
                _Fin_stavki.Rows.Add(GlobDataDeri, kontrolla_669_F(), "", "", "ЗАКЛУЧНИ КНИЖЕЊА ", Bilans_MarzaDok660 + Bilans_MarzaDok663, 0)
                kontrolokonto_F(kontrolla_701_F())
                _Fin_stavki.Rows.Add(GlobDataDeri, kontrolla_701_F(), "", "", "ЗАКЛУЧНИ КНИЖЕЊА ", 0, Bilans_MarzaDok660 + Bilans_MarzaDok663)
            End If
        Else

            ' With subanalytics, each margin row comes from bilans_marza instead of the
            ' Bilans_MarzaDok fields.
            SqlSelect = "SELECT BilansMarza_6_Analitika, BilansMarza_6_Sub, BilansMarza_9_Analitika, BilansMarza_9_Sub, " &
                        "BilansMarza_Za_Dok " &
                        "FROM bilans_marza "

            SqlConnectionstrSql.Open()
            DataSet_konta.Clear()

            Dim Dataset_Marza_Dok As DataTable
            Dataset_Marza_Dok = New DataTable()

            DSkonta = New MySqlDataAdapter(SqlSelect, SqlConnectionstrSql)
            DSkonta.Fill(Dataset_Marza_Dok)
            SqlConnectionstrSql.Close()

            Dim KontoZaDok As String
            Dim KontoSubZa6, KontoSubZa9 As String
            Dim BilansMarza_Za_Dok As Double

            If Dataset_Marza_Dok.Rows.Count > 0 Then
                For i = 0 To Dataset_Marza_Dok.Rows.Count - 1
                    ' Result columns are read by index: index 2 (BilansMarza_9_Analitika) fills
                    ' KontoSubZa9, and index 3 (BilansMarza_9_Sub) fills Anal491. Null text
                    ' becomes "" and a null amount becomes 0.
                    KontoZaDok = NotNull(Dataset_Marza_Dok.Rows(i)(0), "")
                    KontoSubZa6 = NotNull(Dataset_Marza_Dok.Rows(i)(1), "")
                    KontoSubZa9 = NotNull(Dataset_Marza_Dok.Rows(i)(2), "")
                    Anal491 = NotNull(Dataset_Marza_Dok.Rows(i)(3), "")
                    BilansMarza_Za_Dok = NotNull(Dataset_Marza_Dok.Rows(i)(4), 0)

                    ' Each bilans_marza row yields two rows with the same amount and subanalytic
                    ' on opposite amount columns, so the pair balances.
                    _Fin_stavki.Rows.Add(GlobDataDeri, KontoSubZa9, Anal491, "", "ЗАКЛУЧНИ КНИЖЕЊА ma6 ", BilansMarza_Za_Dok, 0)
                    _Fin_stavki.Rows.Add(GlobDataDeri, kontrolla_701_F(), Anal491, "", "ЗАКЛУЧНИ КНИЖЕЊА ma7 ", 0, BilansMarza_Za_Dok)
                Next
            End If
        End If
        ' Both calls run only after every class 4 and margin row has been added to _Fin_stavki.
        INCIZO_nalog()
        FIN_krijo_zaklucen_list()
    End Sub

    ''' <summary>
    ''' Closes accounts 700–703 (debit balance, second amount, summed in saldo_75) and 730–789
    ''' (credit balance, first amount, summed in saldo_70), then settles the difference through
    ''' 790000 onto 800000 or 801000. Example: saldo_70 = 500 and saldo_75 = 300 give two 790000
    ''' rows of 200, then 800000 with 200 in the second amount, Firma_Dobivka_F = 1, "D", and
    ''' Bilans_DobivkaZaguba_DB = 200.
    ''' </summary>
    Private Sub Klasa7_F()

        Dim DSkonta As MySqlDataAdapter
        Dim DataSet_konta As DataTable
        Dim konto As String
        Dim Anal As String
        Dim i As Integer
        Dim SqlConnectionstrSql As MySqlConnection
        Dim SqlProg As MySqlCommand
        Dim SqlSelect As String
        Dim saldo_70 As Double
        Dim saldo_75 As Double
        Dim konto_klasa7 As String
        Dim SaldoBrojka As Double

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' zatvoranje na konta od klasa 7
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        saldo_70 = 0
        saldo_75 = 0
        ' The shared 701/702 totals are reset here so that a repeated run does not add onto
        ' earlier values.
        Bilans_Shuma701 = 0
        Bilans_Shuma702 = 0

        '''''''''''''''''''''''''
        ' Klasa 700
        ' analiticki konta
        '''''''''''''''''''''''''

        For PomK = 700 To 703
            ' Each PomK value gets its own query. LIKE '701%' matches every account code starting
            ' with 701.
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                SqlSelect = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, " & _
                            "zaklucen_list.Zakl_List_Saldo_Dolzi " & _
                            "FROM zaklucen_list " & _
                            "WHERE zaklucen_list.Zakl_List_konto LIKE '" & PomK & "%'"
            Else
                SqlSelect = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, " & _
                            "zaklucen_list.Zakl_List_Saldo_Dolzi, Zakl_List_SubAnal " & _
                            "FROM zaklucen_list " & _
                            "WHERE zaklucen_list.Zakl_List_konto LIKE '" & PomK & "%'"
            End If

            ' A fresh connection is opened and closed for each prefix: 4 here and 60 in the next
            ' loop.
            SqlConnectionstrSql = New MySqlConnection(My.Settings.DBConnStr)
            DataSet_konta = New DataTable()
            SqlConnectionstrSql.Open()

            SqlProg = New MySqlCommand
            DataSet_konta.Clear()

            DSkonta = New MySqlDataAdapter(SqlSelect, SqlConnectionstrSql)
            DSkonta.Fill(DataSet_konta)
            SqlConnectionstrSql.Close()

            If DataSet_konta.Rows.Count > 0 Then
                For i = 0 To DataSet_konta.Rows.Count - 1
                    ' Accounts with a zero balance add no row and do not change any total.
                    If DataSet_konta.Rows(i)(2) <> 0 Then
                        If IsDBNull(DataSet_konta.Rows(i)(0)) = True Then
                            konto = ""
                        Else
                            konto = DataSet_konta.Rows(i)(0)
                        End If

                        If My.Settings.Prg_Fin_Subanalitika = 1 Then
                            If IsDBNull(DataSet_konta.Rows(i)(3)) = True Then
                                Anal = ""
                            Else
                                Anal = DataSet_konta.Rows(i)(3)
                            End If
                        Else
                            Anal = ""
                        End If

                        If IsDBNull(DataSet_konta.Rows(i)(2)) = True Then
                            SaldoBrojka = ""
                        Else
                            SaldoBrojka = CDbl(DataSet_konta.Rows(i)(2))
                        End If

                        _Fin_stavki.Rows.Add(GlobDataDeri, konto, Anal, "", "ЗАКЛУЧНИ КНИЖЕЊА ", 0, SaldoBrojka)

                        saldo_75 += SaldoBrojka

                        ' Every matched account starts with the three digits of PomK, so
                        ' Substring(0, 3) always has three characters. Only the 701 and 702
                        ' prefixes add to their shared totals; 700 and 703 feed saldo_75 alone.
                        konto_klasa7 = CStr(DataSet_konta.Rows(i)(0))
                        konto_klasa7 = konto_klasa7.Substring(0, 3)
                        If konto_klasa7 = "701" Then
                            Bilans_Shuma701 = Bilans_Shuma701 + SaldoBrojka
                        End If
                        konto_klasa7 = CStr(DataSet_konta.Rows(i)(0))
                        konto_klasa7 = konto_klasa7.Substring(0, 3)
                        If konto_klasa7 = "702" Then
                            Bilans_Shuma702 = Bilans_Shuma702 + SaldoBrojka
                        End If
                    End If
                Next
            End If
        Next


        '''''''''''''''''''''''''''
        ' Klasa 730-789
        '
        '''''''''''''''''''''''''''
        Anal = ""
        ' Covers 60 three-digit prefixes, each queried separately.
        For PomK = 730 To 789


            ' Reads the Saldo_Pob side and always selects the subanalytic column, whatever
            ' Prg_Fin_Subanalitika is set to.
            SqlSelect = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, " & _
                        "zaklucen_list.Zakl_List_Saldo_Pob, Zakl_List_SubAnal " & _
                        "FROM zaklucen_list " & _
                        "WHERE zaklucen_list.Zakl_List_konto LIKE '" & PomK & "%'"

            SqlConnectionstrSql = New MySqlConnection(My.Settings.DBConnStr)
            DataSet_konta = New DataTable()
            SqlConnectionstrSql.Open()

            SqlProg = New MySqlCommand
            DataSet_konta.Clear()

            DSkonta = New MySqlDataAdapter(SqlSelect, SqlConnectionstrSql)
            DSkonta.Fill(DataSet_konta)
            SqlConnectionstrSql.Close()

            If DataSet_konta.Rows.Count > 0 Then
                For i = 0 To DataSet_konta.Rows.Count - 1
                    If DataSet_konta.Rows(i)(2) <> 0 Then
                        If IsDBNull(DataSet_konta.Rows(i)(0)) = True Then
                            konto = ""
                        Else
                            konto = DataSet_konta.Rows(i)(0)
                        End If
                        If IsDBNull(DataSet_konta.Rows(i)(3)) = True Then
                            Anal = ""
                        Else
                            Anal = DataSet_konta.Rows(i)(3)
                        End If
                        If IsDBNull(DataSet_konta.Rows(i)(2)) = True Then
                            SaldoBrojka = ""
                        Else
                            SaldoBrojka = CDbl(DataSet_konta.Rows(i)(2))
                        End If

                        ' These rows use the first amount, the side opposite to the 700–703 rows.
                        _Fin_stavki.Rows.Add(GlobDataDeri, konto, Anal, "", "ЗАКЛУЧНИ КНИЖЕЊА 730-789", SaldoBrojka, 0)

                        saldo_70 += SaldoBrojka
                    End If
                Next
            End If
        Next

        Anal = ""

        ' This block and the next post the same difference on opposite amounts of 790000, so
        ' 790000 nets to zero.
        If saldo_70 > saldo_75 Then
            kontrolokonto_F("790000")
            _Fin_stavki.Rows.Add(GlobDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, saldo_70 - saldo_75)
        Else
            kontrolokonto_F("790000")
            _Fin_stavki.Rows.Add(GlobDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА", saldo_75 - saldo_70, 0)
        End If

        'Sostojba na 790 nema/ima Saldo na 800 000 Tekovna GUBITOK
        If saldo_70 > saldo_75 Then
            kontrolokonto_F("790000")
            _Fin_stavki.Rows.Add(GlobDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА", saldo_70 - saldo_75, 0)
        Else
            kontrolokonto_F("790000")
            _Fin_stavki.Rows.Add(GlobDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, saldo_75 - saldo_70)
        End If

        ' ako ima dobivka
        If saldo_70 > saldo_75 Then
            kontrolokonto_F("800000")
            _Fin_stavki.Rows.Add(GlobDataDeri, "800000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА", 0, saldo_70 - saldo_75)

            Firma_Dobivka_F = 1
            Bilans_Dobivka_Zaguba = "D"
            Bilans_DobivkaZaguba_DB = saldo_70 - saldo_75
        Else
            kontrolokonto_F("801000")
            _Fin_stavki.Rows.Add(GlobDataDeri, "801000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА", saldo_75 - saldo_70, 0)

            Firma_Dobivka_F = 0
            Bilans_Dobivka_Zaguba = "Z"
            Dim PomDobivka As Double = 0
            PomDobivka = saldo_75 - saldo_70
            ' A loss is stored as a negative value. Example: saldo_75 = 300 and saldo_70 = 100 put
            ' 200 in the first amount of 801000 and set Bilans_DobivkaZaguba_DB to -200.
            Bilans_DobivkaZaguba_DB = PomDobivka * (-1)
        End If

        ' Unlike Klasa4_F, this routine calls Delete_NalogKnizh before the INCIZO_nalog and
        ' FIN_krijo_zaklucen_list pair.
        Delete_NalogKnizh()
        INCIZO_nalog()
        FIN_krijo_zaklucen_list()

    End Sub

    ' Formula za trazenje saldo po konto za tekuci ili prethodna godina Saldo Početna, Saldo Tekući i Vkupen Saldo
    Private Function Shuma_F(ByVal konto As String, ByVal TekPred As String) As Double

        Dim dsSaldo As System.Data.DataSet
        Dim dtSaldo As MySqlDataAdapter
        Dim SqlConnectionSaldo As MySqlConnection

        Dim SaldoSelect As String

        ' Sums all eight balance columns over the matching accounts in one query. TekPred then
        ' picks one: PD, PP, TD, TP, VD, VP, SD and SP map to result columns 0 through 7.
        SaldoSelect = "SELECT Sum(zaklucen_list.Zakl_List_Poc_Dolzi), Sum(zaklucen_list.Zakl_List_Poc_Pob), " & _
                      "Sum(zaklucen_list.Zakl_List_Tek_Dolzi), Sum(zaklucen_list.Zakl_List_Tek_Pob),  " & _
                      "Sum(zaklucen_list.Zakl_List_Vkup_Dolzi), Sum(zaklucen_list.Zakl_List_Vkup_Pob),  " & _
                      "Sum(zaklucen_list.Zakl_List_Saldo_Dolzi), Sum(zaklucen_list.Zakl_List_Saldo_Pob)  " & _
                      "FROM zaklucen_list " & _
                      "WHERE  zaklucen_list.Zakl_List_konto LIKE @konto"


        SqlConnectionSaldo = New MySqlConnection(My.Settings.DBConnStr)
        dsSaldo = New System.Data.DataSet()
        SqlConnectionSaldo.Open()

        Dim SqlProgSaldo As New MySqlCommand

        dtSaldo = New MySqlDataAdapter(SaldoSelect, SqlConnectionSaldo)
        ' The appended "%" makes konto a prefix, so "491000" also matches longer codes starting
        ' with it. The value is bound as a parameter, not spliced into the SQL text.
        dtSaldo.SelectCommand.Parameters.AddWithValue("@konto", konto & "%")
        dtSaldo.Fill(dsSaldo, "fin_bilans")
        SqlConnectionSaldo.Close()

        Dim SaldoVkupno As Double = 0
        ' SUM without GROUP BY returns one row even when no account matches; its NULL sums then
        ' yield 0 below.
        If dsSaldo.Tables(0).Rows.Count > 0 Then
            ' Under Option Compare Text, "sp" matches "SP" as well. Any code outside these eight
            ' returns 0.
            Select Case TekPred
                Case "PD"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(0)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(0)
                    End If
                Case "PP"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(1)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(1)
                    End If
                Case "TD"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(2)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(2)
                    End If
                Case "TP"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(3)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(3)
                    End If
                Case "VD"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(4)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(4)
                    End If
                Case "VP"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(5)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(5)
                    End If
                Case "SD"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(6)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(6)
                    End If
                Case "SP"
                    If IsDBNull(dsSaldo.Tables(0).Rows(0)(7)) = True Then
                        SaldoVkupno = 0
                    Else
                        SaldoVkupno = dsSaldo.Tables(0).Rows(0)(7)
                    End If
            End Select
        Else
            SaldoVkupno = 0
        End If
        Shuma_F = SaldoVkupno
    End Function

End Class
