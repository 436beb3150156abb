' Finishes an outgoing-invoice form: it checks the entered data, posts two ledger rows through
' Promet_Incizo, may create price-adjustment rows in mat_nivelacija, and then opens the print form
' modally before closing itself. Helper queries compute a client's balance from mat_promet, mark
' invoice lines as paid, work out the next document number and check whether a document number is
' already used. Grid handlers copy the current row into the A_ text boxes or delete it and
' recalculate the totals. Option Compare Text makes every string comparison here ignore case,
' including the language, form-type and account-prefix checks.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes every mat_nivelacija row whose Nivel_FID matches. A failure only shows a message
    ''' box, and the caller gets no sign that the delete did not happen.
    ''' </summary>
    Public Sub Delete_Nivelacija_Old(ByVal NIVELACIJA_FID As String)
        Dim StringQuery As String = " DELETE FROM mat_nivelacija WHERE Nivel_FID=@Nivel_FID "
        Dim Cmd As New MySqlCommand
        Try

            Using ConnMy As New MySqlConnection(My.Settings.DBConnStr)
            ConnMy.Open()
            With Cmd
                .CommandText = StringQuery
                .Connection = ConnMy
                .Parameters.AddWithValue("@Nivel_FID", NIVELACIJA_FID)
                .ExecuteNonQuery()
            End With

            ConnMy.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' When Kontrollo returns False, only a warning in the current language is shown. Otherwise,
    ''' work is done only when Par_llojForme is "insertPOS"; any other form type returns without
    ''' doing anything.
    ''' </summary>
    Public Sub _F5()
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци ... ", 16, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Ju lutemi kontrolloni të dhënat ... ", 16, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin ... ", 16, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци ... ", 16, "ВНИМАНИЕ !!!")
            End If
        Else
            If Par_llojForme = "insertPOS" Then

                Dim Tip_Dok As String = ""
                If Par_llojForme = "Faktura" Then
                    Tip_Dok = "FK"
                Else
                    Tip_Dok = "FKISP"
                End If
                ' Incizo_BTN_F9 runs before the adjustment rows and the ledger postings, so they
                ' follow whatever it has already done.
                Incizo_BTN_F9()

                ' Adjustment rows are created only when this setting equals exactly 1.
                If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                    Krijo_Nivelacija()
                End If
                Dim clen32 As Integer = 0

                ' The checkbox is turned into a 0/1 flag for the print form's Par_Clen32.
                If chkbox_clen32.Checked = True Then
                    clen32 = 1
                Else
                    clen32 = 0
                End If

                ' The two calls mirror each other for the same document, date and invoice text.
                ' The first uses "663550" with "D" and puts the total in the first amount
                ' argument. The second uses "102550" with "P" and puts the total in the second
                ' amount argument, so both rows carry equal amounts.
                Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)

                ' ShowDialog blocks, so Me.Close only runs after the user closes the print form.
                Dim DF As New MatEX_Prodazba_Print
                DF.Par_Clen32 = clen32
                DF.Par_LlojDokumenti = Tip_Dok
                DF.Par_FID = PrintFID
                DF.Par_llojPrint = "Faktura"
                DF.par_Emri = txt_Kup_Emri.Text
                DF.par_Email = _Kthe_Email_Klient(txt_Kup_Konto.Text)
                DF.ShowDialog()

                Me.Close()

            End If

        End If
    End Sub

    ''' <summary>
    ''' The setting Prg_Print_Text_ZaostanatDolg is replaced with the checkbox state only while _F5
    ''' runs. It is put back afterwards, so the user's choice affects this one print and not the
    ''' saved default.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци .. ", 16, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat e dhëna .. ", 16, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin.. ", 16, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци .. ", 16, "ВНИМАНИЕ !!!")
            End If
        Else
            Dim PzD As Integer = 0
            PzD = My.Settings.Prg_Print_Text_ZaostanatDolg
            My.Settings.Prg_Print_Text_ZaostanatDolg = chk_zaos_dolg.Checked
            Call _F5()
            My.Settings.Prg_Print_Text_ZaostanatDolg = PzD
        End If
    End Sub

    ''' <summary>
    ''' Returns total debit minus total credit over the client's mat_promet rows with one of the
    ''' four document types. The LIKE patterns have no wildcards, so each matches its code exactly.
    ''' For example, debits of 1500 and 1000 and a credit of 700 give 1800.
    ''' </summary>
    Public Function kthe_Borxhin(Klient_Id As String) As Double
        Dim MyQuery As String = "SELECT (SUM(mat_promet.MatProm_Dolzi) - SUM(mat_promet.MatProm_Pobaruva)) FROM mat_promet WHERE mat_promet.MatProm_Klient = @Klient_Id AND (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR mat_promet.MatProm_TipDok LIKE '663552'  OR mat_promet.MatProm_TipDok LIKE '000005');"
        Dim MyTable As New DataTable
        Try
            Using ConnMy As New MySqlConnection(My.Settings.DBConnStr)
            ConnMy.Open()
            Dim Cmd As New MySqlCommand
            Dim MySqlDapter As MySqlDataAdapter
            MyTable.Clear()
            MySqlDapter = New MySqlDataAdapter(MyQuery, ConnMy)
            MySqlDapter.SelectCommand.Parameters.AddWithValue("@Klient_Id", Klient_Id)
            MySqlDapter.Fill(MyTable)
            ConnMy.Close()
            End Using
        Catch ex As Exception : MsgBox(ex.ToString)
        End Try
        ' The aggregate returns NULL when no row matches, and that case gives 0. After a failed
        ' query the table is empty, so the result is also 0.
        If MyTable.Rows.Count > 0 Then
            If IsDBNull(MyTable.Rows(0).Item(0)) Then
                Return 0
            Else
                Return CDbl(MyTable.Rows(0).Item(0))
            End If
        Else : Return 0
        End If
    End Function

    ''' <summary>
    ''' Sets the paid flag to 1 on every mat_stavki_out line of the document. A line must match both
    ''' the FID and the point of sale.
    ''' </summary>
    Public Sub Stavki_Plateno(ByVal FIDJA As String, Prodmest As String)
        Try
            Dim StringQuery As String
            Using ConnMy As New MySqlConnection(My.Settings.DBConnStr)
            Dim Cmd As New MySqlCommand

            StringQuery = "UPDATE mat_stavki_out SET mat_stavki_out.Mat_Stavki_Out_Plateno = 1 WHERE Mat_Stavki_Out_FID = @Mat_Stavki_Out_FID and Mat_Stavki_Out_ProdMesto = @Mat_Stavki_Out_ProdMesto ;"
            ConnMy.Open()

            With Cmd
                .CommandText = StringQuery
                .Connection = ConnMy

                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", FIDJA)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Prodmest)

                .ExecuteNonQuery()
            End With

            ConnMy.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Asks in the current language whether to leave without saving. Only Yes closes the form; No
    ''' leaves it open with its data unchanged.
    ''' </summary>
    Public Sub DILEXIT()
        Dim CX As String = ""
        Dim CX1 As String = ""

        If _gjuha() = "mk" Then
            CX = "Дали сте сигурни да излезете без снимање на податоците"
            CX1 = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            CX = "Jeni të sigurtë që dëshironi të mbyllni."
            CX1 = "KUJDES !!!"
        ElseIf _gjuha() = "tr" Then
            CX = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            CX1 = "DIKKAT !!!"
        Else
            CX = "Дали сте сигурни да излезете без снимање на податоците"
            CX1 = "ВНИМАНИЕ !!!"
        End If

        Dim Odgovor As DialogResult = MessageBox.Show(CX, CX1, MessageBoxButtons.YesNo)
        If Odgovor = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        ElseIf Odgovor = Windows.Forms.DialogResult.No Then

        End If
    End Sub

    ''' <summary>
    ''' Fills the A_ boxes only when column 4 holds a number and column 1 holds a code of exactly 6
    ''' characters. An empty column 1 makes STR Nothing, so STR.Length throws, and the empty Catch
    ''' ignores it.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) Then
                Dim STR As String = ""
                STR = DG.Item(1, DG.CurrentRow.Index).Value
                If STR.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Copies row number (column 0), code (column 1), column 16 and name (column 2) of the given
    ''' row into the A_ text boxes. In the first branch, any error while reading is ignored.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                A_rbr.Text = DG.Item(0, Row).Value
                A_sifra.Text = DG.Item(1, Row).Value
                A_barkod.Text = DG.Item(16, Row).Value
                A_Naziv.Text = DG.Item(2, Row).Value


            Catch ex As Exception

            End Try
        Else
            A_rbr.Text = DG.Item(0, Row).Value
            A_sifra.Text = DG.Item(1, Row).Value
            A_barkod.Text = DG.Item(16, Row).Value
            A_Naziv.Text = DG.Item(2, Row).Value
        End If
    End Sub

    ''' <summary>
    ''' Delete removes the current row and then calls mat_Shumat_Gjithsej, so the totals match the
    ''' remaining rows. F4 does nothing, and errors are ignored.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()
                    Case Keys.F4

                End Select

            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Builds the last day of MyDate's month, at midnight, from DaysInMonth. For example, any day
    ''' in February of a leap year gives the 29th.
    ''' </summary>
    Public Function krijo_Dita_Fund(MyDate As DateTime) As DateTime
        Dim LongMonth As Integer = System.DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim EndDate As DateTime = New DateTime(MyDate.Year, MyDate.Month, LongMonth)
        Return EndDate
    End Function

    ''' <summary>
    ''' Returns the highest stored number for the type and save mode plus 1. A maximum of 41 gives
    ''' 42, and no rows (MAX is NULL) gives 1. Column 0 is the constant OE, so the maximum is read
    ''' from Item(1). tipsave is joined into the SQL text as an integer, while tipdok is passed as a
    ''' parameter.
    ''' </summary>
    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal tipsave As Integer) As Integer
        Dim MyQuery As String
        MyQuery = " SELECT 0 as OE, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok ) FROM mat_stavki_out_kasa WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_TipDok = @tipdok AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & tipsave & " ;"
        Dim MyTable As New DataSet

        Try
            Dim ConnMy As New MySqlConnection(My.Settings.DBConnStr)
            ConnMy.Open()

            Dim Cmd As New MySqlCommand
            Dim MySqlDapter As MySqlDataAdapter
            MyTable.Clear()
            MySqlDapter = New MySqlDataAdapter(MyQuery, ConnMy)
            MySqlDapter.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            MySqlDapter.Fill(MyTable, "TABELA")

            ConnMy.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' After the message, the exception is thrown again, so callers never get a number when
            ' the query fails.
            Throw
        End Try
        If MyTable.Tables(0).Rows.Count > 0 Then
            If IsDBNull(MyTable.Tables(0).Rows(0).Item(1)) Then
                Return 1
            Else
                Return CInt(MyTable.Tables(0).Rows(0).Item(1)) + 1
            End If
        Else
            Return CInt(MyTable.Tables(0).Rows(0).Item(1)) + 1
        End If
    End Function

    ''' <summary>
    ''' Runs only when the account text is longer than 4 characters and starts with "663". PD from
    ''' Nivel_Broj serves as the number of every adjustment row written in this pass.
    ''' </summary>
    Public Sub Krijo_Nivelacija()
        Dim Grp As String = txt_PR1_konto.Text
        If Grp.Length > 4 Then
            Grp = Grp.Substring(0, 3)
            If Grp = "663" Then
                Dim TotalNivelacija As Double = 0
                Dim CeneNova As Double
                Dim CeneStara As Double

                Dim PD As Integer = 0
                PD = Nivel_Broj(cmb_DataOD.Value, txt_PR1_konto.Text)

                Dim KolNew As Double
                Dim Klicka As Byte = 0
                Dim TextMessage As String = ""
                Dim ETU_Br As Integer
                Dim Razlika As Double

                ' Rows with an empty column 1 are skipped. Rows whose column 14 equals the form's
                ' Enabled value get an ETU entry with account "663141", except on the "Mesecno"
                ' form. All other rows go to the price comparison.
                For Br As Integer = 0 To DG.Rows.Count - 1
                    If DG.Item(1, Br).Value = Nothing Then
                    Else
                        If DG.Item(14, Br).Value = Me.Enabled Then
                            If Par_llojForme = "Mesecno" Then
                            Else
                                ETU_Br = ETU_Br_na_Etu(txt_PR1_konto.Text, 1)
                                PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, "663141", ETU_Br, "Usluga: " & txt_Faktura_BR.Text, cmb_DataOD.Value, 0, 0, 0, DG.Item(2, Br).Value, DG.Item(11, Br).Value, DG.Item(13, Br).Value, DG.Item(12, Br).Value, newFID, 1)
                            End If
                        Else

                            ' Any error in one row is ignored, so that row writes nothing and the
                            ' loop moves on to the next row.
                            Try
                                CeneNova = NUmDec2(DG.Item(25, Br).Value, 2)
                                ' The old unit price is the line total divided by the quantity,
                                ' each and the quotient rounded to 2 decimals, and is compared
                                ' with the new price in column 25.
                                CeneStara = NUmDec2(NUmDec2(DG.Item(12, Br).Value, 2) / NUmDec2(DG.Item(4, Br).Value, 2), 2)
                                KolNew = DG.Item(4, Br).Value

                                If CeneNova <> CeneStara Then
                                    If _gjuha() = "mk" Then
                                        TextMessage = "Промена на цена во Ф-ра "
                                    ElseIf _gjuha() = "sq" Then
                                        TextMessage = "Ndrimi i çmimit në Fatur "
                                    ElseIf _gjuha() = "tr" Then
                                        TextMessage = "Промена на цена во Ф-ра "
                                    Else
                                        TextMessage = "Промена на цена во Ф-ра "
                                    End If

                                    Klicka = 1


                                    ' A price rise gives a negative difference: quantity 10, old
                                    ' 5.00 and new 6.00 give -10. A price drop gives a positive
                                    ' one: old 6.00 and new 5.00 give +10. Equal prices write
                                    ' nothing.
                                    If CeneStara < CeneNova Then
                                        Razlika = (KolNew * CeneNova) - (KolNew * CeneStara)
                                        Razlika = Razlika * (-1)
                                        PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, cmb_DataOD.Value, PD, DG.Item(1, Br).Value, DG.Item(2, Br).Value, PD, DG.Item(3, Br).Value, KolNew, CeneNova, KolNew * CeneNova, PD, DG.Item(3, Br).Value, KolNew, CeneStara, KolNew * CeneStara, Razlika, TextMessage, DG.Item(15, Br).Value, PrintFID)
                                        TotalNivelacija = TotalNivelacija + Razlika
                                    ElseIf CeneStara > CeneNova Then
                                        Razlika = (KolNew * CeneStara) - (KolNew * CeneNova)
                                        PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, cmb_DataOD.Value, PD, DG.Item(1, Br).Value, DG.Item(2, Br).Value, PD, DG.Item(3, Br).Value, KolNew, CeneNova, KolNew * CeneNova, PD, DG.Item(3, Br).Value, KolNew, CeneStara, KolNew * CeneStara, Razlika, TextMessage, DG.Item(15, Br).Value, PrintFID)
                                        TotalNivelacija = TotalNivelacija + Razlika
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                        End If
                    End If
                Next
                ' Klicka is 1 once any row's price differed. One summary ETU entry with account
                ' "663140" then carries the sum of all differences.
                If Klicka = 1 Then
                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, "663140", ETU_Br_na_Etu(txt_PR1_konto.Text, 0), "Нивелација " & PD.ToString, cmb_DataOD.Value, 0, TotalNivelacija, 0, "", 0, 0, 0, PrintFID, 0)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks whether the document number already exists for the point of sale in the year of
    ''' _Datum. mat_findok_out is searched when the program type is "KNIG" or Prg_Fin_Nalozi is 1,
    ''' and mat_stavki_out otherwise. _BrDok is joined into the SQL text as an integer.
    ''' </summary>
    Public Function _kthe_A_Egziston_Brdok_sipas_OE(_BrDok As Integer, _Prmesto As String, _Datum As DateTime) As Boolean
        Try
            Dim MyQuery As String
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                MyQuery = "SELECT mat_findok_out.Mat_FinDok_Out_BrDok FROM mat_findok_out WHERE mat_findok_out.Mat_FinDok_Out_BrDok = " & _BrDok & " AND mat_findok_out.Mat_FinDok_Out_ProdMesto = @Prmesto AND YEAR (mat_findok_out.Mat_FinDok_Out_DataDok) = @Godina GROUP BY mat_findok_out.Mat_FinDok_Out_BrDok "
            ElseIf My.Settings.Prg_Fin_Nalozi = 1 Then
                MyQuery = "SELECT mat_findok_out.Mat_FinDok_Out_BrDok FROM mat_findok_out WHERE mat_findok_out.Mat_FinDok_Out_BrDok = " & _BrDok & " AND mat_findok_out.Mat_FinDok_Out_ProdMesto = @Prmesto AND YEAR (mat_findok_out.Mat_FinDok_Out_DataDok) = @Godina GROUP BY mat_findok_out.Mat_FinDok_Out_BrDok "
            Else
                MyQuery = "SELECT mat_stavki_out.Mat_Stavki_Out_BrDok FROM mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_BrDok = " & _BrDok & " AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @Prmesto AND YEAR(mat_stavki_out.Mat_Stavki_Out_Datum) = @Godina GROUP BY mat_stavki_out.Mat_Stavki_Out_BrDok"
            End If

            Dim MyTable As New DataTable
            Try
                Using ConnMy As New MySqlConnection(My.Settings.DBConnStr)
                ConnMy.Open()

                Dim Cmd As New MySqlCommand
                Dim MySqlDapter As MySqlDataAdapter
                MyTable.Clear()
                MySqlDapter = New MySqlDataAdapter(MyQuery, ConnMy)
                MySqlDapter.SelectCommand.Parameters.AddWithValue("@Prmesto", _Prmesto)
                MySqlDapter.SelectCommand.Parameters.AddWithValue("@Godina", _Datum.Year)
                MySqlDapter.Fill(MyTable)

                ConnMy.Close()
                End Using
            Catch ex As Exception
                ' The error is shown and then thrown again through both Catch blocks, so callers
                ' get an exception rather than False.
                MsgBox(ex.ToString)
                Throw
            End Try
            ' When no row matches, the GROUP BY returns no rows and False is returned.
            If MyTable.Rows.Count = 0 OrElse IsDBNull(MyTable.Rows(0).Item(0)) Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function



End Class
