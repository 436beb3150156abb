' Posts ledger rows into fin_stav, deletes earlier ledger, document and item rows by their keys,
' writes prices from the rows of DG back to the ART table, and prints the receipt document. The
' print button drives the flow: Kontrollo must pass, then Art_Ndrim_Cmim walks DG and calls
' ART_UpdateCmimin for each numeric row, Incizo_BTN_F9 runs, and print_Stavki opens a report form
' before this form closes. Nalog_stavka, the Delete methods and ART_UpdateCmimin each open their
' own MySqlConnection from My.Settings.DBConnStr and run one parameterised statement per call.
' They show any exception in a message box and do not rethrow it, so callers carry on after a
' failed statement. Option Compare Text makes string tests such as DP = "D", llojcmimi = "660" and
' the Select Case on TipDok ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one fin_stav row and splits iznos into a debit or credit column according to DP.
    ''' Fidi is stored in Fin_Stav_pershkrim, the column Delete_Nagol_Old matches on, so every row
    ''' written with one Fidi can later be removed in a single call.
    ''' </summary>
    Public Sub Nalog_stavka(ByVal tipnal As Integer, ByVal tipnalemri As String, _
                   ByVal brnal As Integer,
                   ByVal datumnal As Date, _
                   ByVal datumevd As Date,
                   ByVal konto As String, _
                   ByVal Opis As String, _
                   ByVal iznos As Double,
                   ByVal DP As String, _
                   ByVal Fidi As String, _
                   ByVal analitika As String, ByVal datumvaluta As String)
        Dim datumvalutaZapisi As String  '2/3/2019   mm/dd/yyyy   24.01.2019 vo baza se vcituva  2019-01-24 , mmdditerni ona sto kje se napravi INSERT
        Dim datumvalutaBool As Boolean
        Dim datumvalutaDate As Date

        Dim MyConn50 As MySqlConnection = Nothing
        Try
            ' These keep their Double default of 0 when DP is neither "D" nor "P". Such a row is
            ' inserted with both sides zero, while Fin_Stav_Iznos still holds the full amount.
            Dim DolziSoIznos As Double
            Dim PobaruvaSoIznos As Double


            MyConn50 = New MySqlConnection(My.Settings.DBConnStr)
            Dim Command50 As New MySqlCommand
            Dim StrSql50 As String

            StrSql50 = "INSERT INTO fin_stav ( Fin_Stav_tip_nal_ID, " & _
             "Fin_Stav_tip_nal_emri, " & _
             " Fin_Stav_Br_nalog, " & _
             "Fin_Stav_Nr_rend, " & _
             "Fin_Stav_Datum_nal, " & _
             " Fin_Stav_Datum_evid, " & _
            "Fin_Stav_KonPlan_Anal_ID, " & _
             "Fin_Stav_Opis, " & _
            "Fin_Stav_Dolzi, " & _
             "Fin_Stav_Pobaruva, " & _
             "Fin_Stav_Iznos, " & _
            " Fin_Stav_DP, " & _
            "Fin_Stav_pershkrim, " & _
            "Fin_Stav_User_ID, " & _
            "Fin_Stav_Datetime , " & _
            "Fin_Stav_SubAnal, " & _
            "Fin_Stav_DatumValuta  )  VALUES (  @Fin_Stav_tip_nal_ID, " &
                 "@Fin_Stav_tip_nal_emri, " &
                 " @Fin_Stav_Br_nalog, " &
                 "@Fin_Stav_Nr_rend, " &
                 "@Fin_Stav_Datum_nal, " &
                 " @Fin_Stav_Datum_evid, " &
                "@Fin_Stav_KonPlan_Anal_ID, " &
                 "@Fin_Stav_Opis, " &
                "@Fin_Stav_Dolzi, " &
                 "@Fin_Stav_Pobaruva, " &
                 "@Fin_Stav_Iznos, " &
                " @Fin_Stav_DP, " &
                "@Fin_Stav_pershkrim, " &
                "@Fin_Stav_User_ID, " &
                "@Fin_Stav_Datetime , " &
                "@Fin_Stav_SubAnal, " &
                "@Fin_Stav_DatumValuta  ) "

            ' Example: iznos 250 with DP "P" gives Dolzi 0 and Pobaruva 250. Under Option Compare
            ' Text, a lowercase "p" takes the same branch.
            If DP = "D" Then
                DolziSoIznos = iznos
                PobaruvaSoIznos = 0
            ElseIf DP = "P" Then
                DolziSoIznos = 0
                PobaruvaSoIznos = iznos
            End If

            ' TryParse follows the current culture. Text it cannot read does not raise an error:
            ' Nothing is passed as the value date instead.
            datumvalutaBool = Date.TryParse(datumvaluta, datumvalutaDate)
            If datumvalutaBool = True Then
                datumvalutaDate = CDate(datumvaluta)
                ' The date is written as yyyy-MM-dd text, MySQL's date layout, so the stored value
                ' does not depend on the culture that parsed it.
                datumvalutaZapisi = Format(datumvalutaDate, "yyyy-MM-dd")
            Else
                datumvalutaZapisi = Nothing
            End If


            ' The connection is opened only after every value has been computed. Any failure from
            ' Open or ExecuteNonQuery lands in the Catch below.
            MyConn50.Open()
            With Command50
                .CommandText = StrSql50
                .Connection = MyConn50
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
                ' The row order number is always written as 0 by this method.
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", datumnal)
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", datumevd)
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", DolziSoIznos)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", PobaruvaSoIznos)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                ' The user id comes from application settings, not from any parameter.
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Only the current date is kept; the time of day is dropped by the format string.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now(), "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", analitika)
                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", datumvalutaZapisi)
                .ExecuteNonQuery()
            End With
            MyConn50.Close()

        Catch myerror As Exception
            ' The whole exception text is shown and the method then returns normally, so the
            ' caller cannot tell that the insert failed.
            MsgBox(myerror.ToString)
        Finally
            ' This covers the path where an exception skipped the Close inside Try. Closing an
            ' already closed MySqlConnection is harmless, so the normal path closing twice does no
            ' damage.
            If MyConn50 IsNot Nothing Then MyConn50.Close()
        End Try

    End Sub


    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        DILEXIT()
    End Sub

    '16.07.2019
    Public Sub Delete_Nagol_Old(ByVal FistavFID As String)

        ' Deletes every fin_stav row whose pershkrim equals the given ID: any number of rows,
        ' including none. This is the same value Nalog_stavka writes from its Fidi argument.
        Dim StrSql As String = " DELETE FROM Fin_Stav  WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"

        Dim Command As New MySqlCommand

        Dim MyConn As MySqlConnection = Nothing
        Try
            MyConn = New MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            With Command
                .CommandText = StrSql
                .Connection = MyConn
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)
                .ExecuteNonQuery()
            End With
            MyConn.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            If MyConn IsNot Nothing Then MyConn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Removes the mat_findok row with this numeric id. No transaction ties it to the other Delete
    ''' methods, so if one fails, the rows the others target are left unchanged.
    ''' </summary>
    Public Sub Delete_MatFinDok_Old(ByVal MatFinDok_ID As Integer)

        Dim StrSql As String = " DELETE FROM mat_findok  WHERE Mat_FinDok_ID=@Mat_FinDok_ID"

        Dim Command As New MySqlCommand

        Dim MyConn As MySqlConnection = Nothing
        Try
            MyConn = New MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            With Command
                .CommandText = StrSql
                .Connection = MyConn
                .Parameters.AddWithValue("@Mat_FinDok_ID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            MyConn.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            If MyConn IsNot Nothing Then MyConn.Close()
        End Try

    End Sub

    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)

        ' Deletes all mat_stavki_in rows whose FID column equals the given string. Despite the
        ' parameter name, the match is on Mat_ST_IN_FID, not on Mat_FinDok_ID.
        Dim StrSql As String = " DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID=@Mat_ST_IN_FID"

        Dim Command As New MySqlCommand

        Dim MyConn As MySqlConnection = Nothing
        Try
            MyConn = New MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            With Command
                .CommandText = StrSql
                .Connection = MyConn
                .Parameters.AddWithValue("@Mat_ST_IN_FID", MatFinDok_ID)
                .ExecuteNonQuery()
            End With
            MyConn.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            If MyConn IsNot Nothing Then MyConn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Sends the prices from each qualifying row of DG to ART_UpdateCmimin. Column 1 supplies the
    ''' code matched against Art_NrIntern, column 11 the supplier price, column 19 the selling price
    ''' and column 16 the tax percent.
    ''' </summary>
    Public Sub Art_Ndrim_Cmim()

        Dim Lookup_Sifra_INTERN As String
        Dim CmimiFurnizues As Double
        Dim CmimiShites As Double
        Dim TextCmimiLlojDogovor As String

        ' The first three characters of the Pr1 konto choose which ART price columns are updated.
        ' A konto shorter than three characters throws ArgumentOutOfRangeException here, before
        ' any row is processed.
        TextCmimiLlojDogovor = txt_PR1_konto.Text.Substring(0, 3)   '"660"

        If DG.Rows.Count > 0 Then
            For xx As Integer = 0 To DG.Rows.Count - 1
                ' Only rows whose column 1 is numeric are sent, so rows with a blank or
                ' non-numeric code are skipped. The outer Count check only avoids an empty loop.
                If IsNumeric(DG(1, xx).Value) Then

                    CmimiFurnizues = NUmDec2(DG(11, xx).Value, 4)
                    CmimiShites = NUmDec2(DG(19, xx).Value, 4)
                    Lookup_Sifra_INTERN = DG(1, xx).Value

                    'I cmimot na artikal vo softver da napravi update. 
                    ART_UpdateCmimin(CmimiFurnizues, CmimiShites, Lookup_Sifra_INTERN, DG(16, xx).Value, TextCmimiLlojDogovor)

                End If


            Next
        End If

    End Sub
    ''' <summary>
    ''' Computes tax-inclusive prices and updates one ART row, chosen by code. Which price columns
    ''' are written depends on llojcmimi and on the Prg_Odluka_Zadolzenie setting.
    ''' </summary>
    Public Sub ART_UpdateCmimin(ByVal CmimiFurnizues As Double, ByVal CmimiShites As Double, ByVal SHIFRA As String, ByVal tatimi As Double, ByVal llojcmimi As String)
        Dim Shitje_Cmimi_Malopr_ddv As Double
        Dim Furnizues_Cmimi_ddv As Double

        ' Example: CmimiFurnizues 100 with tatimi 18 gives 100 × (0.18 + 1) = 118. A tatimi of 0
        ' leaves the price unchanged.
        Furnizues_Cmimi_ddv = CmimiFurnizues * (tatimi / 100 + 1)  ' mora samo za 660 da se pravi update, zatoa sto prav to go kreba so VP, vo DB PRogOdluka e DEfault = 1, pa so od prodazba da bide = 2, pri prva instalacija
        ' Example: CmimiShites 50 with tatimi 5 gives 50 × 1.05 = 52.5. The same figure is used
        ' for both the Shumic and the Pakic columns below.
        Shitje_Cmimi_Malopr_ddv = CmimiShites * (tatimi / 100 + 1)

        ' There are three cases. "660" with setting 2 writes supplier, Shumic and Pakic prices.
        ' "660" with any other setting writes supplier and Shumic prices. Every other prefix
        ' writes supplier and Pakic prices.
        If llojcmimi = "660" Then
            If My.Settings.Prg_Odluka_Zadolzenie = 2 Then

                Dim StrSql51 As String

                StrSql51 = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " & _
                "Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, " & _
                "Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

                Dim Command51 As New MySqlCommand


                Dim MyConn51 As MySqlConnection = Nothing
                Try
                    MyConn51 = New MySqlConnection(My.Settings.DBConnStr)
                    MyConn51.Open()

                    With Command51
                        .CommandText = StrSql51
                        .Connection = MyConn51
                        .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(CmimiFurnizues, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(Furnizues_Cmimi_ddv, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(CmimiShites, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(Shitje_Cmimi_Malopr_ddv, 4))
                        ' Pakic receives exactly the same selling price as Shumic, both without
                        ' and with tax.
                        .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(CmimiShites, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(Shitje_Cmimi_Malopr_ddv, 4))
                        ' A code with no ART row updates zero rows, and no error is raised.
                        .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                        .ExecuteNonQuery()
                    End With
                    MyConn51.Close()

                Catch myerror As Exception
                    MsgBox(myerror.ToString)
                Finally
                    If MyConn51 IsNot Nothing Then MyConn51.Close()
                End Try

            Else

                'the same as top, Odluka_zadolzuvanje is diferent tho !! 

                Dim StrSql52 As String

                ' Same statement as above without the Pakic columns, so those prices keep their
                ' stored values.
                StrSql52 = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " & _
                "Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, Art_Cmimi_Shumic=@Art_Cmimi_Shumic, " & _
                "Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

                Dim Command52 As New MySqlCommand

                Dim MyConn52 As MySqlConnection = Nothing
                Try
                    MyConn52 = New MySqlConnection(My.Settings.DBConnStr)
                    MyConn52.Open()

                    With Command52
                        .CommandText = StrSql52
                        .Connection = MyConn52
                        .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(CmimiFurnizues, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(Furnizues_Cmimi_ddv, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Shumic", NUmDec2(CmimiShites, 4))
                        .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", NUmDec2(Shitje_Cmimi_Malopr_ddv, 4))
                        .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                        .ExecuteNonQuery()
                    End With
                    MyConn52.Close()

                Catch myerror As Exception
                    MsgBox(myerror.ToString)
                Finally
                    If MyConn52 IsNot Nothing Then MyConn52.Close()
                End Try

            End If

        Else

            Dim StrSql53 As String

            ' Outside "660" the selling price goes only to the Pakic columns; Art_Cmimi_Shumic and
            ' Art_Cmimi_Shumic_DDV are left as they were.
            StrSql53 = " UPDATE ART SET Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " & _
            "Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, Art_Cmimi_Pakic=@Art_Cmimi_Pakic, " & _
            "Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV WHERE Art_NrIntern=@Art_NrIntern; "

            Dim Command53 As New MySqlCommand

            Dim MyConn53 As MySqlConnection = Nothing
            Try
                MyConn53 = New MySqlConnection(My.Settings.DBConnStr)
                MyConn53.Open()

                With Command53
                    .CommandText = StrSql53
                    .Connection = MyConn53
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues", NUmDec2(CmimiFurnizues, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", NUmDec2(Furnizues_Cmimi_ddv, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic", NUmDec2(CmimiShites, 4))
                    .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", NUmDec2(Shitje_Cmimi_Malopr_ddv, 4))

                    .Parameters.AddWithValue("@Art_NrIntern", SHIFRA)
                    .ExecuteNonQuery()
                End With
                MyConn53.Close()

            Catch myerror As Exception
                MsgBox(myerror.ToString)
            Finally
                If MyConn53 IsNot Nothing Then MyConn53.Close()
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Runs the save-and-print sequence only when Kontrollo passes, then closes the form.
    ''' </summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click

        ' On failure, nothing is updated or printed and the form stays open for correction. The
        ' message says a margin cannot be negative and one line cannot be both equipment and
        ' service.
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
        Else
            Me.UseWaitCursor = True

            ' ART prices are written before Incizo_BTN_F9 runs, and printing comes only after
            ' both.
            Art_Ndrim_Cmim()

            Incizo_BTN_F9()

            ' The wait cursor is cleared before printing because the report is shown with
            ' ShowDialog, which blocks until the user closes it. Me.Close follows only after that.
            Me.UseWaitCursor = False

            print_Stavki()
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Builds report SQL from the document number, TipDok and the Pr1 konto on this form, then
    ''' opens a report form. The report reads stored mat_stavki_in rows, not the form's grid, so it
    ''' prints what is in the database at that moment.
    ''' </summary>
    Sub print_Stavki()

        ' A setting value of 3 selects the planned-price report. Any other value selects the
        ' standard receipt report.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            ' Only TipDok "000005" is handled in either branch; for any other type, nothing is
            ' shown.
            Select Case TipDok
                Case "000005"      'VP
                    Dim SimpleString1 As String
                    ' IFNULL tries the analytic-account name first and falls back to the client
                    ' name, for both the Pr1 konto and the supplier konto. Names come from
                    ' subqueries rather than joins, so a row without a name still prints. The
                    ' document number is inserted unquoted as a number; the Pr1 text is passed
                    ' through MySqlHelper.EscapeString and placed inside quotes.
                    SimpleString1 = " SELECT mat_stavki_in.Mat_ST_IN_Pr1 as OEKONTO, " _
                & "IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE Anal_konto = OEKONTO) ," _
                & " (SELECT klient.Klient_Emri from klient WHERE klient.Klient_Konto_Sub = OEKONTO)) AS OEIME, " _
                & "mat_stavki_in.Mat_ST_IN_Dobavuvac as DOBKONTO, " _
                & "IFNULL((SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE Anal_konto = DOBKONTO) ," _
                & " (SELECT klient.Klient_Emri from klient WHERE klient.Klient_Konto_Sub = DOBKONTO)) AS DOBIME, " _
                & "mat_stavki_in.Mat_ST_IN_BrDok as BRDOK, " _
                & "mat_stavki_in.Mat_ST_IN_BrFaktura as BRFAKTURA, " _
                & "mat_stavki_in.Mat_ST_IN_Datum as DATUM, " _
                & "mat_stavki_in.Mat_ST_IN_Rbr as RBR, " _
                & "mat_stavki_in.Mat_ST_IN_Sifra as SIFRA, " _
                & " (SELECT art.Art_Emri FROM art WHERE art.Art_NrIntern = SIFRA )as ARTNAZIV , " _
                & " mat_stavki_in.Mat_ST_IN_EdMera as EDMERA, " _
                & "mat_stavki_in.Mat_ST_IN_Kol as KOLICINA, " _
                & "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV as NABCENABEZDDV, " _
                & "mat_stavki_in.Mat_ST_IN_KIznosBezDDV as NABIZNOSBEZDDV, " _
                & "mat_stavki_in.Mat_ST_IN_KIznosDDVVlez as NABDDV, " _
                & "mat_stavki_in.Mat_ST_IN_DDVStapka as DDVSTAPKA, " _
                & "mat_stavki_in.Mat_ST_IN_Plan_Cena AS PROCENA, " _
                & "mat_stavki_in.Mat_ST_IN_Plan_Iznos AS PROIZNOS, " _
                & "mat_stavki_in.Mat_ST_IN_Plan_Razlika AS PRODDV, " _
                & "mat_stavki_in.Mat_ST_IN_KIznosSoDDV as NABIZNOSSODDV, " _
                & "mat_stavki_in.Mat_ST_IN_PIznosSoDDV as PROIZNOSSODDV " _
                & "FROM " _
                & "	mat_stavki_in  " _
                & "WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") " _
                & "AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok & "'  " _
                & "AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' " _
                & "ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

                    ' The report form receives the finished SQL together with the values it was
                    ' built from, for its own headings.
                    Dim frm As New MatEX_Prodazba_Print
                    frm.Par_llojPrint = "Priemnica310PLancena"
                    frm.Par_RPT_SQL = SimpleString1
                    frm.Par_LlojDokumenti = TipDok
                    frm.Par_BrDOk = txt_Br_Kalk.Value
                    frm.Par_Pr1 = txt_PR1_konto.Text
                    frm.Par_Datum = cmb_Data.Value
                    frm.ShowDialog()

            End Select
        Else

            Select Case TipDok
                Case "000005"      'VP
                    Dim SimpleString As String
                    ' Prg_Fin_Subanalitika 0 takes supplier names from konplan_anal; any other
                    ' value takes them from klient by Klient_Konto_Sub.
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then

                        ' The inner joins drop any row whose supplier konto or article code has no
                        ' match. The Oprema = 0 and Usluga = 0 filters leave equipment and service
                        ' lines off this report.
                        SimpleString = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac,  mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum,  mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV,  mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV,  mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez,  mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen,  mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema,  mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, konplan_anal.Anal_Emri " _
                                 & " FROM 	mat_stavki_in INNER JOIN konplan_anal ON mat_stavki_in.Mat_ST_IN_Dobavuvac = konplan_anal.Anal_konto INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " _
                                 & " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok & "'  " _
                                 & "AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
                    Else

                        ' Klient_Emri is aliased as Anal_Emri, so the report finds the supplier
                        ' name under the same column name in both modes.
                        SimpleString = " SELECT mat_stavki_in.Mat_Stavki_In_ID, mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_Pr1, mat_stavki_in.Mat_ST_IN_Pr2, mat_stavki_in.Mat_ST_IN_Pr3, mat_stavki_in.Mat_ST_IN_Dobavuvac,  mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_BrFaktura, mat_stavki_in.Mat_ST_IN_Osnovica5, mat_stavki_in.Mat_ST_IN_Osnovica18, mat_stavki_in.Mat_ST_IN_Osnovica0, mat_stavki_in.Mat_ST_IN_Datum,  mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV,  mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV,  mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez,  mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen,  mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_Oprema,  mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, mat_stavki_in.Mat_ST_IN_VI, mat_stavki_in.Mat_ST_IN_User, mat_stavki_in.Mat_ST_IN_DataTimeRec, art.Art_NrIntern, art.Art_Emri, klient.Klient_Emri as Anal_Emri " _
                                      & " FROM mat_stavki_in , klient, art WHERE mat_stavki_in.Mat_ST_IN_Dobavuvac = klient.Klient_Konto_Sub AND mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern AND   (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok & "'  " _
                                      & "AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & MySqlHelper.EscapeString(txt_PR1_konto.Text) & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

                    End If 'subanalitika 

                    ' Unlike the planned-price report, this form also receives NewFID and the name
                    ' of the Pr1 konto.
                    Dim frm As New Mat_VlezniFakt_Print_PLT_DDVMK
                    frm.Par_FID = NewFID
                    frm.PrintSQL = SimpleString
                    frm.TIP_DOK = TipDok
                    frm.Br_DOK = txt_Br_Kalk.Value
                    frm.Par_Prod_mesto = txt_PR1_konto.Text
                    frm.Par_ProdMestoEmri = txt_Pr1_Emri.Text
                    frm.Par_Datumi = cmb_Data.Value
                    frm.ShowDialog()

            End Select

        End If

    End Sub


End Class
