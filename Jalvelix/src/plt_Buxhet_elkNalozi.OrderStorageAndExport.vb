' Stores payment order rows in the plt_g_trezor table and exports the orders of one request as a
' fixed-width text file. Insert_Nalog, Update_Nalog, Delete_Nalog and Ndro_DataDospeanost each
' open their own connection from sqlserver. None of them throws to its caller: an exception is
' shown in a message box and then swallowed, so a caller cannot tell whether the write happened.
' Snimi_Disketa reads back the saved rows for the request that the header controls show (v_Datum,
' v_Baranjebr, v_VidObrazec) and the active firm in My.Settings.Prg_SystemAktivFirma. Option
' Compare Text makes every string "=" in this file case-insensitive, including the "Update" mode
' test.
Option Compare Text

Imports System.IO
Imports System.Text
Imports MySql.Data.MySqlClient
Imports Telerik.Reporting
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Telerik.Reporting.Drawing
Imports Telerik.ReportViewer.WinForms
Imports BarcodeLib
Imports System.Drawing.Printing
Imports Telerik.WinControls.UI
Imports ecr
Imports System.Resources

Partial Public Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Written into the export header right after the leading "1", and its first three characters
    ''' become the save dialog's file extension. It must hold at least three characters before
    ''' Snimi_Disketa runs, or Substring throws.
    ''' </summary>
    Dim VF_Identif As String

    ''' <summary>
    ''' Adds one order row. Each argument fills the column of the same number. Nothing is returned,
    ''' so the new Trz_ID is not known to the caller.
    ''' </summary>
    Public Sub Insert_Nalog(ByVal T_FirmaID As Integer, _
                            ByVal T_Baranje As Integer, _
                            ByVal T_Datum As Date, _
                            ByVal T_DataValuta As Date, _
                            ByVal T_VidObraz As String, _
                            ByVal T_InterenTip As String, _
                            ByVal T_2SlogRedenBr As Integer, _
                            ByVal T_3EdinSmetkatrz As String, _
                            ByVal T_4KorSmetka As String, _
                            ByVal T_5Konto As String, _
                            ByVal T_6Programa As String, _
                            ByVal T_7CelNaDoznaka As String, _
                            ByVal T_8Sifra As String, _
                            ByVal T_9Iznos As Double, _
                            ByVal T_10SmetkaPrimac As String, _
                            ByVal T_11NazivPrimac As String, _
                            ByVal T_12PodsmetkaPrimac As String, _
                            ByVal T_13KontoPrimac As String, _
                            ByVal T_14ProgramPrimac As String, _
                            ByVal T_15PovikBr As String, _
                            ByVal T_16VidObrazec As String, _
                            ByVal T_17Nacin As String, _
                            ByVal T_18Edb As String, _
                            ByVal T_19DataDospeanost As String, _
                             ByVal Trz_Firma_Lat As String, _
                           ByVal Trz_Firma_Kir As String, _
                           ByVal Trz_Mesto_Lat As String, _
                           ByVal Trz_Mesto_Kir As String, _
                           ByVal Trz_7CelNaDoznaka_Kir As String, _
                           ByVal Trz_11NazivPrimac_Kir As String, _
                           ByVal Trz_15PovikBr_Kir As String)


        ' Declared outside the Try so that the Finally can close it even when opening or executing
        ' fails.
        Dim Konekcioni As MySqlConnection = Nothing
        Try
            Konekcioni = New MySqlConnection(sqlserver)
            Dim Komanda As New MySqlCommand
            Dim SqlCon As String

            ' Columns and @ placeholders pair by position in this text and by name with the
            ' AddWithValue calls below. Adding a column needs all three places changed.
            SqlCon = "INSERT INTO plt_g_trezor ( " & _
            "Trz_FirmaID, " & _
            "Trz_Baranje, " & _
            "Trz_Datum, " & _
            "Trz_DataValuta, " & _
            "Trz_VidObraz, " & _
            "Trz_InterenTip, " & _
            "Trz_2SlogRedenBr, " & _
            "Trz_3EdinSmetkatrz, " & _
            "Trz_4KorSmetka, " & _
            "Trz_5Konto, " & _
            "Trz_6Programa, " & _
            "Trz_7CelNaDoznaka, " & _
            "Trz_8Sifra, " & _
            "Trz_9Iznos, " & _
            "Trz_10SmetkaPrimac,  " & _
            "Trz_11NazivPrimac, " & _
            "Trz_12PodsmetkaPrimac, " & _
            "Trz_13KontoPrimac, " & _
            "Trz_14ProgramPrimac, " & _
            "Trz_15PovikBr, " & _
            "Trz_16VidObrazec, " & _
            "Trz_17Nacin, " & _
            "Trz_18Edb, " & _
            "Trz_19DataDospeanost, " & _
            "Trz_Firma_Lat, " & _
            "Trz_Firma_Kir, " & _
            "Trz_Mesto_Lat, " & _
            "Trz_Mesto_Kir, " & _
            "Trz_7CelNaDoznaka_Kir, " & _
            "Trz_11NazivPrimac_Kir, " & _
            "Trz_15PovikBr_Kir " & _
            " )  VALUES ( " & _
            " @T_FirmaID, " & _
            "@T_Baranje, " & _
            "@T_Datum, " & _
            "@T_DataValuta, " & _
            "@T_VidObraz, " & _
            "@T_InterenTip, " & _
            "@T_2SlogRedenBr, " & _
            "@T_3EdinSmetkatrz, " & _
            "@T_4KorSmetka, " & _
            "@T_5Konto, " & _
            "@T_6Programa, " & _
            "@T_7CelNaDoznaka, " & _
            "@T_8Sifra, " & _
            "@T_9Iznos, " & _
            "@T_10SmetkaPrimac,  " & _
            "@T_11NazivPrimac, " & _
            "@T_12PodsmetkaPrimac, " & _
            "@T_13KontoPrimac, " & _
            "@T_14ProgramPrimac, " & _
            "@T_15PovikBr, " & _
            "@T_16VidObrazec, " & _
            "@T_17Nacin, " & _
            "@T_18Edb, " & _
            "@T_19DataDospeanost, " & _
            "@Trz_Firma_Lat, " & _
            "@Trz_Firma_Kir, " & _
            "@Trz_Mesto_Lat, " & _
            "@Trz_Mesto_Kir, " & _
            "@Trz_7CelNaDoznaka_Kir, " & _
            "@Trz_11NazivPrimac_Kir, " & _
            "@Trz_15PovikBr_Kir " & _
            " ) "

            Konekcioni.Open()
            With Komanda
                .CommandText = SqlCon
                .Connection = Konekcioni

                .Parameters.AddWithValue("@T_FirmaID", T_FirmaID)
                .Parameters.AddWithValue("@T_Baranje", T_Baranje)
                ' Dates are sent as yyyy-MM-dd text, which drops any time part.
                ' Ndro_DataDospeanost and Snimi_Disketa match Trz_Datum with this same format.
                .Parameters.AddWithValue("@T_Datum", Format(T_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@T_DataValuta", Format(T_DataValuta, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@T_VidObraz", T_VidObraz)
                .Parameters.AddWithValue("@T_InterenTip", T_InterenTip)
                .Parameters.AddWithValue("@T_2SlogRedenBr", T_2SlogRedenBr)
                .Parameters.AddWithValue("@T_3EdinSmetkatrz", T_3EdinSmetkatrz)
                .Parameters.AddWithValue("@T_4KorSmetka", T_4KorSmetka)
                .Parameters.AddWithValue("@T_5Konto", T_5Konto)
                ' Latin-script columns pass through Char_Convert_Kir_To_Lat and the _Kir columns
                ' through ixmelix_char_convert. The remaining fields are stored as given.
                .Parameters.AddWithValue("@T_6Programa", Char_Convert_Kir_To_Lat(T_6Programa))
                .Parameters.AddWithValue("@T_7CelNaDoznaka", Char_Convert_Kir_To_Lat(T_7CelNaDoznaka))
                .Parameters.AddWithValue("@T_8Sifra", T_8Sifra)
                ' The amount goes in as a Double. The export later writes its ToString value
                ' followed by a literal ",00".
                .Parameters.AddWithValue("@T_9Iznos", T_9Iznos)
                .Parameters.AddWithValue("@T_10SmetkaPrimac", T_10SmetkaPrimac)
                .Parameters.AddWithValue("@T_11NazivPrimac", Char_Convert_Kir_To_Lat(T_11NazivPrimac))
                .Parameters.AddWithValue("@T_12PodsmetkaPrimac", T_12PodsmetkaPrimac)
                .Parameters.AddWithValue("@T_13KontoPrimac", Char_Convert_Kir_To_Lat(T_13KontoPrimac))
                .Parameters.AddWithValue("@T_14ProgramPrimac", T_14ProgramPrimac)
                .Parameters.AddWithValue("@T_15PovikBr", Char_Convert_Kir_To_Lat(T_15PovikBr))
                .Parameters.AddWithValue("@T_16VidObrazec", T_16VidObrazec)
                .Parameters.AddWithValue("@T_17Nacin", T_17Nacin)
                .Parameters.AddWithValue("@T_18Edb", T_18Edb)
                ' Unlike the two dates above, the due date arrives already as a string and is
                ' stored unformatted. Ndro_DataDospeanost later overwrites it with a yyyy-MM-dd
                ' value.
                .Parameters.AddWithValue("@T_19DataDospeanost", T_19DataDospeanost)

                .Parameters.AddWithValue("@Trz_Firma_Lat", Char_Convert_Kir_To_Lat(Trz_Firma_Lat))
                .Parameters.AddWithValue("@Trz_Firma_Kir", ixmelix_char_convert(Trz_Firma_Kir))
                .Parameters.AddWithValue("@Trz_Mesto_Lat", Char_Convert_Kir_To_Lat(Trz_Mesto_Lat))
                .Parameters.AddWithValue("@Trz_Mesto_Kir", ixmelix_char_convert(Trz_Mesto_Kir))
                .Parameters.AddWithValue("@Trz_7CelNaDoznaka_Kir", ixmelix_char_convert(Trz_7CelNaDoznaka_Kir))
                .Parameters.AddWithValue("@Trz_11NazivPrimac_Kir", ixmelix_char_convert(Trz_11NazivPrimac_Kir))
                .Parameters.AddWithValue("@Trz_15PovikBr_Kir", ixmelix_char_convert(Trz_15PovikBr_Kir))

                .ExecuteNonQuery()


            End With

            Konekcioni.Close()

        Catch ex As Exception
            ' The error is only displayed. The caller continues as though the row was saved.
            MsgBox(ex.ToString())
        Finally
            If Konekcioni IsNot Nothing Then Konekcioni.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Starts at 1 and adds one per grid row, so the result is DG.Rows.Count + 1. For example, 4
    ''' rows give 5 and an empty grid gives 1. It counts the rows of the grid, not the rows stored
    ''' in the table.
    ''' </summary>
    Public Function MaxRedenbr() As Integer
        Dim vRedenBr As Integer
        vRedenBr = 1
        If DG.Rows.Count > 0 Then
            For i As Integer = 0 To DG.Rows.Count - 1

                vRedenBr = vRedenBr + 1

            Next
            Return vRedenBr
        End If
        Return vRedenBr

    End Function

    ''' <summary>
    ''' Rewrites every column of the row whose Trz_ID equals NalogID, applying the same text
    ''' conversions as Insert_Nalog. An unknown ID matches no row, so the statement changes nothing
    ''' and no error is raised.
    ''' </summary>
    Public Sub Update_Nalog(ByVal NalogID As Integer, _
                            ByVal T_FirmaID As Integer, _
                            ByVal T_Baranje As Integer, _
                            ByVal T_Datum As Date, _
                            ByVal T_DataValuta As Date, _
                            ByVal T_VidObraz As String, _
                            ByVal T_InterenTip As String, _
                            ByVal T_2SlogRedenBr As Integer, _
                            ByVal T_3EdinSmetkatrz As String, _
                            ByVal T_4KorSmetka As String, _
                            ByVal T_5Konto As String, _
                            ByVal T_6Programa As String, _
                            ByVal T_7CelNaDoznaka As String, _
                            ByVal T_8Sifra As String, _
                            ByVal T_9Iznos As Double, _
                            ByVal T_10SmetkaPrimac As String, _
                            ByVal T_11NazivPrimac As String, _
                            ByVal T_12PodsmetkaPrimac As String, _
                            ByVal T_13KontoPrimac As String, _
                            ByVal T_14ProgramPrimac As String, _
                            ByVal T_15PovikBr As String, _
                            ByVal T_16VidObrazec As String, _
                            ByVal T_17Nacin As String, _
                            ByVal T_18Edb As String, _
                            ByVal T_19DataDospeanost As String, _
                             ByVal Trz_Firma_Lat As String, _
                           ByVal Trz_Firma_Kir As String, _
                           ByVal Trz_Mesto_Lat As String, _
                           ByVal Trz_Mesto_Kir As String, _
                           ByVal Trz_7CelNaDoznaka_Kir As String, _
                           ByVal Trz_11NazivPrimac_Kir As String, _
                           ByVal Trz_15PovikBr_Kir As String)
        Dim Konekcioni As MySqlConnection = Nothing
        Try
            Konekcioni = New MySqlConnection(sqlserver)
            Dim Komanda As New MySqlCommand
            Dim SqlCon As String

            ' Here the placeholders use the @Trz_ prefix rather than the @T_ prefix used by
            ' Insert_Nalog. Each placeholder must match its AddWithValue name exactly.
            SqlCon = "UPDATE plt_g_trezor SET " & _
                           " Trz_FirmaID=@Trz_FirmaID, " & _
                           " Trz_Baranje=@Trz_Baranje, " & _
                           " Trz_Datum=@Trz_Datum, " & _
                           " Trz_DataValuta=@Trz_DataValuta, " & _
                           " Trz_VidObraz=@Trz_VidObraz, " & _
                           " Trz_InterenTip=@Trz_InterenTip, " & _
                           " Trz_2SlogRedenBr=@Trz_2SlogRedenBr, " & _
                           " Trz_3EdinSmetkatrz=@Trz_3EdinSmetkatrz, " & _
                           " Trz_4KorSmetka=@Trz_4KorSmetka, " & _
                           " Trz_5Konto=@Trz_5Konto, " & _
                           " Trz_6Programa=@Trz_6Programa, " & _
                           " Trz_7CelNaDoznaka=@Trz_7CelNaDoznaka, " & _
                           " Trz_8Sifra=@Trz_8Sifra, " & _
                           " Trz_9Iznos=@Trz_9Iznos, " & _
                           " Trz_10SmetkaPrimac=@Trz_10SmetkaPrimac, " & _
                           " Trz_11NazivPrimac=@Trz_11NazivPrimac, " & _
                           " Trz_12PodsmetkaPrimac=@Trz_12PodsmetkaPrimac, " & _
                           " Trz_13KontoPrimac=@Trz_13KontoPrimac, " & _
                           " Trz_14ProgramPrimac=@Trz_14ProgramPrimac, " & _
                           " Trz_15PovikBr=@Trz_15PovikBr, " & _
                           " Trz_16VidObrazec=@Trz_16VidObrazec, " & _
                           " Trz_17Nacin=@Trz_17Nacin, " & _
                           " Trz_18Edb=@Trz_18Edb,  " & _
                           " Trz_19DataDospeanost=@Trz_19DataDospeanost, " & _
                            " Trz_Firma_Lat=@Trz_Firma_Lat," & _
                           "Trz_Firma_Kir=@Trz_Firma_Kir," & _
                           "Trz_Mesto_Lat=@Trz_Mesto_Lat," & _
                           "Trz_Mesto_Kir=@Trz_Mesto_Kir," & _
                             " Trz_7CelNaDoznaka_Kir=@Trz_7CelNaDoznaka_Kir," & _
                           "Trz_11NazivPrimac_Kir=@Trz_11NazivPrimac_Kir," & _
                            " Trz_15PovikBr_Kir=@Trz_15PovikBr_Kir " & _
                           " WHERE   Trz_ID=@Trz_ID"

            Konekcioni.Open()
            With Komanda
                .CommandText = SqlCon
                .Connection = Konekcioni

                .Parameters.AddWithValue("@Trz_FirmaID", T_FirmaID)
                .Parameters.AddWithValue("@Trz_Baranje", T_Baranje)
                .Parameters.AddWithValue("@Trz_Datum", Format(T_Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Trz_DataValuta", Format(T_DataValuta, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Trz_VidObraz", T_VidObraz)
                .Parameters.AddWithValue("@Trz_InterenTip", T_InterenTip)
                .Parameters.AddWithValue("@Trz_2SlogRedenBr", T_2SlogRedenBr)
                .Parameters.AddWithValue("@Trz_3EdinSmetkatrz", T_3EdinSmetkatrz)
                .Parameters.AddWithValue("@Trz_4KorSmetka", T_4KorSmetka)
                .Parameters.AddWithValue("@Trz_5Konto", T_5Konto)
                ' The same Cyrillic-to-Latin conversions as Insert_Nalog are applied, so an
                ' updated row stores its text the same way as a newly inserted one.
                .Parameters.AddWithValue("@Trz_6Programa", Char_Convert_Kir_To_Lat(T_6Programa))
                .Parameters.AddWithValue("@Trz_7CelNaDoznaka", Char_Convert_Kir_To_Lat(T_7CelNaDoznaka))
                .Parameters.AddWithValue("@Trz_8Sifra", T_8Sifra)
                .Parameters.AddWithValue("@Trz_9Iznos", T_9Iznos)
                .Parameters.AddWithValue("@Trz_10SmetkaPrimac", T_10SmetkaPrimac)
                .Parameters.AddWithValue("@Trz_11NazivPrimac", Char_Convert_Kir_To_Lat(T_11NazivPrimac))
                .Parameters.AddWithValue("@Trz_12PodsmetkaPrimac", T_12PodsmetkaPrimac)
                .Parameters.AddWithValue("@Trz_13KontoPrimac", Char_Convert_Kir_To_Lat(T_13KontoPrimac))
                .Parameters.AddWithValue("@Trz_14ProgramPrimac", T_14ProgramPrimac)
                .Parameters.AddWithValue("@Trz_15PovikBr", Char_Convert_Kir_To_Lat(T_15PovikBr))
                .Parameters.AddWithValue("@Trz_16VidObrazec", T_16VidObrazec)
                .Parameters.AddWithValue("@Trz_17Nacin", T_17Nacin)
                .Parameters.AddWithValue("@Trz_18Edb", T_18Edb)
                .Parameters.AddWithValue("@Trz_19DataDospeanost", T_19DataDospeanost)
                ' Parameters are bound by name, so adding @Trz_ID among the other values does not
                ' affect the WHERE clause.
                .Parameters.AddWithValue("@Trz_ID", NalogID)
                .Parameters.AddWithValue("@Trz_Firma_Lat", Char_Convert_Kir_To_Lat(Trz_Firma_Lat))
                .Parameters.AddWithValue("@Trz_Firma_Kir", ixmelix_char_convert(Trz_Firma_Kir))
                .Parameters.AddWithValue("@Trz_Mesto_Lat", Char_Convert_Kir_To_Lat(Trz_Mesto_Lat))
                .Parameters.AddWithValue("@Trz_Mesto_Kir", ixmelix_char_convert(Trz_Mesto_Kir))
                .Parameters.AddWithValue("@Trz_7CelNaDoznaka_Kir", ixmelix_char_convert(Trz_7CelNaDoznaka_Kir))
                .Parameters.AddWithValue("@Trz_11NazivPrimac_Kir", ixmelix_char_convert(Trz_11NazivPrimac_Kir))
                .Parameters.AddWithValue("@Trz_15PovikBr_Kir", ixmelix_char_convert(Trz_15PovikBr_Kir))

                .ExecuteNonQuery()


            End With


            Konekcioni.Close()

        Catch ex As Exception
            MsgBox(ex.ToString())

        Finally
            If Konekcioni IsNot Nothing Then Konekcioni.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Removes the single row with this Trz_ID. An ID that no longer exists deletes nothing and
    ''' raises no error.
    ''' </summary>
    Public Sub Delete_Nalog(ByVal ID As Integer)
        Dim SqlKomanda As String
        Dim Komanda As New MySqlCommand
        Dim Konekcioni As MySqlConnection = Nothing
        SqlKomanda = " DELETE FROM plt_g_trezor  WHERE Trz_ID=@Trz_ID"

        Try
            Konekcioni = New MySqlConnection(sqlserver)
            Konekcioni.Open()
            With Komanda
                .CommandText = SqlKomanda
                .Connection = Konekcioni
                .Parameters.AddWithValue("@Trz_ID", ID)
                .ExecuteNonQuery()
            End With
            Konekcioni.Close()
        Catch ex As Exception

            ' The error is shown and swallowed, so btn_brishi_Click still goes on to its follow-up
            ' calls.
            MsgBox(ex.ToString)

        Finally
            If Konekcioni IsNot Nothing Then Konekcioni.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Deletes the order whose ID is in L_TRZ_ID, after asking the user to confirm. It stops with a
    ''' warning when no ID is shown.
    ''' </summary>
    Private Sub btn_brishi_Click(sender As Object, e As EventArgs) Handles btn_brishi.Click
        If L_TRZ_ID.Text = vbNullString Or L_TRZ_ID.Text = "" Then
            MsgBox("Несте избрале ниеден налог од листа на налози , Ве молиме одберете Налог од листа за да продолжи", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Exit Sub
        Else
            Dim Poraka As String
            Dim Naslov As String
            Dim odgovor As Integer
            Naslov = "Внимание"
            Poraka = "Дали сте сигурни дека сакате да избришете ??"
            ' The DialogResult is stored in an Integer. DialogResult.Yes and vbYes share the value
            ' 6, so the comparison below holds.
            odgovor = MessageBox.Show(Poraka, Naslov, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If odgovor = vbYes Then

                ' The label text is converted to Integer implicitly at this call. mbush_DG and
                ' boniFushatShprazet then run in that order, whether or not the delete succeeded.
                Delete_Nalog(L_TRZ_ID.Text)
                mbush_DG()
                boniFushatShprazet()

            ElseIf odgovor = vbNo Then
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' On leaving the due-date field, colours it when its text is exactly ".." and otherwise may
    ''' save the date to the stored rows.
    ''' </summary>
    Private Sub c_Datadospevanost_Leave(sender As Object, e As EventArgs) Handles c_Datadospevanost.Leave
        Dim Tekst As String
        Tekst = c_Datadospevanost.Text
        If Tekst = ".." Then
            c_Datadospevanost.Appearance.BackColor = Color.LightSalmon
        Else
            ' Only forms "62" and "70" in Update mode push the date to the database. All other
            ' combinations just leave the field.
            If (v_VidObrazec.Value = "62" Or v_VidObrazec.Value = "70") AndAlso Par_llojforme = "Update" Then
                Ndro_DataDospeanost(v_Datum.Value, v_VidObrazec.Value, v_Baranjebr.Value, c_Datadospevanost.Value, My.Settings.Prg_SystemAktivFirma)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the due date on every row that matches the firm, request number, date and Trz_VidObraz,
    ''' not only on one row. For example, a request holding five orders with the same date and form
    ''' has all five due dates changed by one call.
    ''' </summary>
    Public Sub Ndro_DataDospeanost(ByVal Datum As Date, ByVal VidObr As String, ByVal Br_na_Baranje As Integer, ByVal DatumDosp As Date, ByVal Firma As Integer)
        Dim Konekcioni As MySqlConnection = Nothing
        Try
            Konekcioni = New MySqlConnection(sqlserver)
            Dim Komanda As New MySqlCommand
            Dim SqlKomanda As String

            SqlKomanda = "UPDATE plt_g_trezor SET " & _
                         " Trz_19DataDospeanost=@Trz_19DataDospeanost " & _
                         " WHERE   Trz_FirmaID=@Trz_FirmaID AND " & _
                          "  Trz_Baranje=@Trz_Baranje AND " & _
                         " Trz_Datum=@Trz_Datum AND " & _
                         " Trz_VidObraz=@Trz_VidObraz "

            Konekcioni.Open()
            With Komanda
                .CommandText = SqlKomanda
                .Connection = Konekcioni

                .Parameters.AddWithValue("@Trz_FirmaID", Firma)
                .Parameters.AddWithValue("@Trz_Baranje", Br_na_Baranje)
                ' The date is formatted as yyyy-MM-dd so it compares equal to the Trz_Datum text
                ' that Insert_Nalog and Update_Nalog store.
                .Parameters.AddWithValue("@Trz_Datum", Format(Datum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Trz_VidObraz", VidObr)
                ' Stored as yyyy-MM-dd, so after this call the column holds that format whatever
                ' text the insert originally gave it.
                .Parameters.AddWithValue("@Trz_19DataDospeanost", Format(DatumDosp, "yyyy-MM-dd"))

                .ExecuteNonQuery()
            End With


            Konekcioni.Close()

        Catch ex As Exception

            MsgBox(ex.ToString())

        Finally
            If Konekcioni IsNot Nothing Then Konekcioni.Close()
        End Try
    End Sub




    Private Sub btn_snimidiskte_Click(sender As Object, e As EventArgs) Handles btn_snimidiskte.Click
        Snimi_Disketa()
    End Sub

    ''' <summary>
    ''' Writes the current request's orders as one header record plus one fixed-width detail record
    ''' per order. The records go to an ASCII file that the user picks in SaveFileDialog1.
    ''' </summary>
    Public Sub Snimi_Disketa()
        ' The guard checks the grid, but the records themselves come from a fresh query. The
        ' grid's contents are not exported.
        If DG.Rows.Count > 0 Then
            Dim DatumeOD As Date
            Dim DatumeDo As Date
            Dim Velikost As String
            Dim Kontrolna As String
            Dim PopolniBroj As String
            Dim Izlez As String
            Dim SqlKomanda As String
            Dim KontrolnaSuma As String
            Dim BR_Naloh As String
            Dim DGTrezorAdapter As MySqlDataAdapter
            Dim Konekcioni As MySqlConnection = Nothing
            Dim TrezorDT As DataTable
            Dim Komanda As MySqlCommand
            Dim i As Integer
            Dim DatumDospevanost As Date
            ' Maps a request number from 0 to 35 to one base-36 character. For example, 10 gives
            ' "A" and 35 gives "Z". A value of 36 or more throws IndexOutOfRangeException at the
            ' file-name line, which is outside the Try.
            Dim SlovenNom As Char() = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", _
                                       "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", _
                                       "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", _
                                       "U", "V", "W", "X", "Y", "Z"}

            DatumeOD = v_Datum.Value
            DatumeDo = v_DatumValuta.Value


            PopolniBroj = ""

            ' Proposed name: "N", six date digits in ddMMyy order, then the request character. For
            ' example, request 12 ends the name with "C".
            Izlez = "N" & Format(DatumeOD, "ddMMyy") & SlovenNom(v_Baranjebr.Value)
            SaveFileDialog1.FileName = Izlez
            ' The filter uses the first three characters of VF_Identif both as its label and as
            ' its extension pattern.
            SaveFileDialog1.Filter = VF_Identif.Substring(0, 3) & " File (*." & VF_Identif.Substring(0, 3) & "*)|*." & VF_Identif.Substring(0, 3)

            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Fields are read by index further down, so the column order here fixes the record
                ' layout. Inserting a column shifts every later index. Firma_Emri and Firma_EDB,
                ' at indexes 23 and 24, are fetched but not written.
                SqlKomanda = " SELECT Trz_ID, Trz_Baranje, Trz_Datum, Trz_DataValuta, Trz_VidObraz, Trz_2SlogRedenBr, Trz_3EdinSmetkatrz, Trz_4KorSmetka, Trz_5Konto, Trz_6Programa, Trz_7CelNaDoznaka, Trz_8Sifra, Trz_9Iznos, Trz_10SmetkaPrimac, Trz_11NazivPrimac,  " & _
                             " Trz_12PodsmetkaPrimac, Trz_13KontoPrimac, Trz_14ProgramPrimac, Trz_15PovikBr, Trz_16VidObrazec, Trz_17Nacin, Trz_18Edb, Trz_19DataDospeanost, Firma_Emri, Firma_EDB " & _
                             " FROM plt_g_trezor , plt_firma" & _
                             " WHERE plt_g_trezor.Trz_FirmaID = plt_firma.Firma_ID AND plt_g_trezor.Trz_Baranje = @Trz_Baranje " & _
                             " AND  plt_g_trezor.Trz_Datum = @Trz_Datum AND plt_g_trezor.Trz_16VidObrazec = @Trz_16VidObrazec AND" & _
                             " plt_g_trezor.Trz_FirmaID = @Trz_FirmaID"


                Try
                    Konekcioni = New MySqlConnection(sqlserver)
                    TrezorDT = New DataTable
                    Konekcioni.Open()
                    TrezorDT.Clear()

                    Komanda = New MySqlCommand

                    DGTrezorAdapter = New MySqlDataAdapter(SqlKomanda, Konekcioni)
                    ' Rows are selected by request number, order date, Trz_16VidObrazec and the
                    ' active firm. The form code used here is the same control value that
                    ' Ndro_DataDospeanost matches against Trz_VidObraz.
                    DGTrezorAdapter.SelectCommand.Parameters.AddWithValue("@Trz_Baranje", v_Baranjebr.Value)
                    DGTrezorAdapter.SelectCommand.Parameters.AddWithValue("@Trz_Datum", Format(DatumeOD, "yyyy-MM-dd"))
                    DGTrezorAdapter.SelectCommand.Parameters.AddWithValue("@Trz_16VidObrazec", v_VidObrazec.Value)
                    DGTrezorAdapter.SelectCommand.Parameters.AddWithValue("@Trz_FirmaID", My.Settings.Prg_SystemAktivFirma)
                    DGTrezorAdapter.Fill(TrezorDT)
                    Konekcioni.Close()

                    ' The row count is kept as a String so that it can be zero-padded into the
                    ' header.
                    BR_Naloh = TrezorDT.Rows.Count
                    ' The control sum is taken as typed in v_KontrolnaSuma. It is not calculated
                    ' from the exported amounts.
                    KontrolnaSuma = v_KontrolnaSuma.Value
                    Kontrolna = " "
                    If TrezorDT.Rows.Count > 0 Then

                        ' Header layout: "1", VF_Identif, the value date as yyyyMMdd, the request
                        ' character, the count padded to 6, "+", the sum padded to 15, a literal
                        ' ",00", then 258 spaces. For example, 3 orders with a sum of 1500 give
                        ' "000003+000000000001500,00". Apart from VF_Identif, the header is 293
                        ' characters long.
                        PopolniBroj = "1" & VF_Identif & Format(DatumeDo, "yyyyMMdd") & SlovenNom(v_Baranjebr.Value) & BR_Naloh.PadLeft(6, "0") & "+" & KontrolnaSuma.PadLeft(15, "0") & ",00" & Kontrolna.PadLeft(258, " ") & vbNewLine


                        ' Records are numbered from 1 by the loop counter. The stored
                        ' Trz_2SlogRedenBr at index 5 is not used.
                        For i = 0 To TrezorDT.Rows.Count - 1

                            ' A NULL due date cannot convert to Date, so it ends the loop through
                            ' the Catch, which shows the error.
                            DatumDospevanost = TrezorDT.Rows(i)(22)

                            ' Detail widths, in order: type 1, sequence 6, indexes 6/7/8/9 as
                            ' 15/15/6/2 zero-padded, purpose 70 space-padded, "000000+", amount 15
                            ' plus ",00", recipient account 18, name 70, 15, 6, 2, reference 24,
                            ' 2, 1, index 21 right-padded with "0" to 13, and the due date 8. That
                            ' totals 299 characters. Trz_8Sifra at index 11 is skipped. PadLeft
                            ' and PadRight never truncate, so a value longer than its width
                            ' lengthens the record and shifts every later field.
                            PopolniBroj = PopolniBroj + "2" & (i + 1).ToString.PadLeft(6, "0") & TrezorDT.Rows(i)(6).ToString.PadLeft(15, "0") & TrezorDT.Rows(i)(7).ToString.PadLeft(15, "0") & TrezorDT.Rows(i)(8).ToString.PadLeft(6, "0") & TrezorDT.Rows(i)(9).ToString.PadLeft(2, "0") & TrezorDT.Rows(i)(10).ToString.PadRight(70, " ") & "000000+" & TrezorDT.Rows(i)(12).ToString.PadLeft(15, "0") & ",00" & TrezorDT.Rows(i)(13).ToString.PadLeft(18, "0") & TrezorDT.Rows(i)(14).ToString.PadRight(70, " ") & TrezorDT.Rows(i)(15).ToString.PadRight(15, " ") & TrezorDT.Rows(i)(16).ToString.PadLeft(6, "0") & TrezorDT.Rows(i)(17).ToString.PadLeft(2, "0") & TrezorDT.Rows(i)(18).ToString.PadRight(24, " ") & TrezorDT.Rows(i)(19).ToString.PadLeft(2, "0") & TrezorDT.Rows(i)(20).ToString.PadLeft(1, "0") & TrezorDT.Rows(i)(21).ToString.PadRight(13, "0") & Format(DatumDospevanost, "yyyyMMdd")

                            ' Records are separated by a newline, with none after the last one.
                            ' The header already ends with its own newline.
                            If i <> TrezorDT.Rows.Count - 1 Then
                                PopolniBroj = PopolniBroj & vbNewLine
                            End If
                        Next

                    End If

                Catch ex As Exception
                    ' The connection may still be open if Fill threw, so it is closed here before
                    ' the error is shown and the method returns without writing a file.
                    If Konekcioni IsNot Nothing Then Konekcioni.Close()
                    MsgBox(ex.ToString())
                    Exit Sub
                End Try



                ' Any exception in the query or the record building is shown above and no file
                ' is written. With no matching rows the file is empty. An existing file is
                ' overwritten. ASCII encoding writes every non-ASCII character, such as Cyrillic,
                ' as "?".
                My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, PopolniBroj, False, System.Text.Encoding.ASCII)

            End If
        End If


    End Sub


End Class
