' Builds the printable debtors list. Loading the form fills the building choice, sets the date to
' today and sets the threshold to 0. Print passes the choices to Krijo_Listata. Krijo_Listata
' takes the rows from Kthe_Dolznici, empties obvelix_listadolzinici and writes one row per debtor.
' The print form then opens as "ObveLix_DolzPoZgradi". Each print replaces the table's whole
' contents, so the list holds only the last run. Kthe_Dolznici is Shared and needs no open form.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The ObveLix debtors per building: the clients of a building (every building when none is
''' chosen) whose balance up to a date is above an amount, written into obvelix_listadolzinici
''' and printed by MatEX_Prodazba_Print ("ObveLix_DolzPoZgradi"). A client's building is the one
''' of his monthly invoices (mat_clean_faktura).
''' </summary>
Partial Public Class ObveLix_Doloznici_po_Objekti_Par
    Inherits System.Windows.Forms.Form

    Private Sub ObveLix_Doloznici_po_Objekti_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With the threshold at 0, any client with a positive balance counts as a debtor.
        cmb_DatumDo.Value = Today
        t_DoPari.Value = 0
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
        ' Column 0 is the building account, which serves as the value; it is hidden, and only the
        ' description shows.
        cmb_Zgrada.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Zgrada.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' The debtors: building, client ID, account, name, balance (customer document types, up to
    ''' and including DatumDo), street, number, place and flat; only balances above DoPari.
    ''' </summary>
    Public Shared Function Kthe_Dolznici(ByVal Zgrada As String, ByVal DatumDo As Date, ByVal DoPari As Double) As DataTable
        ' The balance is total debits minus total credits over customer document types. For
        ' example, debits of 1200 and credits of 900 give 300. That client is listed when DoPari
        ' is 250 but not when it is 300, because HAVING uses a strict >. The subquery keeps one
        ' building and flat per account by taking MAX of each. A client with no rows in
        ' mat_clean_faktura drops out of the inner join. The building filter is a prefix match, so
        ' "01" also matches "010".
        Dim sql As String = "SELECT f.Zgrada, k.Klient_ID, k.Klient_Konto_Sub, k.Klient_Emri, SUM(p.MatProm_Dolzi) - SUM(p.MatProm_Pobaruva) AS Dolg, " & _
                            " k.Klient_Rruga, k.Klient_RrugaNr, k.Klient_Vendi, f.BrStan " & _
                            " FROM klient k INNER JOIN mat_promet p ON p.MatProm_Klient_ID = k.Klient_ID " & _
                            " INNER JOIN (SELECT mat_clean_fakt_Konto, MAX(mat_clean_fakt_Zgrada) AS Zgrada, MAX(mat_clean_fakt_BrStan) AS BrStan FROM mat_clean_faktura GROUP BY mat_clean_fakt_Konto) f " & _
                            " ON f.mat_clean_fakt_Konto = k.Klient_Konto_Sub " & _
                            " WHERE p.MatProm_TipDok IN (" & MatEX_Kartica_klienti.Tipovi_Kupuvac & ") AND DATE(p.MatProm_DataEvd) <= @datumdo AND f.Zgrada LIKE CONCAT(@zgrada, '%') " & _
                            " GROUP BY k.Klient_ID HAVING Dolg > @dopari ORDER BY f.Zgrada, k.Klient_Emri"
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            ' A missing building becomes an empty prefix, which matches every building.
            da.SelectCommand.Parameters.AddWithValue("@zgrada", If(Zgrada, ""))
            ' The date goes as yyyy-MM-dd text and is compared with DATE() of the posting, so
            ' postings on DatumDo itself count.
            da.SelectCommand.Parameters.AddWithValue("@datumdo", Format(DatumDo, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@dopari", DoPari)
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' After a failed query the empty table is returned, and the caller writes an empty list.
        Return DT
    End Function

    ''' <summary>
    ''' Replaces the list in obvelix_listadolzinici with the debtors; returns how many there are.
    ''' </summary>
    Public Function Krijo_Listata(ByVal Zgrada As String, ByVal DatumDo As Date, ByVal DoPari As Double) As Integer
        Dim DT As DataTable = Kthe_Dolznici(Zgrada, DatumDo, DoPari)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            ' The delete clears every row, not only those of the chosen building, so the print
            ' shows just this run.
            Dim del As New MySqlCommand("DELETE FROM obvelix_listadolzinici", conn)
            del.ExecuteNonQuery()
            For Each r As DataRow In DT.Rows
                Dim cmd As New MySqlCommand("INSERT INTO obvelix_listadolzinici (dolz_Zgrada, dolz_KlientID, dolz_Emri, dolz_Dolzi, dolz_Datum, dolz_DoPari, dolz_DatumDo) " & _
                                            " VALUES (@zgrada, @klient, @emri, @dolzi, @datum, @dopari, @datumdo)", conn)
                ' Indexes follow the SELECT order: 0 is the building, 1 the client ID, 3 the name
                ' and 4 the balance. The account and the address columns are not written.
                cmd.Parameters.AddWithValue("@zgrada", NotNull(r.Item(0), ""))
                cmd.Parameters.AddWithValue("@klient", r.Item(1))
                cmd.Parameters.AddWithValue("@emri", NotNull(r.Item(3), ""))
                cmd.Parameters.AddWithValue("@dolzi", NotNull(r.Item(4), 0.0))
                ' Each row stores the run day together with the threshold and cut-off date it was
                ' built with.
                cmd.Parameters.AddWithValue("@datum", Format(Today, "yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@dopari", DoPari)
                cmd.Parameters.AddWithValue("@datumdo", Format(DatumDo, "yyyy-MM-dd"))
                cmd.ExecuteNonQuery()
            Next
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' This counts the rows read, not the rows written; the print button does not use it.
        Return DT.Rows.Count
    End Function

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        If cmb_DatumDo.Value Is Nothing Then
            MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        ' An empty building and threshold fall back to "" (all buildings) and 0.
        Krijo_Listata(NotNull(cmb_Zgrada.Value, ""), CDate(cmb_DatumDo.Value), NotNull(t_DoPari.Value, 0.0))
        Dim frm As New MatEX_Prodazba_Print
        frm.Par_llojPrint = "ObveLix_DolzPoZgradi"
        frm.ShowDialog()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
