' Stand-in for Telerik's WinForms report viewer (Telerik.ReportViewer.WinForms.ReportViewer). No
' layout engine: given a report source, RefreshReport shows the report's name in a label and, in a
' grid, the rows that the report's data source gives (its SqlDataSource's SelectCommand run with
' the parameters the code set, or the table the code set). Written from the calls in Jalvelix
' and CalriFen.

Imports System.Windows.Forms
Imports Telerik.Reporting.Processing

Namespace Telerik.ReportViewer.WinForms

    Public Enum ViewMode
        Interactive
        PrintPreview
    End Enum

    Public Enum ZoomMode
        FullPage
        PageWidth
        Percentage
    End Enum

    ''' <summary>The viewer's texts (tooltips and messages) as the designer files set them.</summary>
    Public Class ViewerResources
        Public Property AllFiles As String
        Public Property BackToolTip As String
        Public Property CurrentPageToolTip As String
        Public Property DocumentMapToolTip As String
        Public Property ExportError As String
        Public Property ExportToolTip As String
        Public Property FirstPageToolTip As String
        Public Property ForwardToolTip As String
        Public Property GenericMessageBoxCaption As String
        Public Property LabelOf As String
        Public Property LastPageToolTip As String
        Public Property MissingReportSource As String = "No report source."
        Public Property NextPageToolTip As String
        Public Property NoPageToDisplay As String
        Public Property PageSetupToolTip As String
        Public Property ParametersToolTip As String
        Public Property PreviousPageToolTip As String
        Public Property PrintPreviewToolTip As String
        Public Property PrintToolTip As String
        Public Property ProcessingReportMessage As String
        Public Property RefreshToolTip As String
        Public Property ReportParametersEmptyStringError As String
        Public Property ReportParametersFalseValueLabel As String
        Public Property ReportParametersInputDataError As String
        Public Property ReportParametersInvalidValueText As String
        Public Property ReportParametersNoValueText As String
        Public Property ReportParametersNullText As String
        Public Property ReportParametersPreviewButtonText As String
        Public Property ReportParametersSelectAllText As String
        Public Property ReportParametersSelectAValueText As String
        Public Property ReportParametersTrueValueLabel As String
        Public Property StopProcessing As String
        Public Property StopToolTip As String
        Public Property TotalPagesToolTip As String
        Public Property ZoomPercentFormat As String
        Public Property ZoomToPageWidth As String
        Public Property ZoomToWholePage As String
        Public Property ZoomToolTip As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _title As New Label()
        Private ReadOnly _grid As New DataGridView()

        Public Property ReportSource As Telerik.Reporting.ReportSource
        Public Property ViewMode As ViewMode
        Public Property ZoomMode As ZoomMode
        Public ReadOnly Property Resources As New ViewerResources()

        ''' <summary>The rows shown by the last RefreshReport.</summary>
        Public ReadOnly Property Rows As DataTable
            Get
                Return TryCast(_grid.DataSource, DataTable)
            End Get
        End Property

        ''' <summary>The report of the current report source.</summary>
        Public ReadOnly Property Report As Telerik.Reporting.Report
            Get
                Return If(ReportSource Is Nothing, Nothing, ReportSource.Report)
            End Get
        End Property

        Public Sub New()
            _title.Dock = DockStyle.Top
            _title.AutoSize = False
            _title.Height = 28
            _title.Font = New System.Drawing.Font(_title.Font.FontFamily, 12, System.Drawing.FontStyle.Bold)
            _title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            _grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            Controls.Add(_grid)
            Controls.Add(_title)
        End Sub

        ''' <summary>Shows the report's name and the rows its data source gives now.</summary>
        Public Sub RefreshReport()
            Dim rpt = Report
            If rpt Is Nothing Then
                _title.Text = Resources.MissingReportSource
                _grid.DataSource = Nothing
                Return
            End If
            _title.Text = rpt.Name
            ' Like a viewer, it shows a failing query's message in its own area instead of throwing.
            Try
                _grid.DataSource = ReportData.GetRows(rpt)
            Catch ex As Exception
                _title.Text &= ": " & ex.Message
                _grid.DataSource = Nothing
            End Try
        End Sub
    End Class

End Namespace
