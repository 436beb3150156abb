' Collects and checks the header of a foreign-currency invoice, then hands it to the line-entry
' form. On load it fills the unit and customer combos, applies the unit, customer and description
' set by the caller (or the defaults), takes currency and rate from the shared helper and numbers
' the document for today. Numbering runs again whenever the date or unit is left. Continue
' validates the fields, passes them with the caller's mode and Par_ispfakt to
' MatEX_DeviznaFakturi_Stavki, waits for that modal form, then closes this one.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The header of a foreign-currency invoice: unit, customer, date, number, invoice number,
''' currency, rate and description, as MatEX_Prodazba_Izlezna_Faktura_Par asks them for an
''' invoice; Продолжи opens MatEX_DeviznaFakturi_Stavki with them in the same mode ("Insert" for a
''' new invoice, "faktura-plt" / "faktura-profak" for one made from the documents in Par_ispfakt).
''' </summary>
Partial Public Class MatEX_DeviznaFakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The public fields are set by the caller before ShowDialog and read in Load; Par_ispfakt is
    ''' only passed on.
    ''' </summary>
    Public Par_llojforme As String = "Insert"
    Public Par_TipDok As String = "663700"
    Public Par_ProdMesto As String
    Public Par_Klient As String
    Public Par_Opis As String
    Public Par_ispfakt() As String

    Private Sub MatEX_DeviznaFakturi_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mbush_cmb(cmb_ProdMesto, "SELECT NjesiaPune_Konto, CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune")
        mbush_cmb(cmb_Kupuvac, "SELECT Klient_Konto_Sub, CONCAT(Klient_Konto_Sub, ' - ', Klient_Emri, ' - ', Klient_Vendi) AS EMRI FROM klient WHERE Klient_KD = 'K' ORDER BY Klient_Emri")
        ' In VB a string compares equal to Nothing when it is empty too, so an empty unit also
        ' falls back to the settings default.
        If Par_ProdMesto = Nothing Then
            cmb_ProdMesto.Value = My.Settings.Firma_NjesiPune
        Else
            cmb_ProdMesto.Value = Par_ProdMesto
        End If
        ' The customer is preselected only when the caller gave a non-empty account.
        If Par_Klient <> Nothing Then cmb_Kupuvac.Value = Par_Klient
        txt_Opis.Text = If(Par_Opis, "")
        ' Element 0 of the helper's result is used as the currency and element 1 as the rate.
        Dim VK_ar(2) As Object
        VK_ar = Funkcionet_Perbashketa.Kthe_Kursin
        cmb_Valuta.Value = VK_ar(0)
        txt_kurs.Value = VK_ar(1)
        cmb_data.Value = Today
        ' Numbering runs last because it exits while unit or date is still empty.
        Numeriraj()
    End Sub

    ''' <summary>
    ''' The value member is the first column whatever its name, so any query passed here must return
    ''' its key first and its display text as EMRI.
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
    ''' The next number of the unit's foreign-currency invoices and the invoice number made from it
    ''' as the invoice header makes it (number, two-digit month, "/", year).
    ''' </summary>
    Sub Numeriraj()
        If cmb_ProdMesto.Value Is Nothing Or cmb_data.Value Is Nothing Then Exit Sub
        txt_brdok.Value = Krijo_BrojDok_OUT(Par_TipDok, cmb_ProdMesto.Value, cmb_data.Value, 0)
        Dim d As Date = cmb_data.Value
        ' When the setting is not 1, the number is followed by the two-digit month, "/" and the
        ' year: number 15 in March gives "1503/" plus the four-digit year.
        If My.Settings.Prg_Opt_Fakr_Br_Int = 1 Then
            txt_BrFakt.Text = txt_brdok.Text
        Else
            txt_BrFakt.Text = txt_brdok.Text & d.Month.ToString.PadLeft(2, "0") & "/" & d.Year
        End If
    End Sub

    Public Function kontrollo_Stavki() As Boolean
        ' Checks stop at the first failing field; fields already passed turn white, and later ones
        ' keep their previous colour.
        If cmb_ProdMesto.Value Is Nothing OrElse CStr(cmb_ProdMesto.Value) = "" Then
            cmb_ProdMesto.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        cmb_ProdMesto.Appearance.BackColor = System.Drawing.Color.White
        ' The customer must be a numeric account, so text typed into the combo that matches no row
        ' fails.
        If cmb_Kupuvac.Value Is Nothing OrElse Not IsNumeric(cmb_Kupuvac.Value) Then
            cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        cmb_Kupuvac.Appearance.BackColor = System.Drawing.Color.White
        If txt_BrFakt.Text = Nothing Then
            txt_BrFakt.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        txt_BrFakt.Appearance.BackColor = System.Drawing.Color.White
        ' The rate must be above zero; a rate of 0 fails.
        If txt_kurs.Value Is Nothing OrElse CDbl(txt_kurs.Value) <= 0 Then
            txt_kurs.Appearance.BackColor = System.Drawing.Color.LightSalmon
            Return False
        End If
        txt_kurs.Appearance.BackColor = System.Drawing.Color.White
        Return True
    End Function

    Private Sub btn_prodolzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prodolzi.Click
        If kontrollo_Stavki() = False Then
            ' The message language follows _gjuha: "sq" gets Albanian, anything else gets
            ' Macedonian.
            If _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            Exit Sub
        End If
        Dim fForma As New MatEX_DeviznaFakturi_Stavki
        fForma.Par_llojForme = Par_llojforme
        fForma.Par_ispfakt = Par_ispfakt
        fForma.Par_TipDok = Par_TipDok
        fForma.Par_ProdaznoMesto = cmb_ProdMesto.Value
        fForma.Par_Kupuvac = cmb_Kupuvac.Value
        fForma.Par_DatumOD = cmb_data.Value
        fForma.Par_BrDok = txt_brdok.Value
        fForma.Par_FakturaBr = txt_BrFakt.Text
        fForma.Par_Kurs = txt_kurs.Value
        fForma.Par_Valuta = cmb_Valuta.Value
        fForma.Par_Opis = txt_Opis.Text
        ' The header closes only after the line form returns, so the caller's refresh runs after
        ' both forms are done.
        fForma.ShowDialog()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaving the date or unit renumbers the document and overwrites any number typed by hand.
    ''' </summary>
    Private Sub cmb_data_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_data.Leave, cmb_ProdMesto.Leave
        Numeriraj()
    End Sub

    Private Sub btn_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_exit.Click
        Me.Close()
    End Sub

End Class
