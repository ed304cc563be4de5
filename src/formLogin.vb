''' <summary>
''' Login form whose behaviour all comes from galdelix.Controls.MyForm_Login.
''' </summary>
Friend Class formLogin
    Inherits galdelix.Controls.MyForm_Login

End Class
