' Loads activity records from MySQL into a drop-down, stamps values from the a- and d-numbered
' input controls into two PDF form templates, and exports an XML file to a folder the user picks.
' mbush_SPD binds the activity list to SPD_EMRI1, preselects the company's activity through
' MerDejnost and copies d01 into SPD_SHUMA1. SPD_ID1 then mirrors the selected ID through the
' ValueChanged handler. The XML export refuses to run until SPD_ID1 and SPD_SHUMA1 hold values, so
' mbush_SPD or user input must come first. Option Compare Text makes string comparisons in this
' file case-insensitive.
Option Compare Text
Imports Infragistics.Win
Imports System.Windows.Forms

Imports Telerik.WinControls.UI
Imports System.Xml
Imports System.IO
Imports MySql.Data.MySqlClient
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports iTextSharp.text.html
Partial Public Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every row of the dejnost table into a DataSet and binds it to the SPD_EMRI1 drop-down,
    ''' showing Dejnost_emri while storing Dejnost_ID as the value; if the query throws, the error
    ''' text is shown and binding still goes ahead with whatever the DataSet holds.
    ''' </summary>
    Sub mbush_SPD()

        Dim tblDejnost As New DataSet
        Dim Query As String
        Query = " SELECT dejnost.Dejnost_ID, dejnost.Dejnost_Sifra, dejnost.Dejnost_emri FROM dejnost "
        Try
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(My.Settings.DBConnStr)
            MysqlConn.Open()
            Dim command As MySqlCommand
            Dim mydata As MySqlDataAdapter
            command = New MySqlCommand()

            tblDejnost.Clear()
            mydata = New MySqlDataAdapter(Query, MysqlConn)

            Try
                ' Fill sits inside its own Try so that the Finally releases the connection even
                ' when Fill throws, and the outer Catch then reports the error.
                mydata.Fill(tblDejnost, "SQLDATASET")
            Finally
                MysqlConn.Close()
            End Try
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        SPD_EMRI1.DataSource = tblDejnost
        SPD_EMRI1.DataMember = ""
        SPD_EMRI1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

        SPD_EMRI1.DisplayLayout.Bands(0).RowLayoutStyle = Infragistics.Win.UltraWinGrid.RowLayoutStyle.ColumnLayout
        SPD_EMRI1.ValueMember = "Dejnost_ID"
        SPD_EMRI1.DisplayMember = "Dejnost_emri"
        SPD_EMRI1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2010
        ' Columns are addressed by position, so indexes follow the SELECT list: 0 is Dejnost_ID, 1
        ' is Dejnost_Sifra and 2 is Dejnost_emri.
        SPD_EMRI1.DisplayLayout.Bands(0).Columns(0).Width = 60
        SPD_EMRI1.DisplayLayout.Bands(0).Columns(1).Width = 60
        SPD_EMRI1.DisplayLayout.Bands(0).Columns(2).Width = 450


        SPD_EMRI1.DisplayLayout.Bands(0).Columns(0).Header.Caption = "Шифра"
        SPD_EMRI1.DisplayLayout.Bands(0).Columns(1).Header.Caption = "ЦРМ"
        SPD_EMRI1.DisplayLayout.Bands(0).Columns(2).Header.Caption = "Име"

        SPD_EMRI1.MaxDropDownItems = 20
        ' The amount starts as d01's current value, and UltraButton5_Click later treats a zero
        ' here as not filled in.
        SPD_SHUMA1.Value = d01.Value
        ' Preselects the company's own activity, and the next line mirrors it into SPD_ID1, as the
        ' change handler does for later picks.
        SPD_EMRI1.Value = MerDejnost()
        SPD_ID1.Text = SPD_EMRI1.Value

    End Sub

    ''' <summary>
    ''' Keeps SPD_ID1 in step with the drop-down so that the XML export check sees the current
    ''' choice.
    ''' </summary>
    Private Sub SPD_EMRI1_ValueChanged(sender As Object, e As EventArgs) Handles SPD_EMRI1.ValueChanged
        SPD_ID1.Text = SPD_EMRI1.Value

    End Sub
    ''' <summary>
    ''' Joins dejnost to firma on the activity ID and returns that ID only when exactly one row
    ''' matches, so two firma rows or none yield 2001 instead; if the query throws, the message is
    ''' shown and the function falls through unassigned, returning Integer's default of 0.
    ''' </summary>
    Function MerDejnost() As Integer
        Dim dt = New DataTable()
        Dim Query As String
        Query = " SELECT dejnost.Dejnost_ID, dejnost.Dejnost_Sifra, firma.Firma_Dejnost_ID FROM dejnost , firma WHERE dejnost.Dejnost_ID = firma.Firma_Dejnost_ID "
        Try
            Dim MysqlConn As MySqlConnection
            MysqlConn = New MySqlConnection(My.Settings.DBConnStr)
            MysqlConn.Open()
            Dim command As MySqlCommand
            Dim mydata As MySqlDataAdapter
            command = New MySqlCommand()
            dt.Clear()
            mydata = New MySqlDataAdapter(Query, MysqlConn)
            Try
                mydata.Fill(dt)
            Finally
                MysqlConn.Close()
            End Try
            If dt.Rows.Count = 1 Then
                MerDejnost = dt.Rows(0).Item(0)
            Else

                Return 2001
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Function


    ''' <summary>
    ''' Calls mblidhisumat on every change of d36, as the txt_oslob handler below also does.
    ''' </summary>
    Private Sub d36_ValueChanged(sender As Object, e As EventArgs) Handles d36.ValueChanged
        mblidhisumat()
    End Sub

    Private Sub txt_oslob_ValueChanged(sender As Object, e As EventArgs) Handles txt_oslob.ValueChanged
        mblidhisumat()
    End Sub

    ''' <summary>
    ''' Produces the TP-PDD-DB form: copies the template into the temp folder under a name that
    ''' carries the company name, fills its AcroFields from the company settings and from controls
    ''' a01 through a32 plus a22a, then opens the result with the system's default program for PDF
    ''' files.
    ''' </summary>
    Private Sub UltraButton1_Click(sender As Object, e As EventArgs) Handles UltraButton1.Click
        Try
            Dim extractPath1 As String = AppStartup + "\Excel\TP-PDD-DB.PDF"
            Dim extractPath2 As String = System.IO.Path.GetTempPath() + "\TP-PDD-DB" + "-" + My.Settings.Firma_Emri + ".PDF"
            ' Ensure that the target does not exist.


            If File.Exists(extractPath2) Then
                File.Delete(extractPath2)
                File.Copy(extractPath1, extractPath2)
            Else
                File.Copy(extractPath1, extractPath2)
            End If

            Dim input As String = extractPath1
            Dim output As String = extractPath2

            ' step 3: we create a reader and a stamper
            Dim reader As New PdfReader(input)
            ' The stamper reads the original template and writes to output with FileMode.Create,
            ' so the copied file is truncated and replaced by the stamped result.
            Dim stamper As New PdfStamper(reader, New FileStream(output, FileMode.Create))
            ' step 4: we fill in the form fields
            Dim form As AcroFields = stamper.AcroFields

            form.SetField("emdb", My.Settings.Firma_EDB)
            form.SetField("emriemri", My.Settings.Firma_Emri)
            ' For a working year Y this gives "01.01.Y-31.12.Y", and the next line gives a
            ' deadline field of "28.02.Y".
            form.SetField("Period", "01.01." & My.Settings.Prg_Rabotna_Godina & "-31.12." & My.Settings.Prg_Rabotna_Godina)
            form.SetField("Rok", "28.02." & My.Settings.Prg_Rabotna_Godina)

            ' Field names are the form's row numbers: control aNN feeds field "NN", and a22a feeds
            ' the extra field "22a".
            form.SetField("1", CStr(a01.Value))
            form.SetField("2", CStr(a02.Value))
            form.SetField("3", CStr(a03.Value))
            form.SetField("4", CStr(a04.Value))
            form.SetField("5", CStr(a05.Value))
            form.SetField("6", CStr(a06.Value))
            form.SetField("7", CStr(a07.Value))
            form.SetField("8", CStr(a08.Value))
            form.SetField("9", CStr(a09.Value))
            form.SetField("10", CStr(a10.Value))
            form.SetField("11", CStr(a11.Value))
            form.SetField("12", CStr(a12.Value))
            form.SetField("13", CStr(a13.Value))
            form.SetField("14", CStr(a14.Value))
            form.SetField("15", CStr(a15.Value))
            form.SetField("16", CStr(a16.Value))
            form.SetField("17", CStr(a17.Value))
            form.SetField("18", CStr(a18.Value))
            form.SetField("19", CStr(a19.Value))
            form.SetField("20", CStr(a20.Value))
            form.SetField("21", CStr(a21.Value))
            form.SetField("22", CStr(a22.Value))
            form.SetField("22a", CStr(a22a.Value))
            form.SetField("23", CStr(a23.Value))
            form.SetField("24", CStr(a24.Value))
            form.SetField("25", CStr(a25.Value))
            form.SetField("26", CStr(a26.Value))
            form.SetField("27", CStr(a27.Value))
            form.SetField("28", CStr(a28.Value))
            form.SetField("29", CStr(a29.Value))
            form.SetField("30", CStr(a30.Value))
            form.SetField("31", CStr(a31.Value))
            form.SetField("32", CStr(a32.Value))


            ' when stamping with PdfStamper, always close to save it.
            stamper.Close()
            ' Runs only after Close has written the stamped file, so the program that opens it
            ' sees the complete form.
            System.Diagnostics.Process.Start(output)


        Catch ex As Exception
            ' Every exception in the block ends here with the same request to close the PDF
            ' viewer, not only a locked file.
            MsgBox("Ве молиме затворете ADOBE READER за да може да се креира образецот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same flow as UltraButton1_Click for the TP-BPR template, with identical header
    ''' fields and controls d01 through d36 mapped to fields "1" through "36".
    ''' </summary>
    Private Sub UltraButton4_Click(sender As Object, e As EventArgs) Handles UltraButton4.Click
        Try
            Dim extractPath1 As String = AppStartup + "\Excel\TP-BPR.PDF"
            Dim extractPath2 As String = System.IO.Path.GetTempPath() + "\TP-BPR" + "-" + My.Settings.Firma_Emri + ".PDF"
            ' Ensure that the target does not exist.

            If File.Exists(extractPath2) Then
                File.Delete(extractPath2)
                File.Copy(extractPath1, extractPath2)
            Else
                File.Copy(extractPath1, extractPath2)
            End If

            Dim input As String = extractPath1
            Dim output As String = extractPath2

            ' step 3: we create a reader and a stamper
            Dim reader As New PdfReader(input)
            Dim stamper As New PdfStamper(reader, New FileStream(output, FileMode.Create))
            ' step 4: we fill in the form fields
            Dim form As AcroFields = stamper.AcroFields

            form.SetField("emdb", My.Settings.Firma_EDB)
            form.SetField("emriemri", My.Settings.Firma_Emri)
            form.SetField("Period", "01.01." & My.Settings.Prg_Rabotna_Godina & "-31.12." & My.Settings.Prg_Rabotna_Godina)
            form.SetField("Rok", "28.02." & My.Settings.Prg_Rabotna_Godina)

            ' d01 is also the value that mbush_SPD copies into SPD_SHUMA1 for the XML check.
            form.SetField("1", CStr(d01.Value))
            form.SetField("2", CStr(d02.Value))
            form.SetField("3", CStr(d03.Value))
            form.SetField("4", CStr(d04.Value))
            form.SetField("5", CStr(d05.Value))
            form.SetField("6", CStr(d06.Value))
            form.SetField("7", CStr(d07.Value))
            form.SetField("8", CStr(d08.Value))
            form.SetField("9", CStr(d09.Value))
            form.SetField("10", CStr(d10.Value))
            form.SetField("11", CStr(d11.Value))
            form.SetField("12", CStr(d12.Value))
            form.SetField("13", CStr(d13.Value))
            form.SetField("14", CStr(d14.Value))
            form.SetField("15", CStr(d15.Value))
            form.SetField("16", CStr(d16.Value))
            form.SetField("17", CStr(d17.Value))
            form.SetField("18", CStr(d18.Value))
            form.SetField("19", CStr(d19.Value))
            form.SetField("20", CStr(d20.Value))
            form.SetField("21", CStr(d21.Value))
            form.SetField("22", CStr(d22.Value))
            form.SetField("23", CStr(d23.Value))
            form.SetField("24", CStr(d24.Value))
            form.SetField("25", CStr(d25.Value))
            form.SetField("26", CStr(d26.Value))
            form.SetField("27", CStr(d27.Value))
            form.SetField("28", CStr(d28.Value))
            form.SetField("29", CStr(d29.Value))
            form.SetField("30", CStr(d30.Value))
            form.SetField("31", CStr(d31.Value))
            form.SetField("32", CStr(d32.Value))
            form.SetField("33", CStr(d33.Value))
            form.SetField("34", CStr(d34.Value))
            form.SetField("35", CStr(d35.Value))
            form.SetField("36", CStr(d36.Value))

            ' when stamping with PdfStamper, always close to save it.
            stamper.Close()

            System.Diagnostics.Process.Start(output)

        Catch ex As Exception
            MsgBox("Ве молиме затворете ADOBE READER за да може да се креира образецот", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Exports the XML: it checks the SPD inputs, calls createxml, asks for a destination folder
    ''' and then copies the temp XML there.
    ''' </summary>
    Private Sub UltraButton5_Click(sender As Object, e As EventArgs) Handles UltraButton5.Click
        ' Or does not short-circuit, so both conditions are evaluated; comparing a String to
        ' Nothing is also true for empty text, so a blank SPD_ID1 blocks the export just as a zero
        ' amount does.
        If SPD_ID1.Text = Nothing Or SPD_SHUMA1.Value = 0 Then
            MsgBox("Ве молиме Пополнете СПД", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!")
            Exit Sub
        End If

        createxml()
        MsgBox("XML е креиран, изберете folder каде да се сними XML ?", MsgBoxStyle.Information)
        Dim SD As String
        Dim Rezultatpom As DialogResult
        ' Cancelling or closing the dialog falls back to the user's Desktop instead of aborting
        ' the export.
        Rezultatpom = FolderBrowserDialog1.ShowDialog
        If Rezultatpom = System.Windows.Forms.DialogResult.OK Then
            SD = FolderBrowserDialog1.SelectedPath
        Else
            SD = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
            MsgBox("Порадишто не сте избрале Folder за ZML документот, XML е креиран во Desktop")
        End If

        ' The source is the temp file XML_<working year>.XML, which must exist once createxml
        ' returns; the destination name joins Firma_NrAmz with "_XML_Zavrshna.XML".
        Dim extractPath As String = System.IO.Path.GetTempPath() + "\XML_" & My.Settings.Prg_Rabotna_Godina & ".XML"
        Dim extractPath2 As String = SD & "\" & My.Settings.Firma_NrAmz & "_XML_Zavrshna.XML"

        Try
            ' Passing True overwrites an existing file with that name. Any exception is shown to
            ' the user and the export stops before the message below.
            File.Copy(extractPath, extractPath2, True)
        Catch ex As Exception
            MsgBox(ex.ToString)
            Exit Sub
        End Try
        ' Reached only when the copy succeeded, and shows the full destination path.
        MsgBox("XML filot е снимен во folder: " & extractPath2)
    End Sub

End Class
