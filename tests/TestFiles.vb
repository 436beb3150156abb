Imports System.IO

' Where the tests find the project's own files (the schema, the program's folder): the folder above the test
' binaries that holds Jalvelix/db/company.sql. And how they type into a grid.
Friend Module TestFiles

    Function FindRoot() As String
        Dim dir = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "Jalvelix", "db", "company.sql"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function

    ''' <summary>
    ''' Types each "column=value" into the grid's current row as the user does: the cell is entered, its editor takes
    ''' the text and the cell is left.
    ''' </summary>
    Sub TypeCells(dg As System.Windows.Forms.DataGridView, ParamArray cells As String())
        For Each c In cells
            Dim kv = c.Split("="c)
            dg.CurrentCell = dg.CurrentRow.Cells(kv(0))
            dg.BeginEdit(True)
            dg.EditingControl.Text = kv(1)
            dg.EndEdit()
        Next
    End Sub

End Module
