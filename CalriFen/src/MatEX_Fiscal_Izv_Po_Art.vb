' Loads per-article sales totals from mat_stavki_out_kasa into the grid DG and shows the sum of
' grid column 6 in t_Vkupno. Load picks one of two queries: one for the configured sales point and
' register, or one for a single user at the configured sales point. The print and continue buttons
' drop and rebuild mat_prom_art, copy every grid row into it in grid order, and then close the
' form. Incizo_BTN_F9_Prenos_Online reads the same grid columns to write output rows, stock-in
' rows and one bookkeeping entry, all under one document number and the newFID value. Option
' Compare Text makes the string comparisons in this file, including the Par_User check at load,
' case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Public Class MatEX_Fiscal_Izv_Po_Art
    ''' <summary>
    ''' Decides which query fills the grid at load: empty or Nothing shows every user, and any other
    ''' value must be a whole number, because Load passes it to an Integer parameter.
    ''' </summary>
    Public Property Par_User As String
    ''' <summary>
    ''' Set once at the start of each Incizo_BTN_F9_Prenos_Online run and passed to every output
    ''' row, stock-in row and bookkeeping entry of that run, so they share one FID.
    ''' </summary>
    Private newFID As String

    ''' <summary>
    ''' Fills the grid with one row per group of article code, computed unit price, Save flag and
    ''' article description. The grid columns are: 0 sales point, 1 user full name, 2 code, 3 name,
    ''' 4 summed quantity, 5 price, 6 total, 7 Save, 8 VAT rate, 9 unit, 10 Usluga, 11 description.
    ''' </summary>
    Public Sub mbush_DG_Filter()
        ' The grid is cleared first so that a refill replaces the old rows, and so that grid row i
        ' lines up with table row i in the loop below.
        DG.Rows.Clear()
        Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
        ' ProdCena is worked out per sale as the gross amount divided by the quantity, and the
        ' grouping uses that alias. The same article sold at two unit prices therefore gives two
        ' rows: for example, 2 units at 50 and 1 at 60 give one row with quantity 2 and price 50
        ' and another with quantity 1 and price 60.
        Dim s As String = "SELECT mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto, concat(prg_user.User_Emri, ' '  , prg_user.User_Mbiemri), mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Sifra, mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Naziv, Sum(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Kolicina) AS Kolicina, ((mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_IznosSoDDV ) / mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Kolicina) as ProdCena, mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save, Mat_Stavki_Out_Kasa_DDVStapka, Mat_Stavki_Out_Kasa_EdMera, Mat_Stavki_Out_Kasa_Usluga, Mat_Stavki_Out_Kasa_Art_Opis FROM mat_stavki_out_kasa , prg_user  WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User = prg_user.User_ID  AND Mat_Stavki_Out_Kasa_ProdMesto = @ProdMesto  AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrKasa = @BrKasa GROUP BY mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Sifra, prodcena, mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save, Mat_Stavki_Out_Kasa_Art_Opis "

        Try
            Dim myTable As New DataTable
            Dim SQD As MySqlDataAdapter
            myConnection.Open()
            myTable.Clear()

            Dim myCommand As New MySqlCommand
            SQD = New MySqlDataAdapter(s, myConnection)
            ' Both parameters come from the settings, so only sales of this sales point and this
            ' register are listed.
            SQD.SelectCommand.Parameters.AddWithValue("@ProdMesto", My.Settings.Firma_NjesiPune)
            SQD.SelectCommand.Parameters.AddWithValue("@BrKasa", My.Settings.Firma_Arka)
            SQD.Fill(myTable)
            myConnection.Close()
            If myTable.Rows.Count > 0 Then
                For i As Integer = 0 To myTable.Rows.Count - 1
                    ' Column 4 is the summed quantity, so a negative value means returns
                    ' outweighed sales for that group.
                    If myTable.Rows(i).Item(4) < 0 Then
                        DG.Rows.Insert(i)
                        DG.Item(0, i).Value = myTable.Rows.Item(i).Item(0)
                        DG.Item(1, i).Value = myTable.Rows.Item(i).Item(1)
                        DG.Item(2, i).Value = myTable.Rows.Item(i).Item(2)
                        DG.Item(3, i).Value = myTable.Rows.Item(i).Item(3)
                        DG.Item(4, i).Value = myTable.Rows.Item(i).Item(4)
                        ' Only the shown price is negated. With quantity -2 and query price 50,
                        ' column 5 shows -50.
                        DG.Item(5, i).Value = myTable.Rows.Item(i).Item(5) * (-1)    ' prodcena
                        ' The two negations cancel, so the total is quantity times the query
                        ' price: -2 × 50 gives -100, the same as the other branch would give.
                        DG.Item(6, i).Value = (myTable.Rows.Item(i).Item(4) * (-1) * myTable.Rows.Item(i).Item(5)) * (-1)     ' vkupno
                        DG.Item(7, i).Value = myTable.Rows.Item(i).Item(6)
                        DG.Item(8, i).Value = myTable.Rows.Item(i).Item(7)
                        DG.Item(9, i).Value = myTable.Rows.Item(i).Item(8)
                        DG.Item(10, i).Value = myTable.Rows.Item(i).Item(9)
                        DG.Item(11, i).Value = myTable.Rows.Item(i).Item(10)

                    Else

                        DG.Rows.Insert(i)
                        DG.Item(0, i).Value = myTable.Rows.Item(i).Item(0)
                        DG.Item(1, i).Value = myTable.Rows.Item(i).Item(1)
                        DG.Item(2, i).Value = myTable.Rows.Item(i).Item(2)
                        DG.Item(3, i).Value = myTable.Rows.Item(i).Item(3)
                        DG.Item(4, i).Value = myTable.Rows.Item(i).Item(4)
                        DG.Item(5, i).Value = myTable.Rows.Item(i).Item(5)
                        ' For positive or zero quantity, the total is quantity times price: 3 ×
                        ' 118 gives 354.
                        DG.Item(6, i).Value = myTable.Rows.Item(i).Item(4) * myTable.Rows.Item(i).Item(5)
                        DG.Item(7, i).Value = myTable.Rows.Item(i).Item(6)
                        DG.Item(8, i).Value = myTable.Rows.Item(i).Item(7)
                        DG.Item(9, i).Value = myTable.Rows.Item(i).Item(8)
                        DG.Item(10, i).Value = myTable.Rows.Item(i).Item(9)
                        DG.Item(11, i).Value = myTable.Rows.Item(i).Item(10)
                    End If


                Next
            End If
            DG.Focus()
            ' The total box is filled from the grid after all rows are in, because mbushgjithsejt
            ' reads column 6 of the grid and not the query result.
            t_Vkupno.Value = mbushgjithsejt()
        Catch myerror As Exception
            ' The full exception text is shown. Rows already inserted before the failure stay in
            ' the grid, and the total is not updated.
            MsgBox(myerror.ToString)
        Finally
            ' Runs on both paths, so the connection is closed even when Fill throws before the
            ' earlier Close.
            myConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Lists one user's sales at the configured sales point across all registers, since there is no
    ''' register filter. The article name is built from the art table, and the price is the stored
    ''' ProCenaSoDDV instead of one computed from the amount. Grid columns 8, 9 and 10 (VAT rate,
    ''' unit, Usluga) are not set here.
    ''' </summary>
    Public Sub mbush_DG_Filter_User(useri As Integer)
        DG.Rows.Clear()
        Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
        ' useri is joined into the SQL text. Because the parameter is an Integer, only a number
        ' can appear there. IFNULL keeps a missing Art_Model from turning the whole CONCAT result
        ' into NULL, so such an article shows its name followed by a space. The query's own
        ' product column (index 6) is not copied; grid column 6 is recomputed below.
        Dim s As String = "SELECT Mat_Stavki_Out_Kasa_ProdMesto, CONCAT(User_Emri, ' ' , User_Mbiemri), Mat_Stavki_Out_Kasa_Sifra, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), Sum(Mat_Stavki_Out_Kasa_Kolicina), Mat_Stavki_Out_Kasa_ProCenaSoDDV,  Sum(Mat_Stavki_Out_Kasa_Kolicina) * Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_Save, Mat_Stavki_Out_Kasa_Art_Opis FROM mat_stavki_out_kasa , prg_user, art WHERE  Mat_Stavki_Out_Kasa_User = prg_user.User_ID and Mat_Stavki_Out_Kasa_Sifra = Art_NrIntern AND  Mat_Stavki_Out_Kasa_User = " & useri & " AND Mat_Stavki_Out_Kasa_ProdMesto = @ProdMesto GROUP BY Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_Naziv, Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_Save, Mat_Stavki_Out_Kasa_Art_Opis"

        Try
            Dim myTable As New DataTable
            Dim SQD As MySqlDataAdapter
            myConnection.Open()
            myTable.Clear()

            Dim myCommand As New MySqlCommand
            SQD = New MySqlDataAdapter(s, myConnection)
            ' Only the sales point is a parameter here. The user filter is already in the text.
            SQD.SelectCommand.Parameters.AddWithValue("@ProdMesto", My.Settings.Firma_NjesiPune)
            SQD.Fill(myTable)
            myConnection.Close()
            If myTable.Rows.Count > 0 Then
                For i As Integer = 0 To myTable.Rows.Count - 1
                    ' Unlike mbush_DG_Filter, a negative quantity here gives a positive total and
                    ' an unchanged price: quantity -2 at price 50 shows 50 and a total of 100.
                    If myTable.Rows(i).Item(4) < 0 Then
                        DG.Rows.Insert(i)
                        DG.Item(0, i).Value = myTable.Rows.Item(i).Item(0)  'ProdMesto
                        DG.Item(1, i).Value = myTable.Rows.Item(i).Item(1)  'user
                        DG.Item(2, i).Value = myTable.Rows.Item(i).Item(2)  'sifra
                        DG.Item(3, i).Value = myTable.Rows.Item(i).Item(3)  'artemri
                        DG.Item(4, i).Value = myTable.Rows.Item(i).Item(4)  'kolicina
                        DG.Item(5, i).Value = myTable.Rows.Item(i).Item(5)  'prodcena
                        DG.Item(6, i).Value = (myTable.Rows.Item(i).Item(4) * myTable.Rows.Item(i).Item(5)) * (-1) ' vkupno
                        ' Query index 7 is the Save flag. Index 6 is skipped because the total was
                        ' recomputed above.
                        DG.Item(7, i).Value = myTable.Rows.Item(i).Item(7)  'vid
                        DG.Item(11, i).Value = myTable.Rows.Item(i).Item(8) 'opis
                    Else
                        ' Positive or zero quantity: the total is quantity times price with no
                        ' sign change.
                        DG.Rows.Insert(i)
                        DG.Item(0, i).Value = myTable.Rows.Item(i).Item(0)
                        DG.Item(1, i).Value = myTable.Rows.Item(i).Item(1)
                        DG.Item(2, i).Value = myTable.Rows.Item(i).Item(2)
                        DG.Item(3, i).Value = myTable.Rows.Item(i).Item(3)
                        DG.Item(4, i).Value = myTable.Rows.Item(i).Item(4)
                        DG.Item(5, i).Value = myTable.Rows.Item(i).Item(5)
                        DG.Item(6, i).Value = myTable.Rows.Item(i).Item(4) * myTable.Rows.Item(i).Item(5) ' vkupno
                        DG.Item(7, i).Value = myTable.Rows.Item(i).Item(7)
                        DG.Item(11, i).Value = myTable.Rows.Item(i).Item(8)  'opis
                    End If

                Next
            End If
            DG.Focus()
            ' Same total as in mbush_DG_Filter: the sum of grid column 6 after filling.
            t_Vkupno.Value = mbushgjithsejt()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            myConnection.Close()
        End Try
    End Sub

    Private Sub MatEX_Fiscal_Izv_Po_Art_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' For a String, Nothing and "" compare equal in VB, so either check alone already covers
        ' both cases.
        If Par_User = "" Or Par_User = Nothing Then
            mbush_DG_Filter()

        Else
            ' Par_User is converted to Integer here. A value that is not a whole number raises a
            ' conversion error during load.
            mbush_DG_Filter_User(Par_User)
        End If

    End Sub

    ''' <summary>
    ''' Adds grid column 6 over every grid row and returns 0 when the grid has no rows. It depends
    ''' on the grid already being filled by one of the two fill methods.
    ''' </summary>
    Public Function mbushgjithsejt() As Double
        mbushgjithsejt = 0
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1
                mbushgjithsejt += DG.Item(6, i).Value
            Next
        End If
    End Function


    Private Sub b_Prodolzi_Click(sender As Object, e As EventArgs) Handles b_Prodolzi.Click
        ' Writes the grid into mat_prom_art before closing, so whatever reads that table
        ' afterwards sees this grid's rows.
        Print__()
        Me.Close()
    End Sub

    Public Sub _Krijo_Prenos()

    End Sub

    ''' <summary>
    ''' Drops and recreates mat_prom_art on every call, so the table only ever holds the rows of the
    ''' latest print. FOREIGN_KEY_CHECKS=0 is a session setting that allows the drop, and all the
    ''' statements go in one command text. Prom_Data has no matching parameter in incizoStavki, so
    ''' it keeps its NULL default.
    ''' </summary>
    Public Sub krijo_DB_PrometPoArt()
        Try
            Dim sSql As String
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim myCommand As New MySqlCommand

            sSql = "SET FOREIGN_KEY_CHECKS=0;DROP TABLE IF EXISTS `mat_prom_art`; " &
            "CREATE TABLE `mat_prom_art` " &
            "(  " &
            " `Prom_Art_ID` int(11) NOT NULL AUTO_INCREMENT, " &
            "`Prom_Art_OE` varchar(6) DEFAULT '', " &
            "`Prom_Art_User` varchar(150) DEFAULT '', " &
            "`Prom_Art_Sifra` varchar(6) DEFAULT '', " &
            "`Prom_Art_ArtEmri` varchar(150) DEFAULT '', " &
            "`Prom_Art_Kol` double DEFAULT '0', " &
            "`Prom_Art_Cena` double DEFAULT '0', " &
            "`Prom_art_Iznos` double DEFAULT '0', " &
            "`Prom_Data` date DEFAULT NULL, " &
            "`Prom_Vid` varchar(10) DEFAULT ''," &
            "`Prom_Art_Opis` varchar(200) DEFAULT '', " &
            "PRIMARY KEY (`Prom_Art_ID`) " &
            ") ENGINE=InnoDB DEFAULT CHARSET=utf8;"
            ' If the connection or the script fails, the message is shown and nothing is rethrown.
            ' Print__ then still goes on to the row inserts.
            myConnection.Open()
            With myCommand
                .CommandText = sSql
                .Connection = myConnection
                .ExecuteNonQuery()
            End With
            myConnection.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when the grid is empty, so mat_prom_art is then neither recreated nor changed.
    ''' Otherwise it recreates the table and inserts one row per grid row, in grid order. The row
    ''' values are grid columns 0 to 7 and 11; columns 8 to 10 are not written.
    ''' </summary>
    Public Sub Print__()
        '-- krijoje tabela per insert
        '-- krijoj stavki i shume
        If DG.Rows.Count > 0 Then
            krijo_DB_PrometPoArt()
            For i As Integer = 0 To DG.Rows.Count - 1
                ' Column 11 is passed through NotNull with "" because the description cell may be
                ' empty. Columns 4 to 6 go into Double parameters.
                incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, NotNull(DG.Item(11, i).Value, ""))
            Next
        End If


    End Sub

    Private Sub b_Print_Click(sender As Object, e As EventArgs) Handles b_Print.Click
        ' Same path as b_Prodolzi_Click: the table is rebuilt and filled, then the form closes.
        Print__()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Inserts one mat_prom_art row on its own connection. Prom_Art_ID comes from AUTO_INCREMENT.
    ''' An error is shown and not rethrown, so Print__ carries on with the next grid row.
    ''' </summary>
    Public Sub incizoStavki(ProdMesto As String, Useri As String, Art_Sifra As String, Art_Emri As String, Kol As Double, cena As Double, iznos As Double, Vid As String, Art_Opis As String)
        Dim s As String
        Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim myCommand As New MySqlCommand

            s = "INSERT INTO mat_prom_art ( Prom_Art_OE, Prom_Art_User, Prom_Art_Sifra, Prom_Art_ArtEmri, Prom_Art_Kol, Prom_Art_Cena, Prom_art_Iznos, Prom_Vid, Prom_Art_Opis  " &
                  " )  VALUES (  " &
             " @Prom_Art_OE, @Prom_Art_User, @Prom_Art_Sifra, @Prom_Art_ArtEmri, @Prom_Art_Kol, @Prom_Art_Cena, @Prom_art_Iznos, @Prom_Vid, @Prom_Art_Opis  " &
                  " ) "

            myConnection.Open()
            With myCommand
                .CommandText = s
                .Connection = myConnection
                .Parameters.AddWithValue("@Prom_Art_OE", ProdMesto)
                .Parameters.AddWithValue("@Prom_Art_User", Useri)
                .Parameters.AddWithValue("@Prom_Art_Sifra", Art_Sifra)
                .Parameters.AddWithValue("@Prom_Art_ArtEmri", Art_Emri)
                .Parameters.AddWithValue("@Prom_Art_Kol", Kol)
                .Parameters.AddWithValue("@Prom_Art_Cena", cena)
                .Parameters.AddWithValue("@Prom_art_Iznos", iznos)
                .Parameters.AddWithValue("@Prom_Vid", Vid)
                .Parameters.AddWithValue("@Prom_Art_Opis", Art_Opis)
                .ExecuteNonQuery()
            End With
            myConnection.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            myConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes each eligible grid row as an output row and a stock-in row under one document number,
    ''' then one bookkeeping entry for their gross sum. Nothing is written when the grid is empty.
    ''' The writes are not in a transaction: a row that fails ends the run after its message, so
    ''' neither its stock-in row, the rows after it nor the bookkeeping entry are written, while the
    ''' rows written before it stay.
    ''' </summary>
    Public Sub Incizo_BTN_F9_Prenos_Online()
        ' de se zacuvaat stavkite
        newFID = Krijo_FID()
        ' CasVnesen is the time-of-day text passed as dataora to both insert methods, where it
        ' becomes part of the date format pattern.
        Dim CasVnesen = Format(Now, "HH:mm:ss")
        ' One timestamp taken once, so every row and the bookkeeping entry of this run carry the
        ' same date.
        Dim now2 = Date.Now
        ' newid is used as the integer document number. newid & " - PR" is the invoice text on the
        ' rows, while the bookkeeping entry gets newid & "-PR" without spaces: for newid 12 that
        ' is "12 - PR" on the rows and "12-PR" on the entry.
        Dim newid = Krijo_BrojDok_IN("663444", My.Settings.Firma_NjesiPune, now2)

        ' newFID and newid are already taken before this check, even when the grid turns out to be
        ' empty.
        If DG.Rows.Count > 0 Then

            For i As Integer = 0 To DG.Rows.Count - 1

                ' A row is written only when column 0 is numeric, column 1 is not empty, column 10
                ' is not 1, and the quantity in column 4 is above zero. Rows that fail any of
                ' these checks are skipped without a message.
                If IsNumeric(DG.Item(0, i).Value) Then
                    If DG.Item(1, i).Value = Nothing Then
                    Else
                        Try

                            ' Column 10 is the Usluga value that only mbush_DG_Filter fills. A
                            ' grid from the user query leaves it empty, which is not equal to 1,
                            ' so the row goes on.
                            If DG.Item(10, i).Value = 1 Then
                            Else
                                ' Zero and negative quantities, such as rows where returns
                                ' outweigh sales, are not written.
                                If DG.Item(4, i).Value <= 0 Then
                                Else
                                    ' Net unit price is the gross price divided by (rate/100 + 1),
                                    ' passed through NUmDec2 with 4. For a price of 118 at rate 18
                                    ' that gives 100; with quantity 3 the gross total 354 becomes
                                    ' 300 net, and the 54 difference goes into PresDDV. The same
                                    ' net and VAT values also feed the stock row. Rbr is the grid
                                    ' position i + 1, so skipped rows leave gaps in the numbering.
                                    ' Each insert opens its own connection and passes its errors
                                    ' on to the Catch below, which shows them and ends the run.
                                    Insert_Incizo_Stavki_OUT(_OD_Org_Edinica_660, DG.Item(0, i).Value, "663444", now2, 0, now2, newid, newid & " - PR", 0, i + 1,
                                    DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(9, i).Value, DG.Item(4, i).Value, NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), DG.Item(5, i).Value, 0, 0, NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), DG.Item(5, i).Value, NUmDec2(DG.Item(6, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), DG.Item(6, i).Value, NUmDec2(DG.Item(6, i).Value - NUmDec2(DG.Item(6, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), 4), 0, DG.Item(8, i).Value, newFID, My.Settings.App_user_id, Date.Now, CasVnesen, "", "")   ' DDV stapka
                                    '  Incizo Stavki MAT 
                                    Insert_Incizo_Stavki(My.Settings.Firma_NjesiPune, "", "", newid, "663444", _OD_Org_Edinica_660, newid & " - PR", 0, 0, 0,
                                now2, i + 1, DG.Item(2, i).Value, DG.Item(9, i).Value, DG.Item(4, i).Value, NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), DG.Item(5, i).Value, 0, 0, NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), DG.Item(5, i).Value, NUmDec2(DG.Item(6, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), DG.Item(6, i).Value, NUmDec2(DG.Item(5, i).Value - NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), 4), DG.Item(4, i).Value * NUmDec2(DG.Item(5, i).Value - NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), 4),
                                 DG.Item(8, i).Value, 0, 0,
                                 NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4),
                                DG.Item(5, i).Value, DG.Item(6, i).Value, NUmDec2(DG.Item(5, i).Value - NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), 4), DG.Item(4, i).Value * NUmDec2(DG.Item(5, i).Value - NUmDec2(DG.Item(5, i).Value / ((DG.Item(8, i).Value / 100) + 1), 4), 4),
                                newFID, "V"c, My.Settings.App_user_id, now2, 0, 0, 0, CasVnesen, 0, 0, NotNull(DG.Item(3, i).Value, ""), 0)

                                End If

                            End If
                        Catch myerror As Exception
                            MsgBox(myerror.ToString)
                            Exit Sub
                        End Try
                    End If
                End If
            Next
            ''incizo Knigovodstvo '
            Dim Vkupno As Double = 0
            ' The second pass repeats the checks on columns 0, 10 and 4 but not the user-name
            ' check on column 1. The sum is the gross total in column 6: for totals of 354 and 120
            ' and a skipped return row of -100, Vkupno is 474.
            For j As Integer = 0 To DG.Rows.Count - 1
                If IsNumeric(DG.Item(0, j).Value) Then
                    If DG.Item(10, j).Value = 1 Then
                    Else
                        If DG.Item(4, j).Value <= 0 Then
                        Else
                            Vkupno += DG.Item(6, j).Value
                        End If
                    End If
                End If
            Next
            ' One bookkeeping entry for the whole run. rumb(Vkupno) is passed for both amount
            ' arguments, and now2 for both dates, with the same newFID as the rows.
            PRG_Incizo_Mat_Knig_ETU(My.Settings.Firma_NjesiPune, now2, "663444", newid, newid & "-PR", now2, rumb(Vkupno), rumb(Vkupno), 0, "", 0, 0, 0, newFID, 0)

        End If
    End Sub

    ''' <summary>
    ''' Builds a 14-character FID from the current time by formatting it as year, month, day, hour,
    ''' minute and second, then removing the separators. The time 14:05:09 becomes "140509" at the
    ''' end. Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Krijo_FID = Now.ToString("yyyy-MM-dd HH:mm:ss")
        Krijo_FID = Krijo_FID.Replace("-", "")
        Krijo_FID = Krijo_FID.Replace(" ", "")
        Krijo_FID = Krijo_FID.Replace(":", "")
    End Function


    ''' <summary>
    ''' Inserts one mat_stavki_Out row on its own connection. Errors are passed on to the caller.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki_OUT(Out_ProdMesto As String, Out_Kupuvac As String, Out_TipDok As String, Out_Datum As DateTime, Out_Rok As Integer, Out_DatumDO As DateTime, Out_BrDok As Integer, Out_BrFakt As String, Out_Clen32 As Integer, Out_Rbr As Integer, Out_Sifra As String, Out_Naziv As String, Out_EdMera As String, Out_Kolicina As Double, Out_CenaBezDDV As Double, Out_CenaSoDDV As Double, Out_RabatPos As Double, Out_RabatDen As Double, Out_ProCenaBezDDV As Double, Out_ProCenaSoDDV As Double, Out_IznosBezDDV As Double, Out_IznosSoDDV As Double, Out_PresDDV As Double, Out_Usluga As Double, Out_DDVStapka As Double, Out_FID As String, Out_User As Integer, Out_DateTimeRec As Date, dataora As String, Opisi As String, ArtOpis As String)
        Dim s As String
        Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)

        Try
            Dim myCommand As New MySqlCommand
            s = "INSERT INTO mat_stavki_Out ( " &
                "Mat_Stavki_Out_ProdMesto, " &
                "Mat_Stavki_Out_Kupuvac, " &
                "Mat_Stavki_Out_TipDok, " &
                "Mat_Stavki_Out_Datum, " &
                "Mat_Stavki_Out_Rok, " &
                "Mat_Stavki_Out_DatumDO,  " &
                "Mat_Stavki_Out_BrDok, " &
                "Mat_Stavki_Out_BrFakt, " &
                "Mat_Stavki_Out_Clen32, " &
                "Mat_Stavki_Out_Rbr, " &
                "Mat_Stavki_Out_Sifra, " &
                "Mat_Stavki_Out_Naziv,  " &
                "Mat_Stavki_Out_EdMera, " &
                "Mat_Stavki_Out_Kolicina, " &
                "Mat_Stavki_Out_CenaBezDDV, " &
                "Mat_Stavki_Out_CenaSoDDV, " &
                "Mat_Stavki_Out_RabatPos, " &
                "Mat_Stavki_Out_RabatDen,  " &
                "Mat_Stavki_Out_ProCenaBezDDV, " &
                "Mat_Stavki_Out_ProCenaSoDDV, " &
                "Mat_Stavki_Out_IznosBezDDV, " &
                "Mat_Stavki_Out_IznosSoDDV, " &
                "Mat_Stavki_Out_PresDDV, " &
                "Mat_Stavki_Out_Usluga,  " &
                "Mat_Stavki_Out_DDVStapka, " &
                "Mat_Stavki_Out_FID, " &
                "Mat_Stavki_Out_User, " &
                "Mat_Stavki_Out_DateTimeRec, " &
                "Mat_Stavki_Out_Opis, " &
                "Mat_Stavki_Out_Art_Opis " &
            " )  VALUES (  " &
                "@Mat_Stavki_Out_ProdMesto, " &
                "@Mat_Stavki_Out_Kupuvac, " &
                "@Mat_Stavki_Out_TipDok, " &
                "@Mat_Stavki_Out_Datum, " &
                "@Mat_Stavki_Out_Rok, " &
                "@Mat_Stavki_Out_DatumDO,  " &
                "@Mat_Stavki_Out_BrDok, " &
                "@Mat_Stavki_Out_BrFakt, " &
                "@Mat_Stavki_Out_Clen32, " &
                "@Mat_Stavki_Out_Rbr, " &
                "@Mat_Stavki_Out_Sifra, " &
                "@Mat_Stavki_Out_Naziv,  " &
                "@Mat_Stavki_Out_EdMera, " &
                "@Mat_Stavki_Out_Kolicina, " &
                "@Mat_Stavki_Out_CenaBezDDV, " &
                "@Mat_Stavki_Out_CenaSoDDV, " &
                "@Mat_Stavki_Out_RabatPos, " &
                "@Mat_Stavki_Out_RabatDen,  " &
                "@Mat_Stavki_Out_ProCenaBezDDV, " &
                "@Mat_Stavki_Out_ProCenaSoDDV, " &
                "@Mat_Stavki_Out_IznosBezDDV, " &
                "@Mat_Stavki_Out_IznosSoDDV, " &
                "@Mat_Stavki_Out_PresDDV, " &
                "@Mat_Stavki_Out_Usluga,  " &
                "@Mat_Stavki_Out_DDVStapka, " &
                "@Mat_Stavki_Out_FID, " &
                "@Mat_Stavki_Out_User, " &
                "@Mat_Stavki_Out_DateTimeRec, " &
                "@Mat_Stavki_Out_Opis, " &
                "@Mat_Stavki_Out_Art_Opis " &
            " ) "

            myConnection.Open()
            With myCommand
                .CommandText = s
                .Connection = myConnection
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Out_Datum)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' dataora is added to the format pattern, so the time text the caller passes
                ' (CasVnesen) becomes part of the pattern after the date.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", Out_CenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", Out_CenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", Out_RabatPos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", Out_RabatDen)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", Out_ProCenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", Out_ProCenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", Out_IznosBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", Out_IznosSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", Out_PresDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", ArtOpis)
                .ExecuteNonQuery()
            End With
            myConnection.Close()
        Catch myerror As Exception
            ' Throw with no argument rethrows the same exception with its stack trace, so the
            ' caller's Catch sees the original database error.
            Throw
        Finally
            myConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one mat_stavki_in row on its own connection. Errors are passed on to the caller, as
    ''' in the output insert.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki(pr1 As String, pr2 As String, pr3 As String, brdok As Integer, tipdokID As String, dob As String, brfakt As String, osn5 As Double, osn18 As Double, osn0 As Double, S_data As DateTime,
                                    IN_Rbr As Integer, IN_Sifra As String, IN_EdMera As String, IN_Kol As Double, IN_KCenaBezDDV As Double, IN_KCenaSoDDV As Double, IN_KRabatPos As Double, IN_KRabatDen As Double, IN_KEdinCenBezDDV As Double,
                                     IN_KEdinCenaSoDDV As Double, IN_KIznosBezDDV As Double, IN_KIznosSoDDV As Double, IN_KEdinDDVVlez As Double, IN_KIznosDDVVlez As Double, IN_DDVStapka As Double, IN_MarzaPer As Double,
                                     IN_MarzaDen As Double, IN_PCenaBezDDV As Double, IN_PCenaSoDDV As Double, IN_PIznosSoDDV As Double, IN_PDDVEdinIzlez As Double,
                                       IN_PDDVIznosIzlez As Double, IN_FID As String, IN_VI As Char, IN_User As String, IN_DataTimeRec As Date, Mat_Oprema As Byte,
                                       Mat_Uslugi As Byte, IN_Rokdena As Integer, dataora As String, IN_Plateno As Byte, IN_DobDDV As Byte, IN_EmriART As String, IN_Troshak As Double)
        Dim s As String
        Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim myCommand As New MySqlCommand
            s = "INSERT INTO mat_stavki_in ( Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Pr2, Mat_ST_IN_Pr3, Mat_ST_IN_Dobavuvac,  Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, Mat_ST_IN_Osnovica5, Mat_ST_IN_Osnovica18, Mat_ST_IN_Osnovica0, " &
                  " Mat_ST_IN_Datum, Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, " &
                  " Mat_ST_IN_KCenaSoDDV, Mat_ST_IN_KRabatPos, Mat_ST_IN_KRabatDen, Mat_ST_IN_KEdinCenBezDDV, " &
                  " Mat_ST_IN_KEdinCenaSoDDV,  Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_KEdinDDVVlez, Mat_ST_IN_KIznosDDVVlez, Mat_ST_IN_DDVStapka, " &
                  " Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosSoDDV, " &
                  " Mat_ST_IN_PDDVEdinIzlez, Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_FID, Mat_ST_IN_VI, Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_Oprema, Mat_St_In_Usluga, Mat_ST_IN_RokPlac, Mat_ST_IN_Plateno, Mat_ST_IN_DobDDV, Mat_ST_IN_EmriArt, Mat_ST_IN_Troshoci " &
                  " )  VALUES (  " &
                  "@Mat_ST_IN_TipDok, @Mat_ST_IN_Pr1, @Mat_ST_IN_Pr2, @Mat_ST_IN_Pr3, @Mat_ST_IN_Dobavuvac,  @Mat_ST_IN_BrDok, @Mat_ST_IN_BrFaktura, @Mat_ST_IN_Osnovica5, @Mat_ST_IN_Osnovica18, @Mat_ST_IN_Osnovica0, " &
                  " @Mat_ST_IN_Datum, @Mat_ST_IN_Rbr, @Mat_ST_IN_Sifra, @Mat_ST_IN_EdMera, @Mat_ST_IN_Kol, @Mat_ST_IN_KCenaBezDDV, " &
                  " @Mat_ST_IN_KCenaSoDDV, @Mat_ST_IN_KRabatPos, @Mat_ST_IN_KRabatDen, @Mat_ST_IN_KEdinCenBezDDV, " &
                  " @Mat_ST_IN_KEdinCenaSoDDV,  @Mat_ST_IN_KIznosBezDDV, @Mat_ST_IN_KIznosSoDDV, @Mat_ST_IN_KEdinDDVVlez, @Mat_ST_IN_KIznosDDVVlez, @Mat_ST_IN_DDVStapka, " &
                  " @Mat_ST_IN_MarzaPer, @Mat_ST_IN_MarzaDen, @Mat_ST_IN_PCenaBezDDV, @Mat_ST_IN_PCenaSoDDV, @Mat_ST_IN_PIznosSoDDV, " &
                  " @Mat_ST_IN_PDDVEdinIzlez, @Mat_ST_IN_PDDVIznosIzlez, @Mat_ST_IN_FID, @Mat_ST_IN_VI, @Mat_ST_IN_User, @Mat_ST_IN_DataTimeRec, @Mat_ST_IN_Oprema, @Mat_St_In_Usluga, @Mat_ST_IN_RokPlac, @Mat_ST_IN_Plateno, @Mat_ST_IN_DobDDV, @Mat_ST_IN_EmriArt, @Mat_ST_IN_Troshoci " &
                  " ) "


            myConnection.Open()
            With myCommand
                .CommandText = s
                .Connection = myConnection
                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", tipdokID)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", pr1)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr2", pr2)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr3", pr3)
                .Parameters.AddWithValue("@Mat_ST_IN_Dobavuvac", dob)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_ST_IN_BrFaktura", brfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica5", osn5)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica18", osn18)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica0", osn0)
                ' The date text is built the same way as DatumDO in the output insert: "yyyy-MM-dd
                ' " followed by the caller's time text as part of the pattern.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", IN_Kol)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", IN_KCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", IN_KCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatPos", IN_KRabatPos)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatDen", IN_KRabatDen)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", IN_KEdinCenBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenaSoDDV", IN_KEdinCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", IN_KIznosBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", IN_KIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinDDVVlez", IN_KEdinDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosDDVVlez", IN_KIznosDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_DDVStapka", IN_DDVStapka)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaPer", IN_MarzaPer)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaDen", IN_MarzaDen)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaBezDDV", IN_PCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaSoDDV", IN_PCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosSoDDV", IN_PIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVEdinIzlez", IN_PDDVEdinIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVIznosIzlez", IN_PDDVIznosIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_FID", IN_FID)
                ' The caller passes "V"c, so every stock-in row of a transfer carries that marker.
                .Parameters.AddWithValue("@Mat_ST_IN_VI", IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", IN_User)
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", IN_DataTimeRec)
                .Parameters.AddWithValue("@Mat_ST_IN_Oprema", Mat_Oprema)
                .Parameters.AddWithValue("@Mat_St_In_Usluga", Mat_Uslugi)
                .Parameters.AddWithValue("@Mat_ST_IN_RokPlac", IN_Rokdena)
                .Parameters.AddWithValue("@Mat_ST_IN_Plateno", IN_Plateno)
                .Parameters.AddWithValue("@Mat_ST_IN_DobDDV", IN_DobDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_EmriArt", IN_EmriART)
                .Parameters.AddWithValue("@Mat_ST_IN_Troshoci", IN_Troshak)
                .ExecuteNonQuery()

            End With
            myConnection.Close()

        Catch myerror As Exception
            ' Rethrown so that Incizo_BTN_F9_Prenos_Online stops the run on the first failed row.
            Throw
        Finally
            myConnection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation in the language returned by _gjuha(): "mk", "sq", "tr", with any other
    ''' value getting the same text as "mk". It deletes only on Yes and closes the form either way.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs)
        Dim mode As Byte = 0
        If _gjuha() = "mk" Then
            Dim dr3 As DialogResult
            dr3 = MessageBox.Show("Сте избрале Бришење, Со оваа постапка се бришат сите излезни документи со тип ДРУГ. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)

            ' 6 is the numeric value of DialogResult.Yes, so only the Yes button sets mode to 1.
            If dr3 = 6 Then
                mode = 1
            Else
                mode = 0
            End If
        ElseIf _gjuha() = "sq" Then
            Dim dr3 As DialogResult
            dr3 = MessageBox.Show("Keni zgjedhur fshirje të dokumentave me tip TJERË. Jeni të sigurtë ?", "KUJDES !!!!", MessageBoxButtons.YesNo)

            If dr3 = 6 Then
                mode = 1
            Else
                mode = 0
            End If
        ElseIf _gjuha() = "tr" Then
            Dim dr3 As DialogResult
            dr3 = MessageBox.Show("Sil'i seçtiniz, Bu prosedür DİĞER tipteki tüm çıktı belgelerini siler.. Emin misiniz ?", "DIKKAT !!!!", MessageBoxButtons.YesNo)

            If dr3 = 6 Then
                mode = 1
            Else
                mode = 0
            End If
        Else
            Dim dr3 As DialogResult
            dr3 = MessageBox.Show("Сте избрале Бришење, Со оваа постапка се бришат сите излезни документи со тип ДРУГ. Дали сте Сигурни ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)

            If dr3 = 6 Then
                mode = 1
            Else
                mode = 0
            End If
        End If

        If mode = 1 Then
            ' The two deletes run one after the other on separate connections with no transaction.
            ' If the first fails, its message is shown and the second still runs.
            _Brishi_Stavki_Out_Zez()
            _Brishi_Promet_Drugo()

            Me.Close()
        Else
            Me.Close()
        End If

    End Sub

    Public Sub _Brishi_Promet_Drugo()
        ' Deletes every mat_promet row whose VidPlac is D, SD or ID, with no sales-point or date
        ' filter.
        Dim s As String = "DELETE FROM mat_promet WHERE MatProm_VidPlac='D' OR MatProm_VidPlac='SD' OR MatProm_VidPlac = 'ID';"
        Dim myCommand As New MySqlCommand
        Try
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()
            With myCommand
                .CommandText = s
                .Connection = myConnection
                .ExecuteNonQuery()
            End With
            myConnection.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

    Public Sub _Brishi_Stavki_Out_Zez()
        ' Deletes every mat_stavki_out row with Save '1', for all sales points and dates.
        Dim s As String = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_Save='1';"
        Dim myCommand As New MySqlCommand
        Try
            Dim myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()
            With myCommand
                .CommandText = s
                .Connection = myConnection
                .ExecuteNonQuery()
            End With
            myConnection.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without calling Print__, so mat_prom_art keeps whatever the last print left in it.
    ''' </summary>
    Private Sub UltraButton1_Click_1(sender As Object, e As EventArgs) Handles btn_prodolzi_bezPrint.Click
        '' Momentalno ne kje se printa
        Me.Close()  '' isto zatoa zatvoram forma
    End Sub

End Class
