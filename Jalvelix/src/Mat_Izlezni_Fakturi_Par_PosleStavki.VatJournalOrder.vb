' Writes the reversing (storno) record of an outgoing invoice and picks the journal-order routine
' that books an invoice or its reversal. incizo_Fin_Dok_Faktura_Out_Storno reads the form's
' current field values and stores them negated in one mat_findok_out row. krijo_Nalog_DDVMK and
' its _Storno twin read the same form fields and settings, then call exactly one Nalog_* routine.
' Par_VetUsluga is shared by both paths: it decides which column layout the row gets and which
' routines are called. Two Leave handlers work out net bases from the tax amounts that were typed
' in. Option Compare Text makes every string equality test in this file case-insensitive.
Option Compare Text
Imports Jalvelix.Funkcionet_Perbashketa
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Izlezni_Fakturi_Par_PosleStavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When False, a non-service invoice without Clen32 is routed to Nalog_DDVMKJO. When True, the
    ''' three-character account prefix chooses between the 120 and 121 routines. Its default is
    ''' False.
    ''' </summary>
    Private DDVMK As Boolean

    ''' <summary>
    ''' Writes the reversing copy of an invoice as one new mat_findok_out row. Every amount is the
    ''' negated form value, so a total of 1200 is stored as -1200 and offsets the original. Errors
    ''' only appear in a message box and are not rethrown; fakturaZapishana tells the caller whether
    ''' the row was written.
    ''' </summary>
    Public Sub incizo_Fin_Dok_Faktura_Out_Storno(ByVal NrDok As Integer, ByVal FIDB As String, ByVal Stavkii As Integer, ByVal clen32 As Byte)

        ' Holds Par_VetUsluga as read on entry and is written to the VetUsluga column. The branch
        ' around the insert reads Par_VetUsluga again rather than this copy.
        Dim vetUsluga As Byte = Par_VetUsluga
        Dim ProdMesto As String
        Dim ProdMesto_sub As String

        ProdMesto = ""
        ProdMesto_sub = ""

        ' For a non-service invoice the sales-point selection goes to ProdMesto, and an empty or
        ' missing selection gives "". For a service invoice the selection goes to ProdMesto_sub
        ' and ProdMesto stays "", so only one of the two columns is ever filled.
        If vetUsluga = 0 Then

            If (cmb_ProdMesto.Value = Nothing Or cmb_ProdMesto.Value = "") Then
                ProdMesto = ""
            Else
                ProdMesto = cmb_ProdMesto.Value
            End If
        Else

            ProdMesto = ""
            ProdMesto_sub = cmb_ProdMesto.Value

        End If



        Dim Conn_insert As MySqlConnection
        Dim mSQLcmd As MySqlCommand

        Dim UpdateQuery As String
        ' Reset before the attempt, so a failed call never leaves a True from an earlier call.
        fakturaZapishana = False

        Try
            ' Created inside the Try so connection failures reach the Catch. If the constructor
            ' throws, Conn_insert stays Nothing, which is why Finally checks it.
            Conn_insert = New MySqlConnection(My.Settings.DBConnStr)
            mSQLcmd = New MySqlCommand
            ' Both branches share this one statement. Each branch must bind every placeholder, but
            ' they bind different form fields to the same names. Parameters are matched by name,
            ' so the order of the AddWithValue calls does not matter.
            UpdateQuery = "INSERT INTO mat_findok_out ( Mat_FinFok_Out_TipDok,  Mat_FinDok_Out_BrDok, Mat_FinDok_Out_DataDok, Mat_FinDok_Out_Dena, Mat_FinDok_Out_DataDO,  Mat_FinDok_Out_Stavki, Mat_FinDok_Out_Plateno, Mat_FinDok_Out_ProdMesto, Mat_FinDok_Out_Kupuvac, Mat_FinDok_Out_Usluga,  Mat_FinDok_Out_UslugaIznos, Mat_FinDok_Out_Clen32, Mat_FinDok_Out_VkupIznos, Mat_FinDok_Out_DDV5, Mat_FinDok_Out_DDV18,  Mat_FinDok_Out_ProdVred5, Mat_FinDok_Out_ProdVred18, Mat_FinDok_Out_FID, Mat_FinDok_Out_BrFakt, Mat_FinDok_Out_UslugaDDV,  Mat_FinDok_Out_VetUsluga, Mat_FinDok_Out_Usluga5, Mat_FinDok_Out_Usluga18, Mat_FinDok_Out_Usluga5konto, Mat_Findok_Out_Usluga18konto, Mat_FinDok_Out_Usluga5ddv, Mat_FinDok_Out_Usluga18ddv, Mat_FinDok_Out_ProdVred5konto, Mat_FinDok_Out_ProdVred18konto, Mat_FinDok_Out_AnalitikaKonto, Mat_FinDok_Out_Opis , Mat_FinDok_Out_DDV10 , Mat_FinDok_Out_ProdVred10, Mat_FinDok_Out_Arhiv_Br, Mat_FinDok_Out_ProdVred10konto, Mat_FinDok_Out_ProdVred0konto, Mat_FinDok_Out_ProdVred0, Mat_FinDok_Out_ProdMesto_Sub,  Mat_FinDok_Out_Usluga10ddv , Mat_FinDok_Out_Usluga10konto , Mat_Findok_Out_Usluga10 , Mat_Findok_Out_Usluga0, Mat_FinDok_Out_Usluga0konto  )  VALUES (  @Mat_FinFok_Out_TipDok,  @Mat_FinDok_Out_BrDok, @Mat_FinDok_Out_DataDok, @Mat_FinDok_Out_Dena, @Mat_FinDok_Out_DataDO,  @Mat_FinDok_Out_Stavki, @Mat_FinDok_Out_Plateno, @Mat_FinDok_Out_ProdMesto, @Mat_FinDok_Out_Kupuvac, @Mat_FinDok_Out_Usluga,  @Mat_FinDok_Out_UslugaIznos, @Mat_FinDok_Out_Clen32, @Mat_FinDok_Out_VkupIznos, @Mat_FinDok_Out_DDV5, @Mat_FinDok_Out_DDV18,  @Mat_FinDok_Out_ProdVred5, @Mat_FinDok_Out_ProdVred18, @Mat_FinDok_Out_FID, @Mat_FinDok_Out_BrFakt, @Mat_FinDok_Out_UslugaDDV,  @Mat_FinDok_Out_VetUsluga, @Mat_FinDok_Out_Usluga5, @Mat_Findok_Out_Usluga18, @Mat_FinDok_Out_Usluga5konto, @Mat_Findok_Out_Usluga18konto, @Mat_FinDok_Out_Usluga5ddv, @Mat_FinDok_Out_Usluga18ddv, @Mat_FinDok_Out_ProdVred5konto, @Mat_FinDok_Out_ProdVred18konto, @Mat_FinDok_Out_AnalitikaKonto, @Mat_FinDok_Out_Opis , @Mat_FinDok_Out_DDV10 , @Mat_FinDok_Out_ProdVred10, @Mat_FinDok_Out_Arhiv_Br, @Mat_FinDok_Out_ProdVred10konto, @Mat_FinDok_Out_ProdVred0konto, @Mat_FinDok_Out_ProdVred0, @Mat_FinDok_Out_ProdMesto_Sub,  @Mat_FinDok_Out_Usluga10ddv , @Mat_FinDok_Out_Usluga10konto , @Mat_Findok_Out_Usluga10 , @Mat_Findok_Out_Usluga0, @Mat_FinDok_Out_Usluga0konto  ) "

            Conn_insert.Open()

            If Par_VetUsluga = 1 Then

                With mSQLcmd
                    .CommandText = UpdateQuery
                    .Connection = Conn_insert


                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    ' Dates are sent as yyyy-MM-dd text, not as Date values.
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DataDo.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMesto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", vetUsluga)
                    ' The zero rate has a base and an account but no tax column, because the table
                    ' has no Usluga0ddv.
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", txt_ProdVredBezDDV0.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", txt_ProdVredBezDDV5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", txt_ProdVredBezDDV10.Value * (-1))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", txt_ProdVredBezDDV18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", (cmb_7_0.Value))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", cmb_7_10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", txt_DDV_5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", txt_DDV_10.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", txt_DDV18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitika)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", Par_Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", Par_ArhivBr)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", ProdMesto_sub)

                    .ExecuteNonQuery()
                End With
                ' Closed at once after the insert. The Dispose in Finally also covers the paths
                ' where an exception skipped this line.
                Conn_insert.Close()


            Else


                With mSQLcmd
                    .CommandText = UpdateQuery
                    .Connection = Conn_insert


                    .Parameters.AddWithValue("@Mat_FinFok_Out_TipDok", cmb_vrsta_Dok.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrDok", NrDok)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Dena", txt_rokplacanje.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DataDO", Format(cmb_DataDo.Value, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Stavki", Stavkii)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Plateno", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto", ProdMesto)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Kupuvac", cmb_Kupuvac.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga", "")
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaIznos", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Clen32", clen32)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VkupIznos", txt_IznosFaktura.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV5", txt_DDV_5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV18", txt_DDV18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5", txt_ProdVredBezDDV5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18", txt_ProdVredBezDDV18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_FID", FIDB)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_BrFakt", txt_BrFakt.Text)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_UslugaDDV", 0)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_VetUsluga", vetUsluga)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga0", txt_uslugaIznos0.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5", txt_uslugaIznos5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga10", txt_uslugaIznos10.Value * (-1))
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18", txt_uslugaIznos18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga0konto", (cmb_Usluga0.Value))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5konto", cmb_Usluga5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10konto", cmb_Usluga10.Value)
                    .Parameters.AddWithValue("@Mat_Findok_Out_Usluga18konto", cmb_Usluga18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga5ddv", txt_UslugaDDV5.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga10ddv", txt_UslugaDDV10.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Usluga18ddv", txt_UslugaDDV18.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred5konto", cmb_7_5.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred18konto", cmb_7_18.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_AnalitikaKonto", Par_Analitika)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Opis", Par_Opis)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_DDV10", txt_DDV_10.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10", txt_ProdVredBezDDV10.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_Arhiv_Br", Par_ArhivBr)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred10konto", cmb_7_10.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0konto", cmb_7_0.Value)
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdVred0", txt_ProdVredBezDDV0.Value * (-1))
                    .Parameters.AddWithValue("@Mat_FinDok_Out_ProdMesto_Sub", ProdMesto_sub)

                    .ExecuteNonQuery()
                End With
                Conn_insert.Close()

            End If
            ' Reached only when the connection, the parameter binding and ExecuteNonQuery all
            ' finished without throwing.
            fakturaZapishana = True

        Catch ex As Exception

            ' Shows the full exception text, including the stack trace. The method then returns
            ' normally with fakturaZapishana still False.
            MsgBox(ex.ToString)

        Finally
            If Conn_insert IsNot Nothing Then
                Conn_insert.Dispose()
            End If

        End Try


    End Sub


    ''' <summary>
    ''' Works out the 5% net base from the 5% tax as tax / 5 * 100 and passes the result through
    ''' rumb. For example, tax 50 gives 50 / 5 * 100 = 1000. It runs only when both the invoice
    ''' total and the tax are positive, so a zero or negative value leaves the base as it is. It is
    ''' also wired to txt_DDV_10.Leave, yet it reads and writes only the 5% fields.
    ''' </summary>
    Private Sub txt_DDV_5_Leave(sender As System.Object, e As System.EventArgs) Handles txt_DDV_5.Leave, txt_DDV_10.Leave
        If txt_IznosFaktura.Value > 0 AndAlso txt_DDV_5.Value > 0 Then
            txt_ProdVredBezDDV5.Value = rumb((txt_DDV_5.Value / 5) * 100)
        End If
    End Sub

    ''' <summary>
    ''' Same derivation at 18%: tax 180 gives 180 / 18 * 100 = 1000. It is skipped unless both the
    ''' invoice total and the tax are positive.
    ''' </summary>
    Private Sub txt_DDV18_Leave(sender As System.Object, e As System.EventArgs) Handles txt_DDV18.Leave

        If txt_IznosFaktura.Value > 0 AndAlso txt_DDV18.Value > 0 Then
            txt_ProdVredBezDDV18.Value = rumb((txt_DDV18.Value / 18) * 100)
        End If
    End Sub

    ''' <summary>
    ''' Pads a value of 9 or less with a leading zero, using implicit Double-to-String conversion.
    ''' For example, 7 becomes "07", while 12 stays "12" and 123 stays "123", since values of 10 or
    ''' more are converted unchanged.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim pom_zbor As String
        pom_zbor = ""
        If vlera <= 9 Then
            pom_zbor = "0" & vlera
        ElseIf vlera >= 10 Then
            pom_zbor = vlera
        End If
        Return pom_zbor
    End Function

    ''' <summary>
    ''' Chooses one booking routine from the form state and calls it with the month, the document
    ''' date, the "Ф-ра Бр.:" description, FID and the subanalytic value. Service invoices go to
    ''' Nalog_Usluga32 or Nalog_Usluga, depending on Clen32. Other invoices go to Nalog_DDVMK_32_120
    ''' when Clen32 is checked. Otherwise they go to the 120 or 121 routine when DDVMK is True, or
    ''' to Nalog_DDVMKJO when it is False.
    ''' </summary>
    Public Sub krijo_Nalog_DDVMK(ByVal BRDOK As Integer, ByVal FID As String)

        Dim mesec As Integer
        Dim chkClen As Byte

        ' The date text is converted to Date under the current culture, so text that cannot be
        ' parsed throws here before anything is booked. Only its month and the date itself are
        ' passed on.
        Dim dataDok As Date = cmb_data.Text
        Dim Opis As String = "Фактура - " & txt_BrFakt.Text
        Dim Opis1 As String = "Ф-ра Бр.: " & txt_BrFakt.Text

        Dim SmetkaPobarvanje As String

        mesec = dataDok.Month

        If chkbox_clen32.Checked = True Then
            chkClen = 1
        Else
            chkClen = 0
        End If
        ' Takes the first three characters of either the customer code (subanalytics off) or the
        ' analytic account (subanalytics on). For example, "1201234" gives "120". A value shorter
        ' than three characters makes Substring throw.
        If (My.Settings.Prg_Fin_Subanalitika = 0) Then
            SmetkaPobarvanje = cmb_Kupuvac.Value
            SmetkaPobarvanje = SmetkaPobarvanje.Substring(0, 3)
        Else
            SmetkaPobarvanje = cmb_Analitika.Value
            SmetkaPobarvanje = SmetkaPobarvanje.Substring(0, 3)
        End If

        Dim Subanalitika As String = ""

        ' Stays "" when subanalytics is off. When it is on, the customer code is passed as the
        ' subanalytic value, because in that mode the account prefix came from cmb_Analitika
        ' instead.
        If (My.Settings.Prg_Fin_Subanalitika = 0) Then
            Subanalitika = ""
        Else
            Subanalitika = cmb_Kupuvac.Value
        End If

        If Par_VetUsluga = 1 Then
            If chkClen = 1 Then
                Nalog_Usluga32(mesec, dataDok, Opis1, FID, Subanalitika)
            Else
                Nalog_Usluga(mesec, dataDok, Opis1, FID, Subanalitika)
            End If
        Else


            ' The 120/121 split applies only when Clen32 is unchecked. A checked Clen32 always
            ' goes to the _32_120 routine, whatever the prefix or DDVMK.
            If chkClen = 0 Then
                If (DDVMK = True) Then
                    If (SmetkaPobarvanje = "120") Then
                        Nalog_DDVMK_120(mesec, dataDok, Opis1, FID, Subanalitika)
                    Else
                        Nalog_DDVMK_121(mesec, dataDok, Opis1, FID, Subanalitika)
                    End If
                Else
                    Nalog_DDVMKJO(mesec, dataDok, Opis1, FID, Subanalitika)
                End If
            Else
                Nalog_DDVMK_32_120(mesec, dataDok, Opis1, FID, Subanalitika)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reversal counterpart of krijo_Nalog_DDVMK, using the _Storno routines and a "Сторно"
    ''' description. As in the normal version, the service branch is chosen by Par_VetUsluga.
    ''' </summary>
    Public Sub krijo_Nalog_DDVMK_Storno(ByVal BRDOK As Integer, ByVal FID As String)

        Dim mesec As Integer
        Dim chkClen As Byte

        Dim dataDok As Date = cmb_data.Text
        ' Only Opis1 is passed on, so the "Сторно Ф-ра Бр.:" prefix is the text the Nalog_*_Storno
        ' routines receive.
        Dim Opis As String = "Сторно Фактура - " & txt_BrFakt.Text
        Dim Opis1 As String = "Сторно Ф-ра Бр.: " & txt_BrFakt.Text

        Dim SmetkaPobarvanje As String

        mesec = dataDok.Month

        If chkbox_clen32.Checked = True Then
            chkClen = 1
        Else
            chkClen = 0
        End If
        ' The prefix and subanalytic value are derived exactly as in the normal version. A
        ' reversal made from an unchanged form therefore reaches the _Storno twin of the routine
        ' that booked the original.
        If (My.Settings.Prg_Fin_Subanalitika = 0) Then
            SmetkaPobarvanje = cmb_Kupuvac.Value
            SmetkaPobarvanje = SmetkaPobarvanje.Substring(0, 3)
        Else
            SmetkaPobarvanje = cmb_Analitika.Value
            SmetkaPobarvanje = SmetkaPobarvanje.Substring(0, 3)
        End If

        Dim Subanalitika As String = ""

        If (My.Settings.Prg_Fin_Subanalitika = 0) Then
            Subanalitika = ""
        Else
            Subanalitika = cmb_Kupuvac.Value
        End If

        ' Service-only invoices reverse through the service routines.
        If Par_VetUsluga = 1 Then
            If chkClen = 1 Then
                Nalog_Usluga32_Storno(mesec, dataDok, Opis1, FID, Subanalitika)
            Else
                Nalog_Usluga_Storno(mesec, dataDok, Opis1, FID, Subanalitika)
            End If
        Else

            ' Same decision order as the normal version: Clen32 first, then DDVMK, then the "120"
            ' prefix. Each leaf calls the _Storno counterpart.
            If chkClen = 0 Then
                If (DDVMK = True) Then
                    If (SmetkaPobarvanje = "120") Then
                        Nalog_DDVMK_120_Storno(mesec, dataDok, Opis1, FID, Subanalitika)
                    Else
                        Nalog_DDVMK_121_Storno(mesec, dataDok, Opis1, FID, Subanalitika)
                    End If
                Else
                    Nalog_DDVMKJO_Storno(mesec, dataDok, Opis1, FID, Subanalitika)
                End If
            Else
                Nalog_DDVMK_32_120_Storno(mesec, dataDok, Opis1, FID, Subanalitika)
            End If
        End If
    End Sub
End Class
