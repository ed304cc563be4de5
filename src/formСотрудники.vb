' Rebuilds ФИО as surname, space, first name whenever either name box changes, and on the first
' focus of Категория adds one initials entry to its list.
Partial Public Class formСотрудники

    Private Sub formСотрудники_Load(sender As Object, e As EventArgs) Handles Me.Load
        AppDefaultValue.SetformСотрудники(Me)

    End Sub

    Private Sub Фамилия_TextChanged(sender As Object, e As EventArgs) Handles Фамилия.TextChanged
        ФИО.Text = Фамилия.Text + " " + Имя.Text
    End Sub

    Private Sub Имя_TextChanged(sender As Object, e As EventArgs) Handles Имя.TextChanged
        ФИО.Text = Фамилия.Text + " " + Имя.Text
    End Sub

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' A Static local keeps its value across calls, so the entry is added only once per form.
        Static added As Integer = 0

        ' ФИО always holds at least the separating space, so an empty surname and first name give
        ' length 1.
        If added = 0 AndAlso ФИО.Text.Length > 2 Then

            ' Takes the first letters of the surname and the first name, e.g. "Abc Def" gives "A\D".
            Dim initials As String = ФИО.Text.Substring(0, 1) + "\" + Mid(Имя.Text, 1, 1)
            Категория.Items.Add(initials)
            added = 1

        End If
    End Sub
End Class
