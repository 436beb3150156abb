' Runs a step-by-step year-end balance procedure. The form fills the fin_bilans work table with
' every posting from fin_stav_presaldo and fin_stav dated within the chosen range, then reveals
' one button at a time as each check or dialog completes. Loading refills the table for the whole
' working year. UltraButton7 refills it for the user's dates, publishes them through globDataPrej
' and globDataDeri, and offers to drop posting order 998. The table must be truncated before each
' insert, or a second copy is appended.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents data_deri As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents data_prej As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn_prodolzi As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn33 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btn7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents KOnto810 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents DanoknaDobivka As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents DBVP_PErqingja As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents chk_600 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    ''' <summary>
    ''' Ticked by the user or by answering No to the order 998 prompt; when ticked after
    ''' UltraButton7, btn_prodolzi replaces btn1.
    ''' </summary>
    Friend WithEvents Chk_Zak_Klizenja As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents TP_dan_Oslob As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Appends, without clearing first, one fin_bilans row per posting from both source tables
    ''' dated from data_prej to data_deri, so callers run fshi_db before it.
    ''' </summary>
    Sub incizo_db()
        Dim DateJuncia = CDate(data_prej.Value)

        Dim DateJuncia1 = CDate(data_deri.Value)

        Dim cnsha As MySqlConnection
        cnsha = New MySqlConnection(My.Settings.DBConnStr)


        Dim sqlmerr As String
        Dim cmdp = New MySqlCommand



        ' UNION ALL keeps rows present in both sources, and the union's column names come from its
        ' first SELECT, which is why the outer SELECT and the WHERE use the Fin_Stav_PocSaldo
        ' names for fin_stav rows too. DATE() drops the time and BETWEEN includes both ends, so a
        ' posting at 18:30 on the last day still qualifies.
        sqlmerr = " INSERT INTO fin_bilans " &
      "( fin_bilans.Bilans_data, fin_bilans.Bilans_TipNal_ID, fin_bilans.Bilans_BrNalog, fin_bilans.Bilans_Konto, fin_bilans.Bilans_Opis, fin_bilans.Bilans_Dolzi, fin_bilans.Bilans_Pobaruva)  " &
      " SELECT fin_stav_PocSaldo_Datum_Evid , fin_stav_pocSaldo_Tip_nal_ID, fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_KonPlan_Anal_ID, fin_stav_pocSaldo_Opis, fin_stav_pocSaldo_Dolzi , fin_stav_pocSaldo_Pobaruva  " &
       " FROM " & _
        " ( " &
           " (SELECT  fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid, fin_stav_presaldo.Fin_Stav_PocSaldo_tip_nal_ID, fin_stav_presaldo.Fin_Stav_PocSaldo_Br_nalog,  fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, fin_stav_presaldo.Fin_Stav_PocSaldo_Opis, fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva  " &
           " FROM fin_stav_presaldo )  " &
           " UNION all   " &
           " (SELECT  fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_KonPlan_Anal_ID , fin_stav.Fin_Stav_Opis,  fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva  " &
           " FROM fin_stav  ) " &
        ") as uniontbl     " &
       "Where DATE(uniontbl.Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DatumPrej and @DatumDeri "

        cnsha.Open()
        Try
        With cmdp
            .CommandText = sqlmerr
            .Connection = cnsha
            ' The dates are sent as yyyy-MM-dd text, so the parameter does not depend on the
            ' regional day and month order.
            .Parameters.AddWithValue("@DatumPrej", DateJuncia.ToString("yyyy-MM-dd"))
            .Parameters.AddWithValue("@DatumDeri", DateJuncia1.ToString("yyyy-MM-dd"))
            .ExecuteNonQuery()
        End With
        Finally
        ' Runs even when the insert throws; the exception still reaches the caller.
        cnsha.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Empties fin_bilans completely with TRUNCATE, regardless of any date range; every rebuild
    ''' starts here.
    ''' </summary>
    Sub fshi_db()
        Dim cnsha As MySqlConnection
        cnsha = New MySqlConnection(My.Settings.DBConnStr)


        Dim sqlmerr As String
        Dim cmdp = New MySqlCommand

        sqlmerr = "TRUNCATE TABLE Fin_Bilans"

        cnsha.Open()
        Try
        With cmdp
            .CommandText = sqlmerr
            .Connection = cnsha
            .ExecuteNonQuery()
        End With
        Finally
        cnsha.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets the range to the whole working year from My.Settings.Prg_Rabotna_Godina as
    ''' day.month.year text, copies it into the globals, and rebuilds fin_bilans for that year.
    ''' </summary>
    Sub formastart()
        data_prej.Value = "01.01." & My.Settings.Prg_Rabotna_Godina
        data_deri.Value = "31.12." & My.Settings.Prg_Rabotna_Godina


        globDataDeri = CDate(data_deri.Value)
        globDataPrej = CDate(data_prej.Value)

        ' Option Compare Text makes this and the other Firma_Tip and language tests
        ' case-insensitive, so "s" also hides the checkbox.
        If My.Settings.Firma_Tip = "S" Then
            Chk_Zak_Klizenja.Visible = False
        Else
            Chk_Zak_Klizenja.Visible = True
        End If
        ' Truncate before insert, since incizo_db alone would append a second copy of the rows.
        fshi_db()
        incizo_db()
    End Sub

    ''' <summary>
    ''' Removes from fin_stav every posting with order type 998 and number 998, which the prompt in
    ''' UltraButton7_Click describes as the class 4 and 7 closing and final postings; fin_bilans
    ''' itself is not touched.
    ''' </summary>
    Sub Delete_NalogKnizh()

        Dim cnsha As MySqlConnection
        cnsha = New MySqlConnection(My.Settings.DBConnStr)

        Dim sqlmerr As String
        Dim cmdp = New MySqlCommand
        sqlmerr = "DELETE from fin_stav WHERE fin_stav.Fin_Stav_tip_nal_ID = 998  AND fin_stav.Fin_Stav_Br_nalog = 998;"

        cnsha.Open()
        Try
        With cmdp
            .CommandText = sqlmerr
            .Connection = cnsha
            .ExecuteNonQuery()
        End With
        Finally
        cnsha.Close()
        End Try
    End Sub

    Private Sub UltraButton7_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton7.Click
        globDataDeri = CDate(data_deri.Value)
        globDataPrej = CDate(data_prej.Value)

        Me.Cursor = Cursors.WaitCursor
        ' incizo_db_Custom truncates first, so the table now holds only the newly picked range.
        incizo_db_Custom()
        Me.Cursor = Cursors.Default

        Dim DialogUltra As DialogResult = MessageBox.Show("Дали да се бриши Налогот 998 кои ги има ставките за Затварање на Класа 4 и 7 и заклучните книжења? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
        ' Yes removes order 998; No keeps it and ticks Chk_Zak_Klizenja, which decides the buttons
        ' shown at the end of this handler.
        If DialogUltra = DialogResult.Yes Then
            Delete_NalogKnizh()
        ElseIf DialogUltra = DialogResult.No Then
            Chk_Zak_Klizenja.Checked = True
        End If

        ' Each of the three known firm types opens the same closing-list dialog in DEN at rate 1
        ' for the global range. "F" also hides every later step button, so the sequence restarts
        ' from btn1. Any other type opens nothing.
        Select Case My.Settings.Firma_Tip
            Case "F"
                btn1.Visible = True
                btn2.Visible = False
                btn33.Visible = False
                btn4.Visible = False
                btn5.Visible = False
                btn6.Visible = False
                btn7.Visible = False
                btn_prodolzi.Visible = False
                Dim Fin_Zakucen_List_Stavki_frm As New Fin_Zaklucen_List_Stavki
                Fin_Zakucen_List_Stavki_frm.Par_llojzaklucni = 0
                Fin_Zakucen_List_Stavki_frm.Par_SubAnal = ""
                Fin_Zakucen_List_Stavki_frm.Par_DataPrej = globDataPrej
                Fin_Zakucen_List_Stavki_frm.Par_DataDeri = globDataDeri
                Fin_Zakucen_List_Stavki_frm.Par_Kurs = 1
                Fin_Zakucen_List_Stavki_frm.Par_Valuta = "DEN"
                Fin_Zakucen_List_Stavki_frm.ShowDialog()

            Case "O"
                btn1.Visible = True
                Dim Fin_Zakucen_List_Stavki_frm As New Fin_Zaklucen_List_Stavki
                Fin_Zakucen_List_Stavki_frm.Par_llojzaklucni = 0
                Fin_Zakucen_List_Stavki_frm.Par_SubAnal = ""
                Fin_Zakucen_List_Stavki_frm.Par_DataPrej = globDataPrej
                Fin_Zakucen_List_Stavki_frm.Par_DataDeri = globDataDeri
                Fin_Zakucen_List_Stavki_frm.Par_Kurs = 1
                Fin_Zakucen_List_Stavki_frm.Par_Valuta = "DEN"
                Fin_Zakucen_List_Stavki_frm.ShowDialog()

            Case "S"
                btn1.Visible = True
                Dim Fin_Zakucen_List_Stavki_frm As New Fin_Zaklucen_List_Stavki
                Fin_Zakucen_List_Stavki_frm.Par_llojzaklucni = 0
                Fin_Zakucen_List_Stavki_frm.Par_SubAnal = ""
                Fin_Zakucen_List_Stavki_frm.Par_DataPrej = globDataPrej
                Fin_Zakucen_List_Stavki_frm.Par_DataDeri = globDataDeri
                Fin_Zakucen_List_Stavki_frm.Par_Kurs = 1
                Fin_Zakucen_List_Stavki_frm.Par_Valuta = "DEN"
                Fin_Zakucen_List_Stavki_frm.ShowDialog()
        End Select
        ' Runs after the modal dialog closes; for type "S" the checkbox is hidden but can still
        ' have been ticked by the No answer above.
        If Chk_Zak_Klizenja.Checked = True Then
            btn_prodolzi.Visible = True
            btn1.Visible = False
        End If


    End Sub


    ''' <summary>
    ''' Same insert as incizo_db, but it calls fshi_db itself first, so repeated runs never stack
    ''' copies.
    ''' </summary>
    Sub incizo_db_Custom()
        fshi_db()

        Dim DateJuncia = CDate(data_prej.Value)

        Dim DateJuncia1 = CDate(data_deri.Value)

        Dim cnsha As MySqlConnection
        cnsha = New MySqlConnection(My.Settings.DBConnStr)


        Dim sqlmerr As String
        Dim cmdp = New MySqlCommand

        sqlmerr = " INSERT INTO fin_bilans " &
      "( fin_bilans.Bilans_data, fin_bilans.Bilans_TipNal_ID, fin_bilans.Bilans_BrNalog, fin_bilans.Bilans_Konto, fin_bilans.Bilans_Opis, fin_bilans.Bilans_Dolzi, fin_bilans.Bilans_Pobaruva)  " &
      " SELECT fin_stav_PocSaldo_Datum_Evid , fin_stav_pocSaldo_Tip_nal_ID, fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_KonPlan_Anal_ID, fin_stav_pocSaldo_Opis, fin_stav_pocSaldo_Dolzi , fin_stav_pocSaldo_Pobaruva  " &
       " FROM " & _
        " ( " &
           " (SELECT  fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid, fin_stav_presaldo.Fin_Stav_PocSaldo_tip_nal_ID, fin_stav_presaldo.Fin_Stav_PocSaldo_Br_nalog,  fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, fin_stav_presaldo.Fin_Stav_PocSaldo_Opis, fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva  " &
           " FROM fin_stav_presaldo )  " &
           " UNION all   " &
           " (SELECT  fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_KonPlan_Anal_ID , fin_stav.Fin_Stav_Opis,  fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva  " &
           " FROM fin_stav  ) " &
        ") as uniontbl     " &
       "Where DATE(uniontbl.Fin_Stav_PocSaldo_Datum_evid) BETWEEN @DatumPrej and @DatumDeri "

        cnsha.Open()
        Try
        With cmdp
            .CommandText = sqlmerr
            .Connection = cnsha
            .Parameters.AddWithValue("@DatumPrej", DateJuncia.ToString("yyyy-MM-dd"))
            .Parameters.AddWithValue("@DatumDeri", DateJuncia1.ToString("yyyy-MM-dd"))
            .ExecuteNonQuery()
        End With
        Finally
        cnsha.Close()
        End Try

    End Sub

    Private Sub Fin_Bilans_form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TP_dan_Oslob.Value = 9038
        ' Runs on every load, so opening the form always discards what fin_bilans held and refills
        ' it for the working year.
        formastart()
    End Sub

    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click
        ' For types "F" and "S", btn2 appears only if the account check passes; any other type,
        ' including "O", skips the check.
        If My.Settings.Firma_Tip = "F" Or My.Settings.Firma_Tip = "S" Then
            KontaSporedKontenplan()
        Else
            btn2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks every account used in fin_bilans against the synthetic chart in konplan_sint by its
    ''' first three characters, and reveals btn2 only when all of them match.
    ''' </summary>
    Sub KontaSporedKontenplan()
        'provera po kontenplan
        Dim Konto As String
        Dim strSqlBilans As String = "SELECT fin_bilans.Bilans_Konto FROM fin_bilans"
        Dim con As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)

        Dim dsB As DataSet = New DataSet()
        Dim sdaB As MySqlDataAdapter

        Dim dsSint As DataSet = New DataSet()
        con.Open()
        Try
        Dim cmdB As New MySqlCommand
        With dsB
            .Clear()
            sdaB = New MySqlDataAdapter(strSqlBilans, con)
            sdaB.Fill(dsB, "fin_bilans")
        End With
        ' The connection is closed and reopened between the two loads; the Finally closes it again
        ' whether or not either fill throws.
        con.Close()

        Dim strSqSint As String = "SELECT Sint_ID, Sint_ID_Kod FROM konplan_sint"

        Dim sdaSint As MySqlDataAdapter

        con.Open()
        Dim cmdSint As New MySqlCommand
        With dsSint
            .Clear()
            sdaSint = New MySqlDataAdapter(strSqSint, con)
            sdaSint.Fill(dsSint, "konplan_sint")
        End With
        Finally
        con.Close()
        End Try

        Dim Bool_proverka_kontraSinteti As Boolean
        Bool_proverka_kontraSinteti = False

        For i = 0 To dsB.Tables(0).Rows.Count - 1
            Konto = dsB.Tables(0).Rows(i).Item(0)
            ' A Konto shorter than three characters makes Substring throw, which stops the whole
            ' check.
            Dim result As String = Konto.Substring(0, 3)


            ' A trailing % makes Like match any synthetic code starting with those characters:
            ' Konto 4201 gives 420, which matches codes 420 or 4205 but not 42.
            Dim foundRowsSint As DataRow() = dsSint.Tables("konplan_sint").Select("Sint_ID_Kod Like '" & result & "%'")

            ' One message is shown per offending row, so an account used in many postings is
            ' reported once for each posting; "mk" and any unknown language both get the
            ' Macedonian text.
            If foundRowsSint.Length = 0 Then
                If _gjuha() = "mk" Then
                    MsgBox("Проверете Аналитички конта, имате користено аналитичко конто кое нее во согласност со Контниот План, користено е аналитичко конто:" + Konto + "  кое не се совпаќа со Синтетика!!!", MsgBoxStyle.Critical, "ГРЕШКА !!!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Kontrolloni regjistrimet dhe kontot analitike, keni përdorur konto në rregjistrime të cilat nuk përputhen me Standardet e kontabilitetit, Keni përdorur konto :" + Konto + "  e cila nuk përputhet me Sintetikën !!!", MsgBoxStyle.Critical, "GABIM !!!!")
                Else
                    MsgBox("Проверете Аналитички конта, имате користено аналитичко конто кое нее во согласност со Контниот План, користено е аналитичко конто:" + Konto + "  кое не се совпаќа со Синтетика!!!", MsgBoxStyle.Critical, "ГРЕШКА !!!!")
                End If
                Bool_proverka_kontraSinteti = True
            End If
        Next

        ' An empty fin_bilans leaves the flag False, so btn2 is still revealed.
        If Bool_proverka_kontraSinteti = False Then
            btn2.Visible = True
        End If

    End Sub


    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Dim Fin_NewLook_Nebalansirani_Nalozi_Browse_frm As New Fin_NewLook_Nebalansirani_Nalozi_Browse
        Fin_NewLook_Nebalansirani_Nalozi_Browse_frm.ShowDialog()
        ' Shown whatever the browse dialog returns.
        btn33.Visible = True
    End Sub


    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Dim Fin_Bilans_Smetka_frm As New Fin_Bilans_Smetka
        Fin_Bilans_Smetka_frm.ShowDialog()
        ' btn5 ends up visible whatever Fin_Bilans_Smetka returns, since the unconditional line
        ' follows the Yes test.
        If Fin_Bilans_Smetka_frm.DialogResult = Windows.Forms.DialogResult.Yes Then btn5.Visible = True
        btn5.Visible = True

    End Sub


    Private Sub btn33_Click(sender As System.Object, e As System.EventArgs) Handles btn33.Click
        Dim Fin_Bilans_Plata_frm As New Fin_Bilans_Plata
        Fin_Bilans_Plata_frm.ShowDialog()
        ' Only a Yes result from Fin_Bilans_Plata reveals btn4; any other result stops the
        ' sequence here.
        If Fin_Bilans_Plata_frm.DialogResult = Windows.Forms.DialogResult.Yes Then btn4.Visible = True
    End Sub

    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton2.Click
        ' Deletes order 998 from fin_stav without asking, then closes the form.
        Delete_NalogKnizh()
        Me.Close()
    End Sub
End Class
