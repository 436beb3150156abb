Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the invoice lines from the delivery notes listed in Par_IspFakt. It copies their
    ''' lines into mat_stavki_isprat_temp, groups them by article code and appends one grid row per
    ''' article.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejIspratnice_Grup()

        Dim tmp As String
        Dim conn As MySqlConnection
        Dim cmd As New MySqlCommand


        ' The table is dropped and recreated on every call, so each run starts empty. It is
        ' TEMPORARY, so each connection has its own and two invoices built at the same time do not
        ' meet in it; the connection stays open through the steps below. DROP and CREATE are sent
        ' as two statements in one command.
        Dim DROP_tbl As String = " DROP TEMPORARY TABLE IF EXISTS mat_stavki_isprat_temp;" & _
            "CREATE TEMPORARY TABLE `mat_stavki_isprat_temp` (" & _
            "  `mat_Isprat_Out_ID` int(11) NOT NULL AUTO_INCREMENT," & _
            "  `Mat_Isprat_Out_Select` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_ProdMesto` varchar(6) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Kupuvac` varchar(6) DEFAULT ''," & _
            "  `Mat_Isprat_Out_TipDok` varchar(6) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Datum` datetime DEFAULT NULL," & _
            "  `Mat_Isprat_Out_BrDok` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_IspBr` varchar(50) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Rbr` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Sifra` varchar(6) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Naziv` varchar(150) DEFAULT ''," & _
            " `Mat_Isprat_Out_EdMera` varchar(50) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Kolicina` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_CenaBezDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_CenaSoDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_RabatPos` double DEFAULT '0'," & _
             "   `Mat_Isprat_Out_RabatDen` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_ProdCenaBezDDV` double DEFAULT '0'," & _
            " `Mat_Isprat_Out_ProdCenaSoDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_ProdIznosBezDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_ProdIznosSoDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_PresmDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Usluga` tinyint(4) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_DDVStapka` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_FID` varchar(50) DEFAULT ''," & _
            "  `Mat_Isprat_Out_User` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_DateTimeRec` datetime DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Faktura` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_RokDena` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_DatumDO` date DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Clen32` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Opis` varchar(100) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Opis_Art_Opis` varchar(500) DEFAULT ''," & _
            "  `Mat_Isprat_Out_GUI` varchar(40) DEFAULT ''," & _
            "  `Mat_Isprat_Out_PaketKol` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Valuta` varchar(30) DEFAULT ''," & _
            "   `Mat_Isprat_Out_Kurs` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Dev_Cena` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Dev_Iznos` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Kupuvac_Ime` varchar(150) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Kupuvac_Adresa` varchar(150) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Kupuvac_Mesto` varchar(150) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Komercialist` varchar(100) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Opis_Faktura` varchar(255) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Analitika` varchar(6) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Nab_Cena_BezDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Nab_Cena_SoDDV` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Rabnal` int(11) DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Rabnal_DataOD` date DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Rabnal_CasOD` time DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Rabnal_DataDO` date DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Rabnal_CasDO` time DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Rabnal_Lokacija` varchar(300) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Rabnal_Rabotnici` varchar(300) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Rabnal_Rabota` varchar(1000) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Col_Rok` varchar(100) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Col_Serija` varchar(100) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Kupuvac_ID` int(11) DEFAULT '0'," & _
            "   `Mat_Isprat_Out_Plan_Cena` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_Plan_Iznos` double DEFAULT '0'," & _
            "  `Mat_Isprat_Out_MultiOE` int(11) DEFAULT '0'," & _
            "  `Mat_Ispart_User_PRoizvod_IN` int(11) DEFAULT '0'," & _
            "  `Mat_Ispart_User_PRoizvod_IN_Datatime` datetime DEFAULT NULL," & _
            "  `Mat_Ispart_User_PRoizvod_OUT` int(11) DEFAULT '0'," & _
            "  `Mat_Ispart_User_PRoizvod_OUT_Datatime` datetime DEFAULT NULL," & _
            "  `Mat_Ispart_User_Suncer_OUT` int(11) DEFAULT '0'," & _
            "  `Mat_Ispart_User_Suncer_OUT_Datatime` datetime DEFAULT NULL," & _
            "  `Mat_Ispart_User_Feder_OUT` int(11) DEFAULT '0'," & _
            "  `Mat_Ispart_User_Feder_OUT_Datatime` datetime DEFAULT NULL," & _
            "  `Mat_Isprat_Out_Arhiv_Br` varchar(50) DEFAULT ''," & _
            "  `Mat_Isprat_Out_Edit` int(11) DEFAULT '0'," & _
            "  PRIMARY KEY (`mat_Isprat_Out_ID`)" & _
            ") ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8; "


        ' One connection is opened here and shared by every step, as the temporary table lives
        ' only on it; it is closed after the grouped read.
        conn = New MySqlConnection(My.Settings.DBConnStr)
        Try
            conn.Open()
            With cmd
                .CommandText = DROP_tbl
                .Connection = conn
                .ExecuteNonQuery()
            End With

        Catch ex As Exception
            ' A failed drop or create only shows a message; the inserts still run.
            MsgBox(ex.ToString)
        End Try

        For ii As Integer = 0 To UBound(Par_IspFakt)

            If chkbox_clen32.Checked = True Then
                ' VAT-exempt variant. Each "SoDDV" target is filled from its "BezDDV" source
                ' (CenaBezDDV twice, ProdCenaBezDDV twice, ProdIznosBezDDV twice), so with-VAT
                ' values equal net values. PresmDDV and DDVStapka are still copied unchanged.
                ' Values map to target columns by position, so both lists must stay the same
                ' length and order.
                tmp = " INSERT INTO mat_stavki_isprat_temp (Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, " & _
                "              Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera,  " & _
                "              Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, " & _
                "              Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " & _
                "              Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok) " & _
                "SELECT Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, " & _
                "Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera,  " & _
                "Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok  FROM mat_stavki_isprat_out ,  art  WHERE  Art_NrIntern = Mat_Isprat_Out_Sifra AND Mat_Isprat_Out_FID = @fid ORDER BY Mat_Isprat_Out_Sifra Asc;"

            Else
                ' The inner join with art drops any delivery-note line whose Sifra has no art row,
                ' in both variants.
                tmp = " INSERT INTO mat_stavki_isprat_temp (Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, " & _
                "              Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera,  " & _
                "              Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, " & _
                "              Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " & _
                "              Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok) " & _
                " SELECT Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, " & _
                "              Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera,  " & _
                "              Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, " & _
                "              Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " & _
                "              Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok " & _
                "              FROM mat_stavki_isprat_out ,  art " & _
                "              WHERE  Art_NrIntern = Mat_Isprat_Out_Sifra AND Mat_Isprat_Out_FID = @fid ORDER BY Mat_Isprat_Out_Sifra Asc;"
            End If

            Try

                With cmd
                    .CommandText = tmp
                    .Connection = conn
                    ' The same command object is reused on every pass, so the previous @fid must
                    ' be removed before it is added again.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@fid", Par_IspFakt(ii))
                    .ExecuteNonQuery()
                End With

            Catch ex As Exception
                ' A failure for one FID only shows a message, and the loop continues with the next
                ' FID.
                MsgBox(ex.ToString)
            End Try

        Next

        ' Only the quantity is summed. Every other non-aggregated column comes from one row of the
        ' group, so different prices or discounts for the same article on different notes are not
        ' combined. With ONLY_FULL_GROUP_BY enabled, MySQL rejects this query.
        tmp = "  SELECT Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, " & _
                "              Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Rbr, Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera,  " & _
                "              SUM(Mat_Isprat_Out_Kolicina), Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, Mat_Isprat_Out_ProdCenaBezDDV, " & _
                "              Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " & _
                "              Mat_Isprat_Out_FID, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_PaketKol, Art_Paket_Sasia, Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok " & _
                "              ,Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar FROM mat_stavki_isprat_temp ,  art " & _
                "              WHERE  Art_NrIntern = Mat_Isprat_Out_Sifra GROUP BY Mat_Isprat_Out_Sifra ORDER BY Mat_Isprat_Out_Sifra Asc;"

        Dim dt As DataTable
        Dim adapter As MySqlDataAdapter


        Try

            dt = New DataTable
            dt.Clear()
            adapter = New MySqlDataAdapter(tmp, conn)
            adapter.Fill(dt)
            conn.Close()

            ' An empty result leaves the grid and the description box untouched.
            If dt.Rows.Count > 0 Then

                For ii As Integer = 0 To dt.Rows.Count - 1
                    DG.Rows.Insert(ii)

                    ' Cells are read by position in the SELECT list above. Grid columns 0 to 13
                    ' take result columns 9 to 22, in order. Grid column 4 gets result column 13,
                    ' the summed quantity. Reordering the SELECT shifts every mapping here.
                    DG.Item(0, ii).Value = dt.Rows(ii).Item(9)
                    DG.Item(1, ii).Value = dt.Rows(ii).Item(10)
                    DG.Item(2, ii).Value = dt.Rows(ii).Item(11)
                    DG.Item(3, ii).Value = dt.Rows(ii).Item(12)
                    DG.Item(4, ii).Value = dt.Rows(ii).Item(13)
                    DG.Item(5, ii).Value = dt.Rows(ii).Item(14)
                    DG.Item(6, ii).Value = dt.Rows(ii).Item(15)
                    DG.Item(7, ii).Value = dt.Rows(ii).Item(16)
                    DG.Item(8, ii).Value = dt.Rows(ii).Item(17)
                    DG.Item(9, ii).Value = dt.Rows(ii).Item(18)
                    DG.Item(10, ii).Value = dt.Rows(ii).Item(19)
                    DG.Item(11, ii).Value = dt.Rows(ii).Item(20)
                    DG.Item(12, ii).Value = dt.Rows(ii).Item(21)
                    DG.Item(13, ii).Value = dt.Rows(ii).Item(22)

                    ' Result column 23 is Mat_Isprat_Out_Usluga. Zero becomes False and any other
                    ' value becomes True.
                    If dt.Rows(ii).Item(23) = 0 Then
                        DG.Item(14, ii).Value = False
                    Else
                        DG.Item(14, ii).Value = True
                    End If

                    DG.Item(15, ii).Value = dt.Rows(ii).Item(24)
                    ' Result columns 34 and 35 are the art supplier prices without and with VAT.
                    DG.Item(17, ii).Value = dt.Rows(ii).Item(34)
                    DG.Item(18, ii).Value = dt.Rows(ii).Item(35)
                    ' Grid columns 22, 23 and 24 receive the article description, the package
                    ' quantity from the delivery note, and Art_Paket_Sasia.
                    DG.Item(22, ii).Value = dt.Rows(ii).Item(26)
                    DG.Item(23, ii).Value = dt.Rows(ii).Item(27)
                    DG.Item(24, ii).Value = dt.Rows(ii).Item(28)
                    ' This is overwritten on every row, so the description box ends up holding the
                    ' last grouped row's invoice description.
                    txt_fakturaOpis.Text = dt.Rows(ii).Item(29).ToString()
                    ' Result columns 32 and 33 are Art_Cmimi_Pakic_DDV and Art_Cmimi_Pakic.
                    DG.Item(25, ii).Value = dt.Rows(ii).Item(32)
                    DG.Item(26, ii).Value = dt.Rows(ii).Item(33)

                    ' Result column 30 is the batch and 31 is the expiry.
                    DG.Item(29, ii).Value = dt.Rows(ii).Item(30)
                    DG.Item(30, ii).Value = dt.Rows(ii).Item(31)

                    ' Column 35 is column 20 divided by the Art_Paket_Sasia value in column 24,
                    ' passed through NUmDec2 with 2. For example, 45 / 12 = 3.75. A zero, NULL or
                    ' non-numeric column 24 gives 0 instead of dividing.
                    If IsNumeric(DG.Item(24, ii).Value) Then
                        If DG.Item(24, ii).Value = 0 Then
                            DG.Item(35, ii).Value = 0
                        Else
                            DG.Item(35, ii).Value = NUmDec2(NotNull(DG.Item(20, ii).Value, 0) / NotNull(DG.Item(24, ii).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, ii).Value = 0
                    End If

                    DG.Item(36, ii).Value = dt.Rows(ii).Item(36)


                    ' Called with the row index only after the row's cells are filled, so it sees
                    ' this row's values. Keep it after the assignments above.
                    Matematika_DDVMK_4(ii)
                    _Kalkulo_Deviza(ii)

                Next
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            conn.Dispose()
        End Try
    End Sub


End Class
