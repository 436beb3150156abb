' Runs the context-menu and button actions of the outgoing-invoice browse form. They cover writing
' a description onto a document, checking listed documents against financial records, printing a
' calculation with normativ components, marking payment, releasing edit mode and resetting the
' date filter. Most handlers read the current row of DG (column 1 date, 4 BrDok, 7 customer, 9
' amount, 14 FID), run MySQL commands on a fresh connection from My.Settings.DBConnStr, and finish
' with refreshGrid. Printing must call _Kthe_Art_Me_Normativ before opening MatEX_Prodazba_Print,
' because that call sets _Art_Kan_Norm and rebuilds mat_normativ_sasia. Option Compare Text makes
' every = between strings here case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared flag between _Kthe_Art_Me_Normativ and the print handler. It is 1 when at least one
    ''' article of the printed document has normativ rows, 0 when none does. It keeps its previous
    ''' value if that method fails before assigning it.
    ''' </summary>
    Dim _Art_Kan_Norm As Byte
    ''' <summary>
    ''' Returns the Clen32 value of the item rows for one FID and customer. GROUP BY collapses
    ''' duplicates, and with no ORDER BY only the first group's value is used when the rows
    ''' disagree. With no rows, or after an error, no Return runs, so the untyped function yields
    ''' Nothing.
    ''' </summary>
    Public Function _kthe_Clen32(ByVal FID As String, ByVal kupuvac As String)
        Dim Str_BazaProizvod As String = "SELECT mat_stavki_out.Mat_Stavki_Out_Clen32 FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_FID = @FID AND mat_stavki_out.Mat_Stavki_Out_Kupuvac = @Kupuvac GROUP BY mat_stavki_out.Mat_Stavki_Out_Clen32; "

        Dim DBConn As MySqlConnection = Nothing
        Try
            ' The connection is disposed in Finally, so it is released even when Open or Fill
            ' throws.
            DBConn = New MySqlConnection(My.Settings.DBConnStr)
            Dim Da As MySqlDataAdapter
            Dim DT As New DataTable
            DBConn.Open()
            DT.Clear()
            Dim command As MySqlCommand = New MySqlCommand()
            Da = New MySqlDataAdapter(Str_BazaProizvod, DBConn)
            Da.SelectCommand.Parameters.AddWithValue("@FID", FID)
            Da.SelectCommand.Parameters.AddWithValue("@Kupuvac", kupuvac)
            Da.Fill(DT)
            DBConn.Close()

            If DT.Rows.Count > 0 Then

                ' The cell goes through NotNull with 0 as its fallback argument before being
                ' returned.
                Return NotNull(DT.Rows(0).Item(0), 0)

            End If

        Catch ex As Exception
            ' Shows the full exception text; the caller then receives Nothing.
            MsgBox(ex.ToString)
        Finally
            If DBConn IsNot Nothing Then DBConn.Dispose()
        End Try

    End Function
    Private Sub ДодадиОписToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ДодадиОписToolStripMenuItem.Click
        _Dodadi_Opis()
    End Sub
    ''' <summary>
    ''' Prompts for a description with Par_Input_Custom. It then writes the value of _Opis, as it
    ''' stands after the dialog returns, onto the current document's item rows and its header row.
    ''' </summary>
    Public Sub _Dodadi_Opis()
        Dim _Opis As String = ""
        Dim input_Opis As New Par_Input_Custom
        Dim _Pocetok As String
        Dim _Brojka As String
        ' Prompt text is chosen by _gjuha. Any value other than mk, sq or tr falls back to the
        ' same Macedonian text as mk.
        If _gjuha() = "mk" Then
            _Pocetok = "Напишете Опис"
            _Brojka = "Напишете Опис"
        ElseIf _gjuha() = "sq" Then
            _Pocetok = "Shkruani Përshkrimin"
            _Brojka = "Shkruani Përshkrimin"
        ElseIf _gjuha() = "tr" Then
            _Pocetok = "Notlar"
            _Brojka = "Notlar"
        Else
            _Pocetok = "Напишете Опис"
            _Brojka = "Напишете Опис"
        End If

        ' Only Cancel skips the update; every other dialog result writes the description.
        If input_Opis.ShowDialog(_Pocetok, _Brojka, "", _Opis, False) = Windows.Forms.DialogResult.Cancel Then
        Else

            Dim dbConn As MySqlConnection = Nothing, dbConn_FullCopy As MySqlConnection = Nothing
            Try
                dbConn = New MySqlConnection(My.Settings.DBConnStr)
                Dim comm As New MySqlCommand, MyDataAdapter As MySqlDataAdapter
                Dim Str_context As String
                ' Matches on BrDok, customer and FID together, so every item row of that document
                ' gets the same description.
                Str_context = "update mat_stavki_out SET Mat_Stavki_Out_Opis = @Opis WHERE Mat_Stavki_Out_BrDok = @BrDok AND Mat_Stavki_Out_Kupuvac = @Kupuvac AND Mat_Stavki_Out_FID = @FID;"
                comm.Parameters.AddWithValue("@Opis", _Opis)
                ' If DG has no current row, CurrentRow is Nothing and this throws. That exception
                ' is caught below and shown in a message box, so nothing is written.
                comm.Parameters.AddWithValue("@BrDok", NotNull(DG.Item(4, DG.CurrentRow.Index).Value, 0))
                comm.Parameters.AddWithValue("@Kupuvac", NotNull(DG.Item(7, DG.CurrentRow.Index).Value, 0).ToString)
                comm.Parameters.AddWithValue("@FID", NotNull(DG.Item(14, DG.CurrentRow.Index).Value, 0).ToString)
                dbConn.Open()
                With comm
                    .CommandText = Str_context
                    .Connection = dbConn
                    .ExecuteNonQuery()
                End With
                dbConn.Close()
                ' A second, separate connection updates the header table with the same three keys.
                ' The two updates are not in one transaction, so if this one fails the item rows
                ' keep the new description.
                dbConn_FullCopy = New MySqlConnection(My.Settings.DBConnStr)
                Dim comm_FullCopy As New MySqlCommand, _
                   MyDataAdapter_FullCopy As MySqlDataAdapter
                Dim Str_context_FullCopy As String
                Str_context_FullCopy = "update mat_findok_out SET Mat_FinDok_Out_Opis = @Opis WHERE Mat_FinDok_Out_BrDok =  @BrDok  AND Mat_FinDok_Out_Kupuvac = @Kupuvac AND Mat_FinDok_Out_FID = @FID;"
                comm_FullCopy.Parameters.AddWithValue("@Opis", _Opis)
                comm_FullCopy.Parameters.AddWithValue("@BrDok", NotNull(DG.Item(4, DG.CurrentRow.Index).Value, 0))
                comm_FullCopy.Parameters.AddWithValue("@Kupuvac", NotNull(DG.Item(7, DG.CurrentRow.Index).Value, 0).ToString)
                comm_FullCopy.Parameters.AddWithValue("@FID", NotNull(DG.Item(14, DG.CurrentRow.Index).Value, 0).ToString)
                dbConn_FullCopy.Open()
                With comm_FullCopy
                    .CommandText = Str_context_FullCopy
                    .Connection = dbConn_FullCopy
                    .ExecuteNonQuery()
                End With
                dbConn_FullCopy.Close()
            Catch ex As Exception
                MsgBox(ex.ToString)
            Finally
                If dbConn IsNot Nothing Then dbConn.Dispose()
                If dbConn_FullCopy IsNot Nothing Then dbConn_FullCopy.Dispose()
            End Try
            ' Runs after the Try block, so the grid is reloaded even when an update failed.
            refreshGrid()
        End If
    End Sub
    ''' <summary>
    ''' Collects documents of the chosen filters whose FID does not appear as a description in the
    ''' financial tables, and paints their grid rows light pink.
    ''' </summary>
    Private Sub btn_Proverka_Click(sender As System.Object, e As System.EventArgs) Handles btn_Proverka.Click
        Dim dbConn As MySqlConnection = Nothing
        Try
            dbConn = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter
            Dim DT As New DataTable
            Dim command As MySqlCommand

            Dim str As String
            dbConn.Open()
            command = New MySqlCommand
            ' Sales point and customer are prefix matches; rows with an empty or NULL sales point
            ' are always included. Only the three listed type codes are considered.
            str = " SELECT mat_findok_out.Mat_FinDok_Out_FID  FROM mat_findok_out  WHERE ( mat_findok_out.Mat_FinDok_Out_ProdMesto LIKE @ProdMesto  OR mat_findok_out.Mat_FinDok_Out_ProdMesto = '' Or mat_findok_out.Mat_FinDok_Out_ProdMesto IS NULL ) AND mat_findok_out.Mat_FinDok_Out_Kupuvac LIKE @Kupuvac " & _
                    " AND DATE(mat_findok_out.Mat_FinDok_Out_DataDok) BETWEEN @OD AND @Do" & _
                    " AND (mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663550' or mat_findok_out.Mat_FinFok_Out_TipDok LIKE '663552' OR mat_findok_out.Mat_FinFok_Out_TipDok LIKE '000101' ) " & _
                    " ORDER BY mat_findok_out.Mat_FinDok_Out_BrDok DESC "
            DA = New MySqlDataAdapter(str, dbConn)
            ' Appending % turns the value into a prefix pattern. An unset combo gives "%", which
            ' matches every non-NULL value.
            DA.SelectCommand.Parameters.AddWithValue("@ProdMesto", cmb_ProdMesto.Value & "%")
            DA.SelectCommand.Parameters.AddWithValue("@Kupuvac", cmb_kupuvac.Value & "%")
            ' Dates are sent as yyyy-MM-dd text to compare with DATE(), which drops any time part;
            ' BETWEEN includes both ends.
            DA.SelectCommand.Parameters.AddWithValue("@OD", Format(cmb_OD.Value, "yyyy-MM-dd"))
            DA.SelectCommand.Parameters.AddWithValue("@Do", Format(cmb_Do.Value, "yyyy-MM-dd"))
            DA.Fill(DT)
            dbConn.Close()
            ' UNION ALL of the distinct descriptions from both financial tables. The result column
            ' takes the first SELECT's name, which is why the lookup below filters on
            ' Fin_Stav_PocSaldo_pershkrim.
            str = "SELECT Fin_Stav_PocSaldo_pershkrim FROM ( " & _
                " (SELECT  Fin_Stav_PocSaldo_pershkrim FROM fin_stav_presaldo GROUP BY Fin_Stav_PocSaldo_pershkrim ) " & _
                " UNION all " & _
                " (SELECT  Fin_Stav_pershkrim  FROM fin_stav GROUP BY Fin_Stav_pershkrim ) " & _
                ") as uniontbl;"
            Dim dt_finansiskoBroj As New DataTable
            dbConn.Open()
            DA = New MySqlDataAdapter(str, dbConn)
            DA.Fill(dt_finansiskoBroj)
            dbConn.Close()

            Dim _Broj_Finansisko As String = ""
            Dim MyDataTable As New DataTable("TableName")

            Dim FID_ID As New DataColumn("FID")
            FID_ID.DataType = System.Type.GetType("System.String")
            MyDataTable.Columns.Add(FID_ID)

            Dim myNewRow As DataRow
            myNewRow = MyDataTable.NewRow()
            Dim _FID_Materijalno As String = ""
            Dim rowFin_Sto As DataRow()
            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1 'vo site dokumenti od Finansiksoto proveruva po FId od materijalno
                    ' Non-numeric FIDs are skipped and never reported.
                    If IsNumeric(DT.Rows(i).Item(0)) = True Then
                        _FID_Materijalno = DT.Rows(i).Item(0)
                        ' Only FIDs longer than 8 characters are checked. For example, "123456789"
                        ' is looked up, while "12345678" is ignored.
                        If _FID_Materijalno.Length > 8 Then
                            'Ако бројот на материјално не е во финасиското
                            rowFin_Sto = dt_finansiskoBroj.Select("Fin_Stav_PocSaldo_pershkrim = '" & DT.Rows(i).Item(0) & "'")
                            ' No matching description means the document is missing from the
                            ' financial records, so its FID is queued for highlighting.
                            If rowFin_Sto.Count <= 0 Then
                                If DT.Rows(i).Item(0).ToString.Length > 7 Then
                                    MyDataTable.Rows.Add(DT.Rows(i).Item(0))
                                End If

                            End If

                        Else
                        End If


                    Else

                    End If
                Next

            End If

            ' A single warning is shown for all findings; the rows themselves are then coloured.
            If MyDataTable.Rows.Count > 0 Then

                MsgBox("При проверка на Излезни Фактури - Материјално е забележано Излезна Фактура која не постои во Финансиско, Ве молиме проверете ги следните документи кои ви се со црвено ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                Dim FID_Mat As String = ""
                For i As Integer = 0 To MyDataTable.Rows.Count - 1
                    FID_Mat = MyDataTable.Rows(i).Item(0)

                    ' Scans every grid row for each missing FID, comparing with column 14. Rows
                    ' whose cell is not numeric are skipped.
                    For j As Integer = 0 To DG.Rows.Count - 1
                        If IsNumeric(DG.Item(14, j).Value) Then

                            If FID_Mat = DG.Item(14, j).Value Then
                                DG.Rows.Item(j).DefaultCellStyle.BackColor = Color.LightPink
                            Else

                            End If

                        End If

                    Next

                Next

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If dbConn IsNot Nothing Then dbConn.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Prints the calculation for the current row. It first rebuilds the normativ data, then passes
    ''' Clen32, FID, the client email and the _Art_Kan_Norm flag (as Par_Mesec) to the print form.
    ''' </summary>
    Private Sub ШтампајПресметкаToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ШтампајПресметкаToolStripMenuItem.Click

        If DG.Rows.Count > 0 Then
            ' Column 1 is converted to Date on this call. This call has no Try, so a database
            ' error in the normativ queries ends the handler before the print form opens.
            _Kthe_Art_Me_Normativ(DG.Item(14, DG.CurrentRow.Index).Value, DG.Item(1, DG.CurrentRow.Index).Value)


            Dim NadPrev As New MatEX_Prodazba_Print
            ' May be Nothing when the document has no item rows for that customer.
            NadPrev.Par_Clen32 = _kthe_Clen32(DG.Item(14, DG.CurrentRow.Index).Value, DG.Item(7, DG.CurrentRow.Index).Value)

            NadPrev.Par_LlojDokumenti = "FK"
            NadPrev.Par_FID = DG.Item(14, DG.CurrentRow.Index).Value
            NadPrev.Par_llojPrint = "Presmetka-Faktura"
            NadPrev.par_Email = _Kthe_Email_Klient(DG.Item(7, DG.CurrentRow.Index).Value)
            NadPrev.Par_Mesec = _Art_Kan_Norm
            NadPrev.ShowDialog()

        End If

    End Sub
    ''' <summary>
    ''' Intersects the document's distinct article codes with the codes that have normativ rows. If
    ''' there is no overlap, it only sets the flag to 0 and leaves mat_normativ_sasia as the
    ''' previous call left it. Otherwise it expands every item row into its components with
    ''' quantities and prices, and reloads mat_normativ_sasia with them.
    ''' </summary>
    Public Sub _Kthe_Art_Me_Normativ(ByVal _Fid As String, ByVal Datumi As Date)
        Dim dbConn As New MySqlConnection(My.Settings.DBConnStr), comm As New MySqlCommand, DbDataSet As New DataTable, MyDataAdapter As MySqlDataAdapter
        Dim Str_context As String
        Dim MyDataAdapter_Normativ As MySqlDataAdapter
        Dim Str_context_Normativ As String

        ' The queries before the later Try are not wrapped, so their exceptions reach the caller.
        dbConn.Open()
        Str_context = "SELECT mat_stavki_out.Mat_Stavki_Out_Sifra FROM mat_stavki_out " & _
            " WHERE mat_stavki_out.Mat_Stavki_Out_FID = @Fid GROUP BY mat_stavki_out.Mat_Stavki_Out_Sifra;"
        MyDataAdapter = New MySqlDataAdapter(Str_context, dbConn)
        MyDataAdapter.SelectCommand.Parameters.AddWithValue("@Fid", _Fid)
        MyDataAdapter.Fill(DbDataSet)
        dbConn.Close()

        dbConn.Open()
        Dim Dt_Normativ As New DataTable
        Str_context_Normativ = "SELECT mat_normativ.normativ_nrintern FROM mat_normativ GROUP BY mat_normativ.normativ_nrintern"
        MyDataAdapter_Normativ = New MySqlDataAdapter(Str_context_Normativ, dbConn)
        MyDataAdapter_Normativ.Fill(Dt_Normativ)
        dbConn.Close()
        Dim DT_Master As New DataTable
        DT_Master.Columns.Add("Sifra", GetType(System.String))
        For i As Integer = 0 To DbDataSet.Rows.Count - 1
            For j As Integer = 0 To Dt_Normativ.Rows.Count - 1
                ' Both sides are already grouped, so each matching code is added to DT_Master
                ' once.
                If DbDataSet.Rows(i).Item(0) = Dt_Normativ.Rows(j).Item(0) Then
                    DT_Master.Rows.Add(Dt_Normativ.Rows(j).Item(0))
                Else
                End If
            Next
        Next

        If DT_Master.Rows.Count > 0 Then
            ' Set before any component is computed, so it stays 1 even if the table rebuild below
            ' fails.
            _Art_Kan_Norm = 1

            Dim DT_Seleciran_FID As New DataTable
            Dim Str_Input As String
            dbConn.Open()
            ' Not grouped: an article on two item rows is expanded twice, once per row quantity.
            Str_Input = "SELECT mat_stavki_out.Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Kolicina FROM mat_stavki_out " & _
                " WHERE mat_stavki_out.Mat_Stavki_Out_FID = @Fid;"

            MyDataAdapter = New MySqlDataAdapter(Str_Input, dbConn)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@Fid", _Fid)
            MyDataAdapter.Fill(DT_Seleciran_FID)
            dbConn.Close()

            Dim _Normativi As New DataTable
            Dim _Norm_Prazen_DT_Novo As New DataTable
            _Norm_Prazen_DT_Novo.Columns.Add("Sifra", GetType(System.String))
            _Norm_Prazen_DT_Novo.Columns.Add("Ime", GetType(System.String))
            _Norm_Prazen_DT_Novo.Columns.Add("EdMera", GetType(System.String))
            _Norm_Prazen_DT_Novo.Columns.Add("Kolicina", GetType(System.Double))
            _Norm_Prazen_DT_Novo.Columns.Add("Cena", GetType(System.Double))
            _Norm_Prazen_DT_Novo.Columns.Add("Iznos", GetType(System.Double))
            Dim CmimZaNormativ As Double = 0
            Dim Iznos_Za_Normativ As Double = 0
            Dim Kolicina_Za_Normativ As Double = 0


            For i As Integer = 0 To DT_Seleciran_FID.Rows.Count - 1
                Dim strNorm As String = "SELECT normativ_sifra, normativ_naziv, normativ_edmera, normativ_kolicina, normativ_OrgEd FROM mat_normativ" & _
                " WHERE normativ_nrintern = @Sifra;"
                ' Rows are cleared before each Fill so only the current article's components are
                ' present; the columns created by the first Fill remain.
                _Normativi.Rows.Clear()
                dbConn.Open()

                MyDataAdapter = New MySqlDataAdapter(strNorm, dbConn)
                MyDataAdapter.SelectCommand.Parameters.AddWithValue("@Sifra", DT_Seleciran_FID.Rows(i).Item(0).ToString)
                MyDataAdapter.Fill(_Normativi)
                dbConn.Close()

                For j As Integer = 0 To _Normativi.Rows.Count - 1
                    For k As Integer = 0 To DT_Master.Rows.Count - 1
                        ' DT_Master holds distinct codes, so at most one k matches and each
                        ' component is added once per item row.
                        If DT_Master.Rows(k).Item(0) = DT_Seleciran_FID.Rows(i).Item(0) Then

                            CmimZaNormativ = _KtheCmimin(_Normativi.Rows(j).Item(0), _Normativi.Rows(j).Item(4), Datumi.Year)
                            ' Component quantity per unit times item quantity, passed to NUmDec2
                            ' with 4. For example, 0.25 per unit on an item of 12 gives 3; at a
                            ' price of 40 the amount is 120.
                            Kolicina_Za_Normativ = NUmDec2(_Normativi.Rows(j).Item(3) * DT_Seleciran_FID.Rows(i).Item(1), 4)
                            Iznos_Za_Normativ = CmimZaNormativ * Kolicina_Za_Normativ
                            _Norm_Prazen_DT_Novo.Rows.Add(_Normativi.Rows(j).Item(0), _Normativi.Rows(j).Item(1), _Normativi.Rows(j).Item(2), Kolicina_Za_Normativ, CmimZaNormativ, Iznos_Za_Normativ)
                        End If
                    Next

                Next

            Next

            Try
                ' The fixed table name means each call drops and replaces whatever the previous
                ' call stored. The MEMORY engine keeps the rows only while the server runs.
                Str_context = " DROP TABLE IF EXISTS `mat_normativ_sasia`;" & _
                    "CREATE TABLE `mat_normativ_sasia` (`Norm_ID` int(6) NOT NULL AUTO_INCREMENT, `Norm_Sifra`  varchar(6) DEFAULT '', `Norm_Ime`  varchar(100) DEFAULT '', `Norm_EdMera`  varchar(20) DEFAULT '', `Norm_Kolicina`  double DEFAULT '0', `Norm_Cena`  double DEFAULT '0', `Norm_Iznos`  double DEFAULT '0', PRIMARY KEY (`Norm_ID`)) ENGINE=MEMORY DEFAULT CHARSET=utf8; "
                dbConn.Open()
                With comm
                    .CommandText = Str_context
                    .Connection = dbConn
                    .ExecuteNonQuery()
                End With
                dbConn.Close()
                ' One INSERT per computed component. The same command object is reused, so its
                ' parameters are cleared every pass.
                For i As Integer = 0 To _Norm_Prazen_DT_Novo.Rows.Count - 1
                    Str_context = " INSERT INTO mat_normativ_sasia (Norm_Sifra, Norm_Ime, Norm_EdMera, Norm_Kolicina, Norm_Cena, Norm_Iznos) VALUES ( " & _
                        "@Sifra, @Ime, @EdMera, @Kolicina, @Cena, @Iznos);"
                    dbConn.Open()
                    With comm
                        .CommandText = Str_context
                        .Connection = dbConn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Sifra", _Norm_Prazen_DT_Novo.Rows(i).Item(0).ToString)
                        .Parameters.AddWithValue("@Ime", _Norm_Prazen_DT_Novo.Rows(i).Item(1).ToString)
                        .Parameters.AddWithValue("@EdMera", _Norm_Prazen_DT_Novo.Rows(i).Item(2).ToString)
                        .Parameters.AddWithValue("@Kolicina", _Norm_Prazen_DT_Novo.Rows(i).Item(3))
                        .Parameters.AddWithValue("@Cena", _Norm_Prazen_DT_Novo.Rows(i).Item(4))
                        .Parameters.AddWithValue("@Iznos", _Norm_Prazen_DT_Novo.Rows(i).Item(5))
                        .ExecuteNonQuery()
                    End With
                    dbConn.Close()

                Next
            Catch ex As Exception
                ' Rows inserted before the failure stay in the table.
                dbConn.Close()
                MsgBox(ex.ToString)
            End Try

        Else
            _Art_Kan_Norm = 0
        End If

    End Sub
    ''' <summary>
    ''' Looks up the article by Art_NrIntern. When Prg_Odluka_NabCeni is 3 it returns
    ''' Art_Cmimi_Plan_Furn; any other setting returns Art_Cmimi_Furnizues. An unknown article gives
    ''' 0 and the first row wins on duplicates. OE and Godina are not read.
    ''' </summary>
    Public Function _KtheCmimin(ByVal Sifra As String, ByVal OE As String, ByVal Godina As Integer)
        Dim dbConnBazaKupovna As New MySqlConnection(My.Settings.DBConnStr), commBazaKupovna As New MySqlCommand, MyDataAdapterBazaKupovna As MySqlDataAdapter
        Dim Str_BazaProizvodKupovna As String
        Dim DT_BazaProizvodKupovna As New DataTable
        dbConnBazaKupovna.Open()
        Str_BazaProizvodKupovna = "SELECT Art_Cmimi_Plan_Furn, Art_Cmimi_Furnizues FROM art WHERE Art_NrIntern = @Sifra"
        MyDataAdapterBazaKupovna = New MySqlDataAdapter(Str_BazaProizvodKupovna, dbConnBazaKupovna)
        MyDataAdapterBazaKupovna.SelectCommand.Parameters.AddWithValue("@Sifra", Sifra)
        MyDataAdapterBazaKupovna.Fill(DT_BazaProizvodKupovna)
        dbConnBazaKupovna.Close()

        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            If DT_BazaProizvodKupovna.Rows.Count = 0 Then
                Return 0
            Else
                Return DT_BazaProizvodKupovna.Rows(0).Item(0)
            End If
        Else
            If DT_BazaProizvodKupovna.Rows.Count = 0 Then
                Return 0
            Else
                Return DT_BazaProizvodKupovna.Rows(0).Item(1)
            End If
        End If
    End Function
    ''' <summary>
    ''' Only acts when column 9 is numeric. It passes rumb of that amount, with the FID, to
    ''' Update_Mt_Stavki_Uplata.
    ''' </summary>
    Private Sub ОзначиПЛАТЕНОToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ОзначиПЛАТЕНОToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            If IsNumeric(DG.Item(9, DG.CurrentRow.Index).Value) Then
                Update_Mt_Stavki_Uplata(rumb(DG.Item(9, DG.CurrentRow.Index).Value), DG.Item(14, DG.CurrentRow.Index).Value)
                refreshGrid()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same guard as marking paid, but always sends 0 as the payment.
    ''' </summary>
    Private Sub ОзначиНЕПлатеноToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ОзначиНЕПлатеноToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            If IsNumeric(DG.Item(9, DG.CurrentRow.Index).Value) Then
                Update_Mt_Stavki_Uplata(0, DG.Item(14, DG.CurrentRow.Index).Value)
                refreshGrid()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passes 0 with the FID to both the header and the item edit-mode routines, then reloads the
    ''' grid.
    ''' </summary>
    Private Sub ОслободиПромениНаДокToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ОслободиПромениНаДокToolStripMenuItem.Click
        If DG.Rows.Count > 0 Then
            _MatFinDok_OUT_Edit_mode(DG.Item(14, DG.CurrentRow.Index).Value, 0)
            _MatStavki_OUT_Edit_mode(DG.Item(14, DG.CurrentRow.Index).Value, 0)
            refreshGrid()
        End If
    End Sub
    Private Sub opt_plateno_Leave(sender As System.Object, e As System.EventArgs) Handles opt_plateno.Leave
        refreshGrid()
    End Sub
    ''' <summary>
    ''' The editor button clears the sub-customer filter before reloading.
    ''' </summary>
    Private Sub cmb_subKupuvac_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_subKupuvac.EditorButtonClick
        cmb_subKupuvac.Value = Nothing
        refreshGrid()
    End Sub
    Private Sub cmb_subKupuvac_Leave(sender As System.Object, e As System.EventArgs) Handles cmb_subKupuvac.Leave
        refreshGrid()
    End Sub
    ''' <summary>
    ''' Checked sets mode D and a range of today only. Unchecked sets mode G and the whole current
    ''' year. For KNIG both cases use the whole working year from Prg_Rabotna_Godina.
    ''' </summary>
    Private Sub chk_denes_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles chk_denes.CheckStateChanged
        Dim data_start As Date
        Dim data_end As Date
        If chk_denes.Checked = True Then
            cmb_odberi_meseci.Value = "D"
            If My.Settings.Prg_llojProgrami = "KNIG" Then

                ' Built as dd.MM.yyyy text and converted to Date with the current culture. With a
                ' working year Y, the range is 01.01.Y to 31.12.Y.
                data_start = "01.01." & My.Settings.Prg_Rabotna_Godina
                data_end = "31.12." & My.Settings.Prg_Rabotna_Godina
            Else
                ' Now carries the time of day. The check button later formats to yyyy-MM-dd, which
                ' removes it.
                data_start = Now
                data_end = Now
            End If


        Else
            cmb_odberi_meseci.Value = "G"
            If My.Settings.Prg_llojProgrami = "KNIG" Then

                data_start = "01.01." & My.Settings.Prg_Rabotna_Godina
                data_end = "31.12." & My.Settings.Prg_Rabotna_Godina
            Else
                data_start = "01.01." & Now.Year.ToString
                data_end = "31.12." & Now.Year.ToString
            End If


        End If
        cmb_OD.Value = data_start
        cmb_Do.Value = data_end
        ' The same range is copied to the form fields and the global dates, so all of them agree
        ' with the pickers.
        Forma_Prej_date = data_start
        Forma_Deri_date = data_end
        globDataPrej = data_start
        globDataDeri = data_end


        refreshGrid()
        ' The chosen mode letter is stored in the user settings and saved immediately after the
        ' reload.
        My.Settings.Prg_Browse_Sot = cmb_odberi_meseci.Value
        My.Settings.Save()

    End Sub

End Class
