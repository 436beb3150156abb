''' <summary>
''' classe qui définie le bios
''' </summary>
''' <remarks></remarks>
Public Class bios
    Implements IDisposable
    ''' <summary>
    ''' ObtenirinfoBios fills these from the Win32_BIOS Name, Version, Manufacturer and SerialNumber
    ''' properties. They hold "Iconnu"/"Iconnue" placeholders when no instance is returned, and stay
    ''' Nothing if an exception occurs before they are assigned.
    ''' </summary>
    Private m_name As String
    Private m_version As String
    Private m_Manufacter As String
    Private m_Serialnumber As String

    Public Property Nom() As String
        Get
            Return m_name
        End Get
        Set(ByVal value As String)
            m_name = value
        End Set
    End Property

    Public Property version() As String
        Get
            Return m_version
        End Get
        Set(ByVal value As String)
            m_version = value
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
    ''' Dispose has no body, so all four values remain readable afterwards.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose

    End Sub
End Class
