<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formОтчеты
    Inherits System.Windows.Forms.Form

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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Filter_Date2 = New galdelix.Controls.MyDateTimePicker()
        Me.Filter_Date1 = New galdelix.Controls.MyDateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Filter_idКасса = New System.Windows.Forms.ComboBox()
        Me.КАССАНазванияBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportsApp_DataSet = New galdelix.ReportsApp_DataSet()
        Me.MyReportID = New System.Windows.Forms.ComboBox()
        Me.ButExcel = New System.Windows.Forms.Button()
        Me.ButWord = New System.Windows.Forms.Button()
        Me.ButSetCash = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.КАССА_названияTableAdapter = New galdelix.ReportsApp_DataSetTableAdapters.КАССА_названияTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.КАССАНазванияBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsApp_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(555, 11)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 49)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Экспорт в PDF"
        Me.ToolTip1.SetToolTip(Me.Button1, "Экспорт отчета в формат Adobe Reader")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Filter_Date2)
        Me.Panel1.Controls.Add(Me.Filter_Date1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Filter_idКасса)
        Me.Panel1.Controls.Add(Me.MyReportID)
        Me.Panel1.Controls.Add(Me.ButExcel)
        Me.Panel1.Controls.Add(Me.ButWord)
        Me.Panel1.Controls.Add(Me.ButSetCash)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1174, 137)
        Me.Panel1.TabIndex = 2
        '
        'Filter_Date2
        '
        Me.Filter_Date2.Location = New System.Drawing.Point(690, 101)
        Me.Filter_Date2.Name = "Filter_Date2"
        Me.Filter_Date2.Size = New System.Drawing.Size(212, 27)
        Me.Filter_Date2.TabIndex = 4
        Me.Filter_Date2.Value = New Date(2015, 4, 9, 14, 52, 37, 413)
        '
        'Filter_Date1
        '
        Me.Filter_Date1.Location = New System.Drawing.Point(690, 68)
        Me.Filter_Date1.Name = "Filter_Date1"
        Me.Filter_Date1.Size = New System.Drawing.Size(212, 27)
        Me.Filter_Date1.TabIndex = 4
        Me.Filter_Date1.Value = New Date(2015, 4, 9, 14, 52, 37, 413)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(548, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 19)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Дата окончания:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(572, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 19)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Дата начала:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 71)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(202, 19)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Название кассовой книги"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 19)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Отчеты по программе"
        '
        'Filter_idКасса
        '
        Me.Filter_idКасса.DataSource = Me.КАССАНазванияBindingSource
        Me.Filter_idКасса.DisplayMember = "Касса"
        Me.Filter_idКасса.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Filter_idКасса.FormattingEnabled = True
        Me.Filter_idКасса.Location = New System.Drawing.Point(18, 95)
        Me.Filter_idКасса.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Filter_idКасса.MaxDropDownItems = 20
        Me.Filter_idКасса.Name = "Filter_idКасса"
        Me.Filter_idКасса.Size = New System.Drawing.Size(523, 30)
        Me.Filter_idКасса.TabIndex = 1
        Me.Filter_idКасса.ValueMember = "idКасса"
        '
        'КАССАНазванияBindingSource
        '
        Me.КАССАНазванияBindingSource.DataMember = "КАССА названия"
        Me.КАССАНазванияBindingSource.DataSource = Me.ReportsApp_DataSet
        '
        'ReportsApp_DataSet
        '
        Me.ReportsApp_DataSet.DataSetName = "ReportsApp_DataSet"
        Me.ReportsApp_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MyReportID
        '
        Me.MyReportID.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MyReportID.FormattingEnabled = True
        Me.MyReportID.Items.AddRange(New Object() {"01. Долги компаний", "02. Долги собственников (ИТОГИ)"})
        Me.MyReportID.Location = New System.Drawing.Point(18, 30)
        Me.MyReportID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MyReportID.MaxDropDownItems = 20
        Me.MyReportID.Name = "MyReportID"
        Me.MyReportID.Size = New System.Drawing.Size(523, 30)
        Me.MyReportID.TabIndex = 1
        '
        'ButExcel
        '
        Me.ButExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButExcel.Location = New System.Drawing.Point(700, 11)
        Me.ButExcel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButExcel.Name = "ButExcel"
        Me.ButExcel.Size = New System.Drawing.Size(156, 49)
        Me.ButExcel.TabIndex = 0
        Me.ButExcel.Text = "Экспорт в Excel"
        Me.ButExcel.UseVisualStyleBackColor = True
        '
        'ButWord
        '
        Me.ButWord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButWord.Location = New System.Drawing.Point(865, 11)
        Me.ButWord.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButWord.Name = "ButWord"
        Me.ButWord.Size = New System.Drawing.Size(143, 49)
        Me.ButWord.TabIndex = 0
        Me.ButWord.Text = "Экспорт в Word"
        Me.ButWord.UseVisualStyleBackColor = True
        '
        'ButSetCash
        '
        Me.ButSetCash.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButSetCash.Location = New System.Drawing.Point(920, 71)
        Me.ButSetCash.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ButSetCash.Name = "ButSetCash"
        Me.ButSetCash.Size = New System.Drawing.Size(136, 49)
        Me.ButSetCash.TabIndex = 0
        Me.ButSetCash.Text = "Настройки"
        Me.ButSetCash.UseVisualStyleBackColor = True
        Me.ButSetCash.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ReportViewer1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1182, 658)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 149)
        Me.ReportViewer1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1176, 573)
        Me.ReportViewer1.TabIndex = 3
        '
        'КАССА_названияTableAdapter
        '
        Me.КАССА_названияTableAdapter.ClearBeforeFill = True
        '
        'formОтчеты
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 658)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "formОтчеты"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Отчеты по программе"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.КАССАНазванияBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsApp_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MyReportID As System.Windows.Forms.ComboBox
    Friend WithEvents ButExcel As System.Windows.Forms.Button
    Friend WithEvents ButWord As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Filter_Date2 As galdelix.Controls.MyDateTimePicker
    Friend WithEvents Filter_Date1 As galdelix.Controls.MyDateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Filter_idКасса As System.Windows.Forms.ComboBox
    Friend WithEvents ButSetCash As System.Windows.Forms.Button
    Friend WithEvents ReportsApp_DataSet As galdelix.ReportsApp_DataSet
    Friend WithEvents КАССАНазванияBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents КАССА_названияTableAdapter As galdelix.ReportsApp_DataSetTableAdapters.КАССА_названияTableAdapter
End Class
