' Computes the personal tax figures for one payout entered on this form, and stores the result in
' the plt_epdd_pres table. Leaving the gross field, the net field or the subtype picker starts a
' recalculation. The period end date in c_datado decides whether the 2019 routines or the older
' ones run. The subtype handler first loads the tax rate and exemption rate from a lookup table
' into t_pdd_Posto and t_Oslob_Posto, then recalculates; the calculation routines take those rates
' as arguments and write results into t_pdd, t_neto, t_odbit and, for net-driven routines,
' t_bruto. _snimi and _update receive the figures as arguments, reformat the dates and insert or
' update a row.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class plt_EPDD_Par_Firma
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works forward from the gross in t_bruto. The exempt share is taken off the gross, the tax
    ''' rate applies only to the remaining base, and net is gross minus tax. Only tax rates 10 and
    ''' 15 are handled; any other rate turns all three outputs into 0, while t_bruto keeps its
    ''' value. Example, before rumb: gross 1000, exemption 30, rate 10 gives an exempt part of 300,
    ''' a base of 700, tax 70 and net 930.
    ''' </summary>
    Sub _BoneMatematiken_Bruto_2019(ByVal PDD_Posto As Double, ByVal PDD_Oslob_Posto As Double)

        Dim _brutoPDD As Double = 0
        Dim _iznosPDD As Double = 0
        Dim Bruto As Double
        Dim _oslob_iznosPDD As Double = 0
        Dim _neobPDD_10 As Double = 0
        Dim _neobPDD_15 As Double = 0
        Dim _neobPDD_18 As Double = 0
        Dim _odbit_all As Double = 0
        Dim _neobPDD_19_Posto As Double = 0
        Dim _neobPDD_19_Iznos As Double = 0
        Dim _odbitoci_10_2019 As Double = 0
        Dim _odbitoci_15_2019 As Double = 0
        Dim _odbitoci_18_2019 As Double = 0
        Dim _iznosPDD_all As Double = 0
        ' CDbl runs outside the Try below, so a value that can't convert throws straight out of
        ' this routine.
        Bruto = CDbl(t_bruto.Value)
        Dim DDV18 As Double = 0
        Try
            ' Any exception in this step is swallowed, which leaves the exempt amount at 0 and
            ' makes the whole gross the taxable base.
            _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
        Catch ex As Exception

        End Try


        DDV18 = Funkcionet_Perbashketa.rumb(Bruto - _oslob_iznosPDD)
        If PDD_Posto = 10 Then
            ' Tax is 10 percent of the base after exemption, not of the full gross.
            _neobPDD_10 = Funkcionet_Perbashketa.rumb(0.1 * DDV18)
            ' Gross minus (gross minus exempt) reduces to the exempt amount, so t_odbit ends up
            ' showing the exempt part, not the tax.
            _iznosPDD_all = Bruto - (Bruto - _oslob_iznosPDD)
        ElseIf PDD_Posto = 15 Then
            _neobPDD_15 = Funkcionet_Perbashketa.rumb(0.15 * DDV18)
            _iznosPDD_all = Bruto - (Bruto - _oslob_iznosPDD)

        Else
            ' Unsupported rate: zeroing Bruto as well makes the net computed below come out as 0
            ' too.
            Bruto = 0
            _oslob_iznosPDD = 0
            _iznosPDD_all = 0
            _brutoPDD = 0
            _iznosPDD = 0
            _neobPDD_10 = 0
            _neobPDD_15 = 0
            _neobPDD_18 = 0
            _neobPDD_19_Posto = 0
            _neobPDD_19_Iznos = 0
        End If
        ' After the branch, at most one of these terms is non-zero, so the sum is just the tax for
        ' the chosen rate.
        _odbit_all = _neobPDD_10 + _neobPDD_15 + _neobPDD_18

        _iznosPDD = Funkcionet_Perbashketa.rumb(Bruto - _odbit_all)

        ' Output mapping: t_pdd gets the tax, t_neto gets gross minus tax, and t_odbit gets the
        ' exempt part.
        t_pdd.Value = _odbit_all
        t_neto.Value = _iznosPDD
        t_odbit.Value = _iznosPDD_all


    End Sub

    ''' <summary>
    ''' Reverse calculation from the net entered in t_netoPrihod, used for periods up to the cutoff.
    ''' PDD_Posto is never read, so every branch works with a 10 percent rate. Each factor equals
    ''' r(1-e)/(1-r(1-e)), with r = 0.1 and e the exemption share; that is tax divided by net, so
    ''' tax = net × factor and gross = net + tax. Example: net 925 with exemption 25 gives tax 925 ×
    ''' 0.081081081 ≈ 75, gross 1000 and an exempt part of 250.
    ''' </summary>
    Sub _BoneMatematiken_Neto(ByVal PDD_Posto As Double, ByVal PDD_Oslob_Posto As Double)

        Dim Bruto As Double = 0
        Dim _oslob_iznosPDD As Double = 0
        Dim Neto As Double
        Dim _odbit_all As Double = 0
        Dim _iznosPDD_all As Double = 0
        Neto = CDbl(t_netoPrihod.Value)

        Dim DDV18 As Double = 0
        If PDD_Oslob_Posto = 25 Then
            ' 25 percent exemption: 0.075 / 0.925 ≈ 0.081081081.
            _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.081081081)
            Bruto = _iznosPDD_all + Neto

            ' The exempt part is taken from the rebuilt gross rather than from the net, so it
            ' matches what the forward gross calculation would deduct.
            _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
        ElseIf PDD_Oslob_Posto = 30 Then
            _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.075268817)
            Bruto = _iznosPDD_all + Neto

            _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
        ElseIf PDD_Oslob_Posto = 35 Then
            _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.069518717)
            Bruto = _iznosPDD_all + Neto

            _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
        ElseIf PDD_Oslob_Posto = 50 Then
            _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.052631579)
            Bruto = _iznosPDD_all + Neto

            _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
        ElseIf PDD_Oslob_Posto = 60 Then
            _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.041666667)
            Bruto = _iznosPDD_all + Neto

            _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
        Else
            ' Any other exemption rate is treated as no exemption. The factor is 0.1 / 0.9,
            ' and the exempt amount is set to 0.
            _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * (0.1 / 0.9))
            Bruto = Neto + _iznosPDD_all
            _oslob_iznosPDD = 0

        End If

        ' Unlike the gross routines, this one writes t_bruto, so the gross field is overwritten
        ' with the back-calculated value.
        t_pdd.Value = _iznosPDD_all
        t_neto.Value = Neto
        t_odbit.Value = _oslob_iznosPDD
        t_bruto.Value = Bruto
    End Sub

    ''' <summary>
    ''' 2019 version of the reverse calculation, keyed on both the tax rate (10 or 15) and the
    ''' exemption rate. Each factor is r(1-e)/(1-r(1-e)) to six decimals; for example, rate 15 with
    ''' exemption 10 gives 0.135 / 0.865 ≈ 0.156069. A rate pair that is not listed leaves tax,
    ''' exempt part and gross at 0, while t_neto still receives the entered net.
    ''' </summary>
    Sub _BoneMatematiken_Neto_2019(ByVal PDD_Posto As Double, ByVal PDD_Oslob_Posto As Double)

        Dim Bruto As Double = 0
        Dim _oslob_iznosPDD As Double = 0
        Dim Neto As Double
        Dim _odbit_all As Double = 0
        Dim _iznosPDD_all As Double = 0
        Dim korX As Double = 0
        Dim korZ As Double = 0
        Dim neobPDD As Double = 0
        Dim DDV18 As Double = 0
        Neto = CDbl(t_netoPrihod.Value)

        If PDD_Posto = 10 Then
            If PDD_Oslob_Posto = 0 Then
                ' Rate 10 with no exemption uses 0.1 / 0.9. Net 900 gives tax ≈ 100 and gross ≈
                ' 1000, and the exempt part is 0 because the exemption rate is 0.
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.111111)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 10 Then
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.098901)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 15 Then
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.092896)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 50 Then
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.052632)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 40 Then
                ' Matching is by exact equality and the branches are not in ascending order. A
                ' value such as 25 matches no branch and falls through with every figure left at
                ' 0.
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.063829)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 30 Then
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.075268)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 20 Then
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.086956)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 80 Then
                neobPDD = Funkcionet_Perbashketa.rumb(Neto * 0.020408)
                _iznosPDD_all = neobPDD
                Bruto = _iznosPDD_all + Neto
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            End If
        ElseIf PDD_Posto = 15 Then
            If PDD_Oslob_Posto = 0 Then
                ' With rate 15 and no exemption, the exempt part is set directly to 0 instead of
                ' being computed from the gross.
                _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.176471)
                _oslob_iznosPDD = 0
                Bruto = Neto + _iznosPDD_all
            ElseIf PDD_Oslob_Posto = 10 Then
                _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.156069)
                Bruto = Neto + _iznosPDD_all
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 15 Then
                _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.146132)
                Bruto = Neto + _iznosPDD_all
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            ElseIf PDD_Oslob_Posto = 50 Then
                _iznosPDD_all = Funkcionet_Perbashketa.rumb(Neto * 0.081081)
                Bruto = Neto + _iznosPDD_all
                _oslob_iznosPDD = Funkcionet_Perbashketa.rumb(Bruto * (PDD_Oslob_Posto / 100))
            End If
        End If
        ' Same output mapping as the older net routine: tax goes to t_pdd, the exempt part to
        ' t_odbit, and the rebuilt gross to t_bruto.
        t_pdd.Value = _iznosPDD_all
        t_neto.Value = Neto
        t_odbit.Value = _oslob_iznosPDD
        t_bruto.Value = Bruto
    End Sub

    ''' <summary>
    ''' Leaving either t_bruto or t_bruto_regres triggers this, but the gross routines always read
    ''' the gross from t_bruto. A period end after 31.12.2018 selects the 2019 rules. The rate
    ''' fields are passed as they currently stand, so they need to be loaded first, for example by
    ''' c_subtip_Leave.
    ''' </summary>
    Private Sub t_bruto_Leave(sender As System.Object, e As System.EventArgs) Handles t_bruto_regres.Leave, t_bruto.Leave
        If c_datado.Value > "31.12.2018" Then
            _BoneMatematiken_Bruto_2019(t_pdd_Posto.Value, t_Oslob_Posto.Value)
        Else
            _BoneMatematiken_Bruto(t_pdd_Posto.Value, t_Oslob_Posto.Value)
        End If


    End Sub

    ''' <summary>
    ''' Looks up the tax and exemption rates for the chosen subtype in the table that fits the
    ''' period (plt_epdd_sub_2019 after the cutoff, plt_epdd_sub otherwise), then recalculates from
    ''' the gross.
    ''' </summary>
    Private Sub c_subtip_Leave(sender As Object, e As System.EventArgs) Handles c_subtip.Leave
        If c_datado.Value > CDate("31.12.2018") Then
            Dim _str = " SELECT e_pdd_posto, e_pdd_oslob_posto FROM plt_epdd_sub_2019 WHERE e_pdd_sub_id  = @e_pdd_sub_id;"
            Dim dt As DataTable = New DataTable
            Try
                ' A connection is opened for each lookup and disposed by Using. The subtype id is
                ' bound as a parameter rather than joined into the SQL text.
                Using conn As New MySqlConnection(sqlserver)
                Dim adapter As MySqlDataAdapter
                conn.Open()
                Dim cmd As New MySqlCommand
                dt.Clear()
                cmd.CommandText = _str
                cmd.Connection = conn
                cmd.Parameters.AddWithValue("@e_pdd_sub_id", c_subtip.Value)
                adapter = New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                conn.Close()
                End Using
            Catch ex As Exception
                ' On failure the message shows the full exception text and dt stays empty, so the
                ' row check below skips the update.
                MsgBox(ex.ToString)
            End Try
            ' Only an exact single match updates the rate fields. Zero or several rows leave the
            ' previous rates and figures unchanged.
            If dt.Rows.Count = 1 Then
                t_pdd_Posto.Value = dt.Rows(0).Item(0)
                t_Oslob_Posto.Value = dt.Rows(0).Item(1)
                ' This recalculation is always gross-driven, even if the user last entered a net
                ' amount.
                _BoneMatematiken_Bruto_2019(t_pdd_Posto.Value, t_Oslob_Posto.Value)
            End If

        Else
            Dim _str As String = " SELECT plt_epdd_sub.e_pdd_posto, plt_epdd_sub.e_pdd_oslob_posto FROM plt_epdd_sub WHERE plt_epdd_sub.e_pdd_sub_id  = @e_pdd_sub_id"
            Dim dt As DataTable = New DataTable
            Try
                Using conn As New MySqlConnection(sqlserver)
                Dim adapter As MySqlDataAdapter
                conn.Open()
                Dim cmd As New MySqlCommand
                dt.Clear()
                cmd.CommandText = _str
                cmd.Connection = conn
                cmd.Parameters.AddWithValue("@e_pdd_sub_id", c_subtip.Value)
                adapter = New MySqlDataAdapter(cmd)
                adapter.Fill(dt)
                conn.Close()
                End Using
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            ' Same single-row rule as the 2019 branch, but the older gross routine is called.
            If dt.Rows.Count = 1 Then
                t_pdd_Posto.Value = dt.Rows(0).Item(0)
                t_Oslob_Posto.Value = dt.Rows(0).Item(1)
                _BoneMatematiken_Bruto(t_pdd_Posto.Value, t_Oslob_Posto.Value)
            End If

        End If


    End Sub


    ''' <summary>
    ''' Resets the inputs and results for a new entry. c_datado is not cleared, so the period, and
    ''' with it the choice between 2019 and older rules, carries over to the next entry.
    ''' </summary>
    Sub bone_Shprazet()
        t_pdd.Value = 0
        t_ID_Presmetka.Text = ""

        c_pdd_tip.Value = Nothing
        c_subtip.Value = Nothing
        c_embg.Value = Nothing
        c_opstina.Value = Nothing
        t_ime.Text = ""
        t_prezime.Text = ""
        t_trans_smet.Text = ""

        c_nacinisp.Value = Nothing
        t_bruto.Value = 0
        t_neto.Value = 0
        t_Oslob_Posto.Value = 0
        t_pdd_Posto.Value = 0
        t_odbit.Value = 0
        t_iznosneodan.Value = 0
        t_netoPrihod.Value = 0
        c_data_Prihod.Value = Nothing

    End Sub

    Private Sub btn_nov_Upis_Click(sender As System.Object, e As System.EventArgs) Handles btn_nov_Upis.Click
        bone_Shprazet()
    End Sub

    ''' <summary>
    ''' Inserts one calculation row into plt_epdd_pres from the values passed in; it reads no
    ''' controls itself. Dates arrive as dd.MM.yyyy text and are stored as yyyy-MM-dd, and Nothing
    ''' stays Nothing. Any failure raises inside the Try, shows a message box and skips the insert;
    ''' this includes a date that doesn't match the format, or an empty string, which is not
    ''' Nothing. Being a Sub, it gives the caller no result either way.
    ''' </summary>
    Sub _snimi(ByVal PDD_Firma_ID As Integer, ByVal PDD_Firma_Ime As String, ByVal PDD_FDatumOD As String, ByVal PDD_FDatum_DO As String, ByVal PDD_FZirosmetka As String, ByVal PDD_FEDB As String, ByVal PDD_Femail As String, ByVal PDD_FKontakt As String, ByVal PDD_FZabeleshka As String, ByVal PDD_EMBG As String, ByVal PDD_Ime As String, ByVal PDD_Prezime As String, ByVal PDD_Opstina As Integer, ByVal PDD_NacinIsp As String, ByVal PDD_Transakciska As String, ByVal PDD_VidPDD As String, ByVal PDD_SubVIdPDD As Integer, ByVal PDD_PrihodDatum As String, ByVal PDD_Bruto As Double, ByVal PDD_IznosPOdDan As Double, ByVal PDD_Odbitoci As Double, ByVal PDD_PddIznos As Double, ByVal PDD_Neto As Double, ByVal PDD_FID As String, ByVal PDD_Posto_PDD As Double, ByVal PDD_Posto_Odb As Double)
        Try

            Dim pDD_FDatumOD_ As String = Nothing
            Dim pDD_PrihodDatum_ As String = Nothing
            Dim pDD_FDatum_DO_ As String = Nothing
            If IsNothing(PDD_FDatumOD) Then
                pDD_FDatumOD_ = Nothing
            Else
                ' Example: "05.03.2019" becomes "2019-03-05" before it is bound.
                Dim dateS1 As DateTime = DateTime.ParseExact(PDD_FDatumOD, "dd.MM.yyyy", Nothing)
                pDD_FDatumOD_ = Format(dateS1, "yyyy-MM-dd")
            End If
            If IsNothing(PDD_FDatum_DO) Then
                pDD_FDatum_DO_ = Nothing
            Else
                Dim dateS1 As DateTime = DateTime.ParseExact(PDD_FDatum_DO, "dd.MM.yyyy", Nothing)
                pDD_FDatum_DO_ = Format(dateS1, "yyyy-MM-dd")
            End If
            If IsNothing(PDD_PrihodDatum) Then
                pDD_PrihodDatum_ = Nothing
            Else
                Dim dateS1 As DateTime = DateTime.ParseExact(PDD_PrihodDatum, "dd.MM.yyyy", Nothing)
                pDD_PrihodDatum_ = Format(dateS1, "yyyy-MM-dd")
            End If

            Using Connect As New MySqlConnection(sqlserver)
            Dim SqlInsert As New MySqlCommand
            Dim stringInsert As String = "INSERT INTO plt_epdd_pres (  PDD_Firma_ID, PDD_Firma_Ime, PDD_FDatumOD, PDD_FDatum_DO, PDD_FZirosmetka, PDD_FEDB, PDD_Femail, PDD_FKontakt, PDD_FZabeleshka, PDD_EMBG, PDD_Ime, PDD_Prezime, PDD_Opstina,  PDD_NacinIsp, PDD_Transakciska, PDD_VidPDD, PDD_SubVIdPDD, PDD_PrihodDatum, PDD_Bruto, PDD_IznosPOdDan, PDD_Odbitoci, PDD_PddIznos, PDD_Neto, PDD_FID, PDD_Posto_PDD, PDD_Posto_Oslob  )  VALUES (  @PDD_Firma_ID, @PDD_Firma_Ime, @PDD_FDatumOD, @PDD_FDatum_DO, @PDD_FZirosmetka, @PDD_FEDB, @PDD_Femail, @PDD_FKontakt, @PDD_FZabeleshka, @PDD_EMBG, @PDD_Ime, @PDD_Prezime, @PDD_Opstina,  @PDD_NacinIsp, @PDD_Transakciska, @PDD_VidPDD, @PDD_SubVIdPDD, @PDD_PrihodDatum, @PDD_Bruto, @PDD_IznosPOdDan, @PDD_Odbitoci, @PDD_PddIznos, @PDD_Neto, @PDD_FID, @PDD_Posto_PDD, @PDD_Posto_Oslob  ) "

            Connect.Open()
            With SqlInsert
                .CommandText = stringInsert
                .Connection = Connect

                .Parameters.AddWithValue("@PDD_Firma_ID", PDD_Firma_ID)
                .Parameters.AddWithValue("@PDD_Firma_Ime", PDD_Firma_Ime)
                .Parameters.AddWithValue("@PDD_FDatumOD", pDD_FDatumOD_)
                .Parameters.AddWithValue("@PDD_FDatum_DO", pDD_FDatum_DO_)
                .Parameters.AddWithValue("@PDD_FZirosmetka", PDD_FZirosmetka)
                .Parameters.AddWithValue("@PDD_FEDB", PDD_FEDB)
                .Parameters.AddWithValue("@PDD_Femail", PDD_Femail)
                .Parameters.AddWithValue("@PDD_FKontakt", PDD_FKontakt)
                .Parameters.AddWithValue("@PDD_FZabeleshka", PDD_FZabeleshka)
                .Parameters.AddWithValue("@PDD_EMBG", PDD_EMBG)
                .Parameters.AddWithValue("@PDD_Ime", PDD_Ime)
                .Parameters.AddWithValue("@PDD_Prezime", PDD_Prezime)
                .Parameters.AddWithValue("@PDD_Opstina", PDD_Opstina)
                .Parameters.AddWithValue("@PDD_NacinIsp", PDD_NacinIsp)
                .Parameters.AddWithValue("@PDD_Transakciska", PDD_Transakciska)
                .Parameters.AddWithValue("@PDD_VidPDD", PDD_VidPDD)
                .Parameters.AddWithValue("@PDD_SubVIdPDD", PDD_SubVIdPDD)
                .Parameters.AddWithValue("@PDD_PrihodDatum", pDD_PrihodDatum_)
                .Parameters.AddWithValue("@PDD_Bruto", PDD_Bruto)
                .Parameters.AddWithValue("@PDD_IznosPOdDan", PDD_IznosPOdDan)
                .Parameters.AddWithValue("@PDD_Odbitoci", PDD_Odbitoci)
                .Parameters.AddWithValue("@PDD_PddIznos", PDD_PddIznos)
                .Parameters.AddWithValue("@PDD_Neto", PDD_Neto)
                .Parameters.AddWithValue("@PDD_FID", PDD_FID)
                .Parameters.AddWithValue("@PDD_Posto_PDD", PDD_Posto_PDD)
                ' The argument PDD_Posto_Odb is stored in the PDD_Posto_Oslob column.
                .Parameters.AddWithValue("@PDD_Posto_Oslob", PDD_Posto_Odb)

                ' The affected-row count returned here is not checked.
                .ExecuteNonQuery()


            End With

            Connect.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same date conversion and error handling as _snimi, but overwrites every stored
    ''' column of the row whose PDD_ID matches. If no row has that id, nothing changes and no
    ''' message is shown.
    ''' </summary>
    Sub _update(ByVal PDD_ID As Integer, ByVal PDD_Firma_ID As Integer, ByVal PDD_Firma_Ime As String, ByVal PDD_FDatumOD As String, ByVal PDD_FDatum_DO As String, ByVal PDD_FZirosmetka As String, ByVal PDD_FEDB As String, ByVal PDD_Femail As String, ByVal PDD_FKontakt As String, ByVal PDD_FZabeleshka As String, ByVal PDD_EMBG As String, ByVal PDD_Ime As String, ByVal PDD_Prezime As String, ByVal PDD_Opstina As Integer, ByVal PDD_NacinIsp As String, ByVal PDD_Transakciska As String, ByVal PDD_VidPDD As String, ByVal PDD_SubVIdPDD As Integer, ByVal PDD_PrihodDatum As String, ByVal PDD_Bruto As Double, ByVal PDD_IznosPOdDan As Double, ByVal PDD_Odbitoci As Double, ByVal PDD_PddIznos As Double, ByVal PDD_Neto As Double, ByVal PDD_FID As String, ByVal PDD_Posto_PDD As Double, ByVal PDD_Posto_Odb As Double)
        Try

            Dim pDD_FDatumOD_ As String = Nothing
            Dim pDD_PrihodDatum_ As String = Nothing
            Dim pDD_FDatum_DO_ As String = Nothing
            If IsNothing(PDD_FDatumOD) Then
                pDD_FDatumOD_ = Nothing
            Else
                Dim dateS1 As DateTime = DateTime.ParseExact(PDD_FDatumOD, "dd.MM.yyyy", Nothing)
                pDD_FDatumOD_ = Format(dateS1, "yyyy-MM-dd")
            End If
            If IsNothing(PDD_FDatum_DO) Then
                pDD_FDatum_DO_ = Nothing
            Else
                Dim dateS1 As DateTime = DateTime.ParseExact(PDD_FDatum_DO, "dd.MM.yyyy", Nothing)
                pDD_FDatum_DO_ = Format(dateS1, "yyyy-MM-dd")
            End If
            If IsNothing(PDD_PrihodDatum) Then
                pDD_PrihodDatum_ = Nothing
            Else
                Dim dateS1 As DateTime = DateTime.ParseExact(PDD_PrihodDatum, "dd.MM.yyyy", Nothing)
                pDD_PrihodDatum_ = Format(dateS1, "yyyy-MM-dd")
            End If

            Using Connect As New MySqlConnection(sqlserver)
            Dim SqlInsert As New MySqlCommand
            Dim stringInsert As String = "UPDATE plt_epdd_pres SET  PDD_Firma_ID=@PDD_Firma_ID,  PDD_Firma_Ime=@PDD_Firma_Ime,  PDD_FDatumOD=@PDD_FDatumOD,  PDD_FDatum_DO=@PDD_FDatum_DO,  PDD_FZirosmetka=@PDD_FZirosmetka,  PDD_FEDB=@PDD_FEDB,  PDD_Femail=@PDD_Femail,  PDD_FKontakt=@PDD_FKontakt,  PDD_FZabeleshka=@PDD_FZabeleshka,  PDD_EMBG=@PDD_EMBG,  PDD_Ime=@PDD_Ime,  PDD_Prezime=@PDD_Prezime,  PDD_Opstina=@PDD_Opstina,  PDD_NacinIsp=@PDD_NacinIsp,  PDD_Transakciska=@PDD_Transakciska,  PDD_VidPDD=@PDD_VidPDD,  PDD_SubVIdPDD=@PDD_SubVIdPDD,  PDD_PrihodDatum=@PDD_PrihodDatum,  PDD_Bruto=@PDD_Bruto,  PDD_IznosPOdDan=@PDD_IznosPOdDan,  PDD_Odbitoci=@PDD_Odbitoci,  PDD_PddIznos=@PDD_PddIznos,  PDD_Neto=@PDD_Neto,  PDD_FID=@PDD_FID,  PDD_Posto_PDD=@PDD_Posto_PDD,  PDD_Posto_Oslob=@PDD_Posto_Oslob  WHERE  PDD_ID=@PDD_ID;"

            Connect.Open()
            With SqlInsert
                .CommandText = stringInsert
                .Connection = Connect
                ' Parameters are bound by name, so their order doesn't matter. @PDD_ID appears
                ' only in the WHERE clause.
                .Parameters.AddWithValue("@PDD_ID", PDD_ID)
                .Parameters.AddWithValue("@PDD_Firma_ID", PDD_Firma_ID)
                .Parameters.AddWithValue("@PDD_Firma_Ime", PDD_Firma_Ime)
                .Parameters.AddWithValue("@PDD_FDatumOD", pDD_FDatumOD_)
                .Parameters.AddWithValue("@PDD_FDatum_DO", pDD_FDatum_DO_)
                .Parameters.AddWithValue("@PDD_FZirosmetka", PDD_FZirosmetka)
                .Parameters.AddWithValue("@PDD_FEDB", PDD_FEDB)
                .Parameters.AddWithValue("@PDD_Femail", PDD_Femail)
                .Parameters.AddWithValue("@PDD_FKontakt", PDD_FKontakt)
                .Parameters.AddWithValue("@PDD_FZabeleshka", PDD_FZabeleshka)
                .Parameters.AddWithValue("@PDD_EMBG", PDD_EMBG)
                .Parameters.AddWithValue("@PDD_Ime", PDD_Ime)
                .Parameters.AddWithValue("@PDD_Prezime", PDD_Prezime)
                .Parameters.AddWithValue("@PDD_Opstina", PDD_Opstina)
                .Parameters.AddWithValue("@PDD_NacinIsp", PDD_NacinIsp)
                .Parameters.AddWithValue("@PDD_Transakciska", PDD_Transakciska)
                .Parameters.AddWithValue("@PDD_VidPDD", PDD_VidPDD)
                .Parameters.AddWithValue("@PDD_SubVIdPDD", PDD_SubVIdPDD)
                .Parameters.AddWithValue("@PDD_PrihodDatum", pDD_PrihodDatum_)
                .Parameters.AddWithValue("@PDD_Bruto", PDD_Bruto)
                .Parameters.AddWithValue("@PDD_IznosPOdDan", PDD_IznosPOdDan)
                .Parameters.AddWithValue("@PDD_Odbitoci", PDD_Odbitoci)
                .Parameters.AddWithValue("@PDD_PddIznos", PDD_PddIznos)
                .Parameters.AddWithValue("@PDD_Neto", PDD_Neto)
                .Parameters.AddWithValue("@PDD_FID", PDD_FID)
                .Parameters.AddWithValue("@PDD_Posto_PDD", PDD_Posto_PDD)
                .Parameters.AddWithValue("@PDD_Posto_Oslob", PDD_Posto_Odb)

                .ExecuteNonQuery()


            End With

            Connect.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Net-driven counterpart of t_bruto_Leave, using the same date cutoff. It calls the 2019 or
    ''' the older reverse routine, and both overwrite t_bruto with the rebuilt gross.
    ''' </summary>
    Private Sub t_netoPrihod_Leave(sender As Object, e As System.EventArgs) Handles t_netoPrihod.Leave
        If c_datado.Value > "31.12.2018" Then

            _BoneMatematiken_Neto_2019(t_pdd_Posto.Value, t_Oslob_Posto.Value)
        Else
            _BoneMatematiken_Neto(t_pdd_Posto.Value, t_Oslob_Posto.Value)
        End If
    End Sub
End Class
