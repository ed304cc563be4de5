''' <summary>The record cards, opened as the catalogue opens them.</summary>
Public Class CardTests
    Inherits DataTest

    ''' <summary>
    ''' Finds the named button anywhere below the parent and takes the first match, so a missing
    ''' name throws rather than passing silently. Pumping afterwards lets the click's posted
    ''' messages run and lets the closing timer answer any message box it opened.
    ''' </summary>
    Private Shared Sub Click(ByVal parent As Control, ByVal name As String)
        CType(parent.Controls.Find(name, True)(0), Button).PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' Raises the box's protected OnLeave, the point at which the later tests expect pattern checks
    ''' and number formatting to happen.
    ''' </summary>
    Private Shared Sub Leave(ByVal box As MyTextbox)
        Raise(box, "OnLeave")
    End Sub

    ''' <summary>
    ''' Opening with no key starts a new record. The expected number 9 is one past the eight seeded
    ''' documents (CoreTests finds DMax of NДок to be 8). The 6 and 1 agree with SetЛист's case of
    ''' five earlier dates and nothing yet today.
    ''' </summary>
    <Test> Public Sub NewCashDocumentTakesTheDefaults()
        Dim frm = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы")
        Assert.That({frm.Nдок.Text, frm.Лист.Text, frm.Пункт.Text, frm.Кассир.Text, frm.Бухгалтер.Text, frm.ButtonDocument.Text, frm.Назначение.My_Caption},
                    [Is].EqualTo({"9", "6", "1", "Иванова И.И.", "Петрова А.А.", "Приходный кассовый ордер", "Принято от:"}))
        Assert.That({frm.idКасса.SelectedValue, frm.idТипДок.SelectedValue, frm.idФирма.SelectedValue}, [Is].EqualTo({1, 50, 1}))
        Assert.That(frm.Дата.Value, [Is].EqualTo(Now.Date))
        ' Type 50 is the receipt here, and its card hides the passport field; the expense type -50
        ' shows it, as the next two tests check.
        Assert.That(frm.Вкл.Checked And Not frm.Паспорт.Visible, [Is].True)
        Assert.That({frm.Сумма.Text, frm.НДС.Text, frm.СуммаНДС.Text}, [Is].EqualTo({"0", "0", "0"}))
        Assert.That(Messages, [Is].Empty)
    End Sub

    <Test> Public Sub OpenedCashDocumentKeepsItsValues()
        ' Passing key 2 opens the stored record, so every value asserted below comes from the
        ' seeded row rather than from defaults.
        Dim frm = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 2)
        Assert.That({frm.Nдок.Text, frm.Назначение.Text, frm.Кассир.Text, frm.Основание.Text, frm.ButtonDocument.Text, frm.Назначение.My_Caption},
                    [Is].EqualTo({"2", "Смирнов Петр", "Иванова И.И.", "Зарплата", "Расходный кассовый ордер", "Выдать:"}))
        Assert.That({frm.idТипДок.SelectedValue, frm.idКонтЛицо.SelectedValue}, [Is].EqualTo({-50, 1}))
        Assert.That(frm.Дата.Value, [Is].EqualTo(New Date(2026, 12, 1)))
        Assert.That(frm.Паспорт.Visible, [Is].True)
    End Sub

    <Test> Public Sub ChoicesOnTheCashDocumentFillTheirFields()
        Dim frm = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы")
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, since Windows
        ' Forms raises that event only for a user's choice. Each change here is therefore followed
        ' by invoking the form's handler directly.
        frm.idКасса.SelectedValue = 2
        Raise(frm, "idКасса_SelectionChangeCommitted")
        Assert.That({frm.Кассир.Text, frm.Бухгалтер.Text}, [Is].EqualTo({"Орлова М.С.", "Козлова Н.П."}))

        ' Switching to the expense type -50 must relabel the print button and the payee caption
        ' and show the passport field, matching what an opened expense shows.
        frm.idТипДок.SelectedValue = -50
        Raise(frm, "idТипДок_SelectionChangeCommitted")
        Assert.That({frm.ButtonDocument.Text, frm.Назначение.My_Caption}, [Is].EqualTo({"Расходный кассовый ордер", "Выдать:"}))
        Assert.That(frm.Паспорт.Visible, [Is].True)

        ' The combo is entered first, as a user would enter it, before its value is set and its
        ' handler run.
        Raise(frm.idКонтЛицо, "OnEnter")
        frm.idКонтЛицо.SelectedValue = 2
        Raise(frm, "idКонтЛицо_SelectionChangeCommitted")
        Assert.That(frm.Назначение.Text, [Is].EqualTo("Кузнецова Анна"))
        ' Choosing a firm is expected to write the firm's code 2 into ШифрАУ and the firm's name
        ' into Назначение, and to clear the contact chosen just above.
        frm.idФирма.SelectedValue = 2
        Raise(frm, "idФирма_SelectionChangeCommitted")
        Assert.That({frm.ШифрАУ.Text, frm.Назначение.Text, frm.idКонтЛицо.Text}, [Is].EqualTo({"2", "ЗАО Ромашка", ""}))

        Raise(frm.idПример, "OnEnter")
        ' Reads the descriptions straight from the list's DataTable, so the blank first row counts
        ' as an item. That is why SelectedIndex 2 below picks the second template of type -50,
        ' whose account 71 lands in Корсчет.
        Dim templates = CType(frm.idПример.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("Описание").ToString)
        Assert.That(templates, [Is].EqualTo({"", "Выдача зарплаты", "Выдача под отчет"}), "the blank row, then the templates of type -50")
        frm.idПример.SelectedIndex = 2
        Raise(frm, "idПример_SelectionChangeCommitted")
        Assert.That(frm.Корсчет.Text, [Is].EqualTo("71"))

        ' The VAT amount is expected to follow as the fields change: 1000 × 20 / 100 = 200, shown
        ' with two decimals and a comma, giving "200,00".
        frm.Сумма.Text = "1000"
        frm.НДС.Text = "20"
        Assert.That(frm.СуммаНДС.Text, [Is].EqualTo("200,00"))

        ' The category list is expected to be filled on entering the field, which is why the
        ' handler runs before the items are read.
        Raise(frm, "Категория_Enter")
        Assert.That(frm.Категория.Items.Cast(Of String), [Is].EqualTo({"Новый документ", "Документ закрыт", "Документ проверяется"}))
    End Sub

    <Test> Public Sub CashDocumentIsSavedOpenedAnewBrowsedAndDeleted()
        Dim frm = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы")
        frm.Сумма.Text = "777"
        ' The first save of a new card must give it key 9. The stored date is today at midnight,
        ' in the text form the SQL concatenation returns.
        Click(frm.PageNavigator1, "Save")
        Assert.That(frm.idДокумент.Text, [Is].EqualTo("9"))
        Assert.That(Scalar("SELECT Сумма || '/' || NДок || '/' || Кассир || '/' || Дата FROM [КАССА список] WHERE idДокумент = 9"), [Is].EqualTo("777/9/Иванова И.И./" & Now.ToString("yyyy-MM-dd 00:00:00")))
        ' Saving again after an edit must update the same row and add no second one: one row with
        ' number 9, holding 778.
        frm.Сумма.Text = "778"
        Click(frm.PageNavigator1, "Save")
        Assert.That(Scalar("SELECT Count(*) || '/' || Max(Сумма) FROM [КАССА список] WHERE NДок = 9"), [Is].EqualTo("1/778"))

        ' New opens another card instead of clearing this one. Last picks the newest open card,
        ' and its number is 10 because 9 is now stored.
        Click(frm.PageNavigator1, "New")
        Dim fresh = Application.OpenForms.OfType(Of formКассовыеДокументы).Last
        Assert.That(fresh, [Is].Not.SameAs(frm))
        Assert.That({fresh.idДокумент.Text, fresh.Nдок.Text}, [Is].EqualTo({"", "10"}))

        ' Delete asks for confirmation. The closing timer records the question and answers Yes, so
        ' the row must then be gone.
        Click(frm.PageNavigator1, "Delete")
        Assert.That(Messages, [Is].EqualTo({"Удалить запись?"}))
        Assert.That(Scalar("SELECT Count(*) FROM [КАССА список] WHERE idДокумент = 9"), [Is].EqualTo(0))
    End Sub

    <Test> Public Sub BrowsingShowsEachRecordAsAFreshCardDoes()
        Dim expense = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 2)
        ' Next must leave exactly one document card open; Single fails if the old card stays.
        ' Record 3 is a receipt, so the receipt caption and button return and the passport field
        ' hides again.
        Click(expense.PageNavigator1, "Next")
        Dim receipt = Application.OpenForms.OfType(Of formКассовыеДокументы).Single
        Assert.That({receipt.Nдок.Text, receipt.Назначение.My_Caption, receipt.ButtonDocument.Text, receipt.Кассир.Text}, [Is].EqualTo({"3", "Принято от:", "Приходный кассовый ордер", "Иванова И.И."}))
        Assert.That(receipt.Паспорт.Visible, [Is].False)
        Click(receipt.PageNavigator1, "Previous")
        Assert.That(Application.OpenForms.OfType(Of formКассовыеДокументы).Single.Назначение.My_Caption, [Is].EqualTo("Выдать:"))
    End Sub

    <Test> Public Sub EmptyDatesStayEmptyUnlessTheUserSetsThem()
        ' Employee 3 is reached by browsing from record 2. Its dates are empty, and saving another
        ' field must keep them NULL; Coalesce turns NULL into 'пусто' for the comparison.
        Dim frm = Card(Of formСотрудники)("Каталог_Сотрудники", 2)
        Click(frm.PageNavigator1, "Next")
        frm = Application.OpenForms.OfType(Of formСотрудники).Single
        frm.Отчество.Text = "Иванович"
        Click(frm.PageNavigator1, "Save")
        Assert.That(Scalar("SELECT Отчество || '/' || Coalesce(псДата, 'пусто') || '/' || Coalesce(ДатаРождения, 'пусто') FROM [СОТРУДНИКИ] WHERE idКонтЛицо = 3"), [Is].EqualTo("Иванович/пусто/пусто"))
        ' Only the date the user set gets written. The other date column must stay NULL.
        frm.ДатаРождения.Value = New Date(1990, 1, 2)
        Click(frm.PageNavigator1, "Save")
        Assert.That(Scalar("SELECT Coalesce(псДата, 'пусто') || '/' || ДатаРождения FROM [СОТРУДНИКИ] WHERE idКонтЛицо = 3"), [Is].EqualTo("пусто/1990-01-02 00:00:00"))
    End Sub

    <Test> Public Sub ValueThatDoesNotFitItsColumnIsNotSaved()
        Dim frm = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы", 3)
        ' Корсчет is expected to hold a number, so the text "счет" must fail the save. Record_Save
        ' returns False, one message names the field and its value, and the stored 62 stays
        ' unchanged.
        frm.Корсчет.Text = "счет"
        Assert.That(frm.PageNavigator1.Record_Save(False), [Is].False)
        Assert.That(Messages.Single, [Does].StartWith("Корсчет: «счет»"))
        Assert.That(Scalar("SELECT Корсчет FROM [КАССА список] WHERE idДокумент = 3"), [Is].EqualTo(62))
    End Sub

    <Test> Public Sub CompanyCardDefaultsMirrorsAndListsItsContacts()
        ' A new company card gets "?" in both name fields, no number, and the default country,
        ' profile and status keys.
        Dim frm = Card(Of formКомпании)("Каталог_Компании")
        Assert.That({frm.Фирма.Text, frm.Фирма1.Text, frm.Номер.Text}, [Is].EqualTo({"?", "?", ""}))
        Assert.That({frm.idФирмаСтрана.SelectedValue, frm.idФирмаПрофиль.SelectedValue, frm.idФирмаСтатус.SelectedValue, frm.Вкл.Checked}, [Is].EqualTo({164, 1, 1, True}))

        frm = Card(Of formКомпании)("Каталог_Компании", 1)
        ' Фирма1 is expected to follow Фирма as it is typed. Typing "-1" into Номер is expected to
        ' leave "1", so a minus sign does not stay.
        frm.Фирма.Text = "ООО Другая"
        Assert.That(frm.Фирма1.Text, [Is].EqualTo("ООО Другая"))
        frm.Номер.Text = "-1"
        Assert.That(frm.Номер.Text, [Is].EqualTo("1"))
        ' The one category item is built from the country and city, joined with a backslash.
        Raise(frm, "Категория_Enter")
        Assert.That(frm.Категория.Items.Cast(Of String), [Is].EqualTo({"Россия\Москва"}))
        ' The contacts grid lists company 1's three contacts. The head-of-company combo is
        ' expected to show the first of them.
        Assert.That(frm.PageDataGrid_Контакты.Table.Rows.Cast(Of DataRow).Select(Function(r) r("ФИО")), [Is].EqualTo({"Смирнов Петр", "Кузнецова Анна", "Орлова Мария"}))
        Assert.That(frm.idРуководитель.Text, [Is].EqualTo("Смирнов Петр"))
    End Sub

    <Test> Public Sub EmployeeCardDefaultsAndNames()
        Dim frm = Card(Of formСотрудники)("Каталог_Сотрудники")
        Assert.That({frm.Фамилия.Text, frm.idФирма.SelectedValue, frm.idСотрудникСтатус.SelectedValue}, [Is].EqualTo({"?", 1, 1}))
        frm.Фамилия.Text = "Лебедев"
        frm.Имя.Text = "Иван"
        ' ФИО is expected to be rebuilt from surname and first name as they change. The category
        ' is made of their initials, "Л\И".
        Assert.That(frm.ФИО.Text, [Is].EqualTo("Лебедев Иван"))
        Raise(frm, "Категория_Enter")
        Assert.That(frm.Категория.Items.Cast(Of String), [Is].EqualTo({"Л\И"}))
    End Sub

    <Test> Public Sub CashBookAndTemplateCardsAreEditedAndSaved()
        Dim book = Card(Of formКассовыеКниги)("Каталог_КассовыеКниги", 2)
        ' The book's second name field mirrors Касса. Saving must write the new name into the
        ' table, which is checked with a fresh Dlookup.
        Assert.That(book.Касса1.Text, [Is].EqualTo("Персональная касса"))
        book.Касса.Text = "Касса склада"
        Assert.That(book.Касса1.Text, [Is].EqualTo("Касса склада"))
        Click(book.PageNavigator1, "Save")
        Assert.That(INIT.Dlookup("КАССА названия", "[idКасса]=2")("Касса"), [Is].EqualTo("Касса склада"))

        Dim template = Card(Of formКассовыеПримеры)("Каталог_КассовыеПримеры", 2)
        ' The template card's ШифрАУ is bound to text values such as "Сотрудник" and "Компания",
        ' not to numeric keys.
        Assert.That({template.Описание1.Text, template.ШифрАУ.SelectedValue, template.idТипДок.SelectedValue}, [Is].EqualTo({"Выдача зарплаты", "Сотрудник", -50}))
        template.Описание.Text = "Зарплата за декабрь"
        template.ШифрАУ.SelectedValue = "Компания"
        Click(template.PageNavigator1, "Save")
        ' The stored row is compared as text values. The assertion only asks that both new values
        ' appear somewhere among them.
        Assert.That(INIT.Dlookup("КАССА примеры", "[idПример]=2").ItemArray.Select(Function(v) v.ToString), [Has].Member("Зарплата за декабрь").And.Member("Компания"))
    End Sub

    <Test> Public Sub TopReportButtonOpensTheCashBook()
        Dim frm = Card(Of formКомпании)("Каталог_Компании", 1)
        ' The toolbar's Report item opens the reports window modally. The closing timer therefore
        ' collects it into Dialogs rather than leaving it in OpenForms.
        CType(frm.Controls.OfType(Of ToolStrip).First.Items("Report"), ToolStripButton).PerformClick()
        Assert.That(Dialogs.OfType(Of formОтчеты).Single.MyReportID.Text, [Is].EqualTo("Кассовая книга"))
    End Sub

    <Test> Public Sub FieldsShowCaptionsWatermarksPatternsAndFormats()
        Dim frm = Card(Of formКомпании)("Каталог_Компании")
        ' The caption label is expected to sit one column to the left of the field, in the same
        ' row of the field's TableLayoutPanel.
        Dim captionOf = Function(c As Control) CType(c.Parent, TableLayoutPanel).GetControlFromPosition(CType(c.Parent, TableLayoutPanel).GetColumn(c) - 1, CType(c.Parent, TableLayoutPanel).GetRow(c)).Text
        Assert.That({captionOf(frm.Email), captionOf(frm.idФирмаСтрана)}, [Is].EqualTo({frm.Email.My_Caption, "Страна:"}))
        ' The watermark is a Label inside the field. It shows while the field is empty and hides
        ' once text is typed; the field's own Text stays empty meanwhile.
        Dim mark = frm.Email.Controls.OfType(Of Label).Single
        frm.Email.Text = ""
        Assert.That({mark.Visible, mark.Text, frm.Email.Text}, [Is].EqualTo({True, "email@test.ru", ""}))
        frm.Email.Text = "не почта"
        Assert.That(mark.Visible, [Is].False)
        ' Text that does not match the e-mail pattern turns red on leaving the field, and a
        ' matching address clears the red.
        Leave(frm.Email)
        Assert.That(frm.Email.ForeColor, [Is].EqualTo(Color.Red))
        frm.Email.Text = "ivan@test.ru"
        Leave(frm.Email)
        Assert.That(frm.Email.ForeColor, [Is].Not.EqualTo(Color.Red))
        frm.КПП.Text = "abc"
        Leave(frm.КПП)
        Assert.That(frm.КПП.ForeColor, [Is].Not.EqualTo(Color.Red), "a box with no pattern checks nothing")

        Dim doc = Card(Of formКассовыеДокументы)("Каталог_КассовыеДокументы")
        ' On leaving the field, 1234,5 is rewritten with two decimals and a no-break space (ChrW
        ' 160) as the group separator, giving "1 234,50".
        doc.Сумма.Text = "1234,5"
        Leave(doc.Сумма)
        Assert.That({doc.Сумма.Text, doc.Сумма.ForeColor = Color.Red}, [Is].EqualTo({"1" & ChrW(160) & "234,50", False}))
        ' Seventeen digits exceed the sixteen the sum field accepts, so it turns red instead of
        ' being reformatted.
        doc.Сумма.Text = "12345678901234567"
        Leave(doc.Сумма)
        Assert.That(doc.Сумма.ForeColor, [Is].EqualTo(Color.Red), "more than 16 digits")
    End Sub
End Class
