<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>Fresh databases for each test, and message boxes and dialogs closed as they open.</summary>
Public MustInherit Class DataTest
    ''' <summary>The texts of the message boxes the code opened.</summary>
    Protected Messages As New List(Of String)
    ''' <summary>Modal forms (other than message boxes) closed as they opened.</summary>
    Protected Dialogs As New List(Of Form)
    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread, so it also runs inside modal message loops and
    ''' during Pump. This is how it reaches dialogs that would otherwise block a test.
    ''' </summary>
    Private WithEvents Closer As New Timer With {.Interval = 50}
    Private Folder As String

    <SetUp> Public Sub FreshDatabases()
        ' Each test gets its own folder under a new GUID ("N" format has no hyphens), so no
        ' database state carries over between tests.
        Folder = IO.Path.Combine(IO.Path.GetTempPath, "galdelix-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "App_Data"))
        Dim source = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(INIT).Assembly.Location), "App_Data")
        ' Only the SQL scripts are copied, so every test starts from databases built from the
        ' scripts.
        For Each f In IO.Directory.GetFiles(source, "*.sql")
            IO.File.Copy(f, IO.Path.Combine(Folder, "App_Data", IO.Path.GetFileName(f)))
        Next
        ' Connection paths resolved through DataDirectory now point at this test's folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        ' The tests use login connection 1 throughout.
        INIT.LoginConnectionID = 1
        Messages.Clear()
        Dialogs.Clear()
        Closer.Start()
    End Sub

    <TearDown> Public Sub CloseAll()
        ' The timer stops before forms are disposed, so it does not tick over half-closed forms.
        Closer.Stop()
        For Each f In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
        ' Pooled SQLite connections can keep the database files open. Clearing the pools lets the
        ' folder be deleted; a delete that still fails is ignored.
        Mono.Data.Sqlite.SqliteConnection.ClearAllPools()
        Try
            IO.Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
            ' A form with the private field msgbox_text is counted as a message box, and its text
            ' is recorded; any other modal form is kept in Dialogs. Setting DialogResult ends the
            ' modal loop, so every dialog is answered Yes.
            Dim text = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then Messages.Add(text.GetValue(f)) Else Dialogs.Add(f)
            f.DialogResult = DialogResult.Yes
        Next
    End Sub

    ''' <summary>Runs SQL on the cash-book database.</summary>
    Protected Shared Sub Exec(ByVal sql As String)
        ' Opens its own connection for each statement, on the same connection string the code
        ' under test uses for connection -1.
        Using cn = MyAdapter.CreateConnection(INIT.ConnectionString(-1).ConnectionString)
            cn.Open()
            Dim cmd = cn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Protected Shared Function Scalar(ByVal sql As String) As Object
        ' Returns the first column of the first row. If Dlookup fails it returns Nothing, and this
        ' line throws.
        Return INIT.Dlookup(sql, -1).Rows(0)(0)
    End Function

    ''' <summary>Processes pending window messages.</summary>
    Protected Shared Sub Pump(Optional ByVal times As Integer = 5)
        ' Five rounds of DoEvents and a 10 ms sleep give at least 50 ms, the timer's interval.
        For i = 1 To times
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Calls a private event handler of a form, as the user's action raises it.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal handler As String)
        ' Handlers taking one parameter, such as OnEnter, get EventArgs.Empty. Two-parameter
        ' handlers get a Nothing sender and EventArgs.Empty.
        Dim method = target.GetType.GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        method.Invoke(target, If(method.GetParameters.Length = 1, {EventArgs.Empty}, {Nothing, EventArgs.Empty}))
    End Sub

    Protected Shared Function Card(Of T As Controls.FormDefault)(ByVal tag As String, Optional ByVal key As Object = Nothing) As T
        ' A Nothing key opens a new record, and any other key opens the stored record with that
        ' key.
        Dim frm As T = Activator.CreateInstance(GetType(T))
        frm.Open(Menus.Find(tag), key)
        Pump()
        Return frm
    End Function
End Class
