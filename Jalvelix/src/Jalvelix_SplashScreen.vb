''' <summary>
''' The splash screen of the program's start. It tests the database server while it shows, and
''' the main window's Load reads the answer from _Server_OK; the main windows close it.
''' </summary>
Public Class Jalvelix_SplashScreen

    Public Sub New()
        InitializeComponent()
        lbl_Version.Text = My.Application.Info.Version.ToString()
        ' Set here, before the main window is made, so its Load always finds the answer.
        _Server_OK = Funkcionet_Perbashketa.Kontrollo_Server_OK()
    End Sub

End Class
