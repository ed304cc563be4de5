<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formКассовыеДокументы
    Inherits galdelix.Controls.FormDefault

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Sections = New System.Windows.Forms.TableLayoutPanel()
        Me.MyPanelTable7 = New galdelix.Controls.MyPanelTable()
        Me.idТипДок = New galdelix.Controls.MyComboBox()
        Me.idКасса = New galdelix.Controls.MyComboBox()
        Me.idПример = New galdelix.Controls.MyComboBox()
        Me.Вкл = New System.Windows.Forms.CheckBox()
        Me.Сумма = New galdelix.Controls.MyTextbox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.MyPanelTable6 = New galdelix.Controls.MyPanelTable()
        Me.MyPanelTable5 = New galdelix.Controls.MyPanelTable()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Основание = New galdelix.Controls.MyComboBox()
        Me.Приложение = New galdelix.Controls.MyComboBox()
        Me.Бухгалтер = New galdelix.Controls.MyComboBox()
        Me.Кассир = New galdelix.Controls.MyComboBox()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idКонтЛицо = New galdelix.Controls.MyComboBox()
        Me.Назначение = New galdelix.Controls.MyTextbox()
        Me.Паспорт = New galdelix.Controls.MyTextbox()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ШифрАУ = New galdelix.Controls.MyTextbox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Nдок = New galdelix.Controls.MyTextbox()
        Me.Корсчет = New galdelix.Controls.MyTextbox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.НДС = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.СуммаНДС = New System.Windows.Forms.TextBox()
        Me.Дата = New galdelix.Controls.MyDateTimePicker()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.Лист = New galdelix.Controls.MyTextbox()
        Me.idДокумент = New galdelix.Controls.MyTextbox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ButtonDocument = New System.Windows.Forms.Button()
        Me.ButtonBook = New System.Windows.Forms.Button()
        Me.Sections.SuspendLayout()
        Me.MyPanelTable7.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.MyPanelTable6.SuspendLayout()
        Me.MyPanelTable5.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sections
        '
        Me.Sections.AutoSize = True
        Me.Sections.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Sections.ColumnCount = 1
        Me.Sections.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.Controls.Add(Me.MyPanelTable7, 0, 0)
        Me.Sections.Controls.Add(Me.PageNavigator1, 0, 2)
        Me.Sections.Controls.Add(Me.groupTabs, 0, 1)
        Me.Sections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sections.Location = New System.Drawing.Point(0, 0)
        Me.Sections.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Sections.Name = "Sections"
        Me.Sections.RowCount = 3
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.Size = New System.Drawing.Size(914, 598)
        Me.Sections.TabIndex = 1
        '
        'MyPanelTable7
        '
        Me.MyPanelTable7.AutoSize = True
        Me.MyPanelTable7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable7.ColumnCount = 5
        Me.MyPanelTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable7.Controls.Add(Me.idТипДок, 1, 0)
        Me.MyPanelTable7.Controls.Add(Me.idКасса, 1, 1)
        Me.MyPanelTable7.Controls.Add(Me.idПример, 1, 2)
        Me.MyPanelTable7.Controls.Add(Me.Вкл, 4, 0)
        Me.MyPanelTable7.Controls.Add(Me.Сумма, 4, 1)
        Me.MyPanelTable7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable7.Location = New System.Drawing.Point(3, 3)
        Me.MyPanelTable7.My_AutoFormat = False
        Me.MyPanelTable7.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Insert
        Me.MyPanelTable7.My_GroupID = Nothing
        Me.MyPanelTable7.Name = "MyPanelTable7"
        Me.MyPanelTable7.Padding = New System.Windows.Forms.Padding(5)
        Me.MyPanelTable7.RowCount = 4
        Me.MyPanelTable7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable7.Size = New System.Drawing.Size(908, 108)
        Me.MyPanelTable7.TabIndex = 14
        '
        'idТипДок
        '
        Me.idТипДок.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idТипДок.FormattingEnabled = True
        Me.idТипДок.Location = New System.Drawing.Point(137, 8)
        Me.idТипДок.My_Caption = "Тип документа:"
        Me.idТипДок.My_ConnectionID = -1
        Me.idТипДок.My_DataSource = "Combobox_ALL_*"
        Me.idТипДок.My_Fields = Nothing
        Me.idТипДок.My_Filter = ""
        Me.idТипДок.My_IsAddBlankRow = False
        Me.idТипДок.My_IsAutoComplateMode = True
        Me.idТипДок.My_Name = "idТипДок"
        Me.idТипДок.My_SQL = ""
        Me.idТипДок.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.comboBox_CONST_table
        Me.idТипДок.Name = "idТипДок"
        Me.idТипДок.Size = New System.Drawing.Size(499, 25)
        Me.idТипДок.TabIndex = 0
        '
        'idКасса
        '
        Me.idКасса.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idКасса.FormattingEnabled = True
        Me.idКасса.Location = New System.Drawing.Point(137, 39)
        Me.idКасса.My_Caption = "Название кассы:"
        Me.idКасса.My_ConnectionID = -1
        Me.idКасса.My_DataSource = "Combobox_ALL_*"
        Me.idКасса.My_Fields = Nothing
        Me.idКасса.My_Filter = ""
        Me.idКасса.My_IsAddBlankRow = False
        Me.idКасса.My_IsAutoComplateMode = True
        Me.idКасса.My_Name = "idКасса"
        Me.idКасса.My_SQL = ""
        Me.idКасса.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.comboBox_Query
        Me.idКасса.Name = "idКасса"
        Me.idКасса.Size = New System.Drawing.Size(499, 25)
        Me.idКасса.TabIndex = 1
        '
        'idПример
        '
        Me.MyPanelTable7.SetColumnSpan(Me.idПример, 4)
        Me.idПример.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПример.FormattingEnabled = True
        Me.idПример.Location = New System.Drawing.Point(137, 75)
        Me.idПример.My_Caption = "Операция:"
        Me.idПример.My_ConnectionID = -1
        Me.idПример.My_DataSource = "Combobox_ALL_*"
        Me.idПример.My_Fields = Nothing
        Me.idПример.My_Filter = "idТипДок"
        Me.idПример.My_IsAddBlankRow = True
        Me.idПример.My_IsAutoComplateMode = True
        Me.idПример.My_Name = "idПример"
        Me.idПример.My_SQL = ""
        Me.idПример.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.comboBox_Query
        Me.idПример.Name = "idПример"
        Me.idПример.Size = New System.Drawing.Size(763, 25)
        Me.idПример.TabIndex = 2
        '
        'Вкл
        '
        Me.Вкл.Location = New System.Drawing.Point(706, 8)
        Me.Вкл.Name = "Вкл"
        Me.Вкл.Size = New System.Drawing.Size(194, 21)
        Me.Вкл.TabIndex = 6
        Me.Вкл.Text = "Включить в учет"
        Me.Вкл.UseVisualStyleBackColor = True
        '
        'Сумма
        '
        Me.Сумма.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Сумма.ForeColor = System.Drawing.Color.Black
        Me.Сумма.Location = New System.Drawing.Point(706, 39)
        Me.Сумма.My_Caption = "Сумма:"
        Me.Сумма.My_ConnectionID = -1
        Me.Сумма.My_Fields = Nothing
        Me.Сумма.My_Format = "#,0.00"
        Me.Сумма.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Number
        Me.Сумма.My_IsMultiselect = False
        Me.Сумма.My_Name = "Сумма"
        Me.Сумма.My_RegularExpression = "^([0-9-\.\,]{0,16}|([0-9]{0,16}))$"
        Me.Сумма.My_SQL = ""
        Me.Сумма.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Сумма.My_WaterMarkText = ""
        Me.Сумма.Name = "Сумма"
        Me.Сумма.Size = New System.Drawing.Size(194, 30)
        Me.Сумма.TabIndex = 5
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 565)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(906, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 118)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(906, 437)
        Me.groupTabs.TabIndex = 11
        '
        'Характеристики
        '
        Me.Характеристики.AutoScroll = True
        Me.Характеристики.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Характеристики.Controls.Add(Me.MyPanelTable6)
        Me.Характеристики.ForeColor = System.Drawing.Color.Black
        Me.Характеристики.Location = New System.Drawing.Point(4, 26)
        Me.Характеристики.Margin = New System.Windows.Forms.Padding(4)
        Me.Характеристики.Name = "Характеристики"
        Me.Характеристики.Size = New System.Drawing.Size(898, 407)
        Me.Характеристики.TabIndex = 1
        Me.Характеристики.Text = "Параметры"
        Me.Характеристики.Visible = False
        '
        'MyPanelTable6
        '
        Me.MyPanelTable6.AutoSize = True
        Me.MyPanelTable6.ColumnCount = 2
        Me.MyPanelTable6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable6.Controls.Add(Me.MyPanelTable5, 0, 0)
        Me.MyPanelTable6.Controls.Add(Me.MyPanelTable1, 1, 0)
        Me.MyPanelTable6.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.MyPanelTable6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable6.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable6.My_AutoFormat = False
        Me.MyPanelTable6.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Insert
        Me.MyPanelTable6.My_GroupID = Nothing
        Me.MyPanelTable6.Name = "MyPanelTable6"
        Me.MyPanelTable6.RowCount = 3
        Me.MyPanelTable6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable6.Size = New System.Drawing.Size(898, 407)
        Me.MyPanelTable6.TabIndex = 87
        '
        'MyPanelTable5
        '
        Me.MyPanelTable5.AutoSize = True
        Me.MyPanelTable5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable5.ColumnCount = 2
        Me.MyPanelTable5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable5.Controls.Add(Me.Категория, 1, 10)
        Me.MyPanelTable5.Controls.Add(Me.Основание, 1, 5)
        Me.MyPanelTable5.Controls.Add(Me.Приложение, 1, 6)
        Me.MyPanelTable5.Controls.Add(Me.Бухгалтер, 1, 8)
        Me.MyPanelTable5.Controls.Add(Me.Кассир, 1, 9)
        Me.MyPanelTable5.Controls.Add(Me.idФирма, 1, 1)
        Me.MyPanelTable5.Controls.Add(Me.idКонтЛицо, 1, 2)
        Me.MyPanelTable5.Controls.Add(Me.Назначение, 1, 3)
        Me.MyPanelTable5.Controls.Add(Me.Паспорт, 1, 4)
        Me.MyPanelTable5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable5.Location = New System.Drawing.Point(3, 3)
        Me.MyPanelTable5.My_AutoFormat = False
        Me.MyPanelTable5.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Insert
        Me.MyPanelTable5.My_GroupID = Nothing
        Me.MyPanelTable5.Name = "MyPanelTable5"
        Me.MyPanelTable5.RowCount = 13
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable5.Size = New System.Drawing.Size(595, 316)
        Me.MyPanelTable5.TabIndex = 14
        '
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Items.AddRange(New Object() {"Новый", "Закрыт", "Контроль"})
        Me.Категория.Location = New System.Drawing.Point(136, 288)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_IsAddBlankRow = True
        Me.Категория.My_IsAutoComplateMode = True
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ComboBox_Const_Array
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(456, 25)
        Me.Категория.TabIndex = 17
        '
        'Основание
        '
        Me.Основание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Основание.FormattingEnabled = True
        Me.Основание.Location = New System.Drawing.Point(136, 164)
        Me.Основание.My_Caption = "Основание:"
        Me.Основание.My_ConnectionID = -1
        Me.Основание.My_DataSource = "Combobox_ALL_*"
        Me.Основание.My_Fields = Nothing
        Me.Основание.My_Filter = "idТипДок"
        Me.Основание.My_IsAddBlankRow = False
        Me.Основание.My_IsAutoComplateMode = True
        Me.Основание.My_Name = "Основание"
        Me.Основание.My_SQL = ""
        Me.Основание.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ComboBox_Const_Array
        Me.Основание.Name = "Основание"
        Me.Основание.Size = New System.Drawing.Size(456, 25)
        Me.Основание.TabIndex = 12
        '
        'Приложение
        '
        Me.Приложение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Приложение.FormattingEnabled = True
        Me.Приложение.Location = New System.Drawing.Point(136, 195)
        Me.Приложение.My_Caption = "Приложение:"
        Me.Приложение.My_ConnectionID = -1
        Me.Приложение.My_DataSource = "Combobox_ALL_*"
        Me.Приложение.My_Fields = Nothing
        Me.Приложение.My_Filter = "idТипДок"
        Me.Приложение.My_IsAddBlankRow = True
        Me.Приложение.My_IsAutoComplateMode = True
        Me.Приложение.My_Name = "Приложение"
        Me.Приложение.My_SQL = ""
        Me.Приложение.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ComboBox_Const_Array
        Me.Приложение.Name = "Приложение"
        Me.Приложение.Size = New System.Drawing.Size(456, 25)
        Me.Приложение.TabIndex = 13
        '
        'Бухгалтер
        '
        Me.Бухгалтер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Бухгалтер.FormattingEnabled = True
        Me.Бухгалтер.Location = New System.Drawing.Point(136, 226)
        Me.Бухгалтер.My_Caption = "Бухгалтер:"
        Me.Бухгалтер.My_ConnectionID = -1
        Me.Бухгалтер.My_DataSource = "Combobox_ALL_*"
        Me.Бухгалтер.My_Fields = Nothing
        Me.Бухгалтер.My_Filter = ""
        Me.Бухгалтер.My_IsAddBlankRow = False
        Me.Бухгалтер.My_IsAutoComplateMode = True
        Me.Бухгалтер.My_Name = "Бухгалтер"
        Me.Бухгалтер.My_SQL = ""
        Me.Бухгалтер.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ComboBox_Const_Array
        Me.Бухгалтер.Name = "Бухгалтер"
        Me.Бухгалтер.Size = New System.Drawing.Size(456, 25)
        Me.Бухгалтер.TabIndex = 15
        '
        'Кассир
        '
        Me.Кассир.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Кассир.FormattingEnabled = True
        Me.Кассир.Location = New System.Drawing.Point(136, 257)
        Me.Кассир.My_Caption = "Кассир:"
        Me.Кассир.My_ConnectionID = -1
        Me.Кассир.My_DataSource = "Combobox_ALL_*"
        Me.Кассир.My_Fields = Nothing
        Me.Кассир.My_Filter = ""
        Me.Кассир.My_IsAddBlankRow = True
        Me.Кассир.My_IsAutoComplateMode = True
        Me.Кассир.My_Name = "Кассир"
        Me.Кассир.My_SQL = ""
        Me.Кассир.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ComboBox_Const_Array
        Me.Кассир.Name = "Кассир"
        Me.Кассир.Size = New System.Drawing.Size(456, 25)
        Me.Кассир.TabIndex = 16
        '
        'idФирма
        '
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.FormattingEnabled = True
        Me.idФирма.Location = New System.Drawing.Point(136, 3)
        Me.idФирма.My_Caption = "Компания :"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_IsAddBlankRow = True
        Me.idФирма.My_IsAutoComplateMode = True
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.comboBox_Query
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(456, 25)
        Me.idФирма.TabIndex = 9
        '
        'idКонтЛицо
        '
        Me.idКонтЛицо.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idКонтЛицо.FormattingEnabled = True
        Me.idКонтЛицо.Location = New System.Drawing.Point(136, 34)
        Me.idКонтЛицо.My_Caption = "Контактное лицо:"
        Me.idКонтЛицо.My_ConnectionID = -1
        Me.idКонтЛицо.My_DataSource = "Combobox_ALL_*"
        Me.idКонтЛицо.My_Fields = Nothing
        Me.idКонтЛицо.My_Filter = "idФирма"
        Me.idКонтЛицо.My_IsAddBlankRow = True
        Me.idКонтЛицо.My_IsAutoComplateMode = True
        Me.idКонтЛицо.My_Name = "idКонтЛицо"
        Me.idКонтЛицо.My_SQL = ""
        Me.idКонтЛицо.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.comboBox_Query
        Me.idКонтЛицо.Name = "idКонтЛицо"
        Me.idКонтЛицо.Size = New System.Drawing.Size(456, 25)
        Me.idКонтЛицо.TabIndex = 10
        '
        'Назначение
        '
        Me.Назначение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Назначение.ForeColor = System.Drawing.Color.Black
        Me.Назначение.Location = New System.Drawing.Point(136, 65)
        Me.Назначение.Multiline = True
        Me.Назначение.My_Caption = "Назначение:"
        Me.Назначение.My_ConnectionID = -1
        Me.Назначение.My_Fields = Nothing
        Me.Назначение.My_Format = Nothing
        Me.Назначение.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Назначение.My_IsMultiselect = False
        Me.Назначение.My_Name = "Назначение"
        Me.Назначение.My_RegularExpression = ""
        Me.Назначение.My_SQL = ""
        Me.Назначение.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Назначение.My_WaterMarkText = ""
        Me.Назначение.Name = "Назначение"
        Me.Назначение.Size = New System.Drawing.Size(456, 62)
        Me.Назначение.TabIndex = 11
        '
        'Паспорт
        '
        Me.Паспорт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Паспорт.ForeColor = System.Drawing.Color.Black
        Me.Паспорт.Location = New System.Drawing.Point(136, 133)
        Me.Паспорт.My_Caption = "По документу:"
        Me.Паспорт.My_ConnectionID = -1
        Me.Паспорт.My_Fields = Nothing
        Me.Паспорт.My_Format = Nothing
        Me.Паспорт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Паспорт.My_IsMultiselect = False
        Me.Паспорт.My_Name = "Паспорт"
        Me.Паспорт.My_RegularExpression = ""
        Me.Паспорт.My_SQL = ""
        Me.Паспорт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Паспорт.My_WaterMarkText = ""
        Me.Паспорт.Name = "Паспорт"
        Me.Паспорт.Size = New System.Drawing.Size(456, 25)
        Me.Паспорт.TabIndex = 126
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.AutoSize = True
        Me.MyPanelTable1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MyPanelTable1.ColumnCount = 2
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Controls.Add(Me.Label2, 0, 8)
        Me.MyPanelTable1.Controls.Add(Me.ШифрАУ, 1, 5)
        Me.MyPanelTable1.Controls.Add(Me.Label1, 0, 2)
        Me.MyPanelTable1.Controls.Add(Me.Nдок, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.Корсчет, 1, 4)
        Me.MyPanelTable1.Controls.Add(Me.FlowLayoutPanel1, 1, 8)
        Me.MyPanelTable1.Controls.Add(Me.Дата, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 1, 6)
        Me.MyPanelTable1.Controls.Add(Me.Лист, 1, 7)
        Me.MyPanelTable1.Controls.Add(Me.idДокумент, 1, 9)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(604, 3)
        Me.MyPanelTable1.My_AutoFormat = True
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Insert
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 13
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.Size = New System.Drawing.Size(291, 316)
        Me.MyPanelTable1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 180)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 37)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "НДС%:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ШифрАУ
        '
        Me.ШифрАУ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ШифрАУ.ForeColor = System.Drawing.Color.Black
        Me.ШифрАУ.Location = New System.Drawing.Point(94, 93)
        Me.ШифрАУ.My_Caption = "Шифр АУ:"
        Me.ШифрАУ.My_ConnectionID = -1
        Me.ШифрАУ.My_Fields = Nothing
        Me.ШифрАУ.My_Format = Nothing
        Me.ШифрАУ.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.ШифрАУ.My_IsMultiselect = False
        Me.ШифрАУ.My_Name = "ШифрАУ"
        Me.ШифрАУ.My_RegularExpression = ""
        Me.ШифрАУ.My_SQL = ""
        Me.ШифрАУ.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ШифрАУ.My_WaterMarkText = ""
        Me.ШифрАУ.Name = "ШифрАУ"
        Me.ШифрАУ.Size = New System.Drawing.Size(194, 25)
        Me.ШифрАУ.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 31)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Дата:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Nдок
        '
        Me.Nдок.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Nдок.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.Nдок.ForeColor = System.Drawing.Color.Black
        Me.Nдок.Location = New System.Drawing.Point(94, 3)
        Me.Nдок.My_Caption = "Номер:"
        Me.Nдок.My_ConnectionID = -1
        Me.Nдок.My_Fields = Nothing
        Me.Nдок.My_Format = Nothing
        Me.Nдок.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Nдок.My_IsMultiselect = False
        Me.Nдок.My_Name = "Nдок"
        Me.Nдок.My_RegularExpression = ""
        Me.Nдок.My_SQL = ""
        Me.Nдок.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Nдок.My_WaterMarkText = ""
        Me.Nдок.Name = "Nдок"
        Me.Nдок.Size = New System.Drawing.Size(194, 22)
        Me.Nдок.TabIndex = 3
        '
        'Корсчет
        '
        Me.Корсчет.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Корсчет.ForeColor = System.Drawing.Color.Black
        Me.Корсчет.Location = New System.Drawing.Point(94, 62)
        Me.Корсчет.My_Caption = "Корсчет:"
        Me.Корсчет.My_ConnectionID = -1
        Me.Корсчет.My_Fields = Nothing
        Me.Корсчет.My_Format = Nothing
        Me.Корсчет.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Корсчет.My_IsMultiselect = False
        Me.Корсчет.My_Name = "Корсчет"
        Me.Корсчет.My_RegularExpression = ""
        Me.Корсчет.My_SQL = ""
        Me.Корсчет.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Корсчет.My_WaterMarkText = ""
        Me.Корсчет.Name = "Корсчет"
        Me.Корсчет.Size = New System.Drawing.Size(194, 25)
        Me.Корсчет.TabIndex = 7
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel1.Controls.Add(Me.НДС)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.СуммаНДС)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(94, 183)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(194, 31)
        Me.FlowLayoutPanel1.TabIndex = 11
        '
        'НДС
        '
        Me.НДС.Location = New System.Drawing.Point(3, 3)
        Me.НДС.Name = "НДС"
        Me.НДС.Size = New System.Drawing.Size(36, 25)
        Me.НДС.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(45, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 31)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "НДС:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'СуммаНДС
        '
        Me.СуммаНДС.Dock = System.Windows.Forms.DockStyle.Fill
        Me.СуммаНДС.Location = New System.Drawing.Point(94, 3)
        Me.СуммаНДС.Name = "СуммаНДС"
        Me.СуммаНДС.Size = New System.Drawing.Size(97, 25)
        Me.СуммаНДС.TabIndex = 1
        '
        'Дата
        '
        Me.Дата.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Дата.Location = New System.Drawing.Point(94, 31)
        Me.Дата.Name = "Дата"
        Me.Дата.Size = New System.Drawing.Size(194, 25)
        Me.Дата.TabIndex = 4
        Me.Дата.Value = New Date(2015, 2, 13, 16, 10, 25, 523)
        '
        'Пункт
        '
        Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Пункт.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(94, 124)
        Me.Пункт.My_Caption = "Пункт:"
        Me.Пункт.My_ConnectionID = -1
        Me.Пункт.My_Fields = Nothing
        Me.Пункт.My_Format = Nothing
        Me.Пункт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Пункт.My_IsMultiselect = False
        Me.Пункт.My_Name = "Пункт"
        Me.Пункт.My_RegularExpression = ""
        Me.Пункт.My_SQL = ""
        Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Пункт.My_WaterMarkText = ""
        Me.Пункт.Name = "Пункт"
        Me.Пункт.Size = New System.Drawing.Size(194, 22)
        Me.Пункт.TabIndex = 19
        '
        'Лист
        '
        Me.Лист.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Лист.ForeColor = System.Drawing.Color.Black
        Me.Лист.Location = New System.Drawing.Point(94, 152)
        Me.Лист.My_Caption = "Лист книги:"
        Me.Лист.My_ConnectionID = -1
        Me.Лист.My_Fields = Nothing
        Me.Лист.My_Format = Nothing
        Me.Лист.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Лист.My_IsMultiselect = False
        Me.Лист.My_Name = "Лист"
        Me.Лист.My_RegularExpression = ""
        Me.Лист.My_SQL = ""
        Me.Лист.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Лист.My_WaterMarkText = ""
        Me.Лист.Name = "Лист"
        Me.Лист.Size = New System.Drawing.Size(194, 25)
        Me.Лист.TabIndex = 85
        '
        'idДокумент
        '
        Me.idДокумент.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.idДокумент.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idДокумент.ForeColor = System.Drawing.Color.Black
        Me.idДокумент.Location = New System.Drawing.Point(94, 220)
        Me.idДокумент.My_Caption = "Код:"
        Me.idДокумент.My_ConnectionID = -1
        Me.idДокумент.My_Fields = Nothing
        Me.idДокумент.My_Format = Nothing
        Me.idДокумент.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.idДокумент.My_IsMultiselect = False
        Me.idДокумент.My_Name = "idДокумент"
        Me.idДокумент.My_RegularExpression = ""
        Me.idДокумент.My_SQL = ""
        Me.idДокумент.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idДокумент.My_WaterMarkText = ""
        Me.idДокумент.Name = "idДокумент"
        Me.idДокумент.ReadOnly = True
        Me.idДокумент.Size = New System.Drawing.Size(194, 25)
        Me.idДокумент.TabIndex = 159
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoSize = True
        Me.FlowLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable6.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.ButtonDocument)
        Me.FlowLayoutPanel2.Controls.Add(Me.ButtonBook)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 354)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(892, 50)
        Me.FlowLayoutPanel2.TabIndex = 15
        '
        'ButtonDocument
        '
        Me.ButtonDocument.AutoSize = True
        Me.ButtonDocument.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDocument.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonDocument.Location = New System.Drawing.Point(701, 3)
        Me.ButtonDocument.Name = "ButtonDocument"
        Me.ButtonDocument.Size = New System.Drawing.Size(188, 44)
        Me.ButtonDocument.TabIndex = 15
        Me.ButtonDocument.Text = "Приходный ордер"
        Me.ButtonDocument.UseVisualStyleBackColor = True
        '
        'ButtonBook
        '
        Me.ButtonBook.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonBook.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBook.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonBook.Location = New System.Drawing.Point(522, 3)
        Me.ButtonBook.Name = "ButtonBook"
        Me.ButtonBook.Size = New System.Drawing.Size(173, 44)
        Me.ButtonBook.TabIndex = 15
        Me.ButtonBook.Text = "Кассовая книга"
        Me.ButtonBook.UseVisualStyleBackColor = True
        '
        'formКассовыеДокументы
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(914, 598)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formКассовыеДокументы"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Кассовые документы"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.MyPanelTable7.ResumeLayout(False)
        Me.MyPanelTable7.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.MyPanelTable6.ResumeLayout(False)
        Me.MyPanelTable6.PerformLayout()
        Me.MyPanelTable5.ResumeLayout(False)
        Me.MyPanelTable5.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Дата As galdelix.Controls.MyDateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Nдок As galdelix.Controls.MyTextbox
    Friend WithEvents ШифрАУ As galdelix.Controls.MyTextbox
    Friend WithEvents Лист As galdelix.Controls.MyTextbox
    Friend WithEvents Вкл As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonDocument As System.Windows.Forms.Button
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Сумма As galdelix.Controls.MyTextbox
    Friend WithEvents Корсчет As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable5 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents Основание As galdelix.Controls.MyComboBox
    Friend WithEvents Приложение As galdelix.Controls.MyComboBox
    Friend WithEvents Бухгалтер As galdelix.Controls.MyComboBox
    Friend WithEvents Кассир As galdelix.Controls.MyComboBox
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents idКонтЛицо As galdelix.Controls.MyComboBox
    Friend WithEvents Назначение As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable6 As galdelix.Controls.MyPanelTable
    Friend WithEvents idПример As galdelix.Controls.MyComboBox
    Friend WithEvents MyPanelTable7 As galdelix.Controls.MyPanelTable
    Friend WithEvents idТипДок As galdelix.Controls.MyComboBox
    Friend WithEvents idКасса As galdelix.Controls.MyComboBox
    Friend WithEvents idДокумент As galdelix.Controls.MyTextbox
    Friend WithEvents ButtonBook As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents НДС As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents СуммаНДС As System.Windows.Forms.TextBox
    Friend WithEvents Паспорт As galdelix.Controls.MyTextbox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
End Class
