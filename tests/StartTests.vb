''' <summary>The login, the main menu and DoCmd's commands.</summary>
Public Class StartTests
    Inherits DataTest

    <Test> Public Sub LoginRefusesAnEmptyChoice()
        Dim login As New formLogin
        login.Show() : Pump()
        login.Databases.SelectedIndex = -1
        login.ButtonOK.PerformClick() : Pump()
        Assert.That(Messages, [Is].EqualTo({"Выберите базу данных!"}))
        Assert.That(login.Visible, [Is].True)
    End Sub

    <Test> Public Sub LoginOpensTheMainMenuOnTheChosenDatabase()
        INIT.LoginConnectionID = 0
        Dim login As New formLogin
        login.Show() : Pump()
        login.Databases.SelectedIndex = 0
        login.ButtonOK.PerformClick() : Pump()
        Assert.That(INIT.LoginConnectionID, [Is].EqualTo(1))
        Global.galdelix.My.MySettings.Default.Save()
        Assert.That(New Global.galdelix.My.MySettings().DatabaseName, [Is].EqualTo("Кассовая книга"), "saved for the next start")
        Assert.That(login.IsDisposed, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of MyForm_Menu).Single.Controls(0).Controls.Count, [Is].EqualTo(13))
        Dim again As New formLogin
        again.Show() : Pump()
        Assert.That(again.Databases.Text, [Is].EqualTo("Кассовая книга"), "the choice is preselected")
    End Sub

    <Test> Public Sub MenuButtonOpensItsCatalogue()
        Dim menu As New MyForm_Menu
        menu.Show() : Pump()
        CType(menu.Controls.Find("Каталог_Сотрудники", True)(0), Button).PerformClick() : Pump()
        Assert.That(INIT.CurrentMenu.TableName, [Is].EqualTo("СОТРУДНИКИ"))
        Dim grid = Application.OpenForms.OfType(Of FormКаталог).Single.Controls.OfType(Of PageDataGrid).Single
        Assert.That(grid.Table.Rows.Count, [Is].EqualTo(4))
    End Sub

    <Test> Public Sub MyProgramStartsTheFirstFileOrSaysThereIsNone()
        Dim folder = IO.Path.Combine(Global.galdelix.My.MyProject.Application.Info.DirectoryPath, "MsAccess", "Programs")
        IO.Directory.CreateDirectory(folder)
        For Each f In IO.Directory.GetFiles(folder) : IO.File.Delete(f) : Next
        Assert.That(DoCmd.Run("MyProgram"), [Is].True, String.Join(vbLf, Messages))
        Assert.That(Messages, [Is].EqualTo({"Программа не найдена!"}))
        Messages.Clear()
        IO.File.WriteAllText(IO.Path.Combine(folder, "Программа.txt"), "")
        Assert.That(DoCmd.Run("MyProgram", "*"), [Is].True, String.Join(vbLf, Messages))
        Pump()
        Assert.That(Messages, [Is].Empty)
        IO.Directory.Delete(IO.Path.Combine(Global.galdelix.My.MyProject.Application.Info.DirectoryPath, "MsAccess"), True)
    End Sub

    <Test> Public Sub ExcelOpensTheSynchronisationWindow()
        DoCmd.Run("excel")
        Assert.That(Application.OpenForms.OfType(Of FormСинхронизация).Single.Text, [Is].EqualTo("Синхронизация с Excel"))
    End Sub
End Class
