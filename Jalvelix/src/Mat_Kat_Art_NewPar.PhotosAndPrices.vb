' Stores two product thumbnails in the Art table and keeps a group of related price fields
' consistent with one another. setpicture3 and setpicture4 shrink the image in a picture box to
' 42x42 PNG bytes and write them to the row for a given Art_ID. When the box is empty they write
' Nothing to that column instead. The Leave handlers take the price the user just left and derive
' the others from the exchange rate setting Prg_Dev_Kurs and the tax percentage in
' lbl_tatim_vlera. When Prg_Odluka_Zadolzenie is 2, wholesale and retail prices are also copied
' onto each other. mbush_cmb_ProdMesto loads njesia_pune rows into cmb_ProdMesto and sets up how
' they are shown.
Option Compare Text
Imports MySql.Data.MySqlClient
Partial Public Class Mat_Kat_Art_NewPar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filled and laid out by mbush_cmb_ProdMesto; its value is the NjesiaPune_Konto of the chosen
    ''' row and its text is the combined EMRI column.
    ''' </summary>
    Friend WithEvents cmb_ProdMesto As Infragistics.Win.UltraWinGrid.UltraCombo

    ''' <summary>
    ''' Writes PictureBox3's image to Art_DekFoto3 for the given Art_ID. A MySqlException is shown
    ''' with "1" appended, and any other exception is caught by the outer block with no message.
    ''' </summary>
    Public Sub setpicture3(ByVal Art_ID As String)
        Try
            Dim sql As String
            Dim Connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As MySqlCommand
            ' An empty picture box takes this branch, which writes Nothing to the column and
            ' returns before any image work.
            If PictureBox3.Image Is Nothing Then
                Try
                    Dim data As String
                    data = Nothing
                    Connection.Open()
                    sql = "UPDATE Art SET Art_DekFoto3=@Art_DekFoto3  WHERE Art_ID=@Art_ID"
                    command = New MySqlCommand(sql, Connection)
                    command.Parameters.AddWithValue("@Art_DekFoto3", data)
                    command.Parameters.AddWithValue("@Art_ID", Art_ID)
                    command.ExecuteNonQuery()
                    Connection.Close()
                    Return
                Catch myerror As MySqlException
                    MsgBox(myerror.Message & "1")
                End Try
                Return
            End If
            Dim data1() As Byte
            Dim lenght As UInt32

            Dim iconMemStream1 As New System.IO.MemoryStream()

            ' Only the resized copy from ResizeImage is saved and disposed, so PictureBox3.Image
            ' itself stays on the form.
            Dim imagess As System.Drawing.Image = ResizeImage(PictureBox3.Image, 42, 42)
            imagess.Save(iconMemStream1, System.Drawing.Imaging.ImageFormat.Png)
            imagess.Dispose()

            ' ToArray returns the whole stream content regardless of the stream position, so no
            ' rewind is needed after Save.
            data1 = iconMemStream1.ToArray
            lenght = iconMemStream1.Length
            iconMemStream1.Close()



            Try
                Connection.Open()
                sql = "UPDATE Art SET Art_DekFoto3=@Art_DekFoto3  WHERE Art_ID=@Art_ID"
                command = New MySqlCommand(sql, Connection)
                ' The parameter is a byte array, so the column receives the PNG bytes.
                command.Parameters.AddWithValue("@Art_DekFoto3", data1)
                command.Parameters.AddWithValue("@Art_ID", Art_ID)
                command.ExecuteNonQuery()
                Connection.Close()
            Catch myerror As MySqlException
                MsgBox(myerror.Message & "1")
            Finally
                ' Finally closes the connection also when the update throws; closing a connection
                ' that is already closed is allowed.
                Connection.Close()
            End Try


        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Same steps as setpicture3, but it reads PictureBox4 and writes Art_DekFoto4.
    ''' </summary>
    Public Sub setpicture4(ByVal Art_ID As String)
        Try
            Dim sql As String
            Dim Connection As New MySqlConnection(My.Settings.DBConnStr)
            Dim command As MySqlCommand
            If PictureBox4.Image Is Nothing Then
                Try
                    Dim data As String
                    data = Nothing
                    Connection.Open()
                    sql = "UPDATE Art SET Art_DekFoto4=@Art_DekFoto4  WHERE Art_ID=@Art_ID"
                    command = New MySqlCommand(sql, Connection)
                    command.Parameters.AddWithValue("@Art_DekFoto4", data)
                    command.Parameters.AddWithValue("@Art_ID", Art_ID)
                    command.ExecuteNonQuery()
                    Connection.Close()
                    Return
                Catch myerror As MySqlException
                    MsgBox(myerror.Message & "1")
                End Try
                Return
            End If
            Dim data1() As Byte
            Dim lenght As UInt32

            Dim iconMemStream1 As New System.IO.MemoryStream()

            Dim imagess As System.Drawing.Image = ResizeImage(PictureBox4.Image, 42, 42)
            imagess.Save(iconMemStream1, System.Drawing.Imaging.ImageFormat.Png)
            imagess.Dispose()

            data1 = iconMemStream1.ToArray
            lenght = iconMemStream1.Length
            iconMemStream1.Close()


            Try
                Connection.Open()
                sql = "UPDATE Art SET Art_DekFoto4=@Art_DekFoto4  WHERE Art_ID=@Art_ID"
                command = New MySqlCommand(sql, Connection)
                command.Parameters.AddWithValue("@Art_DekFoto4", data1)
                command.Parameters.AddWithValue("@Art_ID", Art_ID)
                command.ExecuteNonQuery()
                Connection.Close()
            Catch myerror As MySqlException
                MsgBox(myerror.Message & "1")
            Finally
                Connection.Close()
            End Try


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only a numeric value is accepted. It is stored in kon_boja, and kon_barkod_ID is rebuilt by
    ''' joining kon_Sifra, kon_MZ, kon_boja and kon_golemina as text. For example, the parts "12",
    ''' "3", "05" and "4" give "123054". A non-numeric entry leaves both unchanged.
    ''' </summary>
    Private Sub t_Kon_Boja_Leave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_Kon_Boja.Leave

        If IsNumeric(t_Kon_Boja.Value) Then
            kon_boja = t_Kon_Boja.Value
            kon_barkod_ID = kon_Sifra & kon_MZ & kon_boja & kon_golemina

        End If

    End Sub

    ''' <summary>
    ''' Wholesale foreign price entered. It is converted to local currency and the VAT-exclusive
    ''' price is derived from it. Any exception is shown, and fields assigned before it keep
    ''' their new values and the rest stay as they were.
    ''' </summary>
    Private Sub txt_dev_prod_660_Leave(sender As Object, e As EventArgs) Handles txt_dev_prod_660.Leave
        ' Worked example: a foreign price of 10 at rate 61.5 gives 615 VAT-inclusive. With
        ' lbl_tatim_vlera at 18, the net price is 615 / 1.18 ≈ 521.19 before NUmDec2 is applied.
        Try

            ' In mode 2, the retail fields get the same values as the wholesale fields, and the
            ' retail foreign price txt_Dev_Prod_663 mirrors this one.
            If My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                ' With a rate of zero or less nothing is recalculated, so no field is filled from
                ' a meaningless conversion.
                If My.Settings.Prg_Dev_Kurs > 0 Then

                    ' A tariff of 0 means no tax, so the net and VAT-inclusive prices are equal
                    ' and no division is made.
                    If txt_Tarifa.Value = 0 Then
                        txt_CenGolemoSoDDV.Value = NUmDec2(txt_dev_prod_660.Value * My.Settings.Prg_Dev_Kurs, 6)
                        Txt_cenaGolemo.Value = txt_CenGolemoSoDDV.Value
                        txt_Cena_malo_SoDDV.Value = txt_CenGolemoSoDDV.Value
                        txt_cena_malo.Value = txt_CenGolemoSoDDV.Value
                        txt_Dev_Prod_663.Value = txt_dev_prod_660.Value
                    Else
                        txt_CenGolemoSoDDV.Value = NUmDec2(txt_dev_prod_660.Value * My.Settings.Prg_Dev_Kurs, 6)
                        ' lbl_tatim_vlera.Text is converted from text to a number here; text that
                        ' cannot be converted raises an exception, which the Catch shows.
                        Txt_cenaGolemo.Value = NUmDec2(txt_CenGolemoSoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)

                        txt_Cena_malo_SoDDV.Value = txt_CenGolemoSoDDV.Value
                        txt_cena_malo.Value = Txt_cenaGolemo.Value

                        txt_Dev_Prod_663.Value = txt_dev_prod_660.Value
                    End If
                End If
            Else
                ' Outside mode 2, only the wholesale pair is recalculated and the retail fields
                ' keep their values.
                If My.Settings.Prg_Dev_Kurs > 0 Then


                    If txt_Tarifa.Value = 0 Then
                        txt_CenGolemoSoDDV.Value = NUmDec2(txt_dev_prod_660.Value * My.Settings.Prg_Dev_Kurs, 6)
                        Txt_cenaGolemo.Value = txt_CenGolemoSoDDV.Value
                    Else
                        txt_CenGolemoSoDDV.Value = NUmDec2(txt_dev_prod_660.Value * My.Settings.Prg_Dev_Kurs, 6)
                        Txt_cenaGolemo.Value = NUmDec2(txt_CenGolemoSoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                    End If

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Retail counterpart of txt_dev_prod_660_Leave: the foreign retail price is converted by
    ''' Prg_Dev_Kurs into the retail VAT-inclusive and net prices. In mode 2 it is also copied onto
    ''' the wholesale fields. Fields assigned before an exception keep their new values.
    ''' </summary>
    Private Sub txt_Dev_Prod_663_Leave(sender As Object, e As EventArgs) Handles txt_Dev_Prod_663.Leave
        Try

            If My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                If My.Settings.Prg_Dev_Kurs > 0 Then


                    If txt_Tarifa.Value = 0 Then
                        txt_Cena_malo_SoDDV.Value = NUmDec2(txt_Dev_Prod_663.Value * My.Settings.Prg_Dev_Kurs, 6)
                        txt_cena_malo.Value = txt_Cena_malo_SoDDV.Value
                        txt_CenGolemoSoDDV.Value = txt_Cena_malo_SoDDV.Value
                        Txt_cenaGolemo.Value = txt_Cena_malo_SoDDV.Value

                        txt_dev_prod_660.Value = txt_Dev_Prod_663.Value
                    Else
                        txt_Cena_malo_SoDDV.Value = NUmDec2(txt_Dev_Prod_663.Value * My.Settings.Prg_Dev_Kurs, 6)

                        ' The net retail price is the VAT-inclusive price divided by 1 + rate/100.
                        ' For example, 118 at 18% gives 100.
                        txt_cena_malo.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                        txt_CenGolemoSoDDV.Value = txt_Cena_malo_SoDDV.Value
                        Txt_cenaGolemo.Value = txt_cena_malo.Value

                        txt_dev_prod_660.Value = txt_Dev_Prod_663.Value
                    End If
                End If
            Else
                If My.Settings.Prg_Dev_Kurs > 0 Then

                    If txt_Tarifa.Value = 0 Then
                        txt_Cena_malo_SoDDV.Value = NUmDec2(txt_Dev_Prod_663.Value * My.Settings.Prg_Dev_Kurs, 6)
                        txt_cena_malo.Value = txt_Cena_malo_SoDDV.Value
                    Else
                        txt_Cena_malo_SoDDV.Value = NUmDec2(txt_Dev_Prod_663.Value * My.Settings.Prg_Dev_Kurs, 6)
                        txt_cena_malo.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                    End If

                End If

            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Also runs when txt_cena_Gar is left, but it always reads txt_Cena_malo_SoDDV. It derives the
    ''' net retail price and converts back to foreign currency by dividing by the rate. Worked
    ''' example: 118 at 18% gives 100 net, and at rate 61.5 the foreign price is 118 / 61.5 ≈
    ''' 1.918699.
    ''' </summary>
    Private Sub txt_Cena_malo_SoDDV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Cena_malo_SoDDV.Leave, txt_cena_Gar.Leave
        Try
            If My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                If txt_Tarifa.Value = 0 Then
                    txt_cena_malo.Value = txt_Cena_malo_SoDDV.Value
                    Txt_cenaGolemo.Value = txt_Cena_malo_SoDDV.Value
                    txt_CenGolemoSoDDV.Value = txt_Cena_malo_SoDDV.Value
                Else
                    txt_cena_malo.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                    Txt_cenaGolemo.Value = txt_cena_malo.Value
                    txt_CenGolemoSoDDV.Value = txt_Cena_malo_SoDDV.Value
                End If

                ' The positive-rate check keeps the division from using a zero or negative rate.
                ' In mode 2 both foreign fields receive the same value.
                If My.Settings.Prg_Dev_Kurs > 0 Then
                    txt_Dev_Prod_663.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                    txt_dev_prod_660.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                End If

            Else
                If txt_Tarifa.Value = 0 Then
                    txt_cena_malo.Value = txt_Cena_malo_SoDDV.Value
                Else
                    txt_cena_malo.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                End If
                ' Outside mode 2, only the retail foreign price is updated.
                If My.Settings.Prg_Dev_Kurs > 0 Then
                    txt_Dev_Prod_663.Value = NUmDec2(txt_Cena_malo_SoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Wholesale counterpart of txt_Cena_malo_SoDDV_Leave: the net wholesale price and the foreign
    ''' wholesale price come from the VAT-inclusive wholesale price. In mode 2 the retail and second
    ''' foreign fields are also set.
    ''' </summary>
    Private Sub txt_CenGolemoSoDDV_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_CenGolemoSoDDV.Leave
        Try
            If My.Settings.Prg_Odluka_Zadolzenie = 2 Then
                If txt_Tarifa.Value = 0 Then
                    Txt_cenaGolemo.Value = txt_CenGolemoSoDDV.Value
                    txt_cena_malo.Value = txt_CenGolemoSoDDV.Value
                    txt_Cena_malo_SoDDV.Value = txt_CenGolemoSoDDV.Value
                Else
                    Txt_cenaGolemo.Value = NUmDec2(txt_CenGolemoSoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                    txt_cena_malo.Value = Txt_cenaGolemo.Value
                    txt_Cena_malo_SoDDV.Value = txt_CenGolemoSoDDV.Value
                End If
                If My.Settings.Prg_Dev_Kurs > 0 Then
                    txt_dev_prod_660.Value = NUmDec2(txt_CenGolemoSoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                    txt_Dev_Prod_663.Value = NUmDec2(txt_CenGolemoSoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)

                End If
            Else
                If txt_Tarifa.Value = 0 Then
                    Txt_cenaGolemo.Value = txt_CenGolemoSoDDV.Value
                Else
                    Txt_cenaGolemo.Value = NUmDec2(txt_CenGolemoSoDDV.Value / ((lbl_tatim_vlera.Text() / 100) + 1), 6)
                End If
                If My.Settings.Prg_Dev_Kurs > 0 Then
                    txt_dev_prod_660.Value = NUmDec2(txt_CenGolemoSoDDV.Value / My.Settings.Prg_Dev_Kurs, 6)
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Loads the njesia_pune rows and binds them to cmb_ProdMesto. If the load fails, the error is
    ''' shown and the combo keeps its previous binding.
    ''' </summary>
    Sub mbush_cmb_ProdMesto()
        Dim SQL_sel As String
        ' EMRI joins the konto and the name with "  -  " between them. For example, konto 100 and
        ' name Main become "100  -  Main".
        SQL_sel = " SELECT njesia_pune.NjesiaPune_Konto, njesia_pune.NjesiaPune_Emri , CONCAT(NjesiaPune_Konto,'  -  ',NjesiaPune_Emri) AS EMRI FROM njesia_pune"
        Dim MyMS As DataSet = New DataSet
        Dim Connect As MySqlConnection = Nothing
        Try
            Connect = New MySqlConnection(My.Settings.DBConnStr)
            Connect.Open()
            Dim command As MySqlCommand = New MySqlCommand
            MyMS.Clear()

            Dim DataAdapter As MySqlDataAdapter
            DataAdapter = New MySqlDataAdapter(SQL_sel, Connect)
            ' The rows go into a table named TABELA inside MyMS.
            DataAdapter.Fill(MyMS, "TABELA")
            Connect.Close()
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return
        Finally
            If Connect IsNot Nothing Then Connect.Close()
        End Try
        ' The binding runs only after a successful load.
        cmb_ProdMesto.DataSource = MyMS
        cmb_ProdMesto.DataMember = ""
        cmb_ProdMesto.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        cmb_ProdMesto.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        ' Selecting a row yields its konto as the value while showing the combined text.
        cmb_ProdMesto.ValueMember = "NjesiaPune_Konto"
        cmb_ProdMesto.DisplayMember = "EMRI"
        cmb_ProdMesto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Default
        ' The column indexes follow the SELECT order (konto, name, EMRI), so only EMRI stays
        ' visible, at width 450 with a blank header.
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(0).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(1).Hidden = True
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Width = 450
        cmb_ProdMesto.DisplayLayout.Bands(0).Columns(2).Header.Caption = " "
        cmb_ProdMesto.MaxDropDownItems = 20
        ' The filter is built after binding, so the EMRI column it names already exists on the
        ' combo.
        Dim s As New IComboFilter(cmb_ProdMesto, "EMRI")
    End Sub

    ''' <summary>
    ''' The button click only hands off to oe_Plusklick.
    ''' </summary>
    Private Sub oe_plus_Click(sender As Object, e As EventArgs) Handles oe_plus.Click
        Call oe_Plusklick()
    End Sub
End Class
