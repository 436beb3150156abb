' Shared helpers for a MySQL-backed stock and bookkeeping program. One group is small value
' utilities: mapping the program type, rounding, zero-padding bar codes, centring text, defaulting
' null or non-numeric values, and reading the UI culture name. The other group is database
' routines. Each one opens its own connection from My.Settings.DBConnStr, runs one parameterised
' statement and closes the connection. They insert or delete rows in mat_knig_etu, mat_nivelacija
' and mat_promet, number mat_knig_etu documents, and compute stock quantities. Every database
' routine except incizo_Promet_Out has an empty Catch, so a failed write does nothing visible and
' a failed read returns 0.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Resources
Imports System.Threading
Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Module-level Friend fields have one copy for the whole assembly, so a customer's name,
    ''' address, discount and ID persist between calls until something overwrites them.
    ''' </summary>
    Friend KupuvacEmri As String
    Friend KupuvacAdresa As String
    Friend KupuvacMesto As String
    Friend Kupuvac_Max_Zaostanat_dolg As String
    Friend Kupuvac_ID As Integer
    Friend Kupuvac_Rabat As Double
    Friend Kupuvac_Email As String


    ''' <summary>
    ''' Option Compare Text makes these comparisons case-insensitive, so "konx" also maps to "KON".
    ''' The two recognised pairs collapse to "KON" and "MAT", and any other setting is returned
    ''' exactly as stored.
    ''' </summary>
    Function kthe_lloj_programi() As String
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            kthe_lloj_programi = "KON"
        ElseIf My.Settings.Prg_llojProgrami = "DIC" Or My.Settings.Prg_llojProgrami = "DICX" Then
            kthe_lloj_programi = "MAT"
        Else
            kthe_lloj_programi = My.Settings.Prg_llojProgrami
        End If
    End Function

    ''' <summary>
    ''' Rounds to a whole number with halves going up toward positive infinity. For example, 2.5
    ''' gives 3 and -2.5 gives -2, because Int floors -2.5 to -3 and the fraction 0.5 then adds 1.
    ''' The final NUmDec2 call turns the result into an integral Double.
    ''' </summary>
    Public Function rumb(ByVal numri As Double) As Double

        Dim dekimal As Decimal
        Dim rezultati As Double
        Dim natyral As Integer

        Try

            ' Int floors toward negative infinity, so the fraction stored in dekimal is always in
            ' [0, 1), even for negative input. If numri is too large for an Integer, the
            ' assignment throws, rezultati keeps its initial 0 and the function returns 0.
            natyral = Int(numri)
            dekimal = numri - natyral
            rezultati = natyral + dekimal

            ' A fraction strictly between 0.499999999 and 0.5, or above 0.999999999, matches
            ' neither case and keeps its value. The rounding in NUmDec2 then settles it to natyral
            ' or natyral + 1 respectively.
            Select Case dekimal
                Case 0 To CDec(0.499999999)
                    dekimal = 0
                Case CDec(0.5) To CDec(0.999999999)
                    dekimal = 1
            End Select

            rezultati = natyral + dekimal

        Catch ex As Exception
        End Try

        rumb = NUmDec2(rezultati, 0)

    End Function


    ''' <summary>
    ''' Left-pads a code with zeros to 13 characters. For example, "12345" gets 8 zeros and becomes
    ''' "0000000012345". A code longer than 13 comes back unchanged, because the loop bound is then
    ''' negative and the loop body never runs. A Nothing argument throws, since nothing here catches
    ''' it.
    ''' </summary>
    Public Function FixBarKod(ByVal String1 As String) As String
        Dim dx As Integer = 13
        Dim New_String1 As String
        Dim ibarkode As Integer
        If String1.Length <> dx Then
            New_String1 = String1
            For ibarkode = 1 To dx - String1.Length
                New_String1 = "0" & New_String1
            Next
            Return New_String1
        Else
            Return String1
        End If
    End Function

    ''' <summary>
    ''' Inserts one row into mat_knig_etu. The Mat_Knig_tip value written here is the same column
    ''' that ETU_Br_na_Etu and PRG_Delete_Mat_Knig_ETU_Sipas_Tipit filter on, and the FID is the key
    ''' both delete routines use to remove the row later. Dates are sent as yyyy-MM-dd strings, so
    ''' any time-of-day part is dropped.
    ''' </summary>
    Public Sub PRG_Incizo_Mat_Knig_ETU(ByVal Knig_ProdMesto As String, ByVal Knig_Datum As Date, ByVal knig_TipDok As String, ByVal Knig_BrDok As Integer, ByVal Knig_BrFakt As String, ByVal DatumFakt As Date, _
                Knig_ETnabvredSoDDV As Double, ByVal Knig_ETprodvredsoDDV As Double, ByVal Knig_ETDnevenPromet As Double, _
                  Knig_ETUnazivusl As String, ByVal Knig_ETUVredBezDDV As Double, Knig_ETUVredDDV As Double, Knig_ETUVredsoDDV As Double, Knig_FID As String, ByVal tipetu As Byte)

        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Dim strSql As String

        Try
            ' A new connection per call means no state is shared between calls. If the insert
            ' fails, the empty Catch hides it and the caller cannot tell whether the row exists.
            con = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand

            strSql = "INSERT INTO mat_knig_etu (" & _
      " Mat_Knig_ProdMesto, Mat_Knig_Datum, Mat_knig_TipDok, Mat_Knig_BrDok, Mat_Knig_BrFakt, Mat_Knig_DataFakt, " & _
      "Mat_Knig_ETnabvredSoDDV, Mat_Knig_ETprodvredsoDDV, Mat_Knig_ETDnevenPromet, Mat_Knig_ETUnazivusl, " & _
      "Mat_Knig_ETUVredBezDDV, Mat_Knig_ETUVredDDV, Mat_Knig_ETUVredsoDDV, Mat_Knig_FID, Mat_Knig_tip  " & _
      " )  VALUES (  " & _
      "@Mat_Knig_ProdMesto, @Mat_Knig_Datum, @Mat_knig_TipDok, @Mat_Knig_BrDok, @Mat_Knig_BrFakt, @Mat_Knig_DataFakt, " & _
      "@Mat_Knig_ETnabvredSoDDV, @Mat_Knig_ETprodvredsoDDV, @Mat_Knig_ETDnevenPromet, @Mat_Knig_ETUnazivusl, " & _
      "@Mat_Knig_ETUVredBezDDV, @Mat_Knig_ETUVredDDV, @Mat_Knig_ETUVredsoDDV, @Mat_Knig_FID , @Mat_Knig_tip  " & _
      " ) "

            con.Open()
            With cmd
                .CommandText = strSql
                .Connection = con
                .Parameters.AddWithValue("@Mat_Knig_ProdMesto", Knig_ProdMesto)
                .Parameters.AddWithValue("@Mat_Knig_Datum", Format(DatumFakt, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_knig_TipDok", knig_TipDok)
                .Parameters.AddWithValue("@Mat_Knig_BrDok", Knig_BrDok)
                .Parameters.AddWithValue("@Mat_Knig_BrFakt", Knig_BrFakt)
                .Parameters.AddWithValue("@Mat_Knig_DataFakt", Format(DatumFakt, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Knig_ETnabvredSoDDV", Knig_ETnabvredSoDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETprodvredsoDDV", Knig_ETprodvredsoDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETDnevenPromet", Knig_ETDnevenPromet)
                .Parameters.AddWithValue("@Mat_Knig_ETUnazivusl", Knig_ETUnazivusl)
                .Parameters.AddWithValue("@Mat_Knig_ETUVredBezDDV", Knig_ETUVredBezDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETUVredDDV", Knig_ETUVredDDV)
                .Parameters.AddWithValue("@Mat_Knig_ETUVredsoDDV", Knig_ETUVredsoDDV)
                .Parameters.AddWithValue("@Mat_Knig_FID", Knig_FID)
                .Parameters.AddWithValue("@Mat_Knig_tip", tipetu)
                .ExecuteNonQuery()
            End With
            con.Close()


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Returns the next document number for one point of sale and one type: the current maximum
    ''' Mat_Knig_BrDok plus 1. For example, a stored maximum of 41 returns 42, and a point of sale
    ''' with no rows of that type returns 1. On any failure the function returns 0, the Integer
    ''' default.
    ''' </summary>
    Public Function ETU_Br_na_Etu(ByVal ProdMest As String, ByVal Vid_ET_ETU As Byte) As Integer
        Dim SqlStatement As String
        ' Vid_ET_ETU is a Byte, so concatenating it into the SQL text can only ever add digits.
        ' The point of sale travels as a parameter.
        SqlStatement = "SELECT Max(mat_knig_etu.Mat_Knig_BrDok) FROM mat_knig_etu " &
                        "WHERE mat_knig_etu.Mat_Knig_ProdMesto = @ProdMesto" &
                        " AND mat_knig_etu.Mat_Knig_tip = " & Vid_ET_ETU &
                        " ;"


        Dim dt As New DataTable
        Dim ad As MySqlDataAdapter
        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            con.Open()
            cmd = New MySqlCommand


            dt.Clear()
            ad = New MySqlDataAdapter(SqlStatement, con)
            ad.SelectCommand.Parameters.AddWithValue("@ProdMesto", ProdMest)
            ad.Fill(dt)
            con.Close()


            ' An aggregate MAX without GROUP BY always yields exactly one row, so Rows(0) exists.
            ' When no rows match, that row holds DBNull, which is what selects the starting number
            ' 1.
            If IsDBNull(dt.Rows(0).Item(0)) Then
                ETU_Br_na_Etu = 1
            Else
                Dim VrediBr As Integer = dt.Rows(0).Item(0) + 1
                ETU_Br_na_Etu = VrediBr
            End If
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' Removes every mat_knig_etu row carrying this FID, whatever its Mat_Knig_tip. Use the
    ''' _Sipas_Tipit variant to keep rows of other types.
    ''' </summary>
    Public Sub PRG_Delete_Mat_Knig_ETU(ByVal OLDFistavFID As String)
        Dim strSql As String


            strSql = " DELETE FROM mat_knig_etu  WHERE Mat_Knig_FID=@Mat_Knig_FID ;"

            Dim cmd As New MySqlCommand
            Dim con As MySqlConnection

            Try
                con = New MySqlConnection(My.Settings.DBConnStr)
                con.Open()
                With cmd
                    .CommandText = strSql
                    .Connection = con
                    .Parameters.AddWithValue("@Mat_Knig_FID", OLDFistavFID)
                    .ExecuteNonQuery()
                End With
                con.Close()

            Catch ex As Exception
            End Try



    End Sub

    ''' <summary>
    ''' Same delete as PRG_Delete_Mat_Knig_ETU but narrowed to one Mat_Knig_tip, so other types
    ''' recorded under the same FID survive.
    ''' </summary>
    Public Sub PRG_Delete_Mat_Knig_ETU_Sipas_Tipit(ByVal OLDFistavFID As String, ByVal Tipi As Byte)
        Dim strSql As String


        strSql = " DELETE FROM mat_knig_etu  WHERE Mat_Knig_FID=@Mat_Knig_FID AND Mat_Knig_tip=@Mat_Knig_tip ;"

        Dim cmd As New MySqlCommand
        Dim con As MySqlConnection

        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            con.Open()
            With cmd
                .CommandText = strSql
                .Connection = con
                .Parameters.AddWithValue("@Mat_Knig_FID", OLDFistavFID)
                .Parameters.AddWithValue("@Mat_Knig_tip", Tipi)
                .ExecuteNonQuery()
            End With
            con.Close()

        Catch ex As Exception
        End Try



    End Sub

    ''' <summary>
    ''' Reads the culture name of the calling thread's UI culture, for example "en-US". A value set
    ''' on one thread is not seen by another.
    ''' </summary>
    Public Function _gjuha() As String

        Return Thread.CurrentThread.CurrentUICulture.Name

    End Function

    ''' <summary>
    ''' Inserts one row into mat_nivelacija. Each S_ field has a matching N_ field (card number,
    ''' unit, quantity, price with VAT, amount), and both halves go into the same row. The date is
    ''' stored without its time part, and failures are hidden by the empty Catch.
    ''' </summary>
    Public Sub PRG_Incizo_Mat_Nivelacija(ByVal Nivel_OE As String, ByVal Nivel_Data As Date, ByVal Nivel_NivBr As Integer, ByVal Nivel_Sifra As String, _
    ByVal Nivel_ArtNaziv As String, ByVal Nivel_S_BrKart As Integer, ByVal Nivel_S_EdMera As String, ByVal Nivel_S_Kolicina As Double, _
    ByVal Nivel_S_CenasoDDV As Double, ByVal Nivel_S_Iznos As Double, ByVal Nivel_N_BrKart As Integer, _
    ByVal Nivel_N_EdMera As String, ByVal Nivel_N_Kolicina As Double, ByVal Nivel_N_CenasoDDV As Double, _
    ByVal Nivel_N_Iznos As Double, Nivel_Zadolzi As Double, Nivel_Odobri As String, DDVja As Double, Fidja As String)

        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Dim strSql As String

        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand

            strSql = "INSERT INTO mat_nivelacija (" & _
                   " Nivel_OE, Nivel_Data, Nivel_NivBr, Nivel_Sifra, Nivel_ArtNaziv, Nivel_S_BrKart, " & _
                   "Nivel_S_EdMera, Nivel_S_Kolicina, Nivel_S_CenasoDDV, " & _
                   "Nivel_S_Iznos, Nivel_N_BrKart, Nivel_N_EdMera, Nivel_N_Kolicina, Nivel_N_CenasoDDV, " & _
                   "Nivel_N_Iznos, Nivel_Zadolzi, Nivel_Odobri, Nivel_DDV, Nivel_FID  " & _
                   " )  VALUES (  " & _
                   " @Nivel_OE,  @Nivel_Data,  @Nivel_NivBr,  @Nivel_Sifra,  @Nivel_ArtNaziv,  @Nivel_S_BrKart, " & _
                   " @Nivel_S_EdMera,  @Nivel_S_Kolicina,  @Nivel_S_CenasoDDV, " & _
                   " @Nivel_S_Iznos,  @Nivel_N_BrKart,  @Nivel_N_EdMera,  @Nivel_N_Kolicina,  @Nivel_N_CenasoDDV, " & _
                   " @Nivel_N_Iznos,  @Nivel_Zadolzi,  @Nivel_Odobri, @Nivel_DDV, @Nivel_FID  ) "

            con.Open()
            With cmd
                .CommandText = strSql
                .Connection = con
                .Parameters.AddWithValue("@Nivel_OE", Nivel_OE)
                .Parameters.AddWithValue("@Nivel_Data", Format(Nivel_Data, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Nivel_NivBr", Nivel_NivBr)
                .Parameters.AddWithValue("@Nivel_Sifra", Nivel_Sifra)
                .Parameters.AddWithValue("@Nivel_ArtNaziv", Nivel_ArtNaziv)
                .Parameters.AddWithValue("@Nivel_S_BrKart", Nivel_S_BrKart)
                .Parameters.AddWithValue("@Nivel_S_EdMera", Nivel_S_EdMera)
                .Parameters.AddWithValue("@Nivel_S_Kolicina", Nivel_S_Kolicina)
                .Parameters.AddWithValue("@Nivel_S_CenasoDDV", Nivel_S_CenasoDDV)
                .Parameters.AddWithValue("@Nivel_S_Iznos", Nivel_S_Iznos)
                .Parameters.AddWithValue("@Nivel_N_BrKart", Nivel_N_BrKart)
                .Parameters.AddWithValue("@Nivel_N_EdMera", Nivel_N_EdMera)
                .Parameters.AddWithValue("@Nivel_N_Kolicina", Nivel_N_Kolicina)
                .Parameters.AddWithValue("@Nivel_N_CenasoDDV", Nivel_N_CenasoDDV)
                .Parameters.AddWithValue("@Nivel_N_Iznos", Nivel_N_Iznos)
                .Parameters.AddWithValue("@Nivel_Zadolzi", Nivel_Zadolzi)
                .Parameters.AddWithValue("@Nivel_Odobri", Nivel_Odobri)
                .Parameters.AddWithValue("@Nivel_DDV", DDVja)
                .Parameters.AddWithValue("@Nivel_FID", Fidja)
                .ExecuteNonQuery()
            End With
            con.Close()


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Returns one item's stock quantity, summed over every point of sale whose code starts with
    ''' prodmesto. The year of GodinaIN limits all three sources. If there are no matching rows or
    ''' the query fails, the function returns 0.
    ''' </summary>
    Public Function Mat_Zaliha_Momentalno_Sifra(ByVal prodmesto As String, _
                                                ByVal artSifra As String, _
                                                ByVal GodinaIN As Date) As Double

        Dim Godina As Integer = GodinaIN.Year

        ' Stock here is all receipts minus all issues and till sales for one item code. For
        ' example, 10 received, 3 issued and 2 sold at the till gives 5. Each branch counts only
        ' rows dated in GodinaIN's year.
        Dim SqlStatement As String = " SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) AS QTYIN, Sum(a.QTYOUT) AS QTYOUT, Sum(a.QTYIN) - Sum(a.QTYOUT) AS ZALIHA " & _
                                 " FROM 	( " & _
                                 "		SELECT Mat_ST_IN_Pr1 AS PRODMESTO, Mat_ST_IN_Sifra AS IDs, SUM(Mat_ST_IN_Kol) AS QTYIN, '' AS QTYOUT FROM mat_stavki_in " & _
                                 "		WHERE YEAR(Mat_ST_IN_Datum) = '" & Godina & "' " & " and Mat_ST_IN_Sifra = @artSifra " & _
                                 "		GROUP BY Mat_ST_IN_Sifra, Mat_ST_IN_Pr1 " & _
                                 "		UNION ALL " & _
                                 "		SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, 0, sum(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out " & _
                                 "		WHERE YEAR(Mat_Stavki_Out_Datum) = '" & Godina & "' " & " and Mat_Stavki_Out_Sifra = @artSifra " & " " & _
                                 "		GROUP BY Mat_Stavki_Out_Sifra, Mat_Stavki_Out_ProdMesto " & _
                                 "		UNION ALL  " & _
                                 "		SELECT Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, " & _
                                 "	0, Sum(Mat_Stavki_Out_Kasa_Kolicina) FROM mat_stavki_out_kasa  " & _
                                 "		WHERE YEAR(Mat_Stavki_Out_Kasa_Datum) = @godina " & _
                                 "		GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto " & _
                                 "	) AS A " & _
                                 " WHERE " & _
                                 " a.PRODMESTO LIKE @prodmesto" & _
                                 " AND a.IDs = @artSifra " & _
                                 " GROUP BY a.IDs "

        ' The year goes into the first two branches as literal text and into the till branch as
        ' @godina. The till branch groups every item code, so the outer WHERE a.IDs = @artSifra is
        ' what discards the other items. The outer GROUP BY a.IDs alone folds all matching points
        ' of sale into one row.
        Dim dt As New DataTable
        Dim ad As MySqlDataAdapter
        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            con.Open()
            cmd = New MySqlCommand

            dt.Clear()
            ad = New MySqlDataAdapter(SqlStatement, con)
            ad.SelectCommand.Parameters.AddWithValue("@artSifra", artSifra)
            ad.SelectCommand.Parameters.AddWithValue("@godina", Godina)
            ' Appending "%" turns the LIKE into a prefix match. For example, "01" matches both
            ' "01" and "015", and their quantities are added together.
            ad.SelectCommand.Parameters.AddWithValue("@prodmesto", prodmesto & "%")
            ad.Fill(dt)
            con.Close()
            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Mat_Zaliha_Momentalno_Sifra = 0
                    Exit Function
                Else
                    ' Column 4 is ZALIHA, the total received minus the total issued. The DBNull
                    ' test above looks at column 0 (PRODMESTO), not at the quantity itself.
                    Mat_Zaliha_Momentalno_Sifra = dt.Rows(0).Item(4)
                    Exit Function
                End If
            Else
                Mat_Zaliha_Momentalno_Sifra = 0
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Reads the stored quantity from art_zaliha instead of recomputing it from movements. Both the
    ''' point of sale and the code must match exactly; only the first matching row is used, and no
    ''' row or DBNull gives 0.
    ''' </summary>
    Public Function Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(ByVal prodmesto As String, _
                                                ByVal artSifra As String) As Double

        Dim SqlStatement As String = " SELECT Zaliha_Kol FROM art_zaliha " & _
                                 " WHERE Zaliha_PrMesto=@prodmesto" & _
                                 " AND Zaliha_Sifra=@artSifra;"

        Dim dt As New DataTable
        Dim ad As MySqlDataAdapter
        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            con.Open()
            cmd = New MySqlCommand

            dt.Clear()
            ad = New MySqlDataAdapter(SqlStatement, con)
            ad.SelectCommand.Parameters.AddWithValue("@prodmesto", prodmesto)
            ad.SelectCommand.Parameters.AddWithValue("@artSifra", artSifra)
            ad.Fill(dt)
            con.Close()
            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Mat_Zaliha_Momentalno_Sifra_Art_Zaliha = 0
                    Exit Function
                Else
                    Mat_Zaliha_Momentalno_Sifra_Art_Zaliha = dt.Rows(0).Item(0)
                    Exit Function
                End If
            Else
                Mat_Zaliha_Momentalno_Sifra_Art_Zaliha = 0
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Variant of Mat_Zaliha_Momentalno_Sifra that can restrict receipts and issues to one internal
    ''' warehouse. It matches prodmesto without appending "%", so the match is exact unless the
    ''' caller includes wildcards.
    ''' </summary>
    Public Function Mat_Zaliha_Momentalno_Sifra_restoran(ByVal prodmesto As String, _
                                                ByVal artSifra As String, _
                                                ByVal GodinaIN As Date, ByVal interenMag As Integer) As Double

        Dim Godina As Integer = GodinaIN.Year
        Dim sqlKushti As String = ""
        ' The value 99 means "all warehouses": the extra condition stays empty. Any other value,
        ' for example 3, adds " AND Mat_ST_IN_IntMagacin = 3" to the receipt branch.
        If interenMag = 99 Then
            sqlKushti = ""
        Else
            sqlKushti = " AND Mat_ST_IN_IntMagacin = " & interenMag
        End If

        ' Replace reuses the same warehouse condition for the issue branch under that table's
        ' column name, giving " AND Mat_Stavki_IntMagacin = 3". The till branch never gets the
        ' warehouse condition, so till sales count for every warehouse.
        Dim SqlStatement As String = " SELECT a.PRODMESTO, a.IDs, Sum(a.QTYIN) AS QTYIN, Sum(a.QTYOUT) AS QTYOUT, Sum(a.QTYIN) - Sum(a.QTYOUT) AS ZALIHA" & _
                                 " FROM ( " & _
                                 " SELECT Mat_ST_IN_Pr1 AS PRODMESTO, Mat_ST_IN_Sifra AS IDs, SUM(Mat_ST_IN_Kol) AS QTYIN, '' AS QTYOUT FROM mat_stavki_in  " & _
                                 " WHERE YEAR(Mat_ST_IN_Datum) = '" & Godina & "' " & sqlKushti & " AND Mat_ST_IN_Sifra = @artSifra " & _
                                 " GROUP BY Mat_ST_IN_Sifra, Mat_ST_IN_Pr1  " & _
                                 " UNION ALL " & _
                                 " SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, 0, sum(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out  " & _
                                 " WHERE YEAR(Mat_Stavki_Out_Datum) = '" & Godina & "' " & Replace(sqlKushti, "Mat_ST_IN_IntMagacin", "Mat_Stavki_IntMagacin") & " and Mat_Stavki_Out_Sifra = @artSifra " & _
                                 " GROUP BY Mat_Stavki_Out_Sifra, Mat_Stavki_Out_ProdMesto  " & _
                                 " UNION ALL  " & _
                                 "  SELECT Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, " & _
                                 "	0, Sum(Mat_Stavki_Out_Kasa_Kolicina) FROM mat_stavki_out_kasa  " & _
                                 "  WHERE Mat_Stavki_Out_Kasa_Sifra = @artSifra AND YEAR(Mat_Stavki_Out_Kasa_Datum) = @godina" & _
                                 " GROUP BY Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_ProdMesto  " & _
                                 " ) AS A WHERE " & _
                                 " a.PRODMESTO LIKE @prodmesto" & _
                                 " GROUP BY a.IDs, a.PRODMESTO ORDER BY a.PRODMESTO ASC "

        Dim dt As New DataTable
        Dim ad As MySqlDataAdapter
        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            con.Open()
            cmd = New MySqlCommand

            dt.Clear()
            ad = New MySqlDataAdapter(SqlStatement, con)
            ad.SelectCommand.Parameters.AddWithValue("@artSifra", artSifra)
            ad.SelectCommand.Parameters.AddWithValue("@godina", Godina)
            ad.SelectCommand.Parameters.AddWithValue("@prodmesto", prodmesto)
            ad.Fill(dt)
            con.Close()
            If dt.Rows.Count > 0 Then
                If IsDBNull(dt.Rows(0).Item(0)) Then
                    Mat_Zaliha_Momentalno_Sifra_restoran = 0
                    Exit Function
                Else
                    ' Rows are grouped per point of sale and sorted ascending, so when a wildcard
                    ' pattern matches several points of sale, only the alphabetically first one's
                    ' ZALIHA is returned.
                    Mat_Zaliha_Momentalno_Sifra_restoran = dt.Rows(0).Item(4)
                    Exit Function
                End If
            Else
                Mat_Zaliha_Momentalno_Sifra_restoran = 0
            End If
        Catch ex As Exception

        End Try
    End Function


    ''' <summary>
    ''' Rumbullak Numrin
    ''' </summary>
    Friend Function NUmDec2(ByVal Numri As Double, ByVal SaDecimale As Integer) As Double
        ' Rounds with midpoints away from zero: with 0 decimals, 2.5 gives 3 and -2.5 gives -3.
        ' This differs from the default Math.Round, which would give 2 and -2.
        Return Math.Round(Numri, SaDecimale, MidpointRounding.AwayFromZero)
    End Function

    ''' <summary>
    ''' Inserts one row into mat_promet. Both date arguments are sent with their time of day
    ''' (yyyy-MM-dd HH:mm:ss), unlike the other inserts here, which drop the time.
    ''' </summary>
    Friend Sub incizo_Promet_Out(ByVal MatProm_TipDok As String,
                       ByVal MatProm_ProdMesto As String,
                        ByVal MatProm_Klient As String,
                       ByVal MatProm_VidPlac As String,
                       ByVal MatProm_DataEvd As Date,
                       ByVal MatProm_IntBr As Integer,
                       ByVal MatProm_Opis As String,
                       ByVal MatProm_DP As String,
                       ByVal MatProm_Dolzi As Double,
                       ByVal MatProm_Pobaruva As Double,
                       ByVal MatProm_FID As String,
                       ByVal MatProm_User As Integer,
                        ByVal MatProm_DateTime As Date, ByVal Klient_ID As Integer)

        Dim con As MySqlConnection
        Dim cmd As MySqlCommand
        Dim strSql As String

        Try
            con = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand

            strSql = "INSERT INTO mat_promet (" &
               " MatProm_TipDok,MatProm_ProdMesto,MatProm_VidPlac,MatProm_DataEvd,MatProm_IntBr, " &
               " MatProm_Opis,MatProm_Dolzi,MatProm_Pobaruva,MatProm_FID, MatProm_User, MatProm_DateTime, MatProm_Klient, MatProm_DP, MatProm_Klient_ID " &
               " )  VALUES (  " &
               "@MatProm_TipDok,@MatProm_ProdMesto,@MatProm_VidPlac,@MatProm_DataEvd,@MatProm_IntBr, " &
               " @MatProm_Opis,@MatProm_Dolzi,@MatProm_Pobaruva,@MatProm_FID, @MatProm_User, @MatProm_DateTime, @MatProm_Klient, @MatProm_DP, @MatProm_Klient_ID  ) "

            con.Open()
            With cmd
                .CommandText = strSql
                .Connection = con
                .Parameters.AddWithValue("@MatProm_TipDok", MatProm_TipDok)
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_VidPlac", MatProm_VidPlac)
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
            con.Close()

        Catch ex As Exception
            ' Unlike every other database routine in this module, a failure here is shown to the
            ' user as the full exception text rather than hidden. It still does not stop the
            ' caller, which continues after the message box closes.
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Returns DefaultValue when Value is Nothing or DBNull, which suits data-row fields read as
    ''' Object. For an unconstrained value type T, Value Is Nothing is False, so only the DBNull
    ''' test can apply.
    ''' </summary>
    Public Function NotNull(Of T)(ByVal Value As T, _
        ByVal DefaultValue As T) As T
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Return DefaultValue
        Else
            Return Value
        End If
    End Function

    ''' <summary>
    ''' IsNumeric also accepts numeric strings, so "12" passes through unchanged as a string. Only
    ''' values that cannot be read as a number are replaced by DefaultValue.
    ''' </summary>
    Public Function NotNUmber(Of T)(ByVal Value As T, ByVal DefaultValue As T) As T
        If IsNumeric(Value) Then
            Return Value
        Else
            Return DefaultValue
        End If
    End Function

    ''' <summary>
    ''' Pads s with spaces to desiredLength so that it sits roughly centred. A string already at
    ''' least that long is returned whole, never trimmed.
    ''' </summary>
    Public Function TextCenter(s As String, desiredLength As Integer) As String
        If s.Length >= desiredLength Then
            Return s
        Else
            ' The total width after left-padding is half of (length + desired). CInt rounds halves
            ' to even, so "abc" with width 10 gives CInt(6.5) = 6, which means 3 spaces on the
            ' left and 4 on the right.
            Dim rgt = CInt((s.Length + desiredLength) / 2)
            Return s.PadLeft(rgt).PadRight(desiredLength)
        End If
    End Function

End Module
