Option Compare Text

Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.Reporting.Drawing
Imports Infragistics.Win
Imports Telerik.WinControls

Partial Public Class plt_Buxhet_elkNalozi
    Inherits System.Windows.Forms.Form

    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    Private NAL_EDB As String
    Private NAL_Ziro1 As String
    Private NAL_Ziro2 As String
    Private NAL_Ziro3 As String
    Private NAL_Depo1 As String
    Private NAL_Depo2 As String
    Private NAL_Depo3 As String
    Private NAL_Emri As String
    Private NAL_Programa As String
    Private NAL_RKB As String
    Private NAL_Identif As String
    Private NAL_Razdel As String
    Private NAL_TrezorSmetka As String
    Private NAL_ActiveZiro As String
    Private NAL_ActiveDepo As String
    Private NAL_Mesto As String

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' While one of these buttons has focus, Enter is left alone so it presses the button.
        ' Anywhere else it is turned into Tab to move to the next field.
        If (btn_izlez.Focused = True) Or (btn_brishi.Focused = True) Or (btn_NovUpis.Focused = True) Or (btn_snimidiskte.Focused = True) Or (btn_stampaj.Focused = True) Then
        ElseIf keyData = Keys.Enter Then
            SendKeys.[Send]("{Tab}")
            Return True
        End If
        ' Nothing in a Boolean function is False, so every key except a converted Enter is
        ' reported as not handled here.
        Return Nothing
    End Function

    Sub mbush_DG()
        ' The grid is cleared before the query runs. If the query or a row fails, its error is
        ' shown, the grid keeps the rows filled before it and the sum below is still recomputed.
        DG.Rows.Clear()
        Dim sqlkomanda11 As String = " SELECT Trz_2SlogRedenBr, Trz_11NazivPrimac, Trz_10SmetkaPrimac, Trz_7CelNaDoznaka, Trz_9Iznos, Trz_ID, Trz_InterenTip, Trz_Datum, Trz_DataValuta  FROM plt_g_trezor WHERE " & _
                                      " plt_g_trezor.Trz_Baranje = @baranje AND plt_g_trezor.Trz_Datum = @datum AND plt_g_trezor.Trz_FirmaID = @firma"

        Try
            Using Sqlkonekcija11 As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            Dim Sqltabela11 As DataTable = New DataTable()
            Sqlkonekcija11.Open()
            Sqltabela11.Clear()
            Dim SqlCmd11 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand(sqlkomanda11, Sqlkonekcija11)
            SqlCmd11.Parameters.AddWithValue("@baranje", v_Baranjebr.Value)
            ' The date is sent as yyyy-MM-dd text so only orders on that calendar day match.
            SqlCmd11.Parameters.AddWithValue("@datum", Format(v_Datum.Value, "yyyy-MM-dd"))
            SqlCmd11.Parameters.AddWithValue("@firma", My.Settings.Prg_SystemAktivFirma)
            Dim Sqldataadapter As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(SqlCmd11)
            Sqldataadapter.Fill(Sqltabela11)
            Sqlkonekcija11.Close()
            If Sqltabela11.Rows.Count > 0 Then
                For i As Integer = 0 To Sqltabela11.Rows.Count - 1
                    DG.Rows.Insert(i)
                    DG.Item(0, i).Value = Sqltabela11.Rows(i).Item(0)
                    DG.Item(1, i).Value = Sqltabela11.Rows(i).Item(1) 'naziv   
                    DG.Item(2, i).Value = Sqltabela11.Rows(i).Item(2) 'smetka   
                    DG.Item(3, i).Value = Sqltabela11.Rows(i).Item(3) 'celdoznaka   
                    DG.Item(4, i).Value = Sqltabela11.Rows(i).Item(4) 'iznos    
                    ' Column 5 holds Trz_ID. DG_CellClick reads it from there to load the full
                    ' order, so it must stay in column 5.
                    DG.Item(5, i).Value = Sqltabela11.Rows(i).Item(5)

                    ' Trz_InterenTip goes to the label, not the grid, so grid column 6 takes item
                    ' 7 and column 7 takes item 8. After the loop the label holds the type of the
                    ' last row listed.
                    l_Int_tip.Text = Sqltabela11.Rows(i).Item(6)

                    DG.Item(6, i).Value = Sqltabela11.Rows(i).Item(7) 'data    
                    DG.Item(7, i).Value = Sqltabela11.Rows(i).Item(8) 'val   

                Next
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        mbush_KontrolnaSuma()
    End Sub

    Sub boniFushatShprazet()
        t_RBR.Text = ""
        c_Datadospevanost.Value = Nothing
        C_Smetka.Value = Nothing
        t_naziv.Text = ""
        t_Konto.Value = ""
        t_podprograma.Text = ""
        t_danocenProj.Text = ""
        t_celdoznaka.Text = ""
        p_SmetkaPrimac.Text = ""
        p_BankaPrimac.Text = ""
        p_NazivPrimac.Text = ""
        p_DanBroj.Text = ""
        p_LicnaKarta.Text = ""
        p_Iznos.Value = 0
        p_UplatSmetka.Text = ""
        p_Prihodnasmetka.Text = ""
        p_Podprogram.Text = ""
        p_nacin.Value = Nothing
        p_Povikuvanje.Text = ""
        ' The order ID is cleared too, so nothing shown afterwards points to a stored order.
        L_TRZ_ID.Text = ""
    End Sub


    ''' <summary>
    ''' Fields are filled only when exactly one row matches. With no match, every field keeps the
    ''' values of the order shown before; a failed query shows its error. A NULL text column (a
    ''' recipient field, say) is shown empty, so the row fills every field.
    ''' </summary>
    Sub mbush_DG_SipasNalogut(ByVal Nalogid As Integer)
        Dim sqlkomanda10 As String = " SELECT Trz_ID, Trz_Baranje, Trz_Datum, Trz_DataValuta, Trz_VidObraz, Trz_2SlogRedenBr, Trz_3EdinSmetkatrz, Trz_4KorSmetka, " & _
                                     "Trz_5Konto, Trz_6Programa, Trz_7CelNaDoznaka, Trz_8Sifra, Trz_9Iznos, Trz_10SmetkaPrimac, Trz_11NazivPrimac,  " & _
                                     "Trz_12PodsmetkaPrimac, Trz_13KontoPrimac, Trz_14ProgramPrimac, Trz_15PovikBr, Trz_16VidObrazec, Trz_17Nacin, " & _
                                     "Trz_18Edb, Trz_19DataDospeanost, Firma_Emri, Firma_EDB FROM plt_g_trezor , plt_firma   WHERE " & _
                                     "plt_g_trezor.Trz_FirmaID = plt_firma.Firma_ID AND Trz_ID= " & Nalogid


        Try
            Using Sqlkonekcija10 As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            Dim Sqltabela10 As DataTable = New DataTable()
            Sqlkonekcija10.Open()
            Sqltabela10.Clear()
            Dim SqlCmd10 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Dim Sqldataadapter As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlkomanda10, Sqlkonekcija10)
            Sqldataadapter.Fill(Sqltabela10)
            Sqlkonekcija10.Close()
            If Sqltabela10.Rows.Count = 1 Then
                t_RBR.Text = Sqltabela10.Rows(0).Item(5)
                ' Indexes follow the SELECT list. 22 is Trz_19DataDospeanost, 23 is Firma_Emri
                ' from the joined plt_firma, 7 is Trz_4KorSmetka and 21 is Trz_18Edb.
                c_Datadospevanost.Value = Sqltabela10.Rows(0).Item(22)
                C_Smetka.Value = Sqltabela10.Rows(0).Item(7)
                t_naziv.Text = Sqltabela10.Rows(0).Item(23).ToString
                t_Konto.Value = Sqltabela10.Rows(0).Item(8)
                t_podprograma.Text = Sqltabela10.Rows(0).Item(9).ToString
                t_celdoznaka.Text = Sqltabela10.Rows(0).Item(10).ToString
                p_SmetkaPrimac.Text = Sqltabela10.Rows(0).Item(13).ToString
                p_NazivPrimac.Text = Sqltabela10.Rows(0).Item(14).ToString
                p_DanBroj.Text = Sqltabela10.Rows(0).Item(21).ToString
                p_Iznos.Value = Sqltabela10.Rows(0).Item(12)
                p_UplatSmetka.Text = Sqltabela10.Rows(0).Item(15).ToString
                p_Prihodnasmetka.Text = Sqltabela10.Rows(0).Item(16).ToString
                p_Podprogram.Text = Sqltabela10.Rows(0).Item(17).ToString
                p_nacin.Value = Sqltabela10.Rows(0).Item(20)
                p_Povikuvanje.Text = Sqltabela10.Rows(0).Item(18).ToString
                L_TRZ_ID.Text = Sqltabela10.Rows(0).Item(0)
            End If
            ' Focus goes back to the grid whether or not a row was found.
            DG.Focus()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub DG_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellClick
        ' Fields are locked before loading, so clicking a row always leaves any open edit.
        BoniReadOnly()
        Try
            If DG.Rows.Count > 0 Then
                ' A row with an empty first column has no stored order behind it, so the fields
                ' are cleared instead of loaded.
                If IsDBNull(DG.Item(0, DG.CurrentRow.Index).Value) = True Or DG.Item(0, DG.CurrentRow.Index).Value = Nothing Then
                    boniFushatShprazet()
                Else
                    mbush_DG_SipasNalogut(DG.Item(5, DG.CurrentRow.Index).Value)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This is the sum of the amount column over all grid rows, for example 150.25 + 49.75 =
    ''' 200.00. With no rows the control keeps its previous value.
    ''' </summary>
    Sub mbush_KontrolnaSuma()
        Dim Suma As Double = 0
        If DG.Rows.Count > 0 Then
            For Brojac As Integer = 0 To DG.Rows.Count - 1
                Suma = Suma + DG.Item(4, Brojac).Value
            Next
            v_KontrolnaSuma.Value = Suma
        End If
    End Sub

    Sub BoniReadOnly()
        Me.t_RBR.ReadOnly = True
        Me.c_Datadospevanost.ReadOnly = True
        Me.C_Smetka.ReadOnly = True
        Me.t_naziv.ReadOnly = True
        Me.t_Konto.ReadOnly = True
        Me.t_podprograma.ReadOnly = True
        Me.t_danocenProj.ReadOnly = True
        Me.t_celdoznaka.ReadOnly = True
        Me.p_SmetkaPrimac.ReadOnly = True
        Me.p_BankaPrimac.ReadOnly = True
        Me.p_NazivPrimac.ReadOnly = True
        Me.p_DanBroj.ReadOnly = True
        Me.p_LicnaKarta.ReadOnly = True
        Me.p_Iznos.ReadOnly = True
        Me.p_UplatSmetka.ReadOnly = True
        Me.p_Prihodnasmetka.ReadOnly = True
        Me.p_Podprogram.ReadOnly = True
        Me.p_nacin.ReadOnly = True
        Me.p_Povikuvanje.ReadOnly = True
        Me.btn_PNazivPrimac.Enabled = False
    End Sub
    Sub BoniReadOnlyFalse()
        ' The ordinal stays read-only even while the other fields are open for entry.
        Me.t_RBR.ReadOnly = True
        Me.c_Datadospevanost.ReadOnly = False
        Me.C_Smetka.ReadOnly = False
        Me.t_naziv.ReadOnly = False
        Me.t_Konto.ReadOnly = False
        Me.t_podprograma.ReadOnly = False
        Me.t_danocenProj.ReadOnly = False
        Me.t_celdoznaka.ReadOnly = False
        Me.p_SmetkaPrimac.ReadOnly = False
        Me.p_BankaPrimac.ReadOnly = False
        Me.p_NazivPrimac.ReadOnly = False
        Me.p_DanBroj.ReadOnly = False
        Me.p_LicnaKarta.ReadOnly = False
        Me.p_Iznos.ReadOnly = False
        Me.p_UplatSmetka.ReadOnly = False
        Me.p_Prihodnasmetka.ReadOnly = False
        Me.p_Podprogram.ReadOnly = False
        Me.p_nacin.ReadOnly = False
        Me.p_Povikuvanje.ReadOnly = False
        Me.btn_PNazivPrimac.Enabled = True
    End Sub
    Private Sub btn_Izmeni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Izmeni.Click
        BoniReadOnlyFalse()
        c_Datadospevanost.Focus()
        c_Datadospevanost.Select()

    End Sub

    ''' <summary>
    ''' Only part of the fields is cleared. Due date, account, name, subprogram, tax project,
    ''' payment account and the order ID keep what was shown.
    ''' </summary>
    Private Sub btn_NovUpis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_NovUpis.Click
        BoniReadOnlyFalse()
        c_Datadospevanost.Focus()
        c_Datadospevanost.Select()

        t_RBR.Text = Nothing
        t_Konto.Text = Nothing
        t_celdoznaka.Text = Nothing
        p_SmetkaPrimac.Text = Nothing
        p_BankaPrimac.Text = Nothing
        p_NazivPrimac.Text = Nothing
        p_DanBroj.Text = Nothing
        p_LicnaKarta.Text = Nothing
        p_Iznos.Value = 0
        p_Prihodnasmetka.Text = Nothing
        p_Podprogram.Text = Nothing
        p_nacin.Value = Nothing
        p_Povikuvanje.Text = Nothing
    End Sub

    Sub mBUSH_fIRMA_TEdHENAT()
        Dim sqlkomanda3 As String = " SELECT Firma_ID, " & "Firma_EDB, " & "Firma_Ziro1, Firma_Depo1, Firma_Ziro2, Firma_Depo2, Firma_Ziro3, Firma_Depo3, Firma_Emri, " & "Firma_G_Programa, Firma_G_RKB, Firma_G_Identif, Firma_G_Razdel, Firma_G_TrzorSmetka, Firma_Mesto " & "FROM plt_firma  WHERE plt_firma.Firma_ID = " & My.Settings.Prg_SystemAktivFirma
        Dim sqlkonekcija3 As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
        Dim Sqltabela3 As DataTable = New DataTable()
        Sqltabela3.Clear()
        Try
            Dim ID As Integer
            sqlkonekcija3.Open()
            Dim SqlCmd3 As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Dim Sqldataadapter3 As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sqlkomanda3, sqlkonekcija3)
            Sqldataadapter3.Fill(Sqltabela3)

            Dim Smetki As DataTable = New DataTable("Smetki")
            Smetki.Columns.Add("ID", GetType(String))
            Smetki.Columns.Add("Smetka", GetType(String))
            ' Only non-empty giro accounts are added. They get fixed IDs 1 to 3 by their slot, so
            ' a gap in slot 2 still leaves slot 3 as ID 3.
            If Sqltabela3.Rows(0).Item(2) = Nothing Then
            Else
                Smetki.Rows.Add(1, Sqltabela3.Rows(0).Item(2))
            End If
            If IsDBNull(Sqltabela3.Rows(0).Item(4)) OrElse Sqltabela3.Rows(0).Item(4) = Nothing Then
            Else
                Smetki.Rows.Add(2, Sqltabela3.Rows(0).Item(4))
            End If
            If IsDBNull(Sqltabela3.Rows(0).Item(6)) OrElse Sqltabela3.Rows(0).Item(6) = Nothing Then
            Else
                Smetki.Rows.Add(3, Sqltabela3.Rows(0).Item(6))
            End If

            ' Rows(0) requires a plt_firma row for the active firm. Without one, the error is
            ' shown in the message box and the NAL_ values are left unchanged.
            ID = (Sqltabela3.Rows(0).Item(0))
            NAL_EDB = (Sqltabela3.Rows(0).Item(1))
            ' Giro and deposit columns alternate in the SELECT: giro at 2, 4 and 6, deposit at 3,
            ' 5 and 7.
            NAL_Ziro1 = (Sqltabela3.Rows(0).Item(2))
            NAL_Ziro2 = (Sqltabela3.Rows(0).Item(4).ToString)
            NAL_Ziro3 = (Sqltabela3.Rows(0).Item(6).ToString)
            NAL_Depo1 = (Sqltabela3.Rows(0).Item(3))
            NAL_Depo2 = (Sqltabela3.Rows(0).Item(5).ToString)
            NAL_Depo3 = (Sqltabela3.Rows(0).Item(7).ToString)
            NAL_Emri = (Sqltabela3.Rows(0).Item(8))
            NAL_Programa = (Sqltabela3.Rows(0).Item(9))
            NAL_RKB = (Sqltabela3.Rows(0).Item(10))
            NAL_Identif = (Sqltabela3.Rows(0).Item(11))
            NAL_Razdel = (Sqltabela3.Rows(0).Item(12))
            NAL_TrezorSmetka = (Sqltabela3.Rows(0).Item(13))
            ' The first giro and deposit account are the active ones by default.
            NAL_ActiveZiro = (Sqltabela3.Rows(0).Item(2))
            NAL_ActiveDepo = (Sqltabela3.Rows(0).Item(3))
            NAL_Mesto = (Sqltabela3.Rows(0).Item(14))
            sqlkonekcija3.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            sqlkonekcija3.Dispose()
        End Try
    End Sub

End Class
