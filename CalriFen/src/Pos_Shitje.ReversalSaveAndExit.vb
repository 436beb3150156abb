' Books a reversal (storno) of the receipt in grid DG as document type 663102, writes its lines to
' MySQL and handles leaving the form. F5_Storno first checks the input with Kontrollo, then takes
' one timestamp, one document number and one FID. It passes each filled grid row to incizo_DB,
' which inserts the row and may move stock. Only after every row is saved does it book the negated
' total through incizo_Promet_Out and reset the form. Option Compare Text makes string comparisons
' such as the language checks ignore case, so "MK" matches "mk".
Option Compare Text
Imports System
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Drawing.Color
Imports Infragistics.Win.UltraWinGrid.UltraGridRow
Imports System.Data
Imports System.Linq
Imports DunaComputers.Fiscal.Razvigorec
Imports MySql.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Management
Imports ecr
Imports System.Data.SqlClient
Imports System.Threading.Thread
Imports Infragistics.Win.Misc
Imports MySql.Data.MySqlClient
Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

#Region "F5 Konfirm "
    Public Sub F5_Storno()
        ' When Kontrollo reports bad input, nothing is written and the form keeps its state. The
        ' message follows _gjuha(), and any language other than sq or tr gets the same Macedonian
        ' text as mk.
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox(" Проверете ги внесените податоци.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Ayrıntıları kontrol et.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DIKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If


        ' This single timestamp is used for Datum and DateTimeRec on every line and on the total,
        ' so all records of one storno carry the same time.
        Dim Datumi As Date = Now
        ' The number is fetched once, before the loop, so every line and the total share BRDOK.
        Dim BRDOK As Integer = _
        Krijo_BrojDok("663102", 0, t_nrarkes.Text)


        ' The same FID goes on every line and on the total, so it links all records of this
        ' storno.
        Dim fid As String = Krijo_FID()

        ' With an empty grid no line and no total are written, but the reset below still runs.
        If DG.Rows.Count > 0 Then

            For I = 0 To DG.Rows.Count - 1 Step 1
                ' A row whose column 1 is DBNull or Nothing is skipped and never reaches
                ' incizo_DB. Only rows with a value there are booked.
                If IsDBNull(DG.Item(1, I).Value) OrElse _
                   DG.Item(1, I).Value = Nothing Then
                Else

                    ' Column 5 holds the line amount with VAT, column 3 the quantity and column 6
                    ' the VAT rate in percent; every amount is negated. Example: 118, 2 and 18
                    ' give quantity -2, unit price with VAT -59, unit price without VAT -50,
                    ' amount without VAT -100 and amount with VAT -118. Both unit prices divide by
                    ' column 3, so booked rows need a nonzero quantity. A line that fails to save
                    ' stops the storno: the lines saved before it stay, no total is booked and the
                    ' grid keeps its rows.
                    If Not incizo_DB(ProdMesto:=t_ProdMesto.Text, _
                              Kupuvac:=txt_KlientID.Text, _
                              TipDok:="663102", _
                              BrKasa:=My.Settings.Firma_Arka, _
                              User:=My.Settings.App_user_id, _
                              BrDok:=BRDOK, _
                              Datum:=Datumi, _
                              Rbr:=DG.Item(0, I).Value, _
                              Sifra:=DG.Item(12, I).Value, _
                              Naziv:=DG.Item(2, I).Value, _
                              EdMera:=DG.Item(10, I).Value, _
                              Kolicina:=DG.Item(3, I).Value * -1, _
                              ProCenaBezDDV:=DG.Item(5, I).Value / DG.Item(3, I).Value / (DG.Item(6, I).Value / 100 + 1) * -1, _
                              ProCenaSoDDV:=DG.Item(5, I).Value / DG.Item(3, I).Value * -1,
                              IznosBezDDV:=DG.Item(5, I).Value / (DG.Item(6, I).Value / 100 + 1) * -1, _
                              IznosSoDDV:=DG.Item(5, I).Value * -1, _
                              Usluga:=DG.Item(8, I).Value, _
                              DDVStapka:=DG.Item(6, I).Value, _
                              Save:=0, _
                              DateTimeRec:=Datumi, _
                              Storno:=1, _
                              MK:=DG.Item(9, I).Value, Nacin:=0, _
                              RabPosto:=DG.Item(14, I).Value, _
                              RabDen:=DG.Item(15, I).Value, _
                              FID:=fid, KlientID:=Klient_IDja, _
                              Art_Opis:=NotNull(DG.Item(19, I).Value, "")) Then Exit Sub


                End If
            Next
            ' This is reached only when no line failed, because a failure leaves the Sub through
            ' Exit Sub. The total is negated, so 118 is booked as -118. It uses the same document
            ' number, FID and timestamp as the lines.
            incizo_Promet_Out("663102", _
                              t_ProdMesto.Text, _
                              txt_KlientID.Text, _
                              "SF", _
                              Datumi, _
                              BRDOK, _
                              " Сторно Благајна / Storno Arka " & "   " & My.Settings.Firma_Arka, _
                              "P", _
                              0, _
                              t_gjithsejt.Value * -1, _
                              fid, _
                              My.Settings.App_user_id, _
                              Datumi, Klient_IDja)
        End If

        ' Krijo_BrojDok is called again with the same arguments after this storno is written, and
        ' its result is shown as the number for the next receipt.
        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
        ' The total is copied to t_prethodna before it may be cleared. It is set to zero only when
        ' Prg_Kasa_0 is 1; otherwise it stays on screen in dark red.
        t_prethodna.Value = t_gjithsejt.Value
        If My.Settings.Prg_Kasa_0 = 1 Then
            t_gjithsejt.Value = 0
        End If
        t_gjithsejt.Appearance.ForeColor = Drawing.Color.DarkRed
        t_rabat_komplet.Value = 0
        txt_KlientEmri.Text = ""
        ' The customer fields go back to the fixed ID 120999 with an empty name.
        txt_KlientID.Text = "120999"
        txt_rabat_Vkupno.Value = 0
        t_rabat_komplet.Value = 0

        ' Temporary data for this sales point and register is removed before the grid is cleared.
        ' Both steps also run when the grid was empty.
        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
        DG.Rows.Clear()
        DG.Select()
        DG.Focus()
        ' The cursor goes back to column 1 of the first row, the column the loop uses to decide
        ' which rows to book.
        DG.CurrentCell = DG.Rows(0).Cells(1)
    End Sub
#End Region

#Region "incizimi ne DB"
    ''' <summary>
    ''' Writes one receipt line to mat_stavki_out_kasa and, when Prg_Zaliha_Kasa is 1, moves stock
    ''' by the same quantity. A failure is shown to the user and returns False, on which F5_Storno
    ''' stops before the remaining rows and the total.
    ''' </summary>
    Public Function incizo_DB(ProdMesto As String, _
                         Kupuvac As String, _
                         TipDok As String, _
                         BrKasa As Double, _
                         User As Integer, _
                         BrDok As Double, _
                         Datum As Date, _
                         Rbr As Double, _
                         Sifra As String, _
                         Naziv As String, _
                         EdMera As String, _
                         Kolicina As Double, _
                         ProCenaBezDDV As Double, _
                         ProCenaSoDDV As Double, _
                         IznosBezDDV As Double, _
                         IznosSoDDV As Double, _
                         Usluga As Byte, _
                         DDVStapka As Double, _
                         Save As Byte, _
                         DateTimeRec As Date, _
                         Storno As Byte, _
                         MK As Byte, _
                         Nacin As Byte, _
                         RabPosto As Double, _
                         RabDen As Double, _
                         FID As String, _
                         KlientID As Integer, _
                         Art_Opis As String) As Boolean

        ' conn is declared outside Try so that Finally can dispose it whether Open, the insert or
        ' the stock update throws.
        Dim conn As MySqlConnection = Nothing
        Try

            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd__insert As MySqlCommand = New MySqlCommand
            Dim sqlQuery As String
            ' The insert is parameterized, with 28 columns listed in the same order as the 28
            ' parameters below. The timestamp column is named Mat_Stavki_Out_DateTimeRec, without
            ' "_Kasa". When adding a column, change both lists and add its AddWithValue.
            sqlQuery = "INSERT INTO mat_stavki_out_kasa ( Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Kupuvac, Mat_Stavki_Out_Kasa_TipDok, Mat_Stavki_Out_Kasa_BrKasa, Mat_Stavki_Out_Kasa_User, Mat_Stavki_Out_Kasa_BrDok, Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_Rbr, Mat_Stavki_Out_Kasa_Sifra, Mat_Stavki_Out_Kasa_Naziv, Mat_Stavki_Out_Kasa_EdMera, " & _
            " Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_ProCenaBezDDV, Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_IznosBezDDV, Mat_Stavki_Out_Kasa_IznosSoDDV, Mat_Stavki_Out_Kasa_Usluga, Mat_Stavki_Out_Kasa_DDVStapka, Mat_Stavki_Out_Kasa_Save, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Kasa_Storno, Mat_Stavki_Out_Kasa_MK, Mat_Stavki_Out_Kasa_Nacin, Mat_Stavki_Out_Kasa_Rabat_Posto, Mat_Stavki_Out_Kasa_Rabat_Den, Mat_Stavki_Out_Kasa_FID, Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis " & _
            " ) " & _
            " VALUES ( " & _
            " @Mat_Stavki_Out_Kasa_ProdMesto, @Mat_Stavki_Out_Kasa_Kupuvac, @Mat_Stavki_Out_Kasa_TipDok, @Mat_Stavki_Out_Kasa_BrKasa, @Mat_Stavki_Out_Kasa_User, @Mat_Stavki_Out_Kasa_BrDok, @Mat_Stavki_Out_Kasa_Datum, @Mat_Stavki_Out_Kasa_Rbr, @Mat_Stavki_Out_Kasa_Sifra, @Mat_Stavki_Out_Kasa_Naziv, @Mat_Stavki_Out_Kasa_EdMera, " & _
            " @Mat_Stavki_Out_Kasa_Kolicina, @Mat_Stavki_Out_Kasa_ProCenaBezDDV, @Mat_Stavki_Out_Kasa_ProCenaSoDDV, @Mat_Stavki_Out_Kasa_IznosBezDDV, @Mat_Stavki_Out_Kasa_IznosSoDDV, @Mat_Stavki_Out_Kasa_Usluga, @Mat_Stavki_Out_Kasa_DDVStapka, @Mat_Stavki_Out_Kasa_Save, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Kasa_Storno, @Mat_Stavki_Out_Kasa_MK, @Mat_Stavki_Out_Kasa_Nacin, @Mat_Stavki_Out_Kasa_Rabat_Posto, @Mat_Stavki_Out_Kasa_Rabat_Den, @Mat_Stavki_Out_Kasa_FID, @Mat_Stavki_Out_Kasa_Kupuvac_ID, @Mat_Stavki_Out_Kasa_Art_Opis " & _
            " ) ;"
            conn.Open()
            With cmd__insert
                .CommandText = sqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProdMesto", ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac", Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_TipDok", TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrKasa", BrKasa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_User", User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrDok", BrDok)
                ' Both dates are sent as text in the yyyy-MM-dd HH:mm:ss layout, so any fraction
                ' of a second is dropped.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Datum", Format(Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rbr", Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Sifra", Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Naziv", Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_EdMera", EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kolicina", Kolicina)
                ' Only the four price and amount fields pass through NUmDec2 with 4. Quantity, VAT
                ' rate and both discounts go in as received.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaBezDDV", NUmDec2(ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaSoDDV", NUmDec2(ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosBezDDV", NUmDec2(IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosSoDDV", NUmDec2(IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Usluga", Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_DDVStapka", DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Save", Save)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Format(DateTimeRec, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Storno", Storno)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_MK", MK)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Nacin", Nacin)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rabat_Posto", RabPosto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rabat_Den", RabDen)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_FID", FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac_ID", KlientID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Art_Opis", Art_Opis)
                ' Any database error here jumps to Catch, so the stock update below runs only
                ' after the row was inserted.
                .ExecuteNonQuery()
            End With


            ' Stock moves only when Prg_Zaliha_Kasa is 1. A negative quantity, as a storno passes,
            ' adds its absolute value, so -2 adds 2. Zero or a positive quantity takes the amount
            ' off. These calls are not given this connection and no transaction is used. If one
            ' throws, the inserted row stays and the function still returns False.
            If My.Settings.Prg_Zaliha_Kasa = 1 Then
                If Kolicina < 0 Then
                    _Update_Art_Zaliha_plus(ProdMesto, Sifra, Kolicina * -1)
                Else
                    _Update_Art_Zaliha_minus(ProdMesto, Sifra, Kolicina)
                End If

            End If
            conn.Close()

        Catch ex As Exception
            ' The full exception text is shown to the user. False makes F5_Storno stop, and
            ' Finally still disposes the connection.
            MsgBox(ex.ToString)
            Return False
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try

        ' True is returned only when the insert and any stock update finished without an
        ' exception.
        Return True
    End Function
#End Region


    ''' <summary>
    ''' Asks in the current language whether to leave, and closes the form on Yes. There is no Else
    ''' branch, so a language other than mk, sq or tr shows no question and the form stays open.
    ''' </summary>
    Public Sub DILEXIT()

        ' The tablet display is cleared before the question, so this also happens when the user
        ' then answers No.
        If My.Settings.Prg_Client_Tablet_Display = 1 Then
            _Delete_art_Tablet()
        End If
        Select Case _gjuha()
            Case "mk"
                Dim Response As DialogResult
                Response = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
                If (Response = DialogResult.Yes) Then
                    ' The form closes without saving or clearing the grid rows. Answering No
                    ' leaves everything as it was.
                    Me.Close()

                ElseIf (Response = DialogResult.No) Then

                End If
            Case "sq"
                Dim Response As DialogResult
                Response = MessageBox.Show("Jeni të sigurtë se dëshironi të dilni nga programi. ", "KUJDES !!!!", MessageBoxButtons.YesNo)
                If (Response = DialogResult.Yes) Then
                    Me.Close()

                ElseIf (Response = DialogResult.No) Then

                End If
            Case "tr"
                Dim Response As DialogResult
                Response = MessageBox.Show("Verileri kaydetmeden çıkmak istediğinize emin misiniz? ", "ÖNLEM !!!!", MessageBoxButtons.YesNo)
                If (Response = DialogResult.Yes) Then
                    Me.Close()

                ElseIf (Response = DialogResult.No) Then

                End If
        End Select

    End Sub

End Class
