' Writes one header row into mat_findok_out for an outgoing invoice, built from the form's
' controls, its Par_ settings and its V_ totals. Those totals are only read here, so they must be
' filled in before the call. Par_VetUsluga decides which of two parameter sets is bound. When it
' is 1, only the service columns carry amounts and the product-value and product-tax columns get
' zero or empty accounts. Any other value also fills the product columns. Errors are caught and
' shown in a message box rather than passed to the caller. Option Compare Text makes the file's
' string comparisons case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient


Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

#Region "Parametri"





#End Region

#Region "Incizo Fin evidencija"

    ''' <summary>
    ''' NrDok, FIDB, Stavkii and clen32 go straight into the document number, FID, item-count and
    ''' Clen32 columns. Every other value comes from form state. The method returns nothing, so the
    ''' caller cannot tell whether the insert succeeded.
    ''' </summary>
    Public Sub incizo_Fin_Dok_Faktura_Out(ByVal NrDok As Integer, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal clen32 As Byte)
        ' Holds a Byte copy of Par_VetUsluga for the VetUsluga column. The branch test below reads
        ' Par_VetUsluga directly, not this copy.
        Dim veti As Byte
        Dim ProdMesto As String
        veti = Par_VetUsluga
        ProdMesto = ""
        ' In VB, a string compared to Nothing with = is treated as "", so both tests hold for the
        ' same empty text. ProdMesto therefore ends up as the box text, or "" when the box is
        ' empty.
        If txt_PR1_konto.Text = Nothing Or txt_PR1_konto.Text = "" Then
            ProdMesto = ""
        Else
            ProdMesto = txt_PR1_konto.Text
        End If
        ' The whole build-and-insert sequence sits inside the Try. A failure at open, bind or
        ' execute goes to the single handler at the end.
        Try
            ' Both Using blocks dispose the connection and command on the way out. This closes the
            ' connection even when ExecuteNonQuery throws and the explicit Close calls below are
            ' skipped.
            Using myConnection As New MySqlConnection(My.Settings.DBConnStr)
            Using myCommand As New MySqlCommand


            Dim strSQL3 As String

            ' The column list and the VALUES list must stay in the same order, one placeholder per
            ' column. Each placeholder name must also match a name used in Parameters.AddWithValue
            ' below. Adding a column means editing the column list, the VALUES list and both
            ' parameter branches. The vbTab pieces only add whitespace to the SQL text.
            strSQL3 = "INSERT INTO mat_findok_out ( Mat_FinFok_Out_TipDok, " & _
                                                    " Mat_FinDok_Out_BrDok, " & _
                                                    "Mat_FinDok_Out_DataDok, " & _
                                                    "Mat_FinDok_Out_Dena, " & _
                                                    "Mat_FinDok_Out_DataDO, " & _
                                                    " Mat_FinDok_Out_Stavki, " & _
                                                    "Mat_FinDok_Out_Plateno, " & _
                                                    "Mat_FinDok_Out_ProdMesto, " & _
                                                    "Mat_FinDok_Out_Kupuvac, " & _
                                                    "Mat_FinDok_Out_Usluga, " & _
                                                    " Mat_FinDok_Out_UslugaIznos, " & _
                                                    "Mat_FinDok_Out_Clen32, " & _
                                                    "Mat_FinDok_Out_VkupIznos, " & _
                                                    "Mat_FinDok_Out_DDV5, " & _
                                                    "Mat_FinDok_Out_DDV18, " & _
                                                    " Mat_FinDok_Out_ProdVred5, " & _
                                                    "Mat_FinDok_Out_ProdVred18, " & _
                                                    "Mat_FinDok_Out_FID, " & _
                                                    "Mat_FinDok_Out_BrFakt, " & _
                                                    "Mat_FinDok_Out_UslugaDDV, " & _
                                                    " Mat_FinDok_Out_VetUsluga, " & _
                                                    "Mat_FinDok_Out_Usluga5, " & _
                                                    "Mat_FinDok_Out_Usluga18, " & _
                                                    "Mat_FinDok_Out_Usluga5konto, " & _
                                                    "Mat_Findok_Out_Usluga18konto, " & _
                                                    "Mat_FinDok_Out_Usluga5ddv, " & _
                                                    "Mat_FinDok_Out_Usluga18ddv, " & _
                                                    "Mat_FinDok_Out_ProdVred5konto, " & _
                                                    "Mat_FinDok_Out_ProdVred18konto, " & _
                                                    "Mat_FinDok_Out_AnalitikaKonto, " & _
                                                    "Mat_FinDok_Out_Opis , " & _
                                                    "Mat_FinDok_Out_DDV10 , " & _
                                                    "Mat_FinDok_Out_ProdVred10, " & _
                                                    "Mat_FinDok_Out_Arhiv_Br, " & _
                                                    "Mat_FinDok_Out_ProdVred10konto, " & _
                                                    "Mat_FinDok_Out_ProdVred0, " & _
                                                    "Mat_FinDok_Out_ProdVred0konto, " & _
                                                    "Mat_FinDok_Out_ProdMesto_Sub, " & _
                                                    " Mat_Findok_Out_Usluga0," & vbTab & _
                                                    "Mat_FinDok_Out_Usluga0konto," & vbTab & _
                                                    "Mat_FinDok_Out_Usluga10ddv," & vbTab & _
                                                    "Mat_Findok_Out_Usluga10," & vbTab & _
                                                    "Mat_FinDok_Out_Usluga10konto, " & _
                                                    "Mat_FinDok_Out_MultiOE " & _
                                                    " ) " & _
                                            " VALUES ( " & _
                                                   " @Mat_FinFok_Out_TipDok, " & _
                                                    " @Mat_FinDok_Out_BrDok, " & _
                                                    "@Mat_FinDok_Out_DataDok, " & _
                                                    "@Mat_FinDok_Out_Dena, " & _
                                                    "@Mat_FinDok_Out_DataDO, " & _
                                                    " @Mat_FinDok_Out_Stavki, " & _
                                                    "@Mat_FinDok_Out_Plateno, " & _
                                                    "@Mat_FinDok_Out_ProdMesto, " & _
                                                    "@Mat_FinDok_Out_Kupuvac, " & _
                                                    "@Mat_FinDok_Out_Usluga, " & _
                                                    " @Mat_FinDok_Out_UslugaIznos, " & _
                                                    "@Mat_FinDok_Out_Clen32, " & _
                                                    "@Mat_FinDok_Out_VkupIznos, " & _
                                                    "@Mat_FinDok_Out_DDV5, " & _
                                                    "@Mat_FinDok_Out_DDV18, " & _
                                                    " @Mat_FinDok_Out_ProdVred5, " & _
                                                    "@Mat_FinDok_Out_ProdVred18, " & _
                                                    "@Mat_FinDok_Out_FID, " & _
                                                    "@Mat_FinDok_Out_BrFakt, " & _
                                                    "@Mat_FinDok_Out_UslugaDDV, " & _
                                                    " @Mat_FinDok_Out_VetUsluga, " & _
                                                    "@Mat_FinDok_Out_Usluga5, " & _
                                                    "@Mat_Findok_Out_Usluga18, " & _
                                                    "@Mat_FinDok_Out_Usluga5konto, " & _
                                                    "@Mat_Findok_Out_Usluga18konto, " & _
                                                    "@Mat_FinDok_Out_Usluga5ddv, " & _
                                                    "@Mat_FinDok_Out_Usluga18ddv, " & _
                                                    "@Mat_FinDok_Out_ProdVred5konto, " & _
                                                    "@Mat_FinDok_Out_ProdVred18konto, " & _
                                                    "@Mat_FinDok_Out_AnalitikaKonto, " & _
                                                    "@Mat_FinDok_Out_Opis, " & _
                                                    "@Mat_FinDok_Out_DDV10 , " & _
                                                    "@Mat_FinDok_Out_ProdVred10, " & _
                                                    "@Mat_FinDok_Out_Arhiv_Br, " & _
                                                    "@Mat_FinDok_Out_ProdVred10konto, " & _
                                                    "@Mat_FinDok_Out_ProdVred0, " & _
                                                    "@Mat_FinDok_Out_ProdVred0konto, " & _
                                                    "@Mat_FinDok_Out_ProdMesto_Sub, " & _
                                                    " @Mat_Findok_Out_Usluga0," & vbTab & _
                                                    "@Mat_FinDok_Out_Usluga0konto," & vbTab & _
                                                    "@Mat_FinDok_Out_Usluga10ddv," & vbTab & _
                                                    "@Mat_Findok_Out_Usluga10," & vbTab & _
                                                    "@Mat_FinDok_Out_Usluga10konto, " & _
                                                    "@Mat_FinDok_Out_MultiOE " & _
                                                    " ) "

            ' The connection is opened once, before the branch, and serves whichever branch runs.
            myConnection.Open()
            ' The branches share the same SQL and the same parameter names. They differ only in
            ' the values bound to the product columns and in how some totals go through rumb.
            ' Exactly one branch runs, so each placeholder is bound once on the new command.
            If Par_VetUsluga = 1 Then
                With myCommand

                    .CommandText = strSQL3
                    .Connection = myConnection

                    ' In this branch, the product-value, product-tax and product-account columns
                    ' are bound to 0 or "". Only the service amounts and their accounts carry
                    ' values.
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", Par_TipDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    ' Format with "yyyy-MM-dd" drops the time part and sends the date as text:
                    ' four-digit year, two-digit month, two-digit day. The same pattern is used
                    ' for the DataDO date.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_DataOD.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_Rok_dena.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DatumDO.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    ' Plateno is always stored as 0 on insert in both branches. Nothing in this
                    ' method changes it later.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMesto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", txt_Kup_Konto.Text)
                    ' The Usluga text column is always empty. The service amounts are stored per
                    ' band in the Usluga0/5/10/18 columns instead.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    ' UslugaIznos is rumb applied to the sum of all four service base amounts. For
                    ' example, bases 100, 50, 0 and 200 give rumb(350).
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", rumb(V_Usl0BezDDV + V_Usl5BezDDV + V_Usl10BezDDV + V_Usl18BEzDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    ' In this branch, the grand total goes through rumb. The other branch stores
                    ' VV_Vkupno.Value as it is.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", rumb(VV_Vkupno.Value))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_Faktura_BR.Text)
                    ' UslugaDDV adds only the 5, 10 and 18 tax parts, with no 0 band. For example,
                    ' taxes 2.5, 0 and 36 give rumb(38.5), while V_Usl0BezDDV appears only in the
                    ' base sum above.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", rumb(V_Usl5DDV + V_Usl10DDV + V_Usl18DDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", veti)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", rumb(V_Usl5BezDDV))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", rumb(V_Usl18BEzDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", Par_Par_KontU_5)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", Par_Par_KontU_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", rumb(V_Usl5DDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", rumb(V_Usl18DDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitic)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", txt_Opis.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", Par_ArhivBr)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", "")
                    ' Parameters are matched to placeholders by name, not by position. Binding
                    ' ProdVred0konto before ProdVred0 here, in the opposite order to the SQL, has
                    ' no effect on the stored row.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", Par_PrMest_Sub)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", rumb(V_Usl0BezDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", Par_Par_KontU_0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", rumb(V_Usl10DDV))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", rumb(V_Usl10BezDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", Par_Par_KontU_10)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_MultiOE", Par_MultiOE)

                    ' ExecuteNonQuery inserts exactly one row per call. Nothing here checks for an
                    ' existing row with the same NrDok or FIDB, so a repeated call writes a second
                    ' row.
                    .ExecuteNonQuery()
                End With
                myConnection.Close()
            Else
                ' Every case where Par_VetUsluga is not 1 lands here, including values other than
                ' 0. In this branch, the product columns are filled from the V_DDV, V_Prod and
                ' Par_Kont7_ values.
                With myCommand

                    .CommandText = strSQL3
                    .Connection = myConnection
                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", Par_TipDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_DataOD.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_Rok_dena.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DatumDO.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMesto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", txt_Kup_Konto.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", rumb(V_Usl0BezDDV + V_Usl5BezDDV + V_Usl10BezDDV + V_Usl18BEzDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    ' Unlike the first branch, VkupIznos, DDV5, DDV18, ProdVred5 and ProdVred18
                    ' are bound without rumb. DDV10, ProdVred10 and ProdVred0 further down are
                    ' passed through rumb.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", VV_Vkupno.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", V_DDV5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", V_DDV18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", V_Prod5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", V_Prod18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_Faktura_BR.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", rumb(V_Usl5DDV + V_Usl10DDV + V_Usl18DDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", veti)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", rumb(V_Usl5BezDDV))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", rumb(V_Usl18BEzDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", Par_Par_KontU_5)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", Par_Par_KontU_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", rumb(V_Usl5DDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", rumb(V_Usl18DDV))
                    ' The product accounts come from Par_Kont7_5, _18, _10 and _0, each paired
                    ' with the product value of the same band. The first branch sends "" for all
                    ' four.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", Par_Kont7_5)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", Par_Kont7_18)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitic)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", txt_Opis.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", rumb(V_DDV10))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", rumb(V_Prod10))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", Par_ArhivBr)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", Par_Kont7_10)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", Par_Kont7_0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", rumb(V_Prod0))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", Par_PrMest_Sub)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", rumb(V_Usl0BezDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", Par_Par_KontU_0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", rumb(V_Usl10DDV))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", rumb(V_Usl10BezDDV))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", Par_Par_KontU_10)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_MultiOE", Par_MultiOE)

                    ' The service columns bound above are identical to the first branch. A change
                    ' to a service column has to be made in both places.
                    .ExecuteNonQuery()

                End With
                ' Closing here ends the connection before the Using block disposes it. If
                ' ExecuteNonQuery throws, this line is skipped and disposal alone closes the
                ' connection.
                myConnection.Close()
            End If
            End Using
            End Using
        Catch msg As System.Exception
            ' msg.ToString shows the exception type, message and stack trace. The exception is not
            ' rethrown, so the method returns normally and the caller carries on as if the row had
            ' been written.
            MsgBox(msg.ToString)
        End Try

    End Sub
#End Region

End Class
