' Fills rows of the invoice item grid DG from POS data and completes each row from the article
' tables. lexo_te_DhenatprejPOS copies up to 200 entries of Pos_Isp_Faktura_Values into the grid:
' article number in column 1, quantity in 4, price in 6 and discount percent in 7. ArtID_Kerko_POS
' reads those same columns back. So they must be set before it runs on a row. It then looks the
' article up and writes name, unit, prices, VAT and stock into the row.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on grid row i. A missing article leaves the row as it is.
    ''' </summary>
    Private Sub ArtID_Kerko_POS(ByVal artikulli_id As String, ByVal i As Integer)
        Dim Cmimi_Pakic, Cmimi_Kontabel, Cmimi_Pakic_Stavke, Rabati, Cmimi_Pakic_Rabatuar, Cmimi_Shites_Gar As Double
        Dim conn As New MySqlConnection
        Dim da As MySqlDataAdapter
        Dim ds As DataTable = New DataTable
        Dim sSQL As String

        conn.ConnectionString = My.Settings.DBConnStr
        Dim Tats, Sasia As Double
        sSQL = (" SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " & _
                "art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
                " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar " & _
                "FROM 	art, 	llojtatimesh   " & _
                "WHERE 	art.Art_NrIntern = @artikulli_id" & _
                "  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID ")
        ' The connection opens outside the Try, so a failed open leaves this method before any
        ' grid value changes.
        conn.Open()
        Try
        da = New MySqlDataAdapter(sSQL, conn)
        da.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        da.Fill(ds)
        Finally
        conn.Close()
        End Try
        If ds.Rows.Count <> 0 Then
            ' Column 6 is read before anything in the row is overwritten. It is also written back
            ' unchanged in column 25.
            Cmimi_Kontabel = DG.Item(6, i).Value

            If DDVMK = True Then
                ' Item(11) is Tatim_Perqin, the VAT rate. Example: a price of 118 at 18% gives a
                ' net price of 100.
                Cmimi_Pakic_Stavke = Cmimi_Kontabel / ((ds.Rows(0).Item(11) / 100) + 1)
                Tats = ds.Rows(0).Item(11)
            Else
                Cmimi_Pakic_Stavke = Cmimi_Kontabel
                Tats = 0
            End If


            ' Column 7 holds a discount percentage, not an amount.
            Cmimi_Shites_Gar = DG.Item(7, i).Value
            Sasia = DG.Item(4, i).Value
            ' Result indexes follow the SELECT order: 1 is Art_NrIntern, 2 is Art_Emri and 4 is
            ' Art_Njesia.
            DG.Item(1, i).Value = ds.Rows(0).Item(1)
            DG.Item(2, i).Value = ds.Rows(0).Item(2)
            DG.Item(3, i).Value = ds.Rows(0).Item(4)
            DG.Item(5, i).Value = Cmimi_Pakic_Stavke
            DG.Item(6, i).Value = Cmimi_Kontabel
            DG.Item(7, i).Value = Cmimi_Shites_Gar
            DG.Item(7, i).Value = Cmimi_Shites_Gar

            ' The discount is a percentage of the net line amount. Continuing the example with
            ' quantity 2 and 10 in column 7: 100 × 2 × 10 / 100 = 20.
            Rabati = ((Cmimi_Pakic_Stavke * Sasia * Cmimi_Shites_Gar) / 100)
            DG.Item(8, i).Value = Rabati
            ' Columns 9 to 13 hold net unit price, gross unit price, net line, gross line and the
            ' VAT amount. Continuing the example at 18%: 90, 106.2, 180, 212.4, 32.4. A quantity of
            ' 0 is not divided by: the unit prices come from the price and the percentage, and
            ' columns 11 to 13 are 0.
            If Sasia <> 0 Then
            DG.Item(9, i).Value = (((Cmimi_Pakic_Stavke * Sasia) - Rabati) / Sasia)
            DG.Item(10, i).Value = (((Cmimi_Pakic_Stavke * Sasia) - Rabati) / Sasia) * ((Tats / 100) + 1)
            DG.Item(11, i).Value = (((Cmimi_Pakic_Stavke * Sasia) - Rabati) / Sasia) * Sasia
            DG.Item(12, i).Value = ((((Cmimi_Pakic_Stavke * Sasia) - Rabati) / Sasia) * ((Tats / 100) + 1)) * Sasia
            DG.Item(13, i).Value = ((((Cmimi_Pakic_Stavke * Sasia) - Rabati) / Sasia) * ((Tats / 100) + 1)) * Sasia - ((((Cmimi_Pakic_Stavke * Sasia) - Rabati) / Sasia) * Sasia)
            Else
                DG.Item(9, i).Value = Cmimi_Pakic_Stavke * (1 - Cmimi_Shites_Gar / 100)
                DG.Item(10, i).Value = Cmimi_Pakic_Stavke * (1 - Cmimi_Shites_Gar / 100) * ((Tats / 100) + 1)
                DG.Item(11, i).Value = 0
                DG.Item(12, i).Value = 0
                DG.Item(13, i).Value = 0
            End If
            DG.Item(14, i).Value = False
            If DDVMK = True Then
                ' Column 15 repeats the rate used above. It is 0 when DDVMK is off, which matches
                ' Tats.
                DG.Item(15, i).Value = ds.Rows(0).Item(11)
            Else
                DG.Item(15, i).Value = 0
            End If
            ' Item 0 is Art_ID, 7 and 8 are the supplier prices without and with VAT, 10 is
            ' Art_Sherbim and 9 is Art_MK.
            DG.Item(16, i).Value = ds.Rows(0).Item(0)
            DG.Item(17, i).Value = ds.Rows(0).Item(7)
            DG.Item(18, i).Value = ds.Rows(0).Item(8)
            DG.Item(19, i).Value = ds.Rows(0).Item(10)
            DG.Item(21, i).Value = ds.Rows(0).Item(9)
            ' The current stock is looked up by the account in txt_PR1_konto and the article's
            ' internal number.
            DG.Item(20, i).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, ds.Rows(0).Item(1))
            DG.Item(23, i).Value = 0
            ' Item 14 is Art_Paket_Sasia and item 15 (column 36) is Art_Cmim_Shites_Gar.
            DG.Item(24, i).Value = ds.Rows(0).Item(14)
            DG.Item(25, i).Value = Cmimi_Kontabel
            DG.Item(26, i).Value = Cmimi_Pakic_Stavke
            DG.Item(36, i).Value = ds.Rows(0).Item(15)
        End If
    End Sub

    ''' <summary>
    ''' Each slot of Pos_Isp_Faktura_Values is copied into grid row i, so the slot and row indexes
    ''' stay the same. Any exception ends the copy with no message, and the rows filled so far stay.
    ''' </summary>
    Public Sub lexo_te_DhenatprejPOS()
        Try
            Dim i, j As Integer
            For i = 0 To 199
                ' A 0 in the first field marks an empty slot. It is skipped, but later slots are
                ' still read.
                If Pos_Isp_Faktura_Values(i, 0) = 0 Then
                    GoTo vazhdo
                End If
                DG.Rows.Insert(i)
                ' The line number (column 0, saved as Rbr), as DG_RowEnter gives it.
                DG.Item(0, i).Value = i + 1
                ' Fields 0 to 3 go to columns 1, 4, 6 and 7, the columns ArtID_Kerko_POS reads.
                For j = 0 To 3
                    Select Case j
                        Case 0
                            DG.Item(1, i).Value = Pos_Isp_Faktura_Values(i, j)
                        Case 1
                            DG.Item(4, i).Value = Pos_Isp_Faktura_Values(i, j)
                        Case 2
                            DG.Item(6, i).Value = Pos_Isp_Faktura_Values(i, j)
                        Case 3
                            DG.Item(7, i).Value = Pos_Isp_Faktura_Values(i, j)
                    End Select

                Next j
vazhdo:
            Next i
        Catch ex As Exception
        End Try
    End Sub
End Class
