' Fills and edits a grid of financial journal lines (fin_stav rows) and resolves typed account and
' sub-account codes against the MySQL tables konplan_anal and klient. fillimi_i_Formes_MAT loads
' an existing journal keyed on Fin_Stav_pershkrim, while fillimi_i_Formes sets up a new one from
' the Par_ fields; both show grid column 8 only when the sub-analytics setting is nonzero. When a
' cell is left, DG_CellEndEdit normalizes its value by column and calls konto_kerko or
' konto_kerko_Sub for prefix lookups. It then reads the result back from the shared fields
' Fin_Konto, Fin_Konto_Emri, fin_Konto_Mora_Sub, Fin_Sub_Konto and Fin_Sub_Konto_Emri, so those
' fields are reset before each lookup. Column 10 is rebuilt on load and after edits of columns 2
' and 8 as the account code joined with the sub code, or with 999999 when the sub is empty. Option
' Compare Text makes the string comparisons here, such as the tests against "", case-insensitive.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Partial Public Class Fin_NewLook_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every fin_stav row whose Fin_Stav_pershkrim equals OldFID into DG, one grid row per
    ''' result row in query order, then copies number, type, type name and date from the first row
    ''' into the header fields. DT is read by SELECT position, so adding or moving a column in the
    ''' query shifts every DT.Rows(i).Item(n) below.
    ''' </summary>
    Private Sub fillimi_i_Formes_MAT(ByVal OldFID As String)

        ' Columns stay as designed in the form, because the loop below addresses them by position.
        DG.AutoGenerateColumns = False

        ' Column 8 holds the sub-analytic code; it is shown and moved to display position 3 only
        ' when sub-analytics are enabled, while its data index stays 8.
        If (My.Settings.Prg_Fin_Subanalitika <> 0) Then
            DG.Columns(8).Visible = True
            DG.Columns(8).DisplayIndex = 3
            lbl_Sub.Visible = True
            txt_subanalEmri.Visible = True
        End If

        Dim find_INT_String1 As String = "" ' perdoret per ti dhene 999999 nese ne konto ska sub ose pass subin bosh
        Dim SqS As String
        Dim find_INT_String2 As String = "" ' perdoret per tju dhene 9999 nese ne konto ska sub ose pass subin bosh dhe ku ni pass suban por konto eshte ne lista sub ato ska lista
        ' The klient subquery filters on a single Klient_Konto_Sub value, so GROUP BY leaves at
        ' most one row and the scalar subquery does not fail when several clients share a sub
        ' code; the <> '' test keeps rows with an empty sub from matching clients that have none.
        ' The last column, Anal_Sub, is the account's flag for needing a sub code.
        SqS = " SELECT fin_stav.Fin_Stav_ID, fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_tip_nal_emri, " & _
        "fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_Nr_rend, fin_stav.Fin_Stav_Datum_nal, fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_KonPlan_Anal_ID, " & _
        " fin_stav.Fin_Stav_Opis, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, fin_stav.Fin_Stav_Iznos, fin_stav.Fin_Stav_DP, fin_stav.Fin_Stav_pershkrim, " & _
        "fin_stav.Fin_Stav_User_ID, fin_stav.Fin_Stav_Datetime, (Select konplan_anal.Anal_Emri from konplan_anal Where konplan_anal.Anal_konto = fin_stav.Fin_Stav_KonPlan_Anal_ID), " & _
        " Fin_Stav_SubAnal, " & _
        "( SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = Fin_Stav_SubAnal AND Klient_Konto_Sub <> '' GROUP BY klient.Klient_Konto_Sub), " & _
        " Fin_Stav_KontoKomplet, Fin_Stav_DatumValuta, Fin_Stav_DevValuta, Fin_Stav_DevKurs, Fin_Stav_DevIznosD, Fin_Stav_DevIznosP , " & _
        "(SELECT konplan_anal.Anal_Sub from konplan_anal where fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto) " & _
        " FROM fin_stav " & _
        " WHERE " & _
        "   fin_stav.Fin_Stav_pershkrim = @OldFID; "
        Try
            Dim MyConnection As MySqlConnection
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter
            Dim DT As New DataTable
            DT.Clear()
            MyConnection.Open()
            DA = New MySqlDataAdapter(SqS, MyConnection)
            ' OldFID is bound as a parameter, so its text is compared as a value and not spliced
            ' into the SQL.
            DA.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)

            DA.Fill(DT)
            MyConnection.Close()


            ' Old rows are dropped first; the header fields are only written when at least one row
            ' came back.
            DG.Rows.Clear()
            If DT.Rows.Count > 0 Then
                Dim i As Integer
                For i = 0 To DT.Rows.Count - 1
                    DG.Rows.Insert(i)
                    ' Mapping by position: item 6 evidence date to column 1, 7 account code to 2,
                    ' 8 Opis to 3, 9 debit to 4, 10 credit to 5.
                    DG.Item(1, i).Value = DT.Rows(i).Item(6) ' Fin_Stav_Datum_evid
                    DG.Item(2, i).Value = DT.Rows(i).Item(7)
                    DG.Item(3, i).Value = DT.Rows(i).Item(8)
                    DG.Item(4, i).Value = DT.Rows(i).Item(9)
                    DG.Item(5, i).Value = DT.Rows(i).Item(10)
                    ' Item 11 is Fin_Stav_Iznos; a negative amount tints the whole row MistyRose,
                    ' the same tint DG_CellEndEdit gives a negative debit or credit.
                    If (DT.Rows(i).Item(11) < 0) Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.MistyRose
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                    DG.Item(6, i).Value = DT.Rows(i).Item(13) 'Fin_Stav_pershkrim
                    ' Item 16 is the account name from konplan_anal, item 17 the stored sub code
                    ' and item 18 the client name found for it.
                    DG.Item(7, i).Value = DT.Rows(i).Item(16)
                    DG.Item(8, i).Value = DT.Rows(i).Item(17)

                    DG.Item(9, i).Value = DT.Rows(i).Item(18)
                    ' Column 10 first takes the stored Fin_Stav_KontoKomplet, but it is
                    ' overwritten a few lines below with a value rebuilt from columns 2 and 8.
                    DG.Item(10, i).Value = DT.Rows(i).Item(19) 'bashkangjitja e ketyr variablave per me pas fillimi i formes pass editimit per ti perdore
                    ' An empty sub code yields the suffix 999999 and clears the client name; for
                    ' example account 2200 with no sub gives 2200999999, and with sub 15 gives
                    ' 220015.
                    If (NotNull((DG.Item(8, i).Value), "") = "") Then
                        find_INT_String1 = "999999"
                        DG.Item(9, i).Value = ""
                    Else
                        find_INT_String1 = DG.Item(8, i).Value
                    End If

                    SqS = DG.Item(2, i).Value & find_INT_String1
                    DG.Item(10, i).Value = SqS
                    ' Items 20 to 24 are the currency date, currency, rate and the two currency
                    ' amounts; item 25, Anal_Sub, goes to column 16, which later edits read to
                    ' choose the sub-code colour.
                    DG.Item(11, i).Value = DT.Rows(i).Item(20)

                    DG.Item(12, i).Value = DT.Rows(i).Item(21)
                    DG.Item(13, i).Value = DT.Rows(i).Item(22)
                    DG.Item(14, i).Value = DT.Rows(i).Item(23)
                    DG.Item(15, i).Value = DT.Rows(i).Item(24)
                    DG.Item(16, i).Value = DT.Rows(i).Item(25)

                    ' koji konto ka sub analitika 
                    If (IsNumeric(DG.Item(16, i).Value)) Then
                        ' An account flagged 1 needs a sub code, so its column 8 cell stays
                        ' LightSalmon until it holds a numeric code; any other numeric flag gives
                        ' White, and a non-numeric flag leaves the colour unchanged.
                        If (DG.Item(16, i).Value = 1) Then

                            If (IsNumeric(DG.Item(8, i).Value)) Then
                                DG.Item(8, i).Style.BackColor = Color.White
                            Else
                                DG.Item(8, i).Style.BackColor = Color.LightSalmon
                            End If

                        Else
                            DG.Item(8, i).Style.BackColor = Color.White
                        End If

                    End If




                Next

                ' The header describes the whole journal and is taken from the first row only; the
                ' type name comes from a separate query in KtheTipNalog_Emri.
                txt_nalogbr.Value = DT.Rows(0).Item(3)
                txt_tipNalog.Value = DT.Rows(0).Item(1)
                txt_tipnalogime.Text = KtheTipNalog_Emri(DT.Rows(0).Item(1))
                txt_Datum.Value = DT.Rows(0).Item(5)

            End If

        Catch ex As Exception
            ' A failure while loading shows the full exception text and keeps whatever rows were
            ' inserted before it.
            MsgBox(ex.ToString)

        End Try

        ' Runs after the Try as well, even when loading failed; it marks the first row's column 0
        ' with 1 and selects its date cell so entry starts there.
        DG.Rows(0).Cells(0).Value = 1
        DG.Rows(0).Cells(1).Selected = True

    End Sub


    ''' <summary>
    ''' Prepares the form for a new journal from Par_BrNalog, Par_TipNalog and Par_NalogData, with
    ''' the date fixed as read-only dd.MM.yyyy text; it applies the same column 8 rule and first-row
    ''' marking as fillimi_i_Formes_MAT but loads no rows.
    ''' </summary>
    Private Sub fillimi_i_Formes()
        ' Me i ni fokut te qelizes se param date...
        txt_nalogbr.Text = Par_BrNalog
        txt_tipNalog.Text = Par_TipNalog
        txt_tipnalogime.Text = KtheTipNalog_Emri(Par_TipNalog)
        txt_Datum.ReadOnly = True
        txt_Datum.Text = Format(Par_NalogData, "dd.MM.yyyy")

        If (My.Settings.Prg_Fin_Subanalitika <> 0) Then
            DG.Columns(8).Visible = True
            DG.Columns(8).DisplayIndex = 3
            lbl_Sub.Visible = True
            txt_subanalEmri.Visible = True
        End If

        DG.Rows(0).Cells(0).Value = 1
        DG.Rows(0).Cells(1).Selected = True
    End Sub
    ''' <summary>
    ''' Returns the name of the journal type with ID tipnal. It returns an empty string when no row
    ''' matches, when more than one row matches, or when the query fails after showing a message
    ''' box. Because tipnal is an Integer, only digits and a sign reach the concatenated SQL.
    ''' </summary>
    Public Function KtheTipNalog_Emri(tipnal As Integer) As String
        Dim var As String
        Dim SQLS As String
        SQLS = "SELECT fin_tip_nal.Fin_tip_nal_ID," &
        " fin_tip_nal.Fin_tip_nal_sifra," &
        " fin_tip_nal.Fin_tip_nal_Emri " &
        "FROM fin_tip_nal" &
        " WHERE fin_tip_nal.Fin_tip_nal_ID = " & tipnal

        Dim dtValue As DataTable
        dtValue = New DataTable
        Try
            Dim MyConnection As MySqlConnection
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter
            Dim MyCommand As MySqlCommand
            MyConnection.Open()
            MyCommand = New MySqlCommand
            dtValue.Clear()
            DA = New MySqlDataAdapter(SQLS, MyConnection)
            DA.Fill(dtValue)
            MyConnection.Close()
            If (dtValue.Rows.Count = 1) Then
                var = dtValue.Rows(0).Item(2)
            Else
                var = ""
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            var = ""
        End Try
        Return var
    End Function

    ''' <summary>
    ''' Handles a cell leaving edit mode, choosing the branch by DG.CurrentCell rather than by e.
    ''' The outer Catch is empty, so an error in a branch, such as a column 1 value CDate cannot
    ''' convert, ends that branch silently and keeps anything already written.
    ''' </summary>
    Private Sub DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Try

            Select Case (DG.CurrentCell.ColumnIndex)
                Case 0
                Case 1 'data  dita
                    ' A record date outside the working year in Prg_Rabotna_Godina is tinted
                    ' LightSalmon but kept as entered.
                    If (CDate(DG.Item(1, DG.CurrentRow.Index).Value).Year <> My.Settings.Prg_Rabotna_Godina) Then
                        DG.CurrentCell.Style.BackColor = Color.LightSalmon
                    Else
                        DG.CurrentCell.Style.BackColor = Color.White
                    End If

                Case 2 '  cmb konto balance
                    Dim v_Row As Integer = DG.CurrentRow.Index
                    ' Reset before the lookup or dialog so one closed without a choice writes
                    ' empty values instead of a previous row's account.
                    Fin_Konto = ""
                    Fin_Konto_Emri = ""
                    fin_Konto_Mora_Sub = 0

                    ' A numeric entry is treated as an account prefix and resolved by konto_kerko;
                    ' any other entry, including an empty cell, goes straight to the account
                    ' search dialog with the typed value.
                    If (IsNumeric(DG.Item(2, v_Row).Value)) Then
                        Try
                            konto_kerko(DG.Item(2, v_Row).Value)
                            ' The cell takes Fin_Konto as it stands after the lookup or dialog;
                            ' it is reset above before the lookup.
                            DG.Item(2, v_Row).Value = Fin_Konto

                            DG.Item(7, v_Row).Value = Fin_Konto_Emri
                            ' Column 16 takes the new account's sub flag, so the colouring below
                            ' and in case 8 follows the chosen account.
                            DG.Item(16, v_Row).Value = fin_Konto_Mora_Sub
                        Catch ex As Exception
                        End Try

                    Else  ' kjo nese rentgjon nga flladka me enter ne kendin e konektuar do hap kendin e kerkuesit

                        Dim FS As New Fin_NewLook_Konto_search
                        FS.Par_Konto = DG.Item(2, v_Row).Value
                        FS.ShowDialog()
                        ' Reads the same shared fields that konto_kerko sets, so the dialog's
                        ' choice is expected in Fin_Konto, Fin_Konto_Emri and fin_Konto_Mora_Sub.
                        DG.Item(2, v_Row).Value = Fin_Konto
                        DG.Item(7, v_Row).Value = Fin_Konto_Emri
                        DG.Item(16, v_Row).Value = fin_Konto_Mora_Sub
                    End If
                    ' ne kete pjese edhe ti dhen subkontos se shih ce vlere kerkohet nse shtyp me zbrazet ti dhen me zeroz ...

                    Dim find_INT_String1 As String = "" ' perdoret per ti dhene 999999 nese ne konto ska sub ose pass subin bosh
                    Dim SqS As String
                    Dim find_INT_String2 As String = "" ' perdoret per tju dhene 9999 nese ne konto ska sub ose pass subin bosh dhe ku ni pass suban por konto eshte ne lista sub ato ska lista

                    ' Rebuilds the combined key in column 10 the same way as the load, so a
                    ' changed account keeps the current sub code or gets the 999999 suffix.
                    If (NotNull((DG.Item(8, v_Row).Value), "") = "") Then
                        find_INT_String2 = "999999"
                    Else
                        find_INT_String2 = DG.Item(8, v_Row).Value
                    End If

                    SqS = DG.Item(2, v_Row).Value & find_INT_String2
                    DG.Item(10, v_Row).Value = SqS
                    ' Here the colour follows only the account's flag: an account needing a sub
                    ' marks column 8 LightSalmon even if a code is already there, until column 8
                    ' is edited and case 8 tests the cell itself.
                    If fin_Konto_Mora_Sub = 1 Then
                        DG.Item(8, v_Row).Style.BackColor = Color.LightSalmon
                    Else
                        DG.Item(8, v_Row).Style.BackColor = Color.White
                    End If

                Case 3
                    DG.Item(3, DG.CurrentRow.Index).Value = DG.Item(3, DG.CurrentRow.Index).Value.ToString().ToUpper()
                Case 4
                    Dim nume As Double
                    ' With this option at 0, a line holds either a debit or a credit. The column 4
                    ' entry becomes a Double, with non-numeric or empty input giving 0, and column
                    ' 5 is zeroed. For example, typing 150 here turns a credit of 80 on the same
                    ' row into 0. Any other option value only normalizes column 4.
                    If My.Settings.Prg_Opt_FinStavki_DolziPobaruva = 0 Then
                        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) Then
                            If DG.Item(4, DG.CurrentRow.Index).Value = Nothing Then
                                nume = 0
                            Else
                                nume = DG.Item(4, DG.CurrentRow.Index).Value
                            End If
                        Else
                            nume = 0
                        End If
                        DG.Item(4, DG.CurrentRow.Index).Value = nume
                        DG.Item(5, DG.CurrentRow.Index).Value = 0
                        ' A negative debit tints the row MistyRose, matching the load's test on
                        ' the stored amount.
                        If (nume < 0) Then
                            DG.CurrentRow.DefaultCellStyle.BackColor = Color.MistyRose
                        Else
                            DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        End If

                    Else

                        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) Then
                            If DG.Item(4, DG.CurrentRow.Index).Value = Nothing Then
                                nume = 0
                            Else
                                nume = DG.Item(4, DG.CurrentRow.Index).Value
                            End If
                        Else
                            nume = 0
                        End If

                        DG.Item(4, DG.CurrentRow.Index).Value = nume

                    End If
                    ' txt_dolzi is refreshed from shum(4) after every edit of column 4, in either
                    ' mode.
                    txt_dolzi.Value = shum(4)

                Case 5
                    Dim nume As Double
                    ' Mirrors case 4 for the credit column: when the option is 0, entering a
                    ' credit zeroes the debit, and txt_pobaruva is refreshed from shum(5).
                    If My.Settings.Prg_Opt_FinStavki_DolziPobaruva = 0 Then
                        If IsNumeric(DG.Item(5, DG.CurrentRow.Index).Value) Then
                            If DG.Item(5, DG.CurrentRow.Index).Value = Nothing Then
                                nume = 0
                            Else
                                nume = DG.Item(5, DG.CurrentRow.Index).Value
                            End If
                        Else
                            nume = 0
                        End If
                        DG.Item(5, DG.CurrentRow.Index).Value = nume
                        DG.Item(4, DG.CurrentRow.Index).Value = 0
                        If (nume < 0) Then
                            DG.CurrentRow.DefaultCellStyle.BackColor = Color.MistyRose
                        Else
                            DG.CurrentRow.DefaultCellStyle.BackColor = Color.White
                        End If

                    Else
                        If IsNumeric(DG.Item(5, DG.CurrentRow.Index).Value) Then
                            If DG.Item(5, DG.CurrentRow.Index).Value = Nothing Then
                                nume = 0
                            Else
                                nume = DG.Item(5, DG.CurrentRow.Index).Value
                            End If
                        Else
                            nume = 0
                        End If

                        DG.Item(5, DG.CurrentRow.Index).Value = nume
                    End If
                    txt_pobaruva.Value = shum(5)
                Case 6 ' pershkrimi
                Case 8
                    Dim vl_Row As Integer = DG.CurrentRow.Index
                    ' A numeric entry is a prefix for klient sub codes resolved by
                    ' konto_kerko_Sub; the shared sub fields are cleared first, so a single-match
                    ' path that fails writes empty values.
                    If (IsNumeric(DG.Item(8, vl_Row).Value)) Then

                        Try
                            Fin_Sub_Konto = ""
                            Fin_Sub_Konto_Emri = ""
                            konto_kerko_Sub(DG.Item(8, vl_Row).Value)
                            DG.Item(8, vl_Row).Value = Fin_Sub_Konto

                            DG.Item(9, vl_Row).Value = Fin_Sub_Konto_Emri
                        Catch ex As Exception
                        End Try

                    Else
                        ' An emptied cell only clears the shared sub fields and leaves columns 8
                        ' and 9 as they are; any other text opens the sub-analytic search dialog,
                        ' whose choice is read back from Fin_Sub_Konto and Fin_Sub_Konto_Emri.
                        If (NotNull((DG.Item(8, vl_Row).Value), "") = "") Then
                            Fin_Sub_Konto = ""
                            Fin_Sub_Konto_Emri = ""
                        Else
                            Fin_Sub_Konto = ""
                            Fin_Sub_Konto_Emri = ""
                            Dim sf As New Fin_NewLook_Subanal_search
                            sf.Par_Konto = DG.Item(8, vl_Row).Value
                            sf.ShowDialog()
                            DG.Item(8, vl_Row).Value = Fin_Sub_Konto
                            DG.Item(9, vl_Row).Value = Fin_Sub_Konto_Emri
                        End If


                    End If

                    Dim find_INT_String1 As String = "" ' perdoret per ti dhene 999999 nese ne konto ska sub ose pass subin bosh
                    Dim SqS As String
                    Dim find_INT_String2 As String = "" ' perdoret per tju dhene 9999 nese ne konto ska sub ose pass subin bosh dhe ku ni pass suban por konto eshte ne lista sub ato ska lista
                    ' Column 10 is rebuilt from the current account and the new sub code; for
                    ' example account 2200 with sub 15 gives 220015.
                    If (NotNull((DG.Item(8, vl_Row).Value), "") = "") Then
                        find_INT_String2 = "999999"
                    Else
                        find_INT_String2 = DG.Item(8, vl_Row).Value
                    End If
                    SqS = DG.Item(2, vl_Row).Value & find_INT_String2
                    DG.Item(10, vl_Row).Value = SqS

                    ' Unlike case 2, the colour here depends on the cell: for an account flagged 1
                    ' in column 16, column 8 shows White once it holds a numeric code and
                    ' LightSalmon otherwise.
                    If IsNumeric(DG.Item(16, DG.CurrentRow.Index).Value) Then
                        ' ne kete pjese edhe ti dhen ngjyr sipas statusit 
                        If (DG.Item(16, DG.CurrentRow.Index).Value = 1) Then

                            If (IsNumeric(DG.Item(8, DG.CurrentRow.Index).Value)) Then
                                DG.Item(8, DG.CurrentRow.Index).Style.BackColor = Color.White
                            Else
                                DG.Item(8, DG.CurrentRow.Index).Style.BackColor = Color.LightSalmon
                            End If

                        Else
                            DG.Item(8, DG.CurrentRow.Index).Style.BackColor = Color.White
                        End If

                    End If

                Case 11
                    ' The currency date is kept as dd.MM.yyyy text; DBNull, or text that
                    ' Date.TryParse rejects under the current culture, empties the cell.
                    If (IsDBNull(DG.Item(11, DG.CurrentRow.Index).Value)) Then
                        DG.Item(11, DG.CurrentRow.Index).Value = Nothing
                    Else
                        Dim vr As Boolean
                        Dim test As Date
                        vr = Date.TryParse(DG.Item(11, DG.CurrentRow.Index).Value, test)
                        If (vr = True) Then
                            test = CDate(DG.Item(11, DG.CurrentRow.Index).Value)
                            DG.Item(11, DG.CurrentRow.Index).Value = Format(test, "dd.MM.yyyy")
                        Else
                            DG.Item(11, DG.CurrentRow.Index).Value = Nothing
                        End If
                    End If
                Case 13

                    ' Columns 13 to 15, the rate and the two currency amounts, are coerced to
                    ' Double; anything non-numeric, including an empty cell, becomes 0, so abc is
                    ' stored as 0.
                    If IsNumeric(DG.Item(13, DG.CurrentRow.Index).Value) Then
                        Dim var13 As Double
                        var13 = DG.Item(13, DG.CurrentRow.Index).Value
                        DG.Item(13, DG.CurrentRow.Index).Value = var13
                    Else
                        DG.Item(13, DG.CurrentRow.Index).Value = 0
                    End If
                Case 14

                    If IsNumeric(DG.Item(14, DG.CurrentRow.Index).Value) Then
                        Dim var14 As Double
                        var14 = DG.Item(14, DG.CurrentRow.Index).Value
                        DG.Item(14, DG.CurrentRow.Index).Value = var14
                    Else
                        DG.Item(14, DG.CurrentRow.Index).Value = 0
                    End If
                Case 15

                    If IsNumeric(DG.Item(15, DG.CurrentRow.Index).Value) Then
                        Dim var15 As Double
                        var15 = DG.Item(15, DG.CurrentRow.Index).Value
                        DG.Item(15, DG.CurrentRow.Index).Value = var15
                    Else
                        DG.Item(15, DG.CurrentRow.Index).Value = 0
                    End If


            End Select

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Looks up accounts in konplan_anal whose code starts with konto_I. Exactly one match fills
    ''' Fin_Konto, Fin_Konto_Emri and fin_Konto_Mora_Sub directly. Zero or several matches open the
    ''' account search dialog with the typed prefix and leave the fields to it. For example, 22
    ''' matching both 2200 and 2210 opens the dialog, while a prefix matching one account fills the
    ''' fields.
    ''' </summary>
    Private Sub konto_kerko(ByVal konto_I As String)
        Try
            Dim MyConnection As MySqlConnection
            Dim MyCommand As MySqlCommand
            Dim DA As MySqlDataAdapter
            Dim DS As DataSet
            Dim SQLs As String
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            DS = New DataSet
            MyConnection.Open()
            MyCommand = New MySqlCommand

            SQLs = "select anal_konto, Anal_Emri, Anal_Sub from konplan_anal WHERE Anal_konto LIKE @konto;"
            DA = New MySqlDataAdapter(SQLs, MyConnection)
            ' The % is appended to the parameter value, so the input is matched as a prefix while
            ' still being passed as a bound parameter.
            DA.SelectCommand.Parameters.AddWithValue("@konto", konto_I & "%")
            DA.Fill(DS, "konplan_anal")
            MyConnection.Close()
            Dim rrjeshta As Integer
            rrjeshta = DS.Tables("konplan_anal").Rows.Count
            If (rrjeshta = 0) Then
                Dim FS As New Fin_NewLook_Konto_search
                FS.Par_Konto = konto_I
                FS.ShowDialog()
            ElseIf (rrjeshta = 1) Then


                Fin_Konto = DS.Tables(0).Rows(0).Item(0)
                Fin_Konto_Emri = DS.Tables(0).Rows(0).Item(1)
                fin_Konto_Mora_Sub = DS.Tables(0).Rows(0).Item(2)


            ElseIf (rrjeshta) >= 2 Then
                Dim FS As New Fin_NewLook_Konto_search
                FS.Par_Konto = konto_I
                FS.ShowDialog()
            End If
        Catch ex As Exception
            ' Any failure shows a critical warning and clears the two konto labels; the shared
            ' fields keep the values the caller set.
            MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            lbl_konto.Text = ""
            lbl_kontoemri.Text = ""

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same prefix pattern as konto_kerko against klient.Klient_Konto_Sub, filling
    ''' Fin_Sub_Konto and Fin_Sub_Konto_Emri on a single match and otherwise opening the
    ''' sub-analytic search dialog. Errors are dropped without a message, leaving the shared fields
    ''' as the caller reset them.
    ''' </summary>
    Private Sub konto_kerko_Sub(ByVal konto_I As String)
        Try

            Dim MyConnection As MySqlConnection
            Dim MyCommand As MySqlCommand
            Dim DA As MySqlDataAdapter
            Dim DT As DataTable
            Dim SQLs As String
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            DT = New DataTable
            MyConnection.Open()
            MyCommand = New MySqlCommand


            SQLs = "SELECT Klient_Konto_Sub, Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub LIKE @konto;"

            DA = New MySqlDataAdapter(SQLs, MyConnection)
            DA.SelectCommand.Parameters.AddWithValue("@konto", konto_I & "%")
            DA.Fill(DT)

            MyConnection.Close()

            Dim rrjeshta As Integer
            rrjeshta = DT.Rows.Count

            If (rrjeshta = 0) Then
                Dim FS As New Fin_NewLook_Subanal_search
                FS.Par_Konto = konto_I
                FS.ShowDialog()
            ElseIf (rrjeshta = 1) Then

                ' ne kete rast formuni plotsohet mi vete pa marr kendin e kerkuesit Konto_kerko
                Fin_Sub_Konto = DT.Rows(0).Item(0)
                Fin_Sub_Konto_Emri = DT.Rows(0).Item(1)
            ElseIf (rrjeshta) >= 2 Then
                Dim FS As New Fin_NewLook_Subanal_search
                FS.Par_Konto = konto_I
                FS.ShowDialog()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs whenever a cell gains focus and refreshes the name boxes from the current row: the
    ''' account name from column 7, and the client name from column 9 only when Prg_Fin_Subanalitika
    ''' is exactly 1, whereas the column 8 visibility test accepts any nonzero value.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEnter
        rbr()
        txt_analemri.Text = NotNull((DG.CurrentRow.Cells(7).Value), "")

        If (My.Settings.Prg_Fin_Subanalitika = 1) Then
            txt_subanalEmri.Text = NotNull((DG.CurrentRow.Cells(9).Value), "")
        End If

        Select Case (DG.CurrentCell.ColumnIndex)

            Case 1 'data  dita

            Case 2 '  cmb konto balance

            Case 3

            Case 4

            Case 5

            Case 6 ' pershkrimi

        End Select
    End Sub

End Class
