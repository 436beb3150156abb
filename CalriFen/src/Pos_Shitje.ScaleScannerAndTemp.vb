' Runs one point-of-sale form's keyboard shortcuts, clock, scale and bar-code reading, invoice
' flow and receipt-grid persistence. The grid DG is the shared state. WriteDataGridViewTSV writes
' its cells to tempart.txt in the startup folder, ReadTSV rebuilds rows from that file, and
' _Fshi_temp empties it once a document has been issued. f1_Faktura points My.Settings.DBConnStr
' at the central server while its dialogs run and restores the local string afterwards. A timer
' polls the server and shows or hides the buttons that need it, and scanner events reach the form
' through Invoke.
Option Compare Text

Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shortcut keys pressed in the customer combo. F5, F6, F8, F9, F10 and F11 act only when the
    ''' grid has at least one row. Escape and F12 act in every case, and Enter moves focus to the
    ''' grid so item entry can go on. F9 calls _Buttoni_F9 directly, while the other keys trigger
    ''' their button's Click handler through PerformClick.
    ''' </summary>
    Private Sub cmb_Kupuvac_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmb_Kupuvac.KeyDown
        Select Case e.KeyCode
            Case Keys.F9
                If DG.RowCount >= 1 Then
                    _Buttoni_F9()
                End If
            Case Keys.F6

                If DG.RowCount >= 1 Then
                    btn_F6.PerformClick()
                End If

            Case Keys.F8
                If DG.RowCount >= 1 Then
                    btn_F8.PerformClick()
                End If

            Case Keys.F10
                If DG.RowCount >= 1 Then
                    btn_F10.PerformClick()
                End If
            Case Keys.F5
                If DG.RowCount >= 1 Then
                    btn_F5.PerformClick()
                End If
            Case Keys.F11
                If DG.RowCount >= 1 Then
                    btn_F11.PerformClick()
                End If
            Case Keys.Escape
                btn_ESC.PerformClick()
            Case Keys.F12
                _F12_CluBcARD()
            Case Keys.Enter
                DG.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Passes the selected customer's combo Value to kthe_Klient_ID each time a row in the customer
    ''' list is selected.
    ''' </summary>
    Private Sub cmb_Kupuvac_RowSelected(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles cmb_Kupuvac.RowSelected
        kthe_Klient_ID(cmb_Kupuvac.Value)

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Renders the current time as day.month.year with a 24-hour clock and seconds, so the
        ' shown time is refreshed on every tick.
        t_data.Value = String.Format("{0:dd.MM.yyyy HH:mm:ss}", Now)
    End Sub

    Sub _Smetki_List()
        ' Hands the register number, sale point text, user id from settings and cashier name to
        ' the receipt list, then shows it modally, so this call blocks until that form closes.
        Dim ouForm As New POS_Smetki_list
        ouForm.Par_Kasa = t_nrarkes.Value
        ouForm.Par_OE = t_ProdMesto.Text
        ouForm.Par_User = My.Settings.App_user_id
        ouForm.Par_User_Text = t_arketari.Text
        ouForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Returns the text of the first weight element, converted with CDbl under the current culture.
    ''' If the reply has no weight element, Item(0) yields Nothing and reading InnerText throws.
    ''' </summary>
    Public Function ReadXmlString_Scale(ByVal strXml As String) As Double
        Dim xmlDoc As New System.Xml.XmlDocument()
        xmlDoc.LoadXml(strXml)
        Dim strWeight As String

        strWeight = xmlDoc.DocumentElement.GetElementsByTagName("weight").Item(0).InnerText
        Return CDbl(strWeight)
    End Function
    ''' <summary>
    ''' Opens a CoreScanner session for scanner ID 1 and sends opcode 2018 with argument 25. It then
    ''' sends opcode 7000 and parses the weight out of that command's output XML. A weight of 0
    ''' leads to one more 2018 command with argument 7 before 0 is returned; otherwise the parsed
    ''' weight is returned.
    ''' </summary>
    Function Scale_read() As Double
        Dim pCC As CoreScanner.CCoreScanner
        pCC = New CoreScanner.CCoreScannerClass
        Dim strXML As String
        Dim opStatus As Short
        Dim status As Integer
        Dim strOutXML As String
        ' In VB the array bound is the upper index, so this array has two elements; only element 0
        ' is filled.
        Dim scannerIDList(1) As Short
        scannerIDList(0) = 1
        opStatus = 1

        ' Open runs before the Try, so Close in the Finally runs only for sessions that were
        ' opened.
        pCC.Open(0, scannerIDList, opStatus, status)
        Try
        strOutXML = ""
        strXML = ""
        opStatus = 2018
        strXML = "<inArgs><scannerID>1</scannerID><cmdArgs><arg-int>25</arg-int></cmdArgs></inArgs>"
        pCC.ExecCommand(opStatus, strXML, strOutXML, status)
        opStatus = 7000
        strXML = "<inArgs><scannerID>1</scannerID></inArgs>"
        pCC.ExecCommand(opStatus, strXML, strOutXML, status)
        ' The reply is parsed here and parsed again on the non-zero path. A reply without a weight
        ' element throws here, after which Finally still closes the session.
        If ReadXmlString_Scale(strOutXML) = 0 Then
            opStatus = 2018
            strXML = "<inArgs><scannerID>1</scannerID><cmdArgs><arg-int>7</arg-int></cmdArgs></inArgs>"
            pCC.ExecCommand(opStatus, strXML, strOutXML, status)
            Return 0
        Else
            Return ReadXmlString_Scale(strOutXML)
        End If
        Finally
            ' Runs on both return paths and when parsing throws, so the session is never left open
            ' after a read.
            pCC.Close(0, status)
        End Try

    End Function
    ''' <summary>
    ''' Handles a scan only when Prg_Kasa_F7 is 1. _nrsc alternates between events: when it is 1 the
    ''' data is decoded, AddBtn is invoked and the flag becomes 2, and the following event only
    ''' resets it to 1. As a result only every other event is acted on. Any exception from decoding
    ''' or AddBtn is caught with no message.
    ''' </summary>
    Public Sub OnBarcodeEvent(ByVal eventType As Short, ByRef pscanData As String)
        If My.Settings.Prg_Kasa_F7 = 1 Then
            Try

                If _nrsc = 1 Then
                    Dim BCode As String
                    BCode = pscanData
                    ShowBarcodeLabel(pscanData)
                    ' ShowBarcodeLabel has already stored the decoded text in _ScanBarcodi, so it
                    ' is in place before Invoke runs AddBtn on the form's thread and waits for it.
                    Me.Invoke(New MethodInvoker(AddressOf AddBtn))
                    _nrsc = 2
                Else
                    _nrsc = 1
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' The datalabel element holds space-separated hex tokens. Each "0x" prefix becomes "&amp;H",
    ''' so VB's implicit string-to-integer conversion reads the token as hex, and ConvertFromUtf32
    ''' turns that code point into text. For example, "0x41 0x42" gives 65 and 66, which become
    ''' "AB". The loop stops at the first empty token, so anything after a double space is dropped.
    ''' </summary>
    Private Sub ShowBarcodeLabel(ByVal strXml As String)
        Dim xmlDoc As New System.Xml.XmlDocument()
        xmlDoc.LoadXml(strXml)
        Dim strBarcode As String
        Dim arrDataLabel As String()
        Dim decString As String
        decString = ""
        strBarcode = xmlDoc.DocumentElement.GetElementsByTagName("datalabel").Item(0).InnerText
        arrDataLabel = strBarcode.Split(" ")
        For Each str As String In arrDataLabel
            If String.IsNullOrEmpty(str) Then
                Exit For
            End If
            str = str.Replace("0x", "&H")
            decString += Char.ConvertFromUtf32(str)
        Next
        _ScanBarcodi = decString
    End Sub

    Private Sub btn_F1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_F1.Click
        ' When the server check fails, F1 hides and disables itself; TimerConnection brings it
        ' back once the server answers again.
        Dim _Server As Boolean = Funkcionet_Perbashketa.Kontrollo_Server_OK
        If _Server = True Then
            f1_Faktura()
        Else
            btn_F1.Visible = False
            btn_F1.Enabled = False
        End If
    End Sub
  
    Sub f1_Faktura()

        ' Callees read My.Settings.DBConnStr, so everything below works against the central
        ' server. The local string is put back when this method ends, also after an error.
        My.Settings.DBConnStr = "server=" & My.Settings.Prg_Server & ";Port=3306;User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True" & ";SslMode=Preferred"
        Try
        
        If DG.Rows.Count > 1 Then
            Dim _POS_Select_PrintFisk As New MatEX_POS_Select_PrintFisk

            ' Preset before the dialog, so the value is still "X" if the dialog leaves it
            ' unchanged and the X branch runs.
            Nacin_Print = "X"
            _POS_Select_PrintFisk.ShowDialog()
            Select Case Nacin_Print
                Case "X"
                    btn_F5.PerformClick()


                Case "I"

                    ' Only a value of 1 after the dialog triggers the clearing below; resetting it
                    ' first keeps an earlier success from counting again.
                    _POS_U_Shtyp_Isp_Fak = 0
                    ' For every grid row, grid columns 12, 3, 4 and 14 are copied into columns 0
                    ' to 3 of Pos_Isp_Faktura_Values for the dialog to use. The array therefore
                    ' needs at least DG.Rows.Count rows.
                    For r = 0 To DG.Rows.Count - 1
                        For c = 0 To 3
                            Select Case c
                                Case 0
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(12, r).Value
                                Case 1
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(3, r).Value

                                Case 2
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(4, r).Value
                                Case 3
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(14, r).Value
                            End Select
                        Next
                    Next
                    Dim _POS_Isp_FakturaV2_ As New MatEX_Prodazba_Ispratnica_Par
                    _POS_Isp_FakturaV2_.Par_llojforme = "insertPOS"
                    _POS_Isp_FakturaV2_.Par_llojDok = "663660"

                    _POS_Isp_FakturaV2_.ShowDialog()
                    If _POS_U_Shtyp_Isp_Fak = 1 Then
                        ' After success the last total moves to the previous-total box, and the
                        ' current total is zeroed only when Prg_Kasa_0 is 1. The grid, temp file
                        ' and whole-receipt discount are then cleared. Finally the cursor is put
                        ' on column 1 of row 0, which needs a row to remain after Clear.
                        t_prethodna.Value = t_gjithsejt.Value
                        If My.Settings.Prg_Kasa_0 = 1 Then
                            t_gjithsejt.Value = 0
                        End If
                        t_gjithsejt.Appearance.ForeColor = Color.DarkRed

                        DG.Rows.Clear()
                        ' t_nrarkes.Text is converted implicitly to the Integer parameter, so
                        ' non-numeric text throws here.
                        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
                        t_rabat_komplet.Value = 0
                        DG.Select()
                        DG.Focus()
                        DG.CurrentCell = DG.Rows(0).Cells(1)
                    End If
                Case "F"
                    _POS_U_Shtyp_Isp_Fak = 0
                    For r = 0 To DG.Rows.Count - 1
                        For c = 0 To 3
                            Select Case c
                                Case 0
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(12, r).Value
                                Case 1
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(3, r).Value

                                Case 2
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(4, r).Value

                                Case 3
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(14, r).Value
                            End Select
                        Next
                    Next
                    Dim _Prodazba_Izlezna_Faktura_Par_ As New MatEX_Prodazba_Izlezna_Faktura_Par
                    _Prodazba_Izlezna_Faktura_Par_.Par_llojforme = "insertPOS"
                    _Prodazba_Izlezna_Faktura_Par_.ShowDialog()
                    If _POS_U_Shtyp_Isp_Fak = 1 Then
                        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
                        t_prethodna.Value = t_gjithsejt.Value
                        If My.Settings.Prg_Kasa_0 = 1 Then
                            t_gjithsejt.Value = 0
                        End If
                        t_gjithsejt.Appearance.ForeColor = Color.DarkRed

                        DG.Rows.Clear()
                        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
                        t_rabat_komplet.Value = 0
                        DG.Select()
                        DG.Focus()
                        DG.CurrentCell = DG.Rows(0).Cells(1)
                    End If
                Case "IF"
                    _POS_U_Shtyp_Isp_Fak = 0
                    ' Krijo_Nivelacija runs before the rows are copied and before the dialog, so
                    ' it runs even when the dialog is cancelled.
                    Krijo_Nivelacija()
                    For r = 0 To DG.Rows.Count - 1
                        For c = 0 To 3
                            Select Case c
                                Case 0
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(12, r).Value
                                Case 1
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(3, r).Value

                                Case 2
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(4, r).Value
                                Case 3
                                    Pos_Isp_Faktura_Values(r, c) = DG.Item(14, r).Value
                            End Select
                        Next
                    Next
                  
                    Dim _POS_Isp_FakturaV2_ As New MatEX_Prodazba_Ispratnica_Par
                    _POS_Isp_FakturaV2_.Par_llojforme = "insertPOS"
                    _POS_Isp_FakturaV2_.Par_llojDok = "663660"

                    _POS_Isp_FakturaV2_.ShowDialog()
                    If _POS_U_Shtyp_Isp_Fak = 1 Then
                        ' The fiscal receipt is printed only after the dialog reports success, and
                        ' before a new document number is drawn.
                        Print_Fiskall()
                        t_nrllog.Text = Krijo_BrojDok("663102", 0, t_nrarkes.Text)
                        t_prethodna.Value = t_gjithsejt.Value
                        If My.Settings.Prg_Kasa_0 = 1 Then
                            t_gjithsejt.Value = 0
                        End If
                        t_gjithsejt.Appearance.ForeColor = Color.DarkRed

                        DG.Rows.Clear()
                        _Fshi_temp(t_ProdMesto.Text, t_nrarkes.Text)
                        t_rabat_komplet.Value = 0
                        DG.Select()
                        DG.Focus()
                        DG.CurrentCell = DG.Rows(0).Cells(1)
                    End If

                Case "FIS"

                    btn_F5.PerformClick()
                Case "XX"

            End Select
        End If
        Finally
        ' Runs on every exit, including exceptions from the dialogs. It rebuilds the local-server
        ' connection string so later database calls no longer go to the central server.
        My.Settings.DBConnStr = "server=" & My.Settings.Prg_Local_Server & ";Port=3306;User Id=" & My.Settings.Prg_Local_User & ";password=" & My.Settings.Prg_Local_Pass & ";database=" & My.Settings.Prg_Database & ";respect binary flags=false;Persist Security Info=True" & ";SslMode=Preferred"
        End Try
      
    End Sub

    ''' <summary>
    ''' Inserts one receipt line into mat_kasa_temp using parameters, with the date sent as
    ''' formatted text and the price and amount passed through NUmDec2 with 4. When Prg_Zaliha_Kasa
    ''' is 1, stock then changes by the quantity: for example, Kolicina -2 adds 2 and Kolicina 3
    ''' subtracts 3. The insert and the stock update are separate steps, so an error in the stock
    ''' step comes after the row is already written. Errors are shown as the full exception text.
    ''' </summary>
    Sub incizo_DB_Temp(ByVal ProdMesto As String, ByVal Kupuvac As String, ByVal BrKasa As Double, ByVal User As Integer, ByVal BrDok As Double, ByVal Datum As DateTime, ByVal Rbr As Double, ByVal Sifra As String, ByVal Kolicina As Double, ByVal ProCenaSoDDV As Double, ByVal IznosSoDDV As Double, ByVal KlientID As Integer, ByVal Art_Opis As String)
        Dim sqlConnection As MySql.Data.MySqlClient.MySqlConnection = Nothing
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim TextSQL As String

        Try
            
            sqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            TextSQL = "INSERT INTO mat_kasa_temp ( Mat_Stavki_Out_Kasa_ProdMesto, Mat_Stavki_Out_Kasa_Kupuvac, Mat_Stavki_Out_Kasa_BrKasa, Mat_Stavki_Out_Kasa_User, Mat_Stavki_Out_Kasa_BrDok, Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_Rbr, Mat_Stavki_Out_Kasa_Sifra,   Mat_Stavki_Out_Kasa_Kolicina, Mat_Stavki_Out_Kasa_ProCenaSoDDV, Mat_Stavki_Out_Kasa_IznosSoDDV, Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis  )  VALUES (  @Mat_Stavki_Out_Kasa_ProdMesto, @Mat_Stavki_Out_Kasa_Kupuvac, @Mat_Stavki_Out_Kasa_BrKasa, @Mat_Stavki_Out_Kasa_User, @Mat_Stavki_Out_Kasa_BrDok, @Mat_Stavki_Out_Kasa_Datum, @Mat_Stavki_Out_Kasa_Rbr, @Mat_Stavki_Out_Kasa_Sifra,   @Mat_Stavki_Out_Kasa_Kolicina, @Mat_Stavki_Out_Kasa_ProCenaSoDDV, @Mat_Stavki_Out_Kasa_IznosSoDDV, @Mat_Stavki_Out_Kasa_Kupuvac_ID, @Mat_Stavki_Out_Kasa_Art_Opis  ) ;"
            sqlConnection.Open()
            With cmd
                .CommandText = (TextSQL)
                .Connection = sqlConnection
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProdMesto", ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac", Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrKasa", BrKasa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_User", User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_BrDok", BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Datum", Format(Datum, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Rbr", Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Sifra", Sifra)

                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kolicina", Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_ProCenaSoDDV", NUmDec2(ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_IznosSoDDV", NUmDec2(IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Kupuvac_ID", KlientID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kasa_Art_Opis", Art_Opis)

                .ExecuteNonQuery()
            End With
            If My.Settings.Prg_Zaliha_Kasa = 1 Then
                If Kolicina < 0 Then
                    _Update_Art_Zaliha_plus(ProdMesto, Sifra, Kolicina * -1)
                Else
                    _Update_Art_Zaliha_minus(ProdMesto, Sifra, Kolicina)

                End If
            End If
            sqlConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            If sqlConnection IsNot Nothing Then sqlConnection.Close()
        End Try

    End Sub

    Sub _Fshi_temp(ByVal Prmesto As String, ByVal Brkasa As Integer)
        Dim Strr As String = String.Empty
        ' Writing zero-length text empties tempart.txt, or creates it empty if it does not exist.
        System.IO.File.WriteAllText(Variables.AppStartup & "\tempart.txt", Strr)


    End Sub

    Sub _Incizo_Temp()
        WriteDataGridViewTSV()
    End Sub
    ''' <summary>
    ''' Rebuilds grid rows from tempart.txt, one row per line split on tabs. Column 0 is then
    ''' converted to Integer, and columns 3 to 9 and 14 to 16 to Double; other columns stay as read.
    ''' Text that does not parse as a number makes CInt or CDbl throw. Totals are recomputed at the
    ''' end through mbush_Gjithsejt.
    ''' </summary>
    Sub ReadTSV()
        Dim TextLine As String
        Dim SplitLine() As String
        If System.IO.File.Exists(Variables.AppStartup + "\tempart.txt") Then
            Dim objReader As New System.IO.StreamReader(Variables.AppStartup + "\tempart.txt", System.Text.Encoding.Default)

            Do While objReader.Peek() <> -1

                TextLine = objReader.ReadLine()
                SplitLine = Split(TextLine, vbTab)
                DG.Rows.Add(SplitLine)

            Loop
            objReader.Close()


        End If


        For r = 0 To DG.Rows.Count - 1
            DG.Item(0, r).Value = CInt(DG.Item(0, r).Value)
            DG.Item(1, r).Value = DG.Item(1, r).Value
            DG.Item(2, r).Value = DG.Item(2, r).Value
            DG.Item(3, r).Value = CDbl(DG.Item(3, r).Value)
            DG.Item(4, r).Value = CDbl(DG.Item(4, r).Value)
            DG.Item(5, r).Value = CDbl(DG.Item(5, r).Value)
            DG.Item(6, r).Value = CDbl(DG.Item(6, r).Value)
            DG.Item(7, r).Value = CDbl(DG.Item(7, r).Value)
            DG.Item(8, r).Value = CDbl(DG.Item(8, r).Value)
            DG.Item(9, r).Value = CDbl(DG.Item(9, r).Value)
            DG.Item(14, r).Value = CDbl(DG.Item(14, r).Value)
            DG.Item(15, r).Value = CDbl(DG.Item(15, r).Value)

            DG.Item(16, r).Value = CDbl(DG.Item(16, r).Value)


            ' Every row except the last is marked crimson when its column 1 is empty.
            If r <> DG.Rows.Count - 1 Then
                If NotNull(DG.Item(1, r).Value, "") = "" Then
                    DG.Rows(r).DefaultCellStyle.BackColor = Color.Crimson

                End If
            End If
          
        Next


        mbush_Gjithsejt()


    End Sub
    ''' <summary>
    ''' Serializes every grid row as its cell values joined by tabs, with CStr turning a Nothing
    ''' cell into an empty string. TrimEnd then drops all trailing tabs, so trailing empty cells are
    ''' not written and ReadTSV adds those rows with fewer values. Text of four characters or fewer
    ''' is written as an empty file; longer text loses its last four characters before it is saved.
    ''' </summary>
    Sub WriteDataGridViewTSV()
        Dim _TEMP As String = String.Empty

        For Each thisRow As DataGridViewRow In DG.Rows
            For Each thisCell As DataGridViewCell In thisRow.Cells
                _TEMP = _TEMP & CStr(thisCell.Value) & vbTab

            Next

            _TEMP = _TEMP.TrimEnd(vbTab) & vbNewLine
        Next

        If _TEMP.Length > 4 Then
            _TEMP = _TEMP.Substring(0, _TEMP.Length - 4)

        Else
            _TEMP = ""

        End If

        System.IO.File.WriteAllText(Variables.AppStartup & "\tempart.txt", _TEMP)
    End Sub

    Private Sub TimerConnection_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerConnection.Tick
        ' Polls the server on each tick. Status panel 4 shows the result in green or salmon, and
        ' F1, club card and article refresh are shown and enabled only while the server answers.
        ' This re-enables F1 after btn_F1_Click has hidden it.
        Dim _Server As Boolean = Funkcionet_Perbashketa.Kontrollo_Server_OK
        If _Server = True Then
            UltraStatusBar1.Panels.Item(4).Text = "CONNECTED"
            UltraStatusBar1.Panels.Item(4).Appearance.ForeColor = Color.Green
            btn_F1.Enabled = True
            btn_F1.Visible = True

            btn_ClubCard.Enabled = True
            btn_ClubCard.Visible = True
            btn_refresh_Art.Visible = True

            btn_refresh_Art.Enabled = True


        Else
            UltraStatusBar1.Panels.Item(4).Text = "NOT CONNECTED"

            UltraStatusBar1.Panels.Item(4).Appearance.ForeColor = Color.DarkSalmon

            btn_ClubCard.Enabled = False
            btn_ClubCard.Visible = False

            btn_F1.Enabled = False
            btn_F1.Visible = False
            btn_refresh_Art.Visible = False

            btn_refresh_Art.Enabled = False

        End If
    End Sub

End Class
