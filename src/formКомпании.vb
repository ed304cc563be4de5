''' <summary>
''' Keeps the form's fields in sync: Фирма1 mirrors the company name, a numeric -1 in Номер becomes
''' idФирма's text, Категория gets one country\city item on first entry, and defaults are applied on
''' load.
''' </summary>
Public Class formКомпании

    ''' <summary>
    ''' Edits to КраткоеНазвание also run this, but Фирма1 still copies Фирма.Text.
    ''' </summary>
    Private Sub Фирма_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Фирма.TextChanged, КраткоеНазвание.TextChanged
        Фирма1.Text = Фирма.Text
    End Sub

    Private Sub Номер_TextChanged(sender As Object, e As EventArgs) Handles Номер.TextChanged
        Dim dblНомер As Double
        ' Any text that parses to -1, such as "-1" or "-1.0", is replaced; non-numeric text is
        ' left unchanged.
        If Double.TryParse(Номер.Text, dblНомер) AndAlso dblНомер = -1 Then
            Номер.Text = idФирма.Text
        End If
    End Sub

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter

        ' Static keeps this flag between calls for each form instance, so the item is added only
        ' once.
        Static bCrated As Integer = 0

        If bCrated = 0 Then
            Dim strЭлемент As String = idФирмаСтрана.Text + "\" + idФирмаГород.Text
            Категория.Items.Add(strЭлемент)
            bCrated = 1
        End If


    End Sub

    Private Sub formКомпании_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AppDefaultValue.SetformКомпании(Me)
    End Sub
End Class
