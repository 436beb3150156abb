' Loads the stored item lines of an incoming material document (mat_stavki_in) into the grid DG
' for editing, and deletes the outgoing item lines (mat_stavki_out) of a document. Each of the two
' loaders clears DG, then runs one SELECT that adds article lookups and the stock held at the
' place typed in txt_PR1_konto. It fills a DataTable and copies its columns by position into fixed
' grid columns while a progress form is shown; the storno variant flips the sign of most amounts.
' Option Compare Text makes VB string comparisons here case-insensitive, so a Prg_llojProgrami
' value of "kon" also takes the KON branch. Errors end in a message box and are not rethrown, so
' callers get no sign of failure.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by both loaders to the FID of each row in turn. Because the query filters on that FID,
    ''' it ends equal to the loaded FID, and it is left unchanged when no rows come back.
    ''' </summary>
    Dim Stavki_FID As String

    ''' <summary>
    ''' Shows the lines of document tipdoki/brdoki with FID Oldfidja as stored. The grid is cleared
    ''' first, so an empty result leaves DG empty.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal tipdoki As String, ByVal brdoki As Integer, ByVal Oldfidja As String)
        DG.Rows.Clear()

        Dim Str As String
        ' The loop below reads result columns by index: 2 Rbr … 24 PDDVIznosIzlez, 25 Oprema, 26
        ' Usluga, 27 FID, 28 Art_ID, 29 package price with VAT, 30 Troshoci, 31 Merena_Kolicina,
        ' 32 Proc_Kalo, 33 stock. Adding or moving a column shifts every index after it. Article
        ' subqueries return NULL when no art row matches, and stock becomes 0 when art_zaliha has
        ' no row for the place. brdoki is an Integer and is concatenated into the SQL text, while
        ' the string inputs are bound as parameters.
        Str = " SELECT mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, ( SELECT CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra ),   mat_stavki_in.Mat_ST_IN_EdMera, " & _
              "mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV,  mat_stavki_in.Mat_ST_IN_KRabatPos, " & _
              "mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV,  mat_stavki_in.Mat_ST_IN_KIznosBezDDV, mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " & _
              "mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez,  mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
              "mat_stavki_in.Mat_ST_IN_PCenaBezDDV,  mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV,  mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " & _
              "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez,  mat_stavki_in.Mat_ST_IN_Oprema, mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, " & _
              "(Select art.Art_ID FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra), " & _
              "(Select art.Art_Cmimi_Pakic_DDV FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) , Mat_ST_IN_Troshoci, Mat_ST_IN_Merena_Kolicina, Mat_ST_IN_Proc_Kalo, " & _
              " IFNULL((SELECT Zaliha_Kol from art_zaliha Where mat_stavki_in.Mat_ST_IN_Sifra = art_zaliha.Zaliha_Sifra  AND Zaliha_PrMesto = @prmesto), 0) " & _
              " FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_TipDok = @tipdok AND mat_stavki_in.Mat_ST_IN_BrDok = " & brdoki & " AND mat_stavki_in.Mat_ST_IN_FID = @fid ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            Dim Dt As New DataTable

            conn.Open()
            Dt.Clear()
            Dim adapter As MySqlDataAdapter
            Dim cmd As New MySqlCommand

            adapter = New MySqlDataAdapter(Str, conn)
            ' Nothing is sent as an empty string, so a missing place, type or FID matches rows
            ' holding empty values instead of failing.
            adapter.SelectCommand.Parameters.AddWithValue("@prmesto", If(txt_PR1_konto.Text, ""))
            adapter.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdoki, ""))
            adapter.SelectCommand.Parameters.AddWithValue("@fid", If(Oldfidja, ""))
            Try
            ' The Finally closes the connection even when Fill throws; the exception then reaches
            ' the outer Catch.
            adapter.Fill(Dt)
            Finally
                conn.Close()
            End Try

            conn.Close()

            ' The progress form is only created when there is at least one row to copy.
            If Dt.Rows.Count > 0 Then
                Dim forma_lista_cmimeve As New frm_progress
                forma_lista_cmimeve.Show()
                forma_lista_cmimeve.progress(0, Dt.Rows.Count)
                Try
                For i = 0 To Dt.Rows.Count - 1
                    ' The grid was just cleared, so Insert(i) appends in query order and grid row
                    ' i always matches Dt row i. Grid columns 26, 28 and 29 are not set here.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = Dt.Rows(i).Item(2) 'Mat_ST_IN_Rbr 
                    DG.Item(1, i).Value = Dt.Rows(i).Item(3) 'Mat_ST_IN_Sifra
                    DG.Item(2, i).Value = Dt.Rows(i).Item(4) 'Art_Emri
                    DG.Item(3, i).Value = Dt.Rows(i).Item(5) 'Mat_ST_IN_EdMera
                    DG.Item(4, i).Value = Dt.Rows(i).Item(6) 'Mat_ST_IN_Kol
                    DG.Item(5, i).Value = Dt.Rows(i).Item(7) 'Mat_ST_IN_KCenaBezDDV
                    DG.Item(6, i).Value = Dt.Rows(i).Item(8) 'Mat_ST_IN_KCenaSoDDV
                    DG.Item(7, i).Value = Dt.Rows(i).Item(9) 'Mat_ST_IN_KRabatPos
                    DG.Item(8, i).Value = Dt.Rows(i).Item(10) 'Mat_ST_IN_KRabatDen
                    DG.Item(9, i).Value = Dt.Rows(i).Item(11) 'Mat_ST_IN_KEdinCenBezDDV
                    DG.Item(10, i).Value = Dt.Rows(i).Item(12) 'Mat_ST_IN_KEdinCenaSoDDV
                    DG.Item(11, i).Value = Dt.Rows(i).Item(13) 'Mat_ST_IN_KIznosBezDDV
                    DG.Item(12, i).Value = Dt.Rows(i).Item(14) 'Mat_ST_IN_KIznosSoDDV
                    DG.Item(13, i).Value = Dt.Rows(i).Item(15) 'Mat_ST_IN_KEdinDDVVlez
                    DG.Item(14, i).Value = Dt.Rows(i).Item(16) 'Mat_ST_IN_KIznosDDVVlez
                    DG.Item(15, i).Value = Dt.Rows(i).Item(17) 'Mat_ST_IN_DDVStapka
                    DG.Item(16, i).Value = Dt.Rows(i).Item(18) 'Mat_ST_IN_MarzaPer
                    DG.Item(17, i).Value = Dt.Rows(i).Item(19) 'Mat_ST_IN_MarzaDen
                    DG.Item(18, i).Value = Dt.Rows(i).Item(20) 'Mat_ST_IN_PCenaBezDDV
                    DG.Item(19, i).Value = Dt.Rows(i).Item(21) 'Mat_ST_IN_PCenaSoDDV
                    DG.Item(20, i).Value = Dt.Rows(i).Item(22) 'Mat_ST_IN_PIznosSoDDV
                    DG.Item(21, i).Value = Dt.Rows(i).Item(23) 'Mat_ST_IN_PDDVEdinIzlez
                    DG.Item(22, i).Value = Dt.Rows(i).Item(24) 'Mat_ST_IN_PDDVIznosIzlez
                    ' The stored flag becomes a checkbox value: 0 gives False and any other value
                    ' gives True. The same applies to Usluga below.
                    If Dt.Rows(i).Item(25) = 0 Then
                        DG.Item(23, i).Value = False  '"Mat_ST_IN_Oprema"
                    Else
                        DG.Item(23, i).Value = True   '"Mat_ST_IN_Oprema"
                    End If
                    If Dt.Rows(i).Item(26) = 0 Then
                        DG.Item(24, i).Value = False  '"Mat_St_In_Usluga"
                    Else
                        DG.Item(24, i).Value = True  '"Mat_St_In_Usluga"
                    End If
                    ' Column 38 keeps the raw Usluga value next to the Boolean in column 24.
                    DG.Item(38, i).Value = Dt.Rows(i).Item(26) 'Mat_St_In_Usluga Per Hidden
                    DG.Item(25, i).Value = Dt.Rows(i).Item(27) 'Mat_ST_IN_FID
                    Stavki_FID = Dt.Rows(i).Item(27)
                    ' Column 27 receives Art_ID, the text that the branches below cut into parts
                    ' by character position.
                    DG.Item(27, i).Value = Dt.Rows(i).Item(28)
                    DG.Item(31, i).Value = Dt.Rows(i).Item(29) 'CMIMI PAKIC ME TVSH
                    ' Removes VAT from the package price using the line's rate in column 17: price
                    ' / (rate/100 + 1). For example, 118 at rate 18 gives 118 / 1.18 = 100. A NULL
                    ' price stays DBNull.
                    DG.Item(30, i).Value = If(IsDBNull(Dt.Rows(i).Item(29)), DBNull.Value, Dt.Rows(i).Item(29) / ((Dt.Rows(i).Item(17) / 100) + 1)) 'CMIMI PAKIC PA TVSH

                    ' KON/KONX layout of Art_ID: characters 3–7 go to column 32, character 8 picks
                    ' the label for column 33, characters 9–10 are passed to Kthe_Kond_Ngjyren and
                    ' characters 11–12 go to column 35. Art_ID needs at least 13 characters. With
                    ' fewer, Substring throws, the outer Catch shows the error, and the rows
                    ' filled so far stay in the grid.
                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                        Dim charM As String
                        DG.Item(32, i).Value = NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(3, 5)
                        charM = NotNull(Dt.Rows(i).Item(28), 0).ToString.Substring(8, 1)
                        ' Only "1", "2" and "3" set column 33; any other character leaves it
                        ' empty.
                        If charM = "1" Then
                            DG.Item(33, i).Value = "Машки"
                        ElseIf charM = "2" Then
                            DG.Item(33, i).Value = "Женски"
                        ElseIf charM = "3" Then
                            DG.Item(33, i).Value = "Деца"
                        End If

                        DG.Item(34, i).Value = Kthe_Kond_Ngjyren(NotNull(Dt.Rows(i).Item(28), 0).ToString.Substring(9, 2))
                        DG.Item(35, i).Value = NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(11, 2)
                    ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                        DG.Item(32, i).Value = NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(0, 5)
                        DG.Item(34, i).Value = Kthe_Kond_Ngjyren(NotNull(Dt.Rows(i).Item(28), 0).ToString.Substring(6, 2))
                        DG.Item(35, i).Value = Butik_Kthe_Madhesin_Shkronja(NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(8, 3))
                        DG.Item(36, i).Value = Kthe_Kond_Grupen(NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(11, 2))
                    End If
                    DG.Item(37, i).Value = NotNull(Dt.Rows(i).Item(30), 0)
                    ' Stock at the place minus the line quantity shown in column 4. For example, a
                    ' stock of 50 and a quantity of 10 give 40.
                    DG.Item(39, i).Value = NotNull(Dt.Rows(i).Item(33), 0) - DG.Item(4, i).Value
                    DG.Item(40, i).Value = NotNull(Dt.Rows(i).Item(31), 0) 'Mat_ST_IN_Merena_Kolicina 
                    DG.Item(41, i).Value = NotNull(Dt.Rows(i).Item(32), 0) 'Mat_ST_IN_Proc_Kalo    

                    ' Reports i after row i is filled, so the last call passes Count − 1 rather
                    ' than Count.
                    forma_lista_cmimeve.progress(i, Dt.Rows.Count)
                Next
                Finally
                ' Closes the progress form even when a row throws, before the outer Catch shows
                ' the error.
                forma_lista_cmimeve.Close()
                End Try
            End If

        Catch myerror As Exception
            ' Shows the whole exception text and returns normally, leaving whatever rows were
            ' already inserted.
            MsgBox(myerror.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Loads the same lines as a reversal. Most amounts are multiplied by −1, and
    ''' txt_gjithsejt_harxhime is also set. The FROM lists art with the join condition in WHERE, so
    ''' lines whose Sifra has no art row are dropped, which Update_Mbushe_DG does not do.
    ''' </summary>
    Public Sub Update_Mbushe_Storno_DG(ByVal tipdoki As String, ByVal brdoki As Integer, ByVal Oldfidja As String)
        DG.Rows.Clear()

        Dim Str As String
        ' Same column order as the first query, plus index 34 Art_Cmim_Shites_Gar and index 35
        ' Mat_ST_IN_KVkupTrosak, taken from the joined art and item rows.
        Str = " SELECT mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, ( SELECT CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra ),   mat_stavki_in.Mat_ST_IN_EdMera, " & _
              "mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV,  mat_stavki_in.Mat_ST_IN_KRabatPos, " & _
              "mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV,  mat_stavki_in.Mat_ST_IN_KIznosBezDDV, mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " & _
              "mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez,  mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, " & _
              "mat_stavki_in.Mat_ST_IN_PCenaBezDDV,  mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV,  mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " & _
              "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez,  mat_stavki_in.Mat_ST_IN_Oprema, mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID, " & _
              "(Select art.Art_ID FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra), " & _
              "(Select art.Art_Cmimi_Pakic_DDV FROM art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra) , Mat_ST_IN_Troshoci, Mat_ST_IN_Merena_Kolicina, Mat_ST_IN_Proc_Kalo, " & _
              " IFNULL((SELECT Zaliha_Kol from art_zaliha Where mat_stavki_in.Mat_ST_IN_Sifra = art_zaliha.Zaliha_Sifra  AND Zaliha_PrMesto = @prmesto), 0), " & _
              "Art_Cmim_Shites_Gar, Mat_ST_IN_KVkupTrosak  " & _
               " FROM mat_stavki_in, art WHERE Mat_ST_IN_Sifra = art.Art_NrIntern AND mat_stavki_in.Mat_ST_IN_TipDok = @tipdok AND mat_stavki_in.Mat_ST_IN_BrDok = " & brdoki & " AND mat_stavki_in.Mat_ST_IN_FID = @fid ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)

            Dim Dt As New DataTable

            conn.Open()
            Dt.Clear()
            Dim adapter As MySqlDataAdapter
            Dim cmd As New MySqlCommand

            adapter = New MySqlDataAdapter(Str, conn)
            adapter.SelectCommand.Parameters.AddWithValue("@prmesto", If(txt_PR1_konto.Text, ""))
            adapter.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdoki, ""))
            adapter.SelectCommand.Parameters.AddWithValue("@fid", If(Oldfidja, ""))
            Try
            adapter.Fill(Dt)
            Finally
                conn.Close()
            End Try

            conn.Close()

            If Dt.Rows.Count > 0 Then
                Dim forma_lista_cmimeve As New frm_progress
                forma_lista_cmimeve.Show()
                forma_lista_cmimeve.progress(0, Dt.Rows.Count)
                Try
                For i = 0 To Dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = Dt.Rows(i).Item(2) 'Mat_ST_IN_Rbr 
                    DG.Item(1, i).Value = Dt.Rows(i).Item(3) 'Mat_ST_IN_Sifra
                    DG.Item(2, i).Value = Dt.Rows(i).Item(4) 'Art_Emri
                    DG.Item(3, i).Value = Dt.Rows(i).Item(5) 'Mat_ST_IN_EdMera
                    ' Negation example: a stored quantity of 5 shows as −5. The discount percent
                    ' (column 7) and the VAT rate (column 15) keep their sign, while the margin
                    ' percent is negated.
                    DG.Item(4, i).Value = Dt.Rows(i).Item(6) * (-1) 'Mat_ST_IN_Kol
                    DG.Item(5, i).Value = Dt.Rows(i).Item(7) * (-1) 'Mat_ST_IN_KCenaBezDDV
                    DG.Item(6, i).Value = Dt.Rows(i).Item(8) * (-1) 'Mat_ST_IN_KCenaSoDDV
                    DG.Item(7, i).Value = Dt.Rows(i).Item(9) 'Mat_ST_IN_KRabatPos
                    DG.Item(8, i).Value = Dt.Rows(i).Item(10) * (-1) 'Mat_ST_IN_KRabatDen
                    DG.Item(9, i).Value = Dt.Rows(i).Item(11) * (-1) 'Mat_ST_IN_KEdinCenBezDDV
                    DG.Item(10, i).Value = Dt.Rows(i).Item(12) * (-1) 'Mat_ST_IN_KEdinCenaSoDDV
                    DG.Item(11, i).Value = Dt.Rows(i).Item(13) * (-1) 'Mat_ST_IN_KIznosBezDDV
                    DG.Item(12, i).Value = Dt.Rows(i).Item(14) * (-1) 'Mat_ST_IN_KIznosSoDDV
                    DG.Item(13, i).Value = Dt.Rows(i).Item(15) * (-1) 'Mat_ST_IN_KEdinDDVVlez
                    DG.Item(14, i).Value = Dt.Rows(i).Item(16) * (-1) 'Mat_ST_IN_KIznosDDVVlez
                    DG.Item(15, i).Value = Dt.Rows(i).Item(17) 'Mat_ST_IN_DDVStapka
                    DG.Item(16, i).Value = Dt.Rows(i).Item(18) * (-1) 'Mat_ST_IN_MarzaPer
                    DG.Item(17, i).Value = Dt.Rows(i).Item(19) * (-1) 'Mat_ST_IN_MarzaDen
                    DG.Item(18, i).Value = Dt.Rows(i).Item(20) * (-1) 'Mat_ST_IN_PCenaBezDDV
                    DG.Item(19, i).Value = Dt.Rows(i).Item(21) * (-1) 'Mat_ST_IN_PCenaSoDDV
                    DG.Item(20, i).Value = Dt.Rows(i).Item(22) * (-1) 'Mat_ST_IN_PIznosSoDDV
                    DG.Item(21, i).Value = Dt.Rows(i).Item(23) * (-1) 'Mat_ST_IN_PDDVEdinIzlez
                    DG.Item(22, i).Value = Dt.Rows(i).Item(24) * (-1) 'Mat_ST_IN_PDDVIznosIzlez
                    If Dt.Rows(i).Item(25) = 0 Then
                        DG.Item(23, i).Value = False  '"Mat_ST_IN_Oprema"
                    Else
                        DG.Item(23, i).Value = True   '"Mat_ST_IN_Oprema"
                    End If
                    ' Unlike the first loader, the raw Usluga value is not copied into column 38
                    ' here.
                    If Dt.Rows(i).Item(26) = 0 Then
                        DG.Item(24, i).Value = False  '"Mat_St_In_Usluga"
                    Else
                        DG.Item(24, i).Value = True  '"Mat_St_In_Usluga"
                    End If

                    DG.Item(25, i).Value = Dt.Rows(i).Item(27) 'Mat_ST_IN_FID
                    Stavki_FID = Dt.Rows(i).Item(27)
                    DG.Item(27, i).Value = Dt.Rows(i).Item(28)
                    DG.Item(31, i).Value = Dt.Rows(i).Item(29) 'CMIMI PAKIC ME TVSH
                    ' The rate in index 17 is read unnegated, so the VAT-free package price keeps
                    ' the sign of the stored price.
                    DG.Item(30, i).Value = If(IsDBNull(Dt.Rows(i).Item(29)), DBNull.Value, Dt.Rows(i).Item(29) / ((Dt.Rows(i).Item(17) / 100) + 1)) 'CMIMI PAKIC PA TVSH

                    If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                        Dim charM As String
                        DG.Item(32, i).Value = NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(3, 5)
                        charM = NotNull(Dt.Rows(i).Item(28), 0).ToString.Substring(8, 1)
                        If charM = "1" Then
                            DG.Item(33, i).Value = "Машки"
                        ElseIf charM = "2" Then
                            DG.Item(33, i).Value = "Женски"
                        ElseIf charM = "3" Then
                            DG.Item(33, i).Value = "Деца"
                        End If

                        DG.Item(34, i).Value = Kthe_Kond_Ngjyren(NotNull(Dt.Rows(i).Item(28), 0).ToString.Substring(9, 2))
                        DG.Item(35, i).Value = NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(11, 2)
                    ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
                        DG.Item(32, i).Value = NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(0, 5)
                        DG.Item(34, i).Value = Kthe_Kond_Ngjyren(NotNull(Dt.Rows(i).Item(28), 0).ToString.Substring(6, 2))
                        DG.Item(35, i).Value = Butik_Kthe_Madhesin_Shkronja(NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(8, 3))
                        DG.Item(36, i).Value = Kthe_Kond_Grupen(NotNull(Dt.Rows(i).Item(28), "").ToString.Substring(11, 2))
                    End If
                    DG.Item(37, i).Value = NotNull(Dt.Rows(i).Item(30), 0)
                    ' Uses the already negated quantity, so the stock rises: a stock of 50 and a
                    ' stored quantity of 10 give 50 − (−10) = 60.
                    DG.Item(39, i).Value = NotNull(Dt.Rows(i).Item(33), 0) - DG.Item(4, i).Value
                    DG.Item(40, i).Value = NotNull(Dt.Rows(i).Item(31), 0) 'Mat_ST_IN_Merena_Kolicina 
                    DG.Item(41, i).Value = NotNull(Dt.Rows(i).Item(32), 0) 'Mat_ST_IN_Proc_Kalo  
                    ' Columns 42 and 43 both get Art_Cmim_Shites_Gar, with 0 when it is NULL.
                    DG.Item(42, i).Value = NotNull(Dt.Rows(i).Item(34), 0)

                    DG.Item(43, i).Value = NotNull(Dt.Rows(i).Item(34), 0)

                    ' Overwritten on every row, so the box ends with the last row's KVkupTrosak,
                    ' or 0 when that is NULL. With no rows it keeps its previous value.
                    txt_gjithsejt_harxhime.Value = NotNull(Dt.Rows(i).Item(35), 0) 'Vlera Gjithsej e Mat_Fin_Dok se Re
                    forma_lista_cmimeve.progress(i, Dt.Rows.Count)
                Next
                Finally
                forma_lista_cmimeve.Close()
                End Try
            End If

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Deletes the outgoing lines of FID MatFinDok_ID. The document number is not an argument: it
    ''' comes from the form's Par_BrDok, concatenated into the SQL, so Par_BrDok must hold the right
    ''' number before the call.
    ''' </summary>
    Public Sub Delete_MatStavki_Old_Out(ByVal MatFinDok_ID As String)
        Dim StrSQL As String
        StrSQL = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@fid AND Mat_Stavki_Out_BrDok= " & Par_BrDok & " ;"

        Dim cmd As New MySqlCommand

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            With cmd
                .CommandText = StrSQL
                .Connection = conn
                ' A Nothing FID is bound as an empty string, so it deletes only lines stored with
                ' an empty FID. Matching no rows is not an error.
                .Parameters.AddWithValue("@fid", If(MatFinDok_ID, ""))

                Try
                ' The Finally closes the connection even when the delete fails; the outer Catch
                ' then shows the message and the method returns normally.
                .ExecuteNonQuery()
                Finally
                    conn.Close()
                End Try

            End With
            conn.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

End Class
