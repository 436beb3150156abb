' Stores and edits one document row in the mat_findok table from this form: one method inserts a
' row, one reads a row by its ID back into the controls, and one updates that row, each taking its
' values straight from the form's editors and checkboxes. While the user types, Leave and change
' handlers keep the amount fields consistent: each rate amount derives its base, the bases are
' summed, and a control field shows what is left of the invoice total. The payment-days field and
' the due-date picker are kept in step in both directions. Database errors are shown in a message
' box and not passed on to the caller. Option Compare Text makes string comparisons in this file
' case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Partial Public Class Mat_Vlezni_trosoci_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one new mat_findok row. The account, number, line count, FID and direction come from
    ''' the caller; every other column is read from the form's current control values, so the
    ''' controls must be filled before this is called.
    ''' </summary>
    Sub incizo_Fin_Dok_Usluga(ByVal pro3 As String, ByVal NrDok As Integer, ByVal VlezIzlez As String, ByVal FIDB As String, ByVal Stavkii As Integer)

        Try
            Using myConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim myCommand As New MySqlCommand
            Dim SqlComm As String

            ' Parameters are bound by name, so their order in the With block need not match the
            ' column order here.
            SqlComm = "INSERT INTO mat_findok ( Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki,  Mat_FinDok_KontoPr3, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez,  Mat_FinDok_Dena,  Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV,  Mat_FinDok_IznosBezDDV,   Mat_FinDok_KontoPr3_5, Mat_FinDok_KontoPr3_18,   Mat_FinDok_KontoPr3Vkupno,  Mat_FinDok_FID, Mat_FinDok_VlezIzlez, Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma, Mat_FinDok_Osn5, Mat_FinDok_Osn18, Mat_FinDok_Analitika, Mat_FinDok_PlatenoKesh, Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn10, Mat_FinDok_ProdMesto_Sub, Mat_FinDok_Dob_NEDDV  )  VALUES (  @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki,  @Mat_FinDok_KontoPr3, @Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez,  @Mat_FinDok_Dena,  @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos18DDV,  @Mat_FinDok_IznosBezDDV,    @Mat_FinDok_KontoPr3_5, @Mat_FinDok_KontoPr3_18,   @Mat_FinDok_KontoPr3Vkupno,  @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez, @Mat_FinDok_Kamata_Konto, @Mat_FinDok_Kamata_Suma, @Mat_FinDok_Osn5, @Mat_FinDok_Osn18, @Mat_FinDok_Analitika, @Mat_FinDok_PlatenoKesh, @Mat_FinDok_Iznos10DDV, @Mat_FinDok_Osn10, @Mat_FinDok_ProdMesto_Sub , @Mat_FinDok_Dob_NEDDV  ) "
            myConnection.Open()
            With myCommand
                .CommandText = SqlComm
                .Connection = myConnection
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", cmb_vrsta_Dok.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", NrDok)
                ' The date is sent as a yyyy-MM-dd string rather than a Date value.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", Stavkii)

                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", pro3)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", cmb_Dobavuvac.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_fakturabr.Text)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", txt_rokplacanje.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", txt_IznosFaktura.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", txt_Pren_DDV_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", txt_Pren_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", txt_Nab_VredBezDDV.Value)

                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", txt_Osn_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", txt_Osn_18.Value)
                ' This column gets the sum of the 5 and 18 bases, computed at call time, e.g. 100
                ' + 200 = 300.
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", txt_Osn_5.Value + txt_Osn_18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", VlezIzlez)

                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Konto", cmb_Kamata.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Suma", txt_kamata.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn5", txt_Osn_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn18", txt_Osn_18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", txt_Osn_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", txt_Pren_DDV_10.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Analitika", cmb_Analitika.Value)
                ' Both checkboxes are stored as integer flags, 1 when checked and 0 otherwise;
                ' load_Update reads them back with the same meaning.
                If chk_Plateno_Kesh.Checked = True Then
                    .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", 1)
                Else
                    .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", 0)
                End If
                .Parameters.AddWithValue("@Mat_FinDok_ProdMesto_Sub", cmb_ProdMesto1.Value)
                If chk_Dobavuvac_NeeDDV.Checked = True Then
                    .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", 1)
                Else
                    .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", 0)
                End If

                .ExecuteNonQuery()

            End With
            myConnection.Close()
            End Using


        Catch myerror As Exception
            ' The full exception text is shown and the method then returns normally, so the caller
            ' gets no signal that the insert did not happen.
            MsgBox(myerror.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Sets the form font size from the settings value and puts today's date in both date pickers
    ''' before the rest of the form setup runs.
    ''' </summary>
    Private Sub Mat_Vlezni_trosoci_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        cmb_data.Value = Now.Date
        cmb_datado.Value = Now.Date

        Fillimi_Formes()

    End Sub

    ''' <summary>
    ''' Reads the row with the given ID and copies its columns into the form's controls; if no row
    ''' matches, the controls are left unchanged.
    ''' </summary>
    Sub load_Update(ByVal BRID As Integer)


        ' The Item(n) indexes below depend on this column order: 0 is the account, 4 is the party,
        ' 1 is the date, and so on up to 22 for the second flag. Adding or moving a column here
        ' shifts every later index.
        Dim selksoesvcomm As String = " SELECT mat_findok.Mat_FinDok_KontoPr3, " &
        "mat_findok.Mat_FinDok_DataDok, mat_findok.Mat_FinDok_TipDok, mat_findok.Mat_FinDok_BrDok, mat_findok.Mat_FinDok_Dobavuvac,  " &
          "mat_findok.Mat_FinDok_BrFakturaVlez, mat_findok.Mat_FinDok_Dena, mat_findok.Mat_FinDok_IznosSoDDV, mat_findok.Mat_FinDok_IznosBezDDV, " &
        "mat_findok.Mat_FinDok_Iznos5DDV,  mat_findok.Mat_FinDok_Iznos18DDV, mat_findok.Mat_FinDok_Osn5,  mat_findok.Mat_FinDok_Osn18, " &
        "mat_findok.Mat_FinDok_FID, mat_findok.Mat_FinDok_ID, Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma , Mat_FinDok_Analitika, Mat_FinDok_PlatenoKesh, Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn10, Mat_FinDok_ProdMesto_Sub , Mat_FinDok_Dob_NEDDV " &
            "FROM " & vbTab & "mat_findok WHERE mat_findok.Mat_FinDok_ID = " & BRID & ""


        Try
            Dim TestDS As New DataSet
            Using mSQLConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim mCMD As MySqlCommand
            Dim mDataAdapter As MySqlDataAdapter


            mSQLConn.Open()
            TestDS.Clear()
            mCMD = New MySqlCommand()
            mDataAdapter = New MySqlDataAdapter(selksoesvcomm, mSQLConn)
            ' The dataset is filled and the connection is closed before any control is touched, so
            ' the UI work below runs without an open connection.
            mDataAdapter.Fill(TestDS, "Nalogu")

            mSQLConn.Close()
            End Using
            If TestDS.Tables(0).Rows.Count > 0 Then


                ' The stored account column goes into cmb_usluga; the update method later saves
                ' whatever account string its caller passes.
                cmb_usluga.Value = TestDS.Tables(0).Rows(0).Item(0)
                cmb_Dobavuvac.Value = TestDS.Tables(0).Rows(0).Item(4)
                cmb_data.Value = TestDS.Tables(0).Rows(0).Item(1)
                cmb_vrsta_Dok.Value = TestDS.Tables(0).Rows(0).Item(2)

                txt_fakturabr.Text = TestDS.Tables(0).Rows(0).Item(5)
                txt_IznosFaktura.Value = TestDS.Tables(0).Rows(0).Item(7)
                txt_Nab_VredBezDDV.Value = TestDS.Tables(0).Rows(0).Item(8)
                txt_Osn_18.Value = TestDS.Tables(0).Rows(0).Item(12)

                txt_Osn_5.Value = TestDS.Tables(0).Rows(0).Item(11)
                txt_Pren_DDV_5.Value = TestDS.Tables(0).Rows(0).Item(9)
                txt_Pren_DDV18.Value = TestDS.Tables(0).Rows(0).Item(10)
                txt_rokplacanje.Value = TestDS.Tables(0).Rows(0).Item(6)
                cmb_Kamata.Value = TestDS.Tables(0).Rows(0).Item(15)
                txt_kamata.Value = TestDS.Tables(0).Rows(0).Item(16)
                cmb_Analitika.Value = TestDS.Tables(0).Rows(0).Item(17)
                ' Any nonzero value checks the box, while the second flag below is checked only
                ' when the value is exactly 1.
                If TestDS.Tables(0).Rows(0).Item(18) = 0 Then
                    chk_Plateno_Kesh.Checked = False
                Else
                    chk_Plateno_Kesh.Checked = True
                End If

                txt_Pren_DDV_10.Value = TestDS.Tables(0).Rows(0).Item(19)
                txt_Osn_10.Value = TestDS.Tables(0).Rows(0).Item(20)
                cmb_ProdMesto1.Value = TestDS.Tables(0).Rows(0).Item(21)
                If TestDS.Tables(0).Rows(0).Item(22) = 1 Then
                    chk_Dobavuvac_NeeDDV.Checked = True
                Else
                    chk_Dobavuvac_NeeDDV.Checked = False
                End If

            End If


        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Overwrites the row whose ID is dokID with the current control values. The line count is
    ''' always reset to 0, and the direction column is not in the SET list, so it keeps whatever
    ''' value the insert stored.
    ''' </summary>
    Sub update_Fin_Dok_DDVMK(ByVal pro3 As String, ByVal FIDB As String, ByVal BR_DOK As Integer, ByVal dokID As Integer)

        Try
            Using myConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim myCommand As New MySqlCommand
            Dim SqlComm As String
            ' Apart from the line count and the missing direction column, the SET list mirrors the
            ' insert's column list, so a column added to one statement usually needs adding to the
            ' other.
            SqlComm = "UPDATE mat_findok SET   Mat_FinDok_TipDok=@Mat_FinDok_TipDok, Mat_FinDok_BrDok=@Mat_FinDok_BrDok, Mat_FinDok_DataDok=@Mat_FinDok_DataDok, Mat_FinDok_Stavki=@Mat_FinDok_Stavki,  Mat_FinDok_KontoPr3=@Mat_FinDok_KontoPr3, Mat_FinDok_Dobavuvac=@Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez=@Mat_FinDok_BrFakturaVlez,  Mat_FinDok_Dena=@Mat_FinDok_Dena,  Mat_FinDok_IznosSoDDV=@Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV=@Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV=@Mat_FinDok_Iznos18DDV,  Mat_FinDok_IznosBezDDV=@Mat_FinDok_IznosBezDDV,   Mat_FinDok_KontoPr3_5=@Mat_FinDok_KontoPr3_5, Mat_FinDok_KontoPr3_18=@Mat_FinDok_KontoPr3_18,   Mat_FinDok_KontoPr3Vkupno=@Mat_FinDok_KontoPr3Vkupno,  Mat_FinDok_FID=@Mat_FinDok_FID, Mat_FinDok_Kamata_Konto=@Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma=@Mat_FinDok_Kamata_Suma, Mat_FinDok_Analitika=@Mat_FinDok_Analitika, Mat_FinDok_PlatenoKesh=@Mat_FinDok_PlatenoKesh, Mat_FinDok_Iznos10DDV=@Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn10=@Mat_FinDok_Osn10, Mat_FinDok_ProdMesto_Sub=@Mat_FinDok_ProdMesto_Sub, Mat_FinDok_Dob_NEDDV=@Mat_FinDok_Dob_NEDDV  WHERE Mat_FinDok_ID=@Mat_FinDok_ID  "

            myConnection.Open()
            With myCommand
                .CommandText = SqlComm
                .Connection = myConnection
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", cmb_vrsta_Dok.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", BR_DOK)
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", 0)

                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", pro3)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", cmb_Dobavuvac.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_fakturabr.Text)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", txt_rokplacanje.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", Me.txt_IznosFaktura.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", Me.txt_Pren_DDV_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", Me.txt_Pren_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", Me.txt_Nab_VredBezDDV.Value)

                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", Me.txt_Osn_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", Me.txt_Osn_18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", Me.txt_Osn_5.Value + Me.txt_Osn_18.Value)

                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Konto", cmb_Kamata.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Suma", txt_kamata.Value)

                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                ' The ID parameter only selects the row through the WHERE clause; it is never
                ' written.
                .Parameters.AddWithValue("@Mat_FinDok_ID", dokID)


                .Parameters.AddWithValue("@Mat_FinDok_Analitika", cmb_Analitika.Value)
                If chk_Plateno_Kesh.Checked = True Then
                    .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", 1)
                Else
                    .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", 0)
                End If
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", Me.txt_Pren_DDV_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", Me.txt_Osn_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_ProdMesto_Sub", cmb_ProdMesto1.Value)

                If chk_Dobavuvac_NeeDDV.Checked = True Then
                    .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", 1)
                Else
                    .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", 0)
                End If

                .ExecuteNonQuery()

            End With
            myConnection.Close()
            End Using


        Catch myerror As Exception
            ' As in the insert, the error is only displayed and the method returns normally.
            MsgBox(myerror.ToString)

        End Try

    End Sub
    Private Sub btn_otkazi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_otkazi.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' While DDVMK is False, every change to this amount recomputes the value-without-tax field as
    ''' total minus this amount, e.g. 1000 - 50 = 950.
    ''' </summary>
    Private Sub txt_kamata_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txt_kamata.ValueChanged

        If DDVMK = False Then

            txt_Nab_VredBezDDV.Value = (txt_IznosFaktura.Value - txt_kamata.Value)

        End If
    End Sub


    ''' <summary>
    ''' The editor button on each of these combos clears its selection by setting the value to
    ''' Nothing.
    ''' </summary>
    Private Sub cmb_Dobavuvac_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Dobavuvac.EditorButtonClick
        cmb_Dobavuvac.Value = Nothing

    End Sub

    Private Sub cmb_Kamata_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Kamata.EditorButtonClick
        cmb_Kamata.Value = Nothing
    End Sub

    Private Sub cmb_usluga_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_usluga.EditorButtonClick
        cmb_usluga.Value = Nothing
    End Sub

    ''' <summary>
    ''' Moves the due date to the document date plus the entered days, e.g. 30 days gives a due date
    ''' 30 days after cmb_data. A non-numeric entry is first reset to 0, which makes the due date
    ''' equal to the document date.
    ''' </summary>
    Private Sub txt_rokplacanje_Leave(sender As Object, e As EventArgs) Handles txt_rokplacanje.Leave
        If IsNumeric(txt_rokplacanje.Value) = True Then
            Dim DtDatum2 As Date = cmb_data.Value
            Dim DtDatumOd As Date = DtDatum2.AddDays(txt_rokplacanje.Value)
            cmb_datado.Value = DtDatumOd
        Else
            txt_rokplacanje.Value = 0
            Dim DtDatumOd As Date = CDate(cmb_data.Value).AddDays(txt_rokplacanje.Value)
            cmb_datado.Value = DtDatumOd
        End If
    End Sub

    ''' <summary>
    ''' The inverse of the handler above: the days field becomes the whole-day difference between
    ''' the two pickers, and it is negative when the due date is earlier than the document date.
    ''' </summary>
    Private Sub cmb_datado_Leave(sender As Object, e As EventArgs) Handles cmb_datado.Leave
        Dim DtDatum1 As Date = cmb_data.Value
        Dim DtDatumDo As Date = cmb_datado.Value

        txt_rokplacanje.Value = DateDiff(DateInterval.Day, DtDatum1.Date, DtDatumDo.Date)


    End Sub

    ''' <summary>
    ''' Puts the unallocated remainder into txt_kontrola: the total minus all three bases and all
    ''' three rate amounts. For example, a total of 118 with base 100 and amount 18 at rate 18
    ''' leaves 0.
    ''' </summary>
    Sub kontrola()

        txt_kontrola.Value = txt_IznosFaktura.Value - (txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value + txt_Pren_DDV_5.Value + txt_Pren_DDV_10.Value + txt_Pren_DDV18.Value)

    End Sub

    ''' <summary>
    ''' Derives the base at rate 5 as amount / 5 * 100, e.g. 5 gives 100, rounded by rumb; zero or
    ''' negative amounts set the base to 0. If the comparison or conversion throws, the exception is
    ''' ignored and the base keeps its old value. The totals are recalculated either way.
    ''' </summary>
    Private Sub txt_Pren_DDV_5_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_5.Leave

        Try
            If txt_Pren_DDV_5.Value > 0 Then
                txt_Osn_5.Value = rumb(CDbl((txt_Pren_DDV_5.Value / 5) * 100))
            Else
                txt_Osn_5.Value = 0
            End If

        Catch myerror As Exception


        End Try

        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub
    ''' <summary>
    ''' The same derivation at rate 10: an amount of 10 gives a base of 100.
    ''' </summary>
    Private Sub txt_Pren_DDV_10_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_10.Leave

        Try
            If txt_Pren_DDV_10.Value > 0 Then
                txt_Osn_10.Value = rumb(CDbl((txt_Pren_DDV_10.Value / 10) * 100))
            Else
                txt_Osn_10.Value = 0
            End If

        Catch myerror As Exception


        End Try

        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    ''' <summary>
    ''' The same derivation at rate 18: an amount of 36 gives a base of 200.
    ''' </summary>
    Private Sub txt_Pren_DDV18_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV18.Leave

        Try
            If txt_Pren_DDV18.Value > 0 Then
                txt_Osn_18.Value = rumb(CDbl((txt_Pren_DDV18.Value / 18) * 100))
            Else
                txt_Osn_18.Value = 0
            End If

        Catch myerror As Exception


        End Try

        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    ''' <summary>
    ''' Sets the value without tax to the sum of the three bases, then colours that field green only
    ''' when the total exactly equals the bases plus the rate amounts, and salmon otherwise. Because
    ''' the test is exact, any rounding difference from rumb turns it salmon. It then refreshes the
    ''' control remainder.
    ''' </summary>
    Sub _Kalkulo_Nab_Vrednost_BezDDV()

        txt_Nab_VredBezDDV.Value = txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value

        ' With base 100 and amount 18 at rate 18, a total of 118 passes this test, while 118.01
        ' fails it.
        If txt_IznosFaktura.Value = txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value + txt_Pren_DDV_5.Value + txt_Pren_DDV_10.Value + txt_Pren_DDV18.Value Then
            txt_Nab_VredBezDDV.Appearance.BackColor = Color.LightGreen
        Else
            txt_Nab_VredBezDDV.Appearance.BackColor = Color.LightSalmon

        End If

        kontrola()
    End Sub

    Private Sub txt_IznosFaktura_Leave(sender As Object, e As EventArgs) Handles txt_IznosFaktura.Leave
        ' Only when this setting is 0, leaving the total clears all three bases and rate amounts,
        ' copies the total unchanged into the value-without-tax field, and zeroes the control
        ' remainder. With any other setting, leaving the total changes nothing.
        If My.Settings.Firma_EdbMK = 0 Then
            txt_Osn_5.Value = 0
            txt_Osn_10.Value = 0
            txt_Osn_18.Value = 0
            txt_Pren_DDV_5.Value = 0
            txt_Pren_DDV_10.Value = 0
            txt_Pren_DDV18.Value = 0
            txt_Nab_VredBezDDV.Value = txt_IznosFaktura.Value
            txt_kontrola.Value = 0
        End If

    End Sub

End Class
