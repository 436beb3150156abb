' Per-VAT-rate totals for one delivery document are computed here. Each method sums the VAT amount
' and the net amount of the item rows that match a rate and a document key, then writes both sums
' into the form's Prod_ fields for that rate. MeriteDhenatSumat_ISPRATNICA reads
' mat_stavki_isprat_out by FID, and MeriteDhenatSumat_By_GUI reads mat_stavki_out by GUI. Both
' write the same fields, so whichever runs last for a rate decides its values, and a caller runs a
' method once per rate before reading the fields.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Partial Public Class MatEX_Prodazba_Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums the FID's item rows for one rate and stores rates 5, 10, 18 and 0; any other rate runs
    ''' the query but changes no field.
    ''' </summary>
    Sub MeriteDhenatSumat_ISPRATNICA(ByVal BYFID As String, ByVal tatimi As Double) 'Out
        ' Column 0 is the VAT sum and column 1 the net sum, and the branches below read them by
        ' these positions.
        Dim sSQL As String = " SELECT Sum(Mat_Isprat_Out_PresmDDV), Sum(Mat_Isprat_Out_ProdIznosBezDDV) " & " FROM mat_stavki_isprat_out WHERE  Mat_Isprat_Out_DDVStapka = @tatimi AND  Mat_Isprat_Out_FID = @fid "
        Dim DT1 As New DataTable
        Try
            Using mySQLConn As New MySqlConnection(My.Settings.DBConnStr)
            mySQLConn.Open()
            Dim _MySqlCommand As New MySqlCommand
            DT1.Clear()
            Dim DAMMM As New MySqlDataAdapter(sSQL, mySQLConn)
            DAMMM.SelectCommand.Parameters.AddWithValue("@tatimi", tatimi)
            ' A Nothing FID is sent as an empty string instead of a null parameter.
            DAMMM.SelectCommand.Parameters.AddWithValue("@fid", If(BYFID, ""))
            DAMMM.Fill(DT1)
            mySQLConn.Close()
            End Using
            If tatimi = 5 Then
                ' SUM without GROUP BY returns one row even when nothing matches, with NULL in
                ' both columns, and the IsDBNull checks turn that into 0.
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV5 = 0
                    Else
                        Prod_VredBezDDV5 = DT1.Rows(0).Item(1)
                    End If
                    If IsDBNull(DT1.Rows(0).Item(0)) = True Then
                        Prod_DDV5 = 0
                    Else
                        Prod_DDV5 = DT1.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV5 = 0
                    Prod_DDV5 = 0
                End If
            End If
            If tatimi = 10 Then
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV10 = 0
                    Else
                        Prod_VredBezDDV10 = DT1.Rows(0).Item(1)
                    End If
                    If IsDBNull(DT1.Rows(0).Item(0)) = True Then
                        Prod_DDV10 = 0
                    Else
                        Prod_DDV10 = DT1.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV10 = 0
                    Prod_DDV10 = 0
                End If
            End If
            If tatimi = 18 Then
                ' Example: two matching rows with VAT 18 and 162 and net 100 and 900 give
                ' Prod_DDV18 = 180 and Prod_VredBezDDV18 = 1000.
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV18 = 0
                    Else
                        Prod_VredBezDDV18 = DT1.Rows(0).Item(1)
                    End If
                    If IsDBNull(DT1.Rows(0).Item(0)) = True Then
                        Prod_DDV18 = 0
                    Else
                        Prod_DDV18 = DT1.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV18 = 0
                    Prod_DDV18 = 0
                End If
            End If
            ' For rate 0 only the net sum is stored, and the VAT column is not read.
            If tatimi = 0 Then
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV0 = 0

                    Else
                        Prod_VredBezDDV0 = DT1.Rows(0).Item(1)
                    End If

                Else

                    Prod_VredBezDDV0 = 0
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same summing as the FID method, but over mat_stavki_out keyed by GUI. It stores only rates
    ''' 5, 18 and 0, so a call with rate 10 leaves Prod_DDV10 and Prod_VredBezDDV10 as they were.
    ''' </summary>
    Sub MeriteDhenatSumat_By_GUI(ByVal BYGUI As String, ByVal tatimi As Double) 'Out
        Dim sSQL As String = " SELECT Sum(mat_stavki_out.Mat_Stavki_Out_PresDDV), Sum(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV) " & " FROM mat_stavki_out WHERE  mat_stavki_out.Mat_Stavki_Out_DDVStapka = @tatimi AND  mat_stavki_out.Mat_Stavki_Out_GUI = @gui "
        Dim DT1 As New DataTable
        Try
            Using mySQLConn As New MySqlConnection(My.Settings.DBConnStr)
            mySQLConn.Open()
            Dim _MySqlCommand As New MySqlCommand
            DT1.Clear()
            Dim DAMMM As New MySqlDataAdapter(sSQL, mySQLConn)
            DAMMM.SelectCommand.Parameters.AddWithValue("@tatimi", tatimi)
            ' A Nothing GUI is sent as an empty string, matching only rows whose GUI is empty.
            DAMMM.SelectCommand.Parameters.AddWithValue("@gui", If(BYGUI, ""))
            DAMMM.Fill(DT1)
            mySQLConn.Close()
            End Using
            If tatimi = 5 Then
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV5 = 0
                    Else
                        Prod_VredBezDDV5 = DT1.Rows(0).Item(1)
                    End If
                    If IsDBNull(DT1.Rows(0).Item(0)) = True Then
                        Prod_DDV5 = 0
                    Else
                        Prod_DDV5 = DT1.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV5 = 0
                    Prod_DDV5 = 0
                End If
            End If

            ' Column positions match the query above: Item(1) is the net sum and Item(0) the VAT
            ' sum.
            If tatimi = 18 Then
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV18 = 0
                    Else
                        Prod_VredBezDDV18 = DT1.Rows(0).Item(1)
                    End If
                    If IsDBNull(DT1.Rows(0).Item(0)) = True Then
                        Prod_DDV18 = 0
                    Else
                        Prod_DDV18 = DT1.Rows(0).Item(0)
                    End If
                Else
                    Prod_VredBezDDV18 = 0
                    Prod_DDV18 = 0
                End If
            End If

            ' As in the FID method, rate 0 stores only the net sum.
            If tatimi = 0 Then
                If DT1.Rows.Count = 1 Then
                    If IsDBNull(DT1.Rows(0).Item(1)) = True Then
                        Prod_VredBezDDV0 = 0

                    Else
                        Prod_VredBezDDV0 = DT1.Rows(0).Item(1)
                    End If

                Else

                    Prod_VredBezDDV0 = 0
                End If
            End If

        Catch ex As Exception
            ' Errors are reported and swallowed, so the caller cannot tell a failed query from a
            ' rate with no rows.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
