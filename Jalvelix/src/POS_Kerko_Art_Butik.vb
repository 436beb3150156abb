''' <summary>
''' Article search of the till for BUTIK: the same list as POS_Kerko_Art_Kon, started from the
''' internal code (Par_ArtID) typed in the code column.
''' </summary>
Public Class POS_Kerko_Art_Butik
    Inherits POS_Kerko_Art_Kon

    Public Property Par_ArtID As String
        Get
            Return T_Art
        End Get
        Set(value As String)
            T_Art = value
        End Set
    End Property
End Class
