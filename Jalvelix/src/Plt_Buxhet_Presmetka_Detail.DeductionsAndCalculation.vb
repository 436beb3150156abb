' Computes one employee's monthly payroll entry on this form: gross pay built from a point value,
' coefficients and effective hours, then contributions with a minimum-base top-up, personal tax,
' net pay and deductions. Load fills the lookups, the record and the month's Pod_ parameters.
' After that, edits to hours, night work, overtime, sick leave or the pay percentage call
' Mamatika, which runs Kontrollo and calls Bone_matematiken only if Kontrollo returns True.
' Intermediate results live in the shared K_ and min_ fields, and their rounded values are then
' copied into the form's editors. Deduction totals are summed from the database by
' Kthe_Odbitovi_Vkupno after the deductions browser closes.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Plt_Buxhet_Presmetka_Detail
    Inherits System.Windows.Forms.Form


    Private Sub Btn_Drugi_Odbitoci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Drugi_Odbitoci.Click
        ' An EMBG shorter than 12 characters stops the flow before the browser opens.
        If t_embg.Text = Nothing Or t_embg.Text.Length < 12 Then
            MsgBox("Проверете ЕМБГ", vbCritical, "ВНИМАНИЕ !!!!")
        Else
            Dim ctest As New Plt_Buxhet_Odbitoci_Browse
            ctest.Lloj_Firma = Par_SubjektId
            ctest.Lloj_EMBG = t_embg.Text
            ctest.Lloj_Forme = "BrowseEMBG"
            ' ShowDialog blocks, so the sum below is read only after the user has finished adding
            ' or editing deductions in the browser.
            ctest.ShowDialog()
            Dim odbVkupno As Object = Kthe_Odbitovi_Vkupno(Par_SubjektId, t_embg.Text)
            ' Nothing comes back only when the query threw and the error was already shown, so the
            ' totals are left as they were.
            If odbVkupno Is Nothing Then Exit Sub
            tm_OdbDrugi.Value = odbVkupno
            tm_OdbVkupno.Value = tm_OdbDrugi.Value + tm_OdbOsig.Value + tm_OdbSindVred.Value + tm_OdbSponz.Value + tm_OdbSudZab.Value
            ' Amount paid out is net pay less all deductions, for example 30000 - 4500 = 25500.
            tm_NetoIsplata.Value = tm_NetoPlata.Value - tm_OdbVkupno.Value
        End If
    End Sub 'Btn_Drugi_Odbitoci_Click
    ''' <summary>
    ''' Steps to the first of the month, adds a month and goes back a day, so February 2024 gives 1
    ''' Mar - 1 day = 29 Feb.
    ''' </summary>
    Public Function LastDayOfMonth(ByVal sourceDate As DateTime) As DateTime
        Dim initial As DateTime = New DateTime(sourceDate.Year, sourceDate.Month, 1)
        Return initial.AddMonths(1).AddDays(-1)
    End Function 'LastDayOfMonth

    ''' <summary>
    ''' Sums the deduction amounts stored for an employee that apply in the month and year shown on
    ''' the form; the result is a number, 0 when the sum is null, or Nothing if an exception was
    ''' caught.
    ''' </summary>
    Public Function Kthe_Odbitovi_Vkupno(ByVal firma As Integer, ByVal Vraboten As String) As Object
        Try
            Dim smk_date As String
            Dim DtD As DateTime
            Dim DtOd As DateTime
            Dim dt_year As String
            Dim dt_mesec As String
            Dim dt_Mesecpom As String

            dt_mesec = CType(t_mesec.Value, String)
            ' Pads the month to two digits, so month 3 of 2024 gives "20240301" for the exact
            ' parse below.
            dt_Mesecpom = dt_mesec.PadLeft(2, "0")
            dt_year = CType(t_godina.Value, String)
            smk_date = dt_year + dt_Mesecpom + "01"

            DtD = DateTime.ParseExact(smk_date, "yyyyMMdd", Nothing)
            DtOd = LastDayOfMonth(DtD)

            Dim sqlQueryOdbitoci As String
            ' A deduction counts when its end date is inside or after the month and its start date
            ' is on or before month end; a row with no end date counts whatever its start date.
            sqlQueryOdbitoci = "  SELECT SUM(plt_g_odbitoci.OdbSuma) FROM plt_g_odbitoci WHERE plt_g_odbitoci.OdbFirmaID = @firma  AND  plt_g_odbitoci.OdbEMGB = @embg " & _
                " AND ((OdbDoDatum BETWEEN '" & Format(DtD, "yyyy-MM-dd") & "' AND '" & Format(DtOd, "yyyy-MM-dd") & "' OR OdbDoDatum >= '" & Format(DtOd, "yyyy-MM-dd") & "') " & _
                "AND (OdbOdDatum <= '" & Format(DtOd, "yyyy-MM-dd") & "') OR OdbDoDatum IS NULL) "

            Using Connection As New MySqlConnection(sqlserver)
            Dim da As MySqlDataAdapter
            Dim dt As New DataTable
            Connection.Open()
            dt.Clear()
            Dim cmd1 As New MySqlCommand(sqlQueryOdbitoci, Connection)
            cmd1.Parameters.AddWithValue("@firma", My.Settings.Prg_SystemAktivFirma)
            cmd1.Parameters.AddWithValue("@embg", t_embg.Text)
            da = New MySqlDataAdapter(cmd1)
            da.Fill(dt)
            Connection.Close()
            If dt.Rows.Count > 0 Then
                ' SUM returns one row even when no rows match, with a null value that NotNull
                ' turns into 0.
                Return NotNull(dt.Rows(0).Item(0), 0)
            Else
                Return 0
            End If
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function
    ''' <summary>
    ''' Returns the Firma_Emri of the given ID; any exception, including no matching row, is shown
    ''' in a message box.
    ''' </summary>
    Public Function Kthe_Subjektin(ByVal subjektiid As Integer) As String

        Dim sqlkthe_subjekt As String
        sqlkthe_subjekt = "SELECT plt_firma.Firma_Emri FROM plt_firma WHERE plt_firma.Firma_ID =  @subjektiid"

        Try
            Using Connection As New MySqlConnection(sqlserver)
            Dim da As MySqlDataAdapter
            Dim dt As New DataTable
            Connection.Open()
            dt.Clear()
            Dim cmd1 As New MySqlCommand(sqlkthe_subjekt, Connection)
            cmd1.Parameters.AddWithValue("@subjektiid", subjektiid)
            da = New MySqlDataAdapter(cmd1)
            da.Fill(dt)
            Connection.Close()

            Return NotNull(dt.Rows(0).Item(0), 0)
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Function


    Private Sub Plt_Buxhet_Presmetka_Detail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        mbush_c_vidStaz()
        mbush_c_pddOrgan()
        mbush_c_Dol_Subjekt()

        ' The subject fields come first, then the record for Par_PresID, then Mbush_Pod, which
        ' reads t_mesec and t_godina.
        t_Subjekt_ID.Text = Par_SubjektId
        T_Subjekt_Emri.Text = Kthe_Subjektin(Par_SubjektId)
        'pozovi mbush fushat
        mbush_Fushat(Par_PresID)

        Mbush_Pod(t_mesec.Value, t_godina.Value)
        ' Pod_Casovi, the month's hour count set by Mbush_Pod, becomes the cap that Kontrollo
        ' checks against.
        t_Global_Casovi_Mesec.Value = Pod_Casovi
        ' Possible working hours are the regular, PDD and sick-leave hours added together.
        t_casoviRabota.Value = t_VidstazRabCasovi.Value + T_PddCasovi.Value + t_Bol_Subjekt_Casa.Value

    End Sub 'Plt_Buxhet_Presmetka_Detail_Load
    ''' <summary>
    ''' Fills the shared K_ and min_ fields and then writes them to the form; each time-based amount
    ''' is prorated by K_Ef_Cas / Pod_Casovi, so 88 effective hours in a 176-hour month give half
    ''' the monthly amount.
    ''' </summary>
    Public Sub Bone_matematiken(ByVal K_Rab_Casovi As Integer, ByVal K_Ef_Cas As Integer, _
                                ByVal K_Noc_Cas As Integer, ByVal K_Noc_Posto As Double, _
                                ByVal K_Bol_Casovi As Integer, ByVal K_Bol_Sub_Vid As String, ByVal K_Bol_Sub_Casa As Integer, _
                                 ByVal K_Bol_Sub_Posto As Double, ByVal K_Procent_Placanje As Double, _
                                 ByVal K_Prekuvr_Casa As Integer, ByVal VV_VidStaz As String)

        ' presmetka na osnovicata doprinosi i prihodi vo min.pod.
        min_OsnovicaCas = rumb(Pod_minOsnovica / Pod_Casovi * K_Ef_Cas)
        min_OslbCas = rumb(Pod_Oslobod / Pod_Casovi * K_Ef_Cas)
        ' min_koef is the share of pay left after all four contribution rates, for example 100 -
        ' 28 = 72 gives 0.72.
        min_koef = (100 - (pod_PIO_Pos + Pod_ZO_Pos + Pod_DopZOpos + Pod_VrbPos)) / 100
        min_PIO = rumb(min_OsnovicaCas * pod_PIO_Pos / 100)
        min_ZO = rumb(min_OsnovicaCas * Pod_ZO_Pos / 100)
        min_DZO = rumb(min_OsnovicaCas * Pod_DopZOpos / 100)
        min_Vrb = rumb(min_OsnovicaCas * Pod_VrbPos / 100)
        ' min_Prid is the contribution total on the minimum base and is the floor tested further
        ' down.
        min_Prid = min_PIO + min_ZO + min_DZO + min_Vrb

        ' presmetka na bruto i neto primanja 
        K_KoefzaPresmetka = (T_koeficient.Value / 100) * K_Procent_Placanje
        ' Percentages in T_koeficient are divided by 100 before the pay percentage is applied.
        K_OsnBrutoPlata = rumb(t_VredBod.Value * K_KoefzaPresmetka / Pod_Casovi * K_Ef_Cas)
        K_nocnaIznos = rumb((K_OsnBrutoPlata / K_Ef_Cas * T_NocnaCasovi.Value * T_NocnaProc.Value) / 100)
        K_MinatTrudVred = rumb(((tm_StazProcent.Value * K_OsnBrutoPlata) / 100))
        K_usloviRabotaVred = rumb((tm_UsloviRabotaKoef.Value * t_VredBod.Value) / Pod_Casovi * K_Ef_Cas)
        ' For these two staz codes the class and conditions supplements are paid in full, not
        ' prorated by hours.
        If VV_VidStaz = "0047" Or VV_VidStaz = "0048" Then
            K_KlasenRak = rumb(tm_KlasenKoef.Value * t_VredBod.Value)
        Else
            K_KlasenRak = rumb((tm_KlasenKoef.Value * t_VredBod.Value) / Pod_Casovi * K_Ef_Cas)
        End If

        ' The same code test repeats for the conditions supplement, so it replaces the prorated
        ' value set above.
        If VV_VidStaz = "0047" Or VV_VidStaz = "0048" Then
            K_usloviRabotaVred = rumb((tm_UsloviRabotaKoef.Value * t_VredBod.Value))
        Else
            K_usloviRabotaVred = rumb((tm_UsloviRabotaKoef.Value * t_VredBod.Value) / Pod_Casovi * K_Ef_Cas)
        End If
        K_KomParalel = rumb((tm_KomParKoef.Value * t_VredBod.Value) / Pod_Casovi * K_Ef_Cas)
        ' Overtime is the hourly base rate times 0.35 times the hours, so 30000 / 176 * 0.35 * 10
        ' is about 596.6.
        K_CasaPrekuvrVred = rumb(((K_OsnBrutoPlata / K_Rab_Casovi) * 0.35) * tm_CasaPrekuvr.Value)
        K_BrutoPlata = rumb(K_OsnBrutoPlata + K_MinatTrudVred + K_usloviRabotaVred + K_KlasenRak + K_KomParalel + K_nocnaIznos + K_CasaPrekuvrVred)

        ' Doprinosi i Pridonesi  
        K_PIO = rumb(K_BrutoPlata * pod_PIO_Pos / 100)
        K_ZO = rumb(K_BrutoPlata * Pod_ZO_Pos / 100)
        K_DZO = rumb(K_BrutoPlata * Pod_DopZOpos / 100)
        K_VRB = rumb(K_BrutoPlata * Pod_VrbPos / 100)
        ' When contributions fall below those on the minimum base, each contribution gets a top-up
        ' equal to its minimum value less its actual value.
        If K_PIO + K_ZO + K_DZO + K_VRB < min_Prid Then
            K_DopPIO = min_PIO - K_PIO
            K_DopZO = min_ZO - K_ZO
            K_DopDZO = min_DZO - K_DZO
            K_DopVRB = min_Vrb - K_VRB
        Else
            K_DopPIO = 0
            K_DopZO = 0
            K_DopDZO = 0
            K_DopVRB = 0

        End If
        K_VkupPrid = K_PIO + K_ZO + K_DZO + K_VRB + K_DopPIO + K_DopZO + K_DopDZO + K_DopVRB
        K_brutoBezPrid = K_BrutoPlata - K_VkupPrid
        ' The taxable base is gross minus contributions minus the prorated exemption, clipped at
        ' zero so the tax is never negative.
        K_OsnzaPersonalec = Math.Max(0, K_brutoBezPrid - min_OslbCas)
        K_PD = rumb(K_OsnzaPersonalec * Pod_PDpos / 100)
        K_VkPridiPD = K_VkupPrid + K_PD
        ' neto plata
        K_NetoPlata = K_BrutoPlata - K_VkPridiPD
        ' Deductions are totalled from the form's fields, so tm_OdbDrugi must already hold the
        ' database sum.
        K_OdbVkupno = rumb(tm_OdbSindVred.Value + tm_OdbOsig.Value + tm_OdbSponz.Value + tm_OdbSudZab.Value + tm_OdbDrugi.Value)
        K_NetoIsplata = K_NetoPlata - K_OdbVkupno


        ' presmetka na bruto plata vo odnos na hipoteticko rabotno vreme
        K_BrutoPlata = K_PIO + K_ZO + K_DZO + K_VRB + K_DopPIO + K_DopZO + K_DopDZO + K_DopVRB + K_NetoPlata + K_PD

        T_OsnBruto.Value = rumb(K_OsnBrutoPlata)
        tm_prek_Iznos.Value = rumb(K_CasaPrekuvrVred)
        tm_NocnaIznos.Value = rumb(K_nocnaIznos)
        tm_StazVrednost.Value = rumb(K_MinatTrudVred)
        tm_UsloviRabVred.Value = rumb(K_usloviRabotaVred)
        tm_KlasenVrednost.Value = rumb(K_KlasenRak)
        tm_KOmParVrednost.Value = rumb(K_KomParalel)
        tm_BrutoPLata.Value = rumb(K_BrutoPlata)
        t_VidStazVkupno.Value = rumb(K_NetoPlata)
        tm_PIO.Value = rumb(K_PIO)
        tm_DPIO.Value = rumb(K_DopPIO)
        tm_ZO.Value = rumb(K_ZO)
        tm_DZO.Value = rumb(K_DopZO)
        ' The names cross here: tm_DZO gets K_DopZO and tm_DopZO gets K_DZO.
        tm_DopZO.Value = rumb(K_DZO)
        tm_DdopZO.Value = rumb(K_DopDZO)
        tm_Vrb.Value = rumb(K_VRB)
        tm_DopVrb.Value = rumb(K_DopVRB)
        tm_PD.Value = rumb(K_PD)
        tm_VkupPridPD.Value = rumb(K_VkPridiPD)
        tm_Oslob.Value = rumb(min_OslbCas)
        tm_NetoPlata.Value = rumb(K_NetoPlata)
        ' neto_Plata_Global keeps the net pay outside the form's controls.
        neto_Plata_Global = rumb(K_NetoPlata)
        tm_NetoIsplata.Value = rumb(K_NetoIsplata)

    End Sub

    Public Sub Mamatika()
        tm_NocnaCasa.Value = T_NocnaCasovi.Value

        If Kontrollo() = True Then
            ' The sick-leave percentage is passed as 0.
            Bone_matematiken(t_casoviRabota.Value, t_VidstazRabCasovi.Value, T_NocnaCasovi.Value, T_NocnaProc.Value, T_PddCasovi.Value, _
             C_Bol_Subjekt.Value, t_Bol_Subjekt_Casa.Value, 0, tm_ProcPlac.Value, tm_CasaPrekuvr.Value, c_VidStaz.Value)
        End If
    End Sub


    Private Sub tm_ProcPlac_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_NocnaProc.Leave, T_NocnaCasovi.Leave, tm_ProcPlac.Leave, tm_CasaPrekuvr.Leave

        Mamatika()
    End Sub

    ''' <summary>
    ''' Returns False on too many hours or on overtime above 10, with overtime then set to 10. The
    ''' one-third deductions check only colours the total field and still returns True.
    ''' </summary>
    Public Function Kontrollo() As Boolean

        If (t_Bol_Subjekt_Casa.Value + t_VidstazRabCasovi.Value) > t_casoviRabota.Value Then
            MsgBox("Не сте во можност да пополните повеќе Работни часови во споредба од Можни работни часови во Месецот. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If (t_Bol_Subjekt_Casa.Value + t_VidstazRabCasovi.Value + T_PddCasovi.Value) > t_Global_Casovi_Mesec.Value Then
            MsgBox("Не сте во можност да пополните повеќе Работни часови во споредба од Можни работни часови во Месецот. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If

        If tm_CasaPrekuvr.Value > 10 Then
            MsgBox("Според Законот за Вработување, Нее мозно Повеце од 10 часа прекувремена Работа", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            tm_CasaPrekuvr.Value = 10
            Return False
        End If
        Dim Neto_Plata_BUXet As Double
        ' A third of the net pay already on the form is the limit for total deductions.
        Neto_Plata_BUXet = tm_NetoPlata.Value / 3

        If tm_OdbVkupno.Value > Neto_Plata_BUXet Then
            MsgBox("Според Законот за Вработување, Нее мозно Вкупно Одбитоци да бидат Поголеми од 1/3 од Нето платата", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            tm_OdbVkupno.Appearance.BackColor = Color.LightSalmon
        Else
            tm_OdbVkupno.Appearance.BackColor = Color.LightGray

        End If
        Return True
    End Function

    Private Sub C_Bol_Subjekt_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles C_Bol_Subjekt.EditorButtonClick
        ' Sick hours are moved back into the regular hours before the sick-leave fields are
        ' cleared, so the total hours stay the same.
        _Vkup_Casovi_Bol_Sub = t_VidstazRabCasovi.Value + t_Bol_Subjekt_Casa.Value
        t_VidstazRabCasovi.Value = _Vkup_Casovi_Bol_Sub
        C_Bol_Subjekt.Value = Nothing
        t_Bol_Subjekt_Posto.Value = 0
        t_Bol_Subjekt_Casa.Value = 0
        T_Bol_Subjekt_Iznos.Value = 0

        Mamatika()

    End Sub


    Private Sub C_Bol_Subjekt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_Bol_Subjekt.Leave
        ' Each listed code sets a fixed percentage; any other code leaves the current percentage
        ' unchanged.
        Select Case C_Bol_Subjekt.Value
            Case 125
                t_Bol_Subjekt_Posto.Value = 70
            Case 126
                t_Bol_Subjekt_Posto.Value = 80
            Case 127
                t_Bol_Subjekt_Posto.Value = 90
            Case 128
                t_Bol_Subjekt_Posto.Value = 100
            Case 130
                t_Bol_Subjekt_Posto.Value = 100
            Case 131
                t_Bol_Subjekt_Posto.Value = 85
            Case 134
                t_Bol_Subjekt_Posto.Value = 100
            Case 135
                t_Bol_Subjekt_Posto.Value = 80
            Case 136
                t_Bol_Subjekt_Posto.Value = 70
            Case 137
                t_Bol_Subjekt_Posto.Value = 50
        End Select
    End Sub

    Private Sub C_PddOznaka_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles C_PddOznaka.EditorButtonClick
        C_PddOznaka.Value = Nothing
        ' Regular hours are reset to possible hours minus sick hours, which gives back the hours
        ' that PDD had taken.
        t_VidstazRabCasovi.Value = t_casoviRabota.Value - t_Bol_Subjekt_Casa.Value
        T_PddCasovi.Value = 0
        t_PddVkupno.Value = 0
        Mamatika()
    End Sub

    Private Sub T_PddCasovi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_PddCasovi.Enter
        ' Records the possible working hours when the PDD field gains focus.
        _Vkup_Casovi_Bol_Sub = t_casoviRabota.Value

    End Sub

End Class
