' Saves a goods-receipt or price-list form: validates it, writes its item rows and, depending on
' the form type, posts ledger entries, runs a cash-payment dialog or builds a financial order
' before closing the form. Btn_Snimi_Click is the entry point and chooses between the note path
' and _SNIMI, which dispatches on Par_llojFormulari. Each row is stored through
' Insert_Incizo_Stavki, and entries are keyed by NewFID. Old entries under Par_OldFid are removed
' before new ones are written. Option Compare Text makes every string comparison here, including
' the Select Case labels and the language checks, case-insensitive.
Option Compare Text

Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.Management
Imports MySql.Data.MySqlClient
Imports ecr
Imports System.Xml.Serialization
Imports Infragistics.Win.UltraWinGrid
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Infragistics.Win
Imports DunaComputers.Fiscal.Razvigorec

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the save path in _SNIMI; Par_TipDok "663130" is tested before it in the click
    ''' handler.
    ''' </summary>
    ''' <summary>
    ''' FID whose earlier ledger entries and financial order are deleted before this save writes new
    ''' ones.
    ''' </summary>

    Public Sub Insert_Incizo_Stavki(ByVal pr1 As String, ByVal pr2 As String, ByVal pr3 As String, ByVal brdok As Integer, ByVal tipdokID As String, _
                                     ByVal dob As String, ByVal brfakt As String, ByVal osn5 As Double, ByVal osn18 As Double, ByVal osn0 As Double, _
                                     ByVal S_data As Date, ByVal IN_Rbr As Integer, ByVal IN_Sifra As String, ByVal IN_EdMera As String,
                                     ByVal IN_Kol As Double, ByVal IN_KCenaBezDDV As Double, ByVal IN_KCenaSoDDV As Double, ByVal IN_KRabatPos As Double,
                                     ByVal IN_KRabatDen As Double, ByVal IN_KEdinCenBezDDV As Double, ByVal IN_KEdinCenaSoDDV As Double,
                                     ByVal IN_KIznosBezDDV As Double, ByVal IN_KIznosSoDDV As Double, ByVal IN_KEdinDDVVlez As Double, ByVal IN_KIznosDDVVlez As Double, ByVal IN_DDVStapka As Double,
                                     ByVal IN_MarzaPer As Double, ByVal IN_MarzaDen As Double, ByVal IN_PCenaBezDDV As Double, ByVal IN_PCenaSoDDV As Double,
                                     ByVal IN_PIznosSoDDV As Double, ByVal IN_PDDVEdinIzlez As Double, ByVal IN_PDDVIznosIzlez As Double, ByVal IN_FID As String,
                                     ByVal IN_VI As Char, ByVal IN_User As String, ByVal IN_DataTimeRec As Date,
                                     ByVal Mat_Oprema As Byte, ByVal Mat_Uslugi As Byte, ByVal IN_Rokdena As Integer, ByVal dataora As String, ByVal IN_Plateno As Byte,
                                     ByVal IN_DobDDV As Byte, ByVal IN_EmriART As String, ByVal IN_Troshak As Double, ByVal _Merena_Kolicina As Double, ByVal _Proc_Kalo As Double, ByVal _Klient_ID As Integer,
                                     ByVal Mat_ST_IN_KVkupTrosak As Double, ByVal DataPLateno As Date, ByVal DDVinfo5 As Double, ByVal DDVinfo10 As Double, ByVal DDVinfo18 As Double)


        ' Any exception from opening the connection, building the command or executing the insert
        ' reaches the Catch below, so one failed row never leaves a half-configured command
        ' behind.
        Try
            ' A new connection is opened and disposed for every row, so each call is
            ' self-contained and the caller need not hold a connection across a loop of rows.
            Using Conn As New MySqlConnection(My.Settings.DBConnStr)
            Using command As New MySqlCommand
            Dim strSQL As String

            ' A single-row INSERT in which each column is matched by a same-named parameter.
            ' Adding a column means adding it to the column list, the VALUES list and the
            ' AddWithValue calls in the same position.
            strSQL = "INSERT INTO mat_stavki_in ( " &
                     "Mat_ST_IN_TipDok, " &
                     "Mat_ST_IN_Pr1, " &
                     "Mat_ST_IN_Pr2, " &
                     "Mat_ST_IN_Pr3, " &
                     "Mat_ST_IN_Dobavuvac,  " &
                     "Mat_ST_IN_BrDok, " &
                     "Mat_ST_IN_BrFaktura, " &
                     "Mat_ST_IN_Osnovica5, " &
                     "Mat_ST_IN_Osnovica18, " &
                     "Mat_ST_IN_Osnovica0,  " &
                     "Mat_ST_IN_Datum, " &
                     "Mat_ST_IN_Rbr, " &
                     "Mat_ST_IN_Sifra, " &
                     "Mat_ST_IN_EdMera, " &
                     "Mat_ST_IN_Kol, " &
                     "Mat_ST_IN_KCenaBezDDV,  " &
                     "Mat_ST_IN_KCenaSoDDV, " &
                     "Mat_ST_IN_KRabatPos, " &
                     "Mat_ST_IN_KRabatDen, " &
                     "Mat_ST_IN_KEdinCenBezDDV,  " &
                     "Mat_ST_IN_KEdinCenaSoDDV,  " &
                     "Mat_ST_IN_KIznosBezDDV, " &
                     "Mat_ST_IN_KIznosSoDDV, " &
                     "Mat_ST_IN_KEdinDDVVlez, " &
                     "Mat_ST_IN_KIznosDDVVlez, " &
                     "Mat_ST_IN_DDVStapka,  " &
                     "Mat_ST_IN_MarzaPer, " &
                     "Mat_ST_IN_MarzaDen, " &
                     "Mat_ST_IN_PCenaBezDDV, " &
                     "Mat_ST_IN_PCenaSoDDV, " &
                     "Mat_ST_IN_PIznosSoDDV,  " &
                     "Mat_ST_IN_PDDVEdinIzlez, " &
                     "Mat_ST_IN_PDDVIznosIzlez, " &
                     "Mat_ST_IN_FID, " &
                     "Mat_ST_IN_VI, " &
                     "Mat_ST_IN_User, " &
                     "Mat_ST_IN_DataTimeRec, " &
                     "Mat_ST_IN_Oprema, " &
                     "Mat_St_In_Usluga, " &
                     "Mat_ST_IN_RokPlac, " &
                     "Mat_ST_IN_Plateno, " &
                     "Mat_ST_IN_DobDDV, " &
                     "Mat_ST_IN_EmriArt, " &
                     "Mat_ST_IN_Troshoci, " &
                     "Mat_ST_IN_Merena_Kolicina, " &
                     "Mat_ST_IN_Proc_Kalo, " &
                     "Mat_ST_IN_Klient_ID, " &
                     "Mat_ST_IN_KVkupTrosak, " &
                     "Mat_ST_IN_DatumPLateno,  " &
                     "Mat_ST_IN_infoDDV5, " &
                     "Mat_ST_IN_infoDDV10, " &
                     "Mat_ST_IN_infoDDV18  " &
                     ")  " &
                     "VALUES (  " &
                     "@Mat_ST_IN_TipDok, " &
                     "@Mat_ST_IN_Pr1, " &
                     "@Mat_ST_IN_Pr2, " &
                     "@Mat_ST_IN_Pr3, " &
                     "@Mat_ST_IN_Dobavuvac,  " &
                     "@Mat_ST_IN_BrDok, " &
                     "@Mat_ST_IN_BrFaktura, " &
                     "@Mat_ST_IN_Osnovica5, " &
                     "@Mat_ST_IN_Osnovica18, " &
                     "@Mat_ST_IN_Osnovica0,  " &
                     "@Mat_ST_IN_Datum, " &
                     "@Mat_ST_IN_Rbr, " &
                     "@Mat_ST_IN_Sifra, " &
                     "@Mat_ST_IN_EdMera, " &
                     "@Mat_ST_IN_Kol, " &
                     "@Mat_ST_IN_KCenaBezDDV,  " &
                     "@Mat_ST_IN_KCenaSoDDV, " &
                     "@Mat_ST_IN_KRabatPos, " &
                     "@Mat_ST_IN_KRabatDen, " &
                     "@Mat_ST_IN_KEdinCenBezDDV,  " &
                     "@Mat_ST_IN_KEdinCenaSoDDV,  " &
                     "@Mat_ST_IN_KIznosBezDDV, " &
                     "@Mat_ST_IN_KIznosSoDDV, " &
                     "@Mat_ST_IN_KEdinDDVVlez, " &
                     "@Mat_ST_IN_KIznosDDVVlez, " &
                     "@Mat_ST_IN_DDVStapka,  " &
                     "@Mat_ST_IN_MarzaPer, " &
                     "@Mat_ST_IN_MarzaDen, " &
                     "@Mat_ST_IN_PCenaBezDDV, " &
                     "@Mat_ST_IN_PCenaSoDDV, " &
                     "@Mat_ST_IN_PIznosSoDDV,  " &
                     "@Mat_ST_IN_PDDVEdinIzlez, " &
                     "@Mat_ST_IN_PDDVIznosIzlez, " &
                     "@Mat_ST_IN_FID, " &
                     "@Mat_ST_IN_VI, " &
                     "@Mat_ST_IN_User, " &
                     "@Mat_ST_IN_DataTimeRec, " &
                     "@Mat_ST_IN_Oprema, " &
                     "@Mat_St_In_Usluga, " &
                     "@Mat_ST_IN_RokPlac, " &
                     "@Mat_ST_IN_Plateno, " &
                     "@Mat_ST_IN_DobDDV, " &
                     "@Mat_ST_IN_EmriArt, " &
                     "@Mat_ST_IN_Troshoci, " &
                     "@Mat_ST_IN_Merena_Kolicina, " &
                     "@Mat_ST_IN_Proc_Kalo, " &
                     "@Mat_ST_IN_Klient_ID, " &
                     "@Mat_ST_IN_KVkupTrosak , " &
                     "@Mat_ST_IN_DatumPLateno,  " &
                     "@Mat_ST_IN_infoDDV5, " &
                     "@Mat_ST_IN_infoDDV10, " &
                     "@Mat_ST_IN_infoDDV18  ) "



            ' The connection is opened only after the SQL text is complete, which keeps it open no
            ' longer than the command needs.
            Conn.Open()
            With command
                .CommandText = strSQL
                .Connection = Conn


                .Parameters.AddWithValue("@Mat_ST_IN_TipDok", tipdokID)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr1", pr1)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr2", pr2)
                .Parameters.AddWithValue("@Mat_ST_IN_Pr3", pr3)
                .Parameters.AddWithValue("@Mat_ST_IN_Dobavuvac", dob)
                .Parameters.AddWithValue("@Mat_ST_IN_BrDok", brdok)
                .Parameters.AddWithValue("@Mat_ST_IN_BrFaktura", brfakt)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica5", osn5)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica18", osn18)
                .Parameters.AddWithValue("@Mat_ST_IN_Osnovica0", osn0)
                ' dataora is appended to the format pattern, not to the result, so it is read as
                ' further format codes. For example, "HH:mm:ss" turns the stored value into the
                ' date of S_data followed by its own time of day.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", IN_Kol)
                ' The purchase-side prices, discounts, amounts and VAT values from here on go
                ' through NUmDec2 with 4. Quantity, VAT rate and margin percent are bound as
                ' received.
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", NUmDec2(IN_KCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", NUmDec2(IN_KCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatPos", NUmDec2(IN_KRabatPos, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatDen", NUmDec2(IN_KRabatDen, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", NUmDec2(IN_KEdinCenBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenaSoDDV", NUmDec2(IN_KEdinCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", NUmDec2(IN_KIznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", NUmDec2(IN_KIznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinDDVVlez", NUmDec2(IN_KEdinDDVVlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosDDVVlez", NUmDec2(IN_KIznosDDVVlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_DDVStapka", IN_DDVStapka)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaPer", IN_MarzaPer)
                ' The margin amount goes through NUmDec2 with 4, while the margin percent on the
                ' line above does not.
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaDen", NUmDec2(IN_MarzaDen, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaBezDDV", NUmDec2(IN_PCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaSoDDV", NUmDec2(IN_PCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosSoDDV", NUmDec2(IN_PIznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVEdinIzlez", NUmDec2(IN_PDDVEdinIzlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVIznosIzlez", NUmDec2(IN_PDDVIznosIzlez, 4))
                .Parameters.AddWithValue("@Mat_ST_IN_FID", IN_FID)
                .Parameters.AddWithValue("@Mat_ST_IN_VI", IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", IN_User)
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", IN_DataTimeRec)
                .Parameters.AddWithValue("@Mat_ST_IN_Oprema", Mat_Oprema)
                .Parameters.AddWithValue("@Mat_St_In_Usluga", Mat_Uslugi)
                .Parameters.AddWithValue("@Mat_ST_IN_RokPlac", IN_Rokdena)
                .Parameters.AddWithValue("@Mat_ST_IN_Plateno", IN_Plateno)
                .Parameters.AddWithValue("@Mat_ST_IN_DobDDV", IN_DobDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_EmriArt", IN_EmriART)
                .Parameters.AddWithValue("@Mat_ST_IN_Troshoci", IN_Troshak)
                .Parameters.AddWithValue("@Mat_ST_IN_Merena_Kolicina", _Merena_Kolicina)
                .Parameters.AddWithValue("@Mat_ST_IN_Proc_Kalo", _Proc_Kalo)
                .Parameters.AddWithValue("@Mat_ST_IN_Klient_ID", _Klient_ID)
                .Parameters.AddWithValue("@Mat_ST_IN_KVkupTrosak", Mat_ST_IN_KVkupTrosak)
                ' Only the date part of DataPLateno is kept, so any time on the payment date is
                ' dropped, unlike Mat_ST_IN_Datum above.
                .Parameters.AddWithValue("@Mat_ST_IN_DatumPLateno", Format(DataPLateno, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Mat_ST_IN_infoDDV5", DDVinfo5)
                .Parameters.AddWithValue("@Mat_ST_IN_infoDDV10", DDVinfo10)
                .Parameters.AddWithValue("@Mat_ST_IN_infoDDV18", DDVinfo18)

                ' The result of ExecuteNonQuery is not checked, so an insert that succeeds without
                ' error is taken as written.
                .ExecuteNonQuery()

            End With


            ' Close is explicit, but the enclosing Using blocks dispose the connection and command
            ' in any case, including when an exception is rethrown.
            Conn.Close()
            End Using
            End Using

        Catch ex As Exception
            ' A failure is passed on to the caller, whose per-row Catch shows it; Incizo_BTN_F9
            ' then stops the save at this row.
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Builds an ID from the current local time as a 14-digit string of year, month, day, hours,
    ''' minutes and seconds by removing the dashes, space and colons from the formatted timestamp.
    ''' Two calls within the same second return the same value.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim ret As String
        ret = Now.ToString("yyyy-MM-dd HH:mm:ss")
        ret = ret.Replace("-", "")
        ret = ret.Replace(" ", "")
        ret = ret.Replace(":", "")
        Return ret
    End Function

    ''' <summary>
    ''' Stops at validation when Kontrollo fails. Otherwise it routes the note document type to its
    ''' own save and every other type to _SNIMI, followed by _NoKnig_FinStavki.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Snimi.Click
        If Kontrollo() = False Then
            ' The message is chosen by the language code from _gjuha. Any code other than mk, sq
            ' or tr gets the same text as mk.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox(" Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоците", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If
        Else

            ' The note type is tested first, so it never reaches _SNIMI or _NoKnig_FinStavki.
            If Par_TipDok = "663130" Then ' Vo slucaj da e kantelaska beleska
                _Snimi_Beleshka()
            Else
                _SNIMI()

                ' This runs after _SNIMI returns, which means after the matched branch has already
                ' called Me.Close.
                _NoKnig_FinStavki()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Order matters: the article price change is applied before the item rows are inserted, and
    ''' the form closes only after both have finished.
    ''' </summary>
    Public Sub _Snimi_Beleshka()
        Art_Ndrim_Cmim_Kant_Beelska()
        Incizo_BTN_F9_Kant_Beleska()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each recognised Par_llojFormulari value closes the form at the end of its branch. A value
    ''' matching no Case saves nothing and leaves the form open.
    ''' </summary>
    Public Sub _SNIMI()
        Select Case Par_llojFormulari
            Case "PLT"

                ' Prices are updated before the rows are written, as in the note and PriemOE
                ' paths.
                Art_Ndrim_Cmim()

                Incizo_BTN_F9()

                Dim pref As String
                pref = ""
                ' Reset before the cash dialog, so the test after ShowDialog does not see an
                ' amount left over from an earlier save in this form.
                _Iznos_Drugi = 0

                ' Earlier ledger entries for the previous FID on this account are removed before
                ' any new entry is posted, so a re-save does not duplicate the invoice in the
                ' ledger.
                Delete_Promet_Out_PLT(Par_OldFid, txt_PR1_konto.Text)


                ' A zero invoice total posts no ledger entry and opens no payment dialog.
                If txt_Iznos_Faktura_SoDDB.Value = 0 Then
                ElseIf plateno_Opt_Box.Value = 0 Then
                    'Neplateno

                    If Par_TipDok = "663010" Or Par_TipDok = "663020" Then
                        ' Types 663010 and 663020 get the "Priem :" prefix in the entry
                        ' description. Every other type gets "PLT :". The prefix is set only in
                        ' this unpaid branch, so in the paid branch below pref stays as
                        ' initialised and the description is the bare invoice number.
                        pref = "Priem :"
                    Else
                        pref = "PLT :"
                    End If

                    ' Unpaid invoice: a single entry of type "Z" on the invoice date, with 0 in
                    ' the first amount argument and the rounded invoice total in the second.
                    Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", cmb_Data.Value, txt_Br_Kalk.Value, pref & txt_Faktura_BR.Text, "P", 0, rumb(txt_Iznos_Faktura_SoDDB.Value), NewFID, My.Settings.App_user_id, Now(), txt_Rok.Value, "", Kupuvac_ID)
                Else

                    ' Paid invoice: a cash-register form is prepared as an "I" entry pre-filled
                    ' with the invoice total, customer, unit, type 663800, document number and
                    ' NewFID. It is then shown modally, so the code below waits until it is
                    ' closed.
                    Dim MatEX_Financii_Blagajna As New MatEX_Financii_Blagajna_Par
                    MatEX_Financii_Blagajna.Par_VI = "I"
                    MatEX_Financii_Blagajna.mbush_cmb_ProdaznoMesto()
                    MatEX_Financii_Blagajna.mbush_cmb_Klient()
                    MatEX_Financii_Blagajna.Par_OldFID = NewFID
                    MatEX_Financii_Blagajna.Par_Datum = Par_DatumPLateno
                    ' The amount is passed through NUmDec2 using the firm's configured decimal
                    ' count, not the fixed 4 used for stored rows.
                    MatEX_Financii_Blagajna.t_iznos.Value = NUmDec2(txt_Iznos_Faktura_SoDDB.Value, My.Settings.Firma_RumbDec)
                    MatEX_Financii_Blagajna.cmb_Kupuvac.Value = Kupuvac_ID
                    MatEX_Financii_Blagajna.Par_llojforme = "Insert"
                    MatEX_Financii_Blagajna.t_opis.Text = "Fakt.: " & txt_Faktura_BR.Text & " pl.K"
                    MatEX_Financii_Blagajna.cmb_OE.Value = txt_PR1_konto.Text
                    MatEX_Financii_Blagajna.cmb_tip.Value = "663800"
                    MatEX_Financii_Blagajna.Par_BrDok = txt_Br_Kalk.Value
                    MatEX_Financii_Blagajna.ShowDialog()

                    ' After the dialog, _Iznos_Drugi selects between one entry and two.
                    If _Iznos_Drugi = 0 Then
                        'mora da go turnam Glavniot vo kreditna promet zatoa sto se delumno isplateni pari 

                        Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "D", cmb_Data.Value, txt_Br_Kalk.Value, pref & txt_Faktura_BR.Text, "P", 0, rumb(txt_Iznos_Faktura_SoDDB.Value), NewFID, My.Settings.App_user_id, Now(), txt_Rok.Value, "", Kupuvac_ID)

                    Else
                        'Glaven Dolzen oposetnen
                        Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "D", Par_DatumPLateno, txt_Br_Kalk.Value, pref & txt_Faktura_BR.Text, "D", _Iznos_Drugi, 0, NewFID, My.Settings.App_user_id, Now(), txt_Rok.Value, "", Kupuvac_ID) 'Glaven Dolzen oposetnen


                        ' Besides the entry above, the full invoice total is still posted on the
                        ' invoice date. For example, with a total of 1000 and _Iznos_Drugi of 400,
                        ' the entries carry 400 on the payment date and 1000 on the invoice date,
                        ' and the 400 is also recorded as a payment against NewFID.
                        Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "D", cmb_Data.Value, txt_Br_Kalk.Value, pref & txt_Faktura_BR.Text, "P", 0, rumb(txt_Iznos_Faktura_SoDDB.Value), NewFID, My.Settings.App_user_id, Now(), txt_Rok.Value, "", Kupuvac_ID)

                        _Incizo_Uplata_Vlezna_Faktura(NewFID, NUmDec2(_Iznos_Drugi, My.Settings.Firma_RumbDec))
                    End If

                End If

                Me.Close()


            ' Online transfer only inserts through its own routine. It skips price updates and
            ' ledger posting.
            Case "ONLINEprenos" ' ZA PRENOSIT
                Incizo_BTN_F9_Prenos_Online()
                Me.Close()

            Case "StornoPLT"

                ' Unlike the PLT path, old entries are deleted before the rows are inserted, and
                ' article prices are not changed.
                Delete_Promet_Out_PLT(Par_OldFid, txt_PR1_konto.Text)

                Incizo_BTN_F9()


                If txt_Iznos_Faktura_SoDDB.Value = 0 Then
                Else
                    ' The reversal posts the invoice total with its sign flipped; a total of 1000
                    ' becomes -1000 on the same account pair. A zero total posts nothing.
                    Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Dob_Konto.Text, "Z", cmb_Data.Value, txt_Br_Kalk.Value, "PLT : " & txt_Faktura_BR.Text, "P", 0, (rumb(txt_Iznos_Faktura_SoDDB.Value) * -1), NewFID, My.Settings.App_user_id, Now(), txt_Rok.Value, "", Kupuvac_ID) 'Go storinra prethodniot PLT na sostinarsko Kreditiranje.
                End If

                Me.Close()

            Case "PriemOE"


                ' Receipt into a unit: prices are updated, rows are inserted, and a financial
                ' order is then built from them instead of direct ledger entries.
                Art_Ndrim_Cmim()

                Incizo_BTN_F9()
                _Krijo_Nalog()

                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Builds the financial order only when the Prg_Fin_Nalozi setting is 1. Otherwise this does
    ''' nothing, and PriemOE saves rows without an order.
    ''' </summary>
    Public Sub _Krijo_Nalog()
        'Novo go krije finansiskiot Nalog
        If My.Settings.Prg_Fin_Nalozi = 1 Then
            ' The order for the previous FID is deleted first, so a re-save replaces the order
            ' instead of adding a second one.
            Delete_Nagol_Old(Par_OldFid)
            dt_nalog_Fin_Mat = Krijo_DT_FinStavki_Per_MAT_FIN()
            ' Rows.Clear discards anything the builder returned, so the table holds only the rows
            ' added by the form-type routine below.
            dt_nalog_Fin_Mat.Rows.Clear()
            ' Only PriemOE fills the table. Any other form type reaching this point leaves it
            ' empty.
            Select Case Par_llojFormulari
                Case "PriemOE"
                    _Krijo_Fin_Nalog_PriemOE()
            End Select
            Dim Fin_List_Form As New Fin_NewLook_Stavki
            Fin_List_Form.Par_LlojForme = "Datatable"
            ' Shown modally, so the caller's Me.Close runs only after this order form is
            ' dismissed.
            Fin_List_Form.ShowDialog()
        End If

    End Sub


End Class
