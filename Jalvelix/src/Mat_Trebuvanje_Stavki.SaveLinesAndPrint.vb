' Saves and reloads the lines of a material document and runs the form's save and print buttons.
' Btn_Snimi_Click and Btn_Print_Click both check Kontrollo. When Par_llojForme is "display" they
' skip saving; otherwise they call Incizo_BTN_F9 and then read the shared snimanje_Greska flag to
' decide whether to go on. The two Insert_ methods write one row each on their own connection and
' pass any error up, while incizo_Promet_Out, Delete_Promet_Old and Update_Mbushe_DG show errors
' in a message box and return normally. Update_Mbushe_DG refills the grid DG from
' mat_stavki_isprat_out, and entering a grid cell copies that row into the article fields through
' Grup_Art_Change. Option Compare Text makes string = and <> tests in this file ignore case, so a
' mode of "Display" also counts as "display".
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Trebuvanje_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one row to mat_promet from the given values and reads nothing back. A failure is shown
    ''' in a message box and not rethrown, so the caller goes on exactly as after a successful
    ''' insert; the line inserts below behave differently and rethrow.
    ''' </summary>
    Sub incizo_Promet_Out(ByVal MatProm_TipDok As String, ByVal MatProm_ProdMesto As String, ByVal MatProm_Klient As String, ByVal MatProm_VidPlac As String, ByVal MatProm_DataEvd As Date, ByVal MatProm_IntBr As Integer, ByVal MatProm_Opis As String, ByVal MatProm_DP As String, ByVal MatProm_Dolzi As Double, ByVal MatProm_Pobaruva As Double, ByVal MatProm_FID As String, ByVal MatProm_User As Integer, ByVal MatProm_DateTime As DateTime)
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim insert_promet_in As String
            Dim cmd_promet_in As New MySqlCommand
            ' Values are bound through named parameters rather than joined into the SQL text. The
            ' column list and the VALUES list must stay in the same order, because MySQL pairs
            ' them by position and not by parameter name.
            insert_promet_in = "INSERT INTO mat_promet ( MatProm_TipDok,MatProm_ProdMesto,MatProm_VidPlac,MatProm_DataEvd,MatProm_IntBr, " & _
                        " MatProm_Opis,MatProm_Dolzi,MatProm_Pobaruva,MatProm_FID, MatProm_User, MatProm_DateTime, MatProm_Klient, MatProm_DP  )  " & _
                        "VALUES (  @MatProm_TipDok,@MatProm_ProdMesto,@MatProm_VidPlac,@MatProm_DataEvd,@MatProm_IntBr,  @MatProm_Opis," & _
                        "@MatProm_Dolzi,@MatProm_Pobaruva,@MatProm_FID, @MatProm_User, @MatProm_DateTime, @MatProm_Klient, @MatProm_DP  ) "
            conn.Open()
            With cmd_promet_in
                .CommandText = insert_promet_in
                .Connection = conn

                .Parameters.AddWithValue("@MatProm_TipDok", MatProm_TipDok)
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_VidPlac", MatProm_VidPlac)
                ' Only the date part is stored: the value goes over as a yyyy-MM-dd string, so any
                ' time on MatProm_DataEvd is dropped, while MatProm_DateTime below is passed as a
                ' full DateTime.
                .Parameters.AddWithValue("@MatProm_DataEvd", Format(MatProm_DataEvd, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@MatProm_IntBr", MatProm_IntBr)
                .Parameters.AddWithValue("@MatProm_Opis", MatProm_Opis)
                .Parameters.AddWithValue("@MatProm_Dolzi", MatProm_Dolzi)
                .Parameters.AddWithValue("@MatProm_Pobaruva", MatProm_Pobaruva)
                .Parameters.AddWithValue("@MatProm_FID", MatProm_FID)
                .Parameters.AddWithValue("@MatProm_User", MatProm_User)
                .Parameters.AddWithValue("@MatProm_DateTime", MatProm_DateTime)
                .Parameters.AddWithValue("@MatProm_Klient", MatProm_Klient)
                .Parameters.AddWithValue("@MatProm_DP", MatProm_DP)
                .ExecuteNonQuery()
            End With

            ' End Using disposes the connection even when ExecuteNonQuery throws before this Close
            ' is reached.
            conn.Close()
            End Using
        Catch ex As Exception
            ' ex.ToString shows the exception type and stack trace as well as the message.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one document line to mat_stavki_Out. Each call opens and closes its own connection,
    ''' so saving many lines makes one round trip per line. An error goes on to the caller.
    ''' </summary>
    Sub Insert_Incizo_Stavki(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, ByVal Out_Rok As Integer, _
                             ByVal Out_DatumDO As Date, ByVal Out_BrDok As Integer, ByVal Out_BrFakt As String, ByVal Out_Clen32 As Integer, ByVal Out_Rbr As Integer, _
                             ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, _
                             ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, ByVal Out_ProCenaBezDDV As Double, ByVal Out_ProCenaSoDDV As Double, _
                             ByVal Out_IznosBezDDV As Double, ByVal Out_IznosSoDDV As Double, ByVal Out_PresDDV As Double, ByVal Out_Usluga As Double, ByVal Out_DDVStapka As Double, _
                             ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal dataora As String)

        Try

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim InsertMatOut As String
            Dim cmdMatOut As New MySqlCommand
            ' Twenty-eight columns, each matched by position with the parameter of the same name
            ' in VALUES; adding a column means adding it to both lists and adding a matching
            ' AddWithValue call.
            InsertMatOut = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, " & _
                    "Mat_Stavki_Out_DatumDO,  Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv,  " & _
                    "Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen,  " & _
                    "Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  " & _
                    "Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec  )  " & _
                    "VALUES (  @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, " & _
                    "@Mat_Stavki_Out_DatumDO,  @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv," & _
                    "  @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen," & _
                    "  @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga, " & _
                    " @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec  ) "


            conn.Open()
            With cmdMatOut
                .CommandText = InsertMatOut
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                ' dataora is joined into the format pattern itself, not appended to the formatted
                ' result, so its characters are read as date and time specifiers applied to
                ' Out_Datum; for example, a dataora of HH:mm:ss adds the time of day held in
                ' Out_Datum.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' DatumDO keeps only the date, with no part taken from dataora, unlike Datum
                ' above.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", Out_CenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", Out_CenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", Out_RabatPos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", Out_RabatDen)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", Out_ProCenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", Out_ProCenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", Out_IznosBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", Out_IznosSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", Out_PresDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            ' The row's Catch in Incizo_BTN_F9 shows the failure and ends the save.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Writes one line to mat_stavki_isprat_out, the table Update_Mbushe_DG reads back by FID in
    ''' Rbr order, so Out_FID and Out_Rbr decide which reload shows the line and in which position.
    ''' Compared with Insert_Incizo_Stavki it adds the Select and Faktura columns and the IspBr
    ''' text, takes Usluga as an Integer, and has no Rok or DatumDO.
    ''' </summary>
    Sub Insert_Incizo_Stavki_Ispratnica(ByVal Out_Select As Integer, ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As Date, _
                                        ByVal Out_BrDok As Integer, ByVal Out_IspBr As String, ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, _
                                        ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, _
                                        ByVal Out_RabatDen As Double, ByVal Out_ProdCenaBezDDV As Double, ByVal Out_ProdCenaSoDDV As Double, ByVal Out_ProdIznosBezDDV As Double, _
                                        ByVal Out_ProdIznosSoDDV As Double, ByVal Out_PresmDDV As Double, ByVal Out_Usluga As Integer, ByVal Out_DDVStapka As Double, ByVal Out_FID As String, _
                                        ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal Out_Fakt As Integer, ByVal DataOra As String)

        Try

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim InsertMatOut As String
            Dim cmdMatOut As New MySqlCommand
            ' Twenty-seven columns, matched by position with the VALUES list, so both lists and
            ' the AddWithValue calls must change together.
            InsertMatOut = "INSERT INTO mat_stavki_isprat_out ( Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, " & _
                   "Mat_Isprat_Out_BrDok, Mat_Isprat_Out_IspBr,Mat_Isprat_Out_Rbr,  Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, " & _
                   "Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen,  Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, " & _
                   "Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka,  Mat_Isprat_Out_FID, " & _
                   "Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura  )  " & _
                   "VALUES (  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok," & _
                   " @Mat_Isprat_Out_IspBr,@Mat_Isprat_Out_Rbr,  @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, " & _
                   "@Mat_Isprat_Out_CenaBezDDV, @Mat_Isprat_Out_CenaSoDDV, @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen,  @Mat_Isprat_Out_ProdCenaBezDDV, " & _
                   "@Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, @Mat_Isprat_Out_Usluga, " & _
                   "@Mat_Isprat_Out_DDVStapka,  @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura  ) "


            conn.Open()
            With cmdMatOut
                .CommandText = InsertMatOut
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' As in Insert_Incizo_Stavki, DataOra becomes part of the format pattern applied
                ' to Out_Datum.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd " & DataOra))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Isprat_Out_IspBr", Out_IspBr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Isprat_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kolicina", Out_Kolicina)
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaBezDDV", Out_CenaBezDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_CenaSoDDV", Out_CenaSoDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatPos", Out_RabatPos)
                .Parameters.AddWithValue("@Mat_Isprat_Out_RabatDen", Out_RabatDen)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaBezDDV", Out_ProdCenaBezDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdCenaSoDDV", Out_ProdCenaSoDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosBezDDV", Out_ProdIznosBezDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdIznosSoDDV", Out_ProdIznosSoDDV)
                .Parameters.AddWithValue("@Mat_Isprat_Out_PresmDDV", Out_PresmDDV)
                ' Usluga is stored as an integer; on reload, Update_Mbushe_DG turns 0 into False
                ' and any other value into True.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Faktura", Out_Fakt)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            ' Passed on to the caller, as in Insert_Incizo_Stavki.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Validates, saves unless the form only displays a document, and closes only when no line
    ''' failed during the save.
    ''' </summary>
    Private Sub Btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Snimi.Click
        If (Kontrollo() = False) Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Me.UseWaitCursor = True
        ' In display mode nothing is written and the form closes at once; the test ignores case
        ' because of Option Compare Text.
        If Par_llojForme = "display" Then
            Me.UseWaitCursor = False
            Me.Close()
            Exit Sub
        End If

        ' Incizo_BTN_F9 does the writing and sets snimanje_Greska, which is read after it returns.
        Incizo_BTN_F9()

        ' The wait cursor is reset before the error check, so it is not left on when the form
        ' stays open after a failed line.
        Me.UseWaitCursor = False

        ' A line that could not be written has ended the save with its message; the form then
        ' stays open.
        If snimanje_Greska Then Exit Sub
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shared gate for Btn_Snimi_Click and Btn_Print_Click: when it returns False, either handler
    ''' shows the warning and stops before any save or print.
    ''' </summary>
    Function Kontrollo() As Boolean
        Kontrollo = True
    End Function
    ''' <summary>
    ''' Removes every mat_promet row whose FID and DP both match, so rows with the same FID but
    ''' another DP stay. Finding no matching rows is not an error. A failure is only shown here, so
    ''' the caller carries on.
    ''' </summary>
    Sub Delete_Promet_Old(ByVal Promet_FID As String, ByVal Prom_DP As String)
        Dim Matkerenda As String
        Dim MatCmnd As New MySqlCommand
        Matkerenda = " DELETE FROM mat_promet WHERE MatProm_FID=@Promet_FID and " & _
                        " MatProm_DP = @Prom_DP"
        Try
            Using mat_conn As New MySqlConnection(My.Settings.DBConnStr)
            mat_conn.Open()
            With MatCmnd
                .CommandText = Matkerenda
                .Connection = mat_conn
                .Parameters.AddWithValue("@Promet_FID", Promet_FID)
                .Parameters.AddWithValue("@Prom_DP", Prom_DP)
                .ExecuteNonQuery()
            End With
            mat_conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the grid content with the saved lines of document OldFID, in Rbr order. The grid is
    ''' cleared before the query runs, so a failed query leaves it empty.
    ''' </summary>
    Sub Update_Mbushe_DG(ByVal OldFID As String)

        DG.Rows.Clear()
        Dim Kerenda As String

        ' The vbTab pieces are only whitespace inside the SQL. The select returns seventeen
        ' columns, indices 0 to 16 with FID last. The loop below copies indices 0 to 15 into grid
        ' columns with the same index, so the grid's column order must match this list.
        Kerenda = "SELECT  mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_Naziv," & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina," & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV," & _
                 vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, " & _
                 " mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_Usluga, " & _
                 " mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, " & _
                 "mat_stavki_isprat_out.Mat_Isprat_Out_FID " & _
                " FROM mat_stavki_isprat_out " & _
                " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"


        Try

            Using ConnKerenda As New MySqlConnection(My.Settings.DBConnStr)
            Dim DatatabelaKerenda As DataTable = New DataTable

            ConnKerenda.Open()
            DatatabelaKerenda.Clear()
            Dim CommandKerenda As New MySqlCommand
            Dim ADPKerenda As MySqlDataAdapter
            ADPKerenda = New MySqlDataAdapter(Kerenda, ConnKerenda)
            ADPKerenda.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            ADPKerenda.Fill(DatatabelaKerenda)
            ' The adapter has already loaded every row into the DataTable, so the connection can
            ' close before the grid is filled.
            ConnKerenda.Close()
            ' With no rows the grid stays empty after the Clear above.
            If DatatabelaKerenda.Rows.Count > 0 Then
                For I = 0 To DatatabelaKerenda.Rows.Count - 1
                    DG.Rows.Insert(I)
                    DG.Item(0, I).Value = DatatabelaKerenda.Rows(I).Item(0)
                    DG.Item(1, I).Value = DatatabelaKerenda.Rows(I).Item(1)
                    DG.Item(2, I).Value = DatatabelaKerenda.Rows(I).Item(2)
                    DG.Item(3, I).Value = DatatabelaKerenda.Rows(I).Item(3)
                    DG.Item(4, I).Value = DatatabelaKerenda.Rows(I).Item(4)
                    DG.Item(5, I).Value = DatatabelaKerenda.Rows(I).Item(5)
                    DG.Item(6, I).Value = DatatabelaKerenda.Rows(I).Item(6)
                    DG.Item(7, I).Value = DatatabelaKerenda.Rows(I).Item(7)
                    DG.Item(8, I).Value = DatatabelaKerenda.Rows(I).Item(8)
                    DG.Item(9, I).Value = DatatabelaKerenda.Rows(I).Item(9)
                    DG.Item(10, I).Value = DatatabelaKerenda.Rows(I).Item(10)
                    DG.Item(11, I).Value = DatatabelaKerenda.Rows(I).Item(11)
                    DG.Item(12, I).Value = DatatabelaKerenda.Rows(I).Item(12)
                    DG.Item(13, I).Value = DatatabelaKerenda.Rows(I).Item(13)
                    ' Usluga arrives as a number and is stored in the grid as a Boolean: 0 becomes
                    ' False and any other value, such as 1, becomes True.
                    If DatatabelaKerenda.Rows(I).Item(14) = 0 Then
                        DG.Item(14, I).Value = False
                    Else
                        DG.Item(14, I).Value = True
                    End If
                    ' Index 15 is DDVStapka; FID at index 16 is not copied into the grid.
                    DG.Item(15, I).Value = DatatabelaKerenda.Rows(I).Item(15)
                Next

            End If
            End Using

        Catch ex As Exception
            ' A failure partway through the loop leaves the rows copied so far in the grid.
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Saves first unless in display mode and stops if any line failed. It then opens
    ''' Mat_Trebuvanje_Print_Stavki modally for the customer and document FID, and closes this form
    ''' once that dialog returns.
    ''' </summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click
        If (Kontrollo() = False) Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        Me.UseWaitCursor = True
        ' A document opened in display mode is printed without saving it again.
        If Par_llojForme <> "display" Then
            Incizo_BTN_F9()
            If snimanje_Greska Then
                Me.UseWaitCursor = False
                Exit Sub
            End If
        End If

        Dim row As New Mat_Trebuvanje_Print_Stavki

        row.Par_Kupuvac = Par_Kupuvac
        ' After an insert or update the FID to print comes from PrintFID; in every other mode,
        ' display included, it is the FID the form was opened with, Par_OldFID.
        If Par_llojForme = "insert" Or Par_llojForme = "update" Then
            row.Par_OldFID = PrintFID
        Else
            row.Par_OldFID = Par_OldFID
        End If

        Me.UseWaitCursor = False

        ' ShowDialog blocks until the print form closes, and only then does this form close.
        row.ShowDialog()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Asks before leaving without saving: Yes closes the form, and No leaves it open with its data
    ''' untouched. Nothing is written in either case.
    ''' </summary>
    Sub DILEXIT()

        Dim reply As DialogResult

        reply = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)

        If reply = DialogResult.Yes Then
            Me.Close()
        ElseIf reply = DialogResult.No Then

        End If


    End Sub
    ''' <summary>
    ''' Whenever a cell is entered, the article fields are refreshed if column 1 of the current row
    ''' holds a numeric code exactly six characters long; for example 000123 loads, while 123 does
    ''' not.
    ''' </summary>
    Private Sub DG_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        ' Any exception, such as there being no current row, is ignored, and the article fields
        ' keep their previous values.
        Try
            If IsNumeric(DG.Item(1, DG.CurrentRow.Index).Value) = True Then
                Dim CheckSifra As String
                ' The length is measured on the text form of the cell value, so the value 123456
                ' gives six characters and passes.
                CheckSifra = DG.Item(1, DG.CurrentRow.Index).Value
                If CheckSifra.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Copies one grid row into the article fields: A_rbr from column 0, A_sifra from 1, A_barkod
    ''' from 16, A_Naziv from 2, A_NabCena from 17 and A_ProdCena from 9. After a reload, column 9
    ''' holds Mat_Isprat_Out_ProdCenaBezDDV.
    ''' </summary>
    Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            ' A failed conversion ends the copy at that step: fields set before it keep their new
            ' values and the rest keep their old ones.
            Try
                A_rbr.Text = DG.Item(0, Row).Value
                A_sifra.Text = DG.Item(1, Row).Value
                A_barkod.Text = DG.Item(16, Row).Value
                A_Naziv.Text = DG.Item(2, Row).Value

                A_NabCena.Value = DG.Item(17, Row).Value
                A_ProdCena.Value = DG.Item(9, Row).Value
                ' A_Marza is the plain difference; for example, 120 in A_ProdCena and 100 in
                ' A_NabCena give 20.
                A_Marza.Value = A_ProdCena.Value - A_NabCena.Value

            Catch ex As Exception

            End Try
        Else
            A_rbr.Text = DG.Item(0, Row).Value
            A_sifra.Text = DG.Item(1, Row).Value
            A_barkod.Text = DG.Item(16, Row).Value
            A_Naziv.Text = DG.Item(2, Row).Value

            A_NabCena.Value = DG.Item(17, Row).Value
            A_ProdCena.Value = DG.Item(9, Row).Value
            A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
        End If
    End Sub

End Class
