Imports System.IO
Imports MySql.Data.MySqlClient
Imports Xunit

' The shipped schema (002_Jalvelix/db) against the MariaDB that 002_Jalvelix/db/start-mariadb.sh starts
' (build.sh runs it before the tests). Each test loads company.sql into a database of its own.
Public Class DatabaseTests

    Private Const Server As String = "server=127.0.0.1;Port=3306;User Id=appuser;password=jalvelix;respect binary flags=false;Persist Security Info=True;SslMode=none;Connection Timeout=5"

    Private Shared Function SchemaFile(name As String) As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "002_Jalvelix", "db", name))
            dir = dir.Parent
        End While
        Assert.NotNull(dir)
        Return Path.Combine(dir.FullName, "002_Jalvelix", "db", name)
    End Function

    <Fact>
    Public Sub Schema_loads_and_the_login_and_lexodb_queries_read_it()
        Dim db = "test_" & Guid.NewGuid().ToString("N").Substring(0, 12)
        Using admin As New MySqlConnection(Server)
            admin.Open()
            Call New MySqlCommand("CREATE DATABASE `" & db & "` CHARACTER SET utf8", admin).ExecuteNonQuery()
            Try
                Using conn As New MySqlConnection(Server & ";database=" & db)
                    conn.Open()
                    Dim script As New MySqlScript(conn, File.ReadAllText(SchemaFile("company.sql")))
                    script.Execute()

                    Dim ins As New MySqlCommand("INSERT INTO prg_user (User_Emri, User_Mbiemri, User_Level, User_Edit, User_OE, User_Pass) VALUES (@e, @m, 7, 1, @oe, @p)", conn)
                    ins.Parameters.AddWithValue("@e", "Ana")
                    ins.Parameters.AddWithValue("@m", "Test")
                    ins.Parameters.AddWithValue("@oe", "663000")
                    ins.Parameters.AddWithValue("@p", "4321")
                    ins.ExecuteNonQuery()

                    ' The query text of Jalvelix_Start_Login.logini (003_CalriFen/src/Jalvelix_Start_Login.vb).
                    Dim sql As String = " SELECT prg_user.User_ID, prg_user.User_Emri, prg_user.User_Mbiemri " & _
                                        ", prg_user.User_Level, prg_user.User_Edit, User_OE " & _
                                        "FROM prg_user WHERE prg_user.User_Pass = @pass;"
                    Dim login As New DataTable
                    Dim adp As New MySqlDataAdapter(sql, conn)
                    adp.SelectCommand.Parameters.AddWithValue("@pass", "4321")
                    adp.Fill(login)
                    Assert.Equal(1, login.Rows.Count)
                    Assert.Equal("Ana", login.Rows(0)(1))
                    Assert.Equal("Test", login.Rows(0)(2))
                    Assert.Equal(7, CInt(login.Rows(0)(3)))
                    Assert.Equal(1, CInt(login.Rows(0)(4)))
                    Assert.Equal("663000", login.Rows(0)(5))

                    Call New MySqlCommand("UPDATE firma SET Firma_Emri = 'Proba', Firma_Memo_Fakt_cm = 4.5 WHERE Firma_ID = 1", conn).ExecuteNonQuery()
                    ' The query text of lexodb (002_Jalvelix/src/Funkcionet_Perbashketa.9.vb), which reads
                    ' the row by position into typed settings: a NULL in any column it reads throws there.
                    Dim sSQL As String = "SELECT Firma.Firma_ID, Firma.Firma_Emri, Firma.Firma_EmriShkurt,Firma.Firma_ArkaNr, Firma.Firma_EDBMK, Firma.Firma_Adresa, Firma.Firma_AdresaBr,Firma.Firma_zip,Firma.Firma_Mesto,Firma.Firma_VidSop, Firma.Firma_Dejnost_ID, Firma.Firma_email, Firma.Firma_web, Firma.Firma_Tel, Firma.Firma_TelFax, Firma.Firma_Maticen, Firma.Firma_Ziro1, Firma.Firma_Depo1, Firma.Firma_Ziro2, Firma.Firma_Depo2, Firma.Firma_Ziro3, Firma.Firma_Depo3, Firma.Firma_Ziro4, Firma.Firma_Depo4, Firma.Firma_NjesiPune, Firma.Firma_EDB, Firma.Firma_Tip, firma.Firma_Odluka_SubAnalitika, firma.Firma_Odluka_Ceni, Firma_Odluka_FinStavki, Firma_Faktura_Barcode, Firma_Opt_Maloprodazba, Firma_Opt_ArtPaket, Firma_Opt_ArtOpis, Firma_Print_Jazik, Firma_Print_Text_Faktura, Firma_Print_Text_Ispratnica, Firma_Print_ZaostanatDolg, Firma_Kusur, Firma_OptClubCardVkupno, Firma_Opt_IspratSlika, Firma_Opt_PromDok, Firma_Opt_ArtBarkodChar, Firma_Print_Text_Faktura2, Firma_Print_Text_Ispratnica2, Firma_Opt_MemoFaktIsp, Firma_Opt_PrintKlientPozita, Firma_Opt_CenaIsprat, Firma_Opt_FinStavki_DolziPobaruva, Firma_DB_Version ,  Firma_Opt_FI_Rok, Firma_Opt_FI_Serija, Firma_Opt_FK_Br_Interna, Firma_Odluka_FifoLifo, Firma_Email_Info, Firma_Memo_Fakt_cm , Firma_Memo_Isp_cm, Firma_Print_Footer, Firma_Valuta, Firma_Cena_OrgED, Firma_Rabnal_Zaliha, Firma_RumbDec, Firma_Odluka_DDV, Firma_IspToFaktGrup , Firma_Grup_Art_Fakt, Firma_Knig_Ista_Programa, Firma_AnalitikaBrKar " +
                                        "  FROM Firma WHERE Firma_ID=1;"
                    Dim Ds As New DataSet
                    Call New MySqlDataAdapter(sSQL, conn).Fill(Ds, "Firma")
                    Dim row = Ds.Tables(0).Rows(0)
                    Assert.Equal(67, Ds.Tables(0).Columns.Count)
                    For i = 0 To 66
                        Assert.False(IsDBNull(row(i)), Ds.Tables(0).Columns(i).ColumnName & " is NULL")
                    Next
                    Assert.Equal("Proba", row(1))
                    Assert.Equal(4.5, CDbl(row(55)))
                    ' Numeric settings (Prg_Fin_Subanalitika As Byte, Prg_Print_Memo_Isp_Cm As Double ...) take these.
                    Assert.Equal(0, CByte(row(27)))
                    Assert.Equal(3.5, CDbl(row(56)))
                End Using
            Finally
                Call New MySqlCommand("DROP DATABASE `" & db & "`", admin).ExecuteNonQuery()
            End Try
        End Using
    End Sub

End Class
