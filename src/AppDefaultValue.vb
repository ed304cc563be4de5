''' <summary>
''' Fills default values into the empty fields of new records on three forms. A form counts as new
''' only while its key text box is empty, so a loaded record is left untouched. For cash documents
''' it also calls SetЛист, which works out the sheet and item numbers from the sheets table. Any
''' exception shows its text in a message box and skips the rest of that method.
''' </summary>
Public Class AppDefaultValue
    Public Shared Sub SetformКассовыеДокументы(frm As formКассовыеДокументы)
        ' Номер платежного документа, поступившего в кассу 01.09.2008
        ' 4.2 Номер (нумерация поаналитически) - это код контрагента
        Try
            If frm.Nдок.Text = "" Then
                frm.idКасса.SelectedValue = 1
                frm.idТипДок.SelectedValue = 50 'приход по ПКО
                ' The next number is the largest NДок already stored plus one, so a largest value
                ' of 41 gives 42.
                frm.Nдок.Text = Core.INIT.nz(Core.INIT.DMax("NДок", "КАССА список", Cash.ConnectionID), 0) + 1

                frm.Дата.Value = Now.Date
                frm.idФирма.SelectedValue = 1

                frm.Вкл.Checked = True

                ' пусть не будет пустов
                frm.Сумма.Text = 0
                frm.НДС.Text = 0
                frm.СуммаНДС.Text = 0
                SetЛист(frm)

                ' The cashier and accountant names come from the register with id 1; if there is
                ' no such row, they stay as they were.
                Dim row As DataRow = Core.INIT.Dlookup("КАССА названия", "[idКасса]=1")
                If row IsNot Nothing Then
                    frm.Кассир.Text = row.Item("Кассир")
                    frm.Бухгалтер.Text = row.Item("Бухгалтер")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Shared Sub SetЛист(frm As formКассовыеДокументы)
        Dim номер_листа As Integer = 1
        Dim номер_пункта As Integer = 1
        Try
            Dim da As New ReportsApp_DataSetTableAdapters.КАССАлистыTableAdapter
            da.Connection.ConnectionString = Cash.ConnectionString
            Dim dt As New ReportsApp_DataSet.КАССАлистыDataTable
            da.Fill(dt)

            ' Each row before today's row adds one to the sheet number, and today's row gives its
            ' count plus one as the item. For example, today as the third row with a count of 4
            ' gives sheet 3, item 5. With no row for today the result is a new sheet, numbered row
            ' count plus one, with item 1.
            For Each dr As ReportsApp_DataSet.КАССАлистыRow In dt
                If dr.Дата = Now.Date Then
                    номер_пункта = 1 + Core.INIT.nz(dr.Кол_во, 0)
                    Exit For
                End If
                номер_листа += 1
            Next

            frm.Пункт.Text = номер_пункта ' Номер пункта по порядку в течение дня
            frm.Лист.Text = номер_листа ' Номер страницы в книге последовательно за все время
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Shared Sub SetformКомпании(frm As formКомпании)
        Try
            If frm.Фирма.Text = "" Then
                frm.Вкл.Checked = True
                frm.Фирма.Text = "?"
                frm.Номер.Text = frm.idФирма.Text
                frm.idФирмаСтрана.SelectedValue = 164
                frm.idФирмаПрофиль.SelectedValue = 1
                frm.idФирмаСтатус.SelectedValue = 1
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    Public Shared Sub SetformСотрудники(frm As formСотрудники)
        Try
            If frm.Фамилия.Text = "" Then
                frm.Фамилия.Text = "?"

                frm.idФирма.SelectedValue = 1
                frm.idСотрудникСтатус.SelectedValue = 1
            End If
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
