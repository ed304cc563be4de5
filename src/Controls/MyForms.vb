Namespace Controls
    ''' <summary>The splash screen: the program's name and version.</summary>
    Public Class MyForm_SplashScreen
        Inherits Form

        ''' <summary>
        ''' The window is borderless, centred and 420 by 180 pixels; the label fills it and centres
        ''' the title and version.
        ''' </summary>
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(420, 180)
            BackColor = Color.FromArgb(210, 255, 210)
            Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Arial", 16, FontStyle.Bold),
                .Text = My.Application.Info.Title & vbCrLf & "Версия " & My.Application.Info.Version.ToString})
        End Sub
    End Class

    ''' <summary>The login: lists the databases of [Connections]; OK opens the main menu.</summary>
    Public Class MyForm_Login
        Inherits Form

        Public ReadOnly Databases As New ListBox With {.Dock = DockStyle.Fill}
        Public WithEvents ButtonOK As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}

        Public Sub New()
            Text = "Вход в программу"
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(400, 260)
            Controls.Add(Databases)
            Controls.Add(New Label With {.Text = "Выберите базу данных:", .Dock = DockStyle.Top})
            Controls.Add(ButtonOK)
            ' Pressing Enter clicks OK.
            AcceptButton = ButtonOK
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            ' The list shows ConnectionName and returns ConnectionID as its value.
            Databases.DataSource = Core.INIT.ConfigTable("Connections")
            Databases.DisplayMember = "ConnectionName"
            Databases.ValueMember = "ConnectionID"
            ' The database chosen last is selected again by name; FindStringExact returns -1 when
            ' that name is absent, which leaves nothing selected, and OK then refuses to continue.
            Databases.SelectedIndex = Databases.FindStringExact(My.Settings.DatabaseName)
            MyBase.OnLoad(e)
        End Sub

        Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
            If Databases.SelectedIndex < 0 Then
                MsgBox("Выберите базу данных!", MsgBoxStyle.Exclamation, Text)
                Return
            End If
            ' The ID is stored before ConnectionString(-1) is called, so that call runs with the
            ' chosen login already set.
            Core.INIT.LoginConnectionID = Databases.SelectedValue
            My.Settings.DatabaseName = Databases.Text
            My.Settings.ConnectionString = Core.INIT.ConnectionString(-1).ConnectionString
            ' The menu is shown before the login closes itself.
            Call New MyForm_Menu().Show()
            Close()
        End Sub
    End Class

    ''' <summary>The main menu: a button per [Menu] row.</summary>
    Public Class MyForm_Menu
        Inherits Form

        Public Sub New()
            Text = My.Application.Info.Title
            StartPosition = FormStartPosition.CenterScreen
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .AutoScroll = True}
            ' There is one button per row, in table order, and each button is named after its
            ' row's Tag.
            For Each r As DataRow In Core.INIT.ConfigTable("Menu").Rows
                Dim menu As New Core.Menus(r)
                Dim b As New Button With {.Text = menu.Caption, .Width = 300, .Height = 30, .Name = menu.Tag}
                ' The menu variable is declared inside the loop, so each handler captures its own
                ' row.
                AddHandler b.Click, Sub() OpenMenu(menu)
                panel.Controls.Add(b)
            Next
            Controls.Add(panel)
            ' The height is 36 pixels per button plus 50, capped at 700; for example, 10 rows give
            ' 410, and 20 rows give 750, which is cut to 700 and left to AutoScroll.
            Size = New Size(340, Math.Min(700, panel.Controls.Count * 36 + 50))
        End Sub

        ''' <summary>Opens the row's form, or runs DoCmd with its Tag and ArgID when it names none.</summary>
        Public Shared Sub OpenMenu(ByVal menu As Core.Menus)
            ' CurrentMenu is set first, so DoCmd or the opened form can read the row.
            Core.INIT.CurrentMenu = menu
            If menu.FormName = "" Then
                DoCmd.Run(menu.Tag, menu.ArgID)
                Return
            End If
            ' With True, GetType throws when no type has that name instead of returning Nothing.
            Dim frm As Form = Activator.CreateInstance(GetType(MyForm_Menu).Assembly.GetType("galdelix." & menu.FormName, True))
            ' A card gets the row and no key, so it opens on a new record; any other form is only
            ' shown.
            If TypeOf frm Is FormDefault Then CType(frm, FormDefault).Open(menu) Else frm.Show()
        End Sub
    End Class
End Namespace
