' Collects filter choices for a sales turnover report, queries the sold lines and passes each
' result row to MatEX_Fiscal_Izv_Po_Art before opening the print form. Load fills the unit and
' group combos through mbush_cmb and presets the period to the current month. The print button
' hands these choices to Kthe_Prometin, which builds its SQL from Par_LlojForme and the grouping
' mode. Each row then gets an average price. Par_LlojForme must be set before the button is
' pressed, because only Kthe_Prometin reads it.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The turnover report: the unit's sales of a period per article (cmb_Nacin "G") or per article
''' and document ("D"), optionally of one article group, written into mat_prom_art the way
''' MatEX_Fiscal_Izv_Po_Art writes it and printed by MatEX_Prodazba_Print ("Art_Promet").
''' Par_LlojForme "FIN" takes the invoices (mat_stavki_out), "МАТ" the delivery notes
''' (mat_stavki_isprat_out).
''' </summary>
Partial Public Class MatEX_Promet_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any value other than the two MAT spellings keeps the invoice tables.
    ''' </summary>
    Public Par_LlojForme As String = "FIN"

    Private Sub MatEX_Promet_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The period runs from the first of the current month to today.
        cmb_OD.Value = New Date(Today.Year, Today.Month, 1)
        cmb_Do.Value = Today
        mbush_cmb(cmb_ProdMesto, "SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune")
        mbush_cmb(cmb_grupa, "SELECT ArtGrup_ID, CONCAT(ArtGrup_ID, ' - ', ArtGrup_Emri) AS EMRI FROM artgrup ORDER BY ArtGrup_ID")
        cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        ' A mode that is already chosen is kept.
        If cmb_Nacin.Value Is Nothing Then cmb_Nacin.Value = "G"
    End Sub

    ''' <summary>
    ''' The query must return the key first and a display column aliased EMRI second. The first
    ''' column is hidden and serves as the value.
    ''' </summary>
    Sub mbush_cmb(ByVal cmb As Infragistics.Win.UltraWinGrid.UltraCombo, ByVal sql As String)
        Dim DS As New DataSet
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.Fill(DS, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        cmb.DataSource = DS
        cmb.DataMember = ""
        cmb.ValueMember = DS.Tables(0).Columns(0).ColumnName
        cmb.DisplayMember = "EMRI"
        cmb.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb.DisplayLayout.Bands(0).Columns(1).Width = 350
    End Sub

    ''' <summary>
    ''' The period's lines summed per article (and per document for "D"): quantity, amount with VAT
    ''' and the average price, amount / quantity.
    ''' </summary>
    Public Function Kthe_Prometin(ByVal OE As String, ByVal od As Date, ByVal doo As Date, ByVal grupa As Object, ByVal nacin As String) As DataTable
        ' These defaults select invoice lines. The MAT branch swaps the table, column prefix,
        ' amount expression and document types together, so all four must stay consistent.
        Dim t As String = "mat_stavki_out"
        Dim p As String = "Mat_Stavki_Out_"
        ' A foreign invoice (663700) keeps its lines' value in denars without VAT; its IznosSoDDV stays 0.
        Dim iznos As String = "IF(Mat_Stavki_Out_TipDok = '663700', Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV)"
        Dim tipovi As String = "'663550','663552','663556','663700'"
        ' Both the Cyrillic and the Latin spelling are accepted, and Option Compare Text also
        ' ignores case.
        If Par_LlojForme = "МАТ" Or Par_LlojForme = "MAT" Then
            t = "mat_stavki_isprat_out"
            p = "Mat_Isprat_Out_"
            iznos = "Mat_Isprat_Out_ProdIznosSoDDV"
            tipovi = "'663660'"
        End If
        Dim grupiraj As String = p & "Sifra"
        Dim opis As String = "''"
        ' Mode D groups by document and article, and its extra column names the document by type,
        ' number and date. Mode G returns an empty string there.
        If nacin = "D" Then
            grupiraj = p & "FID, " & p & "Sifra"
            opis = "CONCAT(" & p & "TipDok, ' ', " & p & "BrDok, ' ', DATE_FORMAT(" & p & "Datum, '%d.%m.%Y'))"
        End If
        ' The unit filter is a prefix match, so an empty unit selects every unit, and an empty
        ' group skips the group filter. DATE() drops the time, so the whole end day is included.
        Dim sql As String = "SELECT " & p & "ProdMesto, " & p & "Sifra, " & p & "Naziv, SUM(" & p & "Kolicina), SUM(" & iznos & "), " & p & "TipDok, " & opis & _
                            " FROM " & t & " LEFT JOIN art ON art.Art_NrIntern = " & p & "Sifra " & _
                            " WHERE " & p & "TipDok IN (" & tipovi & ") AND " & p & "ProdMesto LIKE CONCAT(@oe, '%') " & _
                            " AND DATE(" & p & "Datum) BETWEEN @od AND @do AND (@grupa = '' OR art.Art_Grup_ID = @grupa) " & _
                            " GROUP BY " & grupiraj & " ORDER BY " & p & "Sifra"
        Dim DT As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.AddWithValue("@oe", If(OE, ""))
            da.SelectCommand.Parameters.AddWithValue("@od", Format(od, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@do", Format(doo, "yyyy-MM-dd"))
            da.SelectCommand.Parameters.AddWithValue("@grupa", If(grupa Is Nothing, "", CStr(grupa)))
            da.Fill(DT)
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Return DT
    End Function

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        ' Both dates are required, but they are not compared. A start after the end simply returns
        ' no rows.
        If cmb_OD.Value Is Nothing Or cmb_Do.Value Is Nothing Then
            MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        ' A missing unit becomes an empty prefix, and a missing mode becomes G.
        Dim DT As DataTable = Kthe_Prometin(NotNull(cmb_ProdMesto.Value, ""), CDate(cmb_OD.Value), CDate(cmb_Do.Value), cmb_grupa.Value, NotNull(cmb_Nacin.Value, "G"))
        Dim izv As New MatEX_Fiscal_Izv_Po_Art
        izv.krijo_DB_PrometPoArt()
        For Each r As DataRow In DT.Rows
            Dim kol As Double = NotNull(r.Item(3), 0.0)
            Dim vkupno As Double = NotNull(r.Item(4), 0.0)
            Dim cena As Double = 0
            ' A zero quantity leaves the price at 0 instead of dividing. For example, 10 units
            ' totalling 1180 give 118.
            If kol <> 0 Then cena = vkupno / kol
            ' Every row gets the same period text: both dates as dd.MM.yyyy, joined by a dash.
            izv.incizoStavki(NotNull(r.Item(0), ""), Format(CDate(cmb_OD.Value), "dd.MM.yyyy") & " - " & Format(CDate(cmb_Do.Value), "dd.MM.yyyy"), NotNull(r.Item(1), ""), NotNull(r.Item(2), ""), kol, cena, vkupno, NotNull(r.Item(5), ""), NotNull(r.Item(6), ""))
        Next
        Dim frm As New MatEX_Prodazba_Print
        frm.Par_llojPrint = "Art_Promet"
        frm.ShowDialog()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
