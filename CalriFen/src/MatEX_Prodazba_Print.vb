' Builds a print preview of one sales document, either a delivery note or an invoice, from rows
' stored under the document identifier in Par_FID, using Telerik Reporting against the MySQL
' database in My.Settings.DBConnStr. The caller fills the Par_ properties before the form loads;
' the Load handler then uses Par_llojPrint to pick Print_Ispratnica or Print_Faktura. Each of
' those builds a SQL text, binds it to the report's data source, sets labels and visibility from
' settings and parameters, and shows the report in ReportViewer1. The invoice path calls
' MeriteDhenatSumat once per VAT rate and reads the shared Prod_ totals right after each call, so
' that call-then-read order matters. Option Compare Text makes every string comparison below
' case-insensitive, including the Select Case on the print type and the "0.00" checks.
Option Compare Text

Public Class MatEX_Prodazba_Print

    ''' <summary>
    ''' Buyer details filled by MeriteDhenat_Kupuvac from njesia_pune. A lookup that does not return
    ''' exactly one row leaves the previous values in place, so they may be Nothing or stale.
    ''' </summary>
    Dim KupuvacEmri As String
    Dim KupuvacAdresa As String
    Dim KupuvacVendi As String
    Dim KupuvacTel As String

    ''' <summary>
    ''' Point-of-sale details filled by MeriteDhenat_ProdMesto, under the same exactly-one-row rule
    ''' as the buyer fields.
    ''' </summary>
    Dim ProdEmri As String
    Dim ProdAdresa As String
    Dim ProdVendi As String
    Dim ProdTel As String


    ''' <summary>
    ''' Per-rate totals shared between the summing methods and Print_Faktura: net value (VredBezDDV)
    ''' and VAT amount (DDV) for the 5, 8, 10 and 18 rates. The 0 rate has only a net field. Each
    ''' summing call overwrites only the pair for the rate it was given.
    ''' </summary>
    Dim Prod_VredBezDDV5 As Double
    Dim Prod_DDV5 As Double
    Dim Prod_VredBezDDV8 As Double
    Dim Prod_DDV8 As Double
    Dim Prod_VredBezDDV18 As Double
    Dim Prod_DDV18 As Double
    Dim Prod_VredBezDDV10 As Double
    Dim Prod_DDV10 As Double
    Dim Prod_VredBezDDV0 As Double

    ''' <summary>
    ''' Backing fields for the Par_ properties. The Load handler and the print methods read them, so
    ''' they must be set before the form is shown.
    ''' </summary>
    Private _par_Emri As String
    Private _Par_MultiOE As Integer


    Private _Par_RPT_SQL2 As String
    Private _Par_RPT_SQL3 As String
    Private _par_Email As String
    Private _Par_ZaostanatDolg As Integer
    Private _Par_PrVrednost As Double
    Private _Par_PrintCeniIsp As Integer
    Private _Par_Deviza As Integer
    Private _Par_Clen32 As Integer

    Private _par_Konto As String
    Private _par_TipNalog As String
    Private _Par_LlojDokumenti As String
    Private _Par_GUI As String
    Private _Par_RPT_SQL As String
    Private _Par_Pr1 As String
    Private _Par_OE As String

    Private _par_DatumOD As Date
    Private _par_DatumDO As Date
    Private _Par_Datum As Date
    Private _Par_llojPrint As String

    Private _Par_FID As String
    Private _Par_BrDOk As Integer
    '''''OLODP
    Private _Par_Mesec As Integer
    Private _Par_Godina As Integer
    Private _Par_Stan As Integer


    '''Print
    '/////
    Private Sub MatEX_Prodazba_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only "Ispratnica" and "Faktura" build a report; the match ignores case under Option
        ' Compare Text. Any other value, including Nothing, leaves ReportViewer1 without a report
        ' source.
        Select Case Par_llojPrint

            Case "Ispratnica"
                Call Print_Ispratnica()
                Exit Select
            Case "Faktura"
                Call Print_Faktura()
                Exit Select
            Case Else
                Exit Select
        End Select
        ' Both print methods bring ReportViewer1 to the front, so this runs afterwards to keep the
        ' e-mail button on top of the viewer.
        Button1.BringToFront()
    End Sub


    Public Property par_Emri() As String
        Get
            Return _par_Emri
        End Get
        Set(ByVal value As String)
            _par_Emri = value
        End Set
    End Property

    ''' <summary>
    ''' When 1, Print_Faktura hides the issued-by fields and prefixes each row code with part of the
    ''' point-of-sale code.
    ''' </summary>
    Public Property Par_MultiOE() As Integer
        Get
            Return _Par_MultiOE
        End Get
        Set(ByVal value As Integer)
            _Par_MultiOE = value
        End Set
    End Property


    Public Property Par_RPT_SQL2() As String
        Get
            Return _Par_RPT_SQL2
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL2 = value
        End Set
    End Property


    Public Property Par_RPT_SQL3() As String
        Get
            Return _Par_RPT_SQL3
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL3 = value
        End Set
    End Property


    ''' <summary>
    ''' Offered as the default address in the prompt opened by Button1_Click.
    ''' </summary>
    Public Property par_Email() As String
        Get
            Return _par_Email
        End Get
        Set(ByVal value As String)
            _par_Email = value
        End Set
    End Property


    ''' <summary>
    ''' Held as Integer, so only whole values reach the "N2" formatting in both reports, for example
    ''' 1250 prints as 1,250.00.
    ''' </summary>
    Public Property Par_ZaostanatDolg() As Integer
        Get
            Return _Par_ZaostanatDolg
        End Get
        Set(ByVal value As Integer)
            _Par_ZaostanatDolg = value
        End Set
    End Property


    ''' <summary>
    ''' Paid amount shown on the delivery note; 0 hides both the paid value and its label.
    ''' </summary>
    Public Property Par_PrVrednost() As Double
        Get
            Return _Par_PrVrednost
        End Get
        Set(ByVal value As Double)
            _Par_PrVrednost = value
        End Set
    End Property

    ''' <summary>
    ''' Any nonzero value blanks every price and total on the delivery note, overriding the currency
    ''' and net-amount choices made earlier in Print_Ispratnica.
    ''' </summary>
    Public Property Par_PrintCeniIsp() As Integer
        Get
            Return _Par_PrintCeniIsp
        End Get
        Set(ByVal value As Integer)
            _Par_PrintCeniIsp = value
        End Set
    End Property


    ''' <summary>
    ''' 1 shows the foreign-currency panel on both reports; on the delivery note it also switches
    ''' the amount column to the currency amount.
    ''' </summary>
    Public Property Par_Deviza() As Integer
        Get
            Return _Par_Deviza
        End Get
        Set(ByVal value As Integer)
            _Par_Deviza = value
        End Set
    End Property


    ''' <summary>
    ''' 1 adds the article 32 note: on the delivery note a no-VAT price line, on the invoice the
    ''' reverse-charge text built from Osn5 and Osn18.
    ''' </summary>
    Public Property Par_Clen32() As Integer
        Get
            Return _Par_Clen32
        End Get
        Set(ByVal value As Integer)
            _Par_Clen32 = value
        End Set
    End Property

    Public Property par_Konto() As String
        Get
            Return _par_Konto
        End Get
        Set(ByVal value As String)
            _par_Konto = value
        End Set
    End Property


    '''''tip nalog
    Public Property par_TipNalog() As String
        Get
            Return _par_TipNalog
        End Get
        Set(ByVal value As String)
            _par_TipNalog = value
        End Set
    End Property


    ''''''llojdoc
    Public Property Par_LlojDokumenti() As String
        Get
            ' Document type code. Print_Faktura passes it to the shared title and signer helpers,
            ' and only "FKMES" shows the month and year fields.
            Return _Par_LlojDokumenti
        End Get
        Set(ByVal value As String)
            _Par_LlojDokumenti = value
        End Set
    End Property


    Public Property Par_GUI() As String
        Get
            Return _Par_GUI
        End Get
        Set(ByVal value As String)
            _Par_GUI = value
        End Set
    End Property

    Public Property Par_RPT_SQL() As String
        Get
            Return _Par_RPT_SQL
        End Get
        Set(ByVal value As String)
            _Par_RPT_SQL = value
        End Set
    End Property

    ' Prodazno Mesto
    Public Property Par_Pr1() As String
        Get
            Return _Par_Pr1
        End Get
        Set(ByVal value As String)
            _Par_Pr1 = value
        End Set
    End Property

    ' Prodazno Mesto
    Public Property Par_OE() As String
        Get
            Return _Par_OE
        End Get
        Set(ByVal value As String)
            _Par_OE = value
        End Set
    End Property
    ''''''dates
    Public Property par_DatumOD() As Date
        Get
            Return _par_DatumOD
        End Get
        Set(ByVal value As Date)
            _par_DatumOD = value
        End Set
    End Property

    Public Property par_DatumDO() As Date
        Get
            Return _par_DatumDO
        End Get
        Set(ByVal value As Date)
            _par_DatumDO = value
        End Set
    End Property

    Public Property Par_Datum() As Date
        Get
            Return _Par_Datum
        End Get
        Set(ByVal value As Date)
            _Par_Datum = value
        End Set
    End Property

    ''''''print
    Public Property Par_llojPrint() As String
        Get
            ' Chooses the report built on Load; see the Select Case in the Load handler.
            Return _Par_llojPrint
        End Get
        Set(ByVal value As String)
            _Par_llojPrint = value
        End Set
    End Property

    '''''''''FID
    Public Property Par_FID() As String
        Get
            ' Document identifier bound to @FID in both report queries and passed to
            ' MeriteDhenatSumat for the invoice totals.
            Return _Par_FID
        End Get
        Set(ByVal value As String)
            _Par_FID = value
        End Set
    End Property

    Public Property Par_BrDOk() As Integer
        Get
            Return _Par_BrDOk
        End Get
        Set(ByVal value As Integer)
            _Par_BrDOk = value
        End Set
    End Property

    ''' <summary>
    ''' Get widens the Integer field to text and Set converts the text back, so a non-numeric value
    ''' fails on assignment.
    ''' </summary>
    Public Property Par_Mesec() As String
        Get
            Return _Par_Mesec
        End Get
        Set(ByVal value As String)
            _Par_Mesec = value
        End Set
    End Property


    ''' <summary>
    ''' Same Integer-behind-String conversion as Par_Mesec.
    ''' </summary>
    Public Property Par_Godina() As String
        Get
            Return _Par_Godina
        End Get
        Set(ByVal value As String)
            _Par_Godina = value
        End Set
    End Property

    Public Property Par_Stan() As Integer
        Get
            Return _Par_Stan
        End Get
        Set(ByVal value As Integer)
            _Par_Stan = value
        End Set
    End Property

    '/////Kupuvac
    Sub MeriteDhenat_Kupuvac(ByVal Kontoja As String)

        ' Looks up one njesia_pune row by account code, passed as a parameter. The column order
        ' Emri, Vendi, Tel, Adresa sets the item indexes used below. Any exception is shown in a
        ' message box and leaves the buyer fields as they were.
        Dim CmdText2 As String = "SELECT njesia_pune.NjesiaPune_Emri, njesia_pune.NjesiaPune_Vendi, njesia_pune.NjesiaPune_Tel, njesia_pune.NjesiaPune_Adresa from njesia_pune WHERE njesia_pune.NjesiaPune_Konto = @Kontoja "
        Dim myData2 As New DataTable
        Try
            Dim sqlConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn2.Open()
            Dim sqlCmd2 As New MySql.Data.MySqlClient.MySqlCommand()
            myData2.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText2, sqlConn2)
            da2.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
            da2.Fill(myData2)
            sqlConn2.Close()

            ' Zero or several matching rows leave all four buyer fields unchanged.
            If myData2.Rows.Count() = 1 Then
                If IsDBNull(myData2.Rows(0).Item(0)) Then
                    KupuvacEmri = ""
                Else
                    KupuvacEmri = myData2.Rows(0).Item(0)
                End If

                ' Item(3) is the fourth selected column, NjesiaPune_Adresa. The select order
                ' differs from the order the fields are assigned in.
                If IsDBNull(myData2.Rows(0).Item(3)) Then
                    KupuvacAdresa = ""
                Else
                    KupuvacAdresa = myData2.Rows(0).Item(3)
                End If

                If IsDBNull(myData2.Rows(0).Item(1)) Then
                    KupuvacVendi = ""
                Else
                    KupuvacVendi = myData2.Rows(0).Item(1)
                End If

                If IsDBNull(myData2.Rows(0).Item(2)) Then
                    KupuvacTel = ""
                Else
                    KupuvacTel = myData2.Rows(0).Item(2)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub


    '/////
    Sub MeriteDhenat_ProdMesto(ByVal Kontoja As String)

        ' Same njesia_pune lookup as MeriteDhenat_Kupuvac, but it stores into the Prod fields,
        ' with the same one-row rule and message-box error handling.
        Dim CmdText2 As String = "SELECT njesia_pune.NjesiaPune_Emri, njesia_pune.NjesiaPune_Vendi, njesia_pune.NjesiaPune_Tel, njesia_pune.NjesiaPune_Adresa from njesia_pune WHERE njesia_pune.NjesiaPune_Konto = @Kontoja "
        Dim myData2 As New DataTable
        Try
            Dim sqlConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn2.Open()
            Dim sqlCmd2 As New MySql.Data.MySqlClient.MySqlCommand()
            myData2.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText2, sqlConn2)
            da2.SelectCommand.Parameters.AddWithValue("@Kontoja", Kontoja)
            da2.Fill(myData2)
            sqlConn2.Close()

            If myData2.Rows.Count() = 1 Then
                If IsDBNull(myData2.Rows(0).Item(0)) Then
                    ProdEmri = ""
                Else
                    ProdEmri = myData2.Rows(0).Item(0)
                End If

                If IsDBNull(myData2.Rows(0).Item(3)) Then
                    ProdAdresa = ""
                Else
                    ProdAdresa = myData2.Rows(0).Item(3)
                End If

                If IsDBNull(myData2.Rows(0).Item(1)) Then
                    ProdVendi = ""
                Else
                    ProdVendi = myData2.Rows(0).Item(1)
                End If

                If IsDBNull(myData2.Rows(0).Item(2)) Then
                    ProdTel = ""
                Else
                    ProdTel = myData2.Rows(0).Item(2)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    '/////
    Sub MeriteDhenatSumat(ByVal BYFID As String, ByVal tatimi As Double)

        ' Sums VAT (column 0, PresDDV) and net amount (column 1, IznosBezDDV) over the invoice
        ' rows that have the given rate and FID. The rate is written into the SQL text and the FID
        ' is bound as @FID. A SUM without GROUP BY yields one row even when nothing matches, and
        ' both sums are then NULL, which the branches below turn into 0.
        Dim CmdText2 As String = " SELECT Sum(mat_stavki_out.Mat_Stavki_Out_PresDDV), Sum(mat_stavki_out.Mat_Stavki_Out_IznosBezDDV)  FROM mat_stavki_out WHERE  mat_stavki_out.Mat_Stavki_Out_DDVStapka = " & tatimi & " AND  mat_stavki_out.Mat_Stavki_Out_FID = @BYFID "
        Dim myData2 As New DataTable

        Try
            Dim sqlConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn2.Open()
            Dim sqlCmd2 As New MySql.Data.MySqlClient.MySqlCommand()
            myData2.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText2, sqlConn2)
            da2.SelectCommand.Parameters.AddWithValue("@BYFID", BYFID)
            da2.Fill(myData2)
            sqlConn2.Close()

            ' Only rates 5, 8, 10, 18 and 0 store anything; any other rate runs the query and
            ' discards the result. For example, two 18% rows with net 100 and 50 and VAT 18 and 9
            ' give Prod_VredBezDDV18 = 150 and Prod_DDV18 = 27.
            If tatimi = 5 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV5 = 0
                    Else
                        Prod_VredBezDDV5 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV5 = 0
                    Else
                        Prod_DDV5 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV5 = 0
                    Prod_DDV5 = 0
                End If
            End If

            If tatimi = 8 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV8 = 0
                    Else
                        Prod_VredBezDDV8 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV8 = 0
                    Else
                        Prod_DDV8 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV8 = 0
                    Prod_DDV8 = 0
                End If
            End If

            If tatimi = 18 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV18 = 0
                    Else
                        Prod_VredBezDDV18 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV18 = 0
                    Else
                        Prod_DDV18 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV18 = 0
                    Prod_DDV18 = 0
                End If
            End If

            If tatimi = 10 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV10 = 0
                    Else
                        Prod_VredBezDDV10 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV10 = 0
                    Else
                        Prod_DDV10 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV10 = 0
                    Prod_DDV10 = 0
                End If
            End If


            ' Rate 0 keeps only the net sum, because no VAT field exists for it.
            If tatimi = 0 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV0 = 0
                    Else
                        Prod_VredBezDDV0 = myData2.Rows(0).Item(1)
                    End If
                Else
                    Prod_VredBezDDV0 = 0
                End If
            End If


        Catch ex As Exception
            ' After an error the Prod fields for this rate keep whatever the previous call left,
            ' and Print_Faktura prints those values.
            MsgBox(ex.ToString)
        End Try

    End Sub

    '/////
    Sub MeriteDhenatSumat_ISPRATNICA(ByVal BYFID As String, ByVal tatimi As Double)

        ' Delivery-note version of MeriteDhenatSumat. It reads mat_stavki_isprat_out, with VAT in
        ' column 0 and net amount in column 1, filtered by rate and @FID.
        Dim CmdText2 As String = " SELECT Sum(Mat_Isprat_Out_PresmDDV), Sum(Mat_Isprat_Out_ProdIznosBezDDV)  FROM mat_stavki_isprat_out WHERE  Mat_Isprat_Out_DDVStapka = " & tatimi & " AND  Mat_Isprat_Out_FID = @BYFID "
        Dim myData2 As New DataTable

        Try
            Dim sqlConn2 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn2.Open()
            Dim sqlCmd2 As New MySql.Data.MySqlClient.MySqlCommand()
            myData2.Clear()
            Dim da2 As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText2, sqlConn2)
            da2.SelectCommand.Parameters.AddWithValue("@BYFID", BYFID)
            da2.Fill(myData2)
            sqlConn2.Close()

            ' Handles rates 5, 10, 18 and 0. A call with 8 runs the query but leaves
            ' Prod_VredBezDDV8 and Prod_DDV8 as they were.
            If tatimi = 5 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV5 = 0
                    Else
                        Prod_VredBezDDV5 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV5 = 0
                    Else
                        Prod_DDV5 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV5 = 0
                    Prod_DDV5 = 0
                End If
            End If

            If tatimi = 10 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV10 = 0
                    Else
                        Prod_VredBezDDV10 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV10 = 0
                    Else
                        Prod_DDV10 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV10 = 0
                    Prod_DDV10 = 0
                End If
            End If

            If tatimi = 18 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV18 = 0
                    Else
                        Prod_VredBezDDV18 = myData2.Rows(0).Item(1)
                    End If

                    If IsDBNull(myData2.Rows(0).Item(0)) Then
                        Prod_DDV18 = 0
                    Else
                        Prod_DDV18 = myData2.Rows(0).Item(0)
                    End If

                Else
                    Prod_VredBezDDV18 = 0
                    Prod_DDV18 = 0
                End If
            End If

            If tatimi = 0 Then
                If myData2.Rows.Count() = 1 Then
                    If IsDBNull(myData2.Rows(0).Item(1)) Then
                        Prod_VredBezDDV0 = 0
                    Else
                        Prod_VredBezDDV0 = myData2.Rows(0).Item(1)
                    End If

                Else
                    Prod_VredBezDDV0 = 0
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    '/////
    Sub Print_Ispratnica()

        ' Selects the delivery-note rows for @FID, joined to klient through
        ' Mat_Isprat_Out_Kupuvac_ID, so rows with no matching client are not returned. The
        ' subqueries add the article ID and photo by internal code, the issuing user's signature,
        ' and the sales rep's name and phone. Rows are ordered by Rbr so lines print in their
        ' entry order.
        Dim CMDTEXT4 As String = "SELECT  Mat_Isprat_Out_Select,  Mat_Isprat_Out_ProdMesto,  Mat_Isprat_Out_Kupuvac,  Mat_Isprat_Out_TipDok,  Mat_Isprat_Out_Datum,  Mat_Isprat_Out_BrDok,  Mat_Isprat_Out_IspBr,  Mat_Isprat_Out_Rbr,  Mat_Isprat_Out_Sifra,  Mat_Isprat_Out_Naziv,  Mat_Isprat_Out_EdMera,  Mat_Isprat_Out_Kolicina,  Mat_Isprat_Out_CenaBezDDV,  Mat_Isprat_Out_CenaSoDDV,  Mat_Isprat_Out_RabatPos,  Mat_Isprat_Out_RabatDen,  Mat_Isprat_Out_ProdCenaBezDDV,  Mat_Isprat_Out_ProdCenaSoDDV,  Mat_Isprat_Out_ProdIznosBezDDV,  Mat_Isprat_Out_ProdIznosSoDDV, Mat_Isprat_Out_PresmDDV, Mat_Isprat_Out_Usluga, Mat_Isprat_Out_DDVStapka, Mat_Isprat_Out_FID, Mat_Isprat_Out_User, Mat_Isprat_Out_DateTimeRec, Mat_Isprat_Out_Faktura, Mat_Isprat_Out_RokDena, Mat_Isprat_Out_DatumDO, Mat_Isprat_Out_Clen32, Mat_Isprat_Out_Opis, Mat_Isprat_Out_Opis_Art_Opis, Mat_Isprat_Out_GUI, Mat_Isprat_Out_PaketKol, Mat_Isprat_Out_Valuta, Mat_Isprat_Out_Kurs, Mat_Isprat_Out_Dev_Cena, Mat_Isprat_Out_Dev_Iznos, Mat_Isprat_Out_Kupuvac_Ime, Mat_Isprat_Out_Kupuvac_Adresa, Mat_Isprat_Out_Kupuvac_Mesto, (SELECT art.Art_ID FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as Art_ID, Mat_Isprat_Out_Opis_Faktura, (SELECT art.Art_Foto FROM ART WHERE art.Art_NrIntern = Mat_Isprat_Out_Sifra) as ArtFoto, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User )),(NULL),(SELECT	prg_user.User_Potpis FROM	prg_user WHERE prg_user.User_ID = mat_stavki_isprat_out.Mat_Isprat_Out_User	)) AS potpis, Mat_Isprat_Out_Col_Rok, Mat_Isprat_Out_Col_Serija , (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_isprat_out.Mat_Isprat_Out_Komercialist) as komercialist, Klient_NrTatimor  FROM mat_stavki_isprat_out, klient WHERE Mat_Isprat_Out_Kupuvac_ID = Klient_ID AND  Mat_Isprat_Out_FID = @FID   ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC ;"


        ' The report runs this query itself when the viewer renders. This method only sets
        ' provider, connection, command text and the @FID value taken from Par_FID.
        Dim Report As New Mat_EX_Print_Ispratnica()
        Report.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Report.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Report.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Report.RPT_SQL.SelectCommand = CMDTEXT4
        Report.RPT_SQL.Parameters.Add("@FID", DbType.String, Par_FID)

        ' A Telerik expression evaluated for each row that joins the client town and tax number
        ' with a space.
        Report.txt_KupVendiTel.Value = "= Fields.Mat_Isprat_Out_Kupuvac_Mesto + ' ' + Klient_NrTatimor"
        ' Picks the title by print language. A language value outside the three cases leaves the
        ' title set in the report designer.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                Report.t_J_NazivDok.Value = "Испратница :"
            Case "SQ"
                Report.t_J_NazivDok.Value = "Fletëdërgesë :"
            Case "MKSQ"
                Report.t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_Ispratnica
        End Select

        ' In currency mode the amount column shows Dev_Iznos and its header shows the row's
        ' currency code. Otherwise the currency panel and the currency and rate labels are hidden.
        If Par_Deviza = 1 Then
            Report.Panel_Deviza.Visible = True
            Report.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Dev_Iznos"
            Report.t_J_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_Valuta"
        Else
            Report.Panel_Deviza.Visible = False
            Report.j_Valuta.Visible = False
            Report.j_kurs.Visible = False
            Report.t_Valutanolt.Visible = False
            Report.t_kursNolt.Visible = False
        End If

        ' This runs after the currency block, so when the setting is 1 the amount column and its
        ' header switch to net values even in currency mode. For example, rows with net 900 and
        ' discount 100 give Vkupno 1,000.00 and VkupnoPlat 900.00.
        If My.Settings.Prg_Opt_Ispratnica_Cena = 1 Then
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    Report.t_J_IznosSoDDV.Value = "Износ Без ДДВ"
                Case "SQ"
                    Report.t_J_IznosSoDDV.Value = "Vlera pa TVSH"
                Case "MKSQ"
                    Report.t_J_IznosSoDDV.Value = Gjuhet_MKSQ._MKSQ_Iznos2Line
            End Select
            Report.t_IznosSoDDV.Value = "=Fields.Mat_Isprat_Out_ProdIznosBezDDV"
            Report.txt_Vkupno.Value = "=SUM(Fields.Mat_Isprat_Out_ProdIznosBezDDV) + Sum(Fields.Mat_Isprat_Out_RabatDen)"
            Report.txt_VkupnoPlat.Value = "=SUM(Fields.Mat_Isprat_Out_ProdIznosBezDDV)"
        End If

        ' An exact 0 hides the paid value and its label; any other value, including a negative
        ' one, is printed with two decimals.
        If Par_PrVrednost = 0 Then
            Report.t_Plateno.Visible = False
            Report.t_J_Plateno.Visible = False
        Else
            Report.t_Plateno.Value = Par_PrVrednost.ToString("N2")
        End If


        ' A nonzero setting replaces each price and total text with a single space and hides the
        ' totals panel. This overrides the expressions assigned in the blocks above.
        If Par_PrintCeniIsp = 0 Then

        Else
            Report.p_gjithsejt.Visible = False
            Report.t_cenaBezDDV.Value = " "
            Report.t_CenaSo_DDV.Value = " "
            Report.t_IznosSoDDV.Value = " "
            Report.t_vredNaDDV.Value = " "
            Report.txt_Vkupno.Value = " "
            Report.txt_rabat_Vkupno.Value = " "
            Report.txt_VkupnoPlat.Value = " "
        End If


        Report.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")
        Dim str As String = ""
        ' The note begins with a line break so it sits below the settings text it is appended to.
        ' It stays empty unless Par_Clen32 is 1 and the language is one of the three codes.
        If Par_Clen32 = 1 Then
            If My.Settings.Prg_Print_Jazik = "MK" Then
                str = vbCrLf + "Сите Цени на Артиклите се прикажани без ДДВ."
            ElseIf My.Settings.Prg_Print_Jazik = "SQ" Then
                str = vbCrLf + "Të gjitha çmimet e artikujve jan PA TVSH"
            ElseIf My.Settings.Prg_Print_Jazik = "MKSQ" Then
                str = vbCrLf + "Сите Цени на Артиклите се прикажани без ДДВ.  /  Të gjitha çmimet e artikujve jan PA TVSH"
            End If
        End If

        ' MKSQ prints both configured footer texts on separate lines, followed by the optional
        ' note.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MK"
                Report.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + str
            Case "SQ"
                Report.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica2 + str
            Case "MKSQ"
                Report.t_J_TekstiPosht.Value = My.Settings.Prg_Print_Text_Ispratnica + ControlChars.NewLine + My.Settings.Prg_Print_Text_Ispratnica2 + str
        End Select

        '''''''''PRINT
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        ' InstanceReportSource hands the viewer this configured report object, so all the runtime
        ' changes above are what renders. RefreshReport then runs the query and draws the print
        ' preview.
        instanceReportSource.ReportDocument = Report
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()

    End Sub


    '/////
    Sub Print_Faktura()
        ' Osn5, Osn8 and Osn18 hold VAT recomputed at the nominal rate from the net sums. Only
        ' Osn5 and Osn18 appear in the article 32 text. They are reset to 0 before use, so they
        ' stay 0 when the full breakdown is skipped.
        Dim Osn5 As Double
        Dim Osn8 As Double
        Dim Osn18 As Double
        Dim ddvOsn18 As Double

        Dim CMDTEXT4 As String
        ' With grouping on, the query groups rows by article code (Sifra) and sums quantity, net,
        ' gross and currency amount, so each article prints on one line.
        If My.Settings.Prg_Print_Grup_Art_Fakt = 1 Then
            CMDTEXT4 = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, SUM(Mat_Stavki_Out_Kolicina) as Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, SUM(Mat_Stavki_Out_IznosBezDDV) as Mat_Stavki_Out_IznosBezDDV, SUM(Mat_Stavki_Out_IznosSoDDV) as Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, SUM(Mat_Stavki_Out_Dev_Iznos) as Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS potpis, mat_stavki_out.Mat_Stavki_Out_Opis_Faktura,  SUM(Mat_Stavki_Out_Dev_Iznos) as Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Valuta , Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_out.Mat_Stavki_Out_Komercialist) as komercialist, klient.Klient_NrTatimor,(SELECT klient_sub.KlientSub_Emri FROM klient_sub WHERE klient_sub.KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) as KlientSubEmri  FROM mat_stavki_out, klient  WHERE Mat_Stavki_Out_Kupuvac_ID = Klient_ID AND  mat_stavki_out.Mat_Stavki_Out_FID = @FID GROUP BY Mat_Stavki_Out_Sifra ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC ; "
        Else
            ' Without grouping, each stored row prints as its own line, in Rbr order.
            CMDTEXT4 = " SELECT  Mat_Stavki_Out_ID, Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, Mat_Stavki_Out_TipDok, Mat_Stavki_Out_Datum, Mat_Stavki_Out_Rok, Mat_Stavki_Out_DatumDO, Mat_Stavki_Out_BrDok, Mat_Stavki_Out_BrFakt, Mat_Stavki_Out_Clen32, Mat_Stavki_Out_Rbr, Mat_Stavki_Out_Sifra, Mat_Stavki_Out_Naziv, Mat_Stavki_Out_EdMera, Mat_Stavki_Out_Kolicina, Mat_Stavki_Out_CenaBezDDV, Mat_Stavki_Out_CenaSoDDV, Mat_Stavki_Out_RabatPos, Mat_Stavki_Out_RabatDen, Mat_Stavki_Out_ProCenaBezDDV, Mat_Stavki_Out_ProCenaSoDDV, Mat_Stavki_Out_IznosBezDDV, Mat_Stavki_Out_IznosSoDDV, Mat_Stavki_Out_PresDDV, Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka, Mat_Stavki_Out_FID, Mat_Stavki_Out_User, Mat_Stavki_Out_DateTimeRec, Mat_Stavki_Out_BrKasa, Mat_Stavki_Out_Save, Mat_Stavki_Out_Storno, Mat_Stavki_Out_Nacin, Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_Kasa_CC, Mat_Stavki_Rest_Pershkrimi, Mat_Stavki_Rest_Gati, Mat_Stavki_Rest_GatiDateTime, Mat_Stavki_Rest_PorGati, Mat_Stavki_Rest_PorGatiDateTime, Mat_Stavki_IntMagacin, Mat_Stavki_Out_Opis, Mat_Stavki_Out_Dev_ArtEmri, Mat_Stavki_Out_Dev_Valuta, Mat_Stavki_Out_Dev_Kurs, Mat_Stavki_Out_Dev_Cena, Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Klient_Emri, Mat_Stavki_Out_Klient_Adresa, Mat_Stavki_Out_Klient_Mesto, Mat_Stavki_Out_Dev_NetoKgr, Mat_Stavki_Out_Dev_BrutoKgr,  Mat_Stavki_Out_Dev_NrPelet, Mat_Stavki_Out_Dev_Brtablica, Mat_Stavki_Out_Art_Opis, Mat_Stavki_Out_GUI, Mat_Stavki_Out_Plateno, Mat_Stavki_Out_Analitic, Mat_Stavki_Out_PaketKol, Mat_Stavki_Out_Kir_Firma, Mat_Stavki_Out_Kir_Adresa, Mat_Stavki_Out_Kir_Mesto, Mat_Stavki_Out_Firma_Ziro, Mat_Stavki_Out_Firma_Deponent, Mat_Stavki_Out_Firma_DeponentKir, Mat_Stavki_Out_Klient_Kir, Mat_Stavki_Out_Klient_Kir_Adresa, Mat_Stavki_Out_Klient_Kir_Mesto, Mat_Stavki_Out_PP30_CelDoznaka, Mat_Stavki_Out_PP30_Iznos, Mat_Stavki_Out_Potpisnik, Mat_Stavki_Out_Mesec, Mat_Stavki_Out_Godina, Mat_Stavki_Out_KlientID,  (select art.Art_ID from art where art.Art_NrIntern = Mat_Stavki_Out_Sifra) as Art_ID, IF (ISNULL((SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User )),(NULL),(SELECT prg_user.User_Potpis FROM prg_user WHERE prg_user.User_ID = mat_stavki_out.Mat_Stavki_Out_User	)) AS potpis, mat_stavki_out.Mat_Stavki_Out_Opis_Faktura,  Mat_Stavki_Out_Dev_Iznos, Mat_Stavki_Out_Valuta , Mat_Stavki_Out_Col_Serija, Mat_Stavki_Out_Col_Rok, (SELECT CONCAT(komerc.Komerc_Emri, ' ', komerc.Komerc_Mbiemri, '- ' , komerc.Komerc_Tel) from komerc WHERE komerc.Komerc_ID = mat_stavki_out.Mat_Stavki_Out_Komercialist) as komercialist, klient.Klient_NrTatimor,(SELECT klient_sub.KlientSub_Emri FROM klient_sub WHERE klient_sub.KlientSub_ID = mat_stavki_out.Mat_Stavki_Out_KlientSub) as KlientSubEmri  FROM mat_stavki_out, klient  WHERE Mat_Stavki_Out_Kupuvac_ID = Klient_ID AND  mat_stavki_out.Mat_Stavki_Out_FID = @FID  ORDER BY mat_stavki_out.Mat_Stavki_Out_Rbr ASC ; "

        End If

        ' Same runtime data-source setup as the delivery note. The title and signer texts come
        ' from shared helpers keyed by Par_LlojDokumenti, and the signer text is used both in the
        ' body and in the footer.
        Dim Report2 As New Mat_EX_Print_Faktura()
        Report2.RPT_SQL.ProviderName = "MySql.Data.MySqlClient"
        Report2.RPT_SQL.ConnectionString = My.Settings.DBConnStr
        Report2.RPT_SQL.SelectCommandType = Telerik.Reporting.SqlDataSourceCommandType.Text
        Report2.RPT_SQL.SelectCommand = CMDTEXT4
        Report2.RPT_SQL.Parameters.Add("@FID", DbType.String, Par_FID)
        Report2.t_J_NazivDok.Value = Funkcionet_Perbashketa._kthe_Print_Titullin(Par_LlojDokumenti)
        Report2.t_J_Tekst_Potpisnik.Value = Funkcionet_Perbashketa._kthe_Print_Potpisnikun(Par_LlojDokumenti)
        Report2.t_J_Tekst_Potpisnik_Footer.Value = Funkcionet_Perbashketa._kthe_Print_Potpisnikun(Par_LlojDokumenti)

        If Par_Deviza = 1 Then
            Report2.Panel_Deviza.Visible = True
        Else
            Report2.Panel_Deviza.Visible = False
        End If


        Osn5 = 0
        Osn18 = 0
        Osn8 = 0
        ddvOsn18 = 0

        ' Full VAT breakdown. Each MeriteDhenatSumat call refreshes only its own rate's Prod
        ' fields, and the lines after it read them at once, so each summary row reflects the rate
        ' just queried.
        If My.Settings.Firma_EdbMK = 1 Then

            MeriteDhenatSumat(Par_FID, 0)
            Report2.txt_Osn0.Value = Prod_VredBezDDV0.ToString("N2")
            Report2.txt_ddvOsn0.Value = 0.ToString("N2")
            Report2.txt_VkupnoDDV0levo.Value = Prod_VredBezDDV0.ToString("N2")

            MeriteDhenatSumat(Par_FID, 5)
            Report2.txt_Osn5.Value = Prod_VredBezDDV5.ToString("N2")
            ' For example, a 5% net sum of 200 gives Osn5 = 10. This is computed from the net
            ' value, independently of the stored VAT sum shown next to it.
            Osn5 = Prod_VredBezDDV5 * 5 / 100
            Report2.txt_ddvOsn5.Value = Prod_DDV5.ToString("N2")
            Report2.txt_VkupnoDDV5levo.Value = (Prod_VredBezDDV5 + Prod_DDV5).ToString("N2")
            Report2.txt_DDV5.Value = Prod_DDV5.ToString("N2")


            MeriteDhenatSumat(Par_FID, 8)
            Report2.txt_Osn8.Value = Prod_VredBezDDV8.ToString("N2")
            Osn8 = Prod_VredBezDDV8 * 8 / 100
            Report2.txt_ddvOsn8.Value = Prod_DDV8.ToString("N2")
            Report2.txt_VkupnoDDV8levo.Value = (Prod_VredBezDDV8 + Prod_DDV8).ToString("N2")
            Report2.txt_DDV8.Value = Prod_DDV8.ToString("N2")

            ' The 10% rate gets a summary row but no Osn value, so it does not appear in the
            ' article 32 text.
            MeriteDhenatSumat(Par_FID, 10)
            Report2.txt_Osn10.Value = Prod_VredBezDDV10.ToString("N2")
            Report2.txt_ddvOsn10.Value = Prod_DDV10.ToString("N2")
            Report2.txt_VkupnoDDV10levo.Value = (Prod_VredBezDDV10 + Prod_DDV10).ToString("N2")
            Report2.txt_DDV10.Value = Prod_DDV10.ToString("N2")

            MeriteDhenatSumat(Par_FID, 18)
            Report2.txt_Osn18.Value = Prod_VredBezDDV18.ToString("N2")
            Osn18 = Prod_VredBezDDV18 * 18 / 100
            Report2.txt_ddvOsn18.Value = Prod_DDV18.ToString("N2")
            Report2.txt_VkupnoDDV18levo.Value = (Prod_VredBezDDV18 + Prod_DDV18).ToString("N2")
            Report2.txt_DDV18.Value = Prod_DDV18.ToString("N2")

            ' For example, net 1,000 at 18% with VAT 180 and net 200 at 5% with VAT 10 give
            ' VkupOsn 1,200.00, vkupOsnDDV 190.00 and VkupnoVkupnoLevo 1,390.00.
            Report2.txt_VkupOsn.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV5 + Prod_VredBezDDV8 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            Report2.txt_vkupOsnDDV.Value = (Prod_DDV5 + Prod_DDV18 + Prod_DDV8 + Prod_DDV10).ToString("N2")
            Report2.txt_VkupnoVkupnoLevo.Value = (Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0).ToString("N2")
            ' The payable total is the same grand sum passed through NUmDec2 with the
            ' Firma_RumbDec setting, then formatted with two decimals.
            Report2.txt_VkupnoPlat.Value = Funkcionet_Perbashketa.NUmDec2(Prod_VredBezDDV18 + Prod_VredBezDDV8 + Prod_VredBezDDV5 + Prod_DDV5 + Prod_DDV8 + Prod_DDV18 + Prod_DDV10 + Prod_VredBezDDV10 + Prod_VredBezDDV0, CInt(My.Settings.Firma_RumbDec)).ToString("N2")

        Else

            ' Without the breakdown, only the rate-0 net sum is fetched and placed in the 18% row
            ' boxes. Every per-rate VAT text is set to zero, so the payable total equals that net
            ' sum.
            MeriteDhenatSumat(Par_FID, 0)
            Report2.txt_Osn18.Value = Prod_VredBezDDV0.ToString("N2")
            Report2.txt_ddvOsn18.Value = 0.ToString("N2")
            Report2.txt_VkupnoDDV18levo.Value = Prod_VredBezDDV0.ToString("N2")

            Report2.txt_DDV18.Value = 0.ToString("N2")
            Report2.txt_DDV5.Value = 0.ToString("N2")
            Report2.txt_DDV8.Value = 0.ToString("N2")
            Report2.txt_DDV10.Value = 0.ToString("N2")

            Report2.txt_VkupnoPlat.Value = Funkcionet_Perbashketa.NUmDec2(Prod_VredBezDDV0, CInt(My.Settings.Firma_RumbDec)).ToString("N2")
        End If

        ' When the flag is off, the body note is blanked and hidden and the footer note is left as
        ' designed. Otherwise Osn5 and Osn18 fill the text, for example 10 and 180 print as 10.00
        ' and 180.00.
        If Par_Clen32 = 0 Then
            Report2.t_J_Cen32.Value = " "
            Report2.t_J_Cen32.Visible = False
        Else
            Select Case My.Settings.Prg_Print_Jazik
                Case "MK"
                    Report2.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " + ControlChars.NewLine + " ДДВ 5%= " + Osn5.ToString("N2") + " и ДДВ 18%= " + Osn18.ToString("N2") + " ."
                    Report2.t_J_Cen32_Footer.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " + ControlChars.NewLine + " ДДВ 5%= " + Osn5.ToString("N2") + " и ДДВ 18%= " + Osn18.ToString("N2") + " ."
                Case "SQ"
                    Report2.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " + ControlChars.NewLine + " ДДВ 5%= " + Osn5.ToString("N2") + " и ДДВ 18%= " + Osn18.ToString("N2") + " ."
                    Report2.t_J_Cen32_Footer.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " + ControlChars.NewLine + " ДДВ 5%= " + Osn5.ToString("N2") + " и ДДВ 18%= " + Osn18.ToString("N2") + " ."
                Case "MKSQ"
                    Report2.t_J_Cen32.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " + ControlChars.NewLine + "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " + ControlChars.NewLine + "    ДДВ/TVSH 5%= " + Osn5.ToString("N2") + "       ДДВ/TVSH 18%= " + Osn18.ToString("N2") + " ."
                    Report2.t_J_Cen32_Footer.Value = "Пренесување на даночна обврска по член 32-а точка (1) од ЗДДВ, а примателот на добрата и услугите е нов даночен должник во износ од: " + ControlChars.NewLine + "Transferim i TVSH sipas nenit 32-a pika (1) te LTVSH, dhe shfrytëzuesi bëhet TVSH obligues në vlerë prej: " + ControlChars.NewLine + "    ДДВ/TVSH 5%= " + Osn5.ToString("N2") + "       ДДВ/TVSH 18%= " + Osn18.ToString("N2") + " ."
            End Select
        End If

        Report2.t_ZaostanatDolgData.Value = Par_ZaostanatDolg.ToString("N2")

        ' Month and year fields appear only for "FKMES", matched without regard to case. "FK",
        ' "ISP" and any other code hide them.
        If Par_LlojDokumenti = "FK" Then
            Report2.t_J_Mesec.Visible = False
            Report2.t_J_Godina.Visible = False
            Report2.t_MesecData.Visible = False
            Report2.t_GodinaData.Visible = False
        ElseIf Par_LlojDokumenti = "ISP" Then
            Report2.t_J_Mesec.Visible = False
            Report2.t_J_Godina.Visible = False
            Report2.t_MesecData.Visible = False
            Report2.t_GodinaData.Visible = False
        ElseIf Par_LlojDokumenti = "FKMES" Then
            Report2.t_J_Mesec.Visible = True
            Report2.t_J_Godina.Visible = True
            Report2.t_MesecData.Visible = True
            Report2.t_GodinaData.Visible = True
        Else
            Report2.t_J_Mesec.Visible = False
            Report2.t_J_Godina.Visible = False
            Report2.t_MesecData.Visible = False
            Report2.t_GodinaData.Visible = False
        End If

        ' The row code expression puts a prefix of the point-of-sale code, taken by SUBSTR with
        ' start 0 and length 3, before the article code.
        If Par_MultiOE = 1 Then
            Report2.t_J_IzdadenoOd.Visible = False
            Report2.t_izdadenoOd.Visible = False
            Report2.txt_rbrShifra.Value = "=SUBSTR(Fields.Mat_Stavki_Out_ProdMesto,0,3) + ' ' + Fields.Mat_Stavki_Out_Sifra"
        End If

        ' A rate's summary row and bottom VAT box are hidden when its formatted VAT text is
        ' exactly "0.00". This also hides the net box of that row, even when the net sum is
        ' nonzero.
        If Report2.txt_DDV5.Value = "0.00" Then
            Report2.txt_DDV5.Visible = False
            Report2.t_J_Down_DDV5.Visible = False
            Report2.TextBox85.Visible = False
            Report2.txt_Osn5.Visible = False
            Report2.txt_ddvOsn5.Visible = False
            Report2.txt_VkupnoDDV5levo.Visible = False
        End If

        If Report2.txt_DDV8.Value = "0.00" Then
            Report2.txt_DDV8.Visible = False
            Report2.t_J_Down_DDV8.Visible = False
            Report2.TextBox9.Visible = False
            Report2.txt_Osn8.Visible = False
            Report2.txt_ddvOsn8.Visible = False
            Report2.txt_VkupnoDDV8levo.Visible = False
        End If


        If Report2.txt_DDV10.Value = "0.00" Then
            Report2.txt_DDV10.Visible = False
            Report2.t_J_Down_DDV10.Visible = False
            Report2.TextBox10.Visible = False
            Report2.txt_Osn10.Visible = False
            Report2.txt_ddvOsn10.Visible = False
            Report2.txt_VkupnoDDV10levo.Visible = False
        End If


        If Report2.txt_DDV18.Value = "0.00" Then
            Report2.txt_DDV18.Visible = False
            Report2.t_J_Down_DDV18.Visible = False
            Report2.TextBox86.Visible = False
            Report2.txt_Osn18.Visible = False
            Report2.txt_ddvOsn18.Visible = False
            Report2.txt_VkupnoDDV18levo.Visible = False
        End If

        ' The rate-0 summary row shows only in breakdown mode with a positive net sum. A zero or
        ' negative sum hides it.
        If My.Settings.Firma_EdbMK = 1 Then
            If Prod_VredBezDDV0 > 0 Then
                Report2.TextBox8.Visible = True
                Report2.txt_Osn0.Visible = True
                Report2.txt_ddvOsn0.Visible = True
                Report2.txt_VkupnoDDV0levo.Visible = True
            Else
                Report2.TextBox8.Visible = False
                Report2.txt_Osn0.Visible = False
                Report2.txt_ddvOsn0.Visible = False
                Report2.txt_VkupnoDDV0levo.Visible = False
            End If
        Else
            Report2.TextBox8.Visible = False
            Report2.txt_Osn0.Visible = False
            Report2.txt_ddvOsn0.Visible = False
            Report2.txt_VkupnoDDV0levo.Visible = False
        End If

        ' With the setting at 1, the report footer is collapsed to 0 cm and its panel hidden, and
        ' the page footer also prints on the first page. Otherwise the page footer is collapsed
        ' and hidden and its panel is hidden.
        If My.Settings.Prg_Print_Footer = 1 Then
            Report2.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            Report2.Panel_report_Footer.Visible = False
            Report2.PageFooterSection1.PrintOnFirstPage = True
        Else
            Report2.Footer_Panel.Visible = False
            Report2.PageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0, Telerik.Reporting.Drawing.UnitType.Cm)
            Report2.PageFooterSection1.Visible = False
        End If

        '''''''''PRINT
        Dim instanceReportSource As New Telerik.Reporting.InstanceReportSource()
        ' Same viewer hand-off as the delivery note: the configured invoice instance is shown in
        ' print preview and rendered on RefreshReport.
        instanceReportSource.ReportDocument = Report2
        ReportViewer1.BringToFront()
        ReportViewer1.Visible = True
        ReportViewer1.ReportSource = instanceReportSource
        ReportViewer1.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        ReportViewer1.RefreshReport()
    End Sub

    '/////
    Function Shumat_Vec(ByVal Kolona As String, ByVal tatimi As Byte, ByVal TIP_DOK As String, ByVal Br_DOK As Integer, ByVal Par_Prod_mesto As String) As Double
        ' Sums the mat_stavki_in column named by Kolona over rows with the given rate, document
        ' type, document number and point of sale, leaving out rows flagged Oprema or Usluga.
        ' Kolona, the rate and the number are written into the SQL text, so Kolona must be an
        ' existing column name. The type and point of sale are bound as parameters.
        Dim CmdText As String = " SELECT Sum(mat_stavki_in." & Kolona & " ) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & " AND mat_stavki_in.Mat_ST_IN_TipDok = @TipDok AND mat_stavki_in.Mat_ST_IN_BrDok = " & Br_DOK & "  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 AND mat_stavki_in.Mat_ST_IN_Pr1 = @ProdMesto"
        Dim myData As New DataTable

        Try
            Dim sqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn.Open()
            Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
            myData.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText, sqlConn)
            da.SelectCommand.Parameters.AddWithValue("@TipDok", TIP_DOK)
            da.SelectCommand.Parameters.AddWithValue("@ProdMesto", Par_Prod_mesto)
            da.Fill(myData)
            sqlConn.Close()
            ' A sum over no matching rows comes back as NULL and is returned as 0. For example,
            ' matching values 120.5 and 79.5 return 200.
            If myData.Rows.Count > 0 Then
                If (IsDBNull(myData.Rows(0).Item(0))) Then
                    Shumat_Vec = 0
                Else
                    Shumat_Vec = myData.Rows(0).Item(0)
                End If
            Else
                Shumat_Vec = 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Shumat_Vec = 0
        End Try
    End Function

    '/////
    Function Shumat_Marza_Vec(ByVal tatimi As Byte, ByVal TIP_DOK As String, ByVal Br_DOK As Integer, ByVal Par_Prod_mesto As String) As Double
        ' Sums quantity times margin over the same row filter as Shumat_Vec. The sign test reads
        ' Mat_ST_IN_Kol outside the SUM, so it checks a row value rather than the total. For
        ' example, rows with quantity -2 and margin 5 and quantity -1 and margin 4 give SUM -14,
        ' which is returned as 14.
        Dim CmdText As String = "  SELECT IF( mat_stavki_in.Mat_ST_IN_Kol < 0, SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen) *-1 , SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen)) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & " AND mat_stavki_in.Mat_ST_IN_TipDok = @TipDok AND mat_stavki_in.Mat_ST_IN_BrDok = " & Br_DOK & "  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 AND mat_stavki_in.Mat_ST_IN_Pr1 = @ProdMesto"
        Dim myData As New DataTable

        Try
            Dim sqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn.Open()
            Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
            myData.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText, sqlConn)
            da.SelectCommand.Parameters.AddWithValue("@TipDok", TIP_DOK)
            da.SelectCommand.Parameters.AddWithValue("@ProdMesto", Par_Prod_mesto)
            da.Fill(myData)
            sqlConn.Close()
            ' A NULL sum or an empty result returns 0, the same as in Shumat_Vec.
            If myData.Rows.Count > 0 Then
                If (IsDBNull(myData.Rows(0).Item(0))) Then
                    Shumat_Marza_Vec = 0
                Else
                    Shumat_Marza_Vec = myData.Rows(0).Item(0)
                End If
            Else
                Shumat_Marza_Vec = 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Shumat_Marza_Vec = 0
        End Try
    End Function

    '/////
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' PrintEmail starts empty and is validated after the dialog closes. TitullinMes and ValMes
        ' are set only for the "mk" and "sq" language codes, so any other code leaves them Nothing
        ' when passed to the dialog.
        Dim PrintEmail As String = ""
        Dim ValMes As String
        Dim TitullinMes As String

        Dim frmCust As New Par_Input_Custom

        Select Case Funkcionet_Perbashketa._gjuha
            Case "mk"
                TitullinMes = "E-Mail"
                ValMes = "Внесете Е-маил Адреса"
            Case "sq"
                TitullinMes = "E-Mail"
                ValMes = "Vendosni E-Mail adresë"
        End Select

        ' Cancel does nothing; any other result goes on to the address check.
        If frmCust.ShowDialog(TitullinMes, ValMes, par_Email, PrintEmail, False) = Windows.Forms.DialogResult.Cancel Then
            'don't do anything
        Else

            ' With a valid address, any earlier PDF named after Firma_Emri in the startup folder
            ' is deleted. An invalid address shows a message in the current language and leaves
            ' the file in place.
            If Funkcionet_Perbashketa.ValidateEmail(PrintEmail) = True Then

                ' The Exists check keeps Delete from running on a file that is not there. The path
                ' is the startup folder, a backslash, the company name and "_Report.PDF".
                If IO.File.Exists(Variables.AppStartup + "\" + My.Settings.Firma_Emri + "_Report.PDF") Then
                    IO.File.Delete(Variables.AppStartup + "\" + My.Settings.Firma_Emri + "_Report.PDF")
                End If

            Else
                Select Case Funkcionet_Perbashketa._gjuha
                    Case "mk"
                        MsgBox("Е-Маилот нее исправен формат ", MsgBoxStyle.Information, "Е-МАИЛ")
                    Case "sq"
                        MsgBox("E-Maili Nuk është i formatit të duhur", MsgBoxStyle.Information, "E-Mail")
                End Select

            End If
        End If
    End Sub


    ''' <summary>
    ''' Overload keyed by document identifier instead of type, number and point of sale. It uses the
    ''' same Oprema and Usluga exclusions, the same Kolona-in-text rule and the same 0 result on
    ''' NULL or error.
    ''' </summary>
    Function Shumat_Vec(ByVal Kolona As String, ByVal tatimi As Byte, ByVal tip_Dok As String, ByVal _FID As String) As Double
        Dim CmdText As String = " SELECT Sum(mat_stavki_in." & Kolona & " ) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & " AND Mat_ST_IN_FID = @FID AND  Mat_ST_IN_Oprema = 0 AND Mat_St_In_Usluga = 0 ;"
        Dim myData As New DataTable

        Try
            Dim sqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn.Open()
            Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
            myData.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText, sqlConn)
            da.SelectCommand.Parameters.AddWithValue("@FID", _FID)
            da.Fill(myData)
            sqlConn.Close()
            If myData.Rows.Count > 0 Then
                If (IsDBNull(myData.Rows(0).Item(0))) Then
                    Shumat_Vec = 0
                Else
                    Shumat_Vec = myData.Rows(0).Item(0)
                End If
            Else
                Shumat_Vec = 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Shumat_Vec = 0
        End Try
    End Function

    '/////
    Function Shumat_Marza_Vec(ByVal tatimi As Byte, ByVal _FID As String) As Double
        ' Margin total for one document identifier, with the same row-level sign test as the
        ' overload above. For example, one row with quantity 3 and margin 2 returns 6.
        Dim CmdText As String = "  SELECT IF( mat_stavki_in.Mat_ST_IN_Kol < 0, SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen) *-1 , SUM(mat_stavki_in.Mat_ST_IN_Kol * mat_stavki_in.Mat_ST_IN_MarzaDen)) FROM mat_stavki_in WHERE mat_stavki_in.Mat_ST_IN_DDVStapka = " & tatimi & "  AND mat_stavki_in.Mat_ST_IN_Oprema = 0 AND mat_stavki_in.Mat_St_In_Usluga = 0 AND Mat_ST_IN_FID = @FID ;"
        Dim myData As New DataTable

        Try
            Dim sqlConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            sqlConn.Open()
            Dim sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
            myData.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(CmdText, sqlConn)
            da.SelectCommand.Parameters.AddWithValue("@FID", _FID)
            da.Fill(myData)
            sqlConn.Close()

            ' An empty result or a NULL sum returns 0; after an error the message box is shown and
            ' 0 is returned.
            If myData.Rows.Count > 0 Then
                If (IsDBNull(myData.Rows(0).Item(0))) Then
                    Shumat_Marza_Vec = 0
                Else
                    Shumat_Marza_Vec = myData.Rows(0).Item(0)
                End If
            Else
                Shumat_Marza_Vec = 0
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Shumat_Marza_Vec = 0
        End Try
    End Function

End Class
