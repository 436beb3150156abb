' Sets up the sales-invoice item form when it opens: it creates identifiers for a new document,
' fills the header from the shared Par_ values and shows or hides grid columns according to
' My.Settings. It then fills the grid DG according to the mode held in Par_llojForme. Most modes
' call Lexo_Fillim_Insert first to set the header fields and DDVMK and to build article stock for
' the sales point. Only then do they load rows from an existing invoice, delivery notes, pro-forma
' or PLT documents, POS data or a storno source. Once rows are loaded, the form computes totals
' and reads the customer's data. Option Compare Text makes string comparisons case-insensitive,
' and that includes the mode matching in Select Case.
Option Compare Text

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

#Region "Variablat"
    ''' <summary>
    ''' Holds source document IDs that are looped with UBound in the faktura, faktura-plt and
    ''' profaktura modes, so it must be assigned before the form loads in those modes, because
    ''' UBound on Nothing throws.
    ''' </summary>
    Public Par_IspFakt() As String

    ''' <summary>
    ''' Set by Lexo_Fillim_Insert: True whenever Firma_EdbMK is nonzero.
    ''' </summary>
    Private DDVMK As Boolean
    ''' <summary>
    ''' Both identifiers are generated again on every load, whatever the mode, including Display and
    ''' Update.
    ''' </summary>
    Private newFID As String
    Private newFIDGUI As String
    ''' <summary>
    ''' Copied into txt_kupuvac_Rabat at the end of Load, after MeriteDhenat_Kupuvac has run.
    ''' </summary>
    Private Fak_Kupuvac_Rabat As Integer
    ''' <summary>
    ''' These three are reset to 0 at the start of each load.
    ''' </summary>
    Private _Klinet_ID As Integer
    Private _MesecnoMesec As Integer
    Private _MesecnoGodina As Integer
#End Region

