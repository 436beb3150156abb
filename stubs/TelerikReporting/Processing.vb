' Stand-in for Telerik Reporting's report processing (Telerik.Reporting.Processing.ReportProcessor
' and RenderingResult). No layout engine: a report is rendered as a plain text document (its name,
' its parameters and the rows its data source gives); printing writes that document to a file
' beside the program. Written from the calls in Jalvelix and CalriFen.

Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Namespace Telerik.Reporting.Processing

    ''' <summary>The rows a report's data source gives, as one table.</summary>
    Friend NotInheritable Class ReportData
        Private Sub New()
        End Sub

        Public Shared Function GetRows(report As Telerik.Reporting.Report) As DataTable
            If report Is Nothing Then Return New DataTable()
            Return ToTable(report.DataSource)
        End Function

        Private Shared Function ToTable(source As Object) As DataTable
            If source Is Nothing Then Return New DataTable()
            If TypeOf source Is Telerik.Reporting.SqlDataSource Then Return DirectCast(source, Telerik.Reporting.SqlDataSource).GetData()
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable)
            If TypeOf source Is DataView Then Return DirectCast(source, DataView).ToTable()
            If TypeOf source Is DataSet Then
                Dim ds = DirectCast(source, DataSet)
                Return If(ds.Tables.Count > 0, ds.Tables(0), New DataTable())
            End If
            If TypeOf source Is System.ComponentModel.IListSource Then
                Return ToTable(DirectCast(source, System.ComponentModel.IListSource).GetList())
            End If
            Dim table As New DataTable()
            If TypeOf source Is IEnumerable AndAlso TypeOf source IsNot String Then
                For Each item In DirectCast(source, IEnumerable)
                    AddObjectRow(table, item)
                Next
            Else
                AddObjectRow(table, source)
            End If
            Return table
        End Function

        ''' <summary>One row of an object list: its public properties, or the value itself.</summary>
        Private Shared Sub AddObjectRow(table As DataTable, item As Object)
            If item Is Nothing Then Return
            Dim props = item.GetType().GetProperties().Where(Function(p) p.GetIndexParameters().Length = 0).ToArray()
            If item.GetType().IsPrimitive OrElse TypeOf item Is String OrElse props.Length = 0 Then
                If table.Columns.Count = 0 Then table.Columns.Add("Value")
                table.Rows.Add(item.ToString())
                Return
            End If
            For Each p In props
                If Not table.Columns.Contains(p.Name) Then table.Columns.Add(p.Name, GetType(Object))
            Next
            Dim row = table.NewRow()
            For Each p In props
                row(p.Name) = If(p.GetValue(item), DBNull.Value)
            Next
            table.Rows.Add(row)
        End Sub

        ''' <summary>The report as a plain text document: title, parameters, then one line per row.</summary>
        Public Shared Function ToText(report As Telerik.Reporting.Report, rows As DataTable) As String
            Dim sb As New StringBuilder()
            sb.AppendLine(If(report Is Nothing, "", report.Name))
            If report IsNot Nothing Then
                For Each p In report.ReportParameters
                    sb.AppendLine(p.Name & " = " & Convert.ToString(p.Value))
                Next
            End If
            sb.AppendLine(String.Join(vbTab, rows.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
            For Each r As DataRow In rows.Rows
                sb.AppendLine(String.Join(vbTab, r.ItemArray.Select(Function(v) Convert.ToString(v))))
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class RenderingResult
        Public Property DocumentBytes As Byte()
        Public Property DocumentName As String
        Public Property Extension As String
    End Class

    Public Class ReportProcessor
        Public Property PrintController As PrintController

        ''' <summary>The report as a plain text document (UTF-8), whatever format is asked for.</summary>
        Public Function RenderReport(format As String, reportSource As Telerik.Reporting.ReportSource, deviceInfo As Hashtable) As RenderingResult
            Dim report = If(reportSource Is Nothing, Nothing, reportSource.Report)
            Return New RenderingResult With {
                .DocumentBytes = Encoding.UTF8.GetBytes(ReportData.ToText(report, ReportData.GetRows(report))),
                .DocumentName = If(report Is Nothing, "", report.Name),
                .Extension = "txt"}
        End Function

        ''' <summary>Writes the rendered report to "&lt;report name&gt;.print.txt" beside the program.</summary>
        Public Sub PrintReport(reportSource As Telerik.Reporting.ReportSource, printerSettings As PrinterSettings)
            Dim result = RenderReport("TXT", reportSource, Nothing)
            Dim name = If(String.IsNullOrEmpty(result.DocumentName), "report", result.DocumentName)
            File.WriteAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name & ".print.txt"), result.DocumentBytes)
        End Sub
    End Class

End Namespace
