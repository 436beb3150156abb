' Sets up the item-entry form on load. The Load handler chooses a setup routine from
' Par_llojFormulari and Par_llojforme. That routine fills the supplier, account, date, invoice and
' document-number fields and sets the DG grid's column visibility, order, width and read-only
' state. The setup routines write the textboxes that Load afterwards passes to
' MeriteDhenat_Kupuvac and _Krijo_Zaliha_Art, so they must run first. Later grid changes override
' earlier ones: the program-type block overrides the VAT branch, the 663130 layout overrides both,
' and _User_Level runs last. Option Compare Text makes the string comparisons and Select Case
' labels here case-insensitive, so "insert" still matches "Insert".
Option Compare Text

Partial Public Class MatEX_PLT_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled once per load from Krijo_FID, after the setup routines have run.
    ''' </summary>
    Private NewFID As String
    ''' <summary>
    ''' Set only when the first three characters of the Pr1 account are 660, 663 or 633; any other
    ''' prefix leaves the earlier value, which is Nothing on a fresh form.
    ''' </summary>
    Private PLT_Tip As String
    ''' <summary>
    ''' True when My.Settings.Firma_EdbMK is non-zero and False when it is 0; set only by the insert
    ''' setup routines, so the update paths leave it at its default False.
    ''' </summary>
    Private DDVMK As Boolean
    ''' <summary>
    ''' Receives the same value as NewFID in Load.
    ''' </summary>
    Private PrintFid As String


    ''' <summary>
    ''' Branches on the form kind and then on insert versus update; if Par_llojFormulari matches
    ''' none of the four cases, no setup routine runs and the fields keep their designer values.
    ''' </summary>
    Private Sub MatEX_PLT_Stavki_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The VAT rates that mat_Shumat_Gjithsej sums the lines by, as the other item forms read them.
        DT_TatIN = DT_Tatime()

        ' The checkbox is shown only for the online transfer kind and hidden for every other kind.
        If Par_llojFormulari = "ONLINEprenos" Then
            chkTovaren.Visible = True
        Else
            chkTovaren.Visible = False
        End If

        Select Case Par_llojFormulari
            Case "PLT"

                ' Set before the setup routine runs. For an online insert,
                ' Lexo_Fillim_Insert_Online then forces this option to 1 and hides it.
                Opt_DobDDV.Value = Par_DobDDV
                Select Case Par_llojforme
                    Case "Insert"
                        Lexo_Fillim_Insert()
                    Case "Update"
                        Lexo_Fillim_Update()
                        ' For updates, the header is read first and the grid is then filled from
                        ' the stored document, so the totals computed next include the loaded
                        ' lines.
                        Update_Mbushe_DG(Par_TipDok, Par_BrDok, Par_OldFid)
                        mat_Shumat_Gjithsej()
                End Select

            Case "ONLINEprenos"
                Select Case Par_llojforme

                    Case "Insert"
                        Lexo_Fillim_Insert_Online()

                    Case "Update"
                        Lexo_Fillim_Update_Online()
                        Update_Mbushe_DG(Par_TipDok, Par_BrDok, Par_OldFid)
                        mat_Shumat_Gjithsej()
                End Select

            Case "StornoPLT"
                Opt_DobDDV.Value = Par_DobDDV
                Select Case Par_llojforme
                    Case "Insert"
                        Lexo_Fillim_Insert()
                    Case "Update"
                        Lexo_Fillim_Update()
                        ' Storno documents fill the grid through their own loader; everything else
                        ' matches the PLT update path.
                        Update_Mbushe_Storno_DG(Par_TipDok, Par_BrDok, Par_OldFid)
                        mat_Shumat_Gjithsej()
                End Select
            Case "PriemOE"
                ' Here the option comes from the company setting and not from Par_DobDDV: 1 when
                ' Firma_EdbMK is 1, otherwise 0.
                If My.Settings.Firma_EdbMK = 1 Then
                    Opt_DobDDV.Value = 1
                Else
                    Opt_DobDDV.Value = 0
                End If

                Select Case Par_llojforme
                    Case "Insert"
                        Lexo_Fillim_Insert()
                    Case "Update"
                        Lexo_Fillim_Update()
                        Update_Mbushe_DG(Par_TipDok, Par_BrDok, Par_OldFid)
                        mat_Shumat_Gjithsej()
                End Select


        End Select
        ' Applied after every setup routine, so this display position wins over any order those
        ' routines set.
        DG.Columns(37).DisplayIndex = 9

        ' Both fields hold the same identifier generated for this load.
        NewFID = Krijo_FID()
        PrintFid = NewFID

        ' Relies on txt_Dob_Konto having been filled by the setup routine above. On an unmatched
        ' form kind it gets the designer text.
        MeriteDhenat_Kupuvac(txt_Dob_Konto.Text)

        ' Uses the Pr1 account and date written by the setup routine, so it must stay after it.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_Data.Value)

        ' Runs after the setup routines so its hiding has the last word. For example, the BUTIK
        ' layout makes columns 35 and 36 visible, and level 14 hides them again.
        _User_Level()
        DG.Focus()
        DG.Select()
        ' The indexer is (column, row), so this selects column 1 of row 0. It needs the grid to
        ' contain at least one row.
        DG(2 - 1, 0).Selected = True

    End Sub


    ''' <summary>
    ''' Only program level 14 changes anything. It hides the total group boxes, the invoice amount
    ''' fields, their labels, the print button and most numeric columns, then widens column 2 to 550
    ''' to fill the freed space.
    ''' </summary>
    Sub _User_Level()

        If My.Settings.Prg_Nivo = 14 Then
            GRP_BOX.Visible = False
            Grp_Vkupno.Visible = False

            txt_Iznos_Faktura_SoDDB.Visible = False
            txt_Iznos_faktura_Bez_DDV.Visible = False

            UltraLabel27.Visible = False
            UltraLabel5.Visible = False

            DG.Columns(5).Visible = False
            DG.Columns(6).Visible = False
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False

            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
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

            DG.Columns(35).Visible = False
            DG.Columns(36).Visible = False
            DG.Columns(37).Visible = False
            DG.Columns(38).Visible = False
            DG.Columns(39).Visible = False
            DG.Columns(40).Visible = False

            DG.Columns(2).Width = 550

            Btn_Print.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Insert setup for the online transfer kind. Terms, paid state and the VAT option are fixed
    ''' and hidden rather than taken from the Par_ values.
    ''' </summary>
    Sub Lexo_Fillim_Insert_Online()

        txt_Rok.Value = 1
        plateno_Opt_Box.Visible = False
        plateno_Opt_Box.Value = 1

        Opt_DobDDV.Visible = False
        ' Forced to 1 regardless of the Par_DobDDV value Load would otherwise use.
        Opt_DobDDV.Value = 1
        UltraLabel8.Visible = False
        UltraLabel7.Visible = False

        ' Unlike Lexo_Fillim_Insert, the number is built from the supplier (Par_dobavuvac) rather
        ' than Par_Pr1.
        txt_Br_Kalk.Value = Krijo_BrojDok_IN(Par_TipDok, Par_dobavuvac, Par_Datanal)
        ' The invoice number is derived: a document number of 15 gives "15 PR/ " followed by the
        ' current year.
        txt_Faktura_BR.Text = txt_Br_Kalk.Value & " PR/ " & Now.Year.ToString
        DG.Columns(37).Visible = False

        ' Both branches fill the same header fields. They differ in DDVMK and in which grid
        ' columns are hidden or made read-only.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            txt_Dob_Konto.Text = Par_dobavuvac
            ' Both account names are looked up with Nama_Emrin_Konto_OE, whereas
            ' Lexo_Fillim_Insert uses the client and plain account lookups.
            txt_Dob_Emri.Text = Nama_Emrin_Konto_OE(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto_OE(Par_Pr1)

            cmb_Data.Value = Par_Datanal
            ' Copies the rounded total into the invoice field at setup time, before any lines
            ' exist in the insert case.
            txt_Iznos_Faktura_SoDDB.Value = rumb(V_Vkupno.Value)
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

            DDVMK = True
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(16).Visible = False
            DG.Columns(17).Visible = False
            DG.Columns(32).Visible = False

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

            ' With DDVMK set, these columns stay visible but the user cannot edit them.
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
            txt_Iznos_Faktura_SoDDB.Value = rumb(V_Vkupno.Value)
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False

        End If

        ' Substring(0, 3) needs at least three characters in the Pr1 account text, or it throws
        ' ArgumentOutOfRangeException.
        Select Case txt_PR1_konto.Text.Substring(0, 3)
            Case "660"
                PLT_Tip = "660"
            Case "663"
                PLT_Tip = "663"
            Case "633"
                PLT_Tip = "633"
        End Select

        ' Runs after the VAT branch, so it can re-show columns that branch hid. For example,
        ' column 32 is hidden above and made visible again for KON and KONX.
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
            ' This fallback also hides column 36, which the plain Lexo_Fillim_Insert fallback
            ' leaves alone.
            DG.Columns(36).Visible = False
        End If

        Dim DOBAV_TIP As String
        Dim PR1_TIP As String

        ' The same three-character prefixes decide whether the grid is relabelled below; both
        ' account texts need at least three characters here.
        PR1_TIP = txt_PR1_konto.Text.Substring(0, 3)
        DOBAV_TIP = txt_Dob_Konto.Text.Substring(0, 3)

        ' When the Pr1 prefix is 310 or 630 and the price setting is 3, column 5 is relabelled and
        ' column 6 is hidden.
        If (PR1_TIP = "310" Or PR1_TIP = "630") AndAlso My.Settings.Prg_Odluka_NabCeni = 3 Then
            DG.Columns(5).HeaderText = "Планска Цена"
            DG.Columns(6).Visible = False

        End If

        ' The same rule checked against the supplier prefix relabels columns 18 and 20 and hides
        ' 19.
        If (DOBAV_TIP = "310" Or DOBAV_TIP = "630") AndAlso My.Settings.Prg_Odluka_NabCeni = 3 Then
            DG.Columns(18).HeaderText = "Планска Цена"
            DG.Columns(20).HeaderText = "Плански Износ"
            DG.Columns(19).Visible = False

        End If

    End Sub


    ''' <summary>
    ''' Insert setup for the PLT, StornoPLT and PriemOE kinds. It takes terms, paid state and the
    ''' invoice number from the Par_ values, then sets grid columns by VAT mode and program type,
    ''' assigns the document number, and applies the 663130 layout last.
    ''' </summary>
    Sub Lexo_Fillim_Insert()

        ' Runs first, so the program-type and 663130 blocks below can still reorder other columns.
        DG.Columns(42).DisplayIndex = 20

        txt_Rok.Value = Par_RokDena
        plateno_Opt_Box.Value = Par_Plateno

        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
            txt_Dob_Konto.Text = Par_dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto_Klient(Par_dobavuvac)

            txt_PR1_konto.Text = Par_Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_Pr1)

            cmb_Data.Value = Par_Datanal
            txt_Faktura_BR.Text = Par_FakturaBr
            ' As in the online setup, the total is copied once at setup time.
            txt_Iznos_Faktura_SoDDB.Value = rumb(V_Vkupno.Value)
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


            DDVMK = True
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
            txt_Iznos_Faktura_SoDDB.Value = rumb(V_Vkupno.Value)
            DG.Columns(23).Visible = False
            DG.Columns(24).Visible = False
        End If


        Select Case txt_PR1_konto.Text.Substring(0, 3)
            Case "660"
                PLT_Tip = "660"
            Case "663"
                PLT_Tip = "663"
            Case "633"
                PLT_Tip = "633"
        End Select

        ' Overrides the VAT branch above. Unlike the online setup, the fallback here does not hide
        ' column 36.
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
        End If

        ' Document type 663400 always uses the numbering based on Pr1. Other types switch on
        ' Prg_Fin_Nalozi: 0 keeps that numbering, and any other value asks Krijo_FinDok_BrojDok_IN
        ' using the account text filled above.
        If Par_TipDok = "663400" Then
            txt_Br_Kalk.Value = Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
        Else
            If My.Settings.Prg_Fin_Nalozi = 0 Then
                txt_Br_Kalk.Value = Krijo_BrojDok_IN(Par_TipDok, Par_Pr1, Par_Datanal)
            Else
                txt_Br_Kalk.Value = Krijo_FinDok_BrojDok_IN(Par_TipDok, txt_PR1_konto.Text)
            End If
        End If

        '===============================================================================================================================
        If Par_TipDok = "663130" Then
            ' Shows only the columns the 663130 type needs, overriding every earlier visibility
            ' choice, including the program-type columns 32 to 35. Columns 1 and 2 are left as
            ' they were.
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

            ' Places 40, 41, 4, 6 and 12 at display positions 4 to 8 in that order. Load later
            ' moves column 37 to position 9, but column 37 is hidden here.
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

            ' The same 11-point font is applied at all four style levels so existing, alternating
            ' and newly created rows look alike.
            DG.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
            DG.RowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
            DG.AlternatingRowsDefaultCellStyle.Font = New Font("Microsoft Sans Serif", 11, FontStyle.Regular)
            DG.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", 11, FontStyle.Regular)

            ' The template height affects rows created after this point, not rows already in the
            ' grid.
            DG.RowTemplate.Height = 30
            DG.RowHeadersWidth = 30

        Else
            ' Every other document type keeps columns 40 and 41 hidden.
            DG.Columns(40).Visible = False
            DG.Columns(41).Visible = False

        End If

    End Sub

End Class
