' Par_llojformeProiz, which the caller sets before the form is shown, picks the mode. TipDok
' derives the document kind from it, and the listing, the next-number lookup and the choice of
' items form all go through TipDok, so one form serves both kinds. Load fills the unit combo,
' hides the partner fields and lists the documents, and the list is read again after each items
' form closes. The grid is bound to a DataTable whose column aliases are the names the edit
' handler uses to read a document back.
Option Compare Text
Imports MySql.Data.MySqlClient

''' <summary>
''' Lists the production calculations that MatEX__Proizvod_Presm_Stavki saves in mat_stavki_in, one row per document:
''' Par_llojformeProiz "Normativ" (by normative, kind 633001) or "Kolicina" (by quantity, kind 633010, entered in
''' MatEX__Proizvod_Presm_Stavki_Kolicina); opens that form for a new one (the organisational unit and date
''' chosen above, the next number) or for the chosen one. Production names no partner: its lines carry the
''' organisational unit as their account.
''' </summary>
Partial Public Class MatEX__Proizvod_Presm_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This must be set before Load runs, since Load already lists by TipDok. Any value other than
    ''' Kolicina, Nothing included, behaves as the normative mode.
    ''' </summary>
    Public Property Par_llojformeProiz As String

    ''' <summary>The document kind of the mode: 633010 for "Kolicina", 633001 otherwise.</summary>
    Friend Function TipDok() As String
        If Par_llojformeProiz = "Kolicina" Then Return "633010"
        Return "633001"
    End Function

    Private Sub MatEX__Proizvod_Presm_Browse_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The query names its columns ID and EMRI, the names Mbush_Combo binds by.
        Mbush_Combo(cmb_OrgEd, "SELECT NjesiaPune_Konto AS ID, CONCAT(NjesiaPune_Konto, ' - ', NjesiaPune_Emri) AS EMRI FROM njesia_pune ORDER BY NjesiaPune_Konto")
        ' Production names no partner: the lines carry the organisational unit as their account (Mat_ST_IN_Dobavuvac).
        lbl_Partner.Visible = False
        cmb_Partner.Visible = False
        dtp_Datum.Value = Now.Date
        Mbush()
    End Sub

    Private Sub Mbush_Combo(ByVal cmb As ComboBox, ByVal sql As String)
        Dim DT As New DataTable
        Try
            ' The adapter opens and closes its own connection from the connection string.
            Dim DA As New MySqlDataAdapter(sql, My.Settings.DBConnStr)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        cmb.DataSource = DT
        cmb.ValueMember = "ID"
        cmb.DisplayMember = "EMRI"
        ' Index -1 leaves nothing chosen, so SelectedValue stays Nothing until a unit is picked,
        ' which btn_Nov_Click checks. After a failed query the empty table is bound the same way.
        cmb.SelectedIndex = -1
    End Sub

    ''' <summary>Lists the saved documents, one row per document (FID and number).</summary>
    Friend Sub Mbush()
        Dim DT As New DataTable
        Try
            ' Grouping by FID and number gives one row per document: Ставки counts its lines and
            ' Износ sums their amounts with VAT, so lines of 10, 20 and 30 give 3 and 60. The
            ' aliases become the grid's column names, which btn_Izmeni_Click reads by name, so
            ' renaming an alias changes what editing finds.
            Dim Cmd As New MySqlCommand("SELECT Mat_ST_IN_Pr1 AS ОЕ, Mat_ST_IN_Datum AS Датум, Mat_ST_IN_BrDok AS Број, Mat_ST_IN_Dobavuvac AS Конто, Mat_ST_IN_BrFaktura AS Документ, COUNT(*) AS Ставки, SUM(Mat_ST_IN_KIznosSoDDV) AS Износ, Mat_ST_IN_FID AS FID FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = @TipDok GROUP BY Mat_ST_IN_FID, Mat_ST_IN_BrDok ORDER BY Mat_ST_IN_Datum DESC, Mat_ST_IN_BrDok DESC", New MySqlConnection(My.Settings.DBConnStr))
            Cmd.Parameters.AddWithValue("@TipDok", TipDok())
            Dim DA As New MySqlDataAdapter(Cmd)
            DA.Fill(DT)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
        End Try
        ' After an error the empty table is bound, which clears the grid.
        DG.DataSource = DT
    End Sub

    ''' <summary>The next document number: one past the highest of this document kind.</summary>
    Friend Function Sleden_BrDok() As Integer
        Try
            ' MAX runs over every document of the kind, with no split by unit or year: a highest
            ' number of 41 gives 42.
            Dim Cmd As New MySqlCommand("SELECT MAX(Mat_ST_IN_BrDok) FROM mat_stavki_in WHERE Mat_ST_IN_TipDok = @TipDok", New MySqlConnection(My.Settings.DBConnStr))
            Cmd.Parameters.AddWithValue("@TipDok", TipDok())
            Cmd.Connection.Open()
            Dim Br As Object = Cmd.ExecuteScalar()
            Cmd.Connection.Close()
            ' MAX over no rows returns NULL, so the first document of a kind gets 1.
            If IsDBNull(Br) OrElse Br Is Nothing Then Return 1
            Return CInt(Br) + 1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            ' After an error the number given is 1.
            Return 1
        End Try
    End Function

    Private Sub btn_Nov_Click(sender As Object, e As EventArgs) Handles btn_Nov.Click
        If cmb_OrgEd.SelectedValue Is Nothing Then
            MsgBox("Ве молиме одберете организациона единица.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim OrgEd As String = cmb_OrgEd.SelectedValue.ToString
        Dim Datum As Date = dtp_Datum.Value.Date
        ' The quantity form gets no partner, while the normative form gets the unit as its partner
        ' account and empty invoice and service values.
        If Par_llojformeProiz = "Kolicina" Then
            Dim frmK As New MatEX__Proizvod_Presm_Stavki_Kolicina
            frmK.llojforme = "Insert"
            frmK.TipDok = TipDok()
            frmK.Pr1 = OrgEd
            frmK.Datanal = Datum
            ' The number is taken here, at the moment the form opens.
            frmK.BrDok = Sleden_BrDok()
            frmK.ShowDialog()
        Else
            Dim frm As New MatEX__Proizvod_Presm_Stavki
            frm.llojforme = "Insert"
            frm.TipDok = TipDok()
            frm.Pr1 = OrgEd
            frm.dobavuvac = OrgEd
            frm.Datanal = Datum
            frm.BrDok = Sleden_BrDok()
            frm.FakturaBr = ""
            frm.Usluga = ""
            frm.ShowDialog()
        End If
        Mbush()
    End Sub

    Private Sub btn_Izmeni_Click(sender As Object, e As EventArgs) Handles btn_Izmeni.Click
        If DG.CurrentRow Is Nothing Then
            MsgBox("Ве молиме одберете документ.", MsgBoxStyle.Exclamation, "ВНИМАНИЕ !!!!!")
            Exit Sub
        End If
        Dim R As DataGridViewRow = DG.CurrentRow
        If Par_llojformeProiz = "Kolicina" Then
            Dim frmK As New MatEX__Proizvod_Presm_Stavki_Kolicina
            frmK.llojforme = "Update"
            frmK.TipDok = TipDok()
            frmK.Par_Old_FID = R.Cells("FID").Value.ToString
            ' CInt and CDate convert the grid values back to the types the items forms take.
            frmK.BrDok = CInt(R.Cells("Број").Value)
            frmK.Pr1 = R.Cells("ОЕ").Value.ToString
            frmK.Datanal = CDate(R.Cells("Датум").Value)
            frmK.ShowDialog()
            Mbush()
            Exit Sub
        End If
        Dim frm As New MatEX__Proizvod_Presm_Stavki
        frm.llojforme = "Update"
        frm.TipDok = TipDok()
        frm.Par_Old_FID = R.Cells("FID").Value.ToString
        frm.BrDok = CInt(R.Cells("Број").Value)
        frm.Pr1 = R.Cells("ОЕ").Value.ToString
        ' In the normative mode the saved account and document text go back as well, which the
        ' quantity branch above does not pass.
        frm.dobavuvac = R.Cells("Конто").Value.ToString
        frm.Datanal = CDate(R.Cells("Датум").Value)
        frm.FakturaBr = R.Cells("Документ").Value.ToString
        frm.ShowDialog()
        Mbush()
    End Sub

    Private Sub DG_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellDoubleClick
        ' A double-click on the header row has RowIndex -1 and is ignored, while a data row goes
        ' through the edit button's own checks via PerformClick.
        If e.RowIndex >= 0 Then btn_Izmeni.PerformClick()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub
End Class
