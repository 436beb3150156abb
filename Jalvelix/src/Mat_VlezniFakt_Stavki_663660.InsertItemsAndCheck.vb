' Stores document item rows and guards the save that writes them. Insert_Incizo_Stavki writes one
' item into the mat_stavki_in table through a parameterized MySQL INSERT. Krijo_FID builds a
' digits-only string from the current time. When the save button is clicked, Kontrollo first
' checks every row of the grid DG and rejects any row that is marked in both column 23 and column
' 24. Only when that check passes are Art_Ndrim_Cmim and then Incizo_BTN_F9 called, after which
' the form closes.
Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call opens its own connection and runs a single INSERT, so a caller that saves N items
    ''' makes N separate round trips. The method returns nothing, and only an exception tells the
    ''' caller that the write failed.
    ''' </summary>
    Public Sub Insert_Incizo_Stavki(ByVal pr1 As String, ByVal pr2 As String, ByVal pr3 As String, ByVal brdok As Integer, ByVal tipdokID As String _
                       , ByVal dob As String, ByVal brfakt As String, ByVal osn5 As Double, ByVal osn18 As Double, ByVal osn0 As Double, ByVal S_data As Date _
                       , ByVal IN_Rbr As Integer _
                       , ByVal IN_Sifra As String _
                       , ByVal IN_EdMera As String _
                       , ByVal IN_Kol As Double _
                       , ByVal IN_KCenaBezDDV As Double _
                       , ByVal IN_KCenaSoDDV As Double _
                       , ByVal IN_KRabatPos As Double _
                       , ByVal IN_KRabatDen As Double _
                       , ByVal IN_KEdinCenBezDDV As Double _
                       , ByVal IN_KEdinCenaSoDDV As Double _
                       , ByVal IN_KIznosBezDDV As Double _
                       , ByVal IN_KIznosSoDDV As Double _
                       , ByVal IN_KEdinDDVVlez As Double _
                       , ByVal IN_KIznosDDVVlez As Double _
                       , ByVal IN_DDVStapka As Double _
                       , ByVal IN_MarzaPer As Double _
                       , ByVal IN_MarzaDen As Double _
                       , ByVal IN_PCenaBezDDV As Double _
                       , ByVal IN_PCenaSoDDV As Double _
                       , ByVal IN_PIznosSoDDV As Double _
                       , ByVal IN_PDDVEdinIzlez As Double _
                       , ByVal IN_PDDVIznosIzlez As Double _
                       , ByVal IN_FID As String _
                       , ByVal IN_VI As Char _
                       , ByVal IN_User As String _
                       , ByVal IN_DataTimeRec As DateTime _
                       , ByVal Mat_Oprema As Byte _
                       , ByVal Mat_Uslugi As Byte _
                       , ByVal DataOra As String)

        ' Any failure, including open, insert or parameter errors, goes on to the caller, which
        ' shows it, removes the rows already written and stops the save.
        Using sqlConnection1 As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim Update As String
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

            ' The column list and the VALUES list must keep the same count and order. Parameters
            ' are bound by name, so the order of the AddWithValue calls below does not matter.
            ' However, every @name here needs an AddWithValue with exactly the same spelling,
            ' including the mixed-case @Mat_St_In_Usluga, or the command fails.
            Update = "INSERT INTO mat_stavki_in ( Mat_ST_IN_TipDok, Mat_ST_IN_Pr1, Mat_ST_IN_Pr2, Mat_ST_IN_Pr3, Mat_ST_IN_Dobavuvac, " & _
       " Mat_ST_IN_BrDok, Mat_ST_IN_BrFaktura, Mat_ST_IN_Osnovica5, Mat_ST_IN_Osnovica18, Mat_ST_IN_Osnovica0, " & _
       " Mat_ST_IN_Datum, Mat_ST_IN_Rbr, Mat_ST_IN_Sifra, Mat_ST_IN_EdMera, Mat_ST_IN_Kol, Mat_ST_IN_KCenaBezDDV, " & _
       " Mat_ST_IN_KCenaSoDDV, Mat_ST_IN_KRabatPos, Mat_ST_IN_KRabatDen, Mat_ST_IN_KEdinCenBezDDV, " & _
       " Mat_ST_IN_KEdinCenaSoDDV,  Mat_ST_IN_KIznosBezDDV, Mat_ST_IN_KIznosSoDDV, Mat_ST_IN_KEdinDDVVlez, Mat_ST_IN_KIznosDDVVlez, Mat_ST_IN_DDVStapka, " & _
       " Mat_ST_IN_MarzaPer, Mat_ST_IN_MarzaDen, Mat_ST_IN_PCenaBezDDV, Mat_ST_IN_PCenaSoDDV, Mat_ST_IN_PIznosSoDDV, " & _
       " Mat_ST_IN_PDDVEdinIzlez, Mat_ST_IN_PDDVIznosIzlez, Mat_ST_IN_FID, Mat_ST_IN_VI, Mat_ST_IN_User, Mat_ST_IN_DataTimeRec, Mat_ST_IN_Oprema, Mat_St_In_Usluga  ) " & _
       " VALUES (  @Mat_ST_IN_TipDok, @Mat_ST_IN_Pr1, @Mat_ST_IN_Pr2, @Mat_ST_IN_Pr3, @Mat_ST_IN_Dobavuvac, " & _
       " @Mat_ST_IN_BrDok, @Mat_ST_IN_BrFaktura, @Mat_ST_IN_Osnovica5, @Mat_ST_IN_Osnovica18, @Mat_ST_IN_Osnovica0, " & _
       " @Mat_ST_IN_Datum, @Mat_ST_IN_Rbr, @Mat_ST_IN_Sifra, @Mat_ST_IN_EdMera, @Mat_ST_IN_Kol, @Mat_ST_IN_KCenaBezDDV, " & _
       " @Mat_ST_IN_KCenaSoDDV, @Mat_ST_IN_KRabatPos, @Mat_ST_IN_KRabatDen, @Mat_ST_IN_KEdinCenBezDDV, " & _
       " @Mat_ST_IN_KEdinCenaSoDDV,  @Mat_ST_IN_KIznosBezDDV, @Mat_ST_IN_KIznosSoDDV, @Mat_ST_IN_KEdinDDVVlez, @Mat_ST_IN_KIznosDDVVlez, @Mat_ST_IN_DDVStapka, " & _
       " @Mat_ST_IN_MarzaPer, @Mat_ST_IN_MarzaDen, @Mat_ST_IN_PCenaBezDDV, @Mat_ST_IN_PCenaSoDDV, @Mat_ST_IN_PIznosSoDDV, " & _
       " @Mat_ST_IN_PDDVEdinIzlez, @Mat_ST_IN_PDDVIznosIzlez, @Mat_ST_IN_FID, @Mat_ST_IN_VI, @Mat_ST_IN_User, @Mat_ST_IN_DataTimeRec, @Mat_ST_IN_Oprema, @Mat_St_In_Usluga  ) "

            ' The Using block disposes the connection even when ExecuteNonQuery throws, so the
            ' explicit Close below runs only on the success path.
            sqlConnection1.Open()
            With cmd
                .CommandText = Update
                .Connection = sqlConnection1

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

                ' The date goes in as a string built from the date part of S_data. DataOra is
                ' joined into the format pattern itself, not appended afterwards, so any format
                ' letters in DataOra are read by Format as specifiers instead of being copied. The
                ' pattern also leaves two spaces between the date and DataOra.
                .Parameters.AddWithValue("@Mat_ST_IN_Datum", Format(S_data, "yyyy-MM-dd " & " " & DataOra))
                .Parameters.AddWithValue("@Mat_ST_IN_Rbr", IN_Rbr)
                .Parameters.AddWithValue("@Mat_ST_IN_Sifra", IN_Sifra)
                .Parameters.AddWithValue("@Mat_ST_IN_EdMera", IN_EdMera)
                .Parameters.AddWithValue("@Mat_ST_IN_Kol", IN_Kol)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaBezDDV", IN_KCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KCenaSoDDV", IN_KCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatPos", IN_KRabatPos)
                .Parameters.AddWithValue("@Mat_ST_IN_KRabatDen", IN_KRabatDen)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenBezDDV", IN_KEdinCenBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinCenaSoDDV", IN_KEdinCenaSoDDV)


                .Parameters.AddWithValue("@Mat_ST_IN_KIznosBezDDV", IN_KIznosBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosSoDDV", IN_KIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_KEdinDDVVlez", IN_KEdinDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_KIznosDDVVlez", IN_KIznosDDVVlez)
                .Parameters.AddWithValue("@Mat_ST_IN_DDVStapka", IN_DDVStapka)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaPer", IN_MarzaPer)
                .Parameters.AddWithValue("@Mat_ST_IN_MarzaDen", IN_MarzaDen)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaBezDDV", IN_PCenaBezDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PCenaSoDDV", IN_PCenaSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PIznosSoDDV", IN_PIznosSoDDV)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVEdinIzlez", IN_PDDVEdinIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_PDDVIznosIzlez", IN_PDDVIznosIzlez)
                .Parameters.AddWithValue("@Mat_ST_IN_FID", IN_FID)
                .Parameters.AddWithValue("@Mat_ST_IN_VI", IN_VI)
                .Parameters.AddWithValue("@Mat_ST_IN_User", IN_User)
                .Parameters.AddWithValue("@Mat_ST_IN_DataTimeRec", IN_DataTimeRec)
                ' The two Byte values are stored as given, and nothing here checks them against
                ' each other. Only Kontrollo, through the grid, keeps a row from being marked as
                ' both.
                .Parameters.AddWithValue("@Mat_ST_IN_Oprema", Mat_Oprema)
                .Parameters.AddWithValue("@Mat_St_In_Usluga", Mat_Uslugi)


                ' The affected-row count returned here is ignored.
                .ExecuteNonQuery()
            End With
            sqlConnection1.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Returns fourteen digits: a four-digit year, then two digits each for month, day, hour
    ''' (24-hour), minute and second, from local time. Two calls within the same second give the
    ''' same string.
    ''' </summary>
    Public Function Krijo_FID() As String
        Dim Fid As String
        ' In a custom pattern ':' stands for the culture's time separator. The Replace of ":"
        ' below strips it only where that separator really is a colon, and '-' is always kept as a
        ' literal.
        Fid = DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
        Fid = Fid.Replace("-", "")
        Fid = Fid.Replace(" ", "")
        Fid = Fid.Replace(":", "")
        Krijo_FID = Fid

        Return Krijo_FID
    End Function



    ''' <summary>
    ''' Validation has to run first, because a failed check shows the message and leaves the form
    ''' open with nothing saved. If Art_Ndrim_Cmim or Incizo_BTN_F9 throws, UseWaitCursor stays True
    ''' and the form does not close.
    ''' </summary>
    Private Sub Btn_Snimi_Click(sender As Object, e As EventArgs) Handles Btn_Snimi.Click
        If Not Kontrollo() Then
            MsgBox("Проверете ги внесените податоци, Маржа нее можно да биде (-) , Неможе 1 ставка да биде и Опрема и Услуга .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
        Else
            Me.UseWaitCursor = True
            Art_Ndrim_Cmim()
            Me.Incizo_BTN_F9()
            Me.UseWaitCursor = False
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True for an empty grid. It stops at the first row where both columns are True and
    ''' leaves that row's two cells salmon-colored. Rows after that one are not visited, so their
    ''' colors stay as they were.
    ''' </summary>
    Public Function Kontrollo() As Boolean

        Dim Oprema, Uslugi As Boolean


        For Z = 0 To DG.Rows.Count - 1
            ' The cell values are converted implicitly to Boolean. An empty (Nothing) cell becomes
            ' False, while a DBNull or non-boolean value would throw instead of failing the check.
            Oprema = DG.Rows(Z).Cells(23).Value
            Uslugi = DG.Rows(Z).Cells(24).Value

            ' The highlight is cleared on every checked row that is not marked as both.
            If Oprema = True Then
                If Uslugi = True Then
                    ' Only these two cells are colored, so the message in Btn_Snimi_Click plus
                    ' this highlight is how the user finds the offending row.
                    DG.Item(23, Z).Style.BackColor = Color.LightSalmon
                    DG.Item(24, Z).Style.BackColor = Color.LightSalmon
                    Return False
                Else
                    DG.Item(23, Z).Style.BackColor = Color.White
                    DG.Item(24, Z).Style.BackColor = Color.White
                End If
            Else
                DG.Item(23, Z).Style.BackColor = Color.White
                DG.Item(24, Z).Style.BackColor = Color.White
            End If
        Next

        ' Reached only when no row was marked in both columns. By then every row has had its two
        ' cells reset to white.
        Return True
    End Function


End Class
