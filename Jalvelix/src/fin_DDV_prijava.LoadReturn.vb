' Populates this form at load time from a MySQL database: formula text for the numbered f
' controls, the firm labels, and then either a fresh identifier or the values of a saved return.
' Callers must set Par_Llojforme, and for updates also Par_DokID and Par_OLDFID, before the form
' loads, because the Load handler reads them once to pick its path. Each query opens its own
' connection, fills a DataTable and maps columns onto controls by position, so SELECT order and
' control numbering must stay in step. Option Compare Text makes string comparisons here,
' including the mode check, case-insensitive. Errors are caught and shown in a message box rather
' than raised.
Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class fin_DDV_prijava
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mode chosen by the caller, "insert" or "update"; any other value leaves only formulas and
    ''' firm labels filled.
    ''' </summary>
    Public Property Par_Llojforme As String
    Public Property Par_Godina As String
    Public Property Par_DokID As Integer
    ''' <summary>
    ''' Key handed to the three supplement loaders in update mode, while Par_DokID selects the main
    ''' record.
    ''' </summary>
    Public Property Par_OLDFID As String

    Public Sub Lexo_formulat()
        Dim Sql_query As String
        Dim Tdh As New DataTable
        Sql_query = "SELECT fin_formula.For_ID, fin_formula.For_AOP, fin_formula.For_Formula FROM fin_formula WHERE fin_formula.For_TIP = 'DDV'"

        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            Tdh.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(Sql_query, conn)
            da.Fill(Tdh)
            conn.Close()
            End Using


            ' Row i goes to control f(i+1) purely by position, in whatever order the database
            ' returns, since the query has no ORDER BY. A missing control is skipped but No still
            ' advances, so later rows keep their numbers.
            Dim No As Integer = 1
            Dim i As Integer
            Dim tb() As Windows.Forms.Control
            For i = 0 To Tdh.Rows.Count - 1
                tb = Me.Controls.Find("f" & No, True)
                If tb.Length > 0 Then
                    tb(0).Text = Tdh.Rows(i).Item(2)
                End If

                No = No + 1
            Next

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub fin_DDV_prijava_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Copies the initial picker dates into the shared globals before any loader below runs.
        globDataPrej = cmb_OD.Value
        globDataDeri = cmb_Do.Value

        Lexo_formulat()


        lbl_edb.Text = My.Settings.Firma_EDB
        lbl_emri.Text = My.Settings.Firma_Emri

        'Krijimi i zaklucen listes
        Call FIN_krijo_zaklucen_list()

        ' "Insert" or "UPDATE" also match here because comparison is case-insensitive.
        Select Case Par_Llojforme
            Case "insert"
                newfid = Krijo_New_FID()
                Refresh_TeDhenat()
            Case "update"
                ' Main record first, then the supplements keyed by the old identifier, with
                ' mbushshumat last once every update loader has filled the form.
                Call _mbush_update(Par_DokID)
                Call _mbush_update_shtojc_zaliha(Par_OLDFID)
                Call _mbush_update_shtojc_IPDO(Par_OLDFID)
                Call _mbush_update_shtojc_IPDOP(Par_OLDFID)
                mbushshumat()
        End Select


    End Sub


    Sub _mbush_update(ByVal Idja As Integer)
        Dim Sql_query As String
        Dim Tdh As New DataTable
        ' Indexes below depend on this column order: ddv_1 is Item(6) into a1, ddv_31c is
        ' Item(38), and ddv_fid at Item(5) is read but never placed.
        Sql_query = "SELECT " & _
                "ddv_EDB, ddv_OD,ddv_DO,ddv_Rok,ddv_kvartal,ddv_fid,ddv_1,ddv_2,ddv_3,ddv_4,ddv_5,ddv_6,ddv_7,ddv_8,ddv_9,ddv_10,ddv_11,ddv_12,ddv_13,ddv_14,ddv_15,ddv_16,ddv_17,ddv_18,ddv_19,ddv_20,ddv_21,ddv_22,ddv_23,ddv_24,ddv_25,ddv_26,ddv_27,ddv_28,ddv_29,ddv_30,ddv_31,ddv_32, " & _
                " ddv_31c,ddv_32c,ddv_p1,ddv_p2,ddv_p3,ddv_p4,ddv_p5,ddv_p6,ddv_p7,ddv_p8,ddv_smet_ime,ddv_smet_Prezime,ddv_smet_EMBG,ddv_smet_svojstvo " & _
            "FROM fin_ddv_prijavi " & _
            "WHERE ddv_id = " & Idja

        Try
            Using conn As New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            Tdh.Clear()
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter(Sql_query, conn)
            da.Fill(Tdh)
            conn.Close()
            End Using


            Dim No As Integer = 1

            ' If no row has this id, Rows(0) throws before any field changes and the catch shows
            ' the error.
            lbl_edb.Text = Tdh.Rows(0).Item(0)
            lbl_emri.Text = My.Settings.Firma_Emri

            cmb_OD.Value = Tdh.Rows(0).Item(1)
            cmb_Do.Value = Tdh.Rows(0).Item(2)
            cmb_rok.Value = Tdh.Rows(0).Item(3)

            _Kvartali = Tdh.Rows(0).Item(4)

            a1.Value = Tdh.Rows(0).Item(6)
            a2.Value = Tdh.Rows(0).Item(7)
            a3.Value = Tdh.Rows(0).Item(8)
            a4.Value = Tdh.Rows(0).Item(9)
            a5.Value = Tdh.Rows(0).Item(10)
            a6.Value = Tdh.Rows(0).Item(11)
            a7.Value = Tdh.Rows(0).Item(12)
            a8.Value = Tdh.Rows(0).Item(13)
            a9.Value = Tdh.Rows(0).Item(14)
            a10.Value = Tdh.Rows(0).Item(15)
            a11.Value = Tdh.Rows(0).Item(16)
            a12.Value = Tdh.Rows(0).Item(17)
            a13.Value = Tdh.Rows(0).Item(18)
            a14.Value = Tdh.Rows(0).Item(19)
            a15.Value = Tdh.Rows(0).Item(20)
            a16.Value = Tdh.Rows(0).Item(21)
            a17.Value = Tdh.Rows(0).Item(22)
            a18.Value = Tdh.Rows(0).Item(23)
            a19.Value = Tdh.Rows(0).Item(24)
            a20.Value = Tdh.Rows(0).Item(25)
            a21.Value = Tdh.Rows(0).Item(26)
            a22.Value = Tdh.Rows(0).Item(27)
            a23.Value = Tdh.Rows(0).Item(28)
            a24.Value = Tdh.Rows(0).Item(29)
            a25.Value = Tdh.Rows(0).Item(30)
            a26.Value = Tdh.Rows(0).Item(31)
            a27.Value = Tdh.Rows(0).Item(32)
            a28.Value = Tdh.Rows(0).Item(33)
            a29.Value = Tdh.Rows(0).Item(34)
            a30.Value = Tdh.Rows(0).Item(35)
            a31.Value = Tdh.Rows(0).Item(36)
            a32.Value = Tdh.Rows(0).Item(37)

            ' A flag checks its box only when it equals exactly 1; any other value clears it.
            If Tdh.Rows(0).Item(38) = 1 Then c31.Checked = True Else c31.Checked = False
            If Tdh.Rows(0).Item(39) = 1 Then c32.Checked = True Else c32.Checked = False

            p1.Value = Tdh.Rows(0).Item(40)
            p2.Value = Tdh.Rows(0).Item(41)
            p3.Value = Tdh.Rows(0).Item(42)
            p4.Value = Tdh.Rows(0).Item(43)
            p5.Value = Tdh.Rows(0).Item(44)
            p6.Value = Tdh.Rows(0).Item(45)
            p7.Value = Tdh.Rows(0).Item(46)
            p8.Value = Tdh.Rows(0).Item(47)

            ' Signer details go into form-level variables rather than controls.
            s_ime = Tdh.Rows(0).Item(48)
            s_prezime = Tdh.Rows(0).Item(49)
            s_embg = Tdh.Rows(0).Item(50)
            _s_svoj = Tdh.Rows(0).Item(51)

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
