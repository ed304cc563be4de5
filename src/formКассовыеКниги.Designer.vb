<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formКассовыеКниги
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
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Касса1 = New galdelix.Controls.MyTextbox()
        Me.idКасса = New galdelix.Controls.MyTextbox()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Параметры = New System.Windows.Forms.TabPage()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.Организация = New galdelix.Controls.MyTextbox()
        Me.Подразделение = New galdelix.Controls.MyTextbox()
        Me.Касса = New galdelix.Controls.MyTextbox()
        Me.ПериодУчета = New galdelix.Controls.MyTextbox()
        Me.Руководитель = New galdelix.Controls.MyTextbox()
        Me.ГлавныйБухгалтер = New galdelix.Controls.MyTextbox()
        Me.Бухгалтер = New galdelix.Controls.MyTextbox()
        Me.Кассир = New galdelix.Controls.MyTextbox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Корсчет = New galdelix.Controls.MyTextbox()
        Me.Вкл = New System.Windows.Forms.CheckBox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.Sections.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Параметры.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sections
        '
        Me.Sections.ColumnCount = 1
        Me.Sections.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.Controls.Add(Me.Section1, 0, 0)
        Me.Sections.Controls.Add(Me.Section0, 0, 1)
        Me.Sections.Controls.Add(Me.PageNavigator1, 0, 2)
        Me.Sections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sections.Location = New System.Drawing.Point(0, 0)
        Me.Sections.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Sections.Name = "Sections"
        Me.Sections.RowCount = 3
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.Sections.Size = New System.Drawing.Size(789, 426)
        Me.Sections.TabIndex = 1
        '
        'Section1
        '
        Me.Section1.AutoScroll = True
        Me.Section1.AutoSize = True
        Me.Section1.Controls.Add(Me.Касса1)
        Me.Section1.Controls.Add(Me.idКасса)
        Me.Section1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section1.Location = New System.Drawing.Point(3, 2)
        Me.Section1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(783, 30)
        Me.Section1.TabIndex = 0
        '
        'Касса1
        '
        Me.Касса1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Касса1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Касса1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Касса1.ForeColor = System.Drawing.Color.Black
        Me.Касса1.Location = New System.Drawing.Point(138, 0)
        Me.Касса1.Margin = New System.Windows.Forms.Padding(4)
        Me.Касса1.My_Caption = ""
        Me.Касса1.My_ConnectionID = -1
        Me.Касса1.My_Fields = Nothing
        Me.Касса1.My_Format = Nothing
        Me.Касса1.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Касса1.My_IsMultiselect = False
        Me.Касса1.My_Name = "Касса1"
        Me.Касса1.My_RegularExpression = ""
        Me.Касса1.My_SQL = ""
        Me.Касса1.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Касса1.My_WaterMarkText = ""
        Me.Касса1.Name = "Касса1"
        Me.Касса1.ReadOnly = True
        Me.Касса1.Size = New System.Drawing.Size(645, 30)
        Me.Касса1.TabIndex = 2
        Me.Касса1.TabStop = False
        '
        'idКасса
        '
        Me.idКасса.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.idКасса.Dock = System.Windows.Forms.DockStyle.Left
        Me.idКасса.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idКасса.ForeColor = System.Drawing.Color.Black
        Me.idКасса.Location = New System.Drawing.Point(0, 0)
        Me.idКасса.Margin = New System.Windows.Forms.Padding(4)
        Me.idКасса.My_Caption = ""
        Me.idКасса.My_ConnectionID = -1
        Me.idКасса.My_Fields = Nothing
        Me.idКасса.My_Format = Nothing
        Me.idКасса.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.idКасса.My_IsMultiselect = False
        Me.idКасса.My_Name = "idКасса"
        Me.idКасса.My_RegularExpression = ""
        Me.idКасса.My_SQL = ""
        Me.idКасса.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idКасса.My_WaterMarkText = ""
        Me.idКасса.Name = "idКасса"
        Me.idКасса.ReadOnly = True
        Me.idКасса.Size = New System.Drawing.Size(138, 30)
        Me.idКасса.TabIndex = 1
        Me.idКасса.TabStop = False
        Me.idКасса.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.groupTabs)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(3, 36)
        Me.Section0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(783, 353)
        Me.Section0.TabIndex = 3
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Параметры)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(0, 0)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Multiline = True
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(783, 353)
        Me.groupTabs.TabIndex = 0
        '
        'Параметры
        '
        Me.Параметры.AutoScroll = True
        Me.Параметры.Controls.Add(Me.MyPanelTable1)
        Me.Параметры.ForeColor = System.Drawing.Color.Black
        Me.Параметры.Location = New System.Drawing.Point(4, 27)
        Me.Параметры.Margin = New System.Windows.Forms.Padding(4)
        Me.Параметры.Name = "Параметры"
        Me.Параметры.Padding = New System.Windows.Forms.Padding(5)
        Me.Параметры.Size = New System.Drawing.Size(775, 322)
        Me.Параметры.TabIndex = 7
        Me.Параметры.Text = "Параметры"
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.ColumnCount = 4
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Controls.Add(Me.Организация, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.Подразделение, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.Касса, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.ПериодУчета, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Руководитель, 1, 4)
        Me.MyPanelTable1.Controls.Add(Me.ГлавныйБухгалтер, 1, 5)
        Me.MyPanelTable1.Controls.Add(Me.Бухгалтер, 1, 6)
        Me.MyPanelTable1.Controls.Add(Me.Кассир, 1, 7)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 8)
        Me.MyPanelTable1.Controls.Add(Me.Корсчет, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.Вкл, 3, 0)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(5, 5)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.None
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 10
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
        Me.MyPanelTable1.Size = New System.Drawing.Size(765, 312)
        Me.MyPanelTable1.TabIndex = 194
        '
        'Организация
        '
        Me.Организация.BackColor = System.Drawing.Color.White
        Me.Организация.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Организация.ForeColor = System.Drawing.Color.Black
        Me.Организация.Location = New System.Drawing.Point(156, 4)
        Me.Организация.Margin = New System.Windows.Forms.Padding(4)
        Me.Организация.My_Caption = "Организация:"
        Me.Организация.My_ConnectionID = -1
        Me.Организация.My_Fields = Nothing
        Me.Организация.My_Format = Nothing
        Me.Организация.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Организация.My_IsMultiselect = False
        Me.Организация.My_Name = "Организация"
        Me.Организация.My_RegularExpression = ""
        Me.Организация.My_SQL = ""
        Me.Организация.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Организация.My_WaterMarkText = "ООО Наша организация"
        Me.Организация.Name = "Организация"
        Me.Организация.Size = New System.Drawing.Size(404, 24)
        Me.Организация.TabIndex = 3
        '
        'Подразделение
        '
        Me.Подразделение.BackColor = System.Drawing.Color.White
        Me.Подразделение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Подразделение.ForeColor = System.Drawing.Color.Black
        Me.Подразделение.Location = New System.Drawing.Point(156, 36)
        Me.Подразделение.Margin = New System.Windows.Forms.Padding(4)
        Me.Подразделение.My_Caption = "Подразделение:"
        Me.Подразделение.My_ConnectionID = -1
        Me.Подразделение.My_Fields = Nothing
        Me.Подразделение.My_Format = Nothing
        Me.Подразделение.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Подразделение.My_IsMultiselect = False
        Me.Подразделение.My_Name = "Подразделение"
        Me.Подразделение.My_RegularExpression = ""
        Me.Подразделение.My_SQL = ""
        Me.Подразделение.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Подразделение.My_WaterMarkText = "-"
        Me.Подразделение.Name = "Подразделение"
        Me.Подразделение.Size = New System.Drawing.Size(404, 24)
        Me.Подразделение.TabIndex = 4
        '
        'Касса
        '
        Me.Касса.BackColor = System.Drawing.Color.White
        Me.Касса.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Касса.ForeColor = System.Drawing.Color.Black
        Me.Касса.Location = New System.Drawing.Point(156, 68)
        Me.Касса.Margin = New System.Windows.Forms.Padding(4)
        Me.Касса.My_Caption = "Касса:"
        Me.Касса.My_ConnectionID = -1
        Me.Касса.My_Fields = Nothing
        Me.Касса.My_Format = Nothing
        Me.Касса.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Касса.My_IsMultiselect = False
        Me.Касса.My_Name = "Касса"
        Me.Касса.My_RegularExpression = ""
        Me.Касса.My_SQL = ""
        Me.Касса.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Касса.My_WaterMarkText = "50.11 Персональная касса"
        Me.Касса.Name = "Касса"
        Me.Касса.Size = New System.Drawing.Size(404, 24)
        Me.Касса.TabIndex = 0
        '
        'ПериодУчета
        '
        Me.ПериодУчета.BackColor = System.Drawing.Color.White
        Me.ПериодУчета.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ПериодУчета.ForeColor = System.Drawing.Color.Black
        Me.ПериодУчета.Location = New System.Drawing.Point(156, 100)
        Me.ПериодУчета.Margin = New System.Windows.Forms.Padding(4)
        Me.ПериодУчета.My_Caption = "Период учета:"
        Me.ПериодУчета.My_ConnectionID = -1
        Me.ПериодУчета.My_Fields = Nothing
        Me.ПериодУчета.My_Format = Nothing
        Me.ПериодУчета.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.ПериодУчета.My_IsMultiselect = False
        Me.ПериодУчета.My_Name = "ПериодУчета"
        Me.ПериодУчета.My_RegularExpression = ""
        Me.ПериодУчета.My_SQL = ""
        Me.ПериодУчета.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ПериодУчета.My_WaterMarkText = "За 2015 г."
        Me.ПериодУчета.Name = "ПериодУчета"
        Me.ПериодУчета.Size = New System.Drawing.Size(404, 24)
        Me.ПериодУчета.TabIndex = 1
        '
        'Руководитель
        '
        Me.Руководитель.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Руководитель, 3)
        Me.Руководитель.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Руководитель.ForeColor = System.Drawing.Color.Black
        Me.Руководитель.Location = New System.Drawing.Point(156, 132)
        Me.Руководитель.Margin = New System.Windows.Forms.Padding(4)
        Me.Руководитель.Multiline = True
        Me.Руководитель.My_Caption = "Руководитель:"
        Me.Руководитель.My_ConnectionID = -1
        Me.Руководитель.My_Fields = Nothing
        Me.Руководитель.My_Format = Nothing
        Me.Руководитель.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Руководитель.My_IsMultiselect = False
        Me.Руководитель.My_Name = "Руководитель"
        Me.Руководитель.My_RegularExpression = ""
        Me.Руководитель.My_SQL = ""
        Me.Руководитель.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Руководитель.My_WaterMarkText = "Сидоров А.В."
        Me.Руководитель.Name = "Руководитель"
        Me.Руководитель.Size = New System.Drawing.Size(605, 22)
        Me.Руководитель.TabIndex = 5
        '
        'ГлавныйБухгалтер
        '
        Me.ГлавныйБухгалтер.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.ГлавныйБухгалтер, 3)
        Me.ГлавныйБухгалтер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ГлавныйБухгалтер.ForeColor = System.Drawing.Color.Black
        Me.ГлавныйБухгалтер.Location = New System.Drawing.Point(156, 162)
        Me.ГлавныйБухгалтер.Margin = New System.Windows.Forms.Padding(4)
        Me.ГлавныйБухгалтер.Multiline = True
        Me.ГлавныйБухгалтер.My_Caption = "Главный бухгалтер:"
        Me.ГлавныйБухгалтер.My_ConnectionID = -1
        Me.ГлавныйБухгалтер.My_Fields = Nothing
        Me.ГлавныйБухгалтер.My_Format = Nothing
        Me.ГлавныйБухгалтер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.ГлавныйБухгалтер.My_IsMultiselect = False
        Me.ГлавныйБухгалтер.My_Name = "ГлавныйБухгалтер"
        Me.ГлавныйБухгалтер.My_RegularExpression = ""
        Me.ГлавныйБухгалтер.My_SQL = ""
        Me.ГлавныйБухгалтер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ГлавныйБухгалтер.My_WaterMarkText = "Смирнова Е.В."
        Me.ГлавныйБухгалтер.Name = "ГлавныйБухгалтер"
        Me.ГлавныйБухгалтер.Size = New System.Drawing.Size(605, 22)
        Me.ГлавныйБухгалтер.TabIndex = 6
        '
        'Бухгалтер
        '
        Me.Бухгалтер.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Бухгалтер, 3)
        Me.Бухгалтер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Бухгалтер.ForeColor = System.Drawing.Color.Black
        Me.Бухгалтер.Location = New System.Drawing.Point(156, 192)
        Me.Бухгалтер.Margin = New System.Windows.Forms.Padding(4)
        Me.Бухгалтер.My_Caption = "Бухгалтер:"
        Me.Бухгалтер.My_ConnectionID = -1
        Me.Бухгалтер.My_Fields = Nothing
        Me.Бухгалтер.My_Format = Nothing
        Me.Бухгалтер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Бухгалтер.My_IsMultiselect = False
        Me.Бухгалтер.My_Name = "Бухгалтер"
        Me.Бухгалтер.My_RegularExpression = ""
        Me.Бухгалтер.My_SQL = ""
        Me.Бухгалтер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Бухгалтер.My_WaterMarkText = "Петрова А.А."
        Me.Бухгалтер.Name = "Бухгалтер"
        Me.Бухгалтер.Size = New System.Drawing.Size(605, 24)
        Me.Бухгалтер.TabIndex = 7
        '
        'Кассир
        '
        Me.Кассир.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Кассир, 3)
        Me.Кассир.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Кассир.ForeColor = System.Drawing.Color.Black
        Me.Кассир.Location = New System.Drawing.Point(156, 224)
        Me.Кассир.Margin = New System.Windows.Forms.Padding(4)
        Me.Кассир.My_Caption = "Кассир:"
        Me.Кассир.My_ConnectionID = -1
        Me.Кассир.My_Fields = Nothing
        Me.Кассир.My_Format = Nothing
        Me.Кассир.My_FormatType = galdelix.Controls.MyTextbox.FormatType.String
        Me.Кассир.My_IsMultiselect = False
        Me.Кассир.My_Name = "Кассир"
        Me.Кассир.My_RegularExpression = ""
        Me.Кассир.My_SQL = ""
        Me.Кассир.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Кассир.My_WaterMarkText = "Иванова И.И."
        Me.Кассир.Name = "Кассир"
        Me.Кассир.Size = New System.Drawing.Size(605, 24)
        Me.Кассир.TabIndex = 8
        '
        'Категория
        '
        Me.MyPanelTable1.SetColumnSpan(Me.Категория, 3)
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(155, 255)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_IsAddBlankRow = False
        Me.Категория.My_IsAutoComplateMode = True
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DBTable
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(607, 26)
        Me.Категория.TabIndex = 10
        Me.Категория.Visible = False
        '
        'Корсчет
        '
        Me.Корсчет.BackColor = System.Drawing.Color.White
        Me.Корсчет.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Корсчет.ForeColor = System.Drawing.Color.Black
        Me.Корсчет.Location = New System.Drawing.Point(644, 36)
        Me.Корсчет.Margin = New System.Windows.Forms.Padding(4)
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
        Me.Корсчет.My_WaterMarkText = "50.11"
        Me.Корсчет.Name = "Корсчет"
        Me.Корсчет.Size = New System.Drawing.Size(117, 24)
        Me.Корсчет.TabIndex = 3
        '
        'Вкл
        '
        Me.Вкл.AutoSize = True
        Me.Вкл.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Вкл.Location = New System.Drawing.Point(643, 3)
        Me.Вкл.Name = "Вкл"
        Me.Вкл.Size = New System.Drawing.Size(119, 26)
        Me.Вкл.TabIndex = 37
        Me.Вкл.Text = "Включить"
        Me.Вкл.UseVisualStyleBackColor = True
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 395)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(781, 27)
        Me.PageNavigator1.TabIndex = 4
        '
        'formКассовыеКниги
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(789, 426)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.My_Tabs = New String() {"Свойства", "Архив"}
        Me.Name = "formКассовыеКниги"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка кассовой книги"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.groupTabs.ResumeLayout(False)
        Me.Параметры.ResumeLayout(False)
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Параметры As System.Windows.Forms.TabPage
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents Касса1 As galdelix.Controls.MyTextbox
    Friend WithEvents idКасса As galdelix.Controls.MyTextbox
    Friend WithEvents ГлавныйБухгалтер As galdelix.Controls.MyTextbox
    Friend WithEvents Касса As galdelix.Controls.MyTextbox
    Friend WithEvents Бухгалтер As galdelix.Controls.MyTextbox
    Friend WithEvents Кассир As galdelix.Controls.MyTextbox
    Friend WithEvents Подразделение As galdelix.Controls.MyTextbox
    Friend WithEvents Организация As galdelix.Controls.MyTextbox
    Friend WithEvents Руководитель As galdelix.Controls.MyTextbox
    Friend WithEvents ПериодУчета As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents Корсчет As galdelix.Controls.MyTextbox
    Friend WithEvents Вкл As System.Windows.Forms.CheckBox
End Class
