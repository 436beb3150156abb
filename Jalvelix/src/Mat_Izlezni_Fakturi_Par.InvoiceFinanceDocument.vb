' Writes one outgoing invoice's financial summary as a single row in mat_findok_out, reading
' amounts, accounts, dates and texts from the form's controls. The caller supplies the document
' number, an identifier, an item count and a byte flag, and the chk_Usluga checkbox chooses which
' of two parameter sets is bound to the same INSERT. With the box clear, service and sales columns
' each come from their own controls. With it checked, the sales value and tax controls fill the
' service columns, and the sales columns get zeros or empty strings. The field fakturaZapishana
' records whether the insert finished, so callers can test it after the call.
Option Compare Text
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to False at the start of every call and to True only after ExecuteNonQuery returns
    ''' without an exception, so it reflects just the latest call.
    ''' </summary>
    Private fakturaZapishana As Boolean

    ''' <summary>
    ''' NrDok goes to BrDok, FIDB to FID, Stavkii to Stavki and clen32 to Clen32. Failures are shown
    ''' in a message box and not rethrown, so the caller learns of them only through
    ''' fakturaZapishana.
    ''' </summary>
    Sub incizo_Fin_Dok_Faktura_Out(ByVal NrDok As Integer, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal clen32 As Byte)
        Dim Glavna_FIDB As String = ""
        Dim Podredena_FID As String = ""

        ' Written to the VetUsluga column: 0 when chk_Usluga is clear, 1 when it is checked.
        Dim Usluga As Byte

        If chk_Usluga.Checked = False Then
            Usluga = 0
            ' With the box clear, the selected point of sale goes to the main ProdMesto column,
            ' and a Nothing or empty selection is stored as an empty string.
            If cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "" Then
                Glavna_FIDB = ""
            Else
                Glavna_FIDB = cmb_ProdMesto.Value
            End If
        Else
            ' In service mode the point of sale goes to ProdMesto_Sub instead, and the main
            ' ProdMesto column is left empty.
            Usluga = 1
            Glavna_FIDB = ""
            Podredena_FID = cmb_ProdMesto.Value
        End If

        Dim conn As MySqlConnection = Nothing
        ' Reset before any database work, so an exception anywhere below leaves it False.
        fakturaZapishana = False
        Try
            conn = New MySqlConnection(My.Settings.DBConnStr)
            Dim sql As String
            Dim comm As New MySqlCommand

            ' Both branches share this one statement with 43 columns. Values are bound by
            ' placeholder name, so the order of the AddWithValue calls does not matter, but every
            ' placeholder needs a parameter of the same name.
            sql = "INSERT INTO mat_findok_out ( Mat_FinFok_Out_TipDok,  Mat_FinDok_Out_BrDok, Mat_FinDok_Out_DataDok, Mat_FinDok_Out_Dena, Mat_FinDok_Out_DataDO,  Mat_FinDok_Out_Stavki, Mat_FinDok_Out_Plateno, Mat_FinDok_Out_ProdMesto, Mat_FinDok_Out_Kupuvac, Mat_FinDok_Out_Usluga,  Mat_FinDok_Out_UslugaIznos, Mat_FinDok_Out_Clen32, Mat_FinDok_Out_VkupIznos, Mat_FinDok_Out_DDV5, Mat_FinDok_Out_DDV18,  Mat_FinDok_Out_ProdVred5, Mat_FinDok_Out_ProdVred18, Mat_FinDok_Out_FID, Mat_FinDok_Out_BrFakt, Mat_FinDok_Out_UslugaDDV,  Mat_FinDok_Out_VetUsluga, Mat_FinDok_Out_Usluga5, Mat_FinDok_Out_Usluga18, Mat_FinDok_Out_Usluga5konto, Mat_Findok_Out_Usluga18konto, Mat_FinDok_Out_Usluga5ddv, Mat_FinDok_Out_Usluga18ddv, Mat_FinDok_Out_ProdVred5konto, Mat_FinDok_Out_ProdVred18konto, Mat_FinDok_Out_AnalitikaKonto, Mat_FinDok_Out_Opis , Mat_FinDok_Out_DDV10 , Mat_FinDok_Out_ProdVred10, Mat_FinDok_Out_Arhiv_Br, Mat_FinDok_Out_ProdVred10konto, Mat_FinDok_Out_ProdVred0, Mat_FinDok_Out_ProdVred0konto, Mat_FinDok_Out_ProdMesto_Sub,  Mat_Findok_Out_Usluga0,	Mat_FinDok_Out_Usluga0konto,	Mat_FinDok_Out_Usluga10ddv,	Mat_Findok_Out_Usluga10,	Mat_FinDok_Out_Usluga10konto  )  VALUES (  @Mat_FinFok_Out_TipDok,  @Mat_FinDok_Out_BrDok, @Mat_FinDok_Out_DataDok, @Mat_FinDok_Out_Dena, @Mat_FinDok_Out_DataDO,  @Mat_FinDok_Out_Stavki, @Mat_FinDok_Out_Plateno, @Mat_FinDok_Out_ProdMesto, @Mat_FinDok_Out_Kupuvac, @Mat_FinDok_Out_Usluga,  @Mat_FinDok_Out_UslugaIznos, @Mat_FinDok_Out_Clen32, @Mat_FinDok_Out_VkupIznos, @Mat_FinDok_Out_DDV5, @Mat_FinDok_Out_DDV18,  @Mat_FinDok_Out_ProdVred5, @Mat_FinDok_Out_ProdVred18, @Mat_FinDok_Out_FID, @Mat_FinDok_Out_BrFakt, @Mat_FinDok_Out_UslugaDDV,  @Mat_FinDok_Out_VetUsluga, @Mat_FinDok_Out_Usluga5, @Mat_Findok_Out_Usluga18, @Mat_FinDok_Out_Usluga5konto, @Mat_Findok_Out_Usluga18konto, @Mat_FinDok_Out_Usluga5ddv, @Mat_FinDok_Out_Usluga18ddv, @Mat_FinDok_Out_ProdVred5konto, @Mat_FinDok_Out_ProdVred18konto, @Mat_FinDok_Out_AnalitikaKonto, @Mat_FinDok_Out_Opis, @Mat_FinDok_Out_DDV10 , @Mat_FinDok_Out_ProdVred10, @Mat_FinDok_Out_Arhiv_Br, @Mat_FinDok_Out_ProdVred10konto, @Mat_FinDok_Out_ProdVred0, @Mat_FinDok_Out_ProdVred0konto, @Mat_FinDok_Out_ProdMesto_Sub,  @Mat_Findok_Out_Usluga0,	@Mat_FinDok_Out_Usluga0konto,	@Mat_FinDok_Out_Usluga10ddv,	@Mat_Findok_Out_Usluga10,	@Mat_FinDok_Out_Usluga10konto  ) "


            ' Opened once before branching; a failure here skips both inserts and goes straight to
            ' the Catch.
            conn.Open()
            If chk_Usluga.Checked = False Then
                With comm
                    .CommandText = sql
                    .Connection = conn
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    ' Dates are sent as year-month-day text, with a four-digit year and two-digit
                    ' month and day, the form MySQL reads for date columns.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DataDo.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    ' Both branches always write 0 here; nothing else in this method sets it.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", Glavna_FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", Me.cmb_Kupuvac.Value)
                    ' This column always gets an empty string; the service flag itself is stored
                    ' in VetUsluga.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    ' The total service amount adds the four per-rate service controls. When they
                    ' hold numbers, 100, 200, 0 and 50 give 350.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", txt_uslugaIznos5.Value + txt_uslugaIznos18.Value + txt_uslugaIznos0.Value + txt_uslugaIznos10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", txt_DDV_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", txt_DDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", txt_ProdVredBezDDV5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", txt_ProdVredBezDDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    ' Adds the tax of the 5, 18 and 10 service rates; the zero-rate service amount
                    ' has no tax control in this sum.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", txt_UslugaDDV5.Value + txt_UslugaDDV18.Value + txt_UslugaDDV10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", Usluga)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", Me.txt_uslugaIznos5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", Me.txt_uslugaIznos18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", Me.cmb_Usluga5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", Me.cmb_Usluga18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", Me.txt_UslugaDDV5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", Me.txt_UslugaDDV18.Value)
                    ' The sales accounts per rate come from the cmb_7_ combos; the service branch
                    ' moves these same combos to the service account columns.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", Me.cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", Me.cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Me.cmb_analitika.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", txt_Opis.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", txt_DDV_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", txt_ProdVredBezDDV10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", txt_arhiv.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", Me.cmb_7_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", Me.cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", txt_ProdVredBezDDV0.Value)
                    ' Still empty in this branch, because only the service branch fills
                    ' Podredena_FID.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", Podredena_FID)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", Me.txt_uslugaIznos0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", Me.cmb_Usluga0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", Me.txt_UslugaDDV10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", Me.txt_uslugaIznos10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", Me.cmb_Usluga10.Value)

                    .ExecuteNonQuery()
                End With
                ' Closed here on success; the Finally block closes it again, which an already
                ' closed connection accepts.
                conn.Close()
            Else
                ' Same statement, but the whole invoice is recorded as a service, using the sales
                ' value and tax controls as its source.
                With comm
                    .CommandText = sql
                    .Connection = conn
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DataDo.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", Glavna_FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", Me.cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    ' The total service amount here is the sum of the four sales values without
                    ' tax. For example, 100, 0, 40 and 60 give 200.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", txt_ProdVredBezDDV5.Value + txt_ProdVredBezDDV0.Value + txt_ProdVredBezDDV10.Value + txt_ProdVredBezDDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value)
                    ' The per-rate sales tax and value columns are forced to 0 so the amounts
                    ' appear only in the service columns.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    ' The service tax total is the sum of the three sales tax controls (5, 10 and
                    ' 18).
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", txt_DDV_5.Value + txt_DDV_10.Value + txt_DDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", Usluga)
                    ' Each per-rate service amount is copied from the matching sales value
                    ' control, keeping the per-rate split that the other branch reads from its own
                    ' service controls.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", Me.txt_ProdVredBezDDV5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", Me.txt_ProdVredBezDDV18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", Me.cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", Me.cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", Me.txt_DDV_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", Me.txt_DDV18.Value)
                    ' The sales account columns are blanked because their combos now fill the
                    ' service account columns.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Me.cmb_analitika.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", txt_Opis.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", txt_arhiv.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", Podredena_FID)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", Me.txt_ProdVredBezDDV0.Value)
                    ' The zero-rate and 10-rate service accounts also come from the sales combos
                    ' cmb_7_0 and cmb_7_10.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", Me.cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", Me.txt_DDV_10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", Me.txt_ProdVredBezDDV10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", Me.cmb_7_10.Value)


                    .ExecuteNonQuery()
                End With
                conn.Close()
            End If
            ' Reached only when the branch's ExecuteNonQuery completed, so True means the row was
            ' sent without an error.
            fakturaZapishana = True
        Catch ex As Exception
            ' Any exception from opening, binding or executing is shown in full, and the method
            ' then returns normally with the flag still False.
            MsgBox(ex.ToString)
        Finally
            ' Closes the connection on the error paths that never reached the Close inside a
            ' branch.
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub

End Class
