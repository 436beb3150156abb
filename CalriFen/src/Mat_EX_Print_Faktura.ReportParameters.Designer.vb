Partial Class Mat_EX_Print_Faktura
    Inherits Telerik.Reporting.Report
    Friend WithEvents Panel1 As Telerik.Reporting.Panel

    Private _Par_llojforme As String
    Public Property Par_llojforme() As String
        Get
            Return _Par_llojforme
        End Get
        Set(ByVal value As String)
            _Par_llojforme = value
        End Set
    End Property
    Private _Par_Dev_Iznos As Integer
    Public Property Par_Dev_Iznos() As Integer
        Get
            Return _Par_Dev_Iznos
        End Get
        Set(ByVal value As Integer)
            _Par_Dev_Iznos = value
        End Set
    End Property
    Private _Par_PrikazNaCeni As Integer
    Public Property Par_PrikazNaCeni() As Integer
        Get
            Return _Par_PrikazNaCeni
        End Get
        Set(ByVal value As Integer)
            _Par_PrikazNaCeni = value
        End Set
    End Property
End Class
