' Fills and prices the item rows of the DG grid for outgoing sales invoices. Art_ID_Nuk_Egziston
' and Art_Emri_Nuk_Egziston check a typed code or name and fall back to a browse dialog, leaving
' the chosen code in AABrowse and grid column 1. ArtID_Kerko_clen32 loads one article with its tax
' rate and fills the current row cell by cell, using fixed column indexes. Matematika_DDVMK_4 and
' Matematika_DDVMK_5 rebuild net, gross, discount, VAT and totals from the gross price in column 6
' or the net price in column 5, using the M_ fields as shared scratch storage. Option Compare Text
' makes every VB string comparison in this file case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient

Imports Telerik.WinControls

Imports Infragistics.Win

Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors




Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ''' <summary>
    ''' Scratch values for one row's price calculation. Each Matematika routine loads them from the
    ''' grid, derives the rest and writes them back, so they hold nothing between calls that a later
    ''' call relies on.
    ''' </summary>
    Private M_kolicina As Double
    Private M_cena_bezDDV As Double
    Private M_cena_soDDV As Double
    Private M_RabatPosto As Double
    Private M_Rabat_den As Double
    Private M_ProdCena_bezDDV As Double
    Private M_ProdCena_soDDV As Double
    Private M_Iznos_bezDDV As Double
    Private M_Iznos_soDDV As Double
    Private M_DDV As Double

    Private M_Plan_Cena As Double
    Private M_Plan_Iznos As Double

    ''' <summary>
    ''' Guaranteed minimum gross price, read from grid column 36; zero means no floor applies.
    ''' </summary>
    Private M_Gar_cen As Double

    ''' <summary>
    ''' Foreign-currency price and amount, set only by _Kalkulo_Deviza.
    ''' </summary>
    Private M_Dev_Cena As Double
    Private M_Dev_Iznos As Double

#End Region

#Region "Artikulli ID_Kerko Klikni Vo Cell ( Kerkuvanje Na Artikulot Preku Klik vo Cell Shifra ) "
    ''' <summary>
    ''' Loads one article joined to its tax type and copies the fields into the grid's current row.
    ''' If nothing matches, that row is removed instead.
    ''' </summary>
    Private Sub ArtID_Kerko_clen32(ByVal artikulli_id As String, ByVal _SB As String)
        ' Artikulli ID_Kerko Klikni Vo Cell ( Kerkuvanje Na Artikulot Preku Klik vo Cell Shifra ) 
        Dim MyConnection As New MySqlConnection
        Dim MyDataAdapter As MySqlDataAdapter
        Dim dt As New DataTable

        MyConnection.ConnectionString = My.Settings.DBConnStr

        Dim query As String
        ' "S" searches by the internal code (Art_NrIntern), and any other value searches by
        ' Art_ID. Because of Option Compare Text, "s" also selects the internal-code search.
        If _SB = "S" Then
            query = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar, Art_TipCena" & _
                    " FROM 	art, 	llojtatimesh  " & _
                    " WHERE 	art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        Else
            query = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV,  art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar, Art_TipCena" & _
                        " FROM 	art, 	llojtatimesh  " & _
                        " WHERE 	art.Art_ID = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        End If

        ' Open is outside the Try, so a failed connection throws straight to the caller. Once the
        ' connection opens, Finally closes it even if Fill fails, and the rows stay in dt after
        ' the close.
        MyConnection.Open()
        Try

        MyDataAdapter = New MySqlDataAdapter(query, MyConnection)
        MyDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)

        MyDataAdapter.Fill(dt)

        Finally
        MyConnection.Close()
        End Try

        ' No match. The message language follows _gjuha(), and any language other than mk, sq or
        ' tr gets the Macedonian text.
        If dt.Rows.Count = 0 Then

            Dim VarTempStr As String = ""
            Dim VarTempStr1 As String = ""

            If _gjuha() = "mk" Then
                VarTempStr = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                VarTempStr1 = "ВНИМАНИЕ !!!"
            ElseIf _gjuha() = "sq" Then
                VarTempStr = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                VarTempStr1 = "KUJDES !!!"
            ElseIf _gjuha() = "tr" Then
                VarTempStr = "Şifre girilen ile hiçbir Öğe, kontrol ediniz"
                VarTempStr1 = "DIKKAT !!!"
            Else
                VarTempStr = "Непостои Артикал со внесена Шифра, ве молиме проверет"
                VarTempStr1 = "ВНИМАНИЕ !!!"
            End If

            MsgBox(VarTempStr, MsgBoxStyle.Critical, VarTempStr1)
            ' The unknown entry is dropped and focus moves to the code column of the new-row line,
            ' so the user can type again.
            DG.Rows.Remove(DG.CurrentRow)
            DG.CurrentCell = DG.Item(1, DG.NewRowIndex)

        Else
            ' Result columns used below: 0 Art_ID, 1 internal code, 2 name plus model, 4 unit, 5
            ' retail price, 7/8 supplier price without/with VAT, 9 Art_MK, 10 Art_Sherbim, 11 tax
            ' percent, 14 pack quantity, 15 Art_Cmim_Shites_Gar, 16 Art_TipCena.
            Dim temp_br_red As Integer = DG.CurrentRow.Index

            DG.Item(1, temp_br_red).Value = dt.Rows(0)(1)
            DG.Item(2, temp_br_red).Value = dt.Rows(0)(2)
            DG.Item(3, temp_br_red).Value = dt.Rows(0)(4)

            ' A new row starts with quantity 1. The FIFO branch below resets it to 0.
            DG.Item(4, temp_br_red).Value = 1

            ' Columns 5, 6 and 9–12 all start from the same retail price (result column 5), and
            ' the discount amount and VAT (columns 8 and 13) start at 0.
            DG.Item(5, temp_br_red).Value = dt.Rows(0)(5)
            DG.Item(6, temp_br_red).Value = dt.Rows(0)(5)
            DG.Item(7, temp_br_red).Value = Fak_Kupuvac_Rabat
            DG.Item(8, temp_br_red).Value = 0
            DG.Item(9, temp_br_red).Value = dt.Rows(0)(5)
            DG.Item(10, temp_br_red).Value = dt.Rows(0)(5)
            DG.Item(11, temp_br_red).Value = dt.Rows(0)(5)
            DG.Item(12, temp_br_red).Value = dt.Rows(0)(5)
            DG.Item(13, temp_br_red).Value = 0

            '14 Cmimi_In_Clen32 ( boolean ) , na prazno 
            If Par_VetUsluga = 1 Then
                DG.Item(14, temp_br_red).Value = True
            Else
                DG.Item(14, temp_br_red).Value = dt.Rows(0)(10)
            End If

            '15 Tatimi_Pres, dt.Rows(0)(11) Tatim_Perqin
            If DDVMK = True Then
                DG.Item(15, temp_br_red).Value = dt.Rows(0)(11)
            Else
                DG.Item(15, temp_br_red).Value = 0
            End If

            DG.Item(16, temp_br_red).Value = dt.Rows(0)(0)

            ' Art_TipCena selects where the purchase price in columns 17/18 comes from. Column 37
            ' stores the type in every branch.
            If NotNull(dt.Rows(0)(16), "") = "PROS" Then
                Dim konto As String = ""
                ' Multi-unit mode takes the account from row column 33, defaulting to "740000".
                ' Service-only mode always uses "740000". Otherwise the account comes from the
                ' header field txt_PR1_konto.
                If Par_MultiOE = 1 Then
                    konto = NotNull(DG.Item(33, temp_br_red).Value, "740000")
                ElseIf Par_VetUsluga = 1 Then
                    konto = "740000"
                Else
                    konto = txt_PR1_konto.Value
                End If

                ' Average purchase price for the article, account and year of cmb_DataOD. Column
                ' 18 adds the row's VAT, so an average of 50 at 18% gives 59.
                DG.Item(17, temp_br_red).Value = Prosecna_Nabavna_Cena(dt.Rows(0)(1), konto, CDate(cmb_DataOD.Value).Year)
                DG.Item(18, temp_br_red).Value = DG.Item(17, temp_br_red).Value * ((DG.Item(15, temp_br_red).Value / 100) + 1)
                DG.Item(37, temp_br_red).Value = NotNull(dt.Rows(0)(16), "")

            ElseIf NotNull(dt.Rows(0)(16), "") = "FIFO" Then

                ' FIFO sets no purchase price here and puts the quantity to 0 instead of 1.
                DG.Item(37, temp_br_red).Value = NotNull(dt.Rows(0)(16), "")
                DG.Item(4, temp_br_red).Value = 0
            ElseIf NotNull(dt.Rows(0)(16), "") = "LIFO" Then
                DG.Item(17, temp_br_red).Value = dt.Rows(0)(7)     'Nabavna bez DDV
                DG.Item(18, temp_br_red).Value = dt.Rows(0)(8)     'Nabavna so DDV
                DG.Item(37, temp_br_red).Value = NotNull(dt.Rows(0)(16), "")     'TipCena
            ElseIf NotNull(dt.Rows(0)(16), "") = "PLAN" Then
                ' PLAN uses Art_Cmim_Shites_Gar for both the net and gross purchase price, with no
                ' VAT added.
                DG.Item(17, temp_br_red).Value = dt.Rows(0)(15)
                DG.Item(18, temp_br_red).Value = dt.Rows(0)(15)
                DG.Item(37, temp_br_red).Value = NotNull(dt.Rows(0)(16), "")     'TipCena
            Else
                DG.Item(17, temp_br_red).Value = dt.Rows(0)(7)     'Nabavna bez DDV
                DG.Item(18, temp_br_red).Value = dt.Rows(0)(8)     'Nabavna so DDV
                DG.Item(37, temp_br_red).Value = NotNull(dt.Rows(0)(16), "")     'TipCena
            End If

            '19 Cmimi_In_Clen32_ ( boolean ) , na prazno 
            If Par_VetUsluga = 1 Then
                DG.Item(19, temp_br_red).Value = True
            Else
                DG.Item(19, temp_br_red).Value = dt.Rows(0)(10)
            End If

            DG.Item(23, temp_br_red).Value = 0
            DG.Item(24, temp_br_red).Value = dt.Rows(0)(14) 'Paket Sasija

            DG.Item(25, temp_br_red).Value = dt.Rows(0)(5) 'Paket_bez_DDV
            DG.Item(26, temp_br_red).Value = dt.Rows(0)(5) 'Paket_so_DDV

            ' Planned price columns 31/32 are filled only when Prg_Odluka_NabCeni is 3; otherwise
            ' they are zero.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                'Plan_Cena
                DG.Item(31, temp_br_red).Value = dt.Rows(0)(15)
                DG.Item(32, temp_br_red).Value = dt.Rows(0)(15)
            Else
                DG.Item(31, temp_br_red).Value = 0
                DG.Item(32, temp_br_red).Value = 0
            End If

            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                'Plan_Cena
                DG.Item(31, temp_br_red).Value = dt.Rows(0)(15)
                DG.Item(32, temp_br_red).Value = dt.Rows(0)(15)
            Else
                DG.Item(31, temp_br_red).Value = 0
                DG.Item(32, temp_br_red).Value = 0
            End If

            'Momentalna Zaliha 
            DG.Item(20, temp_br_red).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, DG.Item(1, temp_br_red).Value)

            '21 Kolicina Min
            DG.Item(21, temp_br_red).Value = dt.Rows(0)(9)

            ' Column 35 is current stock divided by pack quantity, rounded to 2 places: stock 25
            ' with pack 12 gives 2.08. A zero or non-numeric pack quantity gives 0, so the
            ' division is never by zero.
            If IsNumeric(DG.Item(24, temp_br_red).Value) Then
                If DG.Item(24, temp_br_red).Value = 0 Then 'Paketa sasija e artiklot
                    DG.Item(35, temp_br_red).Value = 0
                Else
                    'Opciono smalja M.Zaliha deli sa Pakeat sasija i so toa gi dobivam parokot
                    DG.Item(35, temp_br_red).Value = NUmDec2(NotNull(DG.Item(20, temp_br_red).Value, 0) / NotNull(DG.Item(24, temp_br_red).Value, 0), 2)
                End If
            Else
                DG.Item(35, temp_br_red).Value = 0
            End If

            ' Column 36 is the guaranteed minimum price that the Matematika routines read into
            ' M_Gar_cen.
            DG.Item(36, temp_br_red).Value = dt.Rows(0)(15)

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Left-pads a number with zeros to six characters: 7 gives "000007", 4321 gives "004321", and
    ''' 123456 or more is returned unpadded. Fractional values keep their decimals after the
    ''' padding, and a value between 99999 and 100000 matches no branch and returns the empty
    ''' string.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim result As String = ""

        If vlera <= 9 Then
            result = "00000" & CStr(vlera)
        Else
            If vlera <= 99 Then
                result = "0000" & CStr(vlera)
            Else
                If vlera <= 999 Then
                    result = "000" & CStr(vlera)
                Else
                    If vlera <= 9999 Then
                        result = "00" & CStr(vlera)
                    Else
                        If vlera <= 99999 Then
                            result = "0" & CStr(vlera)
                        Else
                            If vlera >= 100000 Then
                                result = vlera.ToString
                            End If
                        End If
                    End If
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' If the internal code is unknown, opens the article browse dialog seeded with the current
    ''' cell. After the modal dialog closes, column 1 takes whatever AABrowse holds. A known code is
    ''' simply stored in AABrowse.
    ''' </summary>
    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        'Proveruvam dali postoi Artikal so vnesena Sifra 
        'Ako ne postoi browse
        Dim MyConnection As New MySqlConnection
        Dim MyDataAdapter As MySqlDataAdapter
        Dim dt As New DataTable

        MyConnection.ConnectionString = My.Settings.DBConnStr

        Dim query As String
        query = " SELECT art.Art_ID, art.Art_NrIntern FROM art WHERE art.Art_NrIntern = @artikulli_id ; "

        MyConnection.Open()
        Try

        MyDataAdapter = New MySqlDataAdapter(query, MyConnection)
        MyDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        MyDataAdapter.Fill(dt)

        Finally
        MyConnection.Close()
        End Try

        If dt.Rows.Count = 0 Then
            Dim obj As New Mat_VlezniFakturi_Art_Browse
            obj.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            obj.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
        Else
            AABrowse = artikulli_id
        End If

    End Sub

    ''' <summary>
    ''' Looks up articles by a name prefix. Exactly one match is written straight into column 1 and
    ''' AABrowse. No match or several matches open the browse dialog seeded with the typed text, and
    ''' column 1 then takes AABrowse.
    ''' </summary>
    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim MyConnection As New MySqlConnection
        Dim MyDataAdapter As MySqlDataAdapter
        Dim dt As New DataTable

        MyConnection.ConnectionString = My.Settings.DBConnStr

        Dim query As String
        query = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri FROM art WHERE art.Art_Emri LIKE @artikulli_emri ;"

        MyConnection.Open()
        Try
        dt.Clear()
        MyDataAdapter = New MySqlDataAdapter(query, MyConnection)
        ' The appended % makes this a prefix search: "Kab" matches "Kabel 3x2.5". Any % or _ the
        ' user types also acts as a LIKE wildcard.
        MyDataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        MyDataAdapter.Fill(dt)

        Finally
        MyConnection.Close()
        End Try

        If dt.Rows.Count = 0 Then
            Dim obj As New Mat_VlezniFakturi_Art_Browse
            obj.T_Art = artikulli_emri
            obj.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
        Else
            If dt.Rows.Count = 1 Then
                DG.Item(1, DG.CurrentRow.Index).Value = dt.Rows(0)(1)
                AABrowse = dt.Rows(0)(1)
            Else
                Dim obj As New Mat_VlezniFakturi_Art_Browse
                obj.T_Art = artikulli_emri
                obj.ShowDialog()
                DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
            End If
        End If
    End Sub

