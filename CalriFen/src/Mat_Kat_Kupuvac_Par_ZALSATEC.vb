' Builds a form that creates a new client in a MySQL database, giving it a ledger account code and
' a six-digit sub code. In Insert mode, loading the form proposes both codes. The next free
' account comes from a three-digit prefix picked by t_zemja, and only when the
' Prg_Fin_Subanalitika setting is 0. Leaving t_zemja or t_Id_SubAnal recomputes these codes.
' BTN_PRODOLZI validates through kontrollo, recomputes the account and writes the klient row
' through incizo_ART; only if that succeeds and the setting is 0 does incizo_KontenplanANAL add
' the account row. It then sets Fin_Konto and Fin_Konto_Emri and closes the form. Option Compare
' Text makes the string = and Select Case comparisons in this class case-insensitive, so "d"
' matches "D" and "insert" matches "Insert".
Option Compare Text

#Region " Imports "

Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Globalization.CultureInfo
Imports MySql.Data.MySqlClient

Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Imports GemBox.Email

#End Region

Public Class Mat_Kat_Kupuvac_Par_ZALSATEC

#Region " Set & Get "

    Private _Konto_ID As String
    Property Konto_ID() As String
        Get
            Return _Konto_ID
        End Get
        Set(ByVal Value As String)
            _Konto_ID = Value
        End Set
    End Property

    Private _Konto_Emri As String
    Property Konto_Emri() As String
        Get
            Return _Konto_Emri
        End Get
        Set(ByVal Value As String)
            _Konto_Emri = Value
        End Set
    End Property

    ''' <summary>
    ''' Read once in BTN_PRODOLZI_Click to seed the stored client type: "DS" or "DZ" give "D", and
    ''' anything else, including Nothing, gives "K". The t_zemja checks that follow replace this in
    ''' every case except t_zemja "N".
    ''' </summary>
    Private _Par_KupDob As String
    Property Par_KupDob() As String
        Get
            'D = Dobavuvac
            'K = Kupuvac
            'R = Radnik
            Return _Par_KupDob
        End Get
        Set(ByVal Value As String)
            _Par_KupDob = Value
        End Set
    End Property

    Private _Klient_ID As String
    Public Property Klient_ID() As String
        Get
            Return _Klient_ID
        End Get
        Set(ByVal Value As String)
            _Klient_ID = Value
        End Set
    End Property

    ''' <summary>
    ''' Load and BTN_PRODOLZI_Click only act on "Insert". kontrollo also recognises "Update",
    ''' "Nalog" and "NalogSub", and skips the duplicate sub code check for them.
    ''' </summary>
    Private _Lloj_Forme As String
    Public Property Lloj_Forme() As String
        Get
            'Insert
            'Update
            Return _Lloj_Forme
        End Get
        Set(ByVal Value As String)
            _Lloj_Forme = Value
        End Set
    End Property

#End Region

#Region " Enter = Tab "

    ''' <summary>
    ''' Turns Enter into Tab so Enter walks through the fields. When either button has focus, or for
    ''' any other key, the function falls through and returns the default False, so the key goes on
    ''' to normal handling and Enter can press the focused button.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean

        If (BTN_PRODOLZI.Focused Or btn_Otkazi.Focused) Then
        ElseIf keyData = Keys.Enter Then
            ' Returning True after queuing the Tab keeps the Enter itself from being processed any
            ' further.
            SendKeys.Send("{Tab}")
            Return True
        End If

    End Function

#End Region

#Region " Otkazi Poraka "

    Private Sub btn_Otkazi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub

#End Region

#Region " LOAD "

    ''' <summary>
    ''' The prefix is set only when the setting is 0: "D" gives 120, "N" gives 121, "DZ" gives 220
    ''' and "DS" gives 221. Any other t_zemja value, including none, leaves it empty.
    ''' </summary>
    Private Sub Mat_Kat_Kupuvac_Par_ZALSATEC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Zemja_Konto As String = ""

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            If t_zemja.Value = "D" Then
                Zemja_Konto = "120"
            ElseIf t_zemja.Value = "N" Then
                Zemja_Konto = "121"
            ElseIf t_zemja.Value = "DZ" Then
                Zemja_Konto = "220"
            ElseIf t_zemja.Value = "DS" Then
                Zemja_Konto = "221"
            End If
        End If

        t_emri.Focus()
        t_emri.Select()

        ' Other modes leave every field as the caller filled it. In Insert mode with the setting
        ' at 0, both codes are proposed. Otherwise no account is used, and the next sub code is
        ' shown in lbl_Next_Sub and copied into t_Id_SubAnal.
        Select Case Lloj_Forme
            Case "Insert"
                t_Id_SubAnal.ReadOnly = False


                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    ' With an empty prefix, for example when t_zemja has no value at load,
                    ' Next_Konto matches every account, and its candidates are the bare codes
                    ' "000" to "999".
                    t_konto.Text = Next_Konto(Zemja_Konto)
                    t_Id_SubAnal.Text = Next_Konto_Sub()
                Else
                    lbl_Next_Sub.Text = Next_Konto_Sub()
                    t_Id_SubAnal.Text = lbl_Next_Sub.Text
                    t_konto.Text = ""
                End If

        End Select
    End Sub

#End Region

#Region " Kontrollo POLINJA "

    ''' <summary>
    ''' Checks fields in a fixed order and stops at the first failure, painting that field
    ''' LightSalmon and returning False. Fields checked before it are reset to White, while later
    ''' fields keep their earlier colour until a full pass reaches them.
    ''' </summary>
    Public Function kontrollo() As Boolean

        If t_emri.Text = vbNullString Then
            t_emri.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_emri.Appearance.BackColor = Color.White
        End If

        ' An unselected t_zemja fails here, before the sub code and email are looked at.
        If t_zemja.Value = Nothing Then
            t_zemja.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_zemja.Appearance.BackColor = Color.White
        End If

        ' Any mode other than the three listed, Insert included, requires the sub code to be
        ' absent from klient. Sub_Egziston matches with LIKE, so a typed code containing % or _
        ' counts as taken if it matches any stored code.
        If Lloj_Forme = "Update" Or Lloj_Forme = "Nalog" Or Lloj_Forme = "NalogSub" Then
        Else
            If Sub_Egziston(t_Id_SubAnal.Text) Then
                t_Id_SubAnal.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                t_Id_SubAnal.Appearance.BackColor = Color.White
            End If
        End If

        ' An empty email is accepted; only a non-empty one has to pass ValidateEmail.
        If t_email.Text = vbNullString Or t_email.Text = "" Then
        Else
            If (ValidateEmail(t_email.Text)) Then
                t_email.Appearance.BackColor = Color.White
            Else
                t_email.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If

        Return True
    End Function

