' Shows and edits the item rows of mat_stavki_in in the grid DG. The Load handler picks a mode
' from llojforme; for "Update" and "UpdateP" it fills the header controls, reloads the rows
' matching Par_Old_FID and BrDok, and then sums the grid into the V_ total controls. The
' properties carry the caller's input and must be set before the form is shown, because Load reads
' them at once. Grid columns are addressed only by index, so the row loader, the column-visibility
' rules and the totals all depend on one shared column order. Under Option Compare Text, string
' comparisons such as the mode check ignore case.
Option Compare Text

Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinGrid

Partial Public Class MatEX__Proizvod_Presm_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses elsewhere in the partial class can attach to
    ''' these grid columns and the panel.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents art_Barcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UltraPanel3 As Infragistics.Win.Misc.UltraPanel
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn


#Region "Properties"


    ''' <summary>
    ''' Each property is a plain get/set over a backing field with no checks. The shown code reads
    ''' only llojforme, BrDok, Pr1, Datanal and Par_Old_FID, and it reads them during Load.
    ''' </summary>
    Property Par_Old_FID() As String
        Get
            Return _Par_Old_FID
        End Get
        Set(ByVal value As String)
            _Par_Old_FID = value
        End Set
    End Property

    Property Par_TransportIznos() As Double
        Get
            Return _Par_TransportIznos
        End Get
        Set(ByVal value As Double)
            _Par_TransportIznos = value
        End Set
    End Property


    Property Par_TransportIznos_DDV5() As Double
        Get
            Return _Par_TransportIznos_DDV5
        End Get
        Set(ByVal value As Double)
            _Par_TransportIznos_DDV5 = value
        End Set
    End Property


    Property Par_TransportIznos_DDV18() As Double
        Get
            Return _Par_TransportIznos_DDV18
        End Get
        Set(ByVal value As Double)
            _Par_TransportIznos_DDV18 = value
        End Set
    End Property


    Property Par_OsigIznos() As Double
        Get
            Return _Par_OsigIznos
        End Get
        Set(ByVal value As Double)
            _Par_OsigIznos = value
        End Set
    End Property

    Property Par_OsigIznos_DDV18() As Double
        Get
            Return _Par_OsigIznos_DDV18
        End Get
        Set(ByVal value As Double)
            _Par_OsigIznos_DDV18 = value
        End Set
    End Property

    Property Par_OsigIznos_DDV5() As Double
        Get
            Return _Par_OsigIznos_DDV5
        End Get
        Set(ByVal value As Double)
            _Par_OsigIznos_DDV5 = value
        End Set
    End Property

    Property Par_TroshokIznos() As Double
        Get
            Return _Par_TroshokIznos
        End Get
        Set(ByVal value As Double)
            _Par_TroshokIznos = value
        End Set
    End Property
    Property Par_DrugoIznos() As Double
        Get
            Return _Par_DrugoIznos
        End Get
        Set(ByVal value As Double)
            _Par_DrugoIznos = value
        End Set
    End Property

    Property Par_DrugoIznos_DDV18() As Double
        Get
            Return _Par_DrugoIznos_DDV18
        End Get
        Set(ByVal value As Double)
            _Par_DrugoIznos_DDV18 = value
        End Set
    End Property

    Property Par_DrugoIznos_DDV5() As Double
        Get
            Return _Par_DrugoIznos_DDV5
        End Get
        Set(ByVal value As Double)
            _Par_DrugoIznos_DDV5 = value
        End Set
    End Property


    Property Par_TransportKonto() As String
        Get
            Return _Par_TransportKonto
        End Get
        Set(ByVal value As String)
            _Par_TransportKonto = value
        End Set
    End Property

    Property Par_TransportBrdok() As String
        Get
            Return _Par_TransportBrdok
        End Get
        Set(ByVal value As String)
            _Par_TransportBrdok = value
        End Set
    End Property


    Property Par_OsigKonto() As String
        Get
            Return _Par_OsigKonto
        End Get
        Set(ByVal value As String)
            _Par_OsigKonto = value
        End Set
    End Property

    Property Par_OsigBrdok() As String
        Get
            Return _Par_OsigBrdok
        End Get
        Set(ByVal value As String)
            _Par_OsigBrdok = value
        End Set
    End Property

    Property Par_DrugoBrDok() As String
        Get
            Return _Par_DrugoBrDok
        End Get
        Set(ByVal value As String)
            _Par_DrugoBrDok = value
        End Set
    End Property

    Property Par_DrugoKonto() As String
        Get
            Return _Par_DrugoKonto
        End Get
        Set(ByVal value As String)
            _Par_DrugoKonto = value
        End Set
    End Property



    Property BrDok() As Integer
        Get
            Return _BrDok
        End Get
        Set(ByVal value As Integer)
            _BrDok = value
        End Set
    End Property
    Property TipDok() As String
        Get
            Return _TipDok
        End Get
        Set(ByVal value As String)
            _TipDok = value
        End Set
    End Property


    Property Pr1() As String
        Get
            Return _Pr1
        End Get
        Set(ByVal value As String)
            _Pr1 = value
        End Set
    End Property

    Property dobavuvac() As String
        Get
            Return _dobavuvac
        End Get
        Set(ByVal value As String)
            _dobavuvac = value
        End Set
    End Property
    Property llojforme() As String
        Get
            Return _llojForme
        End Get
        Set(ByVal value As String)
            _llojForme = value
        End Set
    End Property

    Property FakturaBr() As String
        Get
            Return _FakturaBr
        End Get
        Set(ByVal value As String)
            _FakturaBr = value
        End Set
    End Property

    Property Datanal() As Date
        Get
            Return _Datanal
        End Get
        Set(ByVal value As Date)
            _Datanal = value
        End Set
    End Property

    Property Usluga() As String
        Get
            Return _Usluga
        End Get
        Set(ByVal value As String)
            _Usluga = value
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Runs the setup that fits the mode in llojforme; under Option Compare Text, "update" also
    ''' matches "Update". "UpdateP" does everything "Update" does, then makes DG read-only and
    ''' disables Btn_Snimi so the rows cannot be saved. Any other mode skips all setup and goes
    ''' straight to the focus code below.
    ''' </summary>
    Private Sub MatEX__Proizvod_Presm_Stavki_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim lblUser As String = llojforme
        Select Case lblUser
            Case "Insert"
                Lexo_Fillim_Insert()
            Case "Update"
                Lexo_Fillim_Update()
                Update_Mbushe_DG(BrDok, Par_Old_FID)
                mat_Shumat_Gjithsej()
            Case "UpdateP"
                Lexo_Fillim_Update()
                Update_Mbushe_DG(BrDok, Par_Old_FID)
                mat_Shumat_Gjithsej()
                DG.ReadOnly = True
                Btn_Snimi.Enabled = False
        End Select


        ' Sets the current cell to the second column of the first row. DG must have at least one
        ' row and two columns by now, or the indexer throws. In the update modes this runs after
        ' the rows are reloaded, so it replaces the selection made earlier in Lexo_Fillim_Update.
        DG.Select()
        DG.CurrentCell = DG.Rows(0).Cells(1)
        DG.Focus()

    End Sub

    ''' <summary>
    ''' Prepares the form for a new document: it sets DDVMK, shows Pr1 with its looked-up name and
    ''' Datanal, and chooses which extra grid columns and price headers to show. It loads no rows.
    ''' </summary>
    Public Sub Lexo_Fillim_Insert()


        '----------Ne znam zosto mi treba prct na DDV
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        If My.Settings.Firma_EdbMK = 0 Then
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal


        Else
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal

        End If

        ' The text must have at least three characters, or Substring throws and the rest of the
        ' setup does not run. For example, Pr1 = "6601" shows columns 17, 19 and 20; any other
        ' prefix hides them. Column 18 is hidden in both cases.
        If txt_PR1_konto.Text.Substring(0, 3) = "660" Then

            DG.Columns(17).Visible = True
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = True
            DG.Columns(20).Visible = True
        Else

            DG.Columns(17).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = False
            DG.Columns(20).Visible = False
        End If


        txt_Br_Kalk.Value = BrDok
        ' Setting 3 relabels DG column 5, DG2 column 3 and t_nab_vred. ArtID_Kerko uses the same
        ' value to choose its lookup, so the headers and the lookup always follow the same
        ' setting.
        If (My.Settings.Prg_Odluka_NabCeni) = 3 Then

            DG.Columns(5).HeaderText = "Планска Цена"
            DG2.Columns(3).HeaderText = "Планска Цена"
            t_nab_vred.Text = "Плански Изниос"

        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation before closing. Yes closes the form. No, or any other answer, leaves
    ''' the form open with its data untouched.
    ''' </summary>
    Sub DILEXIT()
        Dim dialogs As DialogResult
        dialogs = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
        If dialogs = DialogResult.Yes Then
            Me.Close()
        ElseIf dialogs = DialogResult.No Then
        End If
    End Sub


    ''' <summary>
    ''' Does the same header and column setup as Lexo_Fillim_Insert, but fills txt_Br_Kalk first and
    ''' ends by focusing DG and selecting cell (1, 0). Load calls it before Update_Mbushe_DG, so
    ''' that selection needs a row to exist before the reload clears DG.
    ''' </summary>
    Public Sub Lexo_Fillim_Update()


        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        txt_Br_Kalk.Value = BrDok


        If My.Settings.Firma_EdbMK = 0 Then

            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
        Else

            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
        End If

        ' Same prefix rule as in Lexo_Fillim_Insert. If the two copies differ, Insert and Update
        ' would show different columns for the same account.
        If txt_PR1_konto.Text.Substring(0, 3) = "660" Then

            DG.Columns(17).Visible = True
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = True
            DG.Columns(20).Visible = True
        Else

            DG.Columns(17).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = False
            DG.Columns(20).Visible = False
        End If


        If My.Settings.Prg_Odluka_NabCeni = 3 Then

            DG.Columns(5).HeaderText = "Планска Цена"
            DG2.Columns(3).HeaderText = "Планска Цена"
            t_nab_vred.Text = "Плански Изниос"

        End If

        DG.Focus()
        DG.Select()
        DG.Item(1, 0).Selected = True

    End Sub


    ''' <summary>
    ''' Returns Anal_Emri from konplan_anal for the given konto, which is passed as a query
    ''' parameter. It opens and closes its own connection on each call.
    ''' </summary>
    Public Function Nama_Emrin_Konto(ByVal konto As String) As String

        Dim strSQL As String = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Dim dtb As New DataTable
        Try
            Dim v_Data_Ad As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim v_Data_Conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            v_Data_Conn.Open()
            Dim v_Data_Comm As New MySql.Data.MySqlClient.MySqlCommand

            dtb.Clear()
            v_Data_Ad = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL, v_Data_Conn)
            v_Data_Ad.SelectCommand.Parameters.AddWithValue("@konto", konto)
            v_Data_Ad.Fill(dtb)
            v_Data_Conn.Close()

            ' Only an exact single match gives a name. Zero rows, or a konto that appears more
            ' than once, both give "". If the query fails, the error is shown and the function
            ' ends without a Return, so the caller receives Nothing.
            If dtb.Rows.Count = 1 Then

                Return dtb.Rows(0).Item(0)
            Else
                Return ""
            End If
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try

    End Function

    ''' <summary>
    ''' Walks every row of DG, adds up five columns into local totals, writes them to the V_
    ''' controls, and then calls _Mbush_Vkupno_Zaliha. Load calls it after the rows are reloaded, so
    ''' the totals match the freshly loaded grid.
    ''' </summary>
    Public Sub mat_Shumat_Gjithsej()
        Dim iznos As Double
        Dim iznos_prodModPresm As Double
        Dim iznos_prodModPresm_bez_daz As Double
        Dim iznos_DDV As Double
        Dim iznos_Vkupno As Double
        Dim irow As Integer

        Try
            iznos = 0
            iznos_prodModPresm = 0
            iznos_prodModPresm_bez_daz = 0
            iznos_DDV = 0
            iznos_Vkupno = 0


            If DG.Rows.Count > 0 Then
                For irow = 0 To DG.Rows.Count - 1
                    ' A row counts only when column 4, the quantity, is numeric. The other columns
                    ' are added without a check, so a non-numeric value there jumps to the Catch,
                    ' which shows the error. The totals then keep their old values and
                    ' _Mbush_Vkupno_Zaliha is skipped.
                    If IsNumeric(DG.Item(4, irow).Value) Then
                        iznos_prodModPresm = iznos_prodModPresm + DG.Item(9, irow).Value
                        iznos_prodModPresm_bez_daz = iznos_prodModPresm_bez_daz + DG.Item(15, irow).Value
                        ' The column-12 amount is taken per unit, so it is multiplied by the
                        ' quantity in column 4. For example, a row with 5 and quantity 4 plus a
                        ' row with 2 and quantity 10 gives 20 + 20 = 40 in V_Marza. The other four
                        ' columns are added as they stand.
                        iznos = iznos + (DG.Item(12, irow).Value * DG.Item(4, irow).Value)
                        iznos_DDV = iznos_DDV + DG.Item(18, irow).Value
                        iznos_Vkupno = iznos_Vkupno + DG.Item(16, irow).Value

                    End If
                Next irow
            End If


            ' The columns map to totals as follows: column 9 (Mat_ST_IN_KIznosBezDDV) goes to
            ' V_Vred_BezDDV, column 15 (Mat_ST_IN_PIznosBezDDV) to V_Prod_vred, column 18
            ' (Mat_ST_IN_PDDVIznosIzlez) to V_DDV, and column 16 (Mat_ST_IN_PIznosSoDDV) to
            ' V_Vkupno.
            V_Vred_BezDDV.Value = iznos_prodModPresm
            V_Prod_vred.Value = iznos_prodModPresm_bez_daz
            V_Marza.Value = iznos
            V_DDV.Value = iznos_DDV
            V_Vkupno.Value = iznos_Vkupno

            ' Runs only after all five controls have been written, so it sees the new totals.
            Call _Mbush_Vkupno_Zaliha()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the grid contents with the mat_stavki_in rows whose FID equals OldFid_Ja and whose
    ''' document number equals brdoki. Each query column is copied into a fixed grid column, and
    ''' Stavki_FID is set as a side effect.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal brdoki As Integer, ByVal OldFid_Ja As String)

        ' Clears DG first, so the grid ends up empty if the query fails or returns no rows.
        DG.Rows.Clear()
        ' The two trailing subqueries return Art_Emri (result column 37) and Art_ID (result column
        ' 38) for the row's Mat_ST_IN_Sifra. The FID is bound as a parameter, and the Integer
        ' document number is appended to the text.
        Dim strSQL7 As String = " SELECT Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, Mat_ST_IN_Osnovica5, Mat_ST_IN_Osnovica18, Mat_ST_IN_Osnovica0, Mat_ST_IN_Datum, " & _
                                "       Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KCenaSoDDV, Mat_ST_IN_KRabatPos, Mat_ST_IN_KRabatDen, " & _
                                "       Mat_ST_IN_KEdinCenBezDDVBezTrosh, Mat_ST_IN_KVkupTrosak, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_KEdinDDVVlez, Mat_ST_IN_KIznosDDVVlez, " & _
                                "       Mat_ST_IN_DDVStapka, Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosBezDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_PDDVEdinIzlez, Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_FID, " & _
                                "       Mat_ST_IN_RokPlac, Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, (select art.Art_Emri from art where art.Art_NrIntern = Mat_ST_IN_Sifra  ), (select art.Art_ID from art where art.Art_NrIntern =  Mat_ST_IN_Sifra ) " & _
                                " FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_FID = @fid AND mat_stavki_in.Mat_ST_IN_BrDok = " & brdoki
        Try

            Dim v_Data_Ad2 As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim v_Data_Conn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            Dim v_Data_Ds2 As New DataTable
            v_Data_Conn2.Open()
            v_Data_Ds2.Clear()
            Dim v_Data_Comm2 As New MySql.Data.MySqlClient.MySqlCommand


            v_Data_Ad2 = New MySql.Data.MySqlClient.MySqlDataAdapter(strSQL7, v_Data_Conn2)
            v_Data_Ad2.SelectCommand.Parameters.AddWithValue("@fid", OldFid_Ja)
            v_Data_Ad2.Fill(v_Data_Ds2)
            v_Data_Conn2.Close()

            If v_Data_Ds2.Rows.Count > 0 Then
                For i19 = 0 To v_Data_Ds2.Rows.Count - 1

                    ' Rows are inserted at index i19 in query order, so grid row i matches result
                    ' row i.
                    DG.Rows.Insert(i19)
                    DG.Item(0, i19).Value = v_Data_Ds2.Rows(i19).Item(9)
                    DG.Item(1, i19).Value = v_Data_Ds2.Rows(i19).Item(10)
                    ' Column 2 shows the article name from the subquery, placed next to the code
                    ' in column 1.
                    DG.Item(2, i19).Value = v_Data_Ds2.Rows(i19).Item(37)
                    DG.Item(3, i19).Value = v_Data_Ds2.Rows(i19).Item(11)
                    DG.Item(4, i19).Value = v_Data_Ds2.Rows(i19).Item(12)
                    DG.Item(5, i19).Value = v_Data_Ds2.Rows(i19).Item(13)
                    ' Column 6 is the unit cost: Mat_ST_IN_KVkupTrosak divided by Mat_ST_IN_Kol.
                    ' For example, a cost of 120 on a quantity of 4 shows 30.
                    DG.Item(6, i19).Value = v_Data_Ds2.Rows(i19).Item(18) / v_Data_Ds2.Rows(i19).Item(12)
                    DG.Item(7, i19).Value = v_Data_Ds2.Rows(i19).Item(19)
                    DG.Item(8, i19).Value = v_Data_Ds2.Rows(i19).Item(21)
                    DG.Item(9, i19).Value = v_Data_Ds2.Rows(i19).Item(20)
                    DG.Item(10, i19).Value = v_Data_Ds2.Rows(i19).Item(24)
                    DG.Item(11, i19).Value = v_Data_Ds2.Rows(i19).Item(25)
                    DG.Item(12, i19).Value = v_Data_Ds2.Rows(i19).Item(26)
                    DG.Item(13, i19).Value = v_Data_Ds2.Rows(i19).Item(27)
                    DG.Item(14, i19).Value = v_Data_Ds2.Rows(i19).Item(28)
                    DG.Item(15, i19).Value = v_Data_Ds2.Rows(i19).Item(29)
                    DG.Item(16, i19).Value = v_Data_Ds2.Rows(i19).Item(30)
                    DG.Item(17, i19).Value = v_Data_Ds2.Rows(i19).Item(31)
                    DG.Item(18, i19).Value = v_Data_Ds2.Rows(i19).Item(32)
                    ' Column 19 gets Mat_ST_IN_FID and column 20 gets Art_ID. Lexo_Fillim_* shows
                    ' or hides these two columns by the account prefix.
                    DG.Item(19, i19).Value = v_Data_Ds2.Rows(i19).Item(33)
                    DG.Item(20, i19).Value = v_Data_Ds2.Rows(i19).Item(38)

                    ' Overwritten on every row, so afterwards Stavki_FID holds the last row's FID.
                    ' Because of the WHERE clause, that is the FID that matched OldFid_Ja. If no
                    ' rows are found, it keeps its earlier value.
                    Stavki_FID = v_Data_Ds2.Rows(i19).Item(33)

                Next i19
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

#Region " Artikli"

    ''' <summary>
    ''' Chooses the lookup by Prg_Odluka_NabCeni: setting 3 calls ArtID_Kerko_PlanCena and any other
    ''' value calls ArtID_Kerko_Prosecna. The same setting decides the price headers in
    ''' Lexo_Fillim_*.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)
        If (My.Settings.Prg_Odluka_NabCeni) = 3 Then
            ArtID_Kerko_PlanCena(artikulli_id)
        Else
            ArtID_Kerko_Prosecna(artikulli_id)
        End If

    End Sub

#End Region 'artik

End Class