#Region "Sub _Kalkulo_Deviza(ByVal Row As Integer)"
    ''' <summary>
    ''' Converts the row's gross list price (column 6, before discount) into the currency of the
    ''' header rate txt_kurs. Both values are rounded to 4 places: price 123 at rate 61.5 gives 2,
    ''' and quantity 3 then gives 6.
    ''' </summary>
    Sub _Kalkulo_Deviza(ByVal Row As Integer)
        Try
            M_Dev_Cena = 0.0
            M_Dev_Iznos = 0.0

            ' A zero rate leaves both values at 0 instead of dividing by zero. Any exception, such
            ' as an empty cell, also writes zeros.
            If txt_kurs.Value <> 0 Then
                M_Dev_Cena = NUmDec2(DG.Item(6, Row).Value / txt_kurs.Value, 4)
                M_Dev_Iznos = NUmDec2(M_Dev_Cena * DG.Item(4, Row).Value, 4)
            End If

            DG.Item(27, Row).Value = M_Dev_Cena
            DG.Item(28, Row).Value = M_Dev_Iznos

        Catch ex As Exception
            DG.Item(27, Row).Value = 0
            DG.Item(28, Row).Value = 0
        End Try
    End Sub
#End Region

#Region "Matematika DDV Macedonia VAT Row"
    ''' <summary>
    ''' Recalculates a row starting from its gross price.
    ''' </summary>
    Public Sub Matematika_DDVMK_4(ByVal Row As Integer)
        'Textbox Kolone 6
        Try

            ' Worked example: gross 118 at 18% gives net 100. With a 10% discount and quantity 2,
            ' the discount is 20, the sale price is 90 net and 106.2 gross, the totals are 180 and
            ' 212.4, and the VAT is 32.4.
            M_cena_soDDV = DG.Item(6, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value

            M_Plan_Cena = DG.Item(31, Row).Value
            M_Gar_cen = NotNull(DG.Item(36, Row).Value, 0)

            ' A checked article-32 box forces a 0% rate for the calculation, whatever the rate
            ' stored in column 15.
            If chkbox_clen32.Checked = True Then  'Clen 32
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If
            '****************************************************
            'Formula Cena_bezDDV       : Cena_soDDV / [(DDV_Stapka /100) + 1]
            M_cena_bezDDV = M_cena_soDDV / ((M_DDVStapka / 100) + 1)
            '****************************************************
            'Vkupen Rabat Iznos
            M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100

            'Formula Prodazna_Cena_bezDDV   : Cena_bezDDV - ( Cena_bezDDV * Rabat_Posto / 100 ) 
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

            'Formula Prodazna_Cena_soDDV    : Prodazna_Cena_bezDDV *  ((DDV_Stapka /100) + 1)
            M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

            'Garantirana Cena ne moze da bide poniska od Garantirana Cena
            If M_Gar_cen <> 0 Then
                ' The guaranteed minimum overrides the discount: the gross price is raised to the
                ' floor and the discount is worked back from it. Example: net 100, rate 18, floor
                ' 110 gives net 93.22, discount 6.78 per unit and discount percent 6.78.
                If M_ProdCena_soDDV < M_Gar_cen Then
                    M_ProdCena_soDDV = M_Gar_cen
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = ((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100
                End If
            End If

            'Formula Iznos_bezDDV          : Prodazna_Cena_bezDDV * Kolicina
            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            'Formula Iznos_soDDV           : Prodazna_Cena_soDDV * Kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            '****************************************************************************************
            'DDV_Stavka                    : Prodazna_Cena_bezDDV * ( DDVStapka / 100 ) * Kolicina 
            'DDV_Stavka                    : Iznos_bezDDV * ( DDVStapka / 100 ) 

            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            ' The planned amount is the planned price from column 31 times the quantity.
            M_Plan_Iznos = M_Plan_Cena * M_kolicina

            ' Column 14 is rebuilt from column 19 on every recalculation. It becomes True only
            ' when column 19 equals 1.
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            DG.Item(4, Row).Value = M_kolicina

            DG.Item(5, Row).Value = M_cena_bezDDV
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den
            DG.Item(9, Row).Value = M_ProdCena_bezDDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV

            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV

            'Plan Cena 
            DG.Item(31, Row).Value = M_Plan_Cena
            DG.Item(32, Row).Value = M_Plan_Iznos

            ' For rows where column 14 is False, the row turns LightSalmon when the net sale price
            ' is below the net purchase price in column 17, and white otherwise. The colour goes
            ' on the grid's current row, not necessarily on Row.
            If DG.Item(14, Row).Value = False Then
                Dim CmimBezDDV As Double = DG.Item(17, Row).Value
                If M_ProdCena_bezDDV < CmimBezDDV Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If

            ' Currency columns 27/28 are refreshed last, from the gross price just written to
            ' column 6.
            _Kalkulo_Deviza(Row)
        Catch ex As Exception
            ' Any failure, such as a non-numeric cell, shows the message. Cells are written only
            ' after every calculation succeeds, so if a read or calculation fails, columns 4–13
            ' keep their old values.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Recalculates a row starting from its net list price.
    ''' </summary>
    Public Sub Matematika_DDVMK_5(ByVal Row As Integer)
        'Textbox Kolone 5
        Try
            M_cena_bezDDV = DG.Item(5, Row).Value
            M_kolicina = DG.Item(4, Row).Value
            M_RabatPosto = DG.Item(7, Row).Value
            M_Gar_cen = NotNull(DG.Item(36, Row).Value, 0)

            If chkbox_clen32.Checked = True Then  'Clen 32
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG.Item(15, Row).Value
            End If

            ' Here the floor applies to the list price before the discount, so a discount can
            ' still take the sale price below it. With floor 118 at 18%, an entered net of 95 is
            ' raised to 100, and a 10% discount then gives a gross sale price of 106.2.
            If M_Gar_cen <> 0 Then
                If M_cena_bezDDV < (M_Gar_cen / ((M_DDVStapka / 100) + 1)) Then
                    M_cena_bezDDV = (M_Gar_cen / ((M_DDVStapka / 100) + 1))

                    'Formula: Cena_bezVAT = ( M_Gar_cen ) / ( 1 + 0.18 ) 
                    M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                M_Rabat_den = ((M_cena_bezDDV * M_kolicina) * M_RabatPosto) / 100

                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

                M_ProdCena_soDDV = M_ProdCena_bezDDV * ((M_DDVStapka / 100) + 1)

                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If

            ' Same column 14 rule as in Matematika_DDVMK_4. Unlike that routine, this one
            ' refreshes neither the planned columns 31/32 nor the currency columns 27/28.
            If DG.Item(19, Row).Value = 1 Then
                DG.Item(14, Row).Value = True
            Else
                DG.Item(14, Row).Value = False
            End If

            DG.Item(4, Row).Value = M_kolicina

            DG.Item(5, Row).Value = M_cena_bezDDV
            DG.Item(6, Row).Value = M_cena_soDDV
            DG.Item(7, Row).Value = M_RabatPosto
            DG.Item(8, Row).Value = M_Rabat_den
            DG.Item(9, Row).Value = M_ProdCena_bezDDV
            DG.Item(10, Row).Value = M_ProdCena_soDDV

            DG.Item(11, Row).Value = M_Iznos_bezDDV
            DG.Item(12, Row).Value = M_Iznos_soDDV
            DG.Item(13, Row).Value = M_DDV

            ' Same below-purchase-price colouring as in Matematika_DDVMK_4, again applied to the
            ' grid's current row.
            If DG.Item(14, Row).Value = False Then
                Dim CmimBezDDV As Double = DG.Item(17, Row).Value
                If M_ProdCena_bezDDV < CmimBezDDV Then
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


End Class
