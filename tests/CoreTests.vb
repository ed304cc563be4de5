''' <summary>Data access, the Jet stand-in and the cash rules that rest on them.</summary>
Public Class CoreTests
    Inherits DataTest

    ''' <summary>
    ''' Every row gets number 1, and the date is stored as the given text. The sum is written with
    ''' the invariant culture so the SQL always gets a dot: under a comma culture, 1234,5 would
    ''' split into two values.
    ''' </summary>
    Private Shared Sub Document(ByVal type As Integer, ByVal sum As Decimal, ByVal dateText As String, Optional ByVal desk As Integer = 1, Optional ByVal isOn As Integer = 1)
        Exec(String.Format("INSERT INTO [КАССА список] (idТипДок, NДок, Дата, Сумма, idКасса, Вкл) VALUES ({0}, 1, '{1}', {2}, {3}, {4})", type, dateText, sum.ToString(Globalization.CultureInfo.InvariantCulture), desk, isOn))
    End Sub

    ''' <summary>
    ''' Finding the table and eight seeded documents shows the scripts copied in setup were run to
    ''' build the databases.
    ''' </summary>
    <Test> Public Sub DatabasesAreMadeFromTheirScriptsOnFirstOpen()
        Assert.That(Menus.Find("Каталог_Компании").TableName, [Is].EqualTo("ФИРМЫ"))
        Assert.That(Scalar("SELECT Count(*) FROM [КАССА список]"), [Is].EqualTo(8))
    End Sub

    <Test> Public Sub CashDlookupGivesTheBalanceBeforeADate()
        ' Desk 1's switched-on rows before the asked day are 100 + 50 − 30 = 120. The 1000 on the
        ' asked day itself, desk 2's 500 and the switched-off 70 are all left out.
        Exec("DELETE FROM [КАССА список]")
        Document(50, 100, "2026-01-10 00:00:00")
        Document(50, 50, "2026-01-11 00:00:00")
        Document(-50, 30, "2026-01-12 00:00:00")
        Document(50, 1000, "2026-01-13 00:00:00")
        Document(50, 500, "2026-01-11 00:00:00", 2)
        Document(50, 70, "2026-01-11 00:00:00", 1, 0)
        Assert.That(Cash.Dlookup(New Date(2026, 1, 13), 1), [Is].EqualTo(120), "the desk's switched-on rows only")
        ' A day before every row gives 0, not DBNull.
        Assert.That(Cash.Dlookup(New Date(2026, 1, 1), 1), [Is].EqualTo(0))
    End Sub

    <Test> Public Sub FilterDateSelectsTheRangeWithTheLastDaysTimedRows()
        Exec("DELETE FROM [КАССА список]")
        ' The range covers whole days. The 15:30 row on the end day is kept; the row a minute
        ' before the start day and the row at midnight after the end day are dropped. EquivalentTo
        ' ignores their order.
        Document(50, 1, "2026-01-09 23:59:00")
        Document(50, 2, "2026-01-10 00:00:00")
        Document(50, 3, "2026-01-12 15:30:00")
        Document(50, 4, "2026-01-13 00:00:00")
        Dim ds = INIT.GetDataset("SELECT Сумма FROM [КАССА список] WHERE 1=1" & Cash.FilterDate(New Date(2026, 1, 10), New Date(2026, 1, 12)), CommandType.Text, -1)
        Assert.That(ds.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))), [Is].EquivalentTo({2, 3}))
    End Sub

    <Test> Public Sub РасчетСальдоNumbersOneDeskAndLeavesSwitchedOffRows()
        Exec("DELETE FROM [КАССА список]")
        Document(50, 100, "2026-01-10 00:00:00")
        Document(-50, 30, "2026-01-10 00:00:00")
        Document(50, 50, "2026-01-11 00:00:00", 1, 0)
        Document(50, 20, "2026-01-12 00:00:00")
        Document(50, 1000, "2026-01-10 00:00:00", 2)
        ' Desk 1's switched-on rows are expected to be numbered in date order. The first row opens
        ' at 0 on page 1. The same-day expense opens at 100 and gets page 0. The next day opens at
        ' 100 − 30 = 70 on page 2, since the switched-off 50 is skipped. The switched-off row and
        ' desk 2's row stay NULL, shown as "/".
        Cash.РасчетСальдо(1)
        Dim rows = INIT.Dlookup("SELECT ВходящееСальдо, Лист FROM [КАССА список] ORDER BY idДокумент", -1).Rows
        Assert.That(rows.Cast(Of DataRow).Select(Function(r) r(0).ToString & "/" & r(1).ToString),
                    [Is].EqualTo({"0/1", "100/0", "/", "70/2", "/"}))
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub SetЛистTakesPageAndItemFromКАССАлисты()
        ' SetЛист works on a form that was never opened and fills only its page and item boxes.
        Dim frm As New formКассовыеДокументы
        AppDefaultValue.SetЛист(frm)
        Assert.That({frm.Лист.Text, frm.Пункт.Text}, [Is].EqualTo({"6", "1"}), "five earlier dates, none today")
        ' Two documents dated today keep the page at 6 and raise the item to 2 + 1 = 3.
        Document(50, 1, Now.Date.ToString("yyyy-MM-dd 00:00:00"))
        Document(50, 2, Now.Date.ToString("yyyy-MM-dd 10:00:00"))
        AppDefaultValue.SetЛист(frm)
        Assert.That({frm.Лист.Text, frm.Пункт.Text}, [Is].EqualTo({"6", "3"}), "today is the sixth date and has two documents")
    End Sub

    <Test> Public Sub DlookupFindsARowOrGivesNothing()
        ' The table-and-criteria form returns one row, or Nothing when none matches. The SQL form
        ' with connection -1 returns a table, or Nothing on an error, with the error kept in
        ' ErrorText.
        Assert.That(INIT.Dlookup("КАССА названия", "[idКасса]=2")("Кассир"), [Is].EqualTo("Орлова М.С."))
        Assert.That(INIT.Dlookup("КАССА названия", "[idКасса]=99"), [Is].Null)
        Assert.That(INIT.Dlookup("SELECT Касса FROM [КАССА названия] WHERE idКасса = 1", -1).Rows(0)(0), [Is].EqualTo("Основная касса"))
        Assert.That(INIT.Dlookup("SELECT * FROM [Нет такой таблицы]", -1), [Is].Null)
        Assert.That(INIT.ErrorText, [Does].Contain("Нет такой таблицы"))
        Assert.That(INIT.DMax("NДок", "КАССА список", -1), [Is].EqualTo(8))
        Exec("DELETE FROM [КАССА список]")
        ' On an empty table, DMin returns DBNull rather than Nothing.
        Assert.That(INIT.DMin("Дата", "КАССА список", -1), [Is].EqualTo(DBNull.Value))
    End Sub

    <Test> Public Sub NzReplacesNothingDbNullAndEmptyText()
        ' Only Nothing, DBNull and the empty string are replaced; 0 and "x" are kept as they are.
        Assert.That({INIT.nz(Nothing, 1), INIT.nz(DBNull.Value, 2), INIT.nz("", 3), INIT.nz("x", 4), INIT.nz(0, 5)}, [Is].EqualTo({1, 2, 3, "x", 0}))
    End Sub

    <Test> Public Sub SaveRowInsertsUpdatesAndDeletesByKey()
        Dim dt = INIT.Dlookup("SELECT * FROM [SUPPORT] WHERE idSupport = 1", -1)
        Dim added = dt.NewRow
        added("Тема") = "Новая" : added("StatusID") = 1
        dt.Rows.Add(added)
        ' SaveRow picks its statement from the row's state. An Added row is inserted and its new
        ' key 4 is written back, a Modified row is updated, and a Deleted row is removed by key.
        Assert.That(MyAdapter.SaveRow(added, "SUPPORT", "idSupport", -1), [Is].True)
        Assert.That(added("idSupport"), [Is].EqualTo(4))
        dt.Rows(0)("Тема") = "Изменена"
        MyAdapter.SaveRow(dt.Rows(0), "SUPPORT", "idSupport", -1)
        added.Delete()
        MyAdapter.SaveRow(added, "SUPPORT", "idSupport", -1)
        Assert.That(INIT.Dlookup("SELECT idSupport, Тема FROM [SUPPORT] ORDER BY idSupport", -1).Rows.Cast(Of DataRow).Select(Function(r) r(1)),
                    [Is].EqualTo({"Изменена", "Проверить шаблоны ордеров", "Перенести старые документы"}))
        Dim bad = dt.NewRow
        dt.Rows.Add(bad)
        ' A failing save returns False and leaves the database's message in ErrorText.
        Assert.That(MyAdapter.SaveRow(bad, "Нет такой таблицы", "idSupport", -1), [Is].False)
        Assert.That(INIT.ErrorText, [Does].Contain("Нет такой таблицы"))
    End Sub
End Class
