' Stand-in for the Microsoft Jet 4.0 OLE DB engine, which does not run here: an ADO.NET provider
' that takes Jet connection strings and Jet SQL and hands them on to SQLite (Mono.Data.Sqlite).

Namespace Microsoft.Jet.OLEDB
    Public NotInheritable Class JetFactory
        Inherits DbProviderFactory
        Public Shared ReadOnly Instance As New JetFactory

        Public Overrides Function CreateConnection() As DbConnection
            Return New JetConnection
        End Function
        Public Overrides Function CreateCommand() As DbCommand
            Return New JetCommand
        End Function
        Public Overrides Function CreateParameter() As DbParameter
            Return New SqliteParameter
        End Function
        Public Overrides Function CreateDataAdapter() As DbDataAdapter
            Return New JetDataAdapter
        End Function
    End Class

    Public Class JetDataAdapter
        Inherits DbDataAdapter
    End Class

    ''' <summary>A Jet connection string on an SQLite file; a missing database is made from the .sql script beside it.</summary>
    Public Class JetConnection
        Inherits DbConnection
        Friend ReadOnly Inner As New SqliteConnection
        Private jetString As String = ""

        Public Overrides Property ConnectionString As String
            Get
                Return jetString
            End Get
            Set(value As String)
                jetString = value
                Dim b As New DbConnectionStringBuilder With {.ConnectionString = value}
                Dim file As String = CStr(b("Data Source"))
                Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                file = file.Replace("|DataDirectory|", dir & "\").Replace("\", IO.Path.DirectorySeparatorChar)
                file = IO.Path.GetFullPath(file)
                Dim script As String = IO.Path.ChangeExtension(file, ".sql")
                Inner.ConnectionString = "Data Source=" & file
                ' A missing database file is built by running the .sql script of the same name and
                ' is then kept. Jet itself creates no database on connect and fails to open a file
                ' that is not there.
                If Not IO.File.Exists(file) AndAlso IO.File.Exists(script) Then
                    Using cn As New SqliteConnection(Inner.ConnectionString), cmd As New SqliteCommand(IO.File.ReadAllText(script), cn)
                        cn.Open()
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
            End Get
        End Property
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property
        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub
        Public Overrides Sub Close()
            Inner.Close()
        End Sub
        Public Overrides Sub Open()
            Inner.Open()
        End Sub
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New JetCommand With {.Connection = Me}
        End Function
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>Turns Jet's date literals, @@IDENTITY and TableDirect into SQLite's forms.</summary>
    Public Class JetCommand
        Inherits DbCommand
        Private ReadOnly Inner As New SqliteCommand
        Private jetConnection As JetConnection

        Public Shared Function ToSqlite(ByVal sql As String) As String
            sql = Regex.Replace(sql, "#(\d{1,2})/(\d{1,2})/(\d{4})( (\d{1,2}):(\d{2}):(\d{2}))?#",
                Function(m) String.Format("'{0}-{1:00}-{2:00} {3:00}:{4}:{5}'", m.Groups(3).Value, CInt(m.Groups(1).Value), CInt(m.Groups(2).Value),
                    If(m.Groups(4).Success, CInt(m.Groups(5).Value), 0), If(m.Groups(4).Success, m.Groups(6).Value, "00"), If(m.Groups(4).Success, m.Groups(7).Value, "00")))
            Return Regex.Replace(sql, "@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase)
        End Function

        Private Sub PrepareInner()
            Inner.CommandText = If(CommandType = CommandType.TableDirect, "SELECT * FROM [" & CommandText & "]", ToSqlite(CommandText))
            Inner.Connection = jetConnection.Inner
        End Sub

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' The timeout is stored but never passed to the SQLite command, whereas a real provider's
        ''' command uses it to limit how long execution waits.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
            Get
                Return jetConnection
            End Get
            Set(value As DbConnection)
                jetConnection = value
            End Set
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Inner.Transaction
            End Get
            Set(value As DbTransaction)
                Inner.Transaction = value
            End Set
        End Property
        Public Overrides Sub Cancel()
            Inner.Cancel()
        End Sub
        Public Overrides Function ExecuteNonQuery() As Integer
            PrepareInner()
            Return Inner.ExecuteNonQuery()
        End Function
        Public Overrides Function ExecuteScalar() As Object
            PrepareInner()
            Return Inner.ExecuteScalar()
        End Function
        ''' <summary>
        ''' This does nothing in the stub, whereas DbCommand.Prepare on a real provider creates a
        ''' prepared form of the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqliteParameter
        End Function
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            PrepareInner()
            Return Inner.ExecuteReader(behavior)
        End Function
    End Class
End Namespace
