Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Prints barcode labels for a list of articles, as many labels of each as its quantity: with Par_llojforme "KEB"
''' the list is the one that a calculation put in Art_Kon_Select; otherwise articles are added by their code or
''' barcode from the catalogue (art). Each label is drawn by krijo_Barcode and _Print_Label_Print on the label printer
''' of the settings (Prg_Print_Label_Printer), shown first in the print preview.
''' </summary>
Partial Public Class Mat_Kat_Art_Barcode
    Inherits System.Windows.Forms.Form

    Public Property Par_llojforme As String

    Dim DT As DataTable
    Dim Red As Integer
    Dim Kopija As Integer

    Private Sub Mat_Kat_Art_Barcode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DT = Kthe_Art_Tabelen()
        If Par_llojforme = "KEB" AndAlso Art_Kon_Select IsNot Nothing Then
            For Each R As DataRow In Art_Kon_Select.Rows
                DT.ImportRow(R)
            Next
        End If
        DG.DataSource = DT
        DG.Columns("Art_ID").HeaderText = "Баркод"
        DG.Columns("Art_NrIntern").HeaderText = "Шифра"
        DG.Columns("Art_Emri").HeaderText = "Назив"
        DG.Columns("Art_Sasia").HeaderText = "Етикети"
        DG.Columns("Art_Cmimi").HeaderText = "Цена"
        DG.Columns("Art_Model").HeaderText = "Модел"
    End Sub

    ''' <summary>Adds the article whose code or barcode is typed, with one label; an unknown article gives the message.</summary>
    Friend Function Dodaj(ByVal Sifra As String) As Boolean
        Dim Art As New DataTable
        Try
            Dim Cmd As New MySqlCommand("SELECT Art_ID, Art_NrIntern, Art_Emri, Art_Cmimi_Pakic_DDV, IFNULL(Art_Model, '') FROM art WHERE Art_NrIntern = @sifra OR Art_ID = @sifra", New MySqlConnection(My.Settings.DBConnStr))
            Cmd.Parameters.AddWithValue("@sifra", Trim(Sifra))
            Dim DA As New MySqlDataAdapter(Cmd)
            DA.Fill(Art)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Return False
        End Try
        If Art.Rows.Count = 0 Then
            MsgBox("Артиклот со шифра " & Sifra & " не постои.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Return False
        End If
        DT.Rows.Add(Art.Rows(0)(0), Art.Rows(0)(1), Art.Rows(0)(2), 1, Art.Rows(0)(3), Art.Rows(0)(4))
        Return True
    End Function

    Private Sub btn_Dodaj_Click(sender As Object, e As EventArgs) Handles btn_Dodaj.Click
        If Dodaj(t_Sifra.Text) Then t_Sifra.Text = ""
        t_Sifra.Select()
    End Sub

    Private Sub btn_Pecati_Click(sender As Object, e As EventArgs) Handles btn_Pecati.Click
        DG.EndEdit()
        If DT.Rows.Count = 0 Then
            MsgBox("Нема артикли за печатење.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Red = 0
        Kopija = 0
        Print_Label.PrinterSettings.PrinterName = My.Settings.Prg_Print_Label_Printer
        PrintPreviewDialog1.Document = Print_Label
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Print_Label_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Print_Label.BeginPrint
        Red = 0
        Kopija = 0
    End Sub

    ''' <summary>One label a page: the current article's barcode image is made before its first label.</summary>
    Private Sub Print_Label_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles Print_Label.PrintPage
        While Red < DT.Rows.Count AndAlso (IsDBNull(DT.Rows(Red)("Art_Sasia")) OrElse CInt(DT.Rows(Red)("Art_Sasia")) <= Kopija)
            Red += 1
            Kopija = 0
        End While
        If Red >= DT.Rows.Count Then
            e.HasMorePages = False
            Exit Sub
        End If
        Dim R As DataRow = DT.Rows(Red)
        If Kopija = 0 Then krijo_Barcode(R("Art_ID").ToString)
        Call _Print_Label_Print(R("Art_ID").ToString, My.Settings.Firma_Emri, R("Art_Emri").ToString, R("Art_Model").ToString, CDbl(If(IsDBNull(R("Art_Cmimi")), 0, R("Art_Cmimi"))), e)
        Kopija += 1
        Dim Ima As Boolean = Kopija < CInt(R("Art_Sasia"))
        If Not Ima Then
            For i As Integer = Red + 1 To DT.Rows.Count - 1
                If Not IsDBNull(DT.Rows(i)("Art_Sasia")) AndAlso CInt(DT.Rows(i)("Art_Sasia")) > 0 Then Ima = True
            Next
        End If
        e.HasMorePages = Ima
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
