Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Import of old payroll data: the employees (plt_vraboteni) of one payroll company are copied
''' to another in jalvelix_system, as when a company goes on under a new payroll record. An
''' employee whose EMBG the target already has is skipped.
''' </summary>
Public Class Par_Import_Old_Plata

    Public Shared Function Sistem_Konekcija() As String
        Return "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;SslMode=Preferred;database=jalvelix_system;"
    End Function

    Private Sub Par_Import_Old_Plata_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt1 As New DataTable
        Try
            Dim conn As New MySqlConnection(Sistem_Konekcija())
            conn.Open()
            Dim da As New MySqlDataAdapter(" SELECT Firma_ID, CONCAT(Firma_ID, '  -  ', Firma_Emri) AS EMRI FROM plt_firma WHERE Firma_Delete = 0 ORDER BY Firma_ID ;", conn)
            da.Fill(dt1)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Dim dt2 As DataTable = dt1.Copy
        cmb_Od.DataSource = dt1
        cmb_Od.ValueMember = "Firma_ID"
        cmb_Od.DisplayMember = "EMRI"
        cmb_Od.DisplayLayout.Bands(0).Columns("Firma_ID").Hidden = True
        cmb_Vo.DataSource = dt2
        cmb_Vo.ValueMember = "Firma_ID"
        cmb_Vo.DisplayMember = "EMRI"
        cmb_Vo.DisplayLayout.Bands(0).Columns("Firma_ID").Hidden = True
    End Sub

    ''' <summary>
    ''' Copies the employees of firm Od to firm Vo and returns how many were added, or -1 after a
    ''' message when a firm is missing or both are the same.
    ''' </summary>
    Public Function Uvezi(ByVal Od As Integer, ByVal Vo As Integer) As Integer
        If Od = 0 Or Vo = 0 Or Od = Vo Then
            If _gjuha() = "sq" Then
                MsgBox("Zgjidhni dy firma të ndryshme.", MsgBoxStyle.Exclamation, "KUJDES !!!")
            Else
                MsgBox("Одберете две различни фирми.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!")
            End If
            Return -1
        End If
        Using conn As New MySqlConnection(Sistem_Konekcija())
            conn.Open()
            Dim k As New List(Of String)
            Dim rd As MySqlDataReader = New MySqlCommand("SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = 'jalvelix_system' AND TABLE_NAME = 'plt_vraboteni' " & _
                                                         " AND COLUMN_NAME NOT IN ('Vrb_ID', 'Vrb_Firma') ORDER BY ORDINAL_POSITION ;", conn).ExecuteReader()
            While rd.Read()
                k.Add("`" & rd.GetString(0) & "`")
            End While
            rd.Close()
            Dim kol As String = String.Join(", ", k)
            Dim cmd As New MySqlCommand("INSERT INTO plt_vraboteni ( Vrb_Firma, " & kol & " ) SELECT @vo, " & kol & " FROM plt_vraboteni s WHERE s.Vrb_Firma = @od " & _
                                        " AND NOT EXISTS ( SELECT 1 FROM plt_vraboteni t WHERE t.Vrb_Firma = @vo AND t.Vrb_EMBG = s.Vrb_EMBG ) ;", conn)
            cmd.Parameters.AddWithValue("@od", Od)
            cmd.Parameters.AddWithValue("@vo", Vo)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Sub btn_Uvezi_Click(sender As Object, e As EventArgs) Handles btn_Uvezi.Click
        Try
            Dim n As Integer = Uvezi(CInt(Val(NotNull(cmb_Od.Value, 0))), CInt(Val(NotNull(cmb_Vo.Value, 0))))
            If n >= 0 Then MsgBox(n.ToString, MsgBoxStyle.Information, "plt_vraboteni")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
