' Supports an outgoing-invoice entry form: it fills the account drop-down, opens entry dialogs for
' sales points and customers, works out the next document number and prepares the form when it
' loads. Krijo_BrojDok and Krijo_BrojDok_Prodmesto run the same logic: they read the highest
' stored number for a document type and sales point and add one. For types 663550 and 663552 they
' read mat_findok_out; for all other types they read mat_stavki_isprat_out.
Option Compare Text
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient

Partial Public Class Mat_Izlezni_Fakturi_Par
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the sales-point combo value as it stood once the Load handler had finished its setup
    ''' calls.
    ''' </summary>
    Private pr1 As String
    Public Sub mbush_cmb_Analitika()
        ' Lists only analytic accounts whose code begins with 120, with the highest code first,
        ' and builds a "code - name" column to show in the combo.
        Dim sSQL As String = " SELECT " &
                "konplan_anal.Anal_konto, " &
                "konplan_anal.Anal_Emri, " &
                "CONCAT( konplan_anal.Anal_konto, ' - ', konplan_anal.Anal_Emri ) AS EMRI " &
                                "FROM " &
                                     "konplan_anal " &
                                     "WHERE konplan_anal.Anal_konto LIKE '120%' ORDER BY konplan_anal.Anal_konto DESC "
        Dim ds As New DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            'Open connection 
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand()
            'Creating DataSet "ds" and filling it with data.
            ds.Clear()
            Dim da As New MySqlDataAdapter(sSQL, conn)
            da.Fill(ds, ("TABELA"))
            conn.Close()
            End Using
        Catch ex As Exception
            ' If the query fails, the message is shown and the method returns before binding, so
            ' the combo keeps whatever data it had.
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        cmb_analitika.DataSource = ds
        cmb_analitika.DataMember = ""
        cmb_analitika.DisplayLayout.ViewStyle = ViewStyle.SingleBand
        cmb_analitika.DisplayLayout.Bands(0).RowLayoutStyle = RowLayoutStyle.ColumnLayout

        cmb_analitika.ValueMember = "Anal_konto"
        cmb_analitika.DisplayMember = "EMRI"
        cmb_analitika.DisplayStyle = EmbeddableElementDisplayStyle.Default

        ' The first two columns (code and name) are hidden, so only the joined EMRI text shows in
        ' the list. The code stays reachable as the value through ValueMember.
        cmb_analitika.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_analitika.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_analitika.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_analitika.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"
        cmb_analitika.MaxDropDownItems = 20
        Dim myUltraComboEditor As IComboFilter

        myUltraComboEditor = New IComboFilter(cmb_analitika, "EMRI")
    End Sub
    Private Sub btn_ProdMesto_Click(sender As Object, e As EventArgs) Handles btn_ProdMesto.Click
        Dim frm As New Mat_Kat_OrgEdinica_Par
        frm.Lloj_Forme = "Insert"
        ' ShowDialog blocks, so the combo is refilled only after the dialog closes, and any newly
        ' inserted sales point can then be picked.
        frm.ShowDialog()
        mbush_cmb_ProdMesto()
    End Sub
    Private Sub btn_Kupuvac_Click(sender As Object, e As EventArgs) Handles btn_Kupuvac.Click
        Dim frm As New Mat_Kat_Kupuvac_Par
        frm.Lloj_Forme = "Insert"
        ' Both fields are preset to "D" before the modal dialog opens, so the new record starts
        ' with these values.
        frm.t_zemja.Value = "D"
        frm.Par_KupDob = "D"
        frm.ShowDialog()
        mbush_cmb_Kupuvac()
    End Sub
    Public Function Krijo_BrojDok(ByVal tipdok As String, ByVal prodmesto As String) As Integer
        Dim e As String
        ' Under Option Compare Text, comparing a String to Nothing is also true for an empty
        ' string. So a blank sales point takes the same branch as Nothing and matches stored rows
        ' where the sales point is NULL or ''.
        If tipdok = "663550" Or tipdok = "663552" Then
            If prodmesto = Nothing Then
                e = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND ( Mat_FinDok_Out_ProdMesto is  NULL OR Mat_FinDok_Out_ProdMesto = ''); "
            Else
                ' LIKE with a value that has no wildcard acts as an exact match. A value holding %
                ' or _ would match several sales points.
                e = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND Mat_FinDok_Out_ProdMesto like @prodmesto;"
            End If

        Else
            If prodmesto = Nothing Then
                e = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok " &
                              "FROM mat_stavki_isprat_out " &
                              "WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  " &
                              "mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmesto ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"

            Else
                e = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok " &
                              "FROM mat_stavki_isprat_out " &
                              "WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  " &
                              "mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmesto ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
            End If
        End If
        Dim ds As New DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            'Open connection 
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand()
            'Creating DataSet "ds" and filling it with data.
            ds.Clear()
            Dim da As New MySqlDataAdapter(e, conn)
            ' A Nothing argument is sent as an empty string, so both parameters always have a
            ' value even when the query text uses only one of them.
            da.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da.SelectCommand.Parameters.AddWithValue("@prodmesto", If(prodmesto, ""))
            da.Fill(ds, ("TABELA"))
            conn.Close()
            End Using
        Catch ex As Exception
            ' The error is shown and then rethrown, so the caller still gets the exception and no
            ' number is returned.
            MsgBox(ex.ToString)
            Throw
        End Try
        ' MAX returns one row even when nothing matches, with NULL in it. NotNull is given 0 as
        ' the fallback for that case, which yields 1. Example: if the highest stored number is 41,
        ' the result is 42. For the other branch, the first row is the largest number, because the
        ' rows are sorted in descending order.
        If ds.Tables(0).Rows.Count > 0 Then
            Krijo_BrojDok = NotNull(ds.Tables(0).Rows(0).Item(0), 0) + 1
        Else
            ' Reached only by the row-list query when no item rows exist for the type and sales
            ' point, so numbering starts at 1.
            Krijo_BrojDok = 1
        End If
    End Function
    ''' <summary>
    ''' Gives the same result as Krijo_BrojDok for the same inputs: the queries, parameters, error
    ''' handling and the +1 rule are the same.
    ''' </summary>
    Public Function Krijo_BrojDok_Prodmesto(ByVal tipdok As String, ByVal prodmesto As String) As Integer
        Dim e As String
        If tipdok = "663550" Or tipdok = "663552" Then
            If prodmesto = Nothing Then
                e = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND ( Mat_FinDok_Out_ProdMesto is  NULL OR Mat_FinDok_Out_ProdMesto = ''); "
            Else
                e = "SELECT MAX(mat_findok_out.Mat_FinDok_Out_BrDok) FROM mat_findok_out WHERE mat_findok_out.Mat_FinFok_Out_TipDok = @tipdok AND Mat_FinDok_Out_ProdMesto like @prodmesto;"
            End If

        Else
            If prodmesto = Nothing Then
                e = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok " &
                              "FROM mat_stavki_isprat_out " &
                              "WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  " &
                              "mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmesto ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"

            Else
                e = "SELECT mat_stavki_isprat_out.Mat_Isprat_Out_BrDok " &
                              "FROM mat_stavki_isprat_out " &
                              "WHERE mat_stavki_isprat_out.Mat_Isprat_Out_TipDok = @tipdok AND  " &
                              "mat_stavki_isprat_out.Mat_Isprat_Out_ProdMesto = @prodmesto ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_BrDok DESC"
            End If
        End If
        Dim ds As New DataSet
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            'Open connection 
            conn.Open()
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand()
            'Creating DataSet "ds" and filling it with data.
            ds.Clear()
            Dim da As New MySqlDataAdapter(e, conn)
            da.SelectCommand.Parameters.AddWithValue("@tipdok", If(tipdok, ""))
            da.SelectCommand.Parameters.AddWithValue("@prodmesto", If(prodmesto, ""))
            da.Fill(ds, ("TABELA"))
            conn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Throw
        End Try
        If ds.Tables(0).Rows.Count > 0 Then
            Krijo_BrojDok_Prodmesto = NotNull(ds.Tables(0).Rows(0).Item(0), 0) + 1
        Else
            Krijo_BrojDok_Prodmesto = 1
        End If
    End Function

    Private Sub Mat_Izlezni_Fakturi_Par_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' Both edit-mode routines get Par_OldFID with 0, first the header routine and then the
        ' items routine.
        Call _MatFinDok_OUT_Edit_mode(Par_OldFID, 0)
        Call _MatStavki_OUT_Edit_mode(Par_OldFID, 0)
    End Sub


    Private Sub Mat_Izlezni_Fakturi_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the current font family but takes the size from the program setting.
        Me.Font = New Drawing.Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))
        cmb_data.Value = Now.Date

        Call load_Fillimi()
        Call add_Data_Dite()
        ' Read after load_Fillimi and add_Data_Dite, so it holds the sales point as those calls
        ' left it, not the designer default.
        pr1 = cmb_ProdMesto.Value
        cmb_ProdMesto.Focus()
        cmb_ProdMesto.Select()
    End Sub

End Class
