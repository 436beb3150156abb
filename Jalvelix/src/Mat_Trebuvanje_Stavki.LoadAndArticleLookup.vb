' Loads an entry form for document items and fills its grid rows from the article table in MySQL.
' On load, the header fields come from the Par_ properties. For update or display, the stored rows
' are loaded and totalled. When a grid cell is edited, DG_CellEndEdit routes by column: an article
' number or name is resolved through Art_ID_Nuk_Egziston or Art_Emri_Nuk_Egziston, which leave the
' chosen number in AABrowse; ArtID_Kerko then fills the row, and a Matematika_DDVMK routine
' recalculates its prices. The recalculations share the M_ fields as scratch and branch on the
' Firma_EdbMK setting, which also sets DDVMK in Lexo_Fillim_Insert, so that call must run before
' any row is filled.
Option Compare Text
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Printing
Partial Public Class Mat_Trebuvanje_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True when Firma_EdbMK is nonzero. It is set in Lexo_Fillim_Insert and read by ArtID_Kerko to
    ''' decide whether column 15 gets the article's tax rate or zero.
    ''' </summary>
    Dim DDVMK As Boolean
    ''' <summary>
    ''' Backing fields for the Par_ properties. The opener sets them before the form loads, and
    ''' Lexo_Fillim_Insert copies them into the header controls.
    ''' </summary>
    Dim _Par_BrDok As Integer
    Dim _Par_ProdaznoMesto As String
    Dim _Par_Kupuvac As String
    Dim _Par_DatumOD As Date
    ''' <summary>
    ''' Scratch values shared by the Matematika_DDVMK routines. Each call reloads them from the row,
    ''' derives the rest and writes them all back, so they carry nothing meaningful between calls.
    ''' </summary>
    Dim M_kolicina As Double
    Dim M_cena_bezDDV As Double
    Dim M_cena_soDDV As Double
    Dim M_RabatPosto As Double
    Dim M_Rabat_den As Double
    Dim M_ProdCena_bezDDV As Double
    Dim M_ProdCena_soDDV As Double
    Dim M_Iznos_bezDDV As Double
    Dim M_Iznos_soDDV As Double
    Dim M_DDV As Double
    Dim M_DDVStapka As Double

    Public Property Par_ProdaznoMesto As String
        Get
            Return _Par_ProdaznoMesto
        End Get
        Set(ByVal value As String)
            _Par_ProdaznoMesto = value
        End Set
    End Property
    Public Property Par_Kupuvac() As String
        Get
            Return _Par_Kupuvac
        End Get
        Set(ByVal value As String)
            _Par_Kupuvac = value
        End Set
    End Property
    Public Property Par_DatumOD() As Date
        Get
            Return _Par_DatumOD
        End Get
        Set(ByVal value As Date)
            _Par_DatumOD = value
        End Set
    End Property
    Public Property Par_BrDok As Integer
        Get
            Return _Par_BrDok
        End Get
        Set(ByVal value As Integer)
            _Par_BrDok = value
        End Set
    End Property

    ''' <summary>
    ''' Every mode first fills the header through Lexo_Fillim_Insert. Update and display then load
    ''' the stored rows for Par_OldFID and sum them, and display also locks the grid and the save
    ''' button.
    ''' </summary>
    Private Sub Mat_Trebuvanje_Stavki_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the current font family but applies the size from the Prg_MadhsiaFont setting.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)

        Select Case Par_llojForme
            Case "insert"
                Lexo_Fillim_Insert()

            Case "update"
                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID)
                mat_Shumat_Gjithsej()


            Case "display"
                Lexo_Fillim_Insert()
                Update_Mbushe_DG(Par_OldFID)
                DG.ReadOnly = True
                Btn_Snimi.Enabled = False
                mat_Shumat_Gjithsej()

        End Select
        ' Runs after the Select for every mode, including any value of Par_llojForme that matches
        ' no case.
        o_option.Value = Par_vIDCeni

    End Sub


    ''' <summary>
    ''' Copies the Par_ values into the header controls and sets DDVMK. Under Firma_EdbMK = 0 it
    ''' also shows grid columns 5, 9 and 11 and relabels them as prices and amount with VAT. Under
    ''' any other value those columns keep their designer state. Both branches fill the same header
    ''' fields.
    ''' </summary>
    Sub Lexo_Fillim_Insert()
        If My.Settings.Firma_EdbMK = 0 Then DDVMK = False Else DDVMK = True
        cmb_DataOD.Value = Par_DatumOD
        txt_Faktura_BR.Text = Par_FakturaBr
        txt_Br_Dok.Value = Par_BrDok
        txt_Usluga_Konto.Text = Par_TipDok

        If My.Settings.Firma_EdbMK = 0 Then
            txt_Kup_Konto.Text = Par_Kupuvac
            txt_Kup_Emri.Text = Nama_Emrin_Konto_Klient(Par_Kupuvac)
            txt_PR1_konto.Text = Par_ProdaznoMesto
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
            txt_Usluga_Konto.Text = Par_TipDok
            cmb_DataOD.Value = Par_DatumOD
            DG.Columns(5).Visible = True
            DG.Columns(9).Visible = True
            DG.Columns(11).Visible = True
            DG.Columns(5).HeaderText = "Цена со ДДВ"
            DG.Columns(9).HeaderText = "Цена со ДДВ"
            DG.Columns(11).HeaderText = "Износ со ДДВ"

        Else
            txt_Kup_Konto.Text = Par_Kupuvac
            txt_Kup_Emri.Text = Nama_Emrin_Konto_Klient(Par_Kupuvac)
            txt_PR1_konto.Text = Par_ProdaznoMesto
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)
            txt_Usluga_Konto.Text = Par_TipDok
            cmb_DataOD.Value = Par_DatumOD

        End If
        ' Focuses the grid and selects its first cell so typing starts at row 0, column 0; this
        ' needs the grid to have at least one row.
        DG.Focus()
        DG.Select()
        DG.Item(0, 0).Selected = True
    End Sub

    ''' <summary>
    ''' Looks up the name of an analytic account. It returns the first column only when exactly one
    ''' row matches; no match, several matches or any exception, including a failed connection, all
    ''' yield an empty string.
    ''' </summary>
    Function Nama_Emrin_Konto(ByVal konto As String) As String
        Dim cmd As MySqlCommand
        Dim sqlStr As String

        sqlStr = " SELECT konplan_anal.Anal_Emri " & _
                 "FROM konplan_anal " & _
                 "WHERE konplan_anal.Anal_konto = @konto;"
        Dim tblKonta As New DataTable
        Dim adptKonta As MySqlDataAdapter


        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            cmd = New MySqlCommand
            tblKonta.Clear()
            adptKonta = New MySqlDataAdapter(sqlStr, conn)
            ' The account goes to the server as a parameter value, not as part of the SQL text.
            adptKonta.SelectCommand.Parameters.AddWithValue("@konto", konto)
            adptKonta.Fill(tblKonta)

            conn.Close()
            End Using
            If tblKonta.Rows.Count = 1 Then
                Return tblKonta.Rows(0).Item(0)
            Else
                Return ""
            End If


        Catch myerror As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' Renumbers column 0 with 1-based positions across the whole grid each time a row is entered,
    ''' so the numbers follow the current row order.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        Dim i As Integer
        For i = 0 To DG.Rows.Count - 1
            DG.Item(0, i).Value = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Routes an edited cell by its column index. Columns 0, 3 and 8 trigger no lookup or
    ''' recalculation, but every column, handled or not, ends with mat_Shumat_Gjithsej refreshing
    ''' the totals.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim Kolona As Integer = DG.CurrentCell.ColumnIndex
        Dim Row As Integer = DG.CurrentRow.Index

        Select Case Kolona
            Case 0 '--->   R.Br.

            Case 1 '--->   Art_NrIntern

                ' Cleared so the lookup helpers start with no selection. They set it either
                ' directly or through the browse dialog, and ArtID_Kerko then queries with it.
                AABrowse = ""
                Dim Sgj As String

                Sgj = DG.Item(1, DG.CurrentRow.Index).Value
                ' Numeric input is an article number, and GenerateID pads it to six digits before
                ' the existence check, e.g. 42 becomes 000042. Any other text is taken as the
                ' start of an article name.
                If IsNumeric(Sgj) Then
                    Sgj = GenerateID(Sgj)
                    Art_ID_Nuk_Egziston((Sgj))
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4(Row)
                Else
                    Art_Emri_Nuk_Egziston(Sgj)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4(Row)
                End If

            Case 2 '--->   Art_Emri

                ' Editing the name column only resolves and fills the article. Unlike column 1, it
                ' does not recalculate the row, and numeric text here is ignored.
                AABrowse = ""
                Dim Sgj As String

                Sgj = DG.Item(2, DG.CurrentRow.Index).Value
                If Not IsNumeric(Sgj) Then
                    Art_Emri_Nuk_Egziston(Sgj)
                    ArtID_Kerko(AABrowse)
                End If

            Case 3 '--->   Art_Njesia

            Case 4 '--->   Kolicina


                ' Warns when the stock at the selling point on the document date is below the
                ' entered quantity. The warning does not block the edit, and the row is
                ' recalculated either way; the stock query runs a second time to build the
                ' message.
                If Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, Row).Value, CDate(cmb_DataOD.Value)) < DG.Item(4, Row).Value Then
                    MsgBox("Нема Доволна Залиха --> моментална залиха : " & _
                           Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, DG.Item(1, DG.CurrentRow.Index).Value, CDate(cmb_DataOD.Value)), _
                            MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                End If

                Matematika_DDVMK_4(Row)


            Case 5 '-> Cena bez DDV

                Matematika_DDVMK_5(Row)


            ' Columns 6, 7, 9 and 10 each have their own recalculation routine, keyed by the
            ' edited column.
            Case 6 '-> Cena So DDV

                Matematika_DDVMK_6(Row)

            Case 7 '-> Rabat %

                Matematika_DDVMK_7(Row)

            Case 8 '-> Rabat Denar


            Case 9 '-> Cena bs DDV

                Matematika_DDVMK_9(Row)

            Case 10 '-> Cena So DDV

                Matematika_DDVMK_10(Row)

        End Select

        mat_Shumat_Gjithsej()

    End Sub

    ''' <summary>
    ''' Fills the current row from the article whose internal number matches, joined to its tax type
    ''' for the rate. It warns when stock on the document date is zero or below, even when no
    ''' article matched.
    ''' </summary>
    Private Sub ArtID_Kerko(ByVal artikulli_id As String)

        Dim conn As New MySqlConnection
        Dim adapter As MySqlDataAdapter
        Dim DT As New DataTable
        Dim Row As Integer
        Dim sqlStr As String = ""

        conn.ConnectionString = My.Settings.DBConnStr

        Row = DG.CurrentRow.Index

        ' Result positions used below: 0 id, 1 internal number, 2 name plus model, 4 unit, 7 and 8
        ' supplier price without and with VAT, 10 service flag, 11 tax percent.
        sqlStr = " SELECT art.Art_ID, " & _
                         "art.Art_NrIntern, " & _
                         "CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
                         "art.Art_Tatim_ID, " & _
                         "art.Art_Njesia, " & _
                         "art.Art_Cmimi_Pakic, " & _
                         "art.Art_Cmimi_Pakic_DDV, " & _
                         "art.Art_Cmimi_Furnizues, " & _
                         "art.Art_Cmimi_Furnizues_DDV,  " & _
                         "art.Art_MK, " & _
                         "art.Art_Sherbim, " & _
                         "llojtatimesh.Tatim_Perqin, " & _
                         "art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV " & _
                 "FROM " & _
                         "	art, " & _
                         "	llojtatimesh   " & _
                 "WHERE " & _
                         "	art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "


        conn.Open()
        Try
        adapter = New MySqlDataAdapter(sqlStr, conn)
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adapter.Fill(DT)
        Finally
        conn.Close()
        End Try

        If Funkcionet_Perbashketa.Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, artikulli_id, CDate(cmb_DataOD.Value)) <= 0 Then

            MsgBox("За овој Артикал нема Доволна Залиха", _
                               MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")

        End If

        Dim dDatumNow As Date

        dDatumNow = CDate(cmb_DataOD.Value)

        ' The row is filled only under this setting and when the article is found. Otherwise the
        ' lookup leaves the row untouched.
        If My.Settings.Prg_Odluka_NabCeni = 0 AndAlso DT.Rows.Count > 0 Then ' => ie imame Promenlivite Nabavni Ceni
            DG.Item(1, Row).Value = DT.Rows(0).Item(1)
            DG.Item(2, Row).Value = DT.Rows(0).Item(2)
            DG.Item(3, Row).Value = DT.Rows(0).Item(4)
            DG.Item(4, Row).Value = 1
            ' The starting price is not taken from the query's price columns. It comes from
            ' Prosecna_Nabavna_Cena, given the article number, Par_ProdaznoMesto and the year of
            ' the document date.
            DG.Item(5, Row).Value = Prosecna_Nabavna_Cena(DT.Rows(0).Item(1), Par_ProdaznoMesto, dDatumNow.Year)
            DG.Item(7, Row).Value = 0
            DG.Item(8, Row).Value = 0
            ' With quantity 1 and no discount, the discounted price and the line amount both equal
            ' the base price.
            DG.Item(9, Row).Value = DG.Item(5, Row).Value
            DG.Item(11, Row).Value = DG.Item(5, Row).Value
            DG.Item(14, Row).Value = False
            ' Without DDVMK the rate is forced to zero, so the VAT-inclusive columns below equal
            ' column 5 and column 13 becomes 0.
            If DDVMK = True Then
                DG.Item(15, Row).Value = DT.Rows(0).Item(11)
            Else
                DG.Item(15, Row).Value = 0
            End If


            If DT.Rows(0).Item(10) = 1 Then
                DG.Item(19, Row).Value = True
            End If

            ' These three apply the rate in column 15. The next line then derives the VAT amount
            ' from column 6, so the order matters.
            DG.Item(6, Row).Value = DG.Item(5, Row).Value * ((DG.Item(15, Row).Value / 100) + 1) ' pati na obrnato
            DG.Item(10, Row).Value = DG.Item(5, Row).Value * ((DG.Item(15, Row).Value / 100) + 1) 'DDV
            DG.Item(12, Row).Value = DG.Item(5, Row).Value * ((DG.Item(15, Row).Value / 100) + 1) 'DDV
            ' Example: a base of 100 at rate 18 puts 118 in columns 6, 10 and 12 and 18 here; at
            ' rate 0 all three stay 100 and this is 0.
            DG.Item(13, Row).Value = (DG.Item(6, Row).Value - DG.Item(5, Row).Value) 'DDV

            DG.Item(16, Row).Value = DT.Rows(0).Item(0)
            ' Column 17 holds the supplier price. The recalculation routines treat it as a floor
            ' and shade the row when the discounted price falls below it.
            DG.Item(17, Row).Value = DT.Rows(0).Item(7)
            DG.Item(18, Row).Value = DT.Rows(0).Item(8)
            ' Overwrites column 19 with the stored service flag, replacing the True set above in
            ' every case.
            DG.Item(19, Row).Value = DT.Rows(0).Item(10)
        End If

    End Sub

    ''' <summary>
    ''' Left-pads a number with zeros to six characters by range, e.g. 42 falls under 99 and becomes
    ''' 000042, while 123456 is returned as is. A fraction keeps its decimal part, so 4.5 gives
    ''' 000004.5. A value strictly between 99999 and 100000 matches no branch, so the initial value
    ''' is returned unchanged.
    ''' </summary>
    Function GenerateID(ByVal vlera As Double) As String

        Dim zero As String = ""

        If vlera <= 9.0 Then
            zero = zero & "00000" & vlera

        ElseIf vlera <= 99.0 Then
            zero = zero & "0000" & vlera

        ElseIf vlera <= 999.0 Then
            zero = zero & "000" & vlera

        ElseIf vlera <= 9999.0 Then
            zero = zero & "00" & vlera

        ElseIf vlera <= 99999.0 Then
            zero = zero & "0" & vlera

        ElseIf vlera >= 100000.0 Then
            zero = zero & vlera.ToString

        End If

        Return zero

    End Function


    ''' <summary>
    ''' Checks whether an internal number exists. If it does, the number becomes AABrowse directly.
    ''' If not, the browse dialog opens with the typed cell text, and once it closes, whatever
    ''' AABrowse then holds is written to column 1.
    ''' </summary>
    Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)

        Dim conn As New MySqlConnection
        Dim adapter As MySqlDataAdapter
        Dim DT As New DataTable

        conn.ConnectionString = My.Settings.DBConnStr

        Dim sqlStr As String = " SELECT art.Art_ID, art.Art_NrIntern " & _
                               " FROM art , llojtatimesh " & _
                               " WHERE art.Art_NrIntern = @artikulli_id ; "

        conn.Open()
        Try
        adapter = New MySqlDataAdapter(sqlStr, conn)
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        adapter.Fill(DT)
        Finally
        conn.Close()
        End Try

        If DT.Rows.Count = 0 Then

            Dim K As New Mat_VlezniFakturi_Art_Browse
            K.T_Art = DG.Item(1, DG.CurrentRow.Index).Value
            K.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        Else
            AABrowse = artikulli_id

        End If

    End Sub

    ''' <summary>
    ''' Matches names by prefix, since the typed text gets a trailing % for LIKE; Sol matches both
    ''' Sol 1kg and Solar. Exactly one match goes straight into column 1 and AABrowse. None or
    ''' several open the browse dialog, and its result in AABrowse is written to column 1.
    ''' </summary>
    Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)

        Dim conn As New MySqlConnection
        Dim adapter As MySqlDataAdapter
        Dim DT As New DataTable

        conn.ConnectionString = My.Settings.DBConnStr

        Dim sqlStr As String = " SELECT 	art.Art_ID, art.Art_NrIntern, art.Art_Emri " & _
                               "FROM art, llojtatimesh " & _
                               "WHERE art.Art_Emri LIKE @artikulli_emri AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID ;"

        conn.Open()
        Try
        DT.Clear()
        adapter = New MySqlDataAdapter(sqlStr, conn)
        adapter.SelectCommand.Parameters.AddWithValue("@artikulli_emri", artikulli_emri & "%")
        adapter.Fill(DT)
        Finally
        conn.Close()
        End Try


        If DT.Rows.Count = 0 Then

            Dim K As New Mat_VlezniFakturi_Art_Browse
            K.T_Art = artikulli_emri
            K.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse

        ElseIf DT.Rows.Count = 1 Then
            DG.Item(1, DG.CurrentRow.Index).Value = DT.Rows(0).Item(1)
            AABrowse = DT.Rows(0).Item(1)
        Else
            Dim K As New Mat_VlezniFakturi_Art_Browse
            K.T_Art = artikulli_emri
            K.ShowDialog()
            DG.Item(1, DG.CurrentRow.Index).Value = AABrowse
        End If

    End Sub

    ''' <summary>
    ''' Recalculates a row after the article or quantity changes. Under Firma_EdbMK = 0 the base is
    ''' column 6 and the price without VAT is set equal to it; under 1 the base is column 5 and VAT
    ''' is added at the rate in column 15. All reads and derivations come before the writes, so a
    ''' cell that cannot convert to Double leaves the row unchanged. The exception is swallowed.
    ''' </summary>
    Sub Matematika_DDVMK_4(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0 '--> MK-NE


                Try
                    M_cena_soDDV = DG.Item(6, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_cena_bezDDV = M_cena_soDDV
                    ' The discount in money covers the whole line. Base 50, quantity 3 and 10%
                    ' give 15, a discounted unit price of 45 and an amount of 135.
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)

                    ' Column 15 is normally 0 here because ArtID_Kerko zeroes the rate when DDVMK
                    ' is False, so this equals the discounted price. The VAT column is set to 0
                    ' regardless.
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = 0

                    ' Column 14 mirrors whether the service flag in column 19 equals 1.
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

                    ' Column 17 is read after the writes. The row is shaded when the discounted
                    ' unit price is below that supplier price and cleared otherwise. Shading
                    ' applies to DG.CurrentRow rather than Row, so callers pass the current row's
                    ' index.
                    Dim Min As Double = DG.Item(17, Row).Value
                    If M_ProdCena_bezDDV < Min Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If
                Catch ex As Exception

                End Try

            Case 1 '--> MK-DA


                Try


                    M_cena_bezDDV = DG.Item(5, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    ' Example: base 100, quantity 2, 5% discount and rate 18 give a discount of
                    ' 10, discounted unit prices of 95 and 112.1, amounts of 190 and 224.2, and
                    ' VAT of 34.2.
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV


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

                    Dim Min As Double = DG.Item(17, Row).Value
                    If M_ProdCena_bezDDV < Min Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If
                Catch ex As Exception

                End Try


        End Select


    End Sub
    ''' <summary>
    ''' Recalculates after the price in column 5 is edited. Under Firma_EdbMK = 0 column 5 is the
    ''' base and no rate is read, so the VAT-inclusive columns copy the net values and VAT is 0.
    ''' Under 1 the arithmetic matches the second branch of Matematika_DDVMK_4 step for step.
    ''' </summary>
    Sub Matematika_DDVMK_5(ByVal Row As Integer)
        Select Case My.Settings.Firma_EdbMK
            Case 0 '--> MK-NE


                Try
                    M_cena_bezDDV = DG.Item(5, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    ' The rate in column 15 is not used in this branch, so even a nonzero rate
                    ' leaves column 6 equal to column 5.
                    M_cena_soDDV = M_cena_bezDDV
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV
                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina
                    M_DDV = 0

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

                    ' Same floor check as in Matematika_DDVMK_4, against the supplier price in
                    ' column 17.
                    Dim Min As Double = DG.Item(17, Row).Value
                    If M_ProdCena_bezDDV < Min Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If
                Catch ex As Exception

                End Try

            Case 1 '--> MK-DA


                Try

                    M_cena_bezDDV = DG.Item(5, Row).Value
                    M_kolicina = DG.Item(4, Row).Value
                    M_RabatPosto = DG.Item(7, Row).Value
                    M_DDVStapka = DG.Item(15, Row).Value

                    M_Rabat_den = (M_cena_bezDDV * M_kolicina) * M_RabatPosto / 100
                    M_cena_soDDV = M_cena_bezDDV * (M_DDVStapka / 100 + 1)
                    M_ProdCena_bezDDV = M_cena_bezDDV - (M_cena_bezDDV * M_RabatPosto / 100)
                    M_ProdCena_soDDV = M_ProdCena_bezDDV * (M_DDVStapka / 100 + 1)

                    M_Iznos_bezDDV = M_ProdCena_bezDDV * M_kolicina
                    M_Iznos_soDDV = M_ProdCena_soDDV * M_kolicina

                    ' VAT is the difference of the two line amounts, so it already reflects both
                    ' the discount and the quantity.
                    M_DDV = M_Iznos_soDDV - M_Iznos_bezDDV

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

                    Dim Min As Double = DG.Item(17, Row).Value
                    If M_ProdCena_bezDDV < Min Then
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                    End If
                Catch ex As Exception

                End Try
        End Select


    End Sub

End Class
