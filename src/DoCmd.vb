Option Compare Text

Imports galdelix.Core

''' <summary>
''' Запуск подпрограмм
''' </summary>
''' <remarks></remarks>
Public Class DoCmd

    ''' <summary>
    ''' Запуск подпрограмм
    ''' </summary>
    ''' <param name="Tag">Значение кнопки MenuTag</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Run(ByVal Tag As String, Optional ByVal ArgID As String = "") As Boolean
        Try
            ' Option Compare Text makes these tag and ArgID matches case-insensitive.
            Select Case Tag
                Case "Excel"
                    Dim oExcel As New FormСинхронизация : oExcel.Show()
                Case "Reports"
                    Call Cash.OpenCashBook()
                Case "MyProgram"
                    Dim pt As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "MsAccess\Programs")
                    Dim fls = New String() {}
                    Select Case ArgID
                        ' Any other ArgID leaves fls empty and shows the not-found message. A
                        ' missing folder throws and the function returns False.
                        Case "", "*" : fls = IO.Directory.GetFiles(pt, "*.*", IO.SearchOption.AllDirectories)
                        Case "2015" : fls = IO.Directory.GetFiles(pt, "*2015.*", IO.SearchOption.AllDirectories)
                    End Select

                    If fls.Count <> 0 Then
                        ' With several matches, the first file GetFiles returns is the one
                        ' started, using its associated program (Mono's shell execute does not
                        ' reach the desktop opener, so it is named, with the path in its form).
                        System.Diagnostics.Process.Start("xdg-open", """" & fls(0).Replace("\", IO.Path.DirectorySeparatorChar) & """")
                    Else
                        MsgBox("Программа не найдена!", MsgBoxStyle.Critical, "Администратор")
                    End If
                Case "MsProgram"
                    ' An unrecognised ArgID does nothing, and the function still returns True.
                    If ArgID = "Access" Then
                        System.Diagnostics.Process.Start("xdg-open", "http://www.microsoft.com/ru-ru/download/details.aspx?id=10910")
                    ElseIf ArgID = "SqlServer" Then
                        System.Diagnostics.Process.Start("xdg-open", "http://www.microsoft.com/ru-ru/download/details.aspx?id=42299")
                    End If
            End Select
            ' True only means no exception was raised, including for tags matched by no Case.
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Запуск программы")
            Return False
        End Try
    End Function

    Friend Const Кассовая_книга As Integer = 240
    Private Const Техническое_задание As Integer = 241
    ''' <summary>
    ''' Кнопки вверху формы
    ''' </summary>
    ''' <param name="frm"></param>
    ''' <param name="ButtonName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function TopButtonClick(ByVal frm As Object, ByVal ButtonName As String) As Boolean
        TopButtonClick = False
        Try
            Select Case ButtonName
                Case "Report"
                    ' This is set before the form opens, so an exception below turns the result
                    ' back to False.
                    TopButtonClick = True
                    Dim frm1 As New formОтчеты()
                    frm1.OpenReport(Кассовая_книга, DateTime.MinValue, DateTime.MinValue)
                    frm1.ShowDialog()
            End Select
        Catch myException As Exception
            MsgBox(myException.ToString, MsgBoxStyle.Critical, "DoCmd.TopButtonClick")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Выставляет значения по умолчанию
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Public Shared Sub DefaultValuesNeeded_Catalog(ByVal sender As Object, ByRef row As System.Data.DataRow)
    End Sub
End Class
