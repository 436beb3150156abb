' Opens the sales invoice line-entry form with the header data that the caller passes in through
' the public properties. The Load handler uses that data to fill the salesperson combo, set
' currency and rate, and show or hide grid columns according to settings. For the "insertPOS" mode
' it also copies header fields into the form and reads POS data before totals are computed. The
' name lookups each open their own MySQL connection and run a parameterized query. Option Compare
' Text makes string comparisons case-insensitive, including the Select Case on Par_llojForme.
Option Compare Text

Imports System.Data
Imports Infragistics.Win.UltraWinGrid
Imports MySql.Data.MySqlClient
Imports Infragistics.Win.UltraWinCombo
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win

Partial Public Class MatEX_Prodazba_Izlezni_Fakturi_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set these properties before the form is shown, because the Load handler and
    ''' Lexo_Fillim_Insert read them.
    ''' </summary>
    Public Property Par_PrMest_Sub As String
    Public Property Par_Valuta As String
    Public Property Par_ArhivBr As String


    ''' <summary>
    ''' Copied into txt_kurs when the form loads.
    ''' </summary>
    Public Property Par_kurs As Double
    Public Property Par_DokID As Integer
    ''' <summary>
    ''' In Load, only the value 1 shows columns 33 and 34 and moves them to the front. In
    ''' Lexo_Fillim_Insert, any non-zero value puts the first selected cell in column 33 instead of
    ''' column 1.
    ''' </summary>
    Public Property Par_MultiOE As Integer

    Public Property Par_Kont7_18 As String
    Public Property Par_Kont7_10 As String
    Public Property Par_Kont7_5 As String
    Public Property Par_Kont7_0 As String


    Public Property Par_Par_KontU_5 As String
    Public Property Par_Par_KontU_10 As String
    Public Property Par_Par_KontU_18 As String
    Public Property Par_Par_KontU_0 As String

    Public Property Par_VetUsluga As Byte

    Public Property Par_OldFIDGUI As String
    Public Property Par_Analitic As String

    Public Property Par_Opis As String
    ''' <summary>
    ''' Only "insertPOS" triggers the insert path in Load.
    ''' </summary>
    Public Property Par_llojForme As String
    Public Property Par_TipDok As String
    Public Property Par_OldFID As String

    Public Property Par_FakturaBr As String
    Public Property Par_ProdaznoMesto As String
    ''' <summary>
    ''' Passed to MeriteDhenat_Kupuvac and shown in txt_Kup_Konto.
    ''' </summary>
    Public Property Par_Kupuvac As String
    Public Property Par_DatumOD As Date

    Public Property Par_DatumDO As Date
    Public Property Par_BrDok As Integer
    ''' <summary>
    ''' A value of 1 ticks chkbox_clen32, but only when Firma_EdbMK is non-zero.
    ''' </summary>
    Public Property Par_Clen32 As Integer
    Public Property Par_RokDena As Integer
    Public Property Par_komercialist As String
    Public Property Par_PrejFature As String
    Public Property Par_PrejIspratnice As String
    Public Property Par_SubKupuvac As String

    ''' <summary>
    ''' F5 and F9 run their handlers. F6 to F8 are matched but do nothing. Any exception from the
    ''' handlers is caught here and shown in a message.
    ''' </summary>
    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Stavki_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyCode
                Case Keys.F5
                    _F5()
                Case Keys.F6

                Case Keys.F7

                Case Keys.F8

                Case Keys.F9
                    _F9()

            End Select
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Fills the salesperson combo with rows where Komerc_delete = 0, sorted by first name. If the
    ''' query fails, the message is shown and the combo is left unbound.
    ''' </summary>
    Sub mbush_cmb_komercialist()
        Dim sSQL1 As String = _
        "SELECT komerc.Komerc_ID, CONCAT(komerc.Komerc_Emri, ' ' , komerc.Komerc_Mbiemri) as EMRI FROM komerc WHERE komerc.Komerc_delete = 0 ORDER BY komerc.Komerc_Emri ASC"

        Dim DS As DataSet = New DataSet
        Try
            ' The Using block disposes the connection even when Fill throws.
            Using MyConn01 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn01.Open()
            Dim MyCmnd01 As New MySqlCommand
            DS.Clear()
            Dim MyDa01 As New MySql.Data.MySqlClient.MySqlDataAdapter(sSQL1, MyConn01)
            MyDa01.Fill(DS, "TABELA")
            MyConn01.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try

        ' The DataSet holds the single table "TABELA", so the combo binds to it.
        cmb_komercialist.DataSource = DS
        cmb_komercialist.DataMember = ""
        cmb_komercialist.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_komercialist.DisplayLayout.Bands(0).RowLayoutStyle = UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' Komerc_ID is the value member, so assigning Par_komercialist to Value in Load selects a
        ' salesperson by ID.
        cmb_komercialist.ValueMember = "Komerc_ID"
        cmb_komercialist.DisplayMember = "EMRI"

        cmb_komercialist.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' Column 0 is Komerc_ID, so hiding it leaves only the name visible in the drop-down.
        cmb_komercialist.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Width = 450
        cmb_komercialist.DisplayLayout.Bands(0).Columns(1).Header.Caption = "Име"
        cmb_komercialist.MaxDropDownItems = 20

        Dim fltr As New IComboFilter(cmb_komercialist, "EMRI")

    End Sub


    Private Sub MatEX_Prodazba_Izlezni_Fakturi_Stavki_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fresh identifiers are created on each load, and newFIDGUI is a new GUID string.
        newFID = Krijo_FID()
        newFIDGUI = System.Guid.NewGuid.ToString

        mbush_cmb_komercialist()
        cmb_komercialist.Value = Par_komercialist

        txt_kurs.Value = Par_kurs
        cmb_Valuta.Value = Par_Valuta

        ' Only the font size comes from settings; the family stays the same.
        Me.Font = New System.Drawing.Font(Me.Font.FontFamily, CSng(My.Settings.Prg_MadhsiaFont))


        ' When the setting is non-zero, column 22 is shown in the fourth position (DisplayIndex
        ' 3).
        If My.Settings.Prg_Opr_Art_Opis = 0 Then
            DG.Columns(22).Visible = False
        Else
            DG.Columns(22).DisplayIndex = 3
            DG.Columns(22).Visible = True
        End If

        DG.Columns(23).Visible = False ' Nabken iznos
        DG.Columns(35).Visible = False ' LagerId

        DG.Columns(29).Visible = False ' Depo
        DG.Columns(30).Visible = False ' Zaliha Kol

        DG.Columns(20).Visible = False ' vo valuta
        DG.Columns(27).Visible = False ' cena vo valuta
        DG.Columns(28).Visible = False ' iznos vo valuta

        If Par_MultiOE = 1 Then
            DG.Columns(33).Visible = True
            DG.Columns(34).Visible = True

            DG.Columns(33).DisplayIndex = 0
            DG.Columns(34).DisplayIndex = 1
        Else
            DG.Columns(33).Visible = False
            DG.Columns(34).Visible = False
        End If


        ' Runs for every form mode before the mode switch.
        MeriteDhenat_Kupuvac(Par_Kupuvac)


        ' Any other mode value skips straight to the totals.
        Select Case Par_llojForme


            Case "insertPOS"
                ' The grid is emptied first so that the POS data is not appended to leftover rows.
                DG.Rows.Clear()

                Lexo_Fillim_Insert()
                lexo_te_DhenatprejPOS()
                Mbush_teDhenat_Art()

        End Select

        ' Totals are computed after any data has been loaded, whatever the mode.
        mat_Shumat_Gjithsej()


        chk_zaos_dolg.Checked = My.Settings.Prg_Print_Text_ZaostanatDolg
        txt_kupuvac_Rabat.Value = Fak_Kupuvac_Rabat
    End Sub

    ''' <summary>
    ''' Copies the header properties into the form fields and adjusts columns for the company
    ''' settings. It then selects the first cell and builds stock for the sale point as of the start
    ''' date.
    ''' </summary>
    Sub Lexo_Fillim_Insert()


        ' DDVMK is True whenever Firma_EdbMK is non-zero.
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True

        End If


        txt_Br_Dok.Value = Par_BrDok
        txt_Faktura_BR.Text = Par_FakturaBr
        txt_Opis.Text = Par_Opis

        txt_Kup_Konto.Text = Par_Kupuvac
        txt_Kup_Emri.Text = Fak_Kupuvac

        txt_PR1_konto.Text = Par_ProdaznoMesto
        txt_Pr1_Emri.Text = Nama_Emrin_Konto(Par_ProdaznoMesto)

        txt_Sub_Kupuvac.Text = Par_SubKupuvac
        txt_Sub_Kupuvac_IME.Text = Nama_Emrin_SubKupuvac(Par_SubKupuvac)

        ' Dates and term days are set in both branches. When Firma_EdbMK is zero, the Clen32 box
        ' is disabled, columns 5, 9, 11 and 13 are hidden, and columns 2, 4 and 6 are widened.
        If My.Settings.Firma_EdbMK = 0 Then
            cmb_DataOD.Value = Par_DatumOD
            cmb_DatumDO.Value = Par_DatumDO
            txt_Rok_dena.Value = Par_RokDena

            chkbox_clen32.Enabled = False

            DG.Columns(5).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False

            DG.Columns(2).Width = 250

            DG.Columns(6).Width = 120
            DG.Columns(4).Width = 120


        Else
            cmb_DataOD.Value = Par_DatumOD
            cmb_DatumDO.Value = Par_DatumDO
            txt_Rok_dena.Value = Par_RokDena



            If Par_Clen32 = 1 Then
                chkbox_clen32.Checked = True
            Else
                chkbox_clen32.Checked = False

            End If
        End If


        ' Only the value 3 shows columns 31 and 32 and the plan amount field with its label.
        If My.Settings.Prg_Odluka_NabCeni = 3 Then
            DG.Columns(31).Visible = True
            DG.Columns(32).Visible = True

            VV_Plan_Iznos.Visible = True
            lbl_Plan_Iznos.Visible = True
        Else
            DG.Columns(31).Visible = False
            DG.Columns(32).Visible = False

            VV_Plan_Iznos.Visible = False
            lbl_Plan_Iznos.Visible = False

        End If


        ' DG.Item(column, 0) requires row 0 to exist in the grid.
        If Par_MultiOE = 0 Then
            DG.Focus()
            DG.Select()
            DG.Item(1, 0).Selected = True
        Else
            DG.Focus()
            DG.Select()
            DG.Item(33, 0).Selected = True
        End If
        ' Uses the sale point already written into txt_PR1_konto and the start date just set in
        ' cmb_DataOD.
        _Krijo_Zaliha_Art(txt_PR1_konto.Text, cmb_DataOD.Value)
    End Sub

    ''' <summary>
    ''' Returns the account name for konto, passing an empty string when konto is Nothing. It
    ''' returns "" unless exactly one row matches. On an exception it shows the message and returns
    ''' Nothing.
    ''' </summary>
    Function Nama_Emrin_Konto(ByVal konto As String) As String
        Dim Tabela_CMD As String = " SELECT konplan_anal.Anal_Emri FROM konplan_anal WHERE konplan_anal.Anal_konto = @konto;"
        Dim MyTable As DataTable = New DataTable
        Try
            Using MyConn01 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn01.Open()
            Dim MyCmnd01 As New MySqlCommand
            MyTable.Clear()
            Dim MyDa01 As New MySql.Data.MySqlClient.MySqlDataAdapter(Tabela_CMD, MyConn01)
            MyDa01.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))

            MyDa01.Fill(MyTable)
            MyConn01.Close()
            End Using
            If MyTable.Rows.Count = 1 Then
                Return MyTable.Rows(0).Item(0)
            Else
                Return ""
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Follows the same pattern as Nama_Emrin_Konto, but reads the name from klient_sub by
    ''' KlientSub_ID.
    ''' </summary>
    Function Nama_Emrin_SubKupuvac(ByVal Sub_ID As String) As String
        Dim Tabela_CMD As String = "SELECT KlientSub_Emri FROM	klient_sub WHERE KlientSub_ID = @subid;"
        Dim MyTable As DataTable = New DataTable
        Try
            Using MyConn01 As New MySqlConnection(My.Settings.DBConnStr)
            MyConn01.Open()
            Dim MyCmnd01 As New MySqlCommand
            MyTable.Clear()
            Dim MyDa01 As New MySql.Data.MySqlClient.MySqlDataAdapter(Tabela_CMD, MyConn01)
            MyDa01.SelectCommand.Parameters.AddWithValue("@subid", If(Sub_ID, ""))

            MyDa01.Fill(MyTable)
            MyConn01.Close()
            End Using
            If MyTable.Rows.Count = 1 Then
                Return MyTable.Rows(0).Item(0)
            Else
                Return ""
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function


    ''' <summary>
    ''' Renumbers column 0 with 1-based positions each time a row is entered. For example, three
    ''' rows get 1, 2 and 3, and Rows.Count also counts a new-row placeholder if the grid shows one.
    ''' </summary>
    Private Sub DG_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DG.RowEnter
        For I As Integer = 0 To DG.Rows.Count - 1
            DG.Item(0, I).Value = I + 1
        Next
    End Sub

End Class
