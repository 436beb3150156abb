' Keeps a set of fixed analytic accounts present in konplan_anal, loads ledger rows filed under
' order type and number 998 into _Fin_stavki, and reads three single figures: the opening debit of
' account 170010, the DB_Vlera stored for AOP 31 in dan_bilans, and the debit total of accounts
' starting with 810. Each method opens its own MySQL connection from My.Settings.DBConnStr, fills
' a DataSet or DataTable through a MySqlDataAdapter and closes the connection again. Apart from
' writing _Fin_stavki and reading globDataDeri, the methods share no state and none depends on
' another having run first.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form


#Region "Lista"

#End Region

    ''' <summary>
    ''' Looks the account code up in konplan_anal and inserts it with a fixed name only when no row
    ''' matches, so calling it again for an existing code changes nothing and adds no duplicate.
    ''' </summary>
    Public Sub kontrolokonto_ORG(ByVal konto As String)
        Dim sSQL_Proveri_Kartica As String
        Dim SQLReader As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim DS_proveri_konto As DataSet
        ' The code is bound as a parameter here, while each INSERT below carries its code and name
        ' as literals.
        sSQL_Proveri_Kartica = " SELECT konplan_anal.Anal_konto FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto "
        Conn = New MySqlConnection(My.Settings.DBConnStr)
        ' Using disposes the connection at the end even though it is opened and closed twice
        ' inside the block.
        Using Conn
        DS_proveri_konto = New DataSet
        Conn.Open()
        Dim command As MySqlCommand = New MySqlCommand
        DS_proveri_konto.Clear()
        SQLReader = New MySqlDataAdapter(sSQL_Proveri_Kartica, Conn)
        SQLReader.SelectCommand.Parameters.AddWithValue("@konto", konto)
        SQLReader.Fill(DS_proveri_konto, "konplan_anal")
        Conn.Close()
        ' Only the first table is checked; any matching row skips the insert entirely.
        If DS_proveri_konto.Tables(0).Rows.Count = 0 Then
            ' Matching is on the exact six-character string under Option Compare Text, so a
            ' leading zero matters: "090000" matches, "90000" does not.
            Select Case konto
                Case "491000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('491000','Распоред на општи трошоци за пресметка на вредноста на добра (производи) и услуги')"
                Case "700000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('700000','Расходи врз основа на продадени добра (производи) и услуги')"
                Case "669001"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('669001','Разлика во цени на стоките')"
                Case "701001"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('701001','Набавна вредност на продадени добра (стоки)')"
                Case "790000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('790000','Разлика на приходи и расходи од вкупното работење')"
                Case "800000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('800000','Добивка пред оданочување')"
                Case "801000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('801000','Загуба пред оданочување')"
                Case "600000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('600000','Производство (изградба) во тек')"
                Case "630001"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('630001','Производи на залиха')"
                Case "639000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('639000','Отстапување од стандардните (плански) цени на производите')"
                Case "809000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('809000','Распоред на добивка пред оданочување')"
                Case "815000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('815000','Остварен вишок - Добивка по оданочувањето')"
                Case "826000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('826000','Дел од вишокот на приходите - добивка за пренос во наредна година')"
                Case "296000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('296000','Дел од вишокот на приходите за пренос во наредната година')"
                Case "090000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('090000','Загуба од поранешните години')"
                Case "092000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('092000','Загуба во тековната година')"
                Case "820000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('820000','Дел од вишокот - добивка за покривање на загуба од пред год.')"
                Case "822000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('822000','Дел за резервниот фонд')"
                Case "821000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('821000','Дел за Деловниот фонд')"
                Case "890000"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('890000','Непокриени расходи')"
                Case "240010"
                    sSQL_Proveri_Kartica = "INSERT INTO konplan_anal (konplan_anal.Anal_konto, konplan_anal.Anal_Emri) VALUES ('240010','Обврски за Даноци од Добивка')"

            End Select
            ' The connection was closed after the lookup, so it must be reopened before this
            ' command can execute.
            Dim command1 As New MySqlCommand
            Conn.Open()
            With command1
                .CommandText = sSQL_Proveri_Kartica
                .Connection = Conn
                .Parameters.AddWithValue("@konto", konto)
                .ExecuteNonQuery()
            End With
            Conn.Close()
        End If
        End Using


    End Sub


    ''' <summary>
    ''' Rebuilds _Fin_stavki from the rows with Fin_Stav_tip_nal_ID and Fin_Stav_Br_nalog both equal
    ''' to 998, in Fin_Stav_Nr_rend order.
    ''' </summary>
    Public Sub lexo_Zakluc_kniz_Mbush_DT_fin_stav()
        ' Clearing happens before the Try, so if the query fails the table is left empty and not
        ' holding the previous rows.
        _Fin_stavki.Rows.Clear()
        ' Emri takes the account name from konplan_anal when the sub-analytic field is NULL or
        ' empty, otherwise the client name whose Klient_Konto_Sub equals it; a row with account
        ' 700000 and no sub-analytic gets the account's name.
        Dim sSQL As String = "SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID, Fin_Stav_SubAnal, " & _
                    " IF(ISNULL(Fin_Stav_SubAnal) OR Fin_Stav_SubAnal = '',(select konplan_anal.Anal_Emri from konplan_anal where konplan_anal.Anal_konto = Fin_Stav_KonPlan_Anal_ID)," & _
                    "(select klient.Klient_Emri from klient where klient.Klient_Konto_Sub = Fin_Stav_SubAnal)) as Emri, " & _
                    " Fin_Stav_Opis , fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva " & _
                    " FROM fin_stav WHERE  Fin_Stav_tip_nal_ID= 998 And  " & _
                    " Fin_Stav_Br_nalog = 998 " & _
                    " ORDER BY Fin_Stav_Nr_rend ASC "

        Try
            Dim sqlReader As MySqlDataAdapter
            Dim Conn As MySqlConnection
            Conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim klientiDS As DataTable = New DataTable
            Conn.Open()
            Dim command As MySqlCommand = New MySqlCommand
            klientiDS.Clear()
            sqlReader = New MySqlDataAdapter(sSQL, Conn)
            sqlReader.Fill(klientiDS)
            Conn.Close()

            If klientiDS.Rows.Count > 0 Then
                For ii As Integer = 0 To klientiDS.Rows.Count - 1
                    ' Each added row starts with globDataDeri, then the six query columns in
                    ' select order; text columns pass through NotNull with "" and the debit and
                    ' credit amounts with 0.
                    _Fin_stavki.Rows.Add(
                            globDataDeri, _
                            NotNull(klientiDS.Rows(ii)(0), ""), NotNull(klientiDS.Rows(ii)(1), ""), NotNull(klientiDS.Rows(ii)(2), ""), _
                            NotNull(klientiDS.Rows(ii)(3), ""), NotNull(klientiDS.Rows(ii)(4), 0), NotNull(klientiDS.Rows(ii)(5), 0))
                Next
            End If

        Catch ex As Exception
            ' Errors are shown with the full exception text and the method returns normally.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the summed opening-balance debit of account 170010 from fin_stav_presaldo, or 0 when
    ''' nothing is recorded.
    ''' </summary>
    Public Function MerVleren170_ORG() As Double
        MerVleren170_ORG = 0

        Dim sSQL_Proveri_Kartica As String
        Dim SQLReader As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim DS_proveri_konto As DataSet
        ' LIKE without a wildcard matches only the literal '170010'.
        sSQL_Proveri_Kartica = "SELECT Sum(fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi) FROM fin_stav_presaldo" & _
                               " WHERE fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID LIKE '170010' "
        Conn = New MySqlConnection(My.Settings.DBConnStr)
        DS_proveri_konto = New DataSet
        Conn.Open()
        Dim command As MySqlCommand = New MySqlCommand

        DS_proveri_konto.Clear()
        SQLReader = New MySqlDataAdapter(sSQL_Proveri_Kartica, Conn)
        SQLReader.Fill(DS_proveri_konto, "fin_bilans")
        Conn.Close()
        ' SUM over no rows still returns one row whose value is NULL, so Rows(0) exists and the
        ' NULL case yields 0.
        If IsDBNull(DS_proveri_konto.Tables(0).Rows(0).Item(0)) = True Then
            Return 0
        Else
            ' The object value is converted to Double on return; two rows of 1200.50 and 300 give
            ' 1500.50.
            Return DS_proveri_konto.Tables(0).Rows(0).Item(0)
        End If
    End Function


    ''' <summary>
    ''' Returns DB_Vlera of the dan_bilans row with DB_AOP 31.
    ''' </summary>
    Public Function Danok_DB_ORG() As Double
        Try

            Dim sSQL_Proveri_Kartica As String
            Dim SQLReader As MySqlDataAdapter
            Dim Conn As MySqlConnection
            Dim DS_proveri_konto As DataSet

            ' When several rows share AOP 31, only the first row returned is used.
            sSQL_Proveri_Kartica = "SELECT dan_bilans.DB_Vlera FROM dan_bilans WHERE dan_bilans.DB_AOP = 31"
            Conn = New MySqlConnection(My.Settings.DBConnStr)
            DS_proveri_konto = New DataSet
            Conn.Open()
            Dim command As MySqlCommand = New MySqlCommand


            DS_proveri_konto.Clear()
            SQLReader = New MySqlDataAdapter(sSQL_Proveri_Kartica, Conn)
            ' If no row matches, Rows(0) below throws; the exception is caught and the function
            ' ends without a Return, giving the default Double 0.
            SQLReader.Fill(DS_proveri_konto, "fin_bilans")
            Conn.Close()
            If IsDBNull(DS_proveri_konto.Tables(0).Rows(0).Item(0)) = True Then
                Return 0
            Else
                Return DS_proveri_konto.Tables(0).Rows(0).Item(0)
            End If
        Catch ex As Exception

        End Try

    End Function


    ''' <summary>
    ''' Returns the total debit in fin_stav across every account whose code starts with 810, or 0
    ''' when there is none.
    ''' </summary>
    Public Function MerVleren810_ORG() As Double
        MerVleren810_ORG = 0


        Dim sSQL_Proveri_Kartica As String
        Dim SQLReader As MySqlDataAdapter
        Dim Conn As MySqlConnection
        Dim DS_proveri_konto As DataSet
        ' The prefix match includes 810000 and 810500 but not 081000.
        sSQL_Proveri_Kartica = "SELECT Sum(fin_stav.Fin_Stav_Dolzi) FROM fin_stav " & _
                               " WHERE fin_stav.Fin_Stav_KonPlan_Anal_ID LIKE '810%' "
        Conn = New MySqlConnection(My.Settings.DBConnStr)
        DS_proveri_konto = New DataSet
        Conn.Open()
        Dim command As MySqlCommand = New MySqlCommand

        DS_proveri_konto.Clear()
        SQLReader = New MySqlDataAdapter(sSQL_Proveri_Kartica, Conn)
        SQLReader.Fill(DS_proveri_konto, "fin_bilans")
        Conn.Close()
        ' As with the 170010 sum, an empty match produces a NULL sum that is turned into 0.
        If IsDBNull(DS_proveri_konto.Tables(0).Rows(0).Item(0)) = True Then
            Return 0
        Else
            Return DS_proveri_konto.Tables(0).Rows(0).Item(0)
        End If
    End Function


End Class
