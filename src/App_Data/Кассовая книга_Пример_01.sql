-- The cash-book database: cash documents, cash desks, operation templates, companies, employees.
CREATE TABLE [КАССА названия] (idКасса INTEGER PRIMARY KEY AUTOINCREMENT, Вкл BIT, Листов INTEGER, Корсчет VARCHAR(10), Касса VARCHAR(50), ПериодУчета VARCHAR(100), Организация VARCHAR(255), Подразделение VARCHAR(255), Руководитель VARCHAR(100), Бухгалтер VARCHAR(100), ГлавныйБухгалтер VARCHAR(100), Кассир VARCHAR(100), ДатаНачала DATETIME, ДатаОкончания DATETIME, Категория VARCHAR(50));
INSERT INTO [КАССА названия] VALUES (1, 1, 0, '50', 'Основная касса', 'За 2026 г.', 'ООО Наша организация', 'Бухгалтерия', 'Сидоров А.В.', 'Петрова А.А.', 'Смирнова Е.В.', 'Иванова И.И.', '2026-01-01 00:00:00', '2026-12-31 00:00:00', NULL);
INSERT INTO [КАССА названия] VALUES (2, 1, 0, '50', 'Персональная касса', 'За 2026 г.', 'ООО Наша организация', 'Склад', 'Сидоров А.В.', 'Козлова Н.П.', 'Смирнова Е.В.', 'Орлова М.С.', '2026-01-01 00:00:00', '2026-12-31 00:00:00', NULL);

CREATE TABLE [КАССА список] (idДокумент INTEGER PRIMARY KEY AUTOINCREMENT, idТипДок INTEGER, NДок INTEGER, Дата DATETIME, Сумма CURRENCY, Корсчет INTEGER, Пункт INTEGER, idКасса INTEGER, ВходящееСальдо CURRENCY, Вкл BIT, Лист SMALLINT,
  idПример INTEGER, Категория VARCHAR(50), Основание VARCHAR(30), Приложение VARCHAR(30), Бухгалтер VARCHAR(100), Кассир VARCHAR(100), idФирма INTEGER, idКонтЛицо INTEGER, Назначение VARCHAR(50), Паспорт VARCHAR(100), ШифрАУ INTEGER, НДС CURRENCY, СуммаНДС CURRENCY);
INSERT INTO [КАССА список] (idТипДок, NДок, Дата, Сумма, Корсчет, Пункт, idКасса, Вкл, idПример, Основание, Приложение, Бухгалтер, Кассир, idФирма, idКонтЛицо, Назначение, Паспорт, ШифрАУ, НДС, СуммаНДС) VALUES
 (50, 1, '2026-12-01 00:00:00', 10000, 51, 1, 1, 1, 1, 'Выписка из банка', 'Чек', 'Петрова А.А.', 'Иванова И.И.', 1, NULL, 'ООО Наша организация', NULL, 1, 0, 0),
 (-50, 2, '2026-12-01 00:00:00', 2500, 70, 2, 1, 1, 2, 'Зарплата', 'Ведомость', 'Петрова А.А.', 'Иванова И.И.', 1, 1, 'Смирнов Петр', '4510 123456', 1, 0, 0),
 (50, 3, '2026-12-02 00:00:00', 1234.56, 62, 1, 1, 1, 3, 'Оплата по счету', 'Счет', 'Петрова А.А.', 'Иванова И.И.', 2, 3, 'ЗАО Ромашка', NULL, 2, 20, 246.91),
 (-50, 4, '2026-12-03 00:00:00', 300, 71, 1, 1, 1, 4, 'Авансовый отчет', 'Отчет', 'Петрова А.А.', 'Иванова И.И.', 1, 2, 'Кузнецова Анна', '4511 654321', 2, 0, 0),
 (50, 5, '2026-12-03 00:00:00', 5000, 51, 1, 2, 1, 1, 'Выписка из банка', 'Чек', 'Козлова Н.П.', 'Орлова М.С.', 1, NULL, 'ООО Наша организация', NULL, 1, 0, 0),
 (-50, 6, '2026-12-04 00:00:00', 700, 71, 2, 2, 1, 4, 'Авансовый отчет', 'Отчет', 'Козлова Н.П.', 'Орлова М.С.', 1, 1, 'Смирнов Петр', '4510 123456', 1, 0, 0),
 (50, 7, '2026-12-04 00:00:00', 150, 62, 2, 1, 0, 3, 'Оплата по счету', 'Счет', 'Петрова А.А.', 'Иванова И.И.', 3, NULL, 'ИП Васильев', NULL, 3, 0, 0),
 (50, 8, '2026-12-05 00:00:00', 2000, 62, 1, 1, 1, 3, 'Оплата по счету', 'Счет', 'Петрова А.А.', 'Иванова И.И.', 2, 3, 'ЗАО Ромашка', NULL, 2, 20, 400);

