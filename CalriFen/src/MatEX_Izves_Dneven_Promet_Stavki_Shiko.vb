' Shows the line items of one stored document and can print a copy of it on a receipt printer. The
' caller sets the Par_* properties before showing the form, because Load runs load_Fillimi, which
' uses Par_llojDok to pick one loader. Each loader queries MySQL, clears DG, writes one DG row per
' result row and sets the header fields from the rows. krijo_Shumat_Posht then sums DG column 6
' into t_gjithsejt. Printing fills listboxpos with fixed-width text lines (head, items, foot),
' prints them through Print_Klient's PrintPage handler, then clears the list.
Option Compare Text

Imports MySql.Data.MySqlClient

Public Class MatEX_Izves_Dneven_Promet_Stavki_Shiko

    ''' <summary>
    ''' Used only on the Promet path, where it is a prefix match on the document type column; an
    ''' empty or Nothing value matches every type.
    ''' </summary>
    Public Property Par_tipdok As String
    Public Property Par_OldFID As String
    Public Property Par_Ora As String

    ''' <summary>
    ''' Backing store is a Byte, so the Integer property below can only hold 0 to 255.
    ''' </summary>
    Private _Par_SmetStorno As Byte

    '' bleje vetem storno = 0 ose te gjithe = 1
    Public Property par_smetStorno As Integer
        Get
            Return _Par_SmetStorno
        End Get
        Set(value As Integer)
            ' CByte rounds the Integer and throws OverflowException for values outside 0 to 255,
            ' so a wrong value fails here, when the property is set.
            _Par_SmetStorno = CByte(value)
        End Set
    End Property

    ''Par_*SmetSave  mundet me qene 0 => Save = 0 jashtebilansor, = 1 brenda bilansit , = 2 pasuria , = 99 anullimi
    Public Property Par_SmetSave As Integer

    ''' <summary>
    ''' The loaders take the user as a Byte, so an id above 255 fails the implicit conversion when
    ''' load_Fillimi calls them, before any query runs.
    ''' </summary>
    Public Property Par_user As Integer

    Public Property Par_OE As String
    Public Property Par_DokBr As Integer
    Public Property Par_llojDok As String
    ''' <summary>
    ''' Used only on the Promet path; only its date part counts, because both queries compare by
    ''' day.
    ''' </summary>
    Public Property Par_Datum As Date


    ''' <summary>
    ''' Picks a loader from Par_llojDok, fills DG, then totals column 6. The total must come after
    ''' the fill because krijo_Shumat_Posht reads the rows now in DG.
    ''' </summary>
    Public Sub load_Fillimi()
        ' Option Compare Text makes this match case-insensitive. A value that matches no Case
        ' leaves DG and t_gjithsejt as they were.
        Select Case Par_llojDok
            Case "Kasa"
                mbush_DG_Filter_Kasa(Par_user, Par_OE, Par_DokBr, Par_SmetSave, par_smetStorno)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                ' Only llog_Print_POJO = 1 shows the print button; any other value hides it. The
                ' Promet branch leaves the button as it is.
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
            Case "Promet"

                ''kujdes !!! kjo trajtim vetem per bileta => shikohet fletshitje 
                If Kontrolo_Egziston_Kasa(Par_OE, Par_user, Par_DokBr, Par_Datum, Par_SmetSave) = True Then
                    mbush_DG_Filter_Kasa(Par_user, Par_OE, Par_DokBr, Par_SmetSave, par_smetStorno)
                    Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                Else
                    mbush_DG_Filter_Promet(Par_user, Par_OE, Par_DokBr, Par_Datum, Par_SmetSave, Par_tipdok)
                    Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                End If

            ' 663550 and 663556 share one loader, which reads Par_llojDok again to choose which
            ' column @OldFID is matched against.
            Case "663550"
                mbush_DG_Filter_Promet_Faktura(Par_OldFID)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
            Case "663556"
                mbush_DG_Filter_Promet_Faktura(Par_OldFID)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
            ' Goes to the loader that reads mat_stavki_isprat_out; the codes below use
            ' mat_stavki_in.
            Case "663660"
                mbush_DG_Filter_Promet_Ispratnica(Par_OldFID)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
            ' 663001, 663010 and 663130 all take the same path through the mat_stavki_in loader.
            Case "663001"
                mbush_DG_Filter_Promet_StavkiIN(Par_OldFID)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
            Case "663010"
                mbush_DG_Filter_Promet_StavkiIN(Par_OldFID)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
            Case "663130"
                mbush_DG_Filter_Promet_StavkiIN(Par_OldFID)
                Me.t_gjithsejt.Value = krijo_Shumat_Posht(6)
                If My.Settings.llog_Print_POJO = 1 Then
                    Me.btn_print.Visible = True
                Else
                    Me.btn_print.Visible = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Returns True when at least one Kasa row matches. On an exception it shows the message and
    ''' ends with no Return, so it returns Nothing, and the caller's "= True" test treats that as
    ''' false.
    ''' </summary>
    Public Function Kontrolo_Egziston_Kasa(POE As String, PUser As Integer, PBrdok As Integer, PDatum As Date, SmetSave As Integer)

        ' The day filter uses LIKE on the text form of the date column with a "yyyy-MM-dd%"
        ' prefix, so a row at any time of that day matches. The number, user and save values are
        ' numbers joined into the text, and the sale point is bound as @POE.
        Dim Sqldok As String = " SELECT " & vbTab & "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto " & _
        "FROM mat_stavki_out_kasa " & _
        "WHERE mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto = @POE" & _
        " AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok = " & Par_DokBr & _
        " AND  mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User = " & PUser & _
        " AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Datum like '" & Format(PDatum, "yyyy-MM-dd") & "%' " & _
        " and mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & SmetSave & ";"
        Try
            Using MySqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim Query As String
            MySqlConn.Open()
            dbDataSet.Clear()
            Dim Command As MySqlCommand
            Command = New MySqlCommand
            Query = Sqldok
            sda = New MySqlDataAdapter(Query, MySqlConn)
            ' A Nothing sale point is bound as an empty string, so only rows with an empty sale
            ' point can match.
            sda.SelectCommand.Parameters.AddWithValue("@POE", If(POE, ""))
            sda.Fill(dbDataSet)
            MySqlConn.Close()
            ' Only the row count matters; the selected column is never read.
            If dbDataSet.Rows.Count > 0 Then
                Return True
            Else
                Return False
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Loads the general outgoing lines for one user, sale point, document number, day, save flag
    ''' and type prefix. It writes eight DG columns from result columns 0 and 5 to 11 and sets the
    ''' header fields from each row, so the last row's values remain.
    ''' </summary>
    Public Sub mbush_DG_Filter_Promet(ByVal PUser As Byte, ByVal POE As String, ByVal PBrdok As Integer, ByVal PDatum As Date, smetsave As Integer, tipdok As String)
        DG.Rows.Clear()
        ' DATE() strips the time from the stored value, so the formatted day matches with plain
        ' equality. CONCAT(@tipdok, '%') turns the type into a prefix pattern.
        Dim StrSql As String = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, " & _
        "CONCAT(prg_user.User_Emri, '  ' ,  prg_user.User_Mbiemri), " & _
        "mat_stavki_out.Mat_Stavki_Out_Nacin, " & _
        "mat_stavki_out.Mat_Stavki_Out_BrDok, " & _
        "mat_stavki_out.Mat_Stavki_Out_Datum, " & _
        "mat_stavki_out.Mat_Stavki_Out_Rbr, " & _
         " mat_stavki_out.Mat_Stavki_Out_Sifra, " & _
        "mat_stavki_out.Mat_Stavki_Out_Naziv, " & _
        "mat_stavki_out.Mat_Stavki_Out_Kolicina, " & _
        "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " & _
        "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " & _
        "mat_stavki_out.Mat_Stavki_Out_Storno, " & _
        "mat_stavki_out.Mat_Stavki_Out_Save, " & _
         " mat_stavki_out.Mat_Stavki_Out_FID  " & _
        "FROM mat_stavki_out , prg_user" & _
        " WHERE mat_stavki_out.Mat_Stavki_Out_User = prg_user.User_ID AND mat_stavki_out.Mat_Stavki_Out_ProdMesto = @POE AND mat_stavki_out.Mat_Stavki_Out_BrDok = " & PBrdok & " AND mat_stavki_out.Mat_Stavki_Out_User = " & PUser & "  AND DATE(mat_stavki_out.Mat_Stavki_Out_Datum) = '" & Format(PDatum, "yyyy-MM-dd") & _
            "' and mat_stavki_out.Mat_Stavki_Out_TipDok like CONCAT(@tipdok, '%') AND mat_stavki_out.Mat_Stavki_Out_Save = " & smetsave & ";"
        Dim NewDatum As Date

        Try
            Using MySqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dbDataSet As New DataSet
            Dim Query As String
            MySqlConn.Open()
            dbDataSet.Clear()
            Dim Command As MySqlCommand
            Command = New MySqlCommand
            Query = StrSql
            sda = New MySqlDataAdapter(Query, MySqlConn)
            sda.SelectCommand.Parameters.AddWithValue("@POE", If(POE, ""))
            sda.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            ' Filled into a table named "Nalogu", which is the only table in the DataSet, so
            ' Tables(0) below is that table.
            sda.Fill(dbDataSet, "Nalogu")
            MySqlConn.Close()
            If dbDataSet.Tables(0).Rows.Count > 0 Then
                ' DG.Rows.Insert(i) adds rows in query order, so DG row i always matches result
                ' row i.
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dbDataSet.Tables(0).Rows(i).Item(0)
                    DG.Item(1, i).Value = dbDataSet.Tables(0).Rows(i).Item(5)
                    DG.Item(2, i).Value = dbDataSet.Tables(0).Rows(i).Item(6)
                    DG.Item(3, i).Value = dbDataSet.Tables(0).Rows(i).Item(7)
                    DG.Item(4, i).Value = dbDataSet.Tables(0).Rows(i).Item(8)
                    DG.Item(5, i).Value = dbDataSet.Tables(0).Rows(i).Item(9)
                    DG.Item(6, i).Value = dbDataSet.Tables(0).Rows(i).Item(10)
                    DG.Item(7, i).Value = dbDataSet.Tables(0).Rows(i).Item(11)
                    ' Result column 11 is the storno flag: 1 turns the row pink and anything else
                    ' turns it white. Each row's color is set here, so no color is left over from
                    ' a previous load.
                    If dbDataSet.Tables(0).Rows(i).Item(11) = 1 Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If

                    ' Set again for every row, so the header shows the last row's value.
                    Me.t_Nacin.Text = dbDataSet.Tables(0).Rows(i).Item(13)

                    ' t_datum gets the "dd.MM.yyyy" text and t_cas the "HH:mm:ss" text of the same
                    ' value; a stored time of 14:05:09 shows as 14:05:09 in t_cas.
                    NewDatum = dbDataSet.Tables(0).Rows(i).Item(4)
                    Me.t_datum.Value = Format(NewDatum, "dd.MM.yyyy")
                    Me.t_cas.Value = Format(NewDatum, "HH:mm:ss")

                    Me.t_user.Text = dbDataSet.Tables(0).Rows(i).Item(1)
                    Me.t_brDok.Text = dbDataSet.Tables(0).Rows(i).Item(3)
                Next
            End If
            ' Focus goes to DG whether or not any row was found.
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Loads Kasa lines for a user, sale point, document number and save flag, and also matches the
    ''' FID from the Par_OldFID property. The day is not filtered here, unlike in
    ''' Kontrolo_Egziston_Kasa.
    ''' </summary>
    Public Sub mbush_DG_Filter_Kasa(KUser As Byte, KOE As String, KBrdok As Integer, smetSave As Integer, smetStorno As Byte)

        DG.Rows.Clear()
        ' The item name comes from art, joined on the item code. IFNULL keeps the name when
        ' Art_Model is NULL, because MySQL's CONCAT returns NULL if any argument is NULL. Kasa
        ' lines with no matching art row are left out by the join.
        Dim StrSql As String = " SELECT mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto, " & _
        "CONCAT(prg_user.User_Emri,'  '  ,prg_user.User_Mbiemri), " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Nacin, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Datum, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Rbr, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Sifra, " & _
        "CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')), " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Kolicina, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProCenaSoDDV, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_IznosSoDDV, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Storno, " & _
        "mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save  " & _
        "FROM mat_stavki_out_kasa , prg_user, art " & _
        " WHERE Mat_Stavki_Out_Kasa_Sifra = Art_NrIntern AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User = prg_user.User_ID AND " & _
        " mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_BrDok = " & KBrdok & _
        " AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_User = " & KUser & _
        " AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_ProdMesto = @KOE  " & _
        " AND mat_stavki_out_kasa.Mat_Stavki_Out_Kasa_Save = " & smetSave & _
        "   AND Mat_Stavki_Out_Kasa_FID = @OldFID;  "

        Dim NewDatum As Date

        Try
            Using MySqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dbDataSet As New DataSet
            Dim Query As String
            MySqlConn.Open()
            dbDataSet.Clear()
            Dim Command As MySqlCommand
            Command = New MySqlCommand
            Query = StrSql
            sda = New MySqlDataAdapter(Query, MySqlConn)
            sda.SelectCommand.Parameters.AddWithValue("@KOE", If(KOE, ""))
            sda.SelectCommand.Parameters.AddWithValue("@OldFID", If(Par_OldFID, ""))
            sda.Fill(dbDataSet, "Nalogu")
            MySqlConn.Close()

            ' Same column mapping and storno coloring as the Promet loader.
            If dbDataSet.Tables(0).Rows.Count > 0 Then
                For i = 0 To dbDataSet.Tables(0).Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dbDataSet.Tables(0).Rows(i).Item(0)
                    DG.Item(1, i).Value = dbDataSet.Tables(0).Rows(i).Item(5)
                    DG.Item(2, i).Value = dbDataSet.Tables(0).Rows(i).Item(6)
                    DG.Item(3, i).Value = dbDataSet.Tables(0).Rows(i).Item(7)
                    DG.Item(4, i).Value = dbDataSet.Tables(0).Rows(i).Item(8)
                    DG.Item(5, i).Value = dbDataSet.Tables(0).Rows(i).Item(9)
                    DG.Item(6, i).Value = dbDataSet.Tables(0).Rows(i).Item(10)
                    DG.Item(7, i).Value = dbDataSet.Tables(0).Rows(i).Item(11)
                    If dbDataSet.Tables(0).Rows(i).Item(11) = 1 Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If

                    ' Result column 12 is the save flag. With flag 0 or 1, the payment method in
                    ' column 2 (0, 1 or 2) picks a label in the current language. Any other flag,
                    ' method or language leaves t_Nacin as it was.
                    Select Case dbDataSet.Tables(0).Rows(i).Item(12)
                        Case 0
                            Dim lang As String
                            ' The language is read again for every row; only "mk" and "sq" produce
                            ' a label.
                            lang = Funkcionet_Perbashketa._gjuha()
                            If lang = "mk" Then
                                Select Case dbDataSet.Tables(0).Rows(i).Item(2)
                                    Case 0
                                        Me.t_Nacin.Text = "Фискална (Кеш )"
                                    Case 1
                                        Me.t_Nacin.Text = "Кредитна Картичка"
                                    Case 2
                                        Me.t_Nacin.Text = "Фактура + Фискална"
                                End Select
                            ElseIf lang = "sq" Then
                                Select Case dbDataSet.Tables(0).Rows(i).Item(2)
                                    Case 0
                                        Me.t_Nacin.Text = "Llogari Fiskale ( Kesh )"
                                    Case 1
                                        Me.t_Nacin.Text = "Credit Card"
                                    Case 2
                                        Me.t_Nacin.Text = "Faturë + llog. Fiskale"
                                End Select
                            End If
                        ' Same as flag 0 except for method 0, which gets a different label.
                        Case 1
                            Dim lang As String
                            lang = Funkcionet_Perbashketa._gjuha()
                            If lang = "mk" Then
                                Select Case dbDataSet.Tables(0).Rows(i).Item(2)
                                    Case 0
                                        Me.t_Nacin.Text = "Кеш друго"
                                    Case 1
                                        Me.t_Nacin.Text = "Кредитна Картичка"
                                    Case 2
                                        Me.t_Nacin.Text = "Фактура + Фискална"
                                End Select
                            ElseIf lang = "sq" Then
                                Select Case dbDataSet.Tables(0).Rows(i).Item(2)
                                    Case 0
                                        Me.t_Nacin.Text = " Kesh  Tjeter "

                                    Case 1
                                        Me.t_Nacin.Text = "Credit Card"
                                    Case 2
                                        Me.t_Nacin.Text = "Faturë + llog. Fiskale"
                                End Select
                            End If

                    End Select

                    ' The header date and time come from the last row, as in the other loaders.
                    NewDatum = dbDataSet.Tables(0).Rows(i).Item(4)
                    Me.t_datum.Value = Format(NewDatum, "dd.MM.yyyy")
                    Me.t_cas.Value = Format(NewDatum, "HH:mm:ss")

                    Me.t_user.Text = dbDataSet.Tables(0).Rows(i).Item(1)
                    Me.t_brDok.Text = dbDataSet.Tables(0).Rows(i).Item(3)

                Next

            End If

            DG.Focus()

            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Adds the values in column kolona_Index over all DG rows using late-bound addition, then
    ''' passes the sum and the Firma_RumbDec setting to Funkcionet_Perbashketa.NUmDec2. With rows
    ''' 10.5, 20.25 and 5 the sum is 35.75 before that call; with no rows it is 0.
    ''' </summary>
    Public Function krijo_Shumat_Posht(ByVal kolona_Index As Integer) As Double
        Dim ShumaPosht2 As Double = 0
        For i = 0 To DG.Rows.Count - 1
            ShumaPosht2 = ShumaPosht2 + DG.Item(kolona_Index, i).Value
        Next

        Return Funkcionet_Perbashketa.NUmDec2(ShumaPosht2, CInt(My.Settings.Firma_RumbDec))
    End Function


    ''' <summary>
    ''' Escape closes the form; other keys do nothing here.
    ''' </summary>
    Private Sub MatEX_Izves_Dneven_Promet_Stavki_Shiko_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Since Load triggers the whole load, the Par_* properties must already be set when the form
    ''' is shown.
    ''' </summary>
    Private Sub MatEX_Izves_Dneven_Promet_Stavki_Shiko_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        load_Fillimi()

    End Sub

    'printimi 

    Dim listboxpos As New ListBox
    ''' <summary>
    ''' Builds every receipt line into listboxpos in print order: header, one line per item, then
    ''' footer. The document number is parsed from t_brDok, so this fails if no document has been
    ''' loaded. The header's second number is always 99.
    ''' </summary>
    Public Sub Mod_Print_Klient_POS()

        Mod_print_pos_Klient_file_head(CInt(Me.t_brDok.Text), 99)
        Mod_print_pos_Klient_file_items()
        Mod_print_pos_Klient_file_foot(CDbl(Me.t_gjithsejt.Value))

    End Sub

    ''' <summary>
    ''' Builds the header lines. Each formatted line is 25 characters wide, for example 7+3+1+2+2+10
    ''' for the number line. Alignment in String.Format only pads and never cuts, so each text is
    ''' cut to its column width before formatting.
    ''' </summary>
    Public Sub Mod_print_pos_Klient_file_head(ByVal Porosia_ID As Integer, ByVal Tavolina_ID As Integer)
        Try
            Dim Rrjeshti1 As String = My.Settings.llog_titulli1
            Dim Rrjeshti2 As String = My.Settings.llog_titulli2
            Dim DiteD As Date
            Dim DisplayVal As String = Porosia_ID & "/" & Tavolina_ID

            Dim Nr_boned As String
            Dim Data_nr As String
            Dim perdorsi As String
            Dim perdorsi1 As String

            Dim VShenimi As String

            Dim myThirdString As String
            Dim myFvString As String
            Dim mySexString As String
            Dim mySeSecString As String ''nga 15 rreshtat
            Dim myNidString As String ''nga 1 rresht i vetëm
            Dim myBLINE As String

            Nr_boned = My.Settings.llog_lognr
            Data_nr = My.Settings.llog_data

            ' A value of exactly 7 characters passes through Substring unchanged; shorter values
            ' are padded later by the {0,-7} slot.
            If Nr_boned.Length >= 7 Then
                Dim s As String = Nr_boned
                s.Trim()
                Nr_boned = s.Substring(0, 7)
            End If

            ' With Nr_boned "AB", order 5 and table 99, this gives "AB     " + "  5" + "/" + "99"
            ' + two spaces + the 10-character date, which is 25 characters. An order number with
            ' more than 3 digits makes the line wider.
            myFvString = String.Format("{0,-7}{1,3}{2,1}{3,2}{4,2}{5,10}", Nr_boned, Porosia_ID.ToString, "/", Tavolina_ID, "  ", Format(Me.t_datum.Value, "dd.MM.yyyy"))

            perdorsi = My.Settings.llog_perdoruesi
            perdorsi1 = Me.t_user.Text

            ' The user label is cut to 14 characters so that it, 6 spaces and a 5-character
            ' "HH:mm" time fill the 25-character width.
            If perdorsi.Length >= 14 Then
                Dim s As String = perdorsi
                s.Trim()
                perdorsi = s.Substring(0, 14)
            End If

            DiteD = Me.t_datum.Value

            myThirdString = String.Format("{0,-14}{1,6}{2,5}", perdorsi, Space(6), Format(Me.t_cas.Value, "HH:mm"))

            ' The user name from t_user gets a line of its own, cut and padded to exactly 25
            ' characters.
            If perdorsi1.Length >= 25 Then
                Dim s As String = perdorsi1
                s.Trim()
                perdorsi1 = s.Substring(0, 25)
            End If


            mySexString = String.Format("{0,-25}", perdorsi1)

            mySeSecString = String.Format("{0,-25}", "-------------------------")

            ' The item lines in Mod_print_pos_Klient_file_items use this same layout, so the
            ' column titles sit above their values; change both together.
            Dim myshiriti As String = "{0,-10}{1,3}{2,1}{3,5}{4,1}{5,5}"

            Dim artBLINE As String
            Dim myQatesia As String
            Dim myCmimi As String
            Dim myShuma As String

            artBLINE = My.Settings.llog_artikulli

            myQatesia = My.Settings.llog_sasia
            myCmimi = My.Settings.llog_cmimi
            myShuma = My.Settings.llog_shuma


            ' The four column titles are cut to the slot widths 10, 3, 5 and 5, so the title line
            ' stays at 25 characters.
            If artBLINE.Length >= 10 Then
                Dim s As String = artBLINE
                s.Trim()
                artBLINE = s.Substring(0, 10)
            End If

            If myQatesia.Length >= 3 Then
                Dim s As String = myQatesia
                s.Trim()
                myQatesia = s.Substring(0, 3)
            End If

            If myCmimi.Length >= 5 Then
                Dim s As String = myCmimi
                s.Trim()
                myCmimi = s.Substring(0, 5)
            End If

            If myShuma.Length >= 5 Then
                Dim s As String = myShuma
                s.Trim()
                myShuma = s.Substring(0, 5)
            End If

            myBLINE = String.Format(myshiriti, artBLINE, myQatesia, Space(1), myCmimi, Space(1), myShuma)
            myNidString = String.Format("{0,-25}", "-------------------------")


            ' Every printout from this form carries this marker as its third line.
            VShenimi = "-----  C  O  P  Y  ------"

            ' The order of these Adds is the top-to-bottom order on paper; the PrintPage handler
            ' draws the list items in index order.
            listboxpos.Items.Add(Rrjeshti1)
            listboxpos.Items.Add(Rrjeshti2)
            listboxpos.Items.Add(VShenimi)

            listboxpos.Items.Add(myFvString)

            listboxpos.Items.Add(myThirdString)
            listboxpos.Items.Add(mySexString)

            listboxpos.Items.Add(mySeSecString)

            listboxpos.Items.Add(myBLINE)

            listboxpos.Items.Add(myNidString)

        Catch ex As Exception
            ' An exception after some Adds leaves those lines in listboxpos; the caller still goes
            ' on to add items and the footer.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one line per DG row, in row order. A row whose column 1 compares equal to Nothing is
    ''' skipped; with late binding an empty cell compares equal to Nothing.
    ''' </summary>
    Public Sub Mod_print_pos_Klient_file_items()
        Dim myshiriti As String = "{0,-10}{1,3}{2,1}{3,5}{4,1}{5,5}"

        For i = 0 To Me.DG.RowCount - 1

            If Me.DG.Item(1, i).Value = Nothing Then

            Else
                Dim DisplayVal As String

                ' The name is cut to the 10-character slot; longer names lose their end.
                DisplayVal = Me.DG.Item(3, i).Value
                If DisplayVal.Length >= 10 Then
                    DisplayVal = DisplayVal.Substring(0, 10)
                End If

                Dim myMaqina As Double
                Dim myCmimi As Double
                Dim myShuma As Double


                myMaqina = Me.DG.Item(4, i).Value
                myCmimi = Me.DG.Item(5, i).Value
                myShuma = Me.DG.Item(6, i).Value

                ' "N0" rounds to whole numbers with culture grouping, so 1234.6 prints as "1,235"
                ' under a culture that groups with commas. The slots pad to 3, 5 and 5 characters
                ' but do not cut, so larger numbers make the line wider than 25.
                listboxpos.Items.Add(String.Format(myshiriti, DisplayVal, myMaqina.ToString("N0"), Space(1), myCmimi.ToString("N0"), Space(1), myShuma.ToString("N0")))

            End If
        Next

    End Sub

    ''' <summary>
    ''' Adds the total line, the subtitles and the trailing lines. The total is passed in by
    ''' Mod_Print_Klient_POS from t_gjithsejt rather than summed again from DG.
    ''' </summary>
    Public Sub Mod_print_pos_Klient_file_foot(ByVal gjithsejt As Double)

        listboxpos.Items.Add("_________________________")

        Dim perfaqesues_teksti As String = ""
        Dim perfaqesues_vlera As String = ""

        Dim stringshumap As String = My.Settings.llog_shumagjith


        ' The slots are 3+1+12+9 = 25 characters. With the first text empty, the line starts with
        ' four spaces, then the label from llog_shumagjith right-aligned in 12 and the total in 9.
        Dim myshiritatetotali As String = "{0,3}{1,1}{2,12}{3,9}"

        If perfaqesues_teksti.Length >= 5 Then
            Dim s As String = perfaqesues_teksti
            s.Trim()
            perfaqesues_teksti = s.Substring(0, 5)
        End If

        listboxpos.Items.Add(String.Format(myshiritatetotali, perfaqesues_teksti, Space(1), stringshumap, gjithsejt.ToString("N0")))

        listboxpos.Items.Add("_________________________")

        listboxpos.Items.Add(My.Settings.llog_nentitulli1)

        listboxpos.Items.Add(My.Settings.llog_nentitulli2)

        Dim i As Byte
        ' Adds llog_gjatsia lines of "." after the subtitles; a setting of 0 adds none.
        For i = 1 To My.Settings.llog_gjatsia
            listboxpos.Items.Add(".")

        Next


        ''fund

        listboxpos.Items.Add("pos-vendor.example")

    End Sub

    ''' <summary>
    ''' Sets the target printer, builds the lines, then prints. Print raises PrintPage before it
    ''' returns, so clearing the list afterwards is what keeps the next click from printing the old
    ''' lines again.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As System.Object, e As System.EventArgs) Handles btn_print.Click

        Me.Print_Klient.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri
        Mod_Print_Klient_POS()
        Me.Print_Klient.Print()
        listboxpos.Items.Clear()


    End Sub

    ''' <summary>
    ''' Draws all collected lines on one page, since HasMorePages is never set. With llog_Print_POJO
    ''' = 0 nothing is drawn. Courier New is monospaced, so the padded 25-character columns line up
    ''' on paper.
    ''' </summary>
    Private Sub Print_Klient_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles Print_Klient.PrintPage

        If My.Settings.llog_Print_POJO = 0 Then
        Else

            Me.Print_Klient.PrinterSettings.PrinterName = My.Settings.llog_Print_Emri

            Dim yPosy As Integer = e.PageBounds.Top
            ''logo
            If My.Settings.Llog_PicBox = Nothing OrElse Not System.IO.File.Exists(My.Settings.Llog_PicBox) Then
            Else
                ' A logo file that exists is stretched to the printer's printable width and a
                ' fixed height of 100 at the top-left corner, and the text then starts at y = 100.
                ' With no logo, the text starts at the page's top edge.
                Dim imageWidth As Integer = Me.Print_Klient.PrinterSettings.DefaultPageSettings.PrintableArea.Width
                Dim imgPrint As Image
                imgPrint = Image.FromFile(My.Settings.Llog_PicBox)
                e.Graphics.DrawImage(imgPrint, 0, 0, imageWidth, 100)
                ' Disposing right after drawing releases the image file.
                imgPrint.Dispose()
                yPosy = 100

            End If


            Dim xPos As Integer
            xPos = e.PageBounds.Left

            Dim printFont2 As System.Drawing.Font

            Dim psize As System.Drawing.Printing.PaperSize

            psize = New System.Drawing.Printing.PaperSize

            Dim gjeresiaa As Single
            ' The llog_gjeresia setting is used as the font size in points.
            gjeresiaa = CSng(My.Settings.llog_gjeresia)

            Dim printStyle2 As System.Drawing.FontStyle

            If My.Settings.llog_Print_Bold = 0 Then
                printStyle2 = FontStyle.Regular
            Else
                printStyle2 = FontStyle.Bold
            End If
            printFont2 = New System.Drawing.Font("Courier New", gjeresiaa, printStyle2)

            Dim myfontHEIGHTA As Int32
            ' Line spacing is the font's height on this Graphics, rounded to an integer by CInt,
            ' so each listbox item is drawn one line below the last.
            myfontHEIGHTA = CInt(printFont2.GetHeight(e.Graphics))


            For i = 0 To listboxpos.Items.Count - 1

                e.Graphics.DrawString(listboxpos.Items.Item(i).ToString, printFont2, System.Drawing.Brushes.Black, xPos, yPosy)
                yPosy = yPosy + myfontHEIGHTA


            Next
            ' The font is created on every page call, so it is disposed here to free it each time.
            printFont2.Dispose()

        End If

    End Sub

    Private Sub UltraButton2_Click(sender As System.Object, e As System.EventArgs) Handles btn_izlez.Click

        Me.Close()
    End Sub

    Public Sub mbush_DG_Filter_Promet_Faktura(ByVal OldFID As String)
        DG.Rows.Clear()
        Dim StrSql As String = ""

        If Par_llojDok = "663550" Then
            StrSql = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, " &
        "CONCAT(prg_user.User_Emri,'  ',prg_user.User_Mbiemri ), " &
        "mat_stavki_out.Mat_Stavki_Out_Nacin, " &
        "mat_stavki_out.Mat_Stavki_Out_BrDok, " &
        "mat_stavki_out.Mat_Stavki_Out_Datum, " &
        "mat_stavki_out.Mat_Stavki_Out_Rbr, " &
        "mat_stavki_out.Mat_Stavki_Out_Sifra, " &
        "mat_stavki_out.Mat_Stavki_Out_Naziv, " &
        "mat_stavki_out.Mat_Stavki_Out_Kolicina, " &
        "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " &
        "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " &
        "mat_stavki_out.Mat_Stavki_Out_Storno, " &
        "mat_stavki_out.Mat_Stavki_Out_Save " &
        "fROM " & vbTab & "mat_stavki_out, prg_user " &
        " WHERE mat_stavki_out.Mat_Stavki_Out_User = prg_user.User_ID AND mat_stavki_out.Mat_Stavki_Out_FID = @OldFID;"


        Else
            StrSql = " SELECT mat_stavki_out.Mat_Stavki_Out_ProdMesto, " &
        "CONCAT(prg_user.User_Emri,'  ',prg_user.User_Mbiemri ), " &
        "mat_stavki_out.Mat_Stavki_Out_Nacin, " &
        "mat_stavki_out.Mat_Stavki_Out_BrDok, " &
        "mat_stavki_out.Mat_Stavki_Out_Datum, " &
        "mat_stavki_out.Mat_Stavki_Out_Rbr, " &
        "mat_stavki_out.Mat_Stavki_Out_Sifra, " &
        "mat_stavki_out.Mat_Stavki_Out_Naziv, " &
        "mat_stavki_out.Mat_Stavki_Out_Kolicina, " &
        "mat_stavki_out.Mat_Stavki_Out_ProCenaSoDDV, " &
        "mat_stavki_out.Mat_Stavki_Out_IznosSoDDV, " &
        "mat_stavki_out.Mat_Stavki_Out_Storno, " &
        "mat_stavki_out.Mat_Stavki_Out_Save " &
        "fROM " & vbTab & "mat_stavki_out, prg_user " &
        " WHERE mat_stavki_out.Mat_Stavki_Out_User = prg_user.User_ID AND mat_stavki_out.Mat_Stavki_Out_GUI = @OldFID;"
        End If

        Dim NewDatum As Date

        Try
            Using MySqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim Query As String
            MySqlConn.Open()
            dbDataSet.Clear()
            Dim Command As MySqlCommand
            Command = New MySqlCommand
            Query = StrSql
            sda = New MySqlDataAdapter(Query, MySqlConn)
            sda.SelectCommand.Parameters.AddWithValue("@OldFID", If(OldFID, ""))
            sda.Fill(dbDataSet)
            MySqlConn.Close()
            ' No user, sale point or day filter applies here; every line with the matching id is
            ' loaded.
            If dbDataSet.Rows.Count > 0 Then
                For i = 0 To dbDataSet.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dbDataSet.Rows(i).Item(0)
                    DG.Item(1, i).Value = dbDataSet.Rows(i).Item(5)
                    DG.Item(2, i).Value = dbDataSet.Rows(i).Item(6)
                    DG.Item(3, i).Value = dbDataSet.Rows(i).Item(7)
                    DG.Item(4, i).Value = dbDataSet.Rows(i).Item(8)
                    DG.Item(5, i).Value = dbDataSet.Rows(i).Item(9)
                    DG.Item(6, i).Value = dbDataSet.Rows(i).Item(10)
                    DG.Item(7, i).Value = dbDataSet.Rows(i).Item(11)
                    If dbDataSet.Rows(i).Item(11) = 1 Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If

                    Dim lang As String
                    lang = Funkcionet_Perbashketa._gjuha()

                    If lang = "mk" Then
                        Me.t_Nacin.Text = "Фактура"
                    ElseIf lang = "sq" Then
                        Me.t_Nacin.Text = "Faturë"
                    End If

                    NewDatum = dbDataSet.Rows(i).Item(4)
                    Me.t_datum.Value = Format(NewDatum, "dd.MM.yyyy")
                    Me.t_cas.Value = Format(NewDatum, "HH:mm:ss")
                    Me.t_user.Text = dbDataSet.Rows(i).Item(1)
                    Me.t_brDok.Text = dbDataSet.Rows(i).Item(3)
                Next
            End If
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''''  ispratnica 663660
    Public Sub mbush_DG_Filter_Promet_Ispratnica(ByVal OldFID As String)
        ' Loads delivery-note lines matched by FID. The query puts constants at result positions
        ' 2, 11 and 12 so the rows have the same shape as the other loaders'; the storno value '0'
        ' never equals 1, so every row is white.
        DG.Rows.Clear()
        Dim StrSql As String = " SELECT mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto, " &
        "CONCAT(prg_user.User_Emri,'  ',prg_user.User_Mbiemri), " &
        "'1', " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_BrDok, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_Datum, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_Naziv, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, " &
        "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, " &
        "'0', " &
        "'0' " &
        "FROM mat_stavki_isprat_out, prg_user " &
        " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_User = prg_user.User_ID AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID;"

        Dim NewDatum As Date

        Try
            Using MySqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim Query As String
            MySqlConn.Open()
            dbDataSet.Clear()
            Dim Command As MySqlCommand
            Command = New MySqlCommand
            Query = StrSql
            sda = New MySqlDataAdapter(Query, MySqlConn)
            sda.SelectCommand.Parameters.AddWithValue("@OldFID", If(OldFID, ""))
            sda.Fill(dbDataSet)
            MySqlConn.Close()
            If dbDataSet.Rows.Count > 0 Then
                For i = 0 To dbDataSet.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dbDataSet.Rows(i).Item(0)
                    DG.Item(1, i).Value = dbDataSet.Rows(i).Item(5)
                    DG.Item(2, i).Value = dbDataSet.Rows(i).Item(6)
                    DG.Item(3, i).Value = dbDataSet.Rows(i).Item(7)
                    DG.Item(4, i).Value = dbDataSet.Rows(i).Item(8)
                    DG.Item(5, i).Value = dbDataSet.Rows(i).Item(9)
                    DG.Item(6, i).Value = dbDataSet.Rows(i).Item(10)
                    DG.Item(7, i).Value = dbDataSet.Rows(i).Item(11)
                    ' The late-bound comparison turns the constant "0" into a number, so 0 = 1 is
                    ' false here.
                    If dbDataSet.Rows(i).Item(11) = 1 Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                    Dim lang As String
                    lang = Funkcionet_Perbashketa._gjuha()

                    If lang = "mk" Then
                        Me.t_Nacin.Text = "Испратница"
                    ElseIf lang = "sq" Then
                        Me.t_Nacin.Text = "Fletdergesë"
                    End If

                    NewDatum = dbDataSet.Rows(i).Item(4)
                    Me.t_datum.Value = Format(NewDatum, "dd.MM.yyyy")
                    Me.t_cas.Value = Format(NewDatum, "HH:mm:ss")
                    Me.t_user.Text = dbDataSet.Rows(i).Item(1)
                    Me.t_brDok.Text = dbDataSet.Rows(i).Item(3)
                Next
            End If
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub mbush_DG_Filter_Promet_StavkiIN(ByVal OldFID As String)
        DG.Rows.Clear()
        ' Loads incoming-document lines matched by FID, sorted by line number. The name comes from
        ' art on an inner join, so lines with no matching art row are left out. Result column 9 is
        ' the unit price without tax, and column 10 is the amount with tax.
        Dim StrSql As String = " SELECT mat_stavki_in.Mat_ST_IN_Pr1, " &
        "CONCAT( prg_user.User_Emri, '  ', prg_user.User_Mbiemri ), " &
        "'1', " &
        "mat_stavki_in.Mat_ST_IN_BrDok, " &
        "mat_stavki_in.Mat_ST_IN_Datum, " &
        "mat_stavki_in.Mat_ST_IN_Rbr, " &
        "mat_stavki_in.Mat_ST_IN_Sifra, " &
       " art.Art_Emri, " &
        "mat_stavki_in.Mat_ST_IN_Kol, " &
        "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
        "mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " &
        "'0', " &
        "'1' " &
        "FROM mat_stavki_in, prg_user, art " &
        " WHERE mat_stavki_in.Mat_ST_IN_User = prg_user.User_ID AND art.Art_NrIntern = mat_stavki_in.Mat_ST_IN_Sifra " &
        " AND mat_stavki_in.Mat_ST_IN_FID = @OldFID " &
          "ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC;"

        Dim NewDatum As Date

        Try
            Using MySqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim sda As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dbDataSet As New DataTable
            Dim Query As String
            MySqlConn.Open()
            dbDataSet.Clear()
            Dim Command As MySqlCommand
            Command = New MySqlCommand
            Query = StrSql
            sda = New MySqlDataAdapter(Query, MySqlConn)
            sda.SelectCommand.Parameters.AddWithValue("@OldFID", If(OldFID, ""))
            sda.Fill(dbDataSet)
            MySqlConn.Close()
            If dbDataSet.Rows.Count > 0 Then
                For i = 0 To dbDataSet.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dbDataSet.Rows(i).Item(0)
                    DG.Item(1, i).Value = dbDataSet.Rows(i).Item(5)
                    DG.Item(2, i).Value = dbDataSet.Rows(i).Item(6)
                    DG.Item(3, i).Value = dbDataSet.Rows(i).Item(7)
                    DG.Item(4, i).Value = dbDataSet.Rows(i).Item(8)
                    DG.Item(5, i).Value = dbDataSet.Rows(i).Item(9)
                    DG.Item(6, i).Value = dbDataSet.Rows(i).Item(10)
                    DG.Item(7, i).Value = dbDataSet.Rows(i).Item(11)
                    ' The storno constant is '0', so all these rows are white.
                    If dbDataSet.Rows(i).Item(11) = 1 Then
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                    Else
                        DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    End If
                    Dim lang As String
                    lang = Funkcionet_Perbashketa._gjuha()

                    ' t_Nacin gets a fixed label in the current language; other languages leave it
                    ' unchanged.
                    If lang = "mk" Then
                        Me.t_Nacin.Text = "Приемен Лист"
                    ElseIf lang = "sq" Then
                        Me.t_Nacin.Text = "Fletpranim"
                    End If

                    NewDatum = dbDataSet.Rows(i).Item(4)
                    Me.t_datum.Value = Format(NewDatum, "dd.MM.yyyy")
                    Me.t_cas.Value = Format(NewDatum, "HH:mm:ss")
                    Me.t_user.Text = dbDataSet.Rows(i).Item(1)
                    Me.t_brDok.Text = dbDataSet.Rows(i).Item(3)
                Next
            End If
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
