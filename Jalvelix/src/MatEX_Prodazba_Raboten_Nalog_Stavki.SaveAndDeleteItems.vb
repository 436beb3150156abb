' Writes line rows into mat_stavki_isprat_out, deletes rows from it and from mat_stavki_out by
' FID, checks the grid DG before saving, and reloads DG from saved rows. Each database method
' opens its own connection from My.Settings.DBConnStr and runs one parameterised statement. Any
' exception is shown in a message box and then swallowed, so callers get no signal that the write,
' delete or load failed. The save button runs Kontrollo first and only then calls Incizo_BTN_F9
' and closes the form. Option Compare Text makes every string "=" here case-insensitive, including
' the "663" account test and the "NaN"/"Infinity" checks.
Option Compare Text
Imports System.Drawing
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid


Partial Public Class MatEX_Prodazba_Raboten_Nalog_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Update_Mbushe_DG overwrites this label with the GUI value of each loaded row in turn, so it
    ''' ends up holding the last row's value.
    ''' </summary>
    Friend WithEvents txt_GUI As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Update_Mbushe_DG fills this from the Opis_Faktura column of each loaded row in turn, so the
    ''' last row's text is the one that remains.
    ''' </summary>
    Friend WithEvents txt_FakturaOpis As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Inserts one full line row with 40 columns; each column is bound to the argument of matching
    ''' name. Arguments are not checked, so a bad value shows up only as a database error in the
    ''' message box.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki_Ispratnica(ByVal Out_Select As Integer, ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As DateTime, ByVal Out_BrDok As Integer, ByVal Out_IspBr As String, _
                                           ByVal Out_Rbr As Integer, ByVal Out_Sifra As String, ByVal Out_Naziv As String, ByVal Out_EdMera As String, ByVal Out_Kolicina As Double, ByVal Out_CenaBezDDV As Double, ByVal Out_CenaSoDDV As Double, ByVal Out_RabatPos As Double, ByVal Out_RabatDen As Double, _
                                           ByVal Out_ProdCenaBezDDV As Double, ByVal Out_ProdCenaSoDDV As Double, ByVal Out_ProdIznosBezDDV As Double, ByVal Out_ProdIznosSoDDV As Double, ByVal Out_PresmDDV As Double, ByVal Out_Usluga As Integer, ByVal Out_DDVStapka As Double, _
                                           ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, ByVal Out_Fakt As Integer, ByVal dataora As String, ByVal Opisi As String, ByVal Art_Opis As String, ByVal GUI As String, _
                                           ByVal artpaket As Double, ByVal Out_Valuta As String, ByVal out_kurs As Double, ByVal out_dev_Cena As Double, ByVal out_dev_Iznos As Double, ByVal KupEmri As String, ByVal kupAdresa As String, _
                                           ByVal KupMesto As String, ByVal Out_Komercialist As String, ByVal OutIspOpis As String, ByVal KupuvaciID As Integer)

        Try
            ' The Using block closes the connection even when ExecuteNonQuery throws, before the
            ' Catch runs.
            Using CN3_insert As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD3_insert As New MySqlCommand
            Dim SQll_insert As String
            ' The column list and the VALUES list must stay in the same order and count, and every
            ' @name here needs a matching AddWithValue below. Otherwise MySQL rejects the
            ' statement or stores values in the wrong columns.
            SQll_insert = "INSERT INTO mat_stavki_isprat_out ( " _
                          & "Mat_Isprat_Out_Select, Mat_Isprat_Out_ProdMesto, Mat_Isprat_Out_Kupuvac, Mat_Isprat_Out_TipDok, Mat_Isprat_Out_Datum, Mat_Isprat_Out_BrDok, " _
                          & " Mat_Isprat_Out_IspBr,Mat_Isprat_Out_Rbr, " _
                          & " Mat_Isprat_Out_Sifra, Mat_Isprat_Out_Naziv, Mat_Isprat_Out_EdMera, Mat_Isprat_Out_Kolicina, Mat_Isprat_Out_CenaBezDDV, Mat_Isprat_Out_CenaSoDDV, " _
                          & "Mat_Isprat_Out_RabatPos, Mat_Isprat_Out_RabatDen, " _
                          & " Mat_Isprat_Out_ProdCenaBezDDV, Mat_Isprat_Out_ProdCenaSoDDV, Mat_Isprat_Out_ProdIznosBezDDV, Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, " _
                          & " Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, " _
                          & " Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI , " _
                          & "Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, " _
                          & " Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_Opis_Faktura " _
                          & " )  VALUES (  " _
                          & "  @Mat_Isprat_Out_Select, @Mat_Isprat_Out_ProdMesto, @Mat_Isprat_Out_Kupuvac, @Mat_Isprat_Out_TipDok, @Mat_Isprat_Out_Datum, @Mat_Isprat_Out_BrDok, " _
                          & "  @Mat_Isprat_Out_IspBr,@Mat_Isprat_Out_Rbr, " _
                          & "  @Mat_Isprat_Out_Sifra, @Mat_Isprat_Out_Naziv, @Mat_Isprat_Out_EdMera, @Mat_Isprat_Out_Kolicina, @Mat_Isprat_Out_CenaBezDDV, @Mat_Isprat_Out_CenaSoDDV, " _
                          & " @Mat_Isprat_Out_RabatPos, @Mat_Isprat_Out_RabatDen, " _
                          & "  @Mat_Isprat_Out_ProdCenaBezDDV, @Mat_Isprat_Out_ProdCenaSoDDV, @Mat_Isprat_Out_ProdIznosBezDDV, @Mat_Isprat_Out_ProdIznosSoDDV, @Mat_Isprat_Out_PresmDDV, " _
                          & "  @Mat_Isprat_Out_Usluga, @Mat_Isprat_Out_DDVStapka, " _
                          & "  @Mat_Isprat_Out_FID, @Mat_Isprat_Out_User, @Mat_Isprat_Out_DateTimeRec, @Mat_Isprat_Out_Faktura, @Mat_Isprat_Out_Opis, @Mat_Isprat_Out_Opis_Art_Opis, @Mat_Isprat_Out_GUI , " _
                          & "  @Mat_Isprat_Out_PaketKol, @Mat_Isprat_Out_Valuta, @Mat_Isprat_Out_Kurs, @Mat_Isprat_Out_Dev_Cena, @Mat_Isprat_Out_Dev_Iznos, @Mat_Isprat_Out_Kupuvac_Ime, " _
                          & "  @Mat_Isprat_Out_Kupuvac_Adresa, @Mat_Isprat_Out_Kupuvac_Mesto, @Mat_Isprat_Out_Komercialist, @Mat_Isprat_Out_Opis_Faktura " _
                          & " ) "
            CN3_insert.Open()
            With CMD3_insert
                .CommandText = SQll_insert
                .Connection = CN3_insert
                .Parameters.AddWithValue("@Mat_Isprat_Out_Select", Out_Select)
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                ' Only the date part is sent, as a "yyyy-MM-dd" string, so any time on Out_Datum
                ' is dropped. For example, 2020-03-05 17:40 is stored as 2020-03-05.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd"))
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
                .Parameters.AddWithValue("@Mat_Isprat_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Isprat_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_User", Out_User)
                ' Unlike Datum, this is bound as a DateTime value and keeps its time part.
                ' Insert_Incizo_Stavki_RabNalog formats the same column to minutes instead.
                .Parameters.AddWithValue("@Mat_Isprat_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Faktura", Out_Fakt)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Art_Opis", Art_Opis)
                .Parameters.AddWithValue("@Mat_Isprat_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Isprat_Out_PaketKol", artpaket)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Valuta", Out_Valuta)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kurs", out_kurs)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Cena", out_dev_Cena)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Dev_Iznos", out_dev_Iznos)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Ime", KupEmri)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Adresa", kupAdresa)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Mesto", KupMesto)
                ' These two columns go through NotNull with an empty-string fallback, while the
                ' other text arguments are bound exactly as passed.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Komercialist", NotNull(Out_Komercialist, ""))
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Faktura", NotNull(OutIspOpis, ""))
                ' The row count returned is ignored; success is assumed if no exception is raised.
                .ExecuteNonQuery()
            End With
            CN3_insert.Close()
            End Using
        Catch myerror As Exception
            ' ToString shows the full exception text, including the stack trace, to the user.
            ' Execution then continues in the caller as though the insert had succeeded.
            MsgBox(myerror.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a row into the same table with only 23 columns: the header and customer fields plus
    ''' the Rabnal work-order fields. Columns not listed, such as Sifra, the prices and Select, are
    ''' left to the table's defaults. RabNalog is stored in Mat_Isprat_Out_Rabnal, the column that
    ''' Update_Mbushe_DG filters on.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki_RabNalog(ByVal Out_ProdMesto As String, ByVal Out_Kupuvac As String, ByVal Out_TipDok As String, ByVal Out_Datum As DateTime, ByVal Out_BrDok As Integer, _
                                            ByVal Opisi As String, ByVal Out_Rbr As Integer, ByVal Out_FID As String, ByVal Out_User As Integer, ByVal Out_DateTimeRec As DateTime, _
                                            ByVal GUI As String, ByVal KupEmri As String, ByVal kupAdresa As String, _
                                           ByVal KupMesto As String, ByVal OutIspOpis As String, ByVal DataOD As String, _
                                           ByVal CasOD As String, ByVal DataDo As String, ByVal Casdo As String, _
                                           ByVal Lokacioni As String, ByVal Puntoret As String, ByVal Rabota As String, ByVal RabNalog As Integer)


        Try
            Using CN3_insert As New MySqlConnection(My.Settings.DBConnStr)
            Dim CMD3_insert As New MySqlCommand
            Dim SQll_insert As String
            ' Keep the columns and @placeholders in step with the 23 AddWithValue calls below.
            SQll_insert = "INSERT INTO mat_stavki_isprat_out ( " _
                          & "Mat_Isprat_Out_ProdMesto,  Mat_Isprat_Out_Kupuvac,  Mat_Isprat_Out_TipDok,  Mat_Isprat_Out_Datum,  Mat_Isprat_Out_BrDok,  Mat_Isprat_Out_Opis,  Mat_Isprat_Out_Rbr,  Mat_Isprat_Out_FID,  Mat_Isprat_Out_User, " _
                          & " Mat_Isprat_Out_DateTimeRec,  Mat_Isprat_Out_GUI, " _
                          & " Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, Mat_Isprat_Out_Opis_Faktura, " _
                          & " Mat_Isprat_Out_Rabnal_DataOD, Mat_Isprat_Out_Rabnal_CasOD, Mat_Isprat_Out_Rabnal_DataDO, Mat_Isprat_Out_Rabnal_CasDO, Mat_Isprat_Out_Rabnal_Lokacija, " _
                          & " Mat_Isprat_Out_Rabnal_Rabotnici, Mat_Isprat_Out_Rabnal_Rabota, Mat_Isprat_Out_Rabnal " _
                          & " )  VALUES (  " _
                          & "  @Mat_Isprat_Out_ProdMesto,  @Mat_Isprat_Out_Kupuvac,  @Mat_Isprat_Out_TipDok,  @Mat_Isprat_Out_Datum,  @Mat_Isprat_Out_BrDok,  @Mat_Isprat_Out_Opis,  @Mat_Isprat_Out_Rbr,  @Mat_Isprat_Out_FID,  @Mat_Isprat_Out_User, " _
                          & "  @Mat_Isprat_Out_DateTimeRec,  @Mat_Isprat_Out_GUI, " _
                          & "  @Mat_Isprat_Out_Kupuvac_Ime,  @Mat_Isprat_Out_Kupuvac_Adresa,  @Mat_Isprat_Out_Kupuvac_Mesto,  @Mat_Isprat_Out_Opis_Faktura, " _
                          & "  @Mat_Isprat_Out_Rabnal_DataOD,  @Mat_Isprat_Out_Rabnal_CasOD,  @Mat_Isprat_Out_Rabnal_DataDO,  @Mat_Isprat_Out_Rabnal_CasDO,  @Mat_Isprat_Out_Rabnal_Lokacija, " _
                          & "  @Mat_Isprat_Out_Rabnal_Rabotnici,  @Mat_Isprat_Out_Rabnal_Rabota , @Mat_Isprat_Out_Rabnal" _
                          & " ) "
            CN3_insert.Open()
            With CMD3_insert
                .CommandText = SQll_insert
                .Connection = CN3_insert
                .Parameters.AddWithValue("@Mat_Isprat_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Isprat_Out_TipDok", Out_TipDok)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Datum", Format(Out_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_Isprat_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Isprat_Out_User", Out_User)
                ' Sent as a string cut to minutes, so seconds are lost. For example, 14:05:59 is
                ' stored as 14:05.
                .Parameters.AddWithValue("@Mat_Isprat_Out_DateTimeRec", Format(Out_DateTimeRec, "yyyy-MM-dd HH:mm"))
                .Parameters.AddWithValue("@Mat_Isprat_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Ime", KupEmri)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Adresa", kupAdresa)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Kupuvac_Mesto", KupMesto)
                ' Unlike the other insert, this value is bound without NotNull, as passed.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Opis_Faktura", OutIspOpis)
                ' The from/to dates and times arrive as strings and are stored unparsed, so their
                ' format is decided by the caller.
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_DataOD", DataOD)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_CasOD", CasOD)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_DataDO", DataDo)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_CasDO", Casdo)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_Lokacija", Lokacioni)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_Rabotnici", Puntoret)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal_Rabota", Rabota)
                .Parameters.AddWithValue("@Mat_Isprat_Out_Rabnal", RabNalog)
                .ExecuteNonQuery()
            End With
            CN3_insert.Close()
            End Using
        Catch myerror As Exception
            ' The failure is only displayed, and control returns normally to the caller.
            MsgBox(myerror.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Save handler: nothing is written if validation fails, and the form stays open so the
    ''' highlighted cell can be corrected.
    ''' </summary>
    Private Sub Btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Snimi.Click
        If Kontrollo() = False Then
            ' The message text is fixed. The check that triggers it is Kontrollo's test for
            ' non-finite cell values.
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        ' The wait cursor is shown only for the duration of Incizo_BTN_F9.
        UseWaitCursor = True
        Incizo_BTN_F9()
        UseWaitCursor = False

        ' The form closes right after saving; there is no confirmation and no reload of the grid.
        Close()
    End Sub

    ''' <summary>
    ''' Returns False at the first DG cell whose text is "Infinity", "-Infinity" or "NaN" (any
    ''' letter case, because of Option Compare Text), and colours that cell LightSalmon. An empty
    ''' grid returns True.
    ''' </summary>
    Public Function Kontrollo() As Boolean
        Dim vaka As Boolean = True
        Dim vleznevrednost As String
        For r As Integer = 0 To DG.Rows.Count - 1 Step 1
            ' The last two columns are never checked. With 29 columns, c runs from 0 to 26, so
            ' columns 27 and 28 are skipped.
            For c As Integer = 0 To DG.Columns.Count - 3 Step 1
                vleznevrednost = NotNull(DG.Item(c, r).Value, "")
                ' The early return means only the first bad cell is highlighted. Example: if row
                ' 1, column 3 holds "NaN", all of row 0 and row 1 columns 0 to 2 are reset to
                ' White, column 3 turns salmon, and the later cells keep whatever colour they had.
                If vleznevrednost = "Infinity" Or vleznevrednost = "NaN" Or vleznevrednost = "-Infinity" Then DG.Rows(r).Cells(c).Style.BackColor = Color.LightSalmon : vaka = False : Return vaka
                ' Each cell that passes is reset to White, which clears a salmon mark left by an
                ' earlier failed save.
                DG.Rows(r).Cells(c).Style.BackColor = Color.White
            Next
        Next
        Return vaka
    End Function

    ''' <summary>
    ''' Deletes every row of mat_stavki_isprat_out whose FID matches, however many rows that is; no
    ''' match deletes nothing and raises no error.
    ''' </summary>
    Public Sub Delete_Isprat_Out(ByVal IspratFID As String)

        Dim SQL As String
        Dim CMD As New MySqlCommand
        Dim CN As MySqlConnection = Nothing
        SQL = " DELETE FROM mat_stavki_isprat_out  WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Try
            CN = New MySqlConnection(My.Settings.DBConnStr)
            CN.Open()
            With CMD
                .CommandText = SQL
                .Connection = CN
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            CN.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            ' The connection is disposed in Finally, so it is released whether the delete
            ' succeeded or failed.
            If CN IsNot Nothing Then CN.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as Delete_Isprat_Out, but it deletes from mat_stavki_out by Mat_Stavki_Out_FID.
    ''' </summary>
    Public Sub Delete_Stavki_Out(ByVal IspratFID As String)

        Dim SQL As String
        Dim CMD As New MySqlCommand
        Dim CN As MySqlConnection = Nothing
        SQL = " DELETE FROM mat_stavki_out  WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID"
        Try
            CN = New MySqlConnection(My.Settings.DBConnStr)
            CN.Open()
            With CMD
                .CommandText = SQL
                .Connection = CN
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            CN.Close()
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        Finally
            If CN IsNot Nothing Then CN.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Clears DG and refills it with the saved rows for OldFID, ordered by Rbr. The select columns
    ''' are copied into fixed grid columns by index, so the select list and the index mapping below
    ''' must change together.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal OldFID As String)
        Dim komanda As String
        Dim MasterKont As String
        Dim OpremKod As String = ""
        MasterKont = txt_PR1_konto.Text
        ' Only account text longer than 4 characters is tested, on its first 3 characters. For
        ' example, "66310" gives "663" and adds two extra columns at result indices 29 and 30,
        ' while "6631" leaves OpremKod empty.
        If MasterKont.Length > 4 Then
            MasterKont = MasterKont.Substring(0, 3)
            If MasterKont = "663" Then OpremKod = ", art.Art_Cmimi_Pakic_DDV ,  art.Art_Cmimi_Pakic  "
            If MasterKont <> "663" Then OpremKod = ""
        End If

        ' The grid is emptied before the query runs, so on an error or an empty result it stays
        ' empty or only partly filled.
        DG.Rows.Clear()
        ' This is an inner join on Sifra = Art_NrIntern, so lines without a matching art row are
        ' not loaded. Only rows with Rabnal = 0 and TipDok '000212' are read, which excludes rows
        ' stored with a non-zero work-order number.
        komanda = "SELECT  mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_Naziv," _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina," _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV," _
                & "	mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos, " _
                & " mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV, mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV, mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV, mat_stavki_isprat_out.Mat_Isprat_Out_Usluga, " _
                & " mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka, mat_stavki_isprat_out.Mat_Isprat_Out_FID,  " _
                & " art.Art_MK , Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI, Mat_Isprat_Out_PaketKol, " _
                & " Art_Paket_Sasia , Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, art.Art_ID, Mat_Isprat_Out_Komercialist, Mat_Isprat_Out_Opis_Faktura, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV " _
                & OpremKod _
                & " FROM mat_stavki_isprat_out , art " _
                & " WHERE mat_stavki_isprat_out.Mat_Isprat_Out_FID = @OldFID AND Mat_Isprat_Out_Rabnal = 0  AND Mat_Isprat_Out_TipDok = '000212'  " _
                & " AND Mat_Isprat_Out_Sifra = art.Art_NrIntern  ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"
        Try
            Using CN As New MySqlConnection(My.Settings.DBConnStr)
            Dim dt As New DataTable
            CN.Open()
            dt.Clear()
            Dim cmd As New MySqlCommand
            Dim dr As MySqlDataAdapter
            dr = New MySqlDataAdapter(komanda, CN)
            dr.SelectCommand.Parameters.AddWithValue("@OldFID", OldFID)
            dr.Fill(dt)
            CN.Close()
            ' Result columns 0 to 15 map one-to-one onto grid columns 0 to 15. The later grid
            ' columns are filled from scattered result indices, as set out below.
            If dt.Rows.Count > 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1 Step 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = dt.Rows(i).Item(0)
                    DG.Item(1, i).Value = dt.Rows(i).Item(1)
                    DG.Item(2, i).Value = dt.Rows(i).Item(2)
                    DG.Item(3, i).Value = dt.Rows(i).Item(3)
                    DG.Item(4, i).Value = dt.Rows(i).Item(4)
                    DG.Item(5, i).Value = dt.Rows(i).Item(5)
                    DG.Item(6, i).Value = dt.Rows(i).Item(6)
                    DG.Item(7, i).Value = dt.Rows(i).Item(7)
                    DG.Item(8, i).Value = dt.Rows(i).Item(8)
                    DG.Item(9, i).Value = dt.Rows(i).Item(9)
                    DG.Item(10, i).Value = dt.Rows(i).Item(10)
                    DG.Item(11, i).Value = dt.Rows(i).Item(11)
                    DG.Item(12, i).Value = dt.Rows(i).Item(12)
                    DG.Item(13, i).Value = dt.Rows(i).Item(13)
                    DG.Item(14, i).Value = dt.Rows(i).Item(14)
                    DG.Item(15, i).Value = dt.Rows(i).Item(15)
                    ' Grid columns 17 and 18 take the supplier prices, result indices 27 and 28.
                    DG.Item(17, i).Value = dt.Rows(i).Item(27)
                    DG.Item(18, i).Value = dt.Rows(i).Item(28)
                    ' Grid column 21 takes Art_MK (result 17), and grid column 22 below takes
                    ' Opis_Art_Opis (result 18).
                    DG.Item(21, i).Value = dt.Rows(i).Item(17)
                    ' Grid column 20 is computed rather than read: one call per row with the
                    ' account text, the item code and the date from cmb_DataOD. A date that cannot
                    ' be converted raises an exception and stops the loading.
                    DG.Item(20, i).Value = Mat_Zaliha_Momentalno_Sifra(txt_PR1_konto.Text, CStr(dt.Rows(i).Item(1)), CDate(cmb_DataOD.Value))
                    DG.Item(22, i).Value = dt.Rows(i).Item(18)
                    ' CStr raises an exception on a database NULL. The Catch then stops the
                    ' loading and leaves the rows already inserted in the grid.
                    txt_GUI.Text = CStr(dt.Rows(i).Item(19))
                    ' Grid columns 23 to 26 take PaketKol, Art_Paket_Sasia, Dev_Cena and Dev_Iznos
                    ' (results 20 to 23).
                    DG.Item(23, i).Value = dt.Rows(i).Item(20)
                    DG.Item(24, i).Value = dt.Rows(i).Item(21)
                    DG.Item(25, i).Value = dt.Rows(i).Item(22)
                    DG.Item(26, i).Value = dt.Rows(i).Item(23)
                    txt_FakturaOpis.Text = CStr(dt.Rows(i).Item(26))
                    ' When the account is not a "663" account, grid columns 27 and 28 are set to
                    ' 0, because result indices 29 and 30 do not exist.
                    If OpremKod = "" Then
                        DG.Item(27, i).Value = 0
                        DG.Item(28, i).Value = 0
                    Else
                        DG.Item(27, i).Value = dt.Rows(i).Item(29)
                        DG.Item(28, i).Value = dt.Rows(i).Item(30)
                    End If

                Next
            End If
            End Using

        Catch myerror As Exception
            ' Load errors are only displayed, and the grid keeps whatever rows were inserted
            ' before the failure.
            MsgBox(myerror.ToString)
        End Try
    End Sub
End Class
