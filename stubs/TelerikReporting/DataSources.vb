' Stand-in for Telerik Reporting's data sources and report sources (Telerik.Reporting.DataSource,
' SqlDataSource with its parameters, ReportSource, InstanceReportSource). SqlDataSource really runs
' its SelectCommand: through System.Data.Common.DbProviderFactories (ProviderName, registered in
' the program's app.config) against ConnectionString, which may also be the name of a connection
' string or of a setting of the program (e.g. "Jalvelix.My.MySettings.MYSQLCONNSTR").
' Written from the calls in Jalvelix and CalriFen.

Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.Common
Imports System.Reflection

Namespace Telerik.Reporting

    Public MustInherit Class DataSource
        Inherits Component

        Public Property Name As String = ""
    End Class

    Public Enum SqlDataSourceCommandType
        Text
        StoredProcedure
        TableDirect
    End Enum

    Public Class SqlDataSourceParameter
        Public Property Name As String
        Public Property DbType As DbType
        Public Property Value As Object

        Public Sub New(name As String, dbType As DbType, value As Object)
            Me.Name = name
            Me.DbType = dbType
            Me.Value = value
        End Sub
    End Class

    Public Class SqlDataSourceParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of SqlDataSourceParameter)

        Public Overloads Function Add(name As String, dbType As DbType, value As Object) As SqlDataSourceParameter
            Dim p As New SqlDataSourceParameter(name, dbType, value)
            Add(p)
            Return p
        End Function
    End Class

    ''' <summary>Rows from a database: SelectCommand run with Parameters on ConnectionString.</summary>
    Public Class SqlDataSource
        Inherits DataSource

        Public Property ConnectionString As String = ""
        Public Property ProviderName As String = ""
        Public Property SelectCommand As String = ""
        Public Property SelectCommandType As SqlDataSourceCommandType
        Public ReadOnly Property Parameters As New SqlDataSourceParameterCollection()

        ''' <summary>Runs SelectCommand and returns its rows.</summary>
        Public Function GetData() As DataTable
            Dim factory = DbProviderFactories.GetFactory(If(String.IsNullOrEmpty(ProviderName), "System.Data.SqlClient", ProviderName))
            Dim table As New DataTable(Name)
            Using conn = factory.CreateConnection()
                conn.ConnectionString = ResolveConnectionString(ConnectionString)
                conn.Open()
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = SelectCommand
                    Select Case SelectCommandType
                        Case SqlDataSourceCommandType.StoredProcedure : cmd.CommandType = CommandType.StoredProcedure
                        Case SqlDataSourceCommandType.TableDirect : cmd.CommandType = CommandType.TableDirect
                        Case Else : cmd.CommandType = CommandType.Text
                    End Select
                    For Each p In Parameters
                        Dim dp = cmd.CreateParameter()
                        dp.ParameterName = p.Name
                        dp.DbType = p.DbType
                        dp.Value = If(p.Value, DBNull.Value)
                        cmd.Parameters.Add(dp)
                    Next
                    Using reader = cmd.ExecuteReader()
                        table.Load(reader)
                    End Using
                End Using
            End Using
            Return table
        End Function

        ''' <summary>
        ''' A connection string as written, or the name of one: an entry of the program's
        ''' connectionStrings, or a setting of the program's My.Settings ("Ns.My.MySettings.Name").
        ''' </summary>
        Friend Shared Function ResolveConnectionString(value As String) As String
            If String.IsNullOrEmpty(value) OrElse value.Contains("=") Then Return value
            Dim entry = ConfigurationManager.ConnectionStrings(value)
            If entry IsNot Nothing Then Return entry.ConnectionString
            Dim dot = value.LastIndexOf("."c)
            Dim program = Assembly.GetEntryAssembly()
            If program Is Nothing OrElse dot < 0 Then Return value
            Dim settingsType = program.GetType(value.Substring(0, dot))
            If settingsType Is Nothing OrElse Not GetType(ApplicationSettingsBase).IsAssignableFrom(settingsType) Then Return value
            Dim defaultProperty = settingsType.GetProperty("Default", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
            Dim setting = settingsType.GetProperty(value.Substring(dot + 1), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
            If defaultProperty IsNot Nothing AndAlso setting IsNot Nothing Then
                Return CStr(setting.GetValue(defaultProperty.GetValue(Nothing)))
            End If
            Return value
        End Function
    End Class

    ''' <summary>Where a viewer or processor takes its report from.</summary>
    Public MustInherit Class ReportSource
        Public MustOverride ReadOnly Property Report As Report
    End Class

    ''' <summary>A report object that the program built and filled itself.</summary>
    Public Class InstanceReportSource
        Inherits ReportSource

        Public Property ReportDocument As Report

        Public Overrides ReadOnly Property Report As Report
            Get
                Return ReportDocument
            End Get
        End Property
    End Class

End Namespace
