Namespace Core
    ''' <summary>A [Reports] row.</summary>
    Public Class Reports
        Public ReportID As Integer
        Public ReportName, Application, FormName, ReportTemplate, ListQueries As String
        Public IsOn As Boolean

        Public Sub New(ByVal r As DataRow)
            ' Text fields append "" so that a DBNull becomes an empty string. ReportID is
            ' converted directly, so a null there throws. IsOn falls back to False through
            ' INIT.nz.
            ReportID = r("ReportID") : ReportName = r("ReportName") & "" : Application = r("Application") & ""
            IsOn = INIT.nz(r("IsOn"), False) : FormName = r("FormName") & ""
            ReportTemplate = r("ReportTemplate") & "" : ListQueries = r("ListQueries") & ""
        End Sub
    End Class

    ''' <summary>A [Menu] row.</summary>
    Public Class Menus
        Public MenuID, ConnectionID As Integer
        Public Caption, Tag, ArgID, FormName, CardForm, TableName, KeyField As String

        Public Sub New(ByVal r As DataRow)
            ' A null ConnectionID becomes -1, which INIT.ConnectionString reads as the login
            ' connection.
            MenuID = r("MenuID") : ConnectionID = INIT.nz(r("ConnectionID"), -1)
            Caption = r("Caption") & "" : Tag = r("Tag") & "" : ArgID = r("ArgID") & ""
            FormName = r("FormName") & "" : CardForm = r("CardForm") & ""
            TableName = r("TableName") & "" : KeyField = r("KeyField") & ""
        End Sub

        ''' <summary>The [Menu] row of that Tag, or Nothing.</summary>
        Public Shared Function Find(ByVal Tag As String) As Menus
            ' Scans the configuration Menu table, which is loaded on first use, and compares tags
            ' exactly and case-sensitively. The first matching row wins, and each call builds a
            ' new Menus.
            For Each r As DataRow In INIT.ConfigTable("Menu").Rows
                If r("Tag") & "" = Tag Then Return New Menus(r)
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>A combo box item: the value and the text shown.</summary>
    Public Class CboxArray
        ''' <summary>
        ''' These are properties rather than fields because WinForms binding finds ValueMember and
        ''' DisplayMember by property name.
        ''' </summary>
        Public Property Value As Object
        Public Property Display As String

        Public Sub New(ByVal Value As Object, ByVal Display As String)
            Me.Value = Value : Me.Display = Display
        End Sub
    End Class

    Public Class App
        Public Enum FolderType
            ''' <summary>
            ''' FileName uses the member's name, not its number, so Templates maps to a folder
            ''' called Templates.
            ''' </summary>
            Templates = 3
        End Enum

        ''' <summary>The file Name in the program folder's subfolder for that type.</summary>
        Public Shared Function FileName(ByVal Folder As FolderType, ByVal Name As String, Optional ByVal Create As Boolean = False) As String
            Dim dir As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(App).Assembly.Location), Folder.ToString)
            ' Without Create, the path is returned even when the folder does not exist.
            ' CreateDirectory does nothing if the folder already exists.
            If Create Then IO.Directory.CreateDirectory(dir)
            Return IO.Path.Combine(dir, Name)
        End Function
    End Class

    Public Class Parser
        ''' <summary>Replaces each {ControlName} in the query by the value of that control of the form.</summary>
        Public Shared Function FormData(ByVal Query As String, ByVal frm As Control) As String
            Return System.Text.RegularExpressions.Regex.Replace(Query, "\{(\w+)\}",
                Function(m)
                    ' The search includes nested containers and takes the first match. A name with
                    ' no matching control keeps its {Name} text.
                    Dim found = frm.Controls.Find(m.Groups(1).Value, True)
                    If found.Length = 0 Then Return m.Value
                    Dim ctl As Control = found(0)
                    If TypeOf ctl Is ComboBox AndAlso CType(ctl, ComboBox).SelectedValue IsNot Nothing Then Return CType(ctl, ComboBox).SelectedValue.ToString
                    ' CInt(True) is -1 in Visual Basic, so a checked box gives "-1", which is
                    ' Jet's True, and an unchecked one gives "0".
                    If TypeOf ctl Is CheckBox Then Return CStr(CInt(CType(ctl, CheckBox).Checked))
                    ' The escaped slashes stay slashes whatever the culture's separator, which
                    ' gives a month-first Jet date literal with the time dropped.
                    If TypeOf ctl Is DateTimePicker Then Return Format(CType(ctl, DateTimePicker).Value, "#MM\/dd\/yyyy#")
                    ' Text goes in unquoted, so the query itself must supply any quotes around the
                    ' placeholder.
                    Return ctl.Text
                End Function)
        End Function
    End Class

    ''' <summary>Builds data adapters through the provider factory that a connection string's Provider names.</summary>
    Public Class MyAdapter
        Public CurrentError As String = ""

        Public Shared Function Factory(ByVal ConnectionString As String) As Common.DbProviderFactory
            Dim b As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            ' The Provider key gives the factory's invariant name. The builder's indexer throws
            ' when that key is missing.
            Return Common.DbProviderFactories.GetFactory(CStr(b("Provider")))
        End Function

        Public Shared Function CreateConnection(ByVal ConnectionString As String) As Common.DbConnection
            Dim cn As Common.DbConnection = Factory(ConnectionString).CreateConnection()
            cn.ConnectionString = ConnectionString
            Return cn
        End Function

        Public Function GetDbDataAdapter(ByVal SQL As String, ByVal CommandType1 As CommandType, ByVal ConnectionID As Integer, Optional ByVal ShowError As Boolean = False) As Common.DbDataAdapter
            Try
                ' An unknown ID yields Nothing from INIT.ConnectionString. The resulting exception
                ' is reported below as this connection's error.
                Dim cn As Common.DbConnection = CreateConnection(INIT.ConnectionString(ConnectionID).ConnectionString)
                Dim da As Common.DbDataAdapter = Factory(cn.ConnectionString).CreateDataAdapter()
                da.SelectCommand = cn.CreateCommand()
                da.SelectCommand.CommandText = SQL
                da.SelectCommand.CommandType = CommandType1
                CurrentError = ""
                Return da
            Catch ex As Exception
                ' Callers get Nothing and must check for it. The message is kept both here and in
                ' INIT.ErrorText.
                CurrentError = "Соединение " & ConnectionID & ": " & ex.Message
                INIT.ErrorText = CurrentError
                If ShowError Then MsgBox(CurrentError, MsgBoxStyle.Critical, "MyAdapter")
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' Writes an added, changed or deleted row of the table by its key column; an added row gets
        ''' its new key. Returns False with INIT.ErrorText set on an error.
        ''' </summary>
        Public Shared Function SaveRow(ByVal row As DataRow, ByVal Table As String, ByVal KeyField As String, ByVal ConnectionID As Integer) As Boolean
            Try
                Using cn As Common.DbConnection = CreateConnection(INIT.ConnectionString(ConnectionID).ConnectionString)
                    cn.Open()
                    Dim cmd As Common.DbCommand = cn.CreateCommand()
                    ' One list gives both the column names and the parameter order, so the
                    ' positional ? marks line up with the values.
                    Dim cols = row.Table.Columns.Cast(Of DataColumn).Where(Function(c) c.ColumnName <> KeyField).ToList
                    Dim add = Sub(v As Object)
                                  Dim p As Common.DbParameter = cmd.CreateParameter()
                                  p.Value = v
                                  cmd.Parameters.Add(p)
                              End Sub
                    ' An unchanged row sends no command but still reaches AcceptChanges and
                    ' returns True.
                    Select Case row.RowState
                        Case DataRowState.Added
                            ' For columns ID, Name and Sum with key ID, this gives INSERT INTO [T]
                            ' ([Name], [Sum]) VALUES (?, ?).
                            cmd.CommandText = "INSERT INTO [" & Table & "] (" & String.Join(", ", cols.Select(Function(c) "[" & c.ColumnName & "]")) &
                                ") VALUES (" & String.Join(", ", cols.Select(Function(c) "?")) & ")"
                            cols.ForEach(Sub(c) add(row(c)))
                            cmd.ExecuteNonQuery()
                            cmd.Parameters.Clear()
                            ' The identity is read on the same open connection right after the
                            ' insert, once the insert's parameters have been cleared.
                            cmd.CommandText = "SELECT @@IDENTITY"
                            ' The key column may be read-only, as an autoincrement column is, so
                            ' it is made writable before the new key is stored, and it stays
                            ' writable afterwards.
                            row.Table.Columns(KeyField).ReadOnly = False
                            row(KeyField) = cmd.ExecuteScalar()
                        Case DataRowState.Modified
                            cmd.CommandText = "UPDATE [" & Table & "] SET " & String.Join(", ", cols.Select(Function(c) "[" & c.ColumnName & "] = ?")) &
                                " WHERE [" & KeyField & "] = ?"
                            cols.ForEach(Sub(c) add(row(c)))
                            ' The key is added last to match the final ? of the WHERE clause.
                            add(row(KeyField))
                            cmd.ExecuteNonQuery()
                        Case DataRowState.Deleted
                            cmd.CommandText = "DELETE FROM [" & Table & "] WHERE [" & KeyField & "] = ?"
                            ' A deleted row's current values cannot be read, so the key comes from
                            ' its Original version.
                            add(row(KeyField, DataRowVersion.Original))
                            cmd.ExecuteNonQuery()
                    End Select
                End Using
                ' This runs after the connection is closed. An added or modified row becomes
                ' Unchanged, and a deleted one leaves the table. On an error it is skipped, so the
                ' row keeps its state.
                row.AcceptChanges()
                Return True
            Catch ex As Exception
                INIT.ErrorText = ex.Message
                Return False
            End Try
        End Function
    End Class
End Namespace
