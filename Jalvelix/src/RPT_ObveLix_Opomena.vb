' Loads a per-firm stamp image from the startup folder into the report when the file exists, and
' otherwise clears it.
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.IO

Partial Public Class RPT_ObveLix_Opomena
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()

        If File.Exists(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg") = True Then
            ' Copying into a new Bitmap lets Using dispose the loaded image, which releases its
            ' lock on the file.
            Using img As Image = Image.FromFile(AppStartup & "\Pecat_" & My.Settings.Firma_Emri & ".jpg")
                pecat.Value = New Bitmap(img)
            End Using
        Else
            pecat.Value = Nothing
        End If
    End Sub

End Class
