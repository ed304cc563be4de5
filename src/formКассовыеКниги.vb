''' <summary>
''' Copies Касса's text into Касса1 whenever the text of Касса or ПериодУчета changes.
''' </summary>
Public Class formКассовыеКниги

    Private Sub Касса_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Касса.TextChanged, ПериодУчета.TextChanged
        Касса1.Text = Касса.Text
    End Sub
End Class