#End Region

#Region " Prodolzi "

    Private Sub BTN_PRODOLZI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_PRODOLZI.Click
        Dim _par_kup_dob As String
        Dim _datarac As String

        ' A failed check shows a critical message, returns focus to the name field and writes
        ' nothing.
        If Not kontrollo() Then
            MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            t_emri.Select()
            Return
        End If

        Select Case Lloj_Forme
            Case "Insert"
                'D    | D
                If Par_KupDob = "DS" Or Par_KupDob = "DZ" Then
                    _par_kup_dob = "D"
                Else 'K    | K
                    _par_kup_dob = "K"
                End If

                ' t_zemja sets the final type: "D" gives "K", "DZ" and "DS" give "D", and any
                ' other value except "N" gives "R". "N" keeps the value taken from Par_KupDob, so
                ' Par_KupDob "DS" with t_zemja "N" stores "D".
                If t_zemja.Value = "D" Then
                    _par_kup_dob = "K"
                ElseIf t_zemja.Value = "N" Then
                    If My.Settings.Prg_Fin_Subanalitika = 0 Then
                        t_konto.Text = Next_Konto("121")
                    End If
                ElseIf t_zemja.Value = "DZ" Then
                    _par_kup_dob = "D"
                ElseIf t_zemja.Value = "DS" Then
                    _par_kup_dob = "D"
                Else
                    _par_kup_dob = "R"
                End If

                ' The account is computed again at save time rather than taken from what load or
                ' t_zemja_Leave showed, so a code used in the meantime is passed over. If t_zemja
                ' holds none of the four codes, t_konto keeps its earlier text.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then
                    If t_zemja.Value = "D" Then
                        t_konto.Text = Next_Konto("120")
                    ElseIf t_zemja.Value = "N" Then
                        t_konto.Text = Next_Konto("121")
                    ElseIf t_zemja.Value = "DZ" Then
                        t_konto.Text = Next_Konto("220")
                    ElseIf t_zemja.Value = "DS" Then
                        t_konto.Text = Next_Konto("221")
                    End If
                    ' Next_Konto gives back Nothing when every candidate is taken or the chart
                    ' cannot be read, so the save stops here before anything is inserted.
                    If String.IsNullOrEmpty(t_konto.Text) Then
                        MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                        Return
                    End If
                End If

                Dim tipkupuvac As Integer = 0

                ' opt_finance becomes the Klient_fin flag, 1 when checked and 0 otherwise.
                If opt_finance.Checked = True Then
                    tipkupuvac = 1
                Else
                    tipkupuvac = 0
                End If

                ' The arguments are positional. They pass an empty club card ID, percentage 0, the
                ' constant 1 for the club card total flag, 0 for newsletter and maximum debt, and
                ' opt_tip converted to a Byte for the client type. _datarac gets no value in this
                ' method, so it goes in as Nothing.
                incizo_ART(t_emri.Text,
                           t_Vendi.Text,
                           t_adresa.Text,
                           t_tel.Text,
                           t_lice.Text,
                           t_liceTel.Text,
                           t_Ziro.Text,
                           t_deponent.Text,
                           t_edb.Text,
                           t_embs.Text,
                           t_konto.Text,
                           t_Id_SubAnal.Text,
                           "",
                           0,
                           CStr(t_zemja.Value),
                           CStr(t_email.Value),
                           1,
                           _par_kup_dob,
                           _datarac,
                           0,
                           0,
                           CByte(opt_tip.Value), tipkupuvac)

                ' incizo_ART shows its own errors and returns normally, so a failed client insert
                ' is checked here before the ledger row is written.
                If _Art_Greska Then Return

                ' The konplan_anal row is added only under the same setting that filled t_konto.
                ' With the setting at 1, the client carries just its sub code.
                If My.Settings.Prg_Fin_Subanalitika = 0 Then

                    incizo_KontenplanANAL(t_emri.Text,
                                          t_konto.Text)
                End If

                ' Set just before Close, so these shared values hold the new account and name once
                ' the form is gone.
                Fin_Konto = t_konto.Text
                Fin_Konto_Emri = t_emri.Text

                Me.Close()

        End Select

        'Pokazuvanje na Subanaliika
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            ' With the setting at 1, Fin_Konto is replaced by the sub code. Close does not end the
            ' handler, so this still runs after it, and it also runs in modes other than Insert.
            Fin_Konto = t_Id_SubAnal.Text
        End If
    End Sub

