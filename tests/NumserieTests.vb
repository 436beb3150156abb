' Compares the processor name and board serial that numserie.Numseriex86 reports with what the
' tests read straight from the kernel's own files. The board check expects "Inconnu" when the DMI
' directory names no board vendor or board name, and an empty serial when the serial file cannot
' be read.
Imports System.IO
Imports Xunit

' numserie reads the machine's hardware through the WMI stand-in (stubs/Wmi), from /proc and /sys.
Public Class NumserieTests

    <Fact>
    Public Sub ProcessorNameIsTheOneProcCpuinfoGives()
        Dim modelName As String = ""
        For Each line As String In File.ReadAllLines("/proc/cpuinfo")
            ' Every core repeats its own model-name line, so the last one read wins; without any
            ' such line the expected name stays empty.
            If line.StartsWith("model name") Then modelName = line.Substring(line.IndexOf(":"c) + 1).Trim()
        Next

        Using lecteur As New numserie.Numseriex86
            Assert.Equal(modelName, lecteur.ObtenirinfoProcesseur().Nom)
        End Using
    End Sub

    <Fact>
    Public Sub BoardSerialIsTheFirmwaresOrUnknownWithoutOne()
        Const dmi As String = "/sys/class/dmi/id/"
        Dim expected As String = "Inconnu"
        If File.Exists(dmi & "board_vendor") OrElse File.Exists(dmi & "board_name") Then
            Try
                expected = File.ReadAllText(dmi & "board_serial").Trim()
            Catch ex As Exception
                expected = ""   ' only root may read the serial
            End Try
        End If

        Using lecteur As New numserie.Numseriex86
            Assert.Equal(expected, lecteur.ObtenirinfoCarteMere().Numerodeserie)
        End Using
    End Sub

End Class
