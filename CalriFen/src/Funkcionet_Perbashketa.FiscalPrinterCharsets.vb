Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Text
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Configuration

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Turns Latin text into uppercase Cyrillic, one Replace at a time. Each step works on the
    ''' result of the step before it, so the order of the steps decides which later patterns can
    ''' still match.
    ''' </summary>
    Friend Function david_char_convert(ByVal original As String) As String

        Dim result As String = original
        ' String.Replace compares characters exactly, whatever Option Compare Text says, so the
        ' text is uppercased first and only uppercase patterns are listed. ToUpper follows the
        ' current culture.
        result = result.ToUpper
        Dim converted As String = Nothing

        converted = result.Replace("A", "А")

        result = converted
        converted = result.Replace("B", "Б")

        result = converted
        converted = result.Replace("V", "В")

        result = converted
        converted = result.Replace("G", "Г")

        result = converted
        converted = result.Replace("D", "Д")

        result = converted
        ' ZH must run before the single Z below. Otherwise the Z would be taken first and the
        ' digraph would never be seen.
        converted = result.Replace("ZH", "Ж")

        result = converted
        converted = result.Replace("E", "Е")

        result = converted
        converted = result.Replace("@", "Ч")

        result = converted
        converted = result.Replace("Z", "З")

        result = converted
        converted = result.Replace("Y", "Ѕ")

        result = converted
        converted = result.Replace("I", "И")

        result = converted
        converted = result.Replace("J", "Ј")

        result = converted
        converted = result.Replace("K", "К")

        result = converted
        converted = result.Replace("L", "Л")

        result = converted
        ' This pattern is written in Cyrillic because L and J have already become Л and Ј by this
        ' point.
        converted = result.Replace("ЛЈ", "Љ")

        result = converted
        converted = result.Replace("M", "М")

        result = converted
        converted = result.Replace("N", "Н")

        result = converted
        converted = result.Replace("НЈ", "Њ")

        result = converted
        converted = result.Replace("O", "О")

        result = converted
        converted = result.Replace("P", "П")

        result = converted
        converted = result.Replace("R", "Р")

        result = converted
        converted = result.Replace("S", "С")

        result = converted
        converted = result.Replace("T", "Т")

        result = converted
        converted = result.Replace("ГЈ", "Ѓ")

        result = converted
        converted = result.Replace("U", "У")

        result = converted
        converted = result.Replace("F", "Ф")

        result = converted
        converted = result.Replace("H", "Х")

        result = converted
        converted = result.Replace("C", "Ц")

        result = converted
        converted = result.Replace("Ç", "Ч")

        result = converted
        converted = result.Replace("XХ", "Џ")

        result = converted
        converted = result.Replace("ZH", "Ж")

        result = converted
        converted = result.Replace("Q", "Ќ")

        result = converted
        ' X becomes two letters, so the output can be longer than the input.
        converted = result.Replace("X", "КС")

        result = converted
        converted = result.Replace("Y", "Ј")

        result = converted
        converted = result.Replace("W", "В")

        result = converted
        ' These symbols become spaces rather than being removed, so they do not change the length
        ' of the text.
        converted = result.Replace("'", " ")

        result = converted
        converted = result.Replace("*", " ")

        result = converted
        converted = result.Replace("/", " ")

        result = converted
        converted = result.Replace("\", " ")

        result = converted
        converted = result.Replace("#", " ")

        result = converted
        converted = result.Replace("%", " ")

        result = converted
        converted = result.Replace("İ", "И")

        result = converted
        converted = result.Replace("Ş", "Ш")

        result = converted
        converted = result.Replace("Ü", "И")

        result = converted
        Return converted

    End Function

    ''' <summary>
    ''' Maps text to characters built with Chr. Each Latin letter and its Cyrillic counterpart get
    ''' the same Chr value, so Latin, Cyrillic and mixed input all end up alike. Chr values from 128
    ''' to 255 depend on the current ANSI code page, so the output depends on the system locale.
    ''' </summary>
    Friend Function david_M_char_convert(ByVal original As String) As String
        Dim Win1251Encoding As Encoding = Encoding.GetEncoding("windows-1251")

        Dim result As String = original
        result = result.ToUpper
        Dim converted As String = Nothing

        converted = result.Replace("A", "А")

        result = converted
        converted = result.Replace("А", "А")

        result = converted
        converted = result.Replace("B", Chr(193))

        result = converted
        converted = result.Replace("V", Chr(194))

        result = converted
        converted = result.Replace("В", Chr(194))

        result = converted
        converted = result.Replace("G", Chr(195))

        result = converted
        converted = result.Replace("Г", Chr(195))

        result = converted
        converted = result.Replace("D", Chr(196))

        result = converted
        converted = result.Replace("Д", Chr(196))

        result = converted
        ' ZH is replaced before the single Z, for the same reason as in the Cyrillic converter.
        converted = result.Replace("ZH", Chr(129))

        result = converted
        converted = result.Replace("Ж", Chr(129))

        result = converted
        converted = result.Replace("E", Chr(197))

        result = converted
        converted = result.Replace("Е", Chr(197))

        result = converted
        converted = result.Replace("@", Chr(198))

        result = converted
        converted = result.Replace("Ч", Chr(198))

        result = converted
        converted = result.Replace("Z", Chr(199))

        result = converted
        converted = result.Replace("З", Chr(199))

        result = converted
        converted = result.Replace("Y", Chr(189))

        result = converted
        converted = result.Replace("Ѕ", Chr(189))

        result = converted
        converted = result.Replace("I", Chr(200))

        result = converted
        converted = result.Replace("И", Chr(200))

        result = converted
        converted = result.Replace("J", Chr(163))

        result = converted
        converted = result.Replace("Ј", Chr(163))

        result = converted
        converted = result.Replace("K", Chr(202))

        result = converted
        converted = result.Replace("К", Chr(202))

        result = converted
        converted = result.Replace("L", Chr(203))

        result = converted
        converted = result.Replace("Л", Chr(203))

        result = converted
        converted = result.Replace(Chr(203) & Chr(163), Chr(138))

        result = converted
        converted = result.Replace("Љ", Chr(138))

        result = converted
        converted = result.Replace("M", Chr(204))

        result = converted
        converted = result.Replace("М", Chr(204))

        result = converted
        converted = result.Replace("N", Chr(205))

        result = converted
        converted = result.Replace("Н", Chr(205))

        result = converted
        converted = result.Replace(Chr(205) & Chr(163), Chr(140))

        result = converted
        converted = result.Replace("Њ", Chr(140))

        result = converted
        converted = result.Replace("O", Chr(206))

        result = converted
        converted = result.Replace("О", Chr(206))

        result = converted
        converted = result.Replace("P", Chr(207))

        result = converted
        converted = result.Replace("П", Chr(207))

        result = converted
        converted = result.Replace("R", Chr(208))

        result = converted
        converted = result.Replace("Р", Chr(208))

        result = converted
        converted = result.Replace("S", Chr(209))

        result = converted
        converted = result.Replace("С", Chr(209))

        result = converted
        converted = result.Replace("T", Chr(210))

        result = converted
        converted = result.Replace("Т", Chr(210))

        result = converted
        converted = result.Replace(Chr(195) & Chr(163), Chr(141))

        result = converted
        converted = result.Replace("Ѓ", Chr(141))

        result = converted
        converted = result.Replace("U", Chr(211))

        result = converted
        converted = result.Replace("У", Chr(211))

        result = converted
        converted = result.Replace("F", Chr(212))

        result = converted
        converted = result.Replace("Ф", Chr(212))

        result = converted
        converted = result.Replace("H", Chr(213))

        result = converted
        converted = result.Replace("Х", Chr(213))

        result = converted
        converted = result.Replace("C", Chr(214))

        result = converted
        converted = result.Replace("Ц", Chr(214))

        result = converted
        converted = result.Replace("Ç", Chr(215))

        result = converted
        converted = result.Replace("Ч", Chr(215))

        result = converted
        converted = result.Replace("X" & Chr(213), Chr(143))

        result = converted
        converted = result.Replace("Џ", Chr(143))

        result = converted
        converted = result.Replace("ZH", Chr(216))

        result = converted
        converted = result.Replace("Ж", Chr(216))

        result = converted
        converted = result.Replace("'", " ")

        result = converted
        converted = result.Replace("*", " ")

        result = converted
        converted = result.Replace("/", " ")

        result = converted
        converted = result.Replace("\", " ")

        result = converted
        converted = result.Replace("#", " ")

        result = converted
        converted = result.Replace("%", " ")

        result = converted

        Return converted

    End Function

    ''' <summary>
    ''' Turns Cyrillic into uppercase Latin. Љ and Њ become two letters each, and several results
    ''' carry diacritics (Ž, Č, Ć, Đ, Š), so the output is not plain ASCII.
    ''' </summary>
    Friend Function Char_Convert_Kir_To_Lat(ByVal original As String) As String

        Dim result As String = original
        result = result.ToUpper
        Dim converted As String = Nothing

        converted = result.Replace("А", "A")

        result = converted
        converted = result.Replace("Б", "B")

        result = converted
        converted = result.Replace("В", "V")

        result = converted
        converted = result.Replace("Г", "G")

        result = converted
        converted = result.Replace("Д", "D")

        result = converted
        converted = result.Replace("Ж", "Ž")

        result = converted
        converted = result.Replace("Е", "E")

        result = converted
        converted = result.Replace("Ч", "Č")

        result = converted
        converted = result.Replace("З", "Z")

        result = converted
        converted = result.Replace("Ѕ", "C")

        result = converted
        converted = result.Replace("И", "I")

        result = converted
        converted = result.Replace("Ј", "J")

        result = converted
        converted = result.Replace("К", "K")

        result = converted
        converted = result.Replace("Л", "L")

        result = converted
        converted = result.Replace("Љ", "LJ")

        result = converted
        converted = result.Replace("М", "M")

        result = converted
        converted = result.Replace("Н", "N")

        result = converted
        converted = result.Replace("Њ", "NJ")

        result = converted
        converted = result.Replace("О", "O")

        result = converted
        converted = result.Replace("П", "P")

        result = converted
        converted = result.Replace("Р", "R")

        result = converted
        converted = result.Replace("С", "S")

        result = converted
        converted = result.Replace("Т", "T")

        result = converted
        converted = result.Replace("Ѓ", "Ć")

        result = converted
        converted = result.Replace("У", "U")

        result = converted
        converted = result.Replace("Ф", "F")

        result = converted
        converted = result.Replace("Х", "H")

        result = converted
        converted = result.Replace("Ц", "C")

        result = converted
        converted = result.Replace("Ч", "Č")

        result = converted
        converted = result.Replace("Џ", "Đ")

        result = converted
        converted = result.Replace("Ќ", "Q")

        result = converted
        converted = result.Replace("Ш", "Š")

        result = converted
        Return converted

    End Function

    ''' <summary>
    ''' Maps a VAT percentage to a printer tax-group letter. MK = 1 gives Cyrillic letters and MK =
    ''' 0 gives Latin ones; pairs such as "А" and "A" look the same but are different characters, so
    ''' keep them as typed. The rate is compared to the exact Double value. Any other rate or MK
    ''' value falls through and returns Nothing.
    ''' </summary>
    Friend Function Fiskall_DAVID_KtheTVSH(ByVal TVSH As Double, ByVal MK As Integer) As String
        If My.Settings.Firma_EdbMK = 1 Then 'Macedonian

            If MK = 1 Then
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
            ElseIf MK = 0 Then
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
            End If

        Else
            ' Outside the Macedonian setting the rate is ignored and every item goes to one group.
            If MK = 1 Then
                Return "Г"

            ElseIf MK = 0 Then
                Return "D"

            End If

        End If
    End Function


    ''' <summary>
    ''' Under the Macedonian setting a zero rate gets "Г" or "D", as in Fiskall_DAVID_KtheTVSH.
    ''' Outside that setting the Latin group is "C", not "D".
    ''' </summary>
    Friend Function Fiskall_DUNA_KtheTVSH(ByVal TVSH As Double, ByVal MK As Integer) As String
        If My.Settings.Firma_EdbMK = 1 Then 'Macedonian

            If MK = 1 Then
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
            ElseIf MK = 0 Then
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
            End If

        Else
            If MK = 1 Then
                Return "Г"

            ElseIf MK = 0 Then
                Return "C"

            End If

        End If
    End Function

    ''' <summary>
    ''' Uses the same rate-to-group table as Fiskall_DAVID_KtheTVSH.
    ''' </summary>
    Friend Function Fiskall_DAVID_M_KtheTVSH(ByVal TVSH As Double, ByVal MK As Integer) As String
        If My.Settings.Firma_EdbMK = 1 Then 'Macedonian

            If MK = 1 Then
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
            ElseIf MK = 0 Then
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
            End If

        Else
            If MK = 1 Then
                Return "Г"

            ElseIf MK = 0 Then
                Return "D"

            End If

        End If
    End Function

    ''' <summary>
    ''' Returns Cyrillic letters only. An unlisted rate returns Nothing.
    ''' </summary>
    Friend Function Fiskall_ACCENT_KtheTVSH(ByVal TVSH As Double) As String
        If My.Settings.Firma_EdbMK = 1 Then 'Macedonian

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

        Else
            Return "Г"

        End If
    End Function

    ''' <summary>
    ''' Latin letters for the rates 18, 8 and 0. Rates of 5 or 10 return Nothing.
    ''' </summary>
    Friend Function Fiskall_DATEKS_FP700_KS_KtheTVSH(ByVal TVSH As Double) As String

        If My.Settings.Firma_EdbMK = 1 Then 'Macedonian

            Select Case TVSH
                Case 18
                    Return "E"
                Case 8
                    Return "D"
                Case 0
                    Return "C"
            End Select

        Else
            Return "C"

        End If

    End Function
    ''' <summary>
    ''' Deletes every mat_promet row that matches both the place and the FID. Any error is
    ''' swallowed, so the caller gets no sign of whether rows were removed.
    ''' </summary>
    Public Sub Delete_Promet_Out(ByVal FID As String, ByVal MatProm_ProdMesto As String)
        Try
            Using ConnSql As New MySqlConnection(My.Settings.DBConnStr)

            Dim commandSql As New MySqlCommand
            Dim SqlQuery As String
            SqlQuery = "DELETE FROM mat_promet  " & _
                        "WHERE MatProm_ProdMesto=@MatProm_ProdMesto AND MatProm_FID=@MatProm_FID;"
            ConnSql.Open()
            With commandSql
                .CommandText = SqlQuery
                .Connection = ConnSql
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_FID", FID)
                .ExecuteNonQuery()
            End With
            ConnSql.Close()
            End Using
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Gives 14 digits in the form yyyyMMddHHmmss. The width is fixed and the clock is 24-hour, so
    ''' sorting these strings puts them in time order. Two calls within the same second return the
    ''' same ID.
    ''' </summary>
    Friend Function Krijo_NewFID() As String
        Dim FIDRRETH As String

        FIDRRETH = Now.ToString("yyyy-MM-dd HH:mm:ss")
        FIDRRETH = FIDRRETH.Replace("-", "")
        FIDRRETH = FIDRRETH.Replace(" ", "")
        FIDRRETH = FIDRRETH.Replace(":", "")

        Return FIDRRETH
    End Function

    ''' <summary>
    ''' Weighted average purchase price for one article over one calendar year. Each row adds
    ''' round(quantity × price, 2) to the total value, and the sum is divided by the total quantity.
    ''' Example: 10 units at 2.50 and 30 units at 3.10 give (25.00 + 93.00) / 40 = 2.95.
    ''' </summary>
    Public Function Prosecna_Nabavna_Cena(ByVal Sifraart As String, ByVal ProdMesto As String, ByVal Godina As Integer) As Double
        Dim DBConn As New MySqlConnection
        Dim Adapter As MySqlDataAdapter

        Dim TmpTable1 As DataTable = New DataTable
        Dim ProsNabCena As Double
        Dim kolicinavkupna As String
        Dim ProdMestoTmp As String
        DBConn.ConnectionString = My.Settings.DBConnStr
        TmpTable1.Clear()

        Dim KolInventura As Double
        Dim VkupenIzlez As Double
        Dim NabCena1 As Double
        Dim OveridenValue As Double
        Dim KolObnova As Double
        Dim KolNeg As Double
        Dim nabCenaObnova As Double

        Dim Vlez As Double

        ' Rows are grouped by date and price, so each row contributes its summed quantity at its
        ' own NabCena value.
        Dim CommandText As String = "SELECT Mat_ST_IN_Datum AS datum, " & _
                                "Sum(Mat_ST_IN_Kol) AS Vlez, " & _
                                "Mat_ST_IN_KEdinCenBezDDV AS NabCena, " & _
                                "Mat_ST_IN_KEdinCenaSoDDV" & _
                                " FROM mat_stavki_in WHERE  " & _
           "Mat_ST_IN_Sifra = @Sifraart" & _
           " AND Mat_ST_IN_Pr1 LIKE @ProdMesto" & _
           " AND YEAR(Mat_ST_IN_Datum) = @Godina" & _
           " GROUP BY mat_stavki_in.Mat_ST_IN_Datum, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV ORDER BY mat_stavki_in.Mat_ST_IN_DataTimeRec"


        Try
        DBConn.Open()
        Adapter = New MySqlDataAdapter(CommandText, DBConn)
        Adapter.SelectCommand.Parameters.AddWithValue("@Sifraart", Sifraart)
        ' The trailing % makes this a prefix match, so every place code that starts with ProdMesto
        ' is included.
        Adapter.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMesto & "%")
        Adapter.SelectCommand.Parameters.AddWithValue("@Godina", Godina)

        Adapter.Fill(TmpTable1)
        Finally
            DBConn.Close()
        End Try

        KolInventura = 0
        KolObnova = 0
        ProsNabCena = 0
        VkupenIzlez = 0
        nabCenaObnova = 0
        Vlez = 0
        NabCena1 = 0
        OveridenValue = 0
        KolNeg = 0
        kolicinavkupna = ""
        ProdMestoTmp = ProdMesto

        ' Substring throws if ProdMesto has fewer than 3 characters. Both branches compute the
        ' same average. An empty table reaching the first branch gives 0 / 0, which the check
        ' below turns into 0.
        If ProdMesto.Substring(0, 3) = "663" Then
            For i As Integer = 0 To TmpTable1.Rows.Count - 1
                ' Columns are read by position (1 is the quantity, 2 is the price), so the order
                ' of the SELECT list must stay as it is.
                NabCena1 += NUmDec2(TmpTable1.Rows(i)(1) * TmpTable1.Rows(i)(2), 2)
                Vlez += TmpTable1.Rows(i)(1)
            Next

            Try
                ' Dividing Doubles by zero does not throw; it gives NaN or Infinity. Those values
                ' are detected through their string form and turned into 0.
                kolicinavkupna = NabCena1 / Vlez
                If kolicinavkupna = "NaN" Or kolicinavkupna = "Infinity" Or kolicinavkupna = "-Infinity" Or kolicinavkupna = "-NaN" Then
                    ProsNabCena = 0
                Else
                    ProsNabCena = NabCena1 / Vlez
                End If

            Catch ex As Exception

            End Try
        Else


            If TmpTable1.Rows.Count = 0 Then
                ProsNabCena = 0
            Else
                For i As Integer = 0 To TmpTable1.Rows.Count - 1

                    NabCena1 += NUmDec2(TmpTable1.Rows(i)(1) * TmpTable1.Rows(i)(2), 2)
                    Vlez += TmpTable1.Rows(i)(1)

                Next


                Try
                    kolicinavkupna = NabCena1 / Vlez
                    If kolicinavkupna = "NaN" Or kolicinavkupna = "Infinity" Or kolicinavkupna = "-Infinity" Or kolicinavkupna = "-NaN" Then
                        ProsNabCena = 0
                    Else
                        ProsNabCena = NabCena1 / Vlez
                    End If
                Catch ex As Exception

                End Try
            End If
        End If

        ' The result is rounded to 4 decimals, while each line value was rounded to 2.
        Return NUmDec2(ProsNabCena, 4)
    End Function
    ''' <summary>
    ''' Path of the per-user local user.config. The file may not exist yet.
    ''' </summary>
    Public Function Settings_UserConfigurationFile() As String
        Dim con As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.PerUserRoamingAndLocal)
        Return con.FilePath
    End Function

    Public Sub Settings_Krijo_Beckup()
        Try


            Dim FailXmlOriginal As String

            Dim FailXmlBeckup As String
            FailXmlOriginal = Settings_UserConfigurationFile()
            ' The backup sits next to the original with "___" appended and overwrites the previous
            ' backup, so only one copy is kept. A missing source file is ignored.
            FailXmlBeckup = Settings_UserConfigurationFile() & "___"
            System.IO.File.Copy(FailXmlOriginal, FailXmlBeckup, True)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Next leveling number for one OE within the year of datumi: the year's maximum plus 1, or 1
    ''' when there is none yet. The number is not reserved, so two callers that read before either
    ''' one saves get the same value.
    ''' </summary>
    Public Function Nivel_Broj(ByVal datumi As Date, ByVal OE As String) As Integer
        Dim Tmp1 As New DataTable
        Dim Adapter As MySqlDataAdapter
        Dim DBConn As MySqlConnection
        Dim commandText As String
        Dim Command As MySqlCommand

        Try
            commandText = "SELECT Max(Nivel_NivBr) FROM mat_nivelacija " & _
           "WHERE Nivel_OE = @OE" & _
           " AND Nivel_Data LIKE @Godina; "
            DBConn = New MySqlConnection(My.Settings.DBConnStr)
            DBConn.Open()
            Command = New MySqlCommand
            Adapter = New MySqlDataAdapter(commandText, DBConn)
            Adapter.SelectCommand.Parameters.AddWithValue("@OE", OE)
            ' Matches Nivel_Data values whose text begins with the four-digit year.
            Adapter.SelectCommand.Parameters.AddWithValue("@Godina", datumi.Year.ToString & "%")
            Adapter.Fill(Tmp1)
            DBConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Throw

        End Try

        ' Max over no rows returns a single DBNull row, which means this is the first number of
        ' the year.
        If IsDBNull(Tmp1.Rows(0)(0)) Then
            Return 1
        Else

            Return CInt(Tmp1.Rows(0)(0)) + 1
        End If


    End Function

    Friend Function Byte2Image(ByVal byteArr As Byte()) As Image
        Using ms As New MemoryStream(byteArr)
            Try
                ' GetUpperBound(0) > 0 requires at least two bytes. Empty or one-byte arrays, and
                ' data that cannot be decoded, return Nothing.
                If byteArr.GetUpperBound(0) > 0 Then
                    Using img As Image = Image.FromStream(ms)
                        Return New Bitmap(img)
                    End Using
                End If
            Catch ex As Exception

            End Try
            Return Nothing
        End Using
    End Function

    ''' <summary>
    ''' Stretches the image to exactly this size; the aspect ratio is not kept. The caller owns the
    ''' returned Bitmap and disposes it. sourceImage is left untouched.
    ''' </summary>
    Friend Function ResizeImage(ByVal sourceImage As Image, ByVal newWidth As Integer, ByVal newHeight As Integer) As Bitmap

        Dim newImage As New Bitmap(newWidth, newHeight)

        Using g As Graphics = Graphics.FromImage(newImage)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(sourceImage, 0, 0, newWidth, newHeight)
        End Using

        Return newImage

    End Function

    ''' <summary>
    ''' Returns the color name for a kat_boja ID. It returns "" when no row or more than one row
    ''' matches, and Nothing when any error occurs.
    ''' </summary>
    Friend Function Kthe_Kond_Ngjyren(ByVal IDja As String) As String
        Try
            Dim DBConn As MySqlConnection
            DBConn = New MySqlConnection(My.Settings.DBConnStr)
            Dim Tmp1 As New DataTable
            DBConn.Open()
            Dim Command As MySqlCommand = New MySqlCommand
            Dim CommandText As String
            Dim Adapter As MySqlDataAdapter
            CommandText = " SELECT kat_boja.Kon_Boja_Ime FROM kat_boja WHERE Kon_Boja_ID = @IDja "
            Tmp1.Clear()
            Adapter = New MySqlDataAdapter(CommandText, DBConn)
            Adapter.SelectCommand.Parameters.AddWithValue("@IDja", IDja)
            Adapter.Fill(Tmp1)
            DBConn.Close()
            Try
                ' A DBNull name cannot be converted to String. The conversion throws, the error is
                ' caught, and the function ends with Nothing.
                If Tmp1.Rows.Count = 1 Then
                    Return Tmp1.Rows(0).Item(0)
                Else
                    Return ""
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Function
End Module
