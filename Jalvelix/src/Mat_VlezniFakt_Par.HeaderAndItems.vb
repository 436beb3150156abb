' Backs the header form for an incoming supplier invoice or a storno document stored as one row in
' mat_findok. mbush_update reads that row by ID and fills the header controls. The Leave handlers
' keep the payment-term days and the due date in step, and rebuild the net amounts from the VAT
' entered per rate. btn_stavki_Click passes the header values to a line-item form, picked by
' document type and by llojforme, and then closes this form. Par_OldFID is filled on load and read
' by the cancel button and the item forms, so mbush_update must run before either is used in
' update mode.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_VlezniFakt_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the document whose Mat_FinDok_ID equals brdokument and copies its columns into the
    ''' header controls. Only the first returned row is used. If no row comes back, every control
    ''' keeps its previous value.
    ''' </summary>
    Public Sub mbush_update(ByVal brdokument As Integer)

        Dim FakturaVleznaupdate1 As String

        ' The code below reads columns by position, so these indexes must stay in step with this
        ' list. Mat_FinDok_Stavki sits at both 3 and 47, and Mat_FinDok_669_Konto at both 38 and
        ' 49. Adding or removing a column in the middle shifts every later index.
        FakturaVleznaupdate1 = "SELECT  Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, " & _
                              "Mat_FinDok_Stavki, Mat_FinDok_KontoPr1, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, Mat_FinDok_Dena,  " & _
                              "Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos10DDV,  Mat_FinDok_Iznos18DDV, Mat_FinDok_IznosBezDDV, " & _
                              "Mat_FinDok_Opis, Mat_FinDok_Marza, Mat_FinDok_Osn0, Mat_FinDok_Osn5, Mat_FinDok_Osn10,  Mat_FinDok_Osn18,  " & _
                              "Mat_FinDok_5_Marza, Mat_FinDok_5_ProdVred, Mat_FinDok_5_DDV, Mat_FinDok_5_Vkupno, Mat_FinDok_10_Marza, " & _
                              "Mat_FinDok_10_ProdVred, Mat_FinDok_10_DDV, Mat_FinDok_10_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, " & _
                              "Mat_FinDok_0_DDV, Mat_FinDok_0_Vkupno, Mat_FinDok_18_Marza, Mat_FinDok_18_ProdVred,  " & _
                              "Mat_FinDok_18_DDV, Mat_FinDok_18_Vkupno,  Mat_FinDok_660, Mat_FinDok_663, Mat_FinDok_669, " & _
                              "Mat_FinDok_669_Konto, Mat_FinDok_664005, Mat_FinDok_664010, Mat_FinDok_664018, Mat_FinDok_FID, Mat_FinDok_VlezIzlez, " & _
                              "Mat_FinDok_PlatenoKesh, Mat_FinDok_Analitika, Mat_FinDok_Arhiv_Br, Mat_FinDok_Stavki, Mat_FinDok_Dob_NEDDV, Mat_FinDok_669_Konto " & _
                              " FROM mat_findok WHERE mat_findok.Mat_FinDok_ID = @brdokument"

        ' The table is declared outside the Try so the fill step below can still test Rows.Count
        ' after a database error. In that case the table is empty and nothing is loaded.
        Dim da_Update As New DataTable

        Try
            Using MyConn_FakturaVleznaUpdate As New MySqlConnection(My.Settings.DBConnStr)
            MyConn_FakturaVleznaUpdate.Open()
            Dim MyCommand_FakturaVlezna As New MySqlCommand

            da_Update.Clear()

            Dim MySqlDataAdapter_FakturaVlezna_Update As New MySqlDataAdapter(FakturaVleznaupdate1, MyConn_FakturaVleznaUpdate)
            ' The ID is bound as a parameter, not concatenated into the SQL text.
            MySqlDataAdapter_FakturaVlezna_Update.SelectCommand.Parameters.AddWithValue("@brdokument", brdokument)
            MySqlDataAdapter_FakturaVlezna_Update.Fill(da_Update)

            MyConn_FakturaVleznaUpdate.Close()
            End Using

        Catch ex As Exception
            ' Any failure to connect or query is only shown to the user. Execution then carries on
            ' with an empty table.
            MsgBox(ex.ToString)
        End Try

        If da_Update.Rows.Count > 0 Then

            cmb_ProdMesto1.Value = da_Update.Rows(0).Item(4)  'pr1
            cmb_Dobavuvac.Value = da_Update.Rows(0).Item(5)   'dobavuvac

            ' A stored type of 663001 is shown in the type combo as 000001. That value later sends
            ' btn_stavki_Click to the 663660 item form.
            If da_Update.Rows(0).Item(0) = "663001" Then      ' vrsta na dokument
                cmb_vrsta_Dok.Value = "000001"
            Else
                cmb_vrsta_Dok.Value = da_Update.Rows(0).Item(0)   'vrsta na dokument
            End If

            t_Brdok.Text = da_Update.Rows(0).Item(1)
            txt_fakturabr.Text = CStr(da_Update.Rows(0).Item(6))

            cmb_data.Value = da_Update.Rows(0).Item(2)
            ' The due date is the document date plus the term in days: 1 March with 30 days gives
            ' 31 March. A non-numeric term is reset to 0, so the due date equals the document
            ' date.
            txt_rokplacanje.Value = da_Update.Rows(0).Item(7)

            'ako ne e nabroj rok-ot plakanje

            If IsNumeric(txt_rokplacanje.Value) = True Then
                Dim dt As DateTime = CDate(cmb_data.Value)
                Dim newDate As DateTime

                newDate = dt.AddDays(txt_rokplacanje.Value)

                cmb_datado.Value = newDate
            Else
                txt_rokplacanje.Value = 0
                Dim NewDate_BezBroj As DateTime

                NewDate_BezBroj = (CDate(cmb_data.Value)).AddDays(txt_rokplacanje.Value)
                cmb_datado.Value = NewDate_BezBroj
            End If

            txt_IznosFaktura.Value = da_Update.Rows(0).Item(8)
            txt_Pren_DDV_5.Value = da_Update.Rows(0).Item(9)
            txt_Pren_DDV_10.Value = da_Update.Rows(0).Item(10)
            txt_Pren_DDV_18.Value = da_Update.Rows(0).Item(11)
            txt_Nab_VredBezDDV.Value = da_Update.Rows(0).Item(12)
            txt_opis.Text = CStr(da_Update.Rows(0).Item(13))

            txt_nab_marzha.Value = da_Update.Rows(0).Item(14)

            txt_nab_0_1.Value = da_Update.Rows(0).Item(15)
            txt_nab_5_1.Value = da_Update.Rows(0).Item(16)
            txt_nab_10_1.Value = da_Update.Rows(0).Item(17)
            txt_nab_18_1.Value = da_Update.Rows(0).Item(18)

            M_5_1.Value = da_Update.Rows(0).Item(19)
            M_5_2.Value = da_Update.Rows(0).Item(20)
            M_5_3.Value = da_Update.Rows(0).Item(21)
            M_5_4.Value = da_Update.Rows(0).Item(22)

            M_10_1.Value = da_Update.Rows(0).Item(23)
            M_10_2.Value = da_Update.Rows(0).Item(24)
            M_10_3.Value = da_Update.Rows(0).Item(25)
            M_10_4.Value = da_Update.Rows(0).Item(26)

            ' The 18% block reads positions 31 to 34, after the 0% block. This matches the SELECT,
            ' where the 0% columns come before the 18% ones.
            M_18_1.Value = da_Update.Rows(0).Item(31)
            M_18_2.Value = da_Update.Rows(0).Item(32)
            M_18_3.Value = da_Update.Rows(0).Item(33)
            M_18_4.Value = da_Update.Rows(0).Item(34)

            M_0_1.Value = da_Update.Rows(0).Item(27)
            M_0_2.Value = da_Update.Rows(0).Item(28)
            M_0_3.Value = da_Update.Rows(0).Item(29)
            M_0_4.Value = da_Update.Rows(0).Item(30)

            M_V_4.Value = da_Update.Rows(0).Item(35)
            M_V_1.Value = da_Update.Rows(0).Item(37)

            ' These overwrite the values set into M_5_3, M_10_3 and M_18_3 a few lines above.
            ' After loading, those controls hold the 664005, 664010 and 664018 columns.
            M_5_3.Value = da_Update.Rows(0).Item(39)
            M_10_3.Value = da_Update.Rows(0).Item(40)
            M_18_3.Value = da_Update.Rows(0).Item(41)


            ' Position 47 is the second copy of Mat_FinDok_Stavki. The items button is shown only
            ' when the stored value is 1.
            If da_Update.Rows(0).Item(47) = 1 Then
                btn_stavki.Visible = True
            Else
                btn_stavki.Visible = False

            End If


            ' A stored 1 in Mat_FinDok_Dob_NEDDV checks the box. btn_stavki_Click sends the
            ' opposite flag to the item form.
            If da_Update.Rows(0).Item(48) = 1 Then
                chk_Dobavuvac_NeeDDV.Checked = True
            Else
                chk_Dobavuvac_NeeDDV.Checked = False
            End If

            cmb_marza.Value = da_Update.Rows(0).Item(49)

            cmb_Analitika.Value = da_Update.Rows(0).Item(45)


            If da_Update.Rows(0).Item(44) = 1 Then
                chk_Plateno_Kesh.Checked = True
            Else
                chk_Plateno_Kesh.Checked = False
            End If

            txt_arhivBR.Text = da_Update.Rows(0).Item(46)


            ' Keeps the FID of the loaded document for the cancel button and for the item forms
            ' opened in update mode.
            Par_OldFID = CStr(da_Update.Rows(0).Item(42))


            ' na ocisto
            If da_Update.Rows(0).Item(3) = 1 Then
                btn_prodolzi.Visible = False
            Else
                btn_prodolzi.Visible = True
            End If

            'kursor do

            cmb_ProdMesto1.Focus()
            cmb_ProdMesto1.Select()
            ' Each Select moves focus in turn, so the cursor ends up in the invoice number box.
            txt_fakturabr.Select()

            ' A document of type 663201 also runs the storno setup after the fields are filled.
            If cmb_vrsta_Dok.Value = "663201" Then
                _Krijoj_Storno()
            End If


        End If


    End Sub

    ''' <summary>
    ''' Opens the line-item form only when kontrollo returns True; otherwise it shows a warning and
    ''' returns focus to the sales place. The item form opens modally, and this form closes once
    ''' that dialog returns.
    ''' </summary>
    Private Sub btn_stavki_Click(sender As Object, e As EventArgs) Handles btn_stavki.Click

        If kontrollo() = False Then
            ' The message is picked by the language code from _gjuha. The tr branch keeps the
            ' Macedonian text with a Turkish title.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Проверете ги Податоците", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            cmb_ProdMesto1.Focus()
        Else

            ' Type 000001 uses the 663660 item form. Every other type uses the return-note item
            ' form with the type fixed to 663201.
            If cmb_vrsta_Dok.Value = "000001" Then

                ' Under Option Compare Text these cases match llojforme regardless of case. Any
                ' value other than insert or update opens no form and leaves this one open.
                Select Case llojforme


                    Case "insert"

                        Dim ffaktura As New Mat_VlezniFakt_Stavki_663660

                        ffaktura.llojforme = "Insert"

                        ffaktura.TipDok = cmb_vrsta_Dok.Value
                        ffaktura.Pr1 = cmb_ProdMesto1.Value
                        ffaktura.Pr2 = ""
                        ffaktura.Usluga = ""
                        ffaktura.dobavuvac = cmb_Dobavuvac.Value
                        ffaktura.FakturaBr = txt_fakturabr.Text


                        ffaktura.FakturasoDDV = txt_IznosFaktura.Value
                        ffaktura.FakturabezDDV = txt_Nab_VredBezDDV.Value
                        ffaktura.Prenesen5DDV = txt_Pren_DDV_5.Value
                        ffaktura.Prenesen10DDV = txt_Pren_DDV_10.Value
                        ffaktura.Prenesen18DDV = txt_Pren_DDV_18.Value
                        ffaktura.Par_669Konto = cmb_marza.Value

                        ffaktura.Datanal = cmb_data.Value
                        ffaktura.Par_OldFID = Par_OldFID

                        ffaktura.Par_Rok = txt_rokplacanje.Value

                        ffaktura.Par_Analitika = cmb_Analitika.Value

                        ' da vidav za platenokesh

                        If chk_Plateno_Kesh.Checked = True Then
                            ffaktura.Par_PlatenoKesh = 1
                        Else
                            ffaktura.Par_PlatenoKesh = 0
                        End If

                        ' da vidam za  Dobavuvac_DDV 
                        If chk_Dobavuvac_NeeDDV.Checked = True Then
                            ' The flag is inverted: a checked supplier-without-VAT box sends 0,
                            ' and an unchecked one sends 1.
                            ffaktura.Par_Dobavuvac_DDV = 0

                        Else
                            ffaktura.Par_Dobavuvac_DDV = 1

                        End If


                        ffaktura.ShowDialog()
                        Close()

                    Case "update"

                        ' The update branch sends the same fields as insert, plus BrDok and
                        ' Dok_ID, so the item form can find the existing document.
                        Dim ffakturaUpdate As New Mat_VlezniFakt_Stavki_663660

                        ffakturaUpdate.llojforme = "Update"

                        ffakturaUpdate.TipDok = cmb_vrsta_Dok.Value
                        ffakturaUpdate.Pr1 = cmb_ProdMesto1.Value
                        ffakturaUpdate.Pr2 = ""
                        ffakturaUpdate.Usluga = ""
                        ffakturaUpdate.dobavuvac = cmb_Dobavuvac.Value
                        ffakturaUpdate.FakturaBr = txt_fakturabr.Text


                        ffakturaUpdate.FakturasoDDV = txt_IznosFaktura.Value
                        ffakturaUpdate.FakturabezDDV = txt_Nab_VredBezDDV.Value
                        ffakturaUpdate.Prenesen5DDV = txt_Pren_DDV_5.Value
                        ffakturaUpdate.Prenesen10DDV = txt_Pren_DDV_10.Value
                        ffakturaUpdate.Prenesen18DDV = txt_Pren_DDV_18.Value
                        ffakturaUpdate.Par_669Konto = cmb_marza.Value

                        ffakturaUpdate.Datanal = cmb_data.Value
                        ffakturaUpdate.BrDokUpdate = BrDok
                        ffakturaUpdate.BrDokUpdateID = Dok_ID  'FID 
                        ffakturaUpdate.Par_OldFID = Par_OldFID

                        ffakturaUpdate.Par_Rok = txt_rokplacanje.Value

                        ffakturaUpdate.Par_Analitika = cmb_Analitika.Value

                        ' da vidav za platenokesh

                        If chk_Plateno_Kesh.Checked = True Then
                            ffakturaUpdate.Par_PlatenoKesh = 1
                        Else
                            ffakturaUpdate.Par_PlatenoKesh = 0
                        End If

                        ' da vidam za  Dobavuvac_DDV 
                        If chk_Dobavuvac_NeeDDV.Checked = True Then
                            ffakturaUpdate.Par_Dobavuvac_DDV = 0

                        Else
                            ffakturaUpdate.Par_Dobavuvac_DDV = 1

                        End If


                        ffakturaUpdate.ShowDialog()
                        Close()

                End Select

            Else


                Select Case llojforme

                    Case "insert"

                        Dim MatEX As New MatEX_Povratnica_PLT_Stavki
                        MatEX.Par_Pr1 = cmb_ProdMesto1.Value
                        MatEX.Par_TipDok = "663201"
                        MatEX.Par_llojforme = "Insert"
                        MatEX.Par_dobavuvac = cmb_Dobavuvac.Value   'dobavuvac
                        MatEX.Par_FakturaBr = txt_fakturabr.Text
                        ' CInt needs the document number and term to convert to integers.
                        ' Otherwise a conversion exception is raised before the form opens.
                        MatEX.Par_BrDok = CInt(t_Brdok.Text)
                        MatEX.Par_RokDena = CInt(txt_rokplacanje.Value)
                        MatEX.Par_Datanal = cmb_data.Value
                        MatEX.Par_Analitika = cmb_Analitika.Value


                        MatEX.ShowDialog()          'Insert
                        Me.Close()

                    Case "update"

                        Dim MatEX_update As New MatEX_Povratnica_PLT_Stavki
                        MatEX_update.Par_Pr1 = cmb_ProdMesto1.Value
                        MatEX_update.Par_TipDok = "663201"
                        MatEX_update.Par_llojforme = "Update"
                        MatEX_update.Par_dobavuvac = cmb_Dobavuvac.Value   'dobavuvac
                        MatEX_update.Par_FakturaBr = txt_fakturabr.Text
                        MatEX_update.Par_BrDok = CInt(t_Brdok.Text)
                        MatEX_update.Par_RokDena = CInt(txt_rokplacanje.Value)
                        MatEX_update.Par_Datanal = cmb_data.Value
                        MatEX_update.Par_OldFid = Par_OldFID
                        MatEX_update.Par_Analitika = cmb_Analitika.Value

                        MatEX_update.ShowDialog()   'update 
                        Me.Close()



                End Select
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same due-date rule as in mbush_update, applied when the user leaves the term box. The due
    ''' date follows the days just entered.
    ''' </summary>
    Private Sub txt_rokplacanje_Leave(sender As Object, e As EventArgs) Handles txt_rokplacanje.Leave
        If IsNumeric(txt_rokplacanje.Value) = True Then
            Dim dt As DateTime = CDate(cmb_data.Value)
            Dim newDate As DateTime

            newDate = dt.AddDays(txt_rokplacanje.Value)

            cmb_datado.Value = newDate
        Else
            txt_rokplacanje.Value = 0
            Dim NewDate_BezBroj As DateTime

            NewDate_BezBroj = (CDate(cmb_data.Value)).AddDays(txt_rokplacanje.Value)
            cmb_datado.Value = NewDate_BezBroj
        End If
    End Sub

    ''' <summary>
    ''' Does the reverse of the term handler: it counts calendar days from the document date to the
    ''' due date and ignores any time part. 1 March to 31 March gives 30, and a due date before the
    ''' document date gives a negative term.
    ''' </summary>
    Private Sub cmb_datado_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_datado.Leave

        Dim d1 As DateTime
        Dim d2 As DateTime
        Dim Diff As Long

        d1 = CDate(cmb_data.Value)
        d2 = CDate(cmb_datado.Value)
        Diff = DateDiff(DateInterval.Day, d1.Date, d2.Date)

        txt_rokplacanje.Value = Diff


    End Sub

    ''' <summary>
    ''' Passes 0 to both edit-mode helpers, once for the document and once for its items, using the
    ''' FID from loading. The form then closes.
    ''' </summary>
    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click

        _MatFinDok_IN_Edit_mode(Par_OldFID, 0)
        _MatStavki_IN_Edit_mode(Par_OldFID, 0)
        Me.Close()
    End Sub


    ''' <summary>
    ''' In insert mode the next document number is requested again each time the sales place is
    ''' left. This happens before the empty check, so it also runs when the place is blank.
    ''' </summary>
    Private Sub cmb_ProdMesto1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto1.Leave

        ' da gi spravam site dopolnitelni uslovi koi gi zema podatoci za finansiskiot dokument

        'Funkcija koja go zema poslednio broj vo db za odredeniot finansiski dokument

        If llojforme = "insert" Then

            t_Brdok.Text = Krijo_FinDok_BrojDok_IN(cmb_vrsta_Dok.Value, cmb_ProdMesto1.Value)

        End If


        If cmb_ProdMesto1.Value = Nothing Or cmb_ProdMesto1.Value = "" Then
            Exit Sub
        Else
            Dim str_ As String
            ' A numeric place code is classed by its first three characters: 663 or 660 are kept
            ' in _TIP_PRMESTO, and anything else clears it. A non-numeric value leaves
            ' _TIP_PRMESTO unchanged.
            If IsNumeric(cmb_ProdMesto1.Value) = True Then

                str_ = cmb_ProdMesto1.Value

                str_ = str_.Substring(0, 3)

                If str_ = "663" Then

                    _TIP_PRMESTO = "663"

                ElseIf str_ = "660" Then

                    _TIP_PRMESTO = "660"

                Else
                    _TIP_PRMESTO = ""
                    Exit Sub
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Leaving either the type or the sales place refreshes the proposed number in insert mode,
    ''' because the number depends on both.
    ''' </summary>
    Private Sub cmb_vrsta_Dok_Leave(sender As Object, e As EventArgs) Handles cmb_vrsta_Dok.Leave

        'Funkcija koja go zema poslednio broj vo db za odredeniot finansiski dokument

        If llojforme = "insert" Then


            t_Brdok.Text = Krijo_FinDok_BrojDok_IN(cmb_vrsta_Dok.Value, cmb_ProdMesto1.Value)

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the 5% base from the VAT entered: base = VAT / 5 * 100, rounded by rumb. So 25 of
    ''' VAT gives 500. Zero or a negative value gives a base of 0.
    ''' </summary>
    Private Sub txt_Pren_DDV_5_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_5.Leave
        Try
            If txt_Pren_DDV_5.Value > 0 Then
                txt_nab_5_1.Value = rumb((txt_Pren_DDV_5.Value / 5) * 100)
            Else
                txt_nab_5_1.Value = 0
            End If
        Catch ex As Exception

        End Try
        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    Private Sub txt_Pren_DDV10_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_10.Leave
        ' Ja kalkulira Nab Vrednost bez DDV vo prva verzija za 10% od daniok od promet 
        Try
            If txt_Pren_DDV_10.Value > 0 Then
                ' Same rule at 10%: 50 of VAT gives a base of 500.
                txt_nab_10_1.Value = rumb((txt_Pren_DDV_10.Value / 10) * 100)
            Else
                txt_nab_10_1.Value = 0
            End If
        Catch ex As Exception

        End Try
        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    Private Sub txt_Pren_DDV18_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_18.Leave
        ' Ja kalkulira Nab Vrednost bez DDV vo prva verzija za 18% od daniok od promet 
        Try
            If txt_Pren_DDV_18.Value > 0 Then
                ' Same rule at 18%: 90 of VAT gives a base of 500.
                txt_nab_18_1.Value = rumb((txt_Pren_DDV_18.Value / 18) * 100)
            Else
                txt_nab_18_1.Value = 0
            End If
        Catch ex As Exception

        End Try
        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    ''' <summary>
    ''' The net total is the sum of the four bases at 0, 5, 10 and 18%. The field turns green only
    ''' when the invoice total exactly equals those bases plus the three VAT amounts. Example: a
    ''' base of 500 at 18% with 90 of VAT balances an invoice of 590. Any difference, including
    ''' rounding by rumb, turns it salmon.
    ''' </summary>
    Public Sub _Kalkulo_Nab_Vrednost_BezDDV()
        txt_Nab_VredBezDDV.Value = txt_nab_0_1.Value + txt_nab_5_1.Value + txt_nab_10_1.Value + txt_nab_18_1.Value

        If txt_IznosFaktura.Value = txt_nab_0_1.Value + txt_nab_5_1.Value + txt_nab_10_1.Value + txt_nab_18_1.Value + _
                    txt_Pren_DDV_5.Value + _
                    txt_Pren_DDV_10.Value + _
                    txt_Pren_DDV_18.Value Then
            txt_Nab_VredBezDDV.Appearance.BackColor = Color.LightGreen
        Else
            txt_Nab_VredBezDDV.Appearance.BackColor = Color.LightSalmon
        End If

        ' kontrola runs after every recalculation, so it sees the updated total and colour.
        kontrola()
    End Sub

    ''' <summary>
    ''' Leaving any base box re-totals straight away. The VAT boxes are not changed here, so editing
    ''' a base by hand can unbalance the total.
    ''' </summary>
    Private Sub txt_nab_0_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nab_0_1.Leave
        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    ''' <summary>
    ''' Leaving the margin box recalculates only the margin percentage. The net total is not
    ''' recalculated here.
    ''' </summary>
    Private Sub txt_nab_marzha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nab_marzha.Leave
        _Kalkulo_Marza_Posto()

    End Sub

    Private Sub txt_nab_5_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nab_5_1.Leave
        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    Private Sub txt_nab_10_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_nab_10_1.Leave
        _Kalkulo_Nab_Vrednost_BezDDV()

    End Sub

End Class
