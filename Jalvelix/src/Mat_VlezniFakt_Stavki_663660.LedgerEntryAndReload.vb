' Posts an incoming invoice to the financial ledger and reloads its saved item lines into the
' grid. krijo_Nalog turns the form's totals, VAT, cost and base fields into ledger lines, one
' Nalog_stavka call per line. All lines share one order number, date and FID, and the DDVMK flag
' and the PLT_Tip code decide which lines appear. Update_Mbushe_DG is separate: it reads the item
' rows stored under Par_OldFID, copies them into DG and leaves their FID in Stavki_FID. Option
' Compare Text makes string comparisons in this file, including the Select Case on PLT_Tip, ignore
' letter case.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes nothing unless the Prg_Fin_Nalozi setting is 1. BRDOK goes into the descriptions and
    ''' FID is passed to every line so the lines can be tied to this invoice. Every call uses
    ''' document type 100 and the same source label, order number and date, so only account,
    ''' description, amount, side, due date and sub-account differ between lines.
    ''' </summary>
    Public Sub krijo_Nalog(ByVal BRDOK As Integer, ByVal FID As String)

        ' Used only as the Case value that selects the detailed posting branch for DDVMK; it never
        ' changes.
        Dim Debit_Kredit_Validacija As Boolean = True

        If My.Settings.Prg_Fin_Nalozi = 1 Then
            Dim Valuta As Date
            Dim FakturaDatum As Date = cmb_Data.Value
            Dim Datum_Plakjanje, FakDatum As Date

            Dim opis, opis1 As String

            ' The prefix depends on cash payment, and the invoice number and BRDOK are joined with
            ' no separator: invoice text "A-15" with BRDOK 7 gives "Фактура - A-157".
            If Par_PlatenoKesh = 1 Then
                opis = "Фискална - " & txt_Faktura_BR.Text & BRDOK
            Else
                opis = "Фактура - " & txt_Faktura_BR.Text & BRDOK
            End If

            ' opis1 holds only the document number and goes on the total, margin and cost lines,
            ' while opis goes on the VAT, supplier, base and cash lines.
            opis1 = "ПЛТ Бр.: " & BRDOK

            ' The order number is just the invoice month, so an invoice dated 10 March goes under
            ' order 3, the same as any March invoice of any year.
            BR_NALOG = FakturaDatum.Month

            FakDatum = cmb_Data.Value
            ' Due date is the invoice date plus Par_Rok days: 10 March with Par_Rok 30 gives 9
            ' April. Only the supplier lines carry it.
            Datum_Plakjanje = FakDatum.AddDays(Par_Rok)
            Valuta = Datum_Plakjanje

            ' In Visual Basic an empty string equals Nothing here, so a blank account field skips
            ' all posting below except the cash block, which sits outside this check.
            If txt_PR1_konto.Text = Nothing Then
            Else

                ' DDVMK equal to True selects the detailed branch with VAT and base lines per
                ' PLT_Tip; False posts only the total, supplier and margin lines.
                Select Case DDVMK
                    Case Debit_Kredit_Validacija

                        ' Only codes "660" and "663" post lines in this branch; any other code
                        ' posts nothing here, though the cash block still runs.
                        Select Case PLT_Tip
                            Case "660"

                                ' The entered account takes V_Vkupno on side D and is also passed
                                ' as the last argument, as in most lines of this method.
                                Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_PR1_konto.Text, opis1, V_Vkupno.Value, "D", FID, "", txt_PR1_konto.Text)

                                ' Each input VAT amount goes to the 1300xx account whose suffix
                                ' matches the field's rate; zero amounts are skipped, so no
                                ' zero-value lines are written.
                                If txt_Vlezen_5.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "130005", opis, txt_Vlezen_5.Value, "D", FID, "", txt_PR1_konto.Text)
                                End If
                                If txt_Vlezen_10.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "130010", opis, txt_Vlezen_10.Value, "D", FID, "", txt_PR1_konto.Text)
                                End If
                                If txt_Vlezen_18.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "130018", opis, txt_Vlezen_18.Value, "D", FID, "", txt_PR1_konto.Text)
                                End If

                                ' With subanalytics off, the supplier account itself takes the
                                ' total with VAT on side P; with it on, Par_Analitika is the
                                ' account and the supplier account moves to the last argument.
                                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_Dob_Konto.Text, opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Valuta.Date.ToString, "")
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, Par_Analitika, opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Valuta.Date.ToString, txt_Dob_Konto.Text)
                                End If

                                'Category:Marza
                                Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, Par_669Konto, opis1, V_Marza.Value, "P", FID, "", txt_PR1_konto.Text)


                                'Radi 0%
                                If Vkup_Osn0.Value = 0 Then
                                Else
                                    ' Each nonzero base is written twice with the same amount,
                                    ' side D to the 994xxx account and side P to the 999xxx
                                    ' account, so each pair nets to zero.
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994000", opis, Vkup_Osn0.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999000", opis, Vkup_Osn0.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 5%
                                If Vkup_Osn5.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994005", opis, Vkup_Osn5.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999005", opis, Vkup_Osn5.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 10%
                                If Vkup_Osn10.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994010", opis, Vkup_Osn10.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999010", opis, Vkup_Osn10.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 18%
                                If vkup_Osn18.Value = 0 Then
                                    ' Exit Select leaves the PLT_Tip Select; since the 18% pair is
                                    ' the last step of this case, the outcome matches an empty
                                    ' Else.
                                    Exit Select
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994018", opis, vkup_Osn18.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999018", opis, vkup_Osn18.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If
                            ' Writes the same lines as "660" plus the cost lines below; here the
                            ' first account and the supplier account are read through .Value
                            ' instead of .Text.
                            Case "663"

                                Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_PR1_konto.Value, opis1, V_Vkupno.Value, "D", FID, "", txt_PR1_konto.Text)

                                If txt_Vlezen_5.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "130005", opis, txt_Vlezen_5.Value, "D", FID, "", txt_PR1_konto.Text)
                                End If
                                If txt_Vlezen_10.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "130010", opis, txt_Vlezen_10.Value, "D", FID, "", txt_PR1_konto.Text)
                                End If
                                If txt_Vlezen_18.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "130018", opis, txt_Vlezen_18.Value, "D", FID, "", txt_PR1_konto.Text)
                                End If

                                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_Dob_Konto.Value, opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Valuta.Date.ToString, "")
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, Par_Analitika, opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Valuta.Date.ToString, txt_Dob_Konto.Value)
                                End If

                                'Category:Marza
                                Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, Par_669Konto, opis1, V_Marza.Value, "P", FID, "", txt_PR1_konto.Text)
                                'Category:Trosoci Ako ima
                                If V_Vkalk5.Value = 0 Then
                                Else
                                    ' Each nonzero cost amount goes on side P to the 664xxx
                                    ' account whose suffix matches the field's rate.
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "664005", opis1, V_Vkalk5.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If
                                If V_Vkalk10.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "664010", opis1, V_Vkalk10.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If
                                If V_Vkalk18.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "664018", opis1, V_Vkalk18.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 0%
                                If Vkup_Osn0.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994000", opis, Vkup_Osn0.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999000", opis, Vkup_Osn0.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 5%
                                If Vkup_Osn5.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994005", opis, Vkup_Osn5.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999005", opis, Vkup_Osn5.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 10%
                                If Vkup_Osn10.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994010", opis, Vkup_Osn10.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999010", opis, Vkup_Osn10.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                                'Radi 18%
                                If vkup_Osn18.Value = 0 Then
                                Else
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "994018", opis, vkup_Osn18.Value, "D", FID, "", txt_PR1_konto.Text)
                                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "999018", opis, vkup_Osn18.Value, "P", FID, "", txt_PR1_konto.Text)
                                End If

                            Case Else
                        End Select


                    ' No VAT, cost or base lines are written here, and the margin goes to the
                    ' fixed account 669000 instead of Par_669Konto.
                    Case False

                        ' Same total line on side D as the detailed branch.
                        Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_PR1_konto.Text, opis1, V_Vkupno.Value, "D", FID, "", txt_PR1_konto.Text)

                        If My.Settings.Prg_Fin_Subanalitika = 0 Then
                            Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_Dob_Konto.Text, opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Valuta.Date.ToString, "")
                        Else
                            Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, Par_Analitika, opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, Valuta.Date.ToString, txt_Dob_Konto.Text)
                        End If

                        'Category:Marza
                        Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "669000", opis1, V_Marza.Value, "P", FID, "", txt_PR1_konto.Text)


                End Select
            End If

            ' For cash invoices the supplier line is repeated on side D with the same account
            ' choice and amount, and 145900 takes that amount on side P. Here Valuta is passed as
            ' a Date rather than the Date.ToString text used above.
            If Par_PlatenoKesh = 1 Then
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, txt_Dob_Konto.Text, opis, txt_Iznos_Faktura_SoDDB.Value, "D", FID, Valuta, "")
                Else
                    Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, Par_Analitika, opis, txt_Iznos_Faktura_SoDDB.Value, "D", FID, Valuta, txt_Dob_Konto.Text)
                End If

                Call Nalog_stavka(100, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(FakturaDatum), FakturaDatum, "145900", opis, txt_Iznos_Faktura_SoDDB.Value, "P", FID, "", txt_PR1_konto.Text)

            End If

        End If

    End Sub

    ''' <summary>
    ''' The cancel button only calls DILEXIT; this handler itself posts and saves nothing.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Otkazi.Click

        DILEXIT()

    End Sub


    ''' <summary>
    ''' DG is cleared before the query runs, so if the query fails the grid stays empty and the full
    ''' exception text is shown in a message box.
    ''' </summary>
    Sub Update_Mbushe_DG()
        DG.Rows.Clear()
        Dim MysqlAdapterMDG As MySqlDataAdapter
        Dim MyConnectionMDG As MySqlConnection
        Dim TabelaMDG As DataTable
        Dim MySqlCommandMDG As MySqlCommand
        Dim i As Integer = 0

        Dim stavkiSQL As String
        ' The copy loop reads columns by position, so their order matters: items 2 to 24 fill grid
        ' columns 0 to 22, items 25 and 26 become check values and item 27 is the FID. Items 0 and
        ' 1 are selected but not copied.
        stavkiSQL = " SELECT mat_stavki_in.Mat_ST_IN_TipDok, mat_stavki_in.Mat_ST_IN_BrDok, mat_stavki_in.Mat_ST_IN_Rbr, mat_stavki_in.Mat_ST_IN_Sifra, art.Art_Emri,  "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_EdMera, mat_stavki_in.Mat_ST_IN_Kol, mat_stavki_in.Mat_ST_IN_KCenaBezDDV, mat_stavki_in.Mat_ST_IN_KCenaSoDDV, "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_KRabatPos, mat_stavki_in.Mat_ST_IN_KRabatDen, mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_KIznosBezDDV, mat_stavki_in.Mat_ST_IN_KIznosSoDDV, mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_DDVStapka, mat_stavki_in.Mat_ST_IN_MarzaPer, mat_stavki_in.Mat_ST_IN_MarzaDen, mat_stavki_in.Mat_ST_IN_PCenaBezDDV, "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_PCenaSoDDV, mat_stavki_in.Mat_ST_IN_PIznosSoDDV, "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, "
        stavkiSQL = stavkiSQL + " mat_stavki_in.Mat_ST_IN_Oprema, mat_stavki_in.Mat_St_In_Usluga, mat_stavki_in.Mat_ST_IN_FID  "
        stavkiSQL = stavkiSQL + " FROM mat_stavki_in, art "
        ' The inner join on Art_NrIntern drops item rows whose code has no art row, so such rows
        ' never reach the grid.
        stavkiSQL = stavkiSQL + " WHERE art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra AND mat_stavki_in.Mat_ST_IN_FID = @FID ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "


        Try

            MyConnectionMDG = New MySqlConnection(My.Settings.DBConnStr)
            TabelaMDG = New DataTable
            MyConnectionMDG.Open()

            TabelaMDG.Clear()

            MySqlCommandMDG = New MySqlCommand

            MysqlAdapterMDG = New MySqlDataAdapter(stavkiSQL, MyConnectionMDG)
            ' The filter value comes from the Par_OldFID field, not from a parameter, so that
            ' field must be set before this method is called.
            MysqlAdapterMDG.SelectCommand.Parameters.AddWithValue("@FID", Par_OldFID)


            MysqlAdapterMDG.Fill(TabelaMDG)

            ' The connection closes as soon as Fill returns, and the grid is then filled from the
            ' in-memory table.
            MyConnectionMDG.Close()

            If TabelaMDG.Rows.Count > 0 Then
                For i = 0 To TabelaMDG.Rows.Count - 1

                    ' Each row is inserted at index i, so the grid keeps the query's ascending Rbr
                    ' order.
                    DG.Rows.Insert(i)

                    DG.Item(0, i).Value = TabelaMDG.Rows(i).Item(2)
                    DG.Item(1, i).Value = TabelaMDG.Rows(i).Item(3)
                    DG.Item(2, i).Value = TabelaMDG.Rows(i).Item(4)
                    DG.Item(3, i).Value = TabelaMDG.Rows(i).Item(5)
                    DG.Item(4, i).Value = TabelaMDG.Rows(i).Item(6)
                    DG.Item(5, i).Value = TabelaMDG.Rows(i).Item(7)
                    DG.Item(6, i).Value = TabelaMDG.Rows(i).Item(8)
                    DG.Item(7, i).Value = TabelaMDG.Rows(i).Item(9)
                    DG.Item(8, i).Value = TabelaMDG.Rows(i).Item(10)
                    DG.Item(9, i).Value = TabelaMDG.Rows(i).Item(11)
                    DG.Item(10, i).Value = TabelaMDG.Rows(i).Item(12)
                    DG.Item(11, i).Value = TabelaMDG.Rows(i).Item(13)
                    DG.Item(12, i).Value = TabelaMDG.Rows(i).Item(14)
                    DG.Item(13, i).Value = TabelaMDG.Rows(i).Item(15)
                    DG.Item(14, i).Value = TabelaMDG.Rows(i).Item(16)
                    DG.Item(15, i).Value = TabelaMDG.Rows(i).Item(17)
                    DG.Item(16, i).Value = TabelaMDG.Rows(i).Item(18)
                    DG.Item(17, i).Value = TabelaMDG.Rows(i).Item(19)
                    DG.Item(18, i).Value = TabelaMDG.Rows(i).Item(20)
                    DG.Item(19, i).Value = TabelaMDG.Rows(i).Item(21)
                    DG.Item(20, i).Value = TabelaMDG.Rows(i).Item(22)
                    DG.Item(21, i).Value = TabelaMDG.Rows(i).Item(23)
                    DG.Item(22, i).Value = TabelaMDG.Rows(i).Item(24)

                    ' Items 25 and 26 become grid check values: 0 gives False and any other number
                    ' gives True.
                    If TabelaMDG.Rows(i).Item(25) = 0 Then
                        DG.Item(23, i).Value = False
                    Else
                        DG.Item(23, i).Value = True
                    End If

                    If TabelaMDG.Rows(i).Item(26) = 0 Then
                        DG.Item(24, i).Value = False
                    Else
                        DG.Item(24, i).Value = True
                    End If


                    DG.Item(25, i).Value = TabelaMDG.Rows(i).Item(27)

                    ' Overwritten on each row, but every row passed the same FID filter, so it
                    ' ends up holding that FID; with no rows it keeps its old value.
                    Stavki_FID = TabelaMDG.Rows(i).Item(27)

                Next

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ' The check covers a failure before the connection object was assigned, in which case
            ' the variable is still Nothing.
            If MyConnectionMDG IsNot Nothing Then MyConnectionMDG.Close()
        End Try


    End Sub


End Class
