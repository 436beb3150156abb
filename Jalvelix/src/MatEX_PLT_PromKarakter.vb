Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' Changes the character (the document type) of a saved calculation chosen in MatEX_PLT_Browse: the
''' document is shown as the browse lists it, and Save moves its lines in mat_stavki_in and its rows
''' of the trade book (mat_knig_etu) to the type chosen; number, FID and amounts stay.
''' </summary>
Partial Public Class MatEX_PLT_PromKarakter
    Inherits System.Windows.Forms.Form

    Public Property Par_TipDok As String
    Public Property Par_BrDok As Integer
    Public Property Par_BrFaktura As String
    Public Property Par_Dobavuvac As String
    Public Property Par_DobavuvacIme As String
    Public Property Par_OldFID As String
    Public Property Par_NabVrednost As Double
    Public Property Par_ProdVrednost As Double
    Public Property Par_OE As String
    Public Property Par_Datum As Date

    Private Sub MatEX_PLT_PromKarakter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        txt_Dok.Text = Par_TipDok & " / " & Par_BrDok & " - " & Par_OE & " - " & Format(Par_Datum, "dd.MM.yyyy")
        txt_Dob.Text = Par_Dobavuvac & " - " & Par_DobavuvacIme
        txt_Faktura.Text = Par_BrFaktura
        txt_Vred.Text = Format(Par_NabVrednost, "N2") & " / " & Format(Par_ProdVrednost, "N2")
        cmb_lloj_Dokumenti.Value = Par_TipDok
    End Sub

    ''' <summary>
    ''' Moves the document's lines and trade-book rows to the new type. Returns the number of lines
    ''' moved; 0 when the type is unchanged or no line matched.
    ''' </summary>
    Public Function Promeni_TipDok(ByVal NovTip As String) As Integer
        If NovTip = Par_TipDok Then Return 0
        Dim Redovi As Integer = 0
        Using Cn As New MySqlConnection(My.Settings.DBConnStr)
            Cn.Open()
            Dim CMD As New MySqlCommand("UPDATE mat_stavki_in SET Mat_ST_IN_TipDok = @nov WHERE Mat_ST_IN_FID = @fid AND Mat_ST_IN_TipDok = @star AND Mat_ST_IN_BrDok = @brdok", Cn)
            CMD.Parameters.AddWithValue("@nov", NovTip)
            CMD.Parameters.AddWithValue("@fid", If(Par_OldFID, ""))
            CMD.Parameters.AddWithValue("@star", If(Par_TipDok, ""))
            CMD.Parameters.AddWithValue("@brdok", Par_BrDok)
            Redovi = CMD.ExecuteNonQuery()
            Dim CMDKnig As New MySqlCommand("UPDATE mat_knig_etu SET Mat_knig_TipDok = @nov WHERE Mat_Knig_FID = @fid AND Mat_knig_TipDok = @star", Cn)
            CMDKnig.Parameters.AddWithValue("@nov", NovTip)
            CMDKnig.Parameters.AddWithValue("@fid", If(Par_OldFID, ""))
            CMDKnig.Parameters.AddWithValue("@star", If(Par_TipDok, ""))
            CMDKnig.ExecuteNonQuery()
        End Using
        Return Redovi
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        If cmb_lloj_Dokumenti.Value = Nothing Then
            cmb_lloj_Dokumenti.Appearance.BackColor = Color.LightSalmon
            MsgBox("Провберете ги полињата ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Try
            Promeni_TipDok(cmb_lloj_Dokumenti.Value.ToString)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_otkazi_Click(sender As Object, e As EventArgs) Handles btn_otkazi.Click
        Me.Close()
    End Sub

End Class
