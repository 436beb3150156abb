Option Strict On
Option Explicit On

Namespace My

    ' The program's start (MyType WindowsForms): the splash screen first, then the main window of
    ' the edition that My.Settings.Prg_llojProgrami names.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            ' The language the client settings keep (Prg_Jazik: mk, sq, tr) is the UI culture that _gjuha reads
            Global.System.Threading.Thread.CurrentThread.CurrentUICulture = New Global.System.Globalization.CultureInfo(Global.Jalvelix.My.Settings.Prg_Jazik)
            If Global.Jalvelix.My.Settings.Prg_llojProgrami = "OBVELIX" Then
                Me.MainForm = Global.Jalvelix.Jalvelix_New_Start_ObveLix
            Else
                Me.MainForm = Global.Jalvelix.Jalvelix_New_Start
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.Jalvelix.Jalvelix_SplashScreen
        End Sub
    End Class

End Namespace
