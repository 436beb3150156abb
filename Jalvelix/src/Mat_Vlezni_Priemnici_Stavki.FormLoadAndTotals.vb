' Loads the header fields and column layout of the Mat_Vlezni_Priemnici_Stavki form and recomputes
' its totals from the DG grid. On load, a setting arranges or hides the planned-price columns,
' then llojforme picks Lexo_Fillim_Insert or Lexo_Fillim_Update. Both copy shared values into the
' header controls and look up account names through Nama_Emrin_Konto, which opens its own MySQL
' connection per call. The insert path asks Krijo_BrojDok for the next document number. The update
' path fills the grid with Update_Mbushe_DG and then runs mat_Shumat_Gjithsej. Option Compare Text
' makes the string comparisons here, such as the mode names and account prefixes, ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    Private _Prenesen10DDV As Double
    Private _Prenesen18DDV As Double
    Private _FakturaBr As String
    Private _Datanal As Date
    Private _PrenOSN0DDV As Double
    Private _PrenOSN5DDV As Double
    Private _PrenOSN10DDV As Double
    Private _PrenOSN18DDV As Double
    ''' <summary>
    ''' Set by both Lexo_Fillim methods to True exactly when My.Settings.Firma_EdbMK is nonzero.
    ''' </summary>
    Dim DDVMK As Boolean

    Private Sub Mat_Vlezni_Priemnici_Stavki_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Columns 33 to 38 are only arranged when Prg_Odluka_NabCeni is 3 and are hidden
        ' otherwise. mat_Shumat_Gjithsej still reads columns 34, 36, 37 and 38 either way, so
        ' hiding them does not change the totals.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then

            DG.Columns(33).DisplayIndex = 7
            DG.Columns(34).DisplayIndex = 14
            DG.Columns(35).DisplayIndex = 21
            DG.Columns(36).DisplayIndex = 23
            DG.Columns(37).DisplayIndex = 15
            DG.Columns(38).DisplayIndex = 23
        Else

            DG.Columns(33).Visible = False
            DG.Columns(34).Visible = False
            DG.Columns(35).Visible = False
            DG.Columns(36).Visible = False
            DG.Columns(37).Visible = False
            DG.Columns(38).Visible = False
        End If


        ' Because of Option Compare Text, "insert" or "UPDATE" also match here. Any other value
        ' skips both branches and leaves the header controls unfilled.
        Select Case llojforme
            Case "Insert"
                Lexo_Fillim_Insert()
            Case "Update"
                Lexo_Fillim_Update()
                ' The update path needs this order. The header is filled first because
                ' Update_Mbushe_DG receives txt_PR1_konto.Text, and the totals can only be summed
                ' once the grid holds the loaded rows. The insert path computes no totals at load.
                Update_Mbushe_DG(BrDokUpdate, txt_PR1_konto.Text, Par_Old_FID)

                mat_Shumat_Gjithsej()
        End Select


        ' This requires txt_PR1_konto to hold at least two characters, since Substring(0, 2)
        ' throws on a shorter string.
        If txt_PR1_konto.Text.Substring(0, 2) = "01" Then
            btn_Osnsred.Visible = True

        Else
            btn_Osnsred.Visible = False

        End If


        DG.Select()
        ' Row 0 must exist in DG, or this line throws.
        DG.CurrentCell = DG.Rows(0).Cells(1)
        DG.Focus()


    End Sub

    ''' <summary>
    ''' Prepares the form for a new document from the shared values. The document number is
    ''' requested last because Krijo_BrojDok filters by txt_PR1_konto.Text, which must already be
    ''' set.
    ''' </summary>
    Sub Lexo_Fillim_Insert()


        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If


        txt_Dob_Konto.Text = dobavuvac
        txt_Dob_Emri.Text = Nama_Emrin_Konto(dobavuvac, 0)
        txt_PR1_konto.Text = Pr1
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1, 1)
        ' Only when Firma_EdbMK is 0 does the total cost field add the DDV18 and DDV5 parts of the
        ' other, transport and insurance costs. Otherwise it sums just the three base amounts.
        If My.Settings.Firma_EdbMK = 0 Then

            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            V_VkupnoTroshoci.Value = Kamata
            txt_Osnovica5.Value = PrenOSN5DDV
            txt_Osnovica18.Value = PrenOSN18DDV
            txt_VkupTroshoci.Value = Par_DrugoIznos + Par_DrugoIznos_DDV18 + Par_DrugoIznos_DDV5 + Par_TransportIznos + Par_TransportIznos_DDV18 + Par_TransportIznos_DDV5 + Par_OsigIznos + Par_OsigIznos_DDV18 + Par_OsigIznos_DDV5


        Else
            txt_VkupTroshoci.Value = Par_DrugoIznos + Par_TransportIznos + Par_OsigIznos

            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            V_VkupnoTroshoci.Value = Kamata
            txt_Osnovica5.Value = PrenOSN5DDV
            txt_Osnovica18.Value = PrenOSN18DDV

        End If

        ' For an account starting with "660", columns 17 and 19 to 22 are shown and 18, 23 and 24
        ' stay hidden. Any other account hides all of 17 to 24. The totals routine still reads
        ' columns 18, 21 and 24 whether or not they are visible.
        If txt_PR1_konto.Text.Substring(0, 3) = "660" Then
            DG.Columns(17).Visible = True
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = True
            DG.Columns(20).Visible = True
            DG.Columns(21).Visible = True
            DG.Columns(22).Visible = True
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        Else
            DG.Columns(17).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = False
            DG.Columns(20).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False

        End If


        txt_Vlezen_10.Value = Prenesen10DDV
        txt_Osnovica0.Value = PrenOSN0DDV
        txt_Osnovica10.Value = PrenOSN10DDV
        ' TipDok is passed as the document type, so the number comes from the highest existing
        ' number for this type and this account.
        txt_Br_Kalk.Value = Krijo_BrojDok(TipDok)

    End Sub

    ''' <summary>
    ''' Shows a Yes/No prompt. Only Yes closes the form; No returns and leaves the form and its
    ''' unsaved data as they are.
    ''' </summary>
    Sub DILEXIT()
        Select Case MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
            Case DialogResult.Yes
                Me.Close()
            Case DialogResult.No
        End Select
    End Sub

    ''' <summary>
    ''' Mirrors Lexo_Fillim_Insert but keeps the existing number BrDokUpdate instead of generating
    ''' one.
    ''' </summary>
    Sub Lexo_Fillim_Update()

        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        txt_Br_Kalk.Value = BrDokUpdate
        txt_Dob_Konto.Text = dobavuvac
        txt_Dob_Emri.Text = Nama_Emrin_Konto(dobavuvac, 0)
        txt_PR1_konto.Text = Pr1
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1, 1)


        ' Both settings take the same path here, summing only the three base cost amounts.
        If My.Settings.Firma_EdbMK = 0 Then
            txt_VkupTroshoci.Value = Par_DrugoIznos + Par_TransportIznos + Par_OsigIznos

            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            V_VkupnoTroshoci.Value = Kamata
            txt_Osnovica5.Value = PrenOSN5DDV
            txt_Osnovica18.Value = PrenOSN18DDV

        Else
            txt_VkupTroshoci.Value = Par_DrugoIznos + Par_TransportIznos + Par_OsigIznos

            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr
            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            V_VkupnoTroshoci.Value = Kamata
            txt_Osnovica5.Value = PrenOSN5DDV
            txt_Osnovica18.Value = PrenOSN18DDV

        End If


        If txt_PR1_konto.Text.Substring(0, 3) = "660" Then

            DG.Columns(17).Visible = True
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = True
            DG.Columns(20).Visible = True
            DG.Columns(21).Visible = True
            DG.Columns(22).Visible = True
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        Else
            DG.Columns(17).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = False
            DG.Columns(20).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        End If

        txt_Vlezen_10.Value = Prenesen10DDV
        txt_Osnovica0.Value = PrenOSN0DDV
        txt_Osnovica10.Value = PrenOSN10DDV
        DG.Focus()
        DG.Select()
        DG(1, 0).Selected = True


    End Sub

    ''' <summary>
    ''' Returns the next free document number for the given type and the current account. For
    ''' example, a stored maximum of 41 gives 42. When no document matches, MAX yields a null,
    ''' NotNull gives 0 and the result is 1. Any database error shows the exception text and returns
    ''' 0.
    ''' </summary>
    Function Krijo_BrojDok(tipdok As String) As Integer

        Dim sSQLcmd As String
        sSQLcmd = " SELECT MAX(mat_findok.Mat_FinDok_BrDok) FROM mat_findok "
        sSQLcmd = sSQLcmd & " WHERE mat_findok.Mat_FinDok_TipDok = @tipdok"
        sSQLcmd = sSQLcmd & " AND mat_findok.Mat_FinDok_KontoPr2 = @konto"
        sSQLcmd = sSQLcmd & " ;"

        Dim ds As New DataSet

        Try

            Using myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()

            Dim command As New MySqlCommand(sSQLcmd, myConnection)
            command.Parameters.AddWithValue("@tipdok", tipdok)
            command.Parameters.AddWithValue("@konto", txt_PR1_konto.Text)
            ds.Clear()

            Dim da As New MySqlDataAdapter(command)

            da.Fill(ds, "TABELA")

            myConnection.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Return 0
        End Try

        ' Only the first cell of the first row is read, since the MAX query always returns one
        ' row.
        If NotNull(ds.Tables(0).Rows(0).Item(0), 0) = 0 Then
            Return 1
        Else
            Return CInt(ds.Tables(0).Rows(0).Item(0)) + 1
        End If

    End Function

    ''' <summary>
    ''' Looks up the display name of an account. PR = 1 selects the table for the account in
    ''' txt_PR1_konto, and any other value selects the one for the account in txt_Dob_Konto. The
    ''' Prg_Fin_Subanalitika setting switches between konplan_anal and the njesia_pune or klient
    ''' tables.
    ''' </summary>
    Function Nama_Emrin_Konto(konto As String, PR As Integer) As String

        Dim sSQLcmd, Emri1 As String
        If PR = 1 Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                sSQLcmd = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
            Else
                sSQLcmd = " SELECT njesia_pune.NjesiaPune_Emri FROM njesia_pune WHERE njesia_pune.NjesiaPune_Konto = @konto;"
            End If
        Else
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                sSQLcmd = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
            Else
                sSQLcmd = " SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = @konto;"
            End If
        End If
        Dim ds As New DataTable

        Try

            Using myConnection As New MySqlConnection(My.Settings.DBConnStr)
            myConnection.Open()

            Dim command As New MySqlCommand(sSQLcmd, myConnection)
            command.Parameters.AddWithValue("@konto", konto)
            ds.Clear()

            Dim da As New MySqlDataAdapter(command)

            da.Fill(ds)

            myConnection.Close()
            End Using
            ' A name is returned only for exactly one matching row. Zero or several matches give
            ' an empty string.
            If ds.Rows.Count = 1 Then
                Emri1 = CStr(ds.Rows(0)(0))
            Else
                Emri1 = ""
            End If

        Catch ex As Exception
            ' Connection or query errors are swallowed silently and give an empty name. So does a
            ' null name, because CStr throws on DBNull.
            Emri1 = ""
        End Try

        Return Emri1

    End Function

    ''' <summary>
    ''' Recomputes every total from the grid and skips rows whose cell 1 is not numeric. If either
    ''' loop throws, the Catch shows the error and no total field changes, since all of them are
    ''' written after the loops.
    ''' </summary>
    Sub mat_Shumat_Gjithsej()
        Try

            Dim V_NabVred_BezDDV_agg, V_Rabat_Agg, V_NabVred_Agg, V_PalletiVkup_Agg, V_Planski_Razlika_Agg, v3_3_agg As Double
            Dim V_Vkup_DDV10_Agg, V_Vkup_DDV5_Agg, V_Vkup_DDV18_Agg, V_Vkupno_Po_PlanskiCeni_agg, V_Planski_Iznos_Agg As Double
            Dim Kolona_osn18_Agg, Kolona_osn10_Agg, Kolona_osn5_Agg, Kolona_osn0_Agg, vkup_troshoci_agg As Double
            Dim Kolona_VkupVkDDV18_Agg, Kolona_VkupDDV18_Agg, Kolona_VkupBezDDV18_Agg, Kolona_VkupBezDDV0_Agg As Double
            Dim Kolona_VkupBezDDV10_Agg, Kolona_VkupDDV10_Agg, Kolona_VkupVkDDV10_Agg, Kolona_VkupBezDDV5_Agg, Kolona_VkupDDV5_Agg, Kolona_VkupVkDDV5_Agg As Double
            Dim i, rws As Integer
            V_NabVred_BezDDV_agg = 0
            V_Rabat_Agg = 0
            V_NabVred_Agg = 0
            V_PalletiVkup_Agg = 0
            Kolona_osn5_Agg = 0
            Kolona_osn18_Agg = 0
            Kolona_osn0_Agg = 0
            Kolona_osn10_Agg = 0
            V_Vkup_DDV10_Agg = 0
            Kolona_VkupVkDDV10_Agg = 0
            Kolona_VkupDDV10_Agg = 0
            vkup_troshoci_agg = 0
            Kolona_VkupBezDDV10_Agg = 0
            Kolona_VkupBezDDV5_Agg = 0
            Kolona_VkupBezDDV18_Agg = 0
            Kolona_VkupBezDDV0_Agg = 0
            V_Vkup_DDV5_Agg = 0
            V_Vkup_DDV18_Agg = 0
            Kolona_VkupVkDDV5_Agg = 0
            Kolona_VkupVkDDV18_Agg = 0
            Kolona_VkupDDV5_Agg = 0
            Kolona_VkupDDV18_Agg = 0

            If DG.Rows.Count > 0 Then
                For rws = 0 To DG.Rows.Count - 1

                    If IsNumeric(DG.Rows(rws).Cells(1).Value) Then

                        ' Rows are grouped by the rate in column 16. Only the values 18, 5, 10 and
                        ' 0 are collected, so a row with any other rate adds to no per-rate basis.
                        ' Column 12 feeds the basis and column 15 the tax for each rate.
                        If Me.DG(16, rws).Value = 18 Then
                            Kolona_osn18_Agg = Kolona_osn18_Agg + Me.DG(12, rws).Value
                            Kolona_VkupBezDDV18_Agg = Kolona_VkupBezDDV18_Agg + Me.DG(18, rws).Value * Me.DG(4, rws).Value
                            V_Vkup_DDV18_Agg = V_Vkup_DDV18_Agg + Me.DG(15, rws).Value
                            Kolona_VkupVkDDV18_Agg = Kolona_VkupVkDDV18_Agg + Me.DG(24, rws).Value
                            Kolona_VkupDDV18_Agg = Kolona_VkupDDV18_Agg + Me.DG(21, rws).Value
                        End If


                        If Me.DG(16, rws).Value = 5 Then
                            Kolona_osn5_Agg = Kolona_osn5_Agg + Me.DG(12, rws).Value
                            Kolona_VkupBezDDV5_Agg = Kolona_VkupBezDDV5_Agg + Me.DG(18, rws).Value * Me.DG(4, rws).Value
                            V_Vkup_DDV5_Agg = V_Vkup_DDV5_Agg + Me.DG(15, rws).Value
                            Kolona_VkupVkDDV5_Agg = Kolona_VkupVkDDV5_Agg + Me.DG(24, rws).Value
                            Kolona_VkupDDV5_Agg = Kolona_VkupDDV5_Agg + Me.DG(21, rws).Value
                        End If

                        If Me.DG(16, rws).Value = 10 Then
                            Kolona_osn10_Agg = Kolona_osn10_Agg + Me.DG(12, rws).Value
                            Kolona_VkupBezDDV10_Agg = Kolona_VkupBezDDV10_Agg + Me.DG(18, rws).Value * Me.DG(4, rws).Value
                            V_Vkup_DDV10_Agg = V_Vkup_DDV10_Agg + Me.DG(15, rws).Value
                            Kolona_VkupVkDDV10_Agg = Kolona_VkupVkDDV10_Agg + Me.DG(24, rws).Value
                            Kolona_VkupDDV10_Agg = Kolona_VkupDDV10_Agg + Me.DG(21, rws).Value
                        End If

                        If Me.DG(16, rws).Value = 0 Then
                            Kolona_osn0_Agg = Kolona_osn0_Agg + Me.DG(12, rws).Value
                            Kolona_VkupBezDDV0_Agg = Kolona_VkupBezDDV0_Agg + Me.DG(18, rws).Value * Me.DG(4, rws).Value
                        End If
                    End If

                Next
            End If

            If DG.Rows.Count > 0 Then
                For i = 0 To DG.Rows.Count - 1
                    If IsNumeric(DG.Rows(i).Cells(1).Value) Then

                        ' Column 5 times column 4 is summed before the rebate in column 8 is
                        ' subtracted. For example, rows giving 100 and 50 with rebates 10 and 5
                        ' end with V_NabVred_Agg = 150 − 15 = 135.
                        V_NabVred_BezDDV_agg = V_NabVred_BezDDV_agg + (Me.DG(5, i).Value * Me.DG(4, i).Value)
                        V_Rabat_Agg = V_Rabat_Agg + Me.DG(8, i).Value
                        ' This is reassigned on every row instead of accumulated, so only the
                        ' value after the last numeric row counts.
                        V_NabVred_Agg = V_NabVred_BezDDV_agg - V_Rabat_Agg
                        ' Kolona_Shuma_Kolona(15) is called again for every numeric row. Only the
                        ' final result, added to the net value, reaches V_Vkupno.
                        V_PalletiVkup_Agg = V_NabVred_Agg + Kolona_Shuma_Kolona(15)
                        vkup_troshoci_agg = vkup_troshoci_agg + Me.DG(13, i).Value
                        V_Vkupno_Po_PlanskiCeni_agg = V_Vkupno_Po_PlanskiCeni_agg + Me.DG(34, i).Value
                        v3_3_agg = v3_3_agg + Me.DG(36, i).Value
                        V_Planski_Razlika_Agg = V_Planski_Razlika_Agg + Me.DG(37, i).Value
                        V_Planski_Iznos_Agg = V_Planski_Iznos_Agg + Me.DG(38, i).Value
                    End If

                Next
            End If

            V_Vkup_DDV10.Value = rumb(V_Vkup_DDV10_Agg)
            V_Vkup_DDV5.Value = rumb(V_Vkup_DDV5_Agg)
            V_Vkup_DDV18.Value = rumb(V_Vkup_DDV18_Agg)
            V_Planski_Razlika.Value = rumb(V_Planski_Razlika_Agg)
            V_Nab_Vred.Value = rumb(V_NabVred_Agg)
            V_Rabat.Value = rumb(V_Rabat_Agg)
            V_NabVred_BezDDV.Value = rumb(V_NabVred_BezDDV_agg)
            V_Vkupno.Value = rumb(V_PalletiVkup_Agg)
            V_Vkupno_Po_PlanskiCeni.Value = rumb(V_Vkupno_Po_PlanskiCeni_agg)
            v_nabVredsoTrosh.Value = rumb(vkup_troshoci_agg)
            vkup_Osn18.Value = rumb(Kolona_osn18_Agg)
            Vkup_Osn5.Value = rumb(Kolona_osn5_Agg)
            Vkup_osn_0.Value = rumb(Kolona_osn0_Agg)
            Vkup_Osn10.Value = rumb(Kolona_osn10_Agg)

            ' Each computed basis is compared with the amount typed from the invoice. A match
            ' turns the field gray and a mismatch turns it salmon. Bases 18, 10 and 5 are checked;
            ' the zero-rate basis is shown but never compared.
            If rumb(Kolona_osn18_Agg) = txt_Osnovica18.Value Then
                ' ucitana osnovica vo fakturata e ista sa ona sto e vnesenoi vo kolonata osnovica18
                Me.vkup_Osn18.Appearance.BackColor = Color.LightGray
            Else
                Me.vkup_Osn18.Appearance.BackColor = Color.LightSalmon
            End If

            If rumb(Kolona_osn10_Agg) = txt_Osnovica10.Value Then
                Me.Vkup_Osn10.Appearance.BackColor = Color.LightGray
            Else
                Me.Vkup_Osn10.Appearance.BackColor = Color.LightSalmon
            End If

            If rumb(Kolona_osn5_Agg) = txt_Osnovica5.Value Then
                Me.Vkup_Osn5.Appearance.BackColor = Color.LightGray
            Else
                Me.Vkup_Osn5.Appearance.BackColor = Color.LightSalmon
            End If
        Catch ex As Exception
            ' Non-numeric cell values in the summed columns end up here. The message shows the
            ' full exception, and the totals stay as they were before the call.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
