<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formСотрудники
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
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New galdelix.Controls.MyPanelTable()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idДолжность = New galdelix.Controls.MyComboBox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Имя = New galdelix.Controls.MyTextbox()
        Me.Фамилия = New galdelix.Controls.MyTextbox()
        Me.Отчество = New galdelix.Controls.MyTextbox()
        Me.idОтдел = New galdelix.Controls.MyComboBox()
        Me.Адрес = New galdelix.Controls.MyTextbox()
        Me.Примечание = New galdelix.Controls.MyTextbox()
        Me.псНомер = New galdelix.Controls.MyTextbox()
        Me.псДата = New galdelix.Controls.MyDateTimePicker()
        Me.LabelДатаПаспорта = New System.Windows.Forms.Label()
        Me.псВыдан = New galdelix.Controls.MyTextbox()
        Me.ДатаРождения = New galdelix.Controls.MyDateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Email = New galdelix.Controls.MyTextbox()
        Me.ТелефонДом = New galdelix.Controls.MyTextbox()
        Me.ТелефонМоб = New galdelix.Controls.MyTextbox()
        Me.ТелефонРаб = New galdelix.Controls.MyTextbox()
        Me.idСотрудникСтатус = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ФИО = New galdelix.Controls.MyTextbox()
        Me.idКонтЛицо = New galdelix.Controls.MyTextbox()
        Me.Sections.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sections
        '
        Me.Sections.ColumnCount = 1
        Me.Sections.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.Controls.Add(Me.PageNavigator1, 0, 2)
        Me.Sections.Controls.Add(Me.groupTabs, 0, 1)
        Me.Sections.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.Sections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sections.Location = New System.Drawing.Point(0, 0)
        Me.Sections.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Sections.Name = "Sections"
        Me.Sections.RowCount = 3
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.Size = New System.Drawing.Size(890, 587)
        Me.Sections.TabIndex = 1
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 554)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(882, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 54)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(882, 490)
        Me.groupTabs.TabIndex = 11
        '
        'Характеристики
        '
        Me.Характеристики.AutoScroll = True
        Me.Характеристики.Controls.Add(Me.TableLayoutPanel1)
        Me.Характеристики.Controls.Add(Me.Описание)
        Me.Характеристики.ForeColor = System.Drawing.Color.Black
        Me.Характеристики.Location = New System.Drawing.Point(4, 26)
        Me.Характеристики.Margin = New System.Windows.Forms.Padding(4)
        Me.Характеристики.Name = "Характеристики"
        Me.Характеристики.Size = New System.Drawing.Size(874, 460)
        Me.Характеристики.TabIndex = 1
        Me.Характеристики.Text = "Характеристики"
        Me.Характеристики.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.idФирма, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.idДолжность, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Категория, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Имя, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Фамилия, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Отчество, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.idОтдел, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Адрес, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Примечание, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.псНомер, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.псДата, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelДатаПаспорта, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.псВыдан, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.ДатаРождения, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Email, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ТелефонДом, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ТелефонМоб, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ТелефонРаб, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.idСотрудникСтатус, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Номер, 3, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.My_AutoFormat = False
        Me.TableLayoutPanel1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.None
        Me.TableLayoutPanel1.My_GroupID = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 13
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(874, 460)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(132, 3)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_IsAddBlankRow = True
        Me.idФирма.My_IsAutoComplateMode = True
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.None
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(414, 25)
        Me.idФирма.TabIndex = 1
        '
        'idДолжность
        '
        Me.idДолжность.BackColor = System.Drawing.Color.White
        Me.idДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idДолжность.ForeColor = System.Drawing.Color.Black
        Me.idДолжность.Location = New System.Drawing.Point(132, 34)
        Me.idДолжность.My_Caption = "Должность:"
        Me.idДолжность.My_ConnectionID = -1
        Me.idДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idДолжность.My_Fields = Nothing
        Me.idДолжность.My_Filter = ""
        Me.idДолжность.My_IsAddBlankRow = True
        Me.idДолжность.My_IsAutoComplateMode = True
        Me.idДолжность.My_Name = "idДолжность"
        Me.idДолжность.My_SQL = ""
        Me.idДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.My_Должность
        Me.idДолжность.Name = "idДолжность"
        Me.idДолжность.Size = New System.Drawing.Size(414, 25)
        Me.idДолжность.TabIndex = 2
        '
        'Категория
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Категория, 3)
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(132, 376)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_IsAddBlankRow = True
        Me.Категория.My_IsAutoComplateMode = True
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.None
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(739, 25)
        Me.Категория.TabIndex = 3
        '
        'Имя
        '
        Me.Имя.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Имя.ForeColor = System.Drawing.Color.Black
        Me.Имя.Location = New System.Drawing.Point(132, 127)
        Me.Имя.My_Caption = "Имя:"
        Me.Имя.My_ConnectionID = -1
        Me.Имя.My_Fields = Nothing
        Me.Имя.My_Format = Nothing
        Me.Имя.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Имя.My_IsMultiselect = False
        Me.Имя.My_Name = "Имя"
        Me.Имя.My_RegularExpression = ""
        Me.Имя.My_SQL = ""
        Me.Имя.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Имя.My_WaterMarkText = ""
        Me.Имя.Name = "Имя"
        Me.Имя.Size = New System.Drawing.Size(414, 25)
        Me.Имя.TabIndex = 8
        '
        'Фамилия
        '
        Me.Фамилия.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Фамилия.ForeColor = System.Drawing.Color.Black
        Me.Фамилия.Location = New System.Drawing.Point(132, 96)
        Me.Фамилия.My_Caption = "Фамилия:"
        Me.Фамилия.My_ConnectionID = -1
        Me.Фамилия.My_Fields = Nothing
        Me.Фамилия.My_Format = Nothing
        Me.Фамилия.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Фамилия.My_IsMultiselect = False
        Me.Фамилия.My_Name = "Фамилия"
        Me.Фамилия.My_RegularExpression = ""
        Me.Фамилия.My_SQL = ""
        Me.Фамилия.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Фамилия.My_WaterMarkText = ""
        Me.Фамилия.Name = "Фамилия"
        Me.Фамилия.Size = New System.Drawing.Size(414, 25)
        Me.Фамилия.TabIndex = 7
        '
        'Отчество
        '
        Me.Отчество.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Отчество.ForeColor = System.Drawing.Color.Black
        Me.Отчество.Location = New System.Drawing.Point(132, 158)
        Me.Отчество.My_Caption = "Отчество:"
        Me.Отчество.My_ConnectionID = -1
        Me.Отчество.My_Fields = Nothing
        Me.Отчество.My_Format = Nothing
        Me.Отчество.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Отчество.My_IsMultiselect = False
        Me.Отчество.My_Name = "Отчество"
        Me.Отчество.My_RegularExpression = ""
        Me.Отчество.My_SQL = ""
        Me.Отчество.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Отчество.My_WaterMarkText = ""
        Me.Отчество.Name = "Отчество"
        Me.Отчество.Size = New System.Drawing.Size(414, 25)
        Me.Отчество.TabIndex = 9
        '
        'idОтдел
        '
        Me.idОтдел.BackColor = System.Drawing.Color.White
        Me.idОтдел.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОтдел.ForeColor = System.Drawing.Color.Black
        Me.idОтдел.Location = New System.Drawing.Point(132, 65)
        Me.idОтдел.My_Caption = "Отдел:"
        Me.idОтдел.My_ConnectionID = -1
        Me.idОтдел.My_DataSource = "Combobox_ALL_*"
        Me.idОтдел.My_Fields = Nothing
        Me.idОтдел.My_Filter = ""
        Me.idОтдел.My_IsAddBlankRow = True
        Me.idОтдел.My_IsAutoComplateMode = True
        Me.idОтдел.My_Name = "idОтдел"
        Me.idОтдел.My_SQL = ""
        Me.idОтдел.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.My_Должность
        Me.idОтдел.Name = "idОтдел"
        Me.idОтдел.Size = New System.Drawing.Size(414, 25)
        Me.idОтдел.TabIndex = 2
        '
        'Адрес
        '
        Me.Адрес.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Адрес.ForeColor = System.Drawing.Color.Black
        Me.Адрес.Location = New System.Drawing.Point(132, 189)
        Me.Адрес.Multiline = True
        Me.Адрес.My_Caption = "Адрес:"
        Me.Адрес.My_ConnectionID = -1
        Me.Адрес.My_Fields = Nothing
        Me.Адрес.My_Format = Nothing
        Me.Адрес.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Адрес.My_IsMultiselect = False
        Me.Адрес.My_Name = "Адрес"
        Me.Адрес.My_RegularExpression = ""
        Me.Адрес.My_SQL = ""
        Me.Адрес.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Адрес.My_WaterMarkText = ""
        Me.Адрес.Name = "Адрес"
        Me.Адрес.Size = New System.Drawing.Size(414, 55)
        Me.Адрес.TabIndex = 11
        '
        'Примечание
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Примечание, 3)
        Me.Примечание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Примечание.ForeColor = System.Drawing.Color.Black
        Me.Примечание.Location = New System.Drawing.Point(132, 250)
        Me.Примечание.Multiline = True
        Me.Примечание.My_Caption = "Примечание:"
        Me.Примечание.My_ConnectionID = -1
        Me.Примечание.My_Fields = Nothing
        Me.Примечание.My_Format = Nothing
        Me.Примечание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Примечание.My_IsMultiselect = False
        Me.Примечание.My_Name = "Примечание"
        Me.Примечание.My_RegularExpression = ""
        Me.Примечание.My_SQL = ""
        Me.Примечание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Примечание.My_WaterMarkText = ""
        Me.Примечание.Name = "Примечание"
        Me.Примечание.Size = New System.Drawing.Size(739, 58)
        Me.Примечание.TabIndex = 13
        '
        'псНомер
        '
        Me.псНомер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.псНомер.ForeColor = System.Drawing.Color.Black
        Me.псНомер.Location = New System.Drawing.Point(132, 314)
        Me.псНомер.My_Caption = "Номер паспорта:"
        Me.псНомер.My_ConnectionID = -1
        Me.псНомер.My_Fields = Nothing
        Me.псНомер.My_Format = Nothing
        Me.псНомер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.псНомер.My_IsMultiselect = False
        Me.псНомер.My_Name = "псНомер"
        Me.псНомер.My_RegularExpression = ""
        Me.псНомер.My_SQL = ""
        Me.псНомер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.псНомер.My_WaterMarkText = ""
        Me.псНомер.Name = "псНомер"
        Me.псНомер.Size = New System.Drawing.Size(414, 25)
        Me.псНомер.TabIndex = 20
        '
        'псДата
        '
        Me.псДата.Dock = System.Windows.Forms.DockStyle.Fill
        Me.псДата.Location = New System.Drawing.Point(677, 314)
        Me.псДата.Name = "псДата"
        Me.псДата.Size = New System.Drawing.Size(194, 25)
        Me.псДата.TabIndex = 22
        Me.псДата.Value = New Date(2015, 4, 5, 17, 49, 38, 556)
        '
        'LabelДатаПаспорта
        '
        Me.LabelДатаПаспорта.AutoSize = True
        Me.LabelДатаПаспорта.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelДатаПаспорта.Location = New System.Drawing.Point(552, 311)
        Me.LabelДатаПаспорта.Name = "LabelДатаПаспорта"
        Me.LabelДатаПаспорта.Size = New System.Drawing.Size(119, 31)
        Me.LabelДатаПаспорта.TabIndex = 23
        Me.LabelДатаПаспорта.Text = "Дата паспорта:"
        Me.LabelДатаПаспорта.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'псВыдан
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.псВыдан, 3)
        Me.псВыдан.Dock = System.Windows.Forms.DockStyle.Fill
        Me.псВыдан.ForeColor = System.Drawing.Color.Black
        Me.псВыдан.Location = New System.Drawing.Point(132, 345)
        Me.псВыдан.My_Caption = "Кем выдан:"
        Me.псВыдан.My_ConnectionID = -1
        Me.псВыдан.My_Fields = Nothing
        Me.псВыдан.My_Format = Nothing
        Me.псВыдан.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.псВыдан.My_IsMultiselect = False
        Me.псВыдан.My_Name = "псВыдан"
        Me.псВыдан.My_RegularExpression = ""
        Me.псВыдан.My_SQL = ""
        Me.псВыдан.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.псВыдан.My_WaterMarkText = ""
        Me.псВыдан.Name = "псВыдан"
        Me.псВыдан.Size = New System.Drawing.Size(739, 25)
        Me.псВыдан.TabIndex = 20
        '
        'ДатаРождения
        '
        Me.ДатаРождения.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ДатаРождения.Location = New System.Drawing.Point(677, 189)
        Me.ДатаРождения.Name = "ДатаРождения"
        Me.ДатаРождения.Size = New System.Drawing.Size(194, 25)
        Me.ДатаРождения.TabIndex = 22
        Me.ДатаРождения.Value = New Date(2015, 4, 5, 17, 49, 38, 556)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(552, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 61)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Дата рождения:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Email
        '
        Me.Email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Email.ForeColor = System.Drawing.Color.Black
        Me.Email.Location = New System.Drawing.Point(677, 158)
        Me.Email.My_Caption = "Email:"
        Me.Email.My_ConnectionID = -1
        Me.Email.My_Fields = Nothing
        Me.Email.My_Format = Nothing
        Me.Email.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Email.My_IsMultiselect = False
        Me.Email.My_Name = "Email"
        Me.Email.My_RegularExpression = ""
        Me.Email.My_SQL = ""
        Me.Email.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Email.My_WaterMarkText = ""
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(194, 25)
        Me.Email.TabIndex = 12
        '
        'ТелефонДом
        '
        Me.ТелефонДом.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ТелефонДом.ForeColor = System.Drawing.Color.Black
        Me.ТелефонДом.Location = New System.Drawing.Point(677, 127)
        Me.ТелефонДом.My_Caption = "Телефон дом."
        Me.ТелефонДом.My_ConnectionID = -1
        Me.ТелефонДом.My_Fields = Nothing
        Me.ТелефонДом.My_Format = Nothing
        Me.ТелефонДом.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.ТелефонДом.My_IsMultiselect = False
        Me.ТелефонДом.My_Name = "ТелефонДом"
        Me.ТелефонДом.My_RegularExpression = ""
        Me.ТелефонДом.My_SQL = ""
        Me.ТелефонДом.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ТелефонДом.My_WaterMarkText = ""
        Me.ТелефонДом.Name = "ТелефонДом"
        Me.ТелефонДом.Size = New System.Drawing.Size(194, 25)
        Me.ТелефонДом.TabIndex = 34
        '
        'ТелефонМоб
        '
        Me.ТелефонМоб.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ТелефонМоб.ForeColor = System.Drawing.Color.Black
        Me.ТелефонМоб.Location = New System.Drawing.Point(677, 96)
        Me.ТелефонМоб.My_Caption = "Телефон моб."
        Me.ТелефонМоб.My_ConnectionID = -1
        Me.ТелефонМоб.My_Fields = Nothing
        Me.ТелефонМоб.My_Format = Nothing
        Me.ТелефонМоб.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.ТелефонМоб.My_IsMultiselect = False
        Me.ТелефонМоб.My_Name = "ТелефонМоб"
        Me.ТелефонМоб.My_RegularExpression = ""
        Me.ТелефонМоб.My_SQL = ""
        Me.ТелефонМоб.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ТелефонМоб.My_WaterMarkText = ""
        Me.ТелефонМоб.Name = "ТелефонМоб"
        Me.ТелефонМоб.Size = New System.Drawing.Size(194, 25)
        Me.ТелефонМоб.TabIndex = 34
        '
        'ТелефонРаб
        '
        Me.ТелефонРаб.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ТелефонРаб.ForeColor = System.Drawing.Color.Black
        Me.ТелефонРаб.Location = New System.Drawing.Point(677, 65)
        Me.ТелефонРаб.My_Caption = "Телефон раб:"
        Me.ТелефонРаб.My_ConnectionID = -1
        Me.ТелефонРаб.My_Fields = Nothing
        Me.ТелефонРаб.My_Format = Nothing
        Me.ТелефонРаб.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.ТелефонРаб.My_IsMultiselect = False
        Me.ТелефонРаб.My_Name = "ТелефонРаб"
        Me.ТелефонРаб.My_RegularExpression = ""
        Me.ТелефонРаб.My_SQL = ""
        Me.ТелефонРаб.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ТелефонРаб.My_WaterMarkText = ""
        Me.ТелефонРаб.Name = "ТелефонРаб"
        Me.ТелефонРаб.Size = New System.Drawing.Size(194, 25)
        Me.ТелефонРаб.TabIndex = 10
        '
        'idСотрудникСтатус
        '
        Me.idСотрудникСтатус.BackColor = System.Drawing.Color.White
        Me.idСотрудникСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idСотрудникСтатус.ForeColor = System.Drawing.Color.Black
        Me.idСотрудникСтатус.Location = New System.Drawing.Point(677, 3)
        Me.idСотрудникСтатус.My_Caption = "Статус:"
        Me.idСотрудникСтатус.My_ConnectionID = -1
        Me.idСотрудникСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idСотрудникСтатус.My_Fields = Nothing
        Me.idСотрудникСтатус.My_Filter = ""
        Me.idСотрудникСтатус.My_IsAddBlankRow = True
        Me.idСотрудникСтатус.My_IsAutoComplateMode = True
        Me.idСотрудникСтатус.My_Name = "idСотрудникСтатус"
        Me.idСотрудникСтатус.My_SQL = ""
        Me.idСотрудникСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.My_Должность
        Me.idСотрудникСтатус.Name = "idСотрудникСтатус"
        Me.idСотрудникСтатус.Size = New System.Drawing.Size(194, 25)
        Me.idСотрудникСтатус.TabIndex = 4
        '
        'Номер
        '
        Me.Номер.BackColor = System.Drawing.Color.White
        Me.Номер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(677, 34)
        Me.Номер.My_Caption = "Номер (Табель):"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(194, 25)
        Me.Номер.TabIndex = 5
        '
        'Описание
        '
        Me.Описание.BackColor = System.Drawing.Color.White
        Me.Описание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Описание.ForeColor = System.Drawing.Color.Black
        Me.Описание.Location = New System.Drawing.Point(0, 0)
        Me.Описание.Margin = New System.Windows.Forms.Padding(4)
        Me.Описание.Multiline = True
        Me.Описание.My_Caption = ""
        Me.Описание.My_ConnectionID = -1
        Me.Описание.My_Fields = Nothing
        Me.Описание.My_Format = Nothing
        Me.Описание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = ""
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(874, 460)
        Me.Описание.TabIndex = 10
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ФИО, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.idКонтЛицо, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(884, 44)
        Me.TableLayoutPanel2.TabIndex = 12
        '
        'ФИО
        '
        Me.ФИО.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ФИО.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ФИО.Font = New System.Drawing.Font("Arial Narrow", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ФИО.ForeColor = System.Drawing.Color.Black
        Me.ФИО.Location = New System.Drawing.Point(126, 2)
        Me.ФИО.Margin = New System.Windows.Forms.Padding(2)
        Me.ФИО.My_Caption = ""
        Me.ФИО.My_ConnectionID = -1
        Me.ФИО.My_Fields = Nothing
        Me.ФИО.My_Format = Nothing
        Me.ФИО.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.ФИО.My_IsMultiselect = False
        Me.ФИО.My_Name = "ФИО"
        Me.ФИО.My_RegularExpression = ""
        Me.ФИО.My_SQL = ""
        Me.ФИО.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ФИО.My_WaterMarkText = ""
        Me.ФИО.Name = "ФИО"
        Me.ФИО.Size = New System.Drawing.Size(756, 38)
        Me.ФИО.TabIndex = 5
        '
        'idКонтЛицо
        '
        Me.idКонтЛицо.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.idКонтЛицо.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idКонтЛицо.Font = New System.Drawing.Font("Arial", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idКонтЛицо.ForeColor = System.Drawing.Color.Black
        Me.idКонтЛицо.Location = New System.Drawing.Point(2, 2)
        Me.idКонтЛицо.Margin = New System.Windows.Forms.Padding(2)
        Me.idКонтЛицо.My_Caption = ""
        Me.idКонтЛицо.My_ConnectionID = -1
        Me.idКонтЛицо.My_Fields = Nothing
        Me.idКонтЛицо.My_Format = Nothing
        Me.idКонтЛицо.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.idКонтЛицо.My_IsMultiselect = False
        Me.idКонтЛицо.My_Name = "idКонтЛицо"
        Me.idКонтЛицо.My_RegularExpression = ""
        Me.idКонтЛицо.My_SQL = ""
        Me.idКонтЛицо.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idКонтЛицо.My_WaterMarkText = ""
        Me.idКонтЛицо.Name = "idКонтЛицо"
        Me.idКонтЛицо.ReadOnly = True
        Me.idКонтЛицо.Size = New System.Drawing.Size(120, 39)
        Me.idКонтЛицо.TabIndex = 4
        Me.idКонтЛицо.TabStop = False
        Me.idКонтЛицо.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'formСотрудники
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(890, 587)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formСотрудники"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка сотрудника"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents idСотрудникСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As galdelix.Controls.MyTextbox
    Friend WithEvents TableLayoutPanel1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents Имя As galdelix.Controls.MyTextbox
    Friend WithEvents Фамилия As galdelix.Controls.MyTextbox
    Friend WithEvents Отчество As galdelix.Controls.MyTextbox
    Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
    Friend WithEvents ТелефонРаб As galdelix.Controls.MyTextbox
    Friend WithEvents Адрес As galdelix.Controls.MyTextbox
    Friend WithEvents Email As galdelix.Controls.MyTextbox
    Friend WithEvents Примечание As galdelix.Controls.MyTextbox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents idКонтЛицо As galdelix.Controls.MyTextbox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents псНомер As galdelix.Controls.MyTextbox
    Friend WithEvents псДата As galdelix.Controls.MyDateTimePicker
    Friend WithEvents LabelДатаПаспорта As System.Windows.Forms.Label
    Friend WithEvents псВыдан As galdelix.Controls.MyTextbox
    Friend WithEvents ДатаРождения As galdelix.Controls.MyDateTimePicker
    Friend WithEvents ТелефонМоб As galdelix.Controls.MyTextbox
    Friend WithEvents ТелефонДом As galdelix.Controls.MyTextbox
    Friend WithEvents idОтдел As galdelix.Controls.MyComboBox
    Friend WithEvents ФИО As galdelix.Controls.MyTextbox
End Class
