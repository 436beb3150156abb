Option Compare Text

Imports MySql.Data.MySqlClient

Partial Public Class Fin_Kat_OsnSred_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Id of the asset to load when Par_Lloj_Forme is "Update".
    ''' </summary>
    ''' <summary>
    ''' "Insert" or "Update", set before the form is shown.
    ''' </summary>

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Fills the depreciation group combo with analytic accounts starting with 43. The value is the
    ''' account and the text is "account - name".
    ''' </summary>
    Public Sub mbush_cmb_AmortGrupa()

        Dim query As String
        query = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE   konplan_anal.Anal_konto LIKE '43%'  "

        ' An SQL statement that returns some data

        Dim ds As DataSet = New DataSet()
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            ds.Clear()
            Dim dat = New MySqlDataAdapter(query, conn)
            dat.Fill(ds, "TABELA")
            conn.Close()
            End Using

        Catch ex As Exception
            ' A failed query is shown in a message box and the combo is left unbound.
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_amort_grupa.DataSource = ds
        cmb_amort_grupa.DataMember = ""


        ':::::: Styling of the drop down (START)


        ' Inside the UltraDropDown class, you can set properties like
        ' DisplayStyle, width, appearance for alternating rows, etc.

        cmb_amort_grupa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        cmb_amort_grupa.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_amort_grupa.ValueMember = "Anal_konto"

        ' The ValueMember property is the member in the DataSource 
        ' that provides the value (the underlying data in the cell).
        ' The DisplayMember property is the member in the DataSource
        ' control that will be displayed in the view area (what the 
        ' user sees).

        cmb_amort_grupa.DisplayMember = "EMRI"

        cmb_amort_grupa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ':::::: Styling of the drop down (END)


        ''''' Hiding a Columns of a Drop down:


        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(1).Hidden = True


        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(2).Width = 450


        cmb_amort_grupa.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "


        ' Limiting Drop-Down Sizes(dropdown size needs to be adjusted manually )
        cmb_amort_grupa.MaxDropDownItems = 20

        ' Filter rows with the new fliter form
        Dim filter1 As New IComboFilter(cmb_amort_grupa, "EMRI") 'Automatically filter the rows each time the user changes the text

    End Sub

    ''' <summary>
    ''' One DataSet feeds both sub-account combos. Each takes Klient_Konto_Sub as its value and
    ''' shows "account - name".
    ''' </summary>
    Public Sub mbush_cmb_SubAnal()

        Dim query As String

        query = " SELECT klient.Klient_Konto_Sub, klient.Klient_Emri , CONCAT(Klient_Konto_Sub,' - ',Klient_Emri) AS EMRI FROM klient "
        ' An SQL statement that returns some data

        Dim ds As DataSet = New DataSet()
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand
            ds.Clear()
            Dim dat = New MySqlDataAdapter(query, conn)
            dat.Fill(ds, "TABELA")
            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_konto_sub.DataSource = ds
        cmb_konto_sub.DataMember = ""


        ':::::: Styling of the drop down (START)


        ' Inside the UltraDropDown class, you can set properties like
        ' DisplayStyle, width, appearance for alternating rows, etc.

        cmb_konto_sub.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        cmb_konto_sub.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_konto_sub.ValueMember = "Klient_Konto_Sub"

        ' The ValueMember property is the member in the DataSource 
        ' that provides the value (the underlying data in the cell).
        ' The DisplayMember property is the member in the DataSource
        ' control that will be displayed in the view area (what the 
        ' user sees).

        cmb_konto_sub.DisplayMember = "EMRI"

        cmb_konto_sub.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ':::::: Styling of the drop down (END)


        ''''' Hiding a Columns of a Drop down:


        cmb_konto_sub.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_sub.DisplayLayout.Bands(0).Columns(1).Hidden = True


        cmb_konto_sub.DisplayLayout.Bands(0).Columns(2).Width = 450


        cmb_konto_sub.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "


        ' Limiting Drop-Down Sizes(dropdown size needs to be adjusted manually )
        cmb_konto_sub.MaxDropDownItems = 20

        ' Filter rows with the new fliter form
        Dim filter1 As New IComboFilter(cmb_konto_sub, "EMRI") 'Automatically filter the rows each time the user changes the text


        '''' Konto Pop sub
        cmb_konto_pop_sub.DataSource = ds
        cmb_konto_pop_sub.DataMember = ""


        ':::::: Styling of the drop down (START)


        cmb_konto_pop_sub.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        cmb_konto_pop_sub.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout

        cmb_konto_pop_sub.ValueMember = "Klient_Konto_Sub"

        cmb_konto_pop_sub.DisplayMember = "EMRI"

        cmb_konto_pop_sub.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        ':::::: Styling of the drop down (END)


        ''''' Hiding a Columns of a Drop down:


        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(1).Hidden = True


        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(2).Width = 450


        cmb_konto_pop_sub.DisplayLayout.Bands(0).Columns(2).Header.Caption = "  "


        ' Limiting Drop-Down Sizes(dropdown size needs to be adjusted manually )
        cmb_konto_pop_sub.MaxDropDownItems = 20

    End Sub


    ''' <summary>
    ''' GROUP BY gives each location used before once. The entry is saved from the combo text, so a
    ''' new location can be typed.
    ''' </summary>
    Public Sub mbush_c_Location()
        Dim query As String = "SELECT amortizim.Amort_Location FROM amortizim GROUP BY amortizim.Amort_Location"
        Dim ds As DataTable = New DataTable()

        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand

            ds.Clear()
            Dim dat = New MySqlDataAdapter(query, conn)
            dat.Fill(ds)
            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Location.DataSource = ds


        '::::::: Styling of the drop down (START)

        cmb_Location.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        '::::::: Styling of the drop down (END)


        cmb_Location.DisplayLayout.Bands(0).Columns(0).Header.Caption = "  "


        '::::::  Limiting Drop-Down Sizes(dropdown size needs to be adjusted manually )
        cmb_Location.MaxDropDownItems = 20

    End Sub

    ''' <summary>
    ''' Lists each supplier used before once. The saved value comes from the combo text, so a new
    ''' supplier can be typed.
    ''' </summary>
    Public Sub mbush_c_Dobavuvac()


        Dim query As String = "SELECT amortizim.Amort_Dobavuvac FROM amortizim GROUP BY amortizim.Amort_Dobavuvac"
        Dim ds As DataTable = New DataTable()

        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand

            ds.Clear()
            Dim dat = New MySqlDataAdapter(query, conn)
            dat.Fill(ds)
            conn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        End Try

        cmb_Dobavuvac.DataSource = ds


        '::::::: Styling of the drop down (START)

        cmb_Dobavuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default

        '::::::: Styling of the drop down (END)


        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(0).Header.Caption = "  "


        '::::::  Limiting Drop-Down Sizes(dropdown size needs to be adjusted manually )
        cmb_Dobavuvac.MaxDropDownItems = 20

    End Sub
    ''' <summary>
    ''' The combos are filled before update_Mbush runs, so the stored account and group values are
    ''' set against rows that are already bound.
    ''' </summary>
    Private Sub Fin_Kat_OsnSred_Par_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        mbush_c_Location()
        mbush_c_Dobavuvac()
        mbush_cmb_Konto()
        mbush_cmb_Kontokorekcija()

        mbush_cmb_AmortGrupa()
        mbush_cmb_SubAnal()

        Rregullo_Shikkimin()

        ' The default year is the working year minus one. For example, working year 2024 gives
        ' 2023. In Update mode the stored Amort_PoslGodAmort replaces it. A working year of 2021
        ' gives 2020, which kontrollo rejects.
        t_Godina.Value = CDbl(My.Settings.Prg_Rabotna_Godina) - 1
        ' With Option Compare Text the case labels match regardless of case. An unknown mode loads
        ' nothing.
        Select Case Par_Lloj_Forme
            Case "Insert"

                t_id.Text = "0" ' a new asset has no id yet; the yearly amount below reads it as a number
                t_id.ReadOnly = True
            Case "Update"

                t_id.ReadOnly = True
                t_int_Br.ReadOnly = True
                update_Mbush(Par_ID)



        End Select

        ' Replaces the total loaded from Amort_Llog_Shuma with what Kthe_Vleren_Amort_God returns
        ' for this id and the selected year. It runs after update_Mbush, so t_Godina already holds
        ' the stored year.
        t_amort_vrednost.Value = Kthe_Vleren_Amort_God(CInt(t_id.Text), CInt(t_Godina.Value))

    End Sub

    ''' <summary>
    ''' When subanalytics is 0, the sub-account combos and their labels are disabled and hidden.
    ''' </summary>
    Public Sub Rregullo_Shikkimin()

        If My.Settings.Prg_Fin_Subanalitika = 0 Then

            cmb_konto_sub.Enabled = False
            cmb_konto_pop_sub.Enabled = False


            cmb_konto_sub.Visible = False
            cmb_konto_pop_sub.Visible = False


            text_kontoSub.Visible = False
            UltraLabel14.Visible = False
        End If

    End Sub

    Public Sub update_Mbush(idja As Integer)
        Dim query As String = " SELECT Amort_ID, Amort_ID_BrCode, Amort_ArcBr,Amort_Konto_Emri,Amort_Location,Amort_Dobavuvac,amortizim.Amort_Data_Furn,amortizim.Amort_Data_Pun,amortizim.Amort_Perqind_Amort, amortizim.Amort_CmimiFurn,amortizim.Amort_Llog_Shuma,amortizim.Amort_Opis,amortizim.Amort_Foto,amortizim.Amort_Konto,amortizim.Amort_Konto_Sub,amortizim.Amort_Konto_Pop,amortizim.Amort_Konto_Pop_Sub, amortizim.Amort_Kto_Grupa, amortizim.Amort_Revalorizacija_Vlera, amortizim.Amort_Revalorizacija_Brdok, amortizim.Amort_Revalorizacija_Konto, amortizim.Amort_Revalorizacija_KontoSub, Amort_Active, Amort_PoslGodAmort FROM amortizim WHERE Amort_ID = " & idja

        ' An SQL statement that returns some data
        Dim ds As DataTable = New DataTable()

        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            conn.Open()
            Dim cmd As New MySqlCommand

            ds.Clear()
            Dim dat = New MySqlDataAdapter(query, conn)
            dat.Fill(ds)
            conn.Close()
            End Using
            ' Fields are filled only when exactly one row matches. With no row, the form keeps its
            ' defaults.
            If (ds.Rows.Count = 1) Then

                ' Columns are read by position, so these indexes must follow the order of the
                ' SELECT list.
                t_id.Text = ds.Rows(0)(0)
                t_int_Br.Text = NotNull(ds.Rows(0)(1), "")
                t_brdok.Text = NotNull(ds.Rows(0)(2), "")
                t_emri.Text = NotNull(ds.Rows(0)(3), "")

                cmb_Location.Value = NotNull(ds.Rows(0)(4), "")
                cmb_Dobavuvac.Text = NotNull(ds.Rows(0)(5), "")

                t_datanab.Value = ds.Rows(0)(6)
                t_dataupot.Value = ds.Rows(0)(7)


                t_amort.Value = NotNull(ds.Rows(0)(8), 0)
                t_nabvred.Value = NotNull(ds.Rows(0)(9), 0)
                t_amort_vrednost.Value = NotNull(ds.Rows(0)(10), 0)


                t_opis.Value = NotNull(ds.Rows(0)(11), "")

                cmb_konto.Value = NotNull(ds.Rows(0)(13), "")

                cmb_konto_pop.Value = NotNull(ds.Rows(0)(15), "")
                ' Sub-accounts load only when subanalytics is 1, matching Rregullo_Shikkimin,
                ' which hides these combos when the setting is 0.
                If (My.Settings.Prg_Fin_Subanalitika = 1) Then
                    cmb_konto_sub.Value = NotNull(ds.Rows(0)(14), "")


                    cmb_konto_pop_sub.Value = NotNull(ds.Rows(0)(16), "")
                End If

                cmb_amort_grupa.Value = NotNull(ds.Rows(0)(17), "")

                ' Any nonzero Amort_Active counts as active.
                If (ds.Rows(0)(22) = 0) Then
                    chk_active.Checked = False
                Else
                    chk_active.Checked = True
                End If
                ' Column 23 is Amort_PoslGodAmort. It sets the year used for the yearly amount
                ' below.
                t_Godina.Value = (ds.Rows(0)(23))

            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required fields in order and stops at the first failure, marking it in salmon.
    ''' Fields that pass are reset to white.
    ''' </summary>
    Public Function kontrollo() As Boolean

        ' A string compared to Nothing is also equal to an empty string, so a blank name fails
        ' here too.
        If t_emri.Text = Nothing Then
            t_emri.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            t_emri.Appearance.BackColor = Color.White
        End If

        ' Only years after 2020 are accepted.
        If (t_Godina.Value > 2020) Then
            t_Godina.Appearance.BackColor = Color.White
        Else
            t_Godina.Appearance.BackColor = Color.LightSalmon
            Return False
        End If

        ' A date cleared with the editor button is Nothing, and CDate turns it into year 1. That
        ' year differs from the working year, so the yearly amount must then be positive.
        Dim vaj_date As Date = CDate(t_dataupot.Value)
        ' An asset put in use in the working year may have a zero yearly amount. For any other
        ' year the amount must be above zero.
        If (CDbl(My.Settings.Prg_Rabotna_Godina) <> vaj_date.Year) Then

            If t_amort_vrednost.Value > 0 Then
                t_amort_vrednost.Appearance.BackColor = Color.White
            Else
                t_amort_vrednost.Appearance.BackColor = Color.LightSalmon
                Return False
            End If
        End If
        Return True
    End Function


    ''' <summary>
    ''' The editor button clears the purchase date.
    ''' </summary>
    Private Sub t_datanab_EditorButtonClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles t_datanab.EditorButtonClick
        t_datanab.Value = Nothing

    End Sub

    ''' <summary>
    ''' The editor button clears the in-use date.
    ''' </summary>
    Private Sub t_dataupot_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles t_dataupot.EditorButtonClick
        t_dataupot.Value = Nothing
    End Sub

    Private Sub BTN_PRODOLZI_Click(sender As System.Object, e As System.EventArgs) Handles BTN_PRODOLZI.Click

        If kontrollo() = False Then
            MsgBox("Проверете ги полињата... ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
            t_emri.Select()
        Else


            ' The checkbox is stored as 1 for active and 0 for inactive.
            Dim ja_zemi_AktivSostojba_Amort As Byte = 0
            If chk_active.Checked = True Then

                ja_zemi_AktivSostojba_Amort = 1

            Else


                ja_zemi_AktivSostojba_Amort = 0

            End If

            ' Option Compare Text makes this test case-insensitive. Any other value takes the
            ' update path.
            If Par_Lloj_Forme = "Insert" Then


                _incizo(t_int_Br.Text, t_brdok.Text, t_emri.Text, cmb_Location.Text, cmb_Dobavuvac.Text, CDate(t_datanab.Value), CDate(t_dataupot.Value), CDbl(t_amort.Value), CDbl(t_nabvred.Value), CDbl(t_amort_vrednost.Value), t_opis.Text, CStr(cmb_konto.Value), CStr(cmb_konto_sub.Value), CStr(cmb_konto_pop.Value), CStr(cmb_konto_pop_sub.Value), CStr(cmb_amort_grupa.Value), 0.0, "", "", "", ja_zemi_AktivSostojba_Amort, CInt(t_Godina.Value))
            Else
                _Update(t_int_Br.Text, t_brdok.Text, t_emri.Text, cmb_Location.Text, cmb_Dobavuvac.Text, CDate(t_datanab.Value), CDate(t_dataupot.Value), CDbl(t_amort.Value), CDbl(t_nabvred.Value), CDbl(t_amort_vrednost.Value), t_opis.Text, CStr(cmb_konto.Value), CStr(cmb_konto_sub.Value), CStr(cmb_konto_pop.Value), CStr(cmb_konto_pop_sub.Value), CStr(cmb_amort_grupa.Value), 0.0, "", "", "", CInt(t_id.Text), ja_zemi_AktivSostojba_Amort, CInt(t_Godina.Value))


                ' The yearly row is inserted or updated for this asset and year, so one year never
                ' gets a second row from this form.
                If (A_Egziston_Amort_God(CInt(t_id.Text), CInt(t_Godina.Value)) = False) Then

                    _incizo_Amort_God(CInt(t_id.Text), CDbl(t_Godina.Value), CDbl(t_amort_vrednost.Value))

                Else

                    _Update_Amort_God(CInt(t_id.Text), CDbl(t_Godina.Value), CDbl(t_amort_vrednost.Value))

                End If


            End If


            ' The form closes only after saving. A failed check leaves it open with the bad field
            ' marked in salmon.
            Me.Close()


        End If

    End Sub


End Class
