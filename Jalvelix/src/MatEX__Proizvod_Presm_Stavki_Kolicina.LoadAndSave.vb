Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' How MatEX__Proizvod_Presm_Stavki_Kolicina is opened (llojforme
''' "Insert", "Update" or "UpdateP", the document's number, organisational unit, date and, for a saved one, its FID),
''' its loading, saving and checks, the article look-ups of both grids (DG: the products made, DG2: the materials
''' used, by organisational unit) and the totals. The pieces follow MatEX__Proizvod_Presm_Stavki, the production form
''' by normative.
''' </summary>
Partial Public Class MatEX__Proizvod_Presm_Stavki_Kolicina
    Inherits System.Windows.Forms.Form

    Public Property llojforme As String
    Public Property BrDok As Integer
    Public Property Pr1 As String
    Public Property Datanal As Date
    Public Property Par_Old_FID As String

    Private Sub MatEX__Proizvod_Presm_Stavki_Kolicina_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_PR1_konto.Text = Pr1
        txt_Pr1_Emri.Text = Kthe_Emrin_Konto(Pr1)
        cmb_Data.Value = Datanal
        txt_Br_Kalk.Value = BrDok
        Select Case llojforme
            Case "Update", "UpdateP"
                Stavki_FID = Par_Old_FID
                Update_Mbushe_DG(BrDok, Par_Old_FID)
                Nab_Cena_Iznos = Kthe_nab_Cena_Iznos()
                mat_Shumat_Gjithsej()
                If llojforme = "UpdateP" Then
                    DG.ReadOnly = True
                    DG2.ReadOnly = True
                    Btn_Snimi.Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Loads a saved document: the products from mat_stavki_in (its TipDok) and the materials used from mat_stavki_out
    ''' (633010), both under the document's FID and number.
    ''' </summary>
    Sub Update_Mbushe_DG(ByVal brdoki As Integer, ByVal OldFid As String)
        Dim DtIn As New DataTable
        Dim DtOut As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
                Dim CmdIn As New MySqlCommand("SELECT Mat_ST_IN_Sifra, IFNULL((SELECT art.Art_Emri FROM art WHERE art.Art_NrIntern = Mat_ST_IN_Sifra), ''), Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_Kalo_Kolicina, " &
                    "Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_Kalo_Vrednost, Mat_ST_IN_Troshoci, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDVBezTrosh, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_DDVStapka, " &
                    "Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosBezDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_PDDVEdinIzlez, Mat_ST_IN_PDDVIznosIzlez " &
                    "FROM mat_stavki_in WHERE Mat_ST_IN_FID = @fid AND Mat_ST_IN_BrDok = @brdok AND Mat_ST_IN_TipDok = @tipdok ORDER BY Mat_ST_IN_Rbr", conn)
                CmdIn.Parameters.AddWithValue("@fid", OldFid)
                CmdIn.Parameters.AddWithValue("@brdok", brdoki)
                CmdIn.Parameters.AddWithValue("@tipdok", TipDok)
                Dim DaIn As New MySqlDataAdapter(CmdIn)
                DaIn.Fill(DtIn)
                Dim CmdOut As New MySqlCommand("SELECT Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, " &
                    "Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_DDVStapka FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @fid AND Mat_Stavki_Out_BrDok = @brdok AND Mat_Stavki_Out_TipDok = '633010' ORDER BY Mat_Stavki_Out_Rbr", conn)
                CmdOut.Parameters.AddWithValue("@fid", OldFid)
                CmdOut.Parameters.AddWithValue("@brdok", brdoki)
                Dim DaOut As New MySqlDataAdapter(CmdOut)
                DaOut.Fill(DtOut)
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        DG.Rows.Clear()
        For i As Integer = 0 To DtIn.Rows.Count - 1
            DG.Rows.Add()
            For k As Integer = 0 To 19
                DG.Item(k, i).Value = DtIn.Rows(i)(k)
            Next
        Next
        DG2.Rows.Clear()
        For i As Integer = 0 To DtOut.Rows.Count - 1
            DG2.Rows.Add()
            DG2.Item(0, i).Value = DtOut.Rows(i)(0)
            DG2.Item(1, i).Value = Kthe_Emrin_Konto(DtOut.Rows(i)(0).ToString)
            DG2.Item(2, i).Value = DtOut.Rows(i)(1)
            DG2.Item(3, i).Value = DtOut.Rows(i)(2)
            DG2.Item(4, i).Value = DtOut.Rows(i)(3)
            DG2.Item(6, i).Value = DtOut.Rows(i)(4)
            DG2.Item(7, i).Value = DtOut.Rows(i)(5)
            DG2.Item(8, i).Value = DtOut.Rows(i)(6)
            DG2.Item(11, i).Value = DtOut.Rows(i)(7)
        Next
    End Sub

    ''' <summary>
    ''' Writes one product line to mat_stavki_in. The total of the materials used (Nab_Iznos) is the sum of DG2's lines,
    ''' which mat_stavki_out holds, so it is not stored a second time here. An error goes on to the caller, whose per-row
    ''' Catch in Incizo_BTN_F9 shows it and stops the save.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal tipdok As String, ByVal pr1 As String, ByVal dob As String, ByVal brdok As Integer, ByVal brfakt As String, ByVal S_data As Date,
                             ByVal Rbr As Integer, ByVal Sifra As String, ByVal EdMera As String, ByVal Kol As Double, ByVal Kalo_Kolicina As Double, ByVal Kalo_Vrednost As Double,
                             ByVal Nab_Iznos As Double, ByVal Troshoci As Double, ByVal KCenaBezDDV As Double, ByVal KCenaSoDDV As Double, ByVal KEdinCenBezDDVBezTrosh As Double,
                             ByVal KEdinCenBezDDV As Double, ByVal Kup_EdCenaSoTroshoci As Double, ByVal KEdinCenaSoDDV As Double, ByVal KIznosBezDDV As Double, ByVal KIznosSoDDV As Double,
                             ByVal KIznosBezDDVBezTrosh As Double, ByVal Kup_IznosSoTroshoci As Double, ByVal DDVStapka As Double, ByVal MarzaPer As Double, ByVal MarzaDen As Double,
                             ByVal PCenaBezDDV As Double, ByVal PCenaSoDDV As Double, ByVal PIznosBezDDV As Double, ByVal PIznosSoDDV As Double, ByVal PDDVEdinIzlez As Double,
                             ByVal PDDVIznosIzlez As Double, ByVal FID As String, ByVal User As String, ByVal DataTimeRec As DateTime, ByVal Oprema As Integer, ByVal VkupTrosak As Double)
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
                conn.Open()
                Dim Cmd As New MySqlCommand("INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, Mat_ST_IN_Datum, Mat_ST_IN_Rbr, " &
                    "Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_Kalo_Kolicina, Mat_ST_IN_Kalo_Vrednost, Mat_ST_IN_Kalo_Cena, Mat_ST_IN_Troshoci, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KCenaSoDDV, " &
                    "Mat_ST_IN_KEdinCenBezDDVBezTrosh, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_Kup_EdCenaSoTroshoci, Mat_ST_IN_KEdinCenaSoDDV, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, " &
                    "Mat_ST_IN_KIznosBezDDVBezTrosh, Mat_ST_IN_Kup_IznosSoTroshoci, Mat_ST_IN_DDVStapka, Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, " &
                    "Mat_ST_IN_PIznosBezDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_PDDVEdinIzlez, Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_FID, Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_Oprema, " &
                    "Mat_St_In_Usluga, Mat_ST_IN_KVkupTrosak) VALUES (@TipDok, @Pr1, @Dob, @BrDok, @BrFakt, @Datum, @Rbr, @Sifra, @EdMera, @Kol, @Kalo_Kolicina, @Kalo_Vrednost, @KCenaBezDDV, @Troshoci, " &
                    "@KCenaBezDDV, @KCenaSoDDV, @KEdinCenBezDDVBezTrosh, @KEdinCenBezDDV, @Kup_EdCenaSoTroshoci, @KEdinCenaSoDDV, @KIznosBezDDV, @KIznosSoDDV, @KIznosBezDDVBezTrosh, " &
                    "@Kup_IznosSoTroshoci, @DDVStapka, @MarzaPer, @MarzaDen, @PCenaBezDDV, @PCenaSoDDV, @PIznosBezDDV, @PIznosSoDDV, @PDDVEdinIzlez, @PDDVIznosIzlez, @FID, @User, @DataTimeRec, " &
                    "@Oprema, 0, @VkupTrosak)", conn)
                With Cmd.Parameters
                    .AddWithValue("@TipDok", tipdok)
                    .AddWithValue("@Pr1", pr1)
                    .AddWithValue("@Dob", dob)
                    .AddWithValue("@BrDok", brdok)
                    .AddWithValue("@BrFakt", brfakt)
                    .AddWithValue("@Datum", Format(S_data, "yyyy-MM-dd"))
                    .AddWithValue("@Rbr", Rbr)
                    .AddWithValue("@Sifra", Sifra)
                    .AddWithValue("@EdMera", EdMera)
                    .AddWithValue("@Kol", NUmDec2(Kol, 4))
                    .AddWithValue("@Kalo_Kolicina", NUmDec2(Kalo_Kolicina, 4))
                    .AddWithValue("@Kalo_Vrednost", NUmDec2(Kalo_Vrednost, 4))
                    .AddWithValue("@Troshoci", NUmDec2(Troshoci, 4))
                    .AddWithValue("@KCenaBezDDV", NUmDec2(KCenaBezDDV, 4))
                    .AddWithValue("@KCenaSoDDV", NUmDec2(KCenaSoDDV, 4))
                    .AddWithValue("@KEdinCenBezDDVBezTrosh", NUmDec2(KEdinCenBezDDVBezTrosh, 4))
                    .AddWithValue("@KEdinCenBezDDV", NUmDec2(KEdinCenBezDDV, 4))
                    .AddWithValue("@Kup_EdCenaSoTroshoci", NUmDec2(Kup_EdCenaSoTroshoci, 4))
                    .AddWithValue("@KEdinCenaSoDDV", NUmDec2(KEdinCenaSoDDV, 4))
                    .AddWithValue("@KIznosBezDDV", NUmDec2(KIznosBezDDV, 4))
                    .AddWithValue("@KIznosSoDDV", NUmDec2(KIznosSoDDV, 4))
                    .AddWithValue("@KIznosBezDDVBezTrosh", NUmDec2(KIznosBezDDVBezTrosh, 4))
                    .AddWithValue("@Kup_IznosSoTroshoci", NUmDec2(Kup_IznosSoTroshoci, 4))
                    .AddWithValue("@DDVStapka", DDVStapka)
                    .AddWithValue("@MarzaPer", NUmDec2(MarzaPer, 4))
                    .AddWithValue("@MarzaDen", NUmDec2(MarzaDen, 4))
                    .AddWithValue("@PCenaBezDDV", NUmDec2(PCenaBezDDV, 4))
                    .AddWithValue("@PCenaSoDDV", NUmDec2(PCenaSoDDV, 4))
                    .AddWithValue("@PIznosBezDDV", NUmDec2(PIznosBezDDV, 4))
                    .AddWithValue("@PIznosSoDDV", NUmDec2(PIznosSoDDV, 4))
                    .AddWithValue("@PDDVEdinIzlez", NUmDec2(PDDVEdinIzlez, 4))
                    .AddWithValue("@PDDVIznosIzlez", NUmDec2(PDDVIznosIzlez, 4))
                    .AddWithValue("@FID", FID)
                    .AddWithValue("@User", User)
                    .AddWithValue("@DataTimeRec", DataTimeRec)
                    .AddWithValue("@Oprema", Oprema)
                    .AddWithValue("@VkupTrosak", NUmDec2(VkupTrosak, 4))
                End With
                Cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' A 14-digit local timestamp (yyyyMMddHHmmss) that the saved lines share as their FID.
    ''' </summary>
    Function Krijo_FID() As String
        Return Now.ToString("yyyyMMddHHmmss")
    End Function

    ''' <summary>
    ''' A document can be saved when the organisational unit is given, at least one product has a code and a quantity
    ''' above 0, and at least one material used has an organisational unit, a code and a quantity above 0.
    ''' </summary>
    Function Kontrollo() As Boolean
        If Trim(txt_PR1_konto.Text).Length < 3 Then Return False
        Dim Proizvod As Boolean = False
        For i As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(3, i).Value) AndAlso NotNull(DG.Item(0, i).Value, "") <> "" Then
                If CDbl(DG.Item(3, i).Value) > 0 Then Proizvod = True
            End If
        Next
        Dim Materijal As Boolean = False
        For i As Integer = 0 To DG2.Rows.Count - 1
            If IsNumeric(DG2.Item(0, i).Value) AndAlso IsNumeric(DG2.Item(6, i).Value) AndAlso NotNull(DG2.Item(2, i).Value, "") <> "" Then
                If CDbl(DG2.Item(6, i).Value) > 0 Then Materijal = True
            End If
        Next
        Return Proizvod And Materijal
    End Function

    ''' <summary>Checks, updates the products' prices and saves; a failed check saves nothing and leaves the form open, as does
    ''' a save that stopped at an error.</summary>
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоци . . . ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Art_Ndrim_Cmim()
        Incizo_BTN_F9()
        If snimanje_Greska Then Exit Sub
        Me.Close()
    End Sub

    Sub DILEXIT()
        ' Only Yes closes the form, and nothing is saved either way.
        If MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>Pads an article number to six characters: 7 gives "000007"; above 99999 it stays as it is.</summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        If vlera > 99999 Then Return vlera.ToString
        Return vlera.ToString.PadLeft(6, "0"c)
    End Function

    ''' <summary>
    ''' A code that is in the catalogue passes on through AABrowse; otherwise the article browse opens seeded with it and
    ''' its choice goes into the code cell (column <paramref name="Kolona"/> of <paramref name="Grid"/>).
    ''' </summary>
    Private Sub Art_Nuk_Egziston(ByVal Grid As DataGridView, ByVal Kolona As Integer, ByVal artikulli_id As String)
        Dim dt As New DataTable
        Try
            Dim da As New MySqlDataAdapter("SELECT art.Art_NrIntern FROM art, llojtatimesh WHERE art.Art_NrIntern = @Art_NrIntern AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID", My.Settings.DBConnStr)
            da.SelectCommand.Parameters.AddWithValue("@Art_NrIntern", artikulli_id)
            da.Fill(dt)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        If dt.Rows.Count = 0 Then
            Dim frm As New Mat_VlezniFakturi_Art_Browse
            frm.T_Art = artikulli_id
            frm.Par_Prodhim = 1
            frm.ShowDialog()
            Grid.Item(Kolona, Grid.CurrentRow.Index).Value = AABrowse
        Else
            AABrowse = artikulli_id
        End If
    End Sub

    ''' <summary>
    ''' Searches by name prefix: exactly one match goes into the code cell and AABrowse; none or several open the
    ''' article browse and its choice goes there.
    ''' </summary>
    Private Sub Art_Emri_Nuk_Egziston(ByVal Grid As DataGridView, ByVal Kolona As Integer, ByVal artikulli_emri As String)
        Dim tbl As New DataTable
        Try
            Dim da As New MySqlDataAdapter("SELECT art.Art_NrIntern FROM art, llojtatimesh WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID", My.Settings.DBConnStr)
            da.SelectCommand.Parameters.AddWithValue("@artikulli_emri", If(artikulli_emri, ""))
            da.Fill(tbl)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        If tbl.Rows.Count = 1 Then
            Grid.Item(Kolona, Grid.CurrentRow.Index).Value = tbl.Rows(0)(0)
            AABrowse = tbl.Rows(0)(0).ToString
        Else
            Dim frm As New Mat_VlezniFakturi_Art_Browse
            frm.T_Art = artikulli_emri
            frm.Par_Prodhim = 1
            frm.ShowDialog()
            Grid.Item(Kolona, Grid.CurrentRow.Index).Value = AABrowse
        End If
    End Sub

    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        Art_Nuk_Egziston(DG, 0, artikulli_id)
    End Sub

    Public Sub Art_ID_Nuk_EgzistonDG2(ByVal artikulli_id As String)
        Art_Nuk_Egziston(DG2, 2, artikulli_id)
    End Sub

    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Art_Emri_Nuk_Egziston(DG, 0, artikulli_emri)
    End Sub

    Public Sub Art_Emri_Nuk_EgzistonDG2(ByVal artikulli_emri As String)
        Art_Emri_Nuk_Egziston(DG2, 2, artikulli_emri)
    End Sub

    ''' <summary>The article's name, unit, purchase and retail prices and VAT rate, or no row when the code is unknown.</summary>
    Private Function Kthe_Art(ByVal Sifra As String) As DataRow
        Dim tbl As New DataTable
        Try
            Dim da As New MySqlDataAdapter("SELECT art.Art_NrIntern, art.Art_Emri, art.Art_Njesia, art.Art_Cmimi_Furnizues, art.Art_Cmimi_Pakic, llojtatimesh.Tatim_Perqin FROM art, llojtatimesh " &
                                           "WHERE art.Art_NrIntern = @sifra AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID", My.Settings.DBConnStr)
            da.SelectCommand.Parameters.AddWithValue("@sifra", If(Sifra, ""))
            da.Fill(tbl)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        If tbl.Rows.Count = 0 Then Return Nothing
        Return tbl.Rows(0)
    End Function

    ''' <summary>
    ''' Fills the current material line (DG2) for the article chosen: code, name, unit, the catalogue purchase price and
    ''' the VAT rate; a quantity already typed is valued again and the materials' total taken anew.
    ''' </summary>
    Sub ArtID_Kerko(ByVal Sifra As String)
        Dim R As DataRow = Kthe_Art(Sifra)
        If R Is Nothing Then Exit Sub
        Dim n As Integer = DG2.CurrentRow.Index
        DG2.Item(2, n).Value = R("Art_NrIntern")
        DG2.Item(3, n).Value = R("Art_Emri")
        DG2.Item(4, n).Value = R("Art_Njesia")
        DG2.Item(7, n).Value = NotNull(R("Art_Cmimi_Furnizues"), 0)
        DG2.Item(11, n).Value = R("Tatim_Perqin")
        If IsNumeric(DG2.Item(6, n).Value) Then DG2.Item(8, n).Value = CDbl(DG2.Item(6, n).Value) * CDbl(DG2.Item(7, n).Value)
        Nab_Cena_Iznos = Kthe_nab_Cena_Iznos()
    End Sub

    ''' <summary>
    ''' Fills the current product line (DG) for the article chosen: code, name, unit, VAT rate and its retail price
    ''' without VAT as the selling price; no waste and no expenses until they are typed.
    ''' </summary>
    Sub ArtID_Kerko_Proizvod(ByVal Sifra As String)
        Dim R As DataRow = Kthe_Art(Sifra)
        If R Is Nothing Then Exit Sub
        Dim n As Integer = DG.CurrentRow.Index
        DG.Item(0, n).Value = R("Art_NrIntern")
        DG.Item(1, n).Value = R("Art_Emri")
        DG.Item(2, n).Value = R("Art_Njesia")
        DG.Item(4, n).Value = 0
        DG.Item(7, n).Value = 0
        DG.Item(11, n).Value = R("Tatim_Perqin")
        DG.Item(14, n).Value = NotNull(R("Art_Cmimi_Pakic"), 0)
    End Sub

    ''' <summary>
    ''' The document's totals: products' value without and with expenses, expenses, waste, margin, selling value
    ''' without and with VAT, and the output VAT.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        Dim Proiz, Vkupno, Troshoci, Kalo, Marza, ProdBez, ProdSo, DDV As Double
        For i As Integer = 0 To DG.Rows.Count - 1
            If IsNumeric(DG.Item(3, i).Value) Then
                Dim Kol As Double = CDbl(DG.Item(3, i).Value)
                Proiz += NotNull(DG.Item(9, i).Value, 0)
                Vkupno += NotNull(DG.Item(10, i).Value, 0)
                Troshoci += NotNull(DG.Item(7, i).Value, 0) * Kol
                Kalo += NotNull(DG.Item(6, i).Value, 0)
                Marza += NotNull(DG.Item(13, i).Value, 0) * Kol
                ProdBez += NotNull(DG.Item(16, i).Value, 0)
                ProdSo += NotNull(DG.Item(17, i).Value, 0)
                DDV += NotNull(DG.Item(19, i).Value, 0)
            End If
        Next
        VV_Proiz.Value = NUmDec2(Proiz, 2)
        VV_Vkupno.Value = NUmDec2(Vkupno, 2)
        VV_Troshoci.Value = NUmDec2(Troshoci, 2)
        VV_Kalo.Value = NUmDec2(Kalo, 2)
        VV_Marza.Value = NUmDec2(Marza, 2)
        VV_Pro_Vkup_Bez_DDV.Value = NUmDec2(ProdBez, 2)
        VV_Proiz_Vkupno.Value = NUmDec2(ProdSo, 2)
        VV_DDV.Value = NUmDec2(DDV, 2)
    End Sub
End Class
