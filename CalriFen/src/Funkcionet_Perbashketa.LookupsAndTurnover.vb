' Shared helpers backed by MySQL: looking up a user's full name and an article group name,
' inserting and deleting mat_promet movement rows, mapping a tax rate to a fiscal-device code and
' size codes to letters, building an empty article table, and producing bilingual print titles and
' signature lines. Each database helper opens its own connection from My.Settings.DBConnStr inside
' a Using block, so no connection is shared between calls and each is disposed even when a call
' throws. The signature helper calls the user-name lookup, so building one signature line costs
' one query. Option Compare Text makes every string Select Case here case-insensitive, so "fk"
' takes the same branch as "FK".
Option Compare Text
Imports MySql.Data.MySqlClient
Imports GemBox.Email
Imports System.Data.SqlClient
Partial Module Funkcionet_Perbashketa
    ''' <summary>
    ''' Returns "first last" for a prg_user row, or "" when the ID has no row or any step throws,
    ''' because the result is set to "" before the Try and the Catch leaves it unchanged.
    ''' </summary>
    Friend Function Kthe_Emrin_Mbiemrin_Username(ByVal UserID As Integer) As String
        Kthe_Emrin_Mbiemrin_Username = ""
        Try
            Using ogdbConverter As New MySql.Data.MySqlClient.MySqlConnection
            Dim oDAdapt As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim dttable As New DataTable
            Dim str As String

            ogdbConverter.ConnectionString = My.Settings.DBConnStr
            ogdbConverter.Open()

            ' UserID is an Integer, so the concatenated value can only be digits and an optional
            ' sign.
            str = "SELECT prg_user.User_Emri, prg_user.User_Mbiemri FROM prg_user WHERE prg_user.User_ID = " & UserID

            oDAdapt = New MySql.Data.MySqlClient.MySqlDataAdapter(str, ogdbConverter)
            oDAdapt.Fill(dttable)
            ogdbConverter.Close()

            If dttable.Rows.Count = 0 Then
                Kthe_Emrin_Mbiemrin_Username = ""
            Else
                ' Each column goes through NotNull with an empty default, and the two parts are
                ' always joined by one space. A missing surname therefore gives "first " with a
                ' trailing space, and a user with neither name gives a single space.
                Kthe_Emrin_Mbiemrin_Username = NotNull(dttable.Rows(0)(0), "") & " " & NotNull(dttable.Rows(0)(1), "")
            End If
            ogdbConverter.Close()
            End Using
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Removes every mat_promet row whose FID and point of sale both match, not just one row.
    ''' Errors are passed on to the caller, so a failed delete is reported.
    ''' </summary>
    Public Sub Promet_Delete_Old(ByVal Promet_FID_GUI As String, ByVal ProdMesto As String)
        ' Both conditions are bound as parameters, so FID and point-of-sale values are sent as
        ' data, not spliced into the SQL text.
        Dim sql As String = " DELETE FROM mat_promet WHERE MatProm_FID=@MatProm_FID and  MatProm_ProdMesto = @MatProm_ProdMesto"
        Dim oCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            With oCmd
                .CommandText = sql
                .Connection = cn
                .Parameters.AddWithValue("@MatProm_FID", Promet_FID_GUI)
                .Parameters.AddWithValue("@MatProm_ProdMesto", ProdMesto)
                ' The affected-row count is discarded, so deleting zero rows completes silently in
                ' the same way as deleting many.
                .ExecuteNonQuery()
            End With
            cn.Close()
            End Using
        Catch ex As Exception
            ' A bare Throw rethrows the same exception object and keeps its original stack trace.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by primary key. Errors are passed on to the caller, so a failed connection is
    ''' not mistaken for a missing ID.
    ''' </summary>
    Public Sub Promet_Delete_BYID_Old(ByVal Promet_ID As String)
        ' Promet_ID is taken as a String and bound as one, so the value is compared as sent, with
        ' MySQL handling any string-to-number conversion against MatProm_ID.
        Dim sql As String = " DELETE FROM mat_promet WHERE MatProm_ID= @MatProm_ID"
        Dim oCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Using cn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cn.Open()
            With oCmd
                .CommandText = sql
                .Connection = cn
                .Parameters.AddWithValue("@MatProm_ID", Promet_ID)
                .ExecuteNonQuery()
            End With
            cn.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Writes one money movement row. Dolzi and Pobaruva are taken as given, so the sign and which
    ''' side carries the amount are decided by the caller. Any exception is passed on to the caller,
    ''' so a failed insert is reported.
    ''' </summary>
    Public Sub Promet_Incizo(ByVal MatProm_TipDok As String, ByVal MatProm_ProdMesto As String, ByVal MatProm_Klient As String, _
                             ByVal MatProm_VidPlac As String, ByVal MatProm_DataEvd As Date, ByVal MatProm_IntBr As Integer, _
                             ByVal MatProm_Opis As String, ByVal MatProm_DP As String, ByVal MatProm_Dolzi As Double, _
                             ByVal MatProm_Pobaruva As Double, ByVal MatProm_FID As String, _
                             ByVal MatProm_User As Integer, ByVal MatProm_DateTime As Date, ByVal MatPromDena As Integer, ByVal komercialist As String, ByVal Klient_ID As Integer)
        Try
            Dim cn As MySql.Data.MySqlClient.MySqlConnection
            Dim sql As String
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            cn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            cmd = New MySql.Data.MySqlClient.MySqlCommand
            ' The column order here differs from the method's parameter order. MySQL binds @names
            ' by name, so only each name has to match; MatPromDena is bound to @MatProm_Dena.
            sql = "INSERT INTO mat_promet ( MatProm_TipDok,MatProm_ProdMesto,MatProm_VidPlac,MatProm_DataEvd,MatProm_IntBr, " & _
                " MatProm_Opis,MatProm_Dolzi,MatProm_Pobaruva,MatProm_FID, MatProm_User, MatProm_DateTime, MatProm_Klient, MatProm_DP, MatProm_Dena, MatProm_Komercialist, MatProm_Klient_ID " & _
                " ) " & _
                " VALUES ( " & _
                " @MatProm_TipDok,@MatProm_ProdMesto,@MatProm_VidPlac,@MatProm_DataEvd,@MatProm_IntBr, " & _
                " @MatProm_Opis,@MatProm_Dolzi,@MatProm_Pobaruva,@MatProm_FID, @MatProm_User, @MatProm_DateTime, @MatProm_Klient, @MatProm_DP, @MatProm_Dena , @MatProm_Komercialist, @MatProm_Klient_ID " & _
                " ) "
            Using cn
            cn.Open()
            With cmd
                .CommandText = sql
                .Connection = cn
                .Parameters.AddWithValue("@MatProm_TipDok", MatProm_TipDok)
                .Parameters.AddWithValue("@MatProm_ProdMesto", MatProm_ProdMesto)
                .Parameters.AddWithValue("@MatProm_VidPlac", MatProm_VidPlac)
                ' Both dates are sent as formatted text rather than Date values, so MySQL parses
                ' the string. The time part is kept to the second and fractions of a second are
                ' dropped.
                .Parameters.AddWithValue("@MatProm_DataEvd", Format(MatProm_DataEvd, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@MatProm_IntBr", MatProm_IntBr)
                .Parameters.AddWithValue("@MatProm_Opis", MatProm_Opis)
                .Parameters.AddWithValue("@MatProm_Dolzi", MatProm_Dolzi)
                .Parameters.AddWithValue("@MatProm_Pobaruva", MatProm_Pobaruva)
                .Parameters.AddWithValue("@MatProm_FID", MatProm_FID)
                .Parameters.AddWithValue("@MatProm_User", MatProm_User)
                .Parameters.AddWithValue("@MatProm_DateTime", Format(MatProm_DateTime, "yyyy-MM-dd HH:mm:ss"))
                .Parameters.AddWithValue("@MatProm_Klient", MatProm_Klient)
                .Parameters.AddWithValue("@MatProm_DP", MatProm_DP)
                .Parameters.AddWithValue("@MatProm_Dena", MatPromDena)
                .Parameters.AddWithValue("@MatProm_Komercialist", komercialist)
                .Parameters.AddWithValue("@MatProm_Klient_ID", Klient_ID)
                .ExecuteNonQuery()
            End With
            cn.Close()
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Maps a tax rate to a single-character code as a String; the Integer literals are converted
    ''' to "1", "2", "3", "5" or "4". Firma_EdbMK must convert with CDbl, or the call throws.
    ''' </summary>
    Friend Function Fiskall_ACCENT_PF55_KtheTVSH(ByVal TVSH As Double) As String
        If CDbl(My.Settings.Firma_EdbMK) = 1 Then
            ' Double values are compared exactly, so 18 gives "1" but 18.0001 matches no case and
            ' falls through to Return Nothing.
            Select Case TVSH
                Case 18
                    Return 1
                Case 5
                    Return 2
                Case 0
                    Return 3
                Case 10
                    Return 5
            End Select
        Else
            ' When Firma_EdbMK is not 1, every rate, including ones listed above, returns "4".
            Return 4
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the artgrup name for one ID. If the query matches zero or several rows the result is
    ''' "". If an exception is thrown, no value is ever assigned, so the function returns Nothing.
    ''' </summary>
    Public Function Kthe_Kond_Grupen(ByVal IDja As Integer) As String
        Try
            Dim sql As String
            Dim objAdap As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim cn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            Dim dtbl As New DataTable
            Using cn
            cn.Open()
            Dim cmm As New MySql.Data.MySqlClient.MySqlCommand
            ' IDja is an Integer, so only digits and an optional sign can reach the concatenated
            ' query.
            sql = " SELECT artgrup.ArtGrup_Emri FROM artgrup WHERE artgrup.ArtGrup_ID = " & IDja
            dtbl.Clear()
            objAdap = New MySql.Data.MySqlClient.MySqlDataAdapter(sql, cn)
            objAdap.Fill(dtbl)
            cn.Close()
            End Using
            Try
                If dtbl.Rows.Count = 1 Then
                    ' If the name column holds DBNull, the implicit conversion to String throws.
                    ' The inner Catch swallows it, and the function returns Nothing instead of "".
                    Kthe_Kond_Grupen = dtbl.Rows(0)(0)
                Else
                    Kthe_Kond_Grupen = ""
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Maps even size codes from 200 to 214 to letter sizes, for example "206" to "L". Any other
    ''' input, such as "42" or "201", is returned unchanged, so callers can pass letter or numeric
    ''' sizes through safely.
    ''' </summary>
    Public Function Butik_Kthe_Madhesin_Shkronja(ByVal Numri As String) As String
        Select Case Numri
            Case "200"
                Return "XS"
            Case "202"
                Return "S"
            Case "204"
                Return "M"
            Case "206"
                Return "L"
            Case "208"
                Return "XL"
            Case "210"
                Return "XXL"
            Case "212"
                Return "3XL"
            Case "214"
                Return "4XL"
            Case Else
                Return Numri
        End Select
    End Function
    ''' <summary>
    ''' Builds an empty table with only the six article columns. Art_Sasia and Art_Cmimi are typed
    ''' Integer and Double, so rows added later must supply values convertible to those types.
    ''' </summary>
    Public Function Kthe_Art_Tabelen() As DataTable
        Dim DTB As New DataTable
        DTB.Columns.Add("Art_ID", GetType(String))
        DTB.Columns.Add("Art_NrIntern", GetType(String))
        DTB.Columns.Add("Art_Emri", GetType(String))
        DTB.Columns.Add("Art_Sasia", GetType(Integer))
        DTB.Columns.Add("Art_Cmimi", GetType(Double))
        DTB.Columns.Add("Art_Model", GetType(String))
        Return DTB
    End Function

    Public Function _DataMin_Out() As Date
        ' The string is converted to a Date with the current culture's parsing, at midnight. Day
        ' and month are both 01, so day-first and month-first readings give the same January 1 of
        ' the current year.
        Dim dtMinimumi As Date = "01.01." & Now.Year
        Return dtMinimumi
    End Function
    ''' <summary>
    ''' Builds the signature text for a printed document, choosing wording by document type,
    ''' Prg_Print_Jazik and Prg_Nivo. An unknown type or language leaves it as "".
    ''' </summary>
    Public Function _kthe_Print_Potpisnikun(ByVal llojdokumenti As String) As String
        Dim potpisniku As String = ""
        Select Case llojdokumenti
            Case "FK"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        ' Prg_Nivo = 8 selects the legal-representative wording; every other level
                        ' gets the authorized-person wording. Both end with the current user's
                        ' full name on its own line, so each call queries prg_user.
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Лице со овластување за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                    Case "SQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                    Case "MKSQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            ' In MKSQ mode the two language lines are stacked before the name,
                            ' giving three lines in all.
                            potpisniku = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Лице со овластување за потпишување на фактури, " & vbNewLine & "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                End Select
            ' FKISP and FKMES repeat the FK wording, so any change to the text has to be made in
            ' all three branches.
            Case "FKISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Лице со овластување за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                    Case "SQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                    Case "MKSQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & "Përfaqaues ligjor, person i autorizuar pëe nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Лице со овластување за потпишување на фактури, " & vbNewLine & "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                End Select
            Case "FKMES"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Лице со овластување за потпишување на фактури, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                    Case "SQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Përfaqaues ligjor, person i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                    Case "MKSQ"
                        If My.Settings.Prg_Nivo = 8 Then
                            potpisniku = "Законски застапник, лице овластено за потпишување на фактури, " & vbNewLine & "Përfaqaues ligjor, person i autorizuar pëe nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        Else
                            potpisniku = "Лице со овластување за потпишување на фактури, " & vbNewLine & "Personi i autorizuar për nënshkrim të faturave, " & vbNewLine & Kthe_Emrin_Mbiemrin_Username(My.Settings.App_user_id)
                        End If
                End Select
            ' ISP is matched explicitly but yields "" in every language, so the printed signature
            ' area is blank.
            Case "ISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        potpisniku = ""
                    Case "SQ"
                        potpisniku = ""
                    Case "MKSQ"
                        potpisniku = ""
                End Select
            ' StorFaktura gets only a signature label with no user name, so this branch does no
            ' database lookup.
            Case "StorFaktura"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        potpisniku = "Потпис,"
                    Case "SQ"
                        potpisniku = "Nënshkrimi"
                    Case "MKSQ"
                        potpisniku = "Потпис / Nënshkrimi"
                End Select
        End Select
        Return potpisniku
    End Function
    ''' <summary>
    ''' Returns the document heading for a type code in the language set by Prg_Print_Jazik; MKSQ
    ''' gives two lines, the first in Cyrillic and the second in Albanian. Unknown codes or
    ''' languages give "". No database access is involved.
    ''' </summary>
    Public Function _kthe_Print_Titullin(ByVal titulii As String) As String
        Dim tituli As String = ""
        Select Case titulii
            Case "FK"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "ФАКТУРА Бр."
                    Case "SQ"
                        tituli = "FATURA Nr."
                    Case "MKSQ"
                        tituli = "ФАКТУРА Бр.:" & vbNewLine & "FATURA Nr.:"
                End Select
            Case "FKMES"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "ФАКТУРА Бр."
                    Case "SQ"
                        tituli = "FATURA Nr."
                    Case "MKSQ"
                        tituli = "ФАКТУРА Бр." & vbNewLine & "FATURA Nr.:"
                End Select
            Case "ISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "ИСПРАТНИЦА Бр."
                    Case "SQ"
                        tituli = "FLETËDËRGESË Nr."
                    Case "MKSQ"
                        tituli = "ИСПРАТНИЦА Бр.:" & vbNewLine & "FLETDËRGESË Nr.:"
                End Select
            Case "FKISP"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "Фактура/Испратница Бр."
                    Case "SQ"
                        tituli = "Faturë/Fletdërgesë Nr.:"
                    Case "MKSQ"
                        tituli = "Фактура/Испратница Бр." & vbNewLine & "Faturë/Fletdërgesë Nr.:"
                End Select
            ' The storno heading's Macedonian line also names the credit-note form, while the
            ' Albanian line names only the storno invoice.
            Case "StorFaktura"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "Сторно Фактура / книж. одобрение Бр."
                    Case "SQ"
                        tituli = "Storno Fatur Nr.:"
                    Case "MKSQ"
                        tituli = "Сторно Фактура / книж. одобрение Бр." & vbNewLine & "Storno Fatur Nr.:"
                End Select
            Case "PovratnicaDob"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "Повратница Бр.:"
                    Case "SQ"
                        tituli = "Kthim malli nga Blerësi Nr.:"
                    Case "MKSQ"
                        tituli = "Повратница Бр.:" & vbNewLine & "Kthim malli nga Blerësi Nr.:"
                End Select
            ' PRENOS and PovratnicaDob have titles here but no branch in the signature helper, so
            ' those documents get an empty signature.
            Case "PRENOS"
                Select Case My.Settings.Prg_Print_Jazik
                    Case "MK"
                        tituli = "Преносница Бр.:"
                    Case "SQ"
                        tituli = "Dërgesë Nr.:"
                    Case "MKSQ"
                        tituli = "Преносница бр.:" & vbNewLine & "Dërgesë Nr.:"
                End Select
        End Select
        Return tituli
    End Function
End Module
