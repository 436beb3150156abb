' Prepares the item grid DG and the header fields of this form for editing an existing document,
' and recalculates a row whenever a grid cell edit ends. Lexo_Fillim_Update and
' Lexo_Fillim_Update_Online copy the shared Par_* values into the header controls. They then show,
' hide, lock and reorder grid columns by index according to My.Settings and the document type.
' Lexo_Fillim_Update takes account names from Nama_Emrin_Konto, which reads konplan_anal.
' DG_CellEndEdit dispatches on the edited column to article lookup helpers and Matematika_*
' routines, then calls mat_Shumat_Gjithsej. Option Compare Text makes every string comparison here
' case-insensitive, including the settings tests and the account-prefix tests.
Option Compare Text

Imports MySql.Data.MySqlClient
Imports MySql.Data

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the grid row that is current at the start of each pass of the package insert loops
    ''' in DG_CellEndEdit; each new row is inserted directly below it.
    ''' </summary>
    Private Kon_cur_Row As Integer

    ''' <summary>
    ''' Indexes DG.Columns directly up to 42, so the grid must already have those columns and the
    ''' Par_* values must already be set. Later blocks overwrite earlier ones, so the Par_TipDok
    ''' block at the end decides any column it touches; for example, columns 32 to 35 shown for KON
    ''' are hidden again for document type 663130.
    ''' </summary>
    Public Sub Lexo_Fillim_Update()
        ' DDVMK is True for any non-zero Firma_EdbMK, not only for 1.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        ' Document number, term and payment option come from Par_BrDok, Par_RokDena and
        ' Par_Plateno here; the online variant fixes the term at 1 and hides the payment box
        ' instead.
        txt_Br_Kalk.Value = Par_BrDok
        txt_Rok.Value = Par_RokDena
        plateno_Opt_Box.Value = Par_Plateno

        ' DisplayIndex changes only the on-screen order, so column 42 is still addressed as index
        ' 42 everywhere else, including case 42 of DG_CellEndEdit.
        DG.Columns(42).DisplayIndex = 20

        ' Both branches fill the same header fields from the same Par_* values; they differ only
        ' in which grid columns are hidden and which are locked.
        If My.Settings.Firma_EdbMK = 0 Then
            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal
            txt_Faktura_BR.Text = Par_FakturaBr

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False

        Else
            DG.Columns(3).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(25).Visible = False
            DG.Columns(26).Visible = False
            DG.Columns(27).Visible = False
            DG.Columns(28).Visible = False
            DG.Columns(29).Visible = False
            DG.Columns(30).Visible = False
            DG.Columns(31).Visible = False

            ' With a non-zero Firma_EdbMK, the grid rejects typing into these seven columns, on
            ' top of the hidden set above.
            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(13).ReadOnly = True
            DG.Columns(14).ReadOnly = True
            DG.Columns(15).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(20).ReadOnly = True


            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal
            txt_Faktura_BR.Text = Par_FakturaBr

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        End If

        ' Substring(0, 3) needs at least three characters in the PR1 account; a shorter text
        ' throws ArgumentOutOfRangeException and skips the rest of the setup. PLT_Tip changes only
        ' for the prefixes 660, 663 and 633; for example, account 6601 sets 660, while 4001 leaves
        ' PLT_Tip as it was.
        Dim PLT_Kon As String = txt_PR1_konto.Text.Substring(0, 3)
        If PLT_Kon = "660" Then
            PLT_Tip = "660"
        ElseIf PLT_Kon = "663" Then
            PLT_Tip = "663"
        ElseIf PLT_Kon = "633" Then
            PLT_Tip = "633"
        End If

        ' KON and KONX hide column 1 and place columns 32 to 35 at display positions 1 to 4, so
        ' column 32, where DG_CellEndEdit runs the package and article lookup, leads the row.
        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            DG.Columns(1).Visible = False
            DG.Columns(32).DisplayIndex = 1
            DG.Columns(33).DisplayIndex = 2
            DG.Columns(34).DisplayIndex = 3
            DG.Columns(35).DisplayIndex = 4
            DG.Columns(32).Visible = True
            DG.Columns(33).Visible = True
            DG.Columns(34).Visible = True
            DG.Columns(35).Visible = True

        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
            DG.Columns(1).Visible = False
            DG.Columns(32).DisplayIndex = 1
            DG.Columns(34).DisplayIndex = 2
            DG.Columns(35).DisplayIndex = 3
            DG.Columns(36).DisplayIndex = 4
            DG.Columns(32).Visible = True
            DG.Columns(34).Visible = True
            DG.Columns(35).Visible = True
            DG.Columns(36).Visible = True

            DG.Columns(4).ReadOnly = True
            DG.Columns(5).ReadOnly = True
            DG.Columns(7).ReadOnly = True
            DG.Columns(8).ReadOnly = True
            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(11).ReadOnly = True
            DG.Columns(12).ReadOnly = True

            DG.Columns(16).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(18).ReadOnly = True

            DG.Columns(20).ReadOnly = True
        Else
            ' Any other program type hides columns 32 to 36 entirely.
            DG.Columns(32).Visible = False
            DG.Columns(33).Visible = False
            DG.Columns(34).Visible = False
            DG.Columns(35).Visible = False
            DG.Columns(36).Visible = False
        End If

        ' Document type 663130 reduces the grid to columns 3, 4, 6, 12, 40 and 41, plus whichever
        ' of 0, 1, 2 and 42 are still visible. It orders 40, 41, 4, 6 and 12 at display positions
        ' 4 to 8. DG_CellEndEdit routes edits of columns 4, 6, 40 and 41 to Matematika_DDVMK_40_41
        ' for this type.
        If Par_TipDok = "663130" Then
            DG.Columns(3).Visible = True
            DG.Columns(4).Visible = True
            DG.Columns(5).Visible = False
            DG.Columns(6).Visible = True
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = True
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(15).Visible = False
            DG.Columns(16).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(19).Visible = False
            DG.Columns(20).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
            DG.Columns(25).Visible = False
            DG.Columns(26).Visible = False
            DG.Columns(27).Visible = False
            DG.Columns(28).Visible = False
            DG.Columns(29).Visible = False
            DG.Columns(30).Visible = False
            DG.Columns(31).Visible = False
            DG.Columns(32).Visible = False
            DG.Columns(33).Visible = False
            DG.Columns(34).Visible = False
            DG.Columns(35).Visible = False
            DG.Columns(36).Visible = False
            DG.Columns(37).Visible = False
            DG.Columns(38).Visible = False
            DG.Columns(39).Visible = False

            DG.Columns(40).Visible = True
            DG.Columns(41).Visible = True

            DG.Columns(40).DisplayIndex = 4
            DG.Columns(41).DisplayIndex = 5

            DG.Columns(4).DisplayIndex = 6
            DG.Columns(6).DisplayIndex = 7
            DG.Columns(12).DisplayIndex = 8

            DG.Columns(1).Width = 90
            DG.Columns(2).Width = 300
            DG.Columns(3).Width = 100
            DG.Columns(4).Width = 100
            DG.Columns(6).Width = 100
            DG.Columns(12).Width = 100

            ' The cell styles restyle existing and new cells to 11 point; RowTemplate height
            ' applies only to rows added after this point.
            DG.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11, System.Drawing.FontStyle.Regular)
            DG.RowsDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11, System.Drawing.FontStyle.Regular)
            DG.AlternatingRowsDefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11, System.Drawing.FontStyle.Regular)
            DG.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 11, System.Drawing.FontStyle.Regular)
            DG.RowTemplate.Height = 30
            DG.RowHeadersWidth = 30
        Else
            ' Columns 40 and 41 are visible only for document type 663130.
            DG.Columns(40).Visible = False
            DG.Columns(41).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Variant of Lexo_Fillim_Update that takes account names from Nama_Emrin_Konto_OE, fixes
    ''' txt_Rok at 1 and loads Opt_DobDDV from Par_DobDDV. It then hides that option, the payment
    ''' box and two labels. It neither moves column 42 nor applies the 663130 layout; instead it
    ''' ends by relabeling price columns for accounts starting with 310 or 630.
    ''' </summary>
    Public Sub Lexo_Fillim_Update_Online()
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If

        txt_Br_Kalk.Value = Par_BrDok
        txt_Rok.Value = 1
        Opt_DobDDV.Value = Par_DobDDV

        plateno_Opt_Box.Visible = False
        Opt_DobDDV.Visible = False
        UltraLabel8.Visible = False
        UltraLabel7.Visible = False

        If My.Settings.Firma_EdbMK = 0 Then

            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_OE(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto_OE(Par_Pr1)

            cmb_Data.Value = Par_Datanal
            txt_Faktura_BR.Text = Par_FakturaBr

            ' Besides the columns hidden by Lexo_Fillim_Update, both branches also hide columns 7
            ' to 10, 16, 17 and 32; the program-type block below shows 32 again for KON, KONX and
            ' BUTIK.
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(16).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(32).Visible = False

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False

        Else
            DG.Columns(3).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False
            DG.Columns(25).Visible = False
            DG.Columns(26).Visible = False
            DG.Columns(27).Visible = False
            DG.Columns(28).Visible = False
            DG.Columns(29).Visible = False
            DG.Columns(30).Visible = False
            DG.Columns(31).Visible = False

            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(16).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(32).Visible = False

            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(13).ReadOnly = True
            DG.Columns(14).ReadOnly = True
            DG.Columns(15).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(20).ReadOnly = True


            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_OE(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto_OE(Par_Pr1)

            cmb_Data.Value = Par_Datanal
            txt_Faktura_BR.Text = Par_FakturaBr

            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        End If

        ' Same three-character precondition and prefix mapping to PLT_Tip as in
        ' Lexo_Fillim_Update.
        Dim PLT_Kon As String = txt_PR1_konto.Text.Substring(0, 3)
        If PLT_Kon = "660" Then
            PLT_Tip = "660"
        ElseIf PLT_Kon = "663" Then
            PLT_Tip = "663"
        ElseIf PLT_Kon = "633" Then
            PLT_Tip = "633"
        End If

        If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
            DG.Columns(1).Visible = False
            DG.Columns(32).DisplayIndex = 1
            DG.Columns(33).DisplayIndex = 2
            DG.Columns(34).DisplayIndex = 3
            DG.Columns(35).DisplayIndex = 4
            DG.Columns(32).Visible = True
            DG.Columns(33).Visible = True
            DG.Columns(34).Visible = True
            DG.Columns(35).Visible = True
        ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then
            DG.Columns(1).Visible = False
            DG.Columns(32).DisplayIndex = 1
            DG.Columns(34).DisplayIndex = 2
            DG.Columns(35).DisplayIndex = 3
            DG.Columns(36).DisplayIndex = 4
            DG.Columns(32).Visible = True
            DG.Columns(34).Visible = True
            DG.Columns(35).Visible = True
            DG.Columns(36).Visible = True

            DG.Columns(4).ReadOnly = True
            DG.Columns(5).ReadOnly = True
            DG.Columns(7).ReadOnly = True
            DG.Columns(8).ReadOnly = True
            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(11).ReadOnly = True
            DG.Columns(12).ReadOnly = True

            DG.Columns(16).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(18).ReadOnly = True

            DG.Columns(20).ReadOnly = True
        Else
            DG.Columns(32).Visible = False
            DG.Columns(33).Visible = False
            DG.Columns(34).Visible = False
            DG.Columns(35).Visible = False
            DG.Columns(36).Visible = False
        End If

        ' Both account texts need at least three characters here. The relabeling applies only when
        ' Prg_Odluka_NabCeni is 3. A PR1 account starting with 310 or 630 renames column 5 and
        ' hides column 6. A supplier account with such a prefix renames columns 18 and 20 and
        ' hides column 19. The two tests are independent, so PR1 3100 with supplier 6300 triggers
        ' both.
        Dim PLT_Art_Kon As String = txt_PR1_konto.Text.Substring(0, 3)
        Dim Dob_Art_Kon As String = txt_Dob_Konto.Text.Substring(0, 3)
        If (PLT_Art_Kon = "310" Or PLT_Art_Kon = "630") AndAlso My.Settings.Prg_Odluka_NabCeni = 3 Then
            DG.Columns(5).HeaderText = "Планска Цена"
            DG.Columns(6).Visible = False
        End If
        If (Dob_Art_Kon = "310" Or Dob_Art_Kon = "630") AndAlso My.Settings.Prg_Odluka_NabCeni = 3 Then
            DG.Columns(18).HeaderText = "Планска Цена"
            DG.Columns(20).HeaderText = "Плански Износ"

            DG.Columns(19).Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Finds an account name in konplan_anal by exact Anal_konto through a bound parameter, sending
    ''' a null konto as an empty string. It returns the first column only when exactly one row
    ''' matches; no match or several matches give an empty string. On any exception, such as a
    ''' database null that cannot convert to String, the error text goes to a message box and the
    ''' function ends without Return, so the caller gets Nothing. The Using block disposes the
    ''' connection on every path.
    ''' </summary>
    Public Function Nama_Emrin_Konto(ByVal konto As String) As String

        Dim Sql_Nama_konto As String = " SELECT konplan_anal.Anal_Emri" & " FROM konplan_anal" & " WHERE konplan_anal.Anal_konto = @konto;"
        Dim Nama_dt As New DataTable
        Try
            Using MySqlCon As New MySqlConnection(My.Settings.DBConnStr)
            MySqlCon.Open()
            Dim cmd As MySqlCommand = New MySqlCommand
            Dim da As MySqlDataAdapter

            Nama_dt.Clear()
            da = New MySqlDataAdapter(Sql_Nama_konto, MySqlCon)
            da.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))

            da.Fill(Nama_dt)
            MySqlCon.Close()

            If Nama_dt.Rows.Count = 1 Then
                Return Nama_dt.Rows(0).Item(0)
            Else
                Return ""
            End If
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Function

    ''' <summary>
    ''' Row and column come from DG.CurrentRow and DG.CurrentCell rather than from e, so both rely
    ''' on the current cell still being the edited one. Columns with no case (such as 17) or an
    ''' empty case (0, 3, 9, 10, 13 to 15) go straight to the group check and totals at the end.
    ''' </summary>
    Private Sub DG_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellEndEdit

        Dim rowIndex As Integer

        rowIndex = DG.CurrentRow.Index

        Select Case DG.CurrentCell.ColumnIndex

            Case 0 'Rb

            Case 1 'Kod Barkod

                Dim Aa_Id As String
                Dim BarCod_Nr As String
                ' AABrowse is reset before the lookup helpers run; ArtID_Kerko then receives
                ' whatever value AABrowse holds after them.
                AABrowse = ""

                Aa_Id = DG.Item(1, DG.CurrentRow.Index).Value

                ' Numeric entries longer than six characters are padded with zeros to 13 and go to
                ' the barcode lookup; shorter ones are padded to 6 and go to the ID lookup. For
                ' example, 123 becomes 000123 and 1234567 becomes 0000001234567. Non-numeric text
                ' goes to the name lookup.
                If IsNumeric(Aa_Id) = True Then 'Provera dali e Broj ILI Barcode

                    If Aa_Id.Count() > 6 Then
                        Aa_Id = Aa_Id.PadLeft(13, "0"c)
                        Art_ID_Barcod_Nuk_Egziston(Aa_Id)
                        ArtID_Kerko(AABrowse)
                    Else
                        Aa_Id = Aa_Id.PadLeft(6, "0"c)
                        Art_ID_Nuk_Egziston(Aa_Id)
                        ArtID_Kerko(AABrowse)
                    End If

                    Matematika_DDVMK_4_5_7(rowIndex)
                Else
                    BarCod_Nr = Aa_Id
                    Art_Emri_Nuk_Egziston(BarCod_Nr)
                    ArtID_Kerko(AABrowse)
                    Matematika_DDVMK_4_5_7(rowIndex)
                End If

            Case 2 'Artikli Emri

                Dim Aa_emri As String
                AABrowse = ""

                Aa_emri = DG.Item(2, DG.CurrentRow.Index).Value

                ' Only non-numeric text triggers a lookup; a numeric entry in the name column
                ' leaves the row as it is.
                If IsNumeric(Aa_emri) = True Then 'Provera dali e Broj ILI Barcode
                Else
                    Art_Emri_Nuk_Egziston(Aa_emri)
                    ArtID_Kerko(AABrowse)
                End If

            Case 3 'Ulazni Konto

            Case 4 'Kolicina

                ' Document type 663130 uses the 40/41 routine, matching the layout set in
                ' Lexo_Fillim_Update; every other type uses the 4/5/7 routine.
                If Par_TipDok = "663130" Then
                    Matematika_DDVMK_40_41(rowIndex)
                Else
                    Matematika_DDVMK_4_5_7(rowIndex)
                End If

            Case 5 'Cena

                Matematika_5_PLT(rowIndex)
            Case 6 'Rabat

                If Par_TipDok = "663130" Then
                    Matematika_DDVMK_40_41(rowIndex)
                Else
                    Matematika_DDVMK_6(rowIndex)
                End If

            Case 7 'Nabavna Vrednost


                Matematika_DDVMK_4_5_7(rowIndex)
            Case 8 'DDV Stapka


                Matematika_DDVMK_8(rowIndex)
            Case 9 'Procent

            Case 10 'Marza Vo Denar
            Case 11 'Maloprodazna cena so DDV

                Matematika_DDVMK_11(rowIndex)
            Case 12 'Maloprodazna Vrednost

                Matematika_DDVMK_12(rowIndex)
            Case 13 'Maloprodazna cena nabavna

            Case 14 'Maloprodazna Vrednost Nabavna

            Case 15 'DDV Stapka

            Case 16 'DDV Vo Denari

                Matematika_DDVMK_16(rowIndex)
            Case 18 'Prodazna Vrednost

                Matematika_DDVMK_18(rowIndex)
            Case 19 'Procent

                Matematika_DDVMK_19(rowIndex)
            ' Cases 23 and 24 differ only in the flag they read: column 19 for case 23 and column
            ' 26 for case 24. When the flag is True, columns 13 to 18 and 25 of the row are zeroed
            ' instead of recalculated.
            Case 23
                If DG.Item(19, rowIndex).Value = True Then
                    DG.Item(13, rowIndex).Value = 0
                    DG.Item(14, rowIndex).Value = 0
                    DG.Item(15, rowIndex).Value = 0
                    DG.Item(16, rowIndex).Value = 0
                    DG.Item(17, rowIndex).Value = 0
                    DG.Item(18, rowIndex).Value = 0
                    DG.Item(25, rowIndex).Value = 0
                Else
                    Matematika_DDVMK_4_5_7(rowIndex)
                End If
            Case 24
                If DG.Item(26, rowIndex).Value = True Then
                    DG.Item(13, rowIndex).Value = 0
                    DG.Item(14, rowIndex).Value = 0
                    DG.Item(15, rowIndex).Value = 0
                    DG.Item(16, rowIndex).Value = 0
                    DG.Item(17, rowIndex).Value = 0
                    DG.Item(18, rowIndex).Value = 0
                    DG.Item(25, rowIndex).Value = 0
                Else
                    Matematika_DDVMK_4_5_7(rowIndex)
                End If
            Case 32 'Artikli vo paket Kol G-L

                ' KON and KONX open the package selection dialog for a code of up to five
                ' characters; any other entry is looked up as an article ID, barcode or name.
                If My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then
                    Dim MatEX_PLT_Kon_Select_Form As New MatEX_PLT_Kon_Select
                    Dim Paket_Artikl As String = NotNull(DG.Item(32, rowIndex).Value, "")
                    If Not Paket_Artikl = "" AndAlso Paket_Artikl.Length < 6 Then
                        MatEX_PLT_Kon_Select_Form.Lloj_Forme = ""
                        MatEX_PLT_Kon_Select_Form.T_Art = DG.Item(32, rowIndex).Value
                        MatEX_PLT_Kon_Select_Form.ShowDialog()

                        ' Art_Kon_Select is read after the dialog closes; with no rows in it the
                        ' grid is left unchanged.
                        If Art_Kon_Select.Rows.Count > 0 Then

                            ' Each pass fills the current row, inserts an empty row below it and
                            ' moves the cursor there. With the cursor on row 2 and two selections,
                            ' the first pass records 2 and inserts row 3; the second records 3 and
                            ' inserts row 4. The Remove after the loop deletes row 4, the trailing
                            ' empty row the cursor ends on.
                            For i = 0 To Art_Kon_Select.Rows.Count - 1
                                Kon_cur_Row = DG.CurrentRow.Index
                                ArtID_Kerko_Kon(Art_Kon_Select.Rows(i).Item(0), Art_Kon_Select.Rows(i).Item(3))
                                DG.Rows.Insert(Kon_cur_Row + 1)
                                DG.CurrentCell = DG.Item(32, Kon_cur_Row + 1)

                            Next
                            DG.Rows.Remove(DG.CurrentRow)

                        End If

                    Else
                        ' This path runs only for an empty entry or one of six or more characters.
                        ' PadLeft(5) therefore leaves a six-digit code unchanged (123456 stays
                        ' 123456), longer numeric entries are padded to 13 as barcodes, and an
                        ' empty entry goes to the name lookup.
                        Dim Art_Kol_G As String
                        Art_Kol_G = NotNull(DG.Item(32, rowIndex).Value, "")
                        If IsNumeric(NotNull(DG.Item(32, rowIndex).Value, "")) Then 'Provera dali e Broj ILI Barcode
                            If Art_Kol_G.Count() > 6 Then
                                Art_Kol_G = Art_Kol_G.PadLeft(13, "0"c)
                                Art_ID_Barcod_Nuk_Egziston(Art_Kol_G)
                                ArtID_Kerko(AABrowse)
                            Else
                                Art_Kol_G = Art_Kol_G.PadLeft(5, "0"c)
                                Art_ID_Nuk_Egziston(Art_Kol_G)
                                ArtID_Kerko(AABrowse)
                            End If

                            Matematika_DDVMK_4_5_7(rowIndex)
                        Else
                            Art_Emri_Nuk_Egziston(Art_Kol_G)
                            ArtID_Kerko(AABrowse)
                            Matematika_DDVMK_4_5_7(rowIndex)
                        End If
                    End If
                ElseIf My.Settings.Prg_llojProgrami = "BUTIK" Then

                    Dim MatEX_PLT_Butik_Select_Form As New MatEX_PLT_Butik_Select
                    Dim Paket_Artikl As String = NotNull(DG.Item(32, rowIndex).Value, "")
                    ' Numeric entries choose by length. Fewer than six characters opens the
                    ' selection dialog. Exactly six is an article ID passed straight to
                    ' ArtID_Kerko rather than through AABrowse. Anything longer is padded to 13 as
                    ' a barcode, so 12345678 becomes 0000012345678. Non-numeric text, including an
                    ' empty cell, goes to the name lookup.
                    If IsNumeric(Paket_Artikl) Then
                        If Paket_Artikl.Length < 6 Then
                            MatEX_PLT_Butik_Select_Form.Lloj_Forme = ""
                            MatEX_PLT_Butik_Select_Form.T_Art = DG.Item(32, rowIndex).Value
                            MatEX_PLT_Butik_Select_Form.ShowDialog()

                            If Art_Kon_Select.Rows.Count > 0 Then
                                ' Same insert-below and remove-last sequence as the KON branch,
                                ' with rows filled through ArtID_Kerko_Butik.
                                For i = 0 To Art_Kon_Select.Rows.Count - 1
                                    Kon_cur_Row = DG.CurrentRow.Index
                                    ArtID_Kerko_Butik(Art_Kon_Select.Rows(i).Item(0), Art_Kon_Select.Rows(i).Item(3))
                                    DG.Rows.Insert(Kon_cur_Row + 1)
                                    DG.CurrentCell = DG.Item(32, Kon_cur_Row + 1)
                                Next
                                DG.Rows.Remove(DG.CurrentRow)
                            End If

                        ElseIf Paket_Artikl.Length = 6 Then
                            Art_ID_Nuk_Egziston(Paket_Artikl)
                            ArtID_Kerko(Paket_Artikl)
                            Matematika_DDVMK_4_5_7(rowIndex)

                        Else
                            Paket_Artikl = Paket_Artikl.PadLeft(13, "0"c)
                            Art_ID_Barcod_Nuk_Egziston(Paket_Artikl)
                            ArtID_Kerko(AABrowse)
                            Matematika_DDVMK_4_5_7(rowIndex)
                        End If
                    Else
                        Art_Emri_Nuk_Egziston(Paket_Artikl)
                        ArtID_Kerko(AABrowse)
                        Matematika_DDVMK_4_5_7(rowIndex)
                    End If
                End If

            Case 37  'CheckBox za Promocija
                Matematika_DDVMK_37(rowIndex)
            Case 40 'Gram
                Matematika_DDVMK_40_41(rowIndex)
            Case 41 'Kolicina
                Matematika_DDVMK_40_41(rowIndex)
            Case 42
                ' The edited value is written back as a Double, with an empty cell becoming 0;
                ' non-numeric text fails the conversion and throws out of the handler.
                Dim EMU_Par As Double = NotNull(DG.Item(42, DG.CurrentRow.Index).Value, 0)
                DG.Item(42, DG.CurrentRow.Index).Value = EMU_Par

        End Select

        ' Grup_Art_Change is called only when column 4 holds a number and the code in column 1 has
        ' exactly six characters. Any exception here, such as a NullReferenceException from an
        ' empty column 1, is swallowed so the totals below still run.
        Dim Stavka As String
        Try
            If IsNumeric(DG.Item(4, DG.CurrentRow.Index).Value) = True Then ' Proverka dali e ima kolicina

                Stavka = DG.Item(1, DG.CurrentRow.Index).Value

                If Stavka.Length = 6 Then ' Ako Stavkata ima 6 broevi

                    Grup_Art_Change(DG.CurrentRow.Index)

                End If

            End If
        Catch ex As Exception

        End Try
        ' Runs after every edit, including columns without a case, unless a case above has thrown.
        mat_Shumat_Gjithsej()

    End Sub

End Class
