' Keeps the sale grid's rows in a tab-separated text file beside the application so they can be
' restored, and decodes scanned barcode text from an XML drawing result. WriteDataGridViewTSV
' saves each grid row as one line, ReadTSV adds those lines back to the grid and converts the
' numeric columns, and _Fshi_temp empties the file. ReadTSV only adds rows and never clears the
' grid first, so calling it twice duplicates the rows.
Option Compare Text

Imports System.Management
Imports System.IO
Imports System
Imports System.Text
Imports BarcodeLib
Imports System.Windows.Forms
Imports Jalvelix.Funkcionet_Perbashketa
Imports MySql.Data.MySqlClient
Imports System.Drawing
Imports Jalvelix.Variables
Imports ecr
Imports ecr.InkasimEkspozimi
Imports DunaComputers.Fiscal.Razvigorec
Imports System.Net.Mail
Imports Ionic.Zip

Imports Jalvelix.IO_Skedarsh
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Partial Public Class Pos_Shitje
    Inherits System.Windows.Forms.Form
    Dim _ScanBarcodi As String
    ''' <summary>
    ''' Each space-separated token in the first "datalabel" element is a hex code point. For
    ''' example, "0x41" becomes "&amp;H41", converts to 65 and adds "A". Decoding stops at the first
    ''' empty token, which a double or trailing space produces.
    ''' </summary>
    Private Sub ShowBarcodeLabel(ByVal strXml As String)
        Dim binaryValues As String()
        Dim encodingType As String
        Dim readableValue As String
        Dim stringBytes As String
        Dim temp As String
        Dim xmlDocument As New System.Xml.XmlDocument

        ' Load the drawing result.
        xmlDocument.LoadXml(strXml)
        readableValue = ""
        ' Get the XML "datalabel" tag. This tag contains the binary
        ' representation of the barcode.

        stringBytes = xmlDocument.DocumentElement().GetElementsByTagName("datalabel").Item(0).InnerText
        binaryValues = stringBytes.Split(" ")
        For Each encodingType In binaryValues
            ' Display the data for this barcode.
            If String.IsNullOrEmpty(encodingType) Then
                Exit For
            End If
            ' Rewriting the prefix to "&H" lets the implicit string-to-Integer conversion on the
            ' next line accept the token as hex.
            encodingType = encodingType.Replace("0x", "&H")
            temp = Char.ConvertFromUtf32(encodingType)
            readableValue = readableValue & temp
        Next
        _ScanBarcodi = readableValue
    End Sub
    Public Sub ReadTSV()

        If System.IO.File.Exists(Variables.AppStartup & "\tempart.txt") Then
            Dim reader As IO.StreamReader
            reader = New IO.StreamReader(Variables.AppStartup & "\tempart.txt", System.Text.Encoding.Default)
            Dim line As String
            While reader.Peek() <> -1
                line = reader.ReadLine()
                Dim parts() As String

                parts = Split(line, vbTab)

                ' Each tab-separated field fills the next column in order. A line with fewer
                ' fields leaves the remaining cells empty.
                DG.Rows.Add(parts)

            End While
            reader.Close()

        End If

        For I = 0 To DG.Rows.Count - 1
            For Each k As Integer In New Integer() {0, 3, 4, 5, 6, 7, 8, 9, 14, 15, 16}
                ' Blank text becomes Nothing, so the conversions below turn empty numeric cells
                ' into 0 and do not fail on "".
                If CStr(DG.Item(k, I).Value) = "" Then DG.Item(k, I).Value = Nothing
            Next
            DG.Item(0, I).Value = CInt(DG.Item(0, I).Value)
            DG.Item(1, I).Value = DG.Item(1, I).Value
            DG.Item(2, I).Value = DG.Item(2, I).Value
            DG.Item(3, I).Value = CDbl(DG.Item(3, I).Value)
            DG.Item(4, I).Value = CDbl(DG.Item(4, I).Value)
            DG.Item(5, I).Value = CDbl(DG.Item(5, I).Value)
            DG.Item(6, I).Value = CDbl(DG.Item(6, I).Value)
            DG.Item(7, I).Value = CDbl(DG.Item(7, I).Value)
            DG.Item(8, I).Value = CDbl(DG.Item(8, I).Value)
            DG.Item(9, I).Value = CDbl(DG.Item(9, I).Value)
            DG.Item(14, I).Value = CDbl(DG.Item(14, I).Value)
            DG.Item(15, I).Value = CDbl(DG.Item(15, I).Value)
            DG.Item(16, I).Value = CDbl(DG.Item(16, I).Value)

            ' The last row is skipped. Any other row whose column 1 is empty is shown in crimson.
            If I <> DG.Rows.Count - 1 Then
                If NotNull(DG.Item(1, I).Value, "") = "" Then
                    DG.Rows(I).DefaultCellStyle.BackColor = Color.Crimson
                End If
            End If
        Next
        mbush_Gjithsejt()
    End Sub



    Public Sub WriteDataGridViewTSV()
        Dim strLine As String = String.Empty

        For Each dr As DataGridViewRow In DG.Rows
            For Each c As DataGridViewCell In dr.Cells
                strLine += CStr(c.Value) & vbTab
            Next
            ' TrimEnd removes every trailing tab, so empty cells at the end of a row are not
            ' written.
            strLine = strLine.TrimEnd(vbTab) & vbCrLf
        Next
        ' Output of four characters or fewer is written as an empty file.
        If strLine.Length > 4 Then
            strLine = strLine.Substring(0, strLine.Length - 4)
        Else
            strLine = ""
        End If
        System.IO.File.WriteAllText(Variables.AppStartup & "\tempart.txt", strLine)

    End Sub
    ''' <summary>
    ''' Truncating the file means a later ReadTSV adds no rows.
    ''' </summary>
    Public Sub _Fshi_temp()
        Dim strLine As String = String.Empty
        System.IO.File.WriteAllText(Variables.AppStartup & "\tempart.txt", strLine)
    End Sub

End Class
