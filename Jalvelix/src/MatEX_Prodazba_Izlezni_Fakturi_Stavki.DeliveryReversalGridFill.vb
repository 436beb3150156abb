Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.DateTime
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.Reporting
Imports System.Linq
Imports System.Management
Imports System.Math
Imports System.Data
Imports Telerik.ReportViewer.WinForms
Imports Telerik.WinControls.UI
Imports Jalvelix.DateTimeConvertor


Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the item grid from the delivery-note lines that match both OldFID and brdok, in Rbr
    ''' order. Every row needs a matching article, because the query joins on Art_NrIntern.
    ''' </summary>
    Public Sub Update_Mbushe_DG_From_Ispratnica(ByVal OldFID As String, ByVal brdok As String)
        Dim ad As MySqlDataAdapter
        Dim _sSQLcmd As String
        Dim dt As DataTable
        Dim i As Integer
        Dim cmd As MySqlCommand
        Dim cnn As MySqlConnection
        ' The grid is cleared first, so loading again replaces the rows instead of appending to
        ' them.
        DG.Rows.Clear()
        ' The query's column order is what the Item(n) indexes below depend on. Query column 20
        ' and columns 25 and 26 are constants, query column 31 is Art_TipCena and 32 the
        ' planned supplier price.
        _sSQLcmd = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, mat_stavki_isprat_out.Mat_Isprat_Out_Naziv, mat_stavki_isprat_out.Mat_Isprat_Out_EdMera, mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina, mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, mat_stavki_isprat_out.Mat_Isprat_Out_Usluga, mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, (SELECT art.Art_ID from ART where art.Art_NrIntern = Mat_Isprat_Out_Sifra), (SELECT art.Art_Cmimi_Furnizues from ART where art.Art_NrIntern = Mat_Isprat_Out_Sifra),  (SELECT art.Art_Cmimi_Furnizues_DDV from ART where art.Art_NrIntern = Mat_Isprat_Out_Sifra), (SELECT art.Art_Sherbim from ART where art.Art_NrIntern = Mat_Isprat_Out_Sifra), 0 AS Momentalna_Zaliha, (SELECT art.Art_MK from ART where art.Art_NrIntern = Mat_Isprat_Out_Sifra), mat_stavki_isprat_out.Mat_Isprat_Out_Opis_Art_Opis, mat_stavki_isprat_out.Mat_Isprat_Out_PaketKol, (SELECT art.Art_Paket_Sasia from ART where art.Art_NrIntern = Mat_Isprat_Out_Sifra),0 , 0, mat_stavki_isprat_out.Mat_Isprat_Out_GUI, mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist, mat_stavki_isprat_out.Mat_Isprat_Out_Opis_Faktura, Art_Cmim_Shites_Gar, Art_TipCena, Art_Cmimi_Plan_Furn FROM mat_stavki_isprat_out, art  WHERE Mat_Isprat_Out_Sifra = Art_NrIntern AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID AND mat_stavki_isprat_out.Mat_Isprat_Out_BrDok = @brdok  ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"
        Try
            cnn = New MySqlConnection(My.Settings.DBConnStr)
            dt = New DataTable
            cnn.Open()
            dt.Clear()
            cmd = New MySqlCommand
            ad = New MySqlDataAdapter(_sSQLcmd, cnn)
            ad.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            ad.SelectCommand.Parameters.AddWithValue("@brdok", brdok)
            ad.Fill(dt)
            cnn.Close()
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dt.Rows(i).Item(0) 'ReDni
                    DG.Item(1, i).Value = dt.Rows(i).Item(1)
                    DG.Item(2, i).Value = dt.Rows(i).Item(2)
                    DG.Item(3, i).Value = dt.Rows(i).Item(3)
                    DG.Item(4, i).Value = dt.Rows(i).Item(4)
                    DG.Item(5, i).Value = dt.Rows(i).Item(5)
                    DG.Item(6, i).Value = dt.Rows(i).Item(6)
                    DG.Item(7, i).Value = dt.Rows(i).Item(7)
                    DG.Item(8, i).Value = dt.Rows(i).Item(8)
                    DG.Item(9, i).Value = dt.Rows(i).Item(9)
                    DG.Item(10, i).Value = dt.Rows(i).Item(10)
                    DG.Item(11, i).Value = dt.Rows(i).Item(11)
                    DG.Item(12, i).Value = dt.Rows(i).Item(12)
                    DG.Item(13, i).Value = dt.Rows(i).Item(13)
                    ' When Par_VetUsluga is 1, every row is flagged as a service and the stored
                    ' Usluga value is ignored. Otherwise any nonzero Usluga counts as a service.
                    If Par_VetUsluga = 1 Then
                        DG.Item(14, i).Value = True
                    Else
                        If dt.Rows(i).Item(14) = 0 Then
                            DG.Item(14, i).Value = False
                        Else
                            DG.Item(14, i).Value = True
                        End If
                    End If

                    DG.Item(15, i).Value = dt.Rows(i).Item(15)
                    DG.Item(16, i).Value = dt.Rows(i).Item(16)

                    ' The article's costing tag decides how cost columns 17 and 18 are filled, and
                    ' column 37 keeps the tag itself.
                    If NotNull(dt.Rows(i).Item(31), "") = "PROS" Then
                        DG.Item(17, i).Value = Prosecna_Nabavna_Cena(dt.Rows(i).Item(1), txt_PR1_konto.Text, CDate(cmb_DataOD.Value).Year)
                        ' The cost with VAT is the average cost scaled by the VAT rate in column
                        ' 15, e.g. 100 at a rate of 18 gives 100 * 1.18 = 118.
                        DG.Item(18, i).Value = Prosecna_Nabavna_Cena(dt.Rows(i).Item(1), txt_PR1_konto.Text, CDate(cmb_DataOD.Value).Year) * ((DG.Item(15, i).Value / 100) + 1)
                        DG.Item(37, i).Value = NotNull(dt.Rows(i).Item(31), "")
                    Else
                        If NotNull(dt.Rows(i).Item(31), "") = "FIFO" Then
                            DG.Item(37, i).Value = NotNull(dt.Rows(i).Item(31), "")
                            DG.Item(4, i).Value = 0

                        Else
                            If NotNull(dt.Rows(i).Item(31), "") = "LIFO" Then
                                DG.Item(17, i).Value = dt.Rows(i).Item(17) 'Nabavna Cena
                                DG.Item(18, i).Value = dt.Rows(i).Item(18) 'Nabavna Cena so DDV
                                DG.Item(37, i).Value = NotNull(dt.Rows(i).Item(31), "")
                            Else
                                If NotNull(dt.Rows(i).Item(31), "") = "PLAN" Then
                                    DG.Item(17, i).Value = dt.Rows(i).Item(32)
                                    DG.Item(18, i).Value = dt.Rows(i).Item(32)
                                    DG.Item(37, i).Value = NotNull(dt.Rows(i).Item(31), "")
                                Else
                                    DG.Item(17, i).Value = dt.Rows(i).Item(17)
                                    DG.Item(18, i).Value = dt.Rows(i).Item(18)
                                    DG.Item(37, i).Value = NotNull(dt.Rows(i).Item(31), "")
                                End If
                            End If
                        End If
                    End If

                    ' Column 19 follows the same Par_VetUsluga override. Otherwise it takes the
                    ' article's Art_Sherbim value.
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, i).Value = 1
                    Else
                        DG.Item(19, i).Value = dt.Rows(i).Item(19)
                    End If

                    DG.Item(21, i).Value = dt.Rows(i).Item(21)
                    DG.Item(22, i).Value = dt.Rows(i).Item(22)
                    DG.Item(23, i).Value = dt.Rows(i).Item(23)
                    DG.Item(24, i).Value = dt.Rows(i).Item(24)
                    DG.Item(25, i).Value = dt.Rows(i).Item(25)
                    DG.Item(26, i).Value = dt.Rows(i).Item(26)
                    ' These header fields are overwritten on every row, so the values from the
                    ' last line in Rbr order are the ones left on the form.
                    txt_GUI.Text = dt.Rows(i).Item(27)
                    cmb_komercialist.Value = dt.Rows(i).Item(28)
                    txt_fakturaOpis.Text = dt.Rows(i).Item(29).ToString()

                    ' Column 35 is column 20 divided by the package size in column 24, e.g. 24 /
                    ' 12 = 2. It is set to 0 when the package size is 0 or not numeric, so a
                    ' division by zero never happens.
                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(35, i).Value = 0
                        Else
                            DG.Item(35, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, i).Value = 0
                    End If

                    ' Column 36 gets Art_Cmim_Shites_Gar from the article.
                    DG.Item(36, i).Value = dt.Rows(i).Item(30)
                    ' This runs only after every cell of row i has been set.
                    _Kalkulo_Deviza(i)
                Next
            End If
        Catch ex As Exception
            ' Any failure is shown as a message, and the grid keeps whatever rows were inserted
            ' before the error.
            MsgBox(ex.ToString)
        Finally
            If cnn IsNot Nothing Then cnn.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Fills the grid from the lines of invoice OldFID as a reversal, with quantities and amounts
    ''' negated so that posting it cancels the original.
    ''' </summary>
    Public Sub Update_Storno_Mbushe_DG(ByVal OldFID As String, ByVal tipdok As String)
        Dim ad As MySqlDataAdapter
        Dim _sSQLcmd As String
        Dim dt As DataTable
        Dim i As Integer
        Dim cmd As MySqlCommand
        Dim cnn As MySqlConnection
        DG.Rows.Clear()
        ' Query columns 0 to 8 are header fields of the line. The item data starts at query column
        ' 9, which is why the indexes below are shifted from the grid columns.
        _sSQLcmd = " SELECT Mat_Stavki_Out_ProdMesto,Mat_Stavki_Out_Kupuvac,Mat_Stavki_Out_TipDok,Mat_Stavki_Out_Datum,Mat_Stavki_Out_Rok,Mat_Stavki_Out_DatumDO,Mat_Stavki_Out_BrDok,Mat_Stavki_Out_BrFakt,Mat_Stavki_Out_Clen32,Mat_Stavki_Out_Rbr,Mat_Stavki_Out_Sifra,Mat_Stavki_Out_Naziv,Mat_Stavki_Out_EdMera,Mat_Stavki_Out_Kolicina,Mat_Stavki_Out_CenaBezDDV,Mat_Stavki_Out_CenaSoDDV,Mat_Stavki_Out_RabatPos,Mat_Stavki_Out_RabatDen,Mat_Stavki_Out_ProCenaBezDDV,  Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, mat_stavki_out.Mat_Stavki_Out_Usluga, mat_stavki_out.Mat_Stavki_Out_DDVStapka, Art_MK, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_PaketKol, Art_Paket_Sasia, Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Opis_Faktura, Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, Art_Cmimi_Plan_Furn,(Art_Cmimi_Plan_Furn * Mat_Stavki_Out_Kolicina),  Art_Cmimi_Pakic_DDV, Art_Cmimi_Pakic, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV, Art_Cmim_Shites_Gar  FROM mat_stavki_out, art  WHERE Mat_Stavki_Out_Sifra = Art_NrIntern AND Mat_Stavki_Out_FID = @OldFID ORDER BY Mat_Stavki_Out_Rbr ASC; "

        Try
            cnn = New MySqlConnection(My.Settings.DBConnStr)
            dt = New DataTable
            cnn.Open()
            dt.Clear()
            cmd = New MySqlCommand
            ad = New MySqlDataAdapter(_sSQLcmd, cnn)
            ad.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            ad.Fill(dt)
            cnn.Close()
            If dt.Rows.Count > 0 Then
                For i = 0 To dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dt.Rows(i).Item(9) 'ReDni
                    DG.Item(1, i).Value = dt.Rows(i).Item(10)
                    DG.Item(2, i).Value = dt.Rows(i).Item(11)
                    DG.Item(3, i).Value = dt.Rows(i).Item(12)
                    ' Columns 4 to 13 are the original values times -1, e.g. quantity 5 and amount
                    ' 500 become -5 and -500.
                    DG.Item(4, i).Value = dt.Rows(i).Item(13) * -1
                    DG.Item(5, i).Value = dt.Rows(i).Item(14) * -1
                    DG.Item(6, i).Value = dt.Rows(i).Item(15) * -1
                    DG.Item(7, i).Value = dt.Rows(i).Item(16) * -1
                    DG.Item(8, i).Value = dt.Rows(i).Item(17) * -1
                    DG.Item(9, i).Value = dt.Rows(i).Item(18) * -1
                    DG.Item(10, i).Value = dt.Rows(i).Item(19) * -1
                    DG.Item(11, i).Value = dt.Rows(i).Item(20) * -1
                    DG.Item(12, i).Value = dt.Rows(i).Item(21) * -1
                    DG.Item(13, i).Value = dt.Rows(i).Item(22) * -1

                    If Par_VetUsluga = 1 Then
                        DG.Item(14, i).Value = True
                    Else
                        If dt.Rows(i).Item(23) = 0 Then
                            DG.Item(14, i).Value = False
                        Else
                            DG.Item(14, i).Value = True
                        End If
                    End If

                    DG.Item(15, i).Value = dt.Rows(i).Item(24)
                    ' The cost prices come from the article's current supplier prices, not from
                    ' the original line.
                    DG.Item(17, i).Value = dt.Rows(i).Item(38)
                    DG.Item(18, i).Value = dt.Rows(i).Item(39)
                    DG.Item(21, i).Value = dt.Rows(i).Item(25)
                    DG.Item(22, i).Value = dt.Rows(i).Item(26)
                    ' Column 24 receives the package size (Art_Paket_Sasia), which the column 35
                    ' ratio below divides by.
                    DG.Item(23, i).Value = dt.Rows(i).Item(28)
                    DG.Item(24, i).Value = dt.Rows(i).Item(29)
                    ' As in the delivery-note load, the last line's values are the ones left in
                    ' these header fields.
                    txt_GUI.Text = dt.Rows(i).Item(27)
                    cmb_komercialist.Value = dt.Rows(i).Item(30)
                    txt_fakturaOpis.Text = dt.Rows(i).Item(31)

                    DG.Item(25, i).Value = dt.Rows(i).Item(36)
                    DG.Item(26, i).Value = dt.Rows(i).Item(37)
                    DG.Item(29, i).Value = dt.Rows(i).Item(32)
                    DG.Item(30, i).Value = dt.Rows(i).Item(33)
                    DG.Item(31, i).Value = dt.Rows(i).Item(34)
                    ' Column 32 is the planned supplier price times the original quantity,
                    ' negated, e.g. 10 * 5 = 50 stored as -50.
                    DG.Item(32, i).Value = dt.Rows(i).Item(35) * -1
                    If Par_VetUsluga = 1 Then
                        DG.Item(19, i).Value = 1
                    Else
                        ' Without the override, column 19 takes the line's own Usluga flag, the
                        ' same source as column 14.
                        DG.Item(19, i).Value = dt.Rows(i).Item(23)
                    End If
                    ' Columns 33 and 34 are filled only when Par_MultiOE is 1. Column 33 gets the
                    ' line's ProdMesto, and column 34 gets what _kthe_Org_Ed_Emrin returns for it.
                    ' Otherwise both hold empty strings.
                    If Par_MultiOE = 1 Then
                        DG.Item(33, i).Value = dt.Rows(i).Item(0)
                        DG.Item(34, i).Value = _kthe_Org_Ed_Emrin(dt.Rows(i).Item(0))
                    Else
                        DG.Item(33, i).Value = ""
                        DG.Item(34, i).Value = ""
                    End If

                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(35, i).Value = 0
                        Else
                            DG.Item(35, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, i).Value = 0
                    End If

                    ' Column 36 gets Art_Cmim_Shites_Gar from the article.
                    DG.Item(36, i).Value = dt.Rows(i).Item(40)
                    _Kalkulo_Deviza(i)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If cnn IsNot Nothing Then cnn.Dispose()
        End Try
    End Sub

End Class
