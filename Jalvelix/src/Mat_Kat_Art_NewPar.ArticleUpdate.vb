' Moves one article between the MySQL art table and this form's controls: it loads, updates and
' deletes rows. update_Mbush reads one row by its full Art_ID into the controls. The
' Prg_llojProgrami setting decides which price columns feed which controls. Update_ART_Kon writes
' the control values back with a parameterized UPDATE. Each database method opens its own
' connection from My.Settings.DBConnStr and shows any exception in a message box instead of
' passing it on, so callers never learn whether a call failed. Description line breaks are stored
' as the marker !@#$ and restored on load, and Option Compare Text makes the setting comparisons
' below case-insensitive.
Option Compare Text
Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the form's current values onto the art rows selected by Art_ID. The three Byte flags
    ''' and the photo ID come from the caller, and every other value is read directly from the
    ''' controls at the moment of the call.
    ''' </summary>
    Sub Update_ART_Kon(ByVal Art_ID As String, ByVal Art_Prodhim As Byte, ByVal Art_MK As Byte, ByVal Art_Sherbim As Byte, ByVal art_Foto As String)
        Try
            Dim MyConn As MySql.Data.MySqlClient.MySqlConnection
            Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim MysqlQuery As String
            Dim Art_Pershkrimi As String

            MyConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            ' MySQL SUBSTR is 1-based, so FROM 4 FOR 6 compares characters 4 to 9: for the ID
            ' ABC12345607XL the compared part is 123456. Art_ID must therefore be that
            ' six-character part, and every row sharing it is updated by the one statement.
            MysqlQuery = "UPDATE  art " & _
                        " SET " & _
                        " Art_Emri=@Art_Emri, " & _
                        " Art_Tatim_ID=@Art_Tatim_ID, " & _
                        " Art_Grup_ID=@Art_Grup_ID, " & _
                        " Art_Njesia=@Art_Njesia, " & _
                        " Art_Cmimi_Pakic=@Art_Cmimi_Pakic, " & _
                        " Art_MinZaliha=@Art_MinZaliha, " & _
                        " Art_Prodhim=@Art_Prodhim, " & _
                        " Art_Cmimi_Furnizues=@Art_Cmimi_Furnizues, " & _
                        " Art_Cmimi_Shumic=@Art_Cmimi_Shumic, " & _
                        " Art_MK=@Art_MK, " & _
                        " Art_Sherbim=@Art_Sherbim, " & _
                        " Art_Delete=@Art_Delete, " & _
                        " Art_Cmimi_Pakic_DDV=@Art_Cmimi_Pakic_DDV, " & _
                        " Art_Cmimi_Furnizues_DDV=@Art_Cmimi_Furnizues_DDV, " & _
                        " Art_Cmimi_Shumic_DDV=@Art_Cmimi_Shumic_DDV, " & _
                        " Art_Foto_ID=@Art_Foto_ID, " & _
                        " Art_ZaRest=@Art_ZaRest, " & _
                        " Art_Pershkrim=@Art_Pershkrim, " & _
                        " Art_BrutoTezina=@Art_BrutoTezina, " & _
                        " Art_Paket_Sasia=@Art_Paket_Sasia, " & _
                        " Art_Cmimi_Plan_Furn=@Art_Cmimi_Plan_Furn, " & _
                        " Art_Cmimi_Plan_Shit=@Art_Cmimi_Plan_Shit, " & _
                        " Art_Model=@Art_Model, " & _
                        " Art_Proiz_ID=@Art_Proiz_ID  " & _
                        " WHERE   SUBSTR(art_ID FROM 4 FOR 6) = @Art_ID"

            ' Using disposes the connection even when an exception jumps to the Catch; the Close
            ' below runs only when the statement succeeds.
            Using MyConn
            MyConn.Open()
            'DESKRIPCIONI
            Art_Pershkrimi = txt_Pershkrimi.Text.Replace(vbCrLf, "!@#$")

            With MyCommand
                .CommandText = MysqlQuery
                .Connection = MyConn
                .Parameters.AddWithValue("@Art_ID", Art_ID)
                .Parameters.AddWithValue("@Art_Emri", txt_naziv.Text)
                .Parameters.AddWithValue("@Art_Tatim_ID", txt_Tarifa.Value)
                .Parameters.AddWithValue("@Art_Grup_ID", txt_Grupa.Value)
                .Parameters.AddWithValue("@Art_Njesia", txt_EdMera.Text)
                ' The six price parameters all pass through Funkcionet_Perbashketa.NUmDec2 with 4;
                ' the planned prices further down are sent as the raw control values.
                .Parameters.AddWithValue("@Art_Cmimi_Pakic", Funkcionet_Perbashketa.NUmDec2(txt_cena_malo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues", Funkcionet_Perbashketa.NUmDec2(txt_nabCena.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic", Funkcionet_Perbashketa.NUmDec2(Txt_cenaGolemo.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Pakic_DDV", Funkcionet_Perbashketa.NUmDec2(txt_Cena_malo_SoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Furnizues_DDV", Funkcionet_Perbashketa.NUmDec2(txt_nabCenaSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_Cmimi_Shumic_DDV", Funkcionet_Perbashketa.NUmDec2(txt_CenGolemoSoDDV.Value, 4))
                .Parameters.AddWithValue("@Art_MK", Art_MK)
                .Parameters.AddWithValue("@Art_Sherbim", Art_Sherbim)
                ' Every save writes 0 to Art_Delete and Art_ZaRest, whatever the row held before.
                .Parameters.AddWithValue("@Art_Delete", 0)
                .Parameters.AddWithValue("@Art_MinZaliha", Txt_minZaliha.Value)
                .Parameters.AddWithValue("@Art_Prodhim", Art_Prodhim)
                .Parameters.AddWithValue("@Art_Foto_ID", art_Foto)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Weekend_DDV", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra", 0)
                .Parameters.AddWithValue("@Art_Cmimi_Extra_DDV", 0)
                .Parameters.AddWithValue("@Art_ZaRest", 0)
                .Parameters.AddWithValue("@Art_Pershkrim", Art_Pershkrimi)
                .Parameters.AddWithValue("@Art_BrutoTezina", txt_tezina.Value)
                .Parameters.AddWithValue("@Art_Paket_Sasia", txt_kolicinaPaket.Value)
                .Parameters.AddWithValue("@Art_Cmimi_Plan_Furn", txt_cena_Plan_Furn.Value)
                .Parameters.AddWithValue("@Art_Cmimi_Plan_Shit", txt_cena_Plan_Shit.Value)
                .Parameters.AddWithValue("@Art_Model", txt_Model.Text)
                .Parameters.AddWithValue("@Art_HScode", txt_HSCode.Text)
                .Parameters.AddWithValue("@Art_Proiz_ID", cmb_Prodhimtar.Value)
                .ExecuteNonQuery()
            End With
            MyConn.Close()
            End Using

        Catch ex As Exception
            ' The trailing 2 sets this message apart from the other handlers in this file, which
            ' show ex.ToString alone.
            MsgBox(ex.ToString & "2")
        End Try
    End Sub
    ''' <summary>
    ''' Fills the controls from the one article whose Art_ID matches exactly. The query parameter is
    ''' bound to Art_ID, while the artID argument is used only for the KON split below.
    ''' </summary>
    Public Sub update_Mbush(ByVal artID As String)

        ' Later code reads columns by position with Item(n), so adding, removing or reordering a
        ' column here shifts every index below. Art_Pershkrim appears both at position 6 and at
        ' position 23, and the loader reads 23.
        Dim MysqlQuery As String = " SELECT art.Art_ID,  art.Art_NrIntern,  art.Art_Emri,  art.Art_Tatim_ID,  art.Art_Grup_ID,  art.Art_Njesia,  art.Art_Pershkrim,  art.Art_Cmimi_Pakic,  art.Art_Cmimi_Pakic_DDV,  art.Art_Cmimi_Furnizues,  art.Art_Cmimi_Furnizues_DDV,  art.Art_Cmimi_Shumic,  art.Art_Cmimi_Shumic_DDV,  art.Art_MinZaliha,  art.Art_Sherbim,  art.Art_MK,  art.Art_Prodhim, Art_Foto_ID " & _
                                    ", art.Art_Cmimi_Weekend, art.Art_Cmimi_Weekend_DDV, art.Art_Cmimi_Extra, art.Art_Cmimi_Extra_DDV, art.Art_ZaRest, Art_Pershkrim, Art_DekFoto1, Art_DekFoto2, Art_DekFoto3, Art_DekFoto4, Art_BrutoTezina, " & _
                                    "Art_Paket_Sasia, art.Art_Foto, Art_Cmimi_Plan_Furn, Art_Cmimi_Plan_Shit, Art_Model, Art_Rest_Poz, Art_Vaga, Art_ime_MK, Art_ime_SQ, Art_ime_EN, Art_ime_DE, " & _
                                    "Art_desc_MK, Art_desc_SQ, Art_desc_EN, Art_desc_DE, Art_WebPoracka, Art_HScode, Art_Proiz_ID, Art_Cmim_Shites_Gar, Art_TipCena " & _
                                    " FROM  art" & _
                                    " WHERE art.art_ID = @Art_ID "
        Dim Ds_Art_kategoria As New DataTable()
        Try

            Using MyConn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(MysqlQuery, MyConn)
            MyCommand.Parameters.AddWithValue("@Art_ID", Art_ID)
            'Filimi
            Ds_Art_kategoria.Clear()
            Dim MyAdapter_Arti_kategoria As New MySql.Data.MySqlClient.MySqlDataAdapter(MyCommand)
            MyAdapter_Arti_kategoria.Fill(Ds_Art_kategoria)
            MyConn.Close()
            End Using

            ' An unknown ID gives zero rows, which leaves every control as it was and shows no
            ' message.
            If Ds_Art_kategoria.Rows.Count = 1 Then

                ' These plain assignments need non-null columns: a DBNull raises an exception that
                ' lands in the Catch. Controls already filled keep their new values, and the rest
                ' keep their old ones.
                txt_Bkode.Text = Ds_Art_kategoria.Rows(0).Item(0)
                txt_Sifra.Text = Ds_Art_kategoria.Rows(0).Item(1)
                txt_naziv.Text = Ds_Art_kategoria.Rows(0).Item(2)
                txt_EdMera.Text = Ds_Art_kategoria.Rows(0).Item(5)
                txt_Grupa.Value = Ds_Art_kategoria.Rows(0).Item(4)
                txt_Tarifa.Value = Ds_Art_kategoria.Rows(0).Item(3)

                ' Because of Option Compare Text, res or Res also selects this branch.
                If My.Settings.Prg_llojProgrami = "RES" Then  'RESTORANT

                    txt_cena_malo.Value = Ds_Art_kategoria.Rows(0).Item(7)
                    txt_Cena_malo_SoDDV.Value = Ds_Art_kategoria.Rows(0).Item(8)
                    ' In this branch the wholesale price controls take Art_Cmimi_Weekend and its
                    ' _DDV column (items 18 and 19). The supplier price controls take
                    ' Art_Cmimi_Extra and its _DDV column (items 20 and 21), not the Shumic and
                    ' Furnizues columns the other branches use.
                    Txt_cenaGolemo.Value = Ds_Art_kategoria.Rows(0).Item(18)
                    txt_CenGolemoSoDDV.Value = Ds_Art_kategoria.Rows(0).Item(19)
                    txt_nabCena.Value = Ds_Art_kategoria.Rows(0).Item(20)
                    txt_nabCenaSoDDV.Value = Ds_Art_kategoria.Rows(0).Item(21)
                    txt_ZaRestDane.Value = Ds_Art_kategoria.Rows(0).Item(22)
                ElseIf My.Settings.Prg_llojProgrami = "KON" Or My.Settings.Prg_llojProgrami = "KONX" Then 'KONFEKCION

                    ' Substring is 0-based, so for ABC12345607XL this gives Sifra 12345, MZ 6,
                    ' Boja 07 and Golemina XL. An ID shorter than 13 characters throws and ends in
                    ' the Catch. Characters 4 to 9, the Sifra plus the MZ digit, are what the
                    ' UPDATE matches on.
                    t_kon_Sifra.Text = artID.Substring(3, 5).ToString
                    t_kon_MZ.Value = artID.Substring(8, 1).ToString
                    t_Kon_Boja.Value = artID.Substring(9, 2).ToString
                    t_Kon_Golemina.Text = artID.Substring(11, 2).ToString

                    txt_cena_malo.Value = Ds_Art_kategoria.Rows(0).Item(7)
                    txt_Cena_malo_SoDDV.Value = Ds_Art_kategoria.Rows(0).Item(8)
                    Txt_cenaGolemo.Value = Ds_Art_kategoria.Rows(0).Item(11)
                    txt_CenGolemoSoDDV.Value = Ds_Art_kategoria.Rows(0).Item(12)
                    txt_nabCena.Value = Ds_Art_kategoria.Rows(0).Item(9)
                    txt_nabCenaSoDDV.Value = Ds_Art_kategoria.Rows(0).Item(10)
                Else  'TEKSTIL & ELEKTRO

                    txt_cena_malo.Value = Ds_Art_kategoria.Rows(0).Item(7)
                    txt_Cena_malo_SoDDV.Value = Ds_Art_kategoria.Rows(0).Item(8)
                    Txt_cenaGolemo.Value = Ds_Art_kategoria.Rows(0).Item(11)
                    txt_CenGolemoSoDDV.Value = Ds_Art_kategoria.Rows(0).Item(12)
                    txt_nabCena.Value = Ds_Art_kategoria.Rows(0).Item(9)
                    txt_nabCenaSoDDV.Value = Ds_Art_kategoria.Rows(0).Item(10)
                    txt_ZaRestDane.Value = Ds_Art_kategoria.Rows(0).Item(22)
                End If

                Txt_minZaliha.Value = Ds_Art_kategoria.Rows(0).Item(13)

                'Pershkrimi
                Dim Art_Pershkrimi1 As String = NotNull(Ds_Art_kategoria.Rows(0).Item(23), "")
                ' This undoes the marker written by Update_ART_Kon, so a!@#$b shows as two lines.
                txt_Pershkrimi.Text = Art_Pershkrimi1.Replace("!@#$", vbCrLf)
                'Fotografija1
                If NotNull(Ds_Art_kategoria.Rows(0).Item(24), Nothing) Is Nothing Then
                    PictureBox1.Image = Nothing
                Else
                    PictureBox1.Image = Byte2Image(Ds_Art_kategoria.Rows(0).Item(24))
                End If

                If NotNull(Ds_Art_kategoria.Rows(0).Item(25), Nothing) Is Nothing Then
                    PictureBox2.Image = Nothing
                Else
                    PictureBox2.Image = Byte2Image(Ds_Art_kategoria.Rows(0).Item(25))
                End If

                If NotNull(Ds_Art_kategoria.Rows(0).Item(26), Nothing) Is Nothing Then
                    PictureBox3.Image = Nothing
                Else
                    PictureBox3.Image = Byte2Image(Ds_Art_kategoria.Rows(0).Item(26))
                End If

                If NotNull(Ds_Art_kategoria.Rows(0).Item(27), Nothing) Is Nothing Then
                    PictureBox4.Image = Nothing
                Else
                    PictureBox4.Image = Byte2Image(Ds_Art_kategoria.Rows(0).Item(27))
                End If

                If NotNull(Ds_Art_kategoria.Rows(0).Item(30), Nothing) Is Nothing Then
                    Pic_Box.Image = Nothing
                Else
                    Pic_Box.Image = Byte2Image(Ds_Art_kategoria.Rows(0).Item(30))
                End If

                txt_tezina.Value = Ds_Art_kategoria.Rows(0).Item(28)
                txt_kolicinaPaket.Value = Ds_Art_kategoria.Rows(0).Item(29)
                txt_cena_Plan_Furn.Value = Ds_Art_kategoria.Rows(0).Item(31)
                txt_cena_Plan_Shit.Value = Ds_Art_kategoria.Rows(0).Item(32)


                ' The SELECT order is Sherbim 14, MK 15, Prodhim 16, so mk, us and sp are read out
                ' of that order. A DBNull here fails the Integer conversion.
                Dim mk As Integer = Ds_Art_kategoria.Rows(0).Item(15)
                Dim us As Integer = Ds_Art_kategoria.Rows(0).Item(14)
                Dim sp As Integer = Ds_Art_kategoria.Rows(0).Item(16)

                If mk = 0 Then
                    txt_MakProiz.Value = "N"
                Else
                    txt_MakProiz.Value = "D"
                End If

                ' Codes 0 to 5 map to M, U, K, K2, K3 and K4. Any other value leaves txt_MatUsl at
                ' whatever it showed before.
                If us = 0 Then
                    txt_MatUsl.Value = "M"
                ElseIf us = 1 Then
                    txt_MatUsl.Value = "U"
                ElseIf us = 2 Then
                    txt_MatUsl.Value = "K"
                ElseIf us = 3 Then
                    txt_MatUsl.Value = "K2"
                ElseIf us = 4 Then
                    txt_MatUsl.Value = "K3"
                ElseIf us = 5 Then
                    txt_MatUsl.Value = "K4"
                End If

                If sp = 0 Then
                    txt_Sop_Proizvod.Value = "N"
                Else
                    txt_Sop_Proizvod.Value = "D"
                End If

                txt_Model.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(33), "")
                lbl_Art_rest_Pozita.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(34), 0)

                ' Any non-zero Art_Vaga ticks chk_vaga.
                If NotNull(Ds_Art_kategoria.Rows(0).Item(35), 0) = 0 Then
                    chk_vaga.Checked = False
                Else
                    chk_vaga.Checked = True
                End If

                t_ime_MK.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(36), "")
                t_ime_SQ.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(37), "")
                t_ime_EN.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(38), "")
                t_ime_DE.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(39), "")

                t_opis_mk.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(40), "")
                t_opis_SQ.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(41), "")
                t_opis_EN.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(42), "")
                t_opis_DE.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(43), "")

                ' Only a stored value of exactly 1 ticks chk_web. Every other value leaves it
                ' unticked.
                If Ds_Art_kategoria.Rows(0).Item(44) = 1 Then
                    chk_web.Checked = True
                Else
                    chk_web.Checked = False
                End If

                txt_HSCode.Text = NotNull(Ds_Art_kategoria.Rows(0).Item(45), "")
                cmb_Prodhimtar.Value = Ds_Art_kategoria.Rows(0).Item(46)
                txt_cena_Gar.Value = Ds_Art_kategoria.Rows(0).Item(47)
                opt_Tipcena.Value = Ds_Art_kategoria.Rows(0).Item(48)
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the tax percentage of the tariff currently selected in txt_Tarifa.
    ''' </summary>
    Public Sub update_tarifaddv()

        ' When this setting is 0, no query runs and the label simply shows 0.
        If My.Settings.Firma_EdbMK = 0 Then
            lbl_tatim_vlera.Text = 0
        Else
            Dim mysql_tels As String = " SELECT Tatim_Perqin FROM llojtatimesh WHERE Tatim_ID = @Tatim_ID;"

            Dim Ds_art_tatim_plant As New DataTable()
            Try
                Dim MyConn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
                MyConn.Open()
                Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(mysql_tels, MyConn)
                MyCommand.Parameters.AddWithValue("@Tatim_ID", txt_Tarifa.Value)
                'kerqo
                Ds_art_tatim_plant.Clear()
                Dim MyAdapter_tatim As New MySql.Data.MySqlClient.MySqlDataAdapter(MyCommand)
                MyAdapter_tatim.Fill(Ds_art_tatim_plant)
                MyConn.Close()

                ' A tariff ID with no matching row leaves the label unchanged and moves focus back
                ' to txt_Tarifa so the user can pick another one.
                If Ds_art_tatim_plant.Rows.Count() = 1 Then
                    lbl_tatim_vlera.Text = Ds_art_tatim_plant.Rows(0).Item(0)
                Else
                    txt_Tarifa.Focus()
                    txt_Tarifa.Select()
                End If
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Finds the art row whose Art_ID equals the argument and returns its Art_NrIntern (item 1). It
    ''' returns an empty string when no single row matches or when the query fails.
    ''' </summary>
    Public Function BarKodiNgaInretnID(ByVal NrIntern As String) As String

        Dim kodiBar As String = ""
        Dim mysql_tels As String = " SELECT art.Art_ID,  art.Art_NrIntern " & _
                                    " FROM  art" & _
                                    " WHERE art.Art_ID = @Art_ID "
        Dim Ds_art_numerIntern As New DataTable()
        Try
            Dim MyConn As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)
            MyConn.Open()
            Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(mysql_tels, MyConn)
            MyCommand.Parameters.AddWithValue("@Art_ID", NrIntern)
            'kerqo
            Ds_art_numerIntern.Clear()
            Dim MyAdapter_numerIntern As New MySql.Data.MySqlClient.MySqlDataAdapter(MyCommand)
            MyAdapter_numerIntern.Fill(Ds_art_numerIntern)
            MyConn.Close()

            If Ds_art_numerIntern.Rows.Count() = 1 Then
                kodiBar = Ds_art_numerIntern.Rows(0).Item(1)
            Else
                kodiBar = ""
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' kodiBar is set only after a successful Fill, so a failure here returns the empty
            ' string it started with.
            Return kodiBar
        End Try
        Return kodiBar
    End Function
    ''' <summary>
    ''' Deletes on an exact Art_ID match, unlike the substring match in Update_ART_Kon. An ID that
    ''' matches nothing deletes nothing and reports nothing.
    ''' </summary>
    Sub delete_art_ID(ByVal art_Idja As String)
        Try
            Dim MyConn As MySql.Data.MySqlClient.MySqlConnection
            Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim MysqlQuery As String

            MyConn = New MySql.Data.MySqlClient.MySqlConnection(My.Settings.DBConnStr)

            MysqlQuery = "DELETE FROM art" & _
                " WHERE Art_ID=@Art_ID"

            Using MyConn
            MyConn.Open()
            With MyCommand
                .CommandText = MysqlQuery
                .Connection = MyConn
                .Parameters.AddWithValue("@Art_ID", art_Idja)
                .ExecuteNonQuery()
            End With
            MyConn.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Hands the choice of a picture to OpenImage.
    ''' </summary>
    Private Sub btn_Odberi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Odberi.Click
        OpenImage()
    End Sub
    ''' <summary>
    ''' Clears only the displayed picture. This handler writes nothing to the database, and none of
    ''' the methods here store Pic_Box.
    ''' </summary>
    Private Sub btn_Brish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Brish.Click
        Pic_Box.Image = Nothing
    End Sub


End Class
