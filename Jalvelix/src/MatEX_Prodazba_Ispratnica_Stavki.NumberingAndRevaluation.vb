' Posts the grid's sale rows into the cash-register tables, numbers those cash documents, and
' opens side dialogs for price change, article editing and point-of-sale checkout. It also writes
' price-revaluation entries when a row's internal price differs from its stored price. All of this
' reads the DG grid by column index (1 code, 2 name, 4 quantity, 12 line total, 15 tax rate). It
' also reads the form's account fields txt_PR1_konto and txt_Kup_Konto, the date in cmb_DataOD and
' PrintFID. Posting itself is delegated to Funkcionet_Perbashketa. Krijo_BrojDok has to run before
' rows are inserted, because every row of one posting carries the number it returns.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinToolbars
Imports Telerik.Reporting
Imports Infragistics.Win

Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

#Region "Iskni_Vo_Kasa"
    Public Sub Incizo_Kasa()
        '-----------------------Sredi id Faktura------------------------------------------------- 
        Dim Broj_Dok_Kasa As Integer

        Dim VremeIncizo As Date = Now
        ' The number and the timestamp are taken once, before the loop, so every row and the
        ' recapitulation share the same document number and time.
        Broj_Dok_Kasa = Krijo_BrojDok("663102", 0)
        '------Incizo stavki------------------
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1
                ' Rows with no article code in column 1, such as a blank trailing row, are skipped
                ' and produce no cash entry.
                If IsDBNull(DG.Item(1, i).Value) = True OrElse DG.Item(1, i).Value = Nothing Then Continue For
                ' Unit and total prices are derived with and without tax from the line total and
                ' quantity. For example, total 236, quantity 2 and rate 18 give net unit 118 /
                ' 1.18 = 100, gross unit 118, net total 200 and gross total 236.
                Funkcionet_Perbashketa.incizo_Kasa_Stavki(txt_PR1_konto.Text, txt_Kup_Konto.Text, "663102", My.Settings.Firma_Arka, My.Settings.App_user_id, Broj_Dok_Kasa, VremeIncizo, DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, NUmDec2(((DG.Item(12, i).Value / DG.Item(4, i).Value) / ((DG.Item(15, i).Value / 100) + 1)), 4), NUmDec2((DG.Item(12, i).Value / DG.Item(4, i).Value), 4), NUmDec2((DG.Item(12, i).Value / ((DG.Item(15, i).Value / 100) + 1)), 4), NUmDec2(DG.Item(12, i).Value, 4), DG.Item(14, i).Value, DG.Item(15, i).Value, 0, DateTime.Now, 0, DG.Item(21, i).Value, 0, NUmDec2(DG.Item(7, i).Value, 4), NUmDec2(DG.Item(8, i).Value, 4), PrintFID, Kupuvac_ID)
            Next
            '-------Incizo Rekapitulaciona Smetka---------
            Funkcionet_Perbashketa.incizo_Promet_Out("663102", txt_PR1_konto.Text, txt_Kup_Konto.Text, "G", cmb_DataOD.Value, Broj_Dok_Kasa, "Благајна ис. / Arka Fl. " & txt_Faktura_BR.Text, "P", 0, rumb(VV_Vkupno.Value), PrintFID, My.Settings.App_user_id, Now, Kupuvac_ID)
        End If
        '----------------Funksiite Pomosni-----------------------------------------------------------
    End Sub
    Function Krijo_BrojDok(ByVal tipdok As String, ByVal tipsave As Integer) As Integer
        Dim Que_Sql As String
        ' An aggregate without GROUP BY returns exactly one row, and MAX over no matching rows is
        ' NULL. Only tipdok is bound as a parameter, while the integer tipsave is concatenated
        ' into the text.
        Que_Sql = " SELECT 0 as OE, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok ) FROM mat_stavki_out_kasa WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_TipDok = @tipdok AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & tipsave & " ;"
        '================================================================
        Dim Ds As DataSet = New DataSet
        Dim Da As MySqlDataAdapter
        Dim Conn As MySqlConnection = Nothing
        Try

            Dim Comm As MySqlCommand
            Conn = New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            Comm = New MySqlCommand
            Ds.Clear()

            Da = New MySqlDataAdapter(Que_Sql, Conn)
            Da.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            Da.Fill(Ds, "TABELA")
            Conn.Close()
        Catch myerror As Exception
            ' The query's own error goes on to the caller after its message; the table was never
            ' filled.
            MsgBox(myerror.ToString)
            ' The error is shown and then rethrown with its original stack, so the caller never
            ' receives a number after a failed query. The Finally block still disposes the
            ' connection.
            Throw
        Finally
            If Conn IsNot Nothing Then Conn.Dispose()
        End Try
        '======================Poziv Na Broj============================================
        If Ds.Tables(0).Rows.Count > 0 Then
            ' A NULL maximum means no document of this type and save state exists yet, so
            ' numbering starts at 1.
            If IsDBNull(Ds.Tables(0).Rows(0).Item(1)) = True Then
                Return 1
            Else
                ' Numbering continues from the highest stored value, so a stored maximum of 41
                ' yields 42.
                Return CInt(Ds.Tables(0).Rows(0).Item(1)) + 1
            End If
        Else
            Return CInt(Ds.Tables(0).Rows(0).Item(1)) + 1
        End If

    End Function
