' Fills the current grid row with an article's data when it is moved from one organisational unit
' to another. _Art_ID_Prenos picks the single-unit or the multi-unit path from a setting. The
' multi-unit path reads the article's unit prices, VAT rate and source-unit stock from MySQL. It
' then writes net and gross prices, VAT differences, copies of those values and a margin
' percentage into fixed column indexes of DG. Option Compare Text makes string comparisons in this
' file case-insensitive.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

#Region "G over HERE"
    ''' <summary>
    ''' The article's internal number goes to one of two loaders. A Prg_Cena_Org_ED of 0 uses the
    ''' single-unit loader. Any other value passes the two account text boxes as the source and
    ''' destination units.
    ''' </summary>
    Public Sub _Art_ID_Prenos(ByVal artikulli_ID As String)

        If My.Settings.Prg_Cena_Org_ED = 0 Then
            _Art_ID_Prenos_1OE(artikulli_ID)
        Else
            _Art_ID_Prenos_MultiOE(artikulli_ID, txt_PR1_konto.Text, txt_Dob_Konto.Text)
        End If

    End Sub


#End Region


    ''' <summary>
    ''' artikulli_ID is matched against Art_NrIntern, not Art_ID. Only the first result row is read.
    ''' When nothing matches, Rows(0) throws and the outer Catch ends the method, so the row keeps
    ''' only the values set before that point.
    ''' </summary>
    Public Sub _Art_ID_Prenos_MultiOE(ByVal artikulli_ID As String, odOE As String, doOE As String)
        Try
            Dim con_Art As New MySql.Data.MySqlClient.MySqlConnection
            Dim DG_Art As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dt_art As New DataTable
            Dim i As Integer
            Dim oe_do As String, oe_od As String

            con_Art.ConnectionString = My.Settings.DBConnStr
            ' The result columns by index are: 0 ID, 1 code, 2 name with model, 4 unit, 5
            ' source-unit price, 6 retail price with VAT, 7 destination-unit price, 10 service
            ' flag, 11 VAT percent and 15 source-unit stock. A unit price or stock value with no
            ' matching row comes back as 0.
            Dim kerko As String = " SELECT 	art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri,' ',IFNULL(art.Art_Model, '')), art.Art_Tatim_ID, art.Art_Njesia, IFNULL((SELECT art_oe.artoe_CENA FROM art_oe WHERE art_oe.artoe_SHIFRA = art.Art_NrIntern AND art_oe.artoe_OE = @odOE),0), art.Art_Cmimi_Pakic_DDV, IFNULL((SELECT art_oe.artoe_CENA FROM art_oe WHERE art_oe.artoe_SHIFRA = art.Art_NrIntern AND art_oe.artoe_OE = @doOE),0), art.Art_Cmimi_Furnizues_DDV, art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, 0, 0, art.Art_Cmimi_Plan_Furn, IFNULL((SELECT Zaliha_Kol FROM art_zaliha WHERE art.Art_NrIntern = art_zaliha.Zaliha_Sifra AND Zaliha_PrMesto = @odOE ), 0 ) " & _
                            " FROM art, llojtatimesh WHERE art.Art_NrIntern = @artID AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID;"

            Try
            con_Art.Open()
            DG_Art = New MySql.Data.MySqlClient.MySqlDataAdapter(kerko, con_Art)
            DG_Art.SelectCommand.Parameters.AddWithValue("@odOE", odOE)
            DG_Art.SelectCommand.Parameters.AddWithValue("@doOE", doOE)
            DG_Art.SelectCommand.Parameters.AddWithValue("@artID", artikulli_ID)
            DG_Art.Fill(dt_art)
            Finally
            con_Art.Close()
            End Try
            oe_od = txt_PR1_konto.Text.Substring(0, 3)
            oe_do = txt_Dob_Konto.Text.Substring(0, 3)


            i = DG.CurrentRow.Index

            ' When DDVMK is off, the VAT rate is 0, so net and gross prices below come out equal.
            If DDVMK = True Then
                DG.Item(15, i).Value = dt_art.Rows(0).Item(11) 'TVSH
            Else
                DG.Item(15, i).Value = 0
            End If

            DG.Item(1, i).Value = dt_art.Rows(0).Item(1) 'Shifra
            DG.Item(2, i).Value = dt_art.Rows(0).Item(2) 'Emertimi
            DG.Item(3, i).Value = dt_art.Rows(0).Item(4) 'Njesia

            DG.Item(4, i).Value = 1 'Sasia
            DG.Item(7, i).Value = 0 'Rabati


            DG.Item(8, i).Value = 0 'Cmimi Per Njesi Me Rabat
            '---cmimi per njesi me tvsh
            If (dt_art.Rows(0).Item(5) = 0) Then
                DG.Item(5, i).Value = dt_art.Rows(0).Item(6) / ((DG.Item(15, i).Value / 100) + 1) 'Cmimi Per Njesi
                DG.Item(6, i).Value = dt_art.Rows(0).Item(6) 'Cmimi Per Njesi me TVSH
                DG.Item(9, i).Value = dt_art.Rows(0).Item(6) / ((DG.Item(15, i).Value / 100) + 1) 'Cmimi Per Njesi
                DG.Item(10, i).Value = dt_art.Rows(0).Item(6) 'Tot,vlera
            Else
                DG.Item(5, i).Value = dt_art.Rows(0).Item(5) / ((DG.Item(15, i).Value / 100) + 1) 'Cmimi Per Njesi
                DG.Item(6, i).Value = dt_art.Rows(0).Item(5) 'Cmimi Per Njesi me TVSH
                DG.Item(9, i).Value = dt_art.Rows(0).Item(5) / ((DG.Item(15, i).Value / 100) + 1) 'Cmimi Per Njesi
                DG.Item(10, i).Value = dt_art.Rows(0).Item(5) 'Tot,vlera
            End If
            DG.Item(11, i).Value = DG.Item(9, i).Value
            DG.Item(12, i).Value = DG.Item(10, i).Value
            ' The gross minus net difference is passed through NUmDec2 with 4, for example 118 -
            ' 100 = 18.
            DG.Item(13, i).Value = NUmDec2(DG.Item(10, i).Value - DG.Item(9, i).Value, 4) 'Marzha Dif
            DG.Item(14, i).Value = NUmDec2(DG.Item(10, i).Value - DG.Item(9, i).Value, 4) 'Marzha

            DG.Item(28, i).Value = DG.Item(9, i).Value 'Per ekspotr n'plt

            DG.Item(29, i).Value = DG.Item(10, i).Value 'Per ekspotr n'plt

            DG.Item(16, i).Value = 0 'Marzhi %
            DG.Item(17, i).Value = 0 'Marzhi Dif
            ' The purchase price uses the destination-unit price, with the same fallback to the
            ' retail price when it is zero.
            If dt_art.Rows(0).Item(7) = 0 Then
                DG.Item(19, i).Value = dt_art.Rows(0).Item(6) 'Nabavna so tvsh
                DG.Item(18, i).Value = dt_art.Rows(0).Item(6) / ((DG.Item(15, i).Value / 100) + 1) 'Nabavna bez tvsh
            Else
                DG.Item(19, i).Value = dt_art.Rows(0).Item(7) 'Nabavna so tvsh
                DG.Item(18, i).Value = dt_art.Rows(0).Item(7) / ((DG.Item(15, i).Value / 100) + 1) 'Nabavna bez tvsh
            End If
            DG.Item(20, i).Value = DG.Item(19, i).Value 'Nab so TVSH Org
            ' Columns 21 and 22 both hold the VAT part of the purchase price.
            DG.Item(21, i).Value = DG.Item(19, i).Value - DG.Item(18, i).Value 'dif nab 
            DG.Item(22, i).Value = DG.Item(19, i).Value - DG.Item(18, i).Value 'dif nab
            DG.Item(23, i).Value = 0 'rabati % 
            DG.Item(24, i).Value = 0 'Rabati Dif
            DG.Item(25, i).Value = "" 'kodi i rabatit
            DG.Item(26, i).Value = "V"
            DG.Item(27, i).Value = dt_art.Rows(0).Item(0)  'ID
            DG.Item(30, i).Value = DG.Item(18, i).Value 'nab bez tvsh arkt
            DG.Item(31, i).Value = DG.Item(19, i).Value 'nab so tvsh arkt


            DG.Item(37, i).Value = 0 'Paketim
            DG.Item(38, i).Value = dt_art.Rows(0).Item(10)
            DG.Item(39, i).Value = dt_art.Rows(0).Item(15)

            ' The margin is computed from the net sale price (column 9) and the net purchase price
            ' (column 18).
            Dim cmimiEDDV, cmimiEDPaTVSH, zbritja As Double
            cmimiEDDV = NotNull(DG.Item(9, i).Value, 0)
            cmimiEDPaTVSH = NotNull(DG.Item(18, i).Value, 0)

            Try
                ' Gives the percentage that the net sale price lies above the net purchase price.
                ' For 100 and 80: (10000 - 8000) / 80 = 25.
                zbritja = ((100 * cmimiEDDV) - (100 * cmimiEDPaTVSH)) / cmimiEDPaTVSH
                DG.Item(16, i).Value = zbritja
                DG.Item(17, i).Value = NotNull(DG.Item(9, i).Value, 0) - NotNull(DG.Item(18, i).Value, 0)
            Catch ex As Exception
                MsgBox(ex.ToString())
            End Try

        Catch ex As Exception

        End Try

    End Sub

End Class
