Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.FormWindowState

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one of four SELECTs over mat_stavki_in for the current document and hands it to the
    ''' print form. The choice depends on Par_llojFormulari and the subanalytics setting. Every
    ''' query keeps only lines of this BrDok and TipDok where Mat_ST_IN_Oprema and Mat_St_In_Usluga
    ''' are zero. The Pr1 account, the year of cmb_Data and NewFID must also match. Rows come back
    ''' ordered by Mat_ST_IN_Rbr.
    ''' </summary>
    Sub print_Stavki()
        Dim s As String = ""
        ' The year of this date limits the lines to that calendar year, so the same BrDok in
        ' another year is not picked up. The same date goes to the print form as Par_Datumi.
        Dim Pom_date As Date = CDate(cmb_Data.Value)

        Dim PODGrupa_Faktura As String
        ' For "663444" the Pr1 filter uses the supplier account, and every other type uses the Pr1
        ' account. The same switch is repeated at the print form setup below, and the two must
        ' stay in step.
        If Par_TipDok = "663444" Then
            PODGrupa_Faktura = txt_Dob_Konto.Text
        Else
            PODGrupa_Faktura = txt_PR1_konto.Text
        End If
        ' Escaping only protects values that sit inside single quotes in the SQL text. If() turns
        ' Nothing into an empty string first, and an empty filter then matches only rows whose Pr1
        ' is empty.
        PODGrupa_Faktura = MySqlHelper.EscapeString(If(PODGrupa_Faktura, ""))
        Dim TipDok_Esc As String = MySqlHelper.EscapeString(If(Par_TipDok, ""))
        ' An unset NewFID becomes '' in the filter, so only lines stored with an empty FID are
        ' returned.
        Dim FID_Esc As String = MySqlHelper.EscapeString(If(NewFID, ""))
        ' Option Compare Text makes these comparisons ignore case, so "priemoe" also takes this
        ' branch. The same applies to the "663444" check.
        If Par_llojFormulari = "PriemOE" Or Par_llojFormulari = "ONLINEprenos" Then


            ' All four queries keep the anal_emri, art_emri and Klient_ZiroLlog1 aliases. Keep
            ' them in step whenever one query is edited.
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                ' Here the article name is a subquery, so a line with no art row is still printed
                ' with a NULL name. Klient_ZiroLlog1 is an empty constant because klient is not
                ' joined.
                s = " SELECT mat_stavki_in.Mat_Stavki_In_ID, " &
                        "mat_stavki_in.Mat_ST_IN_TipDok, " &
                        "mat_stavki_in.Mat_ST_IN_Pr1, " &
                        "mat_stavki_in.Mat_ST_IN_Pr2, " &
                        "mat_stavki_in.Mat_ST_IN_Pr3, " &
                        "mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
                        " mat_stavki_in.Mat_ST_IN_BrDok, " &
                        "mat_stavki_in.Mat_ST_IN_BrFaktura, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica5, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica18, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica0, " &
                        "mat_stavki_in.Mat_ST_IN_Datum, " &
                        " mat_stavki_in.Mat_ST_IN_Rbr, " &
                        "mat_stavki_in.Mat_ST_IN_Sifra, " &
                        "mat_stavki_in.Mat_ST_IN_EdMera, " &
                        "mat_stavki_in.Mat_ST_IN_Kol, " &
                        "mat_stavki_in.Mat_ST_IN_KCenaBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
                        " mat_stavki_in.Mat_ST_IN_KRabatPos, " &
                        "mat_stavki_in.Mat_ST_IN_KRabatDen, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
                        " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
                        " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, " &
                        "mat_stavki_in.Mat_ST_IN_DDVStapka, " &
                        "mat_stavki_in.Mat_ST_IN_MarzaPer, " &
                        "mat_stavki_in.Mat_ST_IN_MarzaDen, " &
                        " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PCenaSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PIznosSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " &
                        "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, " &
                        "mat_stavki_in.Mat_ST_IN_Oprema, " &
                        " mat_stavki_in.Mat_St_In_Usluga, " &
                        "mat_stavki_in.Mat_ST_IN_FID, " &
                        "mat_stavki_in.Mat_ST_IN_VI, " &
                        "mat_stavki_in.Mat_ST_IN_User, " &
                        "mat_stavki_in.Mat_ST_IN_DataTimeRec, " &
                        "(Select konplan_anal.Anal_Emri from konplan_anal WHERE  konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Dobavuvac) as anal_emri ,	(Select CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')) from art WHERE art.Art_NrIntern = Mat_ST_IN_Sifra) as art_emri, '' as Klient_ZiroLlog1 " &
                         " FROM 	mat_stavki_in  " &
                          " WHERE  (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok_Esc & "'  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & PODGrupa_Faktura & "'  AND YEAR(Mat_ST_IN_Datum) = '" & Pom_date.Year & "'  AND Mat_ST_IN_FID = '" & FID_Esc & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
            Else
                ' Under subanalytics the article comes through an INNER JOIN on art, so a line
                ' whose Sifra has no art row is dropped. The supplier name is taken from klient by
                ' Klient_Konto_Sub instead of konplan_anal.
                s = " SELECT mat_stavki_in.Mat_Stavki_In_ID, " &
                        "mat_stavki_in.Mat_ST_IN_TipDok, " &
                        "mat_stavki_in.Mat_ST_IN_Pr1, " &
                        "mat_stavki_in.Mat_ST_IN_Pr2, " &
                        "mat_stavki_in.Mat_ST_IN_Pr3, " &
                        "mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
                        " mat_stavki_in.Mat_ST_IN_BrDok, " &
                        "mat_stavki_in.Mat_ST_IN_BrFaktura, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica5, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica18, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica0, " &
                        "mat_stavki_in.Mat_ST_IN_Datum, " &
                        " mat_stavki_in.Mat_ST_IN_Rbr, " &
                        "mat_stavki_in.Mat_ST_IN_Sifra, " &
                        "mat_stavki_in.Mat_ST_IN_EdMera, " &
                        "mat_stavki_in.Mat_ST_IN_Kol, " &
                        "mat_stavki_in.Mat_ST_IN_KCenaBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
                        " mat_stavki_in.Mat_ST_IN_KRabatPos, " &
                        "mat_stavki_in.Mat_ST_IN_KRabatDen, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
                        " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
                        " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, " &
                        "mat_stavki_in.Mat_ST_IN_DDVStapka, " &
                        "mat_stavki_in.Mat_ST_IN_MarzaPer, " &
                        "mat_stavki_in.Mat_ST_IN_MarzaDen, " &
                        " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PCenaSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PIznosSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " &
                        "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, " &
                        "mat_stavki_in.Mat_ST_IN_Oprema, " &
                        " mat_stavki_in.Mat_St_In_Usluga, " &
                        "mat_stavki_in.Mat_ST_IN_FID, " &
                        "mat_stavki_in.Mat_ST_IN_VI, " &
                        "mat_stavki_in.Mat_ST_IN_User, " &
                        "mat_stavki_in.Mat_ST_IN_DataTimeRec, " &
                        "art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) as Art_Emri, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac) as Anal_Emri , '' as Klient_ZiroLlog1  FROM 	mat_stavki_in INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " &
                         " WHERE (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok_Esc & "'  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & PODGrupa_Faktura & "'   AND YEAR(Mat_ST_IN_Datum) = '" & Pom_date.Year & "' AND Mat_ST_IN_FID = '" & FID_Esc & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
            End If


        Else
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                ' The comma join to klient on Mat_ST_IN_Klient_ID keeps only lines that have a
                ' client row. In return it supplies the real Klient_ZiroLlog1 that the PriemOE and
                ' ONLINEprenos queries leave blank.
                s = " SELECT mat_stavki_in.Mat_Stavki_In_ID, " &
                        "mat_stavki_in.Mat_ST_IN_TipDok, " &
                        "mat_stavki_in.Mat_ST_IN_Pr1, " &
                        "mat_stavki_in.Mat_ST_IN_Pr2, " &
                        "mat_stavki_in.Mat_ST_IN_Pr3, " &
                        "mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
                        " mat_stavki_in.Mat_ST_IN_BrDok, " &
                        "mat_stavki_in.Mat_ST_IN_BrFaktura, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica5, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica18, " &
                        "mat_stavki_in.Mat_ST_IN_Osnovica0, " &
                        "mat_stavki_in.Mat_ST_IN_Datum, " &
                        " mat_stavki_in.Mat_ST_IN_Rbr, " &
                        "mat_stavki_in.Mat_ST_IN_Sifra, " &
                        "mat_stavki_in.Mat_ST_IN_EdMera, " &
                        "mat_stavki_in.Mat_ST_IN_Kol, " &
                        "mat_stavki_in.Mat_ST_IN_KCenaBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
                        " mat_stavki_in.Mat_ST_IN_KRabatPos, " &
                        "mat_stavki_in.Mat_ST_IN_KRabatDen, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
                        " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
                        " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, " &
                        "mat_stavki_in.Mat_ST_IN_DDVStapka, " &
                        "mat_stavki_in.Mat_ST_IN_MarzaPer, " &
                        "mat_stavki_in.Mat_ST_IN_MarzaDen, " &
                        " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PCenaSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PIznosSoDDV, " &
                        "mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " &
                        "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, " &
                        "mat_stavki_in.Mat_ST_IN_Oprema, " &
                        " mat_stavki_in.Mat_St_In_Usluga, " &
                        "mat_stavki_in.Mat_ST_IN_FID, " &
                        "mat_stavki_in.Mat_ST_IN_VI, " &
                        "mat_stavki_in.Mat_ST_IN_User, " &
                        "mat_stavki_in.Mat_ST_IN_DataTimeRec, " &
                        "(Select konplan_anal.Anal_Emri from konplan_anal WHERE  konplan_anal.Anal_konto = mat_stavki_in.Mat_ST_IN_Dobavuvac) as anal_emri ,	(Select CONCAT(art.Art_Emri, ' ', IFNULL(art.Art_Model,'')) from art WHERE art.Art_NrIntern = Mat_ST_IN_Sifra) as art_emri, Klient_ZiroLlog1 " &
                         " FROM 	mat_stavki_in, klient  " &
                           " WHERE  Mat_ST_IN_Klient_ID = Klient_ID AND (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok_Esc & "'  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & PODGrupa_Faktura & "'  AND YEAR(Mat_ST_IN_Datum) = '" & Pom_date.Year & "'  AND Mat_ST_IN_FID = '" & FID_Esc & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
            Else
                ' This branch needs a matching klient row through Mat_ST_IN_Klient_ID and a
                ' matching art row. A line that misses either is left out of the print.
                s = " SELECT mat_stavki_in.Mat_Stavki_In_ID, " &
                           "mat_stavki_in.Mat_ST_IN_TipDok, " &
                           "mat_stavki_in.Mat_ST_IN_Pr1, " &
                           "mat_stavki_in.Mat_ST_IN_Pr2, " &
                           "mat_stavki_in.Mat_ST_IN_Pr3, " &
                           "mat_stavki_in.Mat_ST_IN_Dobavuvac, " &
                           " mat_stavki_in.Mat_ST_IN_BrDok, " &
                           "mat_stavki_in.Mat_ST_IN_BrFaktura, " &
                           "mat_stavki_in.Mat_ST_IN_Osnovica5, " &
                           "mat_stavki_in.Mat_ST_IN_Osnovica18, " &
                           "mat_stavki_in.Mat_ST_IN_Osnovica0, " &
                           "mat_stavki_in.Mat_ST_IN_Datum, " &
                           " mat_stavki_in.Mat_ST_IN_Rbr, " &
                           "mat_stavki_in.Mat_ST_IN_Sifra, " &
                           "mat_stavki_in.Mat_ST_IN_EdMera, " &
                           "mat_stavki_in.Mat_ST_IN_Kol, " &
                           "mat_stavki_in.Mat_ST_IN_KCenaBezDDV, " &
                           "mat_stavki_in.Mat_ST_IN_KCenaSoDDV, " &
                           " mat_stavki_in.Mat_ST_IN_KRabatPos, " &
                           "mat_stavki_in.Mat_ST_IN_KRabatDen, " &
                           "mat_stavki_in.Mat_ST_IN_KEdinCenBezDDV, " &
                           "mat_stavki_in.Mat_ST_IN_KEdinCenaSoDDV, " &
                           "mat_stavki_in.Mat_ST_IN_KIznosBezDDV, " &
                           " mat_stavki_in.Mat_ST_IN_KIznosSoDDV, " &
                           "mat_stavki_in.Mat_ST_IN_KEdinDDVVlez, " &
                           " mat_stavki_in.Mat_ST_IN_KIznosDDVVlez, " &
                           "mat_stavki_in.Mat_ST_IN_DDVStapka, " &
                           "mat_stavki_in.Mat_ST_IN_MarzaPer, " &
                           "mat_stavki_in.Mat_ST_IN_MarzaDen, " &
                           " mat_stavki_in.Mat_ST_IN_PCenaBezDDV, " &
                           "mat_stavki_in.Mat_ST_IN_PCenaSoDDV, " &
                           "mat_stavki_in.Mat_ST_IN_PIznosSoDDV, " &
                           "mat_stavki_in.Mat_ST_IN_PDDVEdinIzlez, " &
                           "mat_stavki_in.Mat_ST_IN_PDDVIznosIzlez, " &
                           "mat_stavki_in.Mat_ST_IN_Oprema, " &
                           " mat_stavki_in.Mat_St_In_Usluga, " &
                           "mat_stavki_in.Mat_ST_IN_FID, " &
                           "mat_stavki_in.Mat_ST_IN_VI, " &
                           "mat_stavki_in.Mat_ST_IN_User, " &
                           "mat_stavki_in.Mat_ST_IN_DataTimeRec, " &
                           "art.Art_NrIntern, CONCAT(art.Art_Emri, ' ' , IFNULL(art.Art_Model,'')) as Art_Emri, (SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = mat_stavki_in.Mat_ST_IN_Dobavuvac) as Anal_Emri, klient.Klient_ZiroLlog1  FROM 	(mat_stavki_in, klient) INNER JOIN art ON mat_stavki_in.Mat_ST_IN_Sifra = art.Art_NrIntern  " &
                            " WHERE Mat_ST_IN_Klient_ID = Klient_ID AND (mat_stavki_in.Mat_ST_IN_BrDok = " & txt_Br_Kalk.Value.ToString & ") AND mat_stavki_in.Mat_ST_IN_TipDok = '" & TipDok_Esc & "'  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0  AND mat_stavki_in.Mat_ST_IN_Pr1 = '" & PODGrupa_Faktura & "'   AND YEAR(Mat_ST_IN_Datum) = '" & Pom_date.Year & "' AND Mat_ST_IN_FID = '" & FID_Esc & "' ORDER BY mat_stavki_in.Mat_ST_IN_Rbr ASC "
            End If
        End If


        Dim f As New Mat_VlezniFakt_Print_PLT_DDVMK
            f.PrintSQL = s
            f.TIP_DOK = Par_TipDok
            f.Par_FID = NewFID


            ' For "663444" the supplier fields become the sale place and Pr1 becomes the delivery
            ' place. Other types set only the sale place and leave the Dob fields untouched.
            If Par_TipDok = "663444" Then
                f.Par_Prod_mesto = txt_Dob_Konto.Text
                f.Par_ProdMestoEmri = txt_Dob_Emri.Text
                f.Par_Dob_mesto = txt_PR1_konto.Text
                f.Par_DobMestoEmri = txt_Pr1_Emri.Text
            Else
                f.Par_Prod_mesto = txt_PR1_konto.Text
                f.Par_ProdMestoEmri = txt_Pr1_Emri.Text
            End If


            ' CInt rounds a fractional value half to even, so 2.5 becomes 2. The SQL above uses
            ' the unrounded Value text.
            f.Br_DOK = CInt(txt_Br_Kalk.Value)
            f.Par_Datumi = Pom_date
            ' ShowDialog blocks this form until the print form is closed.
            f.ShowDialog()
      End Sub


    ''' <summary>
    ''' Asks before closing without saving. The text follows _gjuha: "sq" and "tr" get their own
    ''' wording, and "mk" and any other code get Macedonian.
    ''' </summary>
    Sub DILEXIT()
        Dim PORAKA_ As String = ""
        If Funkcionet_Perbashketa._gjuha() = "mk" Then
            PORAKA_ = "Дали сте сигурни да излезете без снимање на податоците"
        ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
            PORAKA_ = "Jeni të sigurët se dëshironi të dilni nga Dritarja pa inçizimin e të dhënave "
        ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
            PORAKA_ = "Verileri kaydetmeden çıkmak istediğinize emin misiniz? "
        Else
            PORAKA_ = "Дали сте сигурни да излезете без снимање на податоците"
        End If

        ' The title carries all three languages, so it reads the same whatever _gjuha returns.
        Dim result As DialogResult = MessageBox.Show(PORAKA_, "KUJDES  !!!   /   ВНИМАНИЕ !!!!    Dikkat !!!", MessageBoxButtons.YesNo)

        ' Only Yes closes the form. No leaves the form open with its data as it was.
        If result = DialogResult.Yes Then
            Me.Close()
        ElseIf result = DialogResult.No Then
        End If

    End Sub

    ''' <summary>
    ''' Cancel never closes directly. It always goes through the confirmation in DILEXIT.
    ''' </summary>
    Private Sub btn_Otkazi_Click(sender As System.Object, e As System.EventArgs) Handles btn_Otkazi.Click

       
            DILEXIT()

    End Sub


    ''' <summary>
    ''' Stores one outgoing line in mat_stavki_Out. Values go in as named parameters, so the order
    ''' of the AddWithValue calls does not have to match the column list. Each call opens its own
    ''' connection, so saving many lines opens one connection per line.
    ''' </summary>
    Sub Insert_Incizo_Stavki_OUT(Out_ProdMesto As String,
                                Out_Kupuvac As String,
                                Out_TipDok As String,
                                Out_Datum As Date,
                                Out_Rok As Integer,
                                Out_DatumDO As Date,
                                Out_BrDok As Integer,
                                Out_BrFakt As String,
                                Out_Clen32 As Integer,
                                Out_Rbr As Integer,
                                Out_Sifra As String,
                                Out_Naziv As String,
                                Out_EdMera As String,
                                Out_Kolicina As Double,
                                Out_CenaBezDDV As Double,
                                Out_CenaSoDDV As Double,
                                Out_RabatPos As Double,
                                Out_RabatDen As Double,
                                Out_ProCenaBezDDV As Double,
                                Out_ProCenaSoDDV As Double,
                                Out_IznosBezDDV As Double,
                                Out_IznosSoDDV As Double, Out_PresDDV As Double,
                                Out_Usluga As Double,
                                Out_DDVStapka As Double,
                                Out_FID As String,
                                Out_User As Integer,
                                Out_DateTimeRec As Date, dataora As String, Opisi As String, ArtOpis As String)
        ' Nothing here checks for a duplicate Rbr or BrDok. Whatever the table accepts is inserted
        ' as given.
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Using cmd As New MySqlCommand
            Dim strSQL As String


            strSQL = "INSERT INTO mat_stavki_Out ( Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, " &
                            " Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, " &
                            " Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, " &
                            " Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga, " &
                            " Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Art_Opis  ) " &
                            " VALUES (  @Mat_Stavki_Out_ProdMesto, @Mat_Stavki_Out_Kupuvac, @Mat_Stavki_Out_TipDok, @Mat_Stavki_Out_Datum, @Mat_Stavki_Out_Rok, @Mat_Stavki_Out_DatumDO, " &
                            " @Mat_Stavki_Out_BrDok, @Mat_Stavki_Out_BrFakt, @Mat_Stavki_Out_Clen32, @Mat_Stavki_Out_Rbr, @Mat_Stavki_Out_Sifra, @Mat_Stavki_Out_Naziv, " &
                            " @Mat_Stavki_Out_EdMera, @Mat_Stavki_Out_Kolicina, @Mat_Stavki_Out_CenaBezDDV, @Mat_Stavki_Out_CenaSoDDV, @Mat_Stavki_Out_RabatPos, @Mat_Stavki_Out_RabatDen, " &
                            " @Mat_Stavki_Out_ProCenaBezDDV, @Mat_Stavki_Out_ProCenaSoDDV, @Mat_Stavki_Out_IznosBezDDV, @Mat_Stavki_Out_IznosSoDDV, @Mat_Stavki_Out_PresDDV, @Mat_Stavki_Out_Usluga, " &
                            " @Mat_Stavki_Out_DDVStapka, @Mat_Stavki_Out_FID, @Mat_Stavki_Out_User, @Mat_Stavki_Out_DateTimeRec, @Mat_Stavki_Out_Opis, @Mat_Stavki_Out_Art_Opis  ) "
            conn.Open()
            With cmd
                .CommandText = strSQL
                .Connection = conn
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProdMesto", Out_ProdMesto)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kupuvac", Out_Kupuvac)
                .Parameters.AddWithValue("@Mat_Stavki_Out_TipDok", Out_TipDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Datum", Out_Datum)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rok", Out_Rok)
                ' Characters in dataora are read as format specifiers, not copied as text. With
                ' dataora "HH:mm:ss" the stored value is the date followed by the time of
                ' Out_DatumDO. With dataora empty it is the date plus a trailing space. Unlike
                ' Out_Datum, this column is sent as a string, not a Date.
                .Parameters.AddWithValue("@Mat_Stavki_Out_DatumDO", Strings.Format(Out_DatumDO, "yyyy-MM-dd " & dataora))
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrDok", Out_BrDok)
                .Parameters.AddWithValue("@Mat_Stavki_Out_BrFakt", Out_BrFakt)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Clen32", Out_Clen32)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Rbr", Out_Rbr)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Sifra", Out_Sifra)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Naziv", Out_Naziv)
                .Parameters.AddWithValue("@Mat_Stavki_Out_EdMera", Out_EdMera)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Kolicina", Out_Kolicina)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaBezDDV", Out_CenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_CenaSoDDV", Out_CenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatPos", Out_RabatPos)
                .Parameters.AddWithValue("@Mat_Stavki_Out_RabatDen", Out_RabatDen)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaBezDDV", Out_ProCenaBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_ProCenaSoDDV", Out_ProCenaSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosBezDDV", Out_IznosBezDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_IznosSoDDV", Out_IznosSoDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_PresDDV", Out_PresDDV)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Usluga", Out_Usluga)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DDVStapka", Out_DDVStapka)
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", Out_FID)
                .Parameters.AddWithValue("@Mat_Stavki_Out_User", Out_User)
                .Parameters.AddWithValue("@Mat_Stavki_Out_DateTimeRec", Out_DateTimeRec)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Opis", Opisi)
                .Parameters.AddWithValue("@Mat_Stavki_Out_Art_Opis", ArtOpis)
                .ExecuteNonQuery()
            End With
            conn.Close()
            End Using
            End Using
        Catch ex As Exception
            ' A failure is passed on to the caller, whose per-row Catch shows it;
            ' Incizo_BTN_F9_Prenos_Online then stops the save at this row.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Removes the outgoing line last written under this FID and row number, the half of a row
    ''' whose incoming line could not be written after it.
    ''' </summary>
    Sub Delete_Stavka_Out(ByVal fid As String, ByVal rbr As Integer)
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Using cmd As New MySqlCommand("DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID = @fid AND Mat_Stavki_Out_Rbr = @rbr ORDER BY Mat_Stavki_Out_ID DESC LIMIT 1", conn)
                cmd.Parameters.AddWithValue("@fid", fid)
                cmd.Parameters.AddWithValue("@rbr", rbr)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    
End Class
