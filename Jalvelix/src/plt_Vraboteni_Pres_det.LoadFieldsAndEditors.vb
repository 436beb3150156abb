' Loads one employee's record into the detail form's editors and keeps the net and gross salary
' fields in step with each other. mbush_Fushat clears the fields through pasterfushat, reads the
' row by its ID and copies columns by position into the controls. It uses fixdbnull for nullable
' values and c_VidStaz_Leave to pick the unit label of the percentage field. Leaving t_Neto
' computes the gross, and leaving t_Bruto computes the net back, both with a 28% contribution
' rate, an 8228 threshold and a 10% tax on the excess. Option Compare Text makes the string
' comparisons of codes in this file text comparisons.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class plt_Vraboteni_Pres_det
    Inherits Form


    Public Sub mbush_Fushat(ByVal puntorID As Integer)
        pasterfushat()
        ' The Item(n) indexes used below follow the order of this column list, from 0 for Vrb_ID
        ' to 38 for Vrb_F_OdBruto, so adding, removing or reordering a column shifts every
        ' assignment after it.
        Dim strQuery = " SELECT plt_vraboteni.Vrb_ID, plt_vraboteni.Vrb_OrgEd, plt_vraboteni.Vrb_EMBG, plt_vraboteni.Vrb_Emri, " & _
                        "plt_vraboteni.Vrb_Mbiemri, plt_vraboteni.Vrb_Nacional, plt_vraboteni.Vrb_Pol, plt_vraboteni.Vrb_Funkcija, " & _
                        "plt_vraboteni.Vrb_Mesto,  plt_vraboteni.Vrb_Adresa, plt_vraboteni.Vrb_Opstina, plt_vraboteni.Vrb_Skola, " & _
                        "plt_vraboteni.Vrb_RabotnaZadaca, plt_vraboteni.Vrb_Data_Vrab, plt_vraboteni.Vrb_Data_Prestanok, " & _
                        "plt_vraboteni.Vrb_Vid_Staz, plt_vraboteni.Vrb_Staz_God, plt_vraboteni.Vrb_Staz_Mes,  plt_vraboteni.Vrb_Tel, " & _
                        "plt_vraboteni.Vrb_email, plt_vraboteni.Vrb_Smetka, plt_vraboteni.Vrb_Deponent, plt_vraboteni.Vrb_Vid_Rab_Odnos, " & _
                        "plt_vraboteni.Vrb_Vid_Rab_Odnos_Datum, plt_vraboteni.Vrb_Proc_Plac, plt_vraboteni.Vrb_F_Vrs_Dejnost, " & _
                        "plt_vraboteni.Vrb_F_Neto_Plata,  plt_vraboteni.Vrb_F_Hranarina, plt_vraboteni.Vrb_F_Drugo, plt_vraboteni.Vrb_F_Bruto_Plata, " & _
                        " plt_vraboteni.Vrb_F_PatniTros, plt_vraboteni.Vrb_F_Odbitoci, plt_vraboteni.Vrb_F_Osl_PDD, plt_vraboteni.Vrb_F_Osl_PDD_Oznaka, " & _
                        "plt_vraboteni.Vrb_F_Bol_OD, plt_vraboteni.Vrb_F_Bol_DO,  plt_vraboteni.Vrb_F_Bol_Tip, plt_vraboteni.Vrb_F_OznZO, Vrb_F_OdBruto" & _
                        " FROM plt_vraboteni WHERE plt_vraboteni.Vrb_ID = @puntorID"

        ' Any exception, from the connection, the query or a conversion during assignment, is
        ' shown in a message box, and fields set before it keep their new values.
        Try
            Dim da As MySqlDataAdapter
            Using mySqlonnection As New MySqlConnection(sqlserver)
            Dim vrabotenitable As New DataTable
            mySqlonnection.Open()
            vrabotenitable.Clear()
            Dim sqlcmd As New MySqlCommand

            da = New MySqlDataAdapter(strQuery, mySqlonnection)
            da.SelectCommand.Parameters.AddWithValue("@puntorID", puntorID)
            da.Fill(vrabotenitable)
            mySqlonnection.Close()

            ' The fields are filled only when exactly one row matches. With no match the form
            ' stays as pasterfushat left it.
            If vrabotenitable.Rows.Count = 1 Then
                Me.T_sifra.Text = vrabotenitable.Rows(0).Item(0)
                Me.t_deled.Text = vrabotenitable.Rows(0).Item(1)
                Me.t_Ime.Text = vrabotenitable.Rows(0).Item(3)
                Me.t_prezime.Text = vrabotenitable.Rows(0).Item(4)
                Me.t_embg.Text = vrabotenitable.Rows(0).Item(2)
                Me.C_opstina.Value() = vrabotenitable.Rows(0).Item(10)
                ' Only the values passed through fixdbnull have DBNull turned into an empty
                ' string. The other columns are assigned as they come from the row.
                Me.c_DataVrabot.Text = fixdbnull(vrabotenitable.Rows(0).Item(13))
                Me.c_dataPrest.Text = fixdbnull(vrabotenitable.Rows(0).Item(14))
                Me.c_VidRabOdnosDO.Text = fixdbnull(vrabotenitable.Rows(0).Item(23))
                Me.c_VidStaz.Value = vrabotenitable.Rows(0).Item(15)
                ' For 0050 the field is a fixed 100 shown as a percentage. For every other code,
                ' column 24 is shown with the label that c_VidStaz_Leave sets for that code.
                If c_VidStaz.Value = "0050" Then
                    lbl_proc.Text = "%"
                    t_procent.Value = 100
                Else
                    ' Calling the Leave handler directly sets lbl_proc for the loaded code without
                    ' the user having to leave the combo.
                    c_VidStaz_Leave(Me, EventArgs.Empty)
                    t_procent.Value = vrabotenitable.Rows(0).Item(24)
                End If

                Me.t_stazGod.Value = vrabotenitable.Rows(0).Item(16)
                Me.t_StazMeseci.Value = vrabotenitable.Rows(0).Item(17)


                Me.t_Smetka.Text = vrabotenitable.Rows(0).Item(20)
                Me.t_deponent.Text = vrabotenitable.Rows(0).Item(21)

                Me.C_vidRabOdnos.Value = vrabotenitable.Rows(0).Item(22)
                Me.c_VidRabOdnosDO.Text = fixdbnull(vrabotenitable.Rows(0).Item(23))
                Me.c_VrstaDejnost.Value = vrabotenitable.Rows(0).Item(25)
                Me.t_Neto.Value = vrabotenitable.Rows(0).Item(26)
                Me.t_Bruto.Value = vrabotenitable.Rows(0).Item(29)
                Me.t_Odbitoci.Value = vrabotenitable.Rows(0).Item(31)
                Me.t_Hranarina.Value = vrabotenitable.Rows(0).Item(27)
                Me.t_Drugo.Value = vrabotenitable.Rows(0).Item(28)
                Me.c_pddDatumDo.Text = fixdbnull(vrabotenitable.Rows(0).Item(32))
                Me.c_pddOrgan.Value = vrabotenitable.Rows(0).Item(33)
                Me.c_BolDataOD.Text = fixdbnull(vrabotenitable.Rows(0).Item(34))
                Me.c_BolDataDO.Text = fixdbnull(vrabotenitable.Rows(0).Item(35))
                Me.C_BolOrgan.Value = fixdbnull(vrabotenitable.Rows(0).Item(36))
                Me.c_oznakaZO.Value = fixdbnull(vrabotenitable.Rows(0).Item(37))
                ' The column text becomes a number: empty or "0" gives 0 (Unchecked), and "1"
                ' gives 1 (Checked).
                Me.chk_Pres_OD_Bruto.CheckState = CInt(Val(fixdbnull(vrabotenitable.Rows(0).Item(38))))
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    'Behaves like NZ() in Access. If the underlying data value is DbNull it returns an empty string.
    'Otherwise it just converts the value to a string.
    Public Function fixdbnull(ByVal value As Object) As Object
        If value Is DBNull.Value Then
            Return String.Empty
        Else
            Return Convert.ToString(value)
        End If
    End Function

    ''' <summary>
    ''' Derives the gross salary from the entered net. With contributions of 18.8 + 7.5 + 0.5 + 1.2
    ''' = 28%, the net left after contributions is 0.72 of the gross.
    ''' </summary>
    Private Sub t_Neto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Neto.Leave
        Dim minatpla, t_prevozar, t_dnevnicar, pritbrutod As Double
        Dim procBonDopriPIO, procBonDopriZoden, procBonDopriNezvrab, procBonDopriPovr As Double
        Dim iznosBonDopriPIO, iznosBonDopriZoden, iznosBonDopriNezvrab, iznosBonDopriPovr, zbirprocdod, procdodeth As Double
        Dim rezultbrutonetodohzajavapri As Double
        Dim rezultbrutoetoosnbbonusi, rezultprocbbonusi As Double
        Dim osnbbonus, diffbbonusi, vkupenneto As Double


        procBonDopriPIO = 18.8
        procBonDopriZoden = 7.5
        procBonDopriNezvrab = 0.5
        procBonDopriPovr = 1.2

        ' Adding 11.111% of the excess grosses up a 10% tax, because 10% of 1.11111 times x is
        ' about 0.11111 times x.
        rezultprocbbonusi = 11.111

        procdodeth = 10

        minatpla = 14500

        t_prevozar = 8228
        t_dnevnicar = 19160

        iznosBonDopriPIO = t_dnevnicar * procBonDopriPIO / 100
        iznosBonDopriZoden = t_dnevnicar * procBonDopriZoden / 100
        iznosBonDopriNezvrab = t_dnevnicar * procBonDopriNezvrab / 100
        iznosBonDopriPovr = t_dnevnicar * procBonDopriPovr / 100
        zbirprocdod = procBonDopriPIO + procBonDopriZoden + procBonDopriNezvrab + procBonDopriPovr
        ' 100 minus 28 gives 72, so this is 0.72.
        rezultbrutonetodohzajavapri = (100 - zbirprocdod) / 100

        vkupenneto = CDbl(Me.t_Neto.Value)

        ' The warning is shown only while no activity type is chosen. It does not stop the
        ' calculation.
        If vkupenneto < 14500 And Me.c_VrstaDejnost.Value = Nothing Then
            MsgBox("Минимална плата во РМ е 14,500 ден. Ако пишувате помала мин плата на Вработен го кршите законот за мин. плата!", MsgBoxStyle.Information, "ВНИМАНИЕ !!!!")
        End If

        ' For a net of 20000: the excess is 11772, plus 11.111% of it (1307.99) gives 21307.99,
        ' and 21307.99 / 0.72 is about 29594.43. t_Bruto_Leave turns this back into 20000.
        If vkupenneto > t_prevozar Then
            diffbbonusi = vkupenneto - t_prevozar
            osnbbonus = diffbbonusi * rezultprocbbonusi / 100
            rezultbrutoetoosnbbonusi = vkupenneto + osnbbonus
            pritbrutod = rezultbrutoetoosnbbonusi / rezultbrutonetodohzajavapri

            Me.t_Bruto.Value = pritbrutod
        Else

            ' At or below the threshold the contributions are a fixed 5364.80, which is 28% of
            ' 19160, so a net of 8000 gives a gross of 13364.80.
            Me.t_Bruto.Value = vkupenneto + iznosBonDopriPIO + iznosBonDopriZoden + iznosBonDopriNezvrab + iznosBonDopriPovr
        End If
    End Sub


    ''' <summary>
    ''' Codes 0047, 0041 and 0057 label t_procent in hours. Every other code labels it as a
    ''' percentage.
    ''' </summary>
    Private Sub c_VidStaz_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_VidStaz.Leave
        If c_VidStaz.Value = "0047" Then
            lbl_proc.Text = "Часа"
        ElseIf c_VidStaz.Value = "0041" Then
            lbl_proc.Text = "Часа"
        ElseIf c_VidStaz.Value = "0057" Then
            lbl_proc.Text = "Часа"
        Else
            lbl_proc.Text = "%"
        End If
    End Sub

    ''' <summary>
    ''' The editor button empties the combo, so an optional code can be cleared.
    ''' </summary>
    Private Sub c_pddOrgan_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_pddOrgan.EditorButtonClick
        Me.c_pddOrgan.Value() = Nothing
    End Sub

    Private Sub C_BolOrgan_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles C_BolOrgan.EditorButtonClick
        Me.C_BolOrgan.Value() = Nothing
    End Sub

    ''' <summary>
    ''' Clearing the activity type turns the minimum-wage warnings in both Leave handlers back on.
    ''' </summary>
    Private Sub c_VrstaDejnost_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles c_VrstaDejnost.EditorButtonClick
        Me.c_VrstaDejnost.Value() = Nothing
    End Sub

    ''' <summary>
    ''' Inverse of t_Neto_Leave: it derives the net from the entered gross with the same rates and
    ''' threshold.
    ''' </summary>
    Private Sub t_Bruto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Bruto.Leave
        ' Exceptions are swallowed without a message, which leaves t_Neto unchanged.
        Try
            Dim t_prevozar, difbrutoNeoa, difbrutoNeto, zbirdodback As Double
            Dim procBonDopriPIO, procBonDopriZoden, procBonDopriNezvrab, procBonDopriPovr As Double
            Dim iznosBonDopriPIO, iznosBonDopriZoden, iznosBonDopriNezvrab, iznosBonDopriPovr, procdodeth As Double
            Dim rezultbrutonetodohzajavapribK, rezultprocos As Double
            Dim rezultprocbbonusi As Double
            Dim vkupenbruto As Double


            procBonDopriPIO = 18.8
            procBonDopriZoden = 7.5
            procBonDopriNezvrab = 0.5
            procBonDopriPovr = 1.2


            rezultprocbbonusi = 11.111

            procdodeth = 10

            t_prevozar = 8228

            vkupenbruto = CDbl(Me.t_Bruto.Value)

            ' The warning is shown only while no activity type is chosen, and it does not stop the
            ' calculation.
            If vkupenbruto < 21000 And Me.c_VrstaDejnost.Value = Nothing Then
                MsgBox("Минимална плата во РМ е 14,500 ден. Ако пишувате помала мин плата на Вработен го кршите законот за мин. плата!", MsgBoxStyle.Information, "ВНИМАНИЕ !!!!")
            End If


            iznosBonDopriPIO = vkupenbruto * procBonDopriPIO / 100
            iznosBonDopriZoden = vkupenbruto * procBonDopriZoden / 100
            iznosBonDopriNezvrab = vkupenbruto * procBonDopriNezvrab / 100
            iznosBonDopriPovr = vkupenbruto * procBonDopriPovr / 100
            zbirdodback = iznosBonDopriPIO + iznosBonDopriZoden + iznosBonDopriNezvrab + iznosBonDopriPovr
            difbrutoNeoa = vkupenbruto - zbirdodback
            ' This is the amount left after contributions, minus the 8228 threshold. The 10% tax
            ' applies only to this excess.
            difbrutoNeto = difbrutoNeoa - t_prevozar
            ' Below the 8228 threshold no tax is due and the contributions are 28% of the 19160
            ' base, as t_Neto_Leave adds them.
            If difbrutoNeto < 0 Then
                Me.t_Neto.Value = vkupenbruto - (procBonDopriPIO + procBonDopriZoden + procBonDopriNezvrab + procBonDopriPovr) * 19160 / 100
                Exit Sub
            End If
            rezultprocos = difbrutoNeto * procdodeth / 100
            ' The total deduction is the tax plus the 28% contributions.
            rezultbrutonetodohzajavapribK = (rezultprocos + zbirdodback)
            ' For a gross of 29594.42: 28% = 8286.44, the remainder is 21307.98, the excess is
            ' 13079.98, and 10% of it = 1308.00. So the net is 29594.42 - 9594.44 = 20000
            ' (rounded).
            Me.t_Neto.Value = vkupenbruto - rezultbrutonetodohzajavapribK

        Catch ex As Exception

        End Try

    End Sub


End Class