CREATE TABLE [КАССА примеры] (idПример INTEGER PRIMARY KEY AUTOINCREMENT, Документ VARCHAR(100), Описание VARCHAR(255), Сумма CURRENCY, Группа VARCHAR(50), Вкл BIT, СчетКредит VARCHAR(10), СчетДебет VARCHAR(10), idТипДок INTEGER, ШифрАУ VARCHAR(20), Категория VARCHAR(50));
INSERT INTO [КАССА примеры] VALUES (1, 'Выписка из банка', 'Приход денег из банка', 0, 'Банк', 1, '51', '50', 50, 'Компания', NULL),
 (2, 'Ведомость', 'Выдача зарплаты', 0, 'Зарплата', 1, '50', '70', -50, 'Сотрудник', NULL),
 (3, 'Счет', 'Оплата от покупателя', 0, 'Продажи', 1, '62', '50', 50, 'Компания', NULL),
 (4, 'Авансовый отчет', 'Выдача под отчет', 0, 'Подотчет', 1, '50', '71', -50, 'Сотрудник', NULL);

CREATE TABLE [ФИРМЫ] (idФирма INTEGER PRIMARY KEY AUTOINCREMENT, Фирма VARCHAR(255), КраткоеНазвание VARCHAR(100), ЮрНазвание VARCHAR(255), Комментарий TEXT, WebСайт VARCHAR(255), Email VARCHAR(100), КПП VARCHAR(20), Факс VARCHAR(50), ИНН VARCHAR(20), Телефон VARCHAR(50), АдресФакт VARCHAR(255), Номер VARCHAR(20), СтавкаНДС DOUBLE,
  idРуководитель INTEGER, idФирмаСтатус INTEGER, idФирмаГород INTEGER, idФирмаСтрана INTEGER, idГлБухгалтер INTEGER, idФирмаПрофиль INTEGER, idФирмаParent INTEGER, Категория VARCHAR(50), idКассир INTEGER, Вкл BIT);
INSERT INTO [ФИРМЫ] VALUES (1, 'ООО Наша организация', 'Наша', 'Общество с ограниченной ответственностью "Наша организация"', NULL, 'http://www.test.ru', 'email@test.ru', '770101001', NULL, '7701234567', '+7(499)123-14-56', '111250, Москва, ул. Новая, дом 15, офис 24', '1', 20, 1, 1, 1, 164, 2, 1, NULL, NULL, 4, 1),
 (2, 'ЗАО Ромашка', 'Ромашка', 'Закрытое акционерное общество "Ромашка"', NULL, NULL, 'info@romashka.ru', NULL, NULL, '7801234567', '+7(812)555-00-11', NULL, '2', 20, 3, 1, 2, 164, NULL, 2, NULL, NULL, NULL, 1),
 (3, 'ИП Васильев', 'Васильев', NULL, NULL, NULL, NULL, NULL, NULL, '500100732259', NULL, NULL, '3', 0, NULL, 2, 1, 164, NULL, 2, NULL, NULL, NULL, 1);

CREATE TABLE [СОТРУДНИКИ] (idКонтЛицо INTEGER PRIMARY KEY AUTOINCREMENT, idФирма INTEGER, Номер VARCHAR(20), idСотрудникСтатус INTEGER, Описание TEXT, Категория VARCHAR(50), Имя VARCHAR(50), Фамилия VARCHAR(50), Отчество VARCHAR(50), idДолжность INTEGER, ТелефонРаб VARCHAR(50), Адрес VARCHAR(255), Email VARCHAR(100), Примечание TEXT,
  псНомер VARCHAR(20), псДата DATETIME, псВыдан VARCHAR(255), ДатаРождения DATETIME, ТелефонМоб VARCHAR(50), ТелефонДом VARCHAR(50), idОтдел INTEGER, ФИО VARCHAR(150));
INSERT INTO [СОТРУДНИКИ] VALUES (1, 1, '101', 1, NULL, NULL, 'Петр', 'Смирнов', 'Ильич', 1, '+7(499)123-14-57', NULL, 'smirnov@test.ru', NULL, '4510 123456', '2010-05-20 00:00:00', 'ОВД Тверской', '1980-03-02 00:00:00', NULL, NULL, 1, 'Смирнов Петр'),
 (2, 1, '102', 1, NULL, NULL, 'Анна', 'Кузнецова', 'Сергеевна', 2, '+7(499)123-14-58', NULL, NULL, NULL, '4511 654321', '2012-07-11 00:00:00', 'ОВД Арбат', '1985-09-14 00:00:00', NULL, NULL, 2, 'Кузнецова Анна'),
 (3, 2, '1', 1, NULL, NULL, 'Олег', 'Белов', NULL, 3, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 'Белов Олег'),
 (4, 1, '103', 2, NULL, NULL, 'Мария', 'Орлова', NULL, 4, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 2, 'Орлова Мария');

CREATE TABLE [SUPPORT] (idSupport INTEGER PRIMARY KEY AUTOINCREMENT, Дата DATETIME, Тема VARCHAR(255), StatusID INTEGER);
INSERT INTO [SUPPORT] VALUES (1, '2026-12-01 00:00:00', 'Настроить кассовую книгу', 0), (2, '2026-12-02 00:00:00', 'Проверить шаблоны ордеров', 1), (3, '2026-12-03 00:00:00', 'Перенести старые документы', 2);

