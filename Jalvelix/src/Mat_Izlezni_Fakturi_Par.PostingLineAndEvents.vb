Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Imports Infragistics.Win.Misc
Imports System.Drawing.Printing

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    Private nalog_Greska As Boolean

    ''' <summary>
    ''' Writes one ledger line to fin_stav. "D" puts the amount in Dolzi and "P" in Pobaruva. Any
    ''' other DP leaves both at zero, while Fin_Stav_Iznos still gets the full amount. The posting
    ''' pieces that name no sub-account or value date leave them empty.
    ''' </summary>
    Public Sub Nalog_stavka(ByVal tipnal As Integer, ByVal tipnalemri As String, ByVal brnal As Integer, ByVal datumnal As DateTime, _
                            ByVal datumevd As DateTime, ByVal konto As String, ByVal Opis As String, ByVal iznos As Double, ByVal DP As String, ByVal Fidi As String, Optional ByVal SubAnalitika As String = "", Optional ByVal DatumValuta As String = "")

        ' After a line that could not be written (nalog_Greska) no further line is written, and the
        ' save stops before the sales ledger, the posting window and the close.
        If nalog_Greska Then Exit Sub
        Try

            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim sqlQuery As String

            sqlQuery = "INSERT INTO fin_stav ( Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri,  Fin_Stav_Br_nalog, " & _
                       "Fin_Stav_Nr_rend, Fin_Stav_Datum_nal,  Fin_Stav_Datum_evid, Fin_Stav_KonPlan_Anal_ID, " & _
                       "Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, Fin_Stav_Iznos,  Fin_Stav_DP, " & _
                       "Fin_Stav_pershkrim, Fin_Stav_User_ID, Fin_Stav_Datetime, Fin_Stav_SubAnal, Fin_Stav_DatumValuta    )  " & _
                       "VALUES (  @Fin_Stav_tip_nal_ID, @Fin_Stav_tip_nal_emri,  @Fin_Stav_Br_nalog, " & _
                       "@Fin_Stav_Nr_rend, @Fin_Stav_Datum_nal,  @Fin_Stav_Datum_evid, @Fin_Stav_KonPlan_Anal_ID, " & _
                       "@Fin_Stav_Opis, @Fin_Stav_Dolzi, @Fin_Stav_Pobaruva, @Fin_Stav_Iznos,  @Fin_Stav_DP, " & _
                       "@Fin_Stav_pershkrim, @Fin_Stav_User_ID, @Fin_Stav_Datetime, @Fin_Stav_SubAnal , @Fin_Stav_DatumValuta  ) "


            Dim vardolzi As Double
            Dim varpobaruva As Double
            Dim datvaluta As Date
            Dim insDatValuta As Boolean
            Dim SetValute As String


            ' Only one side of the line carries the amount. For example, 500 with "P" is stored as
            ' Dolzi 0 and Pobaruva 500.
            If DP = "D" Then
                vardolzi = iznos
                varpobaruva = 0
            ElseIf DP = "P" Then
                vardolzi = 0
                varpobaruva = iznos
            End If


            ' A value date that is empty or cannot be parsed is sent as Nothing. A parsed one is
            ' sent as "yyyy-MM-dd" text.
            insDatValuta = Date.TryParse(DatumValuta, datvaluta)
            If insDatValuta = True Then
                datvaluta = DatumValuta
                SetValute = Format(CDate(datvaluta), "yyyy-MM-dd")
            Else
                SetValute = Nothing
            End If


            conn.Open()
            With cmd
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
                ' The running number is always inserted as 0 here.
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", datumnal)
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", datumevd)
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", vardolzi)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", varpobaruva)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Only today's date is stored, as "yyyy-MM-dd" text, with no time of day.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", SubAnalitika)
                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", SetValute)

                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using

        Catch myerror As Exception
            MsgBox(myerror.ToString)
            nalog_Greska = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns the last day of the month of MyDate at midnight, and the time part is dropped. For
    ''' example, a date in February of a leap year gives day 29.
    ''' </summary>
    Public Function krijo_Dita_Fund(ByVal MyDate As DateTime) As DateTime

        Dim PosledenDen As Integer = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)

        Dim Lastday As New System.DateTime(MyDate.Year, MyDate.Month, PosledenDen)
        Return Lastday
    End Function

    ''' <summary>
    ''' The list is refilled after the dialog closes, so an account added there can be chosen at
    ''' once.
    ''' </summary>
    Private Sub btn_usl18_Click(sender As System.Object, e As System.EventArgs)
        Dim myNewKonto As New Mat_VlezniFak_NewKonto
        myNewKonto.ShowDialog()
        mbush_cmb_Usluga18()

    End Sub

    ''' <summary>
    ''' Checking the service box hides the sales point only when Prg_Fin_Subanalitika is 0, and
    ''' hides the VAT fields only when Firma_EdbMK is 0.
    ''' </summary>
    Private Sub chk_Usluga_CheckedValueChanged(sender As Object, e As System.EventArgs) Handles chk_Usluga.CheckedValueChanged
        If chk_Usluga.Checked = True Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                cmb_ProdMesto.Visible = False
                cmb_ProdMesto.Value = Nothing
                btn_ProdMesto.Visible = False
                lbl_ProdMesto.Visible = False
            End If

            grp_Usluga.Visible = False
            mbush_cmb_Usluga18()
            mbush_cmb_Usluga5()
            UltraLabel30.Visible = False
            UltraLabel32.Visible = False

            chk_multiOE.Visible = False

            If My.Settings.Firma_EdbMK = 0 Then
                UltraLabel34.Visible = False
                UltraLabel10.Visible = False
                UltraLabel33.Visible = False
                UltraLabel35.Visible = False
                UltraLabel16.Visible = False
                UltraLabel11.Visible = False
                UltraLabel15.Visible = False
                UltraLabel5.Visible = False
                UltraLabel9.Visible = False
                txt_DDV_0.Visible = False
                txt_DDV_5.Visible = False
                txt_DDV_10.Visible = False
                txt_DDV18.Visible = False
                txt_ProdVredBezDDV0.Visible = False
                txt_ProdVredBezDDV10.Visible = False
                txt_ProdVredBezDDV18.Visible = False
                cmb_7_0.Visible = False
                cmb_7_10.Visible = False
                cmb_7_18.Visible = False
            End If
        Else
            cmb_ProdMesto.Visible = True
            btn_ProdMesto.Visible = True
            lbl_ProdMesto.Visible = True
            grp_Usluga.Visible = True
            UltraLabel30.Visible = True
            UltraLabel32.Visible = True

            chk_multiOE.Visible = True

            If My.Settings.Firma_EdbMK = 0 Then UltraLabel5.Visible = True
        End If

        ' Every mode except update rebuilds the document and invoice numbers, because they depend
        ' on the sales point. The sales point may just have been cleared above.
        Select Case Par_llojforme
            Case "update"

            Case "insert"
                txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()

            Case "faktura"
                txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False
            Case "profaktura"
                txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False

        End Select
    End Sub



    Private Sub cmb_Kupuvac_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_Kupuvac.EditorButtonClick
        cmb_Kupuvac.Value = Nothing
    End Sub

    Private Sub cmb_Kupuvac_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Kupuvac.Leave
        Dim zz As Boolean = True
        If cmb_Kupuvac.Value = Nothing Then Exit Sub

        Dim namKupuvac As String
        Try


            namKupuvac = cmb_Kupuvac.Value
            namKupuvac = namKupuvac.Substring(0, 3)

            ' The customer layout changes only when DDVMK is True. The first three characters of
            ' the customer value select it.
            Select Case DDVMK
                Case False
                Case True
                    Select Case namKupuvac
                        ' Prefix "120" shows the 5% and 18% VAT fields again.
                        Case "120"
                            txt_DDV_5.Visible = True
                            txt_DDV18.Visible = True
                            txt_ProdVredBezDDV18.Visible = True
                            cmb_7_10.Visible = True
                            UltraLabel18.Visible = True
                            UltraLabel9.Visible = True
                            UltraLabel10.Visible = True
                            UltraLabel15.Visible = True
                            UltraLabel16.Visible = True
                            UltraLabel11.Text = "[ 230018 ]"

                        ' Prefix "121" hides the VAT fields and relabels the base as the sales
                        ' value abroad.
                        Case "121"
                            txt_DDV_5.Visible = False
                            txt_DDV18.Visible = False
                            txt_ProdVredBezDDV18.Visible = False
                            cmb_7_10.Visible = False
                            UltraLabel18.Visible = False
                            UltraLabel9.Visible = False
                            UltraLabel10.Visible = False
                            UltraLabel15.Visible = False
                            UltraLabel16.Visible = False
                            UltraLabel11.Text = "Продажна вредност во странство"

                    End Select
                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txt_IznosFaktura_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_IznosFaktura.Leave

        ' Without DDVMK, the whole invoice amount goes into the 5% base without VAT.
        Select Case DDVMK
            Case False
                txt_ProdVredBezDDV5.Value = txt_IznosFaktura.Value

        End Select

        Dim namKupuvac As String
        Try

            namKupuvac = cmb_Kupuvac.Value
            namKupuvac = namKupuvac.Substring(0, 3)
            ' Prefix "121" also puts the whole amount into that base. An empty customer throws and
            ' is ignored.
            Select Case namKupuvac
                Case "121"
                    txt_ProdVredBezDDV5.Value = txt_IznosFaktura.Value

            End Select
        Catch ex As Exception

        End Try

    End Sub

    Private Sub txt_uslugaIznos5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_uslugaIznos5.Leave, txt_uslugaIznos0.Leave


        If DDVMK = False Then

            txt_ProdVredBezDDV5.Value = txt_IznosFaktura.Value - txt_uslugaIznos5.Value
        End If

    End Sub


    Private Sub cmb_ProdMesto_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_ProdMesto.EditorButtonClick
        cmb_ProdMesto.Value = Nothing
    End Sub

    Private Sub cmb_ProdMesto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_ProdMesto.Leave
        ' Leaving an empty sales point keeps the current numbers.
        If cmb_ProdMesto.Value = Nothing Then Exit Sub

        Select Case Par_llojforme
            Case "update"
            Case "insert"
                ' With subanalytics on and the service box checked, the document number is built
                ' with an empty sales point instead of the chosen one.
                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                ' The invoice number is rebuilt after the document number in every branch.
                txt_BrFakt.Text = _Br_Na_Faktura()
            Case "faktura"
                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False
            Case "profaktura"
                txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False
        End Select
    End Sub


    ''' <summary>
    ''' Clearing the account also zeroes its amount and VAT, so no amount stays without an account.
    ''' </summary>
    Private Sub cmb_Usluga18_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_Usluga18.EditorButtonClick, cmb_Usluga10.EditorButtonClick
        If sender Is cmb_Usluga10 Then
            cmb_Usluga10.Value = Nothing
            txt_uslugaIznos10.Value = 0
            txt_UslugaDDV10.Value = 0
            Exit Sub
        End If
        cmb_Usluga18.Value = Nothing


        txt_uslugaIznos18.Value = 0
        txt_UslugaDDV18.Value = 0
    End Sub

    Private Sub cmb_Usluga5_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_Usluga5.EditorButtonClick, cmb_Usluga0.EditorButtonClick
        If sender Is cmb_Usluga0 Then
            cmb_Usluga0.Value = Nothing
            txt_uslugaIznos0.Value = 0
            Exit Sub
        End If
        cmb_Usluga5.Value = Nothing
        txt_uslugaIznos5.Value = 0
        txt_UslugaDDV5.Value = 0
    End Sub


    ''' <summary>
    ''' Clearing the account zeroes its base so the totals drop it too.
    ''' </summary>
    Private Sub cmb_7_18_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_7_18.EditorButtonClick
        cmb_7_18.Value = Nothing
        txt_ProdVredBezDDV18.Value = 0
    End Sub

    Private Sub cmb_7_10_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_7_10.EditorButtonClick
        cmb_7_10.Value = Nothing
        txt_ProdVredBezDDV10.Value = 0

    End Sub

    Private Sub cmb_7_5_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_7_5.EditorButtonClick, cmb_7_0.EditorButtonClick
        If sender Is cmb_7_0 Then
            cmb_7_0.Value = Nothing
            txt_ProdVredBezDDV0.Value = 0
            Exit Sub
        End If
        cmb_7_5.Value = Nothing
        txt_ProdVredBezDDV5.Value = 0
    End Sub

    Private Sub cmb_vrsta_Dok_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_vrsta_Dok.Leave


        Select Case Par_llojforme
            ' In update mode no number is generated; the stored document is reloaded instead.
            Case "update"

                If Par_Stavki = 0 Then
                    load_Update(Par_Dok_ID)
                    btn_stavki.Visible = True
                Else
                    load_Update(Par_Dok_ID)
                    btn_stavki.Visible = True
                    btn_prodolzi.Visible = False
                End If

            Case "insert"
                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                txt_BrFakt.Text = _Br_Na_Faktura()
            Case "faktura"


                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False
            Case "profaktura"
                If My.Settings.Prg_Fin_Subanalitika = 1 And chk_Usluga.Checked = True Then

                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, "")
                Else
                    txt_brdok.Text = Krijo_BrojDok_Prodmesto(cmb_vrsta_Dok.Value, cmb_ProdMesto.Value)
                End If
                txt_BrFakt.Text = _Br_Na_Faktura()
                btn_stavki.Visible = True
                btn_prodolzi.Visible = False
        End Select
    End Sub


    Private Sub cmb_analitika_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles cmb_analitika.EditorButtonClick
        cmb_analitika.Value = Nothing
    End Sub

    Public Sub load_Update_Ispratnica_Faktura(ByVal FID As String)
        Dim SQlQueri As String
        SQlQueri = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto, " & _
                   "mat_stavki_isprat_out.Mat_Isprat_Out_TipDok, mat_stavki_isprat_out.Mat_Isprat_Out_Analitika, " & _
                   "mat_stavki_isprat_out.Mat_Isprat_Out_Kupuvac, mat_stavki_isprat_out.Mat_Isprat_Out_Opis, " & _
                   "mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, mat_stavki_isprat_out.Mat_Isprat_Out_IspBr, " & _
                   "mat_stavki_isprat_out.Mat_Isprat_Out_Datum, mat_stavki_isprat_out.Mat_Isprat_Out_RokDena, " & _
                   "mat_stavki_isprat_out.Mat_Isprat_Out_DatumDO, mat_stavki_isprat_out.Mat_Isprat_Out_Clen32 " & _
                   "FROM mat_stavki_isprat_out  WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @FID  " & _
                   "GROUP BY mat_stavki_isprat_out.Mat_Isprat_Out_FID"

        ' GROUP BY on the FID gives at most one row. The other columns are taken from one of that
        ' FID's lines.
        Try

            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim AccountsDataSet As DataSet = New DataSet
            conn.Open()
            AccountsDataSet.Clear()

            Dim cmd As New MySqlCommand
            Dim sqlCommand As New MySqlDataAdapter(SQlQueri, conn)
            sqlCommand.SelectCommand.Parameters.AddWithValue("@FID", FID)

            sqlCommand.Fill(AccountsDataSet, "Nalogu")
            conn.Close()
            ' The form is filled only when exactly one row comes back. No match leaves every field
            ' as it was.
            If AccountsDataSet.Tables(0).Rows.Count = 1 Then
                ' Fields are read by position 0 to 10, so the SELECT column order must stay in
                ' step with these lines.
                cmb_ProdMesto.Value = AccountsDataSet.Tables(0).Rows(0).Item(0)
                cmb_vrsta_Dok.Value = AccountsDataSet.Tables(0).Rows(0).Item(1)
                cmb_analitika.Value = AccountsDataSet.Tables(0).Rows(0).Item(2)
                cmb_Kupuvac.Value = AccountsDataSet.Tables(0).Rows(0).Item(3)
                txt_Opis.Text = AccountsDataSet.Tables(0).Rows(0).Item(4)
                txt_brdok.Text = AccountsDataSet.Tables(0).Rows(0).Item(5)
                txt_BrFakt.Text = AccountsDataSet.Tables(0).Rows(0).Item(6)

                cmb_data.Value = AccountsDataSet.Tables(0).Rows(0).Item(7)
                txt_rokplacanje.Value = AccountsDataSet.Tables(0).Rows(0).Item(8)
                cmb_DataDo.Value = AccountsDataSet.Tables(0).Rows(0).Item(9)
                ' Only a stored 1 checks the article 32 box; any other value clears it.
                If AccountsDataSet.Tables(0).Rows(0).Item(10) = 1 Then
                    chkbox_clen32.Checked = True
                Else
                    chkbox_clen32.Checked = False
                End If

            End If
            End Using

        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try

    End Sub

    Private Sub chk_multiOE_CheckedValueChanged(sender As Object, e As EventArgs) Handles chk_multiOE.CheckedValueChanged
        If chk_multiOE.Checked = True Then
            _Mshefi_Multi_OE()
        Else
            _Lishoj_Multi_OE()
        End If

    End Sub

End Class
