Option Compare Text

Imports System
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient


Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal tipsave As Integer) As Integer
        Dim mySqlStr As String = " SELECT 0 as OE, MAX(mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok ) FROM mat_stavki_out_kasa WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_TipDok = @tipdok AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & tipsave & " ;"
        Dim mydata As DataSet
        mydata = New DataSet
        Dim mySQLConn As MySqlConnection = Nothing
        Try
            Dim sAdapter As MySqlDataAdapter
            Dim mySqlComm As MySqlCommand
            mySQLConn = New MySqlConnection(My.Settings.DBConnStr)
            mySQLConn.Open()
            mySqlComm = New MySqlCommand(mySqlStr, mySQLConn)
            mySqlComm.Parameters.AddWithValue("@tipdok", tipdok)
            mydata.Clear()
            sAdapter = New MySqlDataAdapter(mySqlComm)
            sAdapter.Fill(mydata, "TABELA")
            mySQLConn.Close()

        Catch ex As Exception
            ' After an error its message is shown and the error goes on to the caller, as the
            ' result table was never filled.
            MsgBox(ex.ToString)
            Throw
        Finally
            If mySQLConn IsNot Nothing Then mySQLConn.Close()
        End Try

        If (mydata.Tables(0).Rows.Count > 0) Then
            ' MAX returns NULL when no document of this type exists yet, so numbering starts at 1.
            If IsDBNull(mydata.Tables(0).Rows(0).Item(1)) Then
                Return 1
            Else
                ' The next number is the highest saved one plus one for this document type and
                ' save flag; a highest of 41 gives 42. Column 1 is read because column 0 is the
                ' constant OE.
                Return CInt(mydata.Tables(0).Rows(0).Item(1)) + 1
            End If
        Else
            Return CInt(mydata.Tables(0).Rows(0).Item(1)) + 1
        End If
    End Function

    Private Sub MatEX_Prodazba_Ispratnica_Stavki_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.F9
                    ' Saving stops here if Kontrollo fails; each language gets its own message,
                    ' and any language other than mk, sq or tr falls through to the Macedonian
                    ' one.
                    If Kontrollo() = False Then
                        ' Option Compare Text makes these language checks case-insensitive.
                        If _gjuha() = "mk" Then
                            Dim message, caption As String
                            Dim buttons As Integer
                            Dim response As Integer
                            ' Set the message text.
                            message = "Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. "
                            ' Set the dialog box caption.
                            caption = "ВНИМАНИЕ !!!"
                            ' Set the buttons to be displayed.
                            buttons = MsgBoxStyle.Critical
                            ' Display a message box and assign the result to
                            ' an Integer variable.
                            response = MsgBox(message, buttons, caption)
                            Exit Sub
                        End If

                        If _gjuha() = "sq" Then
                            Dim message, caption As String
                            Dim buttons As Integer
                            Dim response As Integer
                            ' Set the message text.
                            message = "Kontrolloni të dhënat "
                            ' Set the dialog box caption.
                            caption = "KUJDES !!!"
                            ' Set the buttons to be displayed.
                            buttons = MsgBoxStyle.Critical
                            ' Display a message box and assign the result to
                            ' an Integer variable.
                            response = MsgBox(message, buttons, caption)
                            Exit Sub
                        End If

                        If _gjuha() = "tr" Then
                            Dim message, caption As String
                            Dim buttons As Integer
                            Dim response As Integer
                            ' Set the message text.
                            message = "Bilgileri kontrol edin "
                            ' Set the dialog box caption.
                            caption = "DIKKAT !!!"
                            ' Set the buttons to be displayed.
                            buttons = MsgBoxStyle.Critical
                            ' Display a message box and assign the result to
                            ' an Integer variable.
                            response = MsgBox(message, buttons, caption)
                            Exit Sub
                        End If

                        Dim message2, caption2 As String
                        Dim buttons2 As Integer
                        Dim response2 As Integer
                        ' Set the message text.
                        message2 = "Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. "
                        ' Set the dialog box caption.
                        caption2 = "ВНИМАНИЕ !!!"
                        ' Set the buttons to be displayed.
                        buttons2 = MsgBoxStyle.Critical
                        ' Display a message box and assign the result to
                        ' an Integer variable.
                        response2 = MsgBox(message2, buttons2, caption2)
                        Exit Sub
                    End If

                    ' The form closes only after Incizo_BTN_F9 returns; an exception anywhere in
                    ' this handler is caught below and shown, and the form stays open.
                    Me.UseWaitCursor = True
                    Incizo_BTN_F9()
                    Me.UseWaitCursor = False
                    Me.Close()

                Case Keys.F5
                    Call _print()
                Case Keys.F6
                Case Keys.F7
                Case Keys.F8

            End Select
        Catch ex As Exception
            Me.UseWaitCursor = False
            MsgBox(ex.ToString)
        End Try
    End Sub


    Public Sub Krijo_Nivelacija()
        Dim TipPrasj As String
        TipPrasj = txt_PR1_konto.Text

        ' Runs only for accounts longer than four characters whose first three are 663; a
        ' four-character account is skipped even if it starts with 663.
        If TipPrasj.Length > 4 Then
            TipPrasj = TipPrasj.Substring(0, 3)
            If TipPrasj = "663" Then

                Dim NC_Nivel As Double
                Dim FIs As Double
                Dim Vlezni As Double
                Dim ZlevTrans As Byte
                ZlevTrans = 0

                Dim BRDokNiv As Integer
                Dim opisStav As String
                opisStav = ""
                Dim Nivel_RazlikaStavka As Double
                Dim Nivel_Razlika As Double
                Nivel_Razlika = 0

                ' One document number serves every adjustment row and the ledger description; it
                ' is fetched before the loop, even if no row ends up differing.
                BRDokNiv = Nivel_Broj(cmb_DataOD.Value, txt_PR1_konto.Text)

                ' Rows with an empty column 1 or with column 14 equal to 1 are left out of the
                ' adjustment.
                For i = 0 To DG.Rows.Count - 1
                    If DG(1, i).Value = Nothing Then

                    ElseIf DG(14, i).Value = 1 Then

                    Else 'Centralizirana kasa sostoj
                        NC_Nivel = NUmDec2(DG(27, i).Value, 2) ' MK Vo I-Fis
                        ' Only the two operands are rounded, not the quotient, so 10.00 / 3 gives
                        ' 3.3333…, which differs from an NC_Nivel of 3.33 and posts a difference
                        ' of a few cents.
                        FIs = NUmDec2(DG(12, i).Value, 2) / NUmDec2(DG(4, i).Value, 2) 'FIS  'i kol.Vlezna

                        Vlezni = DG(4, i).Value
                        ' Exact Double comparison; rows whose two prices already match post
                        ' nothing.
                        If NC_Nivel <> FIs Then

                            If _gjuha() = "mk" Then
                                opisStav = "Промена на цена во I-Fis "
                            ElseIf _gjuha() = "sq" Then
                                opisStav = "Ndrimi i çmimit në И-Фис "
                            ElseIf _gjuha() = "tr" Then
                                opisStav = "Промена на цена во I-Fis "
                            Else
                                opisStav = "Промена на цена во I-Fis "
                            End If
                            ZlevTrans = 1
                            If FIs < NC_Nivel Then
                                ' Both branches post Vlezni × (FIs − NC_Nivel): quantity 10,
                                ' NC_Nivel 5.00, FIs 4.50 gives (50 − 45) × −1 = −5, so a lower
                                ' price posts a negative difference.
                                Nivel_RazlikaStavka = ((Vlezni * NC_Nivel) - (Vlezni * FIs)) * -1
                                PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, cmb_DataOD.Value, BRDokNiv, DG(1, i).Value,
                                                          DG(2, i).Value, BRDokNiv, DG(3, i).Value, Vlezni, NC_Nivel,
                                                          (Vlezni * NC_Nivel), BRDokNiv, DG(3, i).Value, Vlezni, FIs, (Vlezni * FIs),
                                                          Nivel_RazlikaStavka, opisStav, DG(15, i).Value, PrintFID)

                                Nivel_Razlika = Nivel_Razlika + Nivel_RazlikaStavka
                            ElseIf FIs > NC_Nivel Then
                                ' Quantity 10, FIs 5.50, NC_Nivel 5.00 gives 55 − 50 = +5;
                                ' Nivel_Razlika sums these signed amounts for the ledger entry.
                                Nivel_RazlikaStavka = (Vlezni * FIs) - (Vlezni * NC_Nivel)
                                PRG_Incizo_Mat_Nivelacija(txt_PR1_konto.Text, cmb_DataOD.Value, BRDokNiv, DG(1, i).Value,
                                                          DG(2, i).Value, BRDokNiv, DG(3, i).Value, Vlezni, NC_Nivel,
                                                          (Vlezni * NC_Nivel), BRDokNiv, DG(3, i).Value, Vlezni, FIs,
                                                          (Vlezni * FIs), Nivel_RazlikaStavka, opisStav, DG(15, i).Value, PrintFID)

                                Nivel_Razlika = Nivel_Razlika + Nivel_RazlikaStavka

                            End If
                        End If
                    End If
                Next

                ' The ledger entry is written only when at least one row was adjusted, and it
                ' carries the summed difference.
                If ZlevTrans = 1 Then
                    PRG_Incizo_Mat_Knig_ETU(txt_PR1_konto.Text, cmb_DataOD.Value, "663140",
                                            ETU_Br_na_Etu(txt_PR1_konto.Text, 0),
                                            "Нивелација " & BRDokNiv, cmb_DataOD.Value, 0, Nivel_Razlika,
                                            0, "", 0, 0, 0, PrintFID, 0)

                End If
            End If
        End If
    End Sub

    Private Sub ПромениДеталиНаАртикалToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ПромениДеталиНаАртикалToolStripMenuItem.Click
        If DG.RowCount > 0 Then
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then
                Dim connStr As New MySqlConnection(My.Settings.DBConnStr)
                Dim dataTabl As New DataTable
                connStr.Open()
                Try
                dataTabl.Clear()
                Dim strSql As String = "SELECT Art_ID FROM art WHERE Art_NrIntern = @nrintern;"
                Dim sqlComm As New MySqlCommand(strSql, connStr)
                sqlComm.Parameters.AddWithValue("@nrintern", Convert.ToString(DG.Item(1, DG.CurrentRow.Index).Value))
                Dim myDataAdapt As New MySqlDataAdapter(sqlComm)
                myDataAdapt.Fill(dataTabl)
                Finally
                    connStr.Close()
                End Try

                Dim MP As Double = 1
                Dim Fis As Double = 0
                Dim NArtID As String

                NArtID = DG.Item(1, DG.CurrentRow.Index).Value
                ' Columns 4 and 6 are kept here and written back after ArtID_Kerko, so whatever it
                ' does to the current row, those two cells keep the values they had before the
                ' edit.
                MP = DG.Item(4, DG.CurrentRow.Index).Value
                Fis = DG.Item(6, DG.CurrentRow.Index).Value

                ' The edit dialog opens only when the internal number matches exactly one item;
                ' with no match or several, the row is still reloaded.
                If dataTabl.Rows.Count = 1 Then
                    Dim Forma_ArtNewPArt = New Mat_Kat_Art_NewPar()
                    Forma_ArtNewPArt.Lloj_Forme = "Update"
                    Forma_ArtNewPArt.Art_ID = dataTabl.Rows(0).Item(0)
                    Forma_ArtNewPArt.ShowDialog()
                End If

                ArtID_Kerko(NArtID, "S")

                DG.Item(4, DG.CurrentRow.Index).Value = MP
                DG.Item(6, DG.CurrentRow.Index).Value = Fis
                ' The row is recalculated before the grand totals, since the totals read the row
                ' values.
                Matematika_DDVMK_4(DG.CurrentRow.Index)
                mat_Shumat_Gjithsej()

            End If
        End If

    End Sub

    ''' <summary>
    ''' This handler also runs when cmb_SubKupuvac is left, but it only checks cmb_Kupuvac.
    ''' </summary>
    Private Sub cmb_Kupuvac_Leave(sender As Object, e As System.EventArgs) Handles cmb_Kupuvac.Leave, cmb_SubKupuvac.Leave

        If cmb_Kupuvac.Value = Nothing Or cmb_Kupuvac.Value = "" Then

            If _gjuha() = "mk" Then
                Dim message, caption As String
                Dim buttons As Integer
                Dim response As Integer
                ' Set the message text.
                message = "Проверете поле Купувач !! "
                ' Set the dialog box caption.
                caption = "ВНИМАНИЕ !!!"
                ' Set the buttons to be displayed.
                buttons = MsgBoxStyle.Critical
                ' Display a message box and assign the result to
                ' an Integer variable.
                response = MsgBox(message, buttons, caption)

            ElseIf _gjuha() = "sq" Then
                Dim message, caption As String
                Dim buttons As Integer
                Dim response As Integer
                ' Set the message text.
                message = "Kontrolloni fushën Blerës !! "
                ' Set the dialog box caption.
                caption = "KUJDES !!!"
                ' Set the buttons to be displayed.
                buttons = MsgBoxStyle.Critical
                ' Display a message box and assign the result to
                ' an Integer variable.
                response = MsgBox(message, buttons, caption)

            ElseIf _gjuha() = "tr" Then
                Dim message, caption As String
                Dim buttons As Integer
                Dim response As Integer
                ' Set the message text.
                message = "Alıcı alanını kontrol edin "
                ' Set the dialog box caption.
                caption = "DIKKAT !!!"
                ' Set the buttons to be displayed.
                buttons = MsgBoxStyle.Critical
                ' Display a message box and assign the result to
                ' an Integer variable.
                response = MsgBox(message, buttons, caption)
            Else
                Dim message, caption As String
                Dim buttons As Integer
                Dim response As Integer
                ' Set the message text.
                message = "Проверете поле Купувач !! "
                ' Set the dialog box caption.
                caption = "ВНИМАНИЕ !!!"
                ' Set the buttons to be displayed.
                buttons = MsgBoxStyle.Critical
                ' Display a message box and assign the result to
                ' an Integer variable.
                response = MsgBox(message, buttons, caption)
            End If

            ' Focus goes back to the buyer field, so leaving it empty brings the user straight
            ' back to it.
            cmb_Kupuvac.Focus()
        Else
            ' The buyer value doubles as the buyer account text.
            txt_Kup_Konto.Text = cmb_Kupuvac.Value
            MeriteDhenat_Kupuvac(cmb_Kupuvac.Value)
        End If
    End Sub

End Class
