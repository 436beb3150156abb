' Handles the parts of the point-of-sale form that pick the buyer, close a cashier's shift, and
' take input from a combined scanner and scale. Buyer lookups, by club card or by account, read
' one klient row and fill the buyer fields, or fall back to a default buyer; totals are then
' recalculated with mbush_Gjithsejt. Closing a shift runs in a fixed order: the report dialog, a
' summary of the till rows grouped by their Save flag, moving those rows from mat_stavki_out_kasa
' into mat_stavki_out and deleting them, and then a new login. Scanner events arrive in
' OnBarcodeEvent, which uses _nrsc to handle every second event and passes the work to the UI
' thread. Option Compare Text makes the string comparisons below, such as the language checks,
' case-insensitive.
Option Compare Text
Imports Infragistics.Win.UltraWinEditors
Imports System.Data
Imports MySql.Data.MySqlClient
Imports itextsharp.text.pdf
Imports iTextSharp.text
Imports Telerik.ReportViewer
Imports System.Windows.Forms
Imports Ini
Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggle that only OnBarcodeEvent reads and writes; the value 1 means the next scanner event
    ''' will be handled, and any other value means it will be skipped while the toggle is set to 1.
    ''' </summary>
    Private _nrsc As Integer

    ''' <summary>
    ''' Looks up the buyer whose Klient_KlubCardID equals klientKlubID and copies account, name,
    ''' discount percent and ID into the form; only the account column read depends on
    ''' Prg_Fin_Subanalitika.
    ''' </summary>
    Public Sub kthe_Klient_Klub(ByVal klientKlubID As String)

        Dim sql1 As String

        ' With the setting at 1 the account shown is Klient_Konto_Sub, otherwise Klient_Konto; the
        ' column order must stay account, name, percent, ID because the result is read by position
        ' below.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            sql1 = " SELECT  klient.Klient_Konto_Sub, klient.Klient_Emri,  Klient_perqindja, Klient_ID" & _
                    " FROM klient" & _
                    " WHERE klient.Klient_KlubCardID =  @klientKlubID;"
        Else
            sql1 = " SELECT  klient.Klient_Konto, klient.Klient_Emri,  Klient_perqindja, Klient_ID" & _
                    " FROM klient" & _
                    " WHERE klient.Klient_KlubCardID =  @klientKlubID;"
        End If


        '*******************************************************************
        Dim dt_kthe_KlientID As New DataSet
        Dim MyConnection1 As MySqlConnection = Nothing
        Try

            Dim MyDataAdapter4 As MySqlDataAdapter

            MyConnection1 = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection1.Open()

            Dim MyCommand1 As MySqlCommand = New MySqlCommand

            dt_kthe_KlientID.Clear()
            MyDataAdapter4 = New MySqlDataAdapter(sql1, MyConnection1)
            ' A Nothing card ID is sent as an empty string, so the parameter always has a value.
            MyDataAdapter4.SelectCommand.Parameters.AddWithValue("@klientKlubID", If(klientKlubID, ""))
            MyDataAdapter4.Fill(dt_kthe_KlientID, "TABELA")

            MyConnection1.Close()
        Catch ex As Exception
            ' If opening or querying fails before a table is filled, the error is only shown and
            ' the DataSet stays without a table, so the default buyer below is set.
            MsgBox(ex.ToString)
        Finally
            ' Close runs here too so the connection is released on the error path; closing an
            ' already closed MySqlConnection does nothing.
            If MyConnection1 IsNot Nothing Then MyConnection1.Close()
        End Try

        ' Only a single exact match fills the buyer; no match, or several clients sharing the card
        ' ID, both fall back to buyer 120999 with no name, zero discount and Klient_IDja 1.
        If dt_kthe_KlientID.Tables.Count > 0 AndAlso dt_kthe_KlientID.Tables(0).Rows.Count = 1 Then
            txt_KlientID.Text = dt_kthe_KlientID.Tables(0).Rows(0).Item(0)
            txt_KlientEmri.Text = dt_kthe_KlientID.Tables(0).Rows(0).Item(1)
            ' Only the discount goes through NotNull with 0 as the default; the other three values
            ' are assigned as returned.
            txt_rabat_Vkupno.Value = NotNull(dt_kthe_KlientID.Tables(0).Rows(0).Item(2), 0)
            Klient_IDja = dt_kthe_KlientID.Tables(0).Rows(0).Item(3)
        Else
            txt_KlientID.Text = "120999"
            txt_KlientEmri.Text = ""
            txt_rabat_Vkupno.Value = 0
            Klient_IDja = 1
        End If
        '*******************************************************************
    End Sub
    ''' <summary>
    ''' Same query shape and fallback as kthe_Klient_Klub, but it matches the account value itself,
    ''' Klient_Konto_Sub or Klient_Konto per Prg_Fin_Subanalitika, as picked in cmb_Kupuvac.
    ''' </summary>
    Public Sub kthe_Klient_ID(ByVal klient As String)

        Dim sql1 As String

        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            sql1 = " SELECT  klient.Klient_Konto_Sub, klient.Klient_Emri,  Klient_perqindja, Klient_ID" & _
                    " FROM klient" & _
                    " WHERE Klient_Konto_Sub =  @klient;"
        Else
            sql1 = " SELECT  klient.Klient_Konto, klient.Klient_Emri,  Klient_perqindja, Klient_ID" & _
                    " FROM klient" & _
                    " WHERE klient.Klient_Konto =  @klient;"
        End If

        '*******************************************************************
        Dim dt_kthe_KlientID As New DataSet
        Dim MyConnection1 As MySqlConnection = Nothing
        Try

            Dim MyDataAdapter4 As MySqlDataAdapter

            MyConnection1 = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection1.Open()

            Dim MyCommand1 As MySqlCommand = New MySqlCommand

            dt_kthe_KlientID.Clear()
            MyDataAdapter4 = New MySqlDataAdapter(sql1, MyConnection1)
            MyDataAdapter4.SelectCommand.Parameters.AddWithValue("@klient", If(klient, ""))
            MyDataAdapter4.Fill(dt_kthe_KlientID, "TABELA")

            MyConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection1 IsNot Nothing Then MyConnection1.Close()
        End Try

        ' As in kthe_Klient_Klub, a missing or ambiguous account resets the buyer to the default
        ' values.
        If dt_kthe_KlientID.Tables.Count > 0 AndAlso dt_kthe_KlientID.Tables(0).Rows.Count = 1 Then
            txt_KlientID.Text = dt_kthe_KlientID.Tables(0).Rows(0).Item(0)
            txt_KlientEmri.Text = dt_kthe_KlientID.Tables(0).Rows(0).Item(1)
            txt_rabat_Vkupno.Value = NotNull(dt_kthe_KlientID.Tables(0).Rows(0).Item(2), 0)
            Klient_IDja = dt_kthe_KlientID.Tables(0).Rows(0).Item(3)
        Else
            txt_KlientID.Text = "120999"
            txt_KlientEmri.Text = ""
            txt_rabat_Vkupno.Value = 0
            Klient_IDja = 1
        End If
        '*******************************************************************
    End Sub

    ''' <summary>
    ''' Asks for a club card number and checks it with A_egziston_Klient_Klub. It then either loads
    ''' that buyer and applies its discount to the whole sale, or shows a not-found message and
    ''' resets buyer and discounts to the defaults. In both cases the totals are recomputed with
    ''' mbush_Gjithsejt.
    ''' </summary>
    Public Sub _F12_CluBcARD()
        Dim klientKlubID As String = ""
        Dim F6 As New Par_Input_Custom

        ' The card number is typed masked with asterisks.
        F6.txt_Pass.PasswordChar = "*"c

        Dim tekst_Label1 As String
        Dim tekst_Label2 As String

        ' Any language other than sq or tr, including mk, gets the Macedonian labels.
        If _gjuha() = "mk" Then
            tekst_Label1 = "Внесете ИД на Картичка"
            tekst_Label2 = "ИД на Клуб Картичка"
        ElseIf _gjuha() = "sq" Then
            tekst_Label1 = "Vendosni Vendosni Nr e Karteles"
            tekst_Label2 = "Vendosni Nr e Klub Karteles"
        ElseIf _gjuha() = "tr" Then
            tekst_Label1 = "Bir Kart Kimliği Girin"
            tekst_Label2 = "Club Card Kimliği"
        Else
            tekst_Label1 = "Внесете ИД на Картичка"
            tekst_Label2 = "ИД на Клуб Картичка"
        End If

        ' Every dialog result except Cancel continues with the entered card number.
        If F6.ShowDialog(tekst_Label1, tekst_Label2, "", klientKlubID, False) <> Windows.Forms.DialogResult.Cancel Then
            If A_egziston_Klient_Klub(klientKlubID) = True Then
                kthe_Klient_Klub(klientKlubID)
                ' The client percentage loaded into txt_rabat_Vkupno becomes the whole-sale
                ' discount before totals are recalculated, e.g. a client with 10 sets both fields
                ' to 10.
                t_rabat_komplet.Value = txt_rabat_Vkupno.Value
                ''****************************************************************
                ''Per shitje nen %
                mbush_Gjithsejt()
                ''****************************************************************
            Else
                Select Case _gjuha()
                    Case "mk"
                        MsgBox("Непостои оваа Картичка на Системот, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                    Case "sq"
                        MsgBox("Nuk egziston kjo kartele ne sistem, Ju lutemi kontrolloni", MsgBoxStyle.Critical, "KUJDES !!!!")
                End Select
                If _gjuha() = "mk" Then
                    MsgBox(" ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox(" ", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Bu kart sistemde bulunmuyor, lütfen kontrol edin", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Непостои оваа Картичка на Системот, Ве молиме Проверете", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                ' The reset clears both discount fields and restores the same default buyer that
                ' kthe_Klient_Klub uses when it finds no single match.
                txt_rabat_Vkupno.Value = 0
                t_rabat_komplet.Value = 0
                txt_KlientID.Text = "120999"
                txt_KlientEmri.Text = ""
                Klient_IDja = 1
                '****************************************************************
                ''per shitje ne shuma
                mbush_Gjithsejt()
            End If
        End If
    End Sub
    '*****************************************************************************************************************************************************
    Private Sub btn_ClubCard_Click(sender As Object, e As EventArgs) Handles btn_ClubCard.Click
        _F12_CluBcARD()
    End Sub

    '*****************************************************************************************************************************************************
    Private Sub cmb_Kupuvac_KeyDown(sender As Object, e As KeyEventArgs) Handles cmb_Kupuvac.KeyDown

        ' F5, F6, F8, F9, F10 and F11 act only when the grid has at least one row; Escape and F12
        ' act at any time, and Enter moves focus to the grid.
        Select Case e.KeyCode
            Case Keys.F9
                If DG.RowCount >= 1 Then
                    Call _Buttoni_F9()
                End If
            Case Keys.F6
                If DG.RowCount >= 1 Then
                    Call btn_F6.PerformClick()
                End If
            Case Keys.F8
                If DG.RowCount >= 1 Then
                    Call btn_F8.PerformClick()
                End If
            Case Keys.F10
                If DG.RowCount >= 1 Then
                    Call btn_F10.PerformClick()
                End If
            Case Keys.F5
                If DG.RowCount >= 1 Then
                    Call btn_F5.PerformClick()
                End If
            Case Keys.F11
                If DG.RowCount >= 1 Then
                    Call btn_F11.PerformClick()
                End If
            Case Keys.Escape
                Call btn_ESC.PerformClick()
            Case Keys.F12

                _F12_CluBcARD()

            Case Keys.Enter
                DG.Focus()

        End Select
    End Sub

    Private Sub cmb_Kupuvac_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cmb_Kupuvac.RowSelected
        ' The selected combo value is passed as the account to match, so the buyer fields follow
        ' the chosen row.
        kthe_Klient_ID(cmb_Kupuvac.Value)
    End Sub

    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        ' The tablet display is cleared before the confirmation, so this happens even when the
        ' user answers No.
        If My.Settings.Prg_Client_Tablet_Display = 1 Then
            _Delete_art_Tablet()
        End If

        Dim myDialogResult As DialogResult

        ' Only mk, sq and tr show the confirmation; for any other language the click does nothing
        ' beyond the tablet step, and a No answer does nothing in every language.
        Select Case _gjuha()
            Case "mk"
                myDialogResult = MessageBox.Show(" Со оваа постапка се прави Промена на смена и прометот кој прикажан со плаќање на пари или картикца ќе се искаже и ќе имате листа на продадени артикли." & vbCrLf & vbCrLf & "Откако ќе притиснете ОК, нема веќе враќање назад. !!!! . ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                If myDialogResult = Windows.Forms.DialogResult.Yes Then
                    Call _Izveshtaj()
                ElseIf myDialogResult = Windows.Forms.DialogResult.No Then

                End If
            Case "sq"
                myDialogResult = MessageBox.Show("Me këtë procedurë bëhet ndryshimi i turnit dhe qarkullimi i bërë me para ose kartelë dhe do të keni listën e artikujve të shitur." & vbCrLf & vbCrLf & "Pasi të keni shtypurOK, nuk ka kthim prapa. !!!! . ", "KUJDES !!!!", MessageBoxButtons.YesNo)
                If myDialogResult = Windows.Forms.DialogResult.Yes Then
                    Call _Izveshtaj()
                ElseIf myDialogResult = Windows.Forms.DialogResult.No Then

                End If
            Case "tr"
                myDialogResult = MessageBox.Show("Bu işlem ile vardiya değişikliği yapılır ve para veya kart ödemesi ile gösterilen ciro ifade edilir ve satılanların bir listesine sahip olursunuz." & vbCrLf & vbCrLf & "Tamam'a bastığınızda, geri dönüş yoktur.", "ÖNLEM !!!!", MessageBoxButtons.YesNo)
                If myDialogResult = Windows.Forms.DialogResult.Yes Then
                    Call _Izveshtaj()
                ElseIf myDialogResult = Windows.Forms.DialogResult.No Then

                End If
        End Select

    End Sub

    ''' <summary>
    ''' Closes the shift, but only when the sale grid has at most one row; otherwise nothing
    ''' happens.
    ''' </summary>
    Sub _Izveshtaj()


        If DG.Rows.Count <= 1 Then
            Dim FrmBonusIzvestaj As New MatEX_Fiscal_Izv_Po_Art
            FrmBonusIzvestaj.Par_User = My.Settings.App_user_id
            ' After the report closes, the summary is built from the till rows, and only then are
            ' those rows moved and deleted; swapping these two calls would leave the summary with
            ' no rows. Both calls use the user ID from before the new login.
            FrmBonusIzvestaj.ShowDialog()

            '*********************************************************************************
            ''Send Mail
            _Send_Mailin(My.Settings.Firma_NjesiPune, My.Settings.App_user_id)
            '*********************************************************************************
            ''Kopjo Nezatvorenet Stavki Kasa
            Kopjo_Nezatvoreni_Stavki_Kasa(My.Settings.Firma_NjesiPune, My.Settings.App_user_id)
            '*********************************************************************************
            Dim frm_login As New Jalvelix_Start_Login : frm_login.ShowDialog()
            ' The cashier label is read from settings after the login dialog closes, and then
            ' mer_ProdMesto is called with the current sales place.
            t_arketari.Text = My.Settings.App_User_login
            mer_ProdMesto(My.Settings.Firma_NjesiPune)

            '*********************************************************************************
        End If


    End Sub


    ''' <summary>
    ''' Builds a plain-text shift summary and hands it to _Send_Mail_Info. The text holds the
    ''' company header, one line per Save value for this sales place and user with the summed gross
    ''' amount, a grand total and the worker's name. With no till rows, nothing is sent.
    ''' </summary>
    Sub _Send_Mailin(ByVal prodmes As String, ByVal Useri As Integer)
        Dim SQL As String
        Dim dtTablini As DataTable


        ' The comma join keeps only till rows whose user exists in prg_user, and GROUP BY gives
        ' one row per Save value, e.g. Save 0 summing 1500 and Save 1 summing 200.
        SQL = "SELECT Sum(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_IznosSoDDV), mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save," & _
                " CONCAT (prg_user.User_Emri, ' ' ,prg_user.User_Mbiemri)" & _
                " FROM mat_stavki_out_kasa , prg_user " & _
                " WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto = @prodmes" & _
                " AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User = prg_user.User_ID" & _
                " AND Mat_Stavki_Out_Kasa_User = @Useri" & _
                " GROUP BY  Mat_Stavki_Out_Kasa_Save; "

        '*************************************************************************************************************************************************************************************
        dtTablini = New DataTable
        '******************************************************************************************
        Dim MyConnection1 As MySqlConnection = Nothing
        Try

            Dim MyDataAdapter4 As MySqlDataAdapter

            MyConnection1 = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection1.Open()

            Dim MyCommand1 As MySqlCommand = New MySqlCommand

            dtTablini.Clear()
            MyDataAdapter4 = New MySqlDataAdapter(SQL, MyConnection1)
            MyDataAdapter4.SelectCommand.Parameters.AddWithValue("@prodmes", If(prodmes, ""))
            MyDataAdapter4.SelectCommand.Parameters.AddWithValue("@Useri", Useri)
            MyDataAdapter4.Fill(dtTablini)

            MyConnection1.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection1 IsNot Nothing Then MyConnection1.Close()
        End Try

        '*************************************************************************************************************************************************************************************

        Dim Mesed_Teloto As String
        Dim Pos_P As String = ""
        Dim Vid_P As String = ""
        Dim Pom_Str_2 As String = ""
        Dim Pom_Str_3 As String = ""
        Dim Total As Double = 0
        Dim Vraboten As String = ""


        ' Labels exist only for mk and sq; for other languages the total and worker labels stay
        ' empty and no intro line is added.
        Select Case _gjuha()
            Case "mk"
                Pom_Str_2 = " Од Вработен : "
                Pom_Str_3 = "Вкупно : "
            Case "sq"
                Pom_Str_2 = " Nga Punëtori : "
                Pom_Str_3 = "Gjithsejt : "
        End Select

        ' The header text before Firma_EDB is the same fixed text in every language.
        Mesed_Teloto = My.Settings.Firma_Emri & ", " & My.Settings.Firma_Adresa & " " & My.Settings.Firma_AdresaBr & " ЕДБ: " & My.Settings.Firma_EDB & vbNewLine

        Select Case _gjuha()
            Case "mk"
                Mesed_Teloto &= "При затварање на Смена регистрирани се следните промети на каса :" & vbNewLine
            Case "sq"
                Mesed_Teloto &= " Gjatë mbylljes së aparatit fiskal janë regjistruar qarkullimet në arkë :" & vbNewLine
        End Select

        If dtTablini.Rows.Count > 0 Then
            For i = 0 To dtTablini.Rows.Count - 1
                ' A Save value other than 0 or 1 leaves Vid_P as it was for the previous row, or
                ' empty on the first row.
                Pos_P = NotNull(dtTablini.Rows(i).Item(1), "")

                Select Case _gjuha()
                    Case "mk"
                        Select Case Pos_P
                            Case "0"
                                Vid_P = "Фискална (Кеш ) / Картичка  : "
                            Case "1"
                                Vid_P = "Други : "
                        End Select
                    Case "sq"
                        Select Case Pos_P
                            Case "0"
                                Vid_P = "Llogari Fiskale ( Kesh ) / Card : "

                            Case "1"
                                Vid_P = "Tjetër : "

                        End Select
                End Select
                '****************************************************
                Mesed_Teloto &= Vid_P & " " & dtTablini.Rows(i).Item(0) & vbNewLine
                ' Total adds each group's sum, e.g. 1500 and 200 give 1700, printed below by N2
                ' with two decimals in the current culture.
                Total += dtTablini.Rows(i).Item(0)
                '****************************************************
                Vraboten = dtTablini.Rows(i).Item(2)
            Next
            Mesed_Teloto &= vbNewLine & vbNewLine


            Mesed_Teloto &= Pom_Str_3 & Total.ToString("N2") & vbNewLine
            ' The worker name comes from the last group read; every group has the same user ID, so
            ' it is that user's full name.
            Mesed_Teloto &= Pom_Str_2 & " " & Vraboten


            Call _Send_Mail_Info(Mesed_Teloto)
        End If
    End Sub


    ''' <summary>
    ''' Moves this user's till rows for the sales place from mat_stavki_out_kasa into mat_stavki_out
    ''' and then deletes them. Both statements run in one command, are filtered by the same place
    ''' and user, and use the same two parameters.
    ''' </summary>
    Public Sub Kopjo_Nezatvoreni_Stavki_Kasa(ByVal prmesto As String, ByVal Useri As Integer)

        Dim sqlu As String

        ' Unit prices are derived per row: list gross = (IznosSoDDV + Rabat_Den) / Kolicina and
        ' net = gross / (1 + DDVStapka/100); sold prices use the same formula without Rabat_Den.
        ' E.g. 236, 24, 2 pieces and 18 give 130 and 110.17 list, and 118 and 100 sold. Rok and
        ' Clen32 are 0, both date columns copy Datum, and BrFakt joins TipDok and BrDok with a
        ' slash.
        sqlu = " INSERT INTO mat_stavki_out" & _
                " (  Mat_Stavki_Out_ProdMesto," & _
                " Mat_Stavki_Out_Kupuvac, " & _
                " Mat_Stavki_Out_TipDok, " & _
                " Mat_Stavki_Out_Datum, " & _
                " Mat_Stavki_Out_Rok, " & _
                " Mat_Stavki_Out_DatumDO, " & _
                " Mat_Stavki_Out_BrDok, " & _
                " Mat_Stavki_Out_BrFakt, " & _
                " Mat_Stavki_Out_Clen32, " & _
                " Mat_Stavki_Out_Rbr, " & _
                " Mat_Stavki_Out_Sifra, " & _
                " Mat_Stavki_Out_Naziv, " & _
                " Mat_Stavki_Out_EdMera, " & _
                " Mat_Stavki_Out_Kolicina, " & _
                " Mat_Stavki_Out_CenaBezDDV, " & _
                " Mat_Stavki_Out_CenaSoDDV, " & _
                " Mat_Stavki_Out_RabatPos, " & _
                " Mat_Stavki_Out_RabatDen, " & _
                " Mat_Stavki_Out_ProCenaBezDDV, " & _
                " Mat_Stavki_Out_ProCenaSoDDV, " & _
                " Mat_Stavki_Out_IznosBezDDV, " & _
                " Mat_Stavki_Out_IznosSoDDV, " & _
                " Mat_Stavki_Out_PresDDV, " & _
                " Mat_Stavki_Out_Usluga, " & _
                " Mat_Stavki_Out_DDVStapka, " & _
                " Mat_Stavki_Out_FID, " & _
                " Mat_Stavki_Out_User, " & _
                " Mat_Stavki_Out_DateTimeRec, " & _
                " Mat_Stavki_Out_BrKasa, " & _
                "  Mat_Stavki_Out_Save, " & _
                " Mat_Stavki_Out_Storno, " & _
                " Mat_Stavki_Out_Nacin, " & _
                " Mat_Stavki_Out_DatumKasa," & _
                " Mat_Stavki_Out_artMK, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_Art_Opis ) " & _
                "  SELECT  Mat_Stavki_Out_Kasa_ProdMesto," & _
                " Mat_Stavki_Out_Kasa_Kupuvac, " & _
                " Mat_Stavki_Out_Kasa_TipDok, " & _
                " Mat_Stavki_Out_Kasa_Datum, " & _
                " 0 AS Rok, " & _
                " Mat_Stavki_Out_Kasa_Datum, " & _
                " Mat_Stavki_Out_Kasa_BrDok, " & _
                " CONCAT( Mat_Stavki_Out_Kasa_TipDok, '/', Mat_Stavki_Out_Kasa_BrDok) AS BrFakt, " & _
                " 0 AS Clen32, " & _
                " mat_stavki_out_kasa_Rbr, " & _
                " mat_stavki_out_kasa_Sifra, " & _
                " mat_stavki_out_kasa_Naziv, " & _
                " mat_stavki_out_kasa_EdMera, " & _
                " mat_stavki_out_kasa_Kolicina, " & _
                " (( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ) + ( Mat_Stavki_Out_Kasa_Rabat_Den / mat_stavki_out_kasa_Kolicina ) ) / ( ( mat_stavki_out_kasa_DDVStapka / 100 ) + 1 ), (( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ) + ( Mat_Stavki_Out_Kasa_Rabat_Den / mat_stavki_out_kasa_Kolicina ) ), " & _
                " Mat_Stavki_Out_Kasa_Rabat_Posto," & _
                " Mat_Stavki_Out_Kasa_Rabat_Den," & _
                " (( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina )  ) / ( ( mat_stavki_out_kasa_DDVStapka / 100 ) + 1 ), (( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina )  ), " & _
                " Mat_Stavki_Out_Kasa_IznosBezDDV, " & _
                " Mat_Stavki_Out_Kasa_IznosSoDDV, " & _
                " Mat_Stavki_Out_Kasa_IznosSoDDV - Mat_Stavki_Out_Kasa_IznosBezDDV AS PresDDV, " & _
                " mat_stavki_out_kasa_Usluga, " & _
                " mat_stavki_out_kasa_DDVStapka, " & _
                " Mat_Stavki_Out_Kasa_FID, " & _
                " mat_stavki_out_Kasa_User, " & _
                " mat_stavki_out_DateTimeRec, " & _
                " mat_stavki_out_Kasa_BrKasa, " & _
                " mat_stavki_out_Kasa_Save, " & _
                " mat_stavki_out_Kasa_Storno, " & _
                " mat_stavki_out_Kasa_Nacin,  " & _
                " Mat_Stavki_Out_Kasa_Datum," & _
                " Mat_Stavki_Out_Kasa_MK, Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis FROM " & _
                " mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @prmesto AND Mat_Stavki_Out_Kasa_User = @Useri ;" & _
                "  DELETE" & _
                " FROM" & _
                " mat_stavki_out_kasa" & _
                " WHERE" & _
                " Mat_Stavki_Out_Kasa_ProdMesto = @prmesto AND Mat_Stavki_Out_Kasa_User = @Useri ;"

        Dim MyConnection997 As MySqlConnection = Nothing
        Dim MyCommand997 As MySqlCommand = New MySqlCommand


        ' The two statements in CommandText run in order on this connection. An error is shown and
        ' not rethrown, so _Izveshtaj goes on to the login either way.
        Try
            MyConnection997 = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection997.Open()
            With MyCommand997
                .CommandText = sqlu
                .Connection = MyConnection997
                ' A Nothing place is sent as an empty string.
                .Parameters.AddWithValue("@prmesto", If(prmesto, ""))
                .Parameters.AddWithValue("@Useri", Useri)
                .ExecuteNonQuery()
            End With
            MyConnection997.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If MyConnection997 IsNot Nothing Then MyConnection997.Close()
        End Try


    End Sub


    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ' On each tick, shows the current local time as day.month.year hours:minutes:seconds in
        ' 24-hour form.
        t_data.Value = String.Format("{0:dd.MM.yyyy HH:mm:ss}", Now)
    End Sub

    ''' <summary>
    ''' Opens the receipts list for this till, sales place and user as a modal dialog, passing both
    ''' the user ID and the cashier name shown on the form.
    ''' </summary>
    Sub _Smetki_List()

        Dim SmetReport As New POS_Smetki_list()
        SmetReport.Par_Kasa = t_nrarkes.Value
        SmetReport.Par_OE = t_ProdMesto.Text
        SmetReport.Par_User = My.Settings.App_user_id
        SmetReport.Par_User_Text = t_arketari.Text
        SmetReport.ShowDialog()

    End Sub

    ''' <summary>
    ''' Parses the scale reply and returns the text of the first weight element under the root,
    ''' converted to Double by Visual Basic's implicit conversion with the current culture.
    ''' Malformed XML, or a reply without that element, makes it throw.
    ''' </summary>
    Public Function ReadXmlString_Scale(ByVal strXml As String) As Double
        Dim xmlDoc As New System.Xml.XmlDocument()

        xmlDoc.LoadXml(strXml)
        Dim Rezultati = xmlDoc.DocumentElement.GetElementsByTagName("weight").Item(0).InnerText
        Return Rezultati
    End Function

    ''' <summary>
    ''' Opens the scanner library for one scanner type and sends opcode 2018 with argument 25. It
    ''' then sends opcode 7000, whose reply holds the weight. A zero weight sends opcode 2018 with
    ''' argument 7 and returns 0; any other weight is returned. The Finally closes the library on
    ''' every path out of the Try, including both Returns and exceptions.
    ''' </summary>
    Public Function Scale_read() As Double
        Dim blc As New CoreScanner.CCoreScanner()
        Dim status As Integer

        ' The array has two elements, but only the first is set and the count passed to Open is 1.
        Dim scannerTypes(1) As Short

        scannerTypes(0) = 1

        Dim numberOfScannerTypes As Short = 1
        blc.Open(0, scannerTypes, numberOfScannerTypes, status)
        Try
        Dim outXML As String = String.Empty
        Dim inXML As String = String.Empty

        Dim opcodebc As Integer = 2018
        ''Ndaj memorjen e meparshme te barkodleximit
        inXML = "<inArgs>" & "<scannerID>1</scannerID>" & "<cmdArgs>" & "<arg-int>25</arg-int>" & "</cmdArgs>" & "</inArgs>"
        blc.ExecCommand(opcodebc, inXML, outXML, status)

        ''Marri barkodlexuesin e Balances
        opcodebc = 7000
        inXML = "<inArgs>" & "<scannerID>1</scannerID>" & "</inArgs>"
        blc.ExecCommand(opcodebc, inXML, outXML, status)
        ' A non-zero reply is parsed twice, once to test it and once to return it; a reply that
        ' fails to parse throws here and leaves the method once the Finally has run.
        If ReadXmlString_Scale(outXML) = 0 Then
            opcodebc = 2018
            inXML = "<inArgs>" & "<scannerID>1</scannerID>" & "<cmdArgs>" & "<arg-int>7</arg-int>" & "</cmdArgs>" & "</inArgs>"
            blc.ExecCommand(opcodebc, inXML, outXML, status)
            Return 0
        Else
            Return ReadXmlString_Scale(outXML)
        End If
        Finally
            blc.Close(0, status)
        End Try
    End Function

    ''' <summary>
    ''' Scans are handled only when Prg_Kasa_F7 = 1. _nrsc alternates, so only every second event is
    ''' processed. From 0, the first event sets it to 1 and is skipped, the second is processed and
    ''' sets it to 2, the third sets it back to 1, and so on.
    ''' </summary>
    ''' <summary>
    ''' Puts the barcode just scanned (_ScanBarcodi, decoded by ShowBarcodeLabel) on a new line of the
    ''' sale and looks it up as a barcode typed into the code column is.
    ''' </summary>
    Private Sub SCANERRI1()
        ' A Nothing or empty barcode leaves the grid untouched.
        If String.IsNullOrEmpty(_ScanBarcodi) Then Exit Sub
        ' The new row is added and made the current cell before the code is written into column 1
        ' and looked up.
        Dim red As Integer = DG.Rows.Add()
        DG.CurrentCell = DG.Item(1, red)
        DG.Item(1, red).Value = _ScanBarcodi
        ArtID_Kerko_Barkod(_ScanBarcodi)
        mbush_Gjithsejt()
    End Sub

    ''' <summary>
    ''' Handles one scanner event, and only when Prg_Kasa_F7 is 1; otherwise the toggle is not
    ''' touched either.
    ''' </summary>
    Public Sub OnBarcodeEvent(ByVal eventType As Short, ByRef pscanData As String)

        If My.Settings.Prg_Kasa_F7 = 1 Then
            Try
                If _nrsc = 1 Then
                    Dim barkodi As String = pscanData
                    ' ShowBarcodeLabel runs on the calling thread; Invoke then runs SCANERRI1 on
                    ' the form's UI thread and waits for it, so the grid is changed only from that
                    ' thread.
                    ShowBarcodeLabel(pscanData)

                    Me.Invoke(New MethodInvoker(AddressOf SCANERRI1))
                    ' The toggle moves to 2 only after the row is added, so the next event is
                    ' skipped.
                    _nrsc = 2
                Else
                    _nrsc = 1
                End If
            Catch ex As Exception
                ' On an error the toggle is set to 2, so the following event is skipped and the
                ' one after it is handled.
                _nrsc = 2
                MsgBox(ex.ToString)
            End Try
        End If


    End Sub



End Class
