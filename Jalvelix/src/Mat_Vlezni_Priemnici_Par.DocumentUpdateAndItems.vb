' Maintains the header of an incoming materials document. On load it makes sure mat_findok has the
' VAT-breakdown columns, defaults the date to today and runs Fillimi_Formes. The items button
' checks the input with kontrollo_Stavki, copies every header control into a
' Mat_Vlezni_Priemnici_Stavki dialog and closes this form once the dialog returns.
' update_Fin_Dok_DDVMK writes the same controls back into one existing mat_findok row, while
' mbush_cmb_Transport fills the transport account combo. Option Compare Text makes string
' comparisons here case-insensitive, so an llojforme of "insert" takes the "Insert" case and a
' _gjuha result of "MK" matches "mk".
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win

Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Overwrites every listed column of the mat_findok row whose Mat_FinDok_ID equals dokID,
    ''' mostly from the form's current controls. The document number, FID, KontoPr2 value and
    ''' DobDDVMK flag come from the caller. If no row has that ID, the UPDATE affects zero rows and
    ''' nothing reports it. Any exception is shown in a message box and swallowed, so the caller
    ''' cannot tell a failed save from a successful one.
    ''' </summary>
    Public Sub update_Fin_Dok_DDVMK(ByVal pro3 As String, ByVal FIDB As String, ByVal BR_DOK As Integer, ByVal dokID As Integer, ByVal dobDDVMK As Byte)
        Dim Sqlcon As MySqlConnection = Nothing
        Try

            Sqlcon = New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlcmd As New MySqlCommand
            Dim Strsql As String
            ' The cash-paid checkbox is stored as a byte, 1 when checked and 0 otherwise, to match
            ' the flag column.
            Dim Platenokesh As Byte = 0

            If chk_Plateno_Kesh.Checked = True Then
                Platenokesh = 1
            Else
                Platenokesh = 0
            End If


            ' Every @name in this SET list needs a matching AddWithValue below, and an unmatched
            ' placeholder makes the command fail when it runs. Parameters bind by name, so the
            ' order of the AddWithValue calls does not have to follow the column order.
            Strsql = "UPDATE mat_findok SET   " & _
                    "Mat_FinDok_TipDok=@Mat_FinDok_TipDok, Mat_FinDok_BrDok=@Mat_FinDok_BrDok, Mat_FinDok_DataDok=@Mat_FinDok_DataDok, " & _
                    "Mat_FinDok_Stavki=@Mat_FinDok_Stavki, " & _
                    " Mat_FinDok_KontoPr2=@Mat_FinDok_KontoPr2, Mat_FinDok_Dobavuvac=@Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez=@Mat_FinDok_BrFakturaVlez, " & _
                    " Mat_FinDok_Dena=@Mat_FinDok_Dena, " & _
                    " Mat_FinDok_IznosSoDDV=@Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV=@Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV=@Mat_FinDok_Iznos18DDV, " & _
                    " Mat_FinDok_IznosBezDDV=@Mat_FinDok_IznosBezDDV, " & _
                    "  Mat_FinDok_FID=@Mat_FinDok_FID, " & _
                    "Mat_FinDok_Kamata_Konto=@Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma=@Mat_FinDok_Kamata_Suma, " & _
                    " Mat_FinDok_DevTransFra=@Mat_FinDok_DevTransFra, Mat_FinDok_DevTransKonto=@Mat_FinDok_DevTransKonto, Mat_FinDok_DevTransIznos=@Mat_FinDok_DevTransIznos, " & _
                    " Mat_FinDok_DevOsigFra=@Mat_FinDok_DevOsigFra, Mat_FinDok_DevOsigKonto=@Mat_FinDok_DevOsigKonto, Mat_FinDok_DevOsigIznos=@Mat_FinDok_DevOsigIznos, " & _
                    " Mat_FinDok_DevDrugoFra=@Mat_FinDok_DevDrugoFra, Mat_FinDok_DevDrugoKonto=@Mat_FinDok_DevDrugoKonto, Mat_FinDok_DevDrugoIznos=@Mat_FinDok_DevDrugoIznos, " & _
                    " Mat_FinDok_Trans_DDV5=@Mat_FinDok_Trans_DDV5, Mat_FinDok_Trans_DDV18=@Mat_FinDok_Trans_DDV18, " & _
                    "Mat_FinDok_Orig_DDV5=@Mat_FinDok_Orig_DDV5, Mat_FinDok_Orig_DDV18=@Mat_FinDok_Orig_DDV18," & _
                    " Mat_FinDok_Drugo_DDV5=@Mat_FinDok_Drugo_DDV5, Mat_FinDok_Drugo_DDV18=@Mat_FinDok_Drugo_DDV18, " & _
                    "Mat_FinDok_669=@Mat_FinDok_669, " & _
                    " Mat_FinDok_5_Marza=@Mat_FinDok_5_Marza," & _
                    " Mat_FinDok_18_Marza=@Mat_FinDok_18_Marza," & _
                    " Mat_FinDok_DobDDVMK=@Mat_FinDok_DobDDVMK," & _
                    " Mat_FinDok_Analitika=@Mat_FinDok_Analitika," & _
                    " Mat_FinDok_PlatenoKesh=@Mat_FinDok_PlatenoKesh," & _
                    " Mat_FinDok_Iznos10DDV=@Mat_FinDok_Iznos10DDV," & _
                    " Mat_FinDok_Osn0=@Mat_FinDok_Osn0," & _
                    " Mat_FinDok_Osn10=@Mat_FinDok_Osn10   " & _
                    " WHERE Mat_FinDok_ID=@Mat_FinDok_ID  "

            Sqlcon.Open()
            With sqlcmd
                .CommandText = Strsql
                .Connection = Sqlcon

                .Parameters.AddWithValue("@Mat_FinDok_TipDok", cmb_vrsta_Dok.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", BR_DOK)
                ' The date goes in as a year-month-day text string, so the value does not depend
                ' on the machine's regional date format.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Format(cmb_data.Value, "yyyy-MM-dd"))
                ' The items counter is reset to 0 on every header update.
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", 0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", pro3)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", cmb_Dobavuvac.Value)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", txt_fakturabr.Text)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", txt_rokplacanje.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", txt_IznosFaktura.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", txt_Pren_DDV_5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", txt_Pren_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", txt_Nab_VredBezDDV.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Konto", cmb_Kamata.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Suma", txt_kamata.Value)
                .Parameters.AddWithValue("@Mat_FinDok_FID", FIDB)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransFra", txt_transport_brdok.Text)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransKonto", cmb_transport.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransIznos", txt_transport_Iznos.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigFra", txt_osig_brfakture.Text)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigKonto", cmb_osiguruvanje.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigIznos", txt_Osig_Iznos.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoFra", txt_drugo_brdok.Text)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoKonto", cmb_Drugo.Value)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoIznos", txt_drugo_iznos.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV5", txt_Transport_DDV5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV18", txt_Transport_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV5", txt_Osig_Iznos_DDV5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV18", txt_Osig_Iznos_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV5", txt_drugo_iznos_DDV5.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV18", txt_drugo_iznos_DDV18.Value)
                .Parameters.AddWithValue("@Mat_FinDok_669", txt_669vk.Value)
                .Parameters.AddWithValue("@Mat_FinDok_5_Marza", txt_6695.Value)
                .Parameters.AddWithValue("@Mat_FinDok_18_Marza", txt_66918.Value)
                ' The WHERE key is added among the SET values, which works because binding is by
                ' name.
                .Parameters.AddWithValue("@Mat_FinDok_ID", dokID)
                ' This flag comes from the caller's argument rather than from chk_dob, unlike the
                ' value btn_stavki passes to the items form.
                .Parameters.AddWithValue("@Mat_FinDok_DobDDVMK", dobDDVMK)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika", cmb_Analitika.Value)
                .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", Platenokesh)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", txt_Pren_DDV_10.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn0", txt_Osn_0.Value)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", txt_Osn_10.Value)

                .ExecuteNonQuery()

            End With

            ' Closing here and again in Finally is harmless, because Close on an already closed
            ' connection does nothing.
            Sqlcon.Close()

        Catch myerror As Exception
            ' The whole exception text, including the stack trace, is shown to the user.
            MsgBox(myerror.ToString)
        Finally
            If Sqlcon IsNot Nothing Then Sqlcon.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub btn_otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_otkazi.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' All seven columns ensured here are ones that update_Fin_Dok_DDVMK writes, so they are
    ''' created before any save from this form can run. The call that sets up the add-column
    ''' procedure runs ahead of them.
    ''' </summary>
    Private Sub Mat_Vlezni_Priemnici_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Funkcionet_Perbashketa.krijo_Proceduren_AddColumnUnlessExists()

        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Trans_DDV5", "double  DEFAULT '0'")
        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Trans_DDV18", "double  DEFAULT '0'")
        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Orig_DDV5", "double  DEFAULT '0'")
        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Orig_DDV18", "double  DEFAULT '0'")
        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Drugo_DDV5", "double  DEFAULT '0'")
        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Drugo_DDV18", "double  DEFAULT '0'")
        Funkcionet_Perbashketa.Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_DobDDVMK", "int(11)  DEFAULT '0'")

        ' Keeps the current font family and takes only the size from the program settings,
        ' converted to Single.
        Me.Font = New Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        ' The date is set before Fillimi_Formes runs, so any value that routine assigns to
        ' cmb_data replaces today's date.
        cmb_data.Value = Now.Date
        Fillimi_Formes()

    End Sub

    ''' <summary>
    ''' If the check fails, it shows a localized warning and returns focus to the service combo. If
    ''' it passes, it opens the items form in the current mode and then closes this header form.
    ''' </summary>
    Private Sub btn_stavki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_stavki.Click


        If kontrollo_Stavki() = False Then

            ' _gjuha is called again for each branch. Any language other than sq or tr, including
            ' an empty one, gets the same Macedonian text as "mk".
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat ", MsgBoxStyle.Critical, "KUJDES !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                MsgBox("Verileri Kontrol Edin ", MsgBoxStyle.Critical, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги Податоците ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            End If

            cmb_usluga.Focus()
        Else
            ' A mode other than Insert or Update matches neither case, so nothing opens and this
            ' form stays open.
            Select Case llojforme
                Case "Insert"
                    ' In insert mode the items form receives all header values but no document
                    ' number, ID or old FID.
                    Dim new_Pri_Stavki As New Mat_Vlezni_Priemnici_Stavki

                    new_Pri_Stavki.llojforme = "Insert"
                    new_Pri_Stavki.TipDok = cmb_vrsta_Dok.Value
                    new_Pri_Stavki.Pr1 = cmb_usluga.Value
                    new_Pri_Stavki.Usluga = cmb_Kamata.Value
                    new_Pri_Stavki.Kamata = CDbl(txt_kamata.Value)
                    new_Pri_Stavki.dobavuvac = cmb_Dobavuvac.Value
                    new_Pri_Stavki.FakturaBr = txt_fakturabr.Text
                    new_Pri_Stavki.FakturasoDDV = txt_IznosFaktura.Value
                    new_Pri_Stavki.FakturabezDDV = txt_Nab_VredBezDDV.Value
                    new_Pri_Stavki.Prenesen5DDV = txt_Pren_DDV_5.Value
                    new_Pri_Stavki.Prenesen18DDV = txt_Pren_DDV18.Value
                    ' Only interest and the 18% and 5% bases are converted with CDbl. The other
                    ' amounts are passed as the controls' Value objects.
                    new_Pri_Stavki.PrenOSN18DDV = CDbl(txt_Osn_18.Value)
                    new_Pri_Stavki.PrenOSN5DDV = CDbl(txt_Osn_5.Value)
                    new_Pri_Stavki.Datanal = cmb_data.Value
                    new_Pri_Stavki.Par_Rok = txt_rokplacanje.Value
                    new_Pri_Stavki.Par_TransportBrdok = txt_transport_brdok.Text
                    new_Pri_Stavki.Par_TransportKonto = cmb_transport.Value
                    new_Pri_Stavki.Par_TransportIznos = txt_transport_Iznos.Value
                    new_Pri_Stavki.Par_TransportIznos_DDV18 = txt_Transport_DDV18.Value
                    new_Pri_Stavki.Par_TransportIznos_DDV5 = txt_Transport_DDV5.Value
                    new_Pri_Stavki.Par_OsigBrdok = txt_osig_brfakture.Text
                    new_Pri_Stavki.Par_OsigKonto = cmb_osiguruvanje.Value
                    new_Pri_Stavki.Par_OsigIznos = txt_Osig_Iznos.Value
                    new_Pri_Stavki.Par_OsigIznos_DDV18 = txt_Osig_Iznos_DDV18.Value
                    new_Pri_Stavki.Par_OsigIznos_DDV5 = txt_Osig_Iznos_DDV5.Value
                    new_Pri_Stavki.Par_DrugoBrDok = txt_drugo_brdok.Text
                    new_Pri_Stavki.Par_DrugoKonto = cmb_Drugo.Value
                    new_Pri_Stavki.Par_DrugoIznos = txt_drugo_iznos.Value
                    new_Pri_Stavki.Par_DrugoIznos_DDV18 = txt_drugo_iznos_DDV18.Value
                    new_Pri_Stavki.Par_DrugoIznos_DDV5 = txt_drugo_iznos_DDV5.Value
                    new_Pri_Stavki.Prenesen10DDV = txt_Pren_DDV_10.Value
                    new_Pri_Stavki.PrenOSN0DDV = txt_Osn_0.Value
                    new_Pri_Stavki.PrenOSN10DDV = txt_Osn_10.Value


                    ' Both checkboxes are passed as 1/0 flags, the same encoding
                    ' update_Fin_Dok_DDVMK stores.
                    If chk_Plateno_Kesh.Checked = True Then
                        new_Pri_Stavki.Par_PlatenoKesh = 1
                    Else
                        new_Pri_Stavki.Par_PlatenoKesh = 0
                    End If

                    If chk_dob.Checked = True Then
                        new_Pri_Stavki.Par_DobDDVMK = 1
                    Else
                        new_Pri_Stavki.Par_DobDDVMK = 0
                    End If


                    new_Pri_Stavki.Par_Analitika = cmb_Analitika.Value

                    ' ShowDialog blocks until the items form closes. This form then closes
                    ' whatever the dialog's outcome, so reopening the header means starting it
                    ' again.
                    new_Pri_Stavki.ShowDialog()
                    Me.Close()

                Case "Update"

                    ' Update mode copies the same fields as insert mode, plus the identifiers of
                    ' the document being edited.
                    Dim new_Pri_Stavki As New Mat_Vlezni_Priemnici_Stavki

                    new_Pri_Stavki.llojforme = "Update"
                    new_Pri_Stavki.TipDok = cmb_vrsta_Dok.Value
                    new_Pri_Stavki.Pr1 = cmb_usluga.Value
                    new_Pri_Stavki.Usluga = cmb_Kamata.Value
                    new_Pri_Stavki.Kamata = CDbl(txt_kamata.Value)
                    new_Pri_Stavki.dobavuvac = cmb_Dobavuvac.Value
                    new_Pri_Stavki.FakturaBr = txt_fakturabr.Text
                    new_Pri_Stavki.FakturasoDDV = txt_IznosFaktura.Value
                    new_Pri_Stavki.FakturabezDDV = txt_Nab_VredBezDDV.Value
                    new_Pri_Stavki.Prenesen5DDV = txt_Pren_DDV_5.Value
                    new_Pri_Stavki.Prenesen18DDV = txt_Pren_DDV18.Value
                    new_Pri_Stavki.PrenOSN18DDV = CDbl(txt_Osn_18.Value)
                    new_Pri_Stavki.PrenOSN5DDV = CDbl(txt_Osn_5.Value)
                    new_Pri_Stavki.Datanal = cmb_data.Value
                    ' BrDok, Dok_ID and OldFID are form fields that identify the existing
                    ' document. They must already hold that document's values before this button
                    ' is pressed in update mode.
                    new_Pri_Stavki.BrDokUpdate = BrDok
                    new_Pri_Stavki.BrDokUpdateID = Dok_ID
                    new_Pri_Stavki.Par_Rok = txt_rokplacanje.Value
                    new_Pri_Stavki.Par_TransportBrdok = txt_transport_brdok.Text
                    new_Pri_Stavki.Par_TransportKonto = cmb_transport.Value
                    new_Pri_Stavki.Par_TransportIznos = txt_transport_Iznos.Value
                    new_Pri_Stavki.Par_TransportIznos_DDV18 = txt_Transport_DDV18.Value
                    new_Pri_Stavki.Par_TransportIznos_DDV5 = txt_Transport_DDV5.Value
                    new_Pri_Stavki.Par_OsigBrdok = txt_osig_brfakture.Text
                    new_Pri_Stavki.Par_OsigKonto = cmb_osiguruvanje.Value
                    new_Pri_Stavki.Par_OsigIznos = txt_Osig_Iznos.Value
                    new_Pri_Stavki.Par_OsigIznos_DDV18 = txt_Osig_Iznos_DDV18.Value
                    new_Pri_Stavki.Par_OsigIznos_DDV5 = txt_Osig_Iznos_DDV5.Value
                    new_Pri_Stavki.Par_DrugoBrDok = txt_drugo_brdok.Text
                    new_Pri_Stavki.Par_DrugoKonto = cmb_Drugo.Value
                    new_Pri_Stavki.Par_DrugoIznos = txt_drugo_iznos.Value
                    new_Pri_Stavki.Par_DrugoIznos_DDV18 = txt_drugo_iznos_DDV18.Value
                    new_Pri_Stavki.Par_DrugoIznos_DDV5 = txt_drugo_iznos_DDV5.Value
                    new_Pri_Stavki.Par_Old_FID = OldFID
                    new_Pri_Stavki.Prenesen10DDV = txt_Pren_DDV_10.Value
                    new_Pri_Stavki.PrenOSN0DDV = txt_Osn_0.Value
                    new_Pri_Stavki.PrenOSN10DDV = txt_Osn_10.Value


                    If chk_Plateno_Kesh.Checked = True Then
                        new_Pri_Stavki.Par_PlatenoKesh = 1
                    Else
                        new_Pri_Stavki.Par_PlatenoKesh = 0
                    End If

                    If chk_dob.Checked = True Then
                        new_Pri_Stavki.Par_DobDDVMK = 1
                    Else
                        new_Pri_Stavki.Par_DobDDVMK = 0
                    End If


                    new_Pri_Stavki.Par_Analitika = cmb_Analitika.Value

                    new_Pri_Stavki.ShowDialog()
                    Me.Close()

            End Select

        End If

    End Sub

    ''' <summary>
    ''' The editor button clears the selection by setting Value to Nothing. The same pattern is used
    ''' for the supplier and interest combos below.
    ''' </summary>
    Private Sub cmb_usluga_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_usluga.EditorButtonClick

        cmb_usluga.Value = Nothing

    End Sub

    Private Sub cmb_Dobavuvac_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Dobavuvac.EditorButtonClick

        cmb_Dobavuvac.Value = Nothing

    End Sub

    Private Sub cmb_Kamata_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_Kamata.EditorButtonClick
        cmb_Kamata.Value = Nothing

    End Sub

    ''' <summary>
    ''' Loads the accounts that the transport combo offers and binds them, showing only the combined
    ''' "code - name" column.
    ''' </summary>
    Public Sub mbush_cmb_Transport()

        Dim strsql As String

        ' When the setting is 0, it lists analytical accounts whose code starts with 220, 1009 or
        ' 102. For example, 2201 matches and 1001 does not.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            strsql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' OR konplan_anal.Anal_konto like '1009%' OR konplan_anal.Anal_konto like '102%'"

        Else

            ' Otherwise it lists clients, aliasing the subaccount as Anal_konto so that both
            ' queries return the same three column names. Clients with a NULL Klient_KD are
            ' excluded too, because <> against NULL is never true in SQL.
            strsql = "  SELECT klient.Klient_Konto_Sub as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient  WHERE klient.Klient_KD <> 'R' "

        End If

        Dim Maticen_iznos As New DataSet

        Dim Sqlcon_Maticen_iznos As MySqlConnection = Nothing
        Try

            Sqlcon_Maticen_iznos = New MySqlConnection(My.Settings.DBConnStr)
            Sqlcon_Maticen_iznos.Open()

            Dim da_Maticen_izn As MySqlDataAdapter
            Dim Sqlcmd_Maticen_iznos As New MySqlCommand

            Maticen_iznos.Clear()
            da_Maticen_izn = New MySqlDataAdapter(strsql, Sqlcon_Maticen_iznos)
            ' The result is loaded into a table named TABELA inside the local DataSet.
            da_Maticen_izn.Fill(Maticen_iznos, "TABELA")
            Sqlcon_Maticen_iznos.Close()

        Catch myerror As Exception
            MsgBox(myerror.ToString)
            Exit Sub
        Finally
            If Sqlcon_Maticen_iznos IsNot Nothing Then Sqlcon_Maticen_iznos.Close()
        End Try

        ' The binding runs only after the query has succeeded. After a failure the sub returns
        ' from the Catch.
        cmb_transport.DataSource = Maticen_iznos

        cmb_transport.DataMember = ""

        cmb_transport.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        cmb_transport.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        ' The combo's Value is the account code. update_Fin_Dok_DDVMK saves that code as
        ' DevTransKonto, and btn_stavki passes it as Par_TransportKonto.
        cmb_transport.ValueMember = "Anal_konto"

        cmb_transport.DisplayMember = "EMRI"

        cmb_transport.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Hiding columns by position relies on both queries returning Anal_konto, Anal_Emri and
        ' EMRI in that order. Reordering a SELECT would hide the wrong columns.
        cmb_transport.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_transport.DisplayLayout.Bands(0).Columns(1).Hidden = True
        ' Only the EMRI column stays visible, widened to 450 and given a Macedonian caption.
        cmb_transport.DisplayLayout.Bands(0).Columns(2).Width = 450

        cmb_transport.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        cmb_transport.MaxDropDownItems = 20

        ' The column name passed here must match the EMRI alias used as the DisplayMember.
        Dim ComboFilter As New IComboFilter(cmb_transport, "EMRI")

    End Sub

End Class
