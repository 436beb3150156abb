' Builds a grid in DG2 of synthetic accounts grouped under their classes, and opens an account
' card report for a selected row. Mbush_Klasa_Sintetika first appends one row per synthetic code
' that has any non-zero total, then inserts a highlighted class header above the first row of each
' class. RadMenuItem12_Click sets the closing-list mode and triggers that fill.
' ContextMenuStrip1_Click takes column 3 of the current DG2 row, runs krijosaldo_ODDO for the
' form's date range and passes a query over saldo_konto_new to the print form. Option Compare Text
' makes string comparisons here case-insensitive.
Option Compare Text

Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data
Imports MySql.Data.MySqlClient


Partial Public Class Fin_Zaklucen_List_Stavki
    Inherits System.Windows.Forms.Form


    Private Sub ContextMenuStrip1_Click(sender As System.Object, e As System.EventArgs) Handles ContextMenuStrip1.Click
        ' With no rows there is no current row whose column 3 could be read.
        If DG2.Rows.Count <= 0 Then
            Exit Sub
        End If

        ' Runs for the selected row's account and the Par_DataPrej..Par_DataDeri range before the
        ' report is opened, because the report query reads saldo_konto_new.
        Call Funkcionet_Perbashketa.krijosaldo_ODDO(DG2.Item(3, DG2.CurrentRow.Index).Value, Par_DataPrej, Par_DataDeri)
        ' Each amount column is divided by Par_Kurs inside the SQL text, so "2" gives
        ' (Saldo_Konto_Dolzi / 2); the value is pasted in verbatim and must read as a number to
        ' SQL.
        Dim kursi As String = " / " & Par_Kurs
        Dim MyRPT_SQL As String = "SELECT saldo_konto_new.Saldo_Konto_ID, saldo_konto_new.Saldo_Konto_Konto, saldo_konto_new.Saldo_Konto_Emri, " & _
                                            "saldo_konto_new.Saldo_Konto_Datum, saldo_konto_new.Saldo_Konto_TipNal, saldo_konto_new.Saldo_Konto_BrNal, " & _
                                            "saldo_konto_new.Saldo_Konto_Opis, (Saldo_Konto_Dolzi " & kursi & ") as Saldo_Konto_Dolzi, (Saldo_Konto_Pobaruva " & kursi & ") as Saldo_Konto_Pobaruva, " & _
                                             "(Saldo_Konto_Saldo " & kursi & ") as Saldo_Konto_Saldo " & _
                                     "FROM saldo_konto_new ORDER BY saldo_konto_new.Saldo_Konto_Datum ASC"

        ' ShowDialog blocks until the print form closes, so the date range and query set above are
        ' in place before it loads.
        Dim f As New MatEX_Prodazba_Print
        f.Par_llojPrint = "Fin_Kartica_Konto"
        f.par_DatumOD = Par_DataPrej
        f.par_DatumDO = Par_DataDeri
        f.Par_RPT_SQL = MyRPT_SQL
        f.ShowDialog()
    End Sub

    Private Sub RadMenuItem12_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem12.Click

        ' Columns 0-4 are shown here, but Mbush_Klasa_Sintetika then hides columns 1, 3 and 4
        ' again.
        Par_llojzaklucni = "13"
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = True
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = True
        DG2.Columns(4).Visible = True

        DG2.Rows.Clear()
        Mbush_Klasa_Sintetika()

    End Sub

    ''' <summary>
    ''' Clears and refills DG2 in two passes: synthetic rows in ascending code order, then class
    ''' header rows inserted into that list.
    ''' </summary>
    Public Sub Mbush_Klasa_Sintetika()
        DG2.Columns(0).Visible = True
        DG2.Columns(1).Visible = False
        DG2.Columns(2).Visible = True
        DG2.Columns(3).Visible = False
        DG2.Columns(4).Visible = False

        Dim dijt As Double
        Dim kredit As Double

        Dim jj As Integer
        jj = 0
        DG2.Rows.Clear()

        'Mbush Sintetiken
        Dim sqlstring As String = "SELECT konplan_sint.Sint_ID_Kod FROM konplan_sint ORDER BY konplan_sint.Sint_ID_Kod ASC"
        Dim konekcioni As New MySqlConnection(My.Settings.DBConnStr)
        Dim tabela As New MySqlDataAdapter(sqlstring, konekcioni)
        Dim dt4 As New DataTable
        konekcioni.Open()
        Dim Command2 As New MySqlCommand
        dt4.Clear()
        Try
            tabela.Fill(dt4)
        Finally
            konekcioni.Close()
        End Try

        kredit = 0
        dijt = 0

        ' The fill depends on DG having rows, not DG2; otherwise DG2 stays empty after the clear
        ' above.
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To dt4.Rows.Count - 1

                kredit = 0 : dijt = 0

                ' A code is skipped only when all eight totals (POC, TEK, VKUP and SALDO, each
                ' with D and P) are zero; the six shown totals are then fetched again below.
                If _kthe_Sintetik_Sum_Poc("POC", dt4.Rows(i).Item(0), "D") = 0 And _
                    _kthe_Sintetik_Sum_Poc("POC", dt4.Rows(i).Item(0), "P") = 0 And _
                    _kthe_Sintetik_Sum_Poc("TEK", dt4.Rows(i).Item(0), "D") = 0 And _
                    _kthe_Sintetik_Sum_Poc("TEK", dt4.Rows(i).Item(0), "P") = 0 And _
                    _kthe_Sintetik_Sum_Poc("VKUP", dt4.Rows(i).Item(0), "D") = 0 And _
                    _kthe_Sintetik_Sum_Poc("VKUP", dt4.Rows(i).Item(0), "P") = 0 And _
                    _kthe_Sintetik_Sum_Poc("SALDO", dt4.Rows(i).Item(0), "D") = 0 And _
                    _kthe_Sintetik_Sum_Poc("SALDO", dt4.Rows(i).Item(0), "P") = 0 Then
                    'Nuk me kalo me pjes te rendompun asnje lloje xhirimi per this konto
                    Continue For
                End If

                ' jj equals the number of rows added so far, so each insert appends and the
                ' query's ascending order is kept.
                DG2.Rows.Insert(jj)
                ' The first character of the code becomes the key matched against Klasa_Konto
                ' later; code "402" gives "4".
                DG2.Item(0, jj).Value = dt4.Rows(i).Item(0).ToString.Substring(0, 1)
                DG2.Item(2, jj).Value = dt4.Rows(i).Item(0)
                DG2.Item(5, jj).Value = kthe_Emrin_sintetik(dt4.Rows(i).Item(0))

                DG2.Item(6, jj).Value = _kthe_Sintetik_Sum_Poc("POC", dt4.Rows(i).Item(0), "D")
                DG2.Item(7, jj).Value = _kthe_Sintetik_Sum_Poc("POC", dt4.Rows(i).Item(0), "P")
                DG2.Item(8, jj).Value = _kthe_Sintetik_Sum_Poc("TEK", dt4.Rows(i).Item(0), "D")
                DG2.Item(9, jj).Value = _kthe_Sintetik_Sum_Poc("TEK", dt4.Rows(i).Item(0), "P")
                DG2.Item(10, jj).Value = _kthe_Sintetik_Sum_Poc("VKUP", dt4.Rows(i).Item(0), "D")
                DG2.Item(11, jj).Value = _kthe_Sintetik_Sum_Poc("VKUP", dt4.Rows(i).Item(0), "P")

                ' The net of columns 10 and 11 goes to one side only: D 500 and P 200 gives 300 in
                ' column 12 and 0 in 13. Equal totals leave both at the zero set at the loop
                ' start.
                If (DG2.Item(10, jj).Value - DG2.Item(11, jj).Value) > 0 Then
                    dijt = DG2.Item(10, jj).Value - DG2.Item(11, jj).Value
                    kredit = 0
                ElseIf (DG2.Item(11, jj).Value - DG2.Item(10, jj).Value) > 0 Then
                    kredit = DG2.Item(11, jj).Value - DG2.Item(10, jj).Value
                    dijt = 0
                End If
                DG2.Item(12, jj).Value = dijt
                DG2.Item(13, jj).Value = kredit
                jj += 1
            Next
            'Mbush Klasen e kontos
            sqlstring = "SELECT konplan_klasa.Klasa_Konto, konplan_klasa.Klasa_Emri FROM konplan_klasa ORDER BY konplan_klasa.Klasa_Konto ASC"
            Dim konekcioni_Klasa As New MySqlConnection(My.Settings.DBConnStr)
            Dim tabela_Klasa As New MySqlDataAdapter(sqlstring, konekcioni_Klasa)
            Dim dt_Klasa As New DataTable
            konekcioni_Klasa.Open()
            dt_Klasa.Clear()
            Try
                tabela_Klasa.Fill(dt_Klasa)
            Finally
                konekcioni_Klasa.Close()
            End Try

            Dim Kls_Koduse As String = ""
            ' Because rows are sorted by code, the first row matching a class starts its group.
            ' The header is inserted there and pushes the group down. A class with no listed
            ' synthetic rows gets no header.
            For i As Integer = 0 To dt_Klasa.Rows.Count - 1
                Kls_Koduse = dt_Klasa.Rows(i).Item(0)
                For ii As Integer = 0 To DG2.Rows.Count - 1
                    If Kls_Koduse = DG2.Item(0, ii).Value Then

                        kredit = 0 : dijt = 0
                        DG2.Rows.Insert(ii)
                        DG2.Item(0, ii).Value = Kls_Koduse
                        DG2.Item(5, ii).Value = kthe_Emrin_Klasa(dt_Klasa.Rows(i).Item(0))

                        DG2.Item(6, ii).Value = _kthe_Klasa_Sum_Poc("POC", dt_Klasa.Rows(i).Item(0), "D")
                        DG2.Item(7, ii).Value = _kthe_Klasa_Sum_Poc("POC", dt_Klasa.Rows(i).Item(0), "P")
                        DG2.Item(8, ii).Value = _kthe_Klasa_Sum_Poc("TEK", dt_Klasa.Rows(i).Item(0), "D")
                        DG2.Item(9, ii).Value = _kthe_Klasa_Sum_Poc("TEK", dt_Klasa.Rows(i).Item(0), "P")
                        DG2.Item(10, ii).Value = _kthe_Klasa_Sum_Poc("VKUP", dt_Klasa.Rows(i).Item(0), "D")
                        DG2.Item(11, ii).Value = _kthe_Klasa_Sum_Poc("VKUP", dt_Klasa.Rows(i).Item(0), "P")

                        ' Same one-sided split as for synthetic rows, using the class totals.
                        If (DG2.Item(10, ii).Value - DG2.Item(11, ii).Value) > 0 Then
                            dijt = DG2.Item(10, ii).Value - DG2.Item(11, ii).Value
                            kredit = 0
                        ElseIf (DG2.Item(11, ii).Value - DG2.Item(10, ii).Value) > 0 Then
                            kredit = DG2.Item(11, ii).Value - DG2.Item(10, ii).Value
                            dijt = 0
                        End If

                        DG2.Item(12, ii).Value = dijt
                        DG2.Item(13, ii).Value = kredit

                        DG2.Rows(ii).DefaultCellStyle.BackColor = Color.LightSalmon

                        Dim myfont As New Font("Microsoft Sans Serif", 10, FontStyle.Bold)
                        DG2.Rows(ii).DefaultCellStyle.Font = myfont

                        ' Needed because the original row now sits at ii+1 with the same column 0
                        ' and would match again, inserting more headers.
                        Exit For
                    End If
                Next
            Next
        End If
    End Sub


End Class
