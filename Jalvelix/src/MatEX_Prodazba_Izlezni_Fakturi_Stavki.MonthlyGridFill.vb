' Reloads grid DG with every stored line of one outgoing document, selected from mat_stavki_out by
' its Mat_Stavki_Out_GUI value, and copies that document's header values into the form's controls.
' Each result row is copied by column position into a new grid row, then a ratio goes into column
' 35 and _Kalkulo_Deviza runs for that row. Option Compare Text makes string comparisons in this
' file case-insensitive.
Option Compare Text

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    Public Sub _Mbushe_DG_Mesecno(ByVal OldFIDGUI As String)

        ' Clearing first lets the loop insert at index k, so the grid ends with exactly the
        ' query's rows in query order; with no match it stays empty.
        DG.Rows.Clear()

        ' The loop reads results by position, so this column order must not change: index 23 is
        ' Usluga, 27 the GUI, 29 the art package quantity, and 32 to 34 client ID, month and year.
        ' Mat_Stavki_Out_Kupuvac is selected twice, at 1 and 31.
        Dim Str As String = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, mat_stavki_out.Mat_Stavki_Out_Kupuvac, mat_stavki_out.Mat_Stavki_Out_TipDok, mat_stavki_out.Mat_Stavki_Out_Datum, " & _
                                 " mat_stavki_out.Mat_Stavki_Out_Rok, mat_stavki_out.Mat_Stavki_Out_DatumDO, mat_stavki_out.Mat_Stavki_Out_BrDok, mat_stavki_out.Mat_Stavki_Out_BrFakt, mat_stavki_out.Mat_Stavki_Out_Clen32, " & _
                                 " mat_stavki_out.Mat_Stavki_Out_Rbr, mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, mat_stavki_out.Mat_Stavki_Out_EdMera, mat_stavki_out.Mat_Stavki_Out_Kolicina, " & _
                                 " mat_stavki_out.Mat_Stavki_Out_CenaBezDDV, mat_stavki_out.Mat_Stavki_Out_CenaSoDDV, mat_stavki_out.Mat_Stavki_Out_RabatPos, mat_stavki_out.Mat_Stavki_Out_RabatDen, mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, " & _
                                 " mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, mat_stavki_out.Mat_Stavki_Out_IznosBezDDV, mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, mat_stavki_out.Mat_Stavki_Out_PresDDV, mat_stavki_out.Mat_Stavki_Out_Usluga, " & _
                                 " mat_stavki_out.Mat_Stavki_Out_DDVStapka, ( select art.Art_MK from art Where art.Art_NrIntern = mat_stavki_out.Mat_Stavki_Out_Sifra), Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_PaketKol, " & _
                                 " (SELECT Art_Paket_Sasia FROM art WHERE Mat_Stavki_Out_Sifra = Art_NrIntern), Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_KlientID, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina " & _
                                 " FROM mat_stavki_out WHERE  Mat_Stavki_Out_GUI= @OldFIDGUI "


        Try

            Dim cnn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim DT As New DataTable
            cnn.Open()
            DT.Clear()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim adp As New MySql.Data.MySqlClient.MySqlDataAdapter(Str, cnn)
            ' The GUI goes in as a parameter, not concatenated into the SQL text.
            adp.SelectCommand.Parameters.AddWithValue("@OldFIDGUI", OldFIDGUI)
            ' The Finally closes the connection even when Fill throws; the exception then reaches
            ' the outer Catch.
            Try
            adp.Fill(DT)
            Finally
            cnn.Close()
            End Try

            If DT.Rows.Count > 0 Then
                For k As Integer = 0 To DT.Rows.Count - 1
                    DG.Rows.Insert(k)
                    DG.Item(0, k).Value = DT.Rows(k).Item(9)
                    DG.Item(1, k).Value = DT.Rows(k).Item(10)
                    DG.Item(2, k).Value = DT.Rows(k).Item(11)
                    DG.Item(3, k).Value = DT.Rows(k).Item(12)
                    DG.Item(4, k).Value = DT.Rows(k).Item(13)
                    DG.Item(5, k).Value = DT.Rows(k).Item(14)
                    DG.Item(6, k).Value = DT.Rows(k).Item(15)
                    DG.Item(7, k).Value = DT.Rows(k).Item(16)
                    DG.Item(8, k).Value = DT.Rows(k).Item(17)
                    DG.Item(9, k).Value = DT.Rows(k).Item(18)
                    DG.Item(10, k).Value = DT.Rows(k).Item(19)
                    DG.Item(11, k).Value = DT.Rows(k).Item(20)
                    DG.Item(12, k).Value = DT.Rows(k).Item(21)
                    DG.Item(13, k).Value = DT.Rows(k).Item(22)
                    ' Usluga is read as a number: 0 unchecks the column 14 cell and any other
                    ' value checks it.
                    If DT.Rows(k).Item(23) = 0 Then
                        DG.Item(14, k).Value = False
                    Else
                        DG.Item(14, k).Value = True
                    End If
                    DG.Item(15, k).Value = DT.Rows(k).Item(24)
                    DG.Item(21, k).Value = DT.Rows(k).Item(25)
                    DG.Item(22, k).Value = DT.Rows(k).Item(26)
                    DG.Item(23, k).Value = DT.Rows(k).Item(28)
                    DG.Item(24, k).Value = DT.Rows(k).Item(29)
                    ' The header controls and the three fields below are rewritten on every pass,
                    ' so after the loop they hold the last row's values.
                    txt_GUI.Text = DT.Rows(k).Item(27)
                    txt_Br_Dok.Value = DT.Rows(k).Item(6)
                    txt_Faktura_BR.Value = DT.Rows(k).Item(7)
                    txt_Kup_Konto.Text = DT.Rows(k).Item(31)
                    txt_Kup_Emri.Text = DT.Rows(k).Item(30)
                    cmb_DataOD.Value = DT.Rows(k).Item(3)
                    txt_Rok_dena.Value = DT.Rows(k).Item(4)
                    cmb_DatumDO.Value = DT.Rows(k).Item(5)

                    _Klinet_ID = DT.Rows(k).Item(32)
                    _MesecnoMesec = DT.Rows(k).Item(33)
                    _MesecnoGodina = DT.Rows(k).Item(34)
                    ' Column 35 is column 20 divided by the package quantity in column 24, passed
                    ' to NUmDec2 with 2; for example 100 and 4 give 25. A zero or non-numeric
                    ' quantity yields 0, so no division by zero occurs.
                    If IsNumeric(DG.Item(24, k).Value) Then
                        If DG.Item(24, k).Value = 0 Then
                            DG.Item(35, k).Value = 0
                        Else
                            DG.Item(35, k).Value = NUmDec2(NotNull(DG.Item(20, k).Value, 0) / NotNull(DG.Item(24, k).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, k).Value = 0
                    End If
                    DG.Item(36, k).Value = 0
                    ' Runs only after every cell of row k is set and column 36 is reset to 0.
                    _Kalkulo_Deviza(k)
                Next
            End If
        Catch ex As Exception
            ' Any failure shows the full exception text, and rows already inserted stay in the
            ' grid.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
