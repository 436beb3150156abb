Option Compare Text
Imports Infragistics
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    Private nalog_Greska As Boolean

    ''' <summary>
    ''' Writes one journal line to fin_stav. DP decides whether the amount goes to the debit (Dolzi)
    ''' or the credit (Pobaruva) column. Iznos always gets the full amount.
    ''' </summary>
    Public Sub Nalog_stavka(ByVal tipnal As Integer, ByVal tipnalemri As String, ByVal brnal As Integer, ByVal datumnal As Date, ByVal datumevd As Date, ByVal konto As String, ByVal Opis As String, ByVal iznos As Double, ByVal DP As String, ByVal Fidi As String, ByVal subanalitika As String, ByVal DatumValuta As String)
        ' After a line that could not be written (nalog_Greska) no further line is written.
        If nalog_Greska Then Exit Sub
        Try
            Using consMain As New MySqlConnection(My.Settings.DBConnStr)
            Dim Inskomanda As New MySqlCommand
            Dim dolz, pob As Double
            Dim str As String
            str = "INSERT INTO fin_stav " &
            "( Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri, " &
            " Fin_Stav_Br_nalog, Fin_Stav_Nr_rend, Fin_Stav_Datum_nal, " &
            " Fin_Stav_Datum_evid, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Opis, Fin_Stav_Dolzi, Fin_Stav_Pobaruva, Fin_Stav_Iznos, " &
            " Fin_Stav_DP, Fin_Stav_pershkrim, Fin_Stav_User_ID, Fin_Stav_Datetime, Fin_Stav_SubAnal, Fin_Stav_DatumValuta   " &
            ")  VALUES ( " &
            " @Fin_Stav_tip_nal_ID, @Fin_Stav_tip_nal_emri, " &
            " @Fin_Stav_Br_nalog, @Fin_Stav_Nr_rend, @Fin_Stav_Datum_nal, " &
            " @Fin_Stav_Datum_evid, @Fin_Stav_KonPlan_Anal_ID, @Fin_Stav_Opis, @Fin_Stav_Dolzi, @Fin_Stav_Pobaruva, @Fin_Stav_Iznos, " &
            " @Fin_Stav_DP, @Fin_Stav_pershkrim, @Fin_Stav_User_ID, @Fin_Stav_Datetime, @Fin_Stav_SubAnal, @Fin_Stav_DatumValuta   " &
            ") "
            ' Option Compare Text makes these comparisons case-insensitive, so "d" and "p" also
            ' match. Any other DP value leaves both columns at 0 while Iznos still holds the
            ' amount.
            If DP = "D" Then
                dolz = iznos
                pob = 0
            ElseIf DP = "P" Then
                dolz = 0
                pob = iznos
            End If

            Dim parsedDatumValuta As Date
            Dim ne_e_null As Boolean
            Dim isoDatumValuta As String
            ' Text that cannot be parsed as a date, including an empty string, leaves
            ' isoDatumValuta as Nothing. Parsed dates are always stored in year-month-day form,
            ' whatever the input culture.
            ne_e_null = Date.TryParse(DatumValuta, parsedDatumValuta)
            If ne_e_null Then
                parsedDatumValuta = DatumValuta
                isoDatumValuta = Format(parsedDatumValuta, "yyyy-MM-dd")
            Else
                isoDatumValuta = Nothing
            End If

            consMain.Open()

            With Inskomanda
                .CommandText = str
                .Connection = consMain
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
                ' The sequence number is always written as 0.
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", datumnal)
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", datumevd)
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", dolz)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", pob)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Only the date part of the current time is stored, as text, so the time of entry
                ' is lost.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", subanalitika)
                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", isoDatumValuta)
                .ExecuteNonQuery()
            End With


            consMain.Close()
            End Using

        Catch ex As Exception
            ' Any failure, including a failed insert, is shown in a message box and recorded in
            ' nalog_Greska, so the save stops before the posting window and the close.
            MsgBox(ex.ToString)
            nalog_Greska = True
        End Try
    End Sub
    ''' <summary>
    ''' Returns the last day of the date's month. A day in February of a leap year gives the 29th,
    ''' and a day in April gives the 30th.
    ''' </summary>
    Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim mnt As Integer = System.DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim DtFin As New DateTime(MyDate.Year, MyDate.Month, mnt)
        Return DtFin
    End Function
    Private Sub btn_usl18_Click(sender As Object, e As EventArgs)
        Dim msg As New Mat_VlezniFak_NewKonto
        ' The combo is refilled after the modal dialog closes, whatever the dialog result.
        msg.ShowDialog()
        mbush_cmb_Usluga18()
    End Sub
    Private Sub cmb_Kupuvac_Leave(sender As Object, e As EventArgs) Handles cmb_Kupuvac.Leave
        Dim ima_vrednost As Boolean = True
        Dim tipKomintent As String
        tipKomintent = Convert.ToString(cmb_Kupuvac.Value)
        ' The first three characters of the customer value give the account group. A value shorter
        ' than three characters, or no selection, matches no group.
        If tipKomintent.Length >= 3 Then tipKomintent = tipKomintent.Substring(0, 3)
        ' ima_vrednost is always True, so the first case matches when DDVMK is False and the
        ' second when it is True.
        Select Case DDVMK
            Case Not ima_vrednost
                txt_DDV_5.Visible = False
                txt_DDV18.Visible = False
                txt_ProdVredBezDDV18.Visible = False
                cmb_7_18.Visible = False
                UltraLabel18.Visible = False
                UltraLabel9.Visible = False
                UltraLabel10.Visible = False
                UltraLabel15.Visible = False
                UltraLabel16.Visible = False
                UltraLabel11.Text = "Продажна вредност "
            Case ima_vrednost
                ' Group 120 shows the VAT boxes and group 121 hides the VAT fields as a foreign
                ' sale. Any other group leaves visibility as it was.
                Select Case tipKomintent
                    Case "120"
                        txt_DDV_5.Visible = True
                        txt_DDV18.Visible = True
                    Case "121"
                        txt_DDV_5.Visible = False
                        txt_DDV18.Visible = False
                        txt_ProdVredBezDDV18.Visible = False
                        cmb_7_18.Visible = False
                        UltraLabel18.Visible = False
                        UltraLabel9.Visible = False
                        UltraLabel10.Visible = False
                        UltraLabel15.Visible = False
                        UltraLabel16.Visible = False
                        UltraLabel11.Text = "Продажна вредност во странство"
                End Select
        End Select
    End Sub
    Private Sub txt_IznosFaktura_Leave(sender As Object, e As EventArgs) Handles txt_IznosFaktura.Leave
        Dim tipKomintent As String
        Select Case DDVMK
            ' Not True is False, so this runs only when DDVMK is False.
            Case Not True
                txt_ProdVredBezDDV5.Value = txt_IznosFaktura.Value
        End Select
        tipKomintent = Convert.ToString(cmb_Kupuvac.Value)
        If tipKomintent.Length >= 3 Then tipKomintent = tipKomintent.Substring(0, 3)
        ' Group 121 customers carry no VAT, so the whole invoice amount is the net value.
        Select Case tipKomintent
            Case "121"
                txt_ProdVredBezDDV5.Value = txt_IznosFaktura.Value
        End Select
    End Sub
    Private Sub cmb_7_5_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_7_0.EditorButtonClick, cmb_7_10.EditorButtonClick, cmb_7_5.EditorButtonClick
        If sender Is cmb_7_0 Then cmb_7_0.Value = Nothing
        If sender Is cmb_7_5 Then cmb_7_5.Value = Nothing
    End Sub
    Private Sub cmb_7_10_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_7_10.EditorButtonClick
        cmb_7_10.Value = Nothing
    End Sub
    Private Sub cmb_7_18_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_7_18.EditorButtonClick
        cmb_7_18.Value = Nothing
    End Sub
    Private Sub cmb_Usluga18_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Usluga18.EditorButtonClick, cmb_Usluga10.EditorButtonClick
        If sender Is cmb_Usluga10 Then cmb_Usluga10.Value = Nothing Else cmb_Usluga18.Value = Nothing
    End Sub
    Private Sub cmb_Usluga5_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Usluga5.EditorButtonClick, cmb_Usluga0.EditorButtonClick
        If sender Is cmb_Usluga0 Then cmb_Usluga0.Value = Nothing Else cmb_Usluga5.Value = Nothing
    End Sub
End Class
