''' <summary>
''' classe qui défini un processeur
''' </summary>
''' <remarks></remarks>
Public Class Processeur
    Implements IDisposable
    ''' <summary>
    ''' ObtenirinfoProcesseur fills these from the Win32_Processor ProcessorId, UniqueId, Caption
    ''' and Name properties. Caption is exposed as Description. All four hold "0" when the query
    ''' found nothing or failed.
    ''' </summary>
    Private m_IDproc As String
    Private m_caption As String
    Private m_IDunique As String
    Private m_Name As String


    Public Property ProcesseurID() As String
        Get
            Return m_IDproc
        End Get
        Set(ByVal value As String)
            m_IDproc = value
        End Set
    End Property

    Public Property UniqueID() As String
        Get
            Return m_IDunique
        End Get
        Set(ByVal value As String)
            m_IDunique = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return m_caption
        End Get
        Set(ByVal value As String)
            m_caption = value
        End Set
    End Property

    Public Property Nom() As String
        Get
            Return m_Name
        End Get
        Set(ByVal value As String)
            m_Name = value
        End Set
    End Property
    ''' <summary>
    ''' Dispose has no body; the object holds only strings.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose

    End Sub
End Class
