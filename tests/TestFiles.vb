Imports System.IO

' Where the tests find the project's own files (the schema, the program's folder): the folder above the test
' binaries that holds 002_Jalvelix/db/company.sql.
Friend Module TestFiles

    Function FindRoot() As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "002_Jalvelix", "db", "company.sql"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function

End Module
