' Loads the entry rows of one order, identified by number and type, into the grid DG, and fills
' the header fields and the debit and credit totals. The source depends on Par_LlojForme. "Update"
' runs a MySQL query over fin_stav joined to konplan_anal, "Datatable" copies a DataTable passed
' in, and "insert" and "Mat" use other helpers. The caller must set the Par_ properties before
' showing the form, because Load reads them. In "Update" mode, Load calls _Fin_Stav_Edit_mode with
' 1 and FormClosing calls it with 0, unless _Edit_Mode was set to 2. Option Compare Text makes
' string comparisons here ignore case, including the Select Case on Par_LlojForme.
Option Compare Text

Partial Public Class Fin_NewLook_Stavki
    Inherits System.Windows.Forms.Form

    Dim _Par_LlojForme As String
    Dim _Par_OldFID As String
    Dim _Par_BrNalog As Integer
    Dim _Par_TipNalog As Integer
    Dim _Par_NalogData As DateTime
    ''' <summary>
    ''' Both are set only by fillimi_i_formes_datatable, from columns 8 and 10 of the table's first
    ''' row.
    ''' </summary>
    Dim _DT_Old_FID As String
    Dim _DT_New_FID As String
    ''' <summary>
    ''' Holds txt_Datum's value as it stood right after the grid was loaded in "Update" and "Mat"
    ''' modes.
    ''' </summary>
    Dim Old_Datum As Date
    ''' <summary>
    ''' Set to 2 in Load when _Fin_Stav_Edit_mode_Chek returns 1; FormClosing then skips its reset
    ''' call. Otherwise it stays 0.
    ''' </summary>
    Dim _Edit_Mode As Integer

    ''' <summary>
    ''' The Par_ properties are plain backing-field wrappers. Load reads them, so they must be
    ''' assigned before the form is shown. Par_BrNalog and Par_TipNalog key both the "Update" query
    ''' and the edit-mode calls.
    ''' </summary>
    Public Property Par_NalogData() As DateTime
        Get
            Return Me._Par_NalogData
        End Get
        Set(value As DateTime)
            Me._Par_NalogData = value
        End Set
    End Property
    Public Property Par_TipNalog() As Integer
        Get
            Return Me._Par_TipNalog
        End Get
        Set(value As Integer)
            Me._Par_TipNalog = value
        End Set
    End Property
    Public Property Par_BrNalog() As Integer
        Get
            Return Me._Par_BrNalog
        End Get
        Set(value As Integer)
            Me._Par_BrNalog = value
        End Set
    End Property
    Public Property Par_OldFID() As String
        Get
            Return Me._Par_OldFID
        End Get
        Set(value As String)
            Me._Par_OldFID = value
        End Set
    End Property
    ''' <summary>
    ''' Matched against "insert", "Update", "Mat" and "Datatable". Any other value leaves the grid
    ''' unfilled, and Load only applies the column-visibility step.
    ''' </summary>
    Public Property Par_LlojForme() As String
        Get
            Return Me._Par_LlojForme
        End Get
        Set(value As String)
            Me._Par_LlojForme = value
        End Set
    End Property


    Private Sub UltraButton5_Click(sender As Object, e As EventArgs) Handles UltraButton5.Click
        DILEXIT()
    End Sub
    ''' <summary>
    ''' Asks the user to confirm in the language returned by _gjuha(). "mk", "sq" and "tr" each have
    ''' their own text, and any other value falls back to the "mk" text.
    ''' </summary>
    Sub DILEXIT()
        Dim Buttoni As Byte = 0

        If _gjuha() = "mk" Then
            Dim result As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Buttoni = 1
            Else
                Buttoni = 0
            End If

        ElseIf _gjuha() = "sq" Then
            Dim result As DialogResult = MessageBox.Show("Jeni të sigurtë se dëshironi të dilni nga kjo dritare ? ", "KUJDES !!!!", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Buttoni = 1
            Else
                Buttoni = 0
            End If

        ElseIf _gjuha() = "tr" Then
            Dim result As DialogResult = MessageBox.Show("Verileri kaydetmeden çıkış yapmak istediğinizden emin misiniz??", "DIKKAT !!!!", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Buttoni = 1
            Else
                Buttoni = 0
            End If
        Else
            Dim result As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците ? ", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)
            If result = DialogResult.Yes Then
                Buttoni = 1
            Else
                Buttoni = 0
            End If
        End If

        ' Buttoni is 1 only after a Yes. The global _Global_Nalog_STOP is set before Close, so it
        ' is already 1 when FormClosing and the caller run. On No, nothing happens and the form
        ' stays open.
        Select Case Buttoni
            Case 1
                _Global_Nalog_STOP = 1

                Me.Close()
            Case 0

        End Select
    End Sub
    Private Sub Fin_NewLook_Stavki_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Select Case Par_LlojForme
            Case "Update"
                ' Only "Update" mode needs this. Both header boxes must hold numbers, which
                ' fillimi_i_Formes_update fills from the order number and type.
                If IsNumeric(txt_nalogbr.Text) And IsNumeric(txt_tipNalog.Text) Then
                    ' Skipped when Load found the order in edit mode 2, that is, when the check
                    ' returned 1.
                    If _Edit_Mode <> 2 Then
                        _Fin_Stav_Edit_mode(Par_BrNalog, Par_TipNalog, 0)
                    End If

                End If
        End Select
    End Sub
    Private Sub Fin_NewLook_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the current font family but applies the size stored in the settings.
        Me.Font = New Font(Me.Font.FontFamily, My.Settings.Prg_MadhsiaFont)
        ' A setting of "7" or "8" sets that maximum input length on Column10. "6" and any other
        ' value keep the designer's limit.
        If My.Settings.Firma_AnalitikaBrKAr = "6" Then

        ElseIf My.Settings.Firma_AnalitikaBrKAr = "7" Then
            Column10.MaxInputLength = 7
        ElseIf My.Settings.Firma_AnalitikaBrKAr = "8" Then
            Column10.MaxInputLength = 8
        End If
        Select Case Par_LlojForme
            Case "insert"
                fillimi_i_Formes()
            Case "Update"

                ' When the check returns 1, saving and printing are hidden and disabled, but the
                ' rows are still loaded for viewing.
                If _Fin_Stav_Edit_mode_Chek(Par_BrNalog, Par_TipNalog) = 1 Then
                    _Edit_Mode = 2
                    btn_Snimi.Visible = False
                    btn_Snimi.Enabled = False
                    btn_print.Visible = False
                    btn_print.Enabled = False

                End If

                fillimi_i_Formes_update(Par_BrNalog, Par_TipNalog)

                Old_Datum = txt_Datum.Value
                ' shum(5) and shum(4) are read from grid columns 5 and 4. In this mode those
                ' columns hold Fin_Stav_Pobaruva and Fin_Stav_Dolzi.
                txt_pobaruva.Value = shum(5)
                txt_dolzi.Value = shum(4)
                ' If Par_OldFID is empty or Nothing, nothing is highlighted. Otherwise every row
                ' whose column 6 (Fin_Stav_pershkrim) equals it turns light pink.
                If Par_OldFID = "" Or Par_OldFID = Nothing Then
                Else
                    For i = 0 To (DG.Rows.Count - 1)
                        If Par_OldFID = DG.Item(6, i).Value Then
                            DG.Rows(i).DefaultCellStyle.BackColor = Color.LightPink
                        End If
                    Next
                End If
                _Fin_Stav_Edit_mode(Par_BrNalog, Par_TipNalog, 1)
            Case "Mat"
                fillimi_i_Formes_MAT(Par_OldFID)
                Old_Datum = txt_Datum.Value
                txt_pobaruva.Value = shum(5)
                txt_dolzi.Value = shum(4)
            Case "Datatable"
                ' Any nonzero setting shows the sub-analytic code column at display position 3,
                ' together with its label and name box.
                If My.Settings.Prg_Fin_Subanalitika <> 0 Then
                    DG.Columns(8).Visible = True
                    DG.Columns(8).DisplayIndex = 3
                    lbl_Sub.Visible = True
                    txt_subanalEmri.Visible = True
                End If

                fillimi_i_formes_datatable(dt_nalog_Fin_Mat)
                Old_Datum = "01.06.2022"
                ' Numbers the first row 1 and puts the selection on its second cell.
                DG.Rows(0).Cells(0).Value = 1
                DG.Rows(0).Cells(1).Selected = True
                txt_pobaruva.Value = shum(5)
                txt_dolzi.Value = shum(4)
        End Select
        ' Columns 11 to 15 hold the currency-date, currency, rate and currency debit and credit
        ' values. Order type "200" shows all five; every other type shows only column 11.
        If txt_tipNalog.Text = "200" Then
            DG.Columns(11).Visible = True
            DG.Columns(12).Visible = True
            DG.Columns(13).Visible = True
            DG.Columns(14).Visible = True
            DG.Columns(15).Visible = True
        Else

            DG.Columns(11).Visible = True
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(15).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reads the rows of order brnali of type nalogtipi in Fin_Stav_Nr_rend order and copies them
    ''' into DG by column position. It then fills the header from the first row.
    ''' </summary>
    Private Sub fillimi_i_Formes_update(brnali As Integer, nalogtipi As Integer)
        Dim SqlQ As String
        DG.AutoGenerateColumns = False
        txt_nalogbr.Text = brnali
        txt_tipNalog.Text = nalogtipi
        If My.Settings.Prg_Fin_Subanalitika <> 0 Then
            DG.Columns(8).Visible = True
            DG.Columns(8).DisplayIndex = 3
            lbl_Sub.Visible = True
            txt_subanalEmri.Visible = True
        End If

        Dim Old_Konto_Sub_anal As String = ""
        Dim Sub_anal As String = ""
        ' The result is read by index below: 5 is the order date, 7 the account, 9 and 10 debit
        ' and credit, 11 the amount, 13 the description, 17 the sub-analytic code, 18 the client
        ' name and 20 to 25 the currency fields and Anal_Sub. Adding or moving a selected column
        ' shifts every mapping. The subquery matches klient by Klient_Konto_Sub and ignores blank
        ' codes.
        SqlQ = " SELECT fin_stav.Fin_Stav_ID, fin_stav.Fin_Stav_tip_nal_ID, fin_stav.Fin_Stav_tip_nal_emri, fin_stav.Fin_Stav_Br_nalog, fin_stav.Fin_Stav_Nr_rend, fin_stav.Fin_Stav_Datum_nal, fin_stav.Fin_Stav_Datum_evid, fin_stav.Fin_Stav_KonPlan_Anal_ID, " &
               " fin_stav.Fin_Stav_Opis, fin_stav.Fin_Stav_Dolzi, fin_stav.Fin_Stav_Pobaruva, fin_stav.Fin_Stav_Iznos, fin_stav.Fin_Stav_DP, fin_stav.Fin_Stav_pershkrim, fin_stav.Fin_Stav_User_ID, fin_stav.Fin_Stav_Datetime, konplan_anal.Anal_Emri, " &
               " Fin_Stav_SubAnal, ( SELECT Klient_Emri FROM klient WHERE Klient_Konto_Sub = Fin_Stav_SubAnal AND Klient_Konto_Sub <> '' GROUP BY klient.Klient_Konto_Sub), " &
               " Fin_Stav_KontoKomplet, Fin_Stav_DatumValuta, Fin_Stav_DevValuta, Fin_Stav_DevKurs, Fin_Stav_DevIznosD, Fin_Stav_DevIznosP, konplan_anal.Anal_Sub " &
              "   FROM fin_stav , konplan_anal " & _
               " WHERE  Fin_Stav_tip_nal_ID= " & nalogtipi & _
               " And  Fin_Stav_Br_nalog = " & brnali & _
               " AND    Fin_Stav_KonPlan_Anal_ID = konplan_anal.Anal_konto " &
               " ORDER BY Fin_Stav_Nr_rend ASC "

        Try
            Dim dad4 As MySql.Data.MySqlClient.MySqlDataAdapter
            Dim cnn As MySql.Data.MySqlClient.MySqlConnection
            Dim table As System.Data.DataTable

            cnn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            table = New DataTable
            cnn.Open()

            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
            table.Clear()
            ' Finally closes the connection even when Fill throws. The outer Catch then shows the
            ' exception text.
            Try
                dad4 = New MySql.Data.MySqlClient.MySqlDataAdapter(SqlQ, cnn)
                dad4.Fill(table)
            Finally
                cnn.Close()
            End Try
            ' The grid is emptied first, so rows can be inserted at indices 0 to n-1 in query
            ' order.
            DG.Rows.Clear()

            If table.Rows.Count > 0 Then

                For nr As Integer = 0 To (table.Rows.Count - 1)
                    txt_tipnalogime.Text = table.Rows(0).Item(2)
                    txt_Datum.Value = table.Rows(0).Item(5)
                    DG.Rows.Insert(nr)
                    DG.Item(1, nr).Value = table.Rows(nr).Item(6)
                    DG.Item(2, nr).Value = table.Rows(nr).Item(7)
                    DG.Item(3, nr).Value = table.Rows(nr).Item(8)
                    DG.Item(4, nr).Value = table.Rows(nr).Item(9)
                    DG.Item(5, nr).Value = table.Rows(nr).Item(10)
                    ' A negative Fin_Stav_Iznos marks the row misty rose. A null amount counts as
                    ' 0 and gives white.
                    If NotNull(table.Rows(nr).Item(11), 0) < 0 Then
                        DG.Rows(nr).DefaultCellStyle.BackColor = Color.MistyRose
                    Else
                        DG.Rows(nr).DefaultCellStyle.BackColor = Color.White
                    End If
                    DG.Item(6, nr).Value = table.Rows(nr).Item(13)
                    DG.Item(7, nr).Value = table.Rows(nr).Item(16)
                    DG.Item(8, nr).Value = table.Rows(nr).Item(17)
                    DG.Item(9, nr).Value = table.Rows(nr).Item(18)
                    DG.Item(10, nr).Value = table.Rows(nr).Item(19)
                    ' An empty sub-analytic code becomes the placeholder "999999" and blanks the
                    ' client name. Column 10 is then rebuilt as account plus code, overwriting
                    ' Fin_Stav_KontoKomplet. For example, account "2200" with no code gives
                    ' "2200999999", and with code "00123" gives "220000123".
                    If NotNull(DG.Item(8, nr).Value, "") = "" Then
                        Sub_anal = "999999"
                        DG.Item(9, nr).Value = ""
                    Else
                        Sub_anal = DG.Item(8, nr).Value
                    End If
                    Old_Konto_Sub_anal = DG.Item(2, nr).Value & Sub_anal
                    DG.Item(10, nr).Value = Old_Konto_Sub_anal
                    DG.Item(11, nr).Value = table.Rows(nr).Item(20)
                    DG.Item(12, nr).Value = table.Rows(nr).Item(21)
                    DG.Item(13, nr).Value = table.Rows(nr).Item(22)
                    DG.Item(14, nr).Value = table.Rows(nr).Item(23)
                    DG.Item(15, nr).Value = table.Rows(nr).Item(24)
                    DG.Item(16, nr).Value = table.Rows(nr).Item(25)
                    ' When column 16 (Anal_Sub) is 1, a non-numeric sub-analytic code is flagged
                    ' light salmon and a numeric one is white. Any other numeric value gives
                    ' white, and a non-numeric column 16 leaves the colour unchanged.
                    If IsNumeric(DG.Item(16, nr).Value) Then
                        If DG.Item(16, nr).Value = 1 Then
                            If IsNumeric(DG.Item(8, nr).Value) Then
                                DG.Item(8, nr).Style.BackColor = Color.White
                            Else
                                DG.Item(8, nr).Style.BackColor = Color.LightSalmon
                            End If

                        Else
                            DG.Item(8, nr).Style.BackColor = Color.White
                        End If
                    End If

                Next
            End If
            ' Replaces the type name taken from the rows with the one from KtheTipNalog_Emri, and
            ' shows the first row's date as dd.MM.yyyy.
            txt_tipnalogime.Text = KtheTipNalog_Emri(nalogtipi)
            txt_Datum.Text = Format(table.Rows(0).Item(5), "dd.MM.yyyy")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        DG.Rows(0).Cells(0).Value = 1
        DG.Rows(0).Cells(1).Selected = True
    End Sub
    ''' <summary>
    ''' Copies DT into DG row by row, numbering column 0 from 1. DT columns 0, 1, 3, 4, 5 and 8 go
    ''' to grid columns 1 to 6, and column 2 is the sub-analytic code. An empty table leaves the
    ''' grid and header untouched.
    ''' </summary>
    Sub fillimi_i_formes_datatable(DT As DataTable)
        If DT.Rows.Count > 0 Then
            Dim Old_Konto_Sub_anal As String = ""
            Dim Sub_anal As String = ""
            Dim I As Integer
            For I = 0 To (DT.Rows.Count - 1)
                DG.Rows.Insert(I)
                DG.Item(0, I).Value = I + 1
                DG.Item(1, I).Value = DT.Rows(I).Item(0)
                DG.Item(2, I).Value = DT.Rows(I).Item(1)
                DG.Item(3, I).Value = DT.Rows(I).Item(3)
                DG.Item(4, I).Value = DT.Rows(I).Item(4)
                DG.Item(5, I).Value = DT.Rows(I).Item(5)
                DG.Item(6, I).Value = DT.Rows(I).Item(8)
                ' Fin_Konto_Emri is read right after konto_kerko runs for this row's account. The
                ' same pairing applies to konto_kerko_Sub with Fin_Sub_Konto_Emri and
                ' fin_Konto_Mora_Sub.
                konto_kerko(DT.Rows(I).Item(1))
                DG.Item(7, I).Value = Fin_Konto_Emri
                ' Only a setting of exactly 1 loads sub-analytic data. Load shows the column for
                ' any nonzero value, so other values show it empty.
                If My.Settings.Prg_Fin_Subanalitika = 1 Then

                    DG.Item(8, I).Value = DT.Rows(I).Item(2)
                    konto_kerko_Sub(DT.Rows(I).Item(2))
                    DG.Item(9, I).Value = Fin_Sub_Konto_Emri
                    If NotNull(DG.Item(8, I).Value, "") = "" Then
                        Sub_anal = "999999"
                        DG.Item(9, I).Value = ""
                    Else
                        Sub_anal = DG.Item(8, I).Value
                    End If
                    Old_Konto_Sub_anal = DG.Item(2, I).Value & Sub_anal
                    DG.Item(10, I).Value = Old_Konto_Sub_anal
                    DG.Item(16, I).Value = fin_Konto_Mora_Sub
                    If IsNumeric(DG.Item(16, I).Value) Then
                        If DG.Item(16, I).Value = 1 Then
                            If IsNumeric(DG.Item(8, I).Value) Then
                                DG.Item(8, I).Style.BackColor = Color.White
                            Else
                                DG.Item(8, I).Style.BackColor = Color.LightSalmon
                            End If
                        Else
                            DG.Item(8, I).Style.BackColor = Color.White
                        End If
                    End If
                Else
                    DG.Item(8, I).Value = ""
                    DG.Item(9, I).Value = ""
                    ' Without sub-analytic data, the key is the account plus "999999", the same
                    ' form the "Update" path gives for a missing code.
                    DG.Item(10, I).Value = DT.Rows(I).Item(1) & "999999"
                End If
            Next
            ' Header values come from the first row: order number from column 7, date from column
            ' 9 and type from column 6.
            txt_nalogbr.Text = DT.Rows(0).Item(7)
            txt_Datum.Value = DT.Rows(0).Item(9)
            txt_tipNalog.Text = DT.Rows(0).Item(6)
            txt_tipnalogime.Text = KtheTipNalog_Emri(DT.Rows(0).Item(6))
            _DT_New_FID = DT.Rows(0).Item(8)
            ' A null in column 10 becomes an empty string.
            _DT_Old_FID = NotNull(DT.Rows(0).Item(10), "")

        End If
    End Sub

End Class
