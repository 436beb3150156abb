' Collects an order's header values and line items in a grid, reading from MySQL through
' MySqlConnection and data adapters. The caller sets the Par_ properties before showing the form,
' because Load calls Lexo_Fillim, which reads them once to fill the two lookup combos, set the
' caption and column visibility, and then branch on Par_llojForme. In insert mode the header
' controls are copied from the parameters and the grid may be prefilled by customer history or by
' article group; in update mode the saved lines are reloaded by FID and document number. F12 opens
' a price dialog for the current row and F9 calls _Snimi.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports MySql.Data
Partial Public Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing fields for the Par_ properties. Lexo_Fillim reads them only once, during Load, so
    ''' values assigned after the form is shown change nothing on screen.
    ''' </summary>
    Private _Par_llojForme As String
    Private _Par_TipDok As String
    Private _Par_OldFID As String
    Private _Par_BrDok As Integer
    Private _Par_PorackaBR As String
    Private _Par_ProdaznoMesto As String
    Private _Par_Kupuvac As String
    Private _Par_DatumOD As Date
    Private _Par_Opis As String
    Private _Par_komercialist As String
    ''' <summary>
    ''' Copied into txt_Kupuvac_Rabat right after each MeriteDhenat_Kupuvac_ID call, so that call
    ''' has to come first.
    ''' </summary>
    Private Kupuvac_Rabat As Double

    ''' <summary>
    ''' _F12 passes one of these two as the client, choosing by the Prg_Fin_Subanalitika setting.
    ''' </summary>
    Private Kupuvac_Konto As String
    Private Kupuvac_Konto_sub As String

    Public Property Par_Opis() As String
        Get
            Return _Par_Opis
        End Get
        Set(value As String)
            _Par_Opis = value
        End Set
    End Property

    Public Property Par_komercialist() As String
        Get
            Return _Par_komercialist
        End Get
        Set(value As String)
            _Par_komercialist = value
        End Set
    End Property

    Public Property Par_llojForme() As String
        Get
            Return _Par_llojForme
        End Get
        Set(value As String)
            _Par_llojForme = value
        End Set
    End Property

    Public Property Par_TipDok() As String
        Get
            Return _Par_TipDok
        End Get
        Set(value As String)
            _Par_TipDok = value
        End Set
    End Property

    Public Property Par_OldFID() As String
        Get
            Return _Par_OldFID
        End Get
        Set(value As String)
            _Par_OldFID = value
        End Set
    End Property

    Public Property Par_PorackaBR() As String
        Get
            Return _Par_PorackaBR
        End Get
        Set(value As String)
            _Par_PorackaBR = value
        End Set
    End Property

    Public Property Par_ProdaznoMesto() As String
        Get
            Return _Par_ProdaznoMesto
        End Get
        Set(value As String)
            _Par_ProdaznoMesto = value
        End Set
    End Property

    ''' <summary>
    ''' In insert mode this text goes through CInt, so it must be a whole number; text like "abc"
    ''' throws InvalidCastException out of Load.
    ''' </summary>
    Public Property Par_Kupuvac() As String
        Get
            Return _Par_Kupuvac
        End Get
        Set(value As String)
            _Par_Kupuvac = value
        End Set
    End Property

    Public Property Par_DatumOD() As Date
        Get
            Return _Par_DatumOD
        End Get
        Set(value As Date)
            _Par_DatumOD = value
        End Set
    End Property

    ''' <summary>
    ''' In update mode this and Par_OldFID together select the saved lines.
    ''' </summary>
    Public Property Par_BrDok() As Integer
        Get
            Return _Par_BrDok
        End Get
        Set(value As Integer)
            _Par_BrDok = value
        End Set
    End Property


    ''' <summary>
    ''' Fills the customer combo. When Par_TipDok is "000333" it lists klient rows with Klient_KD
    ''' 'D', otherwise rows with 'K'.
    ''' </summary>
    Sub mbush_cmb_Kupuvac()
        Dim query As String
        If Par_TipDok = "000333" Then
            ' The name is selected twice. Column 1 is the visible dropdown column, and the EMRI
            ' copy (column 2, hidden) serves as DisplayMember and filter column. The Columns(0..2)
            ' settings below depend on this SELECT order.
            query = "SELECT klient.Klient_ID as Anal_konto, klient.Klient_Emri, klient.Klient_Emri as EMRI " &
        "FROM klient WHERE klient.Klient_KD = 'D'"
        Else
            query = "SELECT klient.Klient_ID as Anal_konto, klient.Klient_Emri, klient.Klient_Emri as EMRI " &
        "FROM klient WHERE klient.Klient_KD = 'K'"
        End If

        ' Created outside the Try, so the binding below still runs with an empty DataSet when the
        ' query fails, and that failure is discarded without a message.
        Dim ds = New DataSet()
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd = New MySqlCommand()
            ds.Clear()
            Dim da = New MySqlDataAdapter(query, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
        End Try
        cmb_Kupuvac.DataSource = ds
        cmb_Kupuvac.DataMember = ""
        cmb_Kupuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kupuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.GroupLayout
        cmb_Kupuvac.ValueMember = "Anal_konto"
        cmb_Kupuvac.DisplayMember = "EMRI"
        cmb_Kupuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_Kupuvac.DisplayLayout.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Hidden = False
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(1).Header.Caption = ""
        cmb_Kupuvac.DisplayLayout.Bands(0).Columns(2).Hidden = True
        cmb_Kupuvac.MaxDropDownItems = 20
        ' The column name passed here must match the EMRI alias in the query.
        Dim FCombnoKom As New IComboFilter(cmb_Kupuvac, "EMRI")
    End Sub

    ''' <summary>
    ''' Lists only rows with Komerc_delete = 0, sorted by first name. EMRI joins first and last name
    ''' with one space, so "X" and "Y" become "X Y"; MySQL's CONCAT gives NULL when either part is
    ''' NULL.
    ''' </summary>
    Sub mbush_cmb_komercialist()
        Dim query As String
        query = "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"
        Dim ds = New DataSet()
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd = New MySqlCommand()
            ds.Clear()
            Dim da = New MySqlDataAdapter(query, conn)
            da.Fill(ds, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            ' A failure here is reported in a message box, unlike the customer combo, which stays
            ' silent.
            MsgBox(ex.ToString)
        End Try
        cmb_komercialist.DataSource = ds
        cmb_komercialist.DataMember = ""
        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.GroupLayout
        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"
        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        cmb_komercialist.MaxDropDownItems = 20
        Dim FCombnoKom As New IComboFilter(cmb_komercialist, "EMRI")
    End Sub
    ''' <summary>
    ''' F12 and F9 are the only keys with an action. F5 to F8, F10 and F11 are matched so that they
    ''' explicitly do nothing. Any exception from the handlers is dropped; for example, _F12 with no
    ''' current row throws NullReferenceException, which ends here.
    ''' </summary>
    Private Sub MatEX_Poracka_Stavki_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.F12
                    _F12()
                Case Keys.F9
                    _Snimi()
                Case Keys.F5, Keys.F6, Keys.F7, Keys.F8, Keys.F10, Keys.F11
                Case Else
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the price dialog only when column 6 of the current row is numeric (the quantity column
    ''' in the update mapping). It passes the article code and name from columns 1 and 2, plus the
    ''' customer text and the sales-place account.
    ''' </summary>
    Sub _F12()

        If IsNumeric(DG.Item(6, DG.CurrentRow.Index).Value) Then
            Dim Forma As New MatEX_Prodazba_Prod_Cena
            Forma.Par_ShifArt = DG.Item(1, DG.CurrentRow.Index).Value
            Forma.Par_ArtEmri = DG.Item(2, DG.CurrentRow.Index).Value
            Forma.Par_KomintentEmri = cmb_Kupuvac.Text
            ' A setting of 0 selects Kupuvac_Konto; any other value selects Kupuvac_Konto_sub.
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                Forma.Par_Klient = Kupuvac_Konto
            Else
                Forma.Par_Klient = Kupuvac_Konto_sub
            End If
            Forma.Par_ProdMesto = txt_PR1_konto.Text
            Forma.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Lexo_Fillim runs before the focus calls so that, in insert and update modes, the grid is
    ''' already filled when column 1 of row 0 is selected.
    ''' </summary>
    Private Sub MatEX_Poracka_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lexo_Fillim()
        DG.Focus()
        DG.Select()
        DG.Item(1, 0).Selected = True
    End Sub

    ''' <summary>
    ''' The combos are filled before the mode branch because insert and update both assign
    ''' cmb_komercialist.Value and cmb_Kupuvac.Value, which need a bound list to match against.
    ''' </summary>
    Sub Lexo_Fillim()
        mbush_cmb_komercialist()
        mbush_cmb_Kupuvac()
        ' The caption is set only for language codes mk, sq and tr with Par_TipDok "000222" or
        ' "000333"; any other combination keeps the designer caption.
        If Funkcionet_Perbashketa._gjuha() = "mk" Then
            If Par_TipDok = "000222" Then
                Me.Text = "НАРАЧКА"
            ElseIf Par_TipDok = "000333" Then
                Me.Text = "ПОРАЧКА"
            End If
        ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
            If Par_TipDok = "000222" Then
                Me.Text = "POROSIA"
            ElseIf Par_TipDok = "000333" Then
                Me.Text = "POROSIA"
            End If
        ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
            If Par_TipDok = "000222" Then
                Me.Text = "Sipariş"
            ElseIf Par_TipDok = "000333" Then
                Me.Text = "Sipariş"
            End If

        End If
        ' Column 4 holds Mat_Isprat_Out_Opis_Art_Opis in the update mapping; the setting only
        ' toggles its visibility.
        If My.Settings.Prg_Opr_Art_Opis = 0 Then
            DG.Columns(4).Visible = False
        Else
            DG.Columns(4).Visible = True
        End If


        ' Columns 5 and 16 are shown or hidden together. Column 5 holds Mat_Isprat_Out_PaketKol in
        ' the update mapping.
        If My.Settings.Prg_Opt_Art_Paket = 0 Then
            DG.Columns(5).Visible = False
            DG.Columns(16).Visible = False
        Else
            DG.Columns(5).Visible = True
            DG.Columns(16).Visible = True
        End If
        ' For "000333", columns 9 to 12 are hidden (RabatPos, RabatDen, ProdCenaBezDDV and
        ' ProdCenaSoDDV in the update mapping). Column 17, filled from
        ' Mat_Zaliha_Momentalno_Sifra, is moved to display position 7; only its display order
        ' changes, not its index.
        If Par_TipDok = "000333" Then
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(17).DisplayIndex = 7
        End If


        ' Option Compare Text makes this matching case-insensitive, so "Insert" or "UPDATE" select
        ' the same branches. Any other value skips all mode-specific filling, as "Display" does.
        Select Case Par_llojForme
            Case "insert"
                txt_PR1_konto.Text = Par_ProdaznoMesto
                txt_Kup_Konto.Text = Par_Kupuvac
                txt_VidDOK.Text = Par_TipDok
                txt_Br_Dok.Value = Par_BrDok
                cmb_Data.Value = Par_DatumOD
                cmb_data_porosi.Value = Par_DatumOD_Porosia
                cmb_komercialist.Value = Par_komercialist
                txt_Opis.Text = Par_Opis
                txt_Poracka_BR.Text = Par_PorackaBR
                txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
                cmb_Kupuvac.Value = Par_Kupuvac
                ' Par_Kupuvac must convert with CInt here; the same text was just assigned to
                ' cmb_Kupuvac.Value.
                MeriteDhenat_Kupuvac_ID(CInt(Par_Kupuvac))
                txt_Kupuvac_Rabat.Value = Kupuvac_Rabat

                ' 999 prefills from the customer's history, and 1 to 998 is treated as an article
                ' group ID. Zero or negative values leave the grid untouched.
                If Par_PrejFurnitori = 999 Then
                    Lexo_Prej_Furnitori(CInt(Par_Kupuvac))
                ElseIf Par_PrejFurnitori > 0 And Par_PrejFurnitori < 999 Then
                    Lexo_Prej_Grupit(Par_PrejFurnitori)
                End If
            Case "Display"

            Case "update"
                ' The totals are computed only after the grid is filled, so the two calls must
                ' stay in this order.
                Update_Mbushe_DG(Par_OldFID, Par_BrDok)
                mat_Shumat_Gjithsej()
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from one article group. Each row gets a 1-based number in column 0 and the
    ''' article number in column 1; ArtID_Kerko_Prej_Furnitori receives the row index to fill the
    ''' rest. For example, three articles give rows 0 to 2 numbered 1, 2 and 3.
    ''' </summary>
    Sub Lexo_Prej_Grupit(GroupIdja As Integer)
        DG.Rows.Clear()
        Dim KerkoArt As String = "SELECT art.Art_NrIntern FROM art WHERE art.Art_Grup_ID = @GroupIdja"
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dt As New DataTable
            Dim Da As MySqlDataAdapter

            conn.Open()
            Dt.Clear()
            Dim Cmd As New MySqlCommand()
            Da = New MySqlDataAdapter(KerkoArt, conn)
            Da.SelectCommand.Parameters.AddWithValue("@GroupIdja", GroupIdja)
            Da.Fill(Dt)
            conn.Close()
            ' When the group has no articles, the grid stays empty because it was cleared above.
            If Dt.Rows.Count > 0 Then
                For i As Integer = 0 To Dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = i + 1
                    DG.Item(1, i).Value = Dt.Rows(i)(0)
                    ArtID_Kerko_Prej_Furnitori(Dt.Rows(i)(0), "S", txt_PR1_konto.Text, Par_TipDok, i)
                Next
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from articles found on mat_stavki_in lines of type '663001' for this
    ''' client ID. GROUP BY on the code lists each article once, even when it appears on many lines.
    ''' </summary>
    Sub Lexo_Prej_Furnitori(Klienti_Ija As Integer)
        DG.Rows.Clear()

        ' The three columns returned are the code, the name and model joined by " - ", and the
        ' unit. They go into grid columns 1 to 3 by position.
        Dim KerkoArt As String = "SELECT Mat_ST_IN_Sifra, CONCAT (art.Art_Emri, ' - ' , art.Art_Model), Art_Njesia FROM mat_stavki_in , art " &
            " WHERE Mat_ST_IN_Sifra = Art_NrIntern  AND Mat_ST_IN_TipDok = '663001' and Mat_ST_IN_Klient_ID = @Klienti_Ija GROUP BY  mat_stavki_in.Mat_ST_IN_Sifra"
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dt As New DataTable
            Dim Da As MySqlDataAdapter

            conn.Open()
            Dt.Clear()
            Dim Cmd As New MySqlCommand()
            Da = New MySqlDataAdapter(KerkoArt, conn)
            Da.SelectCommand.Parameters.AddWithValue("@Klienti_Ija", Klienti_Ija)
            Da.Fill(Dt)
            conn.Close()
            If Dt.Rows.Count > 0 Then
                For i As Integer = 0 To Dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = i + 1
                    DG.Item(1, i).Value = Dt.Rows(i)(0)
                    DG.Item(2, i).Value = Dt.Rows(i)(1)
                    DG.Item(3, i).Value = Dt.Rows(i)(2)
                    ArtID_Kerko_Prej_Furnitori(Dt.Rows(i)(0), "S", txt_PR1_konto.Text, Par_TipDok, i)
                Next
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads a saved document. It selects 27 columns and reads them by position: indices 0 to 15
    ''' map one-to-one onto grid columns, 16 to 17 are article data, and 18 to 26 are header values.
    ''' Reordering the SELECT breaks both mappings.
    ''' </summary>
    Sub Update_Mbushe_DG(OldFID As String, BRDok As Integer)
        DG.Rows.Clear()
        Dim KerkoArt As String = " SELECT mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, mat_stavki_isprat_out.Mat_Isprat_Out_Sifra," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_Naziv, mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_Opis_Art_Opis, mat_stavki_isprat_out.Mat_Isprat_Out_PaketKol," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina, mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka," &
            " art.Art_Paket_Sasia, art.Art_ID, " &
            "  mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto, mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac_ID," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_Datum, mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, mat_stavki_isprat_out.Mat_Isprat_Out_IspBr," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_DatumDO, mat_stavki_isprat_out.Mat_Isprat_Out_Opis," &
            " mat_stavki_isprat_out.Mat_Isprat_Out_Opis_Faktura, mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist  " &
            " FROM mat_stavki_isprat_out , art" &
            " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_Sifra = art.Art_NrIntern" &
            " AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID AND mat_stavki_isprat_out.Mat_Isprat_Out_BrDok = @BRDok"

        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim Dt As New DataTable
            Dim Da As MySqlDataAdapter
            conn.Open()
            Dt.Clear()
            Dim Cmd As New MySqlCommand()
            Da = New MySqlDataAdapter(KerkoArt, conn)
            Da.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            Da.SelectCommand.Parameters.AddWithValue("@BRDok", BRDok)
            Da.Fill(Dt)
            conn.Close()
            If Dt.Rows.Count > 0 Then
                ' Header controls take their values from the first returned row only. No matching
                ' rows leaves the header as it was and the grid empty.
                cmb_Data.Value = Dt.Rows(0)(20)
                txt_PR1_konto.Text = Dt.Rows(0)(18)
                txt_Kup_Konto.Text = Dt.Rows(0)(19)
                txt_Br_Dok.Value = Dt.Rows(0)(21)
                txt_Poracka_BR.Text = Dt.Rows(0)(22)
                cmb_data_porosi.Value = Dt.Rows(0)(23)
                txt_Opis.Text = Dt.Rows(0)(24)
                txt_FakturaOpis.Text = Dt.Rows(0)(25)
                txt_VidDOK.Text = Par_TipDok
                cmb_komercialist.Value = Dt.Rows(0)(26)
                txt_Pr1_Emri.Text = Nama_Emrin_Konto(txt_PR1_konto.Text)
                ' The customer ID from column 19 must be numeric for CInt. The rabat it yields is
                ' copied next, and the combo is matched to the same ID.
                MeriteDhenat_Kupuvac_ID(CInt(txt_Kup_Konto.Text))
                txt_Kupuvac_Rabat.Value = Kupuvac_Rabat
                cmb_Kupuvac.Value = txt_Kup_Konto.Text

                For i As Integer = 0 To Dt.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = Dt.Rows(i)(0)
                    DG.Item(1, i).Value = Dt.Rows(i)(1)
                    DG.Item(2, i).Value = Dt.Rows(i)(2)
                    DG.Item(3, i).Value = Dt.Rows(i)(3)
                    DG.Item(4, i).Value = Dt.Rows(i)(4)
                    DG.Item(5, i).Value = Dt.Rows(i)(5)
                    DG.Item(6, i).Value = Dt.Rows(i)(6)
                    DG.Item(7, i).Value = Dt.Rows(i)(7)
                    DG.Item(8, i).Value = Dt.Rows(i)(8)
                    DG.Item(9, i).Value = Dt.Rows(i)(9)
                    DG.Item(10, i).Value = Dt.Rows(i)(10)
                    DG.Item(11, i).Value = Dt.Rows(i)(11)
                    DG.Item(12, i).Value = Dt.Rows(i)(12)
                    DG.Item(13, i).Value = Dt.Rows(i)(13)
                    DG.Item(14, i).Value = Dt.Rows(i)(14)
                    DG.Item(15, i).Value = Dt.Rows(i)(15)
                    ' The stock lookup uses cmb_Data.Value, which was set from the saved date
                    ' above, so this call must stay after that assignment.
                    DG.Item(17, i).Value = Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra("", Dt.Rows(i)(1), cmb_Data.Value)
                    ' Column 16 is reset to 0 for every reloaded line. Columns 18 and 19 receive
                    ' Art_Paket_Sasia and Art_ID, which come from the art table, not from the
                    ' saved line.
                    DG.Item(16, i).Value = 0
                    DG.Item(18, i).Value = Dt.Rows(i)(16)
                    DG.Item(19, i).Value = Dt.Rows(i)(17)
                Next
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
