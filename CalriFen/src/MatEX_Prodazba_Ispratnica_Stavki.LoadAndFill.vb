' Prepares the sales-items form when it opens. It fills the buyer, sub-buyer and sales-agent
' lookups, sets grid columns and the window title from settings and the Par_ values, then loads
' the document according to Par_llojForme. Insert modes only fill header fields, POS modes copy
' lines from Pos_Isp_Faktura_Values, update and display modes refill the grid through
' Update_Mbushe_DG, and "ispgrup" merges the lines of every document in Par_IspFakt.
' Lexo_Fillim_Insert and Lexo_Fillim_Insert_grupisp set txt_PR1_konto, which the row loaders read
' afterwards, so they must run first in each mode.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls.UI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    Private Sub MatEX_Prodazba_Ispratnica_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.DG.Rows.Clear()
        Me.txt_Opis.Text = Par_Opis


        ' The lookups are filled before any of them gets a value further down, because an
        ' Infragistics combo can only resolve a Value against a data source it already has.
        mbush_cmb_Kupuvac()
        mbush_cmb_Sub_Kupuvac()



        ' Column visibility depends on the setting and the Par_ values, so it is set here on every
        ' load. Column 22 receives the article description text in the row loaders.
        If My.Settings.Prg_Opr_Art_Opis = 1 Then
            Me.DG.Columns(22).Visible = True
            Me.DG.Columns(22).DisplayIndex = 3
        Else
            Me.DG.Columns(22).Visible = False
        End If
        Me.DG.Columns(23).Visible = False
        Me.DG.Columns(31).Visible = False
        Me.DG.Columns(29).Visible = False
        Me.DG.Columns(30).Visible = False



        ' Columns 32 and 33 are shown and moved to the front only when Par_MultiOE is 1. The
        ' update and Display branches below repeat this after their grid fill.
        If Par_MultiOE = 1 Then
            Me.DG.Columns(32).Visible = True
            Me.DG.Columns(32).DisplayIndex = 1
            Me.DG.Columns(33).Visible = True
            Me.DG.Columns(33).DisplayIndex = 2
        Else
            Me.DG.Columns(32).Visible = False
            Me.DG.Columns(33).Visible = False
        End If


        ' Only document type 663750 narrows the price columns here. The other types keep the
        ' designer layout, apart from what Lexo_Fillim_Insert hides later.
        If Par_TipDok = "663750" Then
            Me.DG.Columns(5).Visible = True
            Me.DG.Columns(6).Visible = False
            Me.DG.Columns(7).Visible = False
            Me.DG.Columns(8).Visible = False
            Me.DG.Columns(9).Visible = False
            Me.DG.Columns(10).Visible = False
            Me.DG.Columns(12).Visible = False
            Me.DG.Columns(14).Visible = False

        End If


        Me.DG.Columns(25).DisplayIndex = 8
        Me.DG.Columns(26).DisplayIndex = 15


        cmb_Valuta.Value = Par_Valuta
        Me.txt_kurs.Value = Par_Kurs

        Me.cmb_Kupuvac.Value = Par_Kupuvac
        ' Kupuvac_Rabat is read on the next line, so MeriteDhenat_Kupuvac(Par_Kupuvac) has to run
        ' before it.
        MeriteDhenat_Kupuvac(Par_Kupuvac)
        txt_Kupuvac_Rabat.Value = Kupuvac_Rabat

        ' The agent list is bound first so that Par_komercialist can match a Komerc_ID row.
        mbush_cmb_komercialist()

        Me.cmb_komercialist.Value = Par_komercialist

        Dim Moznos As String = ""
        ' The title depends on both the language and the document type. When no branch matches,
        ' Moznos stays empty and the form has a blank caption, as with type 663750 under the
        ' fallback language.
        If _gjuha() = "mk" Then
            If Par_TipDok = "663660" Then
                Moznos = "ИСПРАТНИЦА "
            ElseIf Par_TipDok = "000111" Then
                Moznos = "ПРО-ФАКТУРА"
            ElseIf Par_TipDok = "663750" Then
                Moznos = "ДЕВИЗНА ПРО-ФАКТУРА"
            End If
        ElseIf _gjuha() = "sq" Then
            If Par_TipDok = "663660" Then
                Moznos = "FLETDËRGESË "
            ElseIf Par_TipDok = "000111" Then
                Moznos = "PRO-FATURË - OFERTË"
            ElseIf Par_TipDok = "663750" Then
                Moznos = "PRO-FATURË DEVIZORE - OFERTË DEVIZORE"
            End If
        ElseIf _gjuha() = "tr" Then
            If Par_TipDok = "663660" Then
                Moznos = "SEVK "
            ElseIf Par_TipDok = "000111" Then
                Moznos = "PRO FATURA"
            ElseIf Par_TipDok = "663750" Then
                Moznos = "PRO FATURA"
            End If
        Else
            If Par_TipDok = "663660" Then
                Moznos = "ИСПРАТНИЦА "
            ElseIf Par_TipDok = "000111" Then
                Moznos = "ПРО-ФАКТУРА"
            End If

        End If

        Me.Text = Moznos


        If Par_Clen32 = 1 Then
            Me.chk_clen32.Checked = True
        Else
            Me.chk_clen32.Checked = False
        End If


        ' Par_llojForme picks the loading path. A value not listed here loads no rows but still
        ' runs the totals and debt check below.
        Select Case Par_llojForme
            Case "insert"
                Lexo_Fillim_Insert()

            Case "insertPOS"
                Lexo_Fillim_Insert()
                ' The POS rows go in after the header fields are set. Mbush_teDhenat_Art then
                ' looks up each copied article by its row index.
                lexo_te_DhenatprejPOS()
                Mbush_teDhenat_Art()

            Case "insertPOSFis"
                Lexo_Fillim_Insert()
                lexo_te_DhenatprejPOS()
                Mbush_teDhenat_Art()
                Me.Btn_Snimi.Visible = False

            Case "update"
                Lexo_Fillim_Insert()
                ' Update_Mbushe_DG receives the sales-point account that Lexo_Fillim_Insert put
                ' into txt_PR1_konto one line earlier.
                Update_Mbushe_DG(Par_OldFID, txt_PR1_konto.Text)

                If Par_MultiOE = 1 Then
                    Me.DG.Columns(32).Visible = True
                    Me.DG.Columns(32).DisplayIndex = 1
                    Me.DG.Columns(33).Visible = True
                    Me.DG.Columns(33).DisplayIndex = 2

                    ' The account and name boxes are cleared only after the grid fill has already
                    ' used the account.
                    Me.txt_PR1_konto.Text = ""
                    Me.txt_Pr1_Emri.Text = ""
                Else
                    Me.DG.Columns(32).Visible = False
                    Me.DG.Columns(33).Visible = False
                End If

            Case "Display"
                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID, txt_PR1_konto.Text)

                If Par_MultiOE = 1 Then
                    Me.DG.Columns(32).Visible = True
                    Me.DG.Columns(32).DisplayIndex = 1
                    Me.DG.Columns(33).Visible = True
                    Me.DG.Columns(33).DisplayIndex = 2

                    Me.txt_PR1_konto.Text = ""
                    Me.txt_Pr1_Emri.Text = ""
                Else
                    Me.DG.Columns(32).Visible = False
                    Me.DG.Columns(33).Visible = False
                End If

                ' Display mode uses the same loading as update mode, then blocks editing and
                ' saving.
                Me.DG.ReadOnly = True
                Me.Btn_Snimi.Enabled = False

            Case "ispgrup"

                Lexo_Fillim_Insert_grupisp()
                ' Each earlier document's lines are appended in turn.
                ' Update_Mbushe_DG_PrejIspratnice reads txt_PR1_konto, which
                ' Lexo_Fillim_Insert_grupisp set just before.
                For i As Integer = 0 To UBound(Par_IspFakt)
                    Update_Mbushe_DG_PrejIspratnice(Par_IspFakt(i))
                Next

        End Select


        mat_Shumat_Gjithsej()

        ' The current debt is looked up by the buyer account in txt_Kup_Konto, which every loading
        ' path above sets from Par_Kupuvac.
        txt_Max_Zaost_Dolg.Value = Kupuvac_Max_Zaostanat_dolg
        txt_Momet_Zaost_Dolg.Value = _kthe_Print_Borxhin(Me.txt_Kup_Konto.Value)

        'Nese momentalni dolg eshte me i madh se maksimalniot zaostanat dolg kupuvacot
        'Bojosi te dy pollinjat vo visheboen so simnati
        If txt_Max_Zaost_Dolg.Value - txt_Momet_Zaost_Dolg.Value < 0 Then
            ' For example, a maximum of 1000 and a current debt of 1200 give -200, so both boxes
            ' turn salmon. Equal values leave the colour unchanged.
            Me.txt_Max_Zaost_Dolg.Appearance.BackColor = Color.LightSalmon
            Me.txt_Momet_Zaost_Dolg.Appearance.BackColor = Color.LightSalmon
        End If

        ' The first selected cell is column 32 when the multi-unit columns lead the grid,
        ' otherwise column 1. Either way row 0 must exist.
        If Par_MultiOE = 1 Then
            Me.DG.Focus()
            Me.DG.Select()
            Me.DG(32, 0).Selected = True
        Else
            Me.DG.Focus()
            Me.DG.Select()
            Me.DG(1, 0).Selected = True
        End If

    End Sub


    ''' <summary>
    ''' Appends the lines of one saved document, given by its FID, to the grid. It is called once
    ''' per entry of Par_IspFakt.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejIspratnice(ByVal fidja As String)


        Dim Momoshte_Konto_Prod As String
        Dim selectKomand As String
        Dim CmimiANOE As String = ""

        Momoshte_Konto_Prod = Me.txt_PR1_konto.Text


        ' CmimiANOE adds two retail-price subqueries only when the sales-point account is longer
        ' than four characters and starts with 663. An account of four or fewer characters leaves
        ' it empty.
        If Momoshte_Konto_Prod.Length > 4 Then
            Momoshte_Konto_Prod = Momoshte_Konto_Prod.Substring(0, 3)
            If Momoshte_Konto_Prod = "663" Then
                CmimiANOE = ", (select art.Art_Cmimi_Pakic_DDV from art where art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra ) , (select art.Art_Cmimi_Pakic from art where art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra ) "
            Else
                CmimiANOE = ""
            End If
        End If

        ' The FROM clause joins art on the article code, so a line whose code has no art row is
        ' not returned. The result indexes shift by two after index 28 when CmimiANOE is added.
        selectKomand = "SELECT  mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_Naziv," & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina," & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV," & _
                       "	mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, " & _
                       " mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_Usluga, " & _
                       " mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, " & _
                       "mat_stavki_isprat_out.Mat_Isprat_Out_FID, " & _
                       " ( select art.Art_MK from art Where art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra), " & _
                       "Mat_Isprat_Out_Opis_Art_Opis, " & _
                       "Mat_Isprat_Out_GUI, " & _
                       "Mat_Isprat_Out_PaketKol, " & _
                       "(SELECT Art_Paket_Sasia FROM art WHERE Mat_Isprat_Out_Sifra = Art_NrIntern), " & _
                       "Mat_Isprat_Out_Dev_Cena, " & _
                       "Mat_Isprat_Out_Dev_Iznos," & _
                       "(SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra), " & _
                       "Mat_Isprat_Out_Komercialist," & _
                       "Mat_Isprat_Out_Opis_Faktura," & _
                       "Mat_Isprat_Out_Col_Serija," & _
                       "Mat_Isprat_Out_Col_Rok " & CmimiANOE & " , " & _
                       "Art_Cmim_Shites_Gar " & _
                       " FROM mat_stavki_isprat_out, art  WHERE Mat_Isprat_Out_Sifra = Art_NrIntern AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @fidja" & _
                       " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"

        Try
            Using Konekcioni As New MySqlConnection(My.Settings.DBConnStr)
            Dim Tabelan As New DataTable
            Dim CmdDB As MySqlCommand
            Dim Dataadaptermsi As MySqlDataAdapter

            Dim i As Integer

            Konekcioni.Open()

            Tabelan.Clear()
            CmdDB = New MySqlCommand
            Dataadaptermsi = New MySqlDataAdapter(selectKomand, Konekcioni)
            ' The FID goes in as a parameter instead of being concatenated into the SQL text.
            Dataadaptermsi.SelectCommand.Parameters.AddWithValue("@fidja", fidja)
            Dataadaptermsi.Fill(Tabelan)
            Konekcioni.Close()

            If Tabelan.Rows.Count > 0 Then
                For i = 0 To Tabelan.Rows.Count - 1

                    ' Row indexes restart at 0 on every call, so the lines of a later document are
                    ' inserted above the rows already in the grid.
                    Me.DG.Rows.Insert(i)

                    DG.Item(0, i).Value = Tabelan.Rows(i).Item(0)
                    DG.Item(1, i).Value = Tabelan.Rows(i).Item(1)
                    DG.Item(2, i).Value = Tabelan.Rows(i).Item(2)
                    DG.Item(3, i).Value = Tabelan.Rows(i).Item(3)
                    DG.Item(4, i).Value = Tabelan.Rows(i).Item(4)
                    DG.Item(5, i).Value = Tabelan.Rows(i).Item(5)
                    DG.Item(6, i).Value = Tabelan.Rows(i).Item(6)
                    DG.Item(7, i).Value = Tabelan.Rows(i).Item(7)
                    DG.Item(8, i).Value = Tabelan.Rows(i).Item(8)
                    DG.Item(9, i).Value = Tabelan.Rows(i).Item(9)
                    DG.Item(10, i).Value = Tabelan.Rows(i).Item(10)
                    DG.Item(11, i).Value = Tabelan.Rows(i).Item(11)
                    DG.Item(12, i).Value = Tabelan.Rows(i).Item(12)
                    DG.Item(13, i).Value = Tabelan.Rows(i).Item(13)

                    ' The service flag comes back as a number: 0 becomes an unchecked cell and any
                    ' other value becomes checked.
                    If Tabelan.Rows(i).Item(14) = 0 Then
                        DG.Item(14, i).Value = False
                    Else
                        DG.Item(14, i).Value = True
                    End If
                    DG.Item(15, i).Value = Tabelan.Rows(i).Item(15)

                    ' Result index 16 (the FID) is skipped, so grid columns 16 to 19 keep whatever
                    ' they held before.
                    Me.DG.Item(21, i).Value = Tabelan.Rows(i).Item(17)  'MKart
                    ' Stock is computed per row from the current sales-point account and the
                    ' article code in result index 1.
                    Me.DG.Item(20, i).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(Me.txt_PR1_konto.Text, Tabelan.Rows(i).Item(1))
                    Me.DG.Item(24, i).Value = Tabelan.Rows(i).Item(21)

                    ' Column 31 is the stock divided by the package size, passed through NUmDec2
                    ' with 2. For example, 30 in stock with a package size of 12 gives a quotient
                    ' of 2.5. A zero or non-numeric package size gives 0, so no division by zero
                    ' happens.
                    If IsNumeric(DG.Item(24, i).Value) = True Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(31, i).Value = 0
                        Else
                            DG.Item(31, i).Value = NUmDec2(NotNull(Me.DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(31, i).Value = 0
                    End If

                    Me.DG.Item(22, i).Value = Tabelan.Rows(i).Item(18)  'Opis_Art_Opis
                    ' The GUI, the sales agent and the invoice note are header values, but they
                    ' are set on every row, so the last row's values are what remain.
                    Me.txt_GUI.Text = Tabelan.Rows(i).Item(19)  'GUI

                    Me.DG.Item(23, i).Value = Tabelan.Rows(i).Item(20)
                    Me.DG.Item(24, i).Value = Tabelan.Rows(i).Item(21)
                    Me.DG.Item(25, i).Value = Tabelan.Rows(i).Item(22)
                    Me.DG.Item(26, i).Value = Tabelan.Rows(i).Item(23)
                    Me.cmb_komercialist.Value = Tabelan.Rows(i).Item(25)

                    Me.txt_FakturaOpis.Text = Tabelan.Rows(i).Item(26)


                    ' Without the extra price subqueries, columns 27 and 28 are set to 0 and
                    ' Art_Cmim_Shites_Gar sits at index 29. With them, it sits at index 31.
                    If CmimiANOE = "" Then
                        DG.Item(27, i).Value = 0
                        DG.Item(28, i).Value = 0
                        DG.Item(34, i).Value = Tabelan.Rows(i).Item(29)
                    Else
                        DG.Item(27, i).Value = Tabelan.Rows(i).Item(29)
                        DG.Item(28, i).Value = Tabelan.Rows(i).Item(30)
                        DG.Item(34, i).Value = Tabelan.Rows(i).Item(31)
                    End If
                    DG.Item(29, i).Value = Tabelan.Rows(i).Item(27)
                    DG.Item(30, i).Value = Tabelan.Rows(i).Item(28)
                Next
            End If
            End Using


        Catch ex As Exception
            ' Any failure shows the full exception text. Rows inserted before the failure stay in
            ' the grid.
            MsgBox(ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Fills the sales-agent combo with agents whose Komerc_delete is 0, sorted by first name. It
    ''' shows first name and surname joined as EMRI and keeps Komerc_ID as the value.
    ''' </summary>
    Public Sub mbush_cmb_komercialist()
        Dim strQue As String = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"
        Dim Tabela As New DataSet

        Try
            Using Konekcioni As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dataadaptermsi As MySqlDataAdapter


            Konekcioni.Open()

            Dim CmdDB As New MySqlCommand
            Tabela.Clear()
            Dataadaptermsi = New MySqlDataAdapter(strQue, Konekcioni)
            Dataadaptermsi.Fill(Tabela, "TABELA")
            Konekcioni.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

        ' Binding happens after the Try, so if the query fails the combo is still bound, to an
        ' empty DataSet.
        cmb_komercialist.DataSource = Tabela
        cmb_komercialist.DataMember = ""

        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        Me.cmb_komercialist.ValueMember = "Komerc_ID"
        Me.cmb_komercialist.DisplayMember = "EMRI"

        Me.cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard

        ' Column 0 is Komerc_ID. It stays hidden and is used only as the value member.
        Me.cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True

        Me.cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450


        Me.cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

        Me.cmb_komercialist.MaxDropDownItems = 20


        ' The IComboFilter is created for this combo on the EMRI column and is not kept in any
        ' field.
        Dim mFilter As New IComboFilter(cmb_komercialist, "EMRI")

    End Sub

    ''' <summary>
    ''' For each grid row whose quantity cell (column 4) is numeric, this passes the article code,
    ''' left-padded with zeros to six characters, to ArtID_Kerko_POS together with the row index.
    ''' For example, code 42 becomes 000042.
    ''' </summary>
    Public Sub Mbush_teDhenat_Art()
        Dim SifraART As String

        For r As Integer = 0 To DG.Rows.Count - 1

            If IsNumeric(DG.Item(4, r).Value) = True Then
                SifraART = DG.Item(1, r).Value
                ArtID_Kerko_POS(SifraART.PadLeft(6, "0"), r)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies up to 200 lines from Pos_Isp_Faktura_Values into the grid at the same row index.
    ''' Array columns 0 to 3 go to grid columns 1, 4, 6 and 7.
    ''' </summary>
    Public Sub lexo_te_DhenatprejPOS()

        Try
            For q As Integer = 0 To 199

                ' A row whose first value is 0 counts as empty and is skipped.
                If Pos_Isp_Faktura_Values(q, 0) = 0 Then
                Else

                    Me.DG.Rows.Insert(q)

                    ' Any exception inside the loop ends the copy without a message, leaving only
                    ' the rows inserted so far.
                    For j As Integer = 0 To 3
                        Select Case j
                            Case 0
                                DG.Item(1, q).Value = Pos_Isp_Faktura_Values(q, j)
                            Case 1
                                DG.Item(4, q).Value = Pos_Isp_Faktura_Values(q, j)

                            Case 2
                                DG.Item(6, q).Value = Pos_Isp_Faktura_Values(q, j)

                            Case 3
                                DG.Item(7, q).Value = Pos_Isp_Faktura_Values(q, j)

                        End Select

                    Next

                End If
            Next

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Fills the header fields from the Par_ values for insert, update and display, then builds the
    ''' stock snapshot for the sales point and date.
    ''' </summary>
    Public Sub Lexo_Fillim_Insert()

        ' The margin group, labels and price boxes are hidden for program levels below 6.
        If My.Settings.Prg_Nivo < 6 Then
            grp_marza.Visible = False

            UltraLabel8.Visible = False
            UltraLabel13.Visible = False
            UltraLabel14.Visible = False

            A_NabCena.Visible = False
            A_ProdCena.Visible = False
            A_Marza.Visible = False
        End If


        ' DDVMK is derived from Firma_EdbMK. When it is 0, this routine also hides grid columns 5,
        ' 9 and 11.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        cmb_DataOD.Value = Par_DatumOD
        txt_Faktura_BR.Text = Par_FakturaBr
        txt_Br_Dok.Value = Par_BrDok
        txt_Usluga_Konto.Text = Par_TipDok
        cmb_SubKupuvac.Value = Par_SubKupuvac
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
        ' This call must come last, because it reads the account and date that were just set
        ' above.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_DataOD.Value)

    End Sub

    ''' <summary>
    ''' Prepares a new document that collects lines from several earlier ones. It uses today's date,
    ''' the default currency and rate from settings, and a freshly generated document number.
    ''' </summary>
    Public Sub Lexo_Fillim_Insert_grupisp()
        Dim Date_Fakt As DateTime
        Dim Moznos As String = ""

        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        ' The suffix appended to the invoice number depends on the type: " I" for 663660 and " PF"
        ' for 000111. Other types get no suffix.
        Select Case Par_TipDok
            Case "663660"
                Moznos = " I"
            Case "000111"
                Moznos = " PF"
        End Select

        txt_Kup_Konto.Text = Par_Kupuvac
        txt_PR1_konto.Text = Par_ProdaznoMesto
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
        txt_Usluga_Konto.Text = Par_TipDok

        cmb_DataOD.Value = Now.Date
        Date_Fakt = Now.Date

        cmb_Valuta.Value = My.Settings.Prg_Dev_Valuta
        txt_kurs.Value = My.Settings.Prg_Dev_Kurs

        ' The number is generated only after the sales-point account and the date are in place,
        ' because both are passed in along with Par_MultiOE.
        txt_Br_Dok.Value = Krijo_BrojDok_Isprat_OUT(Par_TipDok, txt_PR1_konto.Text, cmb_DataOD.Value, Par_MultiOE)

        ' The invoice number is the document number, the two-digit month, a slash, the year and
        ' the suffix. For example, document 15 in March of type 663660 gives 1503/, then the
        ' four-digit year, then " I".
        txt_Faktura_BR.Text = txt_Br_Dok.Value & Date_Fakt.Month.ToString.PadLeft(2, "0") & "/" & Now.Year & Moznos

        If My.Settings.Firma_EdbMK = 0 Then

            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False

        End If


        ' As in Lexo_Fillim_Insert, the stock snapshot is built for the same sales point and
        ' today's date that were just set.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_DataOD.Value)

    End Sub

End Class
