' Fills the form's lookup combos from the account plan (konplan_anal) or the client table, and
' produces the next document number and a timestamp identifier. Each combo-filling routine builds
' its SQL text, fills a fresh DataSet through a MySqlDataAdapter on a connection opened and
' disposed inside Using, shows any error in a message box, and then binds the result to an
' UltraCombo. The binding takes the code as the value and the combined "code - name" text as the
' display. The button handlers open a child form modally and reload the matching combo once it
' closes. Option Compare Text makes string comparisons such as _gjuha() = "mk" ignore case.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class Mat_Vlezni_Priemnici_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the VAT amount and VAT base boxes read-only and drops them from the Tab order. They
    ''' still show their values, but neither a Tab nor the Enter-as-Tab handling in ProcessCmdKey
    ''' stops on them.
    ''' </summary>
    Sub Regullo_Formen_NeeDDV()

        '--- regullojme formen ne eDDV ,skrim komponentat per DDV---

        txt_Pren_DDV_5.ReadOnly = True : txt_Pren_DDV_5.TabStop = False
        txt_Pren_DDV_10.ReadOnly = True : txt_Pren_DDV_10.TabStop = False
        txt_Pren_DDV18.ReadOnly = True : txt_Pren_DDV18.TabStop = False

        txt_Nab_VredBezDDV.ReadOnly = True : txt_Nab_VredBezDDV.TabStop = False
        txt_Osn_5.ReadOnly = True : txt_Osn_5.TabStop = False
        txt_Osn_10.ReadOnly = True : txt_Osn_10.TabStop = False
        txt_Osn_18.ReadOnly = True : txt_Osn_18.TabStop = False


    End Sub

    Sub mbush_cmb_usluga()

        Dim ds As DataSet

        ' Each LIKE with a trailing % matches a code prefix. '3101' matches '310%' but '1310' does
        ' not, and '0%' takes every code that starts with zero.
        Dim sqlText As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '310%' or konplan_anal.Anal_konto like '0%' or konplan_anal.Anal_konto like '351%'   or konplan_anal.Anal_konto like '630%' "

        ds = New DataSet
        Try
            Using dbConn As New MySqlConnection(My.Settings.DBConnStr)

            dbConn.Open()
            Dim SQLcomm As New MySqlCommand
            ds.Clear()

            '---dbCommand---
            Dim ad As New MySqlDataAdapter(sqlText, dbConn)
            ad.Fill(ds, "TABELA")

            dbConn.Close()
            End Using


        Catch ex As Exception
            ' On failure the routine leaves before binding, so the combo keeps whatever data
            ' source it had before.
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        With cmb_usluga
            ' Columns are indexed in SELECT order: 0 is the code, 1 is the name and 2 is EMRI.
            ' Hiding 0 and 1 leaves only the combined text visible, while ValueMember still
            ' returns the bare code.
            .DataSource = ds
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_usluga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With


    End Sub

    Sub mbush_cmb_Vrstadok()

        Dim ds As New DataSet : ds.Clear()

        ' Only codes beginning with 500000 are loaded; the extra entry below is added to these.
        Dim sqlText As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto LIKE '500000%' "

        Try
            Using dbConn As New MySqlConnection(My.Settings.DBConnStr)

            dbConn.Open()
            Dim SQLcomm As New MySqlCommand

            '---dbCommand---
            Dim ad As New MySqlDataAdapter(sqlText, dbConn)
            ad.Fill(ds, "TABELA")


            'insert here
            Dim dr As DataRow

            ' Adds a row with code "000005" that is not read from the table, so it must be added
            ' before binding. Only the label depends on the language: "sq" gets the Albanian text
            ' and every other value gets the Macedonian one. Because of Option Compare Text, "MK"
            ' or "Sq" match as well.
            If _gjuha() = "mk" Then
                dr = ds.Tables(0).NewRow
                dr(0) = "000005"
                dr(1) = "Приемници"
                dr(2) = "000005 - Приемници"
                ds.Tables(0).Rows.Add(dr)
            ElseIf _gjuha() = "sq" Then
                dr = ds.Tables(0).NewRow
                dr(0) = "000005"
                dr(1) = "Fletpranime"
                dr(2) = "000005 - Fletpranime"
                ds.Tables(0).Rows.Add(dr)
            ElseIf _gjuha() = "tr" Then
                dr = ds.Tables(0).NewRow
                dr(0) = "000005"
                dr(1) = "Приемници"
                dr(2) = "000005 - Приемници"
                ds.Tables(0).Rows.Add(dr)
            Else
                dr = ds.Tables(0).NewRow
                dr(0) = "000005"
                dr(1) = "Приемници"
                dr(2) = "000005 - Приемници"
                ds.Tables(0).Rows.Add(dr)
            End If

            ' If the query throws, the catch exits before this synthetic row is added or the combo
            ' is bound.
            dbConn.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        With cmb_vrsta_Dok
            .DataSource = ds
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_vrsta_Dok.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20
            'sort by ID  000005 values
            .DisplayLayout.Bands(0).Columns(0).SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Ascending
        End With


    End Sub


    ''' <summary>
    ''' Returns one more than the highest Mat_FinDok_BrDok stored for this document type, where
    ''' Mat_FinDok_KontoPr2 equals prmes. A stored maximum of 41 gives 42. When NotNull with
    ''' fallback 0 yields 0, as it does for a MAX taken over no matching rows, numbering starts at
    ''' 1.
    ''' </summary>
    Function Krijo_BrojDok(ByVal tipdok As String, ByVal prmes As String) As Integer
        'brojac 2
        Dim sqltext As String

        sqltext = " SELECT MAX(mat_findok.Mat_FinDok_BrDok) FROM mat_findok " & _
                    " WHERE mat_findok.Mat_FinDok_TipDok = @tipdok AND mat_findok.Mat_FinDok_KontoPr2 = @prmes ;"

        Dim ds As New DataSet

        Try
            Using dbConn As New MySqlConnection(My.Settings.DBConnStr)

            dbConn.Open()
            Dim SQLcomm As New MySqlCommand
            ds.Clear()

            '---dbCommand---
            Dim ad As New MySqlDataAdapter(sqltext, dbConn)
            ' Both values are passed as parameters, so the caller's strings are never concatenated
            ' into the SQL.
            ad.SelectCommand.Parameters.AddWithValue("@tipdok", tipdok)
            ad.SelectCommand.Parameters.AddWithValue("@prmes", prmes)
            ad.Fill(ds, "TABELA")
            dbConn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        If NotNull(ds.Tables(0).Rows(0)(0), 0) = 0 Then
            Krijo_BrojDok = 1 'hasht e zbrazet
        Else
            Krijo_BrojDok = CType(ds.Tables(0).Rows(0)(0), Integer) + 1
        End If

    End Function

    Sub mbush_cmb_Dobavuvac()

        Dim ds As DataSet

        Dim sqlText As String

        ' A Prg_Fin_Subanalitika setting of 0 lists accounts under 220, 1009 and 102. Any other
        ' value lists clients instead. Their columns are aliased to Anal_konto and Anal_Emri so
        ' that the binding code below works unchanged for both sources.
        If My.Settings.Prg_Fin_Subanalitika = 0 Then


            '--sql pa pergjithesim---

            sqlText = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' OR konplan_anal.Anal_konto like '1009%' OR konplan_anal.Anal_konto like '102%'"

        Else
            '-- bej verzionin me subanalitike

            sqlText = "  SELECT klient.Klient_Konto_Sub as Anal_konto,  klient.Klient_Emri as Anal_Emri, CONCAT(klient.Klient_Konto_Sub, ' - ',klient.Klient_Emri) as EMRI FROM klient"


        End If


        ds = New DataSet
        Try
            Using dbConn As New MySqlConnection(My.Settings.DBConnStr)

            dbConn.Open()
            Dim SQLcomm As New MySqlCommand
            ds.Clear()

            '---dbCommand---
            Dim ad As New MySqlDataAdapter(sqlText, dbConn)
            ad.Fill(ds, "TABELA")
            dbConn.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        With cmb_Dobavuvac
            .DataSource = ds
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_Dobavuvac.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20


        End With


        'Load Combo Filter  by 'EMRI'
        Dim FilterCombo As New IComboFilter(cmb_Dobavuvac, "EMRI")


    End Sub

    Sub mbush_cmb_Analitika()

        Dim ds As DataSet

        ' Only the 220 accounts are loaded, a subset of what the non-subanalytic branch of
        ' mbush_cmb_Dobavuvac loads.
        Dim sqlText As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '220%' "


        ds = New DataSet
        Try
            Using dbConn As New MySqlConnection(My.Settings.DBConnStr)

            dbConn.Open()
            Dim SQLcomm As New MySqlCommand
            ds.Clear()

            '---dbCommand---
            Dim ad As New MySqlDataAdapter(sqlText, dbConn)
            ad.Fill(ds, "TABELA")
            dbConn.Close()
            End Using


        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try


        With cmb_Analitika
            .DataSource = ds
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_Analitika.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20


        End With


        'Load Combo Filter  by 'EMRI'
        Dim FilterCombo As New IComboFilter(cmb_Analitika, "EMRI")


    End Sub
    Sub mbush_cmb_Kamata()

        Dim ds As DataSet

        ' Accounts under 470 or 447 are offered.
        Dim sqlText As String = " SELECT konplan_anal.Anal_konto, konplan_anal.Anal_Emri, CONCAT(konplan_anal.Anal_konto, ' - ',konplan_anal.Anal_Emri) as EMRI FROM konplan_anal WHERE  konplan_anal.Anal_konto like '470%' OR konplan_anal.Anal_konto like '447%'"


        ds = New DataSet
        Try
            Using dbConn As New MySqlConnection(My.Settings.DBConnStr)

            dbConn.Open()
            Dim SQLcomm As New MySqlCommand
            ds.Clear()

            '---dbCommand---
            Dim ad As New MySqlDataAdapter(sqlText, dbConn)
            ad.Fill(ds, "TABELA")
            dbConn.Close()
            End Using

        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        With cmb_Kamata
            .DataSource = ds
            .DataMember = ""
            .DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
            .DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
            .ValueMember = "Anal_konto"
            .DisplayMember = "EMRI"
            cmb_Kamata.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
            .DisplayLayout.Bands(0).Columns(0).Hidden = True
            .DisplayLayout.Bands(0).Columns(1).Hidden = True
            .DisplayLayout.Bands(0).Columns(2).Width = 450
            .DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
            .MaxDropDownItems = 20

        End With

    End Sub

    ''' <summary>
    ''' Opens the partner form in insert mode, with "DZ" set as both the country value and
    ''' Par_KupDob. ShowDialog blocks until that form closes. The supplier combo is then refilled so
    ''' a newly saved record can be picked; the refill happens however the dialog was closed.
    ''' </summary>
    Private Sub btn_Dobavuvac_Click(sender As System.Object, e As System.EventArgs) Handles btn_Dobavuvac.Click

        Dim frmbDobavuvacPar As New Mat_Kat_Kupuvac_Par
        frmbDobavuvacPar.Lloj_Forme = "Insert"
        frmbDobavuvacPar.t_zemja.Value = "DZ"
        frmbDobavuvacPar.Par_KupDob = "DZ"

        frmbDobavuvacPar.ShowDialog()
        mbush_cmb_Dobavuvac()


    End Sub

    ''' <summary>
    ''' Follows the same pattern for the service combo: it inserts through Mat_Kat_OrgEdinica_Par,
    ''' then reloads mbush_cmb_usluga.
    ''' </summary>
    Private Sub btn_usluga_Click(sender As System.Object, e As System.EventArgs)

        Dim frmb_usluga As New Mat_Kat_OrgEdinica_Par
        frmb_usluga.Lloj_Forme = "Insert"

        frmb_usluga.ShowDialog()
        mbush_cmb_usluga()


    End Sub

    Private Sub btn_Kamata_Click(sender As System.Object, e As System.EventArgs) Handles btn_Kamata.Click
        ' This local btn_Kamata is a Fin_NewLook_Konto_new form, and within this handler it hides
        ' the form's button of the same name. After it closes, the interest account combo is
        ' reloaded.
        Dim btn_Kamata As New Fin_NewLook_Konto_new

        btn_Kamata.ShowDialog()
        mbush_cmb_Kamata()

    End Sub
    ''' <summary>
    ''' Turns Enter into Tab so the user can step through the fields with Enter. When btn_prodolzi
    ''' or btn_otkazi has focus, Enter is not converted. Return True marks the converted key as
    ''' handled so the Enter itself goes no further.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean

        If btn_prodolzi.Focused = True Or btn_otkazi.Focused = True Then

        ElseIf keyData = Keys.Enter Then

            SendKeys.Send("{Tab}")
            Return True
        End If

    End Function

    ''' <summary>
    ''' Builds a 14-digit yyyyMMddHHmmss string from the local clock by stripping the separators; a
    ''' time of 14:07:09, for example, contributes "140709". Resolution is one second, so calls made
    ''' within the same second return equal values.
    ''' </summary>
    Function Krijo_FID() As String


        Dim FID As String = Now.ToString("yyyy-MM-dd HH:mm:ss")
        FID = FID.Replace("-", "")
        FID = FID.Replace(" ", "")
        FID = FID.Replace(":", "")

        Return FID

    End Function

End Class
