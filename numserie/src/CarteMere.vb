''' <summary>
''' classe qui défini une carte mère
''' </summary>
''' <remarks>classe pour définir des éléments matériels qui composent un ordinateur</remarks>
Public Class CarteMere
    Implements IDisposable
    ''' <summary>
    ''' Plain holders for whatever strings the caller assigns, with no validation, so each stays
    ''' Nothing until set. ObtenirinfoCarteMere fills them from the Win32_BaseBoard Name, Product,
    ''' Manufacturer and SerialNumber properties.
    ''' </summary>
    Private m_name As String
    Private m_model As String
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

    Public Property Modele() As String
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
    ''' Dispose has no body, so the four values remain readable after it is called.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose

    End Sub
End Class
