' Stands in for WMI (System.Management), which Mono does not implement: its queries throw
' NotImplementedException there. Only the members that numserie and Jalvelix call: a WQL searcher,
' ManagementClass.GetInstances and property reads. The instances come from this machine's /sys and
' /proc (Win32Classes.vb).
Imports System.Text.RegularExpressions

Namespace System.Management

    ''' <summary>Raised for a query, class, property or method WMI would not know.</summary>
    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>One WMI instance: its properties, read by name (case does not matter, as in WMI).</summary>
    Public Class ManagementObject
        Implements IDisposable

        Private ReadOnly m_properties As Dictionary(Of String, Object)

        Public Sub New()
            m_properties = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        End Sub

        Friend Sub New(ByVal properties As Dictionary(Of String, Object))
            m_properties = properties
        End Sub

        Default Public Property Item(ByVal propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                If Not m_properties.TryGetValue(propertyName, value) Then Throw New ManagementException("Not found")
                Return value
            End Get
            Set(ByVal value As Object)
                m_properties(propertyName) = value
            End Set
        End Property

        ''' <summary>None of the classes answered here has methods.</summary>
        Public Function InvokeMethod(ByVal methodName As String, ByVal args As Object()) As Object
            Throw New ManagementException("Invalid method " & methodName)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>A WMI class, of which GetInstances lists this machine's instances.</summary>
    Public Class ManagementClass
        Inherits ManagementObject

        Private ReadOnly m_className As String

        Public Sub New(ByVal path As String)
            m_className = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection(Win32Classes.Instances(m_className))
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable, IDisposable

        Private ReadOnly m_items As List(Of ManagementObject)

        Friend Sub New(ByVal items As List(Of ManagementObject))
            m_items = items
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return m_items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_items.GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>
    ''' Runs a WQL query of the form the callers write: SELECT ... FROM class [WHERE property = value].
    ''' All properties are returned whatever the select list names.
    ''' </summary>
    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private Shared ReadOnly Wql As New Regex("^\s*select\s+.+?\s+from\s+(\w+)(?:\s+where\s+(\w+)\s*=\s*('[^']*'|""[^""]*""|\S+))?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly m_query As String

        Public Sub New(ByVal queryString As String)
            m_query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim m As Match = Wql.Match(m_query)
            If Not m.Success Then Throw New ManagementException("Invalid query")
            Dim found As List(Of ManagementObject) = Win32Classes.Instances(m.Groups(1).Value)
            If m.Groups(2).Success Then
                Dim wanted As String = m.Groups(3).Value.Trim("'"c, """"c)
                found = found.FindAll(Function(o) o(m.Groups(2).Value) IsNot Nothing AndAlso String.Equals(CStr(o(m.Groups(2).Value)), wanted, StringComparison.OrdinalIgnoreCase))
            End If
            Return New ManagementObjectCollection(found)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
