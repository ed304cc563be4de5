''' <summary>
''' Inherits all behavior from galdelix.Controls.MyForm_SplashScreen and adds no members of its own.
''' </summary>
Public Class FormSplashScreen
    Inherits galdelix.Controls.MyForm_SplashScreen

End Class
