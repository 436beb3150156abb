' Stores fixed-asset depreciation data for the form in MySQL: one row per asset in amortizim, and
' per-year values in amortgod keyed by the asset's ID and a year. Each method opens its own
' connection from My.Settings.DBConnStr, binds named parameters, runs one statement and closes it,
' so the methods share no connection state. A_Egziston_Amort_God reports whether a given ID and
' year row already exists, which decides between the insert in _incizo_Amort_God and the update in
' _Update_Amort_God, because the update never creates a missing row. Database errors are shown in
' a message box and do not reach the caller.
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Partial Public Class Fin_Kat_OsnSred_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one new amortizim row from the 22 arguments; Amort_ID is not among the inserted
    ''' columns. The Sub returns nothing, so the caller learns neither the new row's ID nor whether
    ''' the insert succeeded.
    ''' </summary>
    Sub _incizo(Amort_ID_BrCode As String, Amort_ArcBr As String, Amort_Konto_Emri As String,
               Amort_Location As String, Amort_Dobavuvac As String, Amort_Data_Furn As Date,
               Amort_Data_Pun As Date, Amort_Perqind_Amort As Double, Amort_CmimiFurn As Double,
               Amort_Llog_Shuma As Double,
               Amort_Opis As String, Amort_Konto As String, Amort_Konto_Sub As String, Amort_Konto_Pop As String,
               Amort_Konto_Pop_Sub As String, Amort_Kto_Grupa As String, Amort_Revalorizacija_Vlera As Double,
               Amort_Revalorizacija_Brdok As String, Amort_Revalorizacija_Konto As String,
               Amort_Revalorizacija_KontoSub As String, amort_active As Byte, amortPoslGod As Integer)
        Try
            ' Using disposes the connection even when ExecuteNonQuery throws, and because the
            ' Catch is outside it, the connection is already disposed when the message appears.
            Using MysqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim MysqlCmd As MySqlCommand = New MySqlCommand
            ' The column list and the VALUES list must stay in the same order and count, so adding
            ' a column means editing both lists and adding a parameter.
            Dim MysqlQuery = "INSERT INTO amortizim ( Amort_ID_BrCode,Amort_ArcBr,Amort_Konto_Emri,Amort_Location," &
                             "Amort_Dobavuvac,Amort_Data_Furn,Amort_Data_Pun," &
                             "Amort_Perqind_Amort,Amort_CmimiFurn,Amort_Llog_Shuma,Amort_Opis,Amort_Konto, " &
                             " Amort_Konto_Sub,Amort_Konto_Pop,Amort_Konto_Pop_Sub,Amort_Kto_Grupa,Amort_Revalorizacija_Vlera," &
                             "Amort_Revalorizacija_Brdok,Amort_Revalorizacija_Konto,Amort_Revalorizacija_KontoSub, Amort_Active, Amort_PoslGodAmort  ) " &
                             " VALUES ( " &
                             " @Amort_ID_BrCode,@Amort_ArcBr,@Amort_Konto_Emri,@Amort_Location," &
                             "@Amort_Dobavuvac,@Amort_Data_Furn,@Amort_Data_Pun," &
                             "@Amort_Perqind_Amort,@Amort_CmimiFurn,@Amort_Llog_Shuma,@Amort_Opis,@Amort_Konto, " &
                             " @Amort_Konto_Sub,@Amort_Konto_Pop,@Amort_Konto_Pop_Sub,@Amort_Kto_Grupa,@Amort_Revalorizacija_Vlera," &
                             "@Amort_Revalorizacija_Brdok,@Amort_Revalorizacija_Konto,@Amort_Revalorizacija_KontoSub, @Amort_Active, @Amort_PoslGodAmort  ) "
            MysqlConn.Open()
            With MysqlCmd
                .CommandText = MysqlQuery
                .Connection = MysqlConn
                .Parameters.AddWithValue("@Amort_ID_BrCode", Amort_ID_BrCode)
                ' Most text arguments are wrapped in NotNull before binding, while Amort_ID_BrCode
                ' and Amort_Revalorizacija_Brdok are bound as given.
                .Parameters.AddWithValue("@Amort_ArcBr", NotNull(Amort_ArcBr, ""))
                .Parameters.AddWithValue("@Amort_Konto_Emri", NotNull(Amort_Konto_Emri, ""))
                .Parameters.AddWithValue("@Amort_Location", NotNull(Amort_Location, ""))
                .Parameters.AddWithValue("@Amort_Dobavuvac", NotNull(Amort_Dobavuvac, ""))
                ' Dates are sent as yyyy-MM-dd text, so any time of day in the Date argument is
                ' dropped.
                .Parameters.AddWithValue("@Amort_Data_Furn", Format(Amort_Data_Furn, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Amort_Data_Pun", Format(Amort_Data_Pun, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Amort_Perqind_Amort", Amort_Perqind_Amort)
                .Parameters.AddWithValue("@Amort_CmimiFurn", Amort_CmimiFurn)
                .Parameters.AddWithValue("@Amort_Llog_Shuma", Amort_Llog_Shuma)
                .Parameters.AddWithValue("@Amort_Opis", NotNull(Amort_Opis, ""))
                .Parameters.AddWithValue("@Amort_Konto", NotNull(Amort_Konto, ""))

                .Parameters.AddWithValue("@Amort_Konto_Sub", NotNull(Amort_Konto_Sub, ""))
                .Parameters.AddWithValue("@Amort_Konto_Pop", NotNull(Amort_Konto_Pop, ""))
                .Parameters.AddWithValue("@Amort_Konto_Pop_Sub", NotNull(Amort_Konto_Pop_Sub, ""))
                .Parameters.AddWithValue("@Amort_Kto_Grupa", NotNull(Amort_Kto_Grupa, ""))
                .Parameters.AddWithValue("@Amort_Revalorizacija_Vlera", Amort_Revalorizacija_Vlera)
                .Parameters.AddWithValue("@Amort_Revalorizacija_Brdok", Amort_Revalorizacija_Brdok)
                .Parameters.AddWithValue("@Amort_Revalorizacija_Konto", NotNull(Amort_Revalorizacija_Konto, ""))
                .Parameters.AddWithValue("@Amort_Revalorizacija_KontoSub", NotNull(Amort_Revalorizacija_KontoSub, ""))
                ' amort_active is bound as a Byte and amortPoslGod as an Integer, without
                ' conversion.
                .Parameters.AddWithValue("@Amort_Active", amort_active)
                .Parameters.AddWithValue("@Amort_PoslGodAmort", amortPoslGod)

                .ExecuteNonQuery()
            End With
            MysqlConn.Close()
            End Using
        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown, and then the Sub
            ' returns normally, so callers carry on as though the insert had worked.
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Adds one yearly value for an asset, where AmortGod_Amort_ID links to the amortizim row and
    ''' AmortGod_Godina is the year. Nothing here checks for an existing row with the same ID and
    ''' year; A_Egziston_Amort_God performs that check.
    ''' </summary>
    Sub _incizo_Amort_God(AmortGod_Amort_ID As Integer, AmortGod_Godina As Double, AmortGod_Vlera As Double)
        Try
            Using MysqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim MysqlCmd As MySqlCommand = New MySqlCommand
            Dim MysqlQuery As String = "INSERT INTO amortgod ( AmortGod_AmortID, AmortGod, AmortGod_Vlera  ) " &
                                       " VALUES ( " &
                                       " @AmortGod_AmortID, @AmortGod, @AmortGod_Vlera  ) "
            MysqlConn.Open()
            With MysqlCmd
                .CommandText = MysqlQuery
                .Connection = MysqlConn
                .Parameters.AddWithValue("@AmortGod_AmortID", AmortGod_Amort_ID)
                .Parameters.AddWithValue("@AmortGod", AmortGod_Godina)
                .Parameters.AddWithValue("@AmortGod_Vlera", AmortGod_Vlera)
                .ExecuteNonQuery()
            End With
            MysqlConn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites only the value of the row that matches both the asset ID and the year. If no such
    ''' row exists, the UPDATE matches zero rows and writes nothing without raising an error, so a
    ''' new year needs _incizo_Amort_God instead.
    ''' </summary>
    Sub _Update_Amort_God(AmortGod_Amort_ID As Integer, AmortGod_Godina As Double, AmortGod_Vlera As Double)
        Try
            Using MysqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim MysqlCmd As MySqlCommand = New MySqlCommand
            Dim MysqlQuery As String = "UPDATE amortgod SET " &
                                       " AmortGod_Vlera=@AmortGod_Vlera" &
                                       " WHERE AmortGod_AmortID=@AmortGod_AmortID AND AmortGod=@AmortGod  ;"
            MysqlConn.Open()
            With MysqlCmd
                .CommandText = MysqlQuery
                .Connection = MysqlConn
                ' Parameters are bound by name, so the order they are added in does not have to
                ' follow the order in the SQL text.
                .Parameters.AddWithValue("@AmortGod_AmortID", AmortGod_Amort_ID)
                .Parameters.AddWithValue("@AmortGod", AmortGod_Godina)
                .Parameters.AddWithValue("@AmortGod_Vlera", AmortGod_Vlera)
                .ExecuteNonQuery()
            End With
            MysqlConn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites every column of the amortizim row whose Amort_ID matches, so the caller must pass
    ''' the current value of each field it wants to keep. An ID that matches no row changes nothing
    ''' and raises no error.
    ''' </summary>
    Sub _Update(Amort_ID_BrCode As String, Amort_ArcBr As String, Amort_Konto_Emri As String, Amort_Location As String, Amort_Dobavuvac As String, Amort_Data_Furn As Date, Amort_Data_Pun As Date, Amort_Perqind_Amort As Double, Amort_CmimiFurn As Double, Amort_Llog_Shuma As Double, Amort_Opis As String, Amort_Konto As String, Amort_Konto_Sub As String, Amort_Konto_Pop As String, Amort_Konto_Pop_Sub As String, Amort_Kto_Grupa As String, Amort_Revalorizacija_Vlera As Double, Amort_Revalorizacija_Brdok As String, Amort_Revalorizacija_Konto As String, Amort_Revalorizacija_KontoSub As String, Amort_ID As Integer, amort_active As Byte, amortPoslGod As Integer)

        Try
            Using MysqlConn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim MysqlCmd As MySqlCommand = New MySqlCommand
            Dim MysqlQuery As String = "UPDATE amortizim SET " &
                                       " Amort_ID_BrCode=@Amort_ID_BrCode,Amort_ArcBr=@Amort_ArcBr,Amort_Konto_Emri=@Amort_Konto_Emri,Amort_Location=@Amort_Location,Amort_Dobavuvac=@Amort_Dobavuvac,Amort_Data_Furn=@Amort_Data_Furn,Amort_Data_Pun=@Amort_Data_Pun,Amort_Perqind_Amort=@Amort_Perqind_Amort,Amort_CmimiFurn=@Amort_CmimiFurn, " &
                                       " Amort_Llog_Shuma=@Amort_Llog_Shuma,Amort_Opis=@Amort_Opis,Amort_Konto=@Amort_Konto, Amort_Konto_Sub=@Amort_Konto_Sub,Amort_Konto_Pop=@Amort_Konto_Pop,Amort_Konto_Pop_Sub=@Amort_Konto_Pop_Sub,Amort_Kto_Grupa=@Amort_Kto_Grupa,Amort_Revalorizacija_Vlera=@Amort_Revalorizacija_Vlera,Amort_Revalorizacija_Brdok=@Amort_Revalorizacija_Brdok,Amort_Revalorizacija_Konto=@Amort_Revalorizacija_Konto,Amort_Revalorizacija_KontoSub=@Amort_Revalorizacija_KontoSub, " &
                                       " Amort_Active=@Amort_Active, Amort_PoslGodAmort=@Amort_PoslGodAmort " &
                                       "WHERE Amort_ID=@Amort_ID"
            MysqlConn.Open()
            With MysqlCmd
                .CommandText = MysqlQuery
                .Connection = MysqlConn
                ' @Amort_ID is added first while it appears last in the SQL, which is harmless
                ' because binding is by parameter name.
                .Parameters.AddWithValue("@Amort_ID", Amort_ID)
                .Parameters.AddWithValue("@Amort_ID_BrCode", NotNull(Amort_ID_BrCode, ""))
                .Parameters.AddWithValue("@Amort_ArcBr", NotNull(Amort_ArcBr, ""))
                .Parameters.AddWithValue("@Amort_Konto_Emri", NotNull(Amort_Konto_Emri, ""))
                .Parameters.AddWithValue("@Amort_Location", NotNull(Amort_Location, ""))
                .Parameters.AddWithValue("@Amort_Dobavuvac", NotNull(Amort_Dobavuvac, ""))
                .Parameters.AddWithValue("@Amort_Data_Furn", Format(Amort_Data_Furn, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Amort_Data_Pun", Format(Amort_Data_Pun, "yyyy-MM-dd"))
                .Parameters.AddWithValue("@Amort_Perqind_Amort", Amort_Perqind_Amort)
                .Parameters.AddWithValue("@Amort_CmimiFurn", Amort_CmimiFurn)
                .Parameters.AddWithValue("@Amort_Llog_Shuma", Amort_Llog_Shuma)
                .Parameters.AddWithValue("@Amort_Opis", NotNull(Amort_Opis, ""))
                .Parameters.AddWithValue("@Amort_Konto", NotNull(Amort_Konto, ""))

                .Parameters.AddWithValue("@Amort_Konto_Sub", NotNull(Amort_Konto_Sub, ""))
                .Parameters.AddWithValue("@Amort_Konto_Pop", NotNull(Amort_Konto_Pop, ""))
                .Parameters.AddWithValue("@Amort_Konto_Pop_Sub", NotNull(Amort_Konto_Pop_Sub, ""))
                .Parameters.AddWithValue("@Amort_Kto_Grupa", NotNull(Amort_Kto_Grupa, ""))
                .Parameters.AddWithValue("@Amort_Revalorizacija_Vlera", Amort_Revalorizacija_Vlera)
                ' Unlike the insert, here Amort_Revalorizacija_Brdok is also wrapped in NotNull.
                .Parameters.AddWithValue("@Amort_Revalorizacija_Brdok", NotNull(Amort_Revalorizacija_Brdok, ""))
                .Parameters.AddWithValue("@Amort_Revalorizacija_Konto", NotNull(Amort_Revalorizacija_Konto, ""))
                .Parameters.AddWithValue("@Amort_Revalorizacija_KontoSub", NotNull(Amort_Revalorizacija_KontoSub, ""))
                .Parameters.AddWithValue("@Amort_Active", amort_active)
                .Parameters.AddWithValue("@Amort_PoslGodAmort", amortPoslGod)

                .ExecuteNonQuery()
            End With
            MysqlConn.Close()
            End Using
        Catch ex As Exception
            ' Errors are reported and swallowed the same way as in the insert methods.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' When focus leaves the sub-account combo, its value is copied into cmb_konto_pop_sub and
    ''' replaces whatever that combo held; nothing copies in the other direction.
    ''' </summary>
    Private Sub cmb_konto_sub_Leave(sender As Object, e As EventArgs) Handles cmb_konto_sub.Leave
        cmb_konto_pop_sub.Value = cmb_konto_sub.Value
    End Sub

    ''' <summary>
    ''' Returns True if at least one amortgod row exists for this asset ID and year. On any database
    ''' error it shows the message and also returns True, so a failed check looks the same as an
    ''' existing row.
    ''' </summary>
    Function A_Egziston_Amort_God(Amort_ID As Integer, Amort_Godina As Integer) As Boolean
        Dim MyCon As MySqlConnection
        Dim My_Command As MySqlCommand
        Dim MySqlAdapter As MySqlDataAdapter
        Dim My_SqlQuery As String

        Dim MyTable As DataTable = New DataTable
        ' Only the key column is selected, because the result is used purely as a presence test.
        My_SqlQuery = " SELECT amortgod.AmortGod_ID" &
                      " FROM amortgod" &
                      " WHERE amortgod.AmortGod_AmortID = @Amort_ID AND amortgod.AmortGod = @Amort_Godina"

        Try
            MyCon = New MySqlConnection(My.Settings.DBConnStr)
            MyCon.Open()
            My_Command = New MySqlCommand
            MyTable.Clear()
            MySqlAdapter = New MySqlDataAdapter(My_SqlQuery, MyCon)
            MySqlAdapter.SelectCommand.Parameters.AddWithValue("@Amort_ID", Amort_ID)
            MySqlAdapter.SelectCommand.Parameters.AddWithValue("@Amort_Godina", Amort_Godina)
            MySqlAdapter.Fill(MyTable)
            MyCon.Close()

            ' Only zero versus non-zero matters, so two duplicate rows for the same ID and year
            ' still give True.
            If MyTable.Rows.Count = 0 Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return True
        Finally
            ' The connection is disposed on both the success path and the error path; MyCon stays
            ' Nothing if the constructor itself failed, and that case is checked for here.
            If MyCon IsNot Nothing Then MyCon.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads the stored value for one asset and year and returns 0 when there is no row. For
    ''' example, asset ID 12 with no row for the chosen year yields 0. If several rows match, only
    ''' the first one returned is used.
    ''' </summary>
    Function Kthe_Vleren_Amort_God(Amort_ID As Integer, Amort_Godina As Integer) As Double
        Dim MyCon As MySqlConnection
        Dim My_Command As MySqlCommand
        Dim MySqlAdapter As MySqlDataAdapter
        Dim My_SqlQuery As String

        Dim MyTable As DataTable = New DataTable
        My_SqlQuery = " SELECT amortgod.AmortGod_Vlera" &
                      " FROM amortgod" &
                      " WHERE amortgod.AmortGod_AmortID = @Amort_ID AND amortgod.AmortGod = @Amort_Godina"

        Try
            MyCon = New MySqlConnection(My.Settings.DBConnStr)
            MyCon.Open()
            My_Command = New MySqlCommand
            MyTable.Clear()
            MySqlAdapter = New MySqlDataAdapter(My_SqlQuery, MyCon)
            MySqlAdapter.SelectCommand.Parameters.AddWithValue("@Amort_ID", Amort_ID)
            MySqlAdapter.SelectCommand.Parameters.AddWithValue("@Amort_Godina", Amort_Godina)
            MySqlAdapter.Fill(MyTable)
            MyCon.Close()

            ' A missing row and a stored value of 0 give the same result, so callers cannot tell
            ' them apart.
            If MyTable.Rows.Count = 0 Then
                Return 0
            Else
                ' Item(0) is an Object that is converted implicitly to Double, so a NULL in
                ' AmortGod_Vlera fails that conversion and goes to the Catch.
                Return MyTable.Rows(0).Item(0)
            End If
        Catch ex As Exception
            ' After the message, the function ends without a Return, so it yields the Double
            ' default of 0, the same result as a missing row.
            MsgBox(ex.ToString)
        Finally
            If MyCon IsNot Nothing Then MyCon.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' When the user commits a year choice, the value stored for that year of the asset whose ID is
    ''' in t_id is loaded into t_amort_vrednost. t_id.Text is converted to Integer at this call,
    ''' before the function's Try, so a non-numeric ID throws here and the function does not catch
    ''' it.
    ''' </summary>
    Private Sub t_Godina_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles t_Godina.SelectionChangeCommitted
        t_amort_vrednost.Value = Kthe_Vleren_Amort_God(t_id.Text, t_Godina.Value)
    End Sub
End Class
