' Finalises an outgoing invoice and provides the grid and helper routines its form uses. The print
' handler first validates through Kontrollo. In KNIG mode it removes records tied to Par_OldFID,
' reruns _F5KNIG, builds ledger posting rows from dt_nalog_Fin_Mat, inserts them and closes the
' form; any other program type just calls _F5. The grid handlers copy the current row into the A_
' article fields and handle the Delete and F4 keys, and the smaller routines compute a client
' balance, mark item rows paid, confirm exit and find a month's last day. Option Compare Text
' makes every string comparison here case-insensitive, so "knig" would match "KNIG".
Option Compare Text
Imports Jalvelix.Funkcionet_Perbashketa
Imports System.Data
Imports MySql.Data.MySqlClient
Imports BarcodeLib
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinToolbars
Imports Jalvelix.Variables
Imports System.Linq
Imports System.Management

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When Kontrollo reports invalid input, a message in the _gjuha language is shown. Any code
    ''' other than mk, sq or tr falls back to the Macedonian text, and nothing is printed or posted.
    ''' </summary>
    Private Sub Btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Print.Click
        If Kontrollo() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat e dhëna .. ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin.. ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else
            ' The current arrears-print setting is saved here and written back at the end of this
            ' branch, so chk_zaos_dolg only affects this one print run.
            Dim Stari_Zaostanat_Dolg_Per_Faktura As Integer = 0
            Stari_Zaostanat_Dolg_Per_Faktura = My.Settings.Prg_Print_Text_ZaostanatDolg
            My.Settings.Prg_Print_Text_ZaostanatDolg = chk_zaos_dolg.Checked

            ' Only the KNIG program type posts ledger and financial-document records. Every other
            ' type only calls _F5 and leaves the form open.
            If My.Settings.Prg_llojProgrami = "KNIG" Then
                ' CLEN_32 is 1 when chkbox_clen32 is ticked and 0 otherwise. It is passed as the
                ' last argument to whichever incizo_Fin_Dok_Faktura_Out routine runs below.
                Dim CLEN_32 As Byte = 0
                If chkbox_clen32.Checked = True Then
                    CLEN_32 = 1
                Else
                    CLEN_32 = 0
                End If
                ' Records keyed by Par_OldFID are removed before _F5KNIG runs. In the MultiOE path
                ' the same two deletes run again just before the posting loop.
                Delete_Nagol_Old(Par_OldFID)
                Delete_Findok_OUT_Old(Par_OldFID)

                _F5KNIG()
                ' Posting happens only when Prg_Fin_Nalozi is 1. The forms InsertFakturaNOMAT and
                ' updateISPRATNICA skip posting entirely, though the form still closes.
                If My.Settings.Prg_Fin_Nalozi = 1 Then

                    If Par_llojForme = "InsertFakturaNOMAT" Or Par_llojForme = "updateISPRATNICA" Then
                    Else

                        ' With Par_MultiOE = 1, the posting table is created and emptied, and
                        ' _Multi_OE_GetDATA is called. The loop below then reads whatever rows the
                        ' table holds.
                        If Par_MultiOE = 1 Then
                            dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
                            dt_nalog_Fin_Mat.Rows.Clear()

                            Call _Multi_OE_GetDATA()
                            Dim VrednostP As Double = 0
                            Dim VrednostD As Double = 0
                            Dim VrednostZaEviden As Double = 0
                            Dim DP As String = ""
                            Dim Broj_D_Total As Integer = 0
                            Dim Broj_P_Total As Integer = 0

                            Delete_Nagol_Old(Par_OldFID)
                            Delete_Findok_OUT_Old(Par_OldFID)
                            ' Column 0 of each row is its date, column 1 the account, and columns
                            ' 4 and 5 the two amounts. The sequence number passed on is i + 1, so
                            ' the first row is numbered 1.
                            For i = 0 To dt_nalog_Fin_Mat.Rows.Count - 1
                                VrednostP = dt_nalog_Fin_Mat.Rows(i).Item(4)
                                VrednostD = dt_nalog_Fin_Mat.Rows(i).Item(5)
                                Dim datumce As Date = dt_nalog_Fin_Mat.Rows(i).Item(0)
                                VrednostZaEviden = 0
                                DP = ""

                                ' A larger debit column (4) posts the row as "D" and a larger
                                ' credit column (5) as "P". Storno 663552 amounts are negative, so
                                ' both are negated first: P=-100, D=-20 gives 100 > 20, so -100 is
                                ' posted as "D". If both columns are equal, or for any other
                                ' document type, neither branch runs. The row is then posted
                                ' with 0 and "".
                                If Par_TipDok = "663552" Then
                                    If VrednostP * -1 > VrednostD * -1 Then
                                        VrednostZaEviden = VrednostP
                                        DP = "D"
                                    ElseIf VrednostD * -1 > VrednostP * -1 Then
                                        VrednostZaEviden = VrednostD
                                        DP = "P"
                                    End If
                                ElseIf Par_TipDok = "663550" Then
                                    If VrednostP > VrednostD Then
                                        VrednostZaEviden = VrednostP
                                        DP = "D"
                                    ElseIf VrednostD > VrednostP Then
                                        VrednostZaEviden = VrednostD
                                        DP = "P"
                                    End If
                                End If


                                ' Accounts whose first three characters are "120" receive
                                ' cmb_DatumDO as the last argument, and all others receive "". For
                                ' example, account 1200 gets the date and 2400 gets "".
                                ' Substring(0, 3) needs an account of at least three characters.
                                If dt_nalog_Fin_Mat.Rows(i).Item(1).Substring(0, 3) = "120" Then
                                    _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(i).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(i).Item(7), dt_nalog_Fin_Mat.Rows(i).Item(9), i + 1, dt_nalog_Fin_Mat.Rows(i).Item(0), dt_nalog_Fin_Mat.Rows(i).Item(1), dt_nalog_Fin_Mat.Rows(i).Item(2), dt_nalog_Fin_Mat.Rows(i).Item(3), VrednostZaEviden, DP, PrintFID, datumce.Month, datumce.Year, cmb_DatumDO.Value)
                                Else
                                    _Incizo_Nalog_stavka(dt_nalog_Fin_Mat.Rows(i).Item(6), "Излезна Фактура", dt_nalog_Fin_Mat.Rows(i).Item(7), dt_nalog_Fin_Mat.Rows(i).Item(9), i + 1, dt_nalog_Fin_Mat.Rows(i).Item(0), dt_nalog_Fin_Mat.Rows(i).Item(1), dt_nalog_Fin_Mat.Rows(i).Item(2), dt_nalog_Fin_Mat.Rows(i).Item(3), VrednostZaEviden, DP, PrintFID, datumce.Month, datumce.Year, "")
                                End If
                            Next
                            ' A storno document (663552) is recorded through the storno variant.
                            ' Every other type uses the regular outgoing-invoice routine.
                            If Par_TipDok = "663552" Then
                                incizo_Fin_Dok_Faktura_Out_Storno(txt_Br_Dok.Value, PrintFID, 1, CLEN_32)
                            Else
                                incizo_Fin_Dok_Faktura_Out(txt_Br_Dok.Value, PrintFID, 1, CLEN_32)
                            End If
                            ' PrgTemp_KnigStavki runs only after all posting rows and the
                            ' financial document for PrintFID have been written.
                            PrgTemp_KnigStavki(PrintFID)
                        Else
                            ' Without multiple units, posting is delegated entirely to
                            ' _Fin_Posle_Stavki.
                            _Fin_Posle_Stavki()
                        End If
                    End If
                Else
                    ' When ledger posting is off, an invoice whose total is 0 writes no financial
                    ' document at all.
                    If VV_Vkupno.Value = 0 Then
                    Else
                        If Par_TipDok = "663552" Then
                            incizo_Fin_Dok_Faktura_Out_Storno(txt_Br_Dok.Value, PrintFID, 1, CLEN_32)
                        Else
                            incizo_Fin_Dok_Faktura_Out(txt_Br_Dok.Value, PrintFID, 1, CLEN_32)
                        End If

                    End If
                End If
                ' Every KNIG path ends here by closing the form, whether or not anything was
                ' posted.
                Me.Close()
            Else
                _F5()
            End If
            ' This restores the setting saved before the KNIG or _F5 work.
            My.Settings.Prg_Print_Text_ZaostanatDolg = Stari_Zaostanat_Dolg_Per_Faktura
        End If
    End Sub
    ''' <summary>
    ''' Fills and shows the follow-up invoice dialog. The combos are loaded first, then totals are
    ''' recomputed with mat_Shumat_Gjithsej, so the values copied from the VV_ and V_Usl fields are
    ''' current.
    ''' </summary>
    Public Sub _Knig_Posle_Stavki()
        Dim F As New Mat_Izlezni_Fakturi_Par_PosleStavki
        F.mbush_cmb_ProdMesto()
        mat_Shumat_Gjithsej()

        ' With Par_VetUsluga = 0, both the 7_x combos and the Usluga combos are loaded. Otherwise
        ' only the four 7_x combos are loaded.
        If Par_VetUsluga = 0 Then
            Call F.mbush_cmb_7_0()
            Call F.mbush_cmb_7_5()
            Call F.mbush_cmb_7_10()
            Call F.mbush_cmb_7_18()
            Call F.mbush_cmb_Usluga18()
            Call F.mbush_cmb_Usluga5()
            Call F.mbush_cmb_Usluga0()
            Call F.mbush_cmb_Usluga10()
        Else
            Call F.mbush_cmb_7_0()
            Call F.mbush_cmb_7_5()
            Call F.mbush_cmb_7_10()
            Call F.mbush_cmb_7_18()
        End If

        ' When DDVMK is True, the dialog receives the full per-rate breakdown. Otherwise VAT
        ' controls are hidden and the whole total is shown as a single sales value.
        If DDVMK = True Then
            F.cmb_ProdMesto.Value = txt_PR1_konto.Text
            F.cmb_vrsta_Dok.Value = Par_TipDok
            ' mbush_cmb_Kupuvac fills the buyer list before cmb_Kupuvac.Value is assigned, so the
            ' value is set against a loaded list.
            F.mbush_cmb_Kupuvac()
            F.cmb_Kupuvac.Value = txt_Kup_Konto.Text
            F.txt_brdok.Value = txt_Br_Dok.Value
            F.txt_BrFakt.Text = txt_Faktura_BR.Text
            F.cmb_data.Value = cmb_DataOD.Value
            F.txt_rokplacanje.Value = txt_Rok_dena.Value
            F.cmb_DataDo.Value = cmb_DatumDO.Value
            F.txt_IznosFaktura.Value = rumb(VV_Vkupno.Value)

            ' A mixed invoice (Par_VetUsluga = 0) splits goods amounts from the VV_ fields and
            ' service amounts from the V_Usl fields. The other branch moves the V_Usl amounts into
            ' the goods fields and zeroes the service amounts, so the dialog shows service values
            ' in the main columns.
            If Par_VetUsluga = 0 Then
                F.txt_DDV_5.Value = VV_DDV5.Value
                F.txt_DDV_10.Value = VV_DDV10.Value
                F.txt_DDV18.Value = VV_DDV18.Value
                F.txt_ProdVredBezDDV0.Value = VV_Pro0.Value
                F.txt_ProdVredBezDDV5.Value = VV_Pro5.Value
                F.txt_ProdVredBezDDV10.Value = VV_Pro10.Value
                F.txt_ProdVredBezDDV18.Value = VV_Pro18.Value

                F.txt_uslugaIznos5.Value = V_Usl5BezDDV
                F.txt_uslugaIznos18.Value = V_Usl18BEzDDV
                F.txt_uslugaIznos10.Value = V_Usl10BezDDV
                F.txt_uslugaIznos0.Value = V_Usl0BezDDV
                F.txt_UslugaDDV5.Value = V_Usl5DDV
                F.txt_UslugaDDV10.Value = V_Usl10DDV
                F.txt_UslugaDDV18.Value = V_Usl18DDV
                F.Par_VetUsluga = Par_VetUsluga
                F.Par_FIDNgaStavki = PrintFID

                F.cmb_7_5.Value = Par_Kont7_5
                F.cmb_7_10.Value = Par_Kont7_10
                F.cmb_7_18.Value = Par_Kont7_18
                F.cmb_Usluga18.Value = Par_Par_KontU_18
                F.cmb_Usluga5.Value = Par_Par_KontU_5
                F.cmb_Usluga10.Value = Par_Par_KontU_10
                F.cmb_Usluga0.Value = Par_Par_KontU_0
            Else
                F.txt_DDV_5.Value = V_Usl5DDV
                F.txt_DDV_10.Value = V_Usl10DDV
                F.txt_DDV18.Value = V_Usl18DDV

                F.txt_ProdVredBezDDV0.Value = V_Usl0BezDDV
                F.txt_ProdVredBezDDV5.Value = V_Usl5BezDDV
                F.txt_ProdVredBezDDV10.Value = V_Usl10BezDDV
                F.txt_ProdVredBezDDV18.Value = V_Usl18BEzDDV

                F.txt_uslugaIznos5.Value = 0
                F.txt_uslugaIznos18.Value = 0
                F.txt_UslugaDDV5.Value = 0
                F.txt_UslugaDDV18.Value = 0
                F.Par_VetUsluga = Par_VetUsluga
                F.Par_FIDNgaStavki = PrintFID

                F.cmb_7_5.Value = Par_Kont7_5
                F.cmb_7_10.Value = Par_Kont7_10
                F.cmb_7_18.Value = Par_Kont7_18
                F.cmb_7_0.Value = Par_Kont7_0
                F.cmb_Usluga18.Value = Par_Par_KontU_18
                F.cmb_Usluga5.Value = Par_Par_KontU_5
            End If
            ' The dialog is modal. On this DDVMK path the invoice form stays open afterwards,
            ' unlike the other branch, which closes it.
            F.ShowDialog()
        Else

            F.txt_DDV_5.Visible = False
            F.txt_DDV18.Visible = False
            F.txt_ProdVredBezDDV18.Visible = False
            F.cmb_7_18.Visible = False
            F.UltraLabel18.Visible = False
            F.UltraLabel9.Visible = False
            F.UltraLabel10.Visible = False
            F.UltraLabel15.Visible = False
            F.UltraLabel16.Visible = False
            F.UltraLabel11.Text = "Продажна вредност "
            F.UltraLabel17.Visible = False
            F.UltraLabel23.Visible = False
            F.txt_UslugaDDV5.Visible = False
            F.UltraLabel27.Visible = False
            F.cmb_Usluga18.Visible = False
            F.txt_UslugaDDV18.Visible = False
            F.UltraLabel19.Visible = False
            F.UltraLabel20.Visible = False
            F.UltraLabel26.Visible = False
            F.UltraLabel28.Visible = False
            F.txt_uslugaIznos18.Visible = False


            F.cmb_ProdMesto.Value = txt_PR1_konto.Text
            F.cmb_vrsta_Dok.Value = Par_TipDok
            F.mbush_cmb_Kupuvac()
            F.cmb_Kupuvac.Value = txt_Kup_Konto.Text
            F.txt_brdok.Value = txt_Br_Dok.Value
            F.txt_BrFakt.Text = txt_Faktura_BR.Text
            F.cmb_data.Value = cmb_DataOD.Value
            F.txt_rokplacanje.Value = txt_Rok_dena.Value
            F.cmb_DataDo.Value = cmb_DatumDO.Value
            F.txt_IznosFaktura.Value = rumb(VV_Vkupno.Value)
            ' The whole rumb-processed total goes into the 5% net field, the only net field left
            ' visible, and is paired with Par_Kont7_5.
            F.txt_ProdVredBezDDV5.Value = rumb(VV_Vkupno.Value)
            F.Par_VetUsluga = Par_VetUsluga
            F.Par_FIDNgaStavki = PrintFID
            F.cmb_7_5.Value = Par_Kont7_5
            F.ShowDialog()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Debt is the sum of debits minus the sum of credits over the four listed document types for
    ''' this client. With no matching rows SUM yields NULL, and 0 is returned.
    ''' </summary>
    Public Function kthe_Borxhin(ByVal Klient_Id As String) As Double
        Dim S As String
        S = "SELECT (SUM(mat_promet.MatProm_Dolzi) - SUM(mat_promet.MatProm_Pobaruva)) FROM mat_promet WHERE mat_promet.MatProm_Klient = @Klient_Id AND (mat_promet.MatProm_TipDok LIKE '663550' OR mat_promet.MatProm_TipDok LIKE '663660' OR mat_promet.MatProm_TipDok LIKE '663552'  OR mat_promet.MatProm_TipDok LIKE '000005');"

        Dim MatDs As New DataTable

        Try
            ' A new connection is opened for each call and disposed by Using. If the query fails,
            ' the error is shown and MatDs stays empty, so the function returns 0.
            Using MysqlConn As New MySqlConnection(My.Settings.DBConnStr)
            MysqlConn.Open()

            Dim dbComm As New MySqlCommand
            Dim Sqlqer As MySqlDataAdapter
            MatDs.Clear()

            Sqlqer = New MySqlDataAdapter(S, MysqlConn)
            Sqlqer.SelectCommand.Parameters.AddWithValue("@Klient_Id", Klient_Id)

            Sqlqer.Fill(MatDs)

            MysqlConn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' For example, debits of 1500 and credits of 400 across those document types give 1100.
        ' LIKE without wildcards acts as an exact match here.
        If MatDs.Rows.Count > 0 Then
            If IsDBNull(MatDs.Rows(0).Item(0)) Then
                Return 0
            Else
                Return CDbl(MatDs.Rows(0).Item(0))
            End If
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Sets the paid flag on every mat_stavki_out row that matches both the FID and the point of
    ''' sale. If no rows match, nothing changes and no error is raised. Database errors are shown in
    ''' a message box and not passed to the caller.
    ''' </summary>
    Public Sub Stavki_Plateno(ByVal FIDJA As String, ByVal Prodmest As String)
        Try
            Using MySqlConn As New MySqlConnection(My.Settings.DBConnStr)
            Dim dbComm As New MySqlCommand
            Dim Sqlqer As String = "UPDATE mat_stavki_out SET mat_stavki_out.Mat_Stavki_Out_Plateno = 1 WHERE Mat_Stavki_Out_FID = @Mat_Stavki_Out_FID and Mat_Stavki_Out_ProdMesto = @Mat_Stavki_Out_ProdMesto ;"
            MySqlConn.Open()
            With dbComm
                .CommandText = Sqlqer
                .Connection = MySqlConn
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", FIDJA)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Prodmest)
                .ExecuteNonQuery()
            End With
            MySqlConn.Close()
            End Using
        Catch myerror As Exception
            MsgBox(myerror.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Asks, in the _gjuha language, whether to close without saving. Yes closes the form and No
    ''' returns, leaving everything as it was.
    ''' </summary>
    Sub DILEXIT()
        Dim text_prasanje As String = ""
        Dim title_JES_NE As String = ""
        If _gjuha() = "mk" Then
            text_prasanje = "Дали сте сигурни да излезете без снимање на податоците"
            title_JES_NE = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            text_prasanje = "Jeni të sigurtë që dëshironi të mbyllni."
            title_JES_NE = "KUJDES !!!"
        ElseIf _gjuha() = "tr" Then
            text_prasanje = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            title_JES_NE = "DIKKAT !!!"
        Else
            text_prasanje = "Дали сте сигурни да излезете без снимање на податоците"
            title_JES_NE = "ВНИМАНИЕ !!!"
        End If
        Dim vels As DialogResult
        vels = MessageBox.Show(text_prasanje _
                               , title_JES_NE _
                               , MessageBoxButtons.YesNo)
        If vels = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        ElseIf vels = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The A_ fields are refreshed only for rows whose column 4 is numeric and whose column 1 code
    ''' is exactly six characters. Any exception, such as a Nothing code or a missing current row,
    ''' is swallowed so that moving between cells never interrupts the user.
    ''' </summary>
    Private Sub DG_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEnter
        Try
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then
                Dim Sif_Artikal As String = DG.Item(1, DG.CurrentRow.Index).Value
                If Sif_Artikal.Length = 6 Then
                    Grup_Art_Change(DG.CurrentRow.Index)
                End If
            End If
        Catch myerror As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Copies columns 0, 1, 16, 2, 17 and 9 of the given row into the A_ fields. A_Marza is the
    ''' difference A_ProdCena minus A_NabCena, not a percentage; for example, 120 and 100 give 20.
    ''' When the grid has no rows, the same reads run outside the Try, so their exception reaches
    ''' the caller.
    ''' </summary>
    Public Sub Grup_Art_Change(ByVal Row As Integer)
        If DG.Rows.Count > 0 Then
            Try
                Me.A_rbr.Text = DG.Item(0, Row).Value
                Me.A_sifra.Text = DG.Item(1, Row).Value
                Me.A_barkod.Text = DG.Item(16, Row).Value
                Me.A_Naziv.Text = DG.Item(2, Row).Value
                Me.A_NabCena.Value = DG.Item(17, Row).Value
                Me.A_ProdCena.Value = DG.Item(9, Row).Value
                Me.A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
            Catch myerror As Exception
            End Try
        Else
            Me.A_rbr.Text = DG.Item(0, Row).Value
            Me.A_sifra.Text = DG.Item(1, Row).Value
            Me.A_barkod.Text = DG.Item(16, Row).Value
            Me.A_Naziv.Text = DG.Item(2, Row).Value
            Me.A_NabCena.Value = DG.Item(17, Row).Value
            Me.A_ProdCena.Value = DG.Item(9, Row).Value
            Me.A_Marza.Value = A_ProdCena.Value - A_NabCena.Value
        End If

    End Sub
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown
        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete

                        ' Removing a row changes the invoice totals, so mat_Shumat_Gjithsej
                        ' recomputes them straight away.
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()

                    Case Keys.F4
                        ' F4 only acts in column 4. It opens Mat_Kalk_m2 and then reads the shared
                        ' _Opis_Art and _Kol_M2 values that the dialog leaves behind.
                        If DG.CurrentCellAddress.X = 4 Then
                            Dim mydialog As New Mat_Kalk_m2
                            mydialog.ShowDialog()
                            ' An empty _Opis_Art leaves the row untouched. Otherwise the quantity
                            ' and description are written, then the row and the grand totals are
                            ' recomputed in that order, so the totals include the new row values.
                            If _Opis_Art = "" Then
                            Else
                                '4 kol
                                DG.Item(4, DG.CurrentRow.Index).Value = _Kol_M2
                                '22 opis
                                DG.Item(22, DG.CurrentRow.Index).Value = _Opis_Art
                                Call Matematika_DDVMK_4(DG.CurrentRow.Index)
                                Call mat_Shumat_Gjithsej()
                            End If
                        End If
                End Select
            Catch myerror As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds a date from the year, month and DaysInMonth of MyDate, giving the last day of that
    ''' month at midnight with the time dropped. April gives day 30, and February gives 29 in a leap
    ''' year and 28 otherwise.
    ''' </summary>
    Public Function krijo_Dita_Fund(ByVal MyDate As DateTime) As Date
        Dim lastDay As Integer = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim firstDay As DateTime = New DateTime(MyDate.Year, MyDate.Month, lastDay)
        Return firstDay
    End Function
End Class
