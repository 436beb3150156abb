' Fills the lookup combos of a document-entry form and answers helper requests for it. Most combos
' list rows of konplan_anal picked by account-code prefix, and the supplier combo can list klient
' rows instead. Fillimi_Formes is the entry point: it reads two settings to decide which fields
' are locked and which combos are shown and loaded, fills the combos, and then calls load_Update
' when the form is in update mode. Each loader opens its own connection, fills a DataSet table
' "TABELA" and binds it to one combo, so a loader can be rerun at any time to refresh its list.
' Option Compare Text makes every string comparison here ignore case, including the language
' checks and the Select Case on llojforme.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Vlezni_trosoci_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only in Fillimi_Formes: False when My.Settings.Firma_EdbMK is 0, True for any other
    ''' value.
    ''' </summary>
    Dim DDVMK As Boolean


    ''' <summary>
    ''' The order matters: the DDV lock is applied first and the combos are bound next, so they
    ''' already hold their lists when load_Update(Dok_ID) runs at the end.
    ''' </summary>
    Sub Fillimi_Formes()


        ' Only 0 counts as "no DDV"; a value of 1, 2 or -1 all leave the fields editable and set
        ' DDVMK to True.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            Regullo_Formen_NeeDDV()
        Else
            DDVMK = True
        End If

        mbush_cmb_Vrstadok()
        mbush_cmb_Dobavuvac()
        mbush_cmb_usluga()
        mbush_cmb_Kamata()
        ' Only the value 1 shows and loads the two extra combos. With any other value they stay
        ' hidden and are never bound, so code that reads cmb_Analitika or cmb_ProdMesto1 must not
        ' expect a list there.
        If My.Settings.Prg_Fin_Subanalitika = 1 Then
            cmb_Analitika.Visible = True
            UltraLabel14.Visible = True
            mbush_cmb_Analitika()
            mbush_cmb_ProdaznoMesto()

            cmb_ProdMesto1.Visible = True
            UltraLabel25.Visible = True
        Else
            cmb_Analitika.Visible = False
            UltraLabel14.Visible = False

            cmb_ProdMesto1.Visible = False
            UltraLabel25.Visible = False

        End If

        ' Under Option Compare Text, "Update" or "UPDATE" also reaches load_Update. "insert" and
        ' any unmatched value leave the form empty.
        Select Case llojforme
            Case "update"
                load_Update(Dok_ID)
            Case "insert"

        End Select



    End Sub

    ''' <summary>
    ''' Lists accounts whose code starts with 660, 663 or 633. It uses the same load-and-bind
    ''' pattern as the other combo loaders: ValueMember is the raw account code and DisplayMember is
    ''' the combined text.
    ''' </summary>
    Sub mbush_cmb_ProdaznoMesto()
        Dim qrestr As String
        ' LIKE '660%' is a prefix match, so '660100' is listed but '1660' is not.
        qrestr = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '660%' OR konplan_anal.Anal_konto LIKE '663%' OR konplan_anal.Anal_konto LIKE '633%'  "

        Dim ibase = New System.Data.DataSet
        Try
            Dim conStr As String = My.Settings.DBConnStr
            ' Using closes the connection even when Fill throws. The explicit Close inside the
            ' block only makes the close happen before End Using.
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ibase.Clear()

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(qrestr, conn)
            adapt.Fill(ibase, "TABELA")

            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' The binding runs after the Try and is skipped when the load fails, once the error has
        ' been shown.
        cmb_ProdMesto1.DataSource = ibase
        cmb_ProdMesto1.DataMember = ""
        cmb_ProdMesto1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto1.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_ProdMesto1.ValueMember = "Anal_konto"

        cmb_ProdMesto1.DisplayMember = "EMRI"
        cmb_ProdMesto1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' The hidden columns are picked by position, so they depend on the SELECT order
        ' Anal_konto, Anal_Emri, EMRI. Reordering the query would hide the visible text instead of
        ' the codes.
        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto1.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_ProdMesto1.MaxDropDownItems = 20


        Dim Anal_filter As IComboFilter
        ' The filter is given the EMRI column, so it works on the combined "code - name" text and
        ' not on the code alone.
        Anal_filter = New IComboFilter(cmb_ProdMesto1, "EMRI")
    End Sub

    ''' <summary>
    ''' Binds the accounts whose code starts with 220 to cmb_Analitika. It is called only when
    ''' Prg_Fin_Subanalitika is 1.
    ''' </summary>
    Sub mbush_cmb_Analitika()
        Dim qrestr As String
        qrestr = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' "
        Dim ibase = New System.Data.DataSet
        Try
            Dim conStr As String = My.Settings.DBConnStr
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ibase.Clear()

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(qrestr, conn)
            adapt.Fill(ibase, "TABELA")

            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_Analitika.DataSource = ibase
        cmb_Analitika.DataMember = ""
        cmb_Analitika.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Analitika.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Analitika.ValueMember = "Anal_konto"

        cmb_Analitika.DisplayMember = "EMRI"
        cmb_Analitika.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Analitika.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Analitika.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Analitika.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Analitika.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Analitika.MaxDropDownItems = 20


        Dim Anal_filter As IComboFilter
        Anal_filter = New IComboFilter(cmb_Analitika, "EMRI")
    End Sub


    ''' <summary>
    ''' Makes seven amount boxes read-only and removes them from the Tab order, so Enter-to-Tab
    ''' navigation also skips them. This file never sets them back to editable.
    ''' </summary>
    Sub Regullo_Formen_NeeDDV()

        txt_Pren_DDV_5.ReadOnly = True
        txt_Pren_DDV_5.TabStop = False

        txt_Pren_DDV_10.ReadOnly = True
        txt_Pren_DDV_10.TabStop = False

        txt_Pren_DDV18.ReadOnly = True
        txt_Pren_DDV18.TabStop = False

        txt_Nab_VredBezDDV.ReadOnly = True
        txt_Nab_VredBezDDV.TabStop = False

        txt_Osn_5.ReadOnly = True
        txt_Osn_5.TabStop = False
        txt_Osn_10.ReadOnly = True
        txt_Osn_10.TabStop = False
        txt_Osn_18.ReadOnly = True
        txt_Osn_18.TabStop = False

    End Sub

    ''' <summary>
    ''' The single prefix '4%' matches every account beginning with 4, so this list also contains
    ''' the 470 and 447 accounts shown in cmb_Kamata.
    ''' </summary>
    Sub mbush_cmb_usluga()
        Dim qrestr As String
        qrestr = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '4%' "
        Dim ibase = New System.Data.DataSet
        Try
            Dim conStr As String = My.Settings.DBConnStr
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ibase.Clear()

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(qrestr, conn)
            adapt.Fill(ibase, "TABELA")

            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_usluga.DataSource = ibase
        cmb_usluga.DataMember = ""
        cmb_usluga.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_usluga.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_usluga.ValueMember = "Anal_konto"

        cmb_usluga.DisplayMember = "EMRI"
        cmb_usluga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_usluga.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_usluga.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_usluga.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_usluga.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_usluga.MaxDropDownItems = 20


        Dim Anal_filter As IComboFilter
        Anal_filter = New IComboFilter(cmb_usluga, "EMRI")
    End Sub

    ''' <summary>
    ''' Loads the 500000 accounts and then adds two fixed rows, with codes 000003 and 002003, to the
    ''' in-memory table only. Nothing is written back to the database, and the rows appear after the
    ''' query rows.
    ''' </summary>
    Sub mbush_cmb_Vrstadok()
        Dim ibase = New System.Data.DataSet
        ibase.Clear()
        Dim qrestr As String
        qrestr = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto LIKE '500000%' "
        Try

            Dim conStr As String = My.Settings.DBConnStr
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(qrestr, conn)
            adapt.Fill(ibase, "TABELA")

            'dodavanje na 2 novi stavki vo tipnovi dokumenti
            Dim nov_row As System.Data.DataRow
            ' Only "sq" yields different captions. "mk", "tr" and any other value, such as an
            ' empty string, add the same Cyrillic rows. With Option Compare Text, "SQ" also
            ' matches the "sq" branch.
            If _gjuha() = "mk" Then
                ' Indexes 0, 1 and 2 follow the SELECT column order. The third value copies the
                ' CONCAT "code - name" format, so the added rows look like query rows in the EMRI
                ' column.
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "000003"
                nov_row(1) = "Влезни трошоци - Фактури"
                nov_row(2) = "000003 - Влезни трошоци - Фактури"
                ibase.Tables(0).Rows.Add(nov_row)
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "002003"
                nov_row(1) = "Сторно Влезни трошоци - Фактури"
                nov_row(2) = "002003 - Сторно Влезни трошоци - Фактури"
                ibase.Tables(0).Rows.Add(nov_row)
            ElseIf _gjuha() = "sq" Then
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "000003"
                nov_row(1) = "Shpenzime - Fatura"
                nov_row(2) = "000003 - Shpenzime - Fatura"
                ibase.Tables(0).Rows.Add(nov_row)
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "002003"
                nov_row(1) = "Storno Shpenzime - Fatura"
                nov_row(2) = "002003 - Storno Shpenzime - Fatura"
                ibase.Tables(0).Rows.Add(nov_row)
            ElseIf _gjuha() = "tr" Then
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "000003"
                nov_row(1) = "Влезни трошоци - Фактури"
                nov_row(2) = "000003 - Влезни трошоци - Фактури"
                ibase.Tables(0).Rows.Add(nov_row)
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "002003"
                nov_row(1) = "Сторно Влезни трошоци - Фактури"
                nov_row(2) = "002003 - Сторно Влезни трошоци - Фактури"
                ibase.Tables(0).Rows.Add(nov_row)
            Else
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "000003"
                nov_row(1) = "Влезни трошоци - Фактури"
                nov_row(2) = "000003 - Влезни трошоци - Фактури"
                ibase.Tables(0).Rows.Add(nov_row)
                nov_row = ibase.Tables(0).NewRow
                nov_row(0) = "002003"
                nov_row(1) = "Сторно Влезни трошоци - Фактури"
                nov_row(2) = "002003 - Сторно Влезни трошоци - Фактури"
                ibase.Tables(0).Rows.Add(nov_row)
            End If
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' No IComboFilter is attached to this combo, unlike the other loaders, so its list is
        ' browsed without that filter.
        cmb_vrsta_Dok.DataSource = ibase
        cmb_vrsta_Dok.DataMember = ""
        cmb_vrsta_Dok.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_vrsta_Dok.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_vrsta_Dok.ValueMember = "Anal_konto"

        cmb_vrsta_Dok.DisplayMember = "EMRI"
        cmb_vrsta_Dok.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_vrsta_Dok.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_vrsta_Dok.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_vrsta_Dok.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_vrsta_Dok.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_vrsta_Dok.MaxDropDownItems = 20
        cmb_vrsta_Dok.DisplayLayout.Bands(0).Columns(0).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.None

    End Sub

    ''' <summary>
    ''' The value 0 lists accounts with prefixes 220, 1009 and 102. Any other value lists klient
    ''' rows instead. For example, a setting of 2 hides the Analitika combos in Fillimi_Formes yet
    ''' still switches this combo to klient.
    ''' </summary>
    Sub mbush_cmb_Dobavuvac()
        Dim str_sql As String
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            str_sql = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' OR konplan_anal.Anal_konto like '1009%' OR konplan_anal.Anal_konto like '102%'"
        Else
            ' The aliases give klient rows the names Anal_konto, Anal_Emri and EMRI, so the
            ' binding code below, which uses those names and hides columns by position, works for
            ' either source.
            str_sql = "  SELECT klient.Klient_Konto_Sub as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient; "
        End If

        Dim ibase = New System.Data.DataSet
        Try
            Dim conStr As String = My.Settings.DBConnStr
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ibase.Clear()

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(str_sql, conn)
            adapt.Fill(ibase, "TABELA")

            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_Dobavuvac.DataSource = ibase
        cmb_Dobavuvac.DataMember = ""
        cmb_Dobavuvac.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Dobavuvac.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Dobavuvac.ValueMember = "Anal_konto"

        cmb_Dobavuvac.DisplayMember = "EMRI"
        cmb_Dobavuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Dobavuvac.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Dobavuvac.MaxDropDownItems = 20


        Dim filter4 As IComboFilter
        filter4 = New IComboFilter(cmb_Dobavuvac, "EMRI")
    End Sub
    Sub mbush_cmb_Kamata()
        Dim qrestr As String
        qrestr = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '470%' OR konplan_anal.Anal_konto like '447%'"
        Dim ibase = New System.Data.DataSet
        Try
            Dim conStr As String = My.Settings.DBConnStr
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ibase.Clear()

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(qrestr, conn)
            adapt.Fill(ibase, "TABELA")

            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_Kamata.DataSource = ibase
        cmb_Kamata.DataMember = ""
        cmb_Kamata.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_Kamata.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        cmb_Kamata.ValueMember = "Anal_konto"

        cmb_Kamata.DisplayMember = "EMRI"
        cmb_Kamata.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        cmb_Kamata.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_Kamata.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_Kamata.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_Kamata.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_Kamata.MaxDropDownItems = 20


        Dim Anal_filter As IComboFilter
        Anal_filter = New IComboFilter(cmb_Kamata, "EMRI")
    End Sub

    ''' <summary>
    ''' Opens the partner form as a modal dialog in insert mode with fixed starting values. Once it
    ''' closes, whether or not a record was saved, the supplier combo is reloaded so a new entry can
    ''' be picked.
    ''' </summary>
    Private Sub btn_Dobavuvac_Click(sender As Object, e As EventArgs) Handles btn_Dobavuvac.Click
        Dim forma As New Mat_Kat_Kupuvac_Par
        forma.Lloj_Forme = "Insert"
        forma.t_zemja.Value = "DZ"
        forma.Par_KupDob = "D"
        forma.ShowDialog()
        mbush_cmb_Dobavuvac()
    End Sub

    ''' <summary>
    ''' Reloads only cmb_usluga after the dialog closes. A new 470 or 447 account also belongs in
    ''' cmb_Kamata, but it appears there only after mbush_cmb_Kamata runs again.
    ''' </summary>
    Private Sub btn_usluga_Click(sender As Object, e As EventArgs) Handles btn_usluga.Click
        Dim forma As New Mat_VlezniFak_NewKonto
        forma.ShowDialog()
        mbush_cmb_usluga()
    End Sub

    ''' <summary>
    ''' Uses the same account dialog as btn_usluga_Click but refreshes only cmb_Kamata. A new 4xx
    ''' account reaches cmb_usluga only on that combo's next reload.
    ''' </summary>
    Private Sub btn_Kamata_Click(sender As Object, e As EventArgs) Handles btn_Kamata.Click
        Dim forma As New Mat_VlezniFak_NewKonto
        forma.ShowDialog()
        mbush_cmb_Kamata()
    End Sub

    ''' <summary>
    ''' Turns Enter into Tab so the user can move from field to field with Enter. When btn_prodolzi
    ''' or btn_otkazi has focus, Enter is left alone so it activates the button.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If btn_prodolzi.Focused Or btn_otkazi.Focused Then
        Else


            If keyData = Keys.Enter Then

                SendKeys.Send("{Tab}")
                ' Returning True marks Enter as handled, so the focused control never receives the
                ' original Enter key.
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Produces the current local time as 14 digits in the form yyyyMMddHHmmss, on a 24-hour clock,
    ''' by removing the dashes, the space and the colons. Two calls within the same second return
    ''' the same string.
    ''' </summary>
    Function Krijo_FID() As String
        Dim fidbrojka As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        fidbrojka = fidbrojka.Replace("-", "")
        fidbrojka = fidbrojka.Replace(" ", "")
        fidbrojka = fidbrojka.Replace(":", "")
        Return fidbrojka
    End Function

    ''' <summary>
    ''' Returns one more than the highest stored Mat_FinDok_BrDok for the given document type, or 1
    ''' when that type has no rows. For example, if the top row holds 41, the result is 42.
    ''' </summary>
    Function Krijo_BrojDok(tipdok As String) As Integer
        Dim ibase = New System.Data.DataSet
        Dim strsql As String
        strsql = " SELECT mat_findok.Mat_FinDok_TipDok, mat_findok.Mat_FinDok_BrDok FROM mat_findok  WHERE mat_findok.Mat_FinDok_TipDok = @tipdok ORDER BY mat_findok.Mat_FinDok_BrDok DESC"
        Dim broj_dokum As Integer ' ja zema brojkata('dzvezdica') na dokumentot

        Try
            Dim conStr As String = My.Settings.DBConnStr
            Using conn As New MySqlConnection(conStr)
            conn.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            ibase.Clear()

            Dim adapt As MySqlDataAdapter
            adapt = New MySqlDataAdapter(strsql, conn)
            ' A Nothing type is sent as an empty string, so the query still runs and matches only
            ' rows whose type is empty.
            adapt.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            adapt.Fill(ibase, "TABELA")
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        ' Only the first row is read. Because the query sorts by BrDok descending, that row holds
        ' the maximum, and Item(1) is BrDok by its SELECT position.
        If ibase.Tables(0).Rows.Count > 0 Then
            'ja zema vistinskata vrednost za brojkata na dok
            broj_dokum = CInt(ibase.Tables(0).Rows(0).Item(1)) + 1
        Else
            broj_dokum = 1
        End If
        Return broj_dokum
    End Function
End Class
