Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' FIFO prices: splits a quantity of an article sold from a unit over the unit's receipts of it
''' (mat_stavki_in), oldest first, after the quantity already sold (mat_stavki_out and delivery
''' notes) has used up the oldest ones; each layer keeps its receipt's sale price with VAT.
''' Прифати hands the layers to the invoice in _art_Fifo_Ceni (quantity, price with VAT); Откажи
''' hands back none, and the invoice then sets the quantity to 0.
''' </summary>
Partial Public Class Mat_EX_Prodazba_FIFO_ceni
    Inherits System.Windows.Forms.Form

    Public Par_ProdMesto As String
    Public Par_Sifra As String
    Public Par_Kolicina As Double

    Dim _Sloevi As New DataTable

    ''' <summary>
    ''' The layers for Kolicina: quantity, price with VAT and the receipt's date. What the stock
    ''' does not cover is added to the last receipt's layer.
    ''' </summary>
    Public Shared Function Presmetaj_FIFO(ByVal OE As String, ByVal Sifra As String, ByVal Kolicina As Double) As DataTable
        Dim rez As New DataTable
        rez.Columns.Add("Kolicina", GetType(Double))
        rez.Columns.Add("Cena", GetType(Double))
        rez.Columns.Add("Datum", GetType(Date))
        Dim vlez As New DataTable
        Dim prodadeno As Double = 0
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT Mat_ST_IN_Kol, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_Datum FROM mat_stavki_in WHERE Mat_ST_IN_Pr1 = @oe AND Mat_ST_IN_Sifra = @sifra AND Mat_ST_IN_Kol > 0 ORDER BY Mat_ST_IN_Datum, Mat_Stavki_In_ID", conn)
            da.SelectCommand.Parameters.AddWithValue("@oe", If(OE, ""))
            da.SelectCommand.Parameters.AddWithValue("@sifra", If(Sifra, ""))
            da.Fill(vlez)
            Dim cmd As New MySqlCommand("SELECT IFNULL((SELECT SUM(Mat_Stavki_Out_Kolicina) FROM mat_stavki_out WHERE Mat_Stavki_Out_ProdMesto = @oe AND Mat_Stavki_Out_Sifra = @sifra), 0) + " & _
                                        " IFNULL((SELECT SUM(Mat_Isprat_Out_Kolicina) FROM mat_stavki_isprat_out WHERE Mat_Isprat_Out_ProdMesto = @oe AND Mat_Isprat_Out_Sifra = @sifra AND Mat_Isprat_Out_TipDok = '663660'), 0)", conn)
            cmd.Parameters.AddWithValue("@oe", If(OE, ""))
            cmd.Parameters.AddWithValue("@sifra", If(Sifra, ""))
            prodadeno = CDbl(cmd.ExecuteScalar())
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return rez
        End Try
        Dim ostanato As Double = Kolicina
        For Each r As DataRow In vlez.Rows
            If ostanato <= 0 Then Exit For
            Dim kol As Double = NotNull(r.Item(0), 0.0)
            ' The quantity sold so far uses up the oldest receipts first.
            If prodadeno >= kol Then
                prodadeno = prodadeno - kol
                Continue For
            End If
            kol = kol - prodadeno
            prodadeno = 0
            Dim zemi As Double = Math.Min(kol, ostanato)
            rez.Rows.Add(zemi, NotNull(r.Item(1), 0.0), r.Item(2))
            ostanato = ostanato - zemi
        Next
        If ostanato > 0 Then
            If rez.Rows.Count > 0 Then
                rez.Rows(rez.Rows.Count - 1).Item(0) = CDbl(rez.Rows(rez.Rows.Count - 1).Item(0)) + ostanato
            ElseIf vlez.Rows.Count > 0 Then
                rez.Rows.Add(ostanato, NotNull(vlez.Rows(vlez.Rows.Count - 1).Item(1), 0.0), vlez.Rows(vlez.Rows.Count - 1).Item(2))
            End If
        End If
        Return rez
    End Function

    Private Sub Mat_EX_Prodazba_FIFO_ceni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        _art_Fifo_Ceni = New DataTable
        lbl_Artikl.Text = Par_Sifra & "   " & Par_Kolicina
        _Sloevi = Presmetaj_FIFO(Par_ProdMesto, Par_Sifra, Par_Kolicina)
        For Each r As DataRow In _Sloevi.Rows
            DG.Rows.Add(r.Item(0), r.Item(1), Format(r.Item(2), "dd.MM.yyyy"))
        Next
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        _art_Fifo_Ceni = _Sloevi
        Me.Close()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        _art_Fifo_Ceni = New DataTable
        Me.Close()
    End Sub

End Class
