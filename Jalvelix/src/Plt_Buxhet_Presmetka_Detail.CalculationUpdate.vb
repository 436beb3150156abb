' Writes one payroll calculation row back to the plt_presmetki table and handles a clear button on
' the form's change-type editor. incizo takes every computed value as a separate argument and
' binds each one to a named parameter of a single UPDATE keyed on Pres_ID. It runs that statement
' over a fresh MySQL connection built from the form's connection string. Several values pass
' through rumb before binding, while the rest go in unchanged. Any failure is shown in a message
' box rather than thrown to the caller.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinEditors
Partial Public Class Plt_Buxhet_Presmetka_Detail
    Inherits System.Windows.Forms.Form

''' <summary>
''' The payroll database (jalvelix_system), as every query of the form reads it.
''' </summary>
Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ''' <summary>
    ''' Saves the given values into the row whose Pres_ID equals _presID. Arguments are positional
    ''' and many share the Integer type, so the caller must keep this exact order: swapping two of
    ''' them still compiles and writes values into the wrong columns. If no row has that ID, the
    ''' update matches nothing and the method still returns normally.
    ''' </summary>
    Public Sub incizo(_presID As Integer, _3_5 As Integer, _3_6 As Integer, _3_6_b As Integer, _3_6_c As Integer, _3_7 As Integer, _3_8 As Double, _3_9 As Integer,
                      _3_10 As Integer, _3_12 As Integer, _3_14 As Integer, _3_15 As Integer, _3_16 As Integer, _3_40 As Integer, _3_41 As Integer, _3_42 As Integer,
                      _3_43 As Integer, _3_44 As Integer, _3_45 As Integer, _3_46 As Integer, _3_17 As String, _3_17_b As String,
                      _3_23 As String, _3_24 As Integer, _3_25 As Integer, _3_13 As Integer, _3_31 As Integer,
                      _LiProcPlac As Integer, _LiMesFondCas As Integer, _LiOstvCasovi As Integer, _LiOsnovBrutoPlata As Integer, _
                      _LiNocCas As Integer, _LiNocIznos As Integer, _LiProcMinTrud As Double, _LiVredMinTrud As Integer,
                      _LiVredUslovi As Integer, _LiVredKlasen As Integer, _LiVredKomP As Integer, _LiVkupPrid As Integer, _LiBrutoBezPrid As Integer, _LiLicnoOslob As Integer,
                      _LiOsnzaPresonal As Integer, _LiVkupPridPDD As Integer, _LiOdbDrug As Integer, _LiOdbVkupno As Integer, _F1_VidPromena As String, _F1_VidPromenaData As String, _LiNocRabProc As Integer, _LiBolProcent As Integer, _DanOslob As Integer,
                      _F1_PrekuVrCasovi As Integer, _F1_PrekuVrIznos As Double)

        ' Every exception lands in the Catch below, including a failed connection or an SQL error,
        ' so the method never throws to its caller.
        Try
            ' Using disposes the connection when the block ends, including when an exception
            ' leaves it early, so a failed update does not leave the connection open.
            Using myConnection As New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim strsql As String

            ' Each column is set from a parameter of matching name. Adding a column therefore
            ' means adding both a SET clause here and an AddWithValue call below, because a
            ' placeholder left unbound raises an error when the command runs. The last SET clause
            ' has no trailing comma before WHERE.
            strsql = "UPDATE plt_presmetki SET " &
            " Pres_3_5=@_3_5 , " &
            " Pres_3_6=@_3_6 , " &
            " Pres_3_6_b=@_3_6_b , " &
            " Pres_3_6_c=@_3_6_c , " &
            " Pres_3_7=@_3_7 , " &
            " Pres_3_8=@_3_8 , " &
            " Pres_3_9=@_3_9 , " &
            " Pres_3_10=@_3_10 , " &
            " Pres_3_12=@_3_12 , " &
            " Pres_3_14=@_3_14 , " &
            " Pres_3_15=@_3_15 , " &
            " Pres_3_16=@_3_16 , " &
            " pres_3_40=@_3_40 , " &
            " pres_3_41=@_3_41 , " &
            " pres_3_42=@_3_42 , " &
            " pres_3_43=@_3_43 , " &
            " pres_3_44=@_3_44 , " &
            " pres_3_45=@_3_45 , " &
            " pres_3_46=@_3_46 , " &
            " pres_3_17=@_3_17 , " &
            " pres_3_17_b=@_3_17_b , " &
            " pres_3_23=@_3_23 , " &
            " pres_3_24=@_3_24 , " &
            " pres_3_25=@_3_25 , " &
            " pres_3_13=@_3_13 , " &
            " pres_3_31=@_3_31 , " &
            " Pres_LiProcPlac=@_LiProcPlac , " &
            " Pres_LiMesFondCas=@_LiMesFondCas , " &
            " Pres_LiOstvCasovi=@_LiOstvCasovi , " &
            " Pres_LiOsnovBrutoPlata=@_LiOsnovBrutoPlata , " &
            " Pres_LiNocCas=@_LiNocCas , " &
            " Pres_LiNocIznos=@_LiNocIznos , " &
            " Pres_LiProcMinTrud=@_LiProcMinTrud , " &
            " Pres_LiVredMinTrud=@_LiVredMinTrud , " &
            " Pres_LiVredUslovi=@_LiVredUslovi , " &
            " Pres_LiVredKlasen=@_LiVredKlasen , " &
            " Pres_LiVredKomP=@_LiVredKomP , " &
            " Pres_LiVkupPrid=@_LiVkupPrid , " &
            " Pres_LiBrutoBezPrid=@_LiBrutoBezPrid , " &
            " Pres_LiLicnoOslob=@_LiLicnoOslob , " &
            " Pres_LiOsnzaPresonal=@_LiOsnzaPresonal , " &
            " Pres_LiVkupPridPDD=@_LiVkupPridPDD , " &
            " Pres_LiOdbDrug=@_LiOdbDrug , " &
            " Pres_LiOdbVkupno=@_LiOdbVkupno , " &
            " Pres_F1_VidPromena=@_F1_VidPromena , " &
            " Pres_F1_VidPromenaData=@_F1_VidPromenaData , " &
            " Pres_LiNocRabProc=@_LiNocRabProc , " &
            " Pres_LiBolProcent=@_LiBolProcent , " &
            " Pres_DanOslob=@_DanOslob , " &
            " Pres_F1_PrekuVrCasovi=@_F1_PrekuVrCasovi , " &
            " Pres_F1_PrekuVrIznos=@_F1_PrekuVrIznos " &
            "  WHERE Pres_ID=@Pres_ID ; "


            myConnection.Open()
            With myCommand
                .CommandText = strsql
                .Connection = myConnection

                ' AddWithValue takes the parameter type from the .NET value passed in. Integer
                ' arguments are therefore sent as integers, and Double ones such as _3_8 as
                ' floating-point values.
                .Parameters.AddWithValue("@_3_5", _3_5)
                .Parameters.AddWithValue("@_3_6", _3_6)
                .Parameters.AddWithValue("@_3_6_b", _3_6_b)
                .Parameters.AddWithValue("@_3_6_c", _3_6_c)
                .Parameters.AddWithValue("@_3_7", _3_7)
                .Parameters.AddWithValue("@_3_8", _3_8)
                .Parameters.AddWithValue("@_3_9", _3_9)
                .Parameters.AddWithValue("@_3_10", _3_10)
                .Parameters.AddWithValue("@_3_12", _3_12)
                .Parameters.AddWithValue("@_3_14", _3_14)
                .Parameters.AddWithValue("@_3_15", _3_15)
                .Parameters.AddWithValue("@_3_16", _3_16)
                .Parameters.AddWithValue("@_3_40", _3_40)
                .Parameters.AddWithValue("@_3_41", _3_41)
                .Parameters.AddWithValue("@_3_42", _3_42)
                .Parameters.AddWithValue("@_3_43", _3_43)
                .Parameters.AddWithValue("@_3_44", _3_44)
                .Parameters.AddWithValue("@_3_45", _3_45)
                .Parameters.AddWithValue("@_3_46", _3_46)
                .Parameters.AddWithValue("@_3_17", _3_17)
                .Parameters.AddWithValue("@_3_17_b", _3_17_b)
                .Parameters.AddWithValue("@_3_23", _3_23)
                .Parameters.AddWithValue("@_3_24", _3_24)
                .Parameters.AddWithValue("@_3_25", _3_25)
                .Parameters.AddWithValue("@_3_13", _3_13)
                .Parameters.AddWithValue("@_3_31", _3_31)

                ' From here some values go through rumb before binding, so the column receives
                ' whatever rumb returns. Others, such as _LiMesFondCas, _LiOstvCasovi and
                ' _LiProcMinTrud, are bound exactly as received.
                .Parameters.AddWithValue("@_LiProcPlac", _LiProcPlac)
                .Parameters.AddWithValue("@_LiMesFondCas", _LiMesFondCas)
                .Parameters.AddWithValue("@_LiOstvCasovi", _LiOstvCasovi)
                .Parameters.AddWithValue("@_LiOsnovBrutoPlata", rumb(_LiOsnovBrutoPlata))
                .Parameters.AddWithValue("@_LiNocCas", _LiNocCas)
                .Parameters.AddWithValue("@_LiNocIznos", rumb(_LiNocIznos))
                .Parameters.AddWithValue("@_LiProcMinTrud", _LiProcMinTrud)
                .Parameters.AddWithValue("@_LiVredMinTrud", rumb(_LiVredMinTrud))
                .Parameters.AddWithValue("@_LiVredUslovi", rumb(_LiVredUslovi))
                .Parameters.AddWithValue("@_LiVredKlasen", rumb(_LiVredKlasen))
                .Parameters.AddWithValue("@_LiVredKomP", rumb(_LiVredKomP))
                .Parameters.AddWithValue("@_LiVkupPrid", rumb(_LiVkupPrid))
                .Parameters.AddWithValue("@_LiBrutoBezPrid", rumb(_LiBrutoBezPrid))

                .Parameters.AddWithValue("@_LiLicnoOslob", rumb(_LiLicnoOslob))
                .Parameters.AddWithValue("@_LiOsnzaPresonal", rumb(_LiOsnzaPresonal))
                .Parameters.AddWithValue("@_LiVkupPridPDD", rumb(_LiVkupPridPDD))

                .Parameters.AddWithValue("@_LiOdbDrug", rumb(_LiOdbDrug))
                .Parameters.AddWithValue("@_LiOdbVkupno", rumb(_LiOdbVkupno))

                .Parameters.AddWithValue("@_F1_VidPromena", _F1_VidPromena)
                .Parameters.AddWithValue("@_F1_VidPromenaData", _F1_VidPromenaData)
                .Parameters.AddWithValue("@_LiNocRabProc", _LiNocRabProc)
                .Parameters.AddWithValue("@_LiBolProcent", _LiBolProcent)
                ' _DanOslob goes through rumb, unlike the neighbouring values bound just above it.
                .Parameters.AddWithValue("@_DanOslob", rumb(_DanOslob))

                .Parameters.AddWithValue("@_F1_PrekuVrCasovi", _F1_PrekuVrCasovi)
                ' _F1_PrekuVrIznos goes through rumb, while the hour count beside it is bound
                ' unchanged.
                .Parameters.AddWithValue("@_F1_PrekuVrIznos", rumb(_F1_PrekuVrIznos))

                ' Pres_ID selects the row to change. It is bound last, but its position in the
                ' collection does not matter, because parameters are matched by name.
                .Parameters.AddWithValue("@Pres_ID", _presID)

                ' ExecuteNonQuery returns the number of affected rows, and that count is discarded
                ' here. A zero count from an unknown ID is therefore not reported.
                .ExecuteNonQuery()
            End With


            myConnection.Close()
            End Using
        Catch ex As Exception
            ' ex.ToString() shows the exception type, message and stack trace to the user, and
            ' then the method ends as if it had succeeded.
            MsgBox(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' The editor button on C_Vid_PromenaF1 clears the selection by setting Value to Nothing. The
    ''' control stays empty until the user picks a value again.
    ''' </summary>
    Private Sub C_Vid_PromenaF1_EditorButtonClick(sender As Object, e As EditorButtonEventArgs) Handles C_Vid_PromenaF1.EditorButtonClick
        C_Vid_PromenaF1.Value = Nothing
    End Sub


End Class
