' Holds three independent helpers for financial postings. The first writes one header row into
' mat_findok with a single parameterized INSERT. The next two return empty DataTable schemas for
' posting lines, one with foreign-currency columns and one without. The last makes sure
' kat_intermag holds a row with ID 99. The two database helpers open their own connection from
' My.Settings.DBConnStr, share no state, need no call order, and handle errors differently: the
' insert shows the error and rethrows it, while the ID 99 check hides every error from its caller.
Imports MySql.Data.MySqlClient

Partial Module Funkcionet_Perbashketa

    ''' <summary>
    ''' Writes one header row into mat_findok for an invoice's financial posting. The row holds VAT
    ''' bases per rate, margins, account amounts, interest and foreign-currency cost lines. The Sub
    ''' returns nothing. On any exception the user sees a message box and the exception is then
    ''' passed on to the caller.
    ''' </summary>
    Public Sub _incizo_Fin_Dok_IN_Faktura(ByVal Mat_FinDok_TipDok As String, ByVal Mat_FinDok_BrDok As Double, ByVal Mat_FinDok_DataDok As Date, _
                                             ByVal Mat_FinDok_Stavki As Integer, ByVal Mat_FinDok_KontoPr1 As String, ByVal Mat_FinDok_KontoPr2 As String, ByVal Mat_FinDok_KontoPr3 As String, _
                                             ByVal Mat_FinDok_Dobavuvac As String, ByVal Mat_FinDok_BrFakturaVlez As String, ByVal Mat_FinDok_BrFakturaIzlez As Double, ByVal Mat_FinDok_Dena As Double, _
                                             ByVal Mat_FinDok_IznosSoDDV As Double, ByVal Mat_FinDok_Iznos5DDV As Double, ByVal Mat_FinDok_Iznos18DDV As Double, ByVal Mat_FinDok_IznosBezDDV As Double, ByVal Mat_FinDok_Opis As String, ByVal Mat_FinDok_Plateno As Double, ByVal Mat_FinDok_Marza As Double, _
                                             ByVal Mat_FinDok_Osn5 As Double, ByVal Mat_FinDok_Osn18 As Double, ByVal Mat_FinDok_Osn0 As Double, ByVal Mat_FinDok_Osn25 As Double, ByVal Mat_FinDok_Osn218 As Double, ByVal Mat_FinDok_OsnVkupno As Double, _
                                             ByVal Mat_FinDok_5_Marza As Double, ByVal Mat_FinDok_5_ProdVred As Double, ByVal Mat_FinDok_5_DDV As Double, ByVal Mat_FinDok_5_Vkupno As Double, ByVal Mat_FinDok_18_Marza As Double, ByVal Mat_FinDok_18_ProdVred As Double, ByVal Mat_FinDok_18_DDV As Double, ByVal Mat_FinDok_18_Vkupno As Double, ByVal Mat_FinDok_0_Marza As Double, ByVal Mat_FinDok_0_ProdVred As Double, ByVal Mat_FinDok_0_DDV As Double, ByVal Mat_FinDok_0_Vkupno As Double, _
                                             ByVal Mat_FinDok_KontoPr3_5 As Double, ByVal Mat_FinDok_KontoPr3_18 As Double, ByVal Mat_FinDok_KontoPr3_0 As Double, ByVal Mat_FinDok_KontoPr2_5 As Double, ByVal Mat_FinDok_KontoPr2_18 As Double, ByVal Mat_FinDok_KontoPr2_0 As Double, ByVal Mat_FinDok_660 As Double, ByVal Mat_FinDok_663 As Double, ByVal Mat_FinDok_669 As Double, ByVal Mat_FinDok_664005 As Double, ByVal Mat_FinDok_664018 As Double, _
                                             ByVal Mat_FinDok_KontoPr2Vkupno As Double, ByVal Mat_FinDok_KontoPr3Vkupno As Double, ByVal Mat_FinDok_FID As String, ByVal Mat_FinDok_VlezIzlez As String, ByVal Mat_FinDok_Kamata_Konto As String, ByVal Mat_FinDok_Kamata_Suma As Double, ByVal Mat_FinDok_DevUcd As String, _
                                             ByVal Mat_FinDok_DevValuta As String, ByVal Mat_FinDok_DevKurs As Double, ByVal Mat_FinDok_DevShpedFra As String, ByVal Mat_FinDok_DevShpedKonto As String, ByVal Mat_FinDok_DevShpedIznos As Double, ByVal Mat_FinDok_DevShpedUslKonto As String, ByVal Mat_FinDok_DevShpedUslIznos As Double, ByVal Mat_FinDok_DevShpedDDVKonto As String, ByVal Mat_FinDok_DevShpedDDVIznos As Double, ByVal Mat_FinDok_DevTransFra As String, ByVal Mat_FinDok_DevTransKonto As String, _
                                             ByVal Mat_FinDok_DevTransIznos As Double, ByVal Mat_FinDok_DevOsigFra As String, ByVal Mat_FinDok_DevOsigKonto As String, ByVal Mat_FinDok_DevOsigIznos As Double, ByVal Mat_FinDok_DevCartaksFra As String, ByVal Mat_FinDok_DevCartaksKonto As String, ByVal Mat_FinDok_DevCartaksIznos As Double, ByVal Mat_FinDok_DevDrugoFra As String, ByVal Mat_FinDok_DevDrugoKonto As String, ByVal Mat_FinDok_DevDrugoIznos As Double, ByVal Mat_FinDok_DevCarina As Double, ByVal Mat_FinDok_Trans_DDV5 As Double, ByVal Mat_FinDok_Trans_DDV18 As Double, _
                                             ByVal Mat_FinDok_Orig_DDV5 As Double, ByVal Mat_FinDok_Orig_DDV18 As Double, ByVal Mat_FinDok_Drugo_DDV5 As Double, ByVal Mat_FinDok_Drugo_DDV18 As Double, ByVal Mat_FinDok_DobDDVMK As Integer, ByVal Mat_FinDok_DevShpedTroshKonto As String, ByVal Mat_FinDok_DevShpedTroshIznos As Double, ByVal Mat_FinDok_Analitika As String, ByVal Mat_FinDok_Arhiv_Br As String, ByVal Mat_FinDok_Iznos10DDV As Double, ByVal Mat_FinDok_Osn10 As Double, ByVal Mat_FinDok_PlatenoKesh As Integer, ByVal Mat_FinDok_10_Marza As Double, ByVal Mat_FinDok_10_ProdVred As Double, ByVal Mat_FinDok_10_DDV As Double, _
                                             ByVal Mat_FinDok_10_Vkupno As Double, ByVal Mat_FinDok_669_Konto As String, ByVal Mat_FinDok_664010 As Double, ByVal Mat_FinDok_Dob_NEDDV As Double, ByVal Mat_FinDok_ProdMesto_Sub As String, ByVal Mat_FinDok_Analitika_Dev As String, ByVal Mat_FinDok_Edit As Integer)

        ' The outer Try covers building the connection, opening it and running the INSERT. A
        ' failure at any of these steps, including a bad connection string or an unreachable
        ' server, reaches the same message box and rethrow.
        Try

            Dim MyConnection As MySqlConnection
            Dim MyCommand As MySqlCommand
            Dim doSQL As String

            ' A new connection object is built on each call, and the connection string is read
            ' from application settings each time. Nothing is kept between calls, so each insert
            ' stands alone and is not part of a shared transaction.
            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyCommand = New MySqlCommand()

            ' The column list and the VALUES list are matched by position, so both must keep the
            ' same count and order. If a column is added to one list but not the other, MySQL
            ' rejects the statement and no row is written. The literal is joined from three
            ' pieces, and the spaces at the piece boundaries keep the tokens apart.
            doSQL = "INSERT INTO mat_findok ( Mat_FinDok_TipDok, Mat_FinDok_BrDok, Mat_FinDok_DataDok, Mat_FinDok_Stavki, Mat_FinDok_KontoPr1, Mat_FinDok_KontoPr2, Mat_FinDok_KontoPr3, Mat_FinDok_Dobavuvac, Mat_FinDok_BrFakturaVlez, Mat_FinDok_BrFakturaIzlez, Mat_FinDok_Dena, Mat_FinDok_IznosSoDDV, Mat_FinDok_Iznos5DDV, Mat_FinDok_Iznos18DDV, Mat_FinDok_IznosBezDDV, Mat_FinDok_Opis, Mat_FinDok_Plateno, Mat_FinDok_Marza, Mat_FinDok_Osn5, Mat_FinDok_Osn18, Mat_FinDok_Osn0, Mat_FinDok_Osn25, Mat_FinDok_Osn218, Mat_FinDok_OsnVkupno, Mat_FinDok_5_Marza, Mat_FinDok_5_ProdVred, Mat_FinDok_5_DDV, Mat_FinDok_5_Vkupno, Mat_FinDok_18_Marza, Mat_FinDok_18_ProdVred, Mat_FinDok_18_DDV, Mat_FinDok_18_Vkupno, Mat_FinDok_0_Marza, Mat_FinDok_0_ProdVred, Mat_FinDok_0_DDV, Mat_FinDok_0_Vkupno, Mat_FinDok_KontoPr3_5, Mat_FinDok_KontoPr3_18, Mat_FinDok_KontoPr3_0, Mat_FinDok_KontoPr2_5, Mat_FinDok_KontoPr2_18, Mat_FinDok_KontoPr2_0, Mat_FinDok_660, Mat_FinDok_663, Mat_FinDok_669, Mat_FinDok_664005, Mat_FinDok_664018, Mat_FinDok_KontoPr2Vkupno, Mat_FinDok_KontoPr3Vkupno, Mat_FinDok_FID, Mat_FinDok_VlezIzlez, Mat_FinDok_Kamata_Konto, Mat_FinDok_Kamata_Suma, Mat_FinDok_DevUcd, Mat_FinDok_DevValuta, Mat_FinDok_DevKurs, Mat_FinDok_DevShpedFra, Mat_FinDok_DevShpedKonto, Mat_FinDok_DevShpedIznos, Mat_FinDok_DevShpedUslKonto, Mat_FinDok_DevShpedUslIznos, Mat_FinDok_DevShpedDDVKonto, Mat_FinDok_DevShpedDDVIznos, Mat_FinDok_DevTransFra, Mat_FinDok_DevTransKonto, " & _
                    " Mat_FinDok_DevTransIznos, Mat_FinDok_DevOsigFra, Mat_FinDok_DevOsigKonto, Mat_FinDok_DevOsigIznos, Mat_FinDok_DevCartaksFra, Mat_FinDok_DevCartaksKonto, Mat_FinDok_DevCartaksIznos, Mat_FinDok_DevDrugoFra, Mat_FinDok_DevDrugoKonto, Mat_FinDok_DevDrugoIznos, Mat_FinDok_DevCarina, Mat_FinDok_Trans_DDV5, Mat_FinDok_Trans_DDV18, Mat_FinDok_Orig_DDV5, Mat_FinDok_Orig_DDV18, Mat_FinDok_Drugo_DDV5, Mat_FinDok_Drugo_DDV18, Mat_FinDok_DobDDVMK, Mat_FinDok_DevShpedTroshKonto, Mat_FinDok_DevShpedTroshIznos, Mat_FinDok_Analitika, Mat_FinDok_Arhiv_Br, Mat_FinDok_Iznos10DDV, Mat_FinDok_Osn10, Mat_FinDok_PlatenoKesh, Mat_FinDok_10_Marza, Mat_FinDok_10_ProdVred, Mat_FinDok_10_DDV, Mat_FinDok_10_Vkupno, Mat_FinDok_669_Konto, Mat_FinDok_664010, Mat_FinDok_Dob_NEDDV, Mat_FinDok_ProdMesto_Sub, Mat_FinDok_Analitika_Dev, Mat_FinDok_Edit  ) " & _
                    " VALUES (  @Mat_FinDok_TipDok, @Mat_FinDok_BrDok, @Mat_FinDok_DataDok, @Mat_FinDok_Stavki, @Mat_FinDok_KontoPr1, @Mat_FinDok_KontoPr2, @Mat_FinDok_KontoPr3, @Mat_FinDok_Dobavuvac, @Mat_FinDok_BrFakturaVlez, @Mat_FinDok_BrFakturaIzlez, @Mat_FinDok_Dena, @Mat_FinDok_IznosSoDDV, @Mat_FinDok_Iznos5DDV, @Mat_FinDok_Iznos18DDV, @Mat_FinDok_IznosBezDDV, @Mat_FinDok_Opis, @Mat_FinDok_Plateno, @Mat_FinDok_Marza, @Mat_FinDok_Osn5, @Mat_FinDok_Osn18, @Mat_FinDok_Osn0, @Mat_FinDok_Osn25, @Mat_FinDok_Osn218, @Mat_FinDok_OsnVkupno, @Mat_FinDok_5_Marza, @Mat_FinDok_5_ProdVred, @Mat_FinDok_5_DDV, @Mat_FinDok_5_Vkupno, @Mat_FinDok_18_Marza, @Mat_FinDok_18_ProdVred, @Mat_FinDok_18_DDV, @Mat_FinDok_18_Vkupno, @Mat_FinDok_0_Marza, @Mat_FinDok_0_ProdVred, @Mat_FinDok_0_DDV, @Mat_FinDok_0_Vkupno, @Mat_FinDok_KontoPr3_5, @Mat_FinDok_KontoPr3_18, @Mat_FinDok_KontoPr3_0, @Mat_FinDok_KontoPr2_5, @Mat_FinDok_KontoPr2_18, @Mat_FinDok_KontoPr2_0, @Mat_FinDok_660, @Mat_FinDok_663, @Mat_FinDok_669, @Mat_FinDok_664005, @Mat_FinDok_664018, @Mat_FinDok_KontoPr2Vkupno, @Mat_FinDok_KontoPr3Vkupno, @Mat_FinDok_FID, @Mat_FinDok_VlezIzlez, @Mat_FinDok_Kamata_Konto, @Mat_FinDok_Kamata_Suma, @Mat_FinDok_DevUcd, @Mat_FinDok_DevValuta, @Mat_FinDok_DevKurs, @Mat_FinDok_DevShpedFra, @Mat_FinDok_DevShpedKonto, @Mat_FinDok_DevShpedIznos, @Mat_FinDok_DevShpedUslKonto, @Mat_FinDok_DevShpedUslIznos, @Mat_FinDok_DevShpedDDVKonto, @Mat_FinDok_DevShpedDDVIznos, @Mat_FinDok_DevTransFra, @Mat_FinDok_DevTransKonto, " & _
                    " @Mat_FinDok_DevTransIznos, @Mat_FinDok_DevOsigFra, @Mat_FinDok_DevOsigKonto, @Mat_FinDok_DevOsigIznos, @Mat_FinDok_DevCartaksFra, @Mat_FinDok_DevCartaksKonto, @Mat_FinDok_DevCartaksIznos, @Mat_FinDok_DevDrugoFra, @Mat_FinDok_DevDrugoKonto, @Mat_FinDok_DevDrugoIznos, @Mat_FinDok_DevCarina, @Mat_FinDok_Trans_DDV5, @Mat_FinDok_Trans_DDV18, @Mat_FinDok_Orig_DDV5, @Mat_FinDok_Orig_DDV18, @Mat_FinDok_Drugo_DDV5, @Mat_FinDok_Drugo_DDV18, @Mat_FinDok_DobDDVMK, @Mat_FinDok_DevShpedTroshKonto, @Mat_FinDok_DevShpedTroshIznos, @Mat_FinDok_Analitika, @Mat_FinDok_Arhiv_Br, @Mat_FinDok_Iznos10DDV, @Mat_FinDok_Osn10, @Mat_FinDok_PlatenoKesh, @Mat_FinDok_10_Marza, @Mat_FinDok_10_ProdVred, @Mat_FinDok_10_DDV, @Mat_FinDok_10_Vkupno, @Mat_FinDok_669_Konto, @Mat_FinDok_664010, @Mat_FinDok_Dob_NEDDV, @Mat_FinDok_ProdMesto_Sub, @Mat_FinDok_Analitika_Dev, @Mat_FinDok_Edit  ) "

            ' Open sits outside the inner Try. If opening fails, the inner Finally never runs and
            ' control goes straight to the outer Catch, where there is no open connection to
            ' close.
            MyConnection.Open()
            ' This inner Try/Finally closes the connection whether ExecuteNonQuery succeeds or
            ' throws. A thrown exception then continues outward to the outer Catch.
            Try

            With MyCommand
                .CommandText = doSQL
                .Connection = MyConnection
                ' Each @name placeholder in doSQL needs a parameter added here with exactly the
                ' same name. A placeholder with no matching parameter makes ExecuteNonQuery throw.
                ' That exception is shown in the message box and passed on, and no row is written.
                .Parameters.AddWithValue("@Mat_FinDok_TipDok", Mat_FinDok_TipDok)
                ' AddWithValue picks the parameter's database type from the runtime type of the
                ' value. BrDok therefore goes out as a double, and the server converts it to the
                ' column's type.
                .Parameters.AddWithValue("@Mat_FinDok_BrDok", Mat_FinDok_BrDok)
                ' The whole Date value is sent, including any time of day the caller set. How much
                ' of it is stored depends on the column's type in mat_findok.
                .Parameters.AddWithValue("@Mat_FinDok_DataDok", Mat_FinDok_DataDok)
                .Parameters.AddWithValue("@Mat_FinDok_Stavki", Mat_FinDok_Stavki)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr1", Mat_FinDok_KontoPr1)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2", Mat_FinDok_KontoPr2)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3", Mat_FinDok_KontoPr3)
                .Parameters.AddWithValue("@Mat_FinDok_Dobavuvac", Mat_FinDok_Dobavuvac)
                ' The incoming invoice number is passed as a String, while the outgoing number on
                ' the next line is a Double. The two are sent with those different types.
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaVlez", Mat_FinDok_BrFakturaVlez)
                .Parameters.AddWithValue("@Mat_FinDok_BrFakturaIzlez", Mat_FinDok_BrFakturaIzlez)
                .Parameters.AddWithValue("@Mat_FinDok_Dena", Mat_FinDok_Dena)
                .Parameters.AddWithValue("@Mat_FinDok_IznosSoDDV", Mat_FinDok_IznosSoDDV)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos5DDV", Mat_FinDok_Iznos5DDV)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos18DDV", Mat_FinDok_Iznos18DDV)
                .Parameters.AddWithValue("@Mat_FinDok_IznosBezDDV", Mat_FinDok_IznosBezDDV)
                ' The description is sent as a parameter value and is not pasted into the SQL
                ' text. Quotes or semicolons in it are stored as plain text and cannot change the
                ' statement.
                .Parameters.AddWithValue("@Mat_FinDok_Opis", Mat_FinDok_Opis)
                .Parameters.AddWithValue("@Mat_FinDok_Plateno", Mat_FinDok_Plateno)
                .Parameters.AddWithValue("@Mat_FinDok_Marza", Mat_FinDok_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_Osn5", Mat_FinDok_Osn5)
                .Parameters.AddWithValue("@Mat_FinDok_Osn18", Mat_FinDok_Osn18)
                .Parameters.AddWithValue("@Mat_FinDok_Osn0", Mat_FinDok_Osn0)
                ' Osn25 and Osn218 are sent exactly as given. This method computes and checks
                ' nothing, so any link between the bases and OsnVkupno must be kept by the caller.
                .Parameters.AddWithValue("@Mat_FinDok_Osn25", Mat_FinDok_Osn25)
                .Parameters.AddWithValue("@Mat_FinDok_Osn218", Mat_FinDok_Osn218)
                .Parameters.AddWithValue("@Mat_FinDok_OsnVkupno", Mat_FinDok_OsnVkupno)
                .Parameters.AddWithValue("@Mat_FinDok_5_Marza", Mat_FinDok_5_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_5_ProdVred", Mat_FinDok_5_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_5_DDV", Mat_FinDok_5_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_5_Vkupno", Mat_FinDok_5_Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_18_Marza", Mat_FinDok_18_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_18_ProdVred", Mat_FinDok_18_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_18_DDV", Mat_FinDok_18_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_18_Vkupno", Mat_FinDok_18_Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_0_Marza", Mat_FinDok_0_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_0_ProdVred", Mat_FinDok_0_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_0_DDV", Mat_FinDok_0_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_0_Vkupno", Mat_FinDok_0_Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_5", Mat_FinDok_KontoPr3_5)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_18", Mat_FinDok_KontoPr3_18)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3_0", Mat_FinDok_KontoPr3_0)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_5", Mat_FinDok_KontoPr2_5)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_18", Mat_FinDok_KontoPr2_18)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2_0", Mat_FinDok_KontoPr2_0)
                ' These account-amount fields are passed through unchanged, like every other value
                ' in this Sub. No totals such as KontoPr2Vkupno are worked out from them here.
                .Parameters.AddWithValue("@Mat_FinDok_660", Mat_FinDok_660)
                .Parameters.AddWithValue("@Mat_FinDok_663", Mat_FinDok_663)
                .Parameters.AddWithValue("@Mat_FinDok_669", Mat_FinDok_669)
                .Parameters.AddWithValue("@Mat_FinDok_664005", Mat_FinDok_664005)
                .Parameters.AddWithValue("@Mat_FinDok_664018", Mat_FinDok_664018)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr2Vkupno", Mat_FinDok_KontoPr2Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_KontoPr3Vkupno", Mat_FinDok_KontoPr3Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_FID", Mat_FinDok_FID)
                .Parameters.AddWithValue("@Mat_FinDok_VlezIzlez", Mat_FinDok_VlezIzlez)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Konto", Mat_FinDok_Kamata_Konto)
                .Parameters.AddWithValue("@Mat_FinDok_Kamata_Suma", Mat_FinDok_Kamata_Suma)
                .Parameters.AddWithValue("@Mat_FinDok_DevUcd", Mat_FinDok_DevUcd)
                .Parameters.AddWithValue("@Mat_FinDok_DevValuta", Mat_FinDok_DevValuta)
                ' The exchange rate is stored as given. The method never multiplies any amount by
                ' it, so the foreign-currency and local amounts are related only as the caller
                ' computed them.
                .Parameters.AddWithValue("@Mat_FinDok_DevKurs", Mat_FinDok_DevKurs)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedFra", Mat_FinDok_DevShpedFra)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedKonto", Mat_FinDok_DevShpedKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedIznos", Mat_FinDok_DevShpedIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedUslKonto", Mat_FinDok_DevShpedUslKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedUslIznos", Mat_FinDok_DevShpedUslIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedDDVKonto", Mat_FinDok_DevShpedDDVKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedDDVIznos", Mat_FinDok_DevShpedDDVIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransFra", Mat_FinDok_DevTransFra)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransKonto", Mat_FinDok_DevTransKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevTransIznos", Mat_FinDok_DevTransIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigFra", Mat_FinDok_DevOsigFra)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigKonto", Mat_FinDok_DevOsigKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevOsigIznos", Mat_FinDok_DevOsigIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevCartaksFra", Mat_FinDok_DevCartaksFra)
                .Parameters.AddWithValue("@Mat_FinDok_DevCartaksKonto", Mat_FinDok_DevCartaksKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevCartaksIznos", Mat_FinDok_DevCartaksIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoFra", Mat_FinDok_DevDrugoFra)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoKonto", Mat_FinDok_DevDrugoKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevDrugoIznos", Mat_FinDok_DevDrugoIznos)
                .Parameters.AddWithValue("@Mat_FinDok_DevCarina", Mat_FinDok_DevCarina)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV5", Mat_FinDok_Trans_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Trans_DDV18", Mat_FinDok_Trans_DDV18)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV5", Mat_FinDok_Orig_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Orig_DDV18", Mat_FinDok_Orig_DDV18)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV5", Mat_FinDok_Drugo_DDV5)
                .Parameters.AddWithValue("@Mat_FinDok_Drugo_DDV18", Mat_FinDok_Drugo_DDV18)
                ' DobDDVMK, PlatenoKesh and Edit arrive as Integer flags or codes and are stored
                ' as those numbers. This method does not map them to any other value.
                .Parameters.AddWithValue("@Mat_FinDok_DobDDVMK", Mat_FinDok_DobDDVMK)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedTroshKonto", Mat_FinDok_DevShpedTroshKonto)
                .Parameters.AddWithValue("@Mat_FinDok_DevShpedTroshIznos", Mat_FinDok_DevShpedTroshIznos)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika", Mat_FinDok_Analitika)
                .Parameters.AddWithValue("@Mat_FinDok_Arhiv_Br", Mat_FinDok_Arhiv_Br)
                .Parameters.AddWithValue("@Mat_FinDok_Iznos10DDV", Mat_FinDok_Iznos10DDV)
                .Parameters.AddWithValue("@Mat_FinDok_Osn10", Mat_FinDok_Osn10)
                .Parameters.AddWithValue("@Mat_FinDok_PlatenoKesh", Mat_FinDok_PlatenoKesh)
                .Parameters.AddWithValue("@Mat_FinDok_10_Marza", Mat_FinDok_10_Marza)
                .Parameters.AddWithValue("@Mat_FinDok_10_ProdVred", Mat_FinDok_10_ProdVred)
                .Parameters.AddWithValue("@Mat_FinDok_10_DDV", Mat_FinDok_10_DDV)
                .Parameters.AddWithValue("@Mat_FinDok_10_Vkupno", Mat_FinDok_10_Vkupno)
                .Parameters.AddWithValue("@Mat_FinDok_669_Konto", Mat_FinDok_669_Konto)
                .Parameters.AddWithValue("@Mat_FinDok_664010", Mat_FinDok_664010)
                .Parameters.AddWithValue("@Mat_FinDok_Dob_NEDDV", Mat_FinDok_Dob_NEDDV)
                .Parameters.AddWithValue("@Mat_FinDok_ProdMesto_Sub", Mat_FinDok_ProdMesto_Sub)
                .Parameters.AddWithValue("@Mat_FinDok_Analitika_Dev", Mat_FinDok_Analitika_Dev)
                .Parameters.AddWithValue("@Mat_FinDok_Edit", Mat_FinDok_Edit)
                ' The count of affected rows that ExecuteNonQuery returns is discarded. The method
                ' does not look for an existing row first, so calling it twice with the same
                ' values inserts two rows unless a table constraint rejects the second.
                .ExecuteNonQuery()
            End With

            Finally
                ' This runs after both a successful and a failed ExecuteNonQuery. The connection
                ' is therefore never left open once Open has succeeded.
                MyConnection.Close()
            End Try

        Catch myerror As Exception
            ' ToString includes the exception type and stack trace, not just the message. The
            ' exception is then rethrown.
            MsgBox(myerror.ToString)
            ' A bare Throw keeps the original stack trace. A caller that also shows its own
            ' message will make the user see two dialogs for one failure.
            Throw
        End Try


    End Sub

    ''' <summary>
    ''' Builds an empty posting-line table with fifteen typed columns and no rows. Beside the debit
    ''' and credit amounts, it has a due date and foreign-currency debit, credit, currency and rate
    ''' columns. Callers fill and read the table by these column names, so renaming one breaks them.
    ''' </summary>
    Public Function Krijo_DT_FinStavki_Per_MAT_FIN_dev() As DataTable
        Dim dt As New DataTable
        ' TipDok and BrDok are Integer here, while the insert above takes TipDok as a String and
        ' BrDok as a Double. A value copied across must convert to Integer, or the DataTable
        ' rejects it when it is set.
        dt.Columns.Add("TipDok", GetType(Integer))
        dt.Columns.Add("BrDok", GetType(Integer))
        dt.Columns.Add("DatumNalog", GetType(Date))
        dt.Columns.Add("Datum", GetType(Date))
        dt.Columns.Add("Konto", GetType(String))
        dt.Columns.Add("SubKonto", GetType(String))
        dt.Columns.Add("Opis", GetType(String))
        ' Dolzi and Pobaruva hold the local-currency debit and credit amounts. DevDolzi and
        ' DevPobaruva below hold the matching foreign-currency amounts, next to DevValuta and
        ' DevKurs.
        dt.Columns.Add("Dolzi", GetType(Double))
        dt.Columns.Add("Pobaruva", GetType(Double))
        dt.Columns.Add("DatumValuta", GetType(Date))
        dt.Columns.Add("DevDolzi", GetType(Double))
        dt.Columns.Add("DevPobaruva", GetType(Double))
        dt.Columns.Add("DevValuta", GetType(String))
        dt.Columns.Add("DevKurs", GetType(Double))
        dt.Columns.Add("FID", GetType(String))
        Return dt
    End Function

    ''' <summary>
    ''' Builds the eleven-column posting-line table without foreign-currency columns. Compared with
    ''' the table above, it adds OldFID and lacks DatumValuta and the four Dev columns. The column
    ''' order also differs, so code that reads columns by index instead of by name gets different
    ''' fields from the two tables.
    ''' </summary>
    Public Function Krijo_DT_FinStavki_Per_MAT_FIN() As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("Datum", GetType(Date))
        dt.Columns.Add("Konto", GetType(String))
        dt.Columns.Add("SubKonto", GetType(String))
        dt.Columns.Add("Opis", GetType(String))
        dt.Columns.Add("Dolzi", GetType(Double))
        dt.Columns.Add("Pobaruva", GetType(Double))
        dt.Columns.Add("TipDok", GetType(Integer))
        dt.Columns.Add("BrDok", GetType(Integer))
        dt.Columns.Add("FID", GetType(String))
        dt.Columns.Add("DatumNalog", GetType(Date))
        dt.Columns.Add("OldFID", GetType(String))
        Return dt
    End Function

    ''' <summary>
    ''' Makes sure kat_intermag has a row whose IntMag_ID is 99. It first reads with a SELECT and
    ''' then inserts only if nothing came back, using two separate opens of one connection. Errors
    ''' are never reported to the caller.
    ''' </summary>
    Public Sub Shto_Katalon_Interen_99()

        ' The connection is declared outside the Try and set to Nothing so the Finally can test
        ' it. If the constructor throws, it stays Nothing and the Finally skips Close.
        Dim MyConnection As MySqlConnection = Nothing

        Try

            Dim sSQL As String
            ' The query only checks whether the row exists. The caller uses nothing from the
            ' result except the row count.
            sSQL = " SELECT kat_intermag.IntMag_ID FROM kat_intermag WHERE kat_intermag.IntMag_ID = 99"

            Dim MyDataAdapter As MySqlDataAdapter
            Dim MyDataSet As DataSet

            MyConnection = New MySqlConnection(My.Settings.DBConnStr)
            MyDataSet = New DataSet

            MyConnection.Open()

            Dim MyCommand As MySqlCommand
            MyCommand = New MySqlCommand()
            MyDataSet.Clear()
            MyDataAdapter = New MySqlDataAdapter(sSQL, MyConnection)
            ' The filled table is named konplan_anal, but the check below reads Tables(0) by
            ' index, so the name has no effect. Because the connection is already open, Fill
            ' leaves it open, and the next line closes it.
            MyDataAdapter.Fill(MyDataSet, "konplan_anal")

            ' The connection is closed between the check and the insert and reopened at the
            ' insert. A closed MySqlConnection object can be opened again, so one object serves
            ' both steps.
            MyConnection.Close()

            ' Zero rows means ID 99 is missing. For example, the first call on a table without
            ' that row inserts it; a second call gets one row back and skips the insert, so
            ' repeated calls leave one row.
            If MyDataSet.Tables(0).Rows.Count = 0 Then
                ' With no column list, this INSERT works only if kat_intermag has exactly three
                ' columns in this order: the ID, then the two text fields. If the table's columns
                ' change, the statement fails and the empty Catch hides the failure.
                sSQL = "INSERT INTO `kat_intermag` VALUES (99, 'ALL-Site-TëGjitha','ALL-Site-TëGjitha');"

                Dim MyCommand2 As MySqlCommand
                MyCommand2 = New MySqlCommand()
                MyConnection.Open()

                With MyCommand2
                    .CommandText = sSQL
                    .Connection = MyConnection
                    ' The insert runs on the reopened connection with no parameters, because every
                    ' value is a literal in the statement text.
                    .ExecuteNonQuery()
                End With

                MyConnection.Close()
            End If

        Catch myerror As Exception
        Finally
            ' In the normal paths the connection is already closed by this point. Calling Close on
            ' a closed connection has no effect, so this line matters only when an exception
            ' struck while the connection was open.
            If MyConnection IsNot Nothing Then MyConnection.Close()
        End Try
    End Sub

End Module
