' Part of the incoming-receipt form: saves one line of a document into the MySQL table
' mat_stavki_in, builds a timestamp-based identifier string, and handles the save button.
' Insert_Incizo_Stavki opens its own connection for each call, binds every value as a named
' parameter, runs a single INSERT and always disposes the connection, letting any exception rise
' to the caller. Btn_Snimi_Click first asks Kontrollo whether the entered data passes. Only then
' does it run Art_Ndrim_Cmim and Incizo_BTN_F9, in that order, and close the form. The methods
' share no fields; everything they need arrives as arguments or comes from My.Settings.
Imports MySql.Data.MySqlClient

Partial Public Class Mat_Vlezni_Priemnici_Stavki
    Inherits Form

    ''' <summary>
    ''' Writes exactly one row per call; a document with several lines needs one call per line, each
    ''' with its own Mat_ST_IN_Rbr. Some arguments map to columns with different names: pr2 to
    ''' Mat_ST_IN_Pr1, dob to Mat_ST_IN_Dobavuvac, Mat_ST_IN_KcenaBezDDVBezTrosh to
    ''' Mat_ST_IN_KEdinCenBezDDVBezTrosh, and Mat_ST_IN_KVkupToshak to Mat_ST_IN_KVkupTrosak. Ora is
    ''' not a value but part of the date format pattern.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal pr2 As String, ByVal brdok As Integer, ByVal tipdokID As String, ByVal dob As String, ByVal brfakt As String, ByVal osn5 As Double, ByVal osn18 As Double, ByVal osn0 As Double, ByVal S_data As Date, ByVal Mat_ST_IN_Rbr As Integer, ByVal Mat_ST_IN_Sifra As String, ByVal Mat_ST_IN_EdMera As String, ByVal Mat_ST_IN_Kol As Double, ByVal Mat_ST_IN_KCenaBezDDV As Double, ByVal Mat_ST_IN_KCenaSoDDV As Double, ByVal Mat_ST_IN_KRabatPos As Double, ByVal Mat_ST_IN_KRabatDen As Double, ByVal Mat_ST_IN_KcenaBezDDVBezTrosh As Double, ByVal Mat_ST_IN_KVkupToshak As Double, ByVal Mat_ST_IN_KEdinCenBezDDV As Double, ByVal Mat_ST_IN_KEdinCenaSoDDV As Double, ByVal Mat_ST_IN_KIznosBezDDV As Double, ByVal Mat_ST_IN_KIznosSoDDV As Double, ByVal Mat_ST_IN_KEdinDDVVlez As Double, ByVal Mat_ST_IN_KIznosDDVVlez As Double, ByVal Mat_ST_IN_DDVStapka As Double, ByVal Mat_ST_IN_MarzaPer As Double, ByVal Mat_ST_IN_MarzaDen As Double, ByVal Mat_ST_IN_PCenaBezDDV As Double, ByVal Mat_ST_IN_PCenaSoDDV As Double, ByVal Mat_ST_IN_PIznosBezDDV As Double, ByVal Mat_ST_IN_PIznosSoDDV As Double, ByVal Mat_ST_IN_PDDVEdinIzlez As Double, ByVal Mat_ST_IN_PDDVIznosIzlez As Double, ByVal Mat_ST_IN_DevParTransportBrfakt As String, ByVal Mat_ST_IN_DevParTransportKonto As String, ByVal Mat_ST_IN_DevParTransportInzos As Double, ByVal Mat_FinDok_Trans_DDV5 As Double, ByVal Mat_FinDok_Trans_DDV18 As Double, ByVal Mat_ST_IN_DevParOsigbrfakt As String, ByVal Mat_ST_IN_DevParOsigKonto As String, ByVal Mat_ST_IN_DevParOsigIznos As Double, ByVal Mat_FinDok_Orig_DDV5 As Double, ByVal Mat_FinDok_Orig_DDV18 As Double, ByVal Mat_ST_IN_DevParDrugoBrfakt As String, ByVal Mat_ST_IN_DevParDrugoKonto As String, ByVal Mat_ST_IN_DevParDrugiIznos As Double, ByVal Mat_FinDok_Drugo_DDV5 As Double, ByVal Mat_FinDok_Drugo_DDV18 As Double, ByVal Mat_ST_IN_RokPlac As Integer, ByVal Mat_ST_IN_FID As String, ByVal Mat_ST_IN_VI As Char, ByVal Mat_ST_IN_User As String, ByVal Mat_ST_IN_DataTimeRec As Date, ByVal Ora As String, ByVal Plan_Cena As Double, ByVal Plan_Cena_Iznos As Double, ByVal Plan_Pro_Cena As Double, ByVal Plan_Pro_Iznos As Double, ByVal Plan_Razlika As Double, ByVal Plan_Prod_Razlika As Double, Analitika As String)

        ' Created before the Try so that the Finally block can reach it and dispose it on both the
        ' success and the failure path.
        Dim mycon As New MySqlConnection(My.Settings.DBConnStr)
        Try

            Dim mycomm As New MySqlCommand

            ' Columns and @placeholders are paired by position inside the statement, while each
            ' placeholder is filled by name further down. Adding or removing a column therefore
            ' takes three matching edits: the column list, the VALUES list and an AddWithValue
            ' call. A placeholder with no bound parameter makes the execution fail.
            Dim StrSQL As String = "INSERT INTO mat_stavki_in ( Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, " & _
                "Mat_ST_IN_Osnovica5, Mat_ST_IN_Osnovica18, Mat_ST_IN_Osnovica0, Mat_ST_IN_Datum,  Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, " & _
                "Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KCenaSoDDV, Mat_ST_IN_KRabatPos, Mat_ST_IN_KRabatDen, " & _
                " Mat_ST_IN_KEdinCenBezDDVBezTrosh, Mat_ST_IN_KVkupTrosak, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_KEdinDDVVlez, Mat_ST_IN_KIznosDDVVlez, " & _
                " Mat_ST_IN_DDVStapka, Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosBezDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_PDDVEdinIzlez, " & _
                "Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_FID, Mat_ST_IN_DevParTransportBrfakt, Mat_ST_IN_DevParTransportKonto, Mat_ST_IN_DevParTransportInzos, " & _
                "Mat_FinDok_Trans_DDV5, Mat_FinDok_Trans_DDV18, Mat_ST_IN_DevParOsigbrfakt, Mat_ST_IN_DevParOsigKonto, Mat_ST_IN_DevParOsigIznos, " & _
                "Mat_FinDok_Orig_DDV5, Mat_FinDok_Orig_DDV18, Mat_ST_IN_DevParDrugoBrfakt,  Mat_ST_IN_DevParDrugoKonto, Mat_ST_IN_DevParDrugiIznos, " & _
                "Mat_FinDok_Drugo_DDV5, Mat_FinDok_Drugo_DDV18, Mat_ST_IN_RokPlac, Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_VI, Mat_ST_IN_Plan_Cena, " & _
                "Mat_ST_IN_Plan_Iznos, Mat_ST_IN_Plan_ProdCena, Mat_ST_IN_Plan_Prod_Iznos, Mat_ST_IN_Plan_Razlika , Mat_ST_IN_Plan_Prod_Razlika, Mat_ST_IN_Analitika )  VALUES (  @Mat_ST_IN_TipDok, @Mat_ST_IN_Pr1, @Mat_ST_IN_Dobavuvac, @Mat_ST_IN_BrDok, @Mat_ST_IN_BrFaktura, " & _
                "@Mat_ST_IN_Osnovica5, @Mat_ST_IN_Osnovica18, @Mat_ST_IN_Osnovica0, @Mat_ST_IN_Datum, @Mat_ST_IN_Rbr, @Mat_ST_IN_Sifra, @Mat_ST_IN_EdMera, @Mat_ST_IN_Kol, " & _
                "@Mat_ST_IN_KCenaBezDDV, @Mat_ST_IN_KCenaSoDDV, @Mat_ST_IN_KRabatPos, @Mat_ST_IN_KRabatDen, " & _
                "@Mat_ST_IN_KEdinCenBezDDVBezTrosh, @Mat_ST_IN_KVkupTrosak, @Mat_ST_IN_KEdinCenBezDDV, @Mat_ST_IN_KIznosBezDDV, @Mat_ST_IN_KIznosSoDDV, @Mat_ST_IN_KEdinDDVVlez, @Mat_ST_IN_KIznosDDVVlez, " & _
                " @Mat_ST_IN_DDVStapka, @Mat_ST_IN_MarzaPer, @Mat_ST_IN_MarzaDen, @Mat_ST_IN_PCenaBezDDV, @Mat_ST_IN_PCenaSoDDV, @Mat_ST_IN_PIznosBezDDV, @Mat_ST_IN_PIznosSoDDV, @Mat_ST_IN_PDDVEdinIzlez, " & _
                "@Mat_ST_IN_PDDVIznosIzlez, @Mat_ST_IN_FID, @Mat_ST_IN_DevParTransportBrfakt, @Mat_ST_IN_DevParTransportKonto, @Mat_ST_IN_DevParTransportInzos, @Mat_FinDok_Trans_DDV5, @Mat_FinDok_Trans_DDV18, @Mat_ST_IN_DevParOsigbrfakt, @Mat_ST_IN_DevParOsigKonto, @Mat_ST_IN_DevParOsigIznos, @Mat_FinDok_Orig_DDV5, @Mat_FinDok_Orig_DDV18, @Mat_ST_IN_DevParDrugoBrfakt,  @Mat_ST_IN_DevParDrugoKonto, @Mat_ST_IN_DevParDrugiIznos, @Mat_FinDok_Drugo_DDV5, @Mat_FinDok_Drugo_DDV18, @Mat_ST_IN_RokPlac, @Mat_ST_IN_User, @Mat_ST_IN_DataTimeRec, @Mat_ST_IN_VI, @Mat_ST_IN_Plan_Cena, " & _
                "@Mat_ST_IN_Plan_Iznos, @Mat_ST_IN_Plan_ProdCena, @Mat_ST_IN_Plan_Prod_Iznos, @Mat_ST_IN_Plan_Razlika ,  @Mat_ST_IN_Plan_Prod_Razlika, @Mat_ST_IN_Analitika  ) "


            ' Opened only after the SQL text is ready; nothing is sent to the server until
            ' ExecuteNonQuery.
            mycon.Open()
            With mycomm
                .CommandText = StrSQL
                .Connection = mycon

                ' The connector matches parameters by name, so the order of these calls need not
                ' follow the column list; for example, Plan_Prod_Razlika is bound before
                ' Plan_Razlika.
                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", tipdokID)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", pr2)
                .Parameters.AddWithValue("@Mat_ST_IN_Dobavuvac", dob)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_ST_IN_BrFaktura", brfakt)

                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica5", osn5)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica18", osn18)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica0", osn0)


                ' Ora is concatenated into the format pattern, so its letters are read as format
                ' specifiers applied to S_data. With Ora set to "HH:mm", the bound value is
                ' S_data's date followed by S_data's own hour and minute. The value is sent as a
                ' string, which MySQL has to parse for the date column.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & Ora))


                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", Mat_ST_IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", Mat_ST_IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", Mat_ST_IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", Mat_ST_IN_Kol)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", Mat_ST_IN_KCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", Mat_ST_IN_KCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatPos", Mat_ST_IN_KRabatPos)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatDen", Mat_ST_IN_KRabatDen)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDVBezTrosh", Mat_ST_IN_KcenaBezDDVBezTrosh)
                .Parameters.AddWithValue("@Mat_ST_IN_KVkupTrosak", Mat_ST_IN_KVkupToshak)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", Mat_ST_IN_KEdinCenBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", Mat_ST_IN_KIznosBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", Mat_ST_IN_KIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinDDVVlez", Mat_ST_IN_KEdinDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosDDVVlez", Mat_ST_IN_KIznosDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_DDVStapka", Mat_ST_IN_DDVStapka)

                .Parameters.AddWithValue("@Mat_ST_IN_FID", Mat_ST_IN_FID)
                ' A Char argument; AddWithValue infers the parameter type from the value it
                ' receives.
                .Parameters.AddWithValue("@Mat_ST_IN_VI", Mat_ST_IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", Mat_ST_IN_User)
                ' Bound as a Date object, unlike Mat_ST_IN_Datum above, which is sent as a
                ' formatted string.
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", Mat_ST_IN_DataTimeRec)

                .Parameters.AddWithValue("@Mat_ST_IN_MarzaPer", Mat_ST_IN_MarzaPer)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaDen", Mat_ST_IN_MarzaDen)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaBezDDV", Mat_ST_IN_PCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaSoDDV", Mat_ST_IN_PCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosBezDDV", Mat_ST_IN_PIznosBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosSoDDV", Mat_ST_IN_PIznosSoDDV)

                .Parameters.AddWithValue("@Mat_ST_IN_PDDVEdinIzlez", Mat_ST_IN_PDDVEdinIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVIznosIzlez", Mat_ST_IN_PDDVIznosIzlez)

                .Parameters.AddWithValue("@Mat_ST_IN_DevParTransportBrfakt", Mat_ST_IN_DevParTransportBrfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParTransportKonto", Mat_ST_IN_DevParTransportKonto)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParTransportInzos", Mat_ST_IN_DevParTransportInzos)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV5", Mat_FinDok_Trans_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV18", Mat_FinDok_Trans_DDV18)


                .Parameters.AddWithValue("@Mat_ST_IN_DevParOsigbrfakt", Mat_ST_IN_DevParOsigbrfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParOsigKonto", Mat_ST_IN_DevParOsigKonto)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParOsigIznos", Mat_ST_IN_DevParOsigIznos)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV5", Mat_FinDok_Orig_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV18", Mat_FinDok_Orig_DDV18)

                .Parameters.AddWithValue("@Mat_ST_IN_DevParDrugoBrfakt", Mat_ST_IN_DevParDrugoBrfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParDrugoKonto", Mat_ST_IN_DevParDrugoKonto)
                .Parameters.AddWithValue("@Mat_ST_IN_DevParDrugiIznos", Mat_ST_IN_DevParDrugiIznos)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV5", Mat_FinDok_Drugo_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV18", Mat_FinDok_Drugo_DDV18)
                .Parameters.AddWithValue("@Mat_ST_IN_RokPlac", Mat_ST_IN_RokPlac)

                .Parameters.AddWithValue("@Mat_ST_IN_Plan_Cena", Plan_Cena)
                .Parameters.AddWithValue("@Mat_ST_IN_Plan_Iznos", Plan_Cena_Iznos)

                .Parameters.AddWithValue("@Mat_ST_IN_Plan_ProdCena", Plan_Pro_Cena)
                .Parameters.AddWithValue("@Mat_ST_IN_Plan_Prod_Iznos", Plan_Pro_Iznos)
                .Parameters.AddWithValue("@Mat_ST_IN_Plan_Prod_Razlika", Plan_Prod_Razlika)
                .Parameters.AddWithValue("@Mat_ST_IN_Plan_Razlika", Plan_Razlika)
                .Parameters.AddWithValue("@Mat_ST_IN_Analitika", Analitika)

                ' Runs the single INSERT; the returned row count is not checked, so success means
                ' only that no exception was thrown.
                .ExecuteNonQuery()

            End With
            ' Reached only when the insert succeeded; on an exception this line is skipped and
            ' Dispose in Finally releases the connection instead.
            mycon.Close()

            ' Any failure from opening, binding or inserting goes on to the caller, which shows
            ' it and does not save the document.
        Finally
            mycon.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Produces a 14-digit string of the current local time in year, month, day, hour, minute,
    ''' second order. A time of 09:05:07 contributes "090507" at the end. Two calls within the same
    ''' second return the same string.
    ''' </summary>
    Function Krijo_FID() As String


        Dim S2 As String
        ' The 24-hour HH specifier keeps the result free of an AM/PM marker, so only digits remain
        ' once the separators are removed.
        S2 = Now.ToString("yyyy-MM-dd HH:mm:ss")

        ' Strips the date separators, the space and the time separators one kind at a time,
        ' leaving the digits in the order of the pattern.
        S2 = S2.Replace("-", "")
        S2 = S2.Replace(" ", "")
        S2 = S2.Replace(":", "")

        Krijo_FID = S2  ' Konvertiraj datum vo string

    End Function


    ''' <summary>
    ''' Saving is all or nothing from the button's point of view. On a failed check the form stays
    ''' open with the data intact. On a passed check both routines run and the form closes. If
    ''' either routine throws, the lines after it are skipped, so the form stays open with the wait
    ''' cursor still set.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click
        If Not Kontrollo() Then
            ' The message text names, in Macedonian, the conditions the user should review: a
            ' margin that must not be negative, and a line that must not be marked as both
            ' equipment and service.
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
        Else
            ' Set before the two routines so the user sees the busy cursor for their whole run; it
            ' is cleared before the form closes.
            Me.UseWaitCursor = True
            ' Art_Ndrim_Cmim runs before Incizo_BTN_F9 on every save; keep this order when
            ' changing the handler.
            Art_Ndrim_Cmim()
            Incizo_BTN_F9()
            Me.UseWaitCursor = False
            ' Closing the form ends the entry session only after both routines have returned
            ' without an exception.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The gate that Btn_Snimi_Click consults before saving. As written it returns True on every
    ''' call, so the handler always takes the save branch.
    ''' </summary>
    Function Kontrollo() As Boolean

        Return True

    End Function

End Class
