' Prints reminder letters for the debtors of one building. Load sets defaults (today, amount 0,
' kind "O") and fills the building combo from kat_objekt. btn_Print passes the building, date and
' amount to ObveLix_Doloznici_po_Objekti_Par.Kthe_Dolznici. For each returned row, Krijo_Opomena
' builds a letter that btn_Print sends to the printer. Krijo_Opomena reads the row's columns by
' position, so it relies on the column order of Kthe_Dolznici's table.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The ObveLix reminder letters: one letter (RPT_ObveLix_Opomena, _Advokat before a lawyer, or the
''' bilingual _MKSQ) for each debtor of a building whose balance up to a date is above an amount,
''' the debtors as ObveLix_Doloznici_po_Objekti_Par finds them; the letters go to the printer.
''' </summary>
Partial Public Class MatEX_Obvelix_Opomena_Par
    Inherits System.Windows.Forms.Form

    Private Sub MatEX_Obvelix_Opomena_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb_DatumDo.Value = Today
        t_DoPari.Value = 0
        ' Only "A" and "M" choose other letters, so "O" and any other value give the plain
        ' RPT_ObveLix_Opomena.
        cmb_Vid.Value = "O"
        Dim DS As New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter("SELECT Objekt_Konto, CONCAT(Objekt_Konto, ' - ', Objekt_Opis, ' - ', Objekt_Adresa) AS EMRI FROM kat_objekt ORDER BY Objekt_Konto", conn)
            da.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb_Zgrada.DataSource = DS
        cmb_Zgrada.DataMember = ""
        cmb_Zgrada.ValueMember = "Objekt_Konto"
        cmb_Zgrada.DisplayMember = "EMRI"
        ' Column 0 is Objekt_Konto, which is kept as the value but hidden, so the list shows only
        ' the combined text.
        cmb_Zgrada.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Zgrada.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' One debtor's letter of the chosen kind, filled with his name, address, flat, account and
    ''' debt; its data source gives the signing user's signature and the firm's stamp.
    ''' </summary>
    Public Function Krijo_Opomena(ByVal Vid As String, ByVal r As DataRow, ByVal DatumDo As Date) As Telerik.Reporting.Report
        ' Positions used: 2 account, 3 name, 4 debt, 5 and 6 the two address parts, 7 post, 8
        ' flat. The debt is formatted with the current culture's separators, e.g. 1234.5 becomes
        ' 1,234.50 in an English culture.
        Dim dolg As String = Format(NotNull(r.Item(4), 0.0), "#,##0.00")
        ' The one cut-off date fills both the from and to fields of the letter.
        Dim datum As String = Format(DatumDo, "dd.MM.yyyy")
        Dim emri As String = NotNull(r.Item(3), "")
        Dim ulica As String = NotNull(r.Item(5), "") & " " & NotNull(r.Item(6), "")
        ' A missing flat number prints as "Стан 0".
        Dim stan As String = "Стан " & NotNull(r.Item(8), 0)
        Dim posta As String = NotNull(r.Item(7), "")
        Dim konto As String = NotNull(r.Item(2), "")
        Dim rpt As Telerik.Reporting.Report
        Dim sql As Telerik.Reporting.SqlDataSource
        ' Each branch fills the same values into its own template. The bilingual one also has
        ' third copies of the date and the debt.
        Select Case Vid
            Case "A"
                Dim o As New RPT_ObveLix_Opomena_Advokat
                o.t_Emri.Value = emri : o.t_Ulica.Value = ulica : o.t_Stan.Value = stan : o.t_Posta.Value = posta
                o.t_datumOd.Value = datum : o.t_datumdo.Value = datum : o.t_borxh1.Value = dolg : o.t_borxh2.Value = dolg : o.t_klientbr2.Value = konto
                sql = o.RPTSQL
                rpt = o
            Case "M"
                Dim o As New RPT_ObveLix_Opomena_MKSQ
                o.t_Emri.Value = emri : o.t_Ulica.Value = ulica : o.t_Stan.Value = stan : o.t_Posta.Value = posta
                o.t_datumOd.Value = datum : o.t_datumdo.Value = datum : o.t_datumdo3.Value = datum
                o.t_borxh1.Value = dolg : o.t_borxh2.Value = dolg : o.t_Borxhi3.Value = dolg : o.t_klientbr2.Value = konto
                sql = o.RPTSQL
                rpt = o
            Case Else
                Dim o As New RPT_ObveLix_Opomena
                o.t_Emri.Value = emri : o.t_Ulica.Value = ulica : o.t_Stan.Value = stan : o.t_Posta.Value = posta
                o.t_datumOd.Value = datum : o.t_datumdo.Value = datum : o.t_borxh1.Value = dolg : o.t_borxh2.Value = dolg : o.t_klientbr2.Value = konto
                sql = o.RPTSQL
                rpt = o
        End Select
        ' The data source is set up after the branch, so every letter kind gets the same
        ' connection and query.
        sql.ProviderName = "MySql.Data.MySqlClient"
        sql.ConnectionString = My.Settings.DBConnStr
        sql.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        ' Takes the signature of the user whose id is in App_user_id, and LIMIT 1 keeps a single
        ' row together with a stamp from firma.
        sql.SelectCommand = "SELECT prg_user.User_Potpis, firma.Firma_Logo_Pecat FROM prg_user, firma WHERE prg_user.User_ID = @user LIMIT 1"
        sql.Parameters.Add(New Telerik.Reporting.SqlDataSourceParameter("@user", System.Data.DbType.Int32, My.Settings.App_user_id))
        Return rpt
    End Function

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        ' Only the date is checked: an empty building is passed as "" and an empty amount as 0.
        If cmb_DatumDo.Value Is Nothing Then
            MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Dim DT As DataTable = ObveLix_Doloznici_po_Objekti_Par.Kthe_Dolznici(NotNull(cmb_Zgrada.Value, ""), CDate(cmb_DatumDo.Value), NotNull(t_DoPari.Value, 0.0))
        If DT.Rows.Count = 0 Then
            MsgBox("Нема должници", MsgBoxStyle.Information, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        ' One processor serves every letter, and PrintReport is called once per debtor with no
        ' printer settings given.
        Dim processor As New Telerik.Reporting.Processing.ReportProcessor()
        For Each r As DataRow In DT.Rows
            Dim src As New Telerik.Reporting.InstanceReportSource()
            ' An empty kind falls back to "O", the plain letter.
            src.ReportDocument = Krijo_Opomena(NotNull(cmb_Vid.Value, "O"), r, CDate(cmb_DatumDo.Value))
            processor.PrintReport(src, Nothing)
        Next
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