#End Region

#Region " incizo_ART "

    ''' <summary>
    ''' False at the start of each incizo_ART call and True only when its insert throws;
    ''' BTN_PRODOLZI_Click reads it straight after the call.
    ''' </summary>
    Private _Art_Greska As Boolean

    ''' <summary>
    ''' Inserts one klient row from the arguments through named parameters. It uses its own
    ''' connection, opened and closed within the call, and shows any error in full in a message box
    ''' instead of throwing it.
    ''' </summary>
    Public Sub incizo_ART(ByVal _Emri As String,
                          ByVal _Vendi As String,
                          ByVal _Rruga As String,
                          ByVal _Tel As String,
                          ByVal _PersonKontakt As String,
                          ByVal _PersonKontaktTel As String,
                          ByVal _ZiroLlog1 As String,
                          ByVal _Deponen1 As String,
                          ByVal _NrTatimor As String,
                          ByVal _NrBiznisit As String,
                          ByVal _Konto As String,
                          ByVal Subanal As String,
                          ByVal klubcard As String,
                          ByVal klubkardposto As Double,
                          ByVal t_zemja As String,
                          ByVal t_emaili As String,
                          ByVal optVkupnoja As Integer,
                          ByVal _KupDob As String,
                          ByVal _datarac As String,
                          ByVal _newsleter As Integer,
                          ByVal _MaxZaosDolg As Double,
                          ByVal _klienttip As Byte,
                          ByVal Klinet_Finance As Integer)

        ' Reset first, so an error left from an earlier call cannot stop this save.
        _Art_Greska = False

        Dim myconn_srv_zalsatec_net_zalsatec As New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)

        Try

            Dim mycmd_srv_zalsatec_net_zalsatec As New MySqlCommand

            Dim sqlincizo_klient As String = _
                               "INSERT INTO klient " &
                               "( " &
                               "Klient_Emri, " &
                               "Klient_Vendi, " &
                               "Klient_Rruga, " &
                               "Klient_Tel, " &
                               "Klient_PersonKontakt, " &
                               "Klient_PersonKontaktTel, " &
                               " " &
                               "Klient_ZiroLlog1, " &
                               "Klient_Deponen1, " &
                               "Klient_NrTatimor, " &
                               "Klient_NrBiznisit, " &
                               "Klient_Konto, " &
                               "Klient_Konto_Sub, " &
                               "Klient_KlubCardID, " &
                               "Klient_perqindja, " &
                               "Klient_Konto_Zemja, " &
                               "Klient_Mesecno, " &
                               "Klient_Email, " &
                               "Klient_KlubCard_Vkupno, " &
                               "Klient_KD, " &
                               "Klient_DataRacanje, " &
                               "Klient_NewsLetter, " &
                               "Klient_Pobaruva, " &
                               "Klient_tip, " &
                               "Klient_fin  " &
                               ")  " &
                               "VALUES (  " &
                               "@Klient_Emri, " &
                               "@Klient_Vendi, " &
                               "@Klient_Rruga, " &
                               "@Klient_Tel, " &
                               "@Klient_PersonKontakt, " &
                               "@Klient_PersonKontaktTel, " &
                               " " &
                               "@Klient_ZiroLlog1, " &
                               "@Klient_Deponen1, " &
                               "@Klient_NrTatimor, " &
                               "@Klient_NrBiznisit, " &
                               "@Klient_Konto, " &
                               "@Klient_Konto_Sub, " &
                               "@Klient_KlubCardID, " &
                               "@Klient_perqindja, " &
                               "@Klient_Konto_Zemja, " &
                               "@Klient_Mesecno, " &
                               "@Klient_Email, " &
                               "@Klient_KlubCard_Vkupno, " &
                               "@Klient_KD, " &
                               "@Klient_DataRacanje, " &
                               "@Klient_NewsLetter, " &
                               "@Klient_Pobaruva, " &
                               "@Klient_tip, " &
                               "@Klient_fin  " &
                               ") "

            ' MySqlCommand binds parameters by name, so each AddWithValue name must match its @
            ' placeholder, while the order they are added in does not matter.
            myconn_srv_zalsatec_net_zalsatec.Open()
            With mycmd_srv_zalsatec_net_zalsatec
                .CommandText = sqlincizo_klient
                .Connection = myconn_srv_zalsatec_net_zalsatec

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
                ' Klient_Mesecno has no matching argument and is always stored as 0.
                .Parameters.AddWithValue("@Klient_Mesecno", 0)
                .Parameters.AddWithValue("@Klient_Email", t_emaili)
                .Parameters.AddWithValue("@Klient_KlubCard_Vkupno", optVkupnoja)
                .Parameters.AddWithValue("@Klient_KD", _KupDob)
                .Parameters.AddWithValue("@Klient_DataRacanje", _datarac)
                .Parameters.AddWithValue("@Klient_NewsLetter", _newsleter)
                .Parameters.AddWithValue("@Klient_Pobaruva", _MaxZaosDolg)
                .Parameters.AddWithValue("@Klient_tip", _klienttip)
                .Parameters.AddWithValue("@Klient_fin", Klinet_Finance)
                .ExecuteNonQuery()
            End With
            myconn_srv_zalsatec_net_zalsatec.Close()
        Catch exArtiklc As Exception
            _Art_Greska = True
            MsgBox(exArtiklc.ToString)
        Finally
            ' Also reached on the error path; closing a MySqlConnection that is already closed
            ' does nothing.
            myconn_srv_zalsatec_net_zalsatec.Close()
        End Try
    End Sub

#End Region

#Region " incizo KontenplanANAL "

    ''' <summary>
    ''' Adds the new account with the client's name to konplan_anal, so later Next_Konto calls treat
    ''' that code as taken. Errors are shown in a message box and not passed on to the caller.
    ''' </summary>
    Public Sub incizo_KontenplanANAL(ByVal _Emri As String,
                                     ByVal _Konto As String)

        Dim myconn_srv_zalsatec_net As New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)

        Try

            Dim mycmd_srv_zalsatec_net As New MySqlCommand

            Dim sqlincizo As String = _
                               "INSERT INTO konplan_anal (Anal_konto, Anal_Emri  )  " &
                                "VALUES (  " &
                                "@Anal_konto, " &
                                "@Anal_Emri  " &
                               ") "

            myconn_srv_zalsatec_net.Open()
            With mycmd_srv_zalsatec_net
                .CommandText = sqlincizo
                .Connection = myconn_srv_zalsatec_net
                ' These are added in the reverse of their SQL order, which works because the match
                ' is by name.
                .Parameters.AddWithValue("@Anal_Emri", _Emri)
                .Parameters.AddWithValue("@Anal_konto", _Konto)
                .ExecuteNonQuery()
            End With
            myconn_srv_zalsatec_net.Close()
        Catch exp As Exception
            MsgBox(exp.ToString)
        Finally
            myconn_srv_zalsatec_net.Close()
        End Try
    End Sub

#End Region

#Region " GJENERO KONTO "

    ''' <summary>
    ''' Returns the lowest free account made of the prefix plus three digits. A code is free only if
    ''' konplan_anal lacks it and no klient row uses it as Klient_Konto. For prefix 120 with 120000
    ''' to 120004 in the chart, 120005 is tried next and returned if no client holds it. When all
    ''' 1000 codes are taken, Nothing comes back.
    ''' </summary>
    Public Function Next_Konto(ByVal sintetikkonto As String) As String

        Try

            ' Loads, in a single query, every chart row whose account starts with the prefix, so
            ' the loop can test each candidate in memory. Only the klient check needs a query for
            ' each candidate.
            Dim sqlKonto As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri" & _
                                      " FROM konplan_anal" & _
                                      " WHERE konplan_anal.Anal_konto LIKE '" & sintetikkonto & "%'"

            Dim dsKonto As New DataSet
            Dim convar As String

            Try
                Using myconn As New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)
                myconn.Open()
                Dim mycmd As New MySqlCommand
                dsKonto.Clear()
                Dim dad As New MySqlDataAdapter(sqlKonto, myconn)
                ' FillSchema first creates the "Konto" table with the source's columns and key,
                ' and Fill then loads the rows into it.
                dad.FillSchema(dsKonto, SchemaType.Source, "Konto")
                dad.Fill(dsKonto, "Konto")
                myconn.Close()
                End Using
            Catch exp_konto As Exception
                MsgBox(exp_konto.ToString)
            End Try

            convar = ""
            Dim dtKonto As DataTable
            ' If the load failed, no "Konto" table exists and dtKonto is Nothing. The first Select
            ' then throws into the outer Catch, so a second message appears and the function
            ' returns Nothing.
            dtKonto = dsKonto.Tables("Konto")

            For konto = 0 To 999

                ' Pads the counter to three digits: 7 becomes prefix & "007", 42 becomes "042" and
                ' 512 stays "512".
                If konto <= 9 Then
                    convar = sintetikkonto & "00" & konto.ToString
                ElseIf konto <= 99 Then
                    convar = sintetikkonto & "0" & konto.ToString
                ElseIf konto <= 999 Then
                    convar = sintetikkonto & konto.ToString
                End If

                ' An exact match among the loaded chart rows means the candidate is already in the
                ' chart, and the loop moves on.
                Dim CheckInSlideIDrows() As DataRow = dtKonto.Select("Anal_konto = '" & convar & "'")

                If CheckInSlideIDrows.Count <= 0 Then

                    ' A code missing from the chart may still sit on a client, so klient is
                    ' queried for it. GROUP BY returns at most one row for the account.
                    Dim sqlproveri_Deponent_konto As String = _
                                   " SELECT klient.Klient_ID, klient.Klient_Konto" & _
                                   " FROM klient" & _
                                   " WHERE Klient_Konto = '" & convar & "' " & _
                                   " GROUP BY klient.Klient_Konto;"

                    Dim myconn As New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)
                    Try

                        Dim dtKonto_analitika As New DataTable
                        myconn.Open()
                        dtKonto_analitika.Clear()
                        Dim dad As New MySqlDataAdapter(sqlproveri_Deponent_konto, myconn)
                        dad.Fill(dtKonto_analitika)
                        myconn.Close()
                        ' Any row means the code is taken and the loop goes on. No rows returns
                        ' the code at once, and Finally still closes the connection.
                        If dtKonto_analitika.Rows.Count > 0 Then
                        Else
                            Return convar
                        End If

                    Catch exp_err_kartica_mag As Exception
                        ' A failed klient lookup is shown, and the loop then tries the next
                        ' candidate, so this code is skipped.
                        MsgBox(exp_err_kartica_mag.ToString)
                    Finally
                        myconn.Close()
                    End Try

                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

#End Region

#Region " ZEMJA "

    ''' <summary>
    ''' Proposes the account again whenever focus leaves t_zemja with a value, in every mode and not
    ''' just Insert. With the setting at 1, t_konto is cleared. A value outside the four codes
    ''' leaves the prefix empty, and the candidates become "000" to "999".
    ''' </summary>
    Private Sub t_zemja_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_zemja.Leave
        Dim Zemja_Konto As String = ""

        If t_zemja.Value = Nothing Then Return

        If t_zemja.Value = "D" Then
            Zemja_Konto = "120"
        ElseIf t_zemja.Value = "N" Then
            Zemja_Konto = "121"
        ElseIf t_zemja.Value = "DZ" Then
            Zemja_Konto = "220"
        ElseIf t_zemja.Value = "DS" Then
            Zemja_Konto = "221"
        End If

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            t_konto.Text = Next_Konto(Zemja_Konto)
        Else
            t_konto.Text = ""
        End If
    End Sub

