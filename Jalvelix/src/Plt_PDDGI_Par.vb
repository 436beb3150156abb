' Fills the firm drop-down, sets the period to the whole previous year, and on OK checks the input
' and looks up the firm's tax number. It then opens the items form as a modal dialog, passing the
' firm, the tax number and the start and end month and year. An empty tax number stops the flow
' before the items form is created.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Asks for the firm and the months of the annual tax return (PDD-GI) and opens
''' Plt_PDDGI_StavkiKomplet with the firm's tax number and the first and last month.
''' </summary>
Partial Public Class Plt_PDDGI_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The connection string is built from the program settings once per form instance. Both the
    ''' firm list and the tax-number lookup use it.
    ''' </summary>
    Dim sqlserver As String = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & _
                              ";password=" & My.Settings.Prg_Password & "; Persist Security Info=True;database=jalvelix_system;"

    Private Sub Plt_PDDGI_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is filled before the default months are set, so the firm list is ready when the
        ' form first shows.
        mbush_c_firmi()
        ' The return covers the previous year by default.
        t_MesecOd.Value = 1
        t_GodinaOd.Value = Today.Year - 1
        t_MesecDo.Value = 12
        t_GodinaDo.Value = Today.Year - 1
    End Sub

    ''' <summary>
    ''' If the query throws, the message box appears and the combo is still bound to the empty
    ''' DataSet. The layout lines below then index columns that may not exist.
    ''' </summary>
    Public Sub mbush_c_firmi()
        Dim SS As String = " SELECT plt_firma.Firma_ID, plt_firma.Firma_Emri as EMRI, plt_firma.Firma_EDB FROM plt_firma ORDER BY plt_firma.Firma_Emri ASC "
        Dim dsUps As New DataSet
        Try
            Dim SQLConn As New MySqlConnection(sqlserver)
            SQLConn.Open()
            Dim dr As New MySqlDataAdapter(SS, SQLConn)
            dr.Fill(dsUps, "TABELA")
            SQLConn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        c_firma.DataSource = dsUps
        c_firma.DataMember = ""
        c_firma.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        c_firma.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        c_firma.ValueMember = "Firma_ID"
        c_firma.DisplayMember = "EMRI"
        c_firma.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        ' Columns are addressed by position in the SELECT: 0 is Firma_ID (hidden), 1 is the name
        ' and 2 is the tax number. Reordering the SELECT changes which column is hidden and which
        ' captions apply.
        c_firma.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_firma.DisplayLayout.Bands(0).Columns(1).Width = 350
        c_firma.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        c_firma.DisplayLayout.Bands(0).Columns(2).Header.Caption = "ЕДБ"
        c_firma.MaxDropDownItems = 20
    End Sub

    ''' <summary>The firm's tax number, "" when the firm has none.</summary>
    Function Kthe_EDB(ByVal firma As Integer) As String
        Try
            Dim conn As New MySqlConnection(sqlserver)
            conn.Open()
            Dim cmd As New MySqlCommand("SELECT Firma_EDB FROM plt_firma WHERE Firma_ID = @firma", conn)
            cmd.Parameters.AddWithValue("@firma", firma)
            Dim edb As Object = cmd.ExecuteScalar()
            conn.Close()
            ' A failed query skips this line and reaches the final Return "". The caller then sees
            ' the same "" as for a firm with no number.
            Return NotNull(edb, "").ToString
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The checks run in order and stop at the first failure, so only one message is shown per
    ''' click.
    ''' </summary>
    Function kontrollo() As Boolean
        If c_firma.Value Is Nothing OrElse IsDBNull(c_firma.Value) Then
            MsgBox("Изберете фирма", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        If t_MesecOd.Value < 1 Or t_MesecOd.Value > 12 Or t_MesecDo.Value < 1 Or t_MesecDo.Value > 12 Then
            MsgBox("Месецот мора да биде од 1 до 12", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        ' Each month is turned into a single count, year*12+month. For example, December of year Y
        ' gives Y*12+12 and January of Y+1 gives Y*12+13, so that range passes. Equal start and
        ' end, a one-month period, also passes.
        If t_GodinaOd.Value * 12 + t_MesecOd.Value > t_GodinaDo.Value * 12 + t_MesecDo.Value Then
            MsgBox("Почетниот месец е после крајниот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Return False
        End If
        Return True
    End Function

    Private Sub btn_Ok_Click(sender As Object, e As EventArgs) Handles btn_Ok.Click
        If kontrollo() = False Then Exit Sub
        Dim edb As String = Kthe_EDB(c_firma.Value)
        If edb = "" Then
            MsgBox("Фирмата нема ЕДБ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            Exit Sub
        End If
        Dim frm As New Plt_PDDGI_StavkiKomplet
        frm.Par_FirmaID = c_firma.Value
        frm.Par_EDB = edb
        frm.Par_M_Start = t_MesecOd.Value
        frm.Par_G_Start = t_GodinaOd.Value
        frm.Par_M_Stop = t_MesecDo.Value
        frm.Par_G_Stop = t_GodinaDo.Value
        ' The items form reads its header from the firm's stored rows; the firm's first return takes it from here.
        frm.t_EDB.Text = edb
        frm.t_Subjekt.Text = c_firma.Text
        ' The header year is the end year, not the start year.
        frm.t_God.Text = t_GodinaDo.Value
        frm.ShowDialog()
    End Sub

    Private Sub btn_izlez_Click(sender As Object, e As EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub

End Class
