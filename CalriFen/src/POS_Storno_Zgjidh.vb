' A choice dialog: each of three buttons, or the keys F5, F8 and Escape, writes one code letter
' ("K", "C" or "X") into Nacin_Print and then closes the form, leaving that choice in Nacin_Print.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports ecr.Printer
Imports System.Windows.Forms

Public Class POS_Storno_Zgjidh

    Private Sub b_Kesh_Click(sender As Object, e As EventArgs) Handles b_Kesh.Click
        Nacin_Print = "K"
        Me.Close()

    End Sub
    Private Sub b_kart_Click(sender As Object, e As EventArgs) Handles b_kart.Click
        Nacin_Print = "C"
        Me.Close()

    End Sub
    Private Sub b_otkazi_Click(sender As Object, e As EventArgs) Handles b_otkazi.Click
        Nacin_Print = "X"
        Me.Close()

    End Sub

    ''' <summary>
    ''' F5 sets the same code as b_Kesh, F8 the same as b_kart, and Escape the same as b_otkazi.
    ''' </summary>
    Private Sub POS_Storno_Zgjidh_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F5

                Nacin_Print = "K"
                Me.Close()

            Case Keys.F8

                Nacin_Print = "C"
                Me.Close()


            Case Keys.Escape

                Nacin_Print = "X"
                Me.Close()

            Case Else

                ' Any other key leaves Nacin_Print unchanged and keeps the form open.
                Return

        End Select
    End Sub
End Class
