Option Compare Text

Imports System.Text
Imports System.Security.Cryptography
Imports System.Management
Imports System.Drawing.Printing
Imports DunaComputers.Fiscal.Razvigorec
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Rounds halves away from zero, unlike the default Math.Round: NUmDec2(2.5, 0) gives 3, where
    ''' Math.Round(2.5) gives 2.
    ''' </summary>
    Friend Function NUmDec2(ByVal Numri As Double, ByVal SaDecimale As Integer) As Double
        Return Math.Round(Numri, SaDecimale, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Writes one mat_promet row. Any error is shown in a message box and then swallowed, so the
    ''' caller continues without knowing whether the row was written.
    ''' </summary>
    Friend Sub incizo_Promet_Out(ByVal MatProm_TipDok As String, _
                                              ByVal MatProm_ProdMesto As String, _
                                              ByVal MatProm_Klient As String, _
                                              ByVal MatProm_VidPlac As String, _
                                              ByVal MatProm_DataEvd As Date, _
                                              ByVal MatProm_IntBr As Integer, _
                                              ByVal MatProm_Opis As String, _
                                              ByVal MatProm_DP As String, _
                                              ByVal MatProm_Dolzi As Double, _
                                              ByVal MatProm_Pobaruva As Double, _
                                              ByVal MatProm_FID As String, _
                                              ByVal MatProm_User As Integer, _
                                              ByVal MatProm_DateTime As Date, _
                                              ByVal Klient_ID As Integer)
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand
            Dim sql As String = "INSERT INTO mat_promet ( MatProm_TipDok,MatProm_ProdMesto,MatProm_VidPlac,MatProm_DataEvd,MatProm_IntBr,  MatProm_Opis,MatProm_Dolzi,MatProm_Pobaruva,MatProm_FID, MatProm_User, MatProm_DateTime, MatProm_Klient, MatProm_DP, MatProm_Klient_ID  )  " & _
                                "VALUES (  @MatProm_TipDok,@MatProm_ProdMesto,@MatProm_VidPlac,@MatProm_DataEvd,@MatProm_IntBr,  @MatProm_Opis,@MatProm_Dolzi,@MatProm_Pobaruva,@MatProm_FID, @MatProm_User, @MatProm_DateTime, @MatProm_Klient, @MatProm_DP, @MatProm_Klient_ID  ) "
            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@MatProm_TipDok", MatProm_TipDok)
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_VidPlac", MatProm_VidPlac)
                ' Dates are sent as text in the form "yyyy-MM-dd HH:mm:ss", which MySQL reads as a
                ' DATETIME. The 24-hour HH keeps afternoon times distinct from morning ones.
                .Parameters.AddWithValue("@MatProm_DataEvd", Format(MatProm_DataEvd, "yyyy-MM-dd HH:mm:ss"))

                .Parameters.AddWithValue("@MatProm_IntBr", MatProm_IntBr)
                .Parameters.AddWithValue("@MatProm_Opis", MatProm_Opis)
                .Parameters.AddWithValue("@MatProm_Dolzi", MatProm_Dolzi)
                .Parameters.AddWithValue("@MatProm_Pobaruva", MatProm_Pobaruva)
                .Parameters.AddWithValue("@MatProm_FID", MatProm_FID)
                .Parameters.AddWithValue("@MatProm_User", MatProm_User)
                .Parameters.AddWithValue("@MatProm_DateTime", Format(MatProm_DateTime, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@MatProm_Klient", MatProm_Klient)
                .Parameters.AddWithValue("@MatProm_DP", MatProm_DP)
                .Parameters.AddWithValue("@MatProm_Klient_ID", Klient_ID)
                .ExecuteNonQuery()
            End With
            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns DefaultValue for both Nothing and DBNull, so values read from a DataRow can be
    ''' passed in directly.
    ''' </summary>
    Public Function NotNull(Of T)(ByVal Value As T, ByVal DefaultValue As T) As T
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Return DefaultValue
        Else
            Return Value
        End If
    End Function
    ''' <summary>
    ''' IsNumeric also accepts numeric strings such as "12". The value is returned as given, not
    ''' converted to a number.
    ''' </summary>
    Public Function NotNUmber(Of T)(ByVal Value As T, ByVal DefaultValue As T) As T
        If IsNumeric(Value) Then
            Return Value
        Else
            Return DefaultValue
        End If
    End Function
    ''' <summary>
    ''' Strings at or over desiredLength are returned unchanged, not cut. CInt rounds halves to
    ''' even: "AB" in 6 gives padding 4 and "  AB  ", while "ABC" in 6 gives padding 4 (4.5 rounds
    ''' down) and " ABC  ", with the extra space on the right.
    ''' </summary>
    Public Function TextCenter(ByVal s As String, ByVal desiredLength As Integer) As String
        If s.Length >= desiredLength Then Return s
        Dim padding As Integer = CInt((s.Length + desiredLength) / 2)
        Return s.PadLeft(padding).PadRight(desiredLength)
    End Function

#Region "dejvid--krijo  fiskaln nga dokumenti "

    ''' <summary>
    ''' Makes sure a ledger account exists in konplan_anal. Only "120999" is created when it is
    ''' missing. For any other code Sql_Konto still holds the SELECT, so nothing is inserted. All
    ''' errors are swallowed.
    ''' </summary>
    Public Sub kontrollo_Analitika_Egziston(ByVal Konto_Anal As String)
        Dim Sql_Konto As String
        Try
            Dim da As MySqlDataAdapter
            Sql_Konto = "SELECT konplan_anal.Anal_konto FROM konplan_anal WHERE konplan_anal.Anal_konto = @Konto_Anal"
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            conn.Open()
            Dim cmd As New MySqlCommand
            dt.Clear()
            da = New MySqlDataAdapter(Sql_Konto, conn)
            da.SelectCommand.Parameters.AddWithValue("@Konto_Anal", Konto_Anal)
            da.Fill(dt)
            conn.Close()
            ' The insert runs only when the lookup found no row, so calling this again for an
            ' existing account writes nothing.
            If dt.Rows.Count = 0 Then
                Select Case Konto_Anal
                    Case "120999"
                        Sql_Konto = "INSERT INTO konplan_anal (Anal_konto, Anal_Emri, Anal_Delete) VALUES ('120999','Купувач во Готово/Blerës me Fiskalna',0)"
                End Select
                Try
                    Dim cmd1 As New MySqlCommand
                    conn.Open()
                    With cmd1
                        .CommandText = Sql_Konto
                        .Connection = conn
                        .Parameters.AddWithValue("@Konto_Anal", Konto_Anal)
                        .ExecuteNonQuery()
                    End With
                    conn.Close()
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Converts Latin text to uppercase Cyrillic for fiscal printers. "@" in the input stands for
    ''' Ч, and the characters ' * / \ # % become spaces.
    ''' </summary>
    Friend Function david_char_convert(ByVal original As String) As String

        Dim original_1 As String
        Dim source As String

        original_1 = original

        original_1 = original_1.ToUpper

        source = Nothing

        ' Each replacement works on the result of all earlier ones, so reordering these lines
        ' changes the output.
        source = original_1.Replace("A", "А")
        original_1 = source

        source = original_1.Replace("B", "Б")
        original_1 = source

        source = original_1.Replace("V", "В")
        original_1 = source

        source = original_1.Replace("G", "Г")
        original_1 = source

        source = original_1.Replace("D", "Д")
        original_1 = source

        ' ZH must be replaced before the single Z and H lines below, otherwise "ZH" would come out
        ' as two letters, "ЗХ", instead of "Ж".
        source = original_1.Replace("ZH", "Ж")
        original_1 = source

        source = original_1.Replace("E", "Е")
        original_1 = source

        source = original_1.Replace("@", "Ч")
        original_1 = source

        source = original_1.Replace("Z", "З")
        original_1 = source

        source = original_1.Replace("Y", "Ѕ")
        original_1 = source

        source = original_1.Replace("I", "И")
        original_1 = source

        source = original_1.Replace("J", "Ј")
        original_1 = source

        source = original_1.Replace("K", "К")
        original_1 = source

        source = original_1.Replace("L", "Л")
        original_1 = source

        ' This only matches once both L and J above have become Cyrillic, and it joins them into
        ' one letter: "LJ" becomes "ЛЈ" and then "Љ".
        source = original_1.Replace("ЛЈ", "Љ")
        original_1 = source

        source = original_1.Replace("M", "М")
        original_1 = source

        source = original_1.Replace("N", "Н")
        original_1 = source

        source = original_1.Replace("НЈ", "Њ")
        original_1 = source

        source = original_1.Replace("O", "О")
        original_1 = source

        source = original_1.Replace("P", "П")
        original_1 = source

        source = original_1.Replace("R", "Р")
        original_1 = source

        source = original_1.Replace("S", "С")
        original_1 = source

        source = original_1.Replace("T", "Т")
        original_1 = source

        source = original_1.Replace("ГЈ", "Ѓ")
        original_1 = source

        source = original_1.Replace("U", "У")
        original_1 = source

        source = original_1.Replace("F", "Ф")
        original_1 = source

        source = original_1.Replace("H", "Х")
        original_1 = source

        source = original_1.Replace("C", "Ц")
        original_1 = source

        ' ToUpper above has already turned "ç" into "Ç", so this one line covers both cases.
        source = original_1.Replace("Ç", "Ч")
        original_1 = source

        source = original_1.Replace("XХ", "Џ")
        original_1 = source

        source = original_1.Replace("ZH", "Ж")
        original_1 = source

        source = original_1.Replace("Q", "Ќ")
        original_1 = source

        ' X becomes two letters, so the output can be longer than the input; "TAXI" gives "ТАКСИ".
        source = original_1.Replace("X", "КС")
        original_1 = source

        source = original_1.Replace("Y", "Ј")
        original_1 = source

        source = original_1.Replace("W", "В")
        original_1 = source

        'Grafikat
        source = original_1.Replace("'", " ")
        original_1 = source

        source = original_1.Replace("*", " ")
        original_1 = source

        source = original_1.Replace("/", " ")
        original_1 = source

        source = original_1.Replace("\", " ")
        original_1 = source

        source = original_1.Replace("#", " ")
        original_1 = source

        source = original_1.Replace("%", " ")
        original_1 = source

        source = original_1.Replace("İ", "И")
        original_1 = source

        source = original_1.Replace("Ş", "Ш")
        original_1 = source

        source = original_1.Replace("Ü", "И")
        original_1 = source


        Return source

    End Function

    ''' <summary>
    ''' Both the Latin and the Cyrillic spelling of each letter map to the same Chr code, so input
    ''' in either script gives the same output.
    ''' </summary>
    Friend Function david_M_char_convert(ByVal original As String) As String

        Dim enc As Encoding = Encoding.GetEncoding("windows-1251")


        Dim original_1 As String
        Dim source As String

        original_1 = original

        original_1 = original_1.ToUpper

        source = Nothing

        source = original_1.Replace("A", "А")
        original_1 = source

        source = original_1.Replace("А", "А")
        original_1 = source

        ' Chr with codes from 128 to 255 uses the system ANSI code page, so the characters
        ' produced here depend on the machine's locale settings.
        source = original_1.Replace("B", Chr(193))
        original_1 = source

        source = original_1.Replace("V", Chr(194))
        original_1 = source

        source = original_1.Replace("В", Chr(194))
        original_1 = source

        source = original_1.Replace("G", Chr(195))
        original_1 = source

        source = original_1.Replace("Г", Chr(195))
        original_1 = source

        source = original_1.Replace("D", Chr(196))
        original_1 = source

        source = original_1.Replace("Д", Chr(196))
        original_1 = source

        ' ZH is replaced before Z and H so that it becomes one code rather than two.
        source = original_1.Replace("ZH", Chr(129))
        original_1 = source

        source = original_1.Replace("Ж", Chr(129))
        original_1 = source

        source = original_1.Replace("E", Chr(197))
        original_1 = source

        source = original_1.Replace("Е", Chr(197))
        original_1 = source

        source = original_1.Replace("@", Chr(198))
        original_1 = source

        source = original_1.Replace("Ч", Chr(198))
        original_1 = source

        source = original_1.Replace("Z", Chr(199))
        original_1 = source

        source = original_1.Replace("З", Chr(199))
        original_1 = source

        source = original_1.Replace("Y", Chr(189))
        original_1 = source

        source = original_1.Replace("Ѕ", Chr(189))
        original_1 = source

        source = original_1.Replace("I", Chr(200))
        original_1 = source

        source = original_1.Replace("И", Chr(200))
        original_1 = source

        source = original_1.Replace("J", Chr(163))
        original_1 = source

        source = original_1.Replace("Ј", Chr(163))
        original_1 = source

        source = original_1.Replace("K", Chr(202))
        original_1 = source

        source = original_1.Replace("К", Chr(202))
        original_1 = source

        source = original_1.Replace("L", Chr(203))
        original_1 = source

        source = original_1.Replace("Л", Chr(203))
        original_1 = source

        source = original_1.Replace(Chr(203) & Chr(163), Chr(138))
        original_1 = source

        source = original_1.Replace("Љ", Chr(138))
        original_1 = source

        source = original_1.Replace("M", Chr(204))
        original_1 = source

        source = original_1.Replace("М", Chr(204))
        original_1 = source

        source = original_1.Replace("N", Chr(205))
        original_1 = source

        source = original_1.Replace("Н", Chr(205))
        original_1 = source

        source = original_1.Replace(Chr(205) & Chr(163), Chr(140))
        original_1 = source

        source = original_1.Replace("Њ", Chr(140))
        original_1 = source

        source = original_1.Replace("O", Chr(206))
        original_1 = source

        source = original_1.Replace("О", Chr(206))
        original_1 = source

        source = original_1.Replace("P", Chr(207))
        original_1 = source

        source = original_1.Replace("П", Chr(207))
        original_1 = source

        source = original_1.Replace("R", Chr(208))
        original_1 = source

        source = original_1.Replace("Р", Chr(208))
        original_1 = source

        source = original_1.Replace("S", Chr(209))
        original_1 = source

        source = original_1.Replace("С", Chr(209))
        original_1 = source

        source = original_1.Replace("T", Chr(210))
        original_1 = source

        source = original_1.Replace("Т", Chr(210))
        original_1 = source

        source = original_1.Replace(Chr(195) & Chr(163), Chr(141))
        original_1 = source

        source = original_1.Replace("Ѓ", Chr(141))
        original_1 = source

        source = original_1.Replace("U", Chr(211))
        original_1 = source

        source = original_1.Replace("У", Chr(211))
        original_1 = source

        source = original_1.Replace("F", Chr(212))
        original_1 = source

        source = original_1.Replace("Ф", Chr(212))
        original_1 = source

        source = original_1.Replace("H", Chr(213))
        original_1 = source

        source = original_1.Replace("Х", Chr(213))
        original_1 = source

        source = original_1.Replace("C", Chr(214))
        original_1 = source

        source = original_1.Replace("Ц", Chr(214))
        original_1 = source

        source = original_1.Replace("Ç", Chr(215))
        original_1 = source

        source = original_1.Replace("Ч", Chr(215))
        original_1 = source

        source = original_1.Replace("X" & Chr(213), Chr(143))
        original_1 = source

        source = original_1.Replace("Џ", Chr(143))
        original_1 = source

        source = original_1.Replace("ZH", Chr(216))
        original_1 = source

        source = original_1.Replace("Ж", Chr(216))
        original_1 = source


        'Grafikat
        source = original_1.Replace("'", " ")
        original_1 = source

        source = original_1.Replace("*", " ")
        original_1 = source

        source = original_1.Replace("/", " ")
        original_1 = source

        source = original_1.Replace("\", " ")
        original_1 = source

        source = original_1.Replace("#", " ")
        original_1 = source

        source = original_1.Replace("%", " ")
        original_1 = source

        Return source

    End Function


    ''' <summary>
    ''' Converts Cyrillic to uppercase Latin with diacritics (Ž, Č, Ć, Š, Đ). Both Ѕ and Ц become
    ''' "C", so the result cannot be converted back unambiguously.
    ''' </summary>
    Friend Function Char_Convert_Kir_To_Lat(ByVal original As String) As String

        Dim original_1 As String
        Dim source As String
        original_1 = original

        original_1 = original_1.ToUpper

        source = Nothing

        source = original_1.Replace("А", "A")
        original_1 = source

        source = original_1.Replace("Б", "B")
        original_1 = source

        source = original_1.Replace("В", "V")
        original_1 = source

        source = original_1.Replace("Г", "G")
        original_1 = source

        source = original_1.Replace("Д", "D")
        original_1 = source

        source = original_1.Replace("Ж", "Ž")
        original_1 = source

        source = original_1.Replace("Е", "E")
        original_1 = source

        source = original_1.Replace("Ч", "Č")
        original_1 = source

        source = original_1.Replace("З", "Z")
        original_1 = source

        source = original_1.Replace("Ѕ", "C")
        original_1 = source

        source = original_1.Replace("И", "I")
        original_1 = source

        source = original_1.Replace("Ј", "J")
        original_1 = source

        source = original_1.Replace("К", "K")
        original_1 = source

        source = original_1.Replace("Л", "L")
        original_1 = source

        ' Љ and Њ each become two letters, so the output can be longer than the input.
        source = original_1.Replace("Љ", "LJ")
        original_1 = source

        source = original_1.Replace("М", "M")
        original_1 = source

        source = original_1.Replace("Н", "N")
        original_1 = source

        source = original_1.Replace("Њ", "NJ")
        original_1 = source

        source = original_1.Replace("О", "O")
        original_1 = source

        source = original_1.Replace("П", "P")
        original_1 = source

        source = original_1.Replace("Р", "R")
        original_1 = source

        source = original_1.Replace("С", "S")
        original_1 = source

        source = original_1.Replace("Т", "T")
        original_1 = source

        source = original_1.Replace("Ѓ", "Ć")
        original_1 = source

        source = original_1.Replace("У", "U")
        original_1 = source

        source = original_1.Replace("Ф", "F")
        original_1 = source

        source = original_1.Replace("Х", "H")
        original_1 = source

        source = original_1.Replace("Ц", "C")
        original_1 = source

        source = original_1.Replace("Ч", "Č")
        original_1 = source

        source = original_1.Replace("Џ", "Đ")
        original_1 = source

        source = original_1.Replace("Ќ", "Q")
        original_1 = source

        source = original_1.Replace("Ш", "Š")
        original_1 = source

        Return source

    End Function


    ''' <summary>
    ''' For MK = 1 the returned letters are Cyrillic. They only look like the Latin letters returned
    ''' for MK = 0 and are different characters, so never retype one set as the other.
    ''' </summary>
    Friend Function Fiskall_DAVID_KtheTVSH(ByVal TVSH As Double, ByVal MK As Integer) As String

        ' When Firma_EdbMK is not 1 the rate is ignored, and every item gets the same single code
        ' for its MK.
        If Not My.Settings.Firma_EdbMK = 1 Then
            Select Case MK
                Case 1
                    Return "Г"
                Case 0
                    Return "D"
            End Select

            Exit Function
        End If

        Select Case MK
            Case 1
                ' Select Case compares the Double exactly, so a rate such as 17.9999 matches no
                ' case; pass rates that are already rounded. Any rate or MK value not listed
                ' reaches End Function and returns Nothing.
                Select Case TVSH
                    Case 18
                        Return "А"
                    Case 5
                        Return "Б"
                    Case 10
                        Return "В"
                    Case 0
                        Return "Г"
                End Select
            Case 0
                Select Case TVSH
                    Case 18
                        Return "A"
                    Case 5
                        Return "B"
                    Case 10
                        Return "C"
                    Case 0
                        Return "D"
                End Select
        End Select

    End Function

    ''' <summary>
    ''' When Firma_EdbMK is 1 a zero rate gets "Г" or "D", as in the DAVID variants. When Firma_EdbMK
    ''' is not 1 the code for MK = 0 is "C", where the DAVID variants return "D".
    ''' </summary>
    Friend Function Fiskall_DUNA_KtheTVSH(ByVal TVSH As Double, ByVal MK As Integer) As String

        If Not My.Settings.Firma_EdbMK = 1 Then
            Select Case MK
                Case 1
                    Return "Г"
                Case 0
                    Return "C"
            End Select
            Exit Function
        End If

        Select Case MK
            Case 1
                Select Case TVSH
                    Case 18
                        Return "А"
                    Case 5
                        Return "Б"
                    Case 10
                        Return "В"
                    Case 0
                        Return "Г"
                End Select
            Case 0
                Select Case TVSH
                    Case 18
                        Return "A"
                    Case 5
                        Return "B"
                    Case 10
                        Return "C"
                    Case 0
                        Return "D"
                End Select
        End Select

    End Function

    Friend Function Fiskall_DAVID_M_KtheTVSH(ByVal TVSH As Double, ByVal MK As Integer) As String

        If Not My.Settings.Firma_EdbMK = 1 Then
            Select Case MK
                Case 1
                    Return "Г"
                Case 0
                    Return "D" '!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!!for david m
            End Select
            Exit Function
        End If

        Select Case MK
            Case 1
                Select Case TVSH
                    Case 18
                        Return "А"
                    Case 5
                        Return "Б"
                    Case 10
                        Return "В"
                    Case 0
                        Return "Г"
                End Select
            Case 0
                Select Case TVSH
                    Case 18
                        Return "A"
                    Case 5
                        Return "B"
                    Case 10
                        Return "C"
                    Case 0
                        Return "D"
                End Select
        End Select

    End Function

    ''' <summary>
    ''' This printer always gets Cyrillic codes; there is no MK choice.
    ''' </summary>
    Friend Function Fiskall_ACCENT_KtheTVSH(ByVal TVSH As Double) As String

        If Not My.Settings.Firma_EdbMK = 1 Then
            Return "Г"
        End If

        Select Case TVSH
            Case 18
                Return "А"
            Case 5
                Return "Б"
            Case 10
                Return "В"
            Case 0
                Return "Г"
        End Select

    End Function

    ''' <summary>
    ''' This printer uses the rates 18, 8 and 0, with codes E, D and C; any other rate returns
    ''' Nothing.
    ''' </summary>
    Friend Function Fiskall_DATEKS_FP700_KS_KtheTVSH(ByVal TVSH As Double) As String

        If Not My.Settings.Firma_EdbMK = 1 Then
            Return "C"
        End If

        Select Case TVSH
            Case 18
                Return "E"
            Case 8
                Return "D"
            Case 0
                Return "C"
        End Select

    End Function

    ''' <summary>
    ''' Deletes every mat_promet row with this FID at this point of sale, not a single line. It uses
    ''' the same statement as Delete_Promet_Out, and errors are swallowed.
    ''' </summary>
    Public Sub Delete_Promet_Out_PLT(ByVal FID As String, ByVal MatProm_ProdMesto As String)
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand
            Dim sql As String
            sql = "DELETE FROM mat_promet " & _
                " WHERE MatProm_ProdMesto=@MatProm_ProdMesto AND MatProm_FID=@MatProm_FID ;"
            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_FID", FID)
                .ExecuteNonQuery()
            End With
            conn.Close()
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Removes all rows of one document, matched by FID and point of sale together; errors are
    ''' swallowed.
    ''' </summary>
    Public Sub Delete_Promet_Out(ByVal FID As String, ByVal MatProm_ProdMesto As String)
        Try

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm As New MySqlCommand
            Dim sql As String
            sql = "DELETE FROM mat_promet " & _
                " WHERE MatProm_ProdMesto=@MatProm_ProdMesto AND MatProm_FID=@MatProm_FID;"
            conn.Open()
            With comm
                .CommandText = sql
                .Connection = conn
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_FID", FID)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a 14-digit ID from the current time in the form yyyyMMddHHmmss, so the IDs sort by
    ''' time as plain text. It has one-second resolution: two documents created in the same second
    ''' at one point of sale get the same FID, and a delete by FID would then remove the rows of
    ''' both.
    ''' </summary>
    Friend Function Krijo_NewFID() As String
        Dim FID As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        FID = FID.Replace("-", "")
        FID = FID.Replace(" ", "")
        FID = FID.Replace(":", "")
        Return FID
    End Function


#End Region

End Module
