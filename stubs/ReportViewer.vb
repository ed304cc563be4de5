' Stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), a report renderer that no
' package here serves. It does not lay out reports: it shows the rows of the "DataSet1" data source in a
' grid, and Render gives them as tab-separated UTF-8 text. Subreports are not processed.
Namespace Microsoft.Reporting.WinForms
    Public Enum ProcessingMode
        Local = 0
        Remote = 1
    End Enum

    Public Class Warning
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New Specialized.StringCollection

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

    Public Class SubreportProcessingEventArgs
        Inherits EventArgs
        Public ReadOnly Property ReportPath As String
        Public ReadOnly Property DataSourceNames As New List(Of String)
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public ReadOnly Property Parameters As New Dictionary(Of String, ReportParameter)
    End Class

    Public Delegate Sub SubreportProcessingEventHandler(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String = ""
        Public Property EnableHyperlinks As Boolean
        Public Property EnableExternalImages As Boolean
        Public Property ShowDetailedSubreportMessages As Boolean
        Public ReadOnly Property Parameters As New List(Of ReportParameter)
        ''' <summary>
        ''' The event is never raised in this stub, whereas the real LocalReport raises it for each
        ''' subreport it processes.
        ''' </summary>
        Public Event SubreportProcessing As SubreportProcessingEventHandler

        ''' <summary>
        ''' This appends, so naming a parameter twice keeps both entries. The real
        ''' LocalReport.SetParameters sets the value of each named report parameter.
        ''' </summary>
        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Me.Parameters.AddRange(parameters)
        End Sub

        ''' <summary>True when a loaded assembly holds the resource ReportEmbeddedResource.</summary>
        Public Function ResourceExists() As Boolean
            Return AppDomain.CurrentDomain.GetAssemblies().Any(Function(a) Not a.IsDynamic AndAlso a.GetManifestResourceNames().Contains(ReportEmbeddedResource))
        End Function

        ''' <summary>The rows of DataSet1, or Nothing.</summary>
        Public Function Data() As DataTable
            Dim ds = DataSources.FirstOrDefault(Function(d) d.Name = "DataSet1")
            Return If(ds Is Nothing, Nothing, TryCast(ds.Value, DataTable))
        End Function

        ''' <summary>The rows of DataSet1 as tab-separated UTF-8 text, whatever the format.</summary>
        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' The format and deviceInfo arguments are ignored and the output is plain text,
            ' whereas the real Render produces the format asked for, such as PDF or Excel.
            If Not ResourceExists() Then Throw New InvalidOperationException("Отчет не найден: " & ReportEmbeddedResource)
            Dim sb As New Text.StringBuilder
            Dim dt = Data()
            If dt IsNot Nothing Then
                sb.AppendLine(String.Join(vbTab, dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each r As DataRow In dt.Rows
                    sb.AppendLine(String.Join(vbTab, r.ItemArray.Select(Function(v) v.ToString)))
                Next
            End If
            mimeType = "text/plain" : encoding = "utf-8" : fileNameExtension = "txt"
            streams = New String() {} : warnings = New Warning() {}
            Return Text.Encoding.UTF8.GetBytes(sb.ToString)
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Public ReadOnly Message As New Label With {.Dock = DockStyle.Top, .AutoSize = True, .ForeColor = Drawing.Color.Red}

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(Message)
        End Sub

        Public Sub Reset()
            _LocalReport = New LocalReport
            Grid.DataSource = Nothing
            Message.Text = ""
        End Sub

        Public Sub RefreshReport()
            If LocalReport.ResourceExists() Then
                Message.Text = ""
                Grid.DataSource = LocalReport.Data()
            Else
                Message.Text = "Отчет не найден: " & LocalReport.ReportEmbeddedResource
                Grid.DataSource = Nothing
            End If
        End Sub
    End Class
End Namespace
