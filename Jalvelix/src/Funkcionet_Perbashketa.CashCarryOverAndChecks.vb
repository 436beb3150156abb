' Moves one sales point's cash-register item rows into the material outgoing items table, checks
' that the account IDs used in financial postings and carried-over balances exist in the analytic
' account catalog, and reads the Windows version number. Each database method opens its own
' connection from My.Settings.DBConnStr and reports errors in a message box instead of raising
' them. When unknown accounts are found, the user is shown the list and the analytic catalog form
' opens modally so they can be added. The version number is cached in a module field, so WMI is
' queried only until a nonzero value has been stored.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports Telerik.WinControls
Imports BarcodeLib.Barcode.Linear
Imports System.Drawing.Printing
Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Cached Windows version for WindowsVersion, where zero means not yet read because the field
    ''' is tested as a Boolean.
    ''' </summary>
    Private intWinVersion As Long

#Region "Glavna Procedura Za Interfejs"
    ''' <summary>
    ''' The INSERT rebuilds unit prices from the register totals, with gross price = (IznosSoDDV +
    ''' Rabat_Den) / Kolicina and net price = gross / (1 + DDVStapka/100). For example, with
    ''' Kolicina 2, IznosSoDDV 236, Rabat_Den 20 and DDVStapka 18, gross is 128 and net is 108.4746.
    ''' The discounted Pro prices use IznosSoDDV alone, giving 118 and 100, and PresDDV is the total
    ''' with VAT minus the total without.
    ''' </summary>
    Public Sub Kopjo_Nezatvoreni_Stavki_Kasa(ByVal prmesto As String)
        '------------------------------------------------------------------------
        '1. Pravime Kopija (INSERT) Na Stavki Od KASA Stavki Vo Materijalno Stavki
        '------------------------------------------------------------------------
        Dim Kweri_kopii As String = " INSERT INTO mat_stavki_out (  Mat_Stavki_Out_ProdMesto, Mat_Stavki_Out_Kupuvac, " & _
                                    " Mat_Stavki_Out_TipDok,  Mat_Stavki_Out_Datum,  Mat_Stavki_Out_Rok,  Mat_Stavki_Out_DatumDO, " & _
                                    " Mat_Stavki_Out_BrDok,  Mat_Stavki_Out_BrFakt,  Mat_Stavki_Out_Clen32,  Mat_Stavki_Out_Rbr, " & _
                                    " Mat_Stavki_Out_Sifra,  Mat_Stavki_Out_Naziv,  Mat_Stavki_Out_EdMera,  Mat_Stavki_Out_Kolicina, " & _
                                    " Mat_Stavki_Out_CenaBezDDV,  Mat_Stavki_Out_CenaSoDDV,  Mat_Stavki_Out_RabatPos, " & _
                                    " Mat_Stavki_Out_RabatDen,  Mat_Stavki_Out_ProCenaBezDDV,  Mat_Stavki_Out_ProCenaSoDDV, " & _
                                    " Mat_Stavki_Out_IznosBezDDV,  Mat_Stavki_Out_IznosSoDDV,  Mat_Stavki_Out_PresDDV, " & _
                                    " Mat_Stavki_Out_Usluga,  Mat_Stavki_Out_DDVStapka,  Mat_Stavki_Out_FID,  Mat_Stavki_Out_User, " & _
                                    " Mat_Stavki_Out_DateTimeRec,  Mat_Stavki_Out_BrKasa,   Mat_Stavki_Out_Save,  Mat_Stavki_Out_Storno, " & _
                                    " Mat_Stavki_Out_Nacin,  Mat_Stavki_Out_DatumKasa, Mat_Stavki_Out_artMK, Mat_Stavki_Out_Kupuvac_ID, Mat_Stavki_Out_Art_Opis ) " & _
                                    "  SELECT  Mat_Stavki_Out_Kasa_ProdMesto,  Mat_Stavki_Out_Kasa_Kupuvac, " & _
                                    " Mat_Stavki_Out_Kasa_TipDok,  Mat_Stavki_Out_Kasa_Datum,  0 AS Rok,  Mat_Stavki_Out_Kasa_Datum, " & _
                                    " Mat_Stavki_Out_Kasa_BrDok,  CONCAT( Mat_Stavki_Out_Kasa_TipDok, '/', Mat_Stavki_Out_Kasa_BrDok) AS BrFakt,  0 AS Clen32," & _
                                    "  mat_stavki_out_kasa_Rbr,  mat_stavki_out_kasa_Sifra,  mat_stavki_out_kasa_Naziv,  mat_stavki_out_kasa_EdMera," & _
                                    "  mat_stavki_out_kasa_Kolicina, " & _
                                    " ROUND((( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ) + ( Mat_Stavki_Out_Kasa_Rabat_Den / mat_stavki_out_kasa_Kolicina ) ) / ( ( mat_stavki_out_kasa_DDVStapka / 100 ) + 1 ),4)," & _
                                    " ROUND((( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ) + ( Mat_Stavki_Out_Kasa_Rabat_Den / mat_stavki_out_kasa_Kolicina ) ),4)," & _
                                    "  Mat_Stavki_Out_Kasa_Rabat_Posto, Mat_Stavki_Out_Kasa_Rabat_Den," & _
                                    " ROUND((( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina )  ) / ( ( mat_stavki_out_kasa_DDVStapka / 100 ) + 1 ),4)," & _
                                    " ROUND(( Mat_Stavki_Out_Kasa_IznosSoDDV / mat_stavki_out_kasa_Kolicina ),4)," & _
                                    "  Mat_Stavki_Out_Kasa_IznosBezDDV,  Mat_Stavki_Out_Kasa_IznosSoDDV," & _
                                    "  Mat_Stavki_Out_Kasa_IznosSoDDV - Mat_Stavki_Out_Kasa_IznosBezDDV AS PresDDV," & _
                                    "  mat_stavki_out_kasa_Usluga,  mat_stavki_out_kasa_DDVStapka,  Mat_Stavki_Out_Kasa_FID, " & _
                                    " mat_stavki_out_Kasa_User,  mat_stavki_out_DateTimeRec,  mat_stavki_out_Kasa_BrKasa," & _
                                    "  mat_stavki_out_Kasa_Save,  mat_stavki_out_Kasa_Storno,  mat_stavki_out_Kasa_Nacin, " & _
                                    "  Mat_Stavki_Out_Kasa_Datum, Mat_Stavki_Out_Kasa_MK, Mat_Stavki_Out_Kasa_Kupuvac_ID, Mat_Stavki_Out_Kasa_Art_Opis FROM  mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @prmesto ; "
        ' Placed after the INSERT, so each sales point's rows are copied before the same WHERE
        ' condition removes them from the register table.
        Dim Kweri_Delete As String = " DELETE FROM mat_stavki_out_kasa WHERE Mat_Stavki_Out_Kasa_ProdMesto = @prmesto ;"
        ' Both statements travel in one command text, so the single @prmesto parameter fills the
        ' placeholder in each of them.
        Dim KweriFinale As String = Kweri_kopii + Kweri_Delete

        Dim sqlConnection1 As MySqlConnection       'Definirame Objekt Sql_Konekcija
        Dim cmd As New MySqlCommand                 'Definirame Objekt Koman
        Try
            'Gi Setirame Parametrite Za Povrzuvanje So Baza Podatoci
            sqlConnection1 = New MySqlConnection(My.Settings.DBConnStr) 'Konekcija Sepak Odi Vo Settings
            sqlConnection1.Open()

            With cmd
                .CommandText = KweriFinale
                .Connection = sqlConnection1
                ' The sales point is passed as a bound parameter rather than concatenated into the
                ' SQL.
                .Parameters.AddWithValue("@prmesto", prmesto)
                .ExecuteNonQuery()
            End With

            sqlConnection1.Close()

        Catch ex As Exception
            ' The full exception text is shown and not rethrown, so the caller continues as if the
            ' copy had succeeded.
            MsgBox(ex.ToString)
        Finally
            ' Runs on both success and failure paths; the Nothing check covers a failure before
            ' the connection object was created.
            If sqlConnection1 IsNot Nothing Then sqlConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists each distinct account ID in fin_stav that has no matching Anal_konto in konplan_anal,
    ''' using GROUP BY so each one appears once. If any exist, the IDs are shown in a warning and
    ''' the analytic catalog dialog opens. Under standard SQL rules, a NULL Anal_konto makes NOT IN
    ''' match nothing, so no warning would appear.
    ''' </summary>
    Public Sub Kontrollo_Kontot_Fin_Stav()
        Try
            Dim sqlConnection1 As New MySqlConnection 'Definirame Objekt Sql_Konekcija
            'Gi Setirame Parametrite Za Povrzuvanje So Baza Podatoci
            Dim da As MySqlDataAdapter
            Dim ds As DataTable = New DataTable
            Dim sSQL As String
            sqlConnection1.ConnectionString = My.Settings.DBConnStr
            sqlConnection1.Open()
            'Zemi Gi Site Konkretni Konta Sto Se Stnali Vo Glavna Knjiga A Ne Sreteni Se Podole Vo Analitichki Konta
            '------------------------------------------------------------------------------------------------------------------
            sSQL = "select fin_stav.Fin_Stav_KonPlan_Anal_ID from fin_stav " & _
                   "WHERE   Fin_Stav_KonPlan_Anal_ID  NOT IN ( SELECT konplan_anal.Anal_konto from konplan_anal)  GROUP BY Fin_Stav_KonPlan_Anal_ID ;"
            da = New MySqlDataAdapter(sSQL, sqlConnection1)
            Try
                ' The inner Finally closes the connection as soon as the data is read, so it is
                ' not held open while the message box and the modal dialog wait for the user.
                da.Fill(ds)
            Finally
                sqlConnection1.Close()
            End Try
            '------------------------------------------------------------------------------------------------------------------
            Dim messageBoxVB As String = "За Избраниот субјект имате книжено конто кој не фигурира во каталог на Аналитички конта. Ве молиме Додадете ги во Каталогот." & vbCrLf & vbCrLf
            ' With an empty result nothing is shown and the dialog does not open.
            If ds.Rows.Count > 0 Then
                For I = 0 To ds.Rows.Count - 1
                    messageBoxVB = messageBoxVB & "Конто: " & ds.Rows(I).Item(0) & " - Нее регистриран во Каталог на Аналитички Конта" & vbCrLf
                Next
                MsgBox(messageBoxVB, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                Dim Fin_KontenPlan_Anal As New Fin_KontenPlan_Anal
                ' ShowDialog blocks until the user closes the catalog form, so the caller resumes
                ' only after accounts could have been added.
                Fin_KontenPlan_Anal.ShowDialog()

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Same check as Kontrollo_Kontot_Fin_Stav but against the carried-over balance table
    ''' fin_stav_presaldo. Without GROUP BY, an account used in several rows is listed once per row.
    ''' </summary>
    Public Sub Kontrollo_Kontot_Fin_Stav_PrenSaldo()
        Try
            Dim sqlConnection1 As New MySqlConnection 'Definirame Objekt Sql_Konekcija
            'Gi Setirame Parametrite Za Povrzuvanje So Baza Podatoci
            Dim da As MySqlDataAdapter
            Dim ds As DataTable = New DataTable
            Dim sSQL As String
            sqlConnection1.ConnectionString = My.Settings.DBConnStr
            sqlConnection1.Open()
            'Zemi Gi Site Konkretni Konta Sto Se Stnali Vo Glavna Knjiga A Ne Sreteni Se Podole Vo Analitichki Konta
            '------------------------------------------------------------------------------------------------------------------
            sSQL = "select fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID from fin_stav_presaldo " & _
                   "WHERE   Fin_Stav_PocSaldo_KonPlan_Anal_ID  NOT IN ( SELECT konplan_anal.Anal_konto from konplan_anal);"
            da = New MySqlDataAdapter(sSQL, sqlConnection1)
            Try
                ' Reading and closing follow the same pattern as the postings check.
                da.Fill(ds)
            Finally
                sqlConnection1.Close()
            End Try
            '------------------------------------------------------------------------------------------------------------------
            Dim messageBoxVB As String = "За Избраниот субјект имате книжено конто кој не фигурира во каталог на Аналитички конта. Ве молиме Додадете ги во Каталогот." & vbCrLf & vbCrLf
            If ds.Rows.Count > 0 Then
                For I = 0 To ds.Rows.Count - 1
                    messageBoxVB = messageBoxVB & "Конто: " & ds.Rows(I).Item(0) & " - Нее регистриран во Каталог на Аналитички Конта" & vbCrLf
                Next
                MsgBox(messageBoxVB, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                Dim Fin_KontenPlan_Anal As New Fin_KontenPlan_Anal
                Fin_KontenPlan_Anal.ShowDialog()

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
#End Region

    '-----------------------------------------------------------------------------
    'Tuka Kodot Go Vrakjam Nazad --------------------------------------------------
    '-----------------------------------------------------------------------------
#Region "Za Internet"


    ''' <summary>
    ''' Returns the major and minor version joined into one number, with the remaining parts
    ''' dropped. For example, "6.1.7601" becomes "61.7601" after the first dot is removed, then "61"
    ''' after cutting at the next dot, giving 61; "10.0.19045" gives 100.
    ''' </summary>
    Function WindowsVersion() As Long
        Dim Ver As String
        ' Any nonzero cached value counts as True and skips the WMI query.
        If intWinVersion Then
            WindowsVersion = intWinVersion
        Else
            Dim TmpVal As Long
            Dim OSS As Object, OSSt As Object
            OSSt = GetObject("winmgmts:")
            OSS = OSSt.InstancesOf("Win32_OperatingSystem")
            Dim OS
            ' If several instances are returned, the version of the last one is kept.
            For Each OS In OSS
                Ver = OS.Version
            Next
            TmpVal = InStr(Ver, ".", CompareMethod.Text)
            ' Removes only the first dot, which joins the major and minor parts.
            Ver = Left(Ver, TmpVal - 1) & Mid(Ver, TmpVal + 1)
            TmpVal = InStr(Ver, ".", CompareMethod.Text)
            ' With no second dot, the whole remaining string is kept.
            If TmpVal Then Ver = Left(Ver, TmpVal - 1)
            ' Val reads the leading digits as a number and stores the result in the cache for
            ' later calls.
            intWinVersion = Val(Ver)
            WindowsVersion = intWinVersion
        End If
    End Function

#End Region

End Module
