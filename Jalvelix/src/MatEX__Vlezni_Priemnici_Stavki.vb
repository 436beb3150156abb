' Fills a header and the DG line-item grid for one document of type '000005', then totals the grid
' into the summary fields. The opener sets the public properties first. Load reads llojforme and
' either prepares an empty entry ("Insert") or reloads stored lines from mat_stavki_in ("Update");
' "UpdateP" does the same reload but locks the grid and the save button. For the update modes,
' header filling and column visibility come first, then the reload by document number, Pr1 account
' and Par_Old_FID, then mat_Shumat_Gjithsej reads the fixed grid column positions that
' Update_Mbushe_DG writes. Option Compare Text makes every string comparison here
' case-insensitive, including the mode names and the "660" prefix.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls.UI

Imports Jalvelix.Funkcionet_Perbashketa
Partial Public Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_CmimiFurnizues As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShites As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_CmimiShumic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Art_Sherbim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "Variablat e Hapjes"
    ''' <summary>
    ''' Values handed in by the opener. In this file only two of them are read: Par_Plateno, copied
    ''' into plateno_Opt_Box on Load, and Par_Old_FID, the FID filter for the reload.
    ''' </summary>
    Public Property Par_DatumPlateno As Date
    Public Property Par_Old_FID As String
    Public Property Par_Plateno As Byte
    Public Property Par_TransportIznos As Double
    Public Property Par_TransportIznos_DDV5 As Double
    Public Property Par_TransportIznos_DDV18 As Double
    Public Property Par_OsigIznos As Double
    Public Property Par_OsigIznos_DDV18 As Double
    Public Property Par_OsigIznos_DDV5 As Double
    Public Property Par_TroshokIznos As Double
    Public Property Par_DrugoIznos As Double
    Public Property Par_DrugoIznos_DDV18 As Double
    Public Property Par_DrugoIznos_DDV5 As Double
    Public Property Par_TransportKonto As String
    Public Property Par_TransportBrdok As String
    Public Property Par_OsigKonto As String
    Public Property Par_OsigBrdok As String
    Public Property Par_DrugoBrDok As String
    Public Property Par_DrugoKonto As String
