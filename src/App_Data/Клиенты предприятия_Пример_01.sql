-- The configuration database: connections, the main menu and the reports.
CREATE TABLE [Connections] (ConnectionID INTEGER PRIMARY KEY, ConnectionName VARCHAR(100), ConnectionString VARCHAR(255));
INSERT INTO [Connections] VALUES (1, 'Кассовая книга', 'Provider=Microsoft.Jet.OLEDB.4.0;Data Source="|DataDirectory|\App_Data\Кассовая книга_Пример_01.mdb"');

CREATE TABLE [Menu] (MenuID INTEGER PRIMARY KEY, Caption VARCHAR(100), Tag VARCHAR(50), ArgID VARCHAR(50), FormName VARCHAR(50), CardForm VARCHAR(50), TableName VARCHAR(50), KeyField VARCHAR(50), ConnectionID INTEGER);
INSERT INTO [Menu] VALUES (1, 'Кассовые документы', 'Каталог_КассовыеДокументы', '', 'FormКаталог', 'formКассовыеДокументы', 'КАССА список', 'idДокумент', -1);
INSERT INTO [Menu] VALUES (2, 'Кассовые книги', 'Каталог_КассовыеКниги', '', 'FormКаталог', 'formКассовыеКниги', 'КАССА названия', 'idКасса', -1);
INSERT INTO [Menu] VALUES (3, 'Примеры операций', 'Каталог_КассовыеПримеры', '', 'FormКаталог', 'formКассовыеПримеры', 'КАССА примеры', 'idПример', -1);
INSERT INTO [Menu] VALUES (4, 'Компании', 'Каталог_Компании', '', 'FormКаталог', 'formКомпании', 'ФИРМЫ', 'idФирма', -1);
INSERT INTO [Menu] VALUES (5, 'Сотрудники', 'Каталог_Сотрудники', '', 'FormКаталог', 'formСотрудники', 'СОТРУДНИКИ', 'idКонтЛицо', -1);
INSERT INTO [Menu] VALUES (6, 'Контактные лица', 'Каталог_Контакты', '', 'FormКаталог', 'formСотрудники', 'СОТРУДНИКИ', 'idКонтЛицо', -1);
INSERT INTO [Menu] VALUES (7, 'Поддержка', 'Каталог_SUPPORT', '', 'FormКаталог', '', 'SUPPORT', 'idSupport', -1);
INSERT INTO [Menu] VALUES (8, 'Отчеты', 'Отчеты', '', 'formОтчеты', '', '', '', -1);
INSERT INTO [Menu] VALUES (9, 'Кассовая книга за все время', 'Reports', '', '', '', '', '', -1);
INSERT INTO [Menu] VALUES (10, 'Синхронизация с Excel', 'Excel', '', '', '', '', '', -1);
INSERT INTO [Menu] VALUES (11, 'Программы', 'MyProgram', '', '', '', '', '', -1);
INSERT INTO [Menu] VALUES (12, 'Скачать Microsoft Access', 'MsProgram', 'Access', '', '', '', '', -1);
INSERT INTO [Menu] VALUES (13, 'Скачать Microsoft SQL Server', 'MsProgram', 'SqlServer', '', '', '', '', -1);

CREATE TABLE [Reports] (ReportID INTEGER PRIMARY KEY, ReportName VARCHAR(100), Application VARCHAR(50), IsOn BIT, FormName VARCHAR(50), ReportTemplate VARCHAR(255), ListQueries TEXT);
INSERT INTO [Reports] VALUES (238, 'Приходный кассовый ордер', 'Ms Word', 1, 'formКассовыеДокументы', 'Приходный кассовый ордер.rtf', '[Отчет_КассовыйОрдер]');
INSERT INTO [Reports] VALUES (239, 'Расходный кассовый ордер', 'Ms Word', 1, 'formКассовыеДокументы', 'Расходный кассовый ордер.rtf', '[Отчет_КассовыйОрдер]');
INSERT INTO [Reports] VALUES (240, 'Кассовая книга', 'Ms Rdlc', 1, 'Catalog', 'galdelix.Кассовая книга.rdlc', 'SELECT * FROM [КАССА список]');
