<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formКассовыеПримеры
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
        Me.Описание1 = New galdelix.Controls.MyTextbox()
        Me.idПример = New galdelix.Controls.MyTextbox()
        Me.Вкл = New System.Windows.Forms.CheckBox()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Параметры = New System.Windows.Forms.TabPage()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.Группа = New galdelix.Controls.MyTextbox()
        Me.Сумма = New galdelix.Controls.MyTextbox()
        Me.Документ = New galdelix.Controls.MyTextbox()
        Me.СчетДебет = New galdelix.Controls.MyTextbox()
        Me.СчетКредит = New galdelix.Controls.MyTextbox()
        Me.idТипДок = New galdelix.Controls.MyComboBox()
        Me.ШифрАУ = New galdelix.Controls.MyComboBox()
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
        Me.Sections.Size = New System.Drawing.Size(958, 468)
        Me.Sections.TabIndex = 1
        '
        'Section1
        '
        Me.Section1.AutoScroll = True
        Me.Section1.AutoSize = True
        Me.Section1.Controls.Add(Me.Описание1)
        Me.Section1.Controls.Add(Me.idПример)
        Me.Section1.Controls.Add(Me.Вкл)
        Me.Section1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section1.Location = New System.Drawing.Point(3, 2)
        Me.Section1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(952, 34)
        Me.Section1.TabIndex = 0
        '
        'Описание1
        '
        Me.Описание1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Описание1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Описание1.ForeColor = System.Drawing.Color.Black
        Me.Описание1.Location = New System.Drawing.Point(117, 0)
        Me.Описание1.Margin = New System.Windows.Forms.Padding(4)
        Me.Описание1.My_Caption = ""
        Me.Описание1.My_ConnectionID = -1
        Me.Описание1.My_Fields = Nothing
        Me.Описание1.My_Format = Nothing
        Me.Описание1.My_FormatType = Nothing
        Me.Описание1.My_IsMultiselect = False
        Me.Описание1.My_Name = "Описание1"
        Me.Описание1.My_RegularExpression = ""
        Me.Описание1.My_SQL = ""
        Me.Описание1.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание1.My_WaterMarkText = ""
        Me.Описание1.Name = "Описание1"
        Me.Описание1.ReadOnly = True
        Me.Описание1.Size = New System.Drawing.Size(716, 30)
        Me.Описание1.TabIndex = 2
        Me.Описание1.TabStop = False
        '
        'idПример
        '
        Me.idПример.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.idПример.Dock = System.Windows.Forms.DockStyle.Left
        Me.idПример.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idПример.ForeColor = System.Drawing.Color.Black
        Me.idПример.Location = New System.Drawing.Point(0, 0)
        Me.idПример.Margin = New System.Windows.Forms.Padding(4)
        Me.idПример.My_Caption = ""
        Me.idПример.My_ConnectionID = -1
        Me.idПример.My_Fields = Nothing
        Me.idПример.My_Format = Nothing
        Me.idПример.My_FormatType = Nothing
        Me.idПример.My_IsMultiselect = False
        Me.idПример.My_Name = "idПример"
        Me.idПример.My_RegularExpression = ""
        Me.idПример.My_SQL = ""
        Me.idПример.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idПример.My_WaterMarkText = ""
        Me.idПример.Name = "idПример"
        Me.idПример.ReadOnly = True
        Me.idПример.Size = New System.Drawing.Size(109, 30)
        Me.idПример.TabIndex = 1
        Me.idПример.TabStop = False
        Me.idПример.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Вкл
        '
        Me.Вкл.AutoSize = True
        Me.Вкл.Location = New System.Drawing.Point(840, 7)
        Me.Вкл.Name = "Вкл"
        Me.Вкл.Size = New System.Drawing.Size(99, 22)
        Me.Вкл.TabIndex = 37
        Me.Вкл.Text = "Включить"
        Me.Вкл.UseVisualStyleBackColor = True
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.groupTabs)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(3, 40)
        Me.Section0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(952, 391)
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
        Me.groupTabs.Size = New System.Drawing.Size(952, 391)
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
        Me.Параметры.Size = New System.Drawing.Size(944, 360)
        Me.Параметры.TabIndex = 7
        Me.Параметры.Text = "Параметры"
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.ColumnCount = 4
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 289.0!))
        Me.MyPanelTable1.Controls.Add(Me.Описание, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Группа, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Сумма, 1, 4)
        Me.MyPanelTable1.Controls.Add(Me.Документ, 1, 5)
        Me.MyPanelTable1.Controls.Add(Me.СчетДебет, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.СчетКредит, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idТипДок, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.ШифрАУ, 3, 1)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(5, 5)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = Nothing
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 7
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(934, 350)
        Me.MyPanelTable1.TabIndex = 194
        '
        'Описание
        '
        Me.Описание.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Описание, 3)
        Me.Описание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Описание.ForeColor = System.Drawing.Color.Black
        Me.Описание.Location = New System.Drawing.Point(108, 68)
        Me.Описание.Margin = New System.Windows.Forms.Padding(4)
        Me.Описание.Multiline = True
        Me.Описание.My_Caption = "Описание:"
        Me.Описание.My_ConnectionID = -1
        Me.Описание.My_Fields = Nothing
        Me.Описание.My_Format = Nothing
        Me.Описание.My_FormatType = Nothing
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = "Приход денег из банка"
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(822, 52)
        Me.Описание.TabIndex = 0
        '
        'Группа
        '
        Me.Группа.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Группа, 3)
        Me.Группа.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Группа.ForeColor = System.Drawing.Color.Black
        Me.Группа.Location = New System.Drawing.Point(108, 128)
        Me.Группа.Margin = New System.Windows.Forms.Padding(4)
        Me.Группа.Multiline = True
        Me.Группа.My_Caption = "Группа:"
        Me.Группа.My_ConnectionID = -1
        Me.Группа.My_Fields = Nothing
        Me.Группа.My_Format = Nothing
        Me.Группа.My_FormatType = Nothing
        Me.Группа.My_IsMultiselect = False
        Me.Группа.My_Name = "Группа"
        Me.Группа.My_RegularExpression = ""
        Me.Группа.My_SQL = ""
        Me.Группа.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Группа.My_WaterMarkText = "Зарплата"
        Me.Группа.Name = "Группа"
        Me.Группа.Size = New System.Drawing.Size(822, 52)
        Me.Группа.TabIndex = 1
        '
        'Сумма
        '
        Me.Сумма.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Сумма, 3)
        Me.Сумма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Сумма.ForeColor = System.Drawing.Color.Black
        Me.Сумма.Location = New System.Drawing.Point(108, 188)
        Me.Сумма.Margin = New System.Windows.Forms.Padding(4)
        Me.Сумма.Multiline = True
        Me.Сумма.My_Caption = "Сумма:"
        Me.Сумма.My_ConnectionID = -1
        Me.Сумма.My_Fields = Nothing
        Me.Сумма.My_Format = Nothing
        Me.Сумма.My_FormatType = Nothing
        Me.Сумма.My_IsMultiselect = False
        Me.Сумма.My_Name = "Сумма"
        Me.Сумма.My_RegularExpression = ""
        Me.Сумма.My_SQL = ""
        Me.Сумма.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Сумма.My_WaterMarkText = "Сумма по зарплате"
        Me.Сумма.Name = "Сумма"
        Me.Сумма.Size = New System.Drawing.Size(822, 59)
        Me.Сумма.TabIndex = 5
        '
        'Документ
        '
        Me.Документ.BackColor = System.Drawing.Color.White
        Me.MyPanelTable1.SetColumnSpan(Me.Документ, 3)
        Me.Документ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Документ.ForeColor = System.Drawing.Color.Black
        Me.Документ.Location = New System.Drawing.Point(108, 255)
        Me.Документ.Margin = New System.Windows.Forms.Padding(4)
        Me.Документ.Multiline = True
        Me.Документ.My_Caption = "Документ:"
        Me.Документ.My_ConnectionID = -1
        Me.Документ.My_Fields = Nothing
        Me.Документ.My_Format = Nothing
        Me.Документ.My_FormatType = Nothing
        Me.Документ.My_IsMultiselect = False
        Me.Документ.My_Name = "Документ"
        Me.Документ.My_RegularExpression = ""
        Me.Документ.My_SQL = ""
        Me.Документ.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Документ.My_WaterMarkText = "Выписка из банка"
        Me.Документ.Name = "Документ"
        Me.Документ.Size = New System.Drawing.Size(822, 54)
        Me.Документ.TabIndex = 6
        '
        'СчетДебет
        '
        Me.СчетДебет.BackColor = System.Drawing.Color.White
        Me.СчетДебет.Dock = System.Windows.Forms.DockStyle.Fill
        Me.СчетДебет.ForeColor = System.Drawing.Color.Black
        Me.СчетДебет.Location = New System.Drawing.Point(108, 4)
        Me.СчетДебет.Margin = New System.Windows.Forms.Padding(4)
        Me.СчетДебет.My_Caption = "Счет дебет:"
        Me.СчетДебет.My_ConnectionID = -1
        Me.СчетДебет.My_Fields = Nothing
        Me.СчетДебет.My_Format = Nothing
        Me.СчетДебет.My_FormatType = Nothing
        Me.СчетДебет.My_IsMultiselect = False
        Me.СчетДебет.My_Name = "СчетДебет"
        Me.СчетДебет.My_RegularExpression = ""
        Me.СчетДебет.My_SQL = ""
        Me.СчетДебет.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.СчетДебет.My_WaterMarkText = "50.01"
        Me.СчетДебет.Name = "СчетДебет"
        Me.СчетДебет.Size = New System.Drawing.Size(92, 24)
        Me.СчетДебет.TabIndex = 4
        '
        'СчетКредит
        '
        Me.СчетКредит.BackColor = System.Drawing.Color.White
        Me.СчетКредит.Dock = System.Windows.Forms.DockStyle.Fill
        Me.СчетКредит.ForeColor = System.Drawing.Color.Black
        Me.СчетКредит.Location = New System.Drawing.Point(108, 36)
        Me.СчетКредит.Margin = New System.Windows.Forms.Padding(4)
        Me.СчетКредит.My_Caption = "Счет кредит:"
        Me.СчетКредит.My_ConnectionID = -1
        Me.СчетКредит.My_Fields = Nothing
        Me.СчетКредит.My_Format = Nothing
        Me.СчетКредит.My_FormatType = Nothing
        Me.СчетКредит.My_IsMultiselect = False
        Me.СчетКредит.My_Name = "СчетКредит"
        Me.СчетКредит.My_RegularExpression = ""
        Me.СчетКредит.My_SQL = ""
        Me.СчетКредит.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.СчетКредит.My_WaterMarkText = "51"
        Me.СчетКредит.Name = "СчетКредит"
        Me.СчетКредит.Size = New System.Drawing.Size(92, 24)
        Me.СчетКредит.TabIndex = 4
        '
        'idТипДок
        '
        Me.idТипДок.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idТипДок.FormattingEnabled = True
        Me.idТипДок.Location = New System.Drawing.Point(648, 3)
        Me.idТипДок.My_Caption = "Тип документа:"
        Me.idТипДок.My_ConnectionID = -1
        Me.idТипДок.My_DataSource = "Combobox_ALL_*"
        Me.idТипДок.My_Fields = Nothing
        Me.idТипДок.My_Filter = ""
        Me.idТипДок.My_IsAddBlankRow = False
        Me.idТипДок.My_IsAutoComplateMode = True
        Me.idТипДок.My_Name = "idТипДок"
        Me.idТипДок.My_SQL = ""
        Me.idТипДок.My_TypeCombobox = Nothing
        Me.idТипДок.Name = "idТипДок"
        Me.idТипДок.Size = New System.Drawing.Size(283, 26)
        Me.idТипДок.TabIndex = 78
        '
        'ШифрАУ
        '
        Me.ШифрАУ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ШифрАУ.FormattingEnabled = True
        Me.ШифрАУ.Location = New System.Drawing.Point(648, 35)
        Me.ШифрАУ.My_Caption = "Шифр учета:"
        Me.ШифрАУ.My_ConnectionID = -1
        Me.ШифрАУ.My_DataSource = "Combobox_ALL_*"
        Me.ШифрАУ.My_Fields = Nothing
        Me.ШифрАУ.My_Filter = ""
        Me.ШифрАУ.My_IsAddBlankRow = False
        Me.ШифрАУ.My_IsAutoComplateMode = True
        Me.ШифрАУ.My_Name = "ШифрАУ"
        Me.ШифрАУ.My_SQL = ""
        Me.ШифрАУ.My_TypeCombobox = Nothing
        Me.ШифрАУ.Name = "ШифрАУ"
        Me.ШифрАУ.Size = New System.Drawing.Size(283, 26)
        Me.ШифрАУ.TabIndex = 78
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 437)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(950, 27)
        Me.PageNavigator1.TabIndex = 4
        '
        'formКассовыеПримеры
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 468)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.My_Tabs = New String() {"Свойства", "Архив"}
        Me.Name = "formКассовыеПримеры"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка примера проводки"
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
    Friend WithEvents Описание1 As galdelix.Controls.MyTextbox
    Friend WithEvents idПример As galdelix.Controls.MyTextbox
    Friend WithEvents Документ As galdelix.Controls.MyTextbox
    Friend WithEvents Описание As galdelix.Controls.MyTextbox
    Friend WithEvents Сумма As galdelix.Controls.MyTextbox
    Friend WithEvents Группа As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Вкл As System.Windows.Forms.CheckBox
    Friend WithEvents СчетКредит As galdelix.Controls.MyTextbox
    Friend WithEvents СчетДебет As galdelix.Controls.MyTextbox
    Friend WithEvents idТипДок As galdelix.Controls.MyComboBox
    Friend WithEvents ШифрАУ As galdelix.Controls.MyComboBox
End Class
