Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Normative (bill of materials) of a produced article: the components, their quantities, shrinkage and purchase
''' prices that mat_normativ holds under the article's code. Snimi hands the cost of one unit, the sum of quantity
''' times price, back to Mat_Kat_Art_NewPar through _Iznos (Mod_Kat_Vrednosti).
''' A component is entered by its code; its name and unit and purchase price come from the article catalogue (art).
''' Each component carries the org unit that production takes it out of and prices it in (normativ_OrgEd): the
''' user's work unit unless another is typed.
''' </summary>
Partial Public Class Mat_Kat_Art_Normativ
    Inherits System.Windows.Forms.Form

    Public Property Par_Lloj_Forme As String
    Public Property Art_Sifra As String
    Public Property Art_Naziv As String
    Public Property Art_Edmera As String
    Public Property Art_Barcode As String

    Dim DA As MySqlDataAdapter
    Dim DT As DataTable

    Private Sub Mat_Kat_Art_Normativ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Nov_Red_Kopce(DG, btn_Snimi)
        lbl_Artikal.Text = Art_Sifra & " - " & Art_Naziv & " (" & Art_Edmera & ")"
        Mbush()
    End Sub

    Private Sub Mbush()
        DT = New DataTable
        Try
            DA = New MySqlDataAdapter("SELECT normativ_ID, normativ_nrintern, normativ_barcode, normativ_rbr, normativ_sifra, normativ_naziv, normativ_edmera, normativ_kolicina, normativ_Kalo, normativ_cena, normativ_OrgEd FROM mat_normativ WHERE normativ_nrintern = @nrintern ORDER BY normativ_rbr, normativ_ID", My.Settings.DBConnStr)
            DA.SelectCommand.Parameters.AddWithValue("@nrintern", Art_Sifra)
            Dim CB As New MySqlCommandBuilder(DA)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        If DT.Columns.Count > 0 Then
            DT.Columns("normativ_nrintern").DefaultValue = Art_Sifra
            DT.Columns("normativ_barcode").DefaultValue = Art_Barcode
            DT.Columns("normativ_kolicina").DefaultValue = 0
            DT.Columns("normativ_Kalo").DefaultValue = 0
            DT.Columns("normativ_OrgEd").DefaultValue = My.Settings.Firma_NjesiPune
        End If
        DG.DataSource = DT
        If DG.Columns.Count > 0 Then
            For Each Kol As String In {"normativ_ID", "normativ_nrintern", "normativ_barcode", "normativ_rbr"}
                DG.Columns(Kol).Visible = False
            Next
            DG.Columns("normativ_sifra").HeaderText = "Шифра"
            DG.Columns("normativ_naziv").HeaderText = "Назив"
            DG.Columns("normativ_edmera").HeaderText = "Ед. мера"
            DG.Columns("normativ_kolicina").HeaderText = "Количина"
            DG.Columns("normativ_Kalo").HeaderText = "Кало %"
            DG.Columns("normativ_cena").HeaderText = "Наб. цена"
            DG.Columns("normativ_OrgEd").HeaderText = "Орг. единица"
        End If
    End Sub

    ''' <summary>A code typed into the grid brings the component's name and unit and purchase price from art.</summary>
    Private Sub DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        If DG.Columns(e.ColumnIndex).DataPropertyName <> "normativ_sifra" Then Exit Sub
        Dim R As DataRowView = TryCast(DG.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If R Is Nothing OrElse IsDBNull(R("normativ_sifra")) Then Exit Sub
        Dim Art As New DataTable
        Try
            Dim Cmd As New MySqlCommand("SELECT Art_Emri, Art_Njesia, Art_Cmimi_Furnizues FROM art WHERE Art_NrIntern = @sifra", New MySqlConnection(My.Settings.DBConnStr))
            Cmd.Parameters.AddWithValue("@sifra", R("normativ_sifra").ToString)
            Dim ArtDA As New MySqlDataAdapter(Cmd)
            ArtDA.Fill(Art)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End Try
        If Art.Rows.Count = 1 Then
            R("normativ_naziv") = Art.Rows(0)("Art_Emri")
            R("normativ_edmera") = Art.Rows(0)("Art_Njesia")
            R("normativ_cena") = Art.Rows(0)("Art_Cmimi_Furnizues")
        Else
            MsgBox("Артиклот со шифра " & R("normativ_sifra").ToString & " не постои.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End If
    End Sub

    ''' <summary>
    ''' Writes the grid's changes, numbering the components in order. A component without a code or with no
    ''' quantity above 0 is refused with the message and nothing is written.
    ''' </summary>
    Friend Function Snimi() As Boolean
        DG.EndEdit()
        Me.BindingContext(DT).EndCurrentEdit()
        Dim Rbr As Integer = 0
        For Each R As DataRow In DT.Rows
            If R.RowState = DataRowState.Deleted Then Continue For
            If IsDBNull(R("normativ_sifra")) OrElse Trim(R("normativ_sifra").ToString) = "" OrElse IsDBNull(R("normativ_kolicina")) OrElse CDbl(R("normativ_kolicina")) <= 0 Then
                MsgBox("Ве молиме внесете шифра и количина на секоја ставка од нормативот.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
                Return False
            End If
            Rbr += 1
            If IsDBNull(R("normativ_rbr")) OrElse CInt(R("normativ_rbr")) <> Rbr Then R("normativ_rbr") = Rbr
        Next
        Try
            DA.Update(DT)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
            Return False
        End Try
        _Iznos = Presmetaj_Iznos()
        Mbush()
        Return True
    End Function

    ''' <summary>Cost of one unit of the article: the sum of quantity times purchase price over the components.</summary>
    Friend Function Presmetaj_Iznos() As Double
        Dim Vkupno As Double = 0
        For Each R As DataRow In DT.Rows
            If R.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(R("normativ_kolicina")) AndAlso Not IsDBNull(R("normativ_cena")) Then
                Vkupno += CDbl(R("normativ_kolicina")) * CDbl(R("normativ_cena"))
            End If
        Next
        Return Vkupno
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If Snimi() Then Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
