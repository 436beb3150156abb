' Saves one payment order from the entry fields and validates them first. The save button handler
' shortens three text fields to fixed lengths and converts the due date. It then calls kontrollo,
' which marks the first invalid field in light salmon. If the fields are valid, it inserts a new
' order when t_RBR is empty and otherwise updates the existing one keyed by L_TRZ_ID. The form
' type in v_VidObrazec decides which recipient fields are sent. Afterwards the grid is reloaded
' through mbush_DG, the line fields are cleared and focus returns to the due date.
Option Compare Text
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Telerik.ReportViewer.WinForms


Partial Public Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only read in this part of the class: it is passed as the account argument to both
    ''' Insert_Nalog and Update_Nalog, and is Nothing until something assigns it.
    ''' </summary>
    Dim VF_TrezorSmetka As String

    Private Sub btn_smimi_Click(sender As Object, e As EventArgs) Handles btn_smimi.Click
        Dim celperedaca, vidplakjanje, nazivprimac, DatumDospevanost1 As String


        ' Blank text and the bare ".." both mean no due date, so Nothing is sent; any other value
        ' is sent as yyyy-MM-dd, so the fifth of March becomes "YYYY-03-05".
        If c_Datadospevanost.Text = "" Or c_Datadospevanost.Text = ".." Then
            DatumDospevanost1 = Nothing
        Else
            DatumDospevanost1 = Format(CDate(c_Datadospevanost.Value), "yyyy-MM-dd")
        End If


        ' Falls back to 3 when l_Int_tip is empty; otherwise its text is converted implicitly to
        ' Integer.
        Dim levelKazuvanje As Integer
        If l_Int_tip.Text = Nothing Then
            levelKazuvanje = 3
        Else
            levelKazuvanje = l_Int_tip.Text
        End If

        ' The purpose text, call reference and recipient name are cut to 70, 24 and 70 characters,
        ' so an 85-character purpose keeps its first 70. Each shortened value is passed twice in
        ' every save call.
        celperedaca = Me.t_celdoznaka.Text
        If celperedaca.Length > 70 Then
            celperedaca = celperedaca.Substring(0, 70)
        End If

        vidplakjanje = Me.p_Povikuvanje.Text
        If vidplakjanje.Length > 24 Then
            vidplakjanje = vidplakjanje.Substring(0, 24)
        End If

        nazivprimac = Me.p_NazivPrimac.Text
        If nazivprimac.Length > 70 Then
            nazivprimac = nazivprimac.Substring(0, 70)
        End If


        ' Validation runs after the shortening above; if it fails, nothing is saved and only the
        ' focus moves.
        If kontrollo() = True Then


            ' An empty t_RBR means a new order, which gets its sequence number from MaxRedenbr().
            ' A filled t_RBR means an update of that number under L_TRZ_ID.
            If Me.t_RBR.Text = Nothing Then


                ' Types 70, 62 and 76 send p_UplatSmetka, p_Prihodnasmetka and p_Podprogram; types
                ' 60 and 80 send empty strings in their place. A type matching no case saves
                ' nothing, yet the refresh and clearing below still run.
                Select Case v_VidObrazec.Value
                    Case "70"
                        Insert_Nalog(My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                        v_VidObrazec.Value, levelKazuvanje, MaxRedenbr(), VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, _
                        t_podprograma.Text, celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                        p_UplatSmetka.Text, p_Prihodnasmetka.Text, p_Podprogram.Text, vidplakjanje, "70", p_nacin.Value, _
                        p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "62"
                        Insert_Nalog(My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                        v_VidObrazec.Value, levelKazuvanje, MaxRedenbr(), VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, _
                        t_podprograma.Text, celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                        p_UplatSmetka.Text, p_Prihodnasmetka.Text, p_Podprogram.Text, vidplakjanje, v_VidObrazec.Value, p_nacin.Value, _
                        p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "60"
                        Insert_Nalog(My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                        v_VidObrazec.Value, levelKazuvanje, MaxRedenbr(), VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, _
                        t_podprograma.Text, celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                        "", "", "", vidplakjanje, v_VidObrazec.Value, p_nacin.Value, _
                        p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "80"
                        Insert_Nalog(My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                        v_VidObrazec.Value, levelKazuvanje, MaxRedenbr(), VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, _
                        t_podprograma.Text, celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                        "", "", "", vidplakjanje, v_VidObrazec.Value, p_nacin.Value, _
                        p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "76"
                        Insert_Nalog(My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                        v_VidObrazec.Value, levelKazuvanje, MaxRedenbr(), VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, _
                        t_podprograma.Text, celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                        p_UplatSmetka.Text, p_Prihodnasmetka.Text, p_Podprogram.Text, vidplakjanje, "76", p_nacin.Value, _
                        p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                End Select

                ' Only the line fields below are reset. The v_ header fields, t_naziv, C_Smetka,
                ' t_podprograma and p_UplatSmetka keep their values for the next order.
                mbush_DG()
                boniFushatShprazet()
                BoniReadOnlyFalse()
                c_Datadospevanost.Focus()
                c_Datadospevanost.Select()

                ' Clearing t_RBR puts the form back in insert mode, so the next save creates a new
                ' row.
                Me.t_RBR.Text = Nothing
                Me.t_Konto.Text = Nothing
                Me.t_celdoznaka.Text = Nothing
                Me.p_SmetkaPrimac.Text = Nothing
                Me.p_BankaPrimac.Text = Nothing
                Me.p_NazivPrimac.Text = Nothing
                Me.p_DanBroj.Text = Nothing
                Me.p_LicnaKarta.Text = Nothing
                p_Iznos.Value = 0
                Me.p_Prihodnasmetka.Text = Nothing
                Me.p_Podprogram.Text = Nothing
                Me.p_nacin.Value = Nothing
                Me.p_Povikuvanje.Text = Nothing
            Else

                Select Case v_VidObrazec.Value
                    Case "70"
                        Update_Nalog(L_TRZ_ID.Text, My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                                   v_VidObrazec.Value, levelKazuvanje, Me.t_RBR.Text, VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, t_podprograma.Text, _
                                   celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                                   p_UplatSmetka.Text, p_Prihodnasmetka.Text, p_Podprogram.Text, vidplakjanje, "70", p_nacin.Value, _
                                   p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "62"
                        Update_Nalog(L_TRZ_ID.Text, My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                                    v_VidObrazec.Value, levelKazuvanje, Me.t_RBR.Text, VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, t_podprograma.Text, _
                                    celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                                    p_UplatSmetka.Text, p_Prihodnasmetka.Text, p_Podprogram.Text, vidplakjanje, v_VidObrazec.Value, p_nacin.Value, _
                                    p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "60"
                        Update_Nalog(L_TRZ_ID.Text, My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                                    v_VidObrazec.Value, levelKazuvanje, Me.t_RBR.Text, VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, t_podprograma.Text, _
                                    celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                                    "", "", "", vidplakjanje, v_VidObrazec.Value, p_nacin.Value, _
                                    p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "80"
                        Update_Nalog(L_TRZ_ID.Text, My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                                    v_VidObrazec.Value, levelKazuvanje, Me.t_RBR.Text, VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, t_podprograma.Text, _
                                    celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                                    "", "", "", vidplakjanje, v_VidObrazec.Value, p_nacin.Value, _
                                    p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                    Case "76"
                        Update_Nalog(L_TRZ_ID.Text, My.Settings.Prg_SystemAktivFirma, v_Baranjebr.Value, v_Datum.Value, v_DatumValuta.Value, _
                        v_VidObrazec.Value, levelKazuvanje, Me.t_RBR.Text, VF_TrezorSmetka, C_Smetka.Text, t_Konto.Value, t_podprograma.Text, _
                        celperedaca, "000000", p_Iznos.Value, p_SmetkaPrimac.Text, nazivprimac, _
                        p_UplatSmetka.Text, p_Prihodnasmetka.Text, p_Podprogram.Text, vidplakjanje, "76", p_nacin.Value, _
                        p_DanBroj.Text, DatumDospevanost1, NAL_Emri, NAL_Emri, NAL_Mesto, NAL_Mesto, celperedaca, nazivprimac, vidplakjanje)
                End Select

                ' Same follow-up as the insert branch, except that boniFushatShprazet is not
                ' called here.
                mbush_DG()

                BoniReadOnlyFalse()
                c_Datadospevanost.Focus()
                c_Datadospevanost.Select()

                ' Clearing t_RBR ends editing of this row, so the next save inserts rather than
                ' updates it again.
                Me.t_RBR.Text = Nothing
                Me.t_Konto.Text = Nothing
                Me.t_celdoznaka.Text = Nothing
                Me.p_SmetkaPrimac.Text = Nothing
                Me.p_BankaPrimac.Text = Nothing
                Me.p_NazivPrimac.Text = Nothing
                Me.p_DanBroj.Text = Nothing
                Me.p_LicnaKarta.Text = Nothing
                p_Iznos.Value = 0
                Me.p_Prihodnasmetka.Text = Nothing
                Me.p_Podprogram.Text = Nothing
                Me.p_nacin.Value = Nothing
                Me.p_Povikuvanje.Text = Nothing

            End If

        Else
            ' Focus goes to the due date whichever check failed; the failing field is shown by its
            ' salmon background.
            c_Datadospevanost.Focus()
            c_Datadospevanost.Select()
        End If
    End Sub

  
    ''' <summary>
    ''' Reads no cell values itself: it only calls BoniReadOnlyFalse and moves focus to the due
    ''' date.
    ''' </summary>
    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        BoniReadOnlyFalse()
        c_Datadospevanost.Focus()
        c_Datadospevanost.Select()

    End Sub
    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure. Each field that passes is
    ''' reset to white, so fields after the failing one keep their previous colour. Example: with
    ''' t_celdoznaka empty, t_naziv turns white, t_celdoznaka turns salmon and t_Konto is left as it
    ''' was.
    ''' </summary>
    Function kontrollo() As Boolean
        If Me.t_naziv.Text = Nothing Then

            t_naziv.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If
        t_naziv.Appearance.BackColor = Color.White

        If Me.t_celdoznaka.Text = Nothing Then
            t_celdoznaka.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If
        t_celdoznaka.Appearance.BackColor = Color.White

        If Me.t_Konto.Value = Nothing Then
            t_Konto.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If
        t_Konto.Appearance.BackColor = Color.White
        ' Type 80 skips the recipient account check, matching the save handler, which sends no
        ' payer or revenue fields for that type.
        If v_VidObrazec.Value = 80 Then

        Else
            If Me.p_SmetkaPrimac.Text = Nothing Then
                p_SmetkaPrimac.Appearance.BackColor = Color.LightSalmon
                kontrollo = False
                Exit Function
            End If
            p_SmetkaPrimac.Appearance.BackColor = Color.White

        End If

        ' Only the exact text ".." is rejected here; an empty recipient name passes this check.
        If p_NazivPrimac.Text = ".." Then
            p_NazivPrimac.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If
        p_NazivPrimac.Appearance.BackColor = Color.White

        ' Only a zero amount is rejected; any non-zero amount passes.
        If p_Iznos.Value = 0 Then
            p_Iznos.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
            Exit Function
        End If
        p_Iznos.Appearance.BackColor = Color.White

        ' Only ".." fails here, so an empty due date passes and the save handler then sends
        ' Nothing for it. Return False has the same effect as the assign-and-exit pattern above.
        If c_Datadospevanost.Text = ".." Then
            c_Datadospevanost.Appearance.BackColor = Color.LightSalmon
            Return False
        End If
        c_Datadospevanost.Appearance.BackColor = Color.White

        ' Reached only when every check above has passed.
        kontrollo = True
    End Function
End Class
