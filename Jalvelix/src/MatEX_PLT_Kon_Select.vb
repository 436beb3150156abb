Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Article selection of the incoming calculation for KON and KONX: the articles whose internal code
''' starts with the code typed in the package column (T_Art), or whose model holds it, each with a
''' quantity to take in. Choose hands the articles with a quantity above zero back in Art_Kon_Select
''' (the Kthe_Art_Tabelen layout: barcode, code, name, quantity, sale price, model); Cancel leaves it
''' empty.
''' </summary>
Partial Public Class MatEX_PLT_Kon_Select
    Inherits System.Windows.Forms.Form

    Public Property Lloj_Forme As String
    Public Property T_Art As String

    Dim objDV As New DataView

    Private Sub MatEX_PLT_Kon_Select_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Art_Kon_Select = Kthe_Art_Tabelen()
        Dim dt As New DataTable
        Try
            Using MyConn As New MySqlConnection(My.Settings.DBConnStr)
                Dim da As New MySqlDataAdapter(Kthe_Query(), MyConn)
                da.SelectCommand.Parameters.AddWithValue("@sifra", If(T_Art, ""))
                da.Fill(dt)
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' The quantity to take in, typed per row.
        dt.Columns.Add("Kolicina", GetType(Double))
        For Each red As DataRow In dt.Rows
            red("Kolicina") = 0
        Next
        objDV = dt.DefaultView
        DG.DataSource = objDV
        For Each kol As DataGridViewColumn In DG.Columns
            kol.ReadOnly = (kol.Name <> "Kolicina")
        Next
        txt_sifra.Text = T_Art
    End Sub

    ''' <summary>
    ''' The articles offered: code starting with, or model holding, @sifra; columns barcode, code,
    ''' name, model, unit, sale price with VAT.
    ''' </summary>
    Protected Overridable Function Kthe_Query() As String
        Return " SELECT art.Art_ID, art.Art_NrIntern, art.Art_Emri, art.Art_Model, art.Art_Njesia, art.Art_Cmimi_Pakic_DDV " &
               " FROM art WHERE art.Art_Delete = 0 AND ( art.Art_NrIntern LIKE CONCAT(@sifra, '%') OR art.Art_Model LIKE CONCAT('%', @sifra, '%') ) " &
               " ORDER BY art.Art_NrIntern "
    End Function

    Private Sub txt_sifra_TextChanged(sender As Object, e As EventArgs) Handles txt_sifra.TextChanged
        Dim tekst As String = txt_sifra.Text.Replace("'", "''").Replace("[", "[[]").Replace("*", "[*]").Replace("%", "[%]")
        objDV.RowFilter = "Art_NrIntern like '" & tekst & "*' OR Art_Model like '*" & tekst & "*' OR Art_Emri like '*" & tekst & "*'"
    End Sub

    ''' <summary>
    ''' Every row with a quantity above zero goes into Art_Kon_Select.
    ''' </summary>
    Sub Izberi()
        DG.EndEdit()
        Art_Kon_Select = Kthe_Art_Tabelen()
        For Each red As DataRowView In objDV
            Dim Kol As Double = CDbl(NotNull(red("Kolicina"), 0))
            If Kol > 0 Then
                Dim dRow As DataRow = Art_Kon_Select.NewRow
                dRow(0) = red("Art_ID")
                dRow(1) = red("Art_NrIntern")
                dRow(2) = red("Art_Emri")
                dRow(3) = Kol
                dRow(4) = NotNull(red("Art_Cmimi_Pakic_DDV"), 0)
                dRow(5) = NotNull(red("Art_Model"), "")
                Art_Kon_Select.Rows.Add(dRow)
            End If
        Next
        Me.Close()
    End Sub

    Private Sub btn_izberi_Click(sender As Object, e As EventArgs) Handles btn_izberi.Click
        Izberi()
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Art_Kon_Select = Kthe_Art_Tabelen()
        Me.Close()
    End Sub

End Class
