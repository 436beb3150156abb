' On Load, an Update card reads the unit named by Par_ID into the text boxes and locks the code;
' an Insert card leaves the code editable. Pressing Продолжи validates through kontrollo, which
' for Insert asks Egziston whether the code is taken. It then runs one or two statements through
' Snimi, each on its own connection, with parameters read from the text boxes at that moment. The
' card closes only when every statement it ran succeeded.
Option Compare Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Card of one organisational unit (njesia_pune, keyed by NjesiaPune_Konto). Lloj_Forme is "Insert" (the forms that
''' offer units add one and refill their combo) or "Update" (Mat_Kat_OrgEdinica opens the chosen unit, Par_ID).
''' </summary>
Partial Public Class Mat_Kat_OrgEdinica_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be set before ShowDialog, since Load reads it. If no row matches, the fields stay
    ''' empty.
    ''' </summary>
    Public Property Par_ID As String
    ''' <summary>
    ''' With Option Compare Text the Select Case matches without regard to case, so "insert" also
    ''' works. Any other value loads nothing, saves nothing, and skips the Egziston check.
    ''' </summary>
    Public Property Lloj_Forme As String

    ' on pressing ENTER  jump to next controll in tab order
    Protected Overloads Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' On the two buttons, Enter is left alone so it presses them.
        If BTN_PRODOLZI.Focused = True Or btn_Otkazi.Focused = True Then
        Else
            If keyData = Keys.Enter Then
                SendKeys.Send("{Tab}")
                ' True marks Enter as handled, so the focused control does not receive it.
                Return (True)
            End If
        End If
    End Function

    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub

    Private Sub Mat_Kat_OrgEdinica_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case Lloj_Forme
            Case "Insert"
                t_id.ReadOnly = False
            Case "Update"
                ' The code is the WHERE key of the UPDATE, so it cannot be edited here.
                t_id.ReadOnly = True
                update_Mbush(Par_ID)
        End Select
    End Sub

    Private Sub BTN_PRODOLZI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PRODOLZI.Click
        If kontrollo() = False Then
            MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Exit Sub
        End If
        Select Case Lloj_Forme
            Case "Insert"
                ' the unit is also an analytic account (konplan_anal), as a partner's card makes one: the documents look a
                ' unit up there (Kthe_Emrin_Konto); an account of that number already in the chart stays as it is
                If Snimi("INSERT INTO njesia_pune (NjesiaPune_Konto, NjesiaPune_Emri, NjesiaPune_Adresa, NjesiaPune_Vendi, NjesiaPune_Tel, NjesiaPune_delete) VALUES (@Konto, @Emri, @Adresa, @Vendi, @Tel, 0)") _
                    AndAlso Snimi("INSERT IGNORE INTO konplan_anal (Anal_konto, Anal_Emri) VALUES (@Konto, @Emri)") Then Me.Close()
            Case "Update"
                ' Only njesia_pune is changed; the name in konplan_anal stays as it was inserted.
                If Snimi("UPDATE njesia_pune SET NjesiaPune_Emri=@Emri, NjesiaPune_Adresa=@Adresa, NjesiaPune_Vendi=@Vendi, NjesiaPune_Tel=@Tel WHERE NjesiaPune_Konto=@Konto") Then Me.Close()
        End Select
    End Sub

    ''' <summary>The code and the name are required; a new code must not be taken already.</summary>
    Public Function kontrollo() As Boolean
        ' Both fields are checked even after one fails, so both get marked. The colours are reset
        ' first, so a corrected field turns white again.
        kontrollo = True
        t_id.Appearance.BackColor = Color.White
        t_emri.Appearance.BackColor = Color.White
        ' OrElse skips the database query when the code is blank. The check uses the trimmed code,
        ' so " 12 " is looked up as "12", the same value Snimi writes.
        If Trim(t_id.Text) = "" OrElse (Lloj_Forme = "Insert" AndAlso Egziston(Trim(t_id.Text))) Then
            t_id.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
        End If
        If Trim(t_emri.Text) = "" Then
            t_emri.Appearance.BackColor = Color.LightSalmon
            kontrollo = False
        End If
    End Function

    Function Egziston(ByVal Konto As String) As Boolean
        Try
            Using DBConnection As New MySqlConnection(My.Settings.DBConnStr)
                DBConnection.Open()
                Dim sqlCmd As New MySqlCommand("SELECT COUNT(*) FROM njesia_pune WHERE NjesiaPune_Konto = @Konto", DBConnection)
                sqlCmd.Parameters.AddWithValue("@Konto", Konto)
                ' COUNT(*) returns one row, so any match gives a value above 0.
                Return CInt(sqlCmd.ExecuteScalar()) > 0
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' On an error the code is treated as taken, so kontrollo fails and no insert runs.
            Return True
        End Try
    End Function

    Sub update_Mbush(ByVal idja As String)
        Dim Tabela As New DataTable
        Try
            ' Uses Par_ID untrimmed, exactly as the list passed it.
            Dim SqlCommand As New MySqlCommand("SELECT NjesiaPune_Konto, NjesiaPune_Emri, NjesiaPune_Adresa, NjesiaPune_Vendi, NjesiaPune_Tel FROM njesia_pune WHERE NjesiaPune_Konto = @Konto", New MySqlConnection(My.Settings.DBConnStr))
            SqlCommand.Parameters.AddWithValue("@Konto", idja)
            Dim SqlAdapter As New MySqlDataAdapter(SqlCommand)
            SqlAdapter.Fill(Tabela)
            ' The text boxes are filled only when exactly one row comes back.
            If Tabela.Rows.Count = 1 Then
                t_id.Text = Tabela.Rows(0)(0).ToString
                t_emri.Text = Tabela.Rows(0)(1).ToString
                t_adresa.Text = Tabela.Rows(0)(2).ToString
                t_vendi.Text = Tabela.Rows(0)(3).ToString
                t_tel.Text = Tabela.Rows(0)(4).ToString
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Function Snimi(ByVal SQLString As String) As Boolean
        Try
            Using DBConnection As New MySqlConnection(My.Settings.DBConnStr)
                DBConnection.Open()
                Dim sqlCmd As New MySqlCommand(SQLString, DBConnection)
                With sqlCmd.Parameters
                    .AddWithValue("@Konto", Trim(t_id.Text))
                    .AddWithValue("@Emri", t_emri.Text)
                    .AddWithValue("@Adresa", t_adresa.Text)
                    .AddWithValue("@Vendi", t_vendi.Text)
                    .AddWithValue("@Tel", t_tel.Text)
                End With
                sqlCmd.ExecuteNonQuery()
            End Using
            ' True means only that ExecuteNonQuery did not throw; an UPDATE that matches no row
            ' still returns True.
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' False keeps the card open with the user's input. For Insert, AndAlso means the
            ' konplan_anal insert runs only after njesia_pune succeeded.
            Return False
        End Try
    End Function
End Class
