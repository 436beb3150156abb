' Brings an existing MySQL schema up to the layout the rest of the program expects, running dated
' upgrade steps chosen by the schema version string in My.Settings.Prg_DB_Version. Ndro_Databazat
' runs the steps from the one matching that version through the newest, in date order, and then
' writes the newest version string back into the firma table. Each step adds missing columns,
' changes column types, creates missing tables and seeds catalogue rows, with most changes gated
' by an existence or column-type check so a step can run again on a database that already has
' them. Each helper defined here opens its own connection from My.Settings.DBConnStr, runs one SQL
' batch and catches its own exception, so a failing helper shows or drops the error and the chain
' carries on. Option Compare Text makes every string test below, including the version and
' column-type comparisons, a case-insensitive text comparison rather than a numeric one.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Management
Imports System.Security.Cryptography
Module Mod_Ndrime_Ne_Baze

    ''' <summary>
    ''' Entry point of the upgrade. The order is fixed: set up the procedure, make sure the version
    ''' column exists, load the version, then branch. Each branch runs one suffix of the same step
    ''' chain (ver_18_10_2_5, Ver_18_12_05_01, Ver_19_06_10_1, Ver_22_01_01_1, Ver_22_07_01_1,
    ''' Ver_23_01_23_1, Ver_24_02_14), so a new step has to be appended to every branch that should
    ''' reach it, ahead of the version write.
    ''' </summary>
    Friend Sub Ndro_Databazat()

        ' Runs before the first Krijo_Kolona_Ne_Table call, so whatever it sets up is in place for
        ' every column step that follows, including the version column on the next line.
        Call krijo_Proceduren_AddColumnUnlessExists()

        ' The version column has to exist on databases that predate it, because
        ' Update_Tabela_Klient_DB_Version writes into firma.Firma_DB_Version at the end of each
        ' branch. It is added with an empty-string default.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_DB_Version", "varchar(20) DEFAULT ''")

        ' Called after the version column is ensured and before the branch below tests
        ' My.Settings.Prg_DB_Version, so the branch sees the value loaded for this database.
        Call _Lexo_Db_Version()

        If My.Settings.Prg_DB_Version <= "19.05.07.1" Then

            ' The oldest databases get every step from the first dated one onward. The steps run
            ' in date order because later steps alter columns and tables that earlier steps add,
            ' such as the Firma_Ziro columns handled in both ver_18_10_2_5 and Ver_22_07_01_1.
            Call ver_18_10_2_5()
            Call Ver_18_12_05_01()

            Call Ver_19_06_10_1()

            Call Ver_22_01_01_1()

            Call Ver_22_07_01_1()

            Call Ver_23_01_23_1()

            Call Ver_24_02_14()

            Call Update_Tabela_Klient_DB_Version("24.02.14.01")

            ' Leaving here keeps the ElseIf tests below from being evaluated after the version
            ' write.
            Exit Sub

        ElseIf My.Settings.Prg_DB_Version = "19.06.10.1" Then

            Call Ver_19_06_10_1()

            Call Ver_22_01_01_1()

            Call Ver_22_07_01_1()

            Call Ver_23_01_23_1()

            Call Ver_24_02_14()

            Call Update_Tabela_Klient_DB_Version("24.02.14.01")
            Exit Sub

        ElseIf My.Settings.Prg_DB_Version = "22.01.01.1" Then

            Call Ver_22_01_01_1()

            Call Ver_22_07_01_1()

            Call Ver_23_01_23_1()


            Call Ver_24_02_14()

            Call Update_Tabela_Klient_DB_Version("24.02.14.01")
            Exit Sub

        ElseIf My.Settings.Prg_DB_Version = "22.07.01.1" Then

            ' Starts the chain at the 22.07.01 step, then the remaining two steps, then the
            ' version write.
            Call Ver_22_07_01_1()

            Call Ver_23_01_23_1()

            Call Ver_24_02_14()

            Call Update_Tabela_Klient_DB_Version("24.02.14.01")
            Exit Sub


        ElseIf My.Settings.Prg_DB_Version = "23.01.23.01" Then

            Call Ver_23_01_23_1()

            Call Ver_24_02_14()

            Call Update_Tabela_Klient_DB_Version("24.02.14.01")
            Exit Sub

        ElseIf My.Settings.Prg_DB_Version = "24.02.14.01" Then

            ' The newest version only re-applies its own step and skips the version write.
            ' Ver_24_02_14 therefore runs on every start of an up-to-date database, so everything
            ' in it must tolerate being repeated.
            Call Ver_24_02_14()

        Else
            Call Update_Tabela_Klient_DB_Version("19.06.10.1")

        End If

    End Sub
    Sub Ver_24_02_14()


        ' Under Option Compare Text this also matches "knig" or "Knig". For any other program type
        ' the saldo_konto table gets no sub-account columns.
        If My.Settings.Prg_llojProgrami = "KNIG" Then
            ' The two columns hold a ten-character value and a hundred-character text, both
            ' defaulting to an empty string, so existing saldo_konto rows read as blank rather
            ' than NULL.
            Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "saldo_konto", "Saldo_Konto_KontoSub", "varchar(10) DEFAULT ''")
            Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "saldo_konto", "Saldo_Konto_KontoSubEmri", "varchar(100) DEFAULT ''")
        End If


        ' Existing firma rows take 6 as the stored default for this new column.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_AnalitikaBrKar", "int(11) DEFAULT '6'")


    End Sub


    ''' <summary>
    ''' Upgrade step for 23.01.23. It first creates a stored procedure, then five tables when they
    ''' are missing, then columns on the document, firma, art and amortizim_pres tables.
    ''' </summary>
    Sub Ver_23_01_23_1()

        ' Called without an existence check, so it runs every time this step runs.
        Call krijo_Proceduren_SaldoKonto_sub()

        ' Each table in this step uses the same guard: Kontrollo_Egziston_Tabela with the exact
        ' table name used in the helper's CREATE TABLE. The CREATE statements here have no IF NOT
        ' EXISTS, so without the guard a rerun would fail inside the helper and show the error.
        If Kontrollo_Egziston_Tabela("klient_sub") = False Then
            Krijo_Tabela_KlientSub()
        End If

        If Kontrollo_Egziston_Tabela("kat_proiz") = False Then
            ' Krijo_Tabela_Kat_Proizvod seeds row 1. Art_Proiz_ID, added below with default 1,
            ' therefore points existing articles at that seeded row, and the table is created
            ' earlier in this step than the column.
            Krijo_Tabela_Kat_Proizvod()
        End If

        If Kontrollo_Egziston_Tabela("mat_kasadel") = False Then
            Krijo_Tabela_Mat_Kasa_del_Art()
        End If

        If Kontrollo_Egziston_Tabela("kat_vaga") = False Then
            Krijo_Tabela_Kat_Vaga()
        End If

        If Kontrollo_Egziston_Tabela("mat_kasa_temp") = False Then
            ' The temp table's columns repeat those of mat_stavki_out_kasa, including the ones
            ' later steps added to it, so it is created here after those additions exist.
            Krijo_Tabela_Mat_Kasa_Temp()
        End If

        ' The same varchar(13) sub-client column is added to three document tables (this one and
        ' the next two calls) with an empty default, so old rows carry no sub-client.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_KlientSub", "varchar(13) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_KlientSub", "varchar(13) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_KlientSub", "varchar(13) DEFAULT ''")

        ' The datetime column defaults to NULL, unlike the numeric and text columns here, which
        ' default to 0 or an empty string.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_DatumPLateno", "datetime DEFAULT NULL")
        ' Both firma option columns default to 0, so existing firma rows keep the behaviour they
        ' had before the columns existed.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_IspToFaktGrup", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Knig_Ista_Programa", "int(11) DEFAULT '0'")

        ' The default 1 matches the Proiz_ID of the 'No Info' row seeded by
        ' Krijo_Tabela_Kat_Proizvod above.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Proiz_ID", "int(11) DEFAULT '1'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmim_Shites_Gar", "double DEFAULT '0'")

        ' The default text 'PROS' is stored on every existing art row when the column is added.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_TipCena", "varchar(8) DEFAULT 'PROS'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_PlatenoIznos", "double DEFAULT '0'")

        ' These three columns are doubles with default 0 on mat_stavki_in.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_infoDDV5", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_infoDDV10", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_infoDDV18", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Grup_Art_Fakt", "int(11) DEFAULT '0'")

        ' The same 150-character column also appears in the CREATE TABLE of mat_kasa_temp, so the
        ' kasa table and its temp copy keep matching columns.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_Art_Opis", "varchar(150) DEFAULT ''")
        ' Both amortizim_pres columns are doubles defaulting to 0.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "amortizim_pres", "AmortPres_RevalorVred", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "amortizim_pres", "AmortPres_Tekovna", "double DEFAULT '0'")


    End Sub

    ''' <summary>
    ''' Upgrade step for 22.07.01. It adds an online-order table and two columns, then widens the
    ''' firma account and depot columns only when the first account column still has its old type.
    ''' </summary>
    Sub Ver_22_07_01_1()

        ' The guard name matches the table created in Krijo_Tabela_rest_onlineMenu; that CREATE
        ' has no IF NOT EXISTS.
        If Kontrollo_Egziston_Tabela("resnaronline") = False Then
            Call Krijo_Tabela_rest_onlineMenu()
        End If

        ' Both columns are added with defaults, 0 for the int and an empty string for the varchar.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_RumbDec", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_HScode", "varchar(50) DEFAULT ''")

        Dim _TipColumnZiro1 As String

        ' Kthe_tip_Column_ne_tabel returns the column's type as a string, which the test below
        ' compares with a literal.
        _TipColumnZiro1 = Kthe_tip_Column_ne_tabel("firma", "Firma_Ziro1")

        ' Only Firma_Ziro1 is checked, and it decides for all eight columns. After the change
        ' Firma_Ziro1 reads "varchar(25)", so a rerun skips the block. Option Compare Text also
        ' lets "VARCHAR(15)" match. If Firma_Ziro1 has any other type, none of the eight columns
        ' is touched.
        If _TipColumnZiro1 = "varchar(15)" Then
            ' The four Ziro columns go to 25 characters. The new type string carries no DEFAULT
            ' clause, unlike the calls in ver_18_10_2_5.
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro1", "varchar(25)")
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro2", "varchar(25)")
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro3", "varchar(25)")
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro4", "varchar(25)")

            ' The four Depo columns go to 50 characters under the same Ziro1 gate, so they change
            ' only in the same run as the Ziro columns.
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Depo1", "varchar(50)")
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Depo2", "varchar(50)")
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Depo3", "varchar(50)")
            Call Ndro_Tipin_e_Kolones("firma", "Firma_Depo4", "varchar(50)")
        End If

    End Sub
    ''' <summary>
    ''' Upgrade step for 22.01.01. It adds columns to firma, the document and article tables and
    ''' fin_stav, creates cmd_setting when it is missing, then calls two catalogue seeding routines.
    ''' </summary>
    Sub Ver_22_01_01_1()

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rabnal_Zaliha", "int(11) DEFAULT '0'")
        ' Added as a double defaulting to 0, next to Nivel_Proc, which Ver_19_06_10_1 adds to the
        ' same table.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_nivelacija", "Nivel_Proc_Pokac", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_Kupuvac_ID", "int(11) DEFAULT '0'")

        ' Four artgrup text columns of 50 characters, and matching groups on art below (names of
        ' 50, descriptions of 150), all default to an empty string.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_MK", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_SQ", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_EN", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_DE", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_ime_MK", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_ime_SQ", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_ime_EN", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_ime_DE", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_desc_MK", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_desc_SQ", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_desc_EN", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_desc_DE", "varchar(150) DEFAULT ''")

        ' Defaults to 1, so existing articles carry 1 in this column rather than 0.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_WebPoracka", "int(11) DEFAULT '1'")

        ' These mat_findok_out columns pair amounts (double, 0) with six-character konto codes
        ' (empty string), matching the six-character codes used elsewhere in this module.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Usluga10ddv", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Usluga10konto", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_Findok_Out_Usluga10", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_Findok_Out_Usluga0", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Usluga0konto", "varchar(6) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Analitika_Dev", "varchar(6) DEFAULT ''")

        ' The Edit flag is added as an int defaulting to 0 to six tables in a row: isprat_out,
        ' stavki_out, stavki_in, findok_out, findok and fin_stav. A new document table that should
        ' carry the flag needs the same call.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Edit", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Edit", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Edit", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Edit", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Edit", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_Edit", "int(11) DEFAULT '0'")

        ' The guard checks cmd_setting, the name in the CREATE statement of
        ' Krijo_Tabela_cmb_setting; the helper's name and the table name differ by one letter, and
        ' the guard has to use the table name.
        If Kontrollo_Egziston_Tabela("cmd_setting") = False Then
            Call Krijo_Tabela_cmb_setting()
        End If


        '24.07.2022 

        Call Shto_Katalon_Interen_99()

        ' Called without an existence check, on every run of this step. The argument is a
        ' six-character code, the width of Dok_Sifra in llojdokumenti.
        Call Shto_LlojDokumenti("000212")


    End Sub
    ''' <summary>
    ''' Upgrade step for 19.06.10. It adds many columns, rebuilds art_zaliha, adds konto rows,
    ''' creates several tables when they are missing, changes four column types and, when no
    ''' mat_promet row yet has a client ID, backfills client IDs from konto codes. It runs from both
    ''' of the two oldest branches and, one start later, after the Else branch.
    ''' </summary>
    Sub Ver_19_06_10_1()

        ' Columns are added one at a time through Krijo_Kolona_Ne_Table, each with an explicit
        ' default, so existing rows get 0, an empty string or NULL rather than failing NOT NULL
        ' checks.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_MultiOE", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Arhiv_Br", "varchar(50) DEFAULT ''")

        ' These mat_findok_out value columns are added as int(11), while the matching mat_findok
        ' amounts further down are doubles.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_DDV10", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_ProdVred10", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_ProdVred10konto", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_ProdVred0konto", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_ProdVred0", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_ProdMesto_Sub", "varchar(9) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Arhiv_Br", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Iznos10DDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Osn10", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Iznos10DDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_10_Marza", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_10_ProdVred", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_10_DDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_10_Vkupno", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_669_Konto", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_664010", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Dob_NEDDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_ProdMesto_Sub", "varchar(6) DEFAULT ''")

        ' mat_stavki_out gains transport, currency-quantity, multi-unit, archive and restaurant
        ' region/table columns, all defaulted.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Transporter", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Vkup_Kol", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_MultiOE", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Arhiv_Br", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_artMK", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Rest_RegID", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Rest_Table", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_RegionID", "int(11) DEFAULT '0'")

        ' The region, table and FID columns match those later declared in mat_kasa_temp, so the
        ' temp table mirrors this one.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_RegID", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_Table", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_FID", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_promet", "MatProm_Rest_Tav", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_promet", "MatProm_Rest_Reg", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_MultiOE", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_PRoizvod_IN", "int(11) DEFAULT '0'")
        ' Each of these user columns has a datetime partner defaulting to NULL, so rows that
        ' predate the change have no timestamp.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_PRoizvod_IN_Datatime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_PRoizvod_OUT", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_PRoizvod_OUT_Datatime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_Suncer_OUT", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_Suncer_OUT_Datatime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_Feder_OUT", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Ispart_User_Feder_OUT_Datatime", "datetime DEFAULT NULL")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Arhiv_Br", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_PredZaliha", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_KolicinaPopis", "double DEFAULT '0'")

        ' fin_stav gains a currency date (NULL default), a working year and currency amount, rate
        ' and name columns; the amounts default to 0.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_DatumValuta", "date DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_RabotnaGodina", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_DevIznos", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_DevKurs", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_DevValuta", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_DevIznosD", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_DevIznosP", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Email_Info", "varchar(150) DEFAULT ''")

        ' The two memo sizes default to 3.7 and 3.5, stored as doubles.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Memo_Fakt_cm", "double DEFAULT '3.7'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Memo_Isp_cm", "double DEFAULT '3.5'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rest_Masa_Regioni", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rest_Prom_konobar", "int(11) DEFAULT '1'")

        ' A one-character flag defaulting to 'N', so existing firma rows start with that value.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rest_Kampanja_Tip_Grupa", "varchar(1) DEFAULT 'N'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rest_Kampanja_Procent", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_Footer", "int(11) DEFAULT '0'")

        ' Existing firma rows get 'DEN' as their currency text.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Valuta", "varchar(10) DEFAULT 'DEN'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Cena_OrgED", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_Kampanja", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_Posto", "int(11) DEFAULT '0'")

        ' Defaults to 1, so every existing client row carries 1 here when the column is added.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_fin", "int(11) DEFAULT '1'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Merena_Kolicina", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Proc_Kalo", "double DEFAULT '0'")

        ' Client ID on mat_stavki_in defaults to 0, the same value the backfill below uses for "no
        ' client found".
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Klient_ID", "int(11) DEFAULT '0'") ' Work

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_PlateniKesh", "int(11) DEFAULT '0'") ' Work
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Arhiv_Br", "varchar(50) DEFAULT ''") ' work

        ' This is the column _boni_Promet_Klient_ID fills later in this step. It has to exist
        ' before _kthe_Shumen_Promet_Klient_ID sums it, which is why it is added here first.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_promet", "MatProm_Klient_ID", "int(11) DEFAULT '0'") 'work

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Rest_Poz", "int(11) DEFAULT '0'") 'work
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Zaliha", "double DEFAULT '0'") 'work
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Vaga", "int(11) DEFAULT '0'") 'work

        ' Anal_Sub is added to konplan_anal before Shto_Konto_145900 inserts a row into the same
        ' table by position further down.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "konplan_anal", "Anal_Sub", "int(11) DEFAULT '0'") 'work

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_PlatenoKesh", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_nivelacija", "Nivel_Proc", "double DEFAULT '0'")

        ' mat_tovarenlist is created by Krijo_Tabela_tovaren in ver_18_10_2_5, which runs before
        ' this step on the full chain; these calls extend that table.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_tovarenlist", "mat_tovlist_artShifra", "varchar(10) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_tovarenlist", "mat_tovlist_klient_ID", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_tovarenlist", "mat_tovlist_FID", "varchar(20) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_knig_kdfi", "Mat_Knig_KDFI_Danok_10", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_knig_kdfi", "Mat_Knig_KDFI_Promet_10", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_knig_kdfi", "Mat_Knig_KDFI_DanokMK_10", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_knig_kdfi", "Mat_Knig_KDFI_KasaBr", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_knig_kdfi", "Mat_Knig_KDFI_BrFiskZatv", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_knig_kdfi", "Mat_Knig_KDFI_FID", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "prg_user", "User_Tel", "varchar(30) DEFAULT ''")
        ' Existing users get the text '663000' in User_OE.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "prg_user", "User_OE", "varchar(12) DEFAULT '663000'")

        ' Not gated by any existence check: the helper drops and recreates art_zaliha, so every
        ' run of this step empties that table.
        Call _Krijo_Zaliha_Art_Fillim()


        'Konto Primeni od verzijata 1.7.1
        Call Shto_Konto_Nese_Nuk_Egziston("230010")
        ' Each konto call is independent. Whether an existing konto is left alone is decided
        ' inside Shto_Konto_Nese_Nuk_Egziston.
        Call Shto_Konto_Nese_Nuk_Egziston("230210")
        Call Shto_Konto_Nese_Nuk_Egziston("999010")
        Call Shto_Konto_Nese_Nuk_Egziston("994010")
        Call Shto_Konto_Nese_Nuk_Egziston("130010")
        Call Shto_Konto_Nese_Nuk_Egziston("634010")
        Call Shto_Konto_Nese_Nuk_Egziston("741010")
        Call Shto_Konto_Nese_Nuk_Egziston("664010")

        'End - Konto Primena od verzijata 1.7.1

        If Kontrollo_Egziston_Tabela("artsubgrup") = False Then
            ' artsubgrup is created only when missing; its plain CREATE would fail if the table
            ' were already there.
            Call Krijo_Tabela_subgrup()  'tabela ne user
        End If
        ' Runs without a guard because its SQL uses CREATE TABLE IF NOT EXISTS and INSERT IGNORE.
        ' A rerun adds only document codes whose key is not yet present and leaves existing rows
        ' as they are.
        Call Krijo_Tabela_VidDok()  ' work tabela ne user

        If Kontrollo_Egziston_Tabela("kurs") = False Then
            ' Krijo_Tabela_kurs drops the table before creating it, so this guard is what keeps
            ' existing exchange-rate rows.
            Call Krijo_Tabela_kurs()
        End If

        If Kontrollo_Egziston_Tabela("klient_clubid_grup") = False Then
            ' Same reason: the helper begins with DROP TABLE IF EXISTS, so without the guard
            ' client club groups would be wiped on every run.
            Call Krijo_Tabela_Klient_Club_Grup()
        End If

        If Kontrollo_Egziston_Tabela("prg_memo") = False Then
            ' prg_memo is also dropped by its helper, so the guard protects stored memo rows.
            Call Krijo_Tabela_memo()
        End If


        ' These four type changes run every time this step runs, with no type check first, so each
        ' run re-issues the statement to the same target type.
        Call Ndro_Tipin_e_Kolones("mat_stavki_out", "Mat_Stavki_Out_Art_Opis", "varchar(500) DEFAULT ''")

        ' The same varchar(500) width is applied to the isprat_out description column, which
        ' ver_18_10_2_5 added as varchar(200).
        Call Ndro_Tipin_e_Kolones("mat_stavki_isprat_out", "Mat_Isprat_Out_Opis_Art_Opis", "varchar(500) DEFAULT ''")

        ' Changes the kasa row-number column to int(11) with default 0.
        Call Ndro_Tipin_e_Kolones("mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_Rbr", "int(11) DEFAULT '0'")

        Call Ndro_Tipin_e_Kolones("konplan_anal", "Anal_Emri", "varchar(500) DEFAULT ''")

        If Kontrollo_Egziston_Tabela("art_uslmatkujna") = False Then
            ' art_uslmatkujna is dropped and re-seeded by its helper, so the guard keeps any edits
            ' to the six seeded rows.
            Call Krijo_Tabela_art_Usl_kujna()
        End If

        ' The backfill runs only while the sum of all MatProm_Klient_ID values is 0, which holds
        ' when the table is empty or every row still has the default 0. Once one client ID has
        ' been written, later runs skip it.
        If _kthe_Shumen_Promet_Klient_ID() = 0 Then
            ' Maps each konto in mat_promet to a client ID and writes it into MatProm_Klient_ID.
            Call _boni_Promet_Klient_ID()
        End If

        If Kontrollo_Egziston_Tabela("fin_dev_izvod") = False Then
            ' The helper for fin_dev_izvod swallows errors without a message, so a failure
            ' creating this table is silent.
            Call Krijo_Tabela_Dev_Izvod()
        End If

        If Kontrollo_Egziston_Tabela("restoran_tav_reg") = False Then
            ' The region table is created with one seeded row, ID 1 named 'DIRECT'.
            Call Krijo_Tabela_rest_rajon()
        End If

        ' Shto_Tip_Nal_200 inserts both type 200 and type 210, and Shto_Tip_Nal_210 on the next
        ' call inserts 210 again. Both helpers swallow their errors, so a rejected insert shows
        ' nothing.
        Call Shto_Tip_Nal_200()

        Call Shto_Tip_Nal_210()

        ' Inserts one konplan_anal row by position; its error is also swallowed.
        Call Shto_Konto_145900()

        If Kontrollo_Egziston_Tabela("updatedb") = False Then
            ' updatedb is created only when missing; its helper shows an error if the CREATE
            ' fails.
            Call Krijo_Tabela_UpdateDB()
        End If

        If Kontrollo_Egziston_Tabela("klient_art") = False Then
            ' The same klient_art guard also appears in ver_18_10_2_5, so on the full chain this
            ' check finds the table already created.
            Call Krijo_Tabela_Klient_Art()
        End If

        If Kontrollo_Egziston_Tabela("art_oe") = False Then
            ' The guard matters here because _Krijo_Art_OE drops art_oe before recreating it;
            ' calling it without this check would remove all per-unit article prices.
            Call _Krijo_Art_OE()
        End If


    End Sub

    ''' <summary>
    ''' Builds the art_oe table from scratch. The batch drops any existing copy first, so the only
    ''' thing keeping existing rows is the caller's existence check.
    ''' </summary>
    Sub _Krijo_Art_OE()

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr), cmd As New MySqlCommand, sqlstr As String


            ' Two statements in one batch: DROP TABLE IF EXISTS, then CREATE TABLE with an
            ' auto-increment key and columns defaulting to an empty string or 0.
            sqlstr = "DROP TABLE IF EXISTS `art_oe`;" &
                     "CREATE TABLE `art_oe` (`artoe_ID` int(11) NOT NULL AUTO_INCREMENT,`artoe_OE` varchar(6) DEFAULT '',`artoe_SHIFRA` varchar(6) DEFAULT '',`artoe_CENA` double DEFAULT '0',PRIMARY KEY (`artoe_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"

            ' A fresh connection per helper; it is opened just before executing and closed right
            ' after.
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            ' The full exception text is shown in a message box and the sub returns normally, so
            ' the upgrade chain continues with the next call.
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds art_zaliha empty on every call. Its only caller, Ver_19_06_10_1, calls it without a
    ''' check, so any stock rows stored there are discarded each time that step runs.
    ''' </summary>
    Sub _Krijo_Zaliha_Art_Fillim()

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr), cmd As New MySqlCommand, sqlstr As String


            ' Drop-then-create in one batch; the leading space in the SQL text has no effect.
            ' Zaliha_ID is a six-digit display-width int with auto-increment, and Zaliha_Sifra is
            ' six characters, the width used for article codes elsewhere in this module.
            sqlstr = " DROP TABLE IF EXISTS `art_zaliha`;" &
                     "CREATE TABLE `art_zaliha` (`Zaliha_ID` int(6) NOT NULL AUTO_INCREMENT,`Zaliha_PrMesto` double DEFAULT '0',`Zaliha_Sifra` varchar(6) DEFAULT '',`Zaliha_Kol` double DEFAULT '0',PRIMARY KEY (`Zaliha_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Backfills mat_promet.MatProm_Klient_ID from the konto code in MatProm_Klient. For each
    ''' distinct konto it looks up a client by main konto and by sub-konto, chooses one of the two
    ''' by the Prg_Fin_Subanalitika setting, and updates all mat_promet rows with that konto when
    ''' the chosen ID is not 0.
    ''' </summary>
    Sub _boni_Promet_Klient_ID()

        Dim dt As New DataTable, konto As String, Kli_ID_Konto As Integer, KliSub_ID As Integer

        ' GROUP BY returns one row per distinct MatProm_Klient value, so each konto is looked up
        ' and updated once even if it appears on many mat_promet rows.
        Dim sqlstr As String = "SELECT mat_promet.MatProm_Klient ,MAX(mat_promet.MatProm_Klient_ID) FROM mat_promet GROUP BY mat_promet.MatProm_Klient"

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr), cmd As New MySqlCommand
            conn.Open()
            ' dt is empty at this point; if Fill fails below, it stays empty.
            dt.Clear()
            Dim da As New MySqlDataAdapter(sqlstr, conn)
            ' Fill runs the grouped SELECT. Its first column, the konto, is the only one read in
            ' the loop.
            da.Fill(dt)

            conn.Close()

        Catch ex As Exception
            ' After a failed query the message is shown and dt has no rows, so the loop below does
            ' nothing and no row is updated.
            MsgBox(ex.ToString)
        End Try

        konto = ""
        For i As Integer = 0 To dt.Rows.Count - 1

            ' A NULL konto becomes an empty string through NotNull, and that empty string is then
            ' looked up and used as the update filter like any other value.
            konto = NotNull(dt.Rows(i)(0), "")
            ' Both lookups run for every konto whatever the setting, each on its own connection.
            ' So a table with n distinct kontos costs 2n SELECTs plus up to n UPDATEs.
            Kli_ID_Konto = _kthe_Klient_ID_prej_Konto(konto)
            KliSub_ID = _kthe_Klient_ID_prej_Konto_SUB(konto)

            ' With the setting at 0 the main-konto match is used. Example: konto "120005"
            ' (hypothetical) whose client has Klient_Konto "120005" and Klient_ID 42 leads to
            ' UPDATE ... SET MatProm_Klient_ID = 42 WHERE MatProm_Klient = '120005'. With any
            ' other setting value the Klient_Konto_SUB match is used instead.
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                ' A lookup returns 0 both when no client matches and when its query failed, so in
                ' either case the konto's rows keep their current client ID.
                If Kli_ID_Konto <> 0 Then
                    Call _Update_Klient_ID_prej_Konto(Kli_ID_Konto, konto)
                End If
            Else
                If KliSub_ID <> 0 Then
                    Call _Update_Klient_ID_prej_Konto(KliSub_ID, konto)
                End If

            End If


        Next

    End Sub
    ''' <summary>
    ''' Writes one client ID into every mat_promet row whose MatProm_Klient equals the given konto.
    ''' Both values go in as parameters, not into the SQL text.
    ''' </summary>
    Sub _Update_Klient_ID_prej_Konto(Klient_ID As Integer, Konto As String)

        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr), sqlstr As String
            ' There is no other filter, so all movement rows for that konto receive the same ID in
            ' one statement.
            sqlstr = "UPDATE mat_promet SET MatProm_Klient_ID = @Klient_ID WHERE MatProm_Klient = @Konto;"

            Dim cmd As New MySqlCommand

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .Parameters.AddWithValue("@Klient_ID", Klient_ID)
                ' A Nothing konto is sent as an empty string, which then matches rows whose
                ' MatProm_Klient is empty, not NULL ones.
                .Parameters.AddWithValue("@Konto", If(Konto, ""))
                .ExecuteNonQuery()
            End With


            conn.Close()
        Catch ex As Exception
            ' On failure the message is shown and no rows are changed; the caller's loop moves on
            ' to the next konto.
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Returns the Klient_ID of a client whose Klient_Konto equals the given konto, or 0 when none
    ''' matches or the query fails.
    ''' </summary>
    Function _kthe_Klient_ID_prej_Konto(Konto As String) As Integer

        ' The konto is passed as the @Konto parameter; a Nothing konto is replaced by an empty
        ' string when the parameter is added.
        Dim sqlstr As String = "SELECT Klient_ID from klient where klient.Klient_Konto = @Konto;"
        'tabeles
        Dim dt As New DataTable

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr), cmd As New MySqlCommand

            conn.Open()
            dt.Clear()
            Dim da As New MySqlDataAdapter(sqlstr, conn)
            da.SelectCommand.Parameters.AddWithValue("@Konto", If(Konto, ""))
            da.Fill(dt)

            conn.Close()

        Catch ex As Exception
            ' After an error the table is empty, so the function falls through to returning 0.
            MsgBox(ex.ToString)
        End Try

        ' With no ORDER BY, if several clients share the same konto the row returned first is not
        ' defined by SQL, and only that one ID is used.
        If dt.Rows.Count > 0 Then
            ' A NULL Klient_ID is turned into 0 through NotNull, so the caller treats it the same
            ' as no match.
            Return NotNull(dt.Rows(0)(0), 0)
        Else
            Return 0
        End If


    End Function
    ''' <summary>
    ''' Same as _kthe_Klient_ID_prej_Konto, but matches the client's Klient_Konto_SUB column. That
    ''' column is added in ver_18_10_2_5, so this query needs that step to have run on the database.
    ''' </summary>
    Function _kthe_Klient_ID_prej_Konto_SUB(Konto As String) As Integer

        Dim sqlstr As String = "SELECT Klient_ID from klient where klient.Klient_Konto_SUB = @Konto;"
        'tabeles
        Dim dt As New DataTable

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr), cmd As New MySqlCommand

            conn.Open()
            dt.Clear()
            Dim da As New MySqlDataAdapter(sqlstr, conn)
            da.SelectCommand.Parameters.AddWithValue("@Konto", If(Konto, ""))
            da.Fill(dt)

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        If dt.Rows.Count > 0 Then
            ' Returns the first matching row's ID, or 0 for NULL, no match or a failed query.
            Return NotNull(dt.Rows(0)(0), 0)
        Else
            Return 0
        End If

    End Function
    ''' <summary>
    ''' Returns the sum of MatProm_Klient_ID over all of mat_promet. Ver_19_06_10_1 uses a result of
    ''' 0 to decide that no client IDs have been filled yet.
    ''' </summary>
    Function _kthe_Shumen_Promet_Klient_ID() As Integer

        ' An aggregate query with no GROUP BY returns exactly one row. On an empty table its value
        ' is NULL, which NotNull turns into 0 below.
        Dim sqlstr As String = "SELECT SUM(mat_promet.MatProm_Klient_ID) FROM mat_promet"
        Dim dt As New DataTable

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr), cmd As New MySqlCommand

            conn.Open()
            dt.Clear()
            Dim da As New MySqlDataAdapter(sqlstr, conn)
            da.Fill(dt)


            conn.Close()

        Catch ex As Exception
            ' If the query fails, the message is shown and dt stays empty, so 0 is returned and
            ' the caller runs the backfill.
            MsgBox(ex.ToString)
        End Try

        ' With a successful query there is always one row, so the Else branch is reached only
        ' after an error.
        If dt.Rows.Count > 0 Then
            Return NotNull(dt.Rows(0)(0), 0)
        Else
            Return 0
        End If


    End Function
    ''' <summary>
    ''' Upgrade step for 18.12.05, called only from the oldest branch. It adds option and document
    ''' columns, then turns narrow or date-only columns into wider types, each change gated on the
    ''' column's current type so that a rerun changes nothing.
    ''' </summary>
    Sub Ver_18_12_05_01()

        ' Six firma option columns defaulting to 0, except Firma_Rest_Active, which defaults to 1.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_FI_Rok", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_FI_Serija", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_rest_Default_Login", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_FK_Br_Interna", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rest_Active", "int(11) DEFAULT '1'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Rest_Muzika_Art", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Model", "varchar(150) DEFAULT ''")

        ' Rok and serija columns of 100 characters are added to both mat_stavki_out and, a few
        ' lines down, mat_stavki_isprat_out.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Col_Rok", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Col_Serija", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Kupuvac_ID", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Plan_Cena", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Plan_Iznos", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Col_Rok", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Col_Serija", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Kupuvac_ID", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Plan_Cena", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Plan_Iznos", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Opis", "varchar(300) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_tip", "int(11) DEFAULT '0'")
        ' mat_normativ is created in ver_18_10_2_5 with this column missing from its CREATE, so on
        ' the full chain this call adds it to the table made one step earlier.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_normativ", "normativ_cena", "double DEFAULT '0'")

        Dim _TipColumn As String

        ' _TipColumn is reused for each check below; each check reads the type afresh before its
        ' comparison.
        _TipColumn = Kthe_tip_Column_ne_tabel("mat_stavki_out", "Mat_Stavki_Out_Rbr")

        ' A signed tinyint(4) holds at most 127, so row numbers of 128 or more need the int(11) it
        ' is changed to. After the change the type no longer reads "tinyint(4)", so a later run
        ' skips it.
        If _TipColumn = "tinyint(4)" Then
            Call Ndro_Tipin_e_Kolones("mat_stavki_out", "Mat_Stavki_Out_Rbr", "int(11) DEFAULT '0'")
        End If

        ' Only a column that is still "date" is changed. Converting a DATE column to DATETIME in
        ' MySQL keeps the day and sets the time to 00:00:00, and on a rerun the type reads
        ' "datetime", so nothing happens.
        _TipColumn = Kthe_tip_Column_ne_tabel("mat_stavki_in", "Mat_ST_IN_Datum")

        If _TipColumn = "date" Then
            Call Ndro_Tipin_e_Kolones("mat_stavki_in", "Mat_ST_IN_Datum", "datetime DEFAULT NULL")
        End If

        _TipColumn = Kthe_tip_Column_ne_tabel("mat_stavki_isprat_out", "Mat_ST_IN_Datum")

        If _TipColumn = "date" Then
            Call Ndro_Tipin_e_Kolones("mat_stavki_isprat_out", "Mat_Isprat_Out_Datum", "datetime DEFAULT NULL")
        End If

        ' Same date-to-datetime gate for the outgoing item date.
        _TipColumn = Kthe_tip_Column_ne_tabel("mat_stavki_out", "Mat_Stavki_Out_Datum")

        If _TipColumn = "date" Then
            Call Ndro_Tipin_e_Kolones("mat_stavki_out", "Mat_Stavki_Out_Datum", "datetime DEFAULT NULL")
        End If

        ' Same gate for the kasa date; mat_kasa_temp is later created with this column already
        ' datetime.
        _TipColumn = Kthe_tip_Column_ne_tabel("mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_Datum")

        If _TipColumn = "date" Then
            Call Ndro_Tipin_e_Kolones("mat_stavki_out_kasa", "Mat_Stavki_Out_Kasa_Datum", "datetime DEFAULT NULL")
        End If

        ' This check reads Mat_Isprat_Out_Datum itself and changes it when it is still a date.
        _TipColumn = Kthe_tip_Column_ne_tabel("mat_stavki_isprat_out", "Mat_Isprat_Out_Datum")

        If _TipColumn = "date" Then
            Call Ndro_Tipin_e_Kolones("mat_stavki_isprat_out", "Mat_Isprat_Out_Datum", "datetime DEFAULT NULL")
        End If


    End Sub
    ''' <summary>
    ''' Creates kat_trans and mat_tovarenlist in one batch. The caller checks only kat_trans, so
    ''' both tables are expected to be missing together.
    ''' </summary>
    Sub Krijo_Tabela_tovaren()

        ' Two CREATE TABLE statements without IF NOT EXISTS, run in the order written. kat_trans
        ' is created first and mat_tovarenlist second; mat_tovarenlist.mat_tovlist_Transport is an
        ' int column defaulting to 0.
        Dim sqlstr As String = " CREATE TABLE `kat_trans` (`Trans_ID` int(11) NOT NULL AUTO_INCREMENT, `Trans_Ime` varchar(150) DEFAULT '', `Trans_Adresa` varchar(100) DEFAULT '', `Trans_Mesto` varchar(100) DEFAULT '', `Trans_Tablica` varchar(100) DEFAULT '', `Trans_Tel` varchar(100) DEFAULT '', PRIMARY KEY (`Trans_ID`)  ) ENGINE=InnoDB DEFAULT CHARSET=utf8;  CREATE TABLE `mat_tovarenlist` (  `mat_tovlist_id` int(11) NOT NULL AUTO_INCREMENT, `mat_tovlist_OE` varchar(255) DEFAULT '', `mat_tovlist_Klient` varchar(255) DEFAULT '', `mat_tovlist_Transport` int(11) DEFAULT '0', `mat_tovlist_regtab` varchar(100) DEFAULT '', `mat_tovlist_brdok` int(11) DEFAULT '0', `mat_tovlist_brfak` varchar(30) DEFAULT '', `mat_tovlist_DataUtovar` date DEFAULT NULL, `mat_tovlist_DataIstovar` date DEFAULT NULL, `mat_tovlist_mestoIstovar` varchar(100) DEFAULT '', `mat_tovlist_Zabel` varchar(100) DEFAULT '', `mat_tovlist_DopZabel` varchar(100) DEFAULT '', `mat_tovlist_rbr` int(11) DEFAULT '0', `mat_tovlist_ImeArt` varchar(150) DEFAULT '', `mat_tovlist_kolicina` double DEFAULT '0', `mat_tovlist_prevzema` varchar(150) DEFAULT '', `mat_tovlist_Bruto` varchar(30) DEFAULT '', `mat_tovlist_Zafat` varchar(30) DEFAULT '', PRIMARY KEY (`mat_tovlist_id`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8; "
        Dim cmd As New MySqlCommand

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            ' Any failure in the batch is shown in a message box and the upgrade continues.
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates mat_normativ with its origin-unit and internal-warehouse columns already present.
    ''' ver_18_10_2_5 also calls Krijo_Kolona_Ne_Table for those two columns, after this table is
    ''' created.
    ''' </summary>
    Sub Krijo_Tabela_normativ()

        Dim sqlstr As String = " CREATE TABLE `mat_normativ` ( `normativ_ID` int(11) NOT NULL AUTO_INCREMENT, `normativ_nrintern` varchar(6) DEFAULT '', `normativ_barcode` varchar(15) DEFAULT '', `normativ_nabcena` varchar(1) DEFAULT '', `normativ_rbr` int(11) DEFAULT '0', `normativ_sifra` varchar(6) DEFAULT '', `normativ_naziv` varchar(150) DEFAULT '', `normativ_edmera` varchar(10) DEFAULT '', `normativ_kolicina` double DEFAULT '0', `normativ_Kalo` double DEFAULT '0',  `normativ_fid` varchar(50) DEFAULT '', `normativ_IntMagacin` int(11) DEFAULT '0', `normativ_OrgEd` varchar(6) DEFAULT '', PRIMARY KEY (`normativ_ID`)  ) ENGINE=InnoDB DEFAULT CHARSET=utf8; "

        Dim cmd As New MySqlCommand

        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates kat_objekt with an auto-increment key and text columns defaulting to an empty
    ''' string. Its caller creates it only when it is missing.
    ''' </summary>
    Sub Krijo_Tabela_OBJEKT()

        Dim sqlstr As String = " CREATE TABLE `kat_objekt` (   `Objekt_ID` int(11) NOT NULL AUTO_INCREMENT,   `Objekt_Konto` varchar(6) DEFAULT '',   `Objekt_Opis` varchar(150) DEFAULT '',   `Objekt_Adresa` varchar(50) DEFAULT '',   `Objekt_Mesto` varchar(50) DEFAULT '',   PRIMARY KEY (`Objekt_ID`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8; "
        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates and seeds the colour table. The batch drops any existing copy first, so the caller's
    ''' existence check is what keeps user-added colours.
    ''' </summary>
    Sub Krijo_Tabela_Boja()

        ' After the drop and create, ten rows are inserted with two-character keys '00' to '09'.
        ' Kon_Boja_ID is the primary key and not auto-increment, so new colours need an explicit
        ' two-character ID.
        Dim sqlstr As String = "DROP TABLE IF EXISTS `kat_boja`; CREATE TABLE `kat_boja` (  `Kon_Boja_ID` varchar(2) NOT NULL,  `Kon_Boja_Ime` varchar(250) DEFAULT '',  PRIMARY KEY (`Kon_Boja_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;  INSERT INTO `kat_boja` VALUES ('00', 'Crna');INSERT INTO `kat_boja` VALUES ('01', 'Kafeava');INSERT INTO `kat_boja` VALUES ('02', 'Crvena');INSERT INTO `kat_boja` VALUES ('03', 'Sivo');INSERT INTO `kat_boja` VALUES ('04', 'Teget');INSERT INTO `kat_boja` VALUES ('05', 'Bordo');INSERT INTO `kat_boja` VALUES ('06', 'CrnLak');INSERT INTO `kat_boja` VALUES ('07', 'Kamel');INSERT INTO `kat_boja` VALUES ('08', 'Viski');INSERT INTO `kat_boja` VALUES ('09', 'CrnVelur');"
        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates mat_clean_art_par with amount columns as doubles defaulting to 0 and month and year
    ''' as ints.
    ''' </summary>
    Sub Krijo_Tabela_Clean_Art_Par()

        Dim sqlstr As String = "CREATE TABLE `mat_clean_art_par` (  `mat_out_Clean_ID` int(11) NOT NULL AUTO_INCREMENT,   `mat_out_Clean_Zgrada` varchar(6) DEFAULT '',   `mat_out_Clean_Konto` varchar(6) DEFAULT '',   `mat_out_Clean_Emri` varchar(200) DEFAULT '',   `mat_out_Clean_DokBr` varchar(200) DEFAULT '',   `mat_out_Clean_VkupIznos` double DEFAULT '0',   `mat_out_Clean_BrKorisnici` double DEFAULT '0',   `mat_out_Clean_IznosBezDDV` double DEFAULT '0',   `mat_out_Clean_IznosSoDDV` double DEFAULT '0',   `mat_out_Clean_DDVIzlez` double DEFAULT '0',   `mat_out_Clean_FID` varchar(15) DEFAULT '',   `mat_out_Clean_Mesec` int(11) DEFAULT '0',   `mat_out_Clean_Godina` int(11) DEFAULT '0',   PRIMARY KEY (`mat_out_Clean_ID`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8; "
        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates mat_clean_faktura. A client-info column for quantity is added afterwards in
    ''' ver_18_10_2_5 through Krijo_Kolona_Ne_Table.
    ''' </summary>
    Sub Krijo_Tabela_Clean_Faktura()

        ' AUTO_INCREMENT=274 makes the first row inserted into the new, empty table get ID 274
        ' instead of 1.
        Dim sqlstr As String = "CREATE TABLE `mat_clean_faktura` (   `mat_clean_fakt_ID` int(11) NOT NULL AUTO_INCREMENT,   `mat_clean_fakt_ProdMest` varchar(6) DEFAULT '',   `mat_clean_fakt_Zgrada` varchar(6) DEFAULT '',   `mat_clean_fakt_BrKorisnici` int(11) DEFAULT '0',   `mat_clean_fakt_Mesec` int(11) DEFAULT '0',   `mat_clean_fakt_God` int(11) DEFAULT '0',   `mat_clean_fakt_BrStan` int(6) DEFAULT '0',   `mat_clean_fakt_BrKorisnik` varchar(6) DEFAULT '',   `mat_clean_fakt_BrFakt` varchar(15) DEFAULT '',   `mat_clean_fakt_Datum` date DEFAULT NULL,   `mat_clean_fakt_Rok` int(11) DEFAULT '0',   `mat_clean_fakt_DatumDo` date DEFAULT NULL,   `mat_clean_fakt_Rbr` int(11) DEFAULT '0',   `mat_clean_fakt_Konto` varchar(6) DEFAULT '',   `mat_clean_fakt_Naziv` varchar(200) DEFAULT '',   `mat_clean_fakt_TroshOpis` varchar(150) DEFAULT '',   `mat_clean_fakt_VkupTrosh` double DEFAULT '0',   `mat_clean_fakt_IznosBezDDV` double DEFAULT '0',   `mat_clean_fakt_IznosSoDDV` double DEFAULT '0',   `mat_clean_fakt_DDVStapka` double DEFAULT '0',    `mat_clean_fakt_DDVIzlez` double DEFAULT '0',   `mat_clean_fakt_Dolg` double DEFAULT '0',   `mat_clean_fakt_RezFond` double DEFAULT '0',   `mat_clean_fakt_Vkupno` double DEFAULT '0',   `mat_clean_fakt_KlientIme` varchar(200) DEFAULT '',   `mat_clean_fakt_KlientAdresa` varchar(200) DEFAULT '',   `mat_clean_fakt_KlientMesto` varchar(100) DEFAULT '',   `mat_clean_fakt_CelDoznaka` varchar(200) DEFAULT '',   `mat_clean_fakt_FirIme` varchar(200) DEFAULT '',   `mat_clean_fakt_FirAdresa` varchar(200) DEFAULT '',   `mat_clean_fakt_Ziro1` varchar(30) DEFAULT '',   `mat_clean_fakt_Depo1` varchar(50) DEFAULT '',   `mat_clean_fakt_OvlLicezapotpis` varchar(100) DEFAULT '',   `mat_clean_fakt_DateTimeCreate` date DEFAULT NULL,   `mat_clean_fakt_User` int(11) DEFAULT '0',   `mat_clean_fakt_FID` varchar(50) DEFAULT '',   `mat_clean_fakt_KontoKorekcija` varchar(6) DEFAULT '',   PRIMARY KEY (`mat_clean_fakt_ID`) ) ENGINE=InnoDB AUTO_INCREMENT=274 DEFAULT CHARSET=utf8;  "
        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates artsubgrup, where SubGrup_GrupID holds the parent group ID as an int defaulting to
    ''' 0.
    ''' </summary>
    Sub Krijo_Tabela_subgrup()

        Dim sqlstr As String = "CREATE TABLE `artsubgrup` (`SubGrup_ID` int(11) NOT NULL AUTO_INCREMENT,`SubGrup_GrupID` int(11) DEFAULT '0',`SubGrup_Emri` varchar(100) DEFAULT '',PRIMARY KEY (`SubGrup_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Creates the table named cmd_setting; the caller's existence check uses that name.
    ''' </summary>
    Sub Krijo_Tabela_cmb_setting()


        Dim sqlstr As String = "CREATE TABLE `cmd_setting` (`Set_ID` int(11) NOT NULL AUTO_INCREMENT,`Set_Location` varchar(100) DEFAULT '',`Set_Puntor` varchar(100) DEFAULT '',`Set_Server` varchar(100) DEFAULT '',`Set_Email` varchar(100) DEFAULT '',PRIMARY KEY (`Set_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"

        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Creates kat_location with an auto-increment Loc_ID.
    ''' </summary>
    Sub Krijo_Tabela_Location()

        Dim sqlstr As String = "CREATE TABLE `kat_location` ( `Loc_ID` int(11) NOT NULL AUTO_INCREMENT, `Loc_Emri` varchar(200) DEFAULT '', `Loc_Pershkrim` varchar(300) DEFAULT '', PRIMARY KEY (`Loc_ID`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8;"

        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates kat_osnsred. OS_Location is an int defaulting to 0, and OS_Slika is a longblob with
    ''' no default, so it is NULL on new rows that do not set it.
    ''' </summary>
    Sub Krijo_Tabela_OsnReds()

        Dim sqlstr As String = "CREATE TABLE `kat_osnsred` ( `OS_ID` int(11) NOT NULL AUTO_INCREMENT,  `OS_Int_Br` varchar(6) DEFAULT '', `OS_Emri` varchar(200) DEFAULT '', `OS_Location` int(11) DEFAULT '0',  `OS_Dobavuvac` varchar(6) DEFAULT '',  `OS_DokBr` varchar(50) DEFAULT '', `OS_Datum_Nab` date DEFAULT NULL, `OS_Datum_Upotreb` date  DEFAULT NULL, `OS_StapnaAmort` double DEFAULT '0', `OS_NabVrted` double DEFAULT '0', `OS_pershkrim` varchar(300) DEFAULT '', `OS_Slika` longblob, PRIMARY KEY (`OS_ID`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates klient_art. Klient_Art_Klient_ID defaults to NULL, not 0. It is called from both
    ''' ver_18_10_2_5 and Ver_19_06_10_1, each time behind an existence check.
    ''' </summary>
    Sub Krijo_Tabela_Klient_Art()

        Dim sqlstr As String = "CREATE TABLE `klient_art` (`Klient_Art_ID` int(11) NOT NULL AUTO_INCREMENT,`Klient_Art_Klient_ID` int(11) DEFAULT NULL,`Klient_Art_ID_Konto` varchar(6) DEFAULT '',`Klient_Art_Emri` varchar(100) DEFAULT '',`Klient_Art_Sasia` double DEFAULT '0', `Klient_Art_Cmimi` double DEFAULT '0', `Klinet_Art_DDV` double DEFAULT '0', `Klient_Art_Shuma` double DEFAULT '0', PRIMARY KEY (`Klient_Art_ID`) ) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the given version string into firma.Firma_DB_Version. Ndro_Databazat calls it at the
    ''' end of the upgrade chains and in the Else branch.
    ''' </summary>
    Sub Update_Tabela_Klient_DB_Version(_versioni As String)

        ' The UPDATE has no WHERE clause, so every firma row receives the same version.
        Dim sqlstr As String = "update firma set firma.Firma_DB_Version = @versioni"
        Dim cmd As New MySqlCommand
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                ' A Nothing argument is stored as an empty string.
                .Parameters.AddWithValue("@versioni", If(_versioni, ""))
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Oldest upgrade step, called only from the first branch. It adds konto rows, creates a set of
    ''' tables when they are missing, then adds a long list of columns and finishes with
    ''' unconditional type changes.
    ''' </summary>
    Sub ver_18_10_2_5()


        ' Each konto code is passed on its own; whether an existing konto is left alone is up to
        ' Shto_Konto_Nese_Nuk_Egziston.
        Call Shto_Konto_Nese_Nuk_Egziston("120000")
        Call Shto_Konto_Nese_Nuk_Egziston("230005")
        Call Shto_Konto_Nese_Nuk_Egziston("230018")
        Call Shto_Konto_Nese_Nuk_Egziston("230105")
        Call Shto_Konto_Nese_Nuk_Egziston("230118")
        Call Shto_Konto_Nese_Nuk_Egziston("230205")
        Call Shto_Konto_Nese_Nuk_Egziston("230218")
        Call Shto_Konto_Nese_Nuk_Egziston("740005")
        Call Shto_Konto_Nese_Nuk_Egziston("740018")
        Call Shto_Konto_Nese_Nuk_Egziston("740105")
        Call Shto_Konto_Nese_Nuk_Egziston("740118")
        Call Shto_Konto_Nese_Nuk_Egziston("741005")
        Call Shto_Konto_Nese_Nuk_Egziston("741018")
        Call Shto_Konto_Nese_Nuk_Egziston("741105")
        Call Shto_Konto_Nese_Nuk_Egziston("741118")
        Call Shto_Konto_Nese_Nuk_Egziston("700000")
        Call Shto_Konto_Nese_Nuk_Egziston("701000")
        Call Shto_Konto_Nese_Nuk_Egziston("702000")
        Call Shto_Konto_Nese_Nuk_Egziston("703000")
        Call Shto_Konto_Nese_Nuk_Egziston("319000")


        ' Gates on kat_trans alone, although Krijo_Tabela_tovaren also creates mat_tovarenlist in
        ' the same batch.
        If Kontrollo_Egziston_Tabela("kat_trans") = False Then
            Call Krijo_Tabela_tovaren()
        End If


        If Kontrollo_Egziston_Tabela("kat_location") = False Then
            Call Krijo_Tabela_Location()
        End If

        If Kontrollo_Egziston_Tabela("kat_osnsred") = False Then
            Call Krijo_Tabela_OsnReds()
        End If

        If Kontrollo_Egziston_Tabela("mat_normativ") = False Then
            Call Krijo_Tabela_normativ()
        End If

        If Kontrollo_Egziston_Tabela("kat_objekt") = False Then
            Call Krijo_Tabela_OBJEKT()
        End If

        If Kontrollo_Egziston_Tabela("kat_boja") = False Then
            ' Krijo_Tabela_Boja drops the table before recreating it, so this guard keeps the
            ' existing colour rows.
            Call Krijo_Tabela_Boja()
        End If

        If Kontrollo_Egziston_Tabela("mat_clean_art_par") = False Then
            Call Krijo_Tabela_Clean_Art_Par()
        End If
        If Kontrollo_Egziston_Tabela("mat_clean_faktura") = False Then
            Call Krijo_Tabela_Clean_Faktura()
        End If


        If Kontrollo_Egziston_Tabela("klient_art") = False Then
            ' The same guard is repeated in Ver_19_06_10_1; on the full chain this one creates the
            ' table and the later one finds it.
            Call Krijo_Tabela_Klient_Art()
        End If


        ' The same procedure call is also made at the start of Ndro_Databazat, so on this path it
        ' runs twice before the column additions below.
        Call krijo_Proceduren_AddColumnUnlessExists()

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Konto_Sub", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_KlubCardID", "varchar(30) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Kup_Dob", "varchar(1) DEFAULT ''")
        ' Added as varchar(1); the Ndro_Tipin_e_Kolones call near the end of this step widens it
        ' to varchar(2) in the same run.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Konto_Zemja", "varchar(1) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Pershkrim", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Clean", "int(11) DEFAULT '0'")
        ' Added as varchar(50) and widened to varchar(100) near the end of this step, so a new
        ' database ends the step at 100 characters.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Email", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_Mesecno", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_KlubCard_Vkupno", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_KD", "varchar(1) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_DataRacanje", "date DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient", "Klient_NewsLetter", "int(11) DEFAULT '1'")

        ' fin_stav and fin_stav_presaldo both get a six-character sub-analytics column and a
        ' twelve-character combined konto column, defaulting to empty strings.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_SubAnal", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_KontoKomplet", "varchar(12) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_Mesec", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav", "Fin_Stav_Godina", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav_presaldo", "Fin_Stav_PocSaldo_SubAnal", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "fin_stav_presaldo", "Fin_Stav_PocSaldo_KontoKomplet", "varchar(12) DEFAULT ''")

        ' Blob columns are added without a DEFAULT, so existing rows hold NULL in them.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Odluka_Foto", "longblob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Odluka_DDV", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Odluka_FifoLifo", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Odluka_Ceni", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Odluka_SubAnalitika", "int(11) DEFAULT '0'")

        ' A one-character option that defaults to 'S' on existing firma rows.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_rest_cmimi", "varchar(1) DEFAULT 'S'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Odluka_FinStavki", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Faktura_Barcode", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_Maloprodazba", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_ArtOpis", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_ArtPaket", "int(11) DEFAULT '0'")
        ' Existing firma rows get 'MKSQ' as their print-language text.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_Jazik", "varchar(10) DEFAULT 'MKSQ'")

        ' The two print texts are 1500 characters; near the end of this step the same columns are
        ' set again to the same type with Ndro_Tipin_e_Kolones.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_Text_Faktura", "varchar(1500) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_Text_Ispratnica", "varchar(1500) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_ZaostanatDolg", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Kusur", "int(11) DEFAULT '1'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_OptClubCardVkupno", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_IspratSlika", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_PromDok", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_ArtBarkodChar", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_Text_Faktura2", "varchar(1500) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Print_Text_Ispratnica2", "varchar(1500) DEFAULT ''")


        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_MemoFaktIsp", "int(11) DEFAULT '0'")
        ' Defaults to 'D', a one-character option.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_PrintKlientPozita", "varchar(1) DEFAULT 'D'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Logo_Memo", "longblob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Logo_Pecat", "longblob")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_CenaIsprat", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_Opt_FinStavki_DolziPobaruva", "int(11) DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "firma", "Firma_rest_Storno", "int(11) DEFAULT '0'")

        ' An int defaulting to 0 on mat_promet.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_promet", "MatProm_Dena", "int(11) DEFAULT '0'")


        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Opis", "varchar(100) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_ArtEmri", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Valuta", "varchar(30) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Kurs", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Cena", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Iznos", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Klient_Emri", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Klient_Adresa", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Klient_Mesto", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_NetoKgr", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_BrutoKgr", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_NrPelet", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Brtablica", "varchar(50) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Opis", "varchar(100) DEFAULT ''")
        ' The same column is requested again a few lines below with the identical type.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Art_Opis", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_GUI", "varchar(40) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Plateno", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Analitic", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_PaketKol", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Art_Opis", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Kir_Firma", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Kir_Adresa", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Kir_Mesto", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Firma_Ziro", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Firma_Deponent", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Firma_DeponentKir", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Klient_Kir", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Klient_Kir_Adresa", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Klient_Kir_Mesto", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_PP30_CelDoznaka", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_PP30_Iznos", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Potpisnik", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Mesec", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Godina", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_KlientID", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Rest_Pershkrimi", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Rest_Gati", "int(11) DEFAULT '0'")
        ' Each restaurant ready flag has a datetime partner defaulting to NULL.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Rest_GatiDateTime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Rest_PorGati", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Rest_PorGatiDateTime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_IntMagacin", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_PlatenoIznos", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Komercialist", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Opis_Faktura", "varchar(255) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Nab_Cena_BezDDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Nab_Cena_SoDDV", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Valuta", "varchar(30) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Kurs", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Cena", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out", "Mat_Stavki_Out_Dev_Iznos", "double DEFAULT '0'")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Opis_Faktura", "varchar(255) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Komercialist", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Opis_Art_Opis", "varchar(200) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_GUI", "varchar(40) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_PaketKol", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Valuta", "varchar(30) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Kurs", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Dev_Cena", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Dev_Iznos", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Kupuvac_Ime", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Kupuvac_Adresa", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Kupuvac_Mesto", "varchar(150) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_RokDena", "int(11) DEFAULT '0'")
        ' The due date on isprat_out is a datetime defaulting to NULL, next to the int day count
        ' above it.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_DatumDO", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Clen32", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Analitika", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Nab_Cena_BezDDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Nab_Cena_SoDDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_DataOD", "date DEFAULT NULL")
        ' The from and to times are MySQL time columns, kept separate from the date columns on
        ' either side.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_CasOD", "time DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_DataDO", "date DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_CasDO", "time DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_Lokacija", "varchar(300) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_Rabotnici", "varchar(300) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_isprat_out", "Mat_Isprat_Out_Rabnal_Rabota", "varchar(1000) DEFAULT ''")
        ' mat_stavki_in gains payment, shipping-cost, cost, shrinkage, VAT-split and plan-price
        ' columns; the numeric ones are doubles defaulting to 0.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plateno", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_DevParShpedTroshKonto", "varchar(9) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_DevParShpedTroshIznos", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_PIznosBezDDV", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_KVkupTrosak", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Komercialist", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Kalo_Kolicina", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Kalo_Vrednost", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Kalo_Cena", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Troshoci", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Kup_EdCenaSoTroshoci", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Kup_IznosSoTroshoci", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_FinDok_Trans_DDV5", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_FinDok_Trans_DDV18", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_FinDok_Orig_DDV5", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_FinDok_Orig_DDV18", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_FinDok_Drugo_DDV5", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_FinDok_Drugo_DDV18", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_KEdinCenBezDDVBezTrosh", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_KIznosBezDDVBezTrosh", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_DobDDV", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plan_Cena", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plan_Iznos", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plan_ProdCena", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plan_Prod_Iznos", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plan_Razlika", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Plan_Prod_Razlika", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_Analitika", "varchar(6) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_EmriArt", "varchar(300) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_in", "Mat_ST_IN_IntMagacin", "int(11) DEFAULT '0'")
        ' The six VAT-split doubles added to mat_stavki_in are also added to mat_findok under the
        ' same names.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Trans_DDV5", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Trans_DDV18", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Orig_DDV5", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Orig_DDV18", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Drugo_DDV5", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Drugo_DDV18", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_DobDDVMK", "int(11)  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_DevShpedTroshKonto", "varchar(9)  DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_DevShpedTroshIznos", "double  DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok", "Mat_FinDok_Analitika", "varchar(6)  DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Komercialist", "varchar(9) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_AnalitikaKonto", "varchar(9) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_AnalitikaKontoUsluga", "varchar(9) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_findok_out", "Mat_FinDok_Out_Opis", "varchar(100) DEFAULT ''")
        ' Declared NOT NULL with an empty-string default, so existing kasa rows get '' instead of
        ' NULL when the column is added.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_Pershkrimi", "varchar(100) NOT NULL DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_Gati", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_GatiDateTime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_PorGati", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_PorGatiDateTime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_Shank", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_stavki_out_kasa", "Kasa_Rest_Kujna", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmimi_Weekend", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmimi_Weekend_DDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmimi_Extra", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmimi_Extra_DDV", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_ZaRest", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_BrutoTezina", "double DEFAULT '0'")
        ' The four smaller images use blob, which MySQL caps at 65,535 bytes; the main photo uses
        ' longblob.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_DekFoto1", "blob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_DekFoto2", "blob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_DekFoto3", "blob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_DekFoto4", "blob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Foto", "longblob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmimi_Plan_Furn", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "art", "Art_Cmimi_Plan_Shit", "double DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_Od", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_Do", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "artgrup", "ArtGrup_Shkronja", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "prg_user", "User_Shank", "int(11) DEFAULT '1'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "prg_user", "User_Kujna", "int(11) DEFAULT '1'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "prg_user", "User_Boja", "varchar(30) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "prg_user", "User_Potpis", "longblob")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "zaklucen_list", "Zakl_List_SubAnal", "varchar(6)  DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_promet", "MatProm_Komercialist", "varchar(6)  DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "klient_art", "Klient_Art_Opis", "varchar(251) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_normativ", "normativ_OrgEd", "varchar(6) DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_normativ", "normativ_IntMagacin", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_nivelacija", "Nivel_FID", "varchar(50) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_Shank", "int(11) DEFAULT '1'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_Kujna", "int(11) DEFAULT '1'")

        ' NOT NULL with a default of '', the same pattern as Kasa_Rest_Pershkrimi.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_DevId", "varchar(30) NOT NULL DEFAULT ''")

        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_Pershkrimi", "varchar(100) DEFAULT ''")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_Gati", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_GatiDateTime", "datetime DEFAULT NULL")
        ' Rest_Kujna is also requested above with the identical type.
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_Kujna", "int(11) DEFAULT '1'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_PorGati", "int(11) DEFAULT '0'")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "restorant", "Rest_PorGatiDateTime", "datetime DEFAULT NULL")
        Call Krijo_Kolona_Ne_Table(My.Settings.Prg_Database, "mat_clean_faktura", "mat_clean_fakt_Kolicina", "double DEFAULT '0'")

        ' The type changes from here to the end of the step run without checking the current type,
        ' so every run of this step re-issues them.
        Call Ndro_Tipin_e_Kolones("art", "Art_Emri", "varchar(150) DEFAULT ''")
        Call Ndro_Tipin_e_Kolones("art", "Art_Pershkrim", "varchar(300) DEFAULT ''")

        ' Ziro2 to Ziro4 are set to varchar(30) here without touching Firma_Ziro1. Ver_22_07_01_1
        ' later changes all four Ziro columns again when Firma_Ziro1 still reads varchar(15).
        Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro2", "varchar(30) DEFAULT ''")
        Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro3", "varchar(30) DEFAULT ''")
        Call Ndro_Tipin_e_Kolones("firma", "Firma_Ziro4", "varchar(30) DEFAULT ''")


        Call Ndro_Tipin_e_Kolones("amortizim", "Amort_Data_Furn", "date DEFAULT NULL")

        Call Ndro_Tipin_e_Kolones("mat_nivelacija", "Nivel_FID", "varchar(50) DEFAULT ''")

        Call Ndro_Tipin_e_Kolones("firma", "Firma_Print_Text_Faktura", "varchar(1500) DEFAULT ''")
        Call Ndro_Tipin_e_Kolones("firma", "Firma_Print_Text_Ispratnica", "varchar(1500) DEFAULT ''")

        Call Ndro_Tipin_e_Kolones("fin_bilans", "Bilans_Opis", "varchar(150) DEFAULT ''")

        ' Widens the column added as varchar(1) earlier in this step.
        Call Ndro_Tipin_e_Kolones("klient", "Klient_Konto_Zemja", "varchar(2) DEFAULT ''")

        Call Ndro_Tipin_e_Kolones("klient", "Klient_PersonKontaktTel", "varchar(100) DEFAULT ''")
        Call Ndro_Tipin_e_Kolones("klient", "Klient_Tel", "varchar(100) DEFAULT ''")
        Call Ndro_Tipin_e_Kolones("klient", "Klient_TelFax", "varchar(100) DEFAULT ''")
        ' Widens the email column added as varchar(50) earlier in this step to 100 characters.
        Call Ndro_Tipin_e_Kolones("klient", "Klient_Email", "varchar(100) DEFAULT ''")

        Call Ndro_Tipin_e_Kolones("mat_promet", "MatProm_FID", "varchar(100) DEFAULT ''")
        ' Changes MatProm_DataEvd to datetime with a NULL default, without checking its current
        ' type.
        Call Ndro_Tipin_e_Kolones("mat_promet", "MatProm_DataEvd", "datetime DEFAULT NULL")

    End Sub

    ''' <summary>
    ''' Creates the document-type catalogue and seeds its codes. CREATE TABLE IF NOT EXISTS and
    ''' INSERT IGNORE let Ver_19_06_10_1 call it on every run: an existing table is kept, and a code
    ''' already present under the Dok_Sifra primary key is skipped rather than duplicated or
    ''' overwritten.
    ''' </summary>
    Sub Krijo_Tabela_VidDok()

        ' Each row is keyed by a six-character Dok_Sifra. To add a document type, append another
        ' INSERT IGNORE with a new code; a row whose code already exists keeps its stored names
        ' even if the text here changes.
        Dim sqlstr As String = "CREATE TABLE IF NOT EXISTS `llojdokumenti` (`Dok_Sifra` varchar(6) NOT NULL DEFAULT '',`Dok_Emri` varchar(50) DEFAULT '',`Dok_Pershkrim` varchar(150) DEFAULT '',`Dok_Delete` tinyint(4) DEFAULT '0',  PRIMARY KEY (`Dok_Sifra`) USING BTREE  ) ENGINE=InnoDB DEFAULT CHARSET=utf8 ROW_FORMAT=DYNAMIC;  INSERT IGNORE INTO `llojdokumenti` VALUES ('000001', 'ПЛТ - Калкулации', 'ПЛТ - Калкулации', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000003', 'Влезни Трошоци', 'Влезни Трошоци', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000005', 'Приемници', 'Приемници', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000007', 'Девизна Калкулација', 'Девизна Калкулација', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000101', 'Излезни фактури', 'Излезни Фактури', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000102', 'Благајна', 'Благајна', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000103', 'Инперна преносница - Испратница', 'Инперна преносница - Испратница', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000109', 'Испратница', 'Испратница', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('000111', 'Про-Фактура', 'Про-Фактура', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('002001', 'Сторно ПЛТ - Калкулации', 'Сторно ПЛТ - Калкулации', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('002003', 'Сторно Влезни Трошоци', 'Сторно Влезни Трошоци', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('002005', 'Сторно Приемници', 'Сторно Приемници', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('002101', 'Сторно излезна Фактура', 'Сторно излезна фактура', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('002102', 'Сторно Благајна', 'Сторно Благајна', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663001', 'Приемен Лист ПЛТ', 'PLT', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663102', 'Каса', 'Kasa', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663300', 'Попис', 'Popis', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663400', 'Приемница', 'Priemnica', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663444', 'Пренос', 'Prenos', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663450', 'Попратница', 'Popratnica', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663500', 'Одложено плаќање', 'Odlozeni Placanja', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663550', 'Фактура', 'Faktura', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663552', 'Повратница од Купувач', 'Povratnica od Kupuvac', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663556', 'Месечна Фактура', 'Mesecna Faktura', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663660', 'Испратница', 'Ispratnica', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663700', 'Девизна Фактура', 'Devizna Faktura', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('633001', 'Производство', 'Производство', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663010', 'Приемен Лист', 'Приемен Лист', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663020', 'Сторно Приемен Лист', 'Сторно Приемен Лист', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663800', 'Контролен Попис', 'Контролен Попис', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663130', 'Кантарска Белешка', 'Кантарска Белешка', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663201', 'ПЛТ Сторно', 'ПЛТ Сторно', '0'); INSERT IGNORE INTO `llojdokumenti` VALUES ('663104', 'ДФИ', 'ДФИ', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('663140', 'Нивелација', 'Нивелација', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('102660', 'Промет Испратница', 'Промет Испратница', '0');INSERT IGNORE INTO `llojdokumenti` VALUES ('102550', 'Промет Фактура', 'Промет Фактура', '0');"

        Dim cmd As New MySqlCommand

        ' This helper and the next five catch exceptions without showing anything, so a failed
        ' create or insert leaves no trace for the user and the upgrade goes on.
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Creates fin_dev_izvod with an auto-increment Dev_Int_Br; amounts and rates are doubles
    ''' defaulting to 0 and konto codes are six-character strings.
    ''' </summary>
    Sub Krijo_Tabela_Dev_Izvod()

        Dim sqlstr As String = " CREATE TABLE `fin_dev_izvod` (`Dev_Int_Br` int(11) NOT NULL AUTO_INCREMENT,`Dev_IzvodBr` int(11) DEFAULT '0',`Dev_103Konto` varchar(6) DEFAULT '',`Dev_KD_Konto` varchar(6) DEFAULT '',`Dev_Valuta` varchar(10) DEFAULT '',`Dev_data` date DEFAULT NULL,`Dev_Dok_FID` varchar(20) DEFAULT '',`Dev_Dok_kurs` double DEFAULT '0',`Dev_Dok_Dev_Iznos` double DEFAULT '0',`Dev_Dok_Den_Iznos` double DEFAULT '0',`Dev_Banka_Kurs` double DEFAULT '0',`Dev_Banka_Iznos` double DEFAULT '0',`Dev_Banka_Dev_Prov` double DEFAULT '0',`Dev_Banka_Den_Prov` double DEFAULT '0',`Dev_Zad_103` double DEFAULT '0',`Dev_Kursna_Razlika` double DEFAULT '0',`Dev_Banka_Den_Iznos` double DEFAULT '0',`Dev_ZS_Konto` varchar(6) DEFAULT '',`Dev_Opis` varchar(300) DEFAULT '',`Dev_FID` varchar(300) DEFAULT '',PRIMARY KEY (`Dev_Int_Br`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Creates restoran_tav_reg and seeds one region row in the same batch.
    ''' </summary>
    Sub Krijo_Tabela_rest_rajon()

        Dim sqlstr As String = " CREATE TABLE `restoran_tav_reg` (`Tavl_Reg_ID` int(11) NOT NULL AUTO_INCREMENT,`Tav_Reg_Emri` varchar(250) DEFAULT '',`Tav_Reg_Nr` int(11) DEFAULT '0', PRIMARY KEY (`Tavl_Reg_ID`)) ENGINE=InnoDB AUTO_INCREMENT=0 DEFAULT CHARSET=utf8;INSERT INTO `restoran_tav_reg` VALUES ('1', 'DIRECT', '0');"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Inserts two rows into fin_tip_nal, types 200 and 210. Errors are swallowed, so an insert the
    ''' table rejects, for example a duplicate, fails quietly on reruns.
    ''' </summary>
    Sub Shto_Tip_Nal_200()

        ' Positional inserts with no column list, so each VALUES list must match fin_tip_nal's
        ' column count and order, three values here.
        Dim sqlstr As String = "INSERT INTO `fin_tip_nal` VALUES ('200', '200', 'DEVIZNI IZVODI');INSERT INTO `fin_tip_nal` VALUES ('210', '210', 'VLEZNI FAKTURI - TROSOCI');"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Inserts type 210 alone; Shto_Tip_Nal_200 already inserts the same row, and Ver_19_06_10_1
    ''' calls both back to back.
    ''' </summary>
    Sub Shto_Tip_Nal_210()

        Dim sqlstr As String = "INSERT INTO `fin_tip_nal` VALUES ('210', '210', 'VLEZNI FAKTURI - TROSOCI');"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Inserts konto 145900 into konplan_anal; a failure, including a rejected duplicate on a
    ''' rerun, is swallowed.
    ''' </summary>
    Sub Shto_Konto_145900()

        ' Four positional values with no column list, so the insert only fits while konplan_anal
        ' has exactly four columns in this order. Ver_19_06_10_1 adds Anal_Sub to konplan_anal
        ' before it calls this.
        Dim sqlstr As String = "INSERT INTO `konplan_anal` VALUES ('145900', 'Pobaruvanja po osnov na plateni Fakturi so Fiskalna', 0, 0);"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Creates updatedb, whose single text column holds SQL text up to 20,000 characters.
    ''' </summary>
    Sub Krijo_Tabela_UpdateDB()

        ' With the utf8 charset MySQL reserves up to 3 bytes per character, so varchar(20000) can
        ' need 60,000 bytes, below the 65,535-byte row limit for the table.
        Dim sqlstr As String = "CREATE TABLE `updatedb` (`Updatedb_ID` int(11) NOT NULL AUTO_INCREMENT,`Update_SQL` varchar(20000) DEFAULT '',PRIMARY KEY (`Updatedb_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Recreates the exchange-rate table and seeds two EUR rows. It drops any existing kurs table
    ''' first, so only the caller's existence check keeps stored rates.
    ''' </summary>
    Sub Krijo_Tabela_kurs()

        ' The seeded rows use explicit IDs 1 and 2, and AUTO_INCREMENT=3 makes the next inserted
        ' rate get ID 3.
        Dim sqlstr As String = "DROP TABLE IF EXISTS `kurs`;CREATE TABLE `kurs`(`Kurs_ID` int(11) NOT NULL AUTO_INCREMENT,`Kurs_Valuta` varchar(20) DEFAULT '',`Kurs_Kursi` double DEFAULT '0',`Kurs_data` datetime DEFAULT NULL,PRIMARY KEY (`Kurs_ID`)) ENGINE=InnoDB AUTO_INCREMENT=3 DEFAULT CHARSET=utf8;" &
                     "  INSERT INTO `kurs` VALUES ('1', 'EUR', '61.4', '2020-06-10 11:00:00');" &
                     "INSERT INTO `kurs` VALUES ('2', 'EUR', '61.3', '2020-05-01 11:00:00');"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Drops and recreates klient_clubid_grup with no seed rows; Klient_ClubID_Grup_Posto is a
    ''' double defaulting to 0.
    ''' </summary>
    Sub Krijo_Tabela_Klient_Club_Grup()

        Dim sqlstr As String = "DROP TABLE IF EXISTS `klient_clubid_grup`;CREATE TABLE `klient_clubid_grup` (  `Klient_ClubID_Grup_ID` int(11) NOT NULL AUTO_INCREMENT,  `Klient_ClubID_Grup_Klient_ID` int(11) DEFAULT '0',  `Klient_ClubID_Grup_Konto` varchar(6) DEFAULT '',  `Klient_ClubID_Grup_Grup_ID` int(11) DEFAULT '0',  `Klient_ClubID_Grup_Kampanja` int(11) DEFAULT '0',  `Klient_ClubID_Grup_Posto` double DEFAULT '0',  PRIMARY KEY (`Klient_ClubID_Grup_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Drops and recreates prg_memo empty. AUTO_INCREMENT=8 makes the first memo inserted get ID 8.
    ''' </summary>
    Sub Krijo_Tabela_memo()

        Dim sqlstr As String = "DROP TABLE IF EXISTS `prg_memo`;CREATE TABLE `prg_memo` (  `memo_ID` int(11) NOT NULL AUTO_INCREMENT,  `memo_memo` varchar(500) DEFAULT '',  PRIMARY KEY (`memo_ID`)) ENGINE=InnoDB AUTO_INCREMENT=8 DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Drops and recreates art_uslmatkujna and seeds six rows with IDs 1 to 6; AUTO_INCREMENT=7
    ''' makes the next row get 7.
    ''' </summary>
    Sub Krijo_Tabela_art_Usl_kujna()

        ' Each seeded row pairs a numeric code (art_uslmat_IDNum) with a short character code
        ' (art_uslmat_IDChar); the last row has numeric code 0 and character 'M'.
        Dim sqlstr As String = "DROP TABLE IF EXISTS `art_uslmatkujna`;CREATE TABLE `art_uslmatkujna` ( `art_uslmat_ID` int(11) NOT NULL AUTO_INCREMENT, `art_uslmat_Emri` varchar(50) DEFAULT '', `art_uslmat_IDNum` int(11) DEFAULT '0', `art_uslmat_IDChar` varchar(3) DEFAULT '', `art_uslmat_kampanja` int(11) DEFAULT '0', PRIMARY KEY (`art_uslmat_ID`)) ENGINE=InnoDB AUTO_INCREMENT=7 DEFAULT CHARSET=utf8;INSERT INTO `art_uslmatkujna` VALUES ('1', 'Usluga', '1', 'U', '0');INSERT INTO `art_uslmatkujna` VALUES ('2', 'Kujna1', '2', 'K', '0');INSERT INTO `art_uslmatkujna` VALUES ('3', 'Kujna2', '3', 'K2', '0');INSERT INTO `art_uslmatkujna` VALUES ('4', 'Kujna3', '4', 'K3', '0');INSERT INTO `art_uslmatkujna` VALUES ('5', 'Kujna4', '5', 'K4', '0');INSERT INTO `art_uslmatkujna` VALUES ('6', 'Materijal', '0', 'M', '0');"
        Dim cmd As New MySqlCommand
        Try

            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates resnaronline. Unlike the older helpers, the connection is created before the Try, so
    ''' an invalid connection string raises outside the handler.
    ''' </summary>
    Sub Krijo_Tabela_rest_onlineMenu()

        ' Several columns here default to NULL rather than 0 or '', so code reading this table
        ' must handle NULL for order number, item code, quantity, description and the status
        ' flags.
        Dim sqlstr As String = "CREATE TABLE `resnaronline` (`NarOn_ID` int(11) NOT NULL AUTO_INCREMENT,`NarOn_Tav` int(11) DEFAULT '0',`NarOn_Region` int(11) DEFAULT '0',`NarOn_BrNar` int(11) DEFAULT NULL,`NarOn_Tip` tinyint(4) DEFAULT '0',`NarOn_Sifra` varchar(6) DEFAULT NULL,`NarOn_Kol` double DEFAULT NULL,`NarOn_Desc` varchar(150) DEFAULT NULL,`NarOn_Data` datetime DEFAULT NULL,`NarOn_Prim` tinyint(4) DEFAULT NULL,`NarOn_PrimData` datetime DEFAULT NULL,`NarOn_TipSmetka` tinyint(4) DEFAULT NULL,`NarOn_Delete` tinyint(4) DEFAULT '0',PRIMARY KEY (`NarOn_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Try

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates klient_sub with an auto-increment KlientSub_ID starting at 1. Its IDs are what the
    ''' varchar(13) KlientSub columns added in Ver_23_01_23_1 store.
    ''' </summary>
    Sub Krijo_Tabela_KlientSub()

        Dim sqlstr As String = "CREATE TABLE `klient_sub`(`KlientSub_ID` int(11) NOT NULL AUTO_INCREMENT,`KlientSub_Emri` varchar(100) DEFAULT '',`KlientSub_Vendi` varchar(50) DEFAULT '',`KlientSub_Rruga` varchar(50) DEFAULT '',`KlientSub_Tel` varchar(100) DEFAULT '',`KlientSub_PersonKontakt` varchar(50) DEFAULT '',`KlientSub_PersonKontaktTel` varchar(100) DEFAULT '',`KlientSub_Pershkrim` varchar(200) DEFAULT '',`KlientSub_Email` varchar(100) DEFAULT '',PRIMARY KEY (`KlientSub_ID`)) ENGINE=InnoDB AUTO_INCREMENT=1 DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Try

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates kat_proiz and inserts the 'No Info' row with ID 1 in the same batch. Art_Proiz_ID
    ''' defaults to 1, so every article created before a producer is chosen points at that row, and
    ''' it should not be deleted.
    ''' </summary>
    Sub Krijo_Tabela_Kat_Proizvod()

        Dim sqlstr As String = "CREATE TABLE `kat_proiz` ( `Proiz_ID` int(11) NOT NULL AUTO_INCREMENT,  `Proiz_Emri` varchar(255) DEFAULT '',  `Proiz_Persh` varchar(255) DEFAULT '',  PRIMARY KEY (`Proiz_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;INSERT into kat_proiz (Proiz_ID, Proiz_Emri, Proiz_Persh) VALUES (1,'No Info','No Info');"
        Dim cmd As New MySqlCommand
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Try

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates mat_kasadel with unit, user, kasa, document number, date, line number, item code,
    ''' quantity and price columns for each recorded row.
    ''' </summary>
    Sub Krijo_Tabela_Mat_Kasa_del_Art()

        Dim sqlstr As String = "CREATE TABLE `mat_kasadel` (`KasaArtDel_ID` int(11) NOT NULL AUTO_INCREMENT,`KasaArtDel_OE` varchar(12) DEFAULT '',`KasaArtDel_User` int(11) DEFAULT '0',`KasaArtDel_Kasa` int(11) DEFAULT '0',`KasaArtDel_BrDok` int(11) DEFAULT '0',`KasaArtDel_Datum` datetime DEFAULT NULL,`KasaArtDel_Rbr` int(11) DEFAULT '0',`KasaArtDel_Sifra` varchar(12) DEFAULT '',`KasaArtDel_Kolicina` double DEFAULT '0',`KasaArtDel_Cena` double DEFAULT '0',PRIMARY KEY (`KasaArtDel_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Try

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates kat_vaga; both text columns default to NULL.
    ''' </summary>
    Sub Krijo_Tabela_Kat_Vaga()

        Dim sqlstr As String = "CREATE TABLE `kat_vaga` (`Vaga_ID` int(11) NOT NULL AUTO_INCREMENT,`Vaga_IP_Address` varchar(255) DEFAULT NULL,`Vaga_Pershkrim` varchar(255) DEFAULT NULL,PRIMARY KEY (`Vaga_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
        Dim cmd As New MySqlCommand
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Try

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Creates mat_kasa_temp with the same column names as mat_stavki_out_kasa, including the
    ''' columns that ver_18_10_2_5, Ver_19_06_10_1, Ver_22_01_01_1 and Ver_23_01_23_1 add to that
    ''' table.
    ''' </summary>
    Sub Krijo_Tabela_Mat_Kasa_Temp()

        ' A column later added to mat_stavki_out_kasa is not added here automatically: this CREATE
        ' runs only when mat_kasa_temp is missing, so a matching Krijo_Kolona_Ne_Table call for
        ' mat_kasa_temp is needed to keep the two tables aligned.
        Dim sqlstr As String = " CREATE TABLE `mat_kasa_temp` (`Mat_Stavki_Out_Kasa_ID` int(11) NOT NULL AUTO_INCREMENT,`Mat_Stavki_Out_Kasa_ProdMesto` varchar(7) DEFAULT NULL,`Mat_Stavki_Out_Kasa_Kupuvac` varchar(7) DEFAULT NULL,  `Mat_Stavki_Out_Kasa_TipDok` varchar(6) DEFAULT NULL,`Mat_Stavki_Out_Kasa_BrKasa` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_User` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_BrDok` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_Datum` datetime DEFAULT NULL,`Mat_Stavki_Out_Kasa_Rbr` int(11) DEFAULT '0',  `Mat_Stavki_Out_Kasa_Sifra` varchar(6) DEFAULT '',`Mat_Stavki_Out_Kasa_Naziv` varchar(255) DEFAULT '',`Mat_Stavki_Out_Kasa_EdMera` varchar(255) DEFAULT '',`Mat_Stavki_Out_Kasa_Kolicina` double DEFAULT '0',`Mat_Stavki_Out_Kasa_ProCenaBezDDV` double DEFAULT '0',`Mat_Stavki_Out_Kasa_ProCenaSoDDV` double DEFAULT '0',`Mat_Stavki_Out_Kasa_IznosBezDDV` double DEFAULT '0',`Mat_Stavki_Out_Kasa_IznosSoDDV` double DEFAULT '0',`Mat_Stavki_Out_Kasa_Usluga` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_DDVStapka` double DEFAULT '0',`Mat_Stavki_Out_Kasa_Save` tinyint(4) DEFAULT '0',`Mat_Stavki_Out_DateTimeRec` datetime DEFAULT NULL,  `Mat_Stavki_Out_Kasa_Storno` tinyint(4) DEFAULT '0',`Mat_Stavki_Out_Kasa_MK` tinyint(4) DEFAULT '0',`Mat_Stavki_Out_Kasa_Nacin` tinyint(4) DEFAULT '0',`Mat_Stavki_Out_Kasa_Rabat_Posto` double DEFAULT '0',`Mat_Stavki_Out_Kasa_Rabat_Den` double DEFAULT '0',`Mat_Stavki_Out_Kasa_CC` double DEFAULT '0',`Kasa_Rest_Pershkrimi` varchar(100) NOT NULL DEFAULT '',`Kasa_Rest_Gati` int(11) DEFAULT '0',`Kasa_Rest_GatiDateTime` datetime DEFAULT NULL,`Kasa_Rest_PorGati` int(11) DEFAULT '0',`Kasa_Rest_PorGatiDateTime` datetime DEFAULT NULL,`Kasa_Rest_Shank` int(11) DEFAULT '0',`Kasa_Rest_Kujna` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_RegID` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_Table` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_FID` varchar(50) DEFAULT '',`Mat_Stavki_Out_Kasa_Kupuvac_ID` int(11) DEFAULT '0',`Mat_Stavki_Out_Kasa_Art_Opis` varchar(150) DEFAULT '',PRIMARY KEY (`Mat_Stavki_Out_Kasa_ID`)) ENGINE=InnoDB DEFAULT CHARSET=utf8; "
        Dim cmd As New MySqlCommand
        Dim conn As New MySqlConnection(My.Settings.DBConnStr)

        Try

            conn.Open()

            With cmd
                .CommandText = sqlstr
                .Connection = conn
                .ExecuteNonQuery()
            End With

            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


End Module
