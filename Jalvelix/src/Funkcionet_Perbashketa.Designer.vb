Option Compare Text
Imports System.Data.SqlClient
Imports System.Data.OleDb
Partial Module Funkcionet_Perbashketa
    Public Sub Rregullojdata_browse(ByVal lloji As String)
        Try
            Dim dtprej As DateTime
            Dim dtderi As DateTime
            Dim dt As DateTime
            dt = Today
            Select Case (lloji)
                Case "D"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = New DateTime(CInt(My.Settings.Prg_Rabotna_Godina), 1, 1)
                        dtderi = New DateTime(CInt(My.Settings.Prg_Rabotna_Godina), 12, 31)
                    Else
                        dtprej = Now
                        dtderi = Now
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "N"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                    Else
                        Dim VikendPrejdne As Date = Date.Today.AddDays(-Weekday(Date.Today, FirstDayOfWeek.System) + 1)
                        Dim VikendDeri As Date = Date.Today.AddDays(-Weekday(Date.Today, FirstDayOfWeek.System) + 7)
                        dtprej = VikendPrejdne
                        dtderi = VikendDeri
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi

                Case "M"
                    Select Case (dt.Month)

                        Case 1
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.01." & Now.Year.ToString()
                                dtderi = "31.01." & Now.Year.ToString()
                            End If
                        Case 2
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.02." & Now.Year.ToString()
                                dtderi = System.DateTime.DaysInMonth(Now.Year, 2) & ".02." & Now.Year.ToString()
                            End If
                        Case 3
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.03." & Now.Year.ToString()
                                dtderi = "31.03." & Now.Year.ToString()
                            End If
                        Case 4
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.04." & Now.Year.ToString()
                                dtderi = "30.04." & Now.Year.ToString()
                            End If
                        Case 5
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.05." & Now.Year.ToString()
                                dtderi = "31.05." & Now.Year.ToString()
                            End If
                        Case 6
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.06." & Now.Year.ToString()
                                dtderi = "30.06." & Now.Year.ToString()
                            End If
                        Case 7
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.07." & Now.Year.ToString()
                                dtderi = "31.07." & Now.Year.ToString()
                            End If
                        Case 8
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.08." & Now.Year.ToString()
                                dtderi = "31.08." & Now.Year.ToString()
                            End If
                        Case 9
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.09." & Now.Year.ToString()
                                dtderi = "30.09." & Now.Year.ToString()
                            End If
                        Case 10
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.10." & Now.Year.ToString()
                                dtderi = "31.10." & Now.Year.ToString()
                            End If
                        Case 11
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.11." & Now.Year.ToString()
                                dtderi = "30.11." & Now.Year.ToString()
                            End If
                        Case 12
                            If My.Settings.Prg_llojProgrami = "KNIG" Then
                                dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                                dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                            Else
                                dtprej = "01.12." & Now.Year.ToString()
                                dtderi = "31.12." & Now.Year.ToString()
                            End If
                    End Select
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "G"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.01." & Now.Year.ToString()
                        dtderi = "31.12." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "IT"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.03." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.01." & Now.Year.ToString()
                        dtderi = "31.03." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "IIT"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.04." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "30.06." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.04." & Now.Year.ToString()
                        dtderi = "30.06." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "IIIT"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.07." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "30.09." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.07." & Now.Year.ToString()
                        dtderi = "30.09." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "IVT"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.10." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.10." & Now.Year.ToString()
                        dtderi = "31.12." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi

                Case "M1"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.01." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.01." & Now.Year.ToString()
                        dtderi = "31.01." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi

                Case "M2"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.02." & My.Settings.Prg_Rabotna_Godina
                        dtderi = System.DateTime.DaysInMonth(My.Settings.Prg_Rabotna_Godina, 2) & ".02." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.02." & Now.Year.ToString()
                        dtderi = System.DateTime.DaysInMonth(Now.Year, 2) & ".02." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi

                Case "M3"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.03." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.03." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.03." & Now.Year.ToString()
                        dtderi = "31.03." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M4"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.04." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "30.04." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.04." & Now.Year.ToString()
                        dtderi = "30.04." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M5"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.05." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.05." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.05." & Now.Year.ToString()
                        dtderi = "31.05." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M6"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.06." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "30.06." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.06." & Now.Year.ToString()
                        dtderi = "30.06." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M7"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.07." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.07." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.07." & Now.Year.ToString()
                        dtderi = "31.07." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M8"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.08." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.08." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.08." & Now.Year.ToString()
                        dtderi = "31.08." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M9"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.09." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "30.09." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.09." & Now.Year.ToString()
                        dtderi = "30.09." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M10"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.10." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.10." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.10." & Now.Year.ToString()
                        dtderi = "31.10." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M11"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.11." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "30.11." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.11." & Now.Year.ToString()
                        dtderi = "30.11." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case "M12"
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.12." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.12." & Now.Year.ToString()
                        dtderi = "31.12." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
                Case 0
                    If My.Settings.Prg_llojProgrami = "KNIG" Then
                        dtprej = "01.01." & My.Settings.Prg_Rabotna_Godina
                        dtderi = "31.12." & My.Settings.Prg_Rabotna_Godina
                    Else
                        dtprej = "01.01." & Now.Year.ToString()
                        dtderi = "31.12." & Now.Year.ToString()
                    End If
                    Forma_Prej_date = dtprej
                    Forma_Deri_date = dtderi
                    globDataPrej = dtprej
                    globDataDeri = dtderi
            End Select
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Module
