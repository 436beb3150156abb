' Posts the general-ledger journal for an incoming invoice entered on this form. The continue
' button validates the inputs, then records or updates the document under a newly generated FID
' and writes its debit and credit lines into fin_stav through Nalog_stavka, one insert per line.
' krijo_Nalog_DDVMK splits the invoice by tax rate, while krijo_Nalog_NoDDVMK posts the whole net
' value to one account. On update, the lines tagged with the old FID are deleted before the new
' ones are written. FID, BR_NALOG and the two error flags are shared form state, so FID must be
' set and nalog_Greska cleared before either posting routine runs.
Option Compare Text

Partial Public Class Mat_Vlezni_trosoci_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Journal number, set to the month of the document date before any line is posted. A document
    ''' dated in March gives 3.
    ''' </summary>
    Dim BR_NALOG As Integer
    ''' <summary>
    ''' Tag written into Fin_Stav_pershkrim on every posted line. Delete_Nagol_Old finds and removes
    ''' a document's lines by this same value, so it must be generated before posting starts.
    ''' </summary>
    Dim FID As String
    ''' <summary>
    ''' Set by Delete_Nagol_Old when its delete throws. The click handler clears it before each
    ''' delete and checks it afterwards.
    ''' </summary>
    Dim brisenje_Greska As Boolean
    ''' <summary>
    ''' Cleared by the click handler before posting and set by Nalog_stavka on the first failed
    ''' insert. Once set, later Nalog_stavka calls return without writing.
    ''' </summary>
    Dim nalog_Greska As Boolean

    ''' <summary>
    ''' Credits the supplier with the full invoice amount and debits each nonzero input-tax field to
    ''' its fixed account. It also debits the expense account picked in cmb_usluga, debits interest
    ''' when both its account and amount are given, and posts a matching debit and credit pair for
    ''' each nonzero tax base. Example: a base of 1000 at 18 with tax 180 and an invoice of 1180
    ''' gives these lines: debit 130018 by 180, credit the supplier by 1180, debit cmb_usluga by
    ''' 1000, debit 994018 by 1000 and credit 999018 by 1000.
    ''' </summary>
    Public Sub krijo_Nalog_DDVMK()

        Dim datum_dok As Date = cmb_data.Value
        Dim Opis_nal As String

        ' A cash purchase changes only the description prefix here. The extra settlement lines
        ' come at the end of the routine.
        If chk_Plateno_Kesh.Checked = True Then
            Opis_nal = "Фискална - " & txt_fakturabr.Text
        Else
            Opis_nal = "Фактура - " & txt_fakturabr.Text
        End If

        ' Every line gets the document date as its entry date and the last day of that month as
        ' its journal date, via krijo_Dita_Fund.
        BR_NALOG = CDate(datum_dok).Month

        ' The empty Then branch means a zero amount produces no line at all, rather than a zero
        ' line.
        If txt_Pren_DDV_5.Value = 0 Then
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "130005", Opis_nal, txt_Pren_DDV_5.Value, "D", FID, "", cmb_ProdMesto1.Value)
        End If

        If txt_Pren_DDV18.Value = 0 Then
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "130018", Opis_nal, txt_Pren_DDV18.Value, "D", FID, "", cmb_ProdMesto1.Value)
        End If

        If txt_Pren_DDV_10.Value = 0 Then
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "130010", Opis_nal, txt_Pren_DDV_10.Value, "D", FID, "", cmb_ProdMesto1.Value)
        End If
        'kontolen plan
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Dobavuvac.Value, Opis_nal, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, "")
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Analitika.Value, Opis_nal, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
        End If
        ' When all three tax bases are zero, the net value without tax is debited instead of their
        ' sum.
        If (txt_Osn_18.Value + txt_Osn_5.Value + txt_Osn_10.Value) = 0 Then
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_usluga.Value, Opis_nal, txt_Nab_VredBezDDV.Value, "D", FID, "", cmb_ProdMesto1.Value)
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_usluga.Value, Opis_nal, (txt_Osn_18.Value + txt_Osn_5.Value + txt_Osn_10.Value), "D", FID, "", cmb_ProdMesto1.Value)
        End If

        ' Interest is posted only when an account is chosen and the amount is nonzero.
        If cmb_Kamata.Value = Nothing Then
        Else
            If txt_kamata.Value = 0 Then
            Else
                Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Kamata.Value, Opis_nal, txt_kamata.Value, "D", FID, "", cmb_ProdMesto1.Value)
            End If
        End If


        ' Each base is posted twice on one side each, debit to one fixed account and credit to
        ' another, so the pair adds the same amount to both sides.
        If txt_Osn_5.Value = 0 Then
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "994005", Opis_nal, txt_Osn_5.Value, "D", FID, "", cmb_ProdMesto1.Value)
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "999005", Opis_nal, txt_Osn_5.Value, "P", FID, "", cmb_ProdMesto1.Value)
        End If
        If txt_Osn_10.Value = 0 Then
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "994010", Opis_nal, txt_Osn_10.Value, "D", FID, "", cmb_ProdMesto1.Value)
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "999010", Opis_nal, txt_Osn_10.Value, "P", FID, "", cmb_ProdMesto1.Value)
        End If
        If txt_Osn_18.Value = 0 Then
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "994018", Opis_nal, txt_Osn_18.Value, "D", FID, "", cmb_ProdMesto1.Value)
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "999018", Opis_nal, txt_Osn_18.Value, "P", FID, "", cmb_ProdMesto1.Value)
        End If
        ' For a cash payment, the supplier is debited by the full amount, offsetting the credit
        ' above, and the fixed cash account 145900 is credited.
        If chk_Plateno_Kesh.Checked = True Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Dobavuvac.Value, Opis_nal, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, "")
            Else
                Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Analitika.Value, Opis_nal, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
            End If
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "145900", Opis_nal, txt_IznosFaktura.Value, "P", FID, "", cmb_ProdMesto1.Value)
        End If

    End Sub
    ''' <summary>
    ''' Same flow as krijo_Nalog_DDVMK without the tax lines. The supplier is credited the full
    ''' invoice amount and the whole net value goes to the cmb_usluga account.
    ''' </summary>
    Public Sub krijo_Nalog_NoDDVMK()

        Dim datum_dok As Date = cmb_data.Value
        Dim Opis_nal As String

        If chk_Plateno_Kesh.Checked = True Then
            Opis_nal = "Фискална - " & txt_fakturabr.Text
        Else
            Opis_nal = "Фактура - " & txt_fakturabr.Text
        End If

        BR_NALOG = CDate(datum_dok).Month
        'kontolen plan
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Analitika.Value, Opis_nal, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
        Else
            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Dobavuvac.Value, Opis_nal, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, "")
        End If
        ' Posted unconditionally, even when the net value is zero, unlike the amount checks in the
        ' tax variant.
        Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_usluga.Value, Opis_nal, txt_Nab_VredBezDDV.Value, "D", FID, "", cmb_ProdMesto1.Value)

        If cmb_Kamata.Value = Nothing Then
        Else
            If txt_kamata.Value = 0 Then
            Else
                Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Kamata.Value, Opis_nal, txt_kamata.Value, "D", FID, "", cmb_ProdMesto1.Value)
            End If
        End If
        ' Cash settlement mirrors the tax variant: debit the supplier, credit 145900.
        If chk_Plateno_Kesh.Checked = True Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Dobavuvac.Value, Opis_nal, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, "")
            Else
                Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, cmb_Analitika.Value, Opis_nal, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
            End If

            Nalog_stavka(210, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(datum_dok), datum_dok, "145900", Opis_nal, txt_IznosFaktura.Value, "P", FID, "", cmb_ProdMesto1.Value)
        End If
    End Sub
    ''' <summary>
    ''' Inserts one fin_stav row. DP decides the side: "D" fills Fin_Stav_Dolzi and "P" fills
    ''' Fin_Stav_Pobaruva, while Fin_Stav_Iznos always holds the amount. Because of Option Compare
    ''' Text, "d" and "p" match too. Any other DP leaves both side columns at 0. Fin_Stav_Nr_rend is
    ''' always 0.
    ''' </summary>
    Public Sub Nalog_stavka(ByVal tipnal As Integer, ByVal tipnalemri As String, ByVal brnal As Integer, ByVal datumnal As Date, ByVal datumevd As Date, ByVal konto As String, ByVal Opis As String, ByVal iznos As Double, ByVal DP As String, ByVal Fidi As String, ByVal datumvaluta As String, ByVal Analitika As String)
        ' Each line opens its own connection and no transaction spans a journal. An error is shown
        ' in a message box and recorded in nalog_Greska; the lines after it are then not written and
        ' the click handler stops before the form closes. The lines before it stay posted.
        If nalog_Greska Then Exit Sub
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim SqlQuery As String = "INSERT INTO fin_stav ( Fin_Stav_tip_nal_ID, Fin_Stav_tip_nal_emri, " & _
                " Fin_Stav_Br_nalog, Fin_Stav_Nr_rend, Fin_Stav_Datum_nal, " & _
                " Fin_Stav_Datum_evid, Fin_Stav_KonPlan_Anal_ID, Fin_Stav_Opis, Fin_Stav_Dolzi, " & _
                "Fin_Stav_Pobaruva, Fin_Stav_Iznos, " & _
                " Fin_Stav_DP, Fin_Stav_pershkrim, Fin_Stav_User_ID, Fin_Stav_Datetime, Fin_Stav_DatumValuta, Fin_Stav_SubAnal   )  " & _
                 "VALUES (  @Fin_Stav_tip_nal_ID, @Fin_Stav_tip_nal_emri, " & _
                " @Fin_Stav_Br_nalog, @Fin_Stav_Nr_rend, @Fin_Stav_Datum_nal, " & _
                " @Fin_Stav_Datum_evid, @Fin_Stav_KonPlan_Anal_ID, @Fin_Stav_Opis, " & _
                "@Fin_Stav_Dolzi, @Fin_Stav_Pobaruva, @Fin_Stav_Iznos, " & _
                " @Fin_Stav_DP, @Fin_Stav_pershkrim, @Fin_Stav_User_ID, @Fin_Stav_Datetime, @Fin_Stav_DatumValuta, @Fin_Stav_SubAnal   ) "
            ' Both Double locals start at 0, which is what the non-chosen side receives.
            Dim Fin_Stav_Dolzi As Double
            Dim Fin_Stav_Pobaruva As Double
            If DP = "D" Then
                Fin_Stav_Dolzi = iznos
                Fin_Stav_Pobaruva = 0
            ElseIf DP = "P" Then
                Fin_Stav_Dolzi = 0
                Fin_Stav_Pobaruva = iznos
            End If
            Dim boolResult As Boolean
            Dim Val_Datum As Date
            Dim Fin_Stav_DatumValuta As String
            ' A value-date string that does not parse, such as the empty string the non-supplier
            ' lines pass, yields Nothing. A parseable one is rewritten as yyyy-MM-dd text.
            boolResult = Date.TryParse(datumvaluta, Val_Datum)
            If boolResult = True Then
                Val_Datum = CDate(datumvaluta)
                Fin_Stav_DatumValuta = Format(CDate(Val_Datum), "yyyy-MM-dd")
            Else
                Fin_Stav_DatumValuta = Nothing
            End If
            ' The connection is opened only after all values are computed, so a parse step never
            ' holds it open.
            conn.Open()
            With cmd
                .CommandText = SqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
                .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
                .Parameters.AddWithValue("@Fin_Stav_Datum_nal", datumnal)
                .Parameters.AddWithValue("@Fin_Stav_Datum_evid", datumevd)
                .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
                .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
                .Parameters.AddWithValue("@Fin_Stav_Dolzi", Fin_Stav_Dolzi)
                .Parameters.AddWithValue("@Fin_Stav_Pobaruva", Fin_Stav_Pobaruva)
                .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
                .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)
                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Stores only the current day, as text, with no time part.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Fin_Stav_DatumValuta", Fin_Stav_DatumValuta)
                .Parameters.AddWithValue("@Fin_Stav_SubAnal", Analitika)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            nalog_Greska = True
        End Try
    End Sub
    ''' <summary>
    ''' Returns the last day of the given date's month. DaysInMonth supplies the day, so a date in
    ''' April gives day 30 and a February in a leap year gives day 29.
    ''' </summary>
    Public Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        'Get total number of days in a month
        Dim DaysInMonth As Integer = System.DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        'Make a new date from the year, month and the last day of month
        Dim LastDayOfThisMonth As New Date(MyDate.Year, MyDate.Month, DaysInMonth)
        Return LastDayOfThisMonth
    End Function


    ''' <summary>
    ''' Checks required inputs in a fixed order and returns False at the first failure, painting
    ''' that control LightSalmon. Controls checked before it are reset to white; those after it keep
    ''' whatever color they had.
    ''' </summary>
    Public Function kontrollo_Stavki() As Boolean

        If cmb_usluga.Value = Nothing Then
            cmb_usluga.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_usluga.Appearance.BackColor = Color.White
        End If

        If cmb_vrsta_Dok.Value = Nothing Then
            cmb_vrsta_Dok.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_vrsta_Dok.Appearance.BackColor = Color.White
        End If

        If cmb_Dobavuvac.Value = Nothing Then
            cmb_Dobavuvac.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_Dobavuvac.Appearance.BackColor = Color.White
        End If
        ' Comparing a string to Nothing is true for an empty string as well, so a blank invoice
        ' number fails.
        If txt_fakturabr.Text = Nothing Then
            txt_fakturabr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_fakturabr.Appearance.BackColor = Color.White
        End If


        If txt_IznosFaktura.Value = 0 Then
            txt_IznosFaktura.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_IznosFaktura.Appearance.BackColor = Color.White
        End If

        'rabotna godina
        Dim Datum_dok As Date = CDate(cmb_data.Value)
        If Datum_dok.Year <> My.Settings.Prg_Rabotna_Godina Then
            cmb_data.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            cmb_data.Appearance.BackColor = Color.White
        End If

        ' With sub-analytics on, the analytic account must be numeric and exactly six characters.
        ' For example, "12345" fails and "123456" passes.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            If IsNumeric(cmb_Analitika.Value) Then
                If cmb_Analitika.Value.ToString.Length = 6 Then
                    cmb_Analitika.Appearance.BackColor = Color.White
                Else
                    cmb_Analitika.Appearance.BackColor = Color.LightSalmon
                    Return False
                End If
            Else
                cmb_Analitika.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If

        Return True

    End Function
    ''' <summary>
    ''' Validates first, showing a message chosen by _gjuha ("mk", "sq", "tr", with the first text
    ''' as fallback), then posts according to llojforme. Only document type "000003" posts. "002003"
    ''' and any other type do nothing, and the form stays open.
    ''' </summary>
    Private Sub btn_prodolzi_Click(sender As System.Object, e As System.EventArgs) Handles btn_prodolzi.Click

        If kontrollo_Stavki() = False Then
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
            cmb_usluga.Focus()
            Return
        End If
        ' Must be cleared here, or a failure from an earlier click would make every Nalog_stavka
        ' call return at once.
        nalog_Greska = False
        Select Case Me.llojforme
            Case "insert"
                Dim br_dok As Integer
                Dim Usluga As String

                Usluga = ""
                If cmb_usluga.Value = Nothing Then
                Else
                    Usluga = cmb_usluga.Value
                End If

                ' Both tax variants follow the same order: document number, new FID, document
                ' record, journal lines, then PrgTemp_KnigStavki with that FID.
                Select Case cmb_vrsta_Dok.Value
                    Case "000003"
                        If Me.DDVMK = True Then
                            br_dok = Krijo_BrojDok(cmb_vrsta_Dok.Value)
                            FID = Krijo_FID()
                            incizo_Fin_Dok_Usluga(Usluga, br_dok, "V", FID, "0")
                            Me.krijo_Nalog_DDVMK()
                            ' The document row written by incizo_Fin_Dok_Usluga is not undone when
                            ' posting fails.
                            If nalog_Greska Then Exit Sub
                            PrgTemp_KnigStavki(FID)
                        Else
                            br_dok = Krijo_BrojDok(cmb_vrsta_Dok.Value)
                            FID = Krijo_FID()
                            incizo_Fin_Dok_Usluga(Usluga, br_dok, "V", FID, "0")
                            Me.krijo_Nalog_NoDDVMK()
                            If nalog_Greska Then Exit Sub
                            PrgTemp_KnigStavki(FID)
                        End If
                        Me.Close()
                    Case "002003"

                End Select
            Case "update"
                Dim Usluga As String

                Usluga = ""
                If cmb_usluga.Value = Nothing Then
                Else
                    Usluga = cmb_usluga.Value
                End If
                Select Case cmb_vrsta_Dok.Value
                    Case "000003"
                        If Me.DDVMK = True Then
                            brisenje_Greska = False
                            ' Old lines are removed by OldFID before a new FID is made, so the
                            ' rewritten journal does not sit beside the previous one. A failed
                            ' delete stops here with nothing else changed.
                            Delete_Nagol_Old(OldFID)
                            If brisenje_Greska Then Exit Sub
                            FID = Krijo_FID()
                            ' The same BrDok and Dok_ID are kept; only the FID tag and journal
                            ' lines are replaced.
                            update_Fin_Dok_DDVMK(Usluga, FID, BrDok, Dok_ID)
                            Me.krijo_Nalog_DDVMK()
                            If nalog_Greska Then Exit Sub
                            PrgTemp_KnigStavki(FID)
                        Else
                            brisenje_Greska = False
                            Delete_Nagol_Old(OldFID)
                            If brisenje_Greska Then Exit Sub
                            FID = Krijo_FID()
                            update_Fin_Dok_DDVMK(Usluga, FID, BrDok, Dok_ID)
                            Me.krijo_Nalog_NoDDVMK()
                            If nalog_Greska Then Exit Sub
                            PrgTemp_KnigStavki(FID)
                        End If
                        Me.Close()
                    Case "002003"
                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Deletes every Fin_Stav row whose tag equals the given FID, whatever its account or side. A
    ''' FID matching no rows deletes nothing and is not treated as an error.
    ''' </summary>
    Public Sub Delete_Nagol_Old(ByVal FistavFID As String)

        Dim SqlQuery As String = _
       " DELETE FROM Fin_Stav  WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"


        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            conn.Open()
            With cmd
                .CommandText = SqlQuery
                .Connection = conn
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
        Catch ex As Exception
            ' The error is shown and recorded in brisenje_Greska, which the caller checks before
            ' reposting.
            MsgBox(ex.ToString)
            brisenje_Greska = True
        End Try

    End Sub
End Class
