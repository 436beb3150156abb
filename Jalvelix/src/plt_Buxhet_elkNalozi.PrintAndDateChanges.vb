' Handles printing and date edits for this form. The print button first saves through
' Snimi_Disketa, then opens plt_Buxhet_Print_Form modally with a report name chosen from the
' form-type value. Leaving either date box rewrites rows of plt_g_trezor in MySQL. Both date
' handlers read the current date from cell (6, 0) of DG before the update and call mbush_DG only
' afterwards, so the old date is the key that finds the rows to change. Database failures are
' shown in a message box and not rethrown, so the handlers still go on to mbush_DG.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Math
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Partial Public Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Snimi_Disketa runs before any report, so printing always follows the save. A form type not
    ''' listed under the cases still saves but prints nothing. Every report gets the active firm,
    ''' the request number in v_Baranjebr, the date and the form type, with year and month set to 0.
    ''' </summary>
    Private Sub btn_stampaj_Click(sender As System.Object, e As System.EventArgs) Handles btn_stampaj.Click

        Snimi_Disketa()                                                                             'snimi

        Select Case v_VidObrazec.Value
            ' Types 70 and 76 both print the Obr70 report; only Par_VidObr tells them apart.
            Case 70

                Dim Closeprogress1 As New plt_Buxhet_Print_Form
                Closeprogress1.Par_Subjekt = My.Settings.Prg_SystemAktivFirma
                Closeprogress1.Par_Godina = 0
                Closeprogress1.Par_Mesec = 0
                Closeprogress1.Par_Report = "Obr70"
                Closeprogress1.Par_EMBG = ""
                Closeprogress1.Par_Ciklus = v_Baranjebr.Value
                Closeprogress1.Par_Datum = v_Datum.Value
                Closeprogress1.Par_VidObr = v_VidObrazec.Value
                Closeprogress1.ShowDialog()

            ' Type 62 asks whether to print the detailed listing first. Yes prints Obr60 and then
            ' Obr62, and No prints Obr62 alone, because the Obr62 dialog below runs after the
            ' question in both cases.
            Case 62
                Dim Vnes As String
                Dim Naslov As String

                ' The prompt text follows _gjuha, Macedonian for mk and Albanian for sq.
                Select Case _gjuha
                    Case "mk"
                        Vnes = "Дали да штампаме Детален Листинг"
                        Naslov = "ВНИМАНИЕ"

                    Case "sq"
                        Vnes = "Te shtypim listing Detal"
                        Naslov = "KUJDES"

                End Select

                Dim result = MessageBox.Show(Vnes, Naslov, MessageBoxButtons.YesNo)
                Select Case result
                    Case DialogResult.Yes


                        Dim Closeprogress1 As New plt_Buxhet_Print_Form
                        Closeprogress1.Par_Subjekt = My.Settings.Prg_SystemAktivFirma
                        Closeprogress1.Par_Godina = 0
                        Closeprogress1.Par_Mesec = 0
                        Closeprogress1.Par_Report = "Obr60"
                        Closeprogress1.Par_EMBG = ""
                        Closeprogress1.Par_Ciklus = v_Baranjebr.Value
                        Closeprogress1.Par_Datum = v_Datum.Value
                        Closeprogress1.Par_VidObr = v_VidObrazec.Value
                        Closeprogress1.ShowDialog()

                    Case DialogResult.No


                End Select


                ' This dialog opens only after the optional Obr60 dialog is closed, because
                ' ShowDialog blocks until then.
                Dim Closeprogress11 As New plt_Buxhet_Print_Form
                Closeprogress11.Par_Subjekt = My.Settings.Prg_SystemAktivFirma
                Closeprogress11.Par_Godina = 0
                Closeprogress11.Par_Mesec = 0
                Closeprogress11.Par_Report = "Obr62"
                Closeprogress11.Par_EMBG = ""
                Closeprogress11.Par_Ciklus = v_Baranjebr.Value
                Closeprogress11.Par_Datum = v_Datum.Value
                Closeprogress11.Par_VidObr = v_VidObrazec.Value
                Closeprogress11.ShowDialog()

            Case 60
                Dim Closeprogress As New plt_Buxhet_Print_Form
                Closeprogress.Par_Subjekt = My.Settings.Prg_SystemAktivFirma
                Closeprogress.Par_Godina = 0
                Closeprogress.Par_Mesec = 0
                Closeprogress.Par_Report = "Obr60"
                Closeprogress.Par_EMBG = ""
                Closeprogress.Par_Ciklus = v_Baranjebr.Value
                Closeprogress.Par_Datum = v_Datum.Value
                Closeprogress.Par_VidObr = v_VidObrazec.Value
                Closeprogress.ShowDialog()

            Case 80
                Dim Closeprogress As New plt_Buxhet_Print_Form
                Closeprogress.Par_Subjekt = My.Settings.Prg_SystemAktivFirma
                Closeprogress.Par_Godina = 0
                Closeprogress.Par_Mesec = 0
                Closeprogress.Par_Report = "Obr80"
                Closeprogress.Par_EMBG = ""
                Closeprogress.Par_Ciklus = v_Baranjebr.Value
                Closeprogress.Par_Datum = v_Datum.Value
                Closeprogress.Par_VidObr = v_VidObrazec.Value
                Closeprogress.ShowDialog()

            Case 76
                Dim Closeprogress As New plt_Buxhet_Print_Form
                Closeprogress.Par_Subjekt = My.Settings.Prg_SystemAktivFirma
                Closeprogress.Par_Godina = 0
                Closeprogress.Par_Mesec = 0
                Closeprogress.Par_Report = "Obr70"
                Closeprogress.Par_EMBG = ""
                Closeprogress.Par_Ciklus = v_Baranjebr.Value
                Closeprogress.Par_Datum = v_Datum.Value
                Closeprogress.Par_VidObr = v_VidObrazec.Value
                Closeprogress.ShowDialog()

            Case Else

        End Select

    End Sub

    Private Sub v_Datum_Leave(sender As System.Object, e As System.EventArgs) Handles v_Datum.Leave
        ' The guard keeps the (6, 0) lookup on DG from running when it has no rows. With rows,
        ' that cell supplies the old date that identifies which stored rows to move.
        If DG.Rows.Count > 0 Then
            Dim dtOlDatum As Date
            dtOlDatum = DG(6, 0).Value

            ' The old date is read before mbush_DG is called, because the update matches rows by
            ' it.
            Ndro_Datum(dtOlDatum, v_Datum.Value, v_DatumValuta.Value, v_VidObrazec.Value, v_Baranjebr.Value, My.Settings.Prg_SystemAktivFirma)

            mbush_DG()
        End If

    End Sub
    ''' <summary>
    ''' Moves every plt_g_trezor row of the given firm, request number and form type from OdlDatum
    ''' to NewDatum. Rows with any other date stay as they are, and if none match, the update
    ''' changes nothing without raising an error. Both dates are sent as yyyy-MM-dd text to compare
    ''' and store in the date column.
    ''' </summary>
    Public Sub Ndro_Datum(OdlDatum As Date, NewDatum As Date, dataValuta As Date, VidObr As String, Br_na_Baranje As Integer, Firma As Integer)
        Try

            ' The Using blocks dispose the command and connection even when Open or the update
            ' throws, so the explicit Close is not the only release.
            Using cn As New MySqlConnection(sqlserver)
            Using cmd As New MySqlCommand

            Dim SQL As String

            SQL = "UPDATE plt_g_trezor SET " & _
            " Trz_Datum=@Trz_Datumnew " & _
            " WHERE  " & _
            " Trz_FirmaID=@Trz_FirmaID AND  " & _
            " Trz_Baranje=@Trz_Baranje AND " & _
            " Trz_Datum=@Trz_Datum AND " & _
            " Trz_VidObraz=@Trz_VidObraz "

            cn.Open()
            With cmd
                .CommandText = SQL
                .Connection = cn
                .Parameters.AddWithValue("@Trz_FirmaID", Firma)
                .Parameters.AddWithValue("@Trz_Baranje", Br_na_Baranje)
                .Parameters.AddWithValue("@Trz_Datum", Format(OdlDatum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Trz_VidObraz", VidObr)
                .Parameters.AddWithValue("@Trz_Datumnew", Format(NewDatum, "yyyy-MM-dd"))

                .ExecuteNonQuery()
            End With
            cn.Close()
            End Using
            End Using

        Catch ex As Exception

            ' The full exception text is shown and swallowed, so the calling Leave handler still
            ' proceeds to mbush_DG.
            MsgBox(ex.ToString)
        End Try
     
    End Sub
    ''' <summary>
    ''' Sets the value date on the same row set that Ndro_Datum moves, found by firm, request
    ''' number, form type and the current date OdlDatum. The transaction date itself is left
    ''' unchanged.
    ''' </summary>
    Public Sub Ndro_Datumvaluta(OdlDatum As Date, dataValuta As Date, VidObr As String, Br_na_Baranje As Integer, Firma As Integer)
        Try

            Using cn As New MySqlConnection(sqlserver)
            Using cmd As New MySqlCommand

            Dim SQL As String

            SQL = "UPDATE plt_g_trezor SET " & _
            " Trz_DataValuta=@Trz_DataValuta " & _
            " WHERE  " & _
            " Trz_FirmaID=@Trz_FirmaID AND  " & _
            " Trz_Baranje=@Trz_Baranje AND " & _
            " Trz_Datum=@Trz_Datum AND " & _
            " Trz_VidObraz=@Trz_VidObraz "

            cn.Open()
            With cmd
                .CommandText = SQL
                .Connection = cn
                .Parameters.AddWithValue("@Trz_FirmaID", Firma)
                .Parameters.AddWithValue("@Trz_Baranje", Br_na_Baranje)
                .Parameters.AddWithValue("@Trz_Datum", Format(OdlDatum, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Trz_VidObraz", VidObr)
                .Parameters.AddWithValue("@Trz_DataValuta", Format(dataValuta, "yyyy-MM-dd"))

                .ExecuteNonQuery()
            End With
            cn.Close()
            End Using
            End Using

        Catch ex As Exception

            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Follows the same pattern as v_Datum_Leave, but only the value date changes, so the key date
    ''' read from DG still matches the stored rows after the update.
    ''' </summary>
    Private Sub v_DatumValuta_Leave(sender As System.Object, e As System.EventArgs) Handles v_DatumValuta.Leave
        If DG.Rows.Count > 0 Then
            Dim dtOlDatum As Date
            dtOlDatum = DG(6, 0).Value

            Ndro_Datumvaluta(dtOlDatum, v_DatumValuta.Value, v_VidObrazec.Value, v_Baranjebr.Value, My.Settings.Prg_SystemAktivFirma)

            mbush_DG()
        End If

    End Sub


End Class
