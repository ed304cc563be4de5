Imports galdelix.Core

''' <summary>
''' Общие настройки
''' </summary>
''' <remarks></remarks>
Public Class Cash
    ''' <summary>
    ''' Кассовая книга
    ''' </summary>
    ''' <param name="Date1">Дата с</param>
    ''' <param name="Date2">Дата по</param>
    ''' <remarks></remarks>
    Public Shared Sub OpenCashBook(Optional ByVal Date1 As Date = #12:00:00 AM#, Optional ByVal Date2 As Date = #12:00:00 AM#)
        ' Both defaults equal DateTime.MinValue, the same value TopButtonClick passes explicitly.
        Dim frm As New formОтчеты
        frm.OpenReport(DoCmd.Кассовая_книга, Date1, Date2)
        frm.Show()
    End Sub

    ''' <summary>
    ''' Информация о строке соединения и команд в базе INIT
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>В Param: Connect и Command</remarks>
    Public Shared Function ConnectionString() As String
        Try
            Return galdelix.Core.INIT.ConnectionString(galdelix.Core.INIT.LoginConnectionID).ConnectionString
        Catch ex As Exception
            MsgBox(ex.Message, , "cash.ConnectionString")
        End Try
        ' Callers receive an empty string after the message box when the lookup throws.
        Return ""
    End Function

    Public Shared Function ConnectionID() As String
        Return galdelix.Core.INIT.LoginConnectionID
    End Function


    ''' <summary>
    ''' Сумма для задаваемой даты
    ''' </summary>
    ''' <returns>Сумма</returns>
    ''' <remarks></remarks>
    Public Shared Function Dlookup(ByVal Date1 As DateTime, ByVal idКасса As Integer) As Double
        Dlookup = 0
        Try
            ' The backslashes keep a literal slash whatever the culture's date separator. The
            ' result is a Jet date literal with the month first, the day second and a four-digit
            ' year.
            Dim d As String = Format(Date1, "#MM\/dd\/yyyy#")
            ' The strict "<" leaves rows dated Date1 itself out, so the result is the balance
            ' before that date. Rows with negative idТипДок subtract. Receipts 100 and 50 and one
            ' expense of 30 give 120. As in РасчетСальдо, only the desk's switched-on rows count.
            Dim oDataSet = INIT.GetDataset(String.Format("SELECT Sum(IIF([idТипДок]<0,-1,1)*[КАССА список].Сумма) AS Summa FROM [КАССА список] WHERE ((([КАССА список].Дата)<{0})) AND [idКасса]=? AND [Вкл]", d), CommandType.Text, ConnectionID(), {idКасса})
            ' Sum over no earlier rows still returns one row holding Null, so the row-count check
            ' does not catch that case.
            If (oDataSet IsNot Nothing) AndAlso (oDataSet.Tables.Count > 0) AndAlso (oDataSet.Tables(0).Rows.Count > 0) Then
                Dlookup = INIT.nz(oDataSet.Tables(0).Rows(0).Item(0), 0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Возвращает фильтр в виде
    ''' New Date(2010, 1, 1), New Date(2011, 12, 1) => AND [Дата] BETWEEN #01/01/2010# AND #12/01/2011 23:59:59#
    ''' </summary>
    ''' <param name="Date2"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function FilterDate(ByVal Date1 As Date, ByVal Date2 As Date) As String

        Try
            FilterDate = " AND "
            ' The leading " AND " means callers append this to an existing WHERE clause. The
            ' 23:59:59 upper bound keeps entries timed during Date2 inside the range.
            FilterDate &= "[Дата] BETWEEN #" & Format(Date1, "MM\/dd\/yyyy") & "#" & _
                        " AND #" & Format(Date2, "MM\/dd\/yyyy 23:59:59") & "#"
        Catch ex As Exception
            MsgBox(ex.ToString)
            FilterDate = ""
        End Try

    End Function

    ''' <summary>
    ''' Расчет Лист величина страницы, Сальдо входящее
    ''' </summary>
    ''' <param name="idКасса"></param>
    ''' <remarks></remarks>
    Public Shared Sub РасчетСальдо(ByVal idКасса As Integer)
        Try
            ' The running balance and page numbers follow the row order the adapter's query
            ' returns, so that order must be chronological.
            Dim TableAdapter As New ReportsApp_DataSetTableAdapters.КАССА_списокTableAdapter
            TableAdapter.Connection.ConnectionString = ConnectionString()
            Dim Списки As New ReportsApp_DataSet.КАССА_списокDataTable
            TableAdapter.Fill(Списки)

            Dim Saldo As Double = 0 'входящее saldo
            Dim Лист As Integer 'Номер листа
            Dim Дата As Date
            For Each rw As ReportsApp_DataSet.КАССА_списокRow In Списки.Rows
                ' Rows of other cash accounts, or rows switched off, are neither counted in the
                ' balance nor renumbered.
                If rw.idКасса = idКасса And rw.Вкл Then 'Только если наш счет и вкл.
                    ' Typed columns throw when read while Null, so the Null values are replaced
                    ' before the comparisons below.
                    If rw.IsВходящееСальдоNull Then rw.ВходящееСальдо = 0
                    If rw.IsЛистNull Then rw.Лист = 0
                    ' The balance is stored before this row's amount is applied. After +100 and
                    ' -30, this row gets 70. Assigning only on a difference leaves unchanged rows
                    ' unmodified, so Update writes fewer rows.
                    If rw.ВходящееСальдо <> Saldo Then rw.ВходящееСальдо = Saldo
                    If rw.idТипДок < 0 Then 'расход
                        Saldo -= rw.Сумма
                    Else 'приход
                        Saldo += rw.Сумма
                    End If

                    ' Дата starts at Date.MinValue, so the first matching row always opens page 1.
                    ' Only the first row of each new date is given the incremented Лист.
                    If Дата <> rw.Дата Then 'если изменилась дата то краткий перерасчет
                        Лист += 1
                        Дата = rw.Дата
                        If rw.Лист <> Лист Then rw.Лист = Лист
                    End If
                End If
            Next
            TableAdapter.Update(Списки)
            Списки.Dispose()
            TableAdapter.Dispose()

        Catch myException As Exception
            MsgBox(myException.ToString, vbExclamation, "Администратор.РасчетСальдо")
        End Try
    End Sub


End Class
