Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' The label scales (kat_vaga: address and description) for adding, changing and removing rows, and the articles
''' that go to them: the scale articles (Art_Vaga = 1) by their position on the scale (Art_Rest_Poz), or with
''' Par_llojForme "plt" the articles of the calculation that MatEX_PLT_Stavki put in Art_Kon_Select. Isprati hands the
''' list to the chosen scale. The scale is a device that is not here: the list goes, one article a line
''' (position;code;name;price), into vaga_&lt;Vaga_ID&gt;.plu beside the program, where a run can read it back.
''' </summary>
Partial Public Class Mat_Kat_Vaga
    Inherits System.Windows.Forms.Form

    Public Property Par_llojForme As String

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_Vaga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Isprati)
        Mbush()
        Mbush_Artikli()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT Vaga_ID, Vaga_IP_Address, Vaga_Pershkrim FROM kat_vaga ORDER BY Vaga_ID", My.Settings.DBConnStr)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG.DataSource = DT
        If DG.Columns.Count > 0 Then
            DG.Columns("Vaga_ID").HeaderText = "Вага"
            DG.Columns("Vaga_IP_Address").HeaderText = "IP адреса"
            DG.Columns("Vaga_Pershkrim").HeaderText = "Опис"
        End If
    End Sub

    ''' <summary>The articles that go to the scale: position, code, name and retail price with VAT.</summary>
    Friend Sub Mbush_Artikli()
        Dim Art As New DataTable
        Try
            Dim Sql As String = "SELECT Art_Rest_Poz AS Pozicija, Art_NrIntern AS Sifra, Art_Emri AS Naziv, Art_Cmimi_Pakic_DDV AS Cena FROM art WHERE Art_Vaga = 1"
            Dim Cmd As New MySqlCommand(Sql & " ORDER BY Art_Rest_Poz", New MySqlConnection(My.Settings.DBConnStr))
            If Par_llojForme = "plt" Then
                Dim Sifri As New List(Of String)
                If Art_Kon_Select IsNot Nothing Then
                    For Each R As DataRow In Art_Kon_Select.Rows
                        Sifri.Add("@s" & Sifri.Count)
                        Cmd.Parameters.AddWithValue(Sifri(Sifri.Count - 1), R("Art_NrIntern").ToString)
                    Next
                End If
                If Sifri.Count = 0 Then Sifri.Add("NULL")
                Cmd.CommandText = Sql & " AND Art_NrIntern IN (" & String.Join(", ", Sifri) & ") ORDER BY Art_Rest_Poz"
            End If
            Dim ArtDA As New MySqlDataAdapter(Cmd)
            ArtDA.Fill(Art)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        DG_Art.DataSource = Art
    End Sub

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        Try
            DA.Update(DT)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            Exit Sub
        End Try
        Mbush()
    End Sub

    ''' <summary>Hands the article list to the scale of the current row; a scale without an address is refused.</summary>
    Friend Function Isprati() As Boolean
        If DG.CurrentRow Is Nothing OrElse IsDBNull(DG.CurrentRow.Cells("Vaga_ID").Value) OrElse DG.CurrentRow.Cells("Vaga_ID").Value Is Nothing Then
            MsgBox("Ве молиме одберете и снимете вага.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Return False
        End If
        If Trim(DG.CurrentRow.Cells("Vaga_IP_Address").Value.ToString) = "" Then
            MsgBox("Вагата нема IP адреса.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Return False
        End If
        Dim Art As DataTable = CType(DG_Art.DataSource, DataTable)
        Dim Lines As New List(Of String)
        For Each R As DataRow In Art.Rows
            Lines.Add(R("Pozicija").ToString & ";" & R("Sifra").ToString & ";" & R("Naziv").ToString & ";" & Format(R("Cena"), "0.00"))
        Next
        Try
            System.IO.File.WriteAllLines(System.IO.Path.Combine(AppStartup, "vaga_" & DG.CurrentRow.Cells("Vaga_ID").Value.ToString & ".plu"), Lines)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Return False
        End Try
        MsgBox("Испратени " & Lines.Count & " артикли на вагата " & DG.CurrentRow.Cells("Vaga_IP_Address").Value.ToString & ".", MsgBoxStyle.Information, "Вага")
        Return True
    End Function

    Private Sub btn_Isprati_Click(sender As Object, e As EventArgs) Handles btn_Isprati.Click
        Isprati()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
