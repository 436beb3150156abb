' Sets up the line-item form for a dispatch note or pro-forma invoice. On load it reads the shared
' Par_ values and program settings, shows or hides grid columns, fills the customer, currency and
' salesperson fields, and titles the window by language and document type. It then fills the grid
' according to Par_llojForme, either from stored line items queried by FID or from the
' Pos_Isp_Faktura_Values array. Lexo_Fillim_Insert runs first in every mode but ispgrup, because
' it puts the warehouse account into txt_PR1_konto, which the row loader and the stock lookups
' read. Option Compare Text makes each string comparison and Select Case here case-insensitive, so
' "display" would match "Display".
Option Compare Text

Partial Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole setup in a fixed order: column layout, header fields, title, mode-specific
    ''' row loading, then totals, the debt check and the starting cell.
    ''' </summary>
    Private Sub MatEX_Prodazba_Ispratnica_Stavki_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

 
        DG.Rows.Clear()
        txt_Opis.Text = Par_Opis
        mbush_cmb_Kupuvac()
        mbush_cmb_Sub_Kupuvac()
      
        ' Each DisplayIndex assignment moves the column into that slot and shifts the others
        ' along. Where two columns get the same slot (22 and 23 both to 3, 29 and 30 both to 4),
        ' the one set later ends up there.
        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            DG.Columns(22).Visible = True
            DG.Columns(22).DisplayIndex = 3
        Else
            DG.Columns(22).Visible = False
        End If

        If My.Settings.Prg_Opt_Art_Paket = 0 Then
            DG.Columns(23).Visible = False
            DG.Columns(31).Visible = False
        Else
            DG.Columns(23).Visible = True
            DG.Columns(23).DisplayIndex = 3
            DG.Columns(31).Visible = True
            DG.Columns(31).DisplayIndex = 22
        End If
        If My.Settings.Prg_Opt_FI_Serija = 0 Then
            DG.Columns(29).Visible = False
        Else
            DG.Columns(29).Visible = True
            DG.Columns(29).DisplayIndex = 4
        End If

        If My.Settings.Prg_Opt_FI_Rok = 0 Then
            DG.Columns(30).Visible = False
        Else
            DG.Columns(30).Visible = True
            DG.Columns(30).DisplayIndex = 4
        End If

        If Par_MultiOE = 1 Then
            DG.Columns(32).Visible = True
            DG.Columns(32).DisplayIndex = 1
            DG.Columns(33).Visible = True
            DG.Columns(33).DisplayIndex = 2
        Else
            DG.Columns(32).Visible = False
            DG.Columns(33).Visible = False
        End If
        ' For the foreign-currency pro-forma (663750), column 5 is shown and the domestic price
        ' columns are hidden. Lexo_Fillim_Insert runs later and hides column 5 again when
        ' Firma_EdbMK is 0.
        If Par_TipDok = "663750" Then
            DG.Columns(5).Visible = True
            DG.Columns(6).Visible = False
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(14).Visible = False
        End If

        DG.Columns(25).DisplayIndex = 8
        DG.Columns(26).DisplayIndex = 15

        cmb_Valuta.Value = Par_Valuta
        txt_kurs.Value = Par_Kurs
        cmb_Kupuvac.Value = Par_Kupuvac
        ' The customer lookup runs before Kupuvac_Rabat is read, so the rabat box shows that
        ' customer's value.
        Call MeriteDhenat_Kupuvac(Par_Kupuvac)
        txt_Kupuvac_Rabat.Value = Kupuvac_Rabat
        ' The salesperson list is bound before its value is set, so Par_komercialist can be
        ' matched against Komerc_ID.
        mbush_cmb_komercialist()
        cmb_komercialist.Value = Par_komercialist
        Dim Pom_Par_Text As String = ""
        'dokument  
        If _gjuha() = "mk" Then
            If Par_TipDok = "663660" Then
                Pom_Par_Text = "ИСПРАТНИЦА "
            ElseIf Par_TipDok = "000111" Then
                Pom_Par_Text = "ПРО-ФАКТУРА"
            ElseIf Par_TipDok = "663750" Then
                Pom_Par_Text = "ДЕВИЗНА ПРО-ФАКТУРА"
            End If
        ElseIf _gjuha() = "sq" Then
            If Par_TipDok = "663660" Then
                Pom_Par_Text = "FLETDËRGESË "
            ElseIf Par_TipDok = "000111" Then
                Pom_Par_Text = "PRO-FATURË - OFERTË"
            ElseIf Par_TipDok = "663750" Then
                Pom_Par_Text = "PRO-FATURË DEVIZORE - OFERTË DEVIZORE"
            End If
        ElseIf _gjuha() = "tr" Then
            If Par_TipDok = "663660" Then
                Pom_Par_Text = "SEVK "
            ElseIf Par_TipDok = "000111" Then
                Pom_Par_Text = "PRO FATURA"
            ElseIf Par_TipDok = "663750" Then
                Pom_Par_Text = "PRO FATURA"
            End If
        Else
            If Par_TipDok = "663660" Then
                Pom_Par_Text = "ИСПРАТНИЦА "
            ElseIf Par_TipDok = "000111" Then
                Pom_Par_Text = "ПРО-ФАКТУРА"

            End If
        End If

        Me.Text = Pom_Par_Text
        If Par_Clen32 = 1 Then
            chk_clen32.Checked = True
        Else
            chk_clen32.Checked = False
        End If

        Select Case Par_llojForme
            Case "insert"
                Lexo_Fillim_Insert()

            ' The POS modes first put the POS array into the grid, then look up each article for
            ' the filled rows. insertPOSFis differs only in hiding the save button.
            Case "insertPOS"
                Lexo_Fillim_Insert()
                lexo_te_DhenatprejPOS()
                Mbush_teDhenat_Art()

            Case "insertPOSFis"
                Lexo_Fillim_Insert()
                lexo_te_DhenatprejPOS()
                Mbush_teDhenat_Art()
                Btn_Snimi.Visible = False

            ' Rows load with the warehouse account that Lexo_Fillim_Insert has just set. When
            ' Par_MultiOE is 1, the account and name boxes are cleared only afterwards, so the row
            ' load and stock lookups still used them.
            Case "update"
                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID, txt_PR1_konto.Text)
                Call _Ispratnica_Edit_mode(Par_OldFID, 1)
                If Par_MultiOE = 1 Then
                    DG.Columns(32).Visible = True
                    DG.Columns(32).DisplayIndex = 1
                    DG.Columns(33).Visible = True
                    DG.Columns(33).DisplayIndex = 2
                    txt_PR1_konto.Text = ""
                    txt_Pr1_Emri.Text = ""
                Else
                    DG.Columns(32).Visible = False
                    DG.Columns(33).Visible = False
                End If
            ' Loads rows like update but skips edit mode, then locks the grid and disables saving.
            Case "Display"

                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID, txt_PR1_konto.Text)
                If Par_MultiOE = 1 Then
                    DG.Columns(32).Visible = True
                    DG.Columns(32).DisplayIndex = 1
                    DG.Columns(33).Visible = True
                    DG.Columns(33).DisplayIndex = 2
                    txt_PR1_konto.Text = ""
                    txt_Pr1_Emri.Text = ""
                Else
                    DG.Columns(32).Visible = False
                    DG.Columns(33).Visible = False
                End If
               
                DG.ReadOnly = True
                Btn_Snimi.Enabled = False

                '27.08.2009
            Case "ispgrup"
                ' Each call inserts its rows at indexes 0 onward, so a later note's rows go above
                ' the earlier ones. A first note with 2 rows fills rows 0–1; a second with 3 rows
                ' takes 0–2 and pushes the first note's rows to 3–4.
                Lexo_Fillim_Insert_grupisp()
                For I = 0 To UBound(Par_IspFakt)
                    Update_Mbushe_DG_PrejIspratnice(Par_IspFakt(I))
                Next
        End Select

        ' Totals are computed only after every mode has finished filling the grid.
        mat_Shumat_Gjithsej()

        chk_zaostanatDolg.Checked = My.Settings.Prg_Print_Text_ZaostanatDolg
        txt_Max_Zaost_Dolg.Value = Kupuvac_Max_Zaostanat_dolg
        txt_Momet_Zaost_Dolg.Value = _kthe_Print_Borxhin(txt_Kup_Konto.Value)
        ' The boxes turn salmon when the current debt exceeds the allowed maximum: a maximum of
        ' 1000 against a debt of 1200 gives -200, which is below 0.
        If (txt_Max_Zaost_Dolg.Value - txt_Momet_Zaost_Dolg.Value) < 0 Then

            txt_Max_Zaost_Dolg.Appearance.BackColor = Color.LightSalmon
            txt_Momet_Zaost_Dolg.Appearance.BackColor = Color.LightSalmon

        End If

        ' The starting cell is column 32 when those columns are shown, otherwise column 1, always
        ' in row 0.
        If Par_MultiOE = 1 Then

            DG.Focus()
            DG.Select()
            DG(32, 0).Selected = True
        Else

            DG.Focus()
            DG.Select()
            DG(1, 0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Appends the stored line items of one document (by FID) to the grid, together with current
    ''' stock and package counts. It also overwrites the salesperson, GUI and invoice description
    ''' fields with the values from the rows it reads.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejIspratnice(ByVal fidja As String)


        Dim SQL_TEXT As String
        Dim Konto_Kreditor As String
        Dim Tabela As DataTable
        Dim POM_SELECT As String = ""
        Dim Pom_Kto As String
        Konto_Kreditor = txt_PR1_konto.Text
        ' The two retail-price subqueries are added only when the warehouse account is longer than
        ' 4 characters and starts with 663. For any other account, POM_SELECT stays empty.
        If Konto_Kreditor.Length > 4 Then
            Pom_Kto = Konto_Kreditor.Substring(0, 3)

            If Pom_Kto = "663" Then
                POM_SELECT = ", (select art.Art_Cmimi_Pakic_DDV from art where art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra ) , (select art.Art_Cmimi_Pakic from art where art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra ) "
            Else
                POM_SELECT = ""
            End If
        End If
        ' The loop below reads results by position, so adding or reordering columns here shifts
        ' every Item index after that point.
        SQL_TEXT = "SELECT " & _
                      " mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_Naziv," & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina," & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV," & _
                      "	mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos,  mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, " & _
                      "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, " & _
                      "mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, mat_stavki_isprat_out.Mat_Isprat_Out_Usluga,  mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, " & _
                      "mat_stavki_isprat_out.Mat_Isprat_Out_FID, " & _
                      " ( select art.Art_MK from art Where art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra), " & _
                      "Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI, Mat_Isprat_Out_PaketKol, (SELECT Art_Paket_Sasia FROM art WHERE Mat_Isprat_Out_Sifra = Art_NrIntern), " & _
                      "Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, (SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra), Mat_Isprat_Out_Komercialist, " & _
                      "Mat_Isprat_Out_Opis_Faktura, Mat_Isprat_Out_Col_Serija, Mat_Isprat_Out_Col_Rok " & POM_SELECT & " , Art_Cmim_Shites_Gar " & _
                       " FROM mat_stavki_isprat_out, art " & _
                       " WHERE Mat_Isprat_Out_Sifra = Art_NrIntern AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @fidja" & _
                       " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"
        Dim MyConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            Dim MyCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim MyDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter

            MyConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Tabela = New DataTable
            MyConnection.Open()
            Tabela.Clear()
            MyCommand = New MySql.Data.MySqlClient.MySqlCommand(SQL_TEXT, MyConnection)
            ' The FID is passed as a parameter rather than concatenated into the SQL text.
            MyCommand.Parameters.AddWithValue("@fidja", fidja)
            MyDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(MyCommand)
            MyDataAdapter.Fill(Tabela)
            ' The connection is closed before the copy loop, since the per-row stock lookup inside
            ' it is a separate call.
            MyConnection.Close()
            If Tabela.Rows.Count > 0 Then
                For i2 = 0 To Tabela.Rows.Count - 1
                    DG.Rows.Insert(i2)
                    DG(0, i2).Value = Tabela.Rows(i2).Item(0)
                    DG(1, i2).Value = Tabela.Rows(i2).Item(1)
                    DG(2, i2).Value = Tabela.Rows(i2).Item(2)
                    DG(3, i2).Value = Tabela.Rows(i2).Item(3)
                    DG(4, i2).Value = Tabela.Rows(i2).Item(4)
                    DG(5, i2).Value = Tabela.Rows(i2).Item(5)
                    DG(6, i2).Value = Tabela.Rows(i2).Item(6)
                    DG(7, i2).Value = Tabela.Rows(i2).Item(7)
                    DG(8, i2).Value = Tabela.Rows(i2).Item(8)
                    DG(9, i2).Value = Tabela.Rows(i2).Item(9)
                    DG(10, i2).Value = Tabela.Rows(i2).Item(10)
                    DG(11, i2).Value = Tabela.Rows(i2).Item(11)
                    DG(12, i2).Value = Tabela.Rows(i2).Item(12)
                    DG(13, i2).Value = Tabela.Rows(i2).Item(13)
                    ' The Usluga value is turned into a checkbox state: 0 means unchecked, and any
                    ' other value means checked.
                    If Tabela.Rows(i2).Item(14) = 0 Then
                        DG(14, i2).Value = False
                    Else
                        DG(14, i2).Value = True
                    End If
                    DG(15, i2).Value = Tabela.Rows(i2).Item(15)
                    DG(21, i2).Value = Tabela.Rows(i2).Item(17)

                    ' Current stock for this article in the warehouse account currently in
                    ' txt_PR1_konto.
                    DG(20, i2).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, CStr(Tabela.Rows(i2).Item(1)))

                    ' Packages in stock are stock divided by package size. A non-numeric size
                    ' (such as a database null) or a zero size gives 0 instead of dividing. For
                    ' example, stock 25 with size 12 gives 25/12 ≈ 2.0833 before NUmDec2 with 2.
                    If IsNumeric(Tabela.Rows(i2).Item(21)) Then
                        If Tabela.Rows(i2).Item(21) = 0 Then
                            DG(31, i2).Value = 0
                        Else
                            DG(31, i2).Value = NUmDec2(NotNull(DG(20, i2).Value, 0) / NotNull(Tabela.Rows(i2).Item(21), 0), 2)
                        End If
                    Else
                        DG(31, i2).Value = 0
                    End If

                    DG(22, i2).Value = Tabela.Rows(i2).Item(18)
                    ' These header fields are rewritten for every row, so the last row read sets
                    ' them.
                    txt_GUI.Text = Tabela.Rows(i2).Item(19)

                    DG(23, i2).Value = Tabela.Rows(i2).Item(20)
                    DG(24, i2).Value = Tabela.Rows(i2).Item(21)

                    DG(25, i2).Value = Tabela.Rows(i2).Item(22)
                    DG(26, i2).Value = Tabela.Rows(i2).Item(23)

                    cmb_komercialist.Value = Tabela.Rows(i2).Item(25)
                    txt_FakturaOpis.Text = Tabela.Rows(i2).Item(26)
                    ' Without the two price subqueries, Art_Cmim_Shites_Gar is Item 29 and the
                    ' retail columns are zeroed. With them, the prices are Items 29 and 30, and
                    ' Art_Cmim_Shites_Gar moves to Item 31.
                    If POM_SELECT = "" Then
                        DG(27, i2).Value = 0
                        DG(28, i2).Value = 0
                        DG(34, i2).Value = Tabela.Rows(i2).Item(29)
                    Else
                        DG(27, i2).Value = Tabela.Rows(i2).Item(29)
                        DG(28, i2).Value = Tabela.Rows(i2).Item(30)
                        DG(34, i2).Value = Tabela.Rows(i2).Item(31)
                    End If
                    DG(29, i2).Value = Tabela.Rows(i2).Item(27)
                    DG(30, i2).Value = Tabela.Rows(i2).Item(28)

                Next
            End If

        Catch ex As Exception
            If MyConnection IsNot Nothing Then MyConnection.Close()
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Binds the salesperson combo to all salespeople not marked deleted, sorted by first name. The
    ''' first and last names are joined into EMRI for display, and Komerc_ID is the value.
    ''' </summary>
    Sub mbush_cmb_komercialist()
        Dim SQL_Text As String
        Dim Tabela As DataSet
        Dim filterimi As IComboFilter

        SQL_Text = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"
        Tabela = New DataSet
        Dim MyConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Try
            Dim MyCommand As MySql.Data.MySqlClient.MySqlCommand
            Dim MyDataAdapter As MySql.Data.MySqlClient.MySqlDataAdapter

            MyConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()
            MyCommand = New MySql.Data.MySqlClient.MySqlCommand
            Tabela.Clear()

            ' On a failed query, the error is shown and binding still goes ahead with the empty
            ' DataSet created above.
            MyDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(SQL_Text, MyConnection)
            MyDataAdapter.Fill(Tabela, "TABELA")
            MyConnection.Close()

        Catch ex As Exception
            If MyConnection IsNot Nothing Then MyConnection.Close()
            MsgBox(ex.ToString)
        End Try

        With cmb_komercialist
            .DataSource = Tabela
            .DataMember = ""

            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Komerc_ID"
            .DisplayMember = "EMRI"
            cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

            ' The ID column stays hidden: it serves as the value, while only the full name is
            ' shown.
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Width = 450
            .DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

            .MaxDropDownItems = 20

            ' Builds an IComboFilter on the combo over the EMRI display column.
            filterimi = New IComboFilter(cmb_komercialist, "EMRI")
        End With
    End Sub
    ''' <summary>
    ''' Looks up article data for each grid row whose quantity (column 4) is numeric, passing the
    ''' row index so the lookup knows which row to fill. Rows without a numeric quantity are
    ''' skipped.
    ''' </summary>
    Sub Mbush_teDhenat_Art()

        Dim KodiArt As String
        For i = 0 To DG.Rows.Count - 1

            If IsNumeric(DG(4, i).Value) = True Then
                KodiArt = DG(1, i).Value
                ' The code is left-padded to 6 characters with zeros, so "123" is looked up as
                ' "000123".
                ArtID_Kerko_POS(KodiArt.PadLeft(6, "0"), i)
            End If

        Next
    End Sub
    ''' <summary>
    ''' Copies up to 200 slots of the POS array into the grid, with each filled slot becoming the
    ''' row at its own index. Any exception ends the copy silently, and rows inserted before it
    ''' remain.
    ''' </summary>
    Sub lexo_te_DhenatprejPOS()

        Try
            For i = 0 To 199
                ' A slot whose first value is 0 counts as empty and adds no row.
                If Pos_Isp_Faktura_Values(i, 0) = 0 Then
                Else

                    DG.Rows.Insert(i)
                    ' The line number (column 0, saved as Rbr), as DG_RowEnter gives it.
                    DG(0, i).Value = i + 1
                    ' Array columns 0 to 3 map to grid columns 1 (article code), 4 (quantity), 6
                    ' and 7.
                    For x = 0 To 3
                        Select Case x
                            Case 0
                                DG(1, i).Value = Pos_Isp_Faktura_Values(i, x)
                            Case 1
                                DG(4, i).Value = Pos_Isp_Faktura_Values(i, x)
                            Case 2
                                DG(6, i).Value = Pos_Isp_Faktura_Values(i, x)
                            Case 3
                                DG(7, i).Value = Pos_Isp_Faktura_Values(i, x)
                        End Select
                        
                    Next
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills the header fields shared by the insert, POS, update and display modes from the Par_
    ''' values, then prepares stock data for the chosen warehouse and date.
    ''' </summary>
    Sub Lexo_Fillim_Insert()

        'insert
        If My.Settings.Prg_Nivo < 6 Then
            grp_marza.Visible = False
            UltraLabel8.Visible = False
            UltraLabel13.Visible = False
            UltraLabel14.Visible = False
            A_NabCena.Visible = False
            A_ProdCena.Visible = False
            A_Marza.Visible = False

        End If
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If


        cmb_DataOD.Value = Par_DatumOD
        txt_Faktura_BR.Text = Par_FakturaBr
        txt_Br_Dok.Value = Par_BrDok

        txt_Usluga_Konto.Text = Par_TipDok

        '28.08.2009 
        cmb_SubKupuvac.Value = Par_SubKupuvac

        ' Both branches set the same fields. Only when Firma_EdbMK is 0 are grid columns 5, 9 and
        ' 11 also hidden, which overrides the column 5 setting made earlier in Load.
        If My.Settings.Firma_EdbMK = 0 Then
            txt_Kup_Konto.Text = Par_Kupuvac

            txt_PR1_konto.Text = Par_ProdaznoMesto
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
            txt_Usluga_Konto.Text = Par_TipDok
            cmb_DataOD.Value = Par_DatumOD
            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
        Else

            txt_Kup_Konto.Text = Par_Kupuvac
            txt_PR1_konto.Text = Par_ProdaznoMesto
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
            txt_Usluga_Konto.Text = Par_TipDok
            cmb_DataOD.Value = Par_DatumOD
        End If

        ' Runs last, after the warehouse account and date boxes have been set, because it reads
        ' both.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_DataOD.Value)


    End Sub

End Class