#Region "Forma Funkcionalitet"

    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Stavki_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        newFID = Krijo_FID()

        newFIDGUI = System.Guid.NewGuid().ToString()

        _MesecnoGodina = 0
        _MesecnoMesec = 0
        _Klinet_ID = 0

        ' The combo is filled before Par_komercialist is assigned, so the value has a list of
        ' items to match.
        Call mbush_cmb_komercialist()

        cmb_komercialist.Value = Par_komercialist
        txt_kurs.Value = Par_kurs
        cmb_Valuta.Value = Par_Valuta

        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)

        'Shfaqja e kolonas se opm per artikull

        If My.Settings.Prg_Opr_Art_Opis = 0 Then
            ' Column 22 is the article description column; when shown it moves to display position
            ' 3.
            DG.Columns(22).Visible = False
        Else
            DG.Columns(22).DisplayIndex = 3
            DG.Columns(22).Visible = True
        End If

        ' Columns 23 and 35 are shown or hidden together. Column 23 goes to position 4 when the
        ' description column already takes position 3, and to position 3 otherwise.
        If My.Settings.Prg_Opt_Art_Paket = 0 Then
            DG.Columns(23).Visible = False
            DG.Columns(35).Visible = False
        Else
            If My.Settings.Prg_Opr_Art_Opis = 1 Then
                DG.Columns(23).Visible = True
                DG.Columns(23).DisplayIndex = 4
                DG.Columns(35).Visible = True
                DG.Columns(35).DisplayIndex = 22
            Else
                DG.Columns(23).Visible = True
                DG.Columns(23).DisplayIndex = 3
                DG.Columns(35).Visible = True
                DG.Columns(35).DisplayIndex = 22
            End If
        End If

        If My.Settings.Prg_Opt_FI_Serija = 0 Then
            DG.Columns(29).Visible = False
        Else
            DG.Columns(29).Visible = True
            DG.Columns(29).DisplayIndex = 5
        End If

        If My.Settings.Prg_Opt_FI_Rok = 0 Then
            DG.Columns(30).Visible = False
        Else
            DG.Columns(30).Visible = True
            DG.Columns(30).DisplayIndex = 4
        End If

        ' In multi-unit mode, columns 33 and 34 are moved to the front. Lexo_Fillim_Insert then
        ' selects column 33 instead of column 1.
        If Par_MultiOE = 1 Then
            DG.Columns(33).Visible = True
            DG.Columns(34).Visible = True
            DG.Columns(33).DisplayIndex = 0
            DG.Columns(34).DisplayIndex = 1
        Else
            DG.Columns(33).Visible = False
            DG.Columns(34).Visible = False
        End If

        ' A mode that matches no case leaves the header and grid unfilled, but totals and the
        ' customer lookup below still run.
        Select Case Par_llojForme
            Case "Insert"
                Call Lexo_Fillim_Insert()
            Case "insertPOS"
                DG.Rows.Clear()
                Call Lexo_Fillim_Insert()
                Call lexo_te_DhenatprejPOS()
                Call Mbush_teDhenat_Art()
            ' Unlike most modes, Update does not clear the grid here before loading the existing
            ' document.
            Case "Update"
                Call Lexo_Fillim_Insert()
                Call Update_Mbushe_DG(Par_OldFID, Par_BrDok)
            Case "faktura"
                DG.Rows.Clear()
                Call Lexo_Fillim_Insert()
                ' With grouping on, all delivery notes are merged in one call; otherwise each ID
                ' in Par_IspFakt is loaded in turn.
                If My.Settings.Prg_IspToFakt_Grup = 1 Then
                    Call Update_Mbushe_DG_PrejIspratnice_Grup()
                Else
                    For i = 0 To UBound(Par_IspFakt)
                        Call Update_Mbushe_DG_PrejIspratnice(Par_IspFakt(i))
                    Next
                End If
            Case "faktura-plt"
                DG.Rows.Clear()
                Call Lexo_Fillim_Insert()
                For i = 0 To UBound(Par_IspFakt)
                    Call Update_Mbushe_DG_PrejPLT(Par_IspFakt(i))
                Next
                ' The mode is reset to Insert after loading, so later code that reads
                ' Par_llojForme treats the document as a new invoice.
                Par_llojForme = "Insert"
            Case "profaktura"
                DG.Rows.Clear()
                Call Lexo_Fillim_Insert()
                For i = 0 To UBound(Par_IspFakt)
                    Call Update_Mbushe_DG_PrejProfakture(Par_IspFakt(i))
                Next
            Case "Display"
                DG.Rows.Clear()
                Call Lexo_Fillim_Insert()
                Call Update_Mbushe_DG(Par_OldFID, Par_BrDok)
                ' Display is read-only: editing is blocked and saving is disabled.
                DG.ReadOnly = True
                Btn_Snimi.Enabled = False
            ' Mesecno skips Lexo_Fillim_Insert, so the header is not filled from the Par_ values
            ' and DDVMK is not set here. The customer is later read from whatever txt_Kup_Konto
            ' holds after _Mbushe_DG_Mesecno.
            Case "Mesecno"
                DG.Rows.Clear()
                UltraLabel2.Visible = False
                txt_Pr1_Emri.Visible = False
                txt_PR1_konto.Visible = False
                cmb_DataOD.ReadOnly = True
                txt_Faktura_BR.ReadOnly = True
                chkbox_clen32.Visible = False
                chkbox_clen32.Enabled = False
                txt_Opis.Visible = False
                UltraLabel16.Visible = False
                chkTovaren.Enabled = False
                chkTovaren.Visible = False
                Btn_Print.Enabled = False
                Btn_Print.Visible = False
                txt_GUI.Text = Par_OldFIDGUI
                DG.Columns(23).Visible = False
                DG.Columns(24).Visible = False

                Call _Mbushe_DG_Mesecno(Par_OldFIDGUI)
            Case "InsertStorno"
                DG.Rows.Clear()
                ' Exchange rate and currency come from settings and override the Par_kurs and
                ' Par_Valuta values assigned above.
                txt_kurs.Value = My.Settings.Prg_Dev_Kurs
                cmb_Valuta.Value = My.Settings.Prg_Dev_Valuta
                Call Lexo_Fillim_Insert()
                ' For strings, comparing with Nothing is also true for an empty string, so only a
                ' non-empty ID loads rows. Each Update_Mbushe_DG_PrejDok call clears the grid
                ' first, so when both IDs are set the delivery-note rows are what remain.
                If Par_PrejFature = Nothing Then
                Else
                    Call Update_Mbushe_DG_PrejDok(Par_PrejFature, "663550")
                End If
                If Par_PrejIspratnice = Nothing Then
                Else
                    Call Update_Mbushe_DG_PrejDok(Par_PrejIspratnice, "663660")
                End If
            Case "StornoUpdate"
                DG.Rows.Clear()
                txt_kurs.Value = My.Settings.Prg_Dev_Kurs
                cmb_Valuta.Value = My.Settings.Prg_Dev_Valuta
                Call Lexo_Fillim_Insert()
                Me.Update_Storno_Mbushe_DG(Par_OldFID, Par_TipDok)
            Case "InsertFakturaNOMAT"
                DG.Rows.Clear()
                Call Lexo_Fillim_Insert()
            Case "updateISPRATNICA"
                Call Lexo_Fillim_Insert()
                Call Update_Mbushe_DG_From_Ispratnica(Par_OldFID, Par_BrDok)
        End Select

        ' Totals are computed only after every mode has finished loading rows.
        mat_Shumat_Gjithsej()
        chk_zaos_dolg.Checked = (My.Settings.Prg_Print_Text_ZaostanatDolg <> 0)


        ' Mesecno takes the customer from the text box because Par_Kupuvac was not applied to the
        ' header in that mode.
        If Par_llojForme = "Mesecno" Then
            Call MeriteDhenat_Kupuvac(txt_Kup_Konto.Text)
        Else
            Call MeriteDhenat_Kupuvac(Par_Kupuvac)
        End If

        txt_kupuvac_Rabat.Value = Fak_Kupuvac_Rabat


    End Sub

    ''' <summary>
    ''' Loads the stored lines of one document, selected by FID and document type, into DG in Rbr
    ''' order. The WHERE join to art on Sifra = Art_NrIntern drops any line whose code has no
    ''' article. Query fields 1–26 are copied to the grid columns with the same index. Column 20 is
    ''' replaced by live stock, column 35 is derived, and column 36 takes field 27.
    ''' </summary>
    Public Sub Update_Mbushe_DG_PrejDok(ByVal OldFID As String, ByVal tipdok As String)

        ' Clearing here means this call replaces the grid contents rather than appending to them.
        DG.Rows.Clear()

        Dim myConnection As MySql.Data.MySqlClient.MySqlConnection
        Dim str As String

        ' The literal 0 fields reserve positions 0 and 20 so that query indexes line up with grid
        ' column indexes.
        str = " SELECT 0 ,mat_stavki_out.Mat_Stavki_Out_Sifra, mat_stavki_out.Mat_Stavki_Out_Naziv, " &
                "mat_stavki_out.Mat_Stavki_Out_EdMera, " &
                "mat_stavki_out.Mat_Stavki_Out_Kolicina, " &
                "mat_stavki_out.Mat_Stavki_Out_CenaBezDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_CenaSoDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_RabatPos, " &
                "mat_stavki_out.Mat_Stavki_Out_RabatDen, " &
                "mat_stavki_out.Mat_Stavki_Out_ProCenaBezDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_IznosBezDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_PresDDV, " &
                "mat_stavki_out.Mat_Stavki_Out_Usluga, " &
                " mat_stavki_out.Mat_Stavki_Out_DDVStapka, " &
                "art.Art_ID, " &
                "art.Art_Cmimi_Furnizues, " &
                "art.Art_Cmimi_Furnizues_DDV, " &
                "art.Art_Sherbim, 0, art.Art_MK, " &
                "mat_stavki_out.Mat_Stavki_Out_Art_Opis, " &
                "mat_stavki_out.Mat_Stavki_Out_PaketKol, " &
                "art.Art_Paket_Sasia, " &
                "art.Art_Cmimi_Pakic_DDV, " &
                "art.Art_Cmimi_Pakic, " &
                "Art_Cmim_Shites_Gar " &
                " FROM mat_stavki_out , art " &
                "WHERE Mat_Stavki_Out_Sifra = Art_NrIntern " &
                "AND mat_stavki_out.Mat_Stavki_Out_FID = @OldFID " &
                "AND mat_stavki_out.Mat_Stavki_Out_TipDok = @tipdok " &
                "ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC "

        Try
            myConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            Dim data As New DataTable

            myConnection.Open()

            data.Clear()

            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim sda As New MySql.Data.MySqlClient.MySqlDataAdapter(str, myConnection)
            ' A Nothing argument is sent as an empty string, which returns no rows instead of
            ' failing.
            sda.SelectCommand.Parameters.AddWithValue("@OldFID", If(OldFID, ""))
            sda.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))

            sda.Fill(data)

            ' The connection is closed before the grid loop. The stock lookup for each row runs
            ' through Mat_Zaliha_Momentalno_Sifra_Art_Zaliha, not through this connection.
            myConnection.Close()

            If data.Rows.Count > 0 Then
                For i As Integer = 0 To data.Rows.Count - 1
                    DG.Rows.Insert(i)

                    ' Column 0 is the 1-based row number.
                    DG.Item(0, i).Value = i + 1
                    DG.Item(1, i).Value = data.Rows(i).Item(1)
                    DG.Item(2, i).Value = data.Rows(i).Item(2)
                    DG.Item(3, i).Value = data.Rows(i).Item(3)
                    DG.Item(4, i).Value = data.Rows(i).Item(4)
                    DG.Item(5, i).Value = data.Rows(i).Item(5)
                    DG.Item(6, i).Value = data.Rows(i).Item(6)
                    DG.Item(7, i).Value = data.Rows(i).Item(7)
                    DG.Item(8, i).Value = data.Rows(i).Item(8)
                    DG.Item(9, i).Value = data.Rows(i).Item(9)
                    DG.Item(10, i).Value = data.Rows(i).Item(10)
                    DG.Item(11, i).Value = data.Rows(i).Item(11)
                    DG.Item(12, i).Value = data.Rows(i).Item(12)
                    DG.Item(13, i).Value = data.Rows(i).Item(13)
                    DG.Item(14, i).Value = data.Rows(i).Item(14)
                    DG.Item(15, i).Value = data.Rows(i).Item(15)
                    DG.Item(16, i).Value = data.Rows(i).Item(16)
                    DG.Item(17, i).Value = data.Rows(i).Item(17)
                    DG.Item(18, i).Value = data.Rows(i).Item(18)
                    DG.Item(19, i).Value = data.Rows(i).Item(19)
                    ' Stock is looked up for the article code at the sales point in txt_PR1_konto,
                    ' not read from the query.
                    DG.Item(20, i).Value = Mat_Zaliha_Momentalno_Sifra_Art_Zaliha(txt_PR1_konto.Text, data.Rows(i).Item(1))
                    DG.Item(21, i).Value = data.Rows(i).Item(21)
                    DG.Item(22, i).Value = data.Rows(i).Item(22)
                    DG.Item(23, i).Value = data.Rows(i).Item(23)
                    DG.Item(24, i).Value = data.Rows(i).Item(24)
                    DG.Item(25, i).Value = data.Rows(i).Item(25)
                    DG.Item(26, i).Value = data.Rows(i).Item(26)

                    ' Column 35 is stock divided by the package quantity in column 24, passed
                    ' through NUmDec2 with 2. For example, stock 25 with package size 10 gives
                    ' 2.5. A zero or non-numeric package size gives 0, which avoids a division by
                    ' zero.
                    If IsNumeric(DG.Item(24, i).Value) Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(35, i).Value = 0
                        Else
                            DG.Item(35, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(35, i).Value = 0
                    End If

                    DG.Item(36, i).Value = data.Rows(i).Item(27)

                    ' Runs for each row only after all of that row's columns are set, because the
                    ' currency calculation works from them.
                    _Kalkulo_Deviza(i)

                Next
            End If
        Catch ex As Exception
            ' On error the message is shown and the rows inserted so far stay in the grid.
            MsgBox(ex.ToString)
        Finally
            ' myConnection is still Nothing if the constructor threw, which is why the check is
            ' needed.
            If myConnection IsNot Nothing Then myConnection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Fills the header controls from the Par_ values, applies the company's column layout, sets
    ''' the initial cell selection and builds the stock data for the sales point and start date.
    ''' </summary>
    Sub Lexo_Fillim_Insert()

        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        txt_Br_Dok.Value = Par_BrDok
        txt_Faktura_BR.Text = Par_FakturaBr
        txt_Opis.Text = Par_Opis
        txt_Kup_Konto.Text = Par_Kupuvac
        txt_Kup_Emri.Text = Nama_Emrin_Konto_Klient(Par_Kupuvac)
        txt_PR1_konto.Text = Par_ProdaznoMesto
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
        txt_Sub_Kupuvac.Text = Par_SubKupuvac
        txt_Sub_Kupuvac_IME.Text = Nama_Emrin_SubKupuvac(Par_SubKupuvac)

        ' Both branches set the dates and due days. Only when Firma_EdbMK is 0 are columns 5, 9,
        ' 11 and 13 hidden, the Clen32 box disabled and the widths adjusted. Otherwise the Clen32
        ' box follows Par_Clen32 = 1.
        If My.Settings.Firma_EdbMK = 0 Then
            cmb_DataOD.Value = Par_DatumOD
            cmb_DatumDO.Value = Par_DatumDO
            txt_Rok_dena.Value = Par_RokDena
            chkbox_clen32.Enabled = False
            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(2).Width = 250
            DG.Columns(6).Width = 120
            DG.Columns(4).Width = 120
        Else
            cmb_DataOD.Value = Par_DatumOD
            cmb_DatumDO.Value = Par_DatumDO
            txt_Rok_dena.Value = Par_RokDena
            If Par_Clen32 = 1 Then chkbox_clen32.Checked = True Else chkbox_clen32.Checked = False
        End If

        ' The plan columns 31 and 32 and the plan amount appear only when Prg_Odluka_NabCeni is 3.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            DG.Columns(31).Visible = True
            DG.Columns(32).Visible = True
            VV_Plan_Iznos.Visible = True
            lbl_Plan_Iznos.Visible = True
        Else
            DG.Columns(31).Visible = False
            DG.Columns(32).Visible = False
            VV_Plan_Iznos.Visible = False
            lbl_Plan_Iznos.Visible = False
        End If

        ' Selecting row 0 assumes the grid already has at least one row at this point.
        If Par_MultiOE = 0 Then
            DG.Focus()
            DG.Select()
            DG.Item(1, 0).Selected = True
        Else
            DG.Focus()
            DG.Select()
            DG.Item(33, 0).Selected = True
        End If

        ' This must stay after txt_PR1_konto and cmb_DataOD are set above, because it reads both.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_DataOD.Value)

    End Sub

    ''' <summary>
    ''' Returns the account name only when exactly one konplan_anal row matches; zero or several
    ''' matches give an empty string. After an exception the message is shown and the unassigned
    ''' result is Nothing.
    ''' </summary>
    Public Function Nama_Emrin_Konto(ByVal konto As String) As String

        Dim strSQL As String
        strSQL = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Dim tblData As DataTable
        tblData = New DataTable
        Try
            Using myConnection As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            myConnection.Open()
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            tblData.Clear()
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, myConnection)
            sda.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))
            sda.Fill(tblData)
            myConnection.Close()
            If tblData.Rows.Count = 1 Then
                Nama_Emrin_Konto = tblData.Rows(0).Item(0)
            Else
                Nama_Emrin_Konto = ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Works the same way for sub-customers: one matching row gives its name, any other count gives
    ''' an empty string, and an exception gives Nothing after the message box.
    ''' </summary>
    Public Function Nama_Emrin_SubKupuvac(ByVal Sub_ID As String) As String

        Dim strSQL As String
        strSQL = "SELECT KlientSub_Emri FROM	klient_sub WHERE KlientSub_ID = @Sub_ID;"
        Dim tblData As DataTable
        tblData = New DataTable
        Try
            Using myConnection As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            myConnection.Open()
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            tblData.Clear()
            sda = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, myConnection)
            sda.SelectCommand.Parameters.AddWithValue("@Sub_ID", If(Sub_ID, ""))
            sda.Fill(tblData)
            myConnection.Close()
            If tblData.Rows.Count = 1 Then
                Nama_Emrin_SubKupuvac = tblData.Rows(0).Item(0)
            Else
                Nama_Emrin_SubKupuvac = ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Every time a row is entered, the whole grid is renumbered. This keeps column 0 at 1..n after
    ''' rows are inserted or deleted, at a cost of one pass over all rows.
    ''' </summary>
    Private Sub DG_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.RowEnter

        For i As Integer = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next

    End Sub

#End Region

End Class
