' Loads one row of amortizim_pres into the form's controls by its ID, calls Matematika whenever
' one of five numeric fields loses focus, and writes fifteen of the loaded columns back with a
' parameterized UPDATE keyed on the same ID. Each database method opens its own connection inside
' a Using block, so nothing is shared between calls but the settings connection string. Exceptions
' are caught and shown in a message box rather than passed to the caller.
Imports Jalvelix.Funkcionet_Perbashketa
Imports Infragistics.Win
Imports MySql.Data.MySqlClient


Partial Public Class Fin_Osn_Presmetka_browse_Par
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the form only when the query returns exactly one row; with zero rows the controls keep
    ''' whatever they held before, and no message is shown. The Item indexes follow the SELECT
    ''' column order, so Item(5) is AmortPres_NabVred and Item(14) is AmortPres_RevalorVred;
    ''' reordering or inserting a column in the SELECT shifts every index below.
    ''' </summary>
    Sub mbushTedhenatAmortID(ByVal maortID As Integer)
        Dim strSql As String
        strSql = " SELECT AmortPres_Konto, AmortPres_KontoSub, AmortPres_KorKonto, AmortPres_KorKontoSub, AmortPres_Grupa, AmortPres_NabVred, AmortPres_VkupAmort,  AmortPres_Tekovna, AmortPres_PorcAmort,  AmortPres_Meseci, AmortPres_AmortMesecno, AmortPres_Amortizzacija, AmortPres_Revalor,AmortPres_RevalorSub,AmortPres_RevalorVred, AmortPres_Revalor_Brdok FROM amortizim_pres WHERE amortizim_pres.AmortPres_ID =  @AmortPres_ID"

        Dim dt As New DataTable

        Try
            Using MyConn As New MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            Dim MyCmd As New MySqlCommand
            Dim sda As MySqlDataAdapter

            dt.Clear()
            sda = New MySqlDataAdapter(strSql, MyConn)
            sda.SelectCommand.Parameters.AddWithValue("@AmortPres_ID", maortID)
            ' Fill copies the rows into dt, which is why the connection can be closed before the
            ' table is read.
            sda.Fill(dt)
            MyConn.Close()
            If dt.Rows.Count = 1 Then
                ' The two ID boxes come from Par_AmortID and Par_PresID, not from the maortID
                ' argument, so they show the intended record only when those values match the ID
                ' passed in.
                t_amortID.Text = Par_AmortID
                t_presmID.Text = Par_PresID
                t_nabvred.Value = NotNull(dt.Rows(0).Item(5), 0)
                cmb_konto.Value = NotNull(dt.Rows(0).Item(0), "")
                cmb_konto_pop.Value = NotNull(dt.Rows(0).Item(2), "")
                ' The two account subcodes are loaded only when the subanalysis setting is 1;
                ' otherwise those combos keep their previous values. The revaluation subcode
                ' further down is loaded regardless of this setting.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    cmb_konto_sub.Value = NotNull(dt.Rows(0).Item(1), "")
                    cmb_konto_pop_sub.Value = NotNull(dt.Rows(0).Item(3), "")
                End If
                cmb_amort_grupa.Value = NotNull(dt.Rows(0).Item(4), "")
                t_amort_vrednost.Value = NotNull(dt.Rows(0).Item(6), 0)
                t_Tekovna.Value = NotNull(dt.Rows(0).Item(7), 0)
                t_amortPOOSTO.Value = NotNull(dt.Rows(0).Item(8), 0)
                t_Meseci.Value = NotNull(dt.Rows(0).Item(9), 0)
                t_Mesecna_Amort.Value = NotNull(dt.Rows(0).Item(10), 0)
                t_Vkalk_Amortizacija.Value = NotNull(dt.Rows(0).Item(11), 0)
                t_revalor_vlera.Value = NotNull(dt.Rows(0).Item(14), 0)
                cmb_konto_Revalor.Value = NotNull(dt.Rows(0).Item(12), "")
                cmb_konto_Revalor_sub.Value = NotNull(dt.Rows(0).Item(13), "")

                t_reval_brdok.Text = NotNull(dt.Rows(0).Item(15), "")

            End If
            End Using
        Catch ex As Exception
            ' ex.ToString includes the stack trace; the method then returns normally with the form
            ' partly or wholly unfilled.
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' One handler serves the Leave event of five inputs, so any edit to these values triggers
    ''' Matematika once focus moves on.
    ''' </summary>
    Private Sub t_nabvred_Leave(sender As System.Object, e As System.EventArgs) Handles t_nabvred.Leave, t_amortPOOSTO.Leave, t_amort_vrednost.Leave, t_revalor_vlera.Leave, t_Meseci.Leave
        Matematika()
    End Sub

    ''' <summary>
    ''' Every string argument is passed through NotNull with an empty-string fallback before
    ''' binding, while numeric arguments are bound as they are. AmortPres_NabVred is read by the
    ''' loader but is not part of this SET list, so it is never written here.
    ''' </summary>
    Public Sub _INCIZO_Amortizacija(ByVal AmortPres_Amort_ID As Integer, ByVal AmortPres_Konto As String, ByVal AmortPres_KontoSub As String, ByVal AmortPres_KorKonto As String, ByVal AmortPres_KorKontoSub As String, ByVal AmortPres_Revalor As String, _
            ByVal AmortPres_RevalorSub As String, ByVal AmortPres_VkupAmort As Double, ByVal AmortPres_PorcAmort As Double, ByVal AmortPres_Meseci As Integer, ByVal AmortPres_AmortMesecno As Double, ByVal AmortPres_Amortizzacija As Double, _
            ByVal tekovnaa As Double, ByVal revalor As Double, ByVal revalorbrdok As String, ByVal grupa As String)
        Try
            Using MyConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim stSQL As String
            Dim MyCmd As New MySqlCommand()
            stSQL = "UPDATE amortizim_pres " & _
                    "SET  AmortPres_VkupAmort=@AmortPres_VkupAmort, AmortPres_RevalorVred=@AmortPres_RevalorVred, AmortPres_Revalor_Brdok=@AmortPres_Revalor_Brdok,  AmortPres_Tekovna=@AmortPres_Tekovna, AmortPres_PorcAmort=@AmortPres_PorcAmort, AmortPres_Meseci=@AmortPres_Meseci,  AmortPres_AmortMesecno=@AmortPres_AmortMesecno, AmortPres_Amortizzacija=@AmortPres_Amortizzacija, AmortPres_Konto=@AmortPres_Konto,  AmortPres_KontoSub=@AmortPres_KontoSub, AmortPres_KorKonto=@AmortPres_KorKonto, AmortPres_KorKontoSub=@AmortPres_KorKontoSub,  AmortPres_Revalor=@AmortPres_Revalor, AmortPres_RevalorSub=@AmortPres_RevalorSub, AmortPres_Grupa=@AmortPres_Grupa  WHERE AmortPres_ID=@AmortPres_ID"
            MyConn.Open()
            With MyCmd
                .CommandText = stSQL
                .Connection = MyConn

                ' Named parameters bind by name, so the order of these AddWithValue calls does not
                ' need to follow the order in the SQL text.
                .Parameters.AddWithValue("@AmortPres_ID", AmortPres_Amort_ID)
                .Parameters.AddWithValue("@AmortPres_Konto", NotNull(AmortPres_Konto, ""))
                .Parameters.AddWithValue("@AmortPres_KontoSub", NotNull(AmortPres_KontoSub, ""))
                .Parameters.AddWithValue("@AmortPres_KorKonto", NotNull(AmortPres_KorKonto, ""))
                .Parameters.AddWithValue("@AmortPres_KorKontoSub", NotNull(AmortPres_KorKontoSub, ""))
                .Parameters.AddWithValue("@AmortPres_Revalor", NotNull(AmortPres_Revalor, ""))
                .Parameters.AddWithValue("@AmortPres_RevalorSub", NotNull(AmortPres_RevalorSub, ""))
                .Parameters.AddWithValue("@AmortPres_VkupAmort", AmortPres_VkupAmort)
                .Parameters.AddWithValue("@AmortPres_PorcAmort", AmortPres_PorcAmort)
                .Parameters.AddWithValue("@AmortPres_Meseci", AmortPres_Meseci)
                .Parameters.AddWithValue("@AmortPres_AmortMesecno", AmortPres_AmortMesecno)
                .Parameters.AddWithValue("@AmortPres_Amortizzacija", AmortPres_Amortizzacija)
                .Parameters.AddWithValue("@AmortPres_Tekovna", tekovnaa)
                .Parameters.AddWithValue("@AmortPres_RevalorVred", revalor)
                .Parameters.AddWithValue("@AmortPres_Grupa", NotNull(grupa, ""))
                .Parameters.AddWithValue("@AmortPres_Revalor_Brdok", NotNull(revalorbrdok, ""))

                ' The affected-row count is not checked, so an ID that matches no row completes
                ' silently without an error.
                .ExecuteNonQuery()
            End With
            MyConn.Close()
            End Using

        Catch ex As Exception
            ' Failures are reported only through this message box, so the caller cannot tell
            ' whether the update succeeded.
            MsgBox(ex.ToString)
        End Try
    End Sub


End Class
