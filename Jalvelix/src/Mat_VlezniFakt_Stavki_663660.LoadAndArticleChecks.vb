' Prepares an incoming-invoice item form for a new entry or for an edit, and checks the article
' codes and names typed into its grid. Lexo_Fillim_Insert and Lexo_Fillim_Update both copy header
' values from the shared variables (dobavuvac, Pr1, Datanal, FakturaBr and the amounts) into the
' controls. They hide or lock grid columns depending on My.Settings.Firma_EdbMK and set PLT_Tip
' from the first three characters of the Pr1 account. Both use Nama_Emrin_Konto to show account
' names. Art_ID_Nuk_Egziston and Art_Emri_Nuk_Egziston query the article table and, when there is
' no single match, open the browse dialog and write the value held in AABrowse into column 1 of
' the current grid row. Option Compare Text makes string comparisons here, such as the "660"/"663"
' checks, case-insensitive.
Option Compare Text

Imports Microsoft.VisualBasic
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types
Imports System
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports BarcodeLib

Partial Public Class Mat_VlezniFakt_Stavki_663660
    Inherits System.Windows.Forms.Form

#Region "313 PDV Prijava Te si Jalvelix "

    ''' <summary>
    ''' Set by both Lexo_Fillim methods: False when Firma_EdbMK is 0, True for any other value.
    ''' </summary>
    Dim DDVMK As Boolean
    ''' <summary>
    ''' Becomes "660" or "663" when the Pr1 account starts with those digits; any other prefix
    ''' leaves the previous value (initially Nothing).
    ''' </summary>
    Private PLT_Tip As String

    ''' <summary>
    ''' Insert mode: lays out the form for a new document and asks Krijo_BrojDok for a fresh
    ''' document number based on TipDok and the Pr1 account.
    ''' </summary>
    Public Sub Lexo_Fillim_Insert()
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If


        If My.Settings.Firma_EdbMK = 0 Then 'Firmi ne Makdoniaj 
            ' When Firma_EdbMK is 0, all the per-rate base and tax totals and their labels for 18,
            ' 10 and 5 are hidden, and the grid shows a different column set from the nonzero
            ' branch.
            vkup_Osn18.Visible = False
            Vkup_Osn5.Visible = False
            V_Vkalk18.Visible = False
            V_Vkalk5.Visible = False
            lbl_osn18.Visible = False
            lbl_osn5.Visible = False
            lbl_t18.Visible = False
            lbl_t5.Visible = False
            lbl_tt18.Visible = False
            lbl_tt5.Visible = False
            txt_Vlezen_10.Visible = False
            UltraLabel26.Visible = False
            txt_Vlezen_18.Visible = False
            txt_Vlezen_5.Visible = False
            V_Vkalk10.Visible = False
            UltraLabel34.Visible = False
            Vkup_Osn10.Visible = False
            UltraLabel33.Visible = False

            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr

            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_10.Value = Prenesen10DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            ' Column 23 is shown only when Pr2 holds a value. Column 24 follows the same rule
            ' using Usluga.
            If Pr2 = Nothing Then
                DG.Columns(23).Visible = False
            Else
                DG.Columns(23).Visible = True
            End If
            If Usluga = Nothing Then
                DG.Columns(24).Visible = False
            Else
                DG.Columns(24).Visible = True
            End If
            ' This branch shows column 5 and hides columns 9, 11, 13, 14, 18, 21 and 22. The other
            ' branch hides columns 3, 13, 14, 17, 21, 22 and 25–31, and also makes columns 9, 10,
            ' 13, 14, 15, 17 and 20 read-only.
            DG.Columns(5).Visible = True
            DG.Columns(9).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns(14).Visible = False
            DG.Columns(18).Visible = False
            DG.Columns(21).Visible = False
            DG.Columns(22).Visible = False

        Else


            ' Nonzero Firma_EdbMK: the rate totals stay visible, and the computed columns are
            ' locked so that only the input columns can be edited.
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

            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr

            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_10.Value = Prenesen10DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            If Pr2 = Nothing Then
                DG.Columns(23).Visible = False
            Else
                DG.Columns(23).Visible = True
            End If
            If Usluga = Nothing Then
                DG.Columns(24).Visible = False
            Else
                DG.Columns(24).Visible = True
            End If
        End If

        ' Substring(0, 3) needs at least three characters in the account text, or it throws. For
        ' example, "6631" gives "663", so PLT_Tip becomes "663"; "4010" gives "401", so PLT_Tip is
        ' left unchanged.
        Dim PLT_Klasa As String = txt_PR1_konto.Text.Substring(0, 3)
        If PLT_Klasa = "660" Then
            PLT_Tip = "660"
        ElseIf PLT_Klasa = "663" Then
            PLT_Tip = "663"
        End If
        txt_Br_Kalk.Value = Krijo_BrojDok(TipDok, txt_PR1_konto.Text)
        ' Focuses the grid and selects column 1 of row 0, where the article code is typed. This
        ' needs the grid to have at least one row.
        DG.Focus()
        DG.Select()
        DG(1, 0).Selected = True
    End Sub
    ''' <summary>
    ''' Asks the user to confirm leaving without saving. Only Yes closes the form; No keeps it open
    ''' and does nothing else.
    ''' </summary>
    Public Sub DILEXIT()
        Dim dr As DialogResult = MessageBox.Show("Дали сте сигурни да излезете без снимање на податоците", "ВНИМАНИЕ !!!!", MessageBoxButtons.YesNo)

        If dr = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        ElseIf dr = Windows.Forms.DialogResult.No Then
        End If
    End Sub
    ''' <summary>
    ''' Edit mode: follows the same layout as Lexo_Fillim_Insert, but takes the document number from
    ''' BrDokUpdate. In the zero branch it also leaves the 10% total, the 10% input field and their
    ''' labels visible.
    ''' </summary>
    Public Sub Lexo_Fillim_Update()
        If My.Settings.Firma_EdbMK = 0 Then
            DDVMK = False
        Else
            DDVMK = True
        End If


        ' The number is set before the layout, so editing keeps the existing document number
        ' instead of generating a new one.
        txt_Br_Kalk.Value = BrDokUpdate

        If My.Settings.Firma_EdbMK = 0 Then 'Firmi ne Makdoniaj 
            vkup_Osn18.Visible = False
            Vkup_Osn5.Visible = False
            V_Vkalk18.Visible = False
            V_Vkalk5.Visible = False
            lbl_osn18.Visible = False
            lbl_osn5.Visible = False
            lbl_t18.Visible = False
            lbl_t5.Visible = False
            lbl_tt18.Visible = False
            lbl_tt5.Visible = False

            txt_Vlezen_18.Visible = False
            txt_Vlezen_5.Visible = False

            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr

            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_10.Value = Prenesen10DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            If Pr2 = Nothing Then
                DG.Columns(23).Visible = False
            Else
                DG.Columns(23).Visible = True
            End If
            If Usluga = Nothing Then
                DG.Columns(24).Visible = False
            Else
                DG.Columns(24).Visible = True
            End If
            DG.Columns(5).Visible = True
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
            DG.Columns(9).ReadOnly = True
            DG.Columns(10).ReadOnly = True
            DG.Columns(13).ReadOnly = True
            DG.Columns(14).ReadOnly = True
            DG.Columns(15).ReadOnly = True
            DG.Columns(17).ReadOnly = True
            DG.Columns(20).ReadOnly = True

            txt_Dob_Konto.Text = dobavuvac
            txt_Dob_Emri.Text = Nama_Emrin_Konto(dobavuvac)
            txt_PR1_konto.Text = Pr1
            txt_Pr1_Emri.Text = Nama_Emrin_Konto(Pr1)
            cmb_Data.Value = Datanal
            txt_Faktura_BR.Text = FakturaBr

            txt_Iznos_Faktura_SoDDB.Value = FakturasoDDV
            txt_Iznos_faktura_Bez_DDV.Value = FakturabezDDV
            txt_Vlezen_5.Value = Prenesen5DDV
            txt_Vlezen_10.Value = Prenesen10DDV
            txt_Vlezen_18.Value = Prenesen18DDV
            If Pr2 = Nothing Then
                DG.Columns(23).Visible = False
            Else
                DG.Columns(23).Visible = True
            End If
            If Usluga = Nothing Then
                DG.Columns(24).Visible = False
            Else
                DG.Columns(24).Visible = True
            End If
        End If

        Dim PLT_Klasa As String = txt_PR1_konto.Text.Substring(0, 3)
        If PLT_Klasa = "660" Then
            PLT_Tip = "660"
        ElseIf PLT_Klasa = "663" Then
            PLT_Tip = "663"
        End If
        DG.Focus()
        DG.Select()
        DG(1, 0).Selected = True

    End Sub
    ''' <summary>
    ''' Looks up the display name of an account. When Prg_Fin_Subanalitika is 0, it reads the
    ''' analytic chart of accounts; for any other value it reads clients by sub-account. A name is
    ''' returned only when exactly one row matches; zero or several rows, or any exception, give "".
    ''' A Nothing account is sent as "".
    ''' </summary>
    Public Function Nama_Emrin_Konto(ByVal konto As String) As String
        Dim sqlkon As String = Nothing
        If My.Settings.Prg_Fin_Subanalitika = 0 Then
            sqlkon = " SELECT konplan_anal.Anal_Emri FROM konplan_anal " & _
                     " WHERE konplan_anal.Anal_konto = @konto;"

        Else
            sqlkon = " SELECT klient.Klient_Emri FROM klient WHERE klient.Klient_Konto_Sub = @konto;"
        End If


        Dim DT_konto As New DataTable
        Try
            Dim Cmd As MySqlCommand
            Dim SQLDA As MySqlDataAdapter

            Using MyConnection_konto As New MySqlConnection(My.Settings.DBConnStr)
            MyConnection_konto.Open()

            Cmd = New MySqlCommand
            DT_konto.Clear()

            SQLDA = New MySqlDataAdapter(sqlkon, MyConnection_konto)
            ' The value goes in as a bound parameter, so the account text is never spliced into
            ' the SQL.
            SQLDA.SelectCommand.Parameters.AddWithValue("@konto", If(konto, ""))
            SQLDA.Fill(DT_konto)

            MyConnection_konto.Close()

            If DT_konto.Rows.Count = 1 Then
                ' Item(0) is converted to String on return. A DBNull name fails that conversion,
                ' and the Catch below then returns "".
                Return DT_konto.Rows(0).Item(0)
            Else
                Return ""
            End If
            End Using

        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Left-pads whole numbers to six characters: 42 falls in the &lt;= 99 case, so "0000" &amp; 42
    ''' gives "000042". Values above 99999, such as 123456, are returned unpadded as "123456".
    ''' </summary>
    Private Function GenerateID(ByVal vlera As Double) As String
        Dim id As String = ""

        If vlera <= 9 Then
            id = "00000" & vlera
        ElseIf vlera <= 99 Then
            id = "0000" & vlera
        ElseIf vlera <= 999 Then
            id = "000" & vlera
        ElseIf vlera <= 9999 Then
            id = "00" & vlera
        ElseIf vlera <= 99999 Then
            id = "0" & vlera
        Else
            id = vlera.ToString
        End If

        Return id
    End Function

    ''' <summary>
    ''' Checks that the internal article code exists, joined to its tax type. If no row matches, the
    ''' browse dialog opens seeded with the current cell's value, and whatever AABrowse holds
    ''' afterwards is written back into column 1. If a row matches, AABrowse takes the code as
    ''' given. DG.CurrentRow must not be Nothing when no row matches.
    ''' </summary>
    Public Sub Art_ID_Nuk_Egziston(ByVal artikulli_id As String)
        Dim MySqlConnection As New MySqlConnection
        Dim sSql As String
        Dim SQLDA As MySqlDataAdapter
        Dim DtSet As DataTable
        DtSet = New DataTable

        MySqlConnection.ConnectionString = My.Settings.DBConnStr
        sSql = " SELECT art.Art_ID, art.Art_NrIntern, " & _
               " art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " & _
               "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, art.Art_MK, " & _
               " art.Art_Sherbim, llojtatimesh.Tatim_Perqin " & _
               " FROM art , llojtatimesh " & _
               " WHERE art.Art_NrIntern = @artikulli_id AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID "

        ' Open sits outside the Try, so a connection failure reaches the caller. The Finally
        ' closes the connection only once the open has succeeded.
        MySqlConnection.Open()
        Try
        SQLDA = New MySqlDataAdapter(sSql, MySqlConnection)
        SQLDA.SelectCommand.Parameters.AddWithValue("@artikulli_id", If(artikulli_id, ""))
        SQLDA.Fill(DtSet)
        Finally
        MySqlConnection.Close()
        End Try

        ' Only the row count is used; the selected columns themselves are not read here.
        If DtSet.Rows.Count = 0 Then
            Dim frm2 As New Mat_VlezniFakturi_Art_Browse
            frm2.T_Art = DG(1, DG.CurrentRow.Index).Value
            frm2.ShowDialog()
            frm2.Dispose()
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        Else

            AABrowse = artikulli_id
        End If
    End Sub
    Public Sub Art_Emri_Nuk_Egziston(ByVal artikulli_emri As String)
        Dim MySqlConnection As New MySqlConnection
        Dim sSql As String
        Dim SQLDA As MySqlDataAdapter
        Dim DtSet As DataTable
        DtSet = New DataTable

        MySqlConnection.ConnectionString = My.Settings.DBConnStr
        sSql = " SELECT 	art.Art_ID, art.Art_NrIntern, " & _
               "art.Art_Emri, art.Art_Tatim_ID, art.Art_Njesia, art.Art_Cmimi_Pakic, " & _
               "art.Art_Cmimi_Furnizues, art.Art_Cmimi_Shumic, " & _
               " art.Art_MK, art.Art_Sherbim, llojtatimesh.Tatim_Perqin" & _
               " FROM art, llojtatimesh" & _
               " WHERE art.Art_Emri LIKE CONCAT(@artikulli_emri, '%') AND art.Art_Tatim_ID = llojtatimesh.Tatim_ID"


        MySqlConnection.Open()
        DtSet.Clear()

        Try
        SQLDA = New MySqlDataAdapter(sSql, MySqlConnection)
        SQLDA.SelectCommand.Parameters.AddWithValue("@artikulli_emri", If(artikulli_emri, ""))
        SQLDA.Fill(DtSet)

        Finally
        MySqlConnection.Close()
        End Try

        If DtSet.Rows.Count = 0 Then
            Dim frm2 As New Mat_VlezniFakturi_Art_Browse
            frm2.T_Art = artikulli_emri

            frm2.ShowDialog()
            frm2.Dispose()
            DG(1, DG.CurrentRow.Index).Value = AABrowse


        ElseIf DtSet.Rows.Count = 1 Then
            ' Item(1) is Art_NrIntern by the SELECT order. The code, not the typed name, goes into
            ' column 1 and AABrowse.
            DG(1, DG.CurrentRow.Index).Value = DtSet.Rows(0).Item(1)
            AABrowse = DtSet.Rows(0).Item(1)
        Else
            ' Several matches: the user picks one in the browse dialog, seeded with the typed
            ' name. The cell then receives AABrowse, as in the no-match case.
            Dim frm2 As New Mat_VlezniFakturi_Art_Browse
            frm2.T_Art = artikulli_emri
            frm2.ShowDialog()
            frm2.Dispose()
            DG(1, DG.CurrentRow.Index).Value = AABrowse
        End If

    End Sub
#End Region
End Class
