' A parameter form for the restaurant stock report. On load it fills the sale-point and store
' combos and sets defaults. On print it passes the chosen values to Presmetaj_Zaliha, which
' rebuilds the shared table mat_zaliha. Only when that returns a count of zero or more does it
' open MatEX_Prodazba_Print, whose report reads mat_zaliha back through RPT_SQL, so the table has
' to be filled before the dialog opens. Option Compare Text makes string comparisons here
' case-insensitive, including the language check and the empty sale-point test.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Stock of a restaurant's internal store: asks the period, the sale point and the store (99 all
''' stores), fills mat_zaliha with each article's incoming (mat_stavki_in) and outgoing
''' (mat_stavki_out) quantities in that store and period, and hands the list to
''' MatEX_Prodazba_Print for the restaurant stock report (Rpt_Rest_Zaliha_Browse).
''' </summary>
Public Class Rest_Zal_Par
    ''' <summary>
    ''' Has no WHERE, so it shows whatever the last Presmetaj_Zaliha run put in mat_zaliha, which is
    ''' one sale point, store and period. Zal_GrupaArt is written by the insert but not selected
    ''' here.
    ''' </summary>
    Public Const RPT_SQL As String = " SELECT Zal_ProdMesto, Zal_Art_Sifra, Zal_Art_Emri, Zal_Vlez, Zal_Izlez, Zal_Zaliha, Zal_Cena, Zal_Vrednost FROM mat_zaliha ORDER BY Zal_Art_Sifra ASC "

    Private Sub Rest_Zal_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The period defaults to 1 January of the current year through today.
        cmb_dataOD.Value = New Date(Now.Year, 1, 1)
        cmb_DataDo.Value = Today
        Dim dtOE As New DataTable
        Dim dtMag As New DataTable
        ' If either query fails, a message is shown and the combos are bound to empty tables, so a
        ' later print is rejected by the sale-point and store check.
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune ORDER BY NjesiaPune_Konto ;", conn)
            da.Fill(dtOE)
            da = New MySqlDataAdapter(" SELECT IntMag_ID, CONCAT(IntMag_ID,'  -  ',IntMag_Emri) AS EMRI FROM kat_intermag ORDER BY IntMag_ID ;", conn)
            da.Fill(dtMag)
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_ProdMesto.DataSource = dtOE
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns("NjesiaPune_Konto").Hidden = True
        ' Preselects the sale point stored in the settings. Store 99 matches the "@mag = 99"
        ' branch of the stock query, which includes every store.
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        cmb_Magacin.DataSource = dtMag
        cmb_Magacin.ValueMember = "IntMag_ID"
        cmb_Magacin.DisplayMember = "EMRI"
        cmb_Magacin.DisplayLayout.Bands(0).Columns("IntMag_ID").Hidden = True
        cmb_Magacin.Value = 99
    End Sub

    ''' <summary>
    ''' Shows the Albanian text when _gjuha() returns "sq" and the Macedonian text otherwise, both
    ''' as warnings.
    ''' </summary>
    Private Sub Poraka(ByVal mk As String, ByVal sq As String)
        If _gjuha() = "sq" Then
            MsgBox(sq, MsgBoxStyle.Exclamation, "KUJDES !!!")
        Else
            MsgBox(mk, MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds mat_zaliha for the store, sale point and period. Returns the number of articles,
    ''' or -1 after a message when the period runs backwards, no store or sale point is chosen, or
    ''' the table cannot be rebuilt or filled.
    ''' </summary>
    Public Function Presmetaj_Zaliha(ByVal DataOD As Date, ByVal DataDO As Date, ByVal ProdMesto As String, ByVal Magacin As Integer) As Integer
        ' Only the date parts are compared, so one day with different times passes.
        If DataOD.Date > DataDO.Date Then
            Poraka("Датумот Од е по датумот До.", "Data Prej është pas datës Deri.")
            Return -1
        End If
        ' A null store combo reaches this point as 0 and a null sale point as "", because the
        ' caller converts them with NotNull.
        If ProdMesto = "" Or Magacin = 0 Then
            Poraka("Одберете организациона единица и магацин.", "Zgjidhni njësinë organizative dhe magazinën.")
            Return -1
        End If
        Dim Zal As New Mat_Zal_Browse
        ' krijo_DB_Zaliha prepares mat_zaliha before the insert. If the helper sets _gabimPrint,
        ' the run stops here with -1.
        Zal.krijo_DB_Zaliha()
        If Zal._gabimPrint Then Return -1
        ' Every article with incoming or outgoing lines at this sale point, store and inclusive
        ' date range gets one row. A missing side counts as 0. For example, 10 in, 4 out and a
        ' price of 50 give a stock of 6 and a value of 300. An article with only 3 out gets a
        ' stock of -3. Articles with no movement at all are dropped by the final WHERE.
        Dim sql As String = " INSERT INTO mat_zaliha ( Zal_ProdMesto, Zal_Art_Sifra, Zal_Art_Emri, Zal_Vlez, Zal_Izlez, Zal_Zaliha, Zal_Cena, Zal_Vrednost, Zal_GrupaArt ) " & _
            " SELECT @oe, art.Art_NrIntern, art.Art_Emri, IFNULL(v.kol,0), IFNULL(i.kol,0), IFNULL(v.kol,0) - IFNULL(i.kol,0), art.Art_Cmimi_Pakic_DDV, " & _
            " (IFNULL(v.kol,0) - IFNULL(i.kol,0)) * art.Art_Cmimi_Pakic_DDV, art.Art_Grup_ID FROM art " & _
            " LEFT JOIN ( SELECT Mat_ST_IN_Sifra AS sifra, SUM(Mat_ST_IN_Kol) AS kol FROM mat_stavki_in WHERE Mat_ST_IN_Pr1 = @oe " & _
            "   AND ( Mat_ST_IN_IntMagacin = @mag OR @mag = 99 ) AND DATE(Mat_ST_IN_Datum) BETWEEN @od AND @do GROUP BY Mat_ST_IN_Sifra ) AS v ON v.sifra = art.Art_NrIntern " & _
            " LEFT JOIN ( SELECT Mat_Stavki_Out_Sifra AS sifra, SUM(Mat_Stavki_Out_Kolicina) AS kol FROM mat_stavki_out WHERE Mat_Stavki_Out_ProdMesto = @oe " & _
            "   AND ( Mat_Stavki_IntMagacin = @mag OR @mag = 99 ) AND DATE(Mat_Stavki_Out_Datum) BETWEEN @od AND @do GROUP BY Mat_Stavki_Out_Sifra ) AS i ON i.sifra = art.Art_NrIntern " & _
            " WHERE v.kol IS NOT NULL OR i.kol IS NOT NULL ;"
        Dim n As Integer = 0
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@oe", ProdMesto)
            cmd.Parameters.AddWithValue("@mag", Magacin)
            cmd.Parameters.AddWithValue("@od", DataOD.Date)
            cmd.Parameters.AddWithValue("@do", DataDO.Date)
            ' The number of rows inserted equals the number of articles. A period with no movement
            ' returns 0, which is not an error, so an empty report still opens.
            n = cmd.ExecuteNonQuery()
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return -1
        End Try
        Return n
    End Function

    Private Sub btn_Pecati_Click(sender As Object, e As EventArgs) Handles btn_Pecati.Click
        Dim ProdMesto As String = NotNull(cmb_ProdMesto.Value, "").ToString
        ' Val turns a null store into 0, which Presmetaj_Zaliha rejects. A negative result has
        ' already shown its own message.
        If Presmetaj_Zaliha(cmb_dataOD.Value, cmb_DataDo.Value, ProdMesto, CInt(Val(NotNull(cmb_Magacin.Value, 0)))) < 0 Then Exit Sub
        Dim Rindi As New MatEX_Prodazba_Print()
        Rindi.Par_RPT_SQL = RPT_SQL
        Rindi.Par_llojPrint = "Zaliha_Na_Artikli_Rest"
        Rindi.par_DatumOD = cmb_dataOD.Value
        Rindi.par_DatumDO = cmb_DataDo.Value
        ' Only the sale point and the period go to the print dialog; the store number does not.
        Rindi.Par_OE = ProdMesto
        Rindi.ShowDialog()
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub
End Class