#End Region
#Region "F12_Cenovnik_Dobitna"
    Private Sub UltraButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        _F12()
    End Sub
    Sub _F12()
        '================Prasaj za promjena na prodazna cena=====================
        Dim ArtFoto As MatEX_Prodazba_Prod_Cena
        ' The dialog opens only when the current row's quantity is numeric, which keeps it away
        ' from empty or incomplete rows.
        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then
            ArtFoto = New MatEX_Prodazba_Prod_Cena
            ArtFoto.Par_ShifArt = DG.Item(1, DG.CurrentRow.Index).Value
            ArtFoto.Par_ArtEmri = DG.Item(2, DG.CurrentRow.Index).Value

            ArtFoto.Par_KomintentEmri = cmb_Kupuvac.Text
            ArtFoto.Par_Klient = txt_Kup_Konto.Text
            ArtFoto.Par_ProdMesto = txt_PR1_konto.Text

            ArtFoto.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' Routes F12 to the price dialog, F9 to _Sinimi and F5 to _print. Any exception is shown in a
    ''' message box and goes no further.
    ''' </summary>
    Private Sub MatEX_Prodazba_Ispratnica_Stavki_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            Select Case e.KeyCode
                Case Keys.F12
                    _F12()
                Case Keys.F9
                    _Sinimi()
                Case Keys.F5
                    _print()
            End Select
        Catch myerror As Exception
            MsgBox(myerror.ToString)
            Exit Sub
        End Try
    End Sub
