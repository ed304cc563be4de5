<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formКомпании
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
        Me.Фирма1 = New galdelix.Controls.MyTextbox()
        Me.idФирма = New galdelix.Controls.MyTextbox()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Компания = New System.Windows.Forms.TabPage()
        Me.MyPanelTable2 = New galdelix.Controls.MyPanelTable()
        Me.idФирмаПрофиль = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.КПП = New galdelix.Controls.MyTextbox()
        Me.ИНН = New galdelix.Controls.MyTextbox()
        Me.СтавкаНДС = New galdelix.Controls.MyTextbox()
        Me.Вкл = New System.Windows.Forms.CheckBox()
        Me.idФирмаСтатус = New galdelix.Controls.MyComboBox()
        Me.idФирмаСтрана = New galdelix.Controls.MyComboBox()
        Me.idФирмаГород = New galdelix.Controls.MyComboBox()
        Me.idРуководитель = New galdelix.Controls.MyComboBox()
        Me.idГлБухгалтер = New galdelix.Controls.MyComboBox()
        Me.idКассир = New galdelix.Controls.MyComboBox()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.Фирма = New galdelix.Controls.MyTextbox()
        Me.idФирмаParent = New galdelix.Controls.MyComboBox()
        Me.КраткоеНазвание = New galdelix.Controls.MyTextbox()
        Me.Телефон = New galdelix.Controls.MyTextbox()
        Me.Факс = New galdelix.Controls.MyTextbox()
        Me.АдресФакт = New galdelix.Controls.MyTextbox()
        Me.ЮрНазвание = New galdelix.Controls.MyTextbox()
        Me.Комментарий = New galdelix.Controls.MyTextbox()
        Me.WebСайт = New galdelix.Controls.MyTextbox()
        Me.Email = New galdelix.Controls.MyTextbox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Сотрудники = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Контакты = New galdelix.Controls.PageDataGrid()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.Sections.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Компания.SuspendLayout()
        Me.MyPanelTable2.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.Сотрудники.SuspendLayout()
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
        Me.Sections.Size = New System.Drawing.Size(958, 653)
        Me.Sections.TabIndex = 1
        '
        'Section1
        '
        Me.Section1.AutoScroll = True
        Me.Section1.AutoSize = True
        Me.Section1.Controls.Add(Me.Фирма1)
        Me.Section1.Controls.Add(Me.idФирма)
        Me.Section1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section1.Location = New System.Drawing.Point(3, 2)
        Me.Section1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(952, 30)
        Me.Section1.TabIndex = 0
        '
        'Фирма1
        '
        Me.Фирма1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Фирма1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Фирма1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Фирма1.ForeColor = System.Drawing.Color.Black
        Me.Фирма1.Location = New System.Drawing.Point(138, 0)
        Me.Фирма1.Margin = New System.Windows.Forms.Padding(4)
        Me.Фирма1.My_Caption = ""
        Me.Фирма1.My_ConnectionID = -1
        Me.Фирма1.My_Fields = Nothing
        Me.Фирма1.My_Format = Nothing
        Me.Фирма1.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Фирма1.My_IsMultiselect = False
        Me.Фирма1.My_Name = "Фирма1"
        Me.Фирма1.My_RegularExpression = ""
        Me.Фирма1.My_SQL = ""
        Me.Фирма1.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Фирма1.My_WaterMarkText = ""
        Me.Фирма1.Name = "Фирма1"
        Me.Фирма1.ReadOnly = True
        Me.Фирма1.Size = New System.Drawing.Size(814, 30)
        Me.Фирма1.TabIndex = 2
        Me.Фирма1.TabStop = False
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Left
        Me.idФирма.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(0, 0)
        Me.idФирма.Margin = New System.Windows.Forms.Padding(4)
        Me.idФирма.My_Caption = ""
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Format = Nothing
        Me.idФирма.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.idФирма.My_IsMultiselect = False
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_RegularExpression = ""
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idФирма.My_WaterMarkText = ""
        Me.idФирма.Name = "idФирма"
        Me.idФирма.ReadOnly = True
        Me.idФирма.Size = New System.Drawing.Size(138, 30)
        Me.idФирма.TabIndex = 1
        Me.idФирма.TabStop = False
        Me.idФирма.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Section0.Size = New System.Drawing.Size(952, 580)
        Me.Section0.TabIndex = 3
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Компания)
        Me.groupTabs.Controls.Add(Me.Сотрудники)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(0, 0)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Multiline = True
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(952, 580)
        Me.groupTabs.TabIndex = 0
        '
        'Компания
        '
        Me.Компания.AutoScroll = True
        Me.Компания.Controls.Add(Me.MyPanelTable2)
        Me.Компания.Controls.Add(Me.MyPanelTable1)
        Me.Компания.ForeColor = System.Drawing.Color.Black
        Me.Компания.Location = New System.Drawing.Point(4, 27)
        Me.Компания.Margin = New System.Windows.Forms.Padding(4)
        Me.Компания.Name = "Компания"
        Me.Компания.Padding = New System.Windows.Forms.Padding(5)
        Me.Компания.Size = New System.Drawing.Size(944, 549)
        Me.Компания.TabIndex = 7
        Me.Компания.Text = "Контрагент"
        '
        'MyPanelTable2
        '
        Me.MyPanelTable2.ColumnCount = 2
        Me.MyPanelTable2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 200.0!))
        Me.MyPanelTable2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 200.0!))
        Me.MyPanelTable2.Controls.Add(Me.idФирмаПрофиль, 1, 3)
        Me.MyPanelTable2.Controls.Add(Me.Номер, 1, 1)
        Me.MyPanelTable2.Controls.Add(Me.КПП, 1, 5)
        Me.MyPanelTable2.Controls.Add(Me.ИНН, 1, 4)
        Me.MyPanelTable2.Controls.Add(Me.СтавкаНДС, 1, 6)
        Me.MyPanelTable2.Controls.Add(Me.Вкл, 1, 0)
        Me.MyPanelTable2.Controls.Add(Me.idФирмаСтатус, 1, 2)
        Me.MyPanelTable2.Controls.Add(Me.idФирмаСтрана, 1, 7)
        Me.MyPanelTable2.Controls.Add(Me.idФирмаГород, 1, 8)
        Me.MyPanelTable2.Controls.Add(Me.idРуководитель, 1, 9)
        Me.MyPanelTable2.Controls.Add(Me.idГлБухгалтер, 1, 10)
        Me.MyPanelTable2.Controls.Add(Me.idКассир, 1, 11)
        Me.MyPanelTable2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable2.Location = New System.Drawing.Point(631, 5)
        Me.MyPanelTable2.My_AutoFormat = False
        Me.MyPanelTable2.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Update
        Me.MyPanelTable2.My_GroupID = Nothing
        Me.MyPanelTable2.Name = "MyPanelTable2"
        Me.MyPanelTable2.RowCount = 14
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.MyPanelTable2.Size = New System.Drawing.Size(308, 539)
        Me.MyPanelTable2.TabIndex = 202
        '
        'idФирмаПрофиль
        '
        Me.idФирмаПрофиль.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idФирмаПрофиль.FormattingEnabled = True
        Me.idФирмаПрофиль.Location = New System.Drawing.Point(157, 93)
        Me.idФирмаПрофиль.My_Caption = "Профиль:"
        Me.idФирмаПрофиль.My_ConnectionID = -1
        Me.idФирмаПрофиль.My_DataSource = "Combobox_ALL_*"
        Me.idФирмаПрофиль.My_Fields = Nothing
        Me.idФирмаПрофиль.My_Filter = ""
        Me.idФирмаПрофиль.My_IsAddBlankRow = True
        Me.idФирмаПрофиль.My_IsAutoComplateMode = True
        Me.idФирмаПрофиль.My_Name = "idФирмаПрофиль"
        Me.idФирмаПрофиль.My_SQL = ""
        Me.idФирмаПрофиль.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Заполнение
        Me.idФирмаПрофиль.Name = "idФирмаПрофиль"
        Me.idФирмаПрофиль.Size = New System.Drawing.Size(148, 26)
        Me.idФирмаПрофиль.TabIndex = 13
        '
        'Номер
        '
        Me.Номер.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Номер.BackColor = System.Drawing.Color.White
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(158, 34)
        Me.Номер.Margin = New System.Windows.Forms.Padding(4)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = "2345"
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(146, 24)
        Me.Номер.TabIndex = 11
        '
        'КПП
        '
        Me.КПП.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.КПП.BackColor = System.Drawing.Color.White
        Me.КПП.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.КПП.ForeColor = System.Drawing.Color.Black
        Me.КПП.Location = New System.Drawing.Point(158, 154)
        Me.КПП.Margin = New System.Windows.Forms.Padding(4)
        Me.КПП.My_Caption = "КПП:"
        Me.КПП.My_ConnectionID = -1
        Me.КПП.My_Fields = Nothing
        Me.КПП.My_Format = Nothing
        Me.КПП.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.КПП.My_IsMultiselect = False
        Me.КПП.My_Name = "КПП"
        Me.КПП.My_RegularExpression = ""
        Me.КПП.My_SQL = ""
        Me.КПП.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.КПП.My_WaterMarkText = ""
        Me.КПП.Name = "КПП"
        Me.КПП.Size = New System.Drawing.Size(146, 24)
        Me.КПП.TabIndex = 15
        '
        'ИНН
        '
        Me.ИНН.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ИНН.BackColor = System.Drawing.Color.White
        Me.ИНН.ForeColor = System.Drawing.Color.Black
        Me.ИНН.Location = New System.Drawing.Point(158, 124)
        Me.ИНН.Margin = New System.Windows.Forms.Padding(4)
        Me.ИНН.My_Caption = "ИНН:"
        Me.ИНН.My_ConnectionID = -1
        Me.ИНН.My_Fields = Nothing
        Me.ИНН.My_Format = "ИНН:"
        Me.ИНН.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.ИНН.My_IsMultiselect = False
        Me.ИНН.My_Name = "ИНН"
        Me.ИНН.My_RegularExpression = ""
        Me.ИНН.My_SQL = ""
        Me.ИНН.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ИНН.My_WaterMarkText = "1234567890"
        Me.ИНН.Name = "ИНН"
        Me.ИНН.Size = New System.Drawing.Size(146, 24)
        Me.ИНН.TabIndex = 14
        '
        'СтавкаНДС
        '
        Me.СтавкаНДС.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.СтавкаНДС.BackColor = System.Drawing.Color.White
        Me.СтавкаНДС.ForeColor = System.Drawing.Color.Black
        Me.СтавкаНДС.Location = New System.Drawing.Point(158, 184)
        Me.СтавкаНДС.Margin = New System.Windows.Forms.Padding(4)
        Me.СтавкаНДС.My_Caption = "Ставка НДС %: "
        Me.СтавкаНДС.My_ConnectionID = -1
        Me.СтавкаНДС.My_Fields = Nothing
        Me.СтавкаНДС.My_Format = Nothing
        Me.СтавкаНДС.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.СтавкаНДС.My_IsMultiselect = False
        Me.СтавкаНДС.My_Name = "СтавкаНДС"
        Me.СтавкаНДС.My_RegularExpression = ""
        Me.СтавкаНДС.My_SQL = ""
        Me.СтавкаНДС.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.СтавкаНДС.My_WaterMarkText = "18"
        Me.СтавкаНДС.Name = "СтавкаНДС"
        Me.СтавкаНДС.Size = New System.Drawing.Size(146, 24)
        Me.СтавкаНДС.TabIndex = 16
        '
        'Вкл
        '
        Me.Вкл.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Вкл.AutoSize = True
        Me.Вкл.Location = New System.Drawing.Point(157, 4)
        Me.Вкл.Name = "Вкл"
        Me.Вкл.Size = New System.Drawing.Size(145, 22)
        Me.Вкл.TabIndex = 35
        Me.Вкл.Text = "Включить в учет"
        Me.Вкл.UseVisualStyleBackColor = True
        '
        'idФирмаСтатус
        '
        Me.idФирмаСтатус.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idФирмаСтатус.BackColor = System.Drawing.Color.White
        Me.idФирмаСтатус.ForeColor = System.Drawing.Color.Black
        Me.idФирмаСтатус.Location = New System.Drawing.Point(158, 64)
        Me.idФирмаСтатус.Margin = New System.Windows.Forms.Padding(4)
        Me.idФирмаСтатус.My_Caption = "Статус:"
        Me.idФирмаСтатус.My_ConnectionID = -1
        Me.idФирмаСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idФирмаСтатус.My_Fields = Nothing
        Me.idФирмаСтатус.My_Filter = ""
        Me.idФирмаСтатус.My_IsAddBlankRow = True
        Me.idФирмаСтатус.My_IsAutoComplateMode = True
        Me.idФирмаСтатус.My_Name = "idФирмаСтатус"
        Me.idФирмаСтатус.My_SQL = ""
        Me.idФирмаСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Заполнение
        Me.idФирмаСтатус.Name = "idФирмаСтатус"
        Me.idФирмаСтатус.Size = New System.Drawing.Size(146, 26)
        Me.idФирмаСтатус.TabIndex = 17
        '
        'idФирмаСтрана
        '
        Me.idФирмаСтрана.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idФирмаСтрана.BackColor = System.Drawing.Color.White
        Me.idФирмаСтрана.ForeColor = System.Drawing.Color.Black
        Me.idФирмаСтрана.Location = New System.Drawing.Point(158, 214)
        Me.idФирмаСтрана.Margin = New System.Windows.Forms.Padding(4)
        Me.idФирмаСтрана.My_Caption = "Страна:"
        Me.idФирмаСтрана.My_ConnectionID = -1
        Me.idФирмаСтрана.My_DataSource = "Combobox_ALL_*"
        Me.idФирмаСтрана.My_Fields = Nothing
        Me.idФирмаСтрана.My_Filter = ""
        Me.idФирмаСтрана.My_IsAddBlankRow = True
        Me.idФирмаСтрана.My_IsAutoComplateMode = True
        Me.idФирмаСтрана.My_Name = "idФирмаСтрана"
        Me.idФирмаСтрана.My_SQL = ""
        Me.idФирмаСтрана.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Заполнение
        Me.idФирмаСтрана.Name = "idФирмаСтрана"
        Me.idФирмаСтрана.Size = New System.Drawing.Size(146, 26)
        Me.idФирмаСтрана.TabIndex = 18
        '
        'idФирмаГород
        '
        Me.idФирмаГород.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idФирмаГород.BackColor = System.Drawing.Color.White
        Me.idФирмаГород.ForeColor = System.Drawing.Color.Black
        Me.idФирмаГород.Location = New System.Drawing.Point(158, 244)
        Me.idФирмаГород.Margin = New System.Windows.Forms.Padding(4)
        Me.idФирмаГород.My_Caption = "Город:"
        Me.idФирмаГород.My_ConnectionID = -1
        Me.idФирмаГород.My_DataSource = "Combobox_ALL_*"
        Me.idФирмаГород.My_Fields = Nothing
        Me.idФирмаГород.My_Filter = "idСтрана"
        Me.idФирмаГород.My_IsAddBlankRow = True
        Me.idФирмаГород.My_IsAutoComplateMode = True
        Me.idФирмаГород.My_Name = "idФирмаГород"
        Me.idФирмаГород.My_SQL = ""
        Me.idФирмаГород.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Заполнение
        Me.idФирмаГород.Name = "idФирмаГород"
        Me.idФирмаГород.Size = New System.Drawing.Size(146, 26)
        Me.idФирмаГород.TabIndex = 19
        '
        'idРуководитель
        '
        Me.idРуководитель.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idРуководитель.BackColor = System.Drawing.Color.White
        Me.idРуководитель.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.idРуководитель.Location = New System.Drawing.Point(158, 274)
        Me.idРуководитель.Margin = New System.Windows.Forms.Padding(4)
        Me.idРуководитель.My_Caption = "Руководитель:"
        Me.idРуководитель.My_ConnectionID = -1
        Me.idРуководитель.My_DataSource = "Combobox_ALL_idКонтЛицо"
        Me.idРуководитель.My_Fields = Nothing
        Me.idРуководитель.My_Filter = "idФирма"
        Me.idРуководитель.My_IsAddBlankRow = True
        Me.idРуководитель.My_IsAutoComplateMode = True
        Me.idРуководитель.My_Name = "idРуководитель"
        Me.idРуководитель.My_SQL = ""
        Me.idРуководитель.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Выпадающий_Список
        Me.idРуководитель.Name = "idРуководитель"
        Me.idРуководитель.Size = New System.Drawing.Size(146, 26)
        Me.idРуководитель.TabIndex = 20
        Me.idРуководитель.Visible = False
        '
        'idГлБухгалтер
        '
        Me.idГлБухгалтер.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idГлБухгалтер.BackColor = System.Drawing.Color.White
        Me.idГлБухгалтер.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.idГлБухгалтер.Location = New System.Drawing.Point(158, 304)
        Me.idГлБухгалтер.Margin = New System.Windows.Forms.Padding(4)
        Me.idГлБухгалтер.My_Caption = "Гл. бухгалтер:"
        Me.idГлБухгалтер.My_ConnectionID = -1
        Me.idГлБухгалтер.My_DataSource = "Combobox_ALL_idКонтЛицо"
        Me.idГлБухгалтер.My_Fields = Nothing
        Me.idГлБухгалтер.My_Filter = "idФирма"
        Me.idГлБухгалтер.My_IsAddBlankRow = True
        Me.idГлБухгалтер.My_IsAutoComplateMode = True
        Me.idГлБухгалтер.My_Name = "idГлБухгалтер"
        Me.idГлБухгалтер.My_SQL = ""
        Me.idГлБухгалтер.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Выпадающий_Список
        Me.idГлБухгалтер.Name = "idГлБухгалтер"
        Me.idГлБухгалтер.Size = New System.Drawing.Size(146, 26)
        Me.idГлБухгалтер.TabIndex = 21
        Me.idГлБухгалтер.Visible = False
        '
        'idКассир
        '
        Me.idКассир.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idКассир.FormattingEnabled = True
        Me.idКассир.Location = New System.Drawing.Point(157, 333)
        Me.idКассир.My_Caption = "Кассир:"
        Me.idКассир.My_ConnectionID = -1
        Me.idКассир.My_DataSource = "Combobox_ALL_*"
        Me.idКассир.My_Fields = Nothing
        Me.idКассир.My_Filter = ""
        Me.idКассир.My_IsAddBlankRow = True
        Me.idКассир.My_IsAutoComplateMode = True
        Me.idКассир.My_Name = "idКассир"
        Me.idКассир.My_SQL = ""
        Me.idКассир.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Ввод
        Me.idКассир.Name = "idКассир"
        Me.idКассир.Size = New System.Drawing.Size(148, 26)
        Me.idКассир.TabIndex = 22
        Me.idКассир.Visible = False
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.ColumnCount = 4
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Controls.Add(Me.Фирма, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.idФирмаParent, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.КраткоеНазвание, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.Телефон, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Факс, 1, 4)
        Me.MyPanelTable1.Controls.Add(Me.АдресФакт, 1, 5)
        Me.MyPanelTable1.Controls.Add(Me.ЮрНазвание, 1, 6)
        Me.MyPanelTable1.Controls.Add(Me.Комментарий, 1, 9)
        Me.MyPanelTable1.Controls.Add(Me.WebСайт, 1, 7)
        Me.MyPanelTable1.Controls.Add(Me.Email, 1, 8)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 10)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Left
        Me.MyPanelTable1.Location = New System.Drawing.Point(5, 5)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Update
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
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(626, 539)
        Me.MyPanelTable1.TabIndex = 194
        '
        'Фирма
        '
        Me.Фирма.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Фирма, 3)
        Me.Фирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Фирма.ForeColor = System.Drawing.Color.Black
        Me.Фирма.Location = New System.Drawing.Point(163, 4)
        Me.Фирма.Margin = New System.Windows.Forms.Padding(4)
        Me.Фирма.My_Caption = "Наименование:"
        Me.Фирма.My_ConnectionID = -1
        Me.Фирма.My_Fields = Nothing
        Me.Фирма.My_Format = Nothing
        Me.Фирма.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Фирма.My_IsMultiselect = False
        Me.Фирма.My_Name = "Фирма"
        Me.Фирма.My_RegularExpression = ""
        Me.Фирма.My_SQL = ""
        Me.Фирма.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Фирма.My_WaterMarkText = "ООО Новая компания"
        Me.Фирма.Name = "Фирма"
        Me.Фирма.Size = New System.Drawing.Size(459, 24)
        Me.Фирма.TabIndex = 0
        '
        'idФирмаParent
        '
        Me.MyPanelTable1.SetColumnSpan(Me.idФирмаParent, 3)
        Me.idФирмаParent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирмаParent.FormattingEnabled = True
        Me.idФирмаParent.Location = New System.Drawing.Point(162, 67)
        Me.idФирмаParent.My_Caption = "Головная фирма:"
        Me.idФирмаParent.My_ConnectionID = -1
        Me.idФирмаParent.My_DataSource = "Combobox_ALL_*"
        Me.idФирмаParent.My_Fields = Nothing
        Me.idФирмаParent.My_Filter = ""
        Me.idФирмаParent.My_IsAddBlankRow = True
        Me.idФирмаParent.My_IsAutoComplateMode = True
        Me.idФирмаParent.My_Name = "idФирмаParent"
        Me.idФирмаParent.My_SQL = ""
        Me.idФирмаParent.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Выбор_значения
        Me.idФирмаParent.Name = "idФирмаParent"
        Me.idФирмаParent.Size = New System.Drawing.Size(461, 26)
        Me.idФирмаParent.TabIndex = 2
        '
        'КраткоеНазвание
        '
        Me.КраткоеНазвание.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.КраткоеНазвание, 3)
        Me.КраткоеНазвание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.КраткоеНазвание.ForeColor = System.Drawing.Color.Black
        Me.КраткоеНазвание.Location = New System.Drawing.Point(163, 36)
        Me.КраткоеНазвание.Margin = New System.Windows.Forms.Padding(4)
        Me.КраткоеНазвание.My_Caption = "Еще название:"
        Me.КраткоеНазвание.My_ConnectionID = -1
        Me.КраткоеНазвание.My_Fields = Nothing
        Me.КраткоеНазвание.My_Format = Nothing
        Me.КраткоеНазвание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.КраткоеНазвание.My_IsMultiselect = False
        Me.КраткоеНазвание.My_Name = "КраткоеНазвание"
        Me.КраткоеНазвание.My_RegularExpression = ""
        Me.КраткоеНазвание.My_SQL = ""
        Me.КраткоеНазвание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.КраткоеНазвание.My_WaterMarkText = "Краткое имя клиента"
        Me.КраткоеНазвание.Name = "КраткоеНазвание"
        Me.КраткоеНазвание.Size = New System.Drawing.Size(459, 24)
        Me.КраткоеНазвание.TabIndex = 1
        '
        'Телефон
        '
        Me.Телефон.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Телефон, 3)
        Me.Телефон.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Телефон.ForeColor = System.Drawing.Color.Black
        Me.Телефон.Location = New System.Drawing.Point(163, 100)
        Me.Телефон.Margin = New System.Windows.Forms.Padding(4)
        Me.Телефон.My_Caption = "Телефон(ы):"
        Me.Телефон.My_ConnectionID = -1
        Me.Телефон.My_Fields = Nothing
        Me.Телефон.My_Format = Nothing
        Me.Телефон.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Телефон.My_IsMultiselect = False
        Me.Телефон.My_Name = "Телефон"
        Me.Телефон.My_RegularExpression = ""
        Me.Телефон.My_SQL = ""
        Me.Телефон.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Телефон.My_WaterMarkText = "+7(499)123-14-56"
        Me.Телефон.Name = "Телефон"
        Me.Телефон.Size = New System.Drawing.Size(459, 24)
        Me.Телефон.TabIndex = 3
        '
        'Факс
        '
        Me.Факс.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Факс, 3)
        Me.Факс.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Факс.ForeColor = System.Drawing.Color.Black
        Me.Факс.Location = New System.Drawing.Point(163, 132)
        Me.Факс.Margin = New System.Windows.Forms.Padding(4)
        Me.Факс.My_Caption = "Факс(ы):"
        Me.Факс.My_ConnectionID = -1
        Me.Факс.My_Fields = Nothing
        Me.Факс.My_Format = Nothing
        Me.Факс.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Факс.My_IsMultiselect = False
        Me.Факс.My_Name = "Факс"
        Me.Факс.My_RegularExpression = ""
        Me.Факс.My_SQL = ""
        Me.Факс.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Факс.My_WaterMarkText = "+7(499)123-14-56"
        Me.Факс.Name = "Факс"
        Me.Факс.Size = New System.Drawing.Size(459, 24)
        Me.Факс.TabIndex = 4
        '
        'АдресФакт
        '
        Me.АдресФакт.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.АдресФакт, 3)
        Me.АдресФакт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.АдресФакт.ForeColor = System.Drawing.Color.Black
        Me.АдресФакт.Location = New System.Drawing.Point(163, 164)
        Me.АдресФакт.Margin = New System.Windows.Forms.Padding(4)
        Me.АдресФакт.Multiline = True
        Me.АдресФакт.My_Caption = "Фактический адрес:"
        Me.АдресФакт.My_ConnectionID = -1
        Me.АдресФакт.My_Fields = Nothing
        Me.АдресФакт.My_Format = Nothing
        Me.АдресФакт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.АдресФакт.My_IsMultiselect = False
        Me.АдресФакт.My_Name = "АдресФакт"
        Me.АдресФакт.My_RegularExpression = ""
        Me.АдресФакт.My_SQL = ""
        Me.АдресФакт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.АдресФакт.My_WaterMarkText = "111250, Москва, ул. Новая, дом 15, офис 24"
        Me.АдресФакт.Name = "АдресФакт"
        Me.АдресФакт.Size = New System.Drawing.Size(459, 67)
        Me.АдресФакт.TabIndex = 5
        '
        'ЮрНазвание
        '
        Me.ЮрНазвание.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.ЮрНазвание, 3)
        Me.ЮрНазвание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ЮрНазвание.ForeColor = System.Drawing.Color.Black
        Me.ЮрНазвание.Location = New System.Drawing.Point(163, 239)
        Me.ЮрНазвание.Margin = New System.Windows.Forms.Padding(4)
        Me.ЮрНазвание.Multiline = True
        Me.ЮрНазвание.My_Caption = "Юридический адрес:"
        Me.ЮрНазвание.My_ConnectionID = -1
        Me.ЮрНазвание.My_Fields = Nothing
        Me.ЮрНазвание.My_Format = Nothing
        Me.ЮрНазвание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.ЮрНазвание.My_IsMultiselect = False
        Me.ЮрНазвание.My_Name = "ЮрНазвание"
        Me.ЮрНазвание.My_RegularExpression = ""
        Me.ЮрНазвание.My_SQL = ""
        Me.ЮрНазвание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ЮрНазвание.My_WaterMarkText = "111250, Москва, ул. Новая, дом 15, офис 24"
        Me.ЮрНазвание.Name = "ЮрНазвание"
        Me.ЮрНазвание.Size = New System.Drawing.Size(459, 53)
        Me.ЮрНазвание.TabIndex = 6
        '
        'Комментарий
        '
        Me.Комментарий.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Комментарий, 3)
        Me.Комментарий.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Комментарий.ForeColor = System.Drawing.Color.Black
        Me.Комментарий.Location = New System.Drawing.Point(163, 364)
        Me.Комментарий.Margin = New System.Windows.Forms.Padding(4)
        Me.Комментарий.Multiline = True
        Me.Комментарий.My_Caption = "Комментарий:"
        Me.Комментарий.My_ConnectionID = -1
        Me.Комментарий.My_Fields = Nothing
        Me.Комментарий.My_Format = Nothing
        Me.Комментарий.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Комментарий.My_IsMultiselect = False
        Me.Комментарий.My_Name = "Комментарий"
        Me.Комментарий.My_RegularExpression = ""
        Me.Комментарий.My_SQL = ""
        Me.Комментарий.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Комментарий.My_WaterMarkText = "От Ивана Петровича"
        Me.Комментарий.Name = "Комментарий"
        Me.Комментарий.Size = New System.Drawing.Size(459, 75)
        Me.Комментарий.TabIndex = 9
        '
        'WebСайт
        '
        Me.WebСайт.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.WebСайт, 3)
        Me.WebСайт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebСайт.ForeColor = System.Drawing.Color.DarkBlue
        Me.WebСайт.Location = New System.Drawing.Point(163, 300)
        Me.WebСайт.Margin = New System.Windows.Forms.Padding(4)
        Me.WebСайт.My_Caption = "Сайт:"
        Me.WebСайт.My_ConnectionID = -1
        Me.WebСайт.My_Fields = Nothing
        Me.WebСайт.My_Format = Nothing
        Me.WebСайт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Web_Сайт
        Me.WebСайт.My_IsMultiselect = False
        Me.WebСайт.My_Name = "WebСайт"
        Me.WebСайт.My_RegularExpression = "^(https?:\/\/)?([\da-z\.-]+)\.([a-z\.]{2,6})([\/\w \.-]*)*\/?$"
        Me.WebСайт.My_SQL = ""
        Me.WebСайт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.WebСайт.My_WaterMarkText = "http://www.test.ru"
        Me.WebСайт.Name = "WebСайт"
        Me.WebСайт.Size = New System.Drawing.Size(459, 24)
        Me.WebСайт.TabIndex = 7
        '
        'Email
        '
        Me.Email.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Email, 3)
        Me.Email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Email.ForeColor = System.Drawing.Color.DarkBlue
        Me.Email.Location = New System.Drawing.Point(163, 332)
        Me.Email.Margin = New System.Windows.Forms.Padding(4)
        Me.Email.My_Caption = "Еmail:"
        Me.Email.My_ConnectionID = -1
        Me.Email.My_Fields = Nothing
        Me.Email.My_Format = Nothing
        Me.Email.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Email
        Me.Email.My_IsMultiselect = False
        Me.Email.My_Name = "Email"
        Me.Email.My_RegularExpression = "^([a-z0-9_\.-]+)@([a-z0-9_\.-]+)\.([a-z\.]{2,6})$"
        Me.Email.My_SQL = ""
        Me.Email.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Email.My_WaterMarkText = "email@test.ru"
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(459, 24)
        Me.Email.TabIndex = 8
        '
        'Категория
        '
        Me.MyPanelTable1.SetColumnSpan(Me.Категория, 3)
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(162, 446)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_IsAddBlankRow = False
        Me.Категория.My_IsAutoComplateMode = True
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Заполнение2
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(460, 26)
        Me.Категория.TabIndex = 10
        '
        'Сотрудники
        '
        Me.Сотрудники.Controls.Add(Me.PageDataGrid_Контакты)
        Me.Сотрудники.ForeColor = System.Drawing.Color.Black
        Me.Сотрудники.Location = New System.Drawing.Point(4, 27)
        Me.Сотрудники.Margin = New System.Windows.Forms.Padding(4)
        Me.Сотрудники.Name = "Сотрудники"
        Me.Сотрудники.Size = New System.Drawing.Size(944, 549)
        Me.Сотрудники.TabIndex = 9
        Me.Сотрудники.Text = "Контактные лица"
        '
        'PageDataGrid_Контакты
        '
        Me.PageDataGrid_Контакты.AutoSize = True
        Me.PageDataGrid_Контакты.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Контакты.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Контакты.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Контакты.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PageDataGrid_Контакты.MinimumSize = New System.Drawing.Size(0, 112)
        Me.PageDataGrid_Контакты.Name = "PageDataGrid_Контакты"
        Me.PageDataGrid_Контакты.Size = New System.Drawing.Size(944, 549)
        Me.PageDataGrid_Контакты.TabIndex = 0
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 622)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(950, 27)
        Me.PageNavigator1.TabIndex = 4
        '
        'formКомпании
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 653)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.My_Tabs = New String() {"Свойства", "Архив"}
        Me.Name = "formКомпании"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка компании"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.groupTabs.ResumeLayout(False)
        Me.Компания.ResumeLayout(False)
        Me.MyPanelTable2.ResumeLayout(False)
        Me.MyPanelTable2.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.Сотрудники.ResumeLayout(False)
        Me.Сотрудники.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Компания As System.Windows.Forms.TabPage
    Friend WithEvents Сотрудники As System.Windows.Forms.TabPage
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents Фирма1 As galdelix.Controls.MyTextbox
    Friend WithEvents idФирма As galdelix.Controls.MyTextbox
    Friend WithEvents Комментарий As galdelix.Controls.MyTextbox
    Friend WithEvents ЮрНазвание As galdelix.Controls.MyTextbox
    Friend WithEvents Фирма As galdelix.Controls.MyTextbox
    Friend WithEvents WebСайт As galdelix.Controls.MyTextbox
    Friend WithEvents Email As galdelix.Controls.MyTextbox
    Friend WithEvents КПП As galdelix.Controls.MyTextbox
    Friend WithEvents Факс As galdelix.Controls.MyTextbox
    Friend WithEvents ИНН As galdelix.Controls.MyTextbox
    Friend WithEvents Телефон As galdelix.Controls.MyTextbox
    Friend WithEvents АдресФакт As galdelix.Controls.MyTextbox
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents СтавкаНДС As galdelix.Controls.MyTextbox
    Friend WithEvents idРуководитель As galdelix.Controls.MyComboBox
    Friend WithEvents idФирмаСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents idФирмаГород As galdelix.Controls.MyComboBox
    Friend WithEvents idФирмаСтрана As galdelix.Controls.MyComboBox
    Friend WithEvents idГлБухгалтер As galdelix.Controls.MyComboBox
    Friend WithEvents PageDataGrid_Контакты As galdelix.Controls.PageDataGrid
    Friend WithEvents КраткоеНазвание As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents MyPanelTable2 As galdelix.Controls.MyPanelTable
    Friend WithEvents idФирмаПрофиль As galdelix.Controls.MyComboBox
    Friend WithEvents idФирмаParent As galdelix.Controls.MyComboBox
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents idКассир As galdelix.Controls.MyComboBox
    Friend WithEvents Вкл As System.Windows.Forms.CheckBox
End Class
