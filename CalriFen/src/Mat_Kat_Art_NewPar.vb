' Runs a modal form that adds one article to the MySQL table art. The caller sets Lloj_Forme, and
' Art_ID for an insert, before showing it. Load fills the group, manufacturer and tax combos and
' proposes the next free internal code. Leaving the barcode field derives the internal code, and
' leaving the code field derives a barcode, each checked against the table. The tax percentage
' kept in lbl_tatim_vlera turns the gross prices typed in into net prices. The continue button
' validates, inserts the row, publishes the new code and barcode through Variables and closes with
' DialogResult OK. Option Compare Text makes every = string comparison here case-insensitive, so
' "insert" matches "Insert" and "d" matches "D".
Option Compare Text

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.OleDb
Imports System.Data.sql
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Data.DataTable

Public Class Mat_Kat_Art_NewPar

    ''' <summary>
    ''' For an insert, this value is copied into txt_Sifra on Load as the starting internal code;
    ''' the barcode itself is what ends up in the Art_ID column.
    ''' </summary>
    Public Property Art_ID As String
    ''' <summary>
    ''' Form mode read by Load, the Leave handlers, kontrollo and the continue button; Load closes
    ''' the form at once unless it is "Insert" or "Update".
    ''' </summary>
    Public Property Lloj_Forme As String

    Dim Art_NRIntern As String
    ''' <summary>
    ''' Cleared at the start of incizo_ART and set only after the INSERT returns, so the continue
    ''' button can tell whether the row was written.
    ''' </summary>
    Dim Art_Incizuar As Boolean


    ''' <summary>
    ''' While either button has focus, Escape and Enter fall into empty Case branches, so the
    ''' function ends without a Return and yields False, the Boolean default, leaving the key to
    ''' normal WinForms handling. In any other control Enter is turned into a Tab key press, so
    ''' Enter walks through the fields, and True marks the key as handled. Escape reaches an empty
    ''' branch in both cases.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If BTN_PRODOLZI.Focused = True Or btn_Otkazi.Focused = True Then
            Select Case keyData
                Case Keys.Escape

                Case Keys.Enter

            End Select
        Else

            Select Case keyData
                Case Keys.Escape

                Case Keys.Enter
                    SendKeys.Send("{Tab}")
                    Return True
            End Select

        End If
    End Function

    ''' <summary>
    ''' Left-pads a whole number to six digits, e.g. 42 gives "000042" and 12345 gives "012345",
    ''' while 100000 and above come back as plain ToString. The caller passes txt_Sifra.Text, which
    ''' is converted to Double implicitly, so non-numeric text throws here.
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim tekstiv As String = ""

        If (vlera <= 9) Then
            tekstiv = "00000" & CStr(vlera)
        ElseIf (vlera <= 99) Then
            tekstiv = "0000" & CStr(vlera)
        ElseIf (vlera <= 999) Then
            tekstiv = "000" & CStr(vlera)
        ElseIf (vlera <= 9999) Then
            tekstiv = "00" & CStr(vlera)
        ElseIf (vlera <= 99999) Then
            tekstiv = "0" & CStr(vlera)
        ElseIf (vlera >= 100000) Then
            tekstiv = (vlera).ToString
        End If
        GenerateID = tekstiv
    End Function

    ''' <summary>
    ''' Looks the code up in the Art_NrIntern column, the internal code, and answers True when at
    ''' least one row matches. The Finally closes the connection even if Fill throws, but the
    ''' exception still reaches the caller.
    ''' </summary>
    Function Art_ID_nrintern_Egziston(ByVal artikulli_id As String) As Boolean
        Dim Dbconn As New MySqlConnection
        Dim Daadapter As MySqlDataAdapter
        Dim DT As New DataTable
        Dbconn.ConnectionString = My.Settings.DBConnStr
        Dim query As String = " SELECT art.Art_ID, art.Art_NrIntern,  art.Art_Emri, art.Art_Tatim_ID " & _
                              "FROM art WHERE art.Art_NrIntern = @artikulli_id "
        Dbconn.Open()
        Try
        Daadapter = New MySqlDataAdapter(query, Dbconn)
        Daadapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        Daadapter.Fill(DT)
        Finally
        Dbconn.Close()
        End Try
        If DT.Rows.Count > 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Same existence test against the Art_ID column, where this form stores the barcode. It has no
    ''' Try, so a failing Open or Fill throws to the caller with the connection left open.
    ''' </summary>
    Function Art_ID_Egziston(ByVal artikulli_id As String) As Boolean
        Dim Dbconn As New MySqlConnection
        Dim Daadapter As MySqlDataAdapter
        Dim DT As New DataTable
        Dbconn.ConnectionString = My.Settings.DBConnStr
        Dim query As String = " SELECT art.Art_ID, art.Art_NrIntern FROM art WHERE art.Art_ID = @artikulli_id; "
        Dbconn.Open()
        Daadapter = New MySqlDataAdapter(query, Dbconn)
        Daadapter.SelectCommand.Parameters.AddWithValue("@artikulli_id", artikulli_id)
        Daadapter.Fill(DT)
        Dbconn.Close()
        If DT.Rows.Count = 0 Then Return False Else Return True
    End Function

    ''' <summary>
    ''' Insert mode only. Normalises the internal code, rejects one that already exists and, when no
    ''' barcode has been typed yet, builds one from the code. All exceptions, including a failed
    ''' conversion in GenerateID or a database error, are swallowed by the empty Catch.
    ''' </summary>
    Private Sub txt_Sifra_Leave(sender As Object, e As EventArgs) Handles txt_Sifra.Leave
        Select Case Me.Lloj_Forme
            Case "Insert"

                Try
                    ' When the barcode-character setting is 0, codes are numeric and get padded to
                    ' six digits before the lookup, so "42" is checked as "000042".
                    If My.Settings.Prg_Opt_Art_Barcode_Char = 0 Then txt_Sifra.Text = GenerateID(txt_Sifra.Text)

                    ' On a duplicate the message depends on the interface language; the field is
                    ' then emptied and focused again, so the user cannot leave with a taken code.
                    If Art_ID_nrintern_Egziston(txt_Sifra.Text) Then

                        If Funkcionet_Perbashketa._gjuha() = "mk" Then
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                            MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                        Else
                            MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                        End If
                        txt_Sifra.Text = ""
                        txt_Sifra.Select()

                    Else
                        If txt_Bkode.Text = vbNullString Or txt_Bkode.Text = "" Then
                            ' Builds a 13-character barcode as "9" plus the six-digit code twice,
                            ' e.g. code "000042" gives "9000042000042". PadLeft only lengthens, so
                            ' a code longer than six characters makes a longer barcode.
                            txt_Bkode.Text = "9" & txt_Sifra.Text.PadLeft(6, "0") & txt_Sifra.Text.PadLeft(6, "0")
                        End If
                    End If

                Catch ex As Exception

                End Try

        End Select

    End Sub

    ''' <summary>
    ''' Insert mode only, and an empty barcode is skipped. The barcode is normalised, checked for a
    ''' duplicate, and then used to pick the internal code. The final block sets the txt_MakProiz
    ''' flag from the barcode prefix.
    ''' </summary>
    Private Sub txt_Bkode_Leave(sender As Object, e As EventArgs) Handles txt_Bkode.Leave
        Select Case Me.Lloj_Forme
            Case "Insert"
                If txt_Bkode.Text = vbNullString Then Exit Sub

                Dim PrefiksUsluga As String
                Dim sifervagore As String

                ' FixBarKod runs before the lookup, so the duplicate test and the length checks
                ' below all see the normalised text.
                txt_Bkode.Text = Funkcionet_Perbashketa.FixBarKod(txt_Bkode.Text)

                ' A duplicate empties the field; the length test at the end then fails, so the
                ' txt_MakProiz flag stays as it was.
                If Art_ID_Egziston(txt_Bkode.Text) Then

                    If Funkcionet_Perbashketa._gjuha() = "mk" Then
                        MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                    ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                        MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                    ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                        MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                    Else
                        MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                    End If


                    txt_Bkode.Text = ""
                    txt_Bkode.Select()

                ElseIf txt_Bkode.Text.Length = 13 Then

                    ' A 13-character barcode whose first two characters are one of the six listed
                    ' prefixes is handled as a scale item. Any other barcode, of any length, gets
                    ' the next free internal code from Next_Konto.
                    PrefiksUsluga = txt_Bkode.Text.Substring(0, 2)

                    If PrefiksUsluga = "02" Or PrefiksUsluga = "27" Or PrefiksUsluga = "01" Or PrefiksUsluga = "20" Or PrefiksUsluga = "25" Or PrefiksUsluga = "22" Then
                        sifervagore = ""
                        ' Characters 3 to 7 become the internal code, padded to six. For example
                        ' "2700123004567" gives "00123" and then "000123". The scale check box is
                        ' also ticked, and incizo_ART turns it into Art_Vaga = 1.
                        sifervagore = txt_Bkode.Text.Substring(2, 5)
                        sifervagore = sifervagore.PadLeft(6, "0")
                        txt_Sifra.Text = sifervagore
                        chk_vaga.Checked = 1
                    Else
                        txt_Sifra.Text = Next_Konto()
                    End If

                Else
                    txt_Sifra.Text = Next_Konto()
                End If

                ' For a 13-character barcode, a "531" prefix sets txt_MakProiz to "D", anything
                ' else to "N". The continue button maps these to Art_MK 1 and 0.
                If Me.txt_Bkode.Text.Length = 13 Then
                    If txt_Bkode.Text.Substring(0, 3) = "531" Then
                        Me.txt_MakProiz.Value = "D"
                    Else
                        Me.txt_MakProiz.Value = "N"
                    End If
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Finds the lowest six-digit internal code not yet used. It loads every Art_NrIntern once,
    ''' then tries "000001", "000002" and so on against the in-memory table. For example, with
    ''' "000001", "000002" and "000004" taken it returns "000003".
    ''' </summary>
    Public Function Next_Konto() As String

        Dim kerkimi1 As String = " SELECT art.Art_NrIntern FROM art "

        Dim tabela As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr())
            conn.Open()
            Dim cmd As New MySqlCommand
            ' If the query throws, the empty Catch leaves the table without rows, so the first
            ' candidate "000001" is returned.
            tabela.Clear()
            Dim da As New MySqlDataAdapter(kerkimi1, conn)
            da.Fill(tabela)
            conn.Close()
        Catch ex As Exception
        End Try

        Dim ThisID As String = ""

        For i As Integer = 1 To 999999


            If (i <= 9) Then
                ThisID = "00000" & i.ToString
            ElseIf (i <= 99) Then
                ThisID = "0000" & i.ToString
            ElseIf (i <= 999) Then
                ThisID = "000" & i.ToString
            ElseIf (i <= 9999) Then
                ThisID = "00" & i.ToString
            ElseIf (i <= 99999) Then
                ThisID = "0" & i.ToString
            ElseIf (i <= 999999) Then
                ThisID = i.ToString
            End If
            ' The filter compares with quotes as text, so only stored codes written with exactly
            ' six digits can block a candidate; "42" in the table does not block "000042".
            Dim rows() As DataRow = tabela.Select("Art_NrIntern = '" & ThisID & "'")

            If rows.Count <= 0 Then
                Return ThisID
            End If

        Next

        ' Reached only when all 999999 candidates are taken.
        Return Nothing

    End Function

    ''' <summary>
    ''' Loads the article groups into a DataSet table named "TABELA" and binds txt_Grupa to it, with
    ''' ArtGrup_ID as the value and ArtGrup_Emri as the text shown. On a database error the message
    ''' is shown and the combo is bound to an empty DataSet.
    ''' </summary>
    Public Sub mbush_txt_grupa()
        Dim Kerkimi As String = " SELECT artgrup.ArtGrup_ID, artgrup.ArtGrup_Emri FROM artgrup"
        Dim tabelaKlient As New DataSet

        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr())
            conn.Open()
            Dim cmd As New MySqlCommand
            tabelaKlient.Clear()
            Dim da As New MySqlDataAdapter(Kerkimi, conn)
            da.Fill(tabelaKlient, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        txt_Grupa.DataSource = tabelaKlient
        txt_Grupa.DataMember = ""

        txt_Grupa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        txt_Grupa.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        txt_Grupa.ValueMember = "ArtGrup_ID"
        txt_Grupa.DisplayMember = "ArtGrup_Emri"
        txt_Grupa.DisplayStyle = EmbeddableElementDisplayStyle.Default
        ' Column 0 is the ID from the SELECT; hiding it leaves only the name column, 200 wide with
        ' a blank header, in the drop-down.
        txt_Grupa.DisplayLayout.Bands(0).Columns(0).Hidden = True

        txt_Grupa.DisplayLayout.Bands(0).Columns(1).Width = 200
        txt_Grupa.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        txt_Grupa.MaxDropDownItems = 20
    End Sub

    ''' <summary>
    ''' Same binding pattern for cmb_Prodhimtar from kat_proiz, sorted by name so the list reads
    ''' alphabetically. UltraButton1_Click calls it again to refresh the list.
    ''' </summary>
    Public Sub mbush_txt_Proizvoditel()
        Dim Kerkimi As String = " SELECT Proiz_ID,Proiz_Emri FROM kat_proiz ORDER BY Proiz_Emri ASC;"
        Dim tabelaKlient As New DataSet

        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr())
            conn.Open()
            Dim cmd As New MySqlCommand
            tabelaKlient.Clear()
            Dim da As New MySqlDataAdapter(Kerkimi, conn)
            da.Fill(tabelaKlient, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        cmb_Prodhimtar.DataSource = tabelaKlient
        cmb_Prodhimtar.DataMember = ""

        cmb_Prodhimtar.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Prodhimtar.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        cmb_Prodhimtar.ValueMember = "Proiz_ID"
        cmb_Prodhimtar.DisplayMember = "Proiz_Emri"
        cmb_Prodhimtar.DisplayStyle = EmbeddableElementDisplayStyle.Default
        cmb_Prodhimtar.DisplayLayout.Bands(0).Columns(0).Hidden = True

        cmb_Prodhimtar.DisplayLayout.Bands(0).Columns(1).Width = 200
        cmb_Prodhimtar.DisplayLayout.Bands(0).Columns(1).Header.Caption = " "
        cmb_Prodhimtar.MaxDropDownItems = 20
    End Sub

    ''' <summary>
    ''' Same binding pattern for the tax tariffs in txt_Tarifa. The percentage itself is not loaded
    ''' here; DDV_Tarifa fetches it separately for the selected Tatim_ID.
    ''' </summary>
    Public Sub mbush_txt_danok()
        Dim Kerkimi5 As String = " SELECT llojtatimesh.Tatim_ID, llojtatimesh.Tatim_Emri FROM llojtatimesh;"
        Dim tabelaKlient As New DataSet

        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr())
            conn.Open()
            Dim cmd As New MySqlCommand
            tabelaKlient.Clear()
            Dim da As New MySqlDataAdapter(Kerkimi5, conn)
            da.Fill(tabelaKlient, "TABELA")
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        txt_Tarifa.DataSource = tabelaKlient
        txt_Tarifa.DataMember = ""

        txt_Tarifa.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        txt_Tarifa.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout
        txt_Tarifa.ValueMember = "Tatim_ID"
        txt_Tarifa.DisplayMember = "Tatim_Emri"
        txt_Tarifa.DisplayStyle = EmbeddableElementDisplayStyle.Default
        txt_Tarifa.DisplayLayout.Bands(0).Columns(0).Hidden = True

        txt_Tarifa.DisplayLayout.Bands(0).Columns(1).Width = 200
        txt_Tarifa.DisplayLayout.Bands(0).Columns(1).Header.Caption = "   "
        txt_Tarifa.MaxDropDownItems = 20
    End Sub

    Private Sub btn_Otkazi_Click(sender As Object, e As EventArgs) Handles btn_Otkazi.Click
        Me.Close()
    End Sub

    Private Sub Mat_Kat_Art_NewPar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the font size is taken from settings; the family stays as designed.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)

        ' Only "Insert" and "Update" open the form, so the Delete branch below is never reached
        ' from here.
        If Lloj_Forme = "Insert" Or Lloj_Forme = "Update" Then
            mbush_txt_Proizvoditel()
            mbush_txt_grupa()
            mbush_txt_danok()
            ' With the Firma_EdbMK setting at 0 the label is first set to 3. In Insert mode
            ' DDV_Tarifa then overwrites it with 0, so the 3 remains only in Update mode.
            If My.Settings.Firma_EdbMK = 0 Then
                lbl_tatim_vlera.Text = 3
            End If

            txt_EdMera.Value = 0
            ' Default selections are the IDs 1 for group, tariff and manufacturer and 0 for the
            ' unit, which assumes those rows exist.
            txt_Grupa.Value = 1
            txt_MakProiz.Value = "N"

            Select Case Lloj_Forme
                Case "Insert"
                    ' The next free code is shown as a hint, while txt_Sifra takes the caller's
                    ' Art_ID. Leaving the barcode field later replaces txt_Sifra with a derived or
                    ' next free code.
                    txt_NextSifra.Text = Next_Konto()
                    txt_NextSifraText.Visible = True
                    txt_Tarifa.Value = 1
                    txt_Sifra.Text = Art_ID
                    cmb_Prodhimtar.Value = 1
                    ' Loads the percentage for tariff 1 into lbl_tatim_vlera before any price is
                    ' typed, so the gross-to-net handlers have a rate to use.
                    DDV_Tarifa()
                    txt_Bkode.Focus()
                    txt_Bkode.Select()
                Case "Update"

                Case "Delete"

                Case Else
            End Select

        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and returns False at the first failure, colouring only
    ''' that field light salmon. Fields after it keep whatever colour they had. In Insert mode a
    ''' barcode already present as Art_ID also fails, after its own message.
    ''' </summary>
    Function kontrollo() As Boolean
        Select Case Me.Lloj_Forme
            Case "Insert"

                If Art_ID_Egziston(txt_Bkode.Text) Then

                    If Funkcionet_Perbashketa._gjuha() = "mk" Then
                        MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                    ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                        MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                    ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                        MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                    Else
                        MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                    End If

                    txt_Bkode.Appearance.BackColor = Color.LightSalmon
                    Return False
                Else
                    txt_Bkode.Appearance.BackColor = Color.White
                End If

        End Select


        ' Unit, tariff and name are required in every program type.
        If txt_EdMera.Text = vbNullString Then
            txt_EdMera.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_EdMera.Appearance.BackColor = Color.White
        End If

        If txt_Tarifa.Text = vbNullString Then
            txt_Tarifa.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_Tarifa.Appearance.BackColor = Color.White
        End If


        If txt_naziv.Text = vbNullString Then
            txt_naziv.Appearance.BackColor = Color.LightSalmon
            Return False
        Else
            txt_naziv.Appearance.BackColor = Color.White
        End If

        'kontroli dali eshte konto
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
        Else

            ' Barcode and internal code are required only when the program type is neither "KON"
            ' nor "KONX". With the barcode-character setting at 0 the code must also pass
            ' IsNumeric.
            If txt_Bkode.Text = vbNullString Then
                txt_Bkode.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                txt_Bkode.Appearance.BackColor = Color.White
            End If

            'kontroli ne rast se eshte marka e anes se sifres

            If txt_Sifra.Text = vbNullString Then
                txt_Sifra.Appearance.BackColor = Color.LightSalmon
                Return False
            Else
                txt_Sifra.Appearance.BackColor = Color.White
            End If

            If My.Settings.Prg_Opt_Art_Barcode_Char = 0 Then
                If IsNumeric(txt_Sifra.Text) Then
                    txt_Sifra.Appearance.BackColor = Color.White
                Else
                    txt_Sifra.Appearance.BackColor = Color.LightSalmon
                    Return False

                End If
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Keeps lbl_tatim_vlera equal to the percentage of the selected tariff, which is the rate
    ''' every net-price calculation divides by.
    ''' </summary>
    Sub DDV_Tarifa()
        ' With Firma_EdbMK at 0 no tax is applied, so the rate is 0 and net prices equal gross
        ' prices.
        If My.Settings.Firma_EdbMK = 0 Then
            lbl_tatim_vlera.Text = 0
            Exit Sub

        Else
            ' An empty tariff sends focus back to the combo and leaves the label as it was. The
            ' same happens after the query when it finds no row, or more than one.
            If txt_Tarifa.Value = vbNullString Then
                txt_Tarifa.Focus()
                txt_Tarifa.Select()
                Exit Sub
            End If


            Dim Kerkimi4 As String = " SELECT llojtatimesh.Tatim_Perqin FROM llojtatimesh WHERE llojtatimesh.Tatim_ID = @Tatim_ID"

            Dim Tabeltari2 As New DataTable
            Try
                Dim conn As New MySqlConnection(My.Settings.dbConnStr())
                conn.Open()
                Dim cmd As New MySqlCommand
                Tabeltari2.Clear()
                Dim da As New MySqlDataAdapter(Kerkimi4, conn)
                da.SelectCommand.Parameters.AddWithValue("@Tatim_ID", txt_Tarifa.Value)
                da.Fill(Tabeltari2)
                conn.Close()

                If (Tabeltari2.Rows.Count = 1) Then
                    lbl_tatim_vlera.Text = Tabeltari2.Rows(0).Item(0)
                Else
                    txt_Tarifa.Focus()
                    txt_Tarifa.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Refreshes the rate first and then recomputes all three net prices, so changing the tariff
    ''' after typing prices keeps them consistent.
    ''' </summary>
    Private Sub txt_Tarifa_Leave(sender As Object, e As EventArgs) Handles txt_Tarifa.Leave
        DDV_Tarifa()

        Ndro_BezDDV(lbl_tatim_vlera.Text)
    End Sub


    ''' <summary>
    ''' Net = gross / (rate / 100 + 1), passed through NUmDec2 with 6, for the purchase, retail and
    ''' wholesale prices. For example, gross 118 at rate 18 gives 118 / 1.18 = 100. The caller's
    ''' label text is converted to Double implicitly.
    ''' </summary>
    Sub Ndro_BezDDV(ByVal ddvja As Double)


        Me.txt_nabCena.Value = Funkcionet_Perbashketa.NUmDec2((Me.txt_nabCenaSoDDV.Value / (((ddvja / 100) + 1))), 6)
        Me.txt_cena_malo.Value = Funkcionet_Perbashketa.NUmDec2((Me.txt_Cena_malo_SoDDV.Value / (((ddvja / 100) + 1))), 6)
        Me.Txt_cenaGolemo.Value = Funkcionet_Perbashketa.NUmDec2((Me.txt_CenGolemoSoDDV.Value / (((ddvja / 100) + 1))), 6)

    End Sub

    ''' <summary>
    ''' Recomputes only the purchase net price once editing of its gross field ends. Any exception,
    ''' such as label text that will not convert, is swallowed and leaves the net value unchanged.
    ''' </summary>
    Private Sub txt_nabCenaSoDDV_AfterExitEditMode(sender As Object, e As EventArgs) Handles txt_nabCenaSoDDV.AfterExitEditMode
        Try
            ' This tests the tariff ID, not the rate. Tariff 0 copies gross to net directly; any
            ' other ID divides by the percentage in the label.
            If txt_Tarifa.Value = 0 Then
                Me.txt_nabCena.Value = Me.txt_nabCenaSoDDV.Value
                Exit Sub
            End If
            Me.txt_nabCena.Value = Funkcionet_Perbashketa.NUmDec2((Me.txt_nabCenaSoDDV.Value / ((lbl_tatim_vlera.Text / 100) + 1)), 6)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validates first; on failure a language-dependent message is shown and focus goes to the name
    ''' field. The service flag, own-production flag and photo ID are always 0, 0 and "". The
    ''' barcode is passed as the article's Art_ID.
    ''' </summary>
    Private Sub BTN_PRODOLZI_Click(sender As Object, e As EventArgs) Handles BTN_PRODOLZI.Click
        If kontrollo() = False Then
            If Funkcionet_Perbashketa._gjuha() = "mk" Then
                MsgBox("Проверете ги полињата... ", vbCritical, "ВНИМАНИЕ !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                MsgBox("Kontrolloni Fushat e Mbushura ... ", vbCritical, "KUJDES !!!")
            ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                MsgBox("Bilgileri kontrol edin ... ", vbCritical, "Dikkat !!!")
            Else
                MsgBox("Проверете ги полињата... ", vbCritical, "ВНИМАНИЕ !!!")
            End If
            txt_naziv.Select()
            Exit Sub
        End If

        Dim barkod As String = ""
        Dim artMK As Integer
        ' txt_MakProiz holds "D" or "N", from txt_Bkode_Leave or from the default set in Load.
        If Me.txt_MakProiz.Value = "D" Then
            artMK = 1
        ElseIf Me.txt_MakProiz.Value = "N" Then
            artMK = 0
        End If
        Dim usluga As Integer = 0
        Dim sopstvenp As Byte = 0
        Dim fotoID As String = ""


        ' The internal code is checked again just before inserting, because it could have been
        ' taken since txt_Sifra_Leave ran. The form stays open whenever nothing was saved.
        barkod = txt_Bkode.Text

        Select Case Me.Lloj_Forme
            Case "Insert"
                ' If the internal code is already taken, nothing is saved and a message is
                ' shown.
                If Art_ID_nrintern_Egziston(txt_Sifra.Text) = False Then
                    incizo_ART(artMK, usluga, sopstvenp, fotoID, barkod)

                    ' These values and DialogResult OK are set only when the insert succeeded.
                    If Not Art_Incizuar Then Exit Sub
                    Variables.AABrowse = Me.txt_Sifra.Text
                    Variables.AABarkodBrowse = Me.txt_Bkode.Text

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                Else
                    If Funkcionet_Perbashketa._gjuha() = "mk" Then
                        MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                    ElseIf Funkcionet_Perbashketa._gjuha() = "sq" Then
                        MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                    ElseIf Funkcionet_Perbashketa._gjuha() = "tr" Then
                        MsgBox("Artikull me këtë shifër egziston në Katalog, Ju lutemi ndroni Shifrën", vbCritical, "KUJDES !!!")
                    Else
                        MsgBox("Артикал со оваа шифра веќе постои, Ве молиме променете шифра на артикал", vbCritical, "ВНИМАНИЕ !!!")
                    End If
                End If

        End Select

    End Sub


    ''' <summary>
    ''' Returns one more than the highest Art_Rest_Poz among scale articles (Art_Vaga = 1), e.g. a
    ''' maximum of 14 gives 15. It gives 1 when there are none, because MAX returns NULL, and 1 on
    ''' any error.
    ''' </summary>
    Public Function Max_Pozita() As Integer

        Dim kerko As String = " SELECT MAX(art.Art_Rest_Poz) FROM art  WHERE Art_Vaga = 1 ;"
        Dim dt As New DataTable

        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr())
            conn.Open()
            Dim cmd As New MySqlCommand
            dt.Clear()
            Dim da As New MySqlDataAdapter(kerko, conn)
            da.Fill(dt)
            conn.Close()
            ' MAX over no rows still yields one row holding NULL, so Rows(0) exists and the DBNull
            ' test decides.
            If IsDBNull(dt.Rows(0).Item(0)) = True Then
                Return 1
            Else
                Return dt.Rows(0).Item(0) + 1
            End If

        Catch ex As Exception
            Return 1
        End Try

    End Function

    ''' <summary>
    ''' Writes a single row to art from the form fields, with the barcode in Art_ID and txt_Sifra in
    ''' Art_NrIntern. Fields the form does not show get fixed values: 0 for the weekend, extra and
    ''' plan prices and the web and rest flags, and "" for the per-language names and descriptions.
    ''' Errors show a message with "2" appended, and the connection is disposed in every case.
    ''' </summary>
    Sub incizo_ART(ByVal artMK As Integer, ByVal usluga As Integer, ByVal sopstvenp As Byte, ByVal fotoID As String, ByVal ArtID As String)

        ' Reset first so that a failure anywhere below leaves the flag False for the continue
        ' button.
        Art_Incizuar = False
        Dim conn As New MySqlConnection
        Try
            conn.ConnectionString = My.Settings.dbConnStr
            Dim command As New MySqlCommand
            Dim commandText As String = "INSERT INTO art ( Art_ID, Art_NrIntern, Art_Emri, Art_Tatim_ID, Art_Grup_ID, Art_Njesia, " & _
                                        "Art_Cmimi_Pakic, Art_MinZaliha, Art_Prodhim,  Art_Cmimi_Furnizues, Art_Cmimi_Shumic, " & _
                                        "Art_MK, Art_Sherbim, Art_Delete, Art_Cmimi_Pakic_DDV, Art_Cmimi_Furnizues_DDV, " & _
                                        "Art_Cmimi_Shumic_DDV, Art_Foto_ID, Art_Cmimi_Weekend, Art_Cmimi_Weekend_DDV, " & _
                                        "Art_Cmimi_Extra, Art_Cmimi_Extra_DDV, Art_ZaRest, Art_Pershkrim, Art_BrutoTezina, " & _
                                        "Art_Paket_Sasia, Art_Cmimi_Plan_Furn, Art_Cmimi_Plan_Shit, Art_Model, Art_Rest_Poz, Art_Vaga,  " & _
                                        "Art_ime_MK, Art_ime_SQ, Art_ime_EN, Art_ime_DE, Art_desc_MK, Art_desc_SQ , Art_desc_EN, " & _
                                        "Art_desc_DE, Art_WebPoracka, Art_HScode, Art_Proiz_ID, Art_Cmim_Shites_Gar, Art_TipCena  )  " & _
                                        "VALUES (  @Art_ID, @Art_NrIntern, @Art_Emri, @Art_Tatim_ID, @Art_Grup_ID, @Art_Njesia, " & _
                                        "@Art_Cmimi_Pakic, @Art_MinZaliha, @Art_Prodhim, @Art_Cmimi_Furnizues, " & _
                                        "@Art_Cmimi_Shumic, @Art_MK, @Art_Sherbim, @Art_Delete, @Art_Cmimi_Pakic_DDV, " & _
                                        "@Art_Cmimi_Furnizues_DDV, @Art_Cmimi_Shumic_DDV, @Art_Foto_ID , @Art_Cmimi_Weekend, " & _
                                        "@Art_Cmimi_Weekend_DDV, @Art_Cmimi_Extra, @Art_Cmimi_Extra_DDV, @Art_ZaRest, " & _
                                        "@Art_Pershkrim, @Art_BrutoTezina, @Art_Paket_Sasia , @Art_Cmimi_Plan_Furn, @Art_Cmimi_Plan_Shit, " & _
                                        "@Art_Model, @Art_Rest_Poz, @Art_Vaga,   @Art_ime_MK, @Art_ime_SQ, @Art_ime_EN, @Art_ime_DE, @Art_desc_MK, @Art_desc_SQ , " & _
                                        "@Art_desc_EN, @Art_desc_DE, @Art_WebPoracka, @Art_HScode, @Art_Proiz_ID, @Art_Cmim_Shites_Gar, @Art_TipCena  ) "

            conn.Open()

            Dim Art_Pershkrim1 As String
            Dim ArtRest_Poz As Integer = 0
            Dim art_vagaEshte As Byte = 0

            ' Each CR-LF pair in the description is replaced by the marker "!@#$", so the text is
            ' stored without line breaks.
            Art_Pershkrim1 = Me.txt_Pershkrimi.Text.Replace(vbCrLf, "!@#$")
            ' Every new article gets the next scale position, whether or not it is a scale item.
            ' Max_Pozita opens its own connection while this one is open.
            ArtRest_Poz = Max_Pozita()

            If Me.chk_vaga.Checked = True Then
                art_vagaEshte = 1
            Else
                art_vagaEshte = 0
            End If


            With command
                .CommandText = commandText
                .Connection = conn
                .Parameters.AddWithValue("@Art_ID", ArtID)
                .Parameters.AddWithValue("@Art_NrIntern", txt_Sifra.Text)
                .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                .Parameters.AddWithValue("@Art_Tatim_ID", Me.txt_Tarifa.Value)
                .Parameters.AddWithValue("@Art_Grup_ID", Me.txt_Grupa.Value)
                .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                ' Net and gross prices are both stored through NUmDec2 with 4, while the form
                ' computes net prices with 6.
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", Funkcionet_Perbashketa.NUmDec2(Me.txt_cena_malo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", Funkcionet_Perbashketa.NUmDec2(Me.txt_nabCena.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic", Funkcionet_Perbashketa.NUmDec2(Me.Txt_cenaGolemo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", Funkcionet_Perbashketa.NUmDec2(Me.txt_Cena_malo_SoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", Funkcionet_Perbashketa.NUmDec2(Me.txt_nabCenaSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", Funkcionet_Perbashketa.NUmDec2(Me.txt_CenGolemoSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_MK", artMK)
                .Parameters.AddWithValue("@Art_Sherbim", usluga)
                .Parameters.AddWithValue("@Art_Delete", 0)
                .Parameters.AddWithValue("@Art_MinZaliha", Me.Txt_minZaliha.Value)
                .Parameters.AddWithValue("@Art_Prodhim", sopstvenp)
                .Parameters.AddWithValue("@Art_Foto_ID", fotoID)
                .Parameters.AddWithValue("@Art_ZaRest", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                .Parameters.AddWithValue("@Art_Pershkrim", Art_Pershkrim1)
                .Parameters.AddWithValue("@Art_BrutoTezina", Me.txt_tezina.Value)
                .Parameters.AddWithValue("@Art_Paket_Sasia", Me.txt_kolicinaPaket.Value)
                .Parameters.AddWithValue("@Art_Cmimi_Plan_Furn", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Plan_Shit", 0)
                .Parameters.AddWithValue("@Art_Model", txt_Model.Text)
                .Parameters.AddWithValue("@Art_Rest_Poz", ArtRest_Poz)
                .Parameters.AddWithValue("@Art_Vaga", art_vagaEshte)
                .Parameters.AddWithValue("@Art_ime_MK", "")
                .Parameters.AddWithValue("@Art_ime_SQ", "")
                .Parameters.AddWithValue("@Art_ime_EN", "")
                .Parameters.AddWithValue("@Art_ime_DE", "")
                .Parameters.AddWithValue("@Art_desc_MK", "")
                .Parameters.AddWithValue("@Art_desc_SQ", "")
                .Parameters.AddWithValue("@Art_desc_EN", "")
                .Parameters.AddWithValue("@Art_desc_DE", "")
                .Parameters.AddWithValue("@Art_WebPoracka", 0)
                .Parameters.AddWithValue("@Art_HScode", Me.txt_HSCode.Text)
                .Parameters.AddWithValue("@Art_Proiz_ID", Me.cmb_Prodhimtar.Value)
                .Parameters.AddWithValue("@Art_Cmim_Shites_Gar", Me.txt_cena_Gar.Value)
                .Parameters.AddWithValue("@Art_TipCena", Me.opt_Tipcena.Value)

                .ExecuteNonQuery()
            End With
            ' Reached only if ExecuteNonQuery did not throw.
            Art_Incizuar = True

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString + "2")
        Finally
            conn.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Does the same tax lookup as DDV_Tarifa, but without the empty-tariff check, so an empty
    ''' value goes to the query as the parameter.
    ''' </summary>
    Public Sub update_tarifaddv()

        If My.Settings.Firma_EdbMK = 0 Then
            lbl_tatim_vlera.Text = 0
            Exit Sub

        Else
            Dim Kerkimi5 As String = " SELECT Tatim_Perqin FROM llojtatimesh WHERE Tatim_ID = @Tatim_ID;"

            Dim Tabeltari2 As New DataTable
            Try
                Dim conn As New MySqlConnection(My.Settings.dbConnStr())
                conn.Open()
                Dim cmd As New MySqlCommand
                Tabeltari2.Clear()
                Dim da As New MySqlDataAdapter(Kerkimi5, conn)
                da.SelectCommand.Parameters.AddWithValue("@Tatim_ID", txt_Tarifa.Value)
                da.Fill(Tabeltari2)
                conn.Close()

                If (Tabeltari2.Rows.Count = 1) Then
                    lbl_tatim_vlera.Text = Tabeltari2.Rows(0).Item(0)
                Else
                    txt_Tarifa.Focus()
                    txt_Tarifa.Select()
                End If

            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Looks the value up in Art_ID, the barcode column, and returns column 1, Art_NrIntern. So
    ''' given a barcode it returns that article's internal code. It returns "" when no row or more
    ''' than one row matches, and after showing the error message on failure.
    ''' </summary>
    Function BarKodiNgaInretnID(ByVal NrIntern As String) As String
        Dim vlera As String = ""
        Dim Kerkimi4 As String = " SELECT art.Art_ID,  art.Art_NrIntern  FROM  art WHERE art.Art_ID = @NrIntern "
        Dim Tabeltari As New DataTable
        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr())
            conn.Open()
            Dim cmd As New MySqlCommand
            Tabeltari.Clear()
            Dim da As New MySqlDataAdapter(Kerkimi4, conn)
            da.SelectCommand.Parameters.AddWithValue("@NrIntern", NrIntern)
            da.Fill(Tabeltari)
            conn.Close()

            If (Tabeltari.Rows.Count = 1) Then
                vlera = Tabeltari.Rows(0).Item(1)
            Else
                vlera = ""
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
            Return vlera
        End Try
        Return vlera
    End Function

    ''' <summary>
    ''' Removes every art row whose Art_ID equals the given value; errors are shown in a message
    ''' box.
    ''' </summary>
    Public Sub delete_art_ID(ByVal art_Idja As String)
        Try
            Dim conn As New MySqlConnection(My.Settings.dbConnStr)
            Dim commandText As String = "DELETE FROM art WHERE Art_ID=@Art_ID"
            Dim command As New MySqlCommand

            conn.Open()

            With command
                .CommandText = commandText
                .Connection = conn
                .Parameters.AddWithValue("@Art_ID", art_Idja)
                .ExecuteNonQuery()
            End With

            conn.Close()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Wired to two events, so leaving the guarantee-price field also recomputes the retail net
    ''' price from the retail gross price. It uses the same tariff-ID 0 shortcut and formula as the
    ''' purchase price handler, and swallows exceptions.
    ''' </summary>
    Private Sub txt_Cena_malo_SoDDV_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Cena_malo_SoDDV.Leave, txt_cena_Gar.Leave

        Try
            If txt_Tarifa.Value = 0 Then
                Me.txt_cena_malo.Value = Me.txt_Cena_malo_SoDDV.Value
                Exit Sub
            End If
            Me.txt_cena_malo.Value = Funkcionet_Perbashketa.NUmDec2((Me.txt_Cena_malo_SoDDV.Value / ((lbl_tatim_vlera.Text / 100) + 1)), 6)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Wholesale counterpart: Txt_cenaGolemo = txt_CenGolemoSoDDV / (rate / 100 + 1), or a plain
    ''' copy when the tariff ID is 0.
    ''' </summary>
    Private Sub txt_CenGolemoSoDDV_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_CenGolemoSoDDV.Leave
        Try
            If txt_Tarifa.Value = 0 Then
                Me.Txt_cenaGolemo.Value = Me.txt_CenGolemoSoDDV.Value
                Exit Sub
            End If

            Me.Txt_cenaGolemo.Value = Funkcionet_Perbashketa.NUmDec2((Me.txt_CenGolemoSoDDV.Value / ((lbl_tatim_vlera.Text / 100) + 1)), 6)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the manufacturer form modally in Insert mode.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        Dim FormaProizvoditelit As New Mat_Kat_Proizvoditel_Par
        FormaProizvoditelit.Par_LlojForme = "Insert"
        FormaProizvoditelit.ShowDialog()
        ' The list is reloaded whatever the dialog returns, so a newly added manufacturer can be
        ' picked right away.
        mbush_txt_Proizvoditel()
    End Sub


End Class
