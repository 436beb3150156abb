' Records removed receipt articles in MySQL and prints product labels that carry a barcode. The
' insert routine binds every argument as a named parameter and writes one row to mat_kasadel per
' call. Label printing works in two steps that must run in order: krijo_Barcode renders the code
' to barkodi.png in the AppStartup folder, and then a PrintPage handler draws the text rows and
' loads that same file from disk. Both label routines stack rows downward by adding each row's
' font height plus 2 to the running offset printWidth.
Imports System.Net.Mail
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Drawing.Text
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Telerik.WinControls.UI
Imports MySql.Data.MySqlClient

Partial Module Funkcionet_Perbashketa


    '//////////////////// KASA ///////////////////////
    Public Sub _Incizo_Kasa_del_Art(ByVal KasaArtDel_OE As String, ByVal KasaArtDel_User As Integer, ByVal KasaArtDel_Kasa As Integer, _
                               ByVal KasaArtDel_BrDok As Integer, ByVal KasaArtDel_Datum As Date, ByVal KasaArtDel_Rbr As Integer, _
                               ByVal KasaArtDel_Sifra As String, ByVal KasaArtDel_Kolicina As Double, ByVal KasaArtDel_Cena As Double)
        ' Any exception, whether from opening the connection or from the insert, is passed on to
        ' the caller, whose key handler shows it and leaves the article on the receipt.
        Try
            ' Each call opens and closes its own connection, so no connection state is kept
            ' between deleted articles.
            Using Sqlconn As New MySqlConnection(My.Settings.DBConnStr)
            Using Sqlcmd As New MySqlCommand
            ' Values go through @ placeholders rather than being joined into the text, so quotes
            ' or semicolons in the OE or article code cannot alter the statement.
            Dim myQuery_Serv As String = ("INSERT INTO " & "mat_kasadel" & " " & "(" & _
                                    "KasaArtDel_OE, " & _
                                    "KasaArtDel_User, " & _
                                    "KasaArtDel_Kasa, " & _
                                    "KasaArtDel_BrDok, " & _
                                    "KasaArtDel_Datum, " & _
                                    "KasaArtDel_Rbr, " & _
                                    "KasaArtDel_Sifra, " & _
                                    "KasaArtDel_Kolicina, " & _
                                    "KasaArtDel_Cena" & _
                                    ")  " & _
                                    "VALUES " & _
                                    "(" & _
                                    "@KasaArtDel_OE, " & _
                                    "@KasaArtDel_User, " & _
                                    "@KasaArtDel_Kasa, " & _
                                    "@KasaArtDel_BrDok, " & _
                                    "@KasaArtDel_Datum, " & _
                                    "@KasaArtDel_Rbr, " & _
                                    "@KasaArtDel_Sifra, " & _
                                    "@KasaArtDel_Kolicina, " & _
                                    "@KasaArtDel_Cena" & _
                                    ");")
            Sqlconn.Open()
            With Sqlcmd
                .CommandText = myQuery_Serv
                .Connection = Sqlconn
                .Parameters.AddWithValue("@KasaArtDel_OE", KasaArtDel_OE)
                .Parameters.AddWithValue("@KasaArtDel_User", KasaArtDel_User)
                .Parameters.AddWithValue("@KasaArtDel_Kasa", KasaArtDel_Kasa)
                .Parameters.AddWithValue("@KasaArtDel_BrDok", KasaArtDel_BrDok)
                ' AddWithValue takes the column type from the .NET value, so the date is sent as a
                ' date and not as text in the current culture's format.
                .Parameters.AddWithValue("@KasaArtDel_Datum", KasaArtDel_Datum)
                .Parameters.AddWithValue("@KasaArtDel_Rbr", KasaArtDel_Rbr)
                .Parameters.AddWithValue("@KasaArtDel_Sifra", KasaArtDel_Sifra)
                ' Quantity and price are passed through NUmDec2 with 3 as the second argument
                ' rather than as the raw Double values.
                .Parameters.AddWithValue("@KasaArtDel_Kolicina", NUmDec2(KasaArtDel_Kolicina, 3))
                .Parameters.AddWithValue("@KasaArtDel_Cena", NUmDec2(KasaArtDel_Cena, 3))
                .ExecuteNonQuery()
            End With
            Sqlconn.Close()
            End Using
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub
    '//////////////////// KASA ///////////////////////
    '********************************************************************************************
    '****************** PRINTIM LABELASH 
    '********************************************************************************************
    Public Sub krijo_Barcode(ByVal barcodi As String)
        ' Encodes the text as Code 128 set A into a 170 by 35 image and writes it over
        ' barkodi.png, the file both label routines read. Set A covers upper-case letters, digits
        ' and control characters, so input with lower-case letters can make Encode fail.
        Try

            Dim bc As New BarcodeLib.Barcode
            bc.Height = 35
            bc.Width = 170
            bc.Alignment = BarcodeLib.AlignmentPositions.LEFT
            bc.Encode(BarcodeLib.TYPE.CODE128A, barcodi)
            ' If Encode throws, this save never runs and barkodi.png keeps the previous article's
            ' barcode, which a following print would still draw.
            bc.SaveImage(AppStartup + "\barkodi.png", BarcodeLib.SaveTypes.PNG)
            bc.Dispose()

        Catch ex As Exception
            ' The error is only shown, not rethrown, so the caller goes on as if the image had
            ' been written.
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''## qmimi me presje
    Public Sub _Print_etiketa_59_24(ByVal Shifra_ID As String, _
                                    ByVal Emri_firma As String, _
                                    ByVal Emri_Art As String, _
                                    ByVal Emri_Model As String, _
                                    ByVal Cmimi As Double, _
                                    ByVal e As PrintPageEventArgs)
        ' Draws one label on the page: company, article and model names centred, then a spacer
        ' row, an underscore divider, and a row with the price on the right and the code on the
        ' left. The barcode image is drawn last at a fixed position that does not follow the text
        ' rows. For example, if the Tahoma font were 12 units high, the price row would move the
        ' offset down by 14.
        Try

            'find the area to work with in this print page event 
            Dim gfx As Graphics = e.Graphics

            Dim _print2Font2 As New Font("Tahoma", 10, FontStyle.Bold)
            Dim _printFontEmriART As New Font("Ariel", 8, FontStyle.Bold)
            Dim _printFontARTEMRI As New Font("Ariel", 6, FontStyle.Bold)

            Dim lineheight As Single = 2
            Dim lineheightARTEMRI As Single = 2
            Dim lineheightEMRIART As Single = 2

            Dim printHeight As Single = 2
            Dim printWidth As Single = 0

            Dim leftMargin As Single = 0, topMargin As Single = printHeight

            ' Each row height is the font height plus the 2-unit gap, so larger fonts push the
            ' following rows further down.
            lineheight = _print2Font2.GetHeight + printHeight
            lineheightARTEMRI = _printFontARTEMRI.GetHeight + printHeight
            lineheightEMRIART = _printFontEmriART.GetHeight + printHeight

            Dim yPosition As Single = 0

            ' The centred and right-aligned formats are copied from sfc, so they also take the
            ' NoClip flag; only their alignment differs.
            Dim sfc As New StringFormat(StringFormatFlags.NoClip)
            Dim sfcentr As New StringFormat(sfc)
            Dim sfdjathtas As New StringFormat(sfc)

            sfcentr.Alignment = StringAlignment.Center
            sfdjathtas.Alignment = StringAlignment.Far
            sfc.Alignment = StringAlignment.Near

            ' yPosition is 0, so every row box spans the full printable width. The box height is
            ' that of the 8-point font, and NoClip lets the taller 10-point rows draw past it.
            Dim linesize As New SizeF(e.PageSettings.PrintableArea.Width - yPosition * 2, lineheightEMRIART)

            Dim location As PointF
            Dim rect As RectangleF
            Dim _printBrush As Brush

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)

            _printBrush = Brushes.Black

            gfx.DrawString(Emri_firma, _print2Font2, _printBrush, rect, sfcentr)
            printWidth += lineheight

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            gfx.DrawString(Emri_Art, _printFontEmriART, _printBrush, rect, sfcentr)
            printWidth += lineheightEMRIART

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            gfx.DrawString(Emri_Model, _printFontARTEMRI, _printBrush, rect, sfcentr)
            printWidth += lineheightARTEMRI

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            ' The single space draws nothing visible; the row exists only to move the offset down
            ' before the divider.
            gfx.DrawString(" ", _printFontARTEMRI, _printBrush, rect, sfc)
            printWidth += lineheightARTEMRI

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            ' Forty-six underscores in the 8-point font form the divider line above the price row.
            gfx.DrawString("".PadRight(46, "_"), _printFontEmriART, _printBrush, rect, sfc)
            printWidth += lineheightEMRIART
            '----------------cmimi-------------------------------

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)

            ' The price and the code share one box, one aligned right and one left. N2 uses the
            ' current culture, e.g. 1234.5 prints as "1,234.50 den" under an English culture.
            gfx.DrawString(Cmimi.ToString("N2") + " den ", _print2Font2, _printBrush, rect, sfdjathtas)
            gfx.DrawString(Shifra_ID, _printFontARTEMRI, _printBrush, rect, sfc)
            printWidth += lineheight
            ' FromFile keeps the PNG open until the image is disposed below, and krijo_Barcode
            ' cannot overwrite the file until then. The image is stretched from 170 by 35 to 200
            ' by 23.
            Dim img As Image = Image.FromFile(AppStartup + "\barkodi.png")
            e.Graphics.DrawImage(img, 2, 45, 200, 23)
            '---------------------------end_shoqeruese-------------------------------

            _print2Font2.Dispose()
            _printFontARTEMRI.Dispose()
            _printFontEmriART.Dispose()

            ' Clean up.
            e.Graphics.Dispose()
            gfx.Dispose()
            ' Disposing the image here releases barkodi.png for the next label's krijo_Barcode
            ' call.
            img.Dispose()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub


    ''' <summary>
    ''' Draws the larger label layout. The barcode comes first at a fixed spot, then three centred
    ''' 8-point name rows, a spacer and a divider. A 17-point whole-number price is raised above the
    ''' divider, and below it sit the currency on the right and the code on the left.
    ''' </summary>
    Public Sub _Print_Label_Print(ByVal Shifra_ID As String, _
                              ByVal Emri_firma As String, _
                              ByVal Emri_Art As String, _
                              ByVal Emri_Model As String, _
                              ByVal Cmimi As Double, _
                              ByVal e As PrintPageEventArgs)
        Try

            Dim gfx As Graphics = e.Graphics

            Dim _print2Font2 As New Font("Tahoma", 17, FontStyle.Bold)
            Dim _print2Font3 As New Font("Tahoma", 9, FontStyle.Bold)
            Dim _printFontEmriART As New Font("Ariel", 8, FontStyle.Regular)
            Dim _printFontARTEMRI As New Font("Ariel", 6, FontStyle.Bold)

            Dim lineheight As Single = 2
            Dim lineheightART As Single = 2
            Dim lineheightARTEMRI As Single = 2
            Dim lineheightEMRIART As Single = 2

            Dim printHeight As Single = 2
            Dim printWidth As Single = 0

            Dim leftMargin As Single = 0, topMargin As Single = printHeight

            lineheight = _print2Font2.GetHeight + printHeight
            lineheightART = _print2Font3.GetHeight + printHeight

            lineheightARTEMRI = _printFontARTEMRI.GetHeight + printHeight
            lineheightEMRIART = _printFontEmriART.GetHeight + printHeight

            Dim yPosition As Single = 0

            Dim sfc As New StringFormat(StringFormatFlags.NoClip)
            Dim sfcentr As New StringFormat(sfc)
            Dim sfdjathtas As New StringFormat(sfc)

            sfcentr.Alignment = StringAlignment.Center
            sfdjathtas.Alignment = StringAlignment.Far
            sfc.Alignment = StringAlignment.Near

            Dim linesize As New SizeF(e.PageSettings.PrintableArea.Width - yPosition * 2, lineheightEMRIART)

            Dim location As PointF
            Dim rect As RectangleF
            Dim _printBrush As Brush

            '--------------------------------------------------------------------------
            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)

            _printBrush = Brushes.Black
            ' Names over 30 characters are cut to their first 30, so a 42-character name prints
            ' only its start and stays on one centred row.
            If Emri_Art.Length > 30 Then
                Emri_Art = Emri_Art.Substring(0, 30)
            End If
            Dim img As Image = Image.FromFile(AppStartup + "\barkodi.png")

            ' The image is placed at fixed coordinates before any text, so text rows that reach
            ' that height draw over it.
            e.Graphics.DrawImage(img, 8, 46, 170, 25)
            gfx.DrawString(Emri_firma, _printFontEmriART, _printBrush, rect, sfcentr)
            printWidth += lineheightEMRIART

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)

            gfx.DrawString(Emri_Art, _printFontEmriART, _printBrush, rect, sfcentr)
            printWidth += lineheightEMRIART
            '----------ART---MODEL-----------	
            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            gfx.DrawString(Emri_Model, _printFontEmriART, _printBrush, rect, sfcentr)
            printWidth += lineheightEMRIART

            '-------MODEL------------
            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)

            gfx.DrawString(" ", _printFontARTEMRI, _printBrush, rect, sfc)
            ' Adding 5 past the spacer row leaves extra room between the model name and the
            ' divider.
            printWidth = printWidth + lineheightARTEMRI + 5
            '----------------cmimi-------------------------------

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            gfx.DrawString("".PadRight(46, "_"), _printFontEmriART, _printBrush, rect, sfc)
            printWidth += lineheightEMRIART

            ' Moving the box up 30 lifts the large price so it sits beside the rows above the
            ' currency line. N0 rounds to whole units, e.g. 1234.4 prints as "1,234".
            location = New PointF(leftMargin, topMargin + printWidth - 30)
            rect = New RectangleF(location, linesize)
            gfx.DrawString(Cmimi.ToString("N0"), _print2Font2, _printBrush, rect, sfdjathtas)

            location = New PointF(leftMargin, topMargin + printWidth)
            rect = New RectangleF(location, linesize)
            ' The currency text comes from the application settings rather than a fixed suffix,
            ' and it is right-aligned under the price.
            gfx.DrawString(My.Settings.Prg_Valuta, _printFontEmriART, _printBrush, rect, sfdjathtas)

            ' The two leading spaces keep the code clear of the label's left edge, since
            ' leftMargin is 0.
            gfx.DrawString("  " + Shifra_ID, _printFontEmriART, _printBrush, rect, sfc)

            printWidth += lineheight

            ''---------------------------end_shoqeruese-------------------------------

            _print2Font2.Dispose()
            _print2Font3.Dispose()
            _printFontARTEMRI.Dispose()
            _printFontEmriART.Dispose()

            ' Clean up.
            e.Graphics.Dispose()
            gfx.Dispose()
            img.Dispose()


        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

End Module
