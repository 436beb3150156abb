' Reverses a till sale and handles leaving the sale form. F5_Storno checks the grid, takes one
' document number under type "663102" and writes each filled row back as a negated line through
' incizo_DB. Rows flagged in column 8 also get a negated ETU entry. It then writes one negated
' turnover record and resets the form for the next sale. incizo_DB inserts a line into
' mat_stavki_out_kasa and, when stock tracking is on, moves stock by the sign of the quantity.
' mbush_VetemSave and mbush_VetemFisk sum gross amounts per sales point, and Option Compare Text
' makes the language checks case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Management
Imports Telerik.WinControls

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Does nothing to the data unless Kontrollo returns True; on failure it only shows a warning
    ''' in the interface language.
    ''' </summary>
    Sub F5_Storno()
        If Kontrollo() = False Then
            ' Any language other than "sq" or "tr" gets the Macedonian text, the same as "mk".
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", vbCritical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", vbCritical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", vbCritical, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", vbCritical, "ВНИМАНИЕ !!!")
            End If
        Else

            ' Taken once, so every line, ETU entry and turnover record of this storno carries the
            ' same timestamp.
            Dim DateVar As DateTime = Now
            Dim BrDok As Integer
            ' One document number from Krijo_BrojDok, for type 663102 and this till, is shared by
            ' all lines and by the turnover record below.
            BrDok = Krijo_BrojDok("663102", 0, t_nrarkes.Text)

            ' The same FID goes to every line, every ETU entry and the turnover record, linking
            ' them as one operation.
            Dim FID As String = Krijo_FID()
            If DG.Rows.Count > 0 Then
                For i As Integer = 0 To DG.Rows.Count - 1
                    ' Rows with an empty or Nothing value in column 1 write nothing and are
                    ' skipped.
                    If IsDBNull(DG.Item(1, i).Value) OrElse DG.Item(1, i).Value = Nothing Then
                    Else


                        ' Column 8 is also passed to incizo_DB as the Usluga flag; only rows where
                        ' it is 1 get the extra ETU entry.
                        If DG.Item(8, i).Value = 1 Then 'KAUCI

                            ' Net is gross / (rate/100 + 1) and VAT is gross minus net, all
                            ' negated: with gross 118 in column 5 and rate 18 in column 6, net is
                            ' -100, VAT -18 and gross -118.
                            PRG_Incizo_Mat_Knig_ETU(t_ProdMesto.Text, DateVar, "663102", BrDok, "Kasa Storno: " & BrDok, DateVar, 0, 0, 0, DG.Item(2, i).Value, (DG.Item(5, i).Value / ((DG.Item(6, i).Value / 100) + 1)) * -1, (DG.Item(5, i).Value - DG.Item(5, i).Value / ((DG.Item(6, i).Value / 100) + 1)) * -1, DG.Item(5, i).Value * -1, FID, 1)

                        End If

                        'INCIZO KULIZO ZASEBNA NA ARTIKAL
                        ' A line that fails to save stops the storno here: the lines saved before it
                        ' stay, no turnover is written and the grid keeps its rows.
                        If Not incizo_DB(t_ProdMesto.Text, txt_KlientID.Text, "663102", My.Settings.Firma_Arka, My.Settings.App_user_id, BrDok, DateVar, DG.Item(0, i).Value, DG.Item(12, i).Value, DG.Item(2, i).Value, DG.Item(10, i).Value, DG.Item(3, i).Value * -1, (DG.Item(5, i).Value / DG.Item(3, i).Value) / ((DG.Item(6, i).Value / 100) + 1) * -1, (DG.Item(5, i).Value / DG.Item(3, i).Value) * -1, DG.Item(5, i).Value / ((DG.Item(6, i).Value / 100) + 1) * -1, DG.Item(5, i).Value * -1, DG.Item(8, i).Value, DG.Item(6, i).Value, 0, DateVar, 1, DG.Item(9, i).Value, 0, DG.Item(14, i).Value, DG.Item(15, i).Value, FID, Klient_IDja, NotNull(DG.Item(19, i).Value, "")) Then Exit Sub

                    End If


                Next i
                ' Written once after all rows, with the form total t_gjithsejt negated. It is
                ' skipped when the grid is empty and never reached when a line insert fails.
                incizo_Promet_Out("663102", t_ProdMesto.Text, txt_KlientID.Text, "SF", DateVar, BrDok, " Сторно Благајна / Storno Arka   " & My.Settings.Firma_Arka, "P", 0, t_gjithsejt.Value * -1, FID, My.Settings.App_user_id, DateVar, Klient_IDja)

            End If


            ' Krijo_BrojDok is asked again after the lines are saved, and the field shows whatever
            ' number it now returns.
            t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
            ' The total is copied before the optional zeroing below, so the reversed amount stays
            ' visible as the previous total.
            t_prethodna.Value = t_gjithsejt.Value

            ' With Prg_Kasa_0 set to 1 the total is cleared. Otherwise the reversed total stays on
            ' screen, shown in dark red by the next step.
            If My.Settings.Prg_Kasa_0 = 1 Then
                t_gjithsejt.Value = 0
            End If

            t_gjithsejt.Appearance.ForeColor = Color.DarkRed
            t_rabat_komplet.Value = 0
            ' The panel text joins the current year, the sum of unsaved non-storno lines for this
            ' sales point (from mbush_VetemFisk) and the day of the month, as plain concatenated
            ' text.
            UltraStatusBar1.Panels.Item(4).Text = Now.Year.ToString & mbush_VetemFisk(t_ProdMesto.Text) & CStr(Now.Day)


            txt_KlientEmri.Text = ""
            ' The customer resets to the fixed code 120999 with an empty name, ready for the next
            ' sale.
            txt_KlientID.Text = "120999"

            txt_rabat_Vkupno.Value = 0
            t_rabat_komplet.Value = 0
            ' Clearing the rows happens only after every insert above, because the loop reads its
            ' values from the grid.
            DG.Rows.Clear()

            DG.Select()
            DG.Focus()
            ' Focus returns to column 1 of the first row for the next entry, and _Fshi_temp runs
            ' last.
            DG.CurrentCell = DG.Rows(0).Cells(1)
            _Fshi_temp()

        End If
    End Sub

    ''' <summary>
    ''' Sums gross amounts of lines with Save = 1 and Storno = 0 for one sales point and rounds the
    ''' result through rumb. Returns 0 when nothing matches or the query fails.
    ''' </summary>
    Function mbush_VetemSave(oeja As String) As Double
        Dim SQLL As String = "SELECT Sum(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_IznosSoDDV) FROM mat_stavki_out_kasa WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = 1 AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Storno = 0  AND Mat_Stavki_Out_Kasa_ProdMesto = @oeja; "
        Dim tbl As New DataTable
        Try
            Using MyCon As New MySqlConnection(My.Settings.DBConnStr)
            MyCon.Open()

            Dim MyCmd As New MySqlCommand
            tbl.Clear()
            Dim DA As New MySqlDataAdapter(SQLL, MyCon)
            ' The sales point is bound as a parameter, not pasted into the SQL text.
            DA.SelectCommand.Parameters.AddWithValue("@oeja", oeja)
            DA.Fill(tbl)
            MyCon.Close()
            End Using

        Catch ex As Exception
            ' The full exception text is shown and 0 is returned, so callers cannot tell a failure
            ' from an empty sum.
            MsgBox(ex.ToString)
            Return 0
        End Try

        ' SUM over no matching rows yields one row holding DBNull, which is mapped to 0 here.
        If IsDBNull(tbl.Rows(0).Item(0)) Then
            Return 0
        Else
            Return rumb(tbl.Rows(0).Item(0))
        End If
    End Function


    ''' <summary>
    ''' Same as mbush_VetemSave, except that it sums lines with Save = 0; F5_Storno puts this figure
    ''' into the status bar.
    ''' </summary>
    Function mbush_VetemFisk(oeja As String) As Double
        Dim SQLL As String = "SELECT Sum(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_IznosSoDDV) FROM mat_stavki_out_kasa WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = 0 AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Storno = 0  AND Mat_Stavki_Out_Kasa_ProdMesto = @oeja; "
        Dim tbl As New DataTable
        Try
            Using MyCon As New MySqlConnection(My.Settings.DBConnStr)
            MyCon.Open()

            Dim MyCmd As New MySqlCommand
            tbl.Clear()
            Dim DA As New MySqlDataAdapter(SQLL, MyCon)
            DA.SelectCommand.Parameters.AddWithValue("@oeja", oeja)
            DA.Fill(tbl)
            MyCon.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return 0
        End Try

        ' No matching rows gives DBNull from SUM, which becomes 0 rather than an error.
        If IsDBNull(tbl.Rows(0).Item(0)) Then
            Return 0
        Else
            Return rumb(tbl.Rows(0).Item(0))
        End If
    End Function

    ''' <summary>
    ''' Inserts one till line. The four price and amount fields pass through NUmDec2 with 4 before
    ''' storing. Returns False when the insert failed.
    ''' </summary>
    Function incizo_DB(ProdMesto As String,
              Kupuvac As String,
              TipDok As String,
              BrKasa As Double,
              User As Integer,
              BrDok As Double,
              Datum As DateTime,
              Rbr As Double,
              Sifra As String,
              Naziv As String,
              EdMera As String,
              Kolicina As Double,
              ProCenaBezDDV As Double,
              ProCenaSoDDV As Double,
              IznosBezDDV As Double,
              IznosSoDDV As Double,
              Usluga As Byte,
              DDVStapka As Double,
              Save As Byte,
              DateTimeRec As DateTime,
              Storno As Byte,
              MK As Byte,
              Nacin As Byte,
              RabPosto As Double,
              RabDen As Double,
              FID As String,
              KlientID As Integer,
              Art_Opis As String
              ) As Boolean



        ' A new connection is opened for each line, so each insert and its stock update stand on
        ' their own with no shared transaction.
        Try
            Using MyCon As New MySqlConnection(My.Settings.DBConnStr)
            Dim MyCmd As New MySqlCommand
            Dim SQL1 As String

            SQL1 = "INSERT INTO mat_stavki_out_kasa ( " & _
                "Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Kupuvac, Mat_Stavki_Out_Kasa_TipDok, Mat_Stavki_Out_Kasa_BrKasa, Mat_Stavki_Out_Kasa_User, Mat_Stavki_Out_Kasa_BrDok, Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_Rbr, Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_Naziv, Mat_Stavki_Out_Kasa_EdMera,  " & _
                "Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_ProCenaBezDDV, Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_IznosBezDDV, Mat_Stavki_Out_Kasa_IznosSoDDV, Mat_Stavki_Out_Kasa_Usluga, Mat_Stavki_Out_Kasa_DDVStapka, Mat_Stavki_Out_Kasa_Save, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Kasa_Storno, Mat_Stavki_Out_Kasa_MK, Mat_Stavki_Out_Kasa_Nacin, Mat_Stavki_Out_Kasa_Rabat_Posto, Mat_Stavki_Out_Kasa_Rabat_Den, Mat_Stavki_Out_Kasa_FID, " & _
                "Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis " & _
                " ) " & _
                " VALUES ( " & _
                " @Mat_Stavki_Out_Kasa_ProdMesto, @Mat_Stavki_Out_Kasa_Kupuvac, @Mat_Stavki_Out_Kasa_TipDok, @Mat_Stavki_Out_Kasa_BrKasa, @Mat_Stavki_Out_Kasa_User, @Mat_Stavki_Out_Kasa_BrDok, @Mat_Stavki_Out_Kasa_Datum, @Mat_Stavki_Out_Kasa_Rbr, @Mat_Stavki_Out_Kasa_Sifra, @Mat_Stavki_Out_Kasa_Naziv, @Mat_Stavki_Out_Kasa_EdMera, " & _
                " @Mat_Stavki_Out_Kasa_Kolicina, @Mat_Stavki_Out_Kasa_ProCenaBezDDV, @Mat_Stavki_Out_Kasa_ProCenaSoDDV, @Mat_Stavki_Out_Kasa_IznosBezDDV, @Mat_Stavki_Out_Kasa_IznosSoDDV, @Mat_Stavki_Out_Kasa_Usluga, @Mat_Stavki_Out_Kasa_DDVStapka, @Mat_Stavki_Out_Kasa_Save, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Kasa_Storno, @Mat_Stavki_Out_Kasa_MK, @Mat_Stavki_Out_Kasa_Nacin, @Mat_Stavki_Out_Kasa_Rabat_Posto, @Mat_Stavki_Out_Kasa_Rabat_Den, @Mat_Stavki_Out_Kasa_FID, " & _
                " @Mat_Stavki_Out_Kasa_Kupuvac_ID, @Mat_Stavki_Out_Kasa_Art_Opis " & _
                " ) ;"

            MyCon.Open()

            With MyCmd
                .CommandText = SQL1
                .Connection = MyCon

                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProdMesto", ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac", Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_TipDok", TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrKasa", BrKasa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_User", User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrDok", BrDok)
                ' Dates are sent as formatted text "yyyy-MM-dd HH:mm:ss", so values finer than a
                ' second are dropped.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Datum", Format(Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rbr", Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Sifra", Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Naziv", Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_EdMera", EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kolicina", Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaBezDDV", NUmDec2(ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaSoDDV", NUmDec2(ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosBezDDV", NUmDec2(IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosSoDDV", NUmDec2(IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Usluga", Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_DDVStapka", DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Save", Save)
                ' The record time is the moment of the insert itself, not a value taken from the
                ' caller.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Format(Now, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Storno", Storno)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_MK", MK)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Nacin", Nacin)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rabat_Posto", RabPosto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rabat_Den", RabDen)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_FID", FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac_ID", KlientID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Art_Opis", Art_Opis)

                ' Any exception from the insert or the stock update below lands in the Catch and
                ' returns False.
                .ExecuteNonQuery()
            End With

            ' Stock moves only when Prg_Zaliha_Kasa is 1. A negative quantity (a storno) adds its
            ' absolute value back, so -2 adds 2. Zero or a positive quantity is subtracted.
            If My.Settings.Prg_Zaliha_Kasa = 1 Then
                If Kolicina < 0 Then
                    _Update_Art_Zaliha_plus(ProdMesto, Sifra, Kolicina * -1)
                Else
                    _Update_Art_Zaliha_minus(ProdMesto, Sifra, Kolicina)
                End If
            End If

            ' If the stock update throws, the line has already been inserted yet False is still
            ' returned, so the caller sees a failure for a row that was saved.
            MyCon.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try

        ' Reached only when both the insert and any stock update finished without an exception.
        Return True
    End Function

    ''' <summary>
    ''' Asks the user, in the interface language, whether to close the form without saving.
    ''' </summary>
    Sub DILEXIT()

        ' The tablet display is cleared before the question is asked, so it is cleared even when
        ' the user answers No.
        If My.Settings.Prg_Client_Tablet_Display = 1 Then
            _Delete_art_Tablet()

        End If


        ' Select Case follows Option Compare Text, so "MK" matches "mk". A language outside the
        ' three cases shows no dialog and leaves the form open.
        Select Case _gjuha()
            Case "mk"
                Dim result As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    ' Closing runs the form's normal close handling; nothing is saved here.
                    Me.Close()
                ElseIf result = DialogResult.No Then
                    Exit Sub
                End If
            Case "sq"
                Dim result As DialogResult = MessageBox.Show("Jeni të sigurtë se dëshironi të dilni nga programi. ", "KUJDES !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    Me.Close()
                ElseIf result = DialogResult.No Then
                    Exit Sub
                End If
            Case "tr"
                Dim result As DialogResult = MessageBox.Show("Verileri kaydetmeden çıkmak istediğinize emin misiniz? ", "ÖNLEM !!!!", MessageBoxButtons.YesNo)
                If result = DialogResult.Yes Then
                    Me.Close()
                ElseIf result = DialogResult.No Then
                    Exit Sub
                End If
        End Select

    End Sub


End Class
