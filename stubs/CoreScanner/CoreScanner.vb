' Stand-in for the CoreScanner scanner-scale driver (a device, not to be had here): Pos_Shitje opens it,
' reads the weight with opcode 7000 and closes it. The weight on the scale is the text of scale-weight.txt beside
' the program (put one there, e.g. "1.250", to weigh something; no file is an empty scale, 0). Every
' call (opcode and in-XML) is appended to scanner.log beside the program.
Imports System.IO
Imports System.Security

Namespace CoreScanner

    Public Class CCoreScanner
        Private Const ScaleReadWeight As Integer = 7000

        Public Sub Open(ByVal appHandle As Integer, ByVal sfScannerTypes As Short(), ByVal lengthOfScannerTypes As Short, ByRef status As Integer)
            Log("Open types=" & String.Join(",", sfScannerTypes.Take(lengthOfScannerTypes)))
            status = 0
        End Sub

        Public Sub Close(ByVal appHandle As Integer, ByRef status As Integer)
            Log("Close")
            status = 0
        End Sub

        Public Sub ExecCommand(ByVal opcode As Integer, ByRef inXml As String, ByRef outXml As String, ByRef status As Integer)
            Log("ExecCommand " & opcode & " " & inXml)
            If opcode = ScaleReadWeight Then
                Dim weightFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "scale-weight.txt")
                Dim weight As String = If(File.Exists(weightFile), File.ReadAllText(weightFile).Trim(), "0")
                outXml = "<outArgs><scannerID>1</scannerID><arg-xml><weight>" & SecurityElement.Escape(weight) & "</weight></arg-xml></outArgs>"
            End If
            status = 0
        End Sub

        Private Shared Sub Log(ByVal text As String)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "scanner.log"),
                               Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text & Environment.NewLine)
        End Sub
    End Class

    ''' <summary>The creatable class of the driver under its other name.</summary>
    Public Class CCoreScannerClass
        Inherits CCoreScanner
    End Class

End Namespace
