''' <summary>The login, the main menu and DoCmd's commands.</summary>
Public Class StartTests
    Inherits DataTest

    ''' <summary>
    ''' Setting the selection to -1 and clicking OK must give exactly one message and leave the
    ''' login visible, so a refused choice keeps the form open.
    ''' </summary>
    <Test> Public Sub LoginRefusesAnEmptyChoice()
        Dim login As New formLogin
        login.Show() : Pump()
        login.Databases.SelectedIndex = -1
        login.ButtonOK.PerformClick() : Pump()
        Assert.That(Messages, [Is].EqualTo({"Выберите базу данных!"}))
        Assert.That(login.Visible, [Is].True)
    End Sub

    <Test> Public Sub LoginOpensTheMainMenuOnTheChosenDatabase()
        ' It is reset to 0 so that reading 1 after choosing index 0 proves the click set it, not
        ' an earlier test.
        INIT.LoginConnectionID = 0
        Dim login As New formLogin
        login.Show() : Pump()
        login.Databases.SelectedIndex = 0
        login.ButtonOK.PerformClick() : Pump()
        Assert.That(INIT.LoginConnectionID, [Is].EqualTo(1))
        Assert.That(login.IsDisposed, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of MyForm_Menu).Single.Controls(0).Controls.Count, [Is].EqualTo(13))
        ' A fresh, uniquely named folder as XDG_DATA_HOME starts empty, so whatever the first run
        ' stores there is exactly what the second run reads.
        Dim home = IO.Path.Combine(IO.Path.GetTempPath, "galdelix-" & Guid.NewGuid.ToString("N"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", home)
        Try
            ' The array runs Start(True) before Start(False). The first run, on the empty folder,
            ' finds nothing preselected and chooses the first database. The second run sees that
            ' choice and only closes the login.
            Assert.That({Start(True), Start(False)}, [Is].EqualTo({"", "Кассовая книга"}), "the choice is preselected on the next start")
        Finally
            ' Clearing the variable and deleting the folder in Finally keeps later tests from
            ' inheriting it, even when an assertion fails.
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", Nothing)
            IO.Directory.Delete(home, True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the program itself, in a domain of its own, to its login; gives the database preselected
    ''' there, then chooses the first one and closes the main menu (the exit saves the settings), or
    ''' closes the login.
    ''' </summary>
    Private Shared Function Start(ByVal choose As Boolean) As String
        Dim exe = GetType(INIT).Assembly.Location
        ' Using the program's own folder and config file lets ExecuteAssembly load it as it would
        ' run on its own.
        Dim run = AppDomain.CreateDomain("galdelix", Nothing, New AppDomainSetup With {.ApplicationBase = IO.Path.GetDirectoryName(exe), .ConfigurationFile = exe & ".config"})
        Try
            ' DataDirectory is copied into the new domain explicitly, and "Choose" tells
            ' DriveLogin which path to take.
            run.SetData("DataDirectory", AppDomain.CurrentDomain.GetData("DataDirectory"))
            run.SetData("Choose", choose)
            ' DoCallBack runs DriveLogin inside the new domain first, so its Idle handler is
            ' attached before the program's message loop starts.
            run.DoCallBack(AddressOf DriveLogin)
            run.ExecuteAssembly(exe)
            ' "Shown" is read before the Finally unloads the domain that holds it.
            Return run.GetData("Shown")
        Finally
            AppDomain.Unload(run)
        End Try
    End Function

    Private Shared Sub DriveLogin()
        AddHandler Application.Idle,
            Sub()
                ' Idle fires repeatedly. Closing an open menu first is what ends a run after a
                ' choice has been made.
                Dim menu = Application.OpenForms.OfType(Of MyForm_Menu).FirstOrDefault
                If menu IsNot Nothing Then menu.Close() : Return
                Dim login = Application.OpenForms.OfType(Of formLogin).FirstOrDefault
                ' The "Shown" check makes the login handled once only: later idle events do
                ' nothing until the menu appears.
                If login Is Nothing OrElse Not login.Visible OrElse AppDomain.CurrentDomain.GetData("Shown") IsNot Nothing Then Return
                AppDomain.CurrentDomain.SetData("Shown", login.Databases.Text)
                If AppDomain.CurrentDomain.GetData("Choose") Then
                    login.Databases.SelectedIndex = 0
                    login.ButtonOK.PerformClick()
                Else
                    login.Close()
                End If
            End Sub
    End Sub

    <Test> Public Sub MenuButtonOpensItsCatalogue()
        Dim menu As New MyForm_Menu
        menu.Show() : Pump()
        ' Find searches nested controls because its second argument is True. Pump lets the
        ' catalogue form open before the asserts.
        CType(menu.Controls.Find("Каталог_Сотрудники", True)(0), Button).PerformClick() : Pump()
        Assert.That(INIT.CurrentMenu.TableName, [Is].EqualTo("СОТРУДНИКИ"))
        Dim grid = Application.OpenForms.OfType(Of FormКаталог).Single.Controls.OfType(Of PageDataGrid).Single
        Assert.That(grid.Table.Rows.Count, [Is].EqualTo(4))
    End Sub

    <Test> Public Sub MyProgramStartsTheFirstFileOrSaysThereIsNone()
        Dim folder = IO.Path.Combine(Global.galdelix.My.MyProject.Application.Info.DirectoryPath, "MsAccess", "Programs")
        IO.Directory.CreateDirectory(folder)
        ' Emptying the folder makes the first Run see no file: it reports one message yet still
        ' returns True.
        For Each f In IO.Directory.GetFiles(folder) : IO.File.Delete(f) : Next
        Assert.That(DoCmd.Run("MyProgram"), [Is].True, String.Join(vbLf, Messages))
        Assert.That(Messages, [Is].EqualTo({"Программа не найдена!"}))
        Messages.Clear()
        ' An empty file is enough for the "*" run to find a program and report nothing.
        IO.File.WriteAllText(IO.Path.Combine(folder, "Программа.txt"), "")
        Assert.That(DoCmd.Run("MyProgram", "*"), [Is].True, String.Join(vbLf, Messages))
        Pump()
        Assert.That(Messages, [Is].Empty)
        ' Deleting the whole MsAccess folder removes everything the test created.
        IO.Directory.Delete(IO.Path.Combine(Global.galdelix.My.MyProject.Application.Info.DirectoryPath, "MsAccess"), True)
    End Sub

    <Test> Public Sub ExcelOpensTheSynchronisationWindow()
        DoCmd.Run("excel")
        Assert.That(Application.OpenForms.OfType(Of FormСинхронизация).Single.Text, [Is].EqualTo("Синхронизация с Excel"))
    End Sub
End Class