CREATE VIEW [КАССАлисты] AS SELECT date(Дата) AS Дата, Count(*) AS Кол_во FROM [КАССА список] GROUP BY date(Дата) ORDER BY date(Дата);
CREATE VIEW [Отчет_КассоваяКнига_qry] AS SELECT idДокумент, NДок AS Nдок, Дата, Лист, Корсчет, ШифрАУ, Назначение, Основание, Приложение,
  CASE WHEN idТипДок > 0 THEN Сумма END AS Приход, CASE WHEN idТипДок < 0 THEN Сумма END AS Расход FROM [КАССА список] WHERE Вкл ORDER BY Дата, idДокумент;
CREATE VIEW [Отчет_КассовыйОрдер] AS SELECT d.idДокумент, d.NДок AS Nдок, d.Дата, d.Дата AS ДатаПропись, d.Сумма, d.Сумма AS СуммаПрописью, d.НДС, d.СуммаНДС,
  d.Назначение, d.Основание, d.Приложение, d.Паспорт, d.Кассир, d.Бухгалтер, d.Корсчет, d.ШифрАУ, k.Организация, k.ГлавныйБухгалтер
  FROM [КАССА список] d LEFT JOIN [КАССА названия] k ON k.idКасса = d.idКасса;

CREATE VIEW [Combobox_ALL_idТипДок] AS SELECT 50 AS idТипДок, 'Приходный кассовый ордер' AS ТипДок UNION ALL SELECT -50, 'Расходный кассовый ордер';
CREATE VIEW [Combobox_ALL_ШифрАУ] AS SELECT 'Сотрудник' AS ШифрАУ UNION ALL SELECT 'Компания';
CREATE VIEW [Combobox_ALL_idКасса] AS SELECT idКасса, Касса FROM [КАССА названия];
CREATE VIEW [Combobox_ALL_idПример] AS SELECT idПример, Описание, idТипДок FROM [КАССА примеры] WHERE Вкл;
CREATE VIEW [Combobox_ALL_Основание] AS SELECT DISTINCT Документ AS Основание, idТипДок FROM [КАССА примеры];
CREATE VIEW [Combobox_ALL_Приложение] AS SELECT 'Чек' AS Приложение, 50 AS idТипДок UNION ALL SELECT 'Счет', 50 UNION ALL SELECT 'Ведомость', -50 UNION ALL SELECT 'Отчет', -50;
CREATE VIEW [Combobox_ALL_Кассир] AS SELECT DISTINCT Кассир FROM [КАССА названия];
CREATE VIEW [Combobox_ALL_Бухгалтер] AS SELECT DISTINCT Бухгалтер FROM [КАССА названия];
CREATE VIEW [Combobox_ALL_idФирма] AS SELECT idФирма, Фирма FROM [ФИРМЫ] ORDER BY Фирма;
CREATE VIEW [Combobox_ALL_idФирмаParent] AS SELECT idФирма AS idФирмаParent, Фирма FROM [ФИРМЫ] ORDER BY Фирма;
CREATE VIEW [Combobox_ALL_idКонтЛицо] AS SELECT idКонтЛицо, ФИО, idФирма FROM [СОТРУДНИКИ] ORDER BY ФИО;
CREATE VIEW [Combobox_ALL_idКассир] AS SELECT idКонтЛицо AS idКассир, ФИО FROM [СОТРУДНИКИ] ORDER BY ФИО;
CREATE VIEW [Combobox_ALL_idФирмаСтрана] AS SELECT 164 AS idФирмаСтрана, 'Россия' AS Страна UNION ALL SELECT 21, 'Беларусь' UNION ALL SELECT 77, 'Казахстан';
CREATE VIEW [Combobox_ALL_idФирмаГород] AS SELECT 1 AS idФирмаГород, 'Москва' AS Город, 164 AS idСтрана UNION ALL SELECT 2, 'Санкт-Петербург', 164 UNION ALL SELECT 3, 'Минск', 21;
CREATE VIEW [Combobox_ALL_idФирмаПрофиль] AS SELECT 1 AS idФирмаПрофиль, 'Клиент' AS Профиль UNION ALL SELECT 2, 'Поставщик' UNION ALL SELECT 3, 'Партнер';
CREATE VIEW [Combobox_ALL_idФирмаСтатус] AS SELECT 1 AS idФирмаСтатус, 'Работает' AS Статус UNION ALL SELECT 2, 'Закрыта';
CREATE VIEW [Combobox_ALL_idСотрудникСтатус] AS SELECT 1 AS idСотрудникСтатус, 'Работает' AS Статус UNION ALL SELECT 2, 'Уволен';
CREATE VIEW [Combobox_ALL_idДолжность] AS SELECT 1 AS idДолжность, 'Менеджер' AS Должность UNION ALL SELECT 2, 'Бухгалтер' UNION ALL SELECT 3, 'Директор' UNION ALL SELECT 4, 'Кассир';
CREATE VIEW [Combobox_ALL_idОтдел] AS SELECT 1 AS idОтдел, 'Отдел продаж' AS Отдел UNION ALL SELECT 2, 'Бухгалтерия';