#End Region

#Region " Nextsub Kartica"

    ''' <summary>
    ''' Reports whether any klient sub code matches the text under LIKE, which is an exact match
    ''' when the text has no wildcards, so "000037" counts as taken only if stored. There is no
    ''' Catch, so a database error reaches kontrollo or t_Id_SubAnal_Leave.
    ''' </summary>
    Public Function Sub_Egziston(ByVal artikulli_id As String) As Boolean

        Dim myconn_srv_zalsatec_net_zalsatec As New MySqlConnection
        Dim xtableKart As New DataTable
        myconn_srv_zalsatec_net_zalsatec.ConnectionString = DB_Conn_srv_zalsatec_net_zalsatec

        Dim sqlSelect_ As String
        sqlSelect_ = _
                " SELECT klient.Klient_Konto_Sub" & _
                " FROM klient" & _
                " WHERE klient.Klient_Konto_Sub LIKE @Klient_Konto_Sub "

        Try
        myconn_srv_zalsatec_net_zalsatec.Open()
        Dim dad As New MySqlDataAdapter(sqlSelect_, myconn_srv_zalsatec_net_zalsatec)
        dad.SelectCommand.Parameters.AddWithValue("@Klient_Konto_Sub", artikulli_id)
        dad.Fill(xtableKart)
        myconn_srv_zalsatec_net_zalsatec.Close()
        Finally
            myconn_srv_zalsatec_net_zalsatec.Close()
        End Try

        If xtableKart.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region " Pomesti Konto Sub "

    ''' <summary>
    ''' With the setting at 0, whatever was typed is replaced by the next free sub code. Otherwise
    ''' the text is left-padded to six digits, so "37" becomes "000037", and text six or more
    ''' characters long stays unchanged. The field is then painted LightSalmon if the code is taken,
    ''' or White if it is free.
    ''' </summary>
    Private Sub t_Id_SubAnal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Id_SubAnal.Leave

        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            t_Id_SubAnal.Text = Next_Konto_Sub()
        Else

            Dim convar As String = t_Id_SubAnal.Text.PadLeft(6, "0"c)

            If Sub_Egziston(convar) Then
                t_Id_SubAnal.Text = convar
                t_Id_SubAnal.Appearance.BackColor = Color.LightSalmon
            Else
                t_Id_SubAnal.Text = convar
                t_Id_SubAnal.Appearance.BackColor = Color.White
            End If

        End If

    End Sub


    ''' <summary>
    ''' Returns the lowest free six-digit sub code, starting at 000001. For example, if 000001 to
    ''' 000036 exist it returns "000037". If the load fails the error is shown and Nothing comes
    ''' back. If all 999999 codes are taken the loop ends and Nothing is returned.
    ''' </summary>
    Public Function Next_Konto_Sub() As String

        ' Reads every sub code once, so each candidate below is checked in memory instead of with
        ' a query of its own.
        Dim sqlKonto As String = " SELECT klient.Klient_Konto_Sub" & _
                                      " FROM klient "

        Dim dt_kl_Deponent As New DataTable

        Dim myconn As New MySqlConnection(DB_Conn_srv_zalsatec_net_zalsatec)

        Try

            myconn.Open()
            Dim mycmd As New MySqlCommand
            dt_kl_Deponent.Clear()
            Dim da As New MySqlDataAdapter(sqlKonto, myconn)
            da.Fill(dt_kl_Deponent)
            myconn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return Nothing
        Finally
            myconn.Close()
        End Try

        Dim convar As String
        convar = ""

        ' Each branch pads the counter to six digits: 5 gives "000005" and 1234 gives "001234".
        For konto = 1 To 999999
            If konto <= 9 Then
                convar = "00000" & konto.ToString
            ElseIf konto <= 99 Then
                convar = "0000" & konto.ToString
            ElseIf konto <= 999 Then
                convar = "000" & konto.ToString
            ElseIf konto <= 9999 Then
                convar = "00" & konto.ToString
            ElseIf konto <= 99999 Then
                convar = "0" & konto.ToString
            ElseIf konto <= 999999 Then
                convar = konto.ToString
            End If

            ' The first candidate with no exact match among the loaded codes is returned.
            Dim CheckInSlideIDrows() As DataRow = dt_kl_Deponent.Select("Klient_Konto_Sub = '" & convar & "'")

            If CheckInSlideIDrows.Count <= 0 Then
                Return convar
            End If
        Next

    End Function

#End Region

End Class
