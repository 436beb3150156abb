' Keeps the klient table and the konplan_anal account list in step with a client entry form.
' Parameterized MySQL commands insert, update and delete client rows and analytic accounts, and
' search routines propose the next free account and sub-account codes. Each database method opens
' its own connection from My.Settings.DBConnStr. Most of them show exceptions in a message box
' instead of rethrowing them, while Sub_Egziston has no handler of its own. Leaving the country or
' sub-account field fills in a proposed code, depending on My.Settings.Prg_Fin_Subanalitika, and
' the three kontrollo_ functions report whether a client id already appears in stock or ledger
' lines.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.MouseEventArgs
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Drawing


Partial Public Class Mat_Kat_Kupuvac_Par
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reset to False at the start of every incizo_ART call and set only in its catch block, so it
    ''' describes the latest insert alone.
    ''' </summary>
    Private _Art_Greska As Boolean
    ' The id the last incizo_ART insert gave its klient row; _kthe_KlinetID returns it.
    Private _Klient_NovID As Integer

    ''' <summary>
    ''' Inserts one klient row from the given values and keeps the new row's id in _Klient_NovID.
    ''' Klient_Mesecno is not a parameter: it comes from the form's Opt_Mes_Fakt control at the
    ''' moment of the call.
    ''' </summary>
    Public Sub incizo_ART(ByVal _Emri As String, ByVal _Vendi As String, ByVal _Rruga As String, _
                         ByVal _Tel As String, ByVal _PersonKontakt As String, ByVal _PersonKontaktTel As String, _
                         ByVal _ZiroLlog1 As String, ByVal _Deponen1 As String, ByVal _NrTatimor As String, ByVal _NrBiznisit As String, _
                         ByVal _Konto As String, ByVal Subanal As String, _
                         ByVal klubcard As String, ByVal klubkardposto As Double, ByVal t_zemja As String, ByVal t_emaili As String, ByVal optVkupnoja As Integer, _
                         ByVal _KupDob As String, ByVal _datarac As String, ByVal _newsleter As Integer, ByVal _MaxZaosDolg As Double, ByVal _klienttip As Byte, _
                         ByVal Klinet_Finance As Integer, ByVal klient_rok As Integer)

        ' Cleared first so that a failure from an earlier call does not make this call look
        ' failed.
        _Art_Greska = False
        Try
            Using connDB As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm_ARTICLE As New MySqlCommand
            ' Every value reaches MySQL as a named parameter, so quotes or other SQL characters in
            ' names, addresses or emails are stored as text and never change the statement.
            Dim sql_INSERT_ART As String = "INSERT INTO klient ( Klient_Emri, Klient_Vendi, Klient_Rruga, Klient_Tel, Klient_PersonKontakt, Klient_PersonKontaktTel, " & _
            " Klient_ZiroLlog1, Klient_Deponen1, Klient_NrTatimor, Klient_NrBiznisit, Klient_Konto, Klient_Konto_Sub, Klient_KlubCardID, Klient_perqindja, " & _
            "Klient_Konto_Zemja, Klient_Mesecno, Klient_Email, Klient_KlubCard_Vkupno, Klient_KD, Klient_DataRacanje, Klient_NewsLetter, Klient_Pobaruva, " & _
            "Klient_tip, Klient_fin,  Klient_AfatPagese  ) " & _
           " VALUES (  @Klient_Emri, @Klient_Vendi, @Klient_Rruga, @Klient_Tel, @Klient_PersonKontakt, @Klient_PersonKontaktTel, " & _
           " @Klient_ZiroLlog1, @Klient_Deponen1, @Klient_NrTatimor, @Klient_NrBiznisit, @Klient_Konto, @Klient_Konto_Sub, @Klient_KlubCardID, @Klient_perqindja, " & _
            "@Klient_Konto_Zemja, @Klient_Mesecno, @Klient_Email, @Klient_KlubCard_Vkupno, @Klient_KD, @Klient_DataRacanje, @Klient_NewsLetter, " & _
            "@Klient_Pobaruva, @Klient_tip, @Klient_fin,   @Klient_AfatPagese  ) "

            connDB.Open()
            With comm_ARTICLE
                .CommandText = sql_INSERT_ART
                .Connection = connDB
                .Parameters.AddWithValue("@Klient_Emri", _Emri)
                .Parameters.AddWithValue("@Klient_Vendi", _Vendi)
                .Parameters.AddWithValue("@Klient_Rruga", _Rruga)
                .Parameters.AddWithValue("@Klient_Tel", _Tel)
                .Parameters.AddWithValue("@Klient_PersonKontakt", _PersonKontakt)
                .Parameters.AddWithValue("@Klient_PersonKontaktTel", _PersonKontaktTel)
                .Parameters.AddWithValue("@Klient_ZiroLlog1", _ZiroLlog1)
                .Parameters.AddWithValue("@Klient_Deponen1", _Deponen1)
                .Parameters.AddWithValue("@Klient_NrTatimor", _NrTatimor)
                .Parameters.AddWithValue("@Klient_NrBiznisit", _NrBiznisit)
                .Parameters.AddWithValue("@Klient_Konto", _Konto)
                .Parameters.AddWithValue("@Klient_Konto_Sub", Subanal)
                .Parameters.AddWithValue("@Klient_KlubCardID", klubcard)
                .Parameters.AddWithValue("@Klient_perqindja", klubkardposto)
                .Parameters.AddWithValue("@Klient_Konto_Zemja", t_zemja)
                ' The control's current value is read here, so the form must already show the
                ' intended monthly setting before the insert runs.
                .Parameters.AddWithValue("@Klient_Mesecno", Opt_Mes_Fakt.Value)
                .Parameters.AddWithValue("@Klient_Email", t_emaili)
                .Parameters.AddWithValue("@Klient_KlubCard_Vkupno", optVkupnoja)
                .Parameters.AddWithValue("@Klient_KD", _KupDob)
                .Parameters.AddWithValue("@Klient_DataRacanje", _datarac)
                .Parameters.AddWithValue("@Klient_NewsLetter", _newsleter)
                .Parameters.AddWithValue("@Klient_Pobaruva", _MaxZaosDolg)
                .Parameters.AddWithValue("@Klient_tip", _klienttip)
                .Parameters.AddWithValue("@Klient_fin", Klinet_Finance)
                .Parameters.AddWithValue("@Klient_AfatPagese", klient_rok)
                .ExecuteNonQuery()
                ' LastInsertedId is read from the same command straight after execution, on the
                ' same open connection, so it is the id of this insert and no other.
                _Klient_NovID = CInt(.LastInsertedId)
            End With
            connDB.Close()
            End Using
        Catch ex As Exception
            ' The error is shown and not rethrown; the caller reads _Art_Greska before it goes on.
            _Art_Greska = True
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites every editable column of the klient row whose Klient_ID equals KlinetiID.
    ''' Klient_KD is the one inserted column it leaves alone. Unlike incizo_ART, it sets no error
    ''' flag; a failure only shows a message box.
    ''' </summary>
    Public Sub Update_ART(ByVal _Emri As String, ByVal _Vendi As String, ByVal _Rruga As String, _
                         ByVal _Tel As String, ByVal _PersonKontakt As String, ByVal _PersonKontaktTel As String, _
                          ByVal _ZiroLlog1 As String, ByVal _Deponen1 As String, ByVal _NrTatimor As String, _
                          ByVal _NrBiznisit As String, ByVal _Konto As String, ByVal Subanal As String, _
                          ByVal klubcard As String, ByVal klubkardposto As Double, ByVal t_zemja As String, ByVal KlinetiID As Integer, _
                          ByVal t_emaili As String, ByVal t_optVkupno As Integer, ByVal t_datarac As String, ByVal t_newsleter As String, _
                          ByVal Max_Zaost_Dolg As Double, ByVal KlientTip As Byte, ByVal klient_fin As Integer, ByVal klient_rok As Integer)

        Try
            Using connDB As New MySqlConnection(My.Settings.DBConnStr)

            Dim comm_ARTICLE As New MySqlCommand
            ' If no row has this Klient_ID, the UPDATE changes nothing and raises no error, so the
            ' caller gets no sign that nothing was saved.
            Dim sql_update_ART As String = "UPDATE  klient SET  Klient_Emri=@Klient_Emri, Klient_Vendi=@Klient_Vendi, Klient_Rruga=@Klient_Rruga, " & _
                       "Klient_Tel=@Klient_Tel, Klient_PersonKontakt=@Klient_PersonKontakt, Klient_PersonKontaktTel=@Klient_PersonKontaktTel, " & _
                      " Klient_ZiroLlog1=@Klient_ZiroLlog1, Klient_Deponen1=@Klient_Deponen1, Klient_NrTatimor=@Klient_NrTatimor, " & _
                      "Klient_NrBiznisit=@Klient_NrBiznisit, Klient_Konto=@Klient_Konto, Klient_Konto_Sub=@Klient_Konto_Sub, Klient_KlubCardID=@Klient_KlubCardID, " & _
                      "Klient_perqindja=@Klient_perqindja, Klient_Konto_Zemja=@Klient_Konto_Zemja, Klient_Mesecno=@Klient_Mesecno, Klient_Email=@Klient_Email, " & _
                      "Klient_KlubCard_Vkupno=@Klient_KlubCard_Vkupno, Klient_DataRacanje=@Klient_DataRacanje, Klient_NewsLetter=@Klient_NewsLetter, " & _
                      "Klient_Pobaruva=@Klient_Pobaruva, Klient_tip=@Klient_tip, Klient_fin=@Klient_fin, Klient_AfatPagese=@Klient_AfatPagese " & _
                        " WHERE Klient_ID=@Klient_ID"
            connDB.Open()
            With comm_ARTICLE
                .CommandText = sql_update_ART
                .Connection = connDB
                .Parameters.AddWithValue("@Klient_Emri", _Emri)
                .Parameters.AddWithValue("@Klient_Vendi", _Vendi)
                .Parameters.AddWithValue("@Klient_Rruga", _Rruga)
                .Parameters.AddWithValue("@Klient_Tel", _Tel)
                .Parameters.AddWithValue("@Klient_PersonKontakt", _PersonKontakt)
                .Parameters.AddWithValue("@Klient_PersonKontaktTel", _PersonKontaktTel)
                .Parameters.AddWithValue("@Klient_ZiroLlog1", _ZiroLlog1)
                .Parameters.AddWithValue("@Klient_Deponen1", _Deponen1)
                .Parameters.AddWithValue("@Klient_NrTatimor", _NrTatimor)
                .Parameters.AddWithValue("@Klient_NrBiznisit", _NrBiznisit)
                .Parameters.AddWithValue("@Klient_Konto", _Konto)
                .Parameters.AddWithValue("@Klient_Konto_Sub", Subanal)
                .Parameters.AddWithValue("@Klient_KlubCardID", klubcard)
                .Parameters.AddWithValue("@Klient_perqindja", klubkardposto)
                .Parameters.AddWithValue("@Klient_Konto_Zemja", t_zemja)
                .Parameters.AddWithValue("@Klient_Mesecno", Opt_Mes_Fakt.Value)
                ' Parameters are matched by name, so adding @Klient_ID in the middle of the list
                ' does not shift any other value.
                .Parameters.AddWithValue("@Klient_ID", KlinetiID)
                .Parameters.AddWithValue("@Klient_Email", t_emaili)
                .Parameters.AddWithValue("@Klient_KlubCard_Vkupno", t_optVkupno)
                .Parameters.AddWithValue("@Klient_DataRacanje", t_datarac)
                .Parameters.AddWithValue("@Klient_NewsLetter", t_newsleter)
                .Parameters.AddWithValue("@Klient_Pobaruva", Max_Zaost_Dolg)
                .Parameters.AddWithValue("@Klient_tip", KlientTip)
                .Parameters.AddWithValue("@Klient_fin", klient_fin)
                .Parameters.AddWithValue("@Klient_AfatPagese", klient_rok)
                .ExecuteNonQuery()
            End With
            connDB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the klient row with this id. It does not check for references itself; the kontrollo_
    ''' functions below are separate calls.
    ''' </summary>
    Public Sub delete_klient_ID(ByVal klient_Idja As String)
        Try
            Dim connDB As New MySqlConnection(My.Settings.DBConnStr)
            Dim sqlinsert_2 As String = "DELETE FROM klient WHERE Klient_ID=@Klient_ID"

            Dim comm_ART As New MySqlCommand
            connDB.Open()
            With comm_ART
                .CommandText = sqlinsert_2
                .Connection = connDB
                .Parameters.AddWithValue("@Klient_ID", klient_Idja)
                .ExecuteNonQuery()
            End With
            connDB.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes every konplan_anal row whose Anal_konto equals the given code, so duplicate rows
    ''' with one code all go together.
    ''' </summary>
    Public Sub delete_Konto_ID(ByVal Konto_Idja As String)
        Try
            Dim connDB As New MySqlConnection(My.Settings.DBConnStr)
            Dim sql_delete_Konto As String = "DELETE FROM konplan_anal WHERE Anal_konto=@Anal_konto"

            Dim comm_ART As New MySqlCommand
            connDB.Open()
            With comm_ART
                .CommandText = sql_delete_Konto
                .Connection = connDB
                .Parameters.AddWithValue("@Anal_konto", Konto_Idja)
                .ExecuteNonQuery()
            End With
            connDB.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one analytic account row pairing a code with a name; the parameters are added in a
    ''' different order from the SQL, which is harmless because they are matched by name.
    ''' </summary>
    Public Sub incizo_KontenplanANAL(ByVal _Emri As String, ByVal _Konto As String)

        Try
            Using connDB As New MySqlConnection(My.Settings.DBConnStr)
            Dim comm_ARTICLE As New MySqlCommand

            Dim sql_INSERT_KONTOANAL As String = "INSERT INTO konplan_anal (Anal_konto, Anal_Emri  ) " & _
           " VALUES (  @Anal_konto, @Anal_Emri  ) "


            connDB.Open()
            With comm_ARTICLE
                .CommandText = sql_INSERT_KONTOANAL
                .Connection = connDB
                .Parameters.AddWithValue("@Anal_Emri", _Emri)
                .Parameters.AddWithValue("@Anal_konto", _Konto)
                .ExecuteNonQuery()
            End With
            connDB.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Returns the first code of the form prefix plus three digits, counting from 000 to 999, that
    ''' is neither in konplan_anal nor used as Klient_Konto by any client. For "120", if "120000"
    ''' and "120001" are taken in either table, the result is "120002". If all 1000 are taken, the
    ''' loop ends without assigning, and the function returns Nothing.
    ''' </summary>
    Public Function Next_Konto(ByVal sintetikkonto As String) As String

        Try
            Dim sql As String

            ' One query loads every konplan_anal code starting with the prefix. The loop below
            ' then checks candidates in memory instead of querying konplan_anal once for each one.
            sql = " SELECT Anal_konto, Anal_Emri FROM konplan_anal WHERE Anal_konto LIKE @sintetikkonto"

            Dim DS As DataSet = New DataSet

            Try
                Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
                Dim DA As MySqlDataAdapter
                conn.Open()
                Dim comm As MySqlCommand = New MySqlCommand
                DS.Clear()
                DA = New MySqlDataAdapter(sql, conn)
                ' The % is appended here, so a prefix of "120" matches "120", "120000", "1205" and
                ' so on.
                DA.SelectCommand.Parameters.AddWithValue("@sintetikkonto", sintetikkonto & "%")
                DA.FillSchema(DS, SchemaType.Source, "konplan_anal")
                DA.Fill(DS, "konplan_anal")
                conn.Close()
                End Using
            Catch ex As Exception
                ' If this load fails, DS has no konplan_anal table, dt is Nothing, and the first
                ' dt.Select throws. The outer catch then swallows it and the function returns
                ' Nothing.
                MsgBox(ex.ToString)
            End Try


            Dim tekovenKonto As String = ""
            Dim dt As DataTable = DS.Tables("konplan_anal")
            Dim VratiDataRows() As DataRow
            Dim postoi As Integer

            Dim sql_2 As String

            ' The digit count picks the padding: i = 7 gives prefix & "007", i = 42 gives prefix &
            ' "042" and i = 512 gives prefix & "512", so every candidate is the prefix plus
            ' exactly three digits.
            For i As Integer = 0 To 999
                If i <= 9 Then
                    tekovenKonto = sintetikkonto & "00" & i.ToString
                ElseIf i <= 99 Then
                    tekovenKonto = sintetikkonto & "0" & i.ToString
                ElseIf i <= 999 Then
                    tekovenKonto = sintetikkonto & i.ToString
                End If


                VratiDataRows = dt.Select("Anal_konto = '" & tekovenKonto & "'")
                postoi = 0
                postoi = VratiDataRows.Count
                ' A code missing from konplan_anal is accepted only after a second query confirms
                ' that no client already holds it as Klient_Konto.
                If postoi <= 0 Then
                    'Прво ќе проверам дали исот конто е во Кепа. Ако не е тогаш да го дадам за внес.

                    sql_2 = " SELECT klient.Klient_ID, klient.Klient_Konto" & _
                            " FROM klient" & _
                            " WHERE Klient_Konto = @Klient_Konto " & _
                            " GROUP BY klient.Klient_Konto;"

                    Try
                        Dim DT_Konto As New DataTable
                        Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
                        Dim DA As MySqlDataAdapter
                        conn.Open()

                        DT_Konto.Clear()
                        DA = New MySqlDataAdapter(sql_2, conn)
                        DA.SelectCommand.Parameters.AddWithValue("@Klient_Konto", tekovenKonto)
                        DA.Fill(DT_Konto)
                        conn.Close()
                        End Using

                        ' An empty result means the code is free in both places; the function
                        ' result is set and the loop stops at this first free code.
                        If DT_Konto.Rows.Count <= 0 Then
                            Next_Konto = tekovenKonto
                            Exit For
                        End If

                    Catch ex As Exception
                        ' A failed client lookup is shown and the loop goes on to the next
                        ' candidate, so that code is skipped, not returned.
                        MsgBox(ex.ToString())
                    End Try

                End If

            Next

        Catch ex As Exception
            ex.ToString()
        End Try
    End Function

    ''' <summary>
    ''' Returns True when any incoming stock line names this client id in Mat_ST_IN_Dobavuvac. Every
    ''' matching row is fetched, but only whether the count is zero is used.
    ''' </summary>
    Public Function kontrollo_Klient_perdoret(ByVal Klient_IDja As String) As Boolean
        Dim sql As String

        sql = "SELECT mat_stavki_in.Mat_ST_IN_Dobavuvac FROM  mat_stavki_in " & _
            "WHERE mat_stavki_in.Mat_ST_IN_Dobavuvac = @Klient_IDja"

        Dim DT_kupuvac As New DataTable

        Try
            Dim conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter

            conn.Open()
            DT_kupuvac.Clear()

            DA = New MySqlDataAdapter(sql, conn)
            DA.SelectCommand.Parameters.AddWithValue("@Klient_IDja", Klient_IDja)
            DA.Fill(DT_kupuvac)
            conn.Close()
            If DT_kupuvac.Rows.Count = 0 Then
                Return False
            End If
            Return True

        Catch ex As Exception
            MsgBox(ex.ToString)
            ' A failed query returns True, so the client reads as used.
            Return True

        End Try

    End Function

    ''' <summary>
    ''' Returns True when any outgoing stock line names this client as buyer. On error it returns
    ''' True in the same way as kontrollo_Klient_perdoret.
    ''' </summary>
    Public Function kontrollo_Klient_perdoret_Out(ByVal Klient_IDja As String) As Boolean
        ' Apart from the table and column it reads, the query and the True/False rules match
        ' kontrollo_Klient_perdoret.
        Dim sql As String

        sql = "SELECT mat_stavki_out.Mat_Stavki_Out_Kupuvac FROM  mat_stavki_out " & _
            "WHERE mat_stavki_out.Mat_Stavki_Out_Kupuvac = @Klient_IDja"

        Dim DT_kupuvac As New DataTable

        Try
            Dim conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter

            conn.Open()
            DT_kupuvac.Clear()

            DA = New MySqlDataAdapter(sql, conn)
            DA.SelectCommand.Parameters.AddWithValue("@Klient_IDja", Klient_IDja)
            DA.Fill(DT_kupuvac)
            conn.Close()
            If DT_kupuvac.Rows.Count = 0 Then
                Return False
            End If

            Return True

        Catch ex As Exception
            MsgBox(ex.ToString & " &&&&")
            Return True

        End Try

    End Function

    ''' <summary>
    ''' Returns True when any ledger line's analytic ID equals this client ID. On error it returns
    ''' True.
    ''' </summary>
    Public Function kontrollo_Klient_perdoret_FinDok(ByVal Klient_IDja As String) As Boolean
        Dim sql As String

        ' The client id is compared with the ledger's analytic id column, so this answers True
        ' whenever the two id values coincide.
        sql = "SELECT fin_stav.Fin_Stav_KonPlan_Anal_ID FROM  fin_stav " & _
            "WHERE fin_stav.Fin_Stav_KonPlan_Anal_ID = @Klient_IDja"

        Dim DT_kupuvac As New DataTable

        Try
            Dim conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter

            conn.Open()
            DT_kupuvac.Clear()

            DA = New MySqlDataAdapter(sql, conn)
            DA.SelectCommand.Parameters.AddWithValue("@Klient_IDja", Klient_IDja)
            DA.Fill(DT_kupuvac)
            conn.Close()
            If DT_kupuvac.Rows.Count = 0 Then
                Return False
            End If
            Return True

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return True

        End Try

    End Function

    ''' <summary>
    ''' When the country field is left, a code prefix is picked from its value and, with
    ''' Prg_Fin_Subanalitika at 0, the next free account under that prefix is written to t_konto.
    ''' For any other setting t_konto is cleared. When the field has no value, t_konto is left as it
    ''' is.
    ''' </summary>
    Private Sub t_zemja_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_zemja.Leave
        Dim Next_Konto_Moze As String = ""

        If t_zemja.Value = Nothing Then

        Else
            ' Option Compare Text at the top of the file makes these comparisons case-insensitive,
            ' so "d" maps to "120" just as "D" does. A value that matches none of the four leaves
            ' the prefix as "", so Next_Konto then searches the plain codes "000" to "999".
            If t_zemja.Value = "D" Then
                Next_Konto_Moze = "120"
            ElseIf t_zemja.Value = "N" Then
                Next_Konto_Moze = "121"
            ElseIf t_zemja.Value = "DZ" Then
                Next_Konto_Moze = "220"
            ElseIf t_zemja.Value = "DS" Then
                Next_Konto_Moze = "221"
            End If
            If My.Settings.Prg_Fin_Subanalitika = 0 Then
                t_konto.Text = Next_Konto(Next_Konto_Moze)
            Else
                t_konto.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reports whether any client already has this sub-account code. There is no Try here, so a
    ''' connection or query failure reaches the caller, which is the Leave handler below.
    ''' </summary>
    Public Function Sub_Egziston(ByVal artikulli_id As String) As Boolean
        Using connDB As New MySqlConnection
        Dim DA As MySqlDataAdapter
        Dim DT As New DataTable

        connDB.ConnectionString = My.Settings.DBConnStr
        ' LIKE is used without an added %, so an input such as "000042" matches only that code
        ' unless the input itself holds wildcard characters.
        Dim sql As String = " SELECT klient.Klient_Konto_Sub FROM klient WHERE klient.Klient_Konto_Sub LIKE @artikulli_id "

        connDB.Open()
        DA = New MySqlDataAdapter(sql, connDB)
        DA.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        DA.Fill(DT)
        connDB.Close()
        If DT.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
        End Using
    End Function

    ''' <summary>
    ''' With Prg_Fin_Subanalitika at 0, whatever was typed is replaced by the next free sub-account.
    ''' Otherwise the typed value is kept but padded to six digits with leading zeros: "42" becomes
    ''' "000042". The field turns LightSalmon if that code is already used by a client, or White if
    ''' not.
    ''' </summary>
    Private Sub t_Id_SubAnal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Id_SubAnal.Leave
        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            t_Id_SubAnal.Text = Next_Konto_Sub()
        Else

            Dim subanaliticki_konto As String = t_Id_SubAnal.Text.PadLeft(6, "0"c)
            If Sub_Egziston(subanaliticki_konto) Then
                t_Id_SubAnal.Text = subanaliticki_konto
                t_Id_SubAnal.Appearance.BackColor = Color.LightSalmon

            Else
                t_Id_SubAnal.Text = subanaliticki_konto
                t_Id_SubAnal.Appearance.BackColor = Color.White
            End If

        End If
    End Sub

    ''' <summary>
    ''' Loads every client's Klient_Konto_Sub and returns the lowest six-digit code from "000001" up
    ''' that no client holds. If "000001" and "000002" exist, the result is "000003". If the load
    ''' fails, it returns Nothing, and if all 999999 codes are used, the loop ends and the result is
    ''' Nothing as well.
    ''' </summary>
    Public Function Next_Konto_Sub() As String
        Dim sql_konta As String = " SELECT klient.Klient_Konto_Sub FROM klient "
        Dim DT_Konto_Sub As New DataTable

        Try
            Using conn As MySqlConnection = New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter

            conn.Open()
            Dim comm As MySqlCommand = New MySqlCommand
            DT_Konto_Sub.Clear()
            DA = New MySqlDataAdapter(sql_konta, conn)
            DA.Fill(DT_Konto_Sub)
            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return Nothing
        End Try

        Dim Sub_Konto As String = ""
        Dim VratiDataRows() As DataRow
        Dim postoi As Integer

        For i As Integer = 1 To 999999

            ' The branches pad i to six digits: 7 gives "000007", 1234 gives "001234" and 999999
            ' is used as it is.
            If i <= 9 Then
                Sub_Konto = "00000" & i.ToString
            ElseIf i <= 99 Then
                Sub_Konto = "0000" & i.ToString
            ElseIf i <= 999 Then
                Sub_Konto = "000" & i.ToString
            ElseIf i <= 9999 Then
                Sub_Konto = "00" & i.ToString
            ElseIf i <= 99999 Then
                Sub_Konto = "0" & i.ToString
            ElseIf i <= 999999 Then
                Sub_Konto = i.ToString
            End If

            ' The comparison is against the exact padded text, so a stored value such as "42"
            ' without leading zeros does not block "000042".
            VratiDataRows = DT_Konto_Sub.Select("Klient_Konto_Sub = '" & Sub_Konto & "'")
            postoi = 0
            postoi = VratiDataRows.Count
            If postoi <= 0 Then
                Return Sub_Konto
            End If

        Next
    End Function


    ''' <summary>
    ''' The IsHandleCreated check ignores value changes made before the control has a window, such
    ''' as while the form is being built. After that, tab index 2 is hidden when the value is 0 and
    ''' shown for any other value.
    ''' </summary>
    Private Sub Opt_Mes_Fakt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opt_Mes_Fakt.ValueChanged
        If Opt_Mes_Fakt.IsHandleCreated Then

            If Opt_Mes_Fakt.Value = 0 Then
                Tabi.Tabs(2).Visible = False
            Else
                Tabi.Tabs(2).Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only columns 0, 2, 3 and 4 react to an edit; editing column 1 or 5 changes nothing else.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit
        Dim Sifra As String = ""

        Select Case e.ColumnIndex
            Case 0
                ' AABrowse is cleared before the two calls that follow, so it starts empty for
                ' this edit.
                AABrowse = ""
                Dim Art_AA As String = DG.Item(0, DG.CurrentRow.Index).Value
                ' A numeric entry is treated as an id and padded to six digits ("15" becomes
                ' "000015"); any other text goes to the name-based check.
                If IsNumeric(Art_AA) Then
                    Art_AA = Art_AA.PadLeft(6, "0"c)

                    Art_ID_Nuk_Egziston(Art_AA)
                    ArtID_Kerko(AABrowse)
                Else
                    Art_Emri_Nuk_Egziston(Art_AA)
                    ArtID_Kerko(AABrowse)
                End If

                Call matematika()

            Case 2
                Call matematika()

            Case 3
                Call matematika()

            Case 4
                Call matematika()

        End Select

    End Sub

    ''' <summary>
    ''' Looks up accounts whose Anal_konto starts with konto_I. Any failure, whatever its cause,
    ''' shows the same fixed message instead of the exception text.
    ''' </summary>
    Private Sub konto_kerko(ByVal konto_I As String)
        Try
            Dim conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim DA As MySqlDataAdapter
            Dim DS As New DataSet
            Dim strSQL As String
            conn.Open()
            Dim comm As New MySqlCommand
            strSQL = "select anal_konto, Anal_Emri from konplan_anal  where Anal_konto LIKE @konto_I;"
            DA = New MySqlDataAdapter(strSQL, conn)
            DA.SelectCommand.Parameters.AddWithValue("@konto_I", konto_I & "%")
            DA.Fill(DS, "konplan_anal")
            conn.Close()
        Catch ex As Exception
            MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try

    End Sub

    ''' <summary>
    ''' Works on the current grid row only. Columns 2, 3 and 4 are read as pocetna_cena, cena and
    ''' rabat, with non-numeric or empty cells taken as 0, and column 5 receives cena * (rabat / 100
    ''' + 1) * pocetna_cena.
    ''' </summary>
    Public Sub matematika()
        Dim cena As Double
        Dim pocetna_cena = 0R
        cena = 0R
        Dim rabat As Double = 0R
        Dim iznosnorabat As Double = 0R

        If IsNumeric(DG(2, DG.CurrentRow.Index).Value) Then
            pocetna_cena = DG(2, DG.CurrentRow.Index).Value
        Else
            pocetna_cena = 0R
        End If

        If IsNumeric(DG.Item(3, DG.CurrentRow.Index).Value) Then
            cena = DG(3, DG.CurrentRow.Index).Value
        Else
            cena = 0R
        End If

        If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) Then
            rabat = DG(4, DG.CurrentRow.Index).Value
        Else
            rabat = 0R
        End If

        ' Worked example: pocetna_cena 2, cena 10 and rabat 20 give 10 * (0.2 + 1) * 2 = 24. With
        ' any of these cells empty, its factor is 0 (rabat adds 1 first, so an empty rabat leaves
        ' cena * pocetna_cena).
        iznosnorabat = cena * (rabat / 100 + 1) * pocetna_cena

        ' The values are written back, so a non-numeric entry in columns 2 to 4 is replaced by 0
        ' in the grid.
        DG.Item(2, DG.CurrentRow.Index).Value = pocetna_cena
        DG.Item(3, DG.CurrentRow.Index).Value = cena
        DG.Item(4, DG.CurrentRow.Index).Value = rabat
        DG.Item(5, DG.CurrentRow.Index).Value = iznosnorabat

    End Sub

End Class
