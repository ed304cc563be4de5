<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSplashScreen
    Inherits galdelix.Controls.MyForm_SplashScreen

End Class
