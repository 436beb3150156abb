Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' For the statements window (balance sheet bsNNN/pbsNNN, income statement buNNN/pbuNNN and the
''' statistical form ppNNN/pppNNN, current and previous year): the
''' account sums it fills from, the AOP rows it saves (bilans_bs, bilans_pospod), its start and
''' its buttons. The sums come from the closing sheet (zaklucen_list) that Fin_Zaklucen_List_Stavki
''' stores.
''' </summary>
Partial Public Class Fin_Bilans_Formulari
    Inherits System.Windows.Forms.Form

    ''' <summary>"Direct" when only the statements are shown, "" after the closing entries were booked.</summary>
    Public Property Par_llojforme As String

    Private Sub Fin_Bilans_Formulari_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SPD_Mbushformat()
        mbush_BS()
        mbush_DE_Tek()
    End Sub

    ''' <summary>Debit balance (asset side) of the accounts that start with konto.</summary>
    Friend Function ShumaACT(ByVal konto As String) As Double
        Return ShumaPTS(konto, "SD")
    End Function

    ''' <summary>Credit balance (liability side) of the accounts that start with konto.</summary>
    Friend Function ShumaPAS(ByVal konto As String) As Double
        Return ShumaPTS(konto, "SP")
    End Function

    Private Sub Ekzekuto(ByVal sql As String, ByVal ParamArray vlerat() As Object)
        Using cnSQL As New MySqlConnection(My.Settings.DBConnStr)
            Dim cmSql As New MySqlCommand(sql, cnSQL)
            For i As Integer = 0 To vlerat.Length - 1
                cmSql.Parameters.AddWithValue("@p" & i, vlerat(i))
            Next
            cnSQL.Open()
            cmSql.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Adds the previous-year columns that this form writes, where the schema lacks them.</summary>
    Private Sub Kolonat_Pred()
        Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "bilans_bs", "Bil_BS_Vlera_Pred", "double DEFAULT '0'")
        Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "bilans_pospod", "Bil_PP_Vlera_Pred", "double DEFAULT '0'")
    End Sub

    ''' <summary>Creates the 112 balance-sheet AOP rows, empty, so that Incizo_BS can update them.</summary>
    Sub krijo_data_BS()
        Kolonat_Pred()
        Ekzekuto("DELETE FROM bilans_bs")
        For aop As Integer = 1 To 112
            Ekzekuto("INSERT INTO bilans_bs (Bil_BS_AOP, Bil_BS_Vlera_Tek, Bil_BS_Vlera_Pred) VALUES (@p0, 0, 0)", aop)
        Next
    End Sub

    ''' <summary>Creates the income-statement AOP rows (201 to 293), empty.</summary>
    Sub Kontrollo_Data_BU()
        Ekzekuto("DELETE FROM bilans_bu")
        For aop As Integer = 201 To 293
            Ekzekuto("INSERT INTO bilans_bu (Bil_BU_AOP, Bil_BU_Vlera_Tek) VALUES (@p0, 0)", aop)
        Next
    End Sub

    ''' <summary>Clears the balance-sheet values; the AOP rows stay for Incizo_BS to update.</summary>
    Sub fshi_BS()
        Kolonat_Pred()
        Ekzekuto("UPDATE bilans_bs SET Bil_BS_Vlera_Tek = 0, Bil_BS_Vlera_Pred = 0")
    End Sub

    ''' <summary>Empties the statistical-form rows ahead of the Incizo_PP writes.</summary>
    Sub fshi_PP()
        Kolonat_Pred()
        Ekzekuto("DELETE FROM bilans_pospod")
    End Sub

    ''' <summary>
    ''' Writes one balance-sheet AOP line, current and previous year: kond "U" updates the row that
    ''' krijo_data_BS created, anything else inserts it.
    ''' </summary>
    Sub Incizo_BS(ByVal aop As Integer, ByVal vlera As Double, ByVal vleraPred As Double, ByVal kond As String)
        Try
            If kond = "U" Then
                Ekzekuto("UPDATE bilans_bs SET Bil_BS_Vlera_Tek = @p1, Bil_BS_Vlera_Pred = @p2 WHERE Bil_BS_AOP = @p0", aop, vlera, vleraPred)
            Else
                Ekzekuto("INSERT INTO bilans_bs (Bil_BS_AOP, Bil_BS_Vlera_Tek, Bil_BS_Vlera_Pred) VALUES (@p0, @p1, @p2)", aop, vlera, vleraPred)
            End If
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    ''' <summary>Writes the income-statement lines (bu201 to bu293) into the rows that kontrollo_UPDINST_BU keeps.</summary>
    Sub incizodb_BU()
        kontrollo_UPDINST_BU()
        For aop As Integer = 201 To 293
            Dim found() As Control = Me.Controls.Find("bu" & aop, True)
            If found.Length > 0 Then Ekzekuto("UPDATE bilans_bu SET Bil_BU_Vlera_Tek = @p1 WHERE Bil_BU_AOP = @p0", aop, CType(found(0), Infragistics.Win.UltraWinEditors.UltraNumericEditor).Value)
        Next
    End Sub

    ''' <summary>Writes one statistical-form AOP line, current and previous year.</summary>
    Sub Incizo_PP(ByVal aop As Integer, ByVal vlera As Double, ByVal vleraPred As Double)
        Try
            Ekzekuto("INSERT INTO bilans_pospod (Bil_PP_AOP, Bil_PP_Vlera_Tek, Bil_PP_Vlera_Pred) VALUES (@p0, @p1, @p2)", aop, vlera, vleraPred)
        Catch ex As Exception
            MsgBox("Новиот Упис нее направен, ве молиме проверете податоците или имате проблеми со поврзувањето  (" & ex.Message & ")", vbCritical + vbOKOnly, "Внимание !!!!")
        End Try
    End Sub

    ''' <summary>Binds the activity list (dejnost) to the four SPD pickers, as Fin_Bilans_Org_Formulari does.</summary>
    Public Sub SPD_Mbushformat()
        Dim ds As New DataSet()
        Try
            Using cnSQL As New MySqlConnection(My.Settings.DBConnStr)
                Dim sqlD As New MySqlDataAdapter(" SELECT dejnost.Dejnost_Sifra, dejnost.Dejnost_emri FROM dejnost ", cnSQL)
                sqlD.Fill(ds, "SQLDATASET")
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        For Each cmb As Infragistics.Win.UltraWinGrid.UltraCombo In New Infragistics.Win.UltraWinGrid.UltraCombo() {SPD_EMRI1, SPD_EMRI2, SPD_EMRI3, SPD_EMRI4}
            cmb.DataSource = ds
            cmb.DataMember = ""
            cmb.ValueMember = "Dejnost_Sifra"
            cmb.DisplayMember = "Dejnost_emri"
        Next
    End Sub

    Private Sub SPD_EMRI_ValueChanged(sender As Object, e As EventArgs) Handles SPD_EMRI1.ValueChanged, SPD_EMRI2.ValueChanged, SPD_EMRI3.ValueChanged, SPD_EMRI4.ValueChanged
        SPD_ID1.Text = If(SPD_EMRI1.Value, "").ToString
        SPD_ID2.Text = If(SPD_EMRI2.Value, "").ToString
        SPD_ID3.Text = If(SPD_EMRI3.Value, "").ToString
        SPD_ID4.Text = If(SPD_EMRI4.Value, "").ToString
    End Sub

    ''' <summary>The activities' shares add up to the total shown in SPD_Vkup.</summary>
    Private Sub SPD_SHUMA_ValueChanged(sender As Object, e As EventArgs) Handles SPD_SHUMA1.ValueChanged, SPD_SHUMA2.ValueChanged, SPD_SHUMA3.ValueChanged, SPD_SHUMA4.ValueChanged
        SPD_Vkup.Value = Val(SPD_SHUMA1.Value) + Val(SPD_SHUMA2.Value) + Val(SPD_SHUMA3.Value) + Val(SPD_SHUMA4.Value)
    End Sub

    'СНИМИ АОП
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        incizodb_BS()
        incizodb_BU()
        incizodb_PP()
        MsgBox("Податоците се снимени.", MsgBoxStyle.Information)
    End Sub

    'ИЗЛЕЗ
    Private Sub UltraButton2_Click(sender As Object, e As EventArgs) Handles UltraButton2.Click
        Me.Close()
    End Sub

    'Заклучен лист, тековна година: the sheet is built again and the forms refilled from it
    Private Sub UltraButton3_Click(sender As Object, e As EventArgs) Handles UltraButton3.Click
        Dim Zaklucen As New Fin_Zaklucen_List_par
        Zaklucen.ShowDialog()
        mbush_BS()
        mbush_DE_Tek()
    End Sub

    'Математичка контрола, тековна година: kontrolla marks the fields, then runs the check that reads the marks
    Private Sub UltraButton4_Click(sender As Object, e As EventArgs) Handles UltraButton4.Click
        kontrolla()
    End Sub

    ''' <summary>
    ''' Вчитај XML од предходна година: last year's filed XML (AOP elements with ID and Current)
    ''' gives this year's previous-year column: AOP 1-112 to pbsNNN, 201-293 to pbuNNN, 601-724 to
    ''' pppNNN.
    ''' </summary>
    Private Sub UltraButton5_Click(sender As Object, e As EventArgs) Handles UltraButton5.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "XML (*.xml)|*.xml"
        If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim doc As New System.Xml.XmlDocument
        doc.Load(ofd.FileName)
        For Each n As System.Xml.XmlNode In doc.GetElementsByTagName("AOP")
            If n.Attributes("ID") Is Nothing OrElse n.Attributes("Current") Is Nothing Then Continue For
            Dim id As Integer = CInt(Val(n.Attributes("ID").Value))
            Dim prefix As String = If(id <= 112, "pbs", If(id >= 601, "ppp", "pbu"))
            Dim found() As Control = Me.Controls.Find(prefix & Format(id, "000"), True)
            If found.Length > 0 Then CType(found(0), Infragistics.Win.UltraWinEditors.UltraNumericEditor).Value = Val(n.Attributes("Current").Value)
        Next
    End Sub

End Class