#End Region

    ''' <summary>
    ''' Backing field for llojforme. Load compares it with "Insert", "Update" and "UpdateP", and any
    ''' other value skips both preparation routines.
    ''' </summary>
    Private _llojForme As String

    ''' <summary>
    ''' BrDok, Pr1, dobavuvac, FakturaBr and Datanal must be set before the form loads, because the
    ''' Lexo_Fillim routines copy them straight into the header controls.
    ''' </summary>
    Public Property BrDok As Integer
    Public Property TipDok As String
    Public Property Pr1 As String
    Public Property dobavuvac As String
    Public Property llojforme As String
        Get
            Return _llojForme
        End Get
        Set(value As String)
            _llojForme = value
        End Set
    End Property
    Public Property FakturaBr As String
    Public Property Datanal As DateTime
    Public Property Usluga As String

    ''' <summary>
    ''' The header must be filled before Update_Mbushe_DG, because the reload reads its account
    ''' filter back from txt_PR1_konto. Totals are computed only after the rows are in. "UpdateP"
    ''' leaves the stored lines viewable but neither editable nor savable.
    ''' </summary>
    Private Sub MatEX__Vlezni_Priemnici_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        plateno_Opt_Box.Value = Par_Plateno
        Select Case llojforme
            Case "Insert"
                Lexo_Fillim_Insert()
            Case "Update"
                Lexo_Fillim_Update()
                Update_Mbushe_DG(BrDok, txt_PR1_konto.Text, Par_Old_FID)
                mat_Shumat_Gjithsej()
            Case "UpdateP"
                Lexo_Fillim_Update()
                Update_Mbushe_DG(BrDok, txt_PR1_konto.Text, Par_Old_FID)
                mat_Shumat_Gjithsej()
                DG.ReadOnly = True
                Btn_Snimi.Enabled = False
        End Select
        ' These two calls run for every mode, after the account and date are already in the
        ' header.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_Data.Value)
        MeriteDhenat_Kupuvac(dobavuvac)
        DG.Select()
        ' Setting the current cell to row 0, column 1 needs the grid to hold at least one row at
        ' this point.
        DG.CurrentCell = DG.Rows(0).Cells(1)
        DG.Focus()
    End Sub

    ''' <summary>
    ''' Prepares the header for a new entry. DDVMK is true for any nonzero Firma_EdbMK and false for
    ''' zero, and both setting branches then fill the same controls from the opener's properties.
    ''' </summary>
    Sub Lexo_Fillim_Insert()
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If


        If My.Settings.Firma_EdbMK = 0 Then
            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
        Else
            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
        End If

        ' Column layout depends on the first three characters of the Pr1 account, so txt_PR1_konto
        ' must hold at least three characters or Substring throws. With a "660" account, columns
        ' 17 and 19–22 show; otherwise 17–24 are all hidden. Columns 18, 23 and 24 stay hidden
        ' either way, though mat_Shumat_Gjithsej still reads column 18.
        If txt_PR1_konto.Text.Substring(0, 3) = "660" Then
            DG.Columns.Item(17).Visible = True
            DG.Columns.Item(18).Visible = False
            DG.Columns.Item(19).Visible = True
            DG.Columns.Item(20).Visible = True
            DG.Columns.Item(21).Visible = True
            DG.Columns.Item(22).Visible = True
            DG.Columns.Item(23).Visible = False
            DG.Columns.Item(24).Visible = False

        Else

            DG.Columns.Item(17).Visible = False
            DG.Columns.Item(18).Visible = False
            DG.Columns.Item(19).Visible = False
            DG.Columns.Item(20).Visible = False
            DG.Columns.Item(21).Visible = False
            DG.Columns.Item(22).Visible = False
            DG.Columns.Item(23).Visible = False
            DG.Columns.Item(24).Visible = False
        End If

        txt_Br_Kalk.Value = BrDok

    End Sub

    ''' <summary>
    ''' Asks for confirmation before closing without saving. The prompt language follows _gjuha():
    ''' "mk", "sq" and "tr" each get their own text, and any other value falls back to the same text
    ''' as "mk". Only Yes closes the form; No leaves it open with the grid unchanged.
    ''' </summary>
    Sub DILEXIT()
        Dim msgg As String = ""
        Dim messagehead As String = ""
        If _gjuha() = "mk" Then
            msgg = "Дали сте сигурни да излезете без снимање на податоците"
            messagehead = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            msgg = "Jeni të sigurtë që dëshironi të mbyllni."
            messagehead = "KUJDES !!!"

        ElseIf _gjuha() = "tr" Then
            msgg = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            messagehead = "DIKKAT !!!"

        Else
            msgg = "Дали сте сигурни да излезете без снимање на податоците"
            messagehead = "ВНИМАНИЕ !!!"

        End If

        Dim dr As DialogResult = MessageBox.Show(msgg, messagehead, MessageBoxButtons.YesNo)
        If dr = DialogResult.Yes Then
            Me.Close()
        ElseIf dr = DialogResult.No Then
        End If

    End Sub
    ''' <summary>
    ''' Same header and column setup as Lexo_Fillim_Insert, used by the update modes. In Load this
    ''' runs before Update_Mbushe_DG, which clears and refills the rows. The selection made at its
    ''' end therefore applies to the grid before the reload, and Load sets the current cell again
    ''' afterwards.
    ''' </summary>
    Sub Lexo_Fillim_Update()

        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        txt_Br_Kalk.Value = BrDok

        If My.Settings.Firma_EdbMK = 0 Then
            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
        Else
            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
        End If

        ' Same "660" rule and three-character precondition as the insert path, so the two copies
        ' must be kept in step when columns move.
        If txt_PR1_konto.Text.Substring(0, 3) = "660" Then
            DG.Columns.Item(17).Visible = True
            DG.Columns.Item(18).Visible = False
            DG.Columns.Item(19).Visible = True
            DG.Columns.Item(20).Visible = True
            DG.Columns.Item(21).Visible = True
            DG.Columns.Item(22).Visible = True
            DG.Columns.Item(23).Visible = False
            DG.Columns.Item(24).Visible = False
        Else
            DG.Columns.Item(17).Visible = False
            DG.Columns.Item(18).Visible = False
            DG.Columns.Item(19).Visible = False
            DG.Columns.Item(20).Visible = False
            DG.Columns.Item(21).Visible = False
            DG.Columns.Item(22).Visible = False
            DG.Columns.Item(23).Visible = False
            DG.Columns.Item(24).Visible = False
        End If

        DG.Focus()
        DG.Select()
        DG.Item(1, 0).Selected = True
    End Sub

    ''' <summary>
    ''' Looks up an account's name in konplan_anal. Exactly one matching row returns its first
    ''' column, while no match or several matches return "". On a database error the message is
    ''' shown and the function ends without Return, so the caller gets Nothing.
    ''' </summary>
    Function Nama_Emrin_Konto(konto As String) As String
        Dim Sqllogin As String = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Dim DAplikacioni As MySqlDataAdapter
        Dim DTaplikacioni As New DataTable
        Try
            Using MySqlConn As New MySqlConnection(My.Settings.DBConnStr)
            MySqlConn.Open()
            Dim MySqlCMD As New MySqlCommand
            DTaplikacioni.Clear()
            DAplikacioni = New MySqlDataAdapter(Sqllogin, MySqlConn)
            DAplikacioni.SelectCommand.Parameters.AddWithValue("@konto", konto)
            DAplikacioni.Fill(DTaplikacioni)
            MySqlConn.Close()
            ' The Using block still disposes the connection when Return leaves from inside it.
            If DTaplikacioni.Rows.Count = 1 Then
                Return DTaplikacioni.Rows(0).Item(0)
            Else
                Return ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Builds the footer totals from the grid. Only rows whose column 1 (the article code written
    ''' by Update_Mbushe_DG) is numeric are counted. Column 16 holds the rate: rows at 18, 5 or 0
    ''' add their column 12 to the matching base total, and a row with any other rate adds to no
    ''' base.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        ' A cell that fails to convert ends the totals with the error shown. The shown fields are
        ' written only after both loops, so they keep their earlier values.
        Try
            Dim VlerPaDDV As Double = 0
            Dim VlerRabatDen As Double = 0
            Dim VrednostNabaBezRabat As Double = 0
            Dim VrednostSoRabat As Double = 0
            Dim VrednostTotale As Double = 0
            Dim VrednostDDV As Double = 0
            Dim VrednostDDV5 As Double = 0
            Dim VrednostDDV18 As Double = 0
            Dim Osnovica As Double = 0
            Dim Osnovica5 As Double = 0
            Dim Osnovica18 As Double = 0


            If DG.Rows.Count > 0 Then
                For I As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Item(1, I).Value) Then

                        ' Example: two rate-18 rows with column 12 values 100 and 40, plus one
                        ' rate-5 row with 20, give Osnovica18 = 140, Osnovica5 = 20 and Osnovica =
                        ' 0 before rumb.
                        If DG.Item(16, I).Value = 18 Then
                            Osnovica18 = Osnovica18 + DG.Item(12, I).Value
                            VrednostDDV18 = VrednostDDV18 + (DG.Item(18, I).Value * DG.Item(4, I).Value)
                        End If

                        If DG.Item(16, I).Value = 5 Then
                            Osnovica5 = Osnovica5 + DG.Item(12, I).Value
                            VrednostDDV5 = VrednostDDV5 + (DG.Item(18, I).Value * DG.Item(4, I).Value)
                        End If

                        If DG.Item(16, I).Value = 0 Then
                            Osnovica = Osnovica + DG.Item(12, I).Value
                            VrednostDDV = VrednostDDV + (DG.Item(18, I).Value * DG.Item(4, I).Value)
                        End If
                    End If
                Next
            End If

            If DG.Rows.Count > 0 Then
                For I As Integer = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Item(1, I).Value) Then

                        ' Column 5 times column 4 accumulates the amount before discount, and
                        ' column 8 accumulates the discount amount. Example: rows (qty 2, price
                        ' 10, discount 3) and (qty 1, price 5, discount 0) give VlerPaDDV 25,
                        ' VlerRabatDen 3 and VrednostNabaBezRabat 22.
                        VlerPaDDV = VlerPaDDV + (DG.Item(5, I).Value * DG.Item(4, I).Value)
                        VlerRabatDen = VlerRabatDen + DG.Item(8, I).Value

                        ' Recomputed from the running sums on each qualifying row, so after the
                        ' loop it reflects all rows. VrednostSoRabat likewise adds
                        ' Kolona_Shuma_Kolona(15) to the final net value. If no row qualifies,
                        ' both stay 0 and Kolona_Shuma_Kolona is never called.
                        VrednostNabaBezRabat = VlerPaDDV - VlerRabatDen

                        VrednostSoRabat = VrednostNabaBezRabat + Kolona_Shuma_Kolona(15)

                        VrednostTotale = VrednostTotale + DG.Item(13, I).Value

                    End If
                Next
            End If
            ' Each shown total passes through rumb before display.
            V_Nab_Vred.Value = rumb(VrednostNabaBezRabat)
            V_Rabat.Value = rumb(VlerRabatDen)
            V_Vred_BezDDV.Value = rumb(VlerPaDDV)
            V_Vkupno.Value = rumb(VrednostSoRabat)

            vkup_Osn18.Value = rumb(Osnovica18)
            Vkup_Osn5.Value = rumb(Osnovica5)
            Vkup_osn_0.Value = rumb(Osnovica)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the stored lines for document number brdoki, type '000005', Pr1 account Prodmesto
    ''' and FID OldFid_Ja, ordered by Rbr and joined to art for the article name. The join leaves
    ''' out lines whose Sifra has no art match. Existing grid rows are dropped first, so an error
    ''' after the clear leaves only the rows added before it.
    ''' </summary>
    Sub Update_Mbushe_DG(ByVal brdoki As Integer, ByVal Prodmesto As String, ByVal OldFid_Ja As String)
        DG.Rows.Clear()
        Dim Sqllogin As String = " SELECT mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Rbr," &
        " mat_stavki_in.Mat_ST_IN_Sifra, art.Art_Emri, mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, " &
        " mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, mat_stavki_in.Mat_ST_IN_KRabatPos," &
        " mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDVBezTrosh, mat_stavki_in.Mat_ST_IN_KVkupTrosak," &
        " mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KIznosBezDDV, mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " &
        " mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, mat_stavki_in.Mat_ST_IN_DDVStapka," &
        " mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, mat_stavki_in.Mat_ST_IN_PCenaBezDDV, mat_stavki_in.Mat_ST_IN_PCenaSoDDV," &
        " mat_stavki_in.Mat_ST_IN_PIznosBezDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, mat_stavki_in.Mat_ST_IN_FID " &
        " FROM mat_stavki_in, art WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra AND  mat_stavki_in.Mat_ST_IN_Pr1 = @Prodmesto AND mat_stavki_in.Mat_ST_IN_TipDok = '000005' AND mat_stavki_in.Mat_ST_IN_BrDok = " & brdoki & "" &
        " AND mat_stavki_in.Mat_ST_IN_FID = @OldFid " &
        " ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
        Try
            Using MySqlConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter
            Dim DT As New DataTable

            MySqlConn.Open()
            DT.Clear()
            Dim comm As New MySqlCommand
            DA = New MySqlDataAdapter(Sqllogin, MySqlConn)
            DA.SelectCommand.Parameters.AddWithValue("@Prodmesto", Prodmesto)
            DA.SelectCommand.Parameters.AddWithValue("@OldFid", OldFid_Ja)
            DA.Fill(DT)
            MySqlConn.Close()
            If DT.Rows.Count > 0 Then
                For i As Integer = 0 To DT.Rows.Count - 1
                    ' Grid column index equals query column index minus two. Rbr lands in column 0
                    ' and Sifra in column 1, which mat_Shumat_Gjithsej checks for a numeric code.
                    ' Mat_ST_IN_DDVStapka, query column 18, lands in grid column 16, the rate the
                    ' totals group by. Query columns 25 and 26 are not copied, and grid columns 23
                    ' and 24 receive nothing.
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = DT.Rows(i).Item(2)
                    DG.Item(1, i).Value = DT.Rows(i).Item(3)
                    DG.Item(2, i).Value = DT.Rows(i).Item(4)

                    DG.Item(3, i).Value = DT.Rows(i).Item(5)
                    DG.Item(4, i).Value = DT.Rows(i).Item(6)
                    DG.Item(5, i).Value = DT.Rows(i).Item(7)
                    DG.Item(6, i).Value = DT.Rows(i).Item(8)
                    DG.Item(7, i).Value = DT.Rows(i).Item(9)
                    DG.Item(8, i).Value = DT.Rows(i).Item(10)
                    DG.Item(9, i).Value = DT.Rows(i).Item(11)
                    DG.Item(10, i).Value = DT.Rows(i).Item(12)
                    DG.Item(11, i).Value = DT.Rows(i).Item(13)
                    DG.Item(12, i).Value = DT.Rows(i).Item(14)

                    DG.Item(13, i).Value = DT.Rows(i).Item(15)
                    DG.Item(14, i).Value = DT.Rows(i).Item(16)
                    DG.Item(15, i).Value = DT.Rows(i).Item(17)
                    DG.Item(16, i).Value = DT.Rows(i).Item(18)
                    DG.Item(17, i).Value = DT.Rows(i).Item(19)
                    DG.Item(18, i).Value = DT.Rows(i).Item(20)
                    DG.Item(19, i).Value = DT.Rows(i).Item(21)
                    DG.Item(20, i).Value = DT.Rows(i).Item(22)
                    DG.Item(21, i).Value = DT.Rows(i).Item(23)
                    DG.Item(22, i).Value = DT.Rows(i).Item(24)
                    ' Stavki_FID is overwritten on each row, so it ends holding the last row's
                    ' FID; with no rows it keeps its previous value.
                    Stavki_FID = DT.Rows(i).Item(27)
                Next
            End If
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
