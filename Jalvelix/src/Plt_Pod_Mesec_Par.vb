' Loads and saves the payroll figures of one month, one row of plt_meseci keyed by month and year.
' On load the month and year fields are set to today's date and mbush_Fushat fills the other
' fields for that period; the read button does the same for any period entered. Saving first runs
' kontrollo, then counts rows for the period to choose between INSERT and UPDATE. Both statements
' run on the same command. Option Compare Text makes string comparisons ignore case, so a
' Par_subjekt of "g" counts as "G".
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The payroll figures of one month (plt_meseci): hours of the month, tax allowance, average
''' salary, minimum contribution base and the contribution and tax rates. The calculation
''' (Plt_Buxhet_Presmetka_Detail.Mbush_Pod) reads them by month and year. Par_subjekt "G" (budget
''' users) also shows the value of the coefficient.
''' </summary>
Partial Public Class Plt_Pod_Mesec_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Built once for each form instance from the server, user and password settings. The database
    ''' name is always jalvelix_system, not a setting.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    ''' <summary>
    ''' Load reads this property, so it must be set before the form is shown.
    ''' </summary>
    Public Property Par_subjekt As String

    Private Sub Plt_Pod_Mesec_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The coefficient stays hidden for other subjects, but btn_Snimi still saves whatever
        ' value t_VredKoef holds.
        l_VredKoef.Visible = (Par_subjekt = "G")
        t_VredKoef.Visible = (Par_subjekt = "G")
        ' Month and year are set before the fill, so the form opens on the current period.
        t_mesec.Value = Today.Month
        t_godina.Value = Today.Year
        mbush_Fushat(t_mesec.Value, t_godina.Value)
    End Sub

    Private Sub btn_Vcitaj_Click(sender As Object, e As EventArgs) Handles btn_Vcitaj.Click
        mbush_Fushat(t_mesec.Value, t_godina.Value)
    End Sub

    ''' <summary>
    ''' Shows the stored month; a month not stored yet keeps the figures on the screen so that the
    ''' previous month's can be saved for it.
    ''' </summary>
    Public Sub mbush_Fushat(ByVal mesec As Integer, ByVal godina As Integer)
        ' The fields below are filled by column position 0 to 10, so this select list and the
        ' assignments must keep the same order.
        Dim sSql As String = "SELECT Mes_Rab_Casovi, Mes_Dan_Osloboduvanje, Mes_Pros_Plata, Mes_Min_Osn, Mes_PIO, Mes_ZO, Mes_DopZO, Mes_PridVrabot, " & _
                             " Mes_PD1_posto, Mes_PDD_Posto, Mes_VredKoef FROM plt_meseci WHERE Mes_Mesec = @mesec AND Mes_Godina = @godina"
        Try
            Dim conn As New MySqlConnection(sqlserver)
            Dim dt As New DataTable
            conn.Open()
            Dim da As New MySqlDataAdapter(sSql, conn)
            da.SelectCommand.Parameters.AddWithValue("@mesec", mesec)
            da.SelectCommand.Parameters.AddWithValue("@godina", godina)
            da.Fill(dt)
            conn.Close()
            ' Only the first row is read if the period is stored more than once.
            If dt.Rows.Count > 0 Then
                ' A NULL column shows as 0.
                t_RabCasovi.Value = NotNull(dt.Rows(0).Item(0), 0)
                t_Oslobod.Value = NotNull(dt.Rows(0).Item(1), 0)
                t_ProsPlata.Value = NotNull(dt.Rows(0).Item(2), 0)
                t_MinOsn.Value = NotNull(dt.Rows(0).Item(3), 0)
                t_PIO.Value = NotNull(dt.Rows(0).Item(4), 0)
                t_ZO.Value = NotNull(dt.Rows(0).Item(5), 0)
                t_DopZO.Value = NotNull(dt.Rows(0).Item(6), 0)
                t_Vrab.Value = NotNull(dt.Rows(0).Item(7), 0)
                t_PD.Value = NotNull(dt.Rows(0).Item(8), 0)
                t_PDD.Value = NotNull(dt.Rows(0).Item(9), 0)
                t_VredKoef.Value = NotNull(dt.Rows(0).Item(10), 0)
            End If
        Catch ex As Exception
            ' The full exception text is shown, and the fields keep their earlier values.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Stops at the first failing check, after showing its message. For example, month 13 fails the
    ''' first check, year 1899 fails the second, and year 1900 passes it.
    ''' </summary>
    Function kontrollo() As Boolean
        If t_mesec.Value < 1 Or t_mesec.Value > 12 Then
            MsgBox("Месецот мора да биде од 1 до 12", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If t_godina.Value < 1900 Then
            MsgBox("Внесете година", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        ' The calculation divides by the hours of the month.
        If NotNull(t_RabCasovi.Value, 0) <= 0 Then
            MsgBox("Внесете работни часови во месецот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        Return True
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If kontrollo() = False Then Exit Sub
        Try
            Dim conn As New MySqlConnection(sqlserver)
            conn.Open()
            ' The @mesec and @godina parameters added here stay on cmd after CommandText changes.
            ' The INSERT or UPDATE reuses them, so they must not be added again.
            Dim cmd As New MySqlCommand("SELECT COUNT(*) FROM plt_meseci WHERE Mes_Mesec = @mesec AND Mes_Godina = @godina", conn)
            cmd.Parameters.AddWithValue("@mesec", t_mesec.Value)
            cmd.Parameters.AddWithValue("@godina", t_godina.Value)
            ' A count of 0 inserts. Any other count updates, and the UPDATE changes every row of
            ' that month and year.
            If CInt(cmd.ExecuteScalar()) = 0 Then
                cmd.CommandText = "INSERT INTO plt_meseci (Mes_Mesec, Mes_Godina, Mes_Rab_Casovi, Mes_Dan_Osloboduvanje, Mes_Pros_Plata, Mes_Min_Osn, Mes_PIO, Mes_ZO, " & _
                                  " Mes_DopZO, Mes_PridVrabot, Mes_PD1_posto, Mes_PDD_Posto, Mes_VredKoef) VALUES (@mesec, @godina, @casovi, @oslob, @pros, @minosn, " & _
                                  " @pio, @zo, @dopzo, @vrab, @pd, @pdd, @vredkoef)"
            Else
                cmd.CommandText = "UPDATE plt_meseci SET Mes_Rab_Casovi=@casovi, Mes_Dan_Osloboduvanje=@oslob, Mes_Pros_Plata=@pros, Mes_Min_Osn=@minosn, " & _
                                  " Mes_PIO=@pio, Mes_ZO=@zo, Mes_DopZO=@dopzo, Mes_PridVrabot=@vrab, Mes_PD1_posto=@pd, Mes_PDD_Posto=@pdd, Mes_VredKoef=@vredkoef " & _
                                  " WHERE Mes_Mesec = @mesec AND Mes_Godina = @godina"
            End If
            ' The parameter names are the same in both statements, so this one block serves INSERT
            ' and UPDATE.
            With cmd.Parameters
                .AddWithValue("@casovi", t_RabCasovi.Value)
                .AddWithValue("@oslob", t_Oslobod.Value)
                .AddWithValue("@pros", t_ProsPlata.Value)
                .AddWithValue("@minosn", t_MinOsn.Value)
                .AddWithValue("@pio", t_PIO.Value)
                .AddWithValue("@zo", t_ZO.Value)
                .AddWithValue("@dopzo", t_DopZO.Value)
                .AddWithValue("@vrab", t_Vrab.Value)
                .AddWithValue("@pd", t_PD.Value)
                .AddWithValue("@pdd", t_PDD.Value)
                .AddWithValue("@vredkoef", t_VredKoef.Value)
            End With
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            ' Errors show the exception text. A successful save shows no message.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
