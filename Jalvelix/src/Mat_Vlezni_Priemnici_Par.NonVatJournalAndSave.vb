' Turns an entered incoming invoice into journal lines in the fin_stav table, and saves or
' replaces the invoice when the continue button is clicked. The click handler validates the form
' with kontrollo_Stavki, creates a new FID, writes the document record, builds the journal through
' one of two posting routines chosen by DDVMK, then calls PrgTemp_KnigStavki with the same FID and
' closes the form. Each journal line goes through Nalog_stavka on its own connection, so lines
' already written stay in the table if a later one fails. Because every line carries the FID, an
' update first deletes the old lines by OldFID and then writes new ones. Failures pass between
' methods through the nalog_Greska and brisenje_Greska flags, which the handler resets before each
' use.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by the click handler to choose krijo_Nalog_DDVMK or krijo_Nalog_NoDDVMK. The two
    ''' branches otherwise run the same steps.
    ''' </summary>
    Private DDVMK As Boolean
    ''' <summary>
    ''' Set by krijo_Nalog_NoDDVMK to the month of the invoice date, 1 to 12, and used as the order
    ''' number on every line of that journal.
    ''' </summary>
    Private BR_NALOG As Integer
    ''' <summary>
    ''' Key of the current save, created by Krijo_FID. It is written into Fin_Stav_pershkrim on each
    ''' journal line, and that column is what Delete_Nagol_Old matches on.
    ''' </summary>
    Private FID As String
    ''' <summary>
    ''' Set by Delete_Nagol_Old when the delete throws. The update branch resets it just before the
    ''' delete and stops if it is set.
    ''' </summary>
    Private brisenje_Greska As Boolean
    ''' <summary>
    ''' Set by Nalog_stavka on a failed insert. Later calls then skip their insert, and the click
    ''' handler checks it before calling PrgTemp_KnigStavki and closing.
    ''' </summary>
    Private nalog_Greska As Boolean


    Public Sub krijo_Nalog_NoDDVMK()

        'ova go zema datumot vo datum format
        Dim d_datum As Date = cmb_data.Value
        ' The description written on every line of this journal: the invoice number, with a prefix
        ' that depends on whether the invoice was paid in cash.
        Dim tts As String

        If chk_Plateno_Kesh.Checked = True Then
            tts = "Фискална - " & txt_fakturabr.Text
        Else
            tts = "Фактура - " & txt_fakturabr.Text
        End If

        'brojot na nalog
        BR_NALOG = d_datum.Month()

        ' With the setting at 0, the supplier code itself is the account. Otherwise the account
        ' comes from cmb_Analitika and the supplier goes into the sub-analytic column. The
        ' cash-payment block repeats the same choice.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            ' Every line gets the month's last day as order date and the invoice date as entry
            ' date. For example, an invoice dated on a day in a 30-day month gets day 30 as its
            ' order date. Only the supplier lines carry the due date from cmb_datado.
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, cmb_Dobavuvac.Value, tts, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, "")
        Else
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, cmb_Analitika.Value, tts, txt_IznosFaktura.Value, "P", FID, cmb_datado.Value, cmb_Dobavuvac.Value)

        End If

        ' The full invoice total is credited to the supplier, and the amount without tax is
        ' debited to the chosen service account.
        Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, cmb_usluga.Value, tts, txt_Nab_VredBezDDV.Value, "D", FID, "", "")

        ' An interest line is written only when an interest account is chosen and the interest
        ' amount is not zero.
        If cmb_Kamata.Value = Nothing Then
        Else
            If txt_kamata.Value = 0 Then
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, cmb_Kamata.Value, tts, txt_kamata.Value, "D", FID, "", "")
            End If
        End If
        ' For a cash-paid invoice, the supplier is debited with the same total it was credited
        ' with, and the fixed account 145900 takes the matching credit. The supplier's balance for
        ' this invoice therefore nets to zero.
        If chk_Plateno_Kesh.Checked = True Then
            If My.Settings.Prg_Fin_Subanalitika = 0 Then

                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, cmb_Dobavuvac.Value, tts, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, "")
            Else
                Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, cmb_Analitika.Value, tts, txt_IznosFaktura.Value, "D", FID, cmb_datado.Value, cmb_Dobavuvac.Value)
            End If
            Nalog_stavka(220, "Влезни Фактури", BR_NALOG, krijo_Dita_Fund(d_datum), d_datum, "145900", tts, txt_IznosFaktura.Value, "P", FID, "", "")
        End If



    End Sub


    Public Sub Nalog_stavka(ByVal tipnal As Integer, ByVal tipnalemri As String, ByVal brnal As Integer, ByVal datumnal As Date, ByVal datumevd As Date, ByVal konto As String, ByVal Opis As String, ByVal iznos As Double, ByVal DP As String, Fidi As String, ByVal datumvaluta As String, ByVal Analitika As String)

        ' Each line is written on its own connection. An error here is shown in a message box and
        ' recorded in nalog_Greska; the lines after it are then not written, and the click handler
        ' stops before the form closes.
        If nalog_Greska Then Exit Sub
        Try
        Using MyConnection As New MySqlConnection(My.Settings.DBConnStr)
            Dim MyCommand As New MySqlCommand

        Dim q As String = "INSERT INTO fin_stav ( " _
                            & "Fin_Stav_tip_nal_ID, " _
                            & "Fin_Stav_tip_nal_emri,  " _
                            & "Fin_Stav_Br_nalog, " _
                            & "Fin_Stav_Nr_rend, " _
                            & "Fin_Stav_Datum_nal,  " _
                            & "Fin_Stav_Datum_evid, " _
                            & "Fin_Stav_KonPlan_Anal_ID, " _
                            & "Fin_Stav_Opis, " _
                            & "Fin_Stav_Dolzi, " _
                            & "Fin_Stav_Pobaruva, " _
                            & "Fin_Stav_Iznos,  " _
                            & "Fin_Stav_DP, " _
                            & "Fin_Stav_pershkrim, " _
                            & "Fin_Stav_User_ID, " _
                            & "Fin_Stav_Datetime,  " _
                            & "Fin_Stav_DatumValuta, " _
                            & "Fin_Stav_SubAnal  " _
                             & " )  VALUES ( " _
                             & " @Fin_Stav_tip_nal_ID, " _
                            & "@Fin_Stav_tip_nal_emri,  " _
                            & "@Fin_Stav_Br_nalog, " _
                            & "@Fin_Stav_Nr_rend, " _
                            & "@Fin_Stav_Datum_nal,  " _
                            & "@Fin_Stav_Datum_evid, " _
                            & "@Fin_Stav_KonPlan_Anal_ID, " _
                            & "@Fin_Stav_Opis, " _
                            & "@Fin_Stav_Dolzi, " _
                            & "@Fin_Stav_Pobaruva, " _
                            & "@Fin_Stav_Iznos,  " _
                            & "@Fin_Stav_DP, " _
                             & "@Fin_Stav_pershkrim, " _
                            & "@Fin_Stav_User_ID, " _
                             & "@Fin_Stav_Datetime ,  " _
                             & "@Fin_Stav_DatumValuta, " _
                             & "@Fin_Stav_SubAnal  " _
                            & ") "
            Dim dolziznos As Double
        Dim pobaruvaSmos As Double
        ' Under Option Compare Text, a lower-case d or p also matches. Any other DP value leaves
        ' both columns at the Double default of 0, while Fin_Stav_Iznos still gets the full
        ' amount.
        If DP = "D" Then
            dolziznos = iznos
            pobaruvaSmos = 0

        ElseIf DP = "P" Then
            dolziznos = 0
            pobaruvaSmos = iznos
        End If
        Dim d_Datumvaluta As DateTime
        Dim datumvalutaOk As Boolean
        Dim datumvalutaStr As String

        ' The debit lines pass an empty string, which fails to parse, so for them datumvalutaStr
        ' stays Nothing. A parsable value is stored as text in yyyy-MM-dd form.
        datumvalutaOk = DateTime.TryParse(datumvaluta, d_Datumvaluta)
        If datumvalutaOk = True Then
            d_Datumvaluta = datumvaluta
            datumvalutaStr = Format(d_Datumvaluta, "yyyy-MM-dd")
        Else
            datumvalutaStr = Nothing


        End If


            MyConnection.Open()

            With MyCommand
                .CommandText = q
                .Connection = MyConnection

                .Parameters.AddWithValue("@Fin_Stav_tip_nal_ID", tipnal)
                .Parameters.AddWithValue("@Fin_Stav_tip_nal_emri", tipnalemri)
                .Parameters.AddWithValue("@Fin_Stav_Br_nalog", brnal)
            ' The row number is always written as 0 here; nothing in this method numbers the
            ' lines.
            .Parameters.AddWithValue("@Fin_Stav_Nr_rend", 0)
            .Parameters.AddWithValue("@Fin_Stav_Datum_nal", datumnal)
            .Parameters.AddWithValue("@Fin_Stav_Datum_evid", datumevd)
            .Parameters.AddWithValue("@Fin_Stav_KonPlan_Anal_ID", konto)
            .Parameters.AddWithValue("@Fin_Stav_Opis", Opis)
            .Parameters.AddWithValue("@Fin_Stav_Dolzi", dolziznos)
            .Parameters.AddWithValue("@Fin_Stav_Pobaruva", pobaruvaSmos)
            .Parameters.AddWithValue("@Fin_Stav_Iznos", iznos)
            .Parameters.AddWithValue("@Fin_Stav_DP", DP)
                ' Fidi receives the FID, which ties this line to its document so that
                ' Delete_Nagol_Old can remove the lines together.
                .Parameters.AddWithValue("@Fin_Stav_pershkrim", Fidi)

                .Parameters.AddWithValue("@Fin_Stav_User_ID", My.Settings.App_user_id)
                ' Only the current date goes into this column. The format drops the time of day.
                .Parameters.AddWithValue("@Fin_Stav_Datetime", Format(Now, "yyyy-MM-dd"))
            .Parameters.AddWithValue("@Fin_Stav_DatumValuta", datumvalutaStr)
            .Parameters.AddWithValue("@Fin_Stav_SubAnal", Analitika)
            .ExecuteNonQuery()
        End With
        MyConnection.Close()
        End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            nalog_Greska = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns the last day of MyDate's month at midnight. For example, any day in February of a
    ''' leap year gives the 29th, and any day in April gives the 30th.
    ''' </summary>
    Function krijo_Dita_Fund(ByVal MyDate As Date) As Date
        Dim MyDaysInMonth As Integer
        MyDaysInMonth = DateTime.DaysInMonth(MyDate.Year, MyDate.Month)
        Dim ClosingDate As DateTime
        ClosingDate = New DateTime(MyDate.Year, MyDate.Month, MyDaysInMonth)
        krijo_Dita_Fund = ClosingDate
    End Function


    ''' <summary>
    ''' Checks the fields in a fixed order and returns False at the first one that fails. That field
    ''' is coloured LightSalmon, and the fields after it keep whatever colour they had before. A
    ''' field that passes is reset to white.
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


        ' The supplier value must be numeric as well as present; otherwise the same field is
        ' marked even though it is filled in.
        If IsNumeric(cmb_Dobavuvac.Value) Then
            cmb_Dobavuvac.Appearance.BackColor = Color.White
        Else
            cmb_Dobavuvac.Appearance.BackColor = Color.LightSalmon
            Return False
        End If

        If txt_fakturabr.Text = Nothing Then
            txt_fakturabr.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_fakturabr.Appearance.BackColor = Color.White
        End If

        ' Only an amount of exactly 0 is rejected, so a negative total passes.
        If txt_IznosFaktura.Value = 0 Then
            txt_IznosFaktura.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_IznosFaktura.Appearance.BackColor = Color.White
        End If

        'kontrola za EDB ili SJ vo zavisnost od toa kako ke bide postaveno 
        If My.Settings.Firma_EdbMK = 1 Then
            ' The breakdown check runs only when Firma_EdbMK is 1 and chk_dob is unchecked.
            If chk_dob.Checked = True Then

            Else

                ' The seven amount fields must add up exactly to the invoice total. For example,
                ' 100 and 18 with the other fields at 0 pass a total of 118; a total of 118.01
                ' marks all seven fields.
                If txt_Pren_DDV_5.Value + txt_Pren_DDV18.Value + txt_Pren_DDV_10.Value + txt_Osn_0.Value + txt_Osn_10.Value + txt_Osn_5.Value + txt_Osn_18.Value = txt_IznosFaktura.Value Then

                    txt_IznosFaktura.Appearance.BackColor = Color.White
                    txt_Pren_DDV_5.Appearance.BackColor = Color.White
                    txt_Pren_DDV_10.Appearance.BackColor = Color.White
                    txt_Pren_DDV18.Appearance.BackColor = Color.White
                    txt_Osn_5.Appearance.BackColor = Color.White
                    txt_Osn_10.Appearance.BackColor = Color.White
                    txt_Osn_18.Appearance.BackColor = Color.White
                    txt_Osn_0.Appearance.BackColor = Color.White

                Else
                    txt_Pren_DDV_5.Appearance.BackColor = Color.LightSalmon
                    txt_Pren_DDV18.Appearance.BackColor = Color.LightSalmon
                    txt_Pren_DDV_10.Appearance.BackColor = Color.LightSalmon
                    txt_Osn_5.Appearance.BackColor = Color.LightSalmon
                    txt_Osn_10.Appearance.BackColor = Color.LightSalmon
                    txt_Osn_18.Appearance.BackColor = Color.LightSalmon
                    txt_Osn_0.Appearance.BackColor = Color.LightSalmon
                    Return False

                End If
            End If
        End If


        Return True

    End Function

    ''' <summary>
    ''' The save runs only for document type 000005. Type 002005, or any other type, does nothing
    ''' and leaves the form open.
    ''' </summary>
    Private Sub btn_prodolzi_Click(sender As System.Object, e As System.EventArgs) Handles btn_prodolzi.Click
        'kontrolira dali postojat osnovnipodatoci zaso novo vnesuvanje 
        If kontrollo_Stavki() = True Then
        Else
            ' The warning is shown in the language returned by _gjuha. Any language other than mk,
            ' sq or tr falls back to the mk text.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", vbCritical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", vbCritical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", vbCritical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", vbCritical, "ВНИМАНИЕ !!!")
            End If

            cmb_usluga.Focus()
            Return
        End If
        ' Cleared here so that an error from an earlier click does not make Nalog_stavka skip
        ' every line of this save.
        nalog_Greska = False
        ' llojforme decides between writing a new document and replacing the lines of an existing
        ' one. Any other value does nothing.
        Select Case llojforme
            Case "insert"
                Dim Usluga As String = ""

                If cmb_usluga.Value = Nothing Then

                Else
                    Usluga = cmb_usluga.Value
                End If
                Select Case cmb_vrsta_Dok.Value


                    Case "000005" 'Tipi Faktur - Primka

                        If DDVMK = True Then
                            ' A new FID is created before the document record is written, so the
                            ' document and all of its journal lines share the same key.
                            FID = Krijo_FID()

                            If chk_dob.Checked = True Then
                                incizo_Fin_Dok_Usluga(Usluga, txt_BrDok.Value, "V", FID, "0", 1)

                            Else
                                incizo_Fin_Dok_Usluga(Usluga, txt_BrDok.Value, "V", FID, "0", 0)

                            End If
                            krijo_Nalog_DDVMK()
                            If nalog_Greska Then Exit Sub

                            ' Runs only after every journal line was written without error, and
                            ' uses the same FID.
                            PrgTemp_KnigStavki(FID)

                        Else

                            FID = Krijo_FID()
                            If chk_dob.Checked = True Then
                                incizo_Fin_Dok_Usluga(Usluga, txt_BrDok.Value, "V", FID, "0", 1)

                            Else
                                incizo_Fin_Dok_Usluga(Usluga, txt_BrDok.Value, "V", FID, "0", 0)

                            End If


                            krijo_Nalog_NoDDVMK()
                            If nalog_Greska Then Exit Sub

                            PrgTemp_KnigStavki(FID)

                        End If


                        ' The form closes only after the document and its postings are written.
                        ' An error in the document's record does not stop the close; a refused
                        ' posting line stops the save above and leaves the form open.
                        Me.Close()

                    Case "002005" 'Tipi na Faktura - Fakura

                End Select

            Case "update"
                Dim Usluga As String = ""

                If cmb_usluga.Value = Nothing Then

                Else
                    Usluga = cmb_usluga.Value
                End If
                Select Case cmb_vrsta_Dok.Value
                    Case "000005"
                        'kontrolira dali e vo pitanje edb ili sj 

                        If DDVMK = True Then
                            brisenje_Greska = False
                            ' The old lines are removed by OldFID before the new FID is created,
                            ' so the replacement journal is written under a new key. If the delete
                            ' fails, the method stops before the document is updated.
                            Delete_Nagol_Old(OldFID)
                            If brisenje_Greska Then Exit Sub
                            FID = Krijo_FID()
                            If chk_dob.Checked = True Then
                                ' Here cmb_usluga.Value is passed directly rather than the Usluga
                                ' string prepared above. chk_dob again selects the last argument,
                                ' 1 or 0.
                                update_Fin_Dok_DDVMK(cmb_usluga.Value, FID, BrDok, Dok_ID, 1)

                            Else
                                update_Fin_Dok_DDVMK(cmb_usluga.Value, FID, BrDok, Dok_ID, 0)

                            End If
                            krijo_Nalog_DDVMK()
                            If nalog_Greska Then Exit Sub

                            PrgTemp_KnigStavki(FID)

                        Else


                            brisenje_Greska = False
                            Delete_Nagol_Old(OldFID)
                            If brisenje_Greska Then Exit Sub

                            FID = Krijo_FID()

                            If chk_dob.Checked = True Then
                                update_Fin_Dok_DDVMK(cmb_usluga.Value, FID, BrDok, Dok_ID, 1)

                            Else
                                update_Fin_Dok_DDVMK(cmb_usluga.Value, FID, BrDok, Dok_ID, 0)

                            End If
                            krijo_Nalog_NoDDVMK()
                            If nalog_Greska Then Exit Sub

                            PrgTemp_KnigStavki(FID)

                        End If

                        ' Reached only when neither the delete nor any posting set its error flag.
                        Me.Close()

                    Case "002005"

                End Select
        End Select


    End Sub

   

    ''' <summary>
    ''' Removes every fin_stav row whose Fin_Stav_pershkrim equals the given FID, which means the
    ''' whole journal of one document in a single statement. A FID with no lines deletes nothing and
    ''' is not treated as an error.
    ''' </summary>
    Public Sub Delete_Nagol_Old(ByVal FistavFID As String)
        Dim Upit As String = " DELETE FROM Fin_Stav " _
                & " WHERE Fin_Stav_pershkrim=@Fin_Stav_pershkrim"
        Dim MyCommand As New MySqlCommand
        Dim MyConnection As MySqlConnection = Nothing
        Try
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyConnection.Open()

            With MyCommand
                .CommandText = Upit
                .Connection = MyConnection

                .Parameters.AddWithValue("@Fin_Stav_pershkrim", FistavFID)

                .ExecuteNonQuery()
            End With
            MyConnection.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            brisenje_Greska = True
        Finally
            ' The connection is disposed in Finally, so it is released whether the delete succeeds
            ' or throws.
            If MyConnection IsNot Nothing Then MyConnection.Dispose()
        End Try

    End Sub


End Class
