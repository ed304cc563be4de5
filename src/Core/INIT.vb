Namespace Core
    ''' <summary>
    ''' The program's configuration (connections, menu, reports) and its shared data look-ups.
    ''' </summary>
    Public Class INIT
        ''' <summary>The [Connections] row chosen at login; -1 in a call means this one.</summary>
        Public Shared LoginConnectionID As Integer
        ''' <summary>The text of the last data error.</summary>
        Public Shared ErrorText As String = ""
        ''' <summary>The [Menu] row last chosen.</summary>
        Public Shared CurrentMenu As Menus

        Private Shared Config As DataSet

        ''' <summary>The configuration tables, read once on first use.</summary>
        Friend Shared Function ConfigTable(ByVal name As String) As DataTable
            If Config Is Nothing Then
                Dim ds As New DataSet
                Using cn As Common.DbConnection = MyAdapter.CreateConnection(My.Settings.Config_InterfaceConnectionString)
                    For Each t In {"Connections", "Menu", "Reports"}
                        Dim da As Common.DbDataAdapter = MyAdapter.Factory(cn.ConnectionString).CreateDataAdapter()
                        da.SelectCommand = cn.CreateCommand()
                        da.SelectCommand.CommandText = "SELECT * FROM [" & t & "]"
                        da.Fill(ds, t)
                    Next
                End Using
                Config = ds
            End If
            Return Config.Tables(name)
        End Function

        Public Shared Function ConnectionString(ByVal ConnectionID As Integer) As Configuration.ConnectionStringSettings
            If ConnectionID = -1 Then ConnectionID = LoginConnectionID
            For Each r As DataRow In ConfigTable("Connections").Rows
                If r("ConnectionID") = ConnectionID Then Return New Configuration.ConnectionStringSettings(r("ConnectionName"), r("ConnectionString"))
            Next
            Return Nothing
        End Function

        ''' <summary>The query's rows, with Values for its ? parameters in order; Nothing on an error.</summary>
        Public Shared Function GetDataset(ByVal SQL As String, Optional ByVal CommandType1 As CommandType = CommandType.Text, Optional ByVal ConnectionID As Integer = -1, Optional ByVal Values() As Object = Nothing) As DataSet
            Try
                Dim da As Common.DbDataAdapter = New MyAdapter().GetDbDataAdapter(SQL, CommandType1, ConnectionID, False)
                If da Is Nothing Then Return Nothing
                For Each v In If(Values, {})
                    Dim p As Common.DbParameter = da.SelectCommand.CreateParameter()
                    p.Value = v
                    da.SelectCommand.Parameters.Add(p)
                Next
                Dim ds As New DataSet
                da.Fill(ds)
                ErrorText = ""
                Return ds
            Catch ex As Exception
                ErrorText = ex.Message
                Return Nothing
            End Try
        End Function

        ''' <summary>Jet's DMax: the largest value of the field, DBNull when the table has no rows.</summary>
        Public Shared Function DMax(ByVal Field As String, ByVal Table As String, Optional ByVal ConnectionID As Integer = -1) As Object
            Return Aggregate("Max", Field, Table, ConnectionID)
        End Function

        Public Shared Function DMin(ByVal Field As String, ByVal Table As String, Optional ByVal ConnectionID As Integer = -1) As Object
            Return Aggregate("Min", Field, Table, ConnectionID)
        End Function

        Private Shared Function Aggregate(ByVal Func As String, ByVal Field As String, ByVal Table As String, ByVal ConnectionID As Integer) As Object
            Dim dt As DataTable = Dlookup("SELECT " & Func & "([" & Field & "]) FROM [" & Table & "]", ConnectionID)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return DBNull.Value
            Return dt.Rows(0)(0)
        End Function

        ''' <summary>The first row of the table that meets the criteria, on the login connection, or Nothing.</summary>
        Public Shared Function Dlookup(ByVal Table As String, ByVal Criteria As String) As DataRow
            Dim dt As DataTable = Dlookup("SELECT * FROM [" & Table & "] WHERE " & Criteria, -1)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return Nothing
            Return dt.Rows(0)
        End Function

        ''' <summary>The rows of the query, or Nothing on an error (ErrorText tells which).</summary>
        Public Shared Function Dlookup(ByVal SQL As String, ByVal ConnectionID As Integer) As DataTable
            Dim ds As DataSet = GetDataset(SQL, CommandType.Text, ConnectionID)
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return Nothing
            Return ds.Tables(0)
        End Function

        ''' <summary>The default for Nothing, DBNull and "".</summary>
        Public Shared Function nz(ByVal Value As Object, ByVal DefaultValue As Object) As Object
            If Value Is Nothing OrElse IsDBNull(Value) OrElse (TypeOf Value Is String AndAlso Value = "") Then Return DefaultValue
            Return Value
        End Function

        Public Shared ReadOnly Property AllReports() As List(Of Reports)
            Get
                Dim list As New List(Of Reports)
                For Each r As DataRow In ConfigTable("Reports").Rows
                    list.Add(New Reports(r))
                Next
                Return list
            End Get
        End Property

        Public Shared Function ReportInfo(ByVal ReportID As Integer) As Reports
            Return AllReports.Find(Function(r) r.ReportID = ReportID)
        End Function
    End Class
End Namespace
