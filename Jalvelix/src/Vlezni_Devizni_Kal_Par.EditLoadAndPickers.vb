' Loads one saved foreign-currency entry document (a mat_findok row) into this form's edit
' controls, and clears the picker values when their editor buttons are clicked. load_Update reads
' the row by its ID and copies each selected column into a control by its position in the SELECT
' list. It also keeps the row's FID and document number in the form fields OldFID and BrDok. Two
' click handlers on UltraButton10 each open a modal dialog and then repopulate the forwarder
' services picker.
Imports MySql.Data.MySqlClient
Imports System.Data.Odbc
Imports Infragistics.Win
Partial Public Class Vlezni_Devizni_Kal_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from the mat_findok row whose Mat_FinDok_ID equals BRID; if no row matches,
    ''' every control and OldFID and BrDok keep whatever values they had before the call.
    ''' </summary>
    Sub load_Update(ByVal BRID As Integer)
        Dim SqlString As String
        ' Controls below read columns by position, so the order of this list is load-bearing. For
        ' example, Item(30) is Mat_FinDok_DevCarina and Item(33) is Mat_FinDok_Analitika.
        ' Inserting or reordering a column shifts every later index. Mat_FinDok_VlezIzlez (Item 7)
        ' is selected but never read.
        SqlString = " SELECT mat_findok.Mat_FinDok_BrDok, " & _
                    "mat_findok.Mat_FinDok_DataDok, " & _
                    "mat_findok.Mat_FinDok_KontoPr1, " & _
                    "mat_findok.Mat_FinDok_KontoPr2, " & _
                    "mat_findok.Mat_FinDok_Dobavuvac, " & _
                    "mat_findok.Mat_FinDok_BrFakturaVlez, " & _
                    " mat_findok.Mat_FinDok_FID, " & _
                    "mat_findok.Mat_FinDok_VlezIzlez, " & _
                    "mat_findok.Mat_FinDok_DevUcd, " & _
                    "mat_findok.Mat_FinDok_DevValuta, " & _
                    "mat_findok.Mat_FinDok_DevKurs, " & _
                    " mat_findok.Mat_FinDok_DevShpedFra, " & _
                    "mat_findok.Mat_FinDok_DevShpedKonto, " & _
                    "mat_findok.Mat_FinDok_DevShpedIznos, " & _
                    "mat_findok.Mat_FinDok_DevShpedUslKonto, " & _
                    " mat_findok.Mat_FinDok_DevShpedUslIznos, " & _
                    "mat_findok.Mat_FinDok_DevShpedDDVKonto, " & _
                    " mat_findok.Mat_FinDok_DevShpedDDVIznos," & _
                    "mat_findok.Mat_FinDok_DevTransFra, " & _
                    " mat_findok.Mat_FinDok_DevTransKonto, " & _
                    "mat_findok.Mat_FinDok_DevTransIznos, " & _
                    "mat_findok.Mat_FinDok_DevOsigFra, " & _
                    "mat_findok.Mat_FinDok_DevOsigKonto, " & _
                    " mat_findok.Mat_FinDok_DevOsigIznos, " & _
                    "mat_findok.Mat_FinDok_DevCartaksFra, " & _
                    "mat_findok.Mat_FinDok_DevCartaksKonto, " & _
                    "mat_findok.Mat_FinDok_DevCartaksIznos, " & _
                    " mat_findok.Mat_FinDok_DevDrugoFra, " & _
                    "mat_findok.Mat_FinDok_DevDrugoKonto, " & _
                    "mat_findok.Mat_FinDok_DevDrugoIznos, " & _
                    "mat_findok.Mat_FinDok_DevCarina, " & _
                    "Mat_FinDok_DevShpedTroshKonto, " & _
                    "Mat_FinDok_DevShpedTroshIznos, " & _
                    "Mat_FinDok_Analitika, " & _
                    "Mat_FinDok_Analitika_Dev " & _
                    " FROM mat_findok WHERE mat_findok.Mat_FinDok_ID = @BRID"

        ' The connection string comes from application settings; the connection is disposed in
        ' Finally whether the load succeeds or fails.
        Dim constr As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
        Try
            Dim da As MySqlDataAdapter
            Dim Nalogu As DataSet = New DataSet
            constr.Open()
            Nalogu.Clear()
            Dim mycommand As MySqlCommand = New MySqlCommand
            da = New MySqlDataAdapter(SqlString, constr)
            ' BRID is bound as a parameter rather than concatenated into the SQL text.
            da.SelectCommand.Parameters.AddWithValue("@BRID", BRID)
            da.Fill(Nalogu, "Nalogu")
            ' The connection is closed as soon as the DataSet is filled, so the control
            ' assignments below work only on the in-memory copy.
            constr.Close()

            ' Only the first row is used; Mat_FinDok_ID is expected to pick at most one.
            If Nalogu.Tables(0).Rows.Count > 0 Then
                ' Combo and numeric editors receive the raw column object through Value, so a NULL
                ' column is passed as DBNull, unlike the Text assignments that go through
                ' ToString.
                cmb_PrimenoVo.Value = Nalogu.Tables(0).Rows(0).Item(2)
                cmb_primeno2.Value = Nalogu.Tables(0).Rows(0).Item(3)
                cmb_dobavuvac.Value = Nalogu.Tables(0).Rows(0).Item(4)
                ' A NULL in a column assigned to Text is shown as an empty string.
                txt_brojFakt.Text = Nalogu.Tables(0).Rows(0).Item(5).ToString()
                ' The document date is at Item(1) even though it is assigned after the supplier
                ' and invoice fields.
                cmb_data.Value = Nalogu.Tables(0).Rows(0).Item(1)
                txt_UCDbroj.Text = Nalogu.Tables(0).Rows(0).Item(8).ToString()
                cmb_Valuta.Value = Nalogu.Tables(0).Rows(0).Item(9)
                txt_kurs.Value = Nalogu.Tables(0).Rows(0).Item(10)
                txt_Iznoscarina232.Value = Nalogu.Tables(0).Rows(0).Item(30)
                txt_SpediterFraBroj.Text = Nalogu.Tables(0).Rows(0).Item(11).ToString()
                cmb_Spediter.Value = Nalogu.Tables(0).Rows(0).Item(12)
                txt_SpedFaturaIznos.Value = Nalogu.Tables(0).Rows(0).Item(13)
                cmb_SpediterskiUslugi.Value = Nalogu.Tables(0).Rows(0).Item(14)
                txt_SpedUslugiVkupno.Value = Nalogu.Tables(0).Rows(0).Item(15)
                cmb_DDV.Value = Nalogu.Tables(0).Rows(0).Item(16)
                txt_DDV_vkupno.Value = Nalogu.Tables(0).Rows(0).Item(17)
                txt_transport_brdok.Text = Nalogu.Tables(0).Rows(0).Item(18).ToString()
                txt_transport_Iznos.Value = Nalogu.Tables(0).Rows(0).Item(20)
                txt_osig_brfakture.Text = Nalogu.Tables(0).Rows(0).Item(21).ToString()
                txt_Osig_Iznos.Value = Nalogu.Tables(0).Rows(0).Item(23)
                txt_taksa_brdok.Text = Nalogu.Tables(0).Rows(0).Item(24).ToString()
                txt_taksa_iznos.Value = Nalogu.Tables(0).Rows(0).Item(26)
                ' These pickers hold the account columns that sit between each cost's document
                ' number and amount: transport 19, insurance 22, customs fee 25, other 28.
                cmb_transport.Value = Nalogu.Tables(0).Rows(0).Item(19)
                cmb_osiguruvanje.Value = Nalogu.Tables(0).Rows(0).Item(22)
                cmb_carinskaTaksa.Value = Nalogu.Tables(0).Rows(0).Item(25)
                cmb_Drugo.Value = Nalogu.Tables(0).Rows(0).Item(28)
                txt_drugo_brdok.Text = Nalogu.Tables(0).Rows(0).Item(27).ToString()
                txt_drugo_iznos.Value = Nalogu.Tables(0).Rows(0).Item(29)
                cmb_SpediterskiTroshoci.Value = Nalogu.Tables(0).Rows(0).Item(31)
                txt_SpedTroshociVkupno.Value = Nalogu.Tables(0).Rows(0).Item(32)

                cmb_analitika_domas.Value = Nalogu.Tables(0).Rows(0).Item(33)
                cmb_analitika_221.Value = Nalogu.Tables(0).Rows(0).Item(34)

                ' OldFID and BrDok are form-level fields kept for later use by other members of
                ' the class; they are set only when a row was found.
                OldFID = Nalogu.Tables(0).Rows(0).Item(6)
                BrDok = Nalogu.Tables(0).Rows(0).Item(0)

            End If
        Catch ex As Exception
            ' Any failure, from connecting through to assigning a control, is shown in a message
            ' box. Controls already assigned before the failure keep their new values.
            MsgBox(ex.ToString)
        Finally
            constr.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each EditorButtonClick handler from here on clears its own picker by setting Value to
    ''' Nothing, leaving that field with no selection.
    ''' </summary>
    Private Sub cmb_PrimenoVo_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_PrimenoVo.EditorButtonClick
        Me.cmb_PrimenoVo.Value = Nothing
    End Sub
    Private Sub cmb_primeno2_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_primeno2.EditorButtonClick
        Me.cmb_primeno2.Value = Nothing
    End Sub
    Private Sub cmb_Spediter_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Spediter.EditorButtonClick
        Me.cmb_Spediter.Value = Nothing
    End Sub
    Private Sub cmb_SpediterskiTroshoci_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_SpediterskiTroshoci.EditorButtonClick
        Me.cmb_SpediterskiTroshoci.Value = Nothing
    End Sub
    Private Sub cmb_transport_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_transport.EditorButtonClick
        Me.cmb_transport.Value = Nothing
    End Sub
    Private Sub cmb_dobavuvac_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_dobavuvac.EditorButtonClick
        Me.cmb_dobavuvac.Value = Nothing
    End Sub
    Private Sub cmb_DDV_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_DDV.EditorButtonClick
        Me.cmb_DDV.Value = Nothing
    End Sub
    Private Sub cmb_Drugo_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Drugo.EditorButtonClick
        Me.cmb_Drugo.Value = Nothing
    End Sub
    Private Sub cmb_osiguruvanje_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_osiguruvanje.EditorButtonClick
        Me.cmb_osiguruvanje.Value = Nothing
    End Sub
    Private Sub cmb_carinskaTaksa_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_carinskaTaksa.EditorButtonClick
        Me.cmb_carinskaTaksa.Value = Nothing
    End Sub
    ''' <summary>
    ''' Opens the Mat_VlezniFak_NewKonto dialog. This handler and UltraButton10_Click_1 both list
    ''' UltraButton10.Click in their Handles clauses, so one click runs both.
    ''' </summary>
    Private Sub UltraButton10_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton10.Click
        Dim I As Mat_VlezniFak_NewKonto

        I = New Mat_VlezniFak_NewKonto

        ' ShowDialog blocks until the dialog closes, so the refresh below runs only after the user
        ' is done with it.
        I.ShowDialog()

        ' Repopulates the forwarder services picker so an account added in the dialog can be
        ' selected without reopening the form.
        mbush_cmb_Spediter_Uslugi()
    End Sub

    ''' <summary>
    ''' Opens Fin_NewLook_Konto_new modally and then repopulates the same picker as the other
    ''' UltraButton10 handler.
    ''' </summary>
    Private Sub UltraButton10_Click_1(sender As System.Object, e As System.EventArgs) Handles UltraButton10.Click
        Dim I As Fin_NewLook_Konto_new

        I = New Fin_NewLook_Konto_new

        I.ShowDialog()

        mbush_cmb_Spediter_Uslugi()
    End Sub

    ''' <summary>
    ''' Clears the forwarder services account picker.
    ''' </summary>
    Private Sub cmb_SpediterskiUslugi_EditorButtonClick(sender As System.Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_SpediterskiUslugi.EditorButtonClick
        Me.cmb_SpediterskiUslugi.Value = Nothing
    End Sub
End Class
