' Converts a net salary, split by hours, into gross pay with its contributions and tax on this
' form, then saves the row. Leaving T_PddCasovi splits neto_Plata_Global by hours between the Pdd
' hours and the remaining worked hours. Leaving t_Bol_Subjekt_Casa adds a percentage-paid amount
' for those hours and passes the combined net and hours to Kal_Rogen_Puntor_Prej_Neto. That method
' leaves its results in the K_ and min_ fields, which the handler copies into the tm_ controls.
' The Pod_ parameters must be set before Kal_Rogen_Puntor_Prej_Neto runs, since it reads all of
' its percentages, minimums and hours from them. btn_Snimi_Click validates, passes the control
' values to incizo in a fixed order and closes the form.
Option Compare Text
Partial Public Class Plt_Buxhet_Presmetka_Detail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pod_ fields hold the rate parameters: percentages are whole numbers divided by 100 where
    ''' used, and the minimum base and exemption are monthly amounts prorated by hours over
    ''' Pod_Casovi.
    ''' </summary>
    Dim pod_PIO_Pos As Double
    Dim Pod_ZO_Pos As Double
    Dim Pod_DopZOpos As Double
    Dim Pod_VrbPos As Double
    Dim Pod_PDDpos As Double
    Dim Pod_minOsnovica As Double
    Dim Pod_ProsPLata As Double
    Dim Pod_PDpos As Double
    Dim Pod_Oslobod As Double
    Dim Pod_Casovi As Double
    ''' <summary>
    ''' Current net that T_PddCasovi_Leave splits by hours; t_Bol_Subjekt_Casa_Leave overwrites it
    ''' with its own result.
    ''' </summary>
    Dim neto_Plata_Global As Double
    ''' <summary>
    ''' Base net for the t_Bol_Subjekt_Casa calculation; it takes neto_Plata_Global only when that
    ''' differs from the last result, so leaving the field again recomputes from the same base
    ''' instead of from the reduced net.
    ''' </summary>
    Dim neto_Plata_Osnova As Double
    ''' <summary>
    ''' Last net written by t_Bol_Subjekt_Casa_Leave, compared with neto_Plata_Global to detect a
    ''' change made elsewhere.
    ''' </summary>
    Dim neto_Plata_Rezultat As Double
    ''' <summary>
    ''' Minimums from Kal_Rogen_Puntor_Prej_Neto, scaled to the hours passed in; min_OslbCas is also
    ''' shown as tm_Oslob.
    ''' </summary>
    Dim min_PIO As Double
    Dim min_ZO As Double
    Dim min_DZO As Double
    Dim min_Vrb As Double
    Dim min_Prid As Double
    Dim min_OsnovicaCas As Double
    Dim min_OslbCas As Double
    Dim min_koef As Double
    ''' <summary>
    ''' Outputs of Kal_Rogen_Puntor_Prej_Neto: contributions on gross, their top-ups to the minimums
    ''' (K_Dop...), tax K_Pdd and net K_Neto; the caller rebuilds gross by summing these rather than
    ''' reading K_Bruto.
    ''' </summary>
    Dim K_PIO As Double
    Dim K_ZO As Double
    Dim K_DZO As Double
    Dim K_VRB As Double
    Dim K_DopPIO As Double
    Dim K_DopZO As Double
    Dim K_DopDZO As Double
    Dim K_DopVRB As Double
    ''' <summary>
    ''' Declared without a type, so it is an Object; it holds t_casoviRabota as captured when
    ''' t_Bol_Subjekt_Casa gets focus.
    ''' </summary>
    Dim _Vkup_Casovi_Bol_Sub
    Dim K_Neto As Double
    Dim K_NetoBezOslob As Double
    Dim K_Pdd As Double
    Dim Bruto_BezPrid As Double
    Dim K_Bruto As Double
    ''' <summary>
    ''' Results of Bone_matematiken (gross from the coefficient and point value), shown in the
    ''' tm_ fields after the call.
    ''' </summary>
    Dim K_KoefzaPresmetka As Double
    Dim K_OsnBrutoPlata As Double
    Dim K_nocnaIznos As Double
    Dim K_MinatTrudVred As Double
    Dim K_usloviRabotaVred As Double
    Dim K_KlasenRak As Double
    Dim K_KomParalel As Double
    Dim K_CasaPrekuvrVred As Double
    Dim K_BrutoPlata As Double
    Dim K_VkupPrid As Double
    Dim K_brutoBezPrid As Double
    Dim K_OsnzaPersonalec As Double
    Dim K_PD As Double
    Dim K_VkPridiPD As Double
    Dim K_NetoPlata As Double
    Dim K_OdbVkupno As Double
    Dim K_NetoIsplata As Double

    Private Sub T_PddCasovi_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_PddCasovi.Leave
        Dim C_PdD_Presmetaj_Casovi As Integer
        Dim C_PdD_Presmetaj_PindBrutoPlt As Double
        Dim C_VkupniCasovi As Integer
        Dim C_VkupniCasoviZaPres As Double

        ' An empty Pdd marker skips everything; otherwise the total working hours must be known
        ' before the net can be split.
        If C_PddOznaka.Value = Nothing Then
        ElseIf t_casoviRabota.Value > 0 Then

            ' Pdd hours above the month's working hours would give a negative remainder, so they
            ' are rejected with a message.
            If T_PddCasovi.Value > t_casoviRabota.Value Then
                MsgBox("Проверете ги ЧАСОВИТЕ", MsgBoxStyle.Critical, "ВНИАМИЕ!!!!")
            Else
                C_VkupniCasovi = t_casoviRabota.Value - T_PddCasovi.Value
                t_VidstazRabCasovi.Value = C_VkupniCasovi
                ' This equals T_PddCasovi again, derived back from the remainder just written.
                C_PdD_Presmetaj_Casovi = t_casoviRabota.Value - t_VidstazRabCasovi.Value
                ' Hourly share times hours, e.g. net 30000 over 160 hours is 187.5 per hour; with
                ' 40 Pdd hours the remaining 120 hours give 22500 and the Pdd part 7500.
                C_VkupniCasoviZaPres = (neto_Plata_Global / t_casoviRabota.Value) * C_VkupniCasovi
                C_PdD_Presmetaj_PindBrutoPlt = (neto_Plata_Global / t_casoviRabota.Value) * C_PdD_Presmetaj_Casovi
                T_PddCasovi.Value = C_PdD_Presmetaj_Casovi
                t_PddVkupno.Value = C_PdD_Presmetaj_PindBrutoPlt
                t_VidstazRabCasovi.Value = C_VkupniCasovi
                t_VidStazVkupno.Value = C_VkupniCasoviZaPres

                ' Mamatika is called last, once the split hours and amounts are in their controls.
                Call Mamatika()
            End If
        Else


            ' With no working hours entered yet, the user is asked for the month's total before
            ' splitting.
            Dim VkupCas As String = ""
            Dim frm As New Par_Input_Custom
            Dim C_Poraka As String
            Dim C_Poraka1 As String

            If _gjuha() = "mk" Then
                C_Poraka1 = "Внесете Вкупно Работни часови во Месецот"
                C_Poraka = "Внесете Вкупно Работни часови во Месецот"
            End If

            ' Cancel leaves t_casoviRabota unchanged and non-numeric input stores 0; in either
            ' case the check below skips the split while the hours are still 0.
            If frm.ShowDialog(C_Poraka1, C_Poraka, "", VkupCas, False) <> DialogResult.Cancel Then
                If IsNumeric(VkupCas) Then
                    t_casoviRabota.Value = VkupCas
                Else
                    t_casoviRabota.Value = 0
                End If
            End If

            If t_casoviRabota.Value > 0 Then
            ' Same pro-rata split as the branch above, using the hours just entered.
            C_VkupniCasovi = t_casoviRabota.Value - T_PddCasovi.Value
            C_PdD_Presmetaj_Casovi = t_casoviRabota.Value - C_VkupniCasovi
            C_VkupniCasoviZaPres = (neto_Plata_Global / t_casoviRabota.Value) * C_VkupniCasovi
            C_PdD_Presmetaj_PindBrutoPlt = (neto_Plata_Global / t_casoviRabota.Value) * C_PdD_Presmetaj_Casovi
            T_PddCasovi.Value = C_PdD_Presmetaj_Casovi
            t_PddVkupno.Value = C_PdD_Presmetaj_PindBrutoPlt
            t_VidstazRabCasovi.Value = C_VkupniCasovi
            t_VidStazVkupno.Value = C_VkupniCasoviZaPres

            Call Mamatika()
            End If
        End If
    End Sub

    Private Sub t_Bol_Subjekt_Casa_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_Bol_Subjekt_Casa.Enter
        ' Snapshot of total working hours when the field gets focus.
        _Vkup_Casovi_Bol_Sub = t_casoviRabota.Value
    End Sub

    Private Sub t_Bol_Subjekt_Casa_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_Bol_Subjekt_Casa.Leave
        ' Only a net changed elsewhere becomes the new base; an unchanged value means
        ' neto_Plata_Global still holds this handler's own previous result.
        If neto_Plata_Global <> neto_Plata_Rezultat Then neto_Plata_Osnova = neto_Plata_Global
        Dim _NetoPLata_Global As Double = neto_Plata_Osnova
        Dim C_Bol_Cas_Leave As Integer = t_Bol_Subjekt_Casa.Value
        '========================================================================================================================

        If C_Bol_Subjekt.Value = Nothing Then
        ElseIf t_Bol_Subjekt_Posto.Value > 0 Then
            Dim C_IznosBol_Sub As Double = 0
            Dim cas As Double
            Dim L_vkupnoRabVid As Double
            Dim L_VkupnoRabChas As Integer

            ' Hourly net over the hours not taken by Pdd; this expects t_casoviRabota to be
            ' greater than T_PddCasovi.
            cas = (_NetoPLata_Global) / ((t_casoviRabota.Value) - (T_PddCasovi.Value))
            ' E.g. base 30000, 160 hours, no Pdd hours and 40 hours at 70%: rate 187.5, amount 0.7
            ' × 187.5 × 40 = 5250.
            C_IznosBol_Sub = rumb((t_Bol_Subjekt_Posto.Value / 100) * (cas) * (C_Bol_Cas_Leave))
            T_Bol_Subjekt_Iznos.Value = rumb(C_IznosBol_Sub)
            ' Remaining worked hours keep the full rate: 187.5 × 120 = 22500 in the example.
            t_VidStazVkupno.Value = rumb(((cas) * ((t_casoviRabota.Value - T_PddCasovi.Value) - (C_Bol_Cas_Leave))))
            t_VidstazRabCasovi.Value = rumb(((t_casoviRabota.Value) - (T_PddCasovi.Value)) - (C_Bol_Cas_Leave))
            '===================================================================================================
            L_vkupnoRabVid = (t_VidStazVkupno.Value) + (rumb(C_IznosBol_Sub))
            L_VkupnoRabChas = rumb(t_VidstazRabCasovi.Value + t_Bol_Subjekt_Casa.Value)


            ' Hours go in with the net so that the minimum base and the exemption are prorated to
            ' all paid hours.
            Call Kal_Rogen_Puntor_Prej_Neto((L_vkupnoRabVid), (L_VkupnoRabChas))
            ' Gross is the sum of the contributions, top-ups, tax and net just computed.
            tm_BrutoPLata.Value = rumb(K_PIO + K_DopPIO + K_ZO + K_DopZO + K_DZO + K_DopDZO + K_VRB + K_DopVRB + K_Pdd + K_Neto)


            tm_PIO.Value = rumb(K_PIO)
            tm_DPIO.Value = rumb(K_DopPIO)
            tm_ZO.Value = rumb(K_ZO)
            tm_DZO.Value = rumb(K_DopZO)
            tm_DopZO.Value = rumb(K_DZO)
            tm_DdopZO.Value = rumb(K_DopDZO)
            tm_Vrb.Value = rumb(K_VRB)
            tm_DopVrb.Value = rumb(K_DopVRB)
            tm_PD.Value = rumb(K_Pdd)

            tm_VkupPridPD.Value = (K_PIO + K_DopPIO + K_ZO + K_DopZO + K_DZO + K_DopDZO + K_VRB + K_DopVRB + K_Pdd)
            ' Exemption prorated to the paid hours, as used for the tax.
            tm_Oslob.Value = rumb(min_OslbCas)
            tm_NetoPlata.Value = rumb(K_Neto)

            ' The stored net is replaced by this result, so leaving T_PddCasovi again starts from
            ' the new net; this field keeps starting from its own base net.
            neto_Plata_Global = rumb(tm_NetoPlata.Value)
            neto_Plata_Rezultat = neto_Plata_Global
            ' Amount paid out is the net minus the five deduction fields.
            tm_NetoIsplata.Value = rumb(tm_NetoPlata.Value - (tm_OdbSindVred.Value + tm_OdbOsig.Value + tm_OdbSponz.Value + tm_OdbSudZab.Value + tm_OdbDrugi.Value))
        End If
    End Sub

    ''' <summary>
    ''' Grosses up a net amount: the part above the prorated exemption is taxed at Pod_PDDpos, net
    ''' plus tax is divided by the share left after the four contributions, and contributions under
    ''' their prorated minimums get top-ups.
    ''' </summary>
    Sub Kal_Rogen_Puntor_Prej_Neto(ByVal Vrb_Neto As Double, ByVal K_RabCasovi As Double)

        '******************************************************************************************'
        min_OsnovicaCas = Pod_minOsnovica / Pod_Casovi * K_RabCasovi
        min_OslbCas = Pod_Oslobod / Pod_Casovi * K_RabCasovi
        '******************************************************************************************'

        min_koef = (100 - (pod_PIO_Pos + Pod_ZO_Pos + Pod_DopZOpos + Pod_VrbPos)) / 100
        min_PIO = (min_OsnovicaCas * pod_PIO_Pos) / 100
        min_ZO = (min_OsnovicaCas * Pod_ZO_Pos) / 100
        min_DZO = (min_OsnovicaCas * Pod_DopZOpos) / 100
        min_Vrb = (min_OsnovicaCas * Pod_VrbPos) / 100
        min_Prid = (min_PIO) + (min_ZO) + (min_DZO) + (min_Vrb)

        K_Neto = Vrb_Neto

        ' A net below the exemption gives zero taxable amount instead of a negative tax.
        K_NetoBezOslob = rumb(Math.Max(0, K_Neto - (min_OslbCas)))
        K_Pdd = rumb(((K_NetoBezOslob * Pod_PDDpos) / 100))
        Bruto_BezPrid = K_Neto + K_Pdd
        ' E.g. net 27750 with exemption 7750 and 10% tax: taxable 20000, tax 2000, gross 29750 /
        ' 0.72 = 41319.44.
        K_Bruto = rumb(Bruto_BezPrid / min_koef)
        K_PIO = rumb(K_Bruto * pod_PIO_Pos / 100)
        K_ZO = rumb(K_Bruto * Pod_ZO_Pos / 100)
        K_DZO = rumb(K_Bruto * Pod_DopZOpos / 100)
        K_VRB = rumb(K_Bruto * Pod_VrbPos / 100)

        ' A contribution below its minimum gets a top-up for the difference; otherwise the top-up
        ' is reset to 0 so an earlier call's value does not remain.
        If K_PIO < min_PIO Then
            K_DopPIO = min_PIO - K_PIO
        Else
            K_DopPIO = 0
        End If
        If K_ZO < min_ZO Then
            K_DopZO = min_ZO - K_ZO
        Else
            K_DopZO = 0
        End If
        If K_DZO < min_DZO Then
            K_DopDZO = min_DZO - K_DZO
        Else
            K_DopDZO = 0
        End If
        If K_VRB < min_Vrb Then
            K_DopVRB = min_Vrb - K_VRB
        Else
            K_DopVRB = 0
        End If


        '=========================================================================='

        K_Bruto = K_Bruto + K_DopPIO + K_DopZO + K_DopDZO + K_DopVRB
        ' Second pass: gross now includes the first top-ups, so contributions are recomputed on it
        ' and each top-up shrinks to the gap still left; K_Bruto is not adjusted again.
        K_PIO = rumb(K_Bruto * pod_PIO_Pos / 100)
        K_ZO = rumb(K_Bruto * Pod_ZO_Pos / 100)
        K_DZO = rumb(K_Bruto * Pod_DopZOpos / 100)
        K_VRB = rumb(K_Bruto * Pod_VrbPos / 100)

        If K_PIO < min_PIO Then
            K_DopPIO = min_PIO - K_PIO
        Else
            K_DopPIO = 0
        End If
        If K_ZO < min_ZO Then
            K_DopZO = min_ZO - K_ZO
        Else
            K_DopZO = 0
        End If
        If K_DZO < min_DZO Then
            K_DopDZO = min_DZO - K_DZO
        Else
            K_DopDZO = 0
        End If
        If K_VRB < min_Vrb Then
            K_DopVRB = min_Vrb - K_VRB
        Else
            K_DopVRB = 0
        End If

        '=========================================================================='
    End Sub

    Private Sub btn_Snimi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Snimi.Click
        ' Nothing is saved when Kontrollo fails.
        If Kontrollo() = False Then
            Exit Sub
        End If
        Dim xDatum_Promena As String


        ' An empty change date is passed as Nothing, otherwise as a yyyy-MM-dd string.
        If NotNull(c_F1DatumPromana.Value, "") = "" Then
            xDatum_Promena = Nothing
        Else
            xDatum_Promena = Format(CType(c_F1DatumPromana.Value, Date), "yyyy-MM-dd")
        End If


        ' Arguments are positional and must follow incizo's parameter order; three are derived
        ' here: contributions plus tax, gross minus those, and net minus exemption.
        incizo(t_pres_ID.Value,
               t_denovi.Value,
               t_VidstazRabCasovi.Value,
               0,
               0,
               t_VidStazVkupno.Value,
               NotNull(t_Bol_Subjekt_Casa.Value, 0),
               NotNull(C_Bol_Subjekt.Value, 0),
               T_Bol_Subjekt_Iznos.Value,
               0,
               tm_BrutoPLata.Value,
               tm_PIO.Value,
               tm_DPIO.Value,
               tm_ZO.Value,
               tm_DZO.Value,
               tm_DopZO.Value,
               tm_DdopZO.Value,
               tm_Vrb.Value,
               tm_DopVrb.Value,
               tm_PD.Value,
               c_VidStaz.Value,
               "",
               NotNull(C_PddOznaka.Value, 0),
               T_PddCasovi.Value,
               t_PddVkupno.Value,
               tm_NetoPlata.Value,
               tm_NetoIsplata.Value,
               tm_ProcPlac.Value,
               t_Global_Casovi_Mesec.Value,
               t_VidstazRabCasovi.Value,
               T_OsnBruto.Value,
               T_NocnaCasovi.Value,
               tm_NocnaIznos.Value,
               tm_StazProcent.Value,
               tm_StazVrednost.Value,
               tm_UsloviRabVred.Value,
               tm_KlasenVrednost.Value,
               tm_KOmParVrednost.Value,
               tm_PIO.Value + tm_DPIO.Value + tm_ZO.Value + tm_DZO.Value + tm_DopZO.Value + tm_DdopZO.Value + tm_Vrb.Value + tm_DopVrb.Value + tm_PD.Value,
               tm_BrutoPLata.Value - (tm_PIO.Value + tm_DPIO.Value + tm_ZO.Value + tm_DZO.Value + tm_DopZO.Value + tm_DdopZO.Value + tm_Vrb.Value + tm_DopVrb.Value + tm_PD.Value),
               tm_Oslob.Value,
               tm_NetoPlata.Value - tm_Oslob.Value,
               tm_VkupPridPD.Value,
               tm_OdbDrugi.Value,
               tm_OdbVkupno.Value,
               C_Vid_PromenaF1.Value,
               xDatum_Promena,
               T_NocnaProc.Value, t_Bol_Subjekt_Posto.Value, tm_Oslob.Value,
               tm_CasaPrekuvr.Value, tm_prek_Iznos.Value)


        ' The form closes only after incizo returns.
        Me.Close()

    End Sub


End Class
