Option Compare Text
Imports MySql.Data.MySqlClient
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Imports BarcodeLib
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Partial Public Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn

    Public Property Par_Firma As Integer
    Public Property Par_Baranje As Integer
    Public Property Par_llojforme As String
    Public Property Par_Data As Date
    Public Property Par_DataValuta As Date
    Public Property Par_TipObrazec As String

    Private Sub plt_Buxhet_elkNalozi_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Order matters: mbush_tedhenat fills the VF_ fields and binds C_Smetka, and both are used
        ' below.
        mbush_tedhenat()
        mbush_Konta()
        mbush_Fillim()

        '***************************** SHFAQE FORMAT TEFORMES SIPAS OBRAZECIT ******************
        RreguloFormenSipas_Obrazec(Par_TipObrazec)

        ' This needs at least one account row bound by mbush_tedhenat.
        C_Smetka.SelectedIndex = 0
        t_naziv.Text = VF_Emri & " - " & VF_Mesto
        t_podprograma.Text = VF_Programa
        t_danocenProj.Text = VF_EDB
        ' The field layout was fixed once from Par_TipObrazec, and the recipient picker branches
        ' on this value. Editing it would leave the layout and the picker out of step.
        v_VidObrazec.ReadOnly = True

        mBUSH_fIRMA_TEdHENAT()

        '' *************** NDRYSHIMI I MESIMIT  *********************************
        If Par_llojforme = "Update" AndAlso DG.Rows.Count > 0 Then

            ' Column 6 of the first grid row holds the date passed on. The row exists because
            ' mbush_Fillim already filled the grid in Update mode.
            Dim dat As Date = DG.Item(6, 0).Value
            Ndro_Datum(dat, v_Datum.Value, v_DatumValuta.Value, v_VidObrazec.Value, v_Baranjebr.Value, My.Settings.Prg_SystemAktivFirma)
            Ndro_Datumvaluta(dat, v_DatumValuta.Value, v_VidObrazec.Value, v_Baranjebr.Value, My.Settings.Prg_SystemAktivFirma)


            ' The grid is filled a second time, after the two date calls.
            mbush_DG()
            '********************************************************************************
        End If

    End Sub


    Dim VF_ActiveZiro As String
    Dim VF_ActiveDepo As String
    ' The active firm's data from plt_firma, filled by mbush_tedhenat.
    Dim VF_ID As Integer
    Dim VF_EDB As String
    Dim VF_Ziro1 As String
    Dim VF_Ziro2 As String
    Dim VF_Ziro3 As String
    Dim VF_Depo1 As String
    Dim VF_Depo2 As String
    Dim VF_Depo3 As String
    Dim VF_Emri As String
    Dim VF_Programa As String
    Dim VF_RKB As String
    Dim VF_Razdel As String
    Dim VF_Mesto As String

    Public Sub mbush_tedhenat()
        Dim DTVendi As DataTable = New DataTable


        Dim sqll As String

        DTVendi.Clear()

        ' Fields below are read by position, so this column order must not change. Giro accounts
        ' are at 2, 4 and 6, and the matching depositor banks are at 3, 5 and 7.
        sqll = " SELECT Firma_ID, Firma_EDB, Firma_Ziro1, Firma_Depo1, Firma_Ziro2, Firma_Depo2, Firma_Ziro3, " & _
            "Firma_Depo3, Firma_Emri, Firma_G_Programa, Firma_G_RKB, Firma_G_Identif, Firma_G_Razdel, Firma_G_TrzorSmetka, Firma_Mesto" & _
            " FROM plt_firma  " & _
            "WHERE plt_firma.Firma_ID = " & My.Settings.Prg_SystemAktivFirma

        Dim ConnectioDB As New MySqlConnection(sqlserver)
        Try
            ConnectioDB.Open()
            Dim CommanDB As New MySqlCommand
            Dim DAVendi As MySqlDataAdapter = New MySqlDataAdapter(sqll, ConnectioDB)

            DAVendi.Fill(DTVendi)


            Dim t_Smetki As New DataTable("Smetki")
            t_Smetki.Columns.Add("ID", GetType(String))
            t_Smetki.Columns.Add("Smetka", GetType(String))

            ' The IDs 1 to 3 must match the cases in Lexo_Active. Empty slots are skipped, so the
            ' list can have gaps, for example only 1 and 3.
            If (DTVendi.Rows(0).Item(2) = Nothing) Then

            Else
                t_Smetki.Rows.Add(1, DTVendi.Rows(0).Item(2))
            End If

            If (IsDBNull(DTVendi.Rows(0).Item(4)) OrElse DTVendi.Rows(0).Item(4) = Nothing) Then

            Else
                t_Smetki.Rows.Add(2, DTVendi.Rows(0).Item(4))
            End If

            If (IsDBNull(DTVendi.Rows(0).Item(6)) OrElse DTVendi.Rows(0).Item(6) = Nothing) Then

            Else
                t_Smetki.Rows.Add(3, DTVendi.Rows(0).Item(6))
            End If


            VF_ID = DTVendi.Rows(0).Item(0)
            VF_EDB = DTVendi.Rows(0).Item(1)
            VF_Ziro1 = DTVendi.Rows(0).Item(2)
            VF_Ziro2 = DTVendi.Rows(0).Item(4).ToString
            VF_Ziro3 = DTVendi.Rows(0).Item(6).ToString
            VF_Depo1 = DTVendi.Rows(0).Item(3)
            VF_Depo2 = DTVendi.Rows(0).Item(5).ToString
            VF_Depo3 = DTVendi.Rows(0).Item(7).ToString

            VF_Emri = DTVendi.Rows(0).Item(8)
            VF_Programa = DTVendi.Rows(0).Item(9)
            VF_RKB = DTVendi.Rows(0).Item(10)
            VF_Identif = DTVendi.Rows(0).Item(11)
            VF_Razdel = DTVendi.Rows(0).Item(12)
            VF_TrezorSmetka = DTVendi.Rows(0).Item(13)
            ' Until the combo is left, slot 1 is taken as the active account.
            VF_ActiveZiro = DTVendi.Rows(0).Item(2)
            VF_ActiveDepo = DTVendi.Rows(0).Item(3)
            VF_Mesto = DTVendi.Rows(0).Item(14)
            ConnectioDB.Close()

            C_Smetka.DataSource = t_Smetki
            C_Smetka.ValueMember = "ID"
            C_Smetka.DisplayMember = "Smetka"
            C_Smetka.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default


        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            ConnectioDB.Dispose()
        End Try
    End Sub


    Sub Lexo_Active()

        ' A value outside 1 to 3 keeps the previously active account.
        If C_Smetka.Value = 1 Then
            VF_ActiveZiro = VF_Ziro1
            VF_ActiveDepo = VF_Depo1
        End If
        If C_Smetka.Value = 2 Then
            VF_ActiveZiro = VF_Ziro2
            VF_ActiveDepo = VF_Depo2
        End If
        If C_Smetka.Value = 3 Then
            VF_ActiveZiro = VF_Ziro3
            VF_ActiveDepo = VF_Depo3
        End If

    End Sub


    Private Sub C_Smetka_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_Smetka.Leave
        Lexo_Active()
        ' The three header boxes are rewritten from the firm fields, which replaces any manual
        ' edits.
        t_naziv.Text = VF_Emri & " - " & VF_Mesto
        t_podprograma.Text = VF_Programa
        t_danocenProj.Text = VF_EDB

    End Sub


    ''' <summary>
    ''' Pads on the left with zeros, so (5, "42") gives "00042". Longer input is returned unchanged.
    ''' </summary>
    Public Function LeadZero(ByVal gjatsia As Integer, ByVal numri As String) As String
        Return numri.ToString.PadLeft(gjatsia, "0"c)
    End Function

    ''' <summary>
    ''' Left-aligns and pads on the right with spaces, so (5, "AB") gives "AB   ". Longer text is
    ''' not truncated.
    ''' </summary>
    Public Function SpaceMbastext(ByVal gjatsia As Integer, ByVal teksti As String) As String
        Return String.Format("{0,-" & gjatsia & "}", teksti)
    End Function



    Private Sub btn_Prihodno_Click(sender As System.Object, e As System.EventArgs)
        t_celdoznaka.Text = SpaceMbastext(50, t_naziv.Text)
    End Sub

    '**************** konto ****************
    Public Sub mbush_Konta()
        Dim sqlg As String

        ' EMRI joins code and name, for example "423 - Name". Hiding columns 0 and 1 below depends
        ' on this column order.
        sqlg = " SELECT Rash_Konto, Rash_KontoIme, CONCAT(Rash_Konto , ' - ' , Rash_KontoIme) as EMRI " & _
            " FROM plt_g_rashkonta "

        Dim DS As New DataSet
        Try

            Using ConnectioDB As New MySqlConnection(sqlserver)
            ConnectioDB.Open()
            Dim CommanDB As New MySqlCommand
            DS.Clear()
            Dim DAView As MySqlDataAdapter = New MySqlDataAdapter(sqlg, ConnectioDB)
            DAView.Fill(DS, "TABELA")
            ConnectioDB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        t_Konto.DataSource = DS
        t_Konto.DataMember = ""
        t_Konto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.MultiBand
        t_Konto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        t_Konto.ValueMember = "Rash_Konto"
        t_Konto.DisplayMember = "EMRI"
        t_Konto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Only the combined EMRI text is shown, while the value stays Rash_Konto.
        t_Konto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        t_Konto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        t_Konto.DisplayLayout.Bands(0).Columns(2).Width = 450
        t_Konto.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        t_Konto.MaxDropDownItems = 20
    End Sub

    Private Sub UltraButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()

    End Sub



    Public Sub mbush_Fillim()

        ' Option Compare Text makes these matches case-insensitive. Values other than Insert and
        ' Update leave every field untouched.
        Select Case Par_llojforme
            Case "Insert"

                '**********************************
                v_Baranjebr.Value = Par_Baranje
                v_Datum.Value = Par_Data
                v_DatumValuta.Value = Par_DataValuta
                v_VidObrazec.Value = Par_TipObrazec


            Case "Update"


                v_Baranjebr.Value = Par_Baranje
                v_Datum.Value = Par_Data
                v_DatumValuta.Value = Par_DataValuta
                v_VidObrazec.Value = Par_TipObrazec

                ' Only Update mode fills the grid, computes the control sum and calls
                ' BoniReadOnly.
                mbush_DG()

                mbush_KontrolnaSuma()
                BoniReadOnly()

        End Select

    End Sub

    ''' <summary>
    ''' This only switches visibility on the fields named in each case. Fields hidden here are never
    ''' shown again, so it relies on running once on a fresh form. A type code not listed keeps the
    ''' designer layout, except that the EDB pair stays hidden.
    ''' </summary>
    Public Sub RreguloFormenSipas_Obrazec(ByVal tipobr As String)

        l_t_EDB.Visible = False
        t_danocenProj.Visible = False

        Select Case tipobr
            Case "60"
                l_P_EDB.Visible = True
                p_DanBroj.Visible = True

                l_P_uplatsmet.Visible = False
                p_UplatSmetka.Visible = False
                l_P_prihodsmetka.Visible = False
                p_Prihodnasmetka.Visible = False
                l_P_PodPrograma.Visible = False
                p_Podprogram.Visible = False
                l_P_LicKart.Visible = False
                p_LicnaKarta.Visible = False

                l_t_EDB.Visible = False
                t_danocenProj.Visible = False
            Case "70"
                l_P_LicKart.Visible = False
                p_LicnaKarta.Visible = False

                p_DanBroj.Visible = True

                l_P_EDB.Visible = True
                l_t_EDB.Visible = False
                t_danocenProj.Visible = False

            Case "80"

                l_P_uplatsmet.Visible = False
                p_UplatSmetka.Visible = False
                l_P_prihodsmetka.Visible = False
                p_Prihodnasmetka.Visible = False
                l_P_PodPrograma.Visible = False
                p_Podprogram.Visible = False

                l_t_EDB.Visible = False
                t_danocenProj.Visible = False
            Case "62"

                l_P_uplatsmet.Visible = False
                p_UplatSmetka.Visible = False
                l_P_prihodsmetka.Visible = False
                p_Prihodnasmetka.Visible = False
                l_P_PodPrograma.Visible = False
                p_Podprogram.Visible = False
                l_P_LicKart.Visible = False
                p_LicnaKarta.Visible = False

                l_t_EDB.Visible = False
                t_danocenProj.Visible = False
            Case "76"

                l_P_EDB.Visible = False
                p_DanBroj.Visible = False
                l_P_LicKart.Visible = False
                p_LicnaKarta.Visible = False

                ' Only type "76" shows the organisation's own tax number (set from VF_EDB at load)
                ' in place of the recipient's.
                l_t_EDB.Visible = True
                t_danocenProj.Visible = True

        End Select


    End Sub


    Private Sub btn_PNazivPrimac_Click(sender As System.Object, e As System.EventArgs) Handles btn_PNazivPrimac.Click

        Dim panelFormo As New plt_Buxhet_UplatniSmetki

        ' Picker source by type: "60" and "80" use "FAK", "70" and "76" use "BUC", and "62" uses
        ' "VRB" (employees), filled through mbush_Primac_VRB. Any other type opens no dialog.
        Select Case v_VidObrazec.Value

            Case "60"
                panelFormo.Par_TipObrazec = "FAK"
                panelFormo.ShowDialog()

                ' Var_Buxhet_Primac_ID is read after the dialog closes. Its default value (0 or
                ' empty) means nothing was picked, and the fields are left alone.
                If (Var_Buxhet_Primac_ID <> Nothing) Then
                    mbush_Primac(Var_Buxhet_Primac_ID)
                    panelFormo.Par_TipObrazec = Nothing
                End If

            Case "70"
                panelFormo.Par_TipObrazec = "BUC"
                panelFormo.ShowDialog()

                If (Var_Buxhet_Primac_ID <> Nothing) Then
                    mbush_Primac(Var_Buxhet_Primac_ID)
                    panelFormo.Par_TipObrazec = Nothing
                End If

            Case "80"
                panelFormo.Par_TipObrazec = "FAK"
                panelFormo.ShowDialog()

                If (Var_Buxhet_Primac_ID <> Nothing) Then
                    mbush_Primac(Var_Buxhet_Primac_ID)
                    panelFormo.Par_TipObrazec = Nothing
                End If

            Case "62"
                panelFormo.Par_TipObrazec = "VRB"
                panelFormo.ShowDialog()

                If (Var_Buxhet_Primac_ID <> Nothing) Then
                    mbush_Primac_VRB(Var_Buxhet_Primac_ID)
                    panelFormo.Par_TipObrazec = Nothing
                End If

            Case "76"
                panelFormo.Par_TipObrazec = "BUC"
                panelFormo.ShowDialog()

                If (Var_Buxhet_Primac_ID <> Nothing) Then
                    mbush_Primac(Var_Buxhet_Primac_ID)
                    panelFormo.Par_TipObrazec = Nothing
                End If

        End Select
        panelFormo.Dispose()

    End Sub

    Public Sub mbush_Primac_VRB(ByVal PrimacID As Integer)

        ' The employee query pads its columns with literals so that each index matches
        ' mbush_Primac's layout (0 to 13). This lets the same fill code apply. The payment account
        ' and revenue code come out blank, the payment method is fixed at 2, and the employee's
        ' EMBG lands in p_DanBroj.
        Dim sqll As String = " SELECT plt_vraboteni.Vrb_ID, 'VRB', CONCAT(plt_vraboteni.Vrb_Emri, ' ' ,plt_vraboteni.Vrb_Mbiemri), plt_vraboteni.Vrb_Smetka, plt_vraboteni.Vrb_Deponent, '', '', '', '', '', 2, plt_vraboteni.Vrb_Mesto, plt_vraboteni.Vrb_EMBG ,''  FROM plt_vraboteni WHERE plt_vraboteni.Vrb_ID = " & PrimacID

        Try
            Using ConnectioDB As New MySqlConnection(sqlserver)
            Dim DTVendi As DataTable = New DataTable
            ConnectioDB.Open()
            DTVendi.Clear()
            Dim CommanDB As New MySqlCommand
            Dim DAVendi As MySqlDataAdapter = New MySqlDataAdapter(sqll, ConnectioDB)
            DAVendi.Fill(DTVendi)
            ConnectioDB.Close()

            ' Fields are filled only when exactly one row comes back, a NULL column as empty
            ' text. Otherwise they keep their earlier values; an error is shown.
            If DTVendi.Rows.Count = 1 Then
                ' The name is shown as "name - place".
                p_NazivPrimac.Text = DTVendi.Rows(0).Item(2) & " - " & DTVendi.Rows(0).Item(11)
                p_SmetkaPrimac.Text = DTVendi.Rows(0).Item(3).ToString
                p_BankaPrimac.Text = DTVendi.Rows(0).Item(4).ToString
                ' The three parts are joined with no separator, so "123", "45" and "6" give
                ' "123456".
                p_UplatSmetka.Text = DTVendi.Rows(0).Item(5) & DTVendi.Rows(0).Item(6) & DTVendi.Rows(0).Item(7)
                p_Prihodnasmetka.Text = DTVendi.Rows(0).Item(8).ToString
                p_nacin.Value = DTVendi.Rows(0).Item(10)
                p_DanBroj.Text = DTVendi.Rows(0).Item(12).ToString
                p_LicnaKarta.Text = DTVendi.Rows(0).Item(13).ToString
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Sub mbush_Primac(ByVal PrimacID As Integer)

        Dim sqll As String = " SELECT Smetki_ID, Smetki_VidSmetka, Smetki_Primatel, Smetki_ZiroSmetka, Smetki_Banka, Smetki_UplatSmetka1, Smetki_UplatSmetka2, Smetki_UplatSmetka3, Smetki_PrihodnaSifra, Smetki_RashodnaSifra, Smetki_Nacin, Smetki_Mesto, Smetki_EDB, Smetki_LicKarta" & _
            " FROM plt_g_smetkipridones  " & _
            " WHERE Smetki_ID = " & PrimacID

        Try
            Using ConnectioDB As New MySqlConnection(sqlserver)
            Dim DTVendi As DataTable = New DataTable
            ConnectioDB.Open()
            DTVendi.Clear()
            Dim CommanDB As New MySqlCommand
            Dim DAVendi As MySqlDataAdapter = New MySqlDataAdapter(sqll, ConnectioDB)
            DAVendi.Fill(DTVendi)
            ConnectioDB.Close()

            If DTVendi.Rows.Count = 1 Then
                p_NazivPrimac.Text = DTVendi.Rows(0).Item(2) & " - " & DTVendi.Rows(0).Item(11)
                p_SmetkaPrimac.Text = DTVendi.Rows(0).Item(3).ToString
                p_BankaPrimac.Text = DTVendi.Rows(0).Item(4).ToString
                p_UplatSmetka.Text = DTVendi.Rows(0).Item(5) & DTVendi.Rows(0).Item(6) & DTVendi.Rows(0).Item(7)
                p_Prihodnasmetka.Text = DTVendi.Rows(0).Item(8).ToString
                p_nacin.Value = DTVendi.Rows(0).Item(10)
                p_DanBroj.Text = DTVendi.Rows(0).Item(12).ToString
                p_LicnaKarta.Text = DTVendi.Rows(0).Item(13).ToString
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


End Class
