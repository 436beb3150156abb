' Option Compare Text makes every string comparison in this file case-insensitive, including the
' language codes, the formula tokens and the Select Case in Zak_Vlera. The code loads three kinds
' of annex rows for one filing into their grids and fills the thirty-two numeric editors a1..a32
' from formula strings held in f1..f32. _KtheVlereneAOP evaluates a formula, drawing on Zak_Vlera
' for prefix sums from zaklucen_list and on other editors for earlier results. Refresh_TeDhenat
' runs the formulas in numeric order, so one result can feed a later one. The remaining handlers
' confirm closing, open a balance list form and check the entries.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions

Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the 'ZAL' annex rows for filing fidja into DG_Zal. Rows already in the grid are not
    ''' removed.
    ''' </summary>
    Public Sub _mbush_update_shtojc_zaliha(ByVal fidja As String)

        Dim dt_stoka As New DataTable
        ' There is no ORDER BY, so rows arrive in whatever order the database returns them.
        Dim selectSQL As String = "SELECT ddv_priav_shtojc_RBR, ddv_priav_shtojc_EDB, ddv_priav_shtojc_NAZIV, ddv_priav_shtojc_IZNOS, ddv_priav_shtojc_DDV, ddv_priav_shtojc_DATUMPLAC FROM fin_ddv_prijava_shtojc WHERE ddv_priav_shtojc_FID = @fid AND ddv_priav_shtojc_TIP = 'ZAL';"

        Try
            Dim adapter As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            dt_stoka.Clear()

            adapter = New MySqlDataAdapter(selectSQL, conn)
            adapter.SelectCommand.Parameters.AddWithValue("@fid", fidja)
            adapter.Fill(dt_stoka)
            conn.Close()
            End Using
            Dim i As Integer
            ' Each query row i is inserted at grid index i. New rows go to the top in query order
            ' and push any existing rows down.
            For i = 0 To dt_stoka.Rows.Count - 1
                DG_Zal.Rows.Insert(i)

                ' Columns map by position: grid column k gets select-list column k. Reordering the
                ' SELECT list therefore shifts what each grid column shows.
                DG_Zal.Item(0, i).Value = dt_stoka.Rows(i).Item(0)
                DG_Zal.Item(1, i).Value = dt_stoka.Rows(i).Item(1)
                DG_Zal.Item(2, i).Value = dt_stoka.Rows(i).Item(2)
                DG_Zal.Item(3, i).Value = dt_stoka.Rows(i).Item(3)
                DG_Zal.Item(4, i).Value = dt_stoka.Rows(i).Item(4)
                DG_Zal.Item(5, i).Value = dt_stoka.Rows(i).Item(5)

            Next
        Catch ex As Exception
            ' The full exception text is shown. Rows inserted before the failure stay in the grid.
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Same flow as the 'ZAL' loader, but for 'IPDO' rows into DG_IPDO. It takes number and date in
    ''' place of tax and payment date, so the grid must have at least six columns in this order.
    ''' </summary>
    Public Sub _mbush_update_shtojc_IPDO(ByVal fidja As String)

        Dim dt_stoka As New DataTable
        ' The vbTab pieces are only whitespace to MySQL and do not change the query.
        Dim selectSQL As String = "SELECT " & vbTab & "ddv_priav_shtojc_RBR, " & vbTab & "ddv_priav_shtojc_EDB, " & vbTab & "ddv_priav_shtojc_NAZIV, " & vbTab & "ddv_priav_shtojc_BROJ, " & vbTab & "ddv_priav_shtojc_DATUM, " & vbTab & "ddv_priav_shtojc_IZNOS FROM " & vbTab & "fin_ddv_prijava_shtojc WHERE ddv_priav_shtojc_FID = @fid AND ddv_priav_shtojc_TIP = 'IPDO';"

        Try
            Dim adapter As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            dt_stoka.Clear()

            adapter = New MySqlDataAdapter(selectSQL, conn)
            adapter.SelectCommand.Parameters.AddWithValue("@fid", fidja)
            adapter.Fill(dt_stoka)
            conn.Close()
            End Using
            Dim i As Integer
            For i = 0 To dt_stoka.Rows.Count - 1
                DG_IPDO.Rows.Insert(i)

                DG_IPDO.Item(0, i).Value = dt_stoka.Rows(i).Item(0)
                DG_IPDO.Item(1, i).Value = dt_stoka.Rows(i).Item(1)
                DG_IPDO.Item(2, i).Value = dt_stoka.Rows(i).Item(2)
                DG_IPDO.Item(3, i).Value = dt_stoka.Rows(i).Item(3)
                DG_IPDO.Item(4, i).Value = dt_stoka.Rows(i).Item(4)
                DG_IPDO.Item(5, i).Value = dt_stoka.Rows(i).Item(5)

            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' 'IPDOP' variant: the same six columns as IPDO plus DDV, so DG_IPDO_P needs seven columns.
    ''' </summary>
    Public Sub _mbush_update_shtojc_IPDOP(ByVal fidja As String)

        Dim dt_stoka As New DataTable
        Dim selectSQL As String = "SELECT " & vbTab & "ddv_priav_shtojc_RBR, " & vbTab & "ddv_priav_shtojc_EDB, " & vbTab & "ddv_priav_shtojc_NAZIV, " & vbTab & "ddv_priav_shtojc_BROJ, " & vbTab & "ddv_priav_shtojc_DATUM, " & vbTab & "ddv_priav_shtojc_IZNOS, ddv_priav_shtojc_DDV FROM " & vbTab & "fin_ddv_prijava_shtojc WHERE ddv_priav_shtojc_FID = @fid AND ddv_priav_shtojc_TIP = 'IPDOP';"

        Try
            Dim adapter As MySqlDataAdapter
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            dt_stoka.Clear()

            adapter = New MySqlDataAdapter(selectSQL, conn)
            adapter.SelectCommand.Parameters.AddWithValue("@fid", fidja)
            adapter.Fill(dt_stoka)
            conn.Close()
            End Using
            Dim i As Integer
            For i = 0 To dt_stoka.Rows.Count - 1
                DG_IPDO_P.Rows.Insert(i)

                DG_IPDO_P.Item(0, i).Value = dt_stoka.Rows(i).Item(0)
                DG_IPDO_P.Item(1, i).Value = dt_stoka.Rows(i).Item(1)
                DG_IPDO_P.Item(2, i).Value = dt_stoka.Rows(i).Item(2)
                DG_IPDO_P.Item(3, i).Value = dt_stoka.Rows(i).Item(3)
                DG_IPDO_P.Item(4, i).Value = dt_stoka.Rows(i).Item(4)
                DG_IPDO_P.Item(5, i).Value = dt_stoka.Rows(i).Item(5)
                DG_IPDO_P.Item(6, i).Value = dt_stoka.Rows(i).Item(6)
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub


    ''' <summary>
    ''' The close button goes through Exiti, so the form never closes without confirmation.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Exiti()
    End Sub

    ''' <summary>
    ''' Asks in the user's language whether to leave without saving and closes the form only on Yes.
    ''' On No nothing happens.
    ''' </summary>
    Public Sub Exiti()
        Dim qShifra As Byte = 0

        ' Any code other than mk, sq or tr falls through to the same Macedonian prompt as "mk".
        If _gjuha() = "mk" Then


            Dim result As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then
                qShifra = 1
            Else
                qShifra = 0
            End If

        ElseIf _gjuha() = "sq" Then
            Dim result As DialogResult = MessageBox.Show("Jeni të sigurtë se dëshironi të dilni nga kjo dritare ? ", "KUJDES !!!!", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then
                qShifra = 1
            Else
                qShifra = 0
            End If

        ElseIf _gjuha() = "tr" Then

            Dim result As DialogResult = MessageBox.Show("Verileri kaydetmeden çıkış yapmak istediğinizden emin misiniz??", "DIKKAT !!!!", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then
                qShifra = 1
            Else
                qShifra = 0
            End If

        Else
            Dim result As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
            If result = System.Windows.Forms.DialogResult.Yes Then
                qShifra = 1
            Else
                qShifra = 0
            End If

        End If
        ' qShifra is 1 only after a Yes. Case 0 is deliberately empty, so the form stays open.
        Select Case qShifra

            Case 1

                Me.Close()


            Case 0
        End Select


    End Sub
    ''' <summary>
    ''' Passes the period chosen in the two date pickers.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Zaklucen(cmb_OD.Value, cmb_Do.Value)
    End Sub

    ''' <summary>
    ''' Opens a new, non-modal Fin_Zaklucen_List_Stavki window for the given period. Each call opens
    ''' another window.
    ''' </summary>
    Public Sub Zaklucen(Oddatum As Date, DoDatum As Date)

        ' The shared globals are written before the child form is built, so anything else that
        ' reads them sees this period.
        globDataPrej = Oddatum
        globDataDeri = DoDatum

        ' The other parameters are fixed: type 0, an empty sub-analytic value, rate 1 and currency
        ' "DEN".
        Dim fhm As New Fin_Zaklucen_List_Stavki()
        fhm.Par_llojzaklucni = 0
        fhm.Par_SubAnal = ""
        fhm.Par_DataPrej = globDataPrej
        fhm.Par_DataDeri = globDataDeri
        fhm.Par_Kurs = 1
        fhm.Par_Valuta = "DEN"
        fhm.Show()

    End Sub
    ''' <summary>
    ''' Recomputes every aN editor from the formula text in the matching fN control.
    ''' </summary>
    Public Sub Refresh_TeDhenat()

        ' Order matters because a "P" token reads another editor's current value. If f5 is "P3 +
        ' P7", a3 has already been recomputed here, but a7 still holds its value from before this
        ' refresh.
        a1.Value = _KtheVlereneAOP(f1.Text)
        a2.Value = _KtheVlereneAOP(f2.Text)
        a3.Value = _KtheVlereneAOP(f3.Text)
        a4.Value = _KtheVlereneAOP(f4.Text)
        a5.Value = _KtheVlereneAOP(f5.Text)
        a6.Value = _KtheVlereneAOP(f6.Text)
        a7.Value = _KtheVlereneAOP(f7.Text)
        a8.Value = _KtheVlereneAOP(f8.Text)
        a9.Value = _KtheVlereneAOP(f9.Text)
        a10.Value = _KtheVlereneAOP(f10.Text)
        a11.Value = _KtheVlereneAOP(f11.Text)
        a12.Value = _KtheVlereneAOP(f12.Text)
        a13.Value = _KtheVlereneAOP(f13.Text)
        a14.Value = _KtheVlereneAOP(f14.Text)
        a15.Value = _KtheVlereneAOP(f15.Text)
        a16.Value = _KtheVlereneAOP(f16.Text)
        a17.Value = _KtheVlereneAOP(f17.Text)
        a18.Value = _KtheVlereneAOP(f18.Text)
        a19.Value = _KtheVlereneAOP(f19.Text)
        a20.Value = _KtheVlereneAOP(f20.Text)
        a21.Value = _KtheVlereneAOP(f21.Text)
        a22.Value = _KtheVlereneAOP(f22.Text)
        a23.Value = _KtheVlereneAOP(f23.Text)
        a24.Value = _KtheVlereneAOP(f24.Text)
        a25.Value = _KtheVlereneAOP(f25.Text)
        a26.Value = _KtheVlereneAOP(f26.Text)
        a27.Value = _KtheVlereneAOP(f27.Text)
        a28.Value = _KtheVlereneAOP(f28.Text)
        a29.Value = _KtheVlereneAOP(f29.Text)
        a30.Value = _KtheVlereneAOP(f30.Text)
        a31.Value = _KtheVlereneAOP(f31.Text)
        a32.Value = _KtheVlereneAOP(f32.Text)


    End Sub
    ''' <summary>
    ''' Turns a whitespace-separated formula into a DataTable expression and evaluates it. For
    ''' example, "( 1200PD - 1200PP ) * 2", with sums 500 and 200, becomes "(500-200)*2" and
    ''' evaluates to 600, which is then passed through Funkcionet_Perbashketa.rumb.
    ''' </summary>
    Public Function _KtheVlereneAOP(ByVal _F As String) As Double
        Dim Podatok As String = ""
        Dim input As String = _F
        Dim SplitString() As String
        ' Tokens must be separated by whitespace. "P1+P2" stays a single token, goes to the "P"
        ' branch as position "1+P2", finds no control and becomes 0.
        Dim pattern As String = "\s+"
        SplitString = Regex.Split(input, pattern)

        ' Holds the translated tokens. It starts empty and grows by one for each kept token.
        Dim _np_(-1) As String
        For i = 0 To SplitString.Length - 1

            ' Operators and parentheses are copied unchanged. Nothing else is recognised as an
            ' operator.
            If SplitString(i) = "(" Or SplitString(i) = ")" Or SplitString(i) = "+" Or SplitString(i) = "-" Or SplitString(i) = "*" Or SplitString(i) = "/" Then
                Array.Resize(_np_, _np_.Length + 1)
                _np_(_np_.Length - 1) = SplitString(i)
            Else

                ' Numeric literals are copied as typed. The expression evaluator reads them with a
                ' dot as the decimal point.
                If IsNumeric(SplitString(i)) Then
                    Array.Resize(_np_, _np_.Length + 1)
                    _np_(_np_.Length - 1) = SplitString(i)
                Else

                    ' Tokens shorter than two characters that are not operators or numbers are
                    ' dropped. The empty strings Regex.Split yields for leading or trailing
                    ' whitespace are dropped the same way. The suffix tests run before the "P"
                    ' prefix test, so "P12PD" is account "P12" with PD.
                    If SplitString(i).Length < 2 Then

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "PD" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)
                        ' Invariant formatting keeps a dot as the decimal point, as the expression
                        ' evaluator expects, whatever the user's culture.
                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "PD").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "PP" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "PP").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "TD" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "TD").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "TP" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "TP").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "VD" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "VD").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "VP" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "VP").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "SD" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "SD").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(SplitString(i).Length - 2) = "SP" Then
                        Array.Resize(_np_, _np_.Length + 1)
                        Podatok = SplitString(i).Substring(0, SplitString(i).Length - 2)

                        _np_(_np_.Length - 1) = Zak_Vlera(Podatok, "SP").ToString(System.Globalization.CultureInfo.InvariantCulture)

                    ElseIf SplitString(i).Substring(0, 1) = "P" Then
                        ' The rest of the token after "P" names the editor: "P3" reads a3. The
                        ' search covers nested controls too.
                        Array.Resize(_np_, _np_.Length + 1)

                        Dim Pozicija As String = SplitString(i).Substring(1, SplitString(i).Length - 1)

                        ' Exactly one match is required. No match, or more than one, gives 0.
                        If Me.Controls.Find("a" & Pozicija, True).Count = 1 Then
                            Dim Ed As Infragistics.Win.UltraWinEditors.UltraNumericEditor = Me.Controls.Find("a" & Pozicija, True)(0)
                            _np_(_np_.Length - 1) = Convert.ToString(Ed.Value, System.Globalization.CultureInfo.InvariantCulture)
                        Else
                            ' The integer 0 is stored as the string "0".
                            _np_(_np_.Length - 1) = 0
                        End If

                    End If

                End If

            End If
        Next

        ' Tokens are joined with no separators. This is valid for the evaluator because each token
        ' is a complete operand or operator.
        Dim vlesa As String = ""
        For j = 0 To _np_.Length - 1
            vlesa = vlesa & _np_(j)
        Next

        Dim masu As Double

        Try
            Dim dt_2 As New DataTable
            ' A fresh empty DataTable serves only as the expression evaluator.
            masu = Convert.ToDouble(dt_2.Compute(vlesa, Nothing))
            _KtheVlereneAOP = Funkcionet_Perbashketa.rumb(masu)
        Catch ex As Exception
            ' An empty or malformed expression gives 0. Only the evaluation is inside the Try, so
            ' database errors from Zak_Vlera reach the caller.
            _KtheVlereneAOP = 0

        End Try

    End Function


    ''' <summary>
    ''' Sums one of eight zaklucen_list amount columns over every row whose account starts with
    ''' konto. For example, konto "12" covers accounts "120" and "1200". TekPred picks the column:
    ''' PD/PP are opening debit/credit, TD/TP current, VD/VP total, SD/SP balance.
    ''' </summary>
    Private Function Zak_Vlera(ByVal konto As String, TekPred As String) As Double
        Dim Dadaset As New DataSet()
        Dim DbZaklucenList As New MySqlConnection(My.Settings.DBConnStr)

        ' An aggregate with no GROUP BY returns one row. SUM over no matching rows gives NULL. A
        ' "%" or "_" inside konto acts as a LIKE wildcard.
        Dim sqlquery As String = "SELECT Sum(zaklucen_list.Zakl_List_Poc_Dolzi), Sum(zaklucen_list.Zakl_List_Poc_Pob), Sum(zaklucen_list.Zakl_List_Tek_Dolzi), Sum(zaklucen_list.Zakl_List_Tek_Pob),  Sum(zaklucen_list.Zakl_List_Vkup_Dolzi), Sum(zaklucen_list.Zakl_List_Vkup_Pob),  Sum(zaklucen_list.Zakl_List_Saldo_Dolzi), Sum(zaklucen_list.Zakl_List_Saldo_Pob)  FROM zaklucen_list WHERE  zaklucen_list.Zakl_List_konto LIKE CONCAT(@konto, '%')"

        Dim Adapter As MySqlDataAdapter
        DbZaklucenList.Open()

        Dim _Cmnd As New MySqlCommand
        Adapter = New MySqlDataAdapter(sqlquery, DbZaklucenList)
        Adapter.SelectCommand.Parameters.AddWithValue("@konto", konto)
        ' The table name given here is not used for lookup. Results are read through Tables(0).
        Adapter.Fill(Dadaset, "fin_bilans")
        DbZaklucenList.Close()
        Dim Vlera As Double = 0
        ' Each case maps to one result column, 0 to 7 in select-list order. A NULL sum becomes 0,
        ' and a TekPred outside the eight codes leaves Vlera at 0.
        If Dadaset.Tables(0).Rows.Count > 0 Then
            Select Case TekPred
                Case "PD"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(0)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(0)
                    End If
                Case "PP"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(1)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(1)
                    End If
                Case "TD"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(2)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(2)
                    End If
                Case "TP"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(3)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(3)
                    End If
                Case "VD"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(4)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(4)
                    End If
                Case "VP"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(5)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(5)
                    End If
                Case "SD"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(6)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(6)
                    End If
                Case "SP"
                    If IsDBNull(Dadaset.Tables(0).Rows(0).Item(7)) Then
                        Vlera = 0
                    Else
                        Vlera = Dadaset.Tables(0).Rows(0).Item(7)
                    End If
            End Select
        Else
            Vlera = 0
        End If
        Return Vlera
    End Function

    ''' <summary>
    ''' Runs the entry check and reports a failure in the user's language. On success this handler
    ''' does nothing further.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' kontrollo_Stavki decides validity. Only a False result shows the critical message.
        If Me.kontrollo_Stavki() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

        End If
    End Sub
End Class
