Option Compare Text
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Infragistics.Win
Imports Infragistics.Shared
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolbars
Imports Telerik.WinControls.UI.Localization
Imports Telerik.WinControls
Imports Telerik.Reporting
Imports System.Drawing.Printing

Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    Private fakturaZapishana As Boolean

    ''' <summary>
    ''' Fills cmb_7_18 with the revenue accounts, using its own connection.
    ''' </summary>
    Public Sub mbush_cmb_Usluga18_VetUsl()
        Dim cmd As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim dt As DataSet
        Dim sSQL As String
        ' Only analytic accounts whose number starts with 7 are offered. Column order matters
        ' here: the binding below hides columns 0 and 1 and shows column 2, the combined "number -
        ' name" text.
        sSQL = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE " & _
               " konplan_anal.Anal_konto like '7%'"
        dt = New DataSet
        Try
            Dim Conn As New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()

            cmd = New MySqlCommand
            dt.Clear()
            da = New MySqlDataAdapter(sSQL, Conn)
            da.Fill(dt, "TABELA")
            Conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_7_18.DataSource = dt
        cmb_7_18.DataMember = ""
        cmb_7_18.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_7_18.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        ' The selected value is the account number, which is saved as the revenue account for the
        ' 18 rate.
        cmb_7_18.ValueMember = "Anal_konto"
        cmb_7_18.DisplayMember = "EMRI"
        cmb_7_18.DisplayStyle = EmbeddableElementDisplayStyle.Default
        cmb_7_18.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_7_18.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_7_18.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_7_18.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_7_18.MaxDropDownItems = 20
    End Sub

    ''' <summary>
    ''' While the continue button has focus, the override returns False without handling the key, so
    ''' Enter there is not turned into Tab.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If btn_prodolzi.Focused Then
            Exit Function
        End If
        ' Elsewhere Enter moves focus to the next control, and returning True stops the original
        ' Enter from going further. All other keys fall through and return False.
        If keyData = Keys.Enter Then
            SendKeys.Send("{Tab}")
            Return True
        End If
    End Function

    Private Sub btn_prodolzi_Click(sender As Object, e As EventArgs) Handles btn_prodolzi.Click
        ' The checkbox state is stored as 0 or 1 in Mat_FinDok_Out_Clen32.
        Dim clen_32 As Byte = 0
        If chkbox_clen32.Checked = True Then
            clen_32 = 1
        Else
            clen_32 = 0
        End If
        ' When Par_VetUsluga is not 1, up to the first three characters of cmb_ProdMesto
        ' become pr1_Tip, and without a point of sale the check below fails.
        If Par_VetUsluga = 1 Then
            pr1_Tip = ""
        Else
            pr1_Tip = Strings.Left(Convert.ToString(cmb_ProdMesto.Value), 3)
        End If
        ' Validation runs before anything is deleted, so a failed check leaves the stored invoice
        ' untouched.
        If (Par_VetUsluga <> 1 AndAlso pr1_Tip = "") OrElse kontrollo_Stavki() = False Then
            ' The message follows the language code. Any code other than mk, sq or tr falls back
            ' to the Macedonian text.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        ' 663550 is the normal invoice and 663552 the cancelling one. Any other document type does
        ' nothing and the form stays open.
        nalog_Greska = False
        Select Case cmb_vrsta_Dok.Value
            Case "663550"
                ' Old postings and the old header are removed before the new ones are written, so
                ' saving an edited invoice replaces its earlier records instead of adding to them.
                ' Each call opens its own connection and catches its own errors, so a failing step
                ' shows its message; the later steps still run unless the header insert or a
                ' journal line fails.
                Delete_Nagol_Old(Par_OldFID)
                Delete_Findok_Old(Par_OldFID)
                ' Both document types pass 1 as the item count and save under the new FID
                ' Par_FIDNgaStavki, while the deletes above use Par_OldFID.
                incizo_Fin_Dok_Faktura_Out(txt_brdok.Text, Par_FIDNgaStavki, 1, clen_32)
                If Not fakturaZapishana Then Exit Sub
                krijo_Nalog_DDVMK(txt_brdok.Text, Par_FIDNgaStavki)
                If nalog_Greska Then Exit Sub
                PrgTemp_KnigStavki(Par_FIDNgaStavki)
                Me.Close()
            Case "663552"
                Delete_Nagol_Old(Par_OldFID)
                Delete_Findok_Old(Par_OldFID)
                incizo_Fin_Dok_Faktura_Out_Storno(txt_brdok.Text, Par_FIDNgaStavki, 1, clen_32)
                If Not fakturaZapishana Then Exit Sub
                krijo_Nalog_DDVMK_Storno(txt_brdok.Text, Par_FIDNgaStavki)
                If nalog_Greska Then Exit Sub
                PrgTemp_KnigStavki(Par_FIDNgaStavki)
                Me.Close()
        End Select


    End Sub

    ''' <summary>
    ''' Postings are matched on Fin_Stav_pershkrim holding the FID, not on a key column, so every
    ''' Fin_Stav row whose description equals FistavFID is deleted.
    ''' </summary>
    Sub Delete_Nagol_Old(ByVal FistavFID As String)
        Dim sSQL As String
        sSQL = " DELETE FROM Fin_Stav " & _
        " WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"
        Dim cmd As MySqlCommand
        cmd = New MySqlCommand
        Try
            Dim Conn As New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            With cmd
                .CommandText = sSQL
                .Connection = Conn
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)
                .ExecuteNonQuery()
            End With
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Sub Delete_Findok_Old(ByVal FistavFID As String)
        Dim sSQL As String
        sSQL = " DELETE FROM mat_findok_out" & _
        " WHERE Mat_FinDok_Out_FID=@Mat_FinDok_Out_FID"
        Dim cmd As MySqlCommand
        cmd = New MySqlCommand
        Try
            Dim Conn As New MySqlConnection(My.Settings.DBConnStr)
            Conn.Open()
            With cmd
                .CommandText = sSQL
                .Connection = Conn
                .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FistavFID)
                .ExecuteNonQuery()
            End With
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one mat_findok_out row for the invoice from the screen fields. NrDok is an Integer,
    ''' so the document number text passed in must convert to a whole number.
    ''' </summary>
    Sub incizo_Fin_Dok_Faktura_Out(ByVal NrDok As Integer, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal clen32 As Byte)
        Dim VU As Byte = Par_VetUsluga
        Dim prod_mesto As String = ""
        Dim prod_mesto_sub As String = ""
        ' With Par_VetUsluga 0 the point of sale goes to ProdMesto. Otherwise ProdMesto is left
        ' empty and the value goes to ProdMesto_Sub.
        If VU = 0 Then
            ' A missing selection and an empty one are both stored as an empty string.
            If cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "" Then
                prod_mesto = ""
            Else
                prod_mesto = cmb_ProdMesto.Value
            End If
        Else
            prod_mesto = ""
            prod_mesto_sub = cmb_ProdMesto.Value
        End If
        Dim Conn As MySqlConnection
        Dim sSQL As String
        Dim cmd As MySqlCommand
        fakturaZapishana = False
        Try
            Conn = New MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySqlCommand
            ' Parameters are bound by name, so the AddWithValue calls below need not follow this
            ' column order. Both branches must still add every name in the VALUES list.
            sSQL = "INSERT INTO mat_findok_out " & _
                   "( Mat_FinFok_Out_TipDok, " & _
                   " Mat_FinDok_Out_BrDok," & _
                   " Mat_FinDok_Out_DataDok," & _
                   " Mat_FinDok_Out_Dena," & _
                   " Mat_FinDok_Out_DataDO, " & _
                   " Mat_FinDok_Out_Stavki," & _
                   " Mat_FinDok_Out_Plateno," & _
                   " Mat_FinDok_Out_ProdMesto," & _
                   " Mat_FinDok_Out_Kupuvac," & _
                   " Mat_FinDok_Out_Usluga, " & _
                   " Mat_FinDok_Out_UslugaIznos," & _
                   " Mat_FinDok_Out_Clen32," & _
                   " Mat_FinDok_Out_VkupIznos," & _
                   " Mat_FinDok_Out_DDV5," & _
                   " Mat_FinDok_Out_DDV18, " & _
                   " Mat_FinDok_Out_ProdVred5," & _
                   " Mat_FinDok_Out_ProdVred18," & _
                   " Mat_FinDok_Out_FID," & _
                   " Mat_FinDok_Out_BrFakt," & _
                   " Mat_FinDok_Out_UslugaDDV, " & _
                   " Mat_FinDok_Out_VetUsluga," & _
                   " Mat_FinDok_Out_Usluga5," & _
                   " Mat_FinDok_Out_Usluga18," & _
                   " Mat_FinDok_Out_Usluga5konto," & _
                   " Mat_Findok_Out_Usluga18konto," & _
                   " Mat_FinDok_Out_Usluga5ddv," & _
                   " Mat_FinDok_Out_Usluga18ddv," & _
                   " Mat_FinDok_Out_ProdVred5konto," & _
                   " Mat_FinDok_Out_ProdVred18konto," & _
                   " Mat_FinDok_Out_AnalitikaKonto," & _
                   " Mat_FinDok_Out_Opis ," & _
                   " Mat_FinDok_Out_DDV10 ," & _
                   " Mat_FinDok_Out_ProdVred10," & _
                   " Mat_FinDok_Out_Arhiv_Br," & _
                   " Mat_FinDok_Out_ProdVred10konto," & _
                   " Mat_FinDok_Out_ProdVred0konto," & _
                   " Mat_FinDok_Out_ProdVred0," & _
                   " Mat_FinDok_Out_ProdMesto_Sub, " & _
                   " Mat_FinDok_Out_Usluga10ddv ," & _
                   " Mat_FinDok_Out_Usluga10konto ," & _
                   " Mat_Findok_Out_Usluga10 ," & _
                   " Mat_Findok_Out_Usluga0," & _
                   " Mat_FinDok_Out_Usluga0konto  ) " & _
                           " VALUES ( " & _
                           " @Mat_FinFok_Out_TipDok, " & _
                           " @Mat_FinDok_Out_BrDok," & _
                           " @Mat_FinDok_Out_DataDok," & _
                           " @Mat_FinDok_Out_Dena," & _
                           " @Mat_FinDok_Out_DataDO, " & _
                           " @Mat_FinDok_Out_Stavki," & _
                           " @Mat_FinDok_Out_Plateno," & _
                           " @Mat_FinDok_Out_ProdMesto," & _
                           " @Mat_FinDok_Out_Kupuvac," & _
                           " @Mat_FinDok_Out_Usluga, " & _
                           " @Mat_FinDok_Out_UslugaIznos," & _
                           " @Mat_FinDok_Out_Clen32," & _
                           " @Mat_FinDok_Out_VkupIznos," & _
                           " @Mat_FinDok_Out_DDV5," & _
                           " @Mat_FinDok_Out_DDV18, " & _
                           " @Mat_FinDok_Out_ProdVred5," & _
                           " @Mat_FinDok_Out_ProdVred18," & _
                           " @Mat_FinDok_Out_FID," & _
                           " @Mat_FinDok_Out_BrFakt," & _
                           " @Mat_FinDok_Out_UslugaDDV, " & _
                           " @Mat_FinDok_Out_VetUsluga," & _
                           " @Mat_FinDok_Out_Usluga5," & _
                           " @Mat_Findok_Out_Usluga18," & _
                           " @Mat_FinDok_Out_Usluga5konto," & _
                           " @Mat_Findok_Out_Usluga18konto," & _
                           " @Mat_FinDok_Out_Usluga5ddv," & _
                           " @Mat_FinDok_Out_Usluga18ddv," & _
                           " @Mat_FinDok_Out_ProdVred5konto," & _
                           " @Mat_FinDok_Out_ProdVred18konto," & _
                           " @Mat_FinDok_Out_AnalitikaKonto," & _
                           " @Mat_FinDok_Out_Opis ," & _
                           " @Mat_FinDok_Out_DDV10 ," & _
                           " @Mat_FinDok_Out_ProdVred10," & _
                           " @Mat_FinDok_Out_Arhiv_Br," & _
                           " @Mat_FinDok_Out_ProdVred10konto," & _
                           " @Mat_FinDok_Out_ProdVred0konto," & _
                           " @Mat_FinDok_Out_ProdVred0," & _
                           " @Mat_FinDok_Out_ProdMesto_Sub, " & _
                           " @Mat_FinDok_Out_Usluga10ddv ," & _
                           " @Mat_FinDok_Out_Usluga10konto ," & _
                           " @Mat_Findok_Out_Usluga10 ," & _
                           " @Mat_Findok_Out_Usluga0," & _
                           " @Mat_FinDok_Out_Usluga0konto  ) "
            Conn.Open()
            ' When Par_VetUsluga is 1, the amounts from the ProdVredBezDDV fields and the cmb_7_*
            ' accounts go into the Usluga columns. The DDV5, DDV10, DDV18 and ProdVred columns
            ' then get 0 and their account columns an empty string. Any other value stores sales
            ' in the ProdVred columns and the separate service fields in the Usluga columns.
            If Par_VetUsluga = 1 Then
                With cmd
                    .CommandText = sSQL
                    .Connection = Conn
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    ' Dates are sent as yyyy-MM-dd text, which MySQL reads as a date regardless of
                    ' the Windows locale.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format((cmb_data.Value), "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format((cmb_DataDo.Value), "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    ' Every invoice saved here starts with Plateno 0 and UslugaIznos 0.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", prod_mesto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", VU)
                    ' In this branch the sale amounts per rate fill the Usluga columns.
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", txt_ProdVredBezDDV0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", txt_ProdVredBezDDV5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", txt_ProdVredBezDDV10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", txt_ProdVredBezDDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", cmb_7_10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", txt_DDV_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", txt_DDV_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", txt_DDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitika)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", Par_Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", Par_ArhivBr)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", prod_mesto_sub)
                    .ExecuteNonQuery()
                End With
            Else
                With cmd
                    .CommandText = sSQL
                    .Connection = Conn
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format((cmb_data.Value), "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format((cmb_DataDo.Value), "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", prod_mesto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", txt_DDV_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", txt_DDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", txt_ProdVredBezDDV5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", txt_ProdVredBezDDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", VU)
                    ' In this branch the Usluga columns take the separate service amounts,
                    ' accounts and VAT.
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", txt_uslugaIznos0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", txt_uslugaIznos5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", txt_uslugaIznos10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", txt_uslugaIznos18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", cmb_Usluga0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", cmb_Usluga5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", cmb_Usluga10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", cmb_Usluga18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", txt_UslugaDDV5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", txt_UslugaDDV10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", txt_UslugaDDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitika)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", Par_Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", txt_DDV_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", txt_ProdVredBezDDV10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", Par_ArhivBr)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", cmb_7_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", txt_ProdVredBezDDV0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", prod_mesto_sub)
                    .ExecuteNonQuery()
                End With
            End If
            Conn.Close()
            fakturaZapishana = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
