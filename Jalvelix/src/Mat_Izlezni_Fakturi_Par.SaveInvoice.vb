Option Compare Text

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    Dim pr1_Tip As String
    Dim brisenje_Greska As Boolean

    Private Sub btn_prodolzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prodolzi.Click

        ' Both branches read the point of sale. pr1_Tip is set only for a six-character code, from
        ' its first three characters: "663014" gives "663". An empty selection or another length
        ' leaves pr1_Tip as set by an earlier click, since it is a field.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            pr1 = cmb_ProdMesto.Value
            If IsNothing(cmb_ProdMesto.Value) = True Then
                GoTo 1
            ElseIf pr1.Count = 6 Then
                pr1_Tip = pr1.Substring(0, 3)

            End If

        Else
            'dodadeno zosto treba da pocne da zapisuva vo statistika  okolu 20.52 sa preparati
            If IsNothing(cmb_ProdMesto.Value) = True Then
                GoTo 1
            Else
                pr1 = cmb_ProdMesto.Value

                If pr1.Count = 6 Then
                    pr1_Tip = pr1.Substring(0, 3)

                End If

            End If

        End If
1:


        ' Validation runs before anything is deleted or written. A failed check leaves the
        ' database untouched and the form open.
        If kontrollo_Stavki() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            cmb_Usluga5.Focus()
            Exit Sub
        End If

        Dim chk_Clen32 As Byte
        nalog_Greska = False
        ' Only "insert" and "update" do anything. Any other mode, or a document type other than
        ' "663550" or "663552", writes nothing and leaves the form open.
        Select Case Me.Par_llojforme
            Case "insert"
                Select Case cmb_vrsta_Dok.Value

                    Case "663550"
                        chk_Clen32 = 0
                        ' Passed on as 1 when checked and 0 otherwise.
                        If chkbox_clen32.Checked = False Then
                            chk_Clen32 = 0
                        Else
                            chk_Clen32 = 1
                        End If

                        ' One new FID ties together the financial document, its VAT order, the
                        ' sales ledger entry and the temporary items. An update also gets a new
                        ' FID rather than reusing Par_OldFID.
                        Dim PrgStavkiFID As String = Krijo_NewFID()
                        incizo_Fin_Dok_Faktura_Out(txt_brdok.Text, PrgStavkiFID, 0, chk_Clen32)
                        If Not fakturaZapishana Then Exit Sub
                        krijo_Nalog_DDVMK(txt_brdok.Text, PrgStavkiFID)
                        If nalog_Greska Then Exit Sub
                        ' Option Compare Text makes these comparisons case-insensitive. Only
                        ' points of sale with prefix 663 or 633 go into the sales ledger.
                        If pr1_Tip = "663" Or pr1_Tip = "633" Then
                            PRG_Incizo_Mat_Knig_ETU(cmb_ProdMesto.Value, cmb_data.Value, cmb_vrsta_Dok.Value, txt_brdok.Value, txt_BrFakt.Value, cmb_data.Value, 0.00, 0.0, txt_IznosFaktura.Value, "", 0, 0, 0, PrgStavkiFID, 0)
                        End If

                        PrgTemp_KnigStavki(PrgStavkiFID)
                        Me.Close()

                    Case "663552"
                        chk_Clen32 = 0
                        If chkbox_clen32.Checked = False Then
                            chk_Clen32 = 0
                        Else
                            chk_Clen32 = 1
                        End If

                        Dim PrgStavkiFID As String = Krijo_NewFID()
                        incizo_Fin_Dok_Faktura_Out_Storno(txt_brdok.Text, PrgStavkiFID, 0, chk_Clen32)
                        If Not fakturaZapishana Then Exit Sub
                        krijo_Nalog_DDVMK_Storno(txt_brdok.Text, PrgStavkiFID)
                        If nalog_Greska Then Exit Sub
                        If pr1_Tip = "663" Or pr1_Tip = "633" Then
                            PRG_Incizo_Mat_Knig_ETU(cmb_ProdMesto.Value, cmb_data.Value, cmb_vrsta_Dok.Value, txt_brdok.Value, txt_BrFakt.Value, cmb_data.Value, 0.00, 0.0, txt_IznosFaktura.Value, "", 0, 0, 0, PrgStavkiFID, 0)
                        End If

                        PrgTemp_KnigStavki(PrgStavkiFID)
                        Me.Close()

                End Select
            Case "update"
                Select Case cmb_vrsta_Dok.Value

                    Case "663550"
                        ' The old records are removed before the new ones are written. The sales
                        ' ledger entry is deleted whatever the point of sale type. The journal and
                        ' header deletes each show their own error, and a failure of either stops
                        ' the steps after it.
                        brisenje_Greska = False
                        Delete_Nagol_Old(Me.Par_OldFID)
                        If brisenje_Greska Then Exit Sub
                        Delete_Findok_Old(Me.Par_OldFID)
                        If brisenje_Greska Then Exit Sub
                        PRG_Delete_Mat_Knig_ETU(Me.Par_OldFID)

                        chk_Clen32 = 0
                        If chkbox_clen32.Checked = False Then
                            chk_Clen32 = 0
                        Else
                            chk_Clen32 = 1
                        End If

                        Dim PrgStavkiFID As String = Krijo_NewFID()
                        incizo_Fin_Dok_Faktura_Out(txt_brdok.Text, PrgStavkiFID, 0, chk_Clen32)
                        If Not fakturaZapishana Then Exit Sub
                        krijo_Nalog_DDVMK(txt_brdok.Text, PrgStavkiFID)
                        If nalog_Greska Then Exit Sub
                        If pr1_Tip = "663" Or pr1_Tip = "633" Then
                            PRG_Incizo_Mat_Knig_ETU(cmb_ProdMesto.Value, cmb_data.Value, cmb_vrsta_Dok.Value, txt_brdok.Value, txt_BrFakt.Value, cmb_data.Value, 0.00, 0.0, txt_IznosFaktura.Value, "", 0, 0, 0, PrgStavkiFID, 0)
                        End If

                        PrgTemp_KnigStavki(PrgStavkiFID)
                        Me.Close()

                    Case "663552"
                        brisenje_Greska = False
                        Delete_Nagol_Old(Me.Par_OldFID)
                        If brisenje_Greska Then Exit Sub
                        Delete_Findok_Old(Me.Par_OldFID)
                        If brisenje_Greska Then Exit Sub
                        PRG_Delete_Mat_Knig_ETU(Me.Par_OldFID)

                        chk_Clen32 = 0
                        If chkbox_clen32.Checked = False Then
                            chk_Clen32 = 0
                        Else
                            chk_Clen32 = 1
                        End If

                        Dim PrgStavkiFID As String = Krijo_NewFID()
                        incizo_Fin_Dok_Faktura_Out_Storno(txt_brdok.Text, PrgStavkiFID, 0, chk_Clen32)
                        If Not fakturaZapishana Then Exit Sub
                        krijo_Nalog_DDVMK_Storno(txt_brdok.Text, PrgStavkiFID)
                        If nalog_Greska Then Exit Sub
                        If pr1_Tip = "663" Or pr1_Tip = "633" Then
                            PRG_Incizo_Mat_Knig_ETU(cmb_ProdMesto.Value, cmb_data.Value, cmb_vrsta_Dok.Value, txt_brdok.Value, txt_BrFakt.Value, cmb_data.Value, 0.00, 0.0, txt_IznosFaktura.Value, "", 0, 0, 0, PrgStavkiFID, 0)
                        End If

                        PrgTemp_KnigStavki(PrgStavkiFID)
                        Me.Close()

                End Select
        End Select

    End Sub

    Public Sub Delete_Nagol_Old(ByVal FistavFID As String)
        ' Every row whose Fin_Stav_pershkrim equals the FID is deleted. No matching row is not an
        ' error.
        Dim insQuery As String = " DELETE FROM Fin_Stav  WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"
        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Using sqlConn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn.Open()

            With sqlCmd
                .CommandText = insQuery
                .Connection = sqlConn
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)
                .ExecuteNonQuery()
            End With

            sqlConn.Close()
            End Using

        Catch ex As Exception
            ' The error is shown, not rethrown, and recorded in brisenje_Greska for the caller.
            MsgBox(ex.ToString)
            brisenje_Greska = True
        End Try

    End Sub

    Public Sub Delete_Findok_Old(ByVal FistavFID As String)
        Dim insQuery As String = " DELETE FROM mat_findok_out WHERE Mat_FinDok_Out_FID=@Mat_FinDok_Out_FID"

        Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Using sqlConn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn.Open()

            With sqlCmd
                .CommandText = insQuery
                .Connection = sqlConn
                .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FistavFID)
                .ExecuteNonQuery()
            End With

            sqlConn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            brisenje_Greska = True
        End Try

    End Sub
End Class
