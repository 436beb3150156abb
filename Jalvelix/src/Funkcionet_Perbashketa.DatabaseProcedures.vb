' Database and image helpers for the program: one routine numbers records per year, others read or
' change a column's type, look up a color name, and install stored procedures on the server. There
' are also two image utilities. Each query routine opens its own MySqlConnection and closes it in
' a Finally block, so no connection is kept between calls. The two procedure installers write an
' SQL script and a shared sql.bat into the AppStartup folder, then run the batch file hidden so
' that mysql.exe executes the script. Because both installers use the same batch path, one should
' finish before the other starts. Option Compare Text makes string comparisons in this module
' case-insensitive.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.IO
Imports BarcodeLib.Barcode
Imports Telerik.Reporting
Imports System.Reflection
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting.Drawing
Imports System.Drawing.Color
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Jalvelix.Classes.FletoPagese
Imports ecr
Imports DunaComputers.Fiscal.Razvigorec
Imports System.Security.Cryptography
Imports Ionic.Zip

Partial Module Funkcionet_Perbashketa
    ''' <summary>
    ''' Returns the next Nivel_NivBr for one Nivel_OE within the year of datumi, so numbering
    ''' restarts each year and for each OE. For example, if the highest stored number for that OE
    ''' and year is 41, the result is 42; if no row matches, the result is 1.
    ''' </summary>
    Public Function Nivel_Broj(datumi As Date, OE As String) As Integer
        Dim SQLString As String

        Dim da As MySqlDataAdapter
        ' The table is declared outside the Try so that the code after it can read the result.
        Dim dtProcedura As New DataTable
        Try

            ' MAX over zero matching rows still returns one row holding NULL, so Rows(0) exists
            ' even when nothing matches, and the DBNull check below handles that case.
            SQLString = "SELECT Max(Nivel_NivBr) FROM mat_nivelacija WHERE Nivel_OE = @oe AND Nivel_Data LIKE @viti; "
            Dim mysqlconn As MySqlConnection
            mysqlconn = New MySqlConnection(My.Settings.DBConnStr)
            mysqlconn.Open()
            Dim mysqlcomm As New MySqlCommand
            da = New MySqlDataAdapter(SQLString, mysqlconn)
            da.SelectCommand.Parameters.AddWithValue("@oe", OE)
            ' The pattern is the four-digit year followed by %, so LIKE matches every Nivel_Data
            ' whose text form begins with that year.
            da.SelectCommand.Parameters.AddWithValue("@viti", datumi.Year.ToString & "%")
            ' The inner Finally closes the connection even when Fill throws. The exception then
            ' reaches the outer Catch.
            Try
                da.Fill(dtProcedura)
            Finally
                mysqlconn.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' After the message box the exception is rethrown, so the caller still fails, and the
            ' result code below runs only after a successful query.
            Throw
        End Try

        If IsDBNull(dtProcedura.Rows(0).Item(0)) Then
            Return 1
        Else
            ' CInt converts the MAX value, which comes back as a boxed numeric object, before the
            ' increment.
            Return CInt(dtProcedura.Rows(0).Item(0)) + 1
        End If

    End Function

    ''' <summary>
    ''' Replaces three stored procedures on the Prg_Database server: AddColumnUnlessExists, saldonew
    ''' and saldonew_oddo. Both saldo procedures drop and recreate the table saldo_konto_new on
    ''' every call, so that table holds only the most recent run. They fill it from
    ''' fin_stav_presaldo and fin_stav rows of one konto, joined to konplan_anal for Anal_Emri. Each
    ''' row's Saldo_Konto_Saldo is a running total of Dolzi minus Pobaruva, accumulated in the order
    ''' the UNION yields rows. For example, rows with 100/0 and then 0/30 get 100 and then 70.
    ''' </summary>
    Public Sub krijo_Proceduren_AddColumnUnlessExists()
        Dim cmd, pathforSQLExe, pathforBatFile, SQLcmd As String

        Dim bProcess As Process
        ' Every exception in this method is discarded, so the method returns normally whether or
        ' not the procedures were created.
        Try
            ' The DELIMITER lines are mysql client commands, not server SQL, which is why the
            ' script is run through mysql.exe instead of a MySqlCommand. Each procedure is
            ' preceded by DROP ... IF EXISTS, so running this again replaces the existing
            ' definitions. AddColumnUnlessExists looks up information_schema.COLUMNS and only then
            ' runs a prepared ALTER TABLE ... ADD COLUMN. saldonew_oddo also limits both sources
            ' to Datum_Od through Datum_Do, inclusive through BETWEEN. It adds a
            ' Saldo_Konto_SubAnal column, which the INSERT leaves at its default ''.
            SQLcmd = " drop procedure if exists AddColumnUnlessExists; " & vbCrLf &
                     " delimiter '//' " & vbCrLf &
                     " create procedure AddColumnUnlessExists( " & vbCrLf &
                     " IN dbName tinytext, " & vbCrLf &
                     " IN tableName tinytext, " & vbCrLf &
                     " IN fieldName tinytext, " & vbCrLf &
                     " IN fieldDef text) " & vbCrLf &
                     "begin " & vbCrLf &
                     "	IF NOT EXISTS ( " & vbCrLf &
                     "		SELECT * FROM information_schema.COLUMNS " & vbCrLf &
                     "		WHERE column_name=fieldName " & vbCrLf &
                     "		and table_name=tableName " & vbCrLf &
                     "		and table_schema=dbName " & vbCrLf &
                     "		) " & vbCrLf &
                     "	THEN " & vbCrLf &
                     "		set @ddl=CONCAT('ALTER TABLE ',dbName,'.',tableName, " & vbCrLf &
                     "			' ADD COLUMN ',fieldName,' ',fieldDef); " & vbCrLf &
                     "	prepare stmt from @ddl; " & vbCrLf &
                     "		execute stmt; " & vbCrLf &
                     "	END IF; " & vbCrLf &
                     "end; " & vbCrLf &
                     "// " & vbCrLf &
                     " DELIMITER // " & vbCrLf &
                    "DROP PROCEDURE IF EXISTS `saldonew`; " & vbCrLf &
                    "CREATE PROCEDURE `saldonew` (IN kontoja VARCHAR(10)) " & vbCrLf &
                    "BEGIN " & vbCrLf &
                       "DECLARE Saldoja DOUBLE; " & vbCrLf &
                       "set @saldoja = 0; " & vbCrLf &
                       "DROP TABLE IF EXISTS `saldo_konto_new`; " & vbCrLf &
                        "CREATE TABLE `saldo_konto_new` ( " & vbCrLf &
                     "  `Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT, " & vbCrLf &
                     "  `Saldo_Konto_Konto` varchar(6) DEFAULT '', " & vbCrLf &
                     "  `Saldo_Konto_Emri` varchar(150) DEFAULT '', " & vbCrLf &
                     "  `Saldo_Konto_Datum` date DEFAULT NULL, " & vbCrLf &
                     "  `Saldo_Konto_TipNal` int(11) DEFAULT '0', " & vbCrLf &
                     "  `Saldo_Konto_BrNal` int(11) DEFAULT '0', " & vbCrLf &
                     "  `Saldo_Konto_Opis` varchar(150) DEFAULT NULL, " & vbCrLf &
                     "  `Saldo_Konto_Dolzi` double DEFAULT '0', " & vbCrLf &
                     "  `Saldo_Konto_Pobaruva` double DEFAULT '0', " & vbCrLf &
                     "  `Saldo_Konto_Saldo` double DEFAULT '0', " & vbCrLf &
                     "  PRIMARY KEY (`Saldo_Konto_ID`) " & vbCrLf &
                     ") ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8; " & vbCrLf &
                     " " & vbCrLf &
                    "INSERT INTO saldo_konto_new ( " & vbCrLf &
                           "	Saldo_Konto_Datum, " & vbCrLf &
                           "	Saldo_Konto_TipNal, " & vbCrLf &
                           "	Saldo_Konto_BrNal, " & vbCrLf &
                           "	Saldo_Konto_Konto, " & vbCrLf &
                           "	Saldo_Konto_Emri, " & vbCrLf &
                           "	Saldo_Konto_Opis, " & vbCrLf &
                           "	Saldo_Konto_Dolzi, " & vbCrLf &
                           "	Saldo_Konto_Pobaruva, " & vbCrLf &
                           "	Saldo_Konto_Saldo " & vbCrLf &
                           ") SELECT " & vbCrLf &
                           "	Fin_Stav_PocSaldo_Datum_evid, " & vbCrLf &
                           "	Fin_Stav_PocSaldo_tip_nal_ID, " & vbCrLf &
                           "	Fin_Stav_PocSaldo_Br_nalog, " & vbCrLf &
                           "	Fin_Stav_PocSaldo_KonPlan_Anal_ID, " & vbCrLf &
                           "	Anal_Emri, " & vbCrLf &
                           "	Fin_Stav_PocSaldo_Opis, " & vbCrLf &
                           "	Fin_Stav_PocSaldo_Dolzi, " & vbCrLf &
                           "	Fin_Stav_PocSaldo_Pobaruva, " & vbCrLf &
                            "	 @Saldoja := @saldoja + Fin_Stav_PocSaldo_Dolzi - Fin_Stav_PocSaldo_Pobaruva  " & vbCrLf &
                        "FROM " & vbCrLf &
                           "	( " & vbCrLf &
                              "		( " & vbCrLf &
                               "			SELECT " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid, " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_tip_nal_ID, " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_Br_nalog, " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID, " & vbCrLf &
                               "				konplan_anal.Anal_Emri, " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_Opis, " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi, " & vbCrLf &
                               "				fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva " & vbCrLf &
                             "			FROM " & vbCrLf &
                             "				fin_stav_presaldo, " & vbCrLf &
                             "				konplan_anal " & vbCrLf &
                             "			WHERE " & vbCrLf &
                             "				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = kontoja " & vbCrLf &
                             "			AND fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto " & vbCrLf &
                             "		) " & vbCrLf &
                             "		UNION ALL " & vbCrLf &
                               "			( " & vbCrLf &
                               "				SELECT " & vbCrLf &
                               "					fin_stav.Fin_Stav_Datum_evid, " & vbCrLf &
                               "					fin_stav.Fin_Stav_tip_nal_ID, " & vbCrLf &
                               "					fin_stav.Fin_Stav_Br_nalog, " & vbCrLf &
                               "					fin_stav.Fin_Stav_KonPlan_Anal_ID, " & vbCrLf &
                               "					konplan_anal.Anal_Emri, " & vbCrLf &
                               "					fin_stav.Fin_Stav_Opis, " & vbCrLf &
                               "					fin_stav.Fin_Stav_Dolzi, " & vbCrLf &
                               "					fin_stav.Fin_Stav_Pobaruva " & vbCrLf &
                               "				FROM " & vbCrLf &
                               "					fin_stav, " & vbCrLf &
                               "					konplan_anal " & vbCrLf &
                               "				WHERE " & vbCrLf &
                               "					fin_stav.Fin_Stav_KonPlan_Anal_ID = kontoja " & vbCrLf &
                               "				AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto " & vbCrLf &
                              "			) " & vbCrLf &
                            "	) AS UNIONTBL; " & vbCrLf &
                        " " & vbCrLf &
                    "END //" & vbCrLf &
                    "DELIMITER //" & vbCrLf &
                    "drop PROCEDURE if exists `saldonew_oddo`// " & vbCrLf &
                    "CREATE PROCEDURE `saldonew_oddo`(IN kontoja VARCHAR(10), IN Datum_Od date, IN Datum_Do date)" & vbCrLf &
                    "BEGIN   " & vbCrLf &
                        "                DECLARE Saldoja DOUBLE;   " & vbCrLf &
                        "                set @saldoja = 0;   " & vbCrLf &
                        "                DROP TABLE IF EXISTS `saldo_konto_new`;   " & vbCrLf &
                        "                CREATE TABLE `saldo_konto_new` (   " & vbCrLf &
                        "                  `Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT,   " & vbCrLf &
                        "                  `Saldo_Konto_Konto` varchar(6) DEFAULT '',   " & vbCrLf &
                        "                  `Saldo_Konto_Emri` varchar(150) DEFAULT '',   " & vbCrLf &
                        "                  `Saldo_Konto_Datum` date DEFAULT NULL,   " & vbCrLf &
                        "                  `Saldo_Konto_TipNal` int(11) DEFAULT '0',   " & vbCrLf &
                        "                  `Saldo_Konto_BrNal` int(11) DEFAULT '0',   " & vbCrLf &
                        "                  `Saldo_Konto_Opis` varchar(150) DEFAULT NULL,   " & vbCrLf &
                        "                  `Saldo_Konto_Dolzi` double DEFAULT '0',   " & vbCrLf &
                        "                  `Saldo_Konto_Pobaruva` double DEFAULT '0',   " & vbCrLf &
                        "                  `Saldo_Konto_Saldo` double DEFAULT '0'," & vbCrLf &
                        "		  `Saldo_Konto_SubAnal` varchar(6) DEFAULT '',      " & vbCrLf &
                        "                  PRIMARY KEY (`Saldo_Konto_ID`)   " & vbCrLf &
                        "                ) ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8;   " & vbCrLf &
                        "                  INSERT INTO saldo_konto_new (   " & vbCrLf &
                        "                	Saldo_Konto_Datum,   " & vbCrLf &
                        "                	Saldo_Konto_TipNal,   " & vbCrLf &
                        "                	Saldo_Konto_BrNal,   " & vbCrLf &
                        "                	Saldo_Konto_Konto,   " & vbCrLf &
                        "                	Saldo_Konto_Emri,   " & vbCrLf &
                        "                	Saldo_Konto_Opis,   " & vbCrLf &
                        "                	Saldo_Konto_Dolzi,   " & vbCrLf &
                        "                	Saldo_Konto_Pobaruva,   " & vbCrLf &
                        "                	Saldo_Konto_Saldo   " & vbCrLf &
                        "                ) SELECT   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_Datum_evid,   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_tip_nal_ID,   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_Br_nalog,   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_KonPlan_Anal_ID,   " & vbCrLf &
                        "                	Anal_Emri,   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_Opis,   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_Dolzi,   " & vbCrLf &
                        "                	Fin_Stav_PocSaldo_Pobaruva,   " & vbCrLf &
                        "                	 @Saldoja := @saldoja + Fin_Stav_PocSaldo_Dolzi - Fin_Stav_PocSaldo_Pobaruva    " & vbCrLf &
                        "                FROM   " & vbCrLf &
                        "                	(   " & vbCrLf &
                        "                		(   " & vbCrLf &
                        "                			SELECT   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid,   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_tip_nal_ID,   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_Br_nalog,   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID,   " & vbCrLf &
                        "                				konplan_anal.Anal_Emri,   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_Opis,   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_Dolzi,   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_Pobaruva   " & vbCrLf &
                        "                			FROM   " & vbCrLf &
                        "                				fin_stav_presaldo, konplan_anal  " & vbCrLf &
                        "                			WHERE   " & vbCrLf &
                        "                				fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = kontoja   " & vbCrLf &
                        "               			AND fin_stav_presaldo.Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto   " & vbCrLf &
                        "					AND fin_stav_presaldo.Fin_Stav_PocSaldo_Datum_evid between Datum_Od AND Datum_Do " & vbCrLf &
                        "				)   " & vbCrLf &
                        "                		UNION ALL   " & vbCrLf &
                        "                			(   " & vbCrLf &
                        "                				SELECT   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_Datum_evid,   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_tip_nal_ID,   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_Br_nalog,   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_KonPlan_Anal_ID,   " & vbCrLf &
                        "                					konplan_anal.Anal_Emri,   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_Opis,   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_Dolzi,   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_Pobaruva   " & vbCrLf &
                        "                				FROM   " & vbCrLf &
                        "                					fin_stav,   konplan_anal " & vbCrLf &
                        "                				WHERE   " & vbCrLf &
                        "                					fin_stav.Fin_Stav_KonPlan_Anal_ID = kontoja AND fin_stav.Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto AND fin_stav.Fin_Stav_Datum_evid between Datum_Od AND Datum_Do " & vbCrLf &
                        "                			) " & vbCrLf &
                        "                	) AS UNIONTBL;   " & vbCrLf &
                        "                END//" & vbCrLf

            ' Any earlier script is deleted first, so CreateText writes a fresh file rather than
            ' one mixed with an older script.
            If IO.File.Exists(AppStartup & "\saldoprocedura.sql") Then IO.File.Delete(AppStartup & "\saldoprocedura.sql")
            pathforSQLExe = AppStartup & "\saldoprocedura.sql"
            If Not System.IO.File.Exists(pathforSQLExe) Then
                Dim writer As System.IO.StreamWriter = System.IO.File.CreateText(pathforSQLExe)
                ' The whole script is written as one string, and Close releases the file before
                ' mysql.exe reads it.
                writer.WriteLine(SQLcmd)
                writer.Flush()
                writer.Close()
            End If

            ' The batch file changes to the AppStartup folder so that mysql.exe is run from there.
            ' It passes user, password, host and database from the Prg_ settings and redirects the
            ' script file into the client's standard input.
            cmd = "@ECHO OFF" & vbCrLf &
                "cd \ " & vbCrLf &
                "cd  " & AppStartup & vbCrLf &
                "mysql.exe -u" & My.Settings.Prg_Username & " -p" & My.Settings.Prg_Password & " -h" & My.Settings.Prg_Server & " " & My.Settings.Prg_Database & " < """ & pathforSQLExe & """"

            ' This is the same sql.bat path that krijo_Proceduren_SaldoKonto_sub writes, so
            ' whichever installer runs last decides the file's contents.
            If IO.File.Exists(AppStartup & "\sql.bat") Then IO.File.Delete(AppStartup & "\sql.bat")

            pathforBatFile = AppStartup & "\sql.bat"

            If Not System.IO.File.Exists(pathforBatFile) Then
                Dim writerbat As System.IO.StreamWriter = System.IO.File.CreateText(pathforBatFile)
                writerbat.WriteLine(cmd)
                writerbat.Flush()
                writerbat.Close()
            End If

            ' The batch file runs with a hidden window. WaitForExit(1000) waits at most one second
            ' and its result is not checked, so the procedures may not exist yet when this method
            ' returns.
            bProcess = New System.Diagnostics.Process
            With bProcess.StartInfo
                .FileName = pathforBatFile
                .WindowStyle = ProcessWindowStyle.Hidden
            End With
            bProcess.Start()
            bProcess.WaitForExit(1000)


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Installs saldonew_oddo_sub in the same way: script file, shared sql.bat, then a hidden run
    ''' of mysql.exe. Unlike the previous installer, any exception here is shown to the user in a
    ''' message box. Its script file is saldoprocedurasub.sql, so the two installers never share an
    ''' SQL file, only the batch file.
    ''' </summary>
    Public Sub krijo_Proceduren_SaldoKonto_sub()
        Dim cmd, pathforSQLExe, pathforBatFile, SQLcmd As String

        Dim bProcess As Process
        Try
            ' This script uses ';;' as its delimiter and sets a fixed DEFINER account. The
            ' procedure filters by both konto and sub-konto and joins klient on Klient_Konto_Sub
            ' to fill Saldo_Konto_Sub_Emri. Dates are limited to Datum_Od through Datum_Do,
            ' inclusive. The name columns here are varchar(300), and the union result is ordered
            ' by its first date column. The running total works as in saldonew: @Saldoja starts at
            ' 0 and adds Dolzi minus Pobaruva for each row.
            SQLcmd = " DROP PROCEDURE IF EXISTS `saldonew_oddo_sub`; " & vbCrLf &
                     " DELIMITER ;; " & vbCrLf &
                     " CREATE DEFINER=`appuser`@`%` PROCEDURE `saldonew_oddo_sub`(IN kontoja VARCHAR(10), IN kontoja_Sub VARCHAR(10),IN Datum_Od date, IN Datum_Do date) " & vbCrLf &
                     " BEGIN " & vbCrLf &
                     "        DECLARE Saldoja DOUBLE; " & vbCrLf &
                     "				set @saldoja = 0;  " & vbCrLf &
                     "              DROP TABLE IF EXISTS `saldo_konto_new`; CREATE TABLE `saldo_konto_new` (`Saldo_Konto_ID` int(11) NOT NULL AUTO_INCREMENT, `Saldo_Konto_Konto` varchar(6) DEFAULT '',`Saldo_Konto_Emri` varchar(300) DEFAULT '',`Saldo_Konto_Sub_Konto` varchar(6) DEFAULT '',  " & vbCrLf &
                     " `Saldo_Konto_Sub_Emri` varchar(300) DEFAULT '',`Saldo_Konto_Datum` date DEFAULT NULL, `Saldo_Konto_TipNal` int(11) DEFAULT '0', `Saldo_Konto_BrNal` int(11) DEFAULT '0', `Saldo_Konto_Opis` varchar(150) DEFAULT NULL, `Saldo_Konto_Dolzi` double DEFAULT '0', `Saldo_Konto_Pobaruva` double DEFAULT '0',   " & vbCrLf &
                     " `Saldo_Konto_Saldo` double DEFAULT '0',PRIMARY KEY (`Saldo_Konto_ID`) ) ENGINE=InnoDB AUTO_INCREMENT=2 DEFAULT CHARSET=utf8;     " & vbCrLf &
                     " INSERT INTO saldo_konto_new (Saldo_Konto_Konto,Saldo_Konto_Emri,Saldo_Konto_Sub_Konto, Saldo_Konto_Sub_Emri,   Saldo_Konto_Datum,  Saldo_Konto_TipNal,Saldo_Konto_BrNal,Saldo_Konto_Opis, Saldo_Konto_Dolzi,  Saldo_Konto_Pobaruva,Saldo_Konto_Saldo)  " & vbCrLf &
                     " SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID,Anal_Emri, Fin_Stav_PocSaldo_SubAnal, Klient_Emri, Fin_Stav_PocSaldo_Datum_evid,Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_Br_nalog, Fin_Stav_PocSaldo_Opis, Fin_Stav_PocSaldo_Dolzi,Fin_Stav_PocSaldo_Pobaruva, @Saldoja := @Saldoja + (Fin_Stav_PocSaldo_Dolzi - Fin_Stav_PocSaldo_Pobaruva)  " & vbCrLf &
                     " FROM (     " & vbCrLf &
                     " (SELECT Fin_Stav_PocSaldo_KonPlan_Anal_ID,Anal_Emri, Fin_Stav_PocSaldo_SubAnal, Klient_Emri, Fin_Stav_PocSaldo_Datum_evid,Fin_Stav_PocSaldo_tip_nal_ID, Fin_Stav_PocSaldo_Br_nalog,  Fin_Stav_PocSaldo_Opis,  Fin_Stav_PocSaldo_Dolzi,Fin_Stav_PocSaldo_Pobaruva FROM  fin_stav_presaldo, konplan_anal, klient WHERE Fin_Stav_PocSaldo_KonPlan_Anal_ID = kontoja AND  " & vbCrLf &
                     " Fin_Stav_PocSaldo_SubAnal = kontoja_Sub AND Fin_Stav_PocSaldo_SubAnal = Klient_Konto_Sub AND Fin_Stav_PocSaldo_KonPlan_Anal_ID = konplan_anal.Anal_konto AND Fin_Stav_PocSaldo_Datum_evid between Datum_Od AND Datum_Do )    " & vbCrLf &
                     " UNION ALL ( SELECT Fin_Stav_KonPlan_Anal_ID,  Anal_Emri,Fin_Stav_SubAnal, Klient_Emri, Fin_Stav_Datum_evid,  Fin_Stav_tip_nal_ID, Fin_Stav_Br_nalog,  Fin_Stav_Opis,  Fin_Stav_Dolzi, Fin_Stav_Pobaruva FROM   fin_stav, konplan_anal, klient WHERE   fin_stav.Fin_Stav_KonPlan_Anal_ID = kontoja AND fin_stav.Fin_Stav_SubAnal = kontoja_Sub AND fin_stav.Fin_Stav_SubAnal = Klient_Konto_Sub AND fin_stav.Fin_Stav_KonPlan_Anal_ID = Anal_konto AND  fin_stav.Fin_Stav_Datum_evid between Datum_Od AND Datum_Do )  " & vbCrLf &
                     " ) AS UNIONTBL ORDER BY Fin_Stav_PocSaldo_Datum_evid ASC;  " & vbCrLf &
                     " END  " & vbCrLf &
                     " ;; " & vbCrLf &
                     " DELIMITER ;   "

            ' The old script is removed first so CreateText starts from an empty file.
            If IO.File.Exists(AppStartup & "\saldoprocedurasub.sql") Then IO.File.Delete(AppStartup & "\saldoprocedurasub.sql")
            pathforSQLExe = AppStartup & "\saldoprocedurasub.sql"
            If Not System.IO.File.Exists(pathforSQLExe) Then
                Dim writer As System.IO.StreamWriter = System.IO.File.CreateText(pathforSQLExe)
                writer.WriteLine(SQLcmd)
                writer.Flush()
                writer.Close()
            End If

            ' The batch text matches the one in krijo_Proceduren_AddColumnUnlessExists except for
            ' the script path it redirects into mysql.exe.
            cmd = "@ECHO OFF" & vbCrLf &
                "cd \ " & vbCrLf &
                "cd  " & AppStartup & vbCrLf &
                "mysql.exe -u" & My.Settings.Prg_Username & " -p" & My.Settings.Prg_Password & " -h" & My.Settings.Prg_Server & " " & My.Settings.Prg_Database & " < """ & pathforSQLExe & """"

            If IO.File.Exists(AppStartup & "\sql.bat") Then IO.File.Delete(AppStartup & "\sql.bat")

            pathforBatFile = AppStartup & "\sql.bat"

            If Not System.IO.File.Exists(pathforBatFile) Then
                Dim writerbat As System.IO.StreamWriter = System.IO.File.CreateText(pathforBatFile)
                writerbat.WriteLine(cmd)
                writerbat.Flush()
                writerbat.Close()
            End If

            ' As in the other installer, this waits at most one second and does not report whether
            ' mysql.exe succeeded. Only exceptions from the .NET calls reach the message box
            ' below.
            bProcess = New System.Diagnostics.Process
            With bProcess.StartInfo
                .FileName = pathforBatFile
                .WindowStyle = ProcessWindowStyle.Hidden
            End With
            bProcess.Start()
            bProcess.WaitForExit(1000)


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Turns stored image bytes into an Image, or returns Nothing when there are fewer than two
    ''' bytes or the bytes are not a readable image. A Nothing array makes the MemoryStream
    ''' constructor throw before the Try, so that case reaches the caller.
    ''' </summary>
    Friend Function Byte2Image(byteArr() As Byte) As Image
        Using ms = New MemoryStream(byteArr)
            Try
                ' GetUpperBound(0) is -1 for an empty array and 0 for a one-byte array, so both
                ' return Nothing without decoding.
                If byteArr.GetUpperBound(0) > 0 Then
                    Using imageSrc As Image = Image.FromStream(ms)
                        ' GDI+ needs the source stream to stay open for as long as an Image loaded
                        ' from it is used. Copying into a new Bitmap produces an image that stays
                        ' valid after both Using blocks dispose the stream and imageSrc.
                        Dim imageNew As Image = New System.Drawing.Bitmap(imageSrc)
                        Return imageNew
                    End Using
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                ' Image.FromStream throws for data that is not a supported image, and that failure
                ' is turned into a Nothing result here.
                Dim imageNew As Image = Nothing
                Return imageNew
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Stretches sourceImage to exactly newWidth by newHeight without keeping the aspect ratio. For
    ''' example, a 400x200 image drawn at 100x100 is squeezed horizontally. The caller owns and
    ''' should dispose the returned Bitmap. The source is left untouched and undisposed, and a zero
    ''' or negative size makes the Bitmap constructor throw.
    ''' </summary>
    Friend Function ResizeImage(sourceImage As Image, newWidth As Integer, newHeight As Integer) As System.Drawing.Bitmap
        Dim resizedBitmap As New System.Drawing.Bitmap(newWidth, newHeight)
        Using g As Graphics = Graphics.FromImage(resizedBitmap)
            ' Bicubic interpolation is chosen for smoother scaling, at a higher cost than the
            ' default mode.
            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            g.DrawImage(sourceImage, 0, 0, newWidth, newHeight)
        End Using
        Return resizedBitmap
    End Function

    ''' <summary>
    ''' Looks up Kon_Boja_Ime in kat_boja by Kon_Boja_ID and returns it as a String. When no row or
    ''' more than one row matches, or the query fails, the result is "".
    ''' </summary>
    Friend Function Kthe_Kond_Ngjyren(IDja As String) As String
        Try

            Dim da As MySqlDataAdapter
            Dim strSQL As String
            Dim ConnDB As New MySqlConnection(My.Settings.DBConnStr)

            Dim dt As New DataTable
            ConnDB.Open()

            Dim mysqlcomm As New MySqlCommand
            ' The ID is sent as a parameter, so its text is never spliced into the SQL.
            strSQL = " SELECT kat_boja.Kon_Boja_Ime FROM kat_boja WHERE Kon_Boja_ID = @id "
            dt.Clear()
            da = New MySqlDataAdapter(strSQL, ConnDB)
            da.SelectCommand.Parameters.AddWithValue("@id", IDja)
            Try
                da.Fill(dt)
            Finally
                ConnDB.Close()
            End Try

            ' A NULL name fails the String conversion and is caught here. When that happens, or
            ' when the query fails, the function returns an empty string.
            Try
                ' Only exactly one matching row counts; duplicate IDs give the same empty result
                ' as a missing one.
                If dt.Rows.Count() = 1 Then
                    ' The cell is an Object that is implicitly converted to the String return
                    ' type.
                    Return dt.Rows(0)(0)
                Else
                    Return ""
                End If
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
        ' This line is reached only after an exception has been caught, because every successful
        ' path returns inside the Try.
        Return ""
    End Function

    ''' <summary>
    ''' Returns the declared type of one column, for example "varchar(6)", by reading the second
    ''' column (Type) of MySQL's SHOW FIELDS output. It returns "" when the column does not exist,
    ''' when the lookup matches a number of rows other than one, and on any error, so those cases
    ''' look the same to the caller.
    ''' </summary>
    Friend Function Kthe_tip_Column_ne_tabel(tabela As String, kolona As String) As String

        Dim sqlQuery As String
        ' SHOW FIELDS cannot take a table name as a parameter, so tabela is inserted into the text
        ' and must be a valid table name in the DBConnStr database. The column name is matched
        ' through the @kolona parameter.
        sqlQuery = "SHOW FIELDS FROM " & tabela & " where Field = @kolona"

        Try
            Dim dbCmd As New MySqlCommand
            Dim ConnDB As New MySqlConnection(My.Settings.DBConnStr)
            Dim Adp As MySqlDataAdapter
            Dim dt As New DataTable

            ConnDB.Open()
            dt.Clear()

            Adp = New MySqlDataAdapter(sqlQuery, ConnDB)
            Adp.SelectCommand.Parameters.AddWithValue("@kolona", kolona)
            Try
                Adp.Fill(dt)
            Finally
                ConnDB.Close()
            End Try

            Try
                If dt.Rows.Count() = 1 Then
                    ' The cell is passed through NotNull together with the fallback "".
                    Return NotNull(dt.Rows(0)(1), "")
                Else
                    Return ""
                End If

            Catch ex As Exception
                Return ""
            End Try

        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Redefines a column in the DBConnStr database. CHANGE with the same old and new name keeps
    ''' the name and replaces the definition. tipiikolones is the full new definition, for example
    ''' "varchar(300) DEFAULT ''". Every error, including a missing table or column, is silently
    ''' ignored, so the caller cannot tell whether the change was applied. A type read with
    ''' Kthe_tip_Column_ne_tabel can be compared with the wanted one before calling this.
    ''' </summary>
    Friend Sub Ndro_Tipin_e_Kolones(tabela As String, kolona As String, tipiikolones As String)
        Dim SQLString As String

        ' Table and column names cannot be bound as parameters, so all three arguments become part
        ' of the statement text.
        SQLString = "ALTER TABLE  " & tabela & " CHANGE " & kolona & "  " & kolona & "  " & tipiikolones
        Dim dbCmd As New MySqlCommand

        Try
            Dim ConnDB As New MySqlConnection(My.Settings.DBConnStr)
            ConnDB.Open()

            Try
                With dbCmd
                    .CommandText = SQLString
                    .Connection = ConnDB
                    .ExecuteNonQuery()
                End With
            Finally
                ' The connection is closed in Finally, so a failed ALTER still releases it before
                ' the outer Catch discards the error.
                ConnDB.Close()
            End Try
            dbCmd = Nothing

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same ALTER as Ndro_Tipin_e_Kolones, but run against the jalvelix_system database on the
    ''' configured server. The connection string is built from the Prg_ settings instead of
    ''' DBConnStr. Failures are ignored here as well.
    ''' </summary>
    Friend Sub Ndro_Tipin_e_Kolones_Jalvelix_System(tabela As String, kolona As String, tipiikolones As String)
        Dim SQLString As String
        Dim server As String
        ' The connection string is built here rather than read from settings, so the database is
        ' always jalvelix_system. SslMode=Preferred uses TLS when the server offers it and
        ' connects without it otherwise.
        server = "server=" & My.Settings.Prg_Server & ";User Id=" & My.Settings.Prg_Username & ";password=" & My.Settings.Prg_Password & ";respect binary flags=false;Persist Security Info=True;SslMode=Preferred;database=jalvelix_system;"

        SQLString = "ALTER TABLE  " & tabela & " CHANGE " & kolona & "  " & kolona & "  " & tipiikolones
        Dim dbCmd As New MySqlCommand


        Try
            ' Opening inside the Try means that wrong Prg_ settings or an unreachable server end
            ' up in the same silent Catch as a failed ALTER.
            Dim ConnDB As New MySqlConnection(server)
            ConnDB.Open()

            Try
                With dbCmd
                    .CommandText = SQLString
                    .Connection = ConnDB
                    .ExecuteNonQuery()
                End With
            Finally
                ' Finally releases the connection before any exception from ExecuteNonQuery
                ' reaches the Catch.
                ConnDB.Close()
            End Try
            dbCmd = Nothing

        Catch ex As Exception


        End Try
    End Sub

End Module
