' Drives a cash-document form. The document type sets the captions, the passport field and the
' printed report. The company, contact and example pickers fill the payee text Назначение, the
' code ШифрАУ and the correspondent account. Selection handlers are also called directly with
' Nothing arguments, both at load and from the example picker, so they must not rely on sender or
' e. Changes to Сумма and НДС both go through one handler that recomputes СуммаНДС. Printing saves
' the current record before the report is built.
Imports galdelix.Core
Imports Microsoft.Reporting.WinForms
Imports galdelix.Controls
Public Class formКассовыеДокументы
    ''' <summary>
    ''' Report number, picked in ButtonDocument_Click from the document type on each click and kept
    ''' on the form between clicks.
    ''' </summary>
    Dim ReportID As Integer

    ''' <summary>
    ''' The handlers are replayed after the defaults are applied, so the captions, the button text
    ''' and, when no cashier is set, the cashier and accountant match the loaded values.
    ''' </summary>
    Private Sub formКассовыеДокументы_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Инициализация формы
        AppDefaultValue.SetformКассовыеДокументы(Me)

        'Событие выбора типа документа
        idТипДок_SelectionChangeCommitted(Nothing, Nothing)
        'Событие выбора кассы
        If Кассир.Text = "" Then
            idКасса_SelectionChangeCommitted(Nothing, Nothing)
        End If

    End Sub

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter

        'Для добавления значений в комбобокс здесь

        Static Один As Integer = 0
        ' Clearing first keeps the three status entries from being added twice when the field is
        ' entered again.
        If Один = 0 Then
            Категория.Items.Clear()
            Категория.Items.Add("Новый документ")
            Категория.Items.Add("Документ закрыт")
            Категория.Items.Add("Документ проверяется")
        End If


    End Sub

    Private Sub ButtonDocument_Click(sender As Object, e As EventArgs) Handles ButtonDocument.Click
        Dim R As New ReportMsWordDot
        ' Saving before the report is built lets the report query read the data now on screen.
        PageNavigator1.Record_Save(False)

        ' Type 50 prints report 238; any other type prints 239.
        If idТипДок.SelectedValue = 50 Then
            ReportID = 238
        Else
            ReportID = 239
        End If

        Dim report As Reports = galdelix.Core.INIT.ReportInfo(ReportID)

        If InStr(report.ListQueries, "WHERE") = 0 Then
            ' The WHERE filter on idДокумент is added only if the query has none. Val turns a
            ' blank or non-numeric code into 0, so only digits reach the SQL text.
            report.ListQueries = "SELECT * FROM " + report.ListQueries + " WHERE [idДокумент]=" + CStr(CLng(Val(Me.idДокумент.Text)))
        End If

        R.OpenReport(report)

    End Sub

    Private Sub ButtonBook_Click(sender As Object, e As EventArgs) Handles ButtonBook.Click

        ' The same date is both bounds, so the cash book covers that single day.
        Cash.OpenCashBook(Дата.Value, Дата.Value)

    End Sub

    Private Sub idТипДок_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles idТипДок.SelectionChangeCommitted
        'Название кнопки = названию типа документа
        Me.ButtonDocument.Text = idТипДок.Text
        'Вид документа приходный или расходный
        If idТипДок.SelectedValue = 50 Then
            'Приходный

            Me.Назначение.My_Caption = "Принято от:"
            ' Type 50 is the incoming document, which needs no passport; every other type shows
            ' the passport field.
            Me.Паспорт.Visible = False
        Else
            'Расходный

            Me.Назначение.My_Caption = "Выдать:"
            Me.Паспорт.Visible = True
        End If

    End Sub

    Private Sub idФирма_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles idФирма.SelectionChangeCommitted
        ШифрАУ.Text = INIT.nz(idФирма.SelectedValue, "")
        ' Clearing the contact raises idКонтЛицо_TextChanged, which rewrites Назначение while the
        ' form is visible, so it comes before the company's name is put there.
        Me.idКонтЛицо.Text = ""
        Назначение.Text = INIT.nz(idФирма.Text, "")
        ' A selected value of 0 arrives as the text "0" and is shown as blank instead.
        If (ШифрАУ.Text = "0") Then
            ШифрАУ.Text = ""
        End If
    End Sub


    Private Sub idКонтЛицо_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles idКонтЛицо.SelectionChangeCommitted
        Назначение.Text = INIT.nz(idКонтЛицо.Text, "")
        ШифрАУ.Text = INIT.nz(idКонтЛицо.SelectedValue, "")
        If (ШифрАУ.Text = "0") Then
            ШифрАУ.Text = ""
        End If
    End Sub

    Private Sub idКонтЛицо_TextChanged(sender As Object, e As EventArgs) Handles idКонтЛицо.TextChanged
        ' Acts only while the form is visible, so text set while it is hidden leaves Назначение
        ' alone.
        If Me.Visible = True Then
            Назначение.Text = INIT.nz(idКонтЛицо.Text, "")
        End If
    End Sub


    Private Sub idФирма_TextChanged(sender As Object, e As EventArgs) Handles idФирма.TextChanged
        ' Same visibility guard as the contact handler, for the company name.
        If Me.Visible = True Then
            Назначение.Text = INIT.nz(idФирма.Text, "")
        End If
    End Sub

    Private Sub idКасса_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles idКасса.SelectionChangeCommitted
        'Данные из БД КАССА
        'Заполнение: Кассир, бухгалтер,  
        If idКасса.SelectedValue > 0 Then
            ' Only a positive cash-desk id is looked up; for id 3 the filter reads [idКасса]=3,
            ' and that row's cashier and accountant fill the two fields.
            Dim dr As DataRow = INIT.Dlookup("КАССА названия", "[idКасса]=" & idКасса.SelectedValue)
            Кассир.Text = dr("Кассир")
            Бухгалтер.Text = dr("Бухгалтер")
        End If
    End Sub

    Private Sub idПример_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles idПример.SelectionChangeCommitted
        Try
            ' Index 0 is skipped, as is any selection made while the form is hidden.
            If Visible = True AndAlso idПример.SelectedIndex > 0 Then
                Dim idПример As Integer = Me.idПример.SelectedValue
                Dim drПример As DataRow = galdelix.Core.INIT.Dlookup("КАССА примеры", "[idПример]=" & idПример)

                If Not drПример Is Nothing Then
                    ' Type -50 takes the debit account from the example; any other value, 50
                    ' included, takes the credit account.
                    If Me.idТипДок.SelectedValue = -50 Then
                        Me.Корсчет.Text = drПример("СчетДебет")
                    Else
                        Me.Корсчет.Text = drПример("СчетКредит")
                    End If

                    ' The example's ШифрАУ kind replays the contact or the company selection,
                    ' refilling Назначение and ШифрАУ from that picker's current choice.
                    If drПример("ШифрАУ") = "Сотрудник" Then
                        idКонтЛицо_SelectionChangeCommitted(Nothing, Nothing)
                    ElseIf drПример("ШифрАУ") = "Компания" Then
                        idФирма_SelectionChangeCommitted(Nothing, Nothing)
                    End If

                End If
            End If
        Catch ex As Exception
            ' Any failure in the lookup or in reading the fields is shown as a message instead of
            ' being raised.
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub НДС_TextChanged(sender As Object, e As EventArgs) Handles НДС.TextChanged
        Try
            ' VAT is Сумма times the rate over 100, formatted with two decimals: an amount of 1000
            ' at a rate of 20 gives 200.00.
            if НДС.Text="" Then НДС.Text=INIT.nz(НДС.Text,0)
            СуммаНДС.Text = Format(INIT.nz(Сумма.Text, 0) * INIT.nz(НДС.Text, 0) / 100, "0.00")

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Changing the amount recomputes the VAT sum through the rate handler.
    ''' </summary>
    Private Sub Сумма_TextChanged(sender As Object, e As EventArgs) Handles Сумма.TextChanged
        НДС_TextChanged(Nothing, Nothing)
    End Sub
End Class
