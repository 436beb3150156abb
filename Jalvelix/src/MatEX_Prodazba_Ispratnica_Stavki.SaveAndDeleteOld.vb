' Saves edits to an outgoing dispatch note, and reloads its item grid from the database. _Sinimi
' first checks the grid with Kontrollo. It then calls Incizo_BTN_F9 and _Ispratnica_Edit_mode. For
' document type 663660 it clears the old posting entries and writes a pair of new ones for
' VV_Vkupno, using the fields PrintFID and _datatime, then closes the form. The Delete_* helpers
' each remove the rows for one key from one table. Update_Mbushe_DG rebuilds DG and several header
' controls from mat_stavki_isprat_out joined to art.
Option Compare Text
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports System.Data
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    Inherits System.Windows.Forms.Form

    Dim PrintFID As String
    Dim _datatime As Date
    ''' <summary>
    ''' Re-entry guard for _Sinimi: set to 1 while a save runs and reset to 0 on every exit path, so
    ''' a second call made during a save does nothing.
    ''' </summary>
    Private _snimi_Proceduar As Byte

    ''' <summary>
    ''' Nothing is saved when Kontrollo fails. While _snimi_Proceduar is nonzero, the whole Try body
    ''' is skipped and the call returns silently.
    ''' </summary>
    Public Sub _Sinimi()
        If Kontrollo() = False Then
            MsgBox("Проверетеги податоците / Kontrollonı të dhënat / Bilgileri kontrol edin .. ", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If
        Try
            If _snimi_Proceduar = 0 Then
                _snimi_Proceduar = 1
                Me.UseWaitCursor = True
                Incizo_BTN_F9()
                _Ispratnica_Edit_mode(Par_OldFID, 0)
                ' Only type 663660 posts entries. For any other type the edit calls above still
                ' run and the form closes without posting.
                If Par_TipDok = "663660" Then
                    ' When Par_MultiOE is 1, the delete and both postings pass an empty account
                    ' instead of txt_PR1_konto, so they are not tied to one sales-point account.
                    If Par_MultiOE = 1 Then
                        Delete_Promet_Out(Par_OldFID, "")
                        ' The old entries are already gone at this point. A zero total therefore
                        ' removes the postings without writing new ones, and the form closes.
                        If VV_Vkupno.Value = 0 Then
                            _snimi_Proceduar = 0
                            Me.UseWaitCursor = False
                            Me.Close()
                            Exit Sub
                        End If
                        ' The first entry of the pair uses Par_TipDok and side "D", with the total
                        ' in the first amount slot. Its text is the invoice number plus " pl.K".
                        Promet_Incizo(Par_TipDok, "", txt_Kup_Konto.Text, "D", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime,
                                     0, cmb_komercialist.Value, Kupuvac_ID)
                        ' The counterpart entry uses fixed type 102660 and side "P", with the
                        ' total in the second amount slot. Both entries share PrintFID, the user
                        ' id and _datatime.
                        Promet_Incizo("102660", "", txt_Kup_Konto.Text, "I", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime,
                                     0, cmb_komercialist.Value, Kupuvac_ID)
                    Else
                        Delete_Promet_Out(Par_OldFID, txt_PR1_konto.Text)
                        If VV_Vkupno.Value = 0 Then
                            _snimi_Proceduar = 0
                            Me.UseWaitCursor = False
                            Me.Close()
                            Exit Sub
                        End If
                        Promet_Incizo(Par_TipDok, txt_PR1_konto.Text, txt_Kup_Konto.Text, "D", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text & " pl.K", "D", VV_Vkupno.Value, 0, PrintFID, My.Settings.App_user_id, _datatime,
                                     0, cmb_komercialist.Value, Kupuvac_ID)
                        Promet_Incizo("102660", txt_PR1_konto.Text, txt_Kup_Konto.Text, "I", _datatime, txt_Br_Dok.Value, "Ispr.: " & txt_Faktura_BR.Text, "P", 0, VV_Vkupno.Value, PrintFID, My.Settings.App_user_id, _datatime,
                                     0, cmb_komercialist.Value, Kupuvac_ID)
                    End If
                End If
                _snimi_Proceduar = 0
                Me.UseWaitCursor = False
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            ' On an exception the guard and cursor are reset so the user can retry. The form stays
            ' open and shows the full exception text.
            _snimi_Proceduar = 0
            Me.UseWaitCursor = False
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Scans every row, skipping the last two grid columns, and compares each cell's text with the
    ''' spellings a Double gives for infinities and NaN. Option Compare Text makes the match
    ''' case-insensitive. Cells that pass turn white. The first failing cell turns LightSalmon and
    ''' the scan stops there, so cells after it keep their old colour.
    ''' </summary>
    Public Function Kontrollo() As Boolean
        Dim Povikuvac As String
        Dim Vrati As Boolean = True
        For iRow As Integer = 0 To DG.Rows.Count - 1
            For jCel As Integer = 0 To DG.Columns.Count - 3
                ' NotNull supplies "" for empty cells, so blank cells pass the check.
                Povikuvac = NotNull(DG.Item(jCel, iRow).Value, "")
                If Povikuvac = "Infinity" Or Povikuvac = "NaN" Or Povikuvac = "-Infinity" Then
                    DG.Rows(iRow).Cells(jCel).Style.BackColor = Color.LightSalmon
                    Vrati = False
                    Return False
                Else
                    DG.Rows(iRow).Cells(jCel).Style.BackColor = Color.White
                End If
            Next
        Next
        Return Vrati
    End Function
    Public Sub Delete_Isprat_Out(ByVal IspratFID As String)
        ' An empty key ends the call before any connection is opened. The other two Delete helpers
        ' have no such check.
        If IspratFID = "" Or IspratFID = Nothing Then
            Exit Sub
        End If
        Dim MyCnE As MySqlConnection
        Dim sql As String
        sql = " DELETE FROM mat_stavki_isprat_out  WHERE Mat_Isprat_Out_FID=@Mat_Isprat_Out_FID"
        Dim myCommand As MySqlCommand = New MySqlCommand
        Try
            MyCnE = New MySqlConnection(My.Settings.DBConnStr)
            MyCnE.Open()
            With myCommand
                .CommandText = sql
                .Connection = MyCnE
                .Parameters.AddWithValue("@Mat_Isprat_Out_FID", IspratFID)
                .ExecuteNonQuery()
            End With
            MyCnE.Close()
        Catch myerror As Exception
            ' Errors are shown, not rethrown, so a caller keeps going after a failed delete.
            If MyCnE IsNot Nothing Then MyCnE.Close()
            MsgBox(myerror.ToString)
            Exit Sub
        End Try
    End Sub
    Public Sub Delete_Nivelacija_Old(ByVal NIVELACIJA_FID As String)
        Dim MyCnE As MySqlConnection
        Dim sql As String
        sql = " DELETE FROM mat_nivelacija WHERE Nivel_FID=@Nivel_FID "
        Dim myCommand As MySqlCommand = New MySqlCommand
        Try
            MyCnE = New MySqlConnection(My.Settings.DBConnStr)
            MyCnE.Open()
            With myCommand
                .CommandText = sql
                .Connection = MyCnE
                ' If() turns a Nothing key into "", so the parameter always gets a string value.
                .Parameters.AddWithValue("@Nivel_FID", If(NIVELACIJA_FID, ""))
                .ExecuteNonQuery()
            End With
            MyCnE.Close()
        Catch myerror As Exception
            If MyCnE IsNot Nothing Then MyCnE.Close()
            MsgBox(myerror.ToString)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every mat_stavki_out row whose Mat_Stavki_Out_FID equals the given key, on its own
    ''' connection. A Nothing key is sent as "".
    ''' </summary>
    Public Sub Delete_MatStavki_Old(ByVal MatFinDok_ID As String)
        Dim MyCnE As MySqlConnection
        Dim sql As String
        sql = " DELETE FROM mat_stavki_out WHERE Mat_Stavki_Out_FID=@Mat_Stavki_Out_FID"
        Dim myCommand As MySqlCommand = New MySqlCommand
        Try
            MyCnE = New MySqlConnection(My.Settings.DBConnStr)
            MyCnE.Open()
            With myCommand
                .CommandText = sql
                .Connection = MyCnE
                .Parameters.AddWithValue("@Mat_Stavki_Out_FID", If(MatFinDok_ID, ""))
                .ExecuteNonQuery()
            End With
            MyCnE.Close()
        Catch myerror As Exception
            If MyCnE IsNot Nothing Then MyCnE.Close()
            MsgBox(myerror.ToString)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' The grid is cleared before the query runs, so a failed load leaves DG empty. The WHERE join
    ''' drops items that have no matching art.Art_NrIntern. The subquery adds stock for the item's
    ''' sales point as the last result column (index 38). It is NULL when art_zaliha has no row for
    ''' that point.
    ''' </summary>
    Public Sub Update_Mbushe_DG(ByVal OldFID As String, ByVal Oeja As String)
        DG.Rows.Clear()
        Dim sql As String
        sql = "SELECT  mat_stavki_isprat_out.Mat_Isprat_Out_Rbr, " & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_Sifra, " & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_Naziv," & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_EdMera," & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_Kolicina," & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_CenaBezDDV," & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_CenaSoDDV," & _
              vbTab & "mat_stavki_isprat_out.Mat_Isprat_Out_RabatPos," & _
              "  mat_stavki_isprat_out.Mat_Isprat_Out_RabatDen," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaBezDDV," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_ProdCenaSoDDV," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosBezDDV," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_ProdIznosSoDDV," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_PresmDDV," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_Usluga," & _
              "  mat_stavki_isprat_out.Mat_Isprat_Out_DDVStapka," & _
              " mat_stavki_isprat_out.Mat_Isprat_Out_FID," & _
              " art.Art_MK," &
              " Mat_Isprat_Out_Opis_Art_Opis," &
             " Mat_Isprat_Out_GUI," &
            " Mat_Isprat_Out_PaketKol," &
            " art.Art_Paket_Sasia," &
           " Mat_Isprat_Out_Dev_Cena," &
           " Mat_Isprat_Out_Dev_Iznos," &
           " art.Art_ID," &
           " Mat_Isprat_Out_Komercialist," &
           " Mat_Isprat_Out_Opis_Faktura," &
           " Mat_Isprat_Out_Col_Serija," &
           " Mat_Isprat_Out_Col_Rok," &
           " Mat_Isprat_Out_MultiOE," &
           " Mat_Isprat_Out_ProdMesto," &
           " art.Art_Cmimi_Pakic_DDV," &
           " art.Art_Cmimi_Pakic ," &
           " art.Art_Cmimi_Furnizues," &
           " Art_Cmimi_Furnizues_DDV," &
           " Mat_Isprat_Out_Clen32," &
           " Mat_Isprat_Out_KlientSub," &
           " Art_Cmim_Shites_Gar," &
        vbTab & "(SELECT Zaliha_Kol FROM art_zaliha WHERE art_zaliha.Zaliha_PrMesto = Mat_Isprat_Out_ProdMesto AND art_zaliha.Zaliha_Sifra =  Mat_Isprat_Out_Sifra) " &
              " FROM art , mat_stavki_isprat_out" &
" WHERE art.Art_NrIntern = mat_stavki_isprat_out.Mat_Isprat_Out_Sifra" &
              " AND mat_stavki_isprat_out.Mat_Isprat_Out_FID = @Mat_Isprat_Out_FID" &
              " ORDER BY mat_stavki_isprat_out.Mat_Isprat_Out_Rbr ASC"

        Dim myConnInfaktura As MySqlConnection
        Dim myCommandInfaktura As MySqlCommand
        Dim myDA As MySqlDataAdapter
        Dim myDT As DataTable
        Try
            myConnInfaktura = New MySqlConnection(My.Settings.DBConnStr)
            myDT = New DataTable
            myConnInfaktura.Open()
            myDT.Clear()
            myCommandInfaktura = New MySqlCommand
            myDA = New MySqlDataAdapter(sql, myConnInfaktura)
            ' Only the FID parameter is bound. The Oeja argument plays no part in the query.
            myDA.SelectCommand.Parameters.AddWithValue("@Mat_Isprat_Out_FID", If(OldFID, ""))
            myDA.Fill(myDT)
            myConnInfaktura.Close()
            If myDT.Rows.Count > 0 Then
                For i As Integer = 0 To myDT.Rows.Count - 1 Step +1
                    DG.Rows.Insert(i, (New Object() {}))
                    ' Result columns 0 to 13 map one-to-one onto grid columns 0 to 13. From column
                    ' 15 on, the grid order differs from the SELECT order; for example, grid 16
                    ' takes Art_ID (result 24) and grid 20 takes stock (result 38).
                    DG.Item(0, i).Value = myDT.Rows(i).Item(0)
                    DG.Item(1, i).Value = myDT.Rows(i).Item(1)
                    DG.Item(2, i).Value = myDT.Rows(i).Item(2)
                    DG.Item(3, i).Value = myDT.Rows(i).Item(3)
                    DG.Item(4, i).Value = myDT.Rows(i).Item(4)
                    DG.Item(5, i).Value = myDT.Rows(i).Item(5)
                    DG.Item(6, i).Value = myDT.Rows(i).Item(6)
                    DG.Item(7, i).Value = myDT.Rows(i).Item(7)
                    DG.Item(8, i).Value = myDT.Rows(i).Item(8)
                    DG.Item(9, i).Value = myDT.Rows(i).Item(9)
                    DG.Item(10, i).Value = myDT.Rows(i).Item(10)
                    DG.Item(11, i).Value = myDT.Rows(i).Item(11)
                    DG.Item(12, i).Value = myDT.Rows(i).Item(12)
                    DG.Item(13, i).Value = myDT.Rows(i).Item(13)

                    ' Usluga (result 14) is shown as a checkbox in grid column 14: 0 gives False
                    ' and any other value gives True. The raw value is also kept in grid column
                    ' 19.
                    If myDT.Rows(i).Item(14) = 0 Then
                        DG.Item(14, i).Value = False
                    Else
                        DG.Item(14, i).Value = True
                    End If

                    DG.Item(15, i).Value = myDT.Rows(i).Item(15)
                    DG.Item(16, i).Value = myDT.Rows(i).Item(24)
                    DG.Item(17, i).Value = myDT.Rows(i).Item(33)
                    DG.Item(18, i).Value = myDT.Rows(i).Item(34)
                    DG.Item(19, i).Value = myDT.Rows(i).Item(14)
                    DG.Item(20, i).Value = myDT.Rows(i).Item(38)
                    DG.Item(21, i).Value = myDT.Rows(i).Item(17)
                    DG.Item(22, i).Value = myDT.Rows(i).Item(18)
                    DG.Item(23, i).Value = myDT.Rows(i).Item(20)
                    DG.Item(24, i).Value = myDT.Rows(i).Item(21)
                    DG.Item(25, i).Value = myDT.Rows(i).Item(22)
                    DG.Item(26, i).Value = myDT.Rows(i).Item(23)
                    DG.Item(27, i).Value = myDT.Rows(i).Item(31)
                    DG.Item(28, i).Value = myDT.Rows(i).Item(32)
                    DG.Item(29, i).Value = myDT.Rows(i).Item(27)
                    DG.Item(30, i).Value = myDT.Rows(i).Item(28)
                    ' Grid 31 is stock (grid 20) divided by package size (grid 24), given to
                    ' NUmDec2 with 2. For example, 48 in stock with 12 per package gives 4. A zero
                    ' or non-numeric package size gives 0, so no division by zero happens.
                    If IsNumeric(DG.Item(24, i).Value) = True Then
                        If DG.Item(24, i).Value = 0 Then
                            DG.Item(31, i).Value = 0
                        Else
                            DG.Item(31, i).Value = NUmDec2(NotNull(DG.Item(20, i).Value, 0) / NotNull(DG.Item(24, i).Value, 0), 2)
                        End If
                    Else
                        DG.Item(31, i).Value = 0
                    End If
                    DG.Item(32, i).Value = myDT.Rows(i).Item(30)
                    kthe_OE_Emrin(i, myDT.Rows(i).Item(30))
                    ' These header controls and Par_MultiOE are set on each row in turn. The
                    ' values from the last row (highest Rbr) are the ones that remain.
                    cmb_komercialist.Value = myDT.Rows(i).Item(25)
                    txt_FakturaOpis.Text = myDT.Rows(i).Item(26)
                    Par_MultiOE = myDT.Rows(i).Item(29)
                    txt_GUI.Text = myDT.Rows(i).Item(19)
                    ' Clen32 (result 35) checks chk_clen32 only when it equals 1. Any other value
                    ' leaves it unchecked.
                    If myDT.Rows(i).Item(35) = 1 Then
                        chk_clen32.Checked = True
                    Else
                        chk_clen32.Checked = False
                    End If
                    cmb_SubKupuvac.Value = NotNull(myDT.Rows(i).Item(36), "")
                    DG.Item(34, i).Value = myDT.Rows(i).Item(37)
                Next
            End If
        Catch myerror As Exception
            If myConnInfaktura IsNot Nothing Then myConnInfaktura.Close()
            MsgBox(myerror.ToString)
        End Try
    End Sub

End Class
