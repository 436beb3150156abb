''' <summary>
''' classe qui défini la mémoire d'un pc
''' </summary>
''' <remarks></remarks>
Public Class Memoire
    Implements IDisposable
    ''' <summary>
    ''' ObtenirInfoMemoireRam fills one instance per Win32_PhysicalMemory result: Name goes to
    ''' m_desc, Model to m_model (or "Indeterminé"), then Manufacturer, then SerialNumber (or
    ''' "indeterminé").
    ''' </summary>
    Private m_desc As String
    Private m_model As String
    Private m_Manufacter As String
    Private m_Serialnumber As String

    Public Property Description() As String
        Get
            Return m_desc
        End Get
        Set(ByVal value As String)
            m_desc = value
        End Set
    End Property

    Public Property modele() As String
        Get
            Return m_model
        End Get
        Set(ByVal value As String)
            m_model = value
        End Set
    End Property

    Public Property Fabriquant() As String
        Get
            Return m_Manufacter
        End Get
        Set(ByVal value As String)
            m_Manufacter = value
        End Set
    End Property

    Public Property Numerodeserie() As String
        Get
            Return m_Serialnumber
        End Get
        Set(ByVal value As String)
            m_Serialnumber = value
        End Set
    End Property
    ''' <summary>
    ''' Dispose has no body, so objects that ObtenirInfoMemoireRam disposes right after adding them
    ''' to its list stay usable.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose

    End Sub
End Class
