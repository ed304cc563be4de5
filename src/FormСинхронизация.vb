''' <summary>The window that DoCmd's "Excel" command opens: synchronisation with Excel.</summary>
Public Class FormСинхронизация
    Inherits Form

    Public Sub New()
        Text = "Синхронизация с Excel"
    End Sub
End Class
