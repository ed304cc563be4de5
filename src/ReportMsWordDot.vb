' Fills a Word document from a template with values from a query's rows. OpenReport finds the
' template, starts a visible Word instance and creates a document from it. It then writes each
' row's column values into the bookmarks whose names match those columns, formatting money and
' date fields specially. NZ supplies fallbacks for DBNull fields. Option Compare Text makes the =
' and Like tests on bookmark names case-insensitive.
Option Compare Text

Imports Microsoft.Office.Interop
Imports System.IO
Imports galdelix.Core

Public Class ReportMsWordDot

#Region " --- Переменные ------------------------------------------------------------ "

#End Region

    Public WithEvents appWord As Word.Application

    Private Const wdWindowStateMinimize As Long = 2
    Private Const wdWindowStateMaximize As Long = 1
    Private Const wdGoToBookmark As Long = -1
    Private Const wdSortByName As Long = 0
    Private Const wdAllowOnlyFormFields As Long = 2
    Private Const wdColumnBreak As Long = 8
    Private Const wdCell As Long = 12
    Private Const wdCollapseEnd As Long = 0

#Region " Word "

    Private Sub appWord_NewDocument(ByVal Doc As Word.Document)
    End Sub


    ''' <summary>
    ''' Чтение базы данных
    ''' </summary>
    ''' <returns>Report Name</returns>
    ''' <remarks></remarks>
    Public Function OpenReport(ByVal rpt As Reports) As String
        Try
            ' An empty result tells the caller that no report was produced, whether the template
            ' is missing or an exception is caught.
            OpenReport = ""
            Dim sFileName As String = App.FileName(App.FolderType.Templates, rpt.ReportTemplate, False)
            ' The output path is derived from the template path as text, so ".../Templates/a.dot"
            ' becomes ".../Отчеты/a.doc".
            Dim saveFileName As String = Replace(sFileName, "Templates", "Отчеты").Replace(".dot", ".doc")
            'Проверка наличия файла
            If Not IO.File.Exists(sFileName) Then
                MsgBox("Проверьте шаблон: " & sFileName, MsgBoxStyle.Exclamation, "Admin")
                Exit Function
            End If
            'Запускаем Word
            appWord = New Word.Application
            appWord.WindowState = Microsoft.Office.Interop.Word.WdWindowState.wdWindowStateMaximize
            appWord.Visible = True

            'Добавляем новый документ
            appWord.Documents.Add(sFileName)

            ' A Nothing table means the query failed, and the new document keeps its bookmarks
            ' unfilled.
            Dim myData As DataTable = INIT.Dlookup(rpt.ListQueries, -1)
            If myData IsNot Nothing Then 'проверка на null (если при чтении SQL произошла ошибка)
                Dim fName As String 'fieldName, bookMarkName
                For Each myRow As DataRow In myData.Rows
                    ' Word deletes a bookmark whose text is written, so a copy of the list is walked.
                    For Each book In appWord.ActiveDocument.Bookmarks.Cast(Of Word.Bookmark).ToList
                        fName = book.Name
                        ' Dropping one trailing "1" or "2" lets a value appear twice: bookmarks
                        ' "Дата1" and "Дата2" both take the Дата column.
                        If fName.EndsWith("1") Or fName.EndsWith("2") Then fName = fName.Substring(0, fName.Length - 1)
                        If myData.Columns.Contains(fName) Then
                            ' With no wildcards, Like acts as a case-insensitive equality test
                            ' here. The amount in words uses the Сумма, НДС and СуммаНДС columns,
                            ' with 0 for nulls.
                            If fName Like "СуммаПрописью" Then
                                Dim Sum As Double = NZ(myRow!Сумма, 0)
                                book.Range.Text = Controls.ReportMoney.fLabelRusMoney(Sum, NZ(myRow!НДС, 0), NZ(myRow!СуммаНДС, 0), "-")
                            ElseIf fName = "Сумма" Then
                                book.Range.Text = Controls.ReportMoney.fLabelCopecks(NZ(myRow!Сумма, 0), "-")
                            ElseIf fName Like "ДатаПропись" Then
                                book.Range.Text = Format(myRow!Дата, "dd MMMM yyyy") & " г."
                            Else
                                ' Appending "" turns a DBNull field into an empty string instead
                                ' of failing.
                                book.Range.Text = myRow.Item(fName) & ""
                            End If
                        End If
                    Next
                Next
            End If


            OpenReport = saveFileName
        Catch myException As Exception
            MsgBox(myException.Message, MsgBoxStyle.Exclamation, "ReportMsWord.OpenReport")
            OpenReport = ""
        End Try
    End Function

#End Region


    ''' <summary>
    ''' NZ - Not Zero - Возвращает Value2 если Value1 = DBNull (Null)
    ''' </summary>
    ''' <param name="Value1"></param>
    ''' <param name="Value2"></param>
    ''' <returns>Object</returns>
    ''' <remarks></remarks>
    Public Function NZ(ByVal Value1 As Object, ByVal Value2 As Object) As Object
        Try
            ' Only DBNull is replaced, so NZ(DBNull.Value, 0) gives 0 while NZ(0, 5) returns the
            ' original 0.
            If IsDBNull(Value1) Then Return Value2
            Return Value1
        Catch ex As Exception
            Return Value2
        End Try
    End Function

    Public Function CCur(ByVal Value1 As Object) As Double
        Try
            ' Any value CDbl cannot convert, such as "abc" or DBNull, yields 0 rather than raising
            ' an error.
            Return CDbl(Value1)
        Catch ex As Exception
            Return 0
        End Try
    End Function

End Class
