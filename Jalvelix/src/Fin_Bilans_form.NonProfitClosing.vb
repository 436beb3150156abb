' Drives a year-end closing wizard and posts its closing entries. Buttons btn5, btn6 and btn7 each
' open a dialog and reveal the next button. btn_prodolzi then stores tax values in shared
' variables and runs a closing routine chosen by company type. For type "O", Zatvaranje_ORG fills
' the form-level _Fin_stavki table through Klasa_4_ORG and Klasa_7_ORG. Those read balances from
' zaklucen_list, write the rows as journal 998 through INCIZO_nalog and rebuild the closing list.
' Option Compare Text makes the company-type checks case-insensitive, so "f" matches "F".
Option Compare Text

Imports Infragistics.Win.UltraWinEditors
Imports MySql.Data.MySqlClient

Partial Public Class Fin_Bilans_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buffer of pending journal lines, read by column position in INCIZO_nalog. Only
    ''' Zatvaranje_ORG re-creates it. Klasa_4_ORG and Klasa_7_ORG append to it, so
    ''' Krijo_DT_FinStavki must run before either of them.
    ''' </summary>
    Dim _Fin_stavki As DataTable
    ''' <summary>
    ''' Total of class 4 balances from the last Klasa_4_ORG run, copied to Bilans_shuma4.
    ''' </summary>
    Private vlera400 As Double
    ''' <summary>
    ''' Total of class 7 balances from the last Klasa_7_ORG run, copied to Bilans_shuma7.
    ''' </summary>
    Private vlera700 As Double

    ''' <summary>
    ''' For company types F and S the stock dialog is shown first. btn6 ends visible in every
    ''' branch, whatever the dialog returns.
    ''' </summary>
    Private Sub btn5_Click(sender As System.Object, e As System.EventArgs) Handles btn5.Click

        If My.Settings.Firma_Tip = "F" Or My.Settings.Firma_Tip = "S" Then
            Dim frm11 As New Fin_Bilans_Zaliha
            frm11.ShowDialog()
            If frm11.DialogResult = Windows.Forms.DialogResult.Yes Then
                btn6.Visible = True
            End If
            btn6.Visible = True
        Else
            btn6.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' With subanalytics off (setting 0) the plain margin dialog opens, otherwise the subanalytic
    ''' one. btn7 becomes visible either way.
    ''' </summary>
    Private Sub btn6_Click(sender As System.Object, e As System.EventArgs) Handles btn6.Click
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Dim frm11 As New Fin_Bilans_Marza
            frm11.ShowDialog()
            If frm11.DialogResult = Windows.Forms.DialogResult.Yes Then
                btn7.Visible = True
            End If
            btn7.Visible = True
        Else
            Dim frm11 As New Fin_Bilans_Marza_Sub
            frm11.ShowDialog()
            btn7.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' For types F and S, btn_prodolzi appears only when the accounts dialog returns Yes. Every
    ''' other type gets it at once.
    ''' </summary>
    Private Sub btn7_Click(sender As System.Object, e As System.EventArgs) Handles btn7.Click
        If My.Settings.Firma_Tip = "F" Or My.Settings.Firma_Tip = "S" Then
            Dim frm11 As New Fin_Bilans_Konti
            frm11.ShowDialog()
            If frm11.DialogResult = Windows.Forms.DialogResult.Yes Then
                btn_prodolzi.Visible = True
            End If
        Else
            btn_prodolzi.Visible = True
        End If
    End Sub

    Private Sub btn_prodolzi_Click(sender As System.Object, e As System.EventArgs) Handles btn_prodolzi.Click

        ' A ticked Chk_Zak_Klizenja skips all closing postings and only opens the report forms in
        ' "Direct" mode, then closes this form.
        If Me.Chk_Zak_Klizenja.Checked = True Then

            Dim formular As New Fin_Bilans_Formulari
            formular.Par_llojforme = "Direct"
            formular.ShowDialog()
            Me.Close()

        Else

            ' These Bilans_ values are shared with the closing routines, so they must be set
            ' before any Zatvaranje_ call below.
            Bilans_DanocnoOslob = Me.TP_dan_Oslob.Value
            Select Case My.Settings.Firma_Tip

                Case "F"
                    Bilans_Danok_na_VP = Me.DBVP_PErqingja.Value
                    Bilans_Danok_na_Dobivka = Me.DanoknaDobivka.Value

                    ' chk_600 selects closing with or without production. With subanalytics off,
                    ' the 639 margin dialog runs before the closing routine.
                    If chk_600.Checked = True Then
                        Bilans_Proizvod = "P"
                        Bilans_Proizvodstvo = "P"
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Dim frm11 As New Fin_Bilans_Marza_639
                            frm11.ShowDialog()
                        End If
                        Zatvaranje_Firma_SO_Proizvod()
                    ElseIf chk_600.Checked = False Then
                        Bilans_Proizvod = "N"
                        Bilans_Proizvodstvo = "N"
                        Zatvaranje_Firma_BEZ_Proizvod()
                    End If

                ' Same flow as type F, but it ends in the STD closing routines.
                Case "S"

                    Bilans_Danok_na_VP = Me.DBVP_PErqingja.Value
                    Bilans_Danok_na_Dobivka = Me.DanoknaDobivka.Value
                    If chk_600.Checked = True Then

                        Bilans_Proizvod = "P"
                        Bilans_Proizvodstvo = "P"
                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Dim frm11 As New Fin_Bilans_Marza_639
                            frm11.ShowDialog()
                        End If
                        Zatvaranje_STD_SO_Proizvod()
                    ElseIf chk_600.Checked = False Then
                        Bilans_Proizvod = "N"
                        Bilans_Proizvodstvo = "N"
                        Zatvaranje_STD_BEZ_Proizvod()
                    End If

                ' Non-profit type needs only the profit tax value. Only this branch closes the
                ' form afterwards. A Firma_Tip outside F, S and O runs no closing at all.
                Case "O"

                    Bilans_Danok_na_Dobivka = Me.DanoknaDobivka.Value
                    Zatvaranje_ORG()
                    Me.Close()

            End Select

        End If
    End Sub

    Private Sub Chk_Zak_Klizenja_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Chk_Zak_Klizenja.CheckedChanged

        ' Keeps exactly one of btn_prodolzi and UltraButton7 visible, so the direct-report path
        ' and the wizard path can't both be started.
        If Me.Chk_Zak_Klizenja.Checked = True Then
            Me.btn_prodolzi.Visible = True
            Me.UltraButton7.Visible = False
        Else
            Me.btn_prodolzi.Visible = False
            Me.UltraButton7.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Column order is a contract: INCIZO_nalog reads 0 as date, 1 as account, 2 as subaccount, 4
    ''' as description, 5 as debit and 6 as credit. Column 3 (account name) is filled but never
    ''' written to the database.
    ''' </summary>
    Function Krijo_DT_FinStavki() As DataTable
        Dim DT As New DataTable
        DT.Columns.Add("Datum", GetType(DateTime))
        DT.Columns.Add("Konto", GetType(String))
        DT.Columns.Add("SubKonto", GetType(String))
        DT.Columns.Add("KontoEmri", GetType(String))
        DT.Columns.Add("Opis", GetType(String))
        DT.Columns.Add("Dolzi", GetType(Double))
        DT.Columns.Add("Pobaruva", GetType(Double))


        Krijo_DT_FinStavki = DT

    End Function

    '   BILANS -ZAKLUCUVANJE NA ORGANIZACIII DEL
    Sub Zatvaranje_ORG()
        ' Order matters: class 4 is closed and posted, then class 7. The user reviews journal 998,
        ' a DB dialog runs, vendotatimet_ORG runs, and the user reviews journal 998 again before
        ' the final list and reports.
        Dim frmORG As Jalvelix.Fin_Bilans_Org_Formulari
        Dim frmORG1 As Jalvelix.Fin_Bilans_ORG_DB

        ' Starts a fresh, empty buffer, so lines from an earlier run of this form are not posted
        ' again.
        _Fin_stavki = Krijo_DT_FinStavki()

        Klasa_4_ORG()
        lexo_Zakluc_kniz_Mbush_DT_fin_stav()
        Klasa_7_ORG()


        ' Opens journal 998 for editing. If that form sets _Global_Nalog_STOP to 1, the rest of
        ' the closing is abandoned and this form closes.
        Dim frmNalogKnizenje As New Fin_NewLook_Stavki
        frmNalogKnizenje.Par_TipNalog = 998
        frmNalogKnizenje.Par_BrNalog = 998
        frmNalogKnizenje.Par_LlojForme = "Update"
        frmNalogKnizenje.ShowDialog()
        If _Global_Nalog_STOP = 1 Then
            Me.Close()
            Exit Sub
        End If

        frmORG1 = New Fin_Bilans_ORG_DB
        frmORG1.ShowDialog()



        lexo_Zakluc_kniz_Mbush_DT_fin_stav()

        vendotatimet_ORG()


        Dim frm11 As New Fin_NewLook_Stavki
        frm11.Par_TipNalog = 998
        frm11.Par_BrNalog = 998
        frm11.Par_LlojForme = "Update"
        frm11.ShowDialog()
        ' Second review point. The same stop flag aborts before the closing list is rebuilt and
        ' the report forms open.
        If _Global_Nalog_STOP = 1 Then
            Me.Close()
            Exit Sub
        End If


        ' Rebuilds the closing list so the report forms see balances that include the posted
        ' journal.
        FIN_krijo_zaklucen_list()

        frmORG = New Fin_Bilans_Org_Formulari
        frmORG.ShowDialog()


    End Sub

    ''' <summary>
    ''' Credits every account starting with 4 by its debit balance and sums them. That sum is then
    ''' routed through 490000 and charged to 790000. Example: 400100 with 1200 and 420000 with 300
    ''' give credits of 1200 and 300 and a total of 1500. 490000 then gets debit 1500 and credit
    ''' 1500, and 790000 gets debit 1500.
    ''' </summary>
    Sub Klasa_4_ORG()
        Dim SQL_Str As String

        Dim Pom As Integer = 0
        Dim KontoFin As String
        Dim Komentar As String = ""
        Dim VkupenIznos4 As Double = 0
        Dim Iznos As Double

        ' The fourth selected column (subanalytic code) exists only when subanalytics is enabled.
        ' The loop below reads it only when the setting is exactly 1.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            SQL_Str = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi" & _
               " FROM zaklucen_list" & _
               " WHERE zaklucen_list.Zakl_List_konto LIKE '4%'"
        Else
            SQL_Str = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Dolzi, Zakl_List_SubAnal" & _
               " FROM zaklucen_list" & _
               " WHERE zaklucen_list.Zakl_List_konto LIKE '4%'"

        End If


        Dim DBSqlConnection As New MySqlConnection(My.Settings.DBConnStr)
        Dim DBDataTable As New DataTable
        Dim DBDataAdapter As MySqlDataAdapter

        DBSqlConnection.Open()
        Dim DBCommand As New MySqlCommand

        '   DB
        DBDataTable.Clear()
        DBDataAdapter = New MySqlDataAdapter(SQL_Str, DBSqlConnection)
        DBDataAdapter.Fill(DBDataTable)

        DBSqlConnection.Close()

        ' Null accounts become "" and null balances become 0, so each returned row still produces
        ' a line, even one with a zero amount.
        If DBDataTable.Rows.Count > 0 Then
            For dbfin_Iter = 0 To DBDataTable.Rows.Count - 1

                If IsDBNull(DBDataTable.Rows(dbfin_Iter).Item(0)) Then
                    KontoFin = ""
                Else
                    KontoFin = DBDataTable.Rows(dbfin_Iter).Item(0)
                End If
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    If IsDBNull(DBDataTable.Rows(dbfin_Iter).Item(3)) Or NotNull(DBDataTable.Rows(dbfin_Iter).Item(3), "") = "" Then
                        Komentar = ""
                    Else
                        Komentar = DBDataTable.Rows(dbfin_Iter).Item(3)
                    End If
                Else
                    Komentar = ""
                End If

                If IsDBNull(DBDataTable.Rows(dbfin_Iter).Item(2)) Then
                    Iznos = 0
                Else
                    Iznos = DBDataTable.Rows(dbfin_Iter).Item(2)
                End If

                _Fin_stavki.Rows.Add(globDataDeri, KontoFin, Komentar, "", "ЗАКЛУЧНИ КНИЖЕЊА 4", 0, Iznos)
                VkupenIznos4 = VkupenIznos4 + Iznos

            Next
        End If


        ' Called with each fixed account before lines post to it.
        kontrolokonto_ORG("490000")
        _Fin_stavki.Rows.Add(globDataDeri, "490000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4", VkupenIznos4, 0)
        _Fin_stavki.Rows.Add(globDataDeri, "490000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4", 0, VkupenIznos4)

        kontrolokonto_ORG("790000")
        _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 4", VkupenIznos4, 0)


        ' The total is stored both on the form and in the shared Bilans_shuma4 used outside this
        ' routine.
        vlera400 = VkupenIznos4
        Bilans_shuma4 = vlera400
        ' Writes the whole buffer as journal 998, then rebuilds zaklucen_list so Klasa_7_ORG reads
        ' balances that include these postings.
        INCIZO_nalog()
        FIN_krijo_zaklucen_list()
    End Sub

    ''' <summary>
    ''' Debits each account with a prefix from 710 to 789 by its credit balance and credits 790000
    ''' with the total. Example: 711000 with 2000 and 740000 with 500 give debits of 2000 and 500
    ''' and a 790000 credit of 2500. Prefixes outside 710–789, such as 700–709 or 790–799, are never
    ''' selected.
    ''' </summary>
    Sub Klasa_7_ORG()

        Dim Konto As String
        Dim SQL_STR As String
        Dim Komentar As String
        Dim Pom As Integer = 0
        Dim PomKlasa As Integer = 710
        Dim IznosZ As Double
        Dim VkupenIznos7 As Double = 0

        ' Runs one query and opens one connection per three-digit prefix, 80 in all. LIKE '710%'
        ' matches every account that begins with 710.
        Do While PomKlasa <= 789 'Kreiranje kontrolna suma po klasa 7

            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                SQL_STR = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob" & _
               " FROM zaklucen_list" & _
               " WHERE zaklucen_list.Zakl_List_konto LIKE '" & PomKlasa & "%'"
            Else
                SQL_STR = " SELECT zaklucen_list.Zakl_List_konto, zaklucen_list.Zakl_List_Konto_emri, zaklucen_list.Zakl_List_Saldo_Pob, Zakl_List_SubAnal" & _
               " FROM zaklucen_list" & _
               " WHERE zaklucen_list.Zakl_List_konto LIKE '" & PomKlasa & "%'"
            End If


            Dim DBSqlConnection As New MySqlConnection(My.Settings.DBConnStr)

            Dim DBDataTable As New DataTable
            Dim DBDataAdapter As MySqlDataAdapter

            DBSqlConnection.Open()

            Dim DBCommand As New MySqlCommand

            '   DB
            DBDataTable.Clear()
            DBDataAdapter = New MySqlDataAdapter(SQL_STR, DBSqlConnection)
            DBDataAdapter.Fill(DBDataTable)


            DBSqlConnection.Close()

            If DBDataTable.Rows.Count > 0 Then
                For dbfin_Iter = 0 To DBDataTable.Rows.Count - 1

                    ' Accounts with a null or zero credit balance add no line and do not change
                    ' the total.
                    If NotNull(DBDataTable.Rows(dbfin_Iter).Item(2), 0) <> 0 Then

                        If IsDBNull(DBDataTable.Rows(dbfin_Iter).Item(0)) Then
                            ' A null account number is stored as the string "0" because Konto is a
                            ' String.
                            Konto = 0
                        Else
                            Konto = DBDataTable.Rows(dbfin_Iter).Item(0)
                        End If

                        If My.Settings.Prg_Fin_Subanalitika = 1 Then
                            If IsDBNull(DBDataTable.Rows(dbfin_Iter).Item(3)) Then
                                Komentar = ""
                            Else
                                Komentar = DBDataTable.Rows(dbfin_Iter).Item(3)
                            End If
                        Else
                            Komentar = ""
                        End If

                        If IsDBNull(DBDataTable.Rows(dbfin_Iter).Item(2)) Then
                            IznosZ = 0
                        Else
                            IznosZ = DBDataTable.Rows(dbfin_Iter).Item(2)
                        End If


                        _Fin_stavki.Rows.Add(globDataDeri, Konto, Komentar, "", "ЗАКЛУЧНИ КНИЖЕЊА 7", IznosZ, 0)
                        VkupenIznos7 = VkupenIznos7 + IznosZ

                    End If

                Next
            End If
            PomKlasa = PomKlasa + 1
        Loop

        vlera700 = VkupenIznos7

        ' The same fixed-account call is made before 790000 receives the closing credit.
        kontrolokonto_ORG("790000")
        _Fin_stavki.Rows.Add(globDataDeri, "790000", "", "", "ЗАКЛУЧНИ КНИЖЕЊА 790", 0, VkupenIznos7)

        vlera700 = VkupenIznos7
        Bilans_shuma7 = vlera700

        ' Delete_NalogKnizh runs before the insert, and the buffer is then posted whole as journal
        ' 998.
        Delete_NalogKnizh()

        INCIZO_nalog()
        FIN_krijo_zaklucen_list()
    End Sub

    ''' <summary>
    ''' Inserts every buffered line as a row of journal 998 with sequence numbers 1..n, all inside
    ''' one transaction on one connection. An empty buffer inserts nothing and opens no connection.
    ''' </summary>
    Sub INCIZO_nalog()
        Dim DBSqlConnection As New MySqlConnection(My.Settings.DBConnStr)
        Dim lngi As Integer
        Dim Datum_nalog As Date
        Dim Datum_Evidentiranje As Date
        Dim iznos_najgolem As Double
        Dim dpNovo As Char
        Dim Zabeleski As String
        Dim Db_Debit As Double
        Dim DB_Kredit As Double

        Dim DbCommand As MySqlCommand
        Dim SqlStr As String
        Dim DbTrans As MySqlTransaction = Nothing

        Try


            If _Fin_stavki.Rows.Count > 0 Then
                For lngi = 0 To _Fin_stavki.Rows.Count - 1

                    Try


                        DbCommand = New MySqlCommand

                        SqlStr = "INSERT INTO fin_stav (fin_stav_tip_nal_ID, fin_stav_tip_nal_emri, fin_stav_br_nalog, fin_stav_nr_rend, " &
                        "fin_stav_Datum_nal, fin_stav_Datum_evid, fin_stav_konplan_anal_ID, fin_stav_opis, fin_stav_Dolzi, fin_stav_Pobaruva" &
                        ", fin_stav_iznos, fin_stav_dp, fin_stav_pershkrim, fin_stav_User_ID, fin_stav_Datetime, Fin_Stav_SubAnal, Fin_Stav_KontoKomplet, Fin_Stav_Edit ) " &
                                                   " VALUES (@fin_stav_tip_nal_ID, @fin_stav_tip_nal_emri, @fin_stav_br_nalog, @fin_stav_nr_rend, " &
                                                   "@fin_stav_Datum_nal, @fin_stav_Datum_evid, @fin_stav_konplan_anal_ID, @fin_stav_opis, @fin_stav_Dolzi, @fin_stav_Pobaruva, " &
                                                    "@fin_stav_iznos, @fin_stav_dp, @fin_stav_pershkrim, @fin_stav_User_ID, @fin_stav_Datetime, @Fin_Stav_SubAnal, @Fin_Stav_KontoKomplet, @Fin_Stav_Edit )"

                        Db_Debit = 0
                        DB_Kredit = 0

                        ' Exactly one side is taken. With a zero debit the credit column is used,
                        ' otherwise a zero credit selects the debit. A line with both sides
                        ' nonzero is posted as 0/0. Example: debit 0 and credit 1500 give Kredit
                        ' 1500.
                        If NotNull(_Fin_stavki.Rows(lngi).Item(5), 0) = 0 Then
                            Db_Debit = 0
                            DB_Kredit = _Fin_stavki.Rows(lngi).Item(6)
                        ElseIf NotNull(_Fin_stavki.Rows(lngi).Item(6), 0) = 0 Then
                            Db_Debit = _Fin_stavki.Rows(lngi).Item(5)
                            DB_Kredit = 0
                        End If


                        ' The larger side sets the amount and the D/P flag. Ties, including 0/0,
                        ' are marked "P".
                        If Db_Debit > DB_Kredit Then
                            iznos_najgolem = Db_Debit
                            dpNovo = "D"
                        Else
                            iznos_najgolem = DB_Kredit
                            dpNovo = "P"
                        End If

                        Zabeleski = NotNull(_Fin_stavki.Rows(lngi).Item(4), "")

                        Datum_nalog = globDataDeri

                        ' The posting date falls back to 31 December of the working year. That
                        ' text is turned into a Date using the current culture's date format.
                        If IsDate(_Fin_stavki.Rows(lngi).Item(0)) Then
                            Datum_Evidentiranje = _Fin_stavki.Rows(lngi).Item(0)
                        Else
                            Datum_Evidentiranje = "31.12." & My.Settings.Prg_Rabotna_Godina
                        End If


                        ' The connection is opened and the transaction started only with the first
                        ' row. Every later row reuses them.
                        If lngi = 0 Then
                            DBSqlConnection.Open()
                            DbTrans = DBSqlConnection.BeginTransaction()
                        End If

                        With DbCommand

                            .CommandText = SqlStr
                            .Connection = DBSqlConnection
                            .Transaction = DbTrans


                            .Parameters.AddWithValue("@fin_stav_tip_nal_ID", 998)
                            .Parameters.AddWithValue("@fin_stav_tip_nal_emri", "ЗАКЛУЧНИ КНИЖЕЊА")
                            .Parameters.AddWithValue("@fin_stav_br_nalog", 998)
                            .Parameters.AddWithValue("@fin_stav_nr_rend", lngi + 1)
                            .Parameters.AddWithValue("@fin_stav_Datum_nal", Format(Datum_nalog, "yyyy-MM-dd"))
                            .Parameters.AddWithValue("@fin_stav_Datum_evid", Format(Datum_Evidentiranje, "yyyy-MM-dd"))
                            .Parameters.AddWithValue("@fin_stav_konplan_anal_ID", _Fin_stavki.Rows(lngi).Item(1))
                            .Parameters.AddWithValue("@fin_stav_opis", _Fin_stavki.Rows(lngi).Item(4))
                            .Parameters.AddWithValue("@fin_stav_Dolzi", Db_Debit)
                            .Parameters.AddWithValue("@fin_stav_Pobaruva", DB_Kredit)
                            .Parameters.AddWithValue("@fin_stav_iznos", iznos_najgolem)
                            .Parameters.AddWithValue("@fin_stav_dp", dpNovo)
                            .Parameters.AddWithValue("@fin_stav_pershkrim", Zabeleski)
                            .Parameters.AddWithValue("@fin_stav_User_ID", My.Settings.App_user_id)
                            .Parameters.AddWithValue("@fin_stav_Datetime", Now.ToString("yyyy-MM-dd HH:mm:ss"))
                            .Parameters.AddWithValue("@Fin_Stav_SubAnal", _Fin_stavki.Rows(lngi).Item(2))
                            ' The full account is the account number with the subaccount appended,
                            ' for example "400100" plus "" gives "400100".
                            .Parameters.AddWithValue("@Fin_Stav_KontoKomplet", _Fin_stavki.Rows(lngi).Item(1) & _Fin_stavki.Rows(lngi).Item(2))
                            .Parameters.AddWithValue("@Fin_Stav_Edit", 0)

                            .ExecuteNonQuery()

                        End With
                    Catch ex As Exception
                        ' A failed row shows this message and undoes every row of this journal,
                        ' so no partial journal is left.
                        If DbTrans IsNot Nothing Then DbTrans.Rollback()
                        DBSqlConnection.Close()
                        MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", MsgBoxStyle.Critical, "Внимание !!!!")
                        Exit Sub
                    Finally
                    End Try
                    ' The connection stays open for all rows and is closed after the commit.

                Next
                ' Commit happens only after every row has inserted. The earlier Exit Sub in the
                ' row handler means a failed row never reaches this point.
                DbTrans.Commit()
                DBSqlConnection.Close()

            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
