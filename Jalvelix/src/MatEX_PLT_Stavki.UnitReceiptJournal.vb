' Turns the receipt form's invoice totals into journal rows in dt_nalog_Fin_Mat, and checks the DG
' grid for non-finite numbers. _Krijo_Fin_Nalog_PriemOE reads the date, invoice number, supplier
' account and value fields. It appends rows only when Firma_EdbMK is 1, choosing which rows by the
' first three characters of txt_PR1_konto. Kontrollo stands apart and only reads and recolours
' grid cells. Option Compare Text makes every string equality test here case-insensitive.
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form


    Public Sub _Krijo_Fin_Nalog_PriemOE()
        Dim mesec As Integer
        Dim Data As Date
        Dim ddv_st As Decimal
        Dim Dita As Date
        Dim opis, dok, konto, vid As String
        Dim subanal As String

        Data = cmb_Data.Value
        Opis = "Фактура - " & txt_Faktura_BR.Text

        'Podatoci za Tabela_Nalog
        Mesec = Data.Month
        ' Dita comes from Krijo_Dita_Fund on the form date and goes into every row, beside the
        ' month number.
        Dita = Krijo_Dita_Fund(Data)

        'Podatoci za Tabela_Nalog
        subanal = ""

        konto = txt_Dob_Konto.Value
        ' Keeps at most the first three characters of the supplier account.
        konto = Mid(konto, 1, 3)

        ' A setting of 0 gives every row an empty subanalytic; any other value uses the supplier
        ' account text.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            subanal = ""
        Else
            subanal = txt_Dob_Konto.Text
        End If


        If My.Settings.Firma_EdbMK = 1 Then

            ' Compares the first three characters of txt_PR1_konto.
            If Mid(txt_PR1_konto.Text, 1, 3) = "663" Then
                If My.Settings.Prg_Fin_Subanalitika = 1 Then
                    ' The full invoice total goes in the fifth amount column against
                    ' txt_PR1_konto; a total that rounds to zero adds no row.
                    If rumb(V_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, txt_PR1_konto.Text, subanal, Opis, rumb(V_Vkupno.Value), 0, 100, mesec, PrintFid, Dita, Par_OldFid)
                    End If
                Else
                    If rumb(V_Vkupno.Value) <> 0 Then
                        dt_nalog_Fin_Mat.Rows.Add(Data, txt_PR1_konto.Text, subanal, Opis, rumb(V_Vkupno.Value), 0, 100, mesec, PrintFid, Dita, Par_OldFid)
                    End If
                End If

                ' The supplier account receives the value without DDV in the sixth column, so one
                ' invoice is split across several rows.
                If rumb(V_Vred_BezDDV.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, txt_Dob_Konto.Text, subanal, Opis, 0, rumb(V_Vred_BezDDV.Value), 100, mesec, PrintFid, Dita, Par_OldFid)
                End If
                'I: DDV
                If rumb(Kthe_DDV_OUT(5)) <> 0 Then
                    ' Each DDV block passes the number that also ends its account code, e.g.
                    ' Kthe_DDV_OUT(5) goes to 664005; amounts rounding to zero are skipped.
                    dt_nalog_Fin_Mat.Rows.Add(Data, "664005", subanal, Opis, 0, rumb(Kthe_DDV_OUT(5)), 100, mesec, PrintFid, Dita, Par_OldFid)
                End If

                'II: DDV
                If rumb(Kthe_DDV_OUT(8)) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "664008", subanal, Opis, 0, rumb(Kthe_DDV_OUT(8)), 100, mesec, PrintFid, Dita, Par_OldFid)
                End If

                'III: DDV
                If rumb(Kthe_DDV_OUT(10)) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "664010", subanal, Opis, 0, rumb(Kthe_DDV_OUT(10)), 100, mesec, PrintFid, Dita, Par_OldFid)
                End If
                'IV: DDV
                If rumb(Kthe_DDV_OUT(18)) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "664018", subanal, Opis, 0, rumb(Kthe_DDV_OUT(18)), 100, mesec, PrintFid, Dita, Par_OldFid)
                End If

                ' 669000
                If rumb(V_Marza.Value) <> 0 Then
                    dt_nalog_Fin_Mat.Rows.Add(Data, "669000", subanal, Opis, 0, rumb(V_Marza.Value), 100, mesec, PrintFid, Dita, Par_OldFid)
                End If

            ElseIf Mid(txt_PR1_konto.Text, 1, 3) = "660" Then
                ' Prefixes 660, 633 and 310 each add one zero-amount row on 999999; any other
                ' prefix adds nothing.
                dt_nalog_Fin_Mat.Rows.Add(Data, "999999", subanal, "NEE VENSENO", 0, 0, 100, mesec, PrintFid, Dita, Par_OldFid)

            ElseIf Mid(txt_PR1_konto.Text, 1, 3) = "633" Then
                dt_nalog_Fin_Mat.Rows.Add(Data, "999999", subanal, "NEE VENSENO", 0, 0, 100, mesec, PrintFid, Dita, Par_OldFid)

            ElseIf Mid(txt_PR1_konto.Text, 1, 3) = "310" Then
                dt_nalog_Fin_Mat.Rows.Add(Data, "999999", subanal, "NEE VENSENO", 0, 0, 100, mesec, PrintFid, Dita, Par_OldFid)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Scans cells row by row, left to right. The first cell reading Infinity, -Infinity or NaN is
    ''' coloured LightSalmon, along with its row, and the function returns False at once. Cells
    ''' already passed are reset to white, and later cells keep their colour. An empty grid returns
    ''' True.
    ''' </summary>
    Public Function Kontrollo() As Boolean
        Dim row, col As Integer
        Dim vrednost As String
        Dim Ok As Boolean = True


        For row = 0 To DG.Rows.Count - 1
            For col = 0 To DG.Columns.Count - 1

                ' A cell holding Nothing converts to Nothing and matches none of the three
                ' strings.
                vrednost = DG(col, row).Value

                If (vrednost = "Infinity" Or vrednost = "NaN" Or vrednost = "-Infinity") Then
                    DG.Rows(row).Cells(col).Style.BackColor = Color.LightSalmon
                    DG.Rows(row).DefaultCellStyle.BackColor = Color.LightSalmon
                    Ok = False
                    Return False
                Else
                    DG.Rows(row).Cells(col).Style.BackColor = Color.White
                End If
            Next
        Next

        Kontrollo = Ok

    End Function

End Class
