''' <summary>
''' Empty partial class that adds no members of its own.
''' </summary>
Public Class DG_POSShitje

End Class
