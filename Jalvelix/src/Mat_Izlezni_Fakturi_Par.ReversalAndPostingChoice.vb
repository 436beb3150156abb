' Records the reversal of an outgoing invoice and chooses how it is posted, using values read
' straight from the form's controls. incizo_Fin_Dok_Faktura_Out_Storno writes one header row to
' mat_findok_out with every amount negated, and sets fakturaZapishana to True only once that
' insert has run. krijo_Nalog_DDVMK and krijo_Nalog_DDVMK_Storno pick one posting routine from the
' service check box, the clen32 check box, the DDVMK field and the first three characters of an
' account. Leave handlers fill a net-value field from a DDV amount at a fixed rate, and GenerateID
' zero-pads small numbers to two characters.
Option Compare Text

Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Imports System.Data.DataRowView
Imports DunaComputers.Fiscal.Razvigorec
Imports System.Drawing.Printing
Imports BarcodeLib
Imports System.Drawing
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

#Region "Varijabli"
    ''' <summary>
    ''' Only NrDok, FIDB, Stavkii and clen32 come in as arguments and are stored unchanged. Every
    ''' other column is read from the form at call time, so the form must already hold the invoice
    ''' being reversed.
    ''' </summary>
    Public Sub incizo_Fin_Dok_Faktura_Out_Storno(ByVal NrDok As Integer, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal clen32 As Byte)
        Dim ProdMestoId As String = ""
        Dim ProdMestoSubID As String = ""
        Dim VetUsl As Byte
        ' VetUsl is stored in the VetUsluga column: 0 for a goods invoice and 1 when the service
        ' check box is ticked. The same check box later picks the service parameter set.
        If chk_Usluga.Checked = False Then
            VetUsl = 0
            ' With no selection or an empty one, an empty string is stored as the place id rather
            ' than a null.
            If cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "" Then
                ProdMestoId = ""
            Else
                ProdMestoId = cmb_ProdMesto.Value
            End If
        Else
            ' In service mode the place combo's value goes into the ProdMesto_Sub column instead,
            ' and the main place column is left empty. The empty check used above is not applied
            ' on this path.
            VetUsl = 1
            ProdMestoId = ""
            ProdMestoSubID = cmb_ProdMesto.Value
        End If

        Dim conn As MySqlConnection = Nothing
        ' Cleared first so that a True left over from an earlier call cannot report this insert as
        ' written.
        fakturaZapishana = False
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySqlCommand
            Dim insert_fin_out As String
            ' Every value is a named @ placeholder, and both branches below bind each one by name
            ' with AddWithValue. The order of the AddWithValue calls therefore does not have to
            ' follow the column list, and it does not.
            insert_fin_out = "INSERT INTO mat_findok_out ( " &
                   "Mat_FinFok_Out_TipDok, " & ' 1
                   " Mat_FinDok_Out_BrDok, " &
                   "Mat_FinDok_Out_DataDok, " &
                   "Mat_FinDok_Out_Dena, " &
                   "Mat_FinDok_Out_DataDO,  " &
                   "Mat_FinDok_Out_Stavki, " &
                   "Mat_FinDok_Out_Plateno, " &
                   "Mat_FinDok_Out_ProdMesto, " &
                   "Mat_FinDok_Out_Kupuvac, " &
                   "Mat_FinDok_Out_Usluga,  " &
                   "Mat_FinDok_Out_UslugaIznos, " &
                   "Mat_FinDok_Out_Clen32, " &
                   "Mat_FinDok_Out_VkupIznos, " &
                   "Mat_FinDok_Out_DDV5, " &
                   "Mat_FinDok_Out_DDV18,  " &
                   "Mat_FinDok_Out_ProdVred5, " &
                   "Mat_FinDok_Out_ProdVred18, " &
                   "Mat_FinDok_Out_FID, " &
                   "Mat_FinDok_Out_BrFakt, " &
                   "Mat_FinDok_Out_UslugaDDV,  " &
                   "Mat_FinDok_Out_VetUsluga, " &
                   "Mat_FinDok_Out_Usluga5, " &
                   "Mat_FinDok_Out_Usluga18, " &
                   "Mat_FinDok_Out_Usluga5konto, " &
                   "Mat_Findok_Out_Usluga18konto, " &
                   "Mat_FinDok_Out_Usluga5ddv, " &
                   "Mat_FinDok_Out_Usluga18ddv, " &
                   "Mat_FinDok_Out_ProdVred5konto, " &
                   "Mat_FinDok_Out_ProdVred18konto, " &
                   "Mat_FinDok_Out_AnalitikaKonto, " &
                   "Mat_FinDok_Out_Opis , " &
                   "Mat_FinDok_Out_DDV10 , " &
                   "Mat_FinDok_Out_ProdVred10, " &
                   "Mat_FinDok_Out_Arhiv_Br, " &
                   "Mat_FinDok_Out_ProdVred10konto, " &
                   "Mat_FinDok_Out_ProdVred0, " &
                   "Mat_FinDok_Out_ProdVred0konto, " &
                   "Mat_FinDok_Out_ProdMesto_Sub, " &
                   " Mat_Findok_Out_Usluga0," &
                   "	Mat_FinDok_Out_Usluga0konto," &
                   "	Mat_FinDok_Out_Usluga10ddv," &
                   "	Mat_Findok_Out_Usluga10," &
                   "	Mat_FinDok_Out_Usluga10konto " &
                   " )  VALUES ( " &
                   " " & ' 1
                    "@Mat_FinFok_Out_TipDok, " &
                    " @Mat_FinDok_Out_BrDok, " &
                    "@Mat_FinDok_Out_DataDok, " &
                    "@Mat_FinDok_Out_Dena, " &
                    "@Mat_FinDok_Out_DataDO,  " &
                    "@Mat_FinDok_Out_Stavki, " &
                    "@Mat_FinDok_Out_Plateno, " &
                    "@Mat_FinDok_Out_ProdMesto, " &
                    "@Mat_FinDok_Out_Kupuvac, " &
                    "@Mat_FinDok_Out_Usluga,  " &
                    "@Mat_FinDok_Out_UslugaIznos, " &
                    "@Mat_FinDok_Out_Clen32, " &
                    "@Mat_FinDok_Out_VkupIznos, " &
                    "@Mat_FinDok_Out_DDV5, " &
                    "@Mat_FinDok_Out_DDV18,  " &
                    "@Mat_FinDok_Out_ProdVred5, " &
                    "@Mat_FinDok_Out_ProdVred18, " &
                    "@Mat_FinDok_Out_FID, " &
                    "@Mat_FinDok_Out_BrFakt, " &
                    "@Mat_FinDok_Out_UslugaDDV,  " &
                    "@Mat_FinDok_Out_VetUsluga, " &
                    "@Mat_FinDok_Out_Usluga5, " &
                    "@Mat_Findok_Out_Usluga18, " &
                    "@Mat_FinDok_Out_Usluga5konto, " &
                    "@Mat_Findok_Out_Usluga18konto, " &
                    "@Mat_FinDok_Out_Usluga5ddv, " &
                    "@Mat_FinDok_Out_Usluga18ddv, " &
                    "@Mat_FinDok_Out_ProdVred5konto, " &
                    "@Mat_FinDok_Out_ProdVred18konto, " &
                    "@Mat_FinDok_Out_AnalitikaKonto, " &
                    "@Mat_FinDok_Out_Opis, " &
                    "@Mat_FinDok_Out_DDV10 , " &
                    "@Mat_FinDok_Out_ProdVred10, " &
                    "@Mat_FinDok_Out_Arhiv_Br, " &
                    "@Mat_FinDok_Out_ProdVred10konto, " &
                    "@Mat_FinDok_Out_ProdVred0, " &
                    "@Mat_FinDok_Out_ProdVred0konto, " &
                    "@Mat_FinDok_Out_ProdMesto_Sub, " &
                    " @Mat_Findok_Out_Usluga0," &
                    "	@Mat_FinDok_Out_Usluga0konto," &
                    "	@Mat_FinDok_Out_Usluga10ddv," &
                    "	@Mat_Findok_Out_Usluga10," &
                    "	@Mat_FinDok_Out_Usluga10konto " &
                   " ) "

            ' The connection is opened only once, after the SQL text is built. A failure to open
            ' lands in the Catch with nothing inserted.
            conn.Open()

            If chk_Usluga.Checked = False Then

                With cmd
                    .CommandText = insert_fin_out
                    .Connection = conn
                    ' Goods branch: each amount from the form is stored with its sign flipped,
                    ' while account combos and text fields are stored as they are.
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    ' Dates are sent as yyyy-MM-dd text built from the date combos. DataDok comes
                    ' from cmb_data and DataDO from cmb_DataDo.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DataDo.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMestoId)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    ' The service total is the sum of the four per-rate service amounts, negated.
                    ' For example, 100 + 200 + 0 + 50 is stored as -350.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", (txt_uslugaIznos5.Value + txt_uslugaIznos18.Value + txt_uslugaIznos0.Value + txt_uslugaIznos10.Value) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    ' The invoice total is negated as a whole, so an invoice of 1180 is stored as
                    ' -1180.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", txt_DDV_5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", txt_DDV_10.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", txt_DDV18.Value * -1)
                    ' Net values at the 0, 5, 10 and 18 rates are negated one by one. Each is
                    ' paired with its own cmb_7_* account combo below.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", txt_ProdVredBezDDV0.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", txt_ProdVredBezDDV5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", txt_ProdVredBezDDV10.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", txt_ProdVredBezDDV18.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", cmb_7_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    ' The service DDV total adds only the 5, 10 and 18 fields, since the form has
                    ' no zero-rate service DDV field. For example, 5 + 10 + 18 is stored as -33.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", (txt_UslugaDDV5.Value + txt_UslugaDDV18.Value + txt_UslugaDDV10.Value) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", VetUsl)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", txt_UslugaDDV5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", txt_UslugaDDV10.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", txt_UslugaDDV18.Value * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", txt_uslugaIznos0.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", txt_uslugaIznos5.Value * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", txt_uslugaIznos10.Value * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", txt_uslugaIznos18.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", cmb_Usluga0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", cmb_Usluga5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", cmb_Usluga10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", cmb_Usluga18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", cmb_analitika.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", txt_Opis.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", txt_arhiv.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", ProdMestoSubID)
                    .ExecuteNonQuery()
                End With

                ' Closed on the success path here. The Dispose in Finally covers the paths where
                ' an exception skips this line.
                conn.Close()
            Else

                With cmd
                    .CommandText = insert_fin_out
                    .Connection = conn
                    ' Service branch: the goods fields of the form are written into the service
                    ' columns, and the goods DDV and net columns are zeroed.
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DataDo.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMestoId)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    ' Here the service total is the sum of the four net-value fields, negated. For
                    ' example, nets of 1000, 0, 0 and 500 give -1500.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", (txt_ProdVredBezDDV5.Value + txt_ProdVredBezDDV0.Value + txt_ProdVredBezDDV10.Value + txt_ProdVredBezDDV18.Value) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value * -1)
                    ' Goods-side DDV and net columns are written as 0 and their account columns as
                    ' empty strings, so this row carries its amounts only in the service columns.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    ' The service DDV total comes from the goods DDV fields at 5, 10 and 18,
                    ' negated.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", (txt_DDV_5.Value + txt_DDV_10.Value + txt_DDV18.Value) * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", VetUsl)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", txt_ProdVredBezDDV5.Value * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", txt_ProdVredBezDDV18.Value * -1)
                    ' Service accounts are taken from the cmb_7_* combos, the same ones the goods
                    ' branch uses for its net-value accounts.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", txt_DDV_5.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", txt_DDV18.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", cmb_analitika.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", txt_Opis.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", txt_arhiv.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", ProdMestoSubID)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", txt_ProdVredBezDDV0.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", txt_DDV_10.Value * -1)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", txt_ProdVredBezDDV10.Value * -1)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", cmb_7_10.Value)
                    .ExecuteNonQuery()
                End With

                conn.Close()

            End If
            ' Reached only when ExecuteNonQuery returned without throwing in whichever branch ran.
            fakturaZapishana = True

        Catch ex As Exception
            ' Any failure, including a failed connection, is shown in a message box and not
            ' rethrown; fakturaZapishana stays False, so the caller stops before posting.
            MsgBox(ex.ToString)
        Finally
            ' Runs whether the insert succeeded or failed. The null check covers a constructor
            ' that threw before conn was assigned.
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Calls add_Data_Dite each time the payment-term field loses focus, so any change to it is
    ''' acted on at once.
    ''' </summary>
    Private Sub txt_rokplacanje_Leave(sender As Object, e As EventArgs) Handles txt_rokplacanje.Leave
        add_Data_Dite()
    End Sub

    ''' <summary>
    ''' Treats the DDV as 5 per cent of the net value and works back: 50 / 5 * 100 = 1000, passed
    ''' through rumb. This also fires on leaving txt_DDV_0, yet it reads only txt_DDV_5. It does
    ''' nothing unless both the invoice total and the DDV are above zero.
    ''' </summary>
    Private Sub txt_DDV_5_Leave(sender As Object, e As EventArgs) Handles txt_DDV_5.Leave, txt_DDV_0.Leave
        If txt_IznosFaktura.Value > 0 AndAlso txt_DDV_5.Value > 0 Then
            txt_ProdVredBezDDV5.Value = rumb(txt_DDV_5.Value / 5 * 100)
        End If

    End Sub

    ''' <summary>
    ''' Same derivation at 10: a DDV of 100 gives 100 / 10 * 100 = 1000 for the net at 10. Nothing
    ''' changes while the total or the DDV is zero or negative.
    ''' </summary>
    Private Sub txt_DDV_10_Leave(sender As Object, e As EventArgs) Handles txt_DDV_10.Leave
        If txt_IznosFaktura.Value > 0 AndAlso txt_DDV_10.Value > 0 Then
            txt_ProdVredBezDDV10.Value = rumb(txt_DDV_10.Value / 10 * 100)
        End If
    End Sub

    ''' <summary>
    ''' Same derivation at 18: a DDV of 180 gives 180 / 18 * 100 = 1000 for the net at 18, only when
    ''' both the total and the DDV are above zero.
    ''' </summary>
    Private Sub txt_DDV18_Leave(sender As Object, e As EventArgs) Handles txt_DDV18.Leave
        If txt_IznosFaktura.Value > 0 AndAlso txt_DDV18.Value > 0 Then
            txt_ProdVredBezDDV18.Value = rumb(txt_DDV18.Value / 18 * 100)
        End If
    End Sub

    ''' <summary>
    ''' Pads values up to 9 with a leading "0", so 7 gives "07", and 12 converts as "12". A value
    ''' strictly between 9 and 10, such as 9.5, matches neither test and returns "". A negative such
    ''' as -3 gives "0-3".
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim konecenID As String = ""
        If vlera <= 9 Then
            konecenID = "0" & vlera
        ElseIf vlera >= 10 Then
            konecenID = vlera
        End If
        Return (konecenID)
    End Function
    ''' <summary>
    ''' Chooses one posting routine and passes it the invoice month, the date, the description text,
    ''' FID and MySubAn. Only the service check box, the clen32 check box, DDVMK and the account
    ''' prefix take part in the choice.
    ''' </summary>
    Sub krijo_Nalog_DDVMK(ByVal BRDOK As Integer, ByVal FID As String)
        ' cmb_data.Text is converted to a Date implicitly. Text that will not convert throws here,
        ' before any routine is called.
        Dim Datum_Fakura_Full As Date = cmb_data.Text
        Dim DDD_OPIS As String = "Фактура - " & txt_BrFakt.Text
        Dim skratenaKonto As String
        Dim MESEC As Integer

        ' opis_fakt is the description passed to every routine. It is "Ф-ра Бр.: " followed by the
        ' invoice number typed on the form.
        Dim opis_fakt As String = "Ф-ра Бр.: " & txt_BrFakt.Text
        MESEC = Datum_Fakura_Full.Month
        Dim clen32 As Byte
        If chkbox_clen32.Checked = True Then
            clen32 = 1
        Else
            clen32 = 0
        End If
        ' The three-character prefix comes from the buyer value when Prg_Fin_Subanalitika is 0,
        ' and from the analytic account otherwise. A value shorter than three characters makes
        ' Substring throw.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            skratenaKonto = cmb_Kupuvac.Value
            skratenaKonto = skratenaKonto.Substring(0, 3)
        Else
            skratenaKonto = cmb_analitika.Value
            skratenaKonto = skratenaKonto.Substring(0, 3)

        End If

        Dim MySubAn As String = ""

        ' With Prg_Fin_Subanalitika set to 0 the routines get an empty MySubAn. Otherwise they get
        ' the buyer value.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            MySubAn = ""
        Else
            MySubAn = cmb_Kupuvac.Value
        End If



        ' A ticked service box sends the call to a service routine whatever DDVMK and the prefix
        ' hold. The clen32 flag then picks between the two service routines.
        If chk_Usluga.Checked = True Then
            If clen32 = 1 Then
                Nalog_Usluga32(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
            Else
                Nalog_Usluga(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
            End If
        Else
            If clen32 = 0 Then
                If DDVMK = True Then
                    ' A prefix of exactly "120" picks the 120 routine, for example from "1200015".
                    ' Any other prefix, such as "121" or "140", picks the 121 routine.
                    If skratenaKonto = "120" Then
                        Nalog_DDVMK_120(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
                    Else
                        Nalog_DDVMK_121(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
                    End If
                Else
                    ' When DDVMK is False, the account prefix is not consulted.
                    Nalog_DDVMKJO(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
                End If
            Else
                ' With clen32 set on a goods invoice, the 32_120 routine runs whatever the prefix
                ' or DDVMK.
                Nalog_DDVMK_32_120(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors krijo_Nalog_DDVMK step for step, but every routine it dispatches to has the _Storno
    ''' suffix.
    ''' </summary>
    Sub krijo_Nalog_DDVMK_Storno(ByVal BRDOK As Integer, ByVal FID As String)
        Dim Datum_Fakura_Full As Date = cmb_data.Text
        Dim DDD_OPIS As String = "Сторно Фактура - " & txt_BrFakt.Text
        Dim skratenaKonto As String
        Dim MESEC As Integer

        ' The description passed to the routines starts with "Сторно Ф-ра Бр.: ", which tells the
        ' reversal's entries apart by text.
        Dim opis_fakt As String = "Сторно Ф-ра Бр.: " & txt_BrFakt.Text
        MESEC = Datum_Fakura_Full.Month
        Dim clen32 As Byte
        If chkbox_clen32.Checked = True Then
            clen32 = 1
        Else
            clen32 = 0
        End If

        Dim MySubAn As String = ""

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            MySubAn = ""
        Else
            MySubAn = cmb_Kupuvac.Value
        End If
        ' The prefix is read after MySubAn here, the reverse of the order in krijo_Nalog_DDVMK.
        ' Neither result depends on the other, and the same Substring length rule applies.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            skratenaKonto = cmb_Kupuvac.Value
            skratenaKonto = skratenaKonto.Substring(0, 3)
        Else
            skratenaKonto = cmb_analitika.Value
            skratenaKonto = skratenaKonto.Substring(0, 3)

        End If
        ' The service routines are chosen by the service check box, as in krijo_Nalog_DDVMK.
        If chk_Usluga.Checked = True Then
            ' With clen32 set, the clen32 service reversal routine is used. Otherwise the plain
            ' service reversal is used.
            If clen32 = 1 Then
                Nalog_Usluga32_Storno(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
            Else
                Nalog_Usluga_Storno(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
            End If

        Else
            If clen32 = 0 Then
                If DDVMK = True Then
                    ' As in the forward path, only an exact "120" prefix selects the 120 reversal,
                    ' and every other prefix selects the 121 one.
                    If skratenaKonto = "120" Then
                        Nalog_DDVMK_120_Storno(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
                    Else
                        Nalog_DDVMK_121_Storno(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
                    End If
                Else
                    Nalog_DDVMKJO_Storno(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)

                End If
            Else
                ' With clen32 set on a goods invoice, this single reversal routine runs regardless
                ' of DDVMK or the prefix.
                Nalog_DDVMK_32_120_Storno(MESEC, Datum_Fakura_Full, opis_fakt, FID, MySubAn)
            End If
        End If
    End Sub

#End Region 'Kreiranje Izlezna Faktura

End Class
