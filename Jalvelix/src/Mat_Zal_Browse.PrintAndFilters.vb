' Builds a stock printout and reloads the browse grid whenever a filter changes. For printing, the
' form first recreates the scratch table mat_zaliha, then inserts each non-blank grid row into it,
' and then opens a print form that reads the table back joined with artgrup. The _gabimPrint flag
' is shared state: the two database methods set it on any exception, and the print handler checks
' it after each step so a failed step stops the print. The filter handlers resolve the location
' (999 becomes an empty string) and call mbush_Fillim, Mbush_Cmimin_Vleren and mbush_Shumen,
' always in that order.
Option Compare Text

Imports MySql.Data
Imports MySql.Data.MySqlClient

Partial Public Class Mat_Zal_Browse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Failure flag for the current print run. The print handler resets it to False, and
    ''' krijo_DB_Zaliha or incizoStavki set it to True from their Catch blocks; nothing here resets
    ''' it after that.
    ''' </summary>
    Friend _gabimPrint As Boolean

    ''' <summary>
    ''' When the grid has no rows, nothing is recreated, inserted or shown.
    ''' </summary>
    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        If DG.Rows.Count > 0 Then
            ' This drops and recreates mat_zaliha, so each print starts from an empty table. If
            ' this fails, a message is shown and the print stops.
            _gabimPrint = False
            krijo_DB_Zaliha()
            If _gabimPrint Then Exit Sub
            Dim Rindi As MatEX_Prodazba_Print
            Dim LokacionID As String = cmb_ProdMesto.Value
            ' Only the first three characters of the selected location pick the branch below; for
            ' example, a value starting "630" selects Case "630". A value shorter than three
            ' characters, or Nothing, makes this line throw before any row is inserted.
            LokacionID = LokacionID.Substring(0, 3)

            ''******************Vlezi  Inserimi i Stavkave pne DB per Printim
            For i As Integer = 0 To DG.Rows.Count - 1
                ' Rows whose second cell, which is passed on as the article code, yields an empty
                ' string are skipped, so they never reach mat_zaliha or the printout.
                If ((NotNull(DG.Item(1, i).Value, "")) = "") Then
                    Continue For
                End If


                ' Every branch passes cells 0 to 7 in order and cell 8 through CInt. Cases 663 and
                ' 660 and Case Else always take the two value fields from cells 15 and 16. Cases
                ' 310, 630 and 633 take them from cells 18 and 19 when Prg_Odluka_NabCeni is 3,
                ' and otherwise from cells 15 and 16.
                Select Case LokacionID
                    Case "663"
                        ' The CInt conversion runs here in the handler, outside incizoStavki's
                        ' Try. A cell that cannot convert to an integer therefore throws in this
                        ' handler instead of setting _gabimPrint.
                        incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, _
                                         DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(15, i).Value, DG.Item(16, i).Value)
                    Case "660"
                        incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, _
                                        DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(15, i).Value, DG.Item(16, i).Value)
                    Case "310"
                        ' With the setting equal to 3, for example, Zal_Vlez_Vrednost and
                        ' Zal_Izlez_Vrednost receive cells 18 and 19. With any other value they
                        ' receive cells 15 and 16, the same as the other locations.
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(18, i).Value, DG.Item(19, i).Value)
                        Else
                            incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(15, i).Value, DG.Item(16, i).Value)
                        End If

                    Case "630"
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(18, i).Value, DG.Item(19, i).Value)
                        Else
                            incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(15, i).Value, DG.Item(16, i).Value)
                        End If
                    Case "633"
                        If My.Settings.Prg_Odluka_NabCeni = 3 Then
                            incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(18, i).Value, DG.Item(19, i).Value)
                        Else
                            incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(15, i).Value, DG.Item(16, i).Value)
                        End If
                    Case Else
                        incizoStavki(DG.Item(0, i).Value, DG.Item(1, i).Value, DG.Item(2, i).Value, _
                                      DG.Item(3, i).Value, DG.Item(4, i).Value, DG.Item(5, i).Value, DG.Item(6, i).Value, DG.Item(7, i).Value, CInt(DG.Item(8, i).Value), DG.Item(15, i).Value, DG.Item(16, i).Value)
                End Select
                ' The loop stops at the first failed insert and the report is not opened. Rows
                ' inserted before the failure stay in mat_zaliha until the next print drops the
                ' table.
                If _gabimPrint Then Exit Sub
            Next
            ' The report SQL reads back only what the loop inserted. Its inner join on
            ' Zal_GrupaArt = ArtGrup_ID leaves out any row whose group has no artgrup match, and
            ' rows are ordered by article code.
            Rindi = New MatEX_Prodazba_Print()
            Rindi.Par_RPT_SQL = "SELECT mat_zaliha.Zal_ProdMesto, mat_zaliha.Zal_Art_Sifra, mat_zaliha.Zal_Art_Emri, mat_zaliha.Zal_Vlez, mat_zaliha.Zal_Izlez, mat_zaliha.Zal_Zaliha, mat_zaliha.Zal_Cena, mat_zaliha.Zal_Vrednost, artgrup.ArtGrup_Emri, Zal_Vlez_Vrednost, Zal_Izlez_Vrednost FROM mat_zaliha , artgrup WHERE mat_zaliha.Zal_GrupaArt = artgrup.ArtGrup_ID ORDER BY mat_zaliha.Zal_Art_Sifra ASC "
            Rindi.Par_llojPrint = "Zaliha_Na_Artikli"
            Rindi.par_DatumOD = cmb_dataOD.Value
            Rindi.par_DatumDO = cmb_DataDo.Value
            ' The report receives the full location value, not the three-character prefix used
            ' above.
            Rindi.Par_OE = cmb_ProdMesto.Value
            ' The dialog is modal, so the handler does not return until the print form closes.
            Rindi.ShowDialog()


        End If
    End Sub
    ''' <summary>
    ''' Inserts one grid row into mat_zaliha. Each call opens and closes its own connection, so a
    ''' print of N rows opens N connections. Zal_ID is assigned by AUTO_INCREMENT, and Zal_Nab_Cena
    ''' and Zal_Nab_Iznos are never set here, so they keep their default 0. The table must already
    ''' exist, which is why the print handler calls krijo_DB_Zaliha first.
    ''' </summary>
    Public Sub incizoStavki(ByVal ProdMesto As String, _
                            ByVal Art_Sifra As String, _
                            ByVal Art_Emri As String, _
                            ByVal Vlez As Double, _
                            ByVal Izlez As Double, _
                            ByVal Zaliha As Double, _
                            ByVal Cena As Double, _
                            ByVal Vrednost As Double, _
                            ByVal GrupaArt As Integer, _
                            ByVal Vlez_Vrednost As Double, _
                            ByVal Izlez_Vrednost As Double)

        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As New MySqlCommand

            Dim strsql As String = "INSERT INTO mat_zaliha ( Zal_ProdMesto, Zal_Art_Sifra, Zal_Art_Emri, Zal_Vlez, Zal_Izlez, Zal_Zaliha, Zal_Cena, Zal_Vrednost, Zal_GrupaArt, Zal_Vlez_Vrednost, Zal_Izlez_Vrednost  ) " & _
                                     " VALUES (  @Zal_ProdMesto, @Zal_Art_Sifra, @Zal_Art_Emri, @Zal_Vlez, @Zal_Izlez, @Zal_Zaliha, " & _
                                     "@Zal_Cena, @Zal_Vrednost, @Zal_GrupaArt, @Zal_Vlez_Vrednost, @Zal_Izlez_Vrednost  ) "
            conn.Open()
            With command
                .CommandText = strsql
                .Connection = conn
                ' AddWithValue takes each parameter's type from the .NET value. GrupaArt goes in
                ' as an Integer and is stored in the varchar(50) Zal_GrupaArt column.
                .Parameters.AddWithValue("@Zal_ProdMesto", ProdMesto)
                .Parameters.AddWithValue("@Zal_Art_Sifra", Art_Sifra)
                .Parameters.AddWithValue("@Zal_Art_Emri", Art_Emri)
                .Parameters.AddWithValue("@Zal_Vlez", Vlez)
                .Parameters.AddWithValue("@Zal_Izlez", Izlez)
                .Parameters.AddWithValue("@Zal_Zaliha", Zaliha)
                .Parameters.AddWithValue("@Zal_Cena", Cena)
                .Parameters.AddWithValue("@Zal_Vrednost", Vrednost)
                .Parameters.AddWithValue("@Zal_GrupaArt", GrupaArt)
                .Parameters.AddWithValue("@Zal_Vlez_Vrednost", Vlez_Vrednost)
                .Parameters.AddWithValue("@Zal_Izlez_Vrednost", Izlez_Vrednost)

                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            ' A failed insert shows the exception text and marks the print as failed, so the
            ' caller stops before printing.
            MsgBox(ex.ToString)
            _gabimPrint = True
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Sends DROP and CREATE as one command text separated by a semicolon, so both statements run
    ''' on one connection in a single ExecuteNonQuery. On success the table is empty and has the
    ''' schema that incizoStavki and the report query expect.
    ''' </summary>
    Public Sub krijo_DB_Zaliha()
        Try
            Using conn As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As New MySqlCommand

            ' Zal_ProdMesto is limited to 7 characters and Zal_Art_Sifra to 6. How longer values
            ' are handled on insert depends on the server's SQL mode.
            Dim strsql As String = "DROP TABLE IF EXISTS `mat_zaliha`; CREATE TABLE `mat_zaliha` (   `Zal_ID` int(11) NOT NULL AUTO_INCREMENT," & _
               "   `Zal_ProdMesto` varchar(7) DEFAULT ''," & _
               "   `Zal_Art_Sifra` varchar(6) DEFAULT ''," & _
               "   `Zal_Art_Emri` varchar(250) DEFAULT ''," & _
               "   `Zal_Vlez` double DEFAULT '0'," & _
               "   `Zal_Izlez` double DEFAULT '0'," & _
               "   `Zal_Zaliha` double DEFAULT '0'," & _
               "   `Zal_Cena` double DEFAULT '0'," & _
               "   `Zal_Vrednost` double DEFAULT '0'," & _
               "   `Zal_GrupaArt` varchar(50) DEFAULT ''," & _
               " `Zal_Vlez_Vrednost` double DEFAULT '0'," & _
               " `Zal_Izlez_Vrednost` double DEFAULT '0'," & _
               " `Zal_Nab_Cena` double DEFAULT '0'," & _
               " `Zal_Nab_Iznos` double DEFAULT '0', " & _
               "  PRIMARY KEY (`Zal_ID`)" & _
               " ) ENGINE=InnoDB DEFAULT CHARSET=utf8;"
            conn.Open()
            With command
                .CommandText = strsql
                .Connection = conn
                .ExecuteNonQuery()
            End With
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Setting the flag makes the print handler exit before inserting any rows.
            _gabimPrint = True
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Clear button for the group filter. It blanks the group and reloads with an empty group
    ''' argument. A location value of 999 is turned into an empty location string before the reload.
    ''' Like the group Leave handler, and unlike the type and salesperson handlers, it first calls
    ''' _regullo_Shikimin with the raw location value, including 999.
    ''' </summary>
    Private Sub cmb_GrupaArt_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_GrupaArt.EditorButtonClick
        Me.cmb_GrupaArt.Value = ""
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        _regullo_Shikimin(cmb_ProdMesto.Value)
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     "", "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()

        Return
    End Sub

    ''' <summary>
    ''' Reloads with the group that is currently entered, using the same location rule and call
    ''' order as the clear button.
    ''' </summary>
    Private Sub cmb_GrupaArt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_GrupaArt.Leave
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        _regullo_Shikimin(cmb_ProdMesto.Value)
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()

    End Sub

    ''' <summary>
    ''' Clear button for the type filter. It blanks the type and reloads with all the other current
    ''' filter values, without calling _regullo_Shikimin.
    ''' </summary>
    Private Sub cmb_tip_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_tip.EditorButtonClick
        Me.cmb_tip.Value = ""
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()
    End Sub

    ''' <summary>
    ''' Clear button for cmb_tip_IN. It blanks it and then reloads in the same way as the type clear
    ''' button.
    ''' </summary>
    Private Sub cmb_tip_IN_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_tip_IN.EditorButtonClick
        Me.cmb_tip_IN.Value = ""
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()
    End Sub

    ''' <summary>
    ''' Reloads using the cmb_tip_IN value that is currently entered, together with the other
    ''' filters.
    ''' </summary>
    Private Sub cmb_tip_IN_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_tip_IN.Leave
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()
    End Sub

    ''' <summary>
    ''' Reloads when focus leaves the type filter, using whatever value it now holds.
    ''' </summary>
    Private Sub cmb_tip_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_tip.Leave
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()
    End Sub

    ''' <summary>
    ''' Clear button for the salesperson filter. It blanks it and reloads with the remaining filters
    ''' unchanged.
    ''' </summary>
    Private Sub cmb_komercialist_EditorButtonClick(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinEditors.EditorButtonEventArgs) Handles cmb_komercialist.EditorButtonClick
        Me.cmb_komercialist.Value = ""
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()
    End Sub

    ''' <summary>
    ''' Reloads using the salesperson value that is currently entered.
    ''' </summary>
    Private Sub cmb_komercialist_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_komercialist.Leave
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()

    End Sub

    ''' <summary>
    ''' cmb_PoKol has only this Leave handler here, so leaving the control is the only event in this
    ''' part of the form that reloads the grid with its new value.
    ''' </summary>
    Private Sub cmb_PoKol_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_PoKol.Leave
        Dim Pika As String

        If cmb_ProdMesto.Value = 999 Then
            Pika = ""
        Else
            Pika = cmb_ProdMesto.Value
        End If
        mbush_Fillim(Pika, _
                     cmb_dataOD.Value, _
                     cmb_DataDo.Value, _
                     cmb_GrupaArt.Value, "", cmb_tip.Value, cmb_tip_IN.Value, cmb_komercialist.Value, cmb_PoKol.Value)
        Mbush_Cmimin_Vleren()
        mbush_Shumen()
    End Sub

End Class
