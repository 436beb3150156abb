' Checks the article entry form before saving and keeps its net and gross prices in step with the
' selected tax rate. kontrollo stops at the first field that fails, tints that field LightSalmon
' and returns False; fields it passed on the way are reset to White. DDV_Tarifa looks up the rate
' for the chosen tariff, shows it in lbl_tatim_vlera and sets m_TarifaOK. The price handlers then
' divide by that label's rate. Option Compare Text makes every string comparison here
' case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    Function kontrollo() As Boolean
        Dim isNumber As Boolean

        ' The duplicate-code check runs only when inserting. On edit the article's own code
        ' already exists and would always fail.
        If Lloj_Forme = "Insert" Then
            If Art_ID_Egziston(txt_Bkode.Text) Then
                If _gjuha() = "mk" Then
                    MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                ElseIf _gjuha() = "sq" Then
                    MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical, "KUJDES !!!")
                ElseIf _gjuha() = "tr" Then
                    MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", MsgBoxStyle.Critical, "KUJDES !!!")
                Else
                    MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                End If
                txt_Bkode.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                txt_Bkode.Appearance.BackColor = Color.White
            End If

        End If
        ' Comparing a String to Nothing is also True for an empty string, so blank fields fail
        ' these checks.
        If txt_EdMera.Text = Nothing Then
            txt_EdMera.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_EdMera.Appearance.BackColor = Color.White
        End If

        If txt_Tarifa.Text = Nothing Then
            txt_Tarifa.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_Tarifa.Appearance.BackColor = Color.White
        End If

        If txt_naziv.Text = Nothing Then
            txt_naziv.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_naziv.Appearance.BackColor = Color.White
        End If

        ' In KON or KONX mode the barcode and Sifra are not required. The t_kon fields below must
        ' be numeric instead.
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
        Else
            If txt_Bkode.Text = Nothing Then
                txt_Bkode.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                txt_Bkode.Appearance.BackColor = Color.White
            End If

            If txt_Sifra.Text = Nothing Then
                txt_Sifra.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                txt_Sifra.Appearance.BackColor = Color.White
            End If
            ' With the setting at 0, Sifra must pass IsNumeric. Any other value accepts letters.
            If My.Settings.Prg_Opt_Art_Barcode_Char = 0 Then '0 samo numericka sifra 
                isNumber = IsNumeric(txt_Sifra.Text)
                If isNumber = True Then
                    txt_Sifra.Appearance.BackColor = Color.White
                Else
                    txt_Sifra.Appearance.BackColor = Color.LightSalmon
                    Return False
                End If
            End If
        End If

        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            isNumber = IsNumeric(t_kon_Sifra.Text)
            If isNumber = True Then
                t_kon_Sifra.Appearance.BackColor = Color.White
            Else
                t_kon_Sifra.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
            isNumber = IsNumeric(t_kon_MZ.Value)
            If isNumber = True Then
                t_kon_MZ.Appearance.BackColor = Color.White
            Else
                t_kon_MZ.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
            isNumber = IsNumeric(t_Kon_Boja.Value)
            If isNumber = True Then
                t_Kon_Boja.Appearance.BackColor = Color.White
            Else
                t_Kon_Boja.Appearance.BackColor = Color.LightSalmon
                Return False
            End If

        End If

        ' With Prg_Odluka_NabCeni at 3, every item except those marked "U" (or "u") needs non-zero
        ' planned purchase and sale prices.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            If txt_MatUsl.Value = "U" Then
            Else

                If txt_cena_Plan_Furn.Value = 0 Then
                    txt_cena_Plan_Furn.Appearance.BackColor = Color.LightSalmon
                    Return False
                Else
                    txt_cena_Plan_Furn.Appearance.BackColor = Color.White
                End If
                If txt_cena_Plan_Shit.Value = 0 Then
                    txt_cena_Plan_Shit.Appearance.BackColor = Color.LightSalmon
                    Return False
                Else
                    txt_cena_Plan_Shit.Appearance.BackColor = Color.White
                End If
            End If

        End If

        ' Reached only when every check that applies has passed.
        Return True

    End Function
    ''' <summary>
    ''' Set only by DDV_Tarifa. It tells txt_Tarifa_Leave whether lbl_tatim_vlera holds a fresh
    ''' rate.
    ''' </summary>
    Private m_TarifaOK As Boolean

    Public Sub DDV_Tarifa()
        ' Reset first, so any early exit or exception leaves it False.
        m_TarifaOK = False
        ' When Firma_EdbMK is 0 the rate is forced to 0 and no database lookup is made.
        If My.Settings.Firma_EdbMK = 0 Then
            lbl_tatim_vlera.Text = 0
            m_TarifaOK = True
            Exit Sub
        End If

        If txt_Tarifa.Value = Nothing Then
            txt_Tarifa.Focus()
            txt_Tarifa.Select()
            Exit Sub
        End If

        Dim sSQL As String = " SELECT llojtatimesh.Tatim_Perqin FROM llojtatimesh WHERE llojtatimesh.Tatim_ID = @Tatim_ID"
        Dim dt_dashb As New DataTable

        Dim conDB As MySqlConnection = Nothing
        Try
            conDB = New MySqlConnection(My.Settings.DBConnStr)
            conDB.Open()

            Dim cmd As New MySqlCommand
            Dim dataadap As MySqlDataAdapter

            dt_dashb.Clear()
            dataadap = New MySqlDataAdapter(sSQL, conDB)
            dataadap.SelectCommand.Parameters.AddWithValue("@Tatim_ID", txt_Tarifa.Value)
            dataadap.Fill(dt_dashb)

            conDB.Close()

            ' Exactly one matching row is accepted. Zero or several rows leave the label unchanged
            ' and send focus back to the tariff field.
            If dt_dashb.Rows.Count = 1 Then
                lbl_tatim_vlera.Text = dt_dashb.Rows(0)(0)
                m_TarifaOK = True
            Else
                txt_Tarifa.Focus()
                txt_Tarifa.Select()
                Exit Sub
            End If


        Catch ex As Exception
            ' On a query or connection error the message is shown and m_TarifaOK stays False.
            MsgBox(ex.ToString)
        Finally
            ' Runs on every path, including the early Exit Sub, so the connection is always
            ' released.
            If conDB IsNot Nothing Then conDB.Dispose()
        End Try

    End Sub

    Private Sub txt_Tarifa_Leave(sender As Object, e As EventArgs) Handles txt_Tarifa.Leave
        DDV_Tarifa()
        ' The label text is converted to Double for the call. Prices are recalculated only after a
        ' successful lookup.
        If m_TarifaOK Then Ndro_BezDDV(lbl_tatim_vlera.Text)
    End Sub

    ''' <summary>
    ''' Divides each gross price by 1 plus the rate over 100. For example, with a rate of 18, 118
    ''' becomes 118 / 1.18 = 100. The result is passed to NUmDec2 with 6.
    ''' </summary>
    Public Sub Ndro_BezDDV(ddvja As Double)
        txt_nabCena.Value = NUmDec2(txt_nabCenaSoDDV.Value / ((ddvja / 100) + 1), 6)
        txt_cena_malo.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / ((ddvja / 100) + 1), 6)
        Txt_cenaGolemo.Value = NUmDec2(txt_CenGolemoSoDDV.Value / ((ddvja / 100) + 1), 6)
    End Sub
    Private Sub txt_nabCenaSoDDV_AfterExitEditMode(sender As Object, e As EventArgs) Handles txt_nabCenaSoDDV.AfterExitEditMode
        Try
            ' A zero tariff copies the gross price unchanged. Otherwise the rate comes from
            ' lbl_tatim_vlera, so DDV_Tarifa must have filled it first.
            If txt_Tarifa.Value = 0 Then
                txt_nabCena.Value = txt_nabCenaSoDDV.Value
            Else
                txt_nabCena.Value = NUmDec2(txt_nabCenaSoDDV.Value / ((lbl_tatim_vlera.Text / 100) + 1), 6)
            End If

            ' The positive-rate guard avoids dividing by zero. For example, 123 at an exchange
            ' rate of 61.5 gives 2 in the foreign currency.
            If My.Settings.Prg_Dev_Kurs > 0 Then
                txt_Dev_Nab.Value = NUmDec2(txt_nabCenaSoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Works the other way from the gross-price handler: foreign price times exchange rate gives
    ''' the gross price, and the net price is derived from that. For example, 2 × 61.5 = 123, and at
    ''' a rate of 18 the net price is 123 / 1.18 ≈ 104.237288.
    ''' </summary>
    Private Sub txt_Dev_Nab_AfterExitEditMode(sender As Object, e As EventArgs) Handles txt_Dev_Nab.AfterExitEditMode
        Try
            ' Without a positive exchange rate, edits to the foreign price change nothing else.
            If My.Settings.Prg_Dev_Kurs > 0 Then
                If txt_Tarifa.Value = 0 Then
                    txt_nabCenaSoDDV.Value = NUmDec2(txt_Dev_Nab.Value * My.Settings.Prg_Dev_Kurs, 6)
                    txt_nabCena.Value = txt_nabCenaSoDDV.Value
                Else
                    txt_nabCenaSoDDV.Value = NUmDec2(txt_Dev_Nab.Value * My.Settings.Prg_Dev_Kurs, 6)
                    txt_nabCena.Value = NUmDec2(txt_nabCenaSoDDV.Value / ((lbl_tatim_vlera.Text / 100) + 1), 6)
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

End Class
