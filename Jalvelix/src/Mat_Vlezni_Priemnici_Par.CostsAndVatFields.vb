' Fills the cost-account pickers of the Mat_Vlezni_Priemnici_Par form and keeps its cost,
' VAT-base, 669 and due-date fields consistent as the user edits them. Each mbush_cmb_ routine
' queries MySQL into a DataSet and binds it to an Infragistics combo. The add buttons open
' Mat_Kat_Kupuvac_Par and then rerun the matching loader. Leave and ValueChanged handlers chain
' recalculations: a VAT amount yields its base, the bases feed _Kalkulo_Nab_Vrednost_BezDDV, and
' that routine colours the total and calls kontrola for the remaining difference. With Option
' Compare Text, string comparisons here ignore case, so llojforme = "insert" also matches
' "Insert".
Option Compare Text

Imports MySql.Data.MySqlClient


Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills cmb_osiguruvanje from the database and ends by attaching an IComboFilter over the
    ''' EMRI column.
    ''' </summary>
    Sub mbush_cmb_Osiguruvanje()
        Dim sSQL As String
        ' Both query branches alias their columns to Anal_konto, Anal_Emri and EMRI, so the
        ' binding below works whichever source is chosen. Setting 0 reads analytic accounts whose
        ' codes start with 220, 1009 or 102; any other value reads klient rows whose Klient_KD is
        ' not R.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' OR konplan_anal.Anal_konto like '1009%' OR konplan_anal.Anal_konto like '102%'"
        Else
            sSQL = "  SELECT klient.Klient_Konto_Sub as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient  WHERE klient.Klient_KD <> 'R' "
        End If

        Dim dsmagacin As New DataSet
        Try

            ' The Using block closes the connection when filling ends or fails. The DataSet is
            ' declared outside it so the combo can still bind to it afterwards.
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            dsmagacin.Clear()
            da = New MySqlDataAdapter(sSQL, conn)

            da.Fill(dsmagacin, "TABELA")
            End Using

        Catch ex As Exception
            ' On failure the error is shown and the combo is left as it was.
            MsgBox(ex.ToString)
            Exit Sub

        End Try

        ' Columns 0 and 1 (code and name) are hidden, leaving the EMRI text, built as code, " - ",
        ' name, as the only visible column, while the combo's value is the account code.
        With cmb_osiguruvanje
            .DataSource = dsmagacin
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True

            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20
        End With

        Dim cmb As New IComboFilter(cmb_osiguruvanje, "EMRI")
    End Sub
    ''' <summary>
    ''' Loads cmb_Drugo with the same query and layout as mbush_cmb_Osiguruvanje, so a change to one
    ''' list's query has to be repeated here if the two lists are to stay alike.
    ''' </summary>
    Sub mbush_cmb_Drugo()
        Dim sSQL As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' OR konplan_anal.Anal_konto like '1009%' OR konplan_anal.Anal_konto like '102%'"
        Else
            sSQL = "  SELECT klient.Klient_Konto_Sub as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient  WHERE klient.Klient_KD <> 'R' "
        End If

        Dim dsmagacin As New DataSet
        Try

            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            Dim da As MySqlDataAdapter
            dsmagacin.Clear()
            da = New MySqlDataAdapter(sSQL, conn)

            da.Fill(dsmagacin, "TABELA")
            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub

        End Try

        With cmb_Drugo
            .DataSource = dsmagacin
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            .DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True

            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20
        End With

        Dim cmb As New IComboFilter(cmb_Drugo, "EMRI")
    End Sub

    ''' <summary>
    ''' Opens the partner form modally in Insert mode. ShowDialog blocks, so the transport list is
    ''' reloaded only after that form closes and sees whatever it changed.
    ''' </summary>
    Private Sub UltraButton4_Click(sender As Object, e As EventArgs) Handles UltraButton4.Click
        Dim frm As New Mat_Kat_Kupuvac_Par
        frm.Lloj_Forme = "Insert"
        frm.t_zemja.Value = "DZ"
        frm.Par_KupDob = "DZ"
        frm.ShowDialog()
        mbush_cmb_Transport()
    End Sub

    Private Sub UltraButton7_Click(sender As Object, e As EventArgs) Handles UltraButton7.Click
        Dim frm As New Mat_Kat_Kupuvac_Par
        frm.Lloj_Forme = "Insert"
        frm.t_zemja.Value = "DZ"
        frm.Par_KupDob = "DZ"
        frm.ShowDialog()
        mbush_cmb_Osiguruvanje()
    End Sub

    Private Sub UltraButton9_Click(sender As Object, e As EventArgs) Handles UltraButton9.Click
        Dim frm As New Mat_Kat_Kupuvac_Par
        frm.Lloj_Forme = "Insert"
        frm.t_zemja.Value = "DZ"
        frm.Par_KupDob = "DZ"
        frm.ShowDialog()
        mbush_cmb_Drugo()
    End Sub


    ''' <summary>
    ''' Each of these three editor-button handlers clears its combo's selection, leaving no account
    ''' chosen.
    ''' </summary>
    Private Sub cmb_transport_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_transport.EditorButtonClick
        cmb_transport.Value = Nothing
    End Sub

    Private Sub cmb_Drugo_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Drugo.EditorButtonClick
        cmb_Drugo.Value = Nothing
    End Sub

    Private Sub cmb_osiguruvanje_EditorButtonClick(sender As Object, e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_osiguruvanje.EditorButtonClick
        cmb_osiguruvanje.Value = Nothing
    End Sub
    ''' <summary>
    ''' Sums only the three cost amounts, for example 100 + 20 + 5 gives 125. The DDV fields wired
    ''' to the handler below trigger this recompute but do not enter the sum.
    ''' </summary>
    Sub mbush_Vkupno_Troshoci()
        Dim Iznos As Double = 0
        Iznos = txt_transport_Iznos.Value + txt_Osig_Iznos.Value + txt_drugo_iznos.Value
        txt_TrosociVkupno.Value = Iznos
    End Sub
    Private Sub txt_transport_Iznos_ValueChanged(sender As Object, e As EventArgs) Handles txt_transport_Iznos.ValueChanged, txt_Osig_Iznos.ValueChanged, txt_drugo_iznos.ValueChanged, txt_Transport_DDV18.ValueChanged, txt_Transport_DDV5.ValueChanged, txt_Osig_Iznos_DDV18.ValueChanged, txt_Osig_Iznos_DDV5.ValueChanged, txt_drugo_iznos_DDV18.ValueChanged, txt_drugo_iznos_DDV5.ValueChanged
        mbush_Vkupno_Troshoci()
    End Sub

    Private Sub cmb_usluga_Leave(sender As Object, e As EventArgs) Handles cmb_usluga.Leave

        ' An empty service turns the combo salmon and stops. A value shorter than three characters
        ' stops without changing the colour.
        If cmb_usluga.Value = Nothing Then
            cmb_usluga.Appearance.BackColor = Color.LightSalmon
            Exit Sub
        End If

        Dim rr As String = CType(cmb_usluga.Value, String)
        If rr.Length < 3 Then
            Exit Sub
        End If

        ' The first three characters must be digits. The warning text follows the language code
        ' from _gjuha, and any code other than mk, sq or tr falls back to the mk text.
        If Not IsNumeric(rr.Substring(0, 3)) Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            cmb_usluga.Appearance.BackColor = Color.LightSalmon
            Exit Sub
        End If

        ' Only in insert mode is the document number rebuilt from the chosen service, so editing
        ' an existing record keeps its number.
        If llojforme = "insert" Then
            txt_BrDok.Value = Krijo_BrojDok("000005", CType(cmb_usluga.Value, String))
        End If

        ' A service starting with 660 shows the 669 fields, and any other prefix zeroes and hides
        ' them. The total is set to 0 after the parts because zeroing txt_6695 and txt_66918
        ' reruns txt_6695_ValueChanged. That handler would otherwise add in txt_6690 and
        ' txt_66910, which are not reset here.
        If rr.Substring(0, 3) = "660" Then
            lbl6695.Visible = True
            txt_6695.Visible = True
            txt_66918.Visible = True
            lbl66918.Visible = True
            txt_669vk.Visible = True
            lbl669vk.Visible = True
        Else
            txt_6695.Value = 0
            txt_66918.Value = 0
            txt_669vk.Value = 0
            lbl6695.Visible = False
            txt_6695.Visible = False
            txt_66918.Visible = False
            lbl66918.Visible = False
            txt_669vk.Visible = False
            lbl669vk.Visible = False
        End If

        cmb_usluga.Appearance.BackColor = Color.White

    End Sub


    Private Sub txt_6695_ValueChanged(sender As Object, e As EventArgs) Handles txt_6695.ValueChanged, txt_66918.ValueChanged, txt_6690.ValueChanged, txt_66910.ValueChanged
        ' The total is the four 669 parts, the sum that krijo_Nalog_DDVMK debits to the 660 cost
        ' and credits to 669000.
        txt_669vk.Value = txt_66918.Value + txt_6695.Value + txt_66910.Value + txt_6690.Value
    End Sub

    ''' <summary>
    ''' Payment term and due date hold one value two ways. A numeric term of 30 sets the due date 30
    ''' days after cmb_data, and cmb_datado_Leave turns a typed due date back into the day count. A
    ''' non-numeric term is reset to 0, which puts the due date on the document date.
    ''' </summary>
    Private Sub txt_rokplacanje_Leave(sender As Object, e As EventArgs) Handles txt_rokplacanje.Leave
        If IsNumeric(txt_rokplacanje.Value) Then
            Dim Data1 As Date
            Dim Data2 As Date
            Data1 = cmb_data.Value
            Data2 = Data1.AddDays(txt_rokplacanje.Value)
            cmb_datado.Value = Data2
        Else
            txt_rokplacanje.Value = 0
            Dim D As Date = CType(cmb_data.Value, Date)
            cmb_datado.Value = D.AddDays(txt_rokplacanje.Value)
        End If
    End Sub

    ''' <summary>
    ''' Counts whole days between the two dates, ignoring time of day. A due date before the
    ''' document date gives a negative term.
    ''' </summary>
    Private Sub cmb_datado_Leave(sender As Object, e As EventArgs) Handles cmb_datado.Leave
        Dim Data1 As Date
        Dim Data2 As Date
        Data1 = CType(cmb_data.Value, Date)
        Data2 = CType(cmb_datado.Value, Date)
        txt_rokplacanje.Value = DateDiff(DateInterval.Day, Data1.Date, Data2.Date)
    End Sub
    ''' <summary>
    ''' Derives the 5% base from its VAT: VAT 5 gives 5 / 5 * 100 = 100 before rumb. Zero or
    ''' negative VAT sets the base to 0. Any conversion error is swallowed, so the totals are still
    ''' recalculated.
    ''' </summary>
    Private Sub txt_Pren_DDV_5_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_5.Leave
        Try
            If txt_Pren_DDV_5.Value > 0 Then
                txt_Osn_5.Value = rumb(((txt_Pren_DDV_5.Value / 5) * 100))
            Else
                txt_Osn_5.Value = 0
            End If
        Catch ex As Exception

        End Try

        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    ''' <summary>
    ''' Same derivation at 10%: VAT 25 gives 25 / 10 * 100 = 250.
    ''' </summary>
    Private Sub txt_Pren_DDV_10_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV_10.Leave
        Try
            If txt_Pren_DDV_10.Value > 0 Then
                txt_Osn_10.Value = rumb(((txt_Pren_DDV_10.Value / 10) * 100))
            Else
                txt_Osn_10.Value = 0
            End If
        Catch ex As Exception

        End Try


        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub

    ''' <summary>
    ''' Same derivation at 18%: VAT 18 gives a base of 100, and VAT 9 gives 50.
    ''' </summary>
    Private Sub txt_Pren_DDV18_Leave(sender As Object, e As EventArgs) Handles txt_Pren_DDV18.Leave
        Try
            If txt_Pren_DDV18.Value > 0 Then
                txt_Osn_18.Value = rumb(((txt_Pren_DDV18.Value / 18) * 100))
            Else
                txt_Osn_18.Value = 0
            End If
        Catch ex As Exception

        End Try

        _Kalkulo_Nab_Vrednost_BezDDV()
    End Sub
    ''' <summary>
    ''' Colours the net total green only when the invoice amount equals all three bases plus all
    ''' three VAT amounts exactly, compared as Double values. A rounding difference from rumb
    ''' therefore leaves it salmon, and kontrola then shows that difference.
    ''' </summary>
    Sub _Kalkulo_Nab_Vrednost_BezDDV()
        txt_Nab_VredBezDDV.Value = txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value

        If txt_IznosFaktura.Value = (txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value + txt_Pren_DDV_5.Value + txt_Pren_DDV_10.Value + txt_Pren_DDV18.Value) Then
            txt_Nab_VredBezDDV.Appearance.BackColor = Color.LightGreen
        Else
            txt_Nab_VredBezDDV.Appearance.BackColor = Color.LightSalmon
        End If
        kontrola()
    End Sub
    ''' <summary>
    ''' Shows what is left of the invoice after bases and VAT. An invoice of 1180 with base 1000 and
    ''' VAT 180 leaves 0, while an invoice of 1200 leaves 20.
    ''' </summary>
    Sub kontrola()
        txt_kontrola.Value = txt_IznosFaktura.Value - (txt_Osn_5.Value + txt_Osn_10.Value + txt_Osn_18.Value + txt_Pren_DDV_5.Value + txt_Pren_DDV_10.Value + txt_Pren_DDV18.Value)
    End Sub

End Class
