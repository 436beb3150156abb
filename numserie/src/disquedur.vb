''' <summary>
''' classe qui défini les informations d'un disque dur
''' </summary>
''' <remarks></remarks>
Public Class disquedur
    Implements IDisposable
    ''' <summary>
    ''' Obtenirinfodisquedurs fills these from Win32_DiskDrive, or from Win32_PhysicalMedia as a
    ''' fallback. Every entry built from a query result has a trimmed, non-empty serial; "Inconnu"
    ''' appears only when both queries return nothing.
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
    ''' Dispose has no body, so disposing an instance right after List.Add keeps the stored entry
    ''' readable.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose

    End Sub
End Class
