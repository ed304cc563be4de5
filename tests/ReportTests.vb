''' <summary>The reports window with the cash book, and the cash orders printed into Word.</summary>
Public Class ReportTests
    Inherits DataTest

    Private Shared Function Report() As formОтчеты
        ' Single fails the test if the reports window is missing or open twice.
        Return Application.OpenForms.OfType(Of formОтчеты).Single
    End Function

    Private Shared Function Viewer(ByVal frm As formОтчеты) As Microsoft.Reporting.WinForms.ReportViewer
        Return frm.Controls.Find("ReportViewer1", True)(0)
    End Function

    Private Shared Function Rows(ByVal frm As formОтчеты) As String()
        ' Each row becomes "number:opening balance/page". DBNull prints empty, as in "7:/".
        Return Viewer(frm).LocalReport.Data().Rows.Cast(Of DataRow).Select(Function(r) String.Format("{0}:{1}/{2}", r("NДок"), r("ВходящееСальдо"), r("Лист"))).ToArray
    End Function

    <Test> Public Sub CashBookShowsOneDeskOverTheDatesWithBalancesAndPages()
        ' Opening the cash book with two dates must show desk 1's documents in that range, with
        ' their balances and pages. The desk box holds both desks.
        Cash.OpenCashBook(New Date(2026, 12, 2), New Date(2026, 12, 4))
        Pump()
        Dim frm = Report()
        Assert.That(frm.MyReportID.Items.Cast(Of CboxArray).Select(Function(c) c.Display), [Is].EqualTo({"Кассовая книга"}))
        Assert.That(frm.Filter_idКасса.Items.Count, [Is].EqualTo(2))
        Assert.That(Rows(frm), [Is].EqualTo({"3:7500/2", "4:8734,56/3", "7:/"}))
        Assert.That(Viewer(frm).Grid.DataSource, [Is].SameAs(Viewer(frm).LocalReport.Data()))

        ' A marker DataSet is planted first. Changing the desk must clear it so the subreport
        ' reads its data again, while the two dates stay as they were.
        frm.Dataset_Subreport(0) = New DataSet
        frm.Filter_idКасса.SelectedValue = 2
        Pump()
        Assert.That(frm.Dataset_Subreport(0), [Is].Null, "the subreport reads its data anew")
        Assert.That({frm.Filter_Date1.Value, frm.Filter_Date2.Value}, [Is].EqualTo({New Date(2026, 12, 2), New Date(2026, 12, 4)}), "the dates stay")
        Assert.That(Rows(frm), [Is].EqualTo({"5:0/1", "6:5000/2"}))
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub ReportsWindowShowsTheDeskAndDatesItsBoxesHold()
        ' Opened from the menu, the window takes its desk and dates from its own boxes. Changing
        ' both dates must re-query without any other call.
        MyForm_Menu.OpenMenu(Menus.Find("Отчеты"))
        Pump()
        Dim frm = Report()
        Assert.That(frm.Filter_idКасса.Text, [Is].EqualTo("Основная касса"))
        Assert.That(Rows(frm), [Is].EqualTo({"1:0/1", "2:10000/0", "3:7500/2", "4:8734,56/3", "7:/", "8:8434,56/4"}))
        frm.Filter_Date1.Value = New Date(2026, 12, 3)
        frm.Filter_Date2.Value = New Date(2026, 12, 4)
        Pump()
        Assert.That(Rows(frm), [Is].EqualTo({"4:8734,56/3", "7:/"}))
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub OpenReportSelectsTheReportItOpens()
        Dim reports = INIT.ConfigTable("Reports")
        ' The extra config row is removed in Finally, so it is gone after the test even when an
        ' assertion fails. Its key comes back from SelectedValue as the text "998".
        Dim row = reports.Rows.Add(998, "Движение денег", "Ms Rdlc", True, "Catalog", "galdelix.Кассовая книга.rdlc", "SELECT * FROM [КАССА список]")
        Try
            Cash.OpenCashBook()
            Pump()
            Report().OpenReport(998)
            Assert.That({Report().MyReportID.SelectedValue, Report().MyReportID.Text}, [Is].EqualTo({"998", "Движение денег"}))
            Report().OpenReport(240)
            Assert.That({Report().MyReportID.SelectedValue, Report().MyReportID.Text}, [Is].EqualTo({"240", "Кассовая книга"}))
        Finally
            reports.Rows.Remove(row)
        End Try
    End Sub

    <Test> Public Sub CashBookButtonOpensTheDocumentsDay()
        Dim document = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 4)
        ' The cash book opens on document 4's own day as both start and end date, so only that
        ' day's row is shown.
        document.ButtonBook.PerformClick()
        Pump()
        Dim frm = Report()
        Assert.That({frm.Filter_Date1.Value, frm.Filter_Date2.Value}, [Is].EqualTo({New Date(2026, 12, 3), New Date(2026, 12, 3)}))
        Assert.That(Rows(frm), [Is].EqualTo({"4:8734,56/3"}))
    End Sub

    <Test> Public Sub ExportWritesTheReportsRowsToTheTempFolder()
        DoCmd.Run("Reports")
        Pump()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath, "Report.xls")
        ' Deleting the file first makes sure the file read below comes from this export.
        ' File.Delete does not throw when the file is absent.
        IO.File.Delete(file)
        Report().ButExcel.PerformClick()
        Dim lines = IO.File.ReadAllLines(file)
        ' The export is tab-separated. Seven lines are the header plus desk 1's six documents.
        Assert.That(lines(0).Split(ControlChars.Tab), [Has].Member("ВходящееСальдо").And.Member("Лист"))
        Assert.That(lines.Length, [Is].EqualTo(7), "the header and desk 1's six documents")
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub SetFormReportListsTheFormsReportsWithItsData()
        Dim reports = INIT.ConfigTable("Reports")
        Dim row = reports.Rows.Add(999, "Документ", "Ms Rdlc", True, "formКассовыеДокументы", "galdelix.Кассовая книга.rdlc", "SELECT * FROM [КАССА список] WHERE idДокумент = {idДокумент}")
        Try
            Dim document = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 3)
            Dim frm As New formОтчеты
            ' FormName lists only reports whose form column names this card's form. The
            ' {idДокумент} placeholder must be filled from the card, giving "idДокумент = 3".
            frm.SetFormReport(formОтчеты.ReportGroup.FormName, document)
            Assert.That(frm.ReportsList.Keys.Cast(Of Integer), [Is].EqualTo({999}))
            Assert.That(CType(frm.ReportsList(999), formОтчеты.ReportData).ReportQuery, [Does].EndWith("idДокумент = 3"))
            Assert.That(frm.CurrentReportID, [Is].EqualTo(999))
        Finally
            reports.Rows.Remove(row)
        End Try
    End Sub

    <Test> Public Sub RussianMoneyInWordsAndFigures()
        ' Whole rubles, the given separator, then kopecks as two digits: 0.5 gives "0=50".
        Assert.That({Controls.ReportMoney.fLabelCopecks(1234.56, "-"), Controls.ReportMoney.fLabelCopecks(0.5, "=")}, [Is].EqualTo({"1234-56", "0=50"}))
        ' The ", без НДС" suffix is stripped so the cases compare only the number words. They
        ' cover the ruble ending for 1, for 2, for 5, for the teens and for 21, and the kopeck
        ' ending for 1 and for 5.
        Dim words = Function(sum As Double) Controls.ReportMoney.fLabelRusMoney(sum, 0, 0, "-").Replace(", без НДС", "")
        Assert.That({words(1), words(2), words(5), words(11), words(21), words(1000), words(1000000), words(2.01), words(3.05), words(22000), words(0.99)},
                    [Is].EqualTo({"Один рубль 00 копеек", "Два рубля 00 копеек", "Пять рублей 00 копеек", "Одиннадцать рублей 00 копеек",
                                  "Двадцать один рубль 00 копеек", "Одна тысяча рублей 00 копеек", "Один миллион рублей 00 копеек",
                                  "Два рубля 01 копейка", "Три рубля 05 копеек", "Двадцать две тысячи рублей 00 копеек", "Ноль рублей 99 копеек"}))
        ' With a VAT rate, the given VAT amount is appended in the kopeck form that uses the same
        ' separator.
        Assert.That(Controls.ReportMoney.fLabelRusMoney(1234.56, 20, 205.76, "-"),
                    [Is].EqualTo("Одна тысяча двести тридцать четыре рубля 56 копеек, в том числе НДС 20% - 205-76"))
    End Sub

    Private Shared Function WordWindows() As String()
        ' Collects the text of the first control of every open form titled "Word". Each print is
        ' expected to open one such form.
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text = "Word").Select(Function(f) f.Controls(0).Text).ToArray
    End Function

    <Test> Public Sub OpenReportFillsTheTemplatesBookmarks()
        Dim report = INIT.ReportInfo(238)
        ' The query is narrowed to document 3 before opening, so the bookmarks hold that receipt's
        ' values. 246-91 equals 20% of 1234.56, which is 246.912.
        report.ListQueries = "SELECT * FROM [Отчет_КассовыйОрдер] WHERE [idДокумент]=3"
        Dim word As New ReportMsWordDot
        Assert.That(word.OpenReport(report), [Does].EndWith(IO.Path.Combine("Отчеты", "Приходный кассовый ордер.rtf")))
        Dim values = word.appWord.ActiveDocument.Bookmarks.ToDictionary(Function(b) b.Name, Function(b) b.Range.Text)
        Assert.That(values("Nдок") & "|" & values("Сумма1") & "|" & values("Сумма2") & "|" & values("ДатаПропись") & "|" & values("Организация") & "|" & values("Назначение"),
                    [Is].EqualTo("3|1234-56|1234-56|02 декабря 2026 г.|ООО Наша организация|ЗАО Ромашка"))
        Assert.That(values("СуммаПрописью"), [Is].EqualTo("Одна тысяча двести тридцать четыре рубля 56 копеек, в том числе НДС 20% - 246-91"))
        Assert.That(WordWindows.Single, [Does].Contain("Приходный кассовый ордер.rtf").And.Contain("Кассир: Иванова И.И."))
    End Sub

    <Test> Public Sub EachPrintShowsItsOwnDocument()
        Dim receipt = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 3)
        ' Two prints of the same receipt must give two windows, each showing document 3. A third
        ' print from the expense card must not carry the receipt's values.
        receipt.ButtonDocument.PerformClick()
        receipt.ButtonDocument.PerformClick()
        Dim expense = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 2)
        expense.ButtonDocument.PerformClick()
        Dim windows = WordWindows()
        Assert.That(windows.Length, [Is].EqualTo(3))
        Assert.That(windows(0) & windows(1), [Does].Not.Contain("Nдок: 2").And.Contain("Приходный"))
        Assert.That(windows.Take(2).All(Function(w) w.Contains("Nдок: 3") AndAlso w.Contains("Сумма1: 1234-56")), [Is].True)
        Assert.That(windows(2), [Does].Contain("Расходный кассовый ордер.rtf").And.Contain("Nдок: 2").And.Contain("Сумма2: 2500-00").And.Contain("без НДС").And.Contain("Паспорт: 4510 123456"))
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub MissingTemplateIsReportedAndWordNotStarted()
        Dim report = INIT.ReportInfo(239)
        ' With a template file that does not exist, OpenReport returns an empty string and shows a
        ' message ending in the file name. appWord stays Nothing, so Word is never started.
        report.ReportTemplate = "Нет такого шаблона.rtf"
        Dim word As New ReportMsWordDot
        Assert.That(word.OpenReport(report), [Is].Empty)
        Assert.That(Messages.Single, [Does].StartWith("Проверьте шаблон: ").And.EndWith("Нет такого шаблона.rtf"))
        Assert.That(word.appWord, [Is].Null)
    End Sub
End Class
