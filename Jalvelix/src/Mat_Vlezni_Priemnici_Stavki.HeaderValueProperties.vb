' Exposes header values as read/write properties, each a plain get and set over a private backing
' field with no validation, conversion or change notification, so a value read back is exactly the
' one last assigned.
Option Compare Text

''' <summary>
''' The header values that Mat_Vlezni_Priemnici_Par hands to the items form; their backing fields stand
''' in Mat_Vlezni_Priemnici_Stavki.FormLoadAndTotals.vb and Prenesen5DDV shows the form they take.
''' </summary>
Partial Class Mat_Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prenesen10DDV and Prenesen18DDV are typed String, unlike the Double PrenOSN properties, so a
    ''' numeric value must be converted to text by whoever assigns it.
    ''' </summary>
    Public Property Prenesen10DDV() As String
        Get
            Return Me._Prenesen10DDV
        End Get
        Set(value As String)
            Me._Prenesen10DDV = value
        End Set
    End Property

    Public Property Prenesen18DDV() As String
        Get
            Return Me._Prenesen18DDV
        End Get
        Set(value As String)
            Me._Prenesen18DDV = value
        End Set
    End Property

    ''' <summary>
    ''' FakturaBr is stored as given, without trimming or a check for an empty value.
    ''' </summary>
    Public Property FakturaBr() As String
        Get
            Return Me._FakturaBr
        End Get
        Set(value As String)
            Me._FakturaBr = value
        End Set
    End Property

    Public Property Datanal() As Date
        Get
            Return Me._Datanal
        End Get
        Set(value As Date)
            Me._Datanal = value
        End Set
    End Property

    ''' <summary>
    ''' The four PrenOSN properties are Double, so a caller reading them needs no parsing.
    ''' </summary>
    Public Property PrenOSN0DDV() As Double
        Get
            Return Me._PrenOSN0DDV
        End Get
        Set(value As Double)
            Me._PrenOSN0DDV = value
        End Set
    End Property

    Public Property PrenOSN5DDV() As Double
        Get
            Return Me._PrenOSN5DDV
        End Get
        Set(value As Double)
            Me._PrenOSN5DDV = value
        End Set
    End Property

    Public Property PrenOSN10DDV() As Double
        Get
            Return Me._PrenOSN10DDV
        End Get
        Set(value As Double)
            Me._PrenOSN10DDV = value
        End Set
    End Property

    Public Property PrenOSN18DDV() As Double
        Get
            Return Me._PrenOSN18DDV
        End Get
        Set(value As Double)
            Me._PrenOSN18DDV = value
        End Set
    End Property

End Class
