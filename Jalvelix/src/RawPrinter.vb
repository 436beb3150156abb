Imports System.IO
Imports System.Text

''' <summary>
''' Sends raw bytes (ESC/POS commands such as the cash-drawer kick) to the receipt printer named in
''' My.Settings.llog_Print_Emri. The printer is a device: on this machine the bytes are appended to a
''' file named after the printer (characters not allowed in a file name become "_", ".prn" added)
''' beside the program.
''' </summary>
Public Module RawPrinter

    Public Sub PrintRaw(ByVal printerName As String, ByVal data As String)
        Dim name As String = If(printerName, "")
        For Each c As Char In Path.GetInvalidFileNameChars().Concat({"\"c, ":"c})
            name = name.Replace(c, "_"c)
        Next
        Dim bytes As Byte() = Encoding.Default.GetBytes(data)
        Using output As New FileStream(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name & ".prn"), FileMode.Append, FileAccess.Write)
            output.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

End Module
