' Shows one saved payroll calculation in a form, reading its row from plt_presmetki by ID and
' copying selected columns into editors and combos. Three mbush_c_ methods fill the lookup combos
' from reference tables, binding the ID columns that the IDs written by mbush_Fushat into
' c_VidStaz, C_PddOznaka and C_Bol_Subjekt are matched against. Mbush_Pod loads one month's
' parameters into the Pod_ values, and rabotdena and DenoviOdDo count days in a date span. Each
' database method opens its own connection from sqlserver and reports any exception in a message
' box instead of rethrowing it. Option Compare Text makes the string tests against "0" below
' case-insensitive.
Option Compare Text
Partial Public Class Plt_Buxhet_Presmetka_Detail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Change-type combo whose value mbush_Fushat sets from the Pres_F1_VidPromena column.
    ''' </summary>
    Friend WithEvents C_Vid_PromenaF1 As Infragistics.Win.UltraWinEditors.UltraComboEditor

    Public Property Par_VrabId As Integer
    Public Property Par_PresID As Integer
    Public Property Par_SubjektId As Integer
    ''' <summary>
    ''' Turns Enter into Tab so Enter moves focus to the next control instead of triggering a
    ''' default button. Other keys reach the end of the function, which yields False, reporting them
    ''' as not handled here.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As Keys) As Boolean

        If (keyData = Keys.Enter) Then


            SendKeys.Send("{Tab}")
            Return True
        End If

    End Function

    ''' <summary>
    ''' Loads the calculation whose Pres_ID equals PresmetkaId and copies its columns into the form
    ''' by position, so each Item index below must match the SELECT order (0 = Pres_ID through 74 =
    ''' Pres_F1_PrekuVrIznos). Adding or removing a column in the query shifts every later index.
    ''' </summary>
    Sub mbush_Fushat(ByVal PresmetkaId As Integer)

        Dim conn As MySql.Data.MySqlClient.MySqlConnection


        ' PresmetkaId is an Integer, so it is concatenated straight into the WHERE clause; only
        ' Rows(0) of the result is read.
        Dim qMbushFushati As String = " SELECT  Pres_ID, " & _
" Pres_3_0, " & _
 " Pres_3_1," & _
" Pres_3_2," & _
 " Pres_3_3," & _
   " Pres_3_5," & _
    " Pres_3_6," & _
     " Pres_3_6_b," & _
       " Pres_3_6_c," & _
  " Pres_3_7," & _
   " Pres_3_14," & _
    " Pres_3_15," & _
     " Pres_3_16," & _
      " pres_3_40," & _
       " pres_3_41," & _
        " pres_3_42," & _
         " pres_3_43," & _
          " pres_3_44," & _
           " pres_3_45," & _
        " pres_3_46," & _
         " pres_3_17," & _
          " pres_3_17_b," & _
          " pres_3_23," & _
          " pres_3_24," & _
          " pres_3_25," & _
          " pres_3_27," & _
          " pres_3_28, " & _
           " pres_3_29," & _
          " pres_3_30," & _
           " pres_3_13," & _
          " pres_3_31," & _
          " pres_3_32," & _
          " Pres_LiVredBod," & _
          " Pres_LiKoef," & _
          " Pres_LiProcPlac," & _
          " Pres_LiKoefPres," & _
          " Pres_LiMesFondCas," & _
          " Pres_LiOstvCasovi," & _
          " Pres_LiOsnovBrutoPlata," & _
          " Pres_LiNocCas," & _
          " Pres_LiNocIznos," & _
          " Pres_LiStazGod," & _
          " Pres_LiStazMes," & _
          " Pres_LiProcMinTrud," & _
          " Pres_LiVredMinTrud," & _
          " Pres_LiKoefUslovi, " & _
          " Pres_LiVredUslovi," & _
          " Pres_LiKoefKlasen," & _
          " Pres_LiVredKlasen," & _
          " Pres_LiKoefKomP," & _
          " Pres_LiVredKomP," & _
          " Pres_LiVkupPrid," & _
          " Pres_LiBrutoBezPrid," & _
          " Pres_LiLicnoOslob," & _
          " Pres_LiOsnzaPresonal," & _
          " Pres_LiVkupPridPDD," & _
          " Pres_LiOdbSind," & _
          " Pres_LiOdbOsig," & _
          " Pres_LiOdbSudZab," & _
          " Pres_LiOdbSponz," & _
          " Pres_LiOdbDrug," & _
          " Pres_LiOdbVkupno," & _
          " Pres_F1_VidPromena, " & _
          " Pres_F1_VidPromenaData," & _
          " Pres_LiNocRabProc," & _
            " Pres_1_1," & _
          " Pres_1_2," & _
           " Pres_LiBolDataOd," & _
          " Pres_LiBolDataDo," & _
          " Pres_LiBolProcent," & _
          " plt_presmetki.Pres_3_8," & _
          " plt_presmetki.Pres_3_9," & _
          " plt_presmetki.Pres_3_10," & _
            " plt_presmetki.Pres_F1_PrekuVrCasovi," & _
          " plt_presmetki.Pres_F1_PrekuVrIznos" & _
          " FROM" & _
          " plt_presmetki" & _
           " WHERE " & _
          " Pres_ID = " & PresmetkaId
        ' Any exception, including an ID with no row (Rows(0) fails), stops filling at that point:
        ' fields already set keep their new values, the rest keep their old ones, and the message
        ' box shows the exception.
        Try


            Dim DTable As New DataTable
            Dim sqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter

            conn = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            conn.Open()
            DTable.Clear()


            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand

            sqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter(qMbushFushati, conn)
            sqlDataAdapter1.Fill(DTable)
            conn.Close()

            t_pres_ID.Text = DTable.Rows(0).Item(0)
            t_embg.Text = DTable.Rows(0).Item(2)
            t_prezime.Text = DTable.Rows(0).Item(3)
            t_Ime.Text = DTable.Rows(0).Item(4)
            t_denovi.Value = DTable.Rows(0).Item(5)
            t_VidstazRabCasovi.Value = DTable.Rows(0).Item(6)
            t_VidStazVkupno.Value = DTable.Rows(0).Item(9)
            ' Net pay is Pres_3_7 (index 9) plus Pres_3_10 (index 72), with a null in either taken
            ' as 0; for example 30000 and 2000 give 32000. The same index 72 value is shown again
            ' in T_Bol_Subjekt_Iznos.
            tm_NetoPlata.Value = NotNull(DTable.Rows(0).Item(9), 0) + NotNull(DTable.Rows(0).Item(72), 0)
            ' Copies the combined net amount into neto_Plata_Global so the total stays available
            ' after this load.
            neto_Plata_Global = tm_NetoPlata.Value
            tm_BrutoPLata.Value = DTable.Rows(0).Item(10)
            tm_PIO.Value = DTable.Rows(0).Item(11)
            tm_DPIO.Value = DTable.Rows(0).Item(12)
            tm_ZO.Value = DTable.Rows(0).Item(13)
            tm_DZO.Value = DTable.Rows(0).Item(14)
            tm_DopZO.Value = DTable.Rows(0).Item(15)
            tm_DdopZO.Value = DTable.Rows(0).Item(16)
            tm_Vrb.Value = DTable.Rows(0).Item(17)
            tm_DopVrb.Value = DTable.Rows(0).Item(18)
            tm_PD.Value = DTable.Rows(0).Item(19)
            ' A stored 0 in pres_3_17 clears the combo instead of selecting a nonexistent ID 0.
            If DTable.Rows(0).Item(20) = 0 Then
                c_VidStaz.Value = Nothing
            Else
                c_VidStaz.Value = DTable.Rows(0).Item(20)
            End If

            ' A null or "0" in pres_3_23 leaves the combo with no selection; any other value is
            ' used as the Nad_Organ_ID to select.
            If NotNull(DTable.Rows(0).Item(22), "0") = "0" Then
                C_PddOznaka.Value = Nothing

            Else
                C_PddOznaka.Value = DTable.Rows(0).Item(22)
            End If
            T_PddCasovi.Value = DTable.Rows(0).Item(23)
            t_PddVkupno.Value = DTable.Rows(0).Item(24)
            t_DenPocetok.Text = DTable.Rows(0).Item(25)
            t_DenPrestanok.Text = DTable.Rows(0).Item(26)

            c_SifraPromena.Value = DTable.Rows(0).Item(27)
            tm_NetoIsplata.Value = DTable.Rows(0).Item(30)
            t_VredBod.Value = DTable.Rows(0).Item(32)
            T_koeficient.Value = DTable.Rows(0).Item(35)
            tm_ProcPlac.Value = DTable.Rows(0).Item(34)
            T_OsnBruto.Value = DTable.Rows(0).Item(38)
            tm_NocnaCasa.Value = DTable.Rows(0).Item(39)

            ' Index 39 (Pres_LiNocCas) feeds both night-hours editors.
            T_NocnaCasovi.Value = DTable.Rows(0).Item(39)
            tm_NocnaIznos.Value = DTable.Rows(0).Item(40)
            tm_StazProcent.Value = DTable.Rows(0).Item(43)
            tm_StazVrednost.Value = DTable.Rows(0).Item(44)
            tm_UsloviRabotaKoef.Value = DTable.Rows(0).Item(45)
            tm_UsloviRabVred.Value = DTable.Rows(0).Item(46)
            tm_KlasenKoef.Value = DTable.Rows(0).Item(47)
            tm_KlasenVrednost.Value = DTable.Rows(0).Item(48)
            tm_KomParKoef.Value = DTable.Rows(0).Item(49)
            tm_KOmParVrednost.Value = DTable.Rows(0).Item(50)
            tm_VkupPridPD.Value = DTable.Rows(0).Item(55)
            tm_Oslob.Value = DTable.Rows(0).Item(53)

            tm_OdbSindVred.Value = DTable.Rows(0).Item(56)
            tm_OdbOsig.Value = DTable.Rows(0).Item(57)
            tm_OdbSudZab.Value = DTable.Rows(0).Item(58)
            tm_OdbSponz.Value = DTable.Rows(0).Item(59)
            tm_OdbDrugi.Value = DTable.Rows(0).Item(60)
            tm_OdbVkupno.Value = DTable.Rows(0).Item(61)


            C_Vid_PromenaF1.Value = DTable.Rows(0).Item(62)
            ' fixdbnull turns a null change date into an empty string, so the date text box is
            ' blank.
            c_F1DatumPromana.Text = fixdbnull(DTable.Rows(0).Item(63))
            T_NocnaProc.Value = DTable.Rows(0).Item(64)
            t_mesec.Value = DTable.Rows(0).Item(65)
            t_godina.Value = DTable.Rows(0).Item(66)
            ' fixdbnullDB returns Nothing for null, so the sick-leave date boxes are left empty
            ' rather than given an empty string.
            c_BolDataOD.Text = fixdbnullDB(DTable.Rows(0).Item(67))
            c_BolDataDO.Value = fixdbnullDB(DTable.Rows(0).Item(68))
            t_Bol_Subjekt_Posto.Value = NotNull(DTable.Rows(0).Item(69), 0)
            t_Bol_Subjekt_Casa.Value = DTable.Rows(0).Item(70)
            ' Same rule as the PDD combo: null or "0" in Pres_3_9 means no selected subject.
            If NotNull(DTable.Rows(0).Item(71), "0") = "0" Then
                C_Bol_Subjekt.Value = Nothing
            Else
                C_Bol_Subjekt.Value = DTable.Rows(0).Item(71)
            End If
            T_Bol_Subjekt_Iznos.Value = DTable.Rows(0).Item(72)
            tm_CasaPrekuvr.Value = DTable.Rows(0).Item(73)
            tm_prek_Iznos.Value = DTable.Rows(0).Item(74)


        Catch ex As Exception

            MsgBox(ex.ToString)
        Finally
            ' Also closes the connection when Open or Fill throws; when they succeed the
            ' connection is closed a second time here.
            If conn IsNot Nothing Then conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Null-to-Nothing converter for DateTime editors: DBNull gives Nothing, every other value
    ''' becomes its string form.
    ''' </summary>
    Function fixdbnullDB(ByVal value As Object) As Object
        If value Is DBNull.Value Then
            Return Nothing
        Else
            Return Convert.ToString(value)
        End If
    End Function


    ''' <summary>
    ''' Fills c_VidStaz with only two fixed Staz_ID values, sorted ascending, showing each as "ID -
    ''' name" through the EMRI column.
    ''' </summary>
    Sub mbush_c_vidStaz()

        Dim q_str As String


        q_str = "SELECT plt_vid_staz.Staz_ID, plt_vid_staz.Staz_Ime ," & _
                " CONCAT(plt_vid_staz.Staz_ID, ' - ',plt_vid_staz.Staz_Ime) as EMRI FROM plt_vid_staz" & _
                " WHERE plt_vid_staz.Staz_ID = '0050' OR plt_vid_staz.Staz_ID = '0047' ORDER BY plt_vid_staz.Staz_ID ASC "
        Dim DS As New DataSet

        Try


            Dim conn As MySql.Data.MySqlClient.MySqlConnection
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter


            conn = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)


            conn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            DS.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(q_str, conn)
            ' The inner Finally closes the connection even when Fill throws; the outer Catch then
            ' reports the error and Exit Sub skips the binding, so the combo keeps whatever source
            ' it had before.
            Try
            da.Fill(DS, "TABELA")
            Finally
            conn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' The binding runs only after a successful query; the column indexes below follow the SELECT
        ' order.
        c_VidStaz.DataSource = DS
        c_VidStaz.DataMember = ""
        c_VidStaz.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        c_VidStaz.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        c_VidStaz.ValueMember = "Staz_ID"
        c_VidStaz.DisplayMember = "EMRI"
        c_VidStaz.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        c_VidStaz.DisplayLayout.Bands(0).Columns(0).Hidden = True
        c_VidStaz.DisplayLayout.Bands(0).Columns(1).Hidden = True
        c_VidStaz.DisplayLayout.Bands(0).Columns(2).Width = 450
        c_VidStaz.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        c_VidStaz.MaxDropDownItems = 20
    End Sub


    ''' <summary>
    ''' Fills C_PddOznaka with every row of plt_vid_organ in ID order; column 2 (EMRI) is the only
    ''' visible column and Nad_Organ_ID is the selected value.
    ''' </summary>
    Sub mbush_c_pddOrgan()
        Dim q_str As String


        q_str = "SELECT Nad_Organ_ID, Nad_Organ_Ime , CONCAT(Nad_Organ_ID, ' - ', Nad_Organ_Ime) as EMRI FROM plt_vid_organ" & _
        " ORDER BY Nad_Organ_ID ASC "
        Dim DS As New DataSet

        Try


            Dim conn As MySql.Data.MySqlClient.MySqlConnection
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter


            conn = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)


            conn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand


            DS.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(q_str, conn)
            ' As in mbush_c_vidStaz, a failed Fill closes the connection and leaves the combo
            ' unbound.
            Try
            da.Fill(DS, "TABELA")
            Finally
            conn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        C_PddOznaka.DataSource = DS
        C_PddOznaka.DataMember = ""
        C_PddOznaka.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        C_PddOznaka.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        C_PddOznaka.ValueMember = "Nad_Organ_ID"
        C_PddOznaka.DisplayMember = "EMRI"
        C_PddOznaka.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        C_PddOznaka.DisplayLayout.Bands(0).Columns(0).Hidden = True
        C_PddOznaka.DisplayLayout.Bands(0).Columns(1).Hidden = True
        C_PddOznaka.DisplayLayout.Bands(0).Columns(2).Width = 450
        C_PddOznaka.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        C_PddOznaka.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Fills C_Bol_Subjekt from plt_vid_organ_subjekt with no ORDER BY. The query has only two
    ''' columns, so the visible EMRI text is column 1 here, not column 2 as in the other combos.
    ''' </summary>
    Sub mbush_c_Dol_Subjekt()
        Dim q_str As String

        q_str = "SELECT plt_vid_organ_subjekt.Nad_Organ_ID_S, " & _
        " CONCAT(Nad_Organ_ID_S, ' - ' , Nad_Organ_Ime_S) as EMRI FROM plt_vid_organ_subjekt "


        Dim DS As New DataSet

        Try


            Dim conn As MySql.Data.MySqlClient.MySqlConnection
            Dim cmd As MySql.Data.MySqlClient.MySqlCommand
            Dim da As MySql.Data.MySqlClient.MySqlDataAdapter


            conn = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)


            conn.Open()

            cmd = New MySql.Data.MySqlClient.MySqlCommand

            DS.Clear()
            da = New MySql.Data.MySqlClient.MySqlDataAdapter(q_str, conn)
            Try
            da.Fill(DS, "TABELA")
            Finally
            conn.Close()
            End Try

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        C_Bol_Subjekt.DataSource = DS
        C_Bol_Subjekt.DataMember = ""
        C_Bol_Subjekt.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        C_Bol_Subjekt.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        C_Bol_Subjekt.ValueMember = "Nad_Organ_ID_S"
        C_Bol_Subjekt.DisplayMember = "EMRI"
        C_Bol_Subjekt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ' Column 0 is the ID used as ValueMember; hiding it leaves only the "ID - name" text in
        ' the list.
        C_Bol_Subjekt.DisplayLayout.Bands(0).Columns(0).Hidden = True
        C_Bol_Subjekt.DisplayLayout.Bands(0).Columns(1).Width = 450
        C_Bol_Subjekt.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"

        C_Bol_Subjekt.MaxDropDownItems = 20

    End Sub

    Private Sub btn_izlez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_izlez.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads the month parameters for mesec and godina into the Pod_ values, but only when exactly
    ''' one plt_meseci row matches; zero or several rows leave every Pod_ value as it was, with no
    ''' message.
    ''' </summary>
    Sub Mbush_Pod(ByVal mesec As Integer, ByVal godina As Integer)

        Dim conn As MySql.Data.MySqlClient.MySqlConnection
        Dim qMbushFushati As String = "SELECT plt_meseci.Mes_ID, " & _
                "plt_meseci.Mes_Mesec," & _
                " plt_meseci.Mes_Godina," & _
                " plt_meseci.Mes_Dan_Osloboduvanje," & _
                " plt_meseci.Mes_Rab_Casovi," & _
                " plt_meseci.Mes_Pros_Plata," & _
                " plt_meseci.Mes_Min_Osn," & _
                " plt_meseci.Mes_PIO," & _
                " plt_meseci.Mes_ZO," & _
                " plt_meseci.Mes_PridVrabot," & _
                " plt_meseci.Mes_DopZO," & _
                " plt_meseci.Mes_PD1_iznos," & _
                " plt_meseci.Mes_PD1_posto," & _
                " plt_meseci.Mes_PD2_iznos," & _
                " plt_meseci.Mes_PD2_posto," & _
                " plt_meseci.Mes_PD3_iznos," & _
                " plt_meseci.Mes_PD3_posto," & _
                " plt_meseci.Mes_PD4_iznos," & _
                " plt_meseci.Mes_PD4_posto," & _
                 " Mes_PDD_Posto," & _
                 " Mes_VredKoef FROM plt_meseci" & _
            " WHERE plt_meseci.Mes_Mesec = " & mesec & " AND plt_meseci.Mes_Godina = " & godina

        Try


            Dim DTable As New DataTable
            Dim sqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter


            conn = New MySql.Data.MySqlClient.MySqlConnection(sqlserver)
            conn.Open()
            DTable.Clear()


            Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand

            sqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter(qMbushFushati, conn)
            sqlDataAdapter1.Fill(DTable)
            conn.Close()
            ' Indexes follow the SELECT: 3 tax exemption, 4 working hours, 5 average pay, 6
            ' minimum base, 7 to 10 the PIO, ZO, employment and additional ZO rates, 12
            ' Mes_PD1_posto and 19 Mes_PDD_Posto; the other columns are fetched but not read.
            If DTable.Rows.Count = 1 Then
                Pod_Oslobod = DTable.Rows(0).Item(3)
                Pod_Casovi = DTable.Rows(0).Item(4)
                Pod_ProsPLata = DTable.Rows(0).Item(5)
                Pod_minOsnovica = DTable.Rows(0).Item(6)
                pod_PIO_Pos = DTable.Rows(0).Item(7)
                Pod_ZO_Pos = DTable.Rows(0).Item(8)
                Pod_VrbPos = DTable.Rows(0).Item(9)
                Pod_DopZOpos = DTable.Rows(0).Item(10)
                Pod_PDpos = DTable.Rows(0).Item(12)
                Pod_PDDpos = DTable.Rows(0).Item(19)

            End If
        Catch ex As Exception

            MsgBox(ex.ToString)
        Finally
            ' Closes the connection when the query throws; on success it was already closed after
            ' Fill.
            If conn IsNot Nothing Then conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Counts Monday-to-Friday days from StartD to stopD, both ends included, by stepping one day
    ''' at a time; no holiday list is consulted. A span from a Friday to the next Monday gives 2,
    ''' and StartD after stopD gives 0. Time parts take part in the comparison, so a StartD later in
    ''' the day than stopD on the same date is not counted.
    ''' </summary>
    Function rabotdena(ByVal StartD As Date, ByVal stopD As Date) As Integer
        rabotdena = 0
        Do While StartD <= stopD

            If Not (StartD.DayOfWeek = DayOfWeek.Saturday Or StartD.DayOfWeek = DayOfWeek.Sunday) Then
                rabotdena += 1
            End If

            StartD = StartD.AddDays(1)
        Loop

        Return rabotdena
    End Function

    ''' <summary>
    ''' Counts calendar days from StartD to stopD inclusive, one loop pass per day: the 1st to the
    ''' 10th of a month gives 10, equal dates give 1, and StartD after stopD gives 0.
    ''' </summary>
    Function DenoviOdDo(ByVal StartD As Date, ByVal stopD As Date) As Integer
        DenoviOdDo = 0


        Do While StartD <= stopD


            DenoviOdDo += 1

            StartD = StartD.AddDays(1)


        Loop

        Return DenoviOdDo
    End Function
    ''' <summary>
    ''' Null-to-text converter: DBNull gives an empty string, every other value becomes its string
    ''' form, so the result can go straight into a Text property.
    ''' </summary>
    Function fixdbnull(ByVal value As Object) As Object
        If value Is DBNull.Value Then
            Return String.Empty
        Else
            Return Convert.ToString(value)
        End If
    End Function
End Class
