' Takes the header values of a foreign-currency purchase calculation through its Par_ properties
' and collects its article lines in a grid whose columns are read by position (0 code, 1 name, 2
' unit, 3 quantity, 4 foreign price, 5 foreign amount, 6 denars, 7 customs, 8 costs, 9 purchase
' price, 10 purchase amount, 11 VAT rate, 12 margin, 13 sale price without VAT, 14 with VAT).
' Presmetaj derives columns 5 to 12 and 14, spreading customs and Vkupno_Trosoci with Raspredeli,
' and Snimi reads those derived cells back, so it runs Kontrollo and Presmetaj before writing.
' Lines and document are written in one transaction. After a save the form switches to Update with
' the new FID and ID, so the next save replaces what the last one wrote.
Option Compare Text

Imports MySql.Data.MySqlClient

''' <summary>
''' The lines of a foreign-currency purchase calculation (type 000007), after its header in
''' Vlezni_Devizni_Kal_Par: per article the quantity and the price in the invoice's currency; Calculate
''' turns them into denars at the rate, spreads the customs and the costs of the header (transport,
''' insurance, customs fee, forwarder's services and costs, other) over the lines by their value, and
''' gives the purchase price and, from the margin or the sale price, the sale price with VAT. Save writes
''' the lines to mat_stavki_in and the document to mat_findok (an update replaces the lines and the
''' document it was opened with); Print shows it in Vlezni_Devizni_Kal_Print.
''' </summary>
Partial Public Class Vlezni_Devizni_Kal_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compared with "Update" under Option Compare Text, so the case of the letters does not
    ''' matter. Any other value counts as a new calculation: Load leaves the grid empty and Snimi
    ''' deletes nothing.
    ''' </summary>
    Public Property Par_LlojForme As String
    Public Property Par_PrimenoVo1 As String
    Public Property Par_PrimenoVo2 As String
    Public Property Par_Dobavuvac As String
    Public Property Par_BrFakturaDev As String
    Public Property Par_Datum As Date
    Public Property Par_UCDBroj As String
    Public Property Par_Kurs As Double
    Public Property Par_Valuta As String
    ''' <summary>Customs duty of the import (account 232).</summary>
    Public Property Par_Iznoscarina232 As Double
    Public Property Par_ShpediterKonto As String
    Public Property Par_ShpediterFra As String
    ''' <summary>
    ''' The forwarder's invoice total is only written to mat_findok; Vkupno_Trosoci spreads his
    ''' services and costs instead.
    ''' </summary>
    Public Property Par_ShpediterIznosfra As Double
    Public Property Par_ShpediterUslugiKonto As String
    Public Property Par_ShpediterUslugiIznos As Double
    Public Property Par_ShpediterDDVKonto As String
    Public Property Par_ShpediterDDVIznos As Double
    Public Property Par_ShpediterTroshKonto As String
    Public Property Par_ShpediterTroshIznos As Double
    Public Property Par_TransportKonto As String
    Public Property Par_TransportIznos As Double
    ''' <summary>
    ''' The Brdok values of transport, insurance, fee and other are written to the matching ...Fra
    ''' columns of mat_findok and take no part in the calculation.
    ''' </summary>
    Public Property Par_TransportBrdok As String
    Public Property Par_OsigKonto As String
    Public Property Par_OsigIznos As Double
    Public Property Par_OsigBrdok As String
    Public Property Par_TaksaKonto As String
    Public Property Par_TaksaIznos As Double
    Public Property Par_TaksaBrDok As String
    Public Property Par_DrugoKonto As String
    Public Property Par_DrugoIznos As Double
    Public Property Par_DrugoBrDok As String
    ''' <summary>0 for a new calculation; otherwise its number.</summary>
    Public Property Par_BrDok As Integer
    ''' <summary>The document's mat_findok ID; 0 for a new one.</summary>
    Public Property Par_MatBrID As Integer
    ''' <summary>The FID of the lines being edited; empty for a new calculation.</summary>
    Public Property Par_FID As String
    ''' <summary>
    ''' Par_Analitika is written on every line and on the document, Par_Analitika_DEV only on the
    ''' document.
    ''' </summary>
    Public Property Par_Analitika As String
    Public Property Par_Analitika_DEV As String

    ''' <summary>
    ''' Every read, delete and insert of lines here filters or stamps on this type, and
    ''' Krijo_BrojDok_IN numbers new calculations within it.
    ''' </summary>
    Public Const TipDok As String = "000007"

    ''' <summary>The columns of the lines that only this calculation keeps, added as the program adds its columns.</summary>
    Public Shared ReadOnly DevKoloni() As String = {"Mat_ST_IN_DevCena", "Mat_ST_IN_DevDenIznos", "Mat_ST_IN_DevCarina", "Mat_ST_IN_DevAkciza",
                                                   "Mat_ST_IN_DevTrosoci", "Mat_ST_IN_DevPrilagod", "Mat_ST_IN_DevDrugiTrosoci"}

    ''' <summary>
    ''' Runs on this form's Load and before the print form reads the lines, so both selects can name
    ''' the Dev columns.
    ''' </summary>
    Public Shared Sub Krijo_Devizni_Koloni()
        ' Only the database name is taken from the connection string; this connection is never
        ' opened.
        Dim Baza As String = New MySqlConnection(My.Settings.DBConnStr).Database
        For Each k In DevKoloni
            ' Each column is a double defaulting to 0, so lines saved without it read back as 0.
            Krijo_Kolona_Ne_Table(Baza, "mat_stavki_in", k, "double DEFAULT '0'")
        Next
    End Sub

    ''' <summary>
    ''' The costs spread over the lines besides the customs: transport, insurance, customs fee, other and
    ''' the forwarder's services and costs (his VAT is input VAT, not a cost).
    ''' </summary>
    Public ReadOnly Property Vkupno_Trosoci As Double
        Get
            ' The customs duty is left out because Presmetaj spreads it separately. For example,
            ' transport 1000, insurance 200, fee 300 and services 500 give 2000.
            Return Par_TransportIznos + Par_OsigIznos + Par_TaksaIznos + Par_DrugoIznos + Par_ShpediterUslugiIznos + Par_ShpediterTroshIznos
        End Get
    End Property

    Private Sub Vlezni_Devizni_Kal_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        ' The Dev columns must exist before Mbushe_DG selects them.
        Krijo_Devizni_Koloni()
        ' Shows the header values the lines are worked out from, including the customs and the
        ' total of the costs to be spread.
        lbl_Zaglavje.Text = "Добавувач: " & Par_Dobavuvac & "   Фактура: " & Par_BrFakturaDev & "   Датум: " & Format(Par_Datum, "dd.MM.yyyy") &
                            "   Валута: " & Par_Valuta & "   Курс: " & Format(Par_Kurs, "N4") & "   ЕЦД: " & Par_UCDBroj & vbCrLf &
                            "Царина: " & Format(Par_Iznoscarina232, "N2") & "   Трошоци: " & Format(Vkupno_Trosoci, "N2")
        ' Only an update loads saved lines; a new calculation starts with an empty grid.
        If Par_LlojForme = "Update" Then Mbushe_DG()
    End Sub

    ''' <summary>
    ''' Loads the lines of the calculation being edited (by its FID), as they were saved.
    ''' </summary>
    Sub Mbushe_DG()
        ' Clearing first keeps a repeated call from adding the lines twice.
        DG.Rows.Clear()
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                ' The column order of this SELECT must match the grid's column order, because each
                ' row is added by position from ItemArray.
                Dim da As New MySqlDataAdapter(" SELECT Mat_ST_IN_Sifra, Mat_ST_IN_EmriArt, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_DevCena, Mat_ST_IN_DevIznos, Mat_ST_IN_DevDenIznos, " &
                                               " Mat_ST_IN_DevCarina, Mat_ST_IN_DevTrosoci, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_DDVStapka, Mat_ST_IN_MarzaPer, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV " &
                                               " FROM mat_stavki_in WHERE Mat_ST_IN_FID = @fid AND Mat_ST_IN_TipDok = @tipdok ORDER BY Mat_ST_IN_Rbr", Cn)
                da.SelectCommand.Parameters.AddWithValue("@fid", If(Par_FID, ""))
                da.SelectCommand.Parameters.AddWithValue("@tipdok", TipDok)
                Dim t As New DataTable
                da.Fill(t)
                For Each red As DataRow In t.Rows
                    DG.Rows.Add(red.ItemArray)
                Next
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Recomputes the derived columns from quantity, foreign price, the rate and the header
        ' amounts now passed in, so the margin is taken again from the saved sale price.
        Presmetaj()
    End Sub

    ''' <summary>
    ''' A code typed in the first column brings the article's name, unit, VAT rate and retail price
    ''' without VAT; a margin typed in prices the line from its purchase price.
    ''' </summary>
    Private Sub DG_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellEndEdit
        ' Columns are matched by index, so reordering the grid changes which edits react here.
        Select Case e.ColumnIndex
            Case 0
                Artikal_Vo_Red(e.RowIndex)
            Case 12
                Presmetaj()
                ' Column 9 is the purchase price and 12 the margin; for example 100 with a margin
                ' of 20 gives 120 in column 13, and with a VAT rate of 18 column 14 gets
                ' rumb(141.6).
                Dim Nab As Double = Broj(DG.Item(9, e.RowIndex).Value)
                Dim Prod As Double = Prod_Cena_Od_Marza(Nab, Broj(DG.Item(12, e.RowIndex).Value))
                DG.Item(13, e.RowIndex).Value = Prod
                DG.Item(14, e.RowIndex).Value = rumb(Prod * (1 + Broj(DG.Item(11, e.RowIndex).Value) / 100))
        End Select
        ' Runs after every edit, so the derived columns and the totals below the grid follow each
        ' change.
        Presmetaj()
    End Sub

    Sub Artikal_Vo_Red(ByVal Red As Integer)
        Dim Sifra As String = CStr(NotNull(DG.Item(0, Red).Value, ""))
        ' An empty code leaves the row as it is.
        If Sifra = "" Then Exit Sub
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                ' The typed value may be either the internal number or the article ID, and only
                ' the first match is used. The LEFT JOIN keeps articles without a tax type, whose
                ' rate then comes back null.
                Dim da As New MySqlDataAdapter(" SELECT art.Art_NrIntern, CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')), art.Art_Njesia, llojtatimesh.Tatim_Perqin, art.Art_Cmimi_Pakic " &
                                               " FROM art LEFT JOIN llojtatimesh ON art.Art_Tatim_ID = llojtatimesh.Tatim_ID WHERE art.Art_NrIntern = @sifra OR art.Art_ID = @sifra LIMIT 1", Cn)
                da.SelectCommand.Parameters.AddWithValue("@sifra", Sifra)
                Dim t As New DataTable
                da.Fill(t)
                ' An unknown code is reported and cleared, so Presmetaj and Kontrollo then skip
                ' the row.
                If t.Rows.Count = 0 Then
                    MsgBox("Артиклот " & Sifra & " не постои", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
                    DG.Item(0, Red).Value = Nothing
                    Exit Sub
                End If
                ' The typed value is replaced by the internal number, so a line entered by ID is
                ' stored under the internal number.
                DG.Item(0, Red).Value = t.Rows(0)(0)
                DG.Item(1, Red).Value = t.Rows(0)(1)
                DG.Item(2, Red).Value = t.Rows(0)(2)
                ' A missing VAT rate or price becomes 0.
                DG.Item(11, Red).Value = NotNull(t.Rows(0)(3), 0)
                DG.Item(13, Red).Value = NotNull(t.Rows(0)(4), 0)
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Shared Function Broj(ByVal v As Object) As Double
        ' Null, DBNull and non-numeric values all count as 0, so empty cells never stop the
        ' arithmetic.
        If v Is Nothing OrElse IsDBNull(v) OrElse Not IsNumeric(v) Then Return 0
        Return CDbl(v)
    End Function

    ''' <summary>
    ''' Spreads a total over the lines in proportion to their values, in denars to two decimals; the last
    ''' line with a value takes the rounding remainder, so the shares add up to the total exactly. With no
    ''' value on any line nothing is spread.
    ''' </summary>
    Public Shared Function Raspredeli(ByVal Vrednosti() As Double, ByVal Vkupno As Double) As Double()
        ' The result has one share per value, all starting at 0.
        Dim Delovi(Vrednosti.Length - 1) As Double
        Dim Suma As Double = Vrednosti.Sum()
        ' With a zero sum the zero shares are returned and the total is not spread.
        If Suma = 0 Then Return Delovi
        ' Index of the last nonzero value, which takes the rounding remainder. For values 100, 200
        ' and 0 and a total of 10: the first gets 3.33, the second 10 - 3.33 = 6.67 and the third
        ' 0.
        Dim Posleden As Integer = Array.FindLastIndex(Vrednosti, Function(v) v <> 0)
        Dim Dosega As Double = 0
        For i As Integer = 0 To Vrednosti.Length - 1
            If i = Posleden Then
                Delovi(i) = Math.Round(Vkupno - Dosega, 2)
            Else
                Delovi(i) = Math.Round(Vkupno * Vrednosti(i) / Suma, 2)
                Dosega += Delovi(i)
            End If
        Next
        Return Delovi
    End Function

    ''' <summary>The sale price without VAT that gives the margin (in percent) on the purchase price.</summary>
    Public Shared Function Prod_Cena_Od_Marza(ByVal NabCena As Double, ByVal MarzaPer As Double) As Double
        ' For example a purchase price of 100 and a margin of 20 give 120.
        Return Math.Round(NabCena * (1 + MarzaPer / 100), 2)
    End Function

    ''' <summary>
    ''' Works the lines out: foreign amount = quantity × foreign price, denars = foreign amount × rate,
    ''' customs and costs spread by the denar value, purchase amount = denars + customs + costs and the
    ''' purchase price its share per unit; the margin follows from the sale price without VAT, and the sale
    ''' price with VAT from the line's rate. The totals go under the grid.
    ''' </summary>
    Public Sub Presmetaj()
        ' Only lines with a code are worked out; Den and the spread shares are indexed by position
        ' in Redovi, not by grid row.
        Dim Redovi As New List(Of Integer)
        For r As Integer = 0 To DG.Rows.Count - 1
            If DG.Rows(r).IsNewRow Then Continue For
            If CStr(NotNull(DG.Item(0, r).Value, "")) = "" Then Continue For
            Redovi.Add(r)
        Next
        ' With no lines this is an empty array, and Raspredeli then spreads nothing.
        Dim Den(Redovi.Count - 1) As Double
        For i As Integer = 0 To Redovi.Count - 1
            Dim r = Redovi(i)
            ' For example quantity 10 at a foreign price of 5.5 gives 55, and at a rate of 61.5
            ' that is 3382.5 denars.
            Dim DevIznos As Double = Math.Round(Broj(DG.Item(3, r).Value) * Broj(DG.Item(4, r).Value), 2)
            DG.Item(5, r).Value = DevIznos
            Den(i) = Math.Round(DevIznos * Par_Kurs, 2)
            DG.Item(6, r).Value = Den(i)
        Next
        ' Customs and costs are both spread by the lines' denar values, and each spread adds up to
        ' its total exactly.
        Dim Carina() As Double = Raspredeli(Den, Par_Iznoscarina232)
        Dim Trosoci() As Double = Raspredeli(Den, Vkupno_Trosoci)
        Dim VkNab As Double = 0, VkProd As Double = 0, VkDev As Double = 0
        For i As Integer = 0 To Redovi.Count - 1
            Dim r = Redovi(i)
            Dim Kol As Double = Broj(DG.Item(3, r).Value)
            Dim NabIznos As Double = Den(i) + Carina(i) + Trosoci(i)
            ' The purchase price keeps four decimals, and a zero quantity gives 0. For example
            ' 3382.5 + 300 customs + 500 costs = 4182.5 over 10 units gives 418.25.
            Dim NabCena As Double = If(Kol = 0, 0, Math.Round(NabIznos / Kol, 4))
            DG.Item(7, r).Value = Carina(i)
            DG.Item(8, r).Value = Trosoci(i)
            DG.Item(9, r).Value = NabCena
            DG.Item(10, r).Value = NabIznos
            Dim Prod As Double = Broj(DG.Item(13, r).Value)
            ' The margin is derived from the sale price without VAT; for example 502 over 418.25
            ' gives 20.02. A zero purchase price gives a margin of 0.
            DG.Item(12, r).Value = If(NabCena = 0, 0, Math.Round((Prod / NabCena - 1) * 100, 2))
            DG.Item(14, r).Value = rumb(Prod * (1 + Broj(DG.Item(11, r).Value) / 100))
            VkDev += Broj(DG.Item(5, r).Value)
            VkNab += NabIznos
            ' The sale value is the sale price with VAT times the quantity.
            VkProd += Broj(DG.Item(14, r).Value) * Kol
        Next
        lbl_Vkupno.Text = "Девизи: " & Format(VkDev, "N2") & "   Набавна вредност: " & Format(VkNab, "N2") & "   Продажна вредност: " & Format(VkProd, "N2")
    End Sub

    ''' <summary>
    ''' Lines without a code, or with no quantity or foreign price, are marked and refused.
    ''' </summary>
    Function Kontrollo() As Boolean
        ' Stays False when there is no line with a code, so an empty calculation is refused too.
        Dim Ima As Boolean = False
        For r As Integer = 0 To DG.Rows.Count - 1
            If DG.Rows(r).IsNewRow Then Continue For
            If CStr(NotNull(DG.Item(0, r).Value, "")) = "" Then Continue For
            Ima = True
            ' Quantity and foreign price must both be above zero. The first bad line is marked and
            ' returned at once, so the lines after it are neither checked nor recoloured.
            If Broj(DG.Item(3, r).Value) <= 0 OrElse Broj(DG.Item(4, r).Value) <= 0 Then
                DG.Rows(r).DefaultCellStyle.BackColor = Color.LightSalmon
                Return False
            End If
            ' Valid lines are set back to white, clearing a mark left by an earlier check.
            DG.Rows(r).DefaultCellStyle.BackColor = Color.White
        Next
        Return Ima
    End Function

    Private Sub btn_Presmetaj_Click(sender As Object, e As EventArgs) Handles btn_Presmetaj.Click
        Presmetaj()
    End Sub

    ''' <summary>
    ''' Saves the calculation: a new one takes the next number of its type and sales point and a new FID;
    ''' an update keeps its number, removes its old lines and document and writes them again.
    ''' </summary>
    Public Function Snimi() As Boolean
        If Kontrollo() = False Then
            MsgBox("Проверете ги внесените податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Return False
        End If
        ' Recomputed so the derived cells read below match the current input and header.
        Presmetaj()
        ' A number is assigned only when none exists yet, from the type, the first sales point and
        ' the date; an update keeps its number.
        If Par_BrDok = 0 Then Par_BrDok = Funkcionet_Perbashketa.Krijo_BrojDok_IN(TipDok, Par_PrimenoVo1, Par_Datum)
        ' A new FID is made on every save, an update included; the old lines are deleted by the
        ' old FID in Par_FID.
        Dim NewFID As String = Now.ToString("yyyyMMddHHmmss")
        Try
            Using Cn As New MySqlConnection(My.Settings.DBConnStr)
                Cn.Open()
                ' Deletes and inserts commit together; an exception before Commit leaves the
                ' transaction uncommitted and skips the state changes after it.
                Using Tr = Cn.BeginTransaction()
                    ' An update removes its previous lines and document first, so the rewrite does
                    ' not duplicate them.
                    If Par_LlojForme = "Update" Then
                        Dim d1 As New MySqlCommand("DELETE FROM mat_stavki_in WHERE Mat_ST_IN_FID = @fid AND Mat_ST_IN_TipDok = @tipdok", Cn, Tr)
                        d1.Parameters.AddWithValue("@fid", If(Par_FID, ""))
                        d1.Parameters.AddWithValue("@tipdok", TipDok)
                        d1.ExecuteNonQuery()
                        Dim d2 As New MySqlCommand("DELETE FROM mat_findok WHERE Mat_FinDok_ID = @id", Cn, Tr)
                        d2.Parameters.AddWithValue("@id", Par_MatBrID)
                        d2.ExecuteNonQuery()
                    End If

                    Dim VkNab As Double = 0, VkMarza As Double = 0
                    ' Lines are renumbered from 1 in grid order, skipping rows without a code.
                    Dim Rbr As Integer = 0
                    For r As Integer = 0 To DG.Rows.Count - 1
                        If DG.Rows(r).IsNewRow Then Continue For
                        If CStr(NotNull(DG.Item(0, r).Value, "")) = "" Then Continue For
                        Rbr += 1
                        Dim Kol As Double = Broj(DG.Item(3, r).Value)
                        Dim NabCena As Double = Broj(DG.Item(9, r).Value)
                        Dim NabIznos As Double = Broj(DG.Item(10, r).Value)
                        Dim ProdBez As Double = Broj(DG.Item(13, r).Value)
                        Dim ProdSo As Double = Broj(DG.Item(14, r).Value)
                        VkNab += NabIznos
                        ' The document's margin is the sale price without VAT less the purchase
                        ' price, times the quantity, summed over the lines.
                        VkMarza += (ProdBez - NabCena) * Kol
                        ' The purchase price goes into all three price columns and the purchase
                        ' amount into both amount columns, with input VAT set to 0.
                        Dim c As New MySqlCommand("INSERT INTO mat_stavki_in (Mat_ST_IN_TipDok, Mat_ST_IN_BrDok, Mat_ST_IN_Datum, Mat_ST_IN_Pr1, Mat_ST_IN_Pr2, Mat_ST_IN_Dobavuvac, Mat_ST_IN_BrFaktura, " &
                            " Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EmriArt, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, Mat_ST_IN_KEdinCenBezDDV, Mat_ST_IN_KEdinCenaSoDDV, " &
                            " Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_KIznosDDVVlez, Mat_ST_IN_DDVStapka, Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, " &
                            " Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosSoDDV, Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_DevIznos, Mat_ST_IN_DevParKurs, Mat_ST_IN_Troshoci, Mat_ST_IN_FID, Mat_ST_IN_VI, " &
                            " Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_Analitika, Mat_ST_IN_DevCena, Mat_ST_IN_DevDenIznos, Mat_ST_IN_DevCarina, Mat_ST_IN_DevTrosoci) VALUES " &
                            " (@tipdok, @brdok, @datum, @pr1, @pr2, @dob, @brfakt, @rbr, @sifra, @emri, @edmera, @kol, @nabcena, @nabcena, @nabcena, @nabiznos, @nabiznos, 0, @ddv, @marzaper, @marzaden, " &
                            " @prodbez, @prodso, @prodiznos, @proddvv, @deviznos, @kurs, @troshoci, @fid, 'V', @user, @sega, @analitika, @devcena, @deniznos, @carina, @trosoci)", Cn, Tr)
                        With c.Parameters
                            .AddWithValue("@tipdok", TipDok)
                            .AddWithValue("@brdok", Par_BrDok)
                            .AddWithValue("@datum", Par_Datum)
                            .AddWithValue("@pr1", If(Par_PrimenoVo1, ""))
                            .AddWithValue("@pr2", If(Par_PrimenoVo2, ""))
                            .AddWithValue("@dob", If(Par_Dobavuvac, ""))
                            .AddWithValue("@brfakt", If(Par_BrFakturaDev, ""))
                            .AddWithValue("@rbr", Rbr)
                            .AddWithValue("@sifra", CStr(DG.Item(0, r).Value))
                            .AddWithValue("@emri", CStr(NotNull(DG.Item(1, r).Value, "")))
                            .AddWithValue("@edmera", CStr(NotNull(DG.Item(2, r).Value, "")))
                            .AddWithValue("@kol", Kol)
                            .AddWithValue("@nabcena", NabCena)
                            .AddWithValue("@nabiznos", NabIznos)
                            .AddWithValue("@ddv", Broj(DG.Item(11, r).Value))
                            .AddWithValue("@marzaper", Broj(DG.Item(12, r).Value))
                            .AddWithValue("@marzaden", ProdBez - NabCena)
                            .AddWithValue("@prodbez", ProdBez)
                            .AddWithValue("@prodso", ProdSo)
                            .AddWithValue("@prodiznos", ProdSo * Kol)
                            ' Output VAT is the difference between sale prices with and without
                            ' VAT, times the quantity.
                            .AddWithValue("@proddvv", (ProdSo - ProdBez) * Kol)
                            .AddWithValue("@deviznos", Broj(DG.Item(5, r).Value))
                            .AddWithValue("@kurs", Par_Kurs)
                            ' The line's total cost is its customs share plus its costs share.
                            .AddWithValue("@troshoci", Broj(DG.Item(7, r).Value) + Broj(DG.Item(8, r).Value))
                            .AddWithValue("@fid", NewFID)
                            .AddWithValue("@user", My.Settings.App_user_id)
                            .AddWithValue("@sega", Now)
                            .AddWithValue("@analitika", If(Par_Analitika, ""))
                            .AddWithValue("@devcena", Broj(DG.Item(4, r).Value))
                            .AddWithValue("@deniznos", Broj(DG.Item(6, r).Value))
                            .AddWithValue("@carina", Broj(DG.Item(7, r).Value))
                            .AddWithValue("@trosoci", Broj(DG.Item(8, r).Value))
                        End With
                        c.ExecuteNonQuery()
                    Next

                    ' The document records one entry in Stavki, 0 in Plateno, and the purchase
                    ' total in both its without-VAT and with-VAT amounts.
                    Dim h As New MySqlCommand("INSERT INTO mat_findok (Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_KontoPr1, Mat_FinDok_KontoPr2, Mat_FinDok_Dobavuvac, " &
                        " Mat_FinDok_BrFakturaVlez, Mat_FinDok_FID, Mat_FinDok_Stavki, Mat_FinDok_DevUcd, Mat_FinDok_DevValuta, Mat_FinDok_DevKurs, Mat_FinDok_DevShpedFra, Mat_FinDok_DevShpedKonto, " &
                        " Mat_FinDok_DevShpedIznos, Mat_FinDok_DevShpedUslKonto, Mat_FinDok_DevShpedUslIznos, Mat_FinDok_DevShpedDDVKonto, Mat_FinDok_DevShpedDDVIznos, Mat_FinDok_DevTransFra, " &
                        " Mat_FinDok_DevTransKonto, Mat_FinDok_DevTransIznos, Mat_FinDok_DevOsigFra, Mat_FinDok_DevOsigKonto, Mat_FinDok_DevOsigIznos, Mat_FinDok_DevCartaksFra, Mat_FinDok_DevCartaksKonto, " &
                        " Mat_FinDok_DevCartaksIznos, Mat_FinDok_DevDrugoFra, Mat_FinDok_DevDrugoKonto, Mat_FinDok_DevDrugoIznos, Mat_FinDok_DevCarina, Mat_FinDok_DevShpedTroshKonto, " &
                        " Mat_FinDok_DevShpedTroshIznos, Mat_FinDok_Analitika, Mat_FinDok_Analitika_Dev, Mat_FinDok_IznosBezDDV, Mat_FinDok_IznosSoDDV, Mat_FinDok_Marza, Mat_FinDok_Plateno) VALUES " &
                        " (@tipdok, @brdok, @datum, @pr1, @pr2, @dob, @brfakt, @fid, 1, @ucd, @valuta, @kurs, @shpedfra, @shpedkonto, @shpediznos, @uslkonto, @usliznos, @ddvkonto, @ddviznos, " &
                        " @transfra, @transkonto, @transiznos, @osigfra, @osigkonto, @osigiznos, @taksafra, @taksakonto, @taksaiznos, @drugofra, @drugokonto, @drugoiznos, @carina, @troshkonto, " &
                        " @troshiznos, @analitika, @analitikadev, @nab, @nab, @marza, 0)", Cn, Tr)
                    With h.Parameters
                        .AddWithValue("@tipdok", TipDok)
                        .AddWithValue("@brdok", Par_BrDok)
                        ' The document gets the date only, while the lines get Par_Datum as passed
                        ' in.
                        .AddWithValue("@datum", Par_Datum.Date)
                        .AddWithValue("@pr1", If(Par_PrimenoVo1, ""))
                        .AddWithValue("@pr2", If(Par_PrimenoVo2, ""))
                        .AddWithValue("@dob", If(Par_Dobavuvac, ""))
                        .AddWithValue("@brfakt", If(Par_BrFakturaDev, ""))
                        .AddWithValue("@fid", NewFID)
                        .AddWithValue("@ucd", If(Par_UCDBroj, ""))
                        .AddWithValue("@valuta", If(Par_Valuta, ""))
                        .AddWithValue("@kurs", Par_Kurs)
                        .AddWithValue("@shpedfra", If(Par_ShpediterFra, ""))
                        .AddWithValue("@shpedkonto", If(Par_ShpediterKonto, ""))
                        .AddWithValue("@shpediznos", Par_ShpediterIznosfra)
                        .AddWithValue("@uslkonto", If(Par_ShpediterUslugiKonto, ""))
                        .AddWithValue("@usliznos", Par_ShpediterUslugiIznos)
                        .AddWithValue("@ddvkonto", If(Par_ShpediterDDVKonto, ""))
                        .AddWithValue("@ddviznos", Par_ShpediterDDVIznos)
                        .AddWithValue("@transfra", If(Par_TransportBrdok, ""))
                        .AddWithValue("@transkonto", If(Par_TransportKonto, ""))
                        .AddWithValue("@transiznos", Par_TransportIznos)
                        .AddWithValue("@osigfra", If(Par_OsigBrdok, ""))
                        .AddWithValue("@osigkonto", If(Par_OsigKonto, ""))
                        .AddWithValue("@osigiznos", Par_OsigIznos)
                        .AddWithValue("@taksafra", If(Par_TaksaBrDok, ""))
                        .AddWithValue("@taksakonto", If(Par_TaksaKonto, ""))
                        .AddWithValue("@taksaiznos", Par_TaksaIznos)
                        .AddWithValue("@drugofra", If(Par_DrugoBrDok, ""))
                        .AddWithValue("@drugokonto", If(Par_DrugoKonto, ""))
                        .AddWithValue("@drugoiznos", Par_DrugoIznos)
                        .AddWithValue("@carina", Par_Iznoscarina232)
                        .AddWithValue("@troshkonto", If(Par_ShpediterTroshKonto, ""))
                        .AddWithValue("@troshiznos", Par_ShpediterTroshIznos)
                        .AddWithValue("@analitika", If(Par_Analitika, ""))
                        .AddWithValue("@analitikadev", If(Par_Analitika_DEV, ""))
                        .AddWithValue("@nab", VkNab)
                        .AddWithValue("@marza", VkMarza)
                    End With
                    h.ExecuteNonQuery()
                    ' LAST_INSERT_ID on the same connection gives this document's new ID, kept so
                    ' the next save deletes this row.
                    Par_MatBrID = CInt(New MySqlCommand("SELECT LAST_INSERT_ID()", Cn, Tr).ExecuteScalar())
                    Tr.Commit()
                End Using
            End Using
            ' Set only after a commit; after a failure the FID and mode stay as they were, so a
            ' retry acts the same way.
            Par_FID = NewFID
            Par_LlojForme = "Update"
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
    End Function

    Private Sub btn_Snimi_Click(sender As Object, e As EventArgs) Handles btn_Snimi.Click
        ' The form closes only when the save succeeded.
        If Snimi() Then Me.Close()
    End Sub

    Private Sub btn_Print_Click(sender As Object, e As EventArgs) Handles btn_Print.Click
        ' Printing always saves first, so the print form reads the lines under the FID just
        ' written.
        If Snimi() = False Then Exit Sub
        Dim Prev As New Vlezni_Devizni_Kal_Print
        Prev.Par_PrimenoVo1 = Par_PrimenoVo1
        Prev.Par_PrimenoVo2 = Par_PrimenoVo2
        Prev.Par_Dobavuvac = Par_Dobavuvac
        Prev.Par_BrFakturaDev = Par_BrFakturaDev
        Prev.Par_Datum = Par_Datum
        Prev.Par_UCDBroj = Par_UCDBroj
        Prev.Par_Kurs = Par_Kurs
        Prev.Par_Valuta = Par_Valuta
        Prev.Par_FID = Par_FID
        Prev.Par_BrDok = Par_BrDok
        Prev.ShowDialog()
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        ' Closes without saving; unsaved lines are discarded.
        Me.Close()
    End Sub

End Class
