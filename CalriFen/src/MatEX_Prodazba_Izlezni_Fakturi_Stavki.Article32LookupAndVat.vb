' Fills and recalculates the rows of the invoice-items grid DG on this form. An article is read
' from MySQL, with its VAT percent joined from llojtatimesh, and its fields are copied into fixed
' grid columns; the cost price is chosen by the article's Art_TipCena value. Two pricing routines
' derive net and gross unit prices, discount, totals and VAT for one row. One starts from the
' gross price in column 6, the other from the net price in column 5, and both enforce the minimum
' price held in column 36. Intermediate values live in form-level M_ fields rather than locals,
' and the lookup helpers hand a chosen code back from the browse dialog through AABrowse.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up one article and fills the current grid row from it. When nothing matches, the row
    ''' is removed instead.
    ''' </summary>
    Private Sub ArtID_Kerko_clen32(ByVal artikulli_id As String, ByVal _SB As String)
        Dim oConnection As New MySqlConnection
        Dim SQL As String

        Dim dataAdapter As MySqlDataAdapter
        Dim DT As New DataTable
        oConnection.ConnectionString = My.Settings.DBConnStr
     
        ' Because of Option Compare Text, "s" also selects the internal-number search; any other
        ' value matches on Art_ID.
        If _SB = "S" Then
            SQL = _
              " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
              " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar, Art_TipCena" & _
              " FROM 	art, 	llojtatimesh  " & _
              " WHERE 	art.Art_NrIntern = @artikulli_id " & _
              " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        Else
            SQL = _
            " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Furnizues_DDV, " & _
            " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV, Art_Paket_Sasia, Art_Cmim_Shites_Gar, Art_TipCena" & _
            " FROM 	art, 	llojtatimesh  " & _
            " WHERE 	art.Art_ID = @artikulli_id " & _
            " AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        End If
      
        oConnection.Open()
        dataAdapter = New MySqlDataAdapter(SQL, oConnection)
        dataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        dataAdapter.Fill(DT)
        oConnection.Close()

        ' For no match, the message language comes from _gjuha, and any unknown language falls
        ' back to the Macedonian text. Focus then moves to column 1 of the new row so the code can
        ' be typed again.
        If DT.Rows.Count = 0 Then
            Dim msg As String = ""
            Dim title As String = ""
            If _gjuha() = "mk" Then
                msg = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                title = "ВНИМАНИЕ !!!"
            ElseIf _gjuha() = "sq" Then
                msg = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                title = "KUJDES !!!"
            ElseIf _gjuha() = "tr" Then
                msg = "Şifre girilen ile hiçbir Öğe, kontrol ediniz"
                title = "DIKKAT !!!"
            Else
                msg = "Непостои Артикал со внесена Шифра, ве молиме проверет"
                title = "ВНИМАНИЕ !!!"
            End If

            MsgBox(msg, MsgBoxStyle.Critical, title)
            DG.Rows.Remove(DG.CurrentRow)

            DG.CurrentCell = DG(1, DG.NewRowIndex)
        Else
            ' Result items by position: 0 Art_ID, 1 Art_NrIntern, 2 name plus model, 4 unit, 5
            ' retail price, 7 and 8 supplier price net and gross, 9 Art_MK, 10 Art_Sherbim, 11 VAT
            ' percent, 14 package quantity, 15 Art_Cmim_Shites_Gar, 16 Art_TipCena.
            Dim R = DG.CurrentRow.Index
            DG(1, R).Value = DT.Rows(0).Item(1)
            DG(2, R).Value = DT.Rows(0).Item(2)
            DG(3, R).Value = DT.Rows(0).Item(4) 'Njesia

            ' Quantity starts at 1, so the retail price can seed both the unit price and the
            ' amount columns 5, 6 and 9 to 12.
            DG(4, R).Value = 1
            DG(5, R).Value = DT.Rows(0).Item(5)
            DG(6, R).Value = DT.Rows(0).Item(5)

            DG(7, R).Value = Fak_Kupuvac_Rabat

            DG(8, R).Value = 0
            DG(9, R).Value = DT.Rows(0).Item(5)
            DG(10, R).Value = DT.Rows(0).Item(5)
            DG(11, R).Value = DT.Rows(0).Item(5)
            DG(12, R).Value = DT.Rows(0).Item(5)
            DG(13, R).Value = 0

            ' Par_VetUsluga = 1 marks every row as a service; otherwise the article's own
            ' Art_Sherbim flag is used.
            If Par_VetUsluga = 1 Then
                DG(14, R).Value = True
            Else
                DG(14, R).Value = DT.Rows(0).Item(10)
            End If


            ' When DDVMK is off, the VAT rate column is 0, so the pricing routines treat net and
            ' gross prices as equal.
            If DDVMK Then
                DG(15, R).Value = DT.Rows(0).Item(11)
            Else
                DG(15, R).Value = 0
            End If

            DG(16, R).Value = DT.Rows(0).Item(0)  ' Sifra2
            ' Cost columns 17 and 18 depend on Art_TipCena. PROS uses an average purchase price,
            ' and FIFO leaves them unset and zeroes the quantity. LIFO and any unknown type take
            ' the supplier prices, and PLAN takes item 15 for both. Column 37 keeps the type.
            If NotNull(DT.Rows(0).Item(16), "") = "PROS" Then
                Dim Konto_Nab As String = ""
                ' The account for the average price comes from column 33 under Par_MultiOE,
                ' defaulting to "740000" when that cell is null. It is fixed to "740000" for
                ' service-only mode, and otherwise comes from txt_PR1_konto.
                If Par_MultiOE = 1 Then
                    Konto_Nab = NotNull(DG(33, R).Value, "740000")
                ElseIf Par_VetUsluga = 1 Then
                    Konto_Nab = "740000"
                Else
                    Konto_Nab = txt_PR1_konto.Value
                End If
                DG(17, R).Value = Prosecna_Nabavna_Cena(DT.Rows(0).Item(1), Konto_Nab, CDate(cmb_DataOD.Value).Year)
                ' The gross cost is derived from the row's VAT rate, e.g. net 100 at 18 gives 100
                ' × 1.18 = 118.
                DG(18, R).Value = DG(17, R).Value * ((DG(15, R).Value / 100) + 1)
                DG(37, R).Value = NotNull(DT.Rows(0).Item(16), "")
            ElseIf NotNull(DT.Rows(0).Item(16), "") = "FIFO" Then
                DG(37, R).Value = NotNull(DT.Rows(0).Item(16), "")
                DG(4, R).Value = 0
            ElseIf NotNull(DT.Rows(0).Item(16), "") = "LIFO" Then
                DG(17, R).Value = DT.Rows(0).Item(7)
                DG(18, R).Value = DT.Rows(0).Item(8)
                DG(37, R).Value = NotNull(DT.Rows(0).Item(16), "")
            ElseIf NotNull(DT.Rows(0).Item(16), "") = "PLAN" Then
                DG(17, R).Value = DT.Rows(0).Item(15)
                DG(18, R).Value = DT.Rows(0).Item(15)
                DG(37, R).Value = NotNull(DT.Rows(0).Item(16), "")

            Else
                DG(17, R).Value = DT.Rows(0).Item(7)
                DG(18, R).Value = DT.Rows(0).Item(8)
                DG(37, R).Value = NotNull(DT.Rows(0).Item(16), "")

            End If
            If Par_VetUsluga = 1 Then
                DG(19, R).Value = True
            Else
                DG(19, R).Value = DT.Rows(0).Item(10)
            End If

            DG(23, R).Value = 0
            DG(24, R).Value = DT.Rows(0).Item(14) 'Art_Paket_Sasia
            DG(25, R).Value = DT.Rows(0).Item(5)
            DG(26, R).Value = DT.Rows(0).Item(5)

            ' Columns 31 and 32 hold the planned price only when setting Prg_Odluka_NabCeni is 3;
            ' otherwise they are zeroed.
            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                DG(31, R).Value = DT.Rows(0).Item(15) 'Planska Cena
                DG(32, R).Value = DT.Rows(0).Item(15) 'Planska Cena

            Else
                DG(31, R).Value = 0 'Planska Cena
                DG(32, R).Value = 0 'Planska Cena
            End If

            If My.Settings.Prg_Odluka_NabCeni = 3 Then
                DG(31, R).Value = DT.Rows(0).Item(15) 'Planska Cena
                DG(32, R).Value = DT.Rows(0).Item(15) 'Planska Cena

            Else
                DG(31, R).Value = 0 'Planska Cena
                DG(32, R).Value = 0 'Planska Cena
            End If

            ' Current stock is read for the warehouse account in txt_PR1_konto and for the
            ' internal number just written to column 1.
            DG(20, R).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, DG(1, R).Value) 'Zaliha Artikal

            DG(21, R).Value = DT.Rows(0).Item(9) 'Art_MK
            ' Column 35 is stock expressed in packages, rounded to 2 decimals, e.g. 25 in stock
            ' with package size 10 gives 2.5. A zero or non-numeric package size gives 0.
            If IsNumeric(DG(24, R).Value) = True Then
                If DG(24, R).Value = 0 Then
                    DG(35, R).Value = 0
                Else
                    DG(35, R).Value = NUmDec2((NotNull(DG(20, R).Value, 0) / NotNull(DG(24, R).Value, 0)), 2)
                End If
                
            Else
                DG(35, R).Value = 0
            End If
            ' Column 36 is the minimum price that both pricing routines enforce.
            DG(36, R).Value = DT.Rows(0).Item(15)
          

        End If

       
    End Sub
   

    ''' <summary>
    ''' Left-pads a whole number to six digits, e.g. 42 gives "000042". Values of 100000 and up are
    ''' returned unpadded. A value strictly between 99999 and 100000 matches no branch and returns
    ''' an empty string.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim vleraID As String = ""
        If vlera <= 9 Then '1-9
            vleraID = "00000" & vlera
        ElseIf vlera <= 99 Then '10-99
            vleraID = "0000" & vlera
        ElseIf vlera <= 999 Then '100-999
            vleraID = "000" & vlera
        ElseIf vlera <= 9999 Then '1000-9999
            vleraID = "00" & vlera
        ElseIf vlera <= 99999 Then '10000-99999
            vleraID = "0" & vlera


        ElseIf vlera >= 100000 Then
            vleraID = vlera.ToString

        End If
        Return vleraID
    End Function

    ''' <summary>
    ''' Checks that an internal number exists. If it does not, a browse dialog opens, seeded with
    ''' the text in column 1 of the current row rather than with the parameter, and whatever
    ''' AABrowse holds afterwards is written into that cell. If it does exist, AABrowse is set to
    ''' the given code.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim oConnection As New MySqlConnection
        Dim SQL As String

        Dim dataAdapter As MySqlDataAdapter
        Dim DT As New DataTable
        oConnection.ConnectionString = My.Settings.DBConnStr

        SQL = _
            " SELECT art.Art_ID, art.Art_NrIntern" & _
            " FROM art" & _
            " WHERE art.Art_NrIntern = @artikulli_id ; "

        oConnection.Open()
        dataAdapter = New MySqlDataAdapter(SQL, oConnection)
        dataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        dataAdapter.Fill(DT)
        oConnection.Close()

        If DT.Rows.Count = 0 Then
            Dim ff As New Mat_VlezniFakturi_Art_Browse()
            ff.T_Art = DG(1, DG.CurrentRow.Index).Value
            ff.ShowDialog()
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        Else
            AABrowse = artikulli_id
        End If

    End Sub

    ''' <summary>
    ''' Resolves a typed name by prefix match. Exactly one hit writes its internal number straight
    ''' into column 1 and AABrowse, while zero or several hits open the browse dialog. Any % or _ in
    ''' the name also act as LIKE wildcards.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim oConnection As New MySqlConnection
        Dim dataAdapter As MySqlDataAdapter
        Dim DT As New DataTable
        oConnection.ConnectionString = My.Settings.DBConnStr
        Dim SQL As String = _
            " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri" & _
            " FROM art" & _
            " WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') ;"

        oConnection.Open()
        DT.Clear()
        dataAdapter = New MySqlDataAdapter(SQL, oConnection)
        dataAdapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri)
        dataAdapter.Fill(DT)
        oConnection.Close()

        If DT.Rows.Count = 0 Then
            Dim ff As New Mat_VlezniFakturi_Art_Browse()
            ff.T_Art = artikulli_emri
            ff.ShowDialog()
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        ElseIf DT.Rows.Count = 1 Then
            DG(1, DG.CurrentRow.Index).Value = DT.Rows(0).Item(1)
            AABrowse = DT.Rows(0).Item(1)
        Else
            Dim ff As New Mat_VlezniFakturi_Art_Browse()
            ff.T_Art = artikulli_emri
            ff.ShowDialog()
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        End If
    End Sub

    ''' <summary>
    ''' Converts the row's gross unit price into foreign currency at rate txt_kurs, rounding to 4
    ''' decimals, e.g. 590 / 59 = 10 with quantity 3 gives 30. A rate of 0 yields 0 for both values,
    ''' and any error such as a null cell writes zeros.
    ''' </summary>
    Sub _Kalkulo_Deviza(ByVal Row As Integer)
        Try
            M_Dev_Cena = 0
            M_Dev_Iznos = 0
            If txt_kurs.Value = 0 Then
            Else
                M_Dev_Cena = NUmDec2(DG(6, Row).Value / txt_kurs.Value, 4)
                M_Dev_Iznos = NUmDec2(M_Dev_Cena * DG(4, Row).Value, 4)
            End If
            DG(27, Row).Value = M_Dev_Cena
            DG(28, Row).Value = M_Dev_Iznos

        Catch ex As Exception
            DG(27, Row).Value = 0
            DG(28, Row).Value = 0
        End Try

    End Sub
    ''' <summary>
    ''' Recomputes a row starting from the gross unit price in column 6. For example, gross 118 at
    ''' 18% with quantity 2 and 10% discount gives net 100 and discount 20. The sale price is then
    ''' 90 net and 106.2 gross, the totals are 180 and 212.4, and the VAT is 32.4.
    ''' </summary>
    Sub Matematika_DDVMK_4(ByVal Row As Integer)

        'ulazna ddv klauzula

        Try


            M_cena_soDDV = DG(6, Row).Value
            M_kolicina = DG(4, Row).Value
            M_RabatPosto = DG(7, Row).Value
            M_Plan_Cena = DG(31, Row).Value
            M_Gar_cen = NotNull(DG(36, Row).Value, 0)

            ' The clen32 checkbox forces a zero VAT rate for every row, whatever column 15 holds.
            If chkbox_clen32.Checked Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG(15, Row).Value
            End If
            
            M_cena_bezDDV = (M_cena_soDDV / ((M_DDVStapka / 100) + 1))
            M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
            M_ProdCena_bezDDV = M_cena_bezDDV - (M_Rabat_den / M_kolicina)
            M_ProdCena_soDDV = (M_ProdCena_bezDDV) * ((M_DDVStapka / 100) + 1)

            ' When a minimum gross price is set and the discounted price falls below it, the price
            ' is raised to the minimum and the discount is worked back from it. Using the example
            ' above with minimum 112.1, the net price becomes 95, the discount 10 and the discount
            ' percent 5.
            If M_Gar_cen <> 0 Then
                If M_ProdCena_soDDV < M_Gar_cen Then
                    M_ProdCena_soDDV = M_Gar_cen
                    M_ProdCena_bezDDV = M_ProdCena_soDDV / ((M_DDVStapka / 100) + 1)
                    M_Rabat_den = (M_cena_bezDDV - M_ProdCena_bezDDV) * M_kolicina
                    M_RabatPosto = (((M_cena_bezDDV - M_ProdCena_bezDDV) / M_cena_bezDDV) * 100)
                End If
            End If


            M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
            M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
            M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

            M_Plan_Iznos = M_Plan_Cena * M_kolicina
            ' The service flag from column 19, stored either as 1 or as True, is copied into
            ' column 14.
            If DG(19, Row).Value = 1 OrElse DG(19, Row).Value = True Then
                DG(14, Row).Value = True
            Else
                DG(14, Row).Value = False
            End If

            DG(4, Row).Value = M_kolicina
            DG(5, Row).Value = M_cena_bezDDV
            DG(6, Row).Value = M_cena_soDDV
            DG(7, Row).Value = M_RabatPosto
            DG(8, Row).Value = M_Rabat_den
            DG(9, Row).Value = M_ProdCena_bezDDV
            DG(10, Row).Value = M_ProdCena_soDDV
            DG(11, Row).Value = M_Iznos_bezDDV
            DG(12, Row).Value = M_Iznos_soDDV
            DG(13, Row).Value = M_DDV

            DG(31, Row).Value = M_Plan_Cena
            DG(32, Row).Value = M_Plan_Iznos

            ' Only non-service rows are checked: DG.CurrentRow turns salmon when the net sale
            ' price is below the cost in column 17.
            If DG(14, Row).Value = False Then
                Dim vk_rabat_artikl As Double
                vk_rabat_artikl = DG(17, Row).Value

                If M_ProdCena_bezDDV < vk_rabat_artikl Then
                    Me.DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    Me.DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If

            ' The currency conversion runs after column 6 is written because it reads that column.
            ' An exception skips it and leaves any columns already written in place.
            _Kalkulo_Deviza(Row)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Recomputes a row starting from the net unit price in column 5. This routine leaves the
    ''' planned price columns and the currency columns untouched.
    ''' </summary>
    Sub Matematika_DDVMK_5(ByVal Row As Integer)

        ' per smetkovna si e PDV

        Try
            M_cena_bezDDV = DG(5, Row).Value
            M_kolicina = DG(4, Row).Value
            M_RabatPosto = DG(7, Row).Value
            M_Gar_cen = NotNull(DG(36, Row).Value, 0)

            If chkbox_clen32.Checked Then
                M_DDVStapka = 0
            Else
                M_DDVStapka = DG(15, Row).Value
            End If

            ' The minimum gross price is turned into a net floor, e.g. 118 at 18% gives 100. A
            ' lower list price is raised to that floor before the discount is applied, so the
            ' discounted price can still end below it.
            If M_Gar_cen <> 0 Then
                If M_cena_bezDDV < M_Gar_cen / ((M_DDVStapka / 100) + 1) Then ' cena bez ddv < (garantna cena so ddv / (ddvstapka/100)+1
                    M_cena_bezDDV = M_Gar_cen / ((M_DDVStapka / 100) + 1)
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_Rabat_den / M_kolicina)
                    M_ProdCena_soDDV = (M_ProdCena_bezDDV) * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                Else
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_Rabat_den / M_kolicina)
                    M_ProdCena_soDDV = (M_ProdCena_bezDDV) * ((M_DDVStapka / 100) + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
                End If
            Else
                M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                M_cena_soDDV = M_cena_bezDDV * ((M_DDVStapka / 100) + 1)
                M_ProdCena_bezDDV = M_cena_bezDDV - (M_Rabat_den / M_kolicina)
                M_ProdCena_soDDV = (M_ProdCena_bezDDV) * ((M_DDVStapka / 100) + 1)
                M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV
            End If


          
            ' The service flag is mirrored exactly as in Matematika_DDVMK_4, and the cost check
            ' below relies on it.
            If DG(19, Row).Value = 1 OrElse DG(19, Row).Value = True Then
                DG(14, Row).Value = True
            Else
                DG(14, Row).Value = False
            End If

            DG(4, Row).Value = M_kolicina
            DG(5, Row).Value = M_cena_bezDDV
            DG(6, Row).Value = M_cena_soDDV
            DG(7, Row).Value = M_RabatPosto
            DG(8, Row).Value = M_Rabat_den
            DG(9, Row).Value = M_ProdCena_bezDDV
            DG(10, Row).Value = M_ProdCena_soDDV
            DG(11, Row).Value = M_Iznos_bezDDV
            DG(12, Row).Value = M_Iznos_soDDV
            DG(13, Row).Value = M_DDV

            ' The salmon highlight again applies to DG.CurrentRow and compares the net sale price
            ' with the cost in column 17.
            If DG(14, Row).Value = False Then
                Dim vk_rabat_artikl As Double
                vk_rabat_artikl = DG(17, Row).Value

                If M_ProdCena_bezDDV < vk_rabat_artikl Then
                    Me.DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                Else
                    Me.DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                End If
            End If


        Catch ex As Exception

        End Try

    End Sub

End Class
