' Stand-in for IniFileCs.IniFile (an outside INI helper that isn't served): a small INI reader and
' writer with the members that Par_Program_Par, Pomos_Settings, Firma and Fin_Bilans_TP_PrihodiRashodi
' call (AppSetting.ini and JalvelixCommon.ini beside the program). Sections and keys match without
' regard to case; lines starting with ";" or "#" are comments.
Imports System.IO
Imports System.Text

Namespace IniFileCs

    Public Class IniFile
        Private ReadOnly _sections As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Reads the file. With merge False the sections held so far are dropped first;
        ''' a file that does not exist yet adds nothing.</summary>
        Public Sub Load(ByVal path As String, ByVal merge As Boolean)
            If Not merge Then _sections.Clear()
            If Not File.Exists(path) Then Return
            Dim section As String = ""
            For Each raw As String In File.ReadAllLines(path, Encoding.UTF8)
                Dim line As String = raw.Trim()
                If line.Length = 0 OrElse line.StartsWith(";") OrElse line.StartsWith("#") Then Continue For
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    section = line.Substring(1, line.Length - 2).Trim()
                    Keys(section)
                Else
                    Dim eq As Integer = line.IndexOf("="c)
                    If eq > 0 Then Keys(section)(line.Substring(0, eq).Trim()) = line.Substring(eq + 1).Trim()
                End If
            Next
        End Sub

        Public Sub Save(ByVal path As String)
            Dim text As New StringBuilder()
            For Each section In _sections
                text.AppendLine("[" & section.Key & "]")
                For Each pair In section.Value
                    text.AppendLine(pair.Key & "=" & pair.Value)
                Next
                text.AppendLine()
            Next
            File.WriteAllText(path, text.ToString(), New UTF8Encoding(False))
        End Sub

        ''' <summary>The value, or "" when the section or key is not there.</summary>
        Public Function GetKeyValue(ByVal sectionName As String, ByVal keyName As String) As String
            Dim section As Dictionary(Of String, String) = Nothing
            Dim value As String = Nothing
            If _sections.TryGetValue(sectionName, section) AndAlso section.TryGetValue(keyName, value) Then Return value
            Return ""
        End Function

        Public Sub SetKeyValue(ByVal sectionName As String, ByVal keyName As String, ByVal value As String)
            Keys(sectionName)(keyName) = If(value, "")
        End Sub

        Private Function Keys(ByVal sectionName As String) As Dictionary(Of String, String)
            Dim section As Dictionary(Of String, String) = Nothing
            If Not _sections.TryGetValue(sectionName, section) Then
                section = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                _sections.Add(sectionName, section)
            End If
            Return section
        End Function
    End Class

End Namespace
