' Mirrors the Описание control's text into Описание1 as edits happen.
Imports galdelix.Controls
Partial Public Class formКассовыеПримеры

    ''' <summary>
    ''' A change to Группа also runs this, copying Описание's current text again.
    ''' </summary>
    Private Sub Описание_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Описание.TextChanged, Группа.TextChanged
        Описание1.Text = Описание.Text
    End Sub
End Class
