' Loads grouped document rows from the MySQL table mat_stavki_isprat_out into DG, using the filter
' controls, and decides whether the selected document is edited or shown read-only. refreshGrid
' gathers the control values, mbush_DG_Filter runs one grouped query and writes one DG row per
' document, and refreshGrid then fills the total boxes from the refilled rows. The DG column
' positions set in mbush_DG_Filter are read back by _Ndrim (columns 1 to 6, 11 and 19), so the
' query's column order, the copy loop and _Ndrim must change together. The new-document button
' reloads DG after its dialog closes.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Ispratnica_Browse
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the filter controls, reloads DG through mbush_DG_Filter and then recomputes the five
    ''' total boxes; btn_new_Click calls it again after its dialog closes so DG reflects the insert.
    ''' </summary>
    Public Sub refreshGrid()
        Dim proc As Byte
        Dim Prodmesto2 As String
        Dim ProdMesto As String

        ' A combo with no value becomes an empty string; inside a LIKE CONCAT(@x, '%') prefix test
        ' an empty string matches every non-null value, so that filter is effectively off.
        If cmb_Prodmesto2.Value = Nothing Then
            Prodmesto2 = ""
        Else
            Prodmesto2 = cmb_Prodmesto2.Value
        End If

        If cmb_ProdMesto.Value = Nothing Then
            ProdMesto = ""
        Else
            ProdMesto = cmb_ProdMesto.Value
        End If


        ' proc = 1 keeps rows whose processed flag is 1 in DG; proc = 0 makes mbush_DG_Filter drop
        ' them.
        If chk_procesirani.Checked = True Then
            proc = 1
        Else
            proc = 0
        End If


        ' cmb_Prodmesto2 is passed as the kup argument, so it filters on Mat_Isprat_Out_Kupuvac
        ' rather than on Mat_Isprat_Out_ProdMesto.
        mbush_DG_Filter(ProdMesto, Prodmesto2, cmb_DokTip.Value, cmb_OD.Value, cmb_Do.Value, cmb_komercialist.Value, txt_opis.Text, proc, cmb_subKupuvac.Value)

        ' The totals run after the refill; the arguments 8, 9 and 10 coincide with the DG columns
        ' that mbush_DG_Filter fills with the three summed amounts.
        Me.txt_In_Komplet.Value = krijo_Shumat_Posht(8)
        Me.txt_In_Bez_DDV.Value = krijo_Shumat_Posht(9)
        Me.txt_In_5.Value = krijo_Shumat_Posht(10)
        Me.txt_IN_Dok_Vkupno.Value = krijo_Shumat_Posht_Procesed(8)
        ' The difference is the first total minus the processed-only total, e.g. 1200 - 900 = 300.
        Me.txt_IN_Razlika.Value = Me.txt_In_Komplet.Value - Me.txt_IN_Dok_Vkupno.Value

    End Sub

    'Mbush Fature Dalje Call
    Sub mbush_DG_Filter(ProdMesto As String, kup As String, tipdok As String, dataprej As Date, dataderi As Date, komercialist As String, _opisi As String, _Procesirani As Byte, SubKlient As String)

        Dim SQLUpit As String
        ' DG is cleared before the query and outside the Try, so a failing query leaves it empty
        ' or partly filled instead of keeping the previous results.
        DG.Rows.Clear()

        Dim where As String = ""
        ' An empty or Nothing sub-client adds no condition; any other value adds an exact match on
        ' Mat_Isprat_Out_KlientSub.
        If SubKlient = Nothing Or SubKlient = "" Then
            where = ""
        Else
            where = " AND Mat_Isprat_Out_KlientSub = @SubKlient"
        End If

        ' With Prg_Fin_Subanalitika = 0 the client name comes from an inner join on Kupuvac_ID, so
        ' documents with no matching klient row are left out; any other value uses the second
        ' query.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            ' Both queries return the same 19 columns in the same order and group by FID, so each
            ' document becomes one row with its three amounts summed over its lines, highest
            ' document numbers first. The first column is blanked when MultiOE = 1, type '000109'
            ' is returned whatever type prefix is chosen, and DATE() drops the time so the whole
            ' last day of the range is included.
            SQLUpit = " SELECT IF( mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 1, '' , mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto)" _
                        & ", mat_stavki_isprat_out.Mat_Isprat_Out_Datum, mat_stavki_isprat_out.Mat_Isprat_Out_TipDok, mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, mat_stavki_isprat_out.Mat_Isprat_Out_IspBr," _
                        & " " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac, klient.Klient_Emri," _
                        & " Sum(mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV), Sum(mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV), Sum(mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV), " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_FID," _
                        & "Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis," _
                        & " Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Valuta ," _
                        & " ( select concat(komerc.Komerc_Emri , ' ' , komerc.Komerc_Mbiemri) from komerc Where komerc.Komerc_ID = Mat_Isprat_Out_Komercialist), " _
                        & "Mat_Isprat_Out_Edit, Mat_Isprat_Out_KlientSub , " _
                        & "(SELECT klient_sub.KlientSub_Emri FROM klient_sub WHERE KlientSub_ID = mat_stavki_isprat_out.Mat_Isprat_Out_KlientSub)" _
                        & " FROM mat_stavki_isprat_out , klient WHERE " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac_ID = klient.Klient_ID AND " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto LIKE CONCAT(@ProdMesto, '%') " _
                        & "AND  (mat_stavki_isprat_out.Mat_Isprat_Out_TipDok like CONCAT(@TipDok, '%') or mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = '000109')  " _
                        & "AND  mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac LIKE CONCAT(@Kup, '%') " _
                        & "AND  DATE(mat_stavki_isprat_out.Mat_Isprat_Out_Datum) BETWEEN @DataOd AND @DataDo  " _
                        & "AND mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist LIKE CONCAT(@Komerc, '%') " _
                        & "AND mat_stavki_isprat_out.Mat_Isprat_Out_Opis Like CONCAT('%', @Opis, '%') " _
                        & where _
                        & "" _
                        & "  GROUP BY mat_stavki_isprat_out.Mat_Isprat_Out_FID    " _
                        & " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"

        Else

            ' No join here: the name is looked up by Klient_Konto_Sub and, when that yields NULL,
            ' by Klient_Konto, so documents without any matching client still appear, with a NULL
            ' name.
            SQLUpit = " SELECT IF( mat_stavki_isprat_out.Mat_Isprat_Out_MultiOE = 1, '' , mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto)," _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_Datum, mat_stavki_isprat_out.Mat_Isprat_Out_TipDok, mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, mat_stavki_isprat_out.Mat_Isprat_Out_IspBr," _
                        & " " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac, IF((SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = Mat_Isprat_Out_Kupuvac ) IS NULL, (SELECT Klient_Emri FROM klient WHERE Klient_Konto = Mat_Isprat_Out_Kupuvac ), (SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = Mat_Isprat_Out_Kupuvac )) as Klient_Emri," _
                        & " Sum(mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV), Sum(mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV), Sum(mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV), " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_FID," _
                        & "Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis," _
                        & " Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Valuta ," _
                        & " ( select concat(komerc.Komerc_Emri , ' ' , komerc.Komerc_Mbiemri) from komerc Where komerc.Komerc_ID = Mat_Isprat_Out_Komercialist), " _
                        & "Mat_Isprat_Out_Edit, Mat_Isprat_Out_KlientSub , " _
                        & "(SELECT klient_sub.KlientSub_Emri FROM klient_sub WHERE KlientSub_ID = mat_stavki_isprat_out.Mat_Isprat_Out_KlientSub)" _
                        & " FROM mat_stavki_isprat_out " _
                        & " WHERE " _
                        & " mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto LIKE CONCAT(@ProdMesto, '%') " _
                        & "AND  (mat_stavki_isprat_out.Mat_Isprat_Out_TipDok like CONCAT(@TipDok, '%') or mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = '000109') " _
                        & "AND  mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac LIKE CONCAT(@Kup, '%') " _
                        & "AND  DATE(mat_stavki_isprat_out.Mat_Isprat_Out_Datum) BETWEEN @DataOd AND @DataDo " _
                        & "AND mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist LIKE CONCAT(@Komerc, '%') " _
                         & " AND mat_stavki_isprat_out.Mat_Isprat_Out_Opis Like CONCAT('%', @Opis, '%') " _
                        & " " _
                        & where _
                        & "" _
                        & "  GROUP BY mat_stavki_isprat_out.Mat_Isprat_Out_FID  " _
                        & " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
        End If


        Dim MyConnection2 As MySqlConnection = Nothing
        Try
            Dim MySqlElement As MySqlDataAdapter
            Dim DtSet As DataSet
            Dim MySqlCommand As MySqlCommand
            ' The connection is closed right after Fill and disposed in Finally, also when an
            ' exception is thrown.
            MyConnection2 = New MySqlConnection(My.Settings.DBConnStr)


            DtSet = New DataSet
            MyConnection2.Open()
            DtSet.Clear()
            MySqlCommand = New MySqlCommand
            MySqlElement = New MySqlDataAdapter(SQLUpit, MyConnection2)
            ' Null arguments are sent as empty strings because CONCAT with NULL yields NULL in
            ' MySQL, and LIKE NULL would match no row.
            MySqlElement.SelectCommand.Parameters.AddWithValue("@ProdMesto", If(ProdMesto, ""))
            MySqlElement.SelectCommand.Parameters.AddWithValue("@TipDok", If(tipdok, ""))
            MySqlElement.SelectCommand.Parameters.AddWithValue("@Kup", If(kup, ""))
            ' Dates go as yyyy-MM-dd text to compare with the DATE() values in the BETWEEN test.
            MySqlElement.SelectCommand.Parameters.AddWithValue("@DataOd", Format(dataprej, "yyyy-MM-dd"))
            MySqlElement.SelectCommand.Parameters.AddWithValue("@DataDo", Format(dataderi, "yyyy-MM-dd"))
            MySqlElement.SelectCommand.Parameters.AddWithValue("@Komerc", If(komercialist, ""))
            MySqlElement.SelectCommand.Parameters.AddWithValue("@Opis", If(_opisi, ""))
            MySqlElement.SelectCommand.Parameters.AddWithValue("@SubKlient", If(SubKlient, ""))
            MySqlElement.Fill(DtSet, "Nalogu")
            MyConnection2.Close()
            Dim i As Integer
            Dim r As Integer


            ' i counts inserted rows while r walks the result; inserting at i appends, so DG keeps
            ' the query's descending order, and i falls behind r whenever a processed row is
            ' skipped.
            i = 0
            If DtSet.Tables(0).Rows.Count > 0 Then
                For r = 0 To DtSet.Tables(0).Rows.Count - 1
                    ' With _Procesirani = 1 every row is shown; otherwise rows whose result column
                    ' 11 (Mat_Isprat_Out_Faktura) equals 1 are skipped. Both branches then fill
                    ' the row identically.
                    If _Procesirani = 1 Then
                        DG.Rows.Insert(i)
                        ' DG column j takes result column j - 1 for columns 1 to 11; column 0 is
                        ' left for the check-box header set on load.
                        DG.Item(1, i).Value = DtSet.Tables(0).Rows(r).Item(0)
                        DG.Item(2, i).Value = DtSet.Tables(0).Rows(r).Item(1)
                        DG.Item(3, i).Value = DtSet.Tables(0).Rows(r).Item(2)
                        DG.Item(4, i).Value = DtSet.Tables(0).Rows(r).Item(3)
                        DG.Item(5, i).Value = DtSet.Tables(0).Rows(r).Item(4)
                        DG.Item(6, i).Value = DtSet.Tables(0).Rows(r).Item(5)
                        DG.Item(7, i).Value = DtSet.Tables(0).Rows(r).Item(6)
                        DG.Item(8, i).Value = DtSet.Tables(0).Rows(r).Item(7)
                        DG.Item(9, i).Value = DtSet.Tables(0).Rows(r).Item(8)
                        DG.Item(10, i).Value = DtSet.Tables(0).Rows(r).Item(9)
                        DG.Item(11, i).Value = DtSet.Tables(0).Rows(r).Item(10)
                        ' Result column 11 serves as the processed flag: 1 tints the row
                        ' MistyRose, anything else white. A DBNull here cannot convert to Integer,
                        ' so the loop stops and the Catch shows the error.
                        Dim Procc As Integer = DtSet.Tables(0).Rows(r).Item(11)
                        If Procc = 1 Then
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose

                        Else
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                        End If

                        ' From here the mapping shifts by one: column 12 holds the flag and
                        ' columns 13 to 16 take result columns 12 to 15, putting the rate in
                        ' column 14.
                        DG.Item(12, i).Value = Procc
                        DG.Item(13, i).Value = DtSet.Tables(0).Rows(r).Item(12)
                        DG.Item(14, i).Value = DtSet.Tables(0).Rows(r).Item(13)
                        DG.Item(15, i).Value = DtSet.Tables(0).Rows(r).Item(14)
                        DG.Item(16, i).Value = DtSet.Tables(0).Rows(r).Item(15)
                        ' Column 17 is the summed amount with VAT divided by Mat_Isprat_Out_Kurs,
                        ' e.g. 6150 / 61.5 = 100. It is set to 0 when the rate is not numeric or is zero.
                        If IsNumeric(DtSet.Tables(0).Rows(r).Item(13)) AndAlso DtSet.Tables(0).Rows(r).Item(13) <> 0 Then
                            DG.Item(17, i).Value = DtSet.Tables(0).Rows(r).Item(7) / DtSet.Tables(0).Rows(r).Item(13)
                        Else
                            DG.Item(17, i).Value = 0
                        End If

                        ' Columns 18 to 20 take the edit value, the sub-client ID and the
                        ' sub-client name; _Ndrim reads column 19 back as the sub-client.
                        DG.Item(18, i).Value = DtSet.Tables(0).Rows(r).Item(16)
                        DG.Item(19, i).Value = DtSet.Tables(0).Rows(r).Item(17)
                        DG.Item(20, i).Value = DtSet.Tables(0).Rows(r).Item(18)

                        i += 1
                    ElseIf Not DtSet.Tables(0).Rows(r).Item(11) = 1 Then
                        DG.Rows.Insert(i)
                        DG.Item(1, i).Value = DtSet.Tables(0).Rows(r).Item(0)
                        DG.Item(2, i).Value = DtSet.Tables(0).Rows(r).Item(1)
                        DG.Item(3, i).Value = DtSet.Tables(0).Rows(r).Item(2)
                        DG.Item(4, i).Value = DtSet.Tables(0).Rows(r).Item(3)
                        DG.Item(5, i).Value = DtSet.Tables(0).Rows(r).Item(4)
                        DG.Item(6, i).Value = DtSet.Tables(0).Rows(r).Item(5)
                        DG.Item(7, i).Value = DtSet.Tables(0).Rows(r).Item(6)
                        DG.Item(8, i).Value = DtSet.Tables(0).Rows(r).Item(7)
                        DG.Item(9, i).Value = DtSet.Tables(0).Rows(r).Item(8)
                        DG.Item(10, i).Value = DtSet.Tables(0).Rows(r).Item(9)
                        DG.Item(11, i).Value = DtSet.Tables(0).Rows(r).Item(10)

                        Dim Procc As Integer = DtSet.Tables(0).Rows(r).Item(11)
                        If Procc = 1 Then
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose

                        Else
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                        End If

                        DG.Item(12, i).Value = Procc
                        DG.Item(13, i).Value = DtSet.Tables(0).Rows(r).Item(12)
                        DG.Item(14, i).Value = DtSet.Tables(0).Rows(r).Item(13)
                        DG.Item(15, i).Value = DtSet.Tables(0).Rows(r).Item(14)
                        DG.Item(16, i).Value = DtSet.Tables(0).Rows(r).Item(15)
                        If IsNumeric(DtSet.Tables(0).Rows(r).Item(13)) AndAlso DtSet.Tables(0).Rows(r).Item(13) <> 0 Then
                            DG.Item(17, i).Value = DtSet.Tables(0).Rows(r).Item(7) / DtSet.Tables(0).Rows(r).Item(13)
                        Else
                            DG.Item(17, i).Value = 0
                        End If

                        DG.Item(18, i).Value = DtSet.Tables(0).Rows(r).Item(16)
                        DG.Item(19, i).Value = DtSet.Tables(0).Rows(r).Item(17)
                        DG.Item(20, i).Value = DtSet.Tables(0).Rows(r).Item(18)

                        i += 1
                    End If

                Next
            End If
            DG.Focus()

        Catch ex As Exception
            ' Any failure, whether connection, query or cell conversion, is shown with the full
            ' exception text and the method returns normally, so refreshGrid still computes totals
            ' from whatever rows were filled.
            MsgBox(ex.ToString)
        Finally
            If MyConnection2 IsNot Nothing Then MyConnection2.Dispose()
        End Try

    End Sub

    'Fillimi - Loading Events/Calls
    Private Sub MatEX_Prodazba_Ispratnica_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Column 0 is never filled by mbush_DG_Filter; its header cell is replaced here before
        ' Fillimi_Formes runs.
        DG.Columns(0).HeaderCell = New checkHeaderCell()
        DG.Columns(0).HeaderCell.Value = ""
        Fillimi_Formes()
    End Sub

    ' Buttoni - Nov - New
    Private Sub btn_new_Click(sender As Object, e As EventArgs) Handles btn_new.Click

        Dim forma As New MatEX_Prodazba_Ispratnica_Par
        forma.Par_llojforme = "insert"
        forma.Par_llojDok = "663660"
        ' The form is modal, so refreshGrid runs only after it closes and reloads with the current
        ' filter values.
        forma.ShowDialog()
        Me.refreshGrid()

    End Sub


    ' Checking for Fatura - Si dhe call per kontroll
    Sub _Ndrim()
        ' With Prg_Opt_PromPostDok = 1 any selected document goes straight to Key_Update, skipping
        ' the last-document check below.
        If My.Settings.Prg_Opt_PromPostDok = 1 Then
            Call Key_Update()
            Exit Sub
        End If

        If DG.Rows.Count > 0 Then

            ' Column 4 holds the document number (result column 3); column 1 holds the first query
            ' column, which is blank for MultiOE documents.
            Dim tek_fid As Integer = DG.Item(4, DG.CurrentRow.Index).Value
            Dim max_fid As Integer
            Dim forma As MatEX_Prodazba_Ispratnica_Stavki
            Dim Prod As String
            Prod = DG.Item(1, DG.CurrentRow.Index).Value
            max_fid = 0

            Dim i As Integer
            ' Finds the highest document number among DG rows sharing the current row's column 1
            ' value, e.g. rows numbered 15, 16 and 17 give max_fid = 17. Only rows now in DG
            ' count, so the filters change which document is treated as the last one.
            For i = 0 To DG.Rows.Count - 1
                Dim sprej As Integer = DG.Item(4, i).Value
                ' Under Option Compare Text this string comparison ignores case, and all blank
                ' column 1 values fall into one group.
                If Prod = DG.Item(1, i).Value And sprej > max_fid Then
                    max_fid = sprej
                End If
            Next

            ' Only the highest number reaches Key_Update; in the example above, selecting 16 shows
            ' the warning and opens the document read-only.
            If tek_fid = max_fid Then
                Call Key_Update()
            Else
                ' The message depends on _gjuha(); "tr" and any unlisted value get the same text
                ' as "mk".
                If _gjuha() = "mk" Then
                    MsgBox("Промена на Постоечкиот Документ нее можен, само последниот документ може да се Промени , за да направите Корекции имате можност со Сторно Фактура. ", vbCritical, "ВНИМАНИЕ  !!!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Ndrimi i dokumentit nuk është i mundur, mundet vetë dokumenti i fundit të ndryshohet, Për të tjerat dokumenta keni vetëm mundësi të shfletoni. Për të kryer Ndryshime në fatura keni mundësinë Storno - Fatura", vbCritical, "ВНИМАНИЕ  !!!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Промена на Постоечкиот Документ нее можен, само последниот документ може да се Промени , за да направите Корекции имате можност со Сторно Фактура. ", vbCritical, "ВНИМАНИЕ  !!!!")
                Else
                    MsgBox("Промена на Постоечкиот Документ нее можен, само последниот документ може да се Промени , за да направите Корекции имате можност со Сторно Фактура. ", vbCritical, "ВНИМАНИЕ  !!!!")
                End If
                ' The read-only form receives the current row's FID (column 11), number, type,
                ' column 1 value, date, column 5, sub-client (column 19) and client code (column
                ' 6); DG is not reloaded afterwards.
                forma = New MatEX_Prodazba_Ispratnica_Stavki

                forma.Par_llojForme = "Display"

                forma.Par_OldFID = DG.Item(11, DG.CurrentRow.Index).Value
                forma.Par_BrDok = DG.Item(4, DG.CurrentRow.Index).Value
                forma.Par_TipDok = DG.Item(3, DG.CurrentRow.Index).Value
                forma.Par_ProdaznoMesto = DG.Item(1, DG.CurrentRow.Index).Value
                forma.Par_DatumOD = DG.Item(2, DG.CurrentRow.Index).Value
                forma.Par_FakturaBr = DG.Item(5, DG.CurrentRow.Index).Value
                forma.Par_SubKupuvac = DG.Item(19, DG.CurrentRow.Index).Value
                forma.Par_Kupuvac = DG.Item(6, DG.CurrentRow.Index).Value

                forma.ShowDialog()
            End If

        End If

    End Sub

    ''' <summary>
    ''' The update button goes through _Ndrim so both the setting and the last-document check apply.
    ''' </summary>
    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        Call _Ndrim()
    End Sub

End Class
