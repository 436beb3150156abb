' Stand-in for the Accent.Ecr fiscal printer library (a device on a serial port, not to be had here):
' Ecr accepts OpenPort, WriteCommand and ClosePort as the sale, invoice, delivery-note, article and
' fiscal-report forms send them, and appends each command (code, name, data) to fiscal.log beside the
' program, so a run can be read back. The receipt's items are the Sale/Sell (49) lines, the payment
' the Total (53) line.
Imports System.IO
Imports System.Text

Namespace Accent.Ecr

    ''' <summary>Command codes under the names Pos_Shitje uses.</summary>
    Public Enum EcrCommands As Byte
        Open_Bill = 48
        Sale = 49
        Total = 53
        Close_Bill = 56
    End Enum

    ''' <summary>The same command codes under the names the delivery-note form uses.</summary>
    Public Enum CommandCode As Byte
        OpenReceipt = 48
        Sell = 49
        Subtotal = 51
        Total = 53
        CloseReceipt = 56
        SellPlu = 58
        SelectPayType = 66
    End Enum

    Public NotInheritable Class EcrTranslator
        Private Sub New()
        End Sub

        ''' <summary>The text in code page 1251, the printer's Cyrillic character set.</summary>
        Public Shared Function ConvertCp1251ToCyrillicByteArray(ByVal text As String) As Byte()
            Return Ecr.Cp1251.GetBytes(If(text, ""))
        End Function
    End Class

    Public Class Ecr
        Friend Shared ReadOnly Cp1251 As Encoding = Encoding.GetEncoding(1251)

        Private ReadOnly _port As String
        Private ReadOnly _baudRate As Integer

        Public Sub New(ByVal portName As String, ByVal baudRate As Integer)
            _port = portName
            _baudRate = baudRate
        End Sub

        Public Sub OpenPort()
            Log("OpenPort " & _baudRate & " baud")
        End Sub

        Public Sub ClosePort()
            Log("ClosePort")
        End Sub

        Public Sub WriteCommand(ByVal command As Byte, ByVal data As String)
            Dim name As String = If([Enum].IsDefined(GetType(CommandCode), command), " " & [Enum].GetName(GetType(CommandCode), command), "")
            Log("WriteCommand " & command & name & " data=" & Visible(data))
        End Sub

        Public Sub WriteCommand(ByVal command As Byte, ByVal data As Byte())
            WriteCommand(command, Cp1251.GetString(data))
        End Sub

        ''' <summary>Tabs and line feeds in the data are written as \t and \n, so each command stays on
        ''' one line of the log.</summary>
        Private Shared Function Visible(ByVal data As String) As String
            Return If(data, "").Replace(vbTab, "\t").Replace(vbLf, "\n").Replace(vbCr, "\r")
        End Function

        Private Sub Log(ByVal text As String)
            File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fiscal.log"),
                               Date.Now.ToString("yyyy-MM-dd HH:mm:ss") & " Ecr " & _port & " " & text & Environment.NewLine)
        End Sub
    End Class

End Namespace
