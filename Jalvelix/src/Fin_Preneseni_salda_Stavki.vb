' Loads the saved opening-balance rows into an editable grid, takes the entry date from the first
' saved row, and keeps a debit and credit total under the grid. On save, Snimi_Salda checks each
' live row's account and the balance before touching the database. Only then does it delete all
' saved rows and insert the grid's rows in one transaction. Lexo_Salda, Vkupno and Snimi_Salda are
' Shared and take the table as a parameter, so they work without the form.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The opening balances (fin_stav_presaldo) entered as one opening entry: account, sub-account,
''' description, debit and credit per row, on one date. Сними replaces the saved rows with the
''' grid's when every account stands in the chart and debit equals credit.
''' </summary>
Partial Public Class Fin_Preneseni_salda_Stavki
    Inherits System.Windows.Forms.Form

    Dim DT As DataTable

    Private Sub Fin_Preneseni_salda_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DT = Lexo_Salda()
        ' The date comes from the first row only. With no rows or a null date it falls back to 1
        ' January of the working year, or of the current year when that setting isn't numeric.
        If DT.Rows.Count > 0 AndAlso Not IsDBNull(DT.Rows(0)("Датум")) Then
            txt_Datum.Value = CDate(DT.Rows(0)("Датум"))
        Else
            txt_Datum.Value = New Date(If(IsNumeric(My.Settings.Prg_Rabotna_Godina), CInt(My.Settings.Prg_Rabotna_Godina), Today.Year), 1, 1)
        End If
        ' The date column is dropped after it has been read so it can't be edited per row.
        ' Snimi_Salda writes the single date from txt_Datum onto every row instead.
        DT.Columns.Remove("Датум")
        DG.DataSource = DT
        Shumat()
    End Sub

    Friend Shared Function Lexo_Salda() As DataTable
        Dim T As New DataTable
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As New MySqlDataAdapter("SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID AS Конто, Fin_Stav_PocSaldo_SubAnal AS Субаналитика, Fin_Stav_PocSaldo_Opis AS Опис, " &
                                           "Fin_Stav_PocSaldo_Dolzi AS Должи, Fin_Stav_PocSaldo_Pobaruva AS Побарува, Fin_Stav_PocSaldo_Datum_evid AS Датум " &
                                           "FROM fin_stav_presaldo ORDER BY Fin_Stav_PocSaldo_Nr_rend, Fin_Stav_PocSaldo_ID", CONN)
            DA.Fill(T)
        End Using
        Return T
    End Function

    ''' <summary>Debit and credit totals of the rows that aren't deleted: {debit, credit}.</summary>
    Friend Shared Function Vkupno(ByVal T As DataTable) As Double()
        Dim d As Double = 0, p As Double = 0
        For Each R As DataRow In T.Rows
            ' Rows deleted in the grid stay in the table marked Deleted until saved, and reading
            ' their fields would throw. They are skipped here and in Snimi_Salda.
            If R.RowState = DataRowState.Deleted Then Continue For
            d += Val(NotNull(R("Должи"), 0).ToString)
            p += Val(NotNull(R("Побарува"), 0).ToString)
        Next
        ' Rounding to cents lets the caller compare the two sums with =. For example, 0.1 + 0.2
        ' sums to 0.30000000000000004 but rounds to 0.3, which matches a credit of 0.3.
        Return New Double() {Math.Round(d, 2), Math.Round(p, 2)}
    End Function

    ''' <summary>
    ''' Checks and writes the rows as the opening entry of datum (type 0, number 0); "" when saved,
    ''' else the message that stopped it.
    ''' </summary>
    Friend Shared Function Snimi_Salda(ByVal T As DataTable, ByVal datum As Date) As String
        For Each R As DataRow In T.Rows
            If R.RowState = DataRowState.Deleted Then Continue For
            Dim konto As String = NotNull(R("Конто"), "").ToString
            If Not IsNumeric(konto) OrElse Not Par_Promena_Konto.Konto_Postoi(konto) Then
                Return "Ве молиме напишете валиден Конто број од контен План.  (" & konto & ")"
            End If
        Next
        Dim v() As Double = Vkupno(T)
        ' Both checks run before the connection opens, so a refused entry leaves the saved rows
        ' untouched.
        If v(0) <> v(1) Then Return "Налогот не е балансиран: Должи " & Format(v(0), "#,##0.00") & " / Побарува " & Format(v(1), "#,##0.00")
        Using CONN As New MySqlConnection(My.Settings.DBConnStr)
            CONN.Open()
            ' The DELETE and every INSERT share this transaction. If any statement throws, the
            ' transaction is disposed without Commit and rolled back, so the old rows remain.
            Using TR As MySqlTransaction = CONN.BeginTransaction()
                Dim DEL As New MySqlCommand("DELETE FROM fin_stav_presaldo", CONN, TR)
                DEL.ExecuteNonQuery()
                Dim rb As Integer = 0
                For Each R As DataRow In T.Rows
                    If R.RowState = DataRowState.Deleted Then Continue For
                    ' rb numbers the rows 1, 2, 3 in table order. Lexo_Salda sorts by this number,
                    ' so the next load shows the rows in the same order.
                    rb += 1
                    Dim INS As New MySqlCommand("INSERT INTO fin_stav_presaldo (Fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_Datum_evid, Fin_Stav_PocSaldo_Datum_nal, Fin_Stav_PocSaldo_Dolzi, " &
                                                "Fin_Stav_PocSaldo_KonPlan_Anal_ID, Fin_Stav_PocSaldo_KontoKomplet, Fin_Stav_PocSaldo_Opis, Fin_Stav_PocSaldo_Pobaruva, Fin_Stav_PocSaldo_SubAnal, " &
                                                "Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_tip_nal_emri, Fin_Stav_PocSaldo_Nr_rend) " &
                                                "VALUES (0, @datum, @datum, @dolzi, @konto, @komplet, @opis, @pob, @sub, 0, 'ПРЕНЕСЕНИ САЛДА', @rb)", CONN, TR)
                    Dim konto As String = R("Конто").ToString
                    Dim subAnal As String = NotNull(R("Субаналитика"), "").ToString
                    INS.Parameters.AddWithValue("@datum", datum.Date)
                    INS.Parameters.AddWithValue("@dolzi", Val(NotNull(R("Должи"), 0).ToString))
                    INS.Parameters.AddWithValue("@konto", konto)
                    ' The full account is the account followed by the sub-account. For example,
                    ' 120000 with sub-account 05 gives 12000005, and an empty sub-account leaves
                    ' 120000.
                    INS.Parameters.AddWithValue("@komplet", konto & subAnal)
                    INS.Parameters.AddWithValue("@opis", NotNull(R("Опис"), "").ToString)
                    INS.Parameters.AddWithValue("@pob", Val(NotNull(R("Побарува"), 0).ToString))
                    INS.Parameters.AddWithValue("@sub", subAnal)
                    INS.Parameters.AddWithValue("@rb", rb)
                    INS.ExecuteNonQuery()
                Next
                TR.Commit()
            End Using
        End Using
        Return ""
    End Function

    Private Sub Shumat()
        Dim v() As Double = Vkupno(DT)
        lbl_shuma.Text = "Должи : " & Format(v(0), "#,##0.00") & "   Побарува : " & Format(v(1), "#,##0.00") & "   Разлика : " & Format(v(0) - v(1), "#,##0.00")
    End Sub

    Private Sub DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Shumat()
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' Commits the cell still being edited so its value is included in the check and the save.
        DG.EndEdit()
        Try
            Dim greska As String = Snimi_Salda(DT, txt_Datum.Value)
            If greska <> "" Then
                MsgBox(greska, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
