' Stand-in for the jalvelix.exe that the stand-in update server (stubs/UpdateServer) serves to DownUpdate,
' which starts it when the update is done. It only notes that it was started: it writes
' jalvelix-started.txt beside itself (time and arguments) and ends.
Imports System.IO
Imports System.Reflection

Module Program
    Sub Main(args As String())
        'DownUpdate starts it as "folder\jalvelix.exe" (MONO_IOMAP finds it); its folder is read with either separator.
        Dim exe As String = Assembly.GetEntryAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar)
        Dim marker As String = Path.Combine(Path.GetDirectoryName(exe), "jalvelix-started.txt")
        File.AppendAllText(marker, DateTime.Now.ToString("s") & " " & String.Join(" ", args) & Environment.NewLine)
        Console.WriteLine("jalvelix.exe stand-in started: " & marker)
    End Sub
End Module