#End Region
#Region "Printaj_Kasa"
    ''' <summary>
    ''' Variables.Nacin_Print is set to "X" before the dialog so that only a value of "OK" written
    ''' by Pos_Shitje counts as a finished sale. It is cleared afterwards so a later call cannot see
    ''' a stale result.
    ''' </summary>
    Sub _F11_per_Kasen()
        Variables.Nacin_Print = "X"
        Dim DTabela As New DataTable
        DTabela.Columns.Add("Sifra", GetType(String))
        DTabela.Columns.Add("Kolicina", GetType(String))
        DTabela.Rows.Clear()
        '------------------------
        For i As Integer = 0 To DG.RowCount - 1
            ' Only rows with a numeric quantity reach the point-of-sale table, each as a code and
            ' quantity pair.
            If IsNumeric(DG.Item(4, i).Value) = True Then
                DTabela.Rows.Add(DG.Item(1, i).Value, DG.Item(4, i).Value)
            End If
        Next

        '-----------------Dodadeno 01-10-2011---------------------------------

        Dim fr As New Pos_Shitje
        fr.Par_PrejIspratnice = 1
        fr.Par_TeDhenat = DTabela
        fr.ShowDialog()

        ' After a confirmed checkout, the items are marked paid for Par_OldFID and this form
        ' closes.
        If Variables.Nacin_Print = "OK" Then
            'Inserimet e statuseve te naplateno
            Stavki_Plateno(Par_OldFID, txt_PR1_konto.Text)
            '----------------------------
            Me.Close()
        End If
        Variables.Nacin_Print = ""

    End Sub

#End Region
#Region "Krijo_Nivelacija"
    Sub Krijo_Nivelacija()
        Dim Mesto_Cena As Double
        Dim Interna_Cena As Double
        Dim Razlika_Vkupno As Double
        Dim Maticen As Double
        Dim Kol As Double
        Dim Br_Nivelacija As Integer
        Dim Nivelacija_Det As String = ""
        Dim Greska As Byte = 0
        '-----------Funkcija za da ja proveri cenata vo PROD METO ------------------
        Dim Aktivnost As String
        Aktivnost = txt_PR1_konto.Text
        ' Revaluation applies only to point-of-sale accounts longer than four characters whose
        ' first three characters are "663". For example, "663102" qualifies, while "663" alone
        ' does not.
        If Aktivnost.Length > 4 Then
            Aktivnost = Aktivnost.Substring(0, 3)

            If Aktivnost = "663" Then
                '---------------sredi cena------------------------------------------------
                Br_Nivelacija = Nivel_Broj(cmb_DataOD.Value, txt_PR1_konto.Text)
                Razlika_Vkupno = 0
                For i As Integer = 0 To DG.Rows.Count - 1
                    If DG.Item(1, i).Value = Nothing Then Continue For
                    ' Rows whose column 14 equals 1 are excluded from revaluation.
                    If DG.Item(14, i).Value = 1 Then Continue For
                    Mesto_Cena = NUmDec2(DG.Item(27, i).Value, 2) '----Vrednosta na Stario cena -------------
                    Interna_Cena = NUmDec2(NUmDec2(DG.Item(12, i).Value, 2) / NUmDec2(DG.Item(4, i).Value, 2), 2)

                    Kol = DG.Item(4, i).Value
                    ' The quotient is rounded to 2 decimals as well, so 100 / 3 gives 33.33 and
                    ' matches a stored 33.33.
                    If Mesto_Cena <> Interna_Cena Then
                        '---------Napravi NArach Nivelacija ---------

                        If _gjuha() = "mk" Then
                            Nivelacija_Det = "Промена на цена во I-Fis "
                        ElseIf _gjuha() = "sq" Then
                            Nivelacija_Det = "Ndrimi i çmimit në И-Фис "
                        ElseIf _gjuha() = "tr" Then
                            Nivelacija_Det = "Промена на цена во I-Fis "
                        Else
                            Nivelacija_Det = "Промена на цена во I-Fis "
                        End If
                        ' Greska records that at least one row differed, which gates the single
                        ' summary posting after the loop.
                        Greska = 1
                        If (Interna_Cena < Mesto_Cena) Then
                            ' A price decrease gives a negative difference. For example, quantity
                            ' 5, stored price 12.00 and internal price 10.00 give (60 - 50) * -1 =
                            ' -10.
                            Maticen = ((Kol * Mesto_Cena) - (Kol * Interna_Cena)) * -1
                            Funkcionet_Perbashketa.PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, cmb_DataOD.Value, Br_Nivelacija, DG.Item(1, i).Value, DG.Item(2, i).Value, Br_Nivelacija _
                            , DG.Item(3, i).Value, Kol, Mesto_Cena, Kol * Mesto_Cena, Br_Nivelacija, DG.Item(3, i).Value, Kol, Interna_Cena, Kol * Interna_Cena _
                            , Maticen, Nivelacija_Det, DG.Item(15, i).Value, PrintFID)

                            Razlika_Vkupno += Maticen

                        ElseIf (Interna_Cena > Mesto_Cena) Then
                            ' A price increase gives a positive difference. For example, quantity
                            ' 5, stored price 10.00 and internal price 12.00 give 60 - 50 = 10.
                            Maticen = (Kol * Interna_Cena) - (Kol * Mesto_Cena)
                            Funkcionet_Perbashketa.PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, cmb_DataOD.Value, Br_Nivelacija, DG.Item(1, i).Value, DG.Item(2, i).Value, Br_Nivelacija _
                                                    , DG.Item(3, i).Value, Kol, Mesto_Cena, Kol * Mesto_Cena, Br_Nivelacija, DG.Item(3, i).Value, Kol, Interna_Cena, Kol * Interna_Cena _
                                                    , Maticen, Nivelacija_Det, DG.Item(15, i).Value, PrintFID)
                            Razlika_Vkupno += Maticen

                        End If


                    End If

                Next


                '-----------Dodadeno 15.11.2014 Generirana smetka-----------------------

                If Greska = 1 Then
                    ' The signed sum of all row differences is posted once under account "663140",
                    ' labelled with the same revaluation number.
                    Funkcionet_Perbashketa.PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, "663140", Funkcionet_Perbashketa.ETU_Br_na_Etu(txt_PR1_konto.Text, 0), "Нивелација " & Br_Nivelacija, cmb_DataOD.Value, 0, Razlika_Vkupno, 0, "", 0, 0, 0, PrintFID, 0)
                End If

            End If
        End If
    End Sub
#End Region
    Private Sub ПромениДеталиНаАртикалToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПромениДеталиНаАртикалToolStripMenuItem.Click
        If DG.RowCount > 0 Then
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then

                Dim Nova_Da As MySqlDataAdapter
                Dim Conn_Sql As New MySqlConnection(My.Settings.DBConnStr)
                Dim Sql_Tabela As New DataTable
                Dim Komanda_Najdi_Kupuvac_id As String
                Dim Comand_Insert_Alfa As MySqlCommand
                '--------------Pronajdi go Art_ID----------------------------------------
                Conn_Sql.Open()
                ' The Finally block closes the connection even when the lookup fails.
                Try
                Sql_Tabela.Clear()
                Komanda_Najdi_Kupuvac_id = "SELECT Art_ID FROM art WHERE Art_NrIntern = @sifra;"
                Comand_Insert_Alfa = New MySqlCommand

                Nova_Da = New MySqlDataAdapter(Komanda_Najdi_Kupuvac_id, Conn_Sql)
                ' Concatenating with "" forces the grid cell into a string before it is bound as
                ' the article code.
                Nova_Da.SelectCommand.Parameters.AddWithValue("@sifra", "" & DG.Item(1, DG.CurrentRow.Index).Value)
                Nova_Da.Fill(Sql_Tabela)
                Finally
                Conn_Sql.Close()
                End Try
                '------------------------------Proveri za cena-----------------------
                Dim Kolicina As Double = 1
                Dim StSifra As String
                Dim Cena As Double = 0
                ' Code, quantity and price are captured before the edit dialog and the reload, so
                ' the user's quantity and price can be written back afterwards.
                StSifra = DG.Item(1, DG.CurrentRow.Index).Value
                Kolicina = DG.Item(4, DG.CurrentRow.Index).Value
                Cena = DG.Item(6, DG.CurrentRow.Index).Value

                ' The article editor opens in update mode only when the code matches exactly one
                ' article. With zero or several matches it is skipped, but the row is still
                ' reloaded.
                If Sql_Tabela.Rows.Count = 1 Then
                    Dim Art As New Mat_Kat_Art_NewPar
                    Art.Lloj_Forme = "Update"
                    Art.Art_ID = Sql_Tabela.Rows(0).Item(0)
                    Art.ShowDialog()
                End If

                ' The row is refreshed from the article data, and the saved quantity and price are
                ' then restored over the reloaded values. After that, the row's figures and the
                ' form totals are recalculated in that order.
                ArtID_Kerko(StSifra, "S")

                DG.Item(4, DG.CurrentRow.Index).Value = Kolicina
                DG.Item(6, DG.CurrentRow.Index).Value = Cena
                Matematika_DDVMK_4(DG.CurrentRow.Index)
                mat_Shumat_Gjithsej()

            End If
        End If


    End Sub

    ''' <summary>
    ''' Handles leaving either customer box but validates only cmb_Kupuvac. An empty value shows a
    ''' warning in the UI language and returns focus.
    ''' </summary>
    Private Sub cmb_Kupuvac_Leave(sender As Object, e As System.EventArgs) Handles cmb_Kupuvac.Leave, cmb_SubKupuvac.Leave
        If cmb_Kupuvac.Value = Nothing Or cmb_Kupuvac.Value = "" Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете поле Купувач !! ", vbCritical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni fushën Blerës !! ", vbCritical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Alıcı alanını kontrol edin ", vbCritical, "DIKKAT !!!")

            Else
                MsgBox("Проверете поле Купувач !! ", vbCritical, "ВНИМАНИЕ !!!")
            End If

            cmb_Kupuvac.Focus()
        Else
            ' The chosen customer value becomes txt_Kup_Konto, which Incizo_Kasa later passes as
            ' the customer account on every cash row.
            txt_Kup_Konto.Text = cmb_Kupuvac.Value
            Funkcionet_Perbashketa.MeriteDhenat_Kupuvac(cmb_Kupuvac.Value)
        End If
    End Sub
End Class
