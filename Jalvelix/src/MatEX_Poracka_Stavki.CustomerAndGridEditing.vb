' Handles customer lookup and line-grid editing for an order form, as part of a Windows Forms form
' class split over several files. When the customer combo loses focus, the customer's record is
' read from the klient table into form-level fields, and its discount is copied into the discount
' box. That discount is later written into grid rows that are filled from an article lookup. Each
' finished cell edit is dispatched on its column index: code columns start an article lookup, and
' quantity and price columns start a row recalculation. Every edit ends with totals being
' recomputed. Option Compare Text makes the string checks here case-insensitive, including the
' "NaN"/"Infinity", language and store-prefix checks.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Poracka_Stavki
    Inherits System.Windows.Forms.Form

    '====================
    Private Kupuvac_Emri As String
    ''' <summary>
    ''' These customer fields are filled only by MeriteDhenat_Kupuvac_ID, which resets them before
    ''' each lookup. The address is the street and the street number joined by one space.
    ''' </summary>
    Private Kupuvac_Adresa As String
    Private Kupuvac_Mesto As String
    Private Kupuvac_Email As String

    ''' <summary>
    ''' Loads one customer by ID into the Kupuvac_* fields. Every field is reset first, so a missing
    ''' ID or a query returning several rows leaves empty strings and a zero discount rather than
    ''' the previous customer's data.
    ''' </summary>
    Public Sub MeriteDhenat_Kupuvac_ID(ByVal ID_ja As Integer)

        ' The SELECT's column order fixes the Item indexes read below: 0 name, 1 address, 2 city,
        ' 3 discount percent, 4 email, 5 account, 6 sub-account.
        Dim SQLMer As String = "SELECT klient.Klient_Emri, concat( klient.Klient_Rruga, ' ', klient.Klient_RrugaNr), klient.Klient_Vendi, klient.Klient_perqindja, klient.Klient_Email, klient.Klient_Konto, klient.Klient_Konto_Sub FROM klient WHERE klient.Klient_ID =" & ID_ja
        Kupuvac_Emri = ""
        Kupuvac_Adresa = ""
        Kupuvac_Mesto = ""
        Kupuvac_Rabat = 0
        Kupuvac_Email = ""
        Kupuvac_Konto = ""
        Kupuvac_Konto_sub = ""
        Dim dtMe As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            dtMe.Clear()
            Dim adp As New MySqlDataAdapter(SQLMer, conn)
            adp.Fill(dtMe)
            conn.Close()
            End Using
            ' Only an exact single match is copied. Each column is tested for DBNull first,
            ' because a database null cannot be assigned directly to a String or numeric field.
            If dtMe.Rows.Count = 1 Then
                If IsDBNull(dtMe.Rows(0).Item(0)) Then
                    Kupuvac_Emri = ""
                Else
                    Kupuvac_Emri = dtMe.Rows(0).Item(0)
                End If
                If IsDBNull(dtMe.Rows(0).Item(1)) Then
                    Kupuvac_Adresa = ""
                Else
                    Kupuvac_Adresa = dtMe.Rows(0).Item(1)
                End If
                If IsDBNull(dtMe.Rows(0).Item(2)) Then
                    Kupuvac_Mesto = ""
                Else
                    Kupuvac_Mesto = dtMe.Rows(0).Item(2)
                End If
                If IsDBNull(dtMe.Rows(0).Item(3)) Then
                    Kupuvac_Rabat = 0
                Else
                    ' This percentage from Klient_perqindja is what cmb_Kupuvac_Leave puts into
                    ' txt_Kupuvac_Rabat.
                    Kupuvac_Rabat = dtMe.Rows(0).Item(3)
                End If
                If IsDBNull(dtMe.Rows(0).Item(4)) Then
                    Kupuvac_Email = ""
                Else
                    Kupuvac_Email = dtMe.Rows(0).Item(4)
                End If
                If IsDBNull(dtMe.Rows(0).Item(5)) Then
                    Kupuvac_Konto = ""
                Else
                    Kupuvac_Konto = dtMe.Rows(0).Item(5)
                End If
                If IsDBNull(dtMe.Rows(0).Item(6)) Then
                    Kupuvac_Konto_sub = ""
                Else
                    Kupuvac_Konto_sub = dtMe.Rows(0).Item(6)
                End If
            End If
        Catch ex As Exception
            ' On failure the full exception text is shown, and each field keeps whatever value it
            ' had at that point, which is the reset value if the query itself failed.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub txt_Opis_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Opis.ValueChanged

    End Sub


    ''' <summary>
    ''' Returns the analytic-account name for an account code, passed as a query parameter. Exactly
    ''' one matching row gives its name; zero or several rows give an empty string. After an
    ''' exception the message is shown and the function returns Nothing, since no value was
    ''' assigned.
    ''' </summary>
    Public Function Nama_Emrin_Konto(ByVal konto As String) As String
        Dim MerrSQL As String = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Dim dtMer As New DataTable
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand
            dtMer.Clear()
            Dim adp As New MySqlDataAdapter(MerrSQL, conn)
            adp.SelectCommand.Parameters.AddWithValue("@konto", konto)
            adp.Fill(dtMer)
            conn.Close()
            End Using
            If dtMer.Rows.Count = 1 Then
                Nama_Emrin_Konto = dtMer.Rows(0).Item(0)
            Else
                Nama_Emrin_Konto = ""
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function


    ''' <summary>
    ''' The Delete key removes the current row and then recomputes totals, so the document sums
    ''' never include a deleted line. Exceptions raised by the removal, for example on the grid's
    ''' uncommitted new row, are caught and ignored.
    ''' </summary>
    Private Sub DG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG.KeyDown

        If DG.Rows.Count > 0 Then
            Try
                Select Case e.KeyCode
                    Case Keys.Delete
                        DG.Rows.Remove(DG.CurrentRow)
                        mat_Shumat_Gjithsej()
                End Select
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Scans every row and all columns except the last two, looking for cell text equal to "NaN",
    ''' "Infinity" or "-Infinity". The first such cell is coloured light salmon and False is
    ''' returned at once. Cells checked before it are reset to white, while cells after it keep
    ''' their previous colour. If no such text is found, the result stays True.
    ''' </summary>
    Public Function Kontrollo() As Boolean

        Dim Vleren As String
        Kontrollo = True
        For I = 0 To DG.Rows.Count - 1 Step 1
            For J As Integer = 0 To DG.Columns.Count - 3 Step 1
                Vleren = NotNull(DG(J, I).Value, "")
                If Vleren = "Infinity" Or Vleren = "NaN" Or Vleren = "-Infinity" Then
                    DG.Rows(I).Cells(J).Style.BackColor = Color.LightSalmon
                    Kontrollo = False
                    Return False
                Else
                    DG.Rows(I).Cells(J).Style.BackColor = Color.White
                End If

            Next
        Next
    End Function

    ''' <summary>
    ''' Renumbers column 0 with the 1-based row position each time a row is entered, so numbering
    ''' stays contiguous after deletions; for example, three rows become 1, 2 and 3.
    ''' </summary>
    Private Sub DG_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.RowEnter
        For I = 0 To DG.Rows.Count - 1 Step 1
            DG(0, I).Value = I + 1
        Next
    End Sub

    ''' <summary>
    ''' The lookup must run before the discount is copied, because it is what sets Kupuvac_Rabat.
    ''' The account box receives the combo's value, which is the same value passed to the lookup as
    ''' the customer ID.
    ''' </summary>
    Private Sub cmb_Kupuvac_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Kupuvac.Leave
        MeriteDhenat_Kupuvac_ID(cmb_Kupuvac.Value)
        txt_Kup_Konto.Text = cmb_Kupuvac.Value
        txt_Kupuvac_Rabat.Value = Kupuvac_Rabat
    End Sub

    ''' <summary>
    ''' Cancelling goes through the same confirmation as DILEXIT instead of closing directly.
    ''' </summary>
    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click

        DILEXIT()

    End Sub

    ''' <summary>
    ''' Asks for confirmation in the language returned by _gjuha(). Any language other than "mk",
    ''' "sq" or "tr" falls back to the Macedonian text. Only Yes closes the form; No leaves it open
    ''' with its data unchanged.
    ''' </summary>
    Sub DILEXIT()
        Dim p1 As String = ""  'keshtu qe dua me i bo gjith qetu ne menyre qe me e pasu menagjimin e gjuhs
        Dim p2 As String = ""  'pra ne menyre qe mi merr ne dhe gjendjen
        If _gjuha() = "mk" Then
            p1 = "Дали сте сигурни да излезете без снимање на податоците"
            p2 = "ВНИМАНИЕ !!!"
        ElseIf _gjuha() = "sq" Then
            p1 = "Jeni të sigurtë që dëshironi të mbyllni."
            p2 = "KUJDES !!!"
        ElseIf _gjuha() = "tr" Then
            p1 = "Verileri kaydetmeden çıkmak istediğinize eminmisiniz?"
            p2 = "DIKKAT !!!"
        Else
            p1 = "Дали сте сигурни да излезете без снимање на податоците"
            p2 = "ВНИМАНИЕ !!!"
        End If
        Dim msgRez As DialogResult = MessageBox.Show(p1, p2, MessageBoxButtons.YesNo)
        If msgRez = DialogResult.Yes Then
            Me.Close()
        ElseIf msgRez = DialogResult.No Then

        End If
    End Sub

    ''' <summary>
    ''' Runs after a cell edit is committed and chooses the follow-up work by the edited column.
    ''' Columns 0, 3 and 4 get no row recalculation, only the totals update at the end.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit

        Dim RowID As Integer = DG.CurrentRow.Index

        Select Case DG.CurrentCell.ColumnIndex
            Case 0 'kap rreshtin
            Case 1
                ' AABrowse is cleared so that a value from an earlier lookup is not reused. For
                ' non-numeric input it is passed to the lookup after Art_Emri_Nuk_Egziston has run
                ' with the typed text.
                AABrowse = ""
                Dim Art_Ky As String = DG.Item(1, RowID).Value
                ' Numeric codes longer than six digits are treated as "B" codes padded to 13
                ' digits, and shorter ones as "S" codes padded to 6 digits. For example, "123"
                ' becomes "000123" with "S", and "12345678" becomes "0000012345678" with "B".
                If IsNumeric(Art_Ky) Then
                    If Art_Ky.Length > 6 Then
                        Art_Ky = Art_Ky.PadLeft(13, "0")
                        ArtID_Kerko(Art_Ky, "B", txt_PR1_konto.Text, Par_TipDok)
                    Else
                        Art_Ky = Art_Ky.PadLeft(6, "0")
                        ArtID_Kerko(Art_Ky, "S", txt_PR1_konto.Text, Par_TipDok)
                    End If
                Else
                    Art_Emri_Nuk_Egziston(Art_Ky)
                    ArtID_Kerko(AABrowse, "S", txt_PR1_konto.Text, Par_TipDok)
                End If
                Matematika_DDVMK_6(RowID)
            Case 2
                AABrowse = ""
                Dim Art_Ky As String = DG.Item(1, RowID).Value
                If IsNumeric(Art_Ky) Then
                    If Art_Ky.Length > 6 Then
                        Art_Ky = Art_Ky.PadLeft(13, "0")
                        ArtID_Kerko(Art_Ky, "B", txt_PR1_konto.Text, Par_TipDok)
                    Else
                        Art_Ky = Art_Ky.PadLeft(6, "0")
                        ArtID_Kerko(Art_Ky, "S", txt_PR1_konto.Text, Par_TipDok)
                    End If
                Else
                    Art_Emri_Nuk_Egziston(Art_Ky)
                    ArtID_Kerko(AABrowse, "S", txt_PR1_konto.Text, Par_TipDok)
                End If
                Matematika_DDVMK_6(RowID)
            Case 3
            Case 4

            Case 5
                ' With the package option set to 1, column 5 is a number of packages and the
                ' quantity in column 6 becomes packages × package size from column 18; for
                ' example, 3 × 12 = 36. Non-numeric input resets both columns to 0. With the
                ' option off, column 5 is forced to 0.
                If My.Settings.Prg_Opt_Art_Paket = 1 Then

                    If IsNumeric(DG.Item(5, RowID).Value) Then
                        Dim paket_sasia As Double
                        Dim dec_num As Double = DG.Item(5, RowID).Value
                        paket_sasia = DG.Item(18, RowID).Value
                        DG.Item(6, RowID).Value = (dec_num * paket_sasia)

                        Matematika_DDVMK_6(RowID)
                    Else
                        DG.Item(6, RowID).Value = 0
                        DG.Item(5, RowID).Value = 0
                        Matematika_DDVMK_6(RowID)
                    End If
                Else
                    DG.Item(5, RowID).Value = 0
                    Matematika_DDVMK_6(RowID)
                End If
            ' Columns 6 to 9 each have their own recalculation routine, chosen by which value the
            ' user changed.
            Case 6
                Matematika_DDVMK_6(RowID)
            Case 7
                Matematika_DDVMK_7(RowID)
            Case 8
                Matematika_DDVMK_8(RowID)
            Case 9
                Matematika_DDVMK_9(RowID)

        End Select

        ' Totals are recomputed after every edit, whatever the column.
        mat_Shumat_Gjithsej()

    End Sub

    ''' <summary>
    ''' Looks up one article and fills row RowID of the grid. TipDok "000222" selects retail and
    ''' wholesale prices; any other type repeats the supplier price in both price pairs. _SB "S"
    ''' matches the internal number, and any other value matches Art_ID. The result's columns are 0
    ''' ID, 1 internal number, 2 "name - model", 3 unit, 4/5 first price without and with VAT, 6/7
    ''' second price pair, 8 tax percent, 9 package size.
    ''' </summary>
    Private Sub ArtID_Kerko_Prej_Furnitori(ByVal artikulli_id As String, ByVal _SB As String, ByVal PrMesto As String, ByVal TipDok As String, ByVal RowID As Integer)

        Dim Art_Ky As New MySqlConnection
        Dim Art_Adp As MySqlDataAdapter
        Dim Art_Dt As New DataTable
        Art_Ky.ConnectionString = My.Settings.DBConnStr
        Dim Art_SKL As String
        Dim sMer_sql As String
        If TipDok = "000222" Then
            If _SB = "S" Then
                sMer_sql = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' - ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV,  art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia FROM art, llojtatimesh WHERE art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
            Else
                sMer_sql = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' - ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, art.Art_Cmimi_Pakic, art.Art_Cmimi_Pakic_DDV,  art.Art_Cmimi_Shumic, art.Art_Cmimi_Shumic_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia FROM art, llojtatimesh WHERE art.Art_ID = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID  "
            End If
        Else
            If _SB = "S" Then
                sMer_sql = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' - ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia FROM art, llojtatimesh WHERE art.Art_NrIntern = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "
            Else
                sMer_sql = " SELECT art.Art_ID, art.Art_NrIntern, CONCAT(art.Art_Emri, ' - ' , IFNULL(art.Art_Model,'')), art.Art_Njesia, Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  Art_Cmimi_Furnizues, Art_Cmimi_Furnizues_DDV,  llojtatimesh.Tatim_Perqin, Art_Paket_Sasia FROM art, llojtatimesh WHERE art.Art_ID = @artikulli_id  AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID  "
            End If

        End If

        ' The connection is closed in Finally even if the query fails. The exception itself is not
        ' caught here, so it reaches the caller.
        Try
        Art_Ky.Open()
        Art_Adp = New MySqlDataAdapter(sMer_sql, Art_Ky)
        Art_Adp.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        Art_Adp.Fill(Art_Dt)
        Finally
        Art_Ky.Close()
        End Try

        Art_SKL = ""

        ' The first three characters of the store account decide which price pair goes into the
        ' row and whether the customer discount is applied. For example, "660001" gives "660".
        If PrMesto = "" Or PrMesto = Nothing Then
            Art_SKL = ""
        Else
            Art_SKL = PrMesto.Substring(0, 3)
        End If

        ' When no article matches, a localized error is shown and the row is left as it was.
        If Art_Dt.Rows.Count = 0 Then
            Dim p1 As String = ""  'keshtu qe dua me i bo gjith qetu ne menyre qe me e pasu menagjimin e gjuhs
            Dim p2 As String = ""  'pra ne menyre qe mi merr ne dhe gjendjen
            If _gjuha() = "mk" Then
                p1 = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                p2 = "ВНИМАНИЕ !!!!"
            ElseIf _gjuha() = "sq" Then
                p1 = "Nuk egziston Artikull me shifrën e dhënë, Ju lutemi kontrollojeni"
                p2 = " KUJDES !!! "
            ElseIf _gjuha() = "tr" Then
                p1 = "Şifresi girilmiş ürün mevcut değil  – lütfen kontrol edin"
                p2 = " DİKKAT !!! "
            Else
                p1 = "Непостои Артикал со внесена Шифра, ве молиме проверете"
                p2 = "ВНИМАНИЕ !!!!"
            End If

            MsgBox(p1, MsgBoxStyle.Critical, p2)
            Exit Sub
        Else

            Dim IDja_Rr As Integer
            IDja_Rr = RowID

            ' For "663" the row takes the first price pair (result columns 4/5) and the customer
            ' discount in column 9. Columns 10 to 14 start at zero for the row math to fill.
            If Art_SKL = "663" Then

                DG.Item(1, IDja_Rr).Value = Art_Dt.Rows(0).Item(1)
                DG.Item(2, IDja_Rr).Value = Art_Dt.Rows(0).Item(2)
                DG.Item(3, IDja_Rr).Value = Art_Dt.Rows(0).Item(3)

                DG.Item(4, IDja_Rr).Value = ""
                DG.Item(5, IDja_Rr).Value = 0
                DG.Item(6, IDja_Rr).Value = 0

                DG.Item(7, IDja_Rr).Value = Art_Dt.Rows(0).Item(4)
                DG.Item(8, IDja_Rr).Value = Art_Dt.Rows(0).Item(5)

                DG.Item(9, IDja_Rr).Value = txt_Kupuvac_Rabat.Value

                DG.Item(10, IDja_Rr).Value = 0 ' RabatinePerqind
                DG.Item(11, IDja_Rr).Value = 0 'RabatineVlera
                DG.Item(12, IDja_Rr).Value = 0 'VlerePaTVSH
                DG.Item(13, IDja_Rr).Value = 0 'VleraTVSH
                DG.Item(14, IDja_Rr).Value = 0
                ' The tax percent is copied into column 15 only when Firma_EdbMK is 1. Otherwise
                ' it is 0, so later VAT math works with a zero rate.
                If My.Settings.Firma_EdbMK = 1 Then
                    DG.Item(15, IDja_Rr).Value = Art_Dt.Rows(0).Item(8)
                Else
                    DG.Item(15, IDja_Rr).Value = 0
                End If

                ' Column 17 holds the current stock for the internal code on the document date.
                ' Column 16 expresses that stock in packages to two decimals, so stock 50 with
                ' package size 12 gives about 4.17. A package size of 0 gives 0, which avoids a
                ' division by zero.
                DG.Item(17, IDja_Rr).Value = Mat_Zaliha_Momentalno_Sifra("", Art_Dt.Rows(0).Item(1), cmb_Data.Value)
                If Art_Dt.Rows(0).Item(9) = 0 Then
                    DG.Item(16, IDja_Rr).Value = 0
                Else
                    DG.Item(16, IDja_Rr).Value = NUmDec2(DG.Item(17, IDja_Rr).Value / Art_Dt.Rows(0).Item(9), 2)
                End If
                ' Column 18 keeps the package size that the column 5 edit multiplies by, and
                ' column 19 keeps the article ID.
                DG.Item(18, IDja_Rr).Value = Art_Dt.Rows(0).Item(9)
                DG.Item(19, IDja_Rr).Value = Art_Dt.Rows(0).Item(0)

            ElseIf Art_SKL = "660" Then
                DG.Item(1, IDja_Rr).Value = Art_Dt.Rows(0).Item(1)
                DG.Item(2, IDja_Rr).Value = Art_Dt.Rows(0).Item(2)
                DG.Item(3, IDja_Rr).Value = Art_Dt.Rows(0).Item(3)
                DG.Item(4, IDja_Rr).Value = ""
                DG.Item(5, IDja_Rr).Value = 0
                DG.Item(6, IDja_Rr).Value = 0
                DG.Item(7, IDja_Rr).Value = Art_Dt.Rows(0).Item(6)
                DG.Item(8, IDja_Rr).Value = Art_Dt.Rows(0).Item(7)
                DG.Item(9, IDja_Rr).Value = txt_Kupuvac_Rabat.Value
                DG.Item(10, IDja_Rr).Value = 0 ' RabatinePerqind
                DG.Item(11, IDja_Rr).Value = 0 'RabatineVlera
                DG.Item(12, IDja_Rr).Value = 0 'VlerePaTVSH
                DG.Item(13, IDja_Rr).Value = 0 'VleraTVSH
                DG.Item(14, IDja_Rr).Value = 0
                If My.Settings.Firma_EdbMK = 1 Then
                    DG.Item(15, IDja_Rr).Value = Art_Dt.Rows(0).Item(8)
                Else
                    DG.Item(15, IDja_Rr).Value = 0
                End If
                DG.Item(17, IDja_Rr).Value = Mat_Zaliha_Momentalno_Sifra("", Art_Dt.Rows(0).Item(1), cmb_Data.Value)
                If Art_Dt.Rows(0).Item(9) = 0 Then
                    DG.Item(16, IDja_Rr).Value = 0
                Else
                    DG.Item(16, IDja_Rr).Value = NUmDec2(DG.Item(17, IDja_Rr).Value / Art_Dt.Rows(0).Item(9), 2)
                End If
                DG.Item(18, IDja_Rr).Value = Art_Dt.Rows(0).Item(9)
                DG.Item(19, IDja_Rr).Value = Art_Dt.Rows(0).Item(0)
            Else
                DG.Item(1, IDja_Rr).Value = Art_Dt.Rows(0).Item(1)
                DG.Item(2, IDja_Rr).Value = Art_Dt.Rows(0).Item(2)
                DG.Item(3, IDja_Rr).Value = Art_Dt.Rows(0).Item(3)
                DG.Item(4, IDja_Rr).Value = ""
                DG.Item(5, IDja_Rr).Value = 0
                DG.Item(6, IDja_Rr).Value = 0
                DG.Item(7, IDja_Rr).Value = Art_Dt.Rows(0).Item(4)
                DG.Item(8, IDja_Rr).Value = Art_Dt.Rows(0).Item(5)
                DG.Item(9, IDja_Rr).Value = 0
                DG.Item(10, IDja_Rr).Value = 0 ' RabatinePerqind
                DG.Item(11, IDja_Rr).Value = 0 'RabatineVlera
                DG.Item(12, IDja_Rr).Value = 0 'VlerePaTVSH
                DG.Item(13, IDja_Rr).Value = 0 'VleraTVSH
                DG.Item(14, IDja_Rr).Value = 0
                If My.Settings.Firma_EdbMK = 1 Then
                    DG.Item(15, IDja_Rr).Value = Art_Dt.Rows(0).Item(8)
                Else
                    DG.Item(15, IDja_Rr).Value = 0
                End If
                DG.Item(17, IDja_Rr).Value = Mat_Zaliha_Momentalno_Sifra("", Art_Dt.Rows(0).Item(1), cmb_Data.Value)
                If Art_Dt.Rows(0).Item(9) = 0 Then
                    DG.Item(16, IDja_Rr).Value = 0
                Else
                    DG.Item(16, IDja_Rr).Value = NUmDec2(DG.Item(17, IDja_Rr).Value / Art_Dt.Rows(0).Item(9), 2)
                End If
                DG.Item(18, IDja_Rr).Value = Art_Dt.Rows(0).Item(9)
                DG.Item(19, IDja_Rr).Value = Art_Dt.Rows(0).Item(0)
            End If

        End If

    End Sub

End Class
