' Validates an outgoing-invoice item form and saves it. It writes line-item rows into
' mat_stavki_Out, posts the invoice total through Promet_Incizo, and sums the stored rows back
' into shared fields. Saving goes through _F9, triggered by the Save button. _F9 runs Kontrollo
' first. Only if that passes does it call Incizo_BTN_F9, optionally Krijo_Nivelacija, then the
' ledger postings, and finally it closes the form. _Kthej_Shumat_Multi_Sipas_PRMESTO fills
' _Nab_Iznos_Bez_DDV, _Nab_Iznos_So_DDV and _Plan_Iznos for the rows under PrintFID. Par_llojForme
' and Par_TipDok, set on the form, decide the sign of postings and sums. Option Compare Text makes
' every = string comparison here case-insensitive.
Option Compare Text
Imports MySql.Data.MySqlClient

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form


#Region "Template dhe Funksioni"

    ''' <summary>
    ''' Read by _F9 to choose posting behaviour. "StornoUpdate" or "InsertStorno" post the total
    ''' negated, "Mesecno" posts nothing, and any other value posts the total as is. Because of
    ''' Option Compare Text, "mesecno" matches as well.
    ''' </summary>
    Property Par_llojForme As String
    ''' <summary>
    ''' Read by _Kthej_Shumat_Multi_Sipas_PRMESTO. When it equals "663552", the code _F9 uses for
    ''' storno postings, the two net sums are stored negated while the plan sum keeps its sign.
    ''' </summary>
    Property Par_TipDok As String
#End Region


#Region "Funksionet"
    ''' <summary>
    ''' Inserts one row into mat_stavki_Out on a connection of its own. Each argument feeds exactly
    ''' one column. Any error is shown in a message box and swallowed, so the caller gets no signal
    ''' that the row was not written.
    ''' </summary>
    Sub Insert_Incizo_Stavki(Out_ProdMesto As String, Out_Kupuvac As String, Out_TipDok As String, Out_Datum As Date, Out_Rok As Integer, Out_DatumDO As Date, Out_BrDok As Integer, Out_BrFakt As String,
                             Out_Clen32 As Integer, Out_Rbr As Integer, Out_Sifra As String, Out_Naziv As String, Out_EdMera As String, Out_Kolicina As Double, Out_CenaBezDDV As Double, Out_CenaSoDDV As Double,
                             Out_RabatPos As Double, Out_RabatDen As Double, Out_ProCenaBezDDV As Double, Out_ProCenaSoDDV As Double, Out_IznosBezDDV As Double, Out_IznosSoDDV As Double, Out_PresDDV As Double,
                             Out_Usluga As Double, Out_DDVStapka As Double, Out_FID As String, Out_User As Integer, Out_DateTimeRec As Date, dataora As String, Opisi As String, ArtOpis As String, GUI As String, analitic As String,
                             PaketKol As Double, Mat_Stavki_Out_Kir_Firma As String, Mat_Stavki_Out_Kir_Adresa As String, Mat_Stavki_Out_Kir_Mesto As String, Mat_Stavki_Out_Firma_Ziro As String,
                             Mat_Stavki_Out_Firma_Deponent As String, Mat_Stavki_Out_Firma_DeponentKir As String, Mat_Stavki_Out_Klient_Kir As String, Mat_Stavki_Out_Klient_Kir_Adresa As String,
                             Mat_Stavki_Out_Klient_Kir_Mesto As String, Mat_Stavki_Out_PP30_CelDoznaka As String, Mat_Stavki_Out_PP30_Iznos As String, Mat_Stavki_Out_Klient_Emri As String, Mat_Stavki_Out_Klient_Adresa As String,
                             Mat_Stavki_Out_Klient_Mesto As String, Potpisnik As String, Mesec As Integer, godina As Integer, KlientiID As Integer, komercialist As String, Out_FakturaOPIS As String, DevCena As Double,
                             DevIznos As Double, DevKurs As Double, DevValuta As String, Out_Serija As String, Out_RokUpot As String, plan_Cena As Double, plan_Iznos As Double,
                             Klient_ID As Integer, MultiOE As Integer, SubKupuvac As String, Mat_Stavki_Out_Nab_Cena_BezDDV As Double, Mat_Stavki_Out_Nab_Cena_SoDDV As Double)

        ' Declared outside the Try so the Finally block can dispose it. The Nothing check there
        ' covers a failure in the constructor itself.
        Dim DBConnection2 As MySqlConnection = Nothing
        Try
            'Incizo ne Dokument
            DBConnection2 = New MySqlConnection(My.Settings.DBConnStr)
            Dim MySqlCommand2 As New MySqlCommand

            Dim Query As String
            ' The column list and the VALUES list must keep the same order and count. Adding a
            ' column needs a matching @name here and a matching AddWithValue below. The parameters
            ' bind by name, so the order of the AddWithValue calls does not matter.
            Query = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, " & _
                    " Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, " & _
                    " Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " & _
                    " Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " & _
                    " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, " & _
                    " Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID , Mat_Stavki_Out_Komercialist, Mat_Stavki_Out_Opis_Faktura, " & _
                    " Mat_Stavki_Out_Valuta, Mat_Stavki_Out_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, Mat_Stavki_Out_Plan_Cena, Mat_Stavki_Out_Plan_Iznos, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_MultiOE, Mat_Stavki_Out_KlientSub, Mat_Stavki_Out_Nab_Cena_BezDDV, Mat_Stavki_Out_Nab_Cena_SoDDV " & _
                    " )  VALUES (  @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO, " & _
                    " @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv, " & _
                    " @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen, " & _
                    " @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga, " & _
                    " @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Opis, @Mat_Stavki_Out_Art_Opis, @Mat_Stavki_Out_GUI, @Mat_Stavki_Out_Analitic, @Mat_Stavki_Out_PaketKol, " & _
                    " @Mat_Stavki_Out_Kir_Firma, @Mat_Stavki_Out_Kir_Adresa, @Mat_Stavki_Out_Kir_Mesto, @Mat_Stavki_Out_Firma_Ziro, @Mat_Stavki_Out_Firma_Deponent, @Mat_Stavki_Out_Firma_DeponentKir, @Mat_Stavki_Out_Klient_Kir, @Mat_Stavki_Out_Klient_Kir_Adresa, @Mat_Stavki_Out_Klient_Kir_Mesto, @Mat_Stavki_Out_PP30_CelDoznaka, @Mat_Stavki_Out_PP30_Iznos, @Mat_Stavki_Out_Klient_Emri, @Mat_Stavki_Out_Klient_Adresa, @Mat_Stavki_Out_Klient_Mesto, @Mat_Stavki_Out_Potpisnik, @Mat_Stavki_Out_Mesec, @Mat_Stavki_Out_Godina, @Mat_Stavki_Out_KlientID , @Mat_Stavki_Out_Komercialist, @Mat_Stavki_Out_Opis_Faktura, " & _
                    " @Mat_Stavki_Out_Valuta, @Mat_Stavki_Out_Kurs, @Mat_Stavki_Out_Dev_Cena, @Mat_Stavki_Out_Dev_Iznos, @Mat_Stavki_Out_Col_Serija, @Mat_Stavki_Out_Col_Rok, @Mat_Stavki_Out_Plan_Cena, @Mat_Stavki_Out_Plan_Iznos, @Mat_Stavki_Out_Kupuvac_ID, @Mat_Stavki_Out_MultiOE, @Mat_Stavki_Out_KlientSub, @Mat_Stavki_Out_Nab_Cena_BezDDV, @Mat_Stavki_Out_Nab_Cena_SoDDV " & _
                    " ) "

            DBConnection2.Open()
            With MySqlCommand2
                .CommandText = Query
                .Connection = DBConnection2
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Out_Datum)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' dataora is appended to the format pattern itself, so its letters act as format
                ' specifiers. For example, "HH:mm:ss" yields "yyyy-MM-dd HH:mm:ss", which keeps
                ' the time of Out_DatumDO. This column is sent as text, while Datum and
                ' DateTimeRec are sent as Date values.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Format(Out_DatumDO, "yyyy-MM-dd " + dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                ' Quantity, prices, discounts, amounts, foreign-currency and plan values pass
                ' through NUmDec2 with 4. Usluga, DDVStapka, PaketKol, Kurs and the two Nab_Cena
                ' values are sent unchanged.
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", NUmDec2(Out_Kolicina, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", NUmDec2(Out_CenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", NUmDec2(Out_CenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", NUmDec2(Out_RabatPos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", NUmDec2(Out_RabatDen, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", NUmDec2(Out_ProCenaBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", NUmDec2(Out_ProCenaSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", NUmDec2(Out_IznosBezDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", NUmDec2(Out_IznosSoDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", NUmDec2(Out_PresDDV, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", ArtOpis)
                .Parameters.AddWithValue("@Mat_Stavki_Out_GUI", GUI)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Analitic", analitic)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PaketKol", PaketKol)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kir_Firma", Mat_Stavki_Out_Kir_Firma)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kir_Adresa", Mat_Stavki_Out_Kir_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kir_Mesto", Mat_Stavki_Out_Kir_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Firma_Ziro", Mat_Stavki_Out_Firma_Ziro)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Firma_Deponent", Mat_Stavki_Out_Firma_Deponent)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Firma_DeponentKir", Mat_Stavki_Out_Firma_DeponentKir)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Kir", Mat_Stavki_Out_Klient_Kir)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Kir_Adresa", Mat_Stavki_Out_Klient_Kir_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Kir_Mesto", Mat_Stavki_Out_Klient_Kir_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PP30_CelDoznaka", Mat_Stavki_Out_PP30_CelDoznaka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PP30_Iznos", Mat_Stavki_Out_PP30_Iznos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Emri", Mat_Stavki_Out_Klient_Emri)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Adresa", Mat_Stavki_Out_Klient_Adresa)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Klient_Mesto", Mat_Stavki_Out_Klient_Mesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Potpisnik", Potpisnik)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Mesec", Mesec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Godina", godina)
                ' KlientiID and Klient_ID are separate arguments for separate columns (KlientID
                ' and Kupuvac_ID below). Swapping them at a call site would still compile.
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientID", KlientiID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Komercialist", NotNull(Of String)(komercialist, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis_Faktura", NotNull(Of String)(Out_FakturaOPIS, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Valuta", DevValuta)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kurs", DevKurs)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Cena", NUmDec2(DevCena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Dev_Iznos", NUmDec2(DevIznos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Serija", NotNull(Of String)(Out_Serija, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Col_Rok", NotNull(Of String)(Out_RokUpot, ""))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Plan_Cena", NUmDec2(plan_Cena, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Plan_Iznos", NUmDec2(plan_Iznos, 4))
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac_ID", Klient_ID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_MultiOE", MultiOE)
                .Parameters.AddWithValue("@Mat_Stavki_Out_KlientSub", SubKupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_BezDDV", Mat_Stavki_Out_Nab_Cena_BezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Nab_Cena_SoDDV", Mat_Stavki_Out_Nab_Cena_SoDDV)
                ' Inserts a single row. The affected-row count is not checked.
                .ExecuteNonQuery()
            End With
            ' Reached only on success. On every path the Finally block disposes the connection.
            DBConnection2.Close()

        Catch ex As Exception
            ' The full exception text, stack included, is shown to the user, and the exception is
            ' not rethrown.
            MsgBox(ex.ToString)
        Finally
            If DBConnection2 IsNot Nothing Then DBConnection2.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the save sequence in a fixed order: validate, write the items, optionally level stock,
    ''' post to the ledger, then close. If validation fails, only a warning is shown and the form
    ''' stays open for correction.
    ''' </summary>
    Sub _F9()
        If Kontrollo() = False Then
            ' The message language comes from _gjuha(). "mk", "sq" and "tr" each have their own
            ' text, and any other code falls back to the "mk" text.
            If _gjuha() = "mk" Then
                MsgBox("Проверете ги внесените податоци .. ", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!")
            ElseIf _gjuha() = "sq" Then
                MsgBox("Kontrolloni të dhënat e dhëna .. ", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "KUJDES !!!")
            ElseIf _gjuha() = "tr" Then
                MsgBox("Girilen verileri kontrol edin.. ", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "DIKKAT !!!")
            Else
                MsgBox("Проверете ги внесените податоци .. ", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "ВНИМАНИЕ !!!")
            End If

        Else
            Dim Vraboten_Check As Byte
            If chkbox_clen32.Checked = True Then
                Vraboten_Check = 1
            Else
                Vraboten_Check = 0
            End If

            ' Runs before the postings, so the items are written even if a later step fails.
            ' Errors caught inside Promet_Incizo would not stop the form from closing.
            Incizo_BTN_F9()

            ' Krijo_Nivelacija runs only when the setting is exactly 1.
            If My.Settings.Prg_Kasa_Nivelacija = 1 Then
                Krijo_Nivelacija()
            End If

            ' The empty branches are intentional skips. A zero total, or a form type of "Mesecno",
            ' produces no ledger entries. The zero test comes first, so it wins even for a monthly
            ' form.
            If VV_Vkupno.Value = 0 Then
            ElseIf Par_llojForme = "Mesecno" Then
            Else
                ' Storno forms post the total times -1. A total of 1200 posts -1200 as the "D"
                ' amount of the first entry and -1200 as the "P" amount of the second. Only the
                ' first entry's code differs between the two branches ("663552" versus "663550");
                ' both second entries use "102550".
                If Par_llojForme = "StornoUpdate" Or Par_llojForme = "InsertStorno" Then
                    'Zavrshuvanje i Formirane na Naloze Promet i Saldo
                    Promet_Incizo("663552", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", cmb_DataOD.Value, txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", _
                     VV_Vkupno.Value * -1, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    ' The second entry uses _datatime for both of its date arguments. The first
                    ' uses cmb_DataOD.Value and Now.
                    Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", _
                                           0, VV_Vkupno.Value * -1, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                Else
                    'Zavrshuvanje i Formirane na Naloze Promet i Saldo
                    Promet_Incizo("663550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "Z", cmb_DataOD.Value, txt_Br_Dok.Value, "F-ra: " & txt_Faktura_BR.Text, "D", _
                                       VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, Now, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)
                    Promet_Incizo("102550", txt_PR1_konto.Text, txt_Kup_Konto.Text, "F", _datatime, txt_Br_Dok.Value, "F-ra.: " & txt_Faktura_BR.Text, "P", _
                                           0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime, txt_Rok_dena.Value, cmb_komercialist.Value, Fak_Kupuvac_ID)

                End If
            End If

            ' Reached on every path once validation has passed, whatever the total or form type.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sums the stored net, gross and plan amounts of PrintFID's rows into three form fields. It
    ''' filters by sales place, VAT rate and service flag. Both grouped columns are fixed by the
    ''' WHERE clause, so the query returns at most one row.
    ''' </summary>
    Sub _Kthej_Shumat_Multi_Sipas_PRMESTO(_PrMesto As String, _DDVStapka As Integer, _Usluga As Integer)
        ' The fields are zeroed before querying, so a connection or query failure leaves zeros
        ' rather than the previous results.
        _Nab_Iznos_Bez_DDV = 0
        _Nab_Iznos_So_DDV = 0
        _Plan_Iznos = 0

        ' _DDVStapka and _Usluga are integers written straight into the SQL text. For example, 18
        ' and 0 give "Mat_Stavki_Out_DDVStapka = 18 AND Mat_Stavki_Out_Usluga = 0". FID and
        ' PrMesto are bound as parameters.
        Dim _SQL As String = "SELECT SUM(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV), SUM(mat_stavki_out.Mat_Stavki_Out_IznosSoDDV),mat_stavki_out.Mat_Stavki_Out_DDVStapka,mat_stavki_out.Mat_Stavki_Out_Usluga,SUM(mat_stavki_out.Mat_Stavki_Out_Plan_Iznos ) " & _
                             " FROM	mat_stavki_out WHERE mat_stavki_out.Mat_Stavki_Out_FID = @FID and Mat_Stavki_Out_ProdMesto like @PrMesto " & _
                             " AND Mat_Stavki_Out_DDVStapka = " & _DDVStapka & " AND Mat_Stavki_Out_Usluga = " & _Usluga & " GROUP BY mat_stavki_out.Mat_Stavki_Out_DDVStapka, mat_stavki_out.Mat_Stavki_Out_Usluga; "
        Dim dt As DataTable = New DataTable
        Dim DBConnection2 As MySqlConnection = Nothing
        Try
            DBConnection2 = New MySqlConnection(My.Settings.DBConnStr)
            DBConnection2.Open()

            Dim MySqlCommand2 As New MySqlCommand(_SQL, DBConnection2)
            ' If(PrintFID, "") binds an empty string instead of Nothing when PrintFID is unset.
            MySqlCommand2.Parameters.AddWithValue("@FID", If(PrintFID, ""))
            ' The trailing % makes this a prefix match. "01" selects sales places "01", "012",
            ' "01A" and so on.
            MySqlCommand2.Parameters.AddWithValue("@PrMesto", _PrMesto & "%")
            Dim DBAdapter As MySqlDataAdapter
            dt.Clear()
            DBAdapter = New MySqlDataAdapter(MySqlCommand2)
            DBAdapter.Fill(dt)
            DBConnection2.Close()

            ' Only the first row is read, which is enough given the filters above.
            If dt.Rows.Count > 0 Then
                ' For example, a stored net sum of 500.25 becomes -500.25 for this document type,
                ' while a plan sum of 300 stays 300.
                If Par_TipDok = "663552" Then
                    ' CDbl keeps the decimal part of the sums. A NULL sum throws here, and the
                    ' error ends in the message box below.
                    _Nab_Iznos_Bez_DDV = CDbl(dt.Rows(0).Item(0)) * -1
                    _Nab_Iznos_So_DDV = CDbl(dt.Rows(0).Item(1)) * -1
                    _Plan_Iznos = CDbl(dt.Rows(0).Item(4))
                Else
                    _Nab_Iznos_Bez_DDV = CDbl(dt.Rows(0).Item(0))
                    _Nab_Iznos_So_DDV = CDbl(dt.Rows(0).Item(1))
                    _Plan_Iznos = CDbl(dt.Rows(0).Item(4))
                End If
            Else
                ' No matching rows means all three fields stay zero.
                _Nab_Iznos_Bez_DDV = 0
                _Nab_Iznos_So_DDV = 0
                _Plan_Iznos = 0
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            If DBConnection2 IsNot Nothing Then DBConnection2.Dispose()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Save simply delegates to _F9, so all validation and posting logic lives there.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click
        _F9()
    End Sub


    ''' <summary>
    ''' Returns False, and colours the offending cell LightSalmon, as soon as a grid cell shows
    ''' "Infinity", "NaN" or "-Infinity". Cells checked before it are reset to white, and later
    ''' cells keep their old colour. If the grid passes, the description length alone decides the
    ''' result.
    ''' </summary>
    Function Kontrollo() As Boolean
        Dim Text As String
        Dim KEKodLOK As Boolean = True
        For i = 0 To DG.Rows.Count - 1
            ' The last 18 columns are never checked. With 25 columns j runs 0 to 6, so seven
            ' columns are scanned. With 18 or fewer columns the inner loop does not run at all.
            For j = 0 To DG.Columns.Count - 19
                Text = NotNull(Of Object)(DG.Item(j, i).Value, "")
                ' Option Compare Text makes this case-insensitive, so "nan" or "infinity" also
                ' fail.
                If Text = "Infinity" Or Text = "NaN" Or Text = "-Infinity" Then
                    DG.Rows(i).Cells(j).Style.BackColor = Color.LightSalmon
                    KEKodLOK = False
                    Return False
                Else
                    DG.Rows(i).Cells(j).Style.BackColor = Color.White
                End If
            Next
        Next

        ' 99 characters passes and 100 fails, and the box is coloured to match.
        If txt_Opis.TextLength > 99 Then
            KEKodLOK = False
            txt_Opis.Appearance.BackColor = System.Drawing.Color.LightSalmon
        Else
            KEKodLOK = True
            txt_Opis.Appearance.BackColor = System.Drawing.Color.White
        End If

        Return KEKodLOK ' Vazna sam funkcija mora da vrakja vrednost za da ja izvrshi zacuvaju naredbata
    End Function
End Class
