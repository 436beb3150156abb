' Stand-in for BarcodeLib (an outside barcode library that isn't served in a version for this build):
' the members that Funkcionet_Perbashketa.krijo_Barcode calls to save an article's Code 128 label
' image. The bars are encoded with ZXing.Net and drawn, left-aligned, into an image of the Width and
' Height asked for.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports ZXing
Imports ZXing.Common

Namespace BarcodeLib

    Public Enum TYPE
        CODE128A
    End Enum

    Public Enum AlignmentPositions
        LEFT
    End Enum

    Public Enum SaveTypes
        PNG
    End Enum

    Public Class Barcode
        Implements IDisposable

        Private _image As Bitmap

        Public Property Height As Integer = 150
        Public Property Width As Integer = 300
        Public Property Alignment As AlignmentPositions = AlignmentPositions.LEFT

        ''' <summary>Draws the bars of the data. Code 128 set A holds ASCII 0 to 95 (capitals, digits,
        ''' signs, control characters); any other character is refused.</summary>
        Public Function Encode(ByVal type As TYPE, ByVal data As String) As Image
            If String.IsNullOrEmpty(data) Then Throw New ArgumentException("No data to encode.", NameOf(data))
            For Each c As Char In data
                If AscW(c) > 95 Then Throw New ArgumentException("Character '" & c & "' is not in Code 128 set A.", NameOf(data))
            Next
            Dim matrix As BitMatrix = New MultiFormatWriter().encode(data, BarcodeFormat.CODE_128, 0, 1,
                New Dictionary(Of EncodeHintType, Object) From {{EncodeHintType.MARGIN, 0}})
            Dim barWidth As Single = Math.Max(1, Width \ matrix.Width)
            If barWidth * matrix.Width > Width Then barWidth = CSng(Width) / matrix.Width
            _image?.Dispose()
            _image = New Bitmap(Width, Height)
            Using g As Graphics = Graphics.FromImage(_image)
                g.Clear(Color.White)
                For x As Integer = 0 To matrix.Width - 1
                    If matrix(x, 0) Then g.FillRectangle(Brushes.Black, x * barWidth, 0, barWidth, Height)
                Next
            End Using
            Return _image
        End Function

        Public Sub SaveImage(ByVal fileName As String, ByVal fileType As SaveTypes)
            If _image Is Nothing Then Throw New InvalidOperationException("Nothing encoded yet.")
            _image.Save(fileName, ImageFormat.Png)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _image?.Dispose()
            _image = Nothing
        End Sub
    End Class

End Namespace
