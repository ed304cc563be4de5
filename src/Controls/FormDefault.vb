Namespace Controls
    ''' <summary>
    ''' The record card: a [Menu] row names the table and key column; the card loads the record with
    ''' that key (none for a new one) into every control whose Name is a column.
    ''' </summary>
    Public Class FormDefault
        Inherits Form

        Public Property My_Tabs As String()
        ''' <summary>The [Menu] row of the catalogue: TableName, KeyField, ConnectionID.</summary>
        Public MenuRow As Core.Menus
        ''' <summary>The record shown; a new record is an added row.</summary>
        Public Record As DataRow
        ''' <summary>Date pickers whose column is empty in the record and that nobody has set since: saved empty.</summary>
        Private ReadOnly EmptyDates As New List(Of DateTimePicker)
        Private ReadOnly TopStrip As New ToolStrip
        Private WithEvents ReportButton As New ToolStripButton("Кассовая книга") With {.Name = "Report"}

        Public Sub New()
            TopStrip.Items.Add(ReportButton)
            Controls.Add(TopStrip)
        End Sub

        ''' <summary>Shows the card for the record with that key, or for a new record.</summary>
        Public Sub Open(ByVal menu As Core.Menus, Optional ByVal key As Object = Nothing)
            MenuRow = menu
            LoadRecord(key)
            Show()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            TopStrip.SendToBack()
            ' Under a smaller font the scaled card would cut its content off: it grows to fit it.
            Dim body = Controls.Cast(Of Control).FirstOrDefault(Function(c) c.Dock = DockStyle.Fill)
            If body IsNot Nothing Then ClientSize = New Size(Math.Max(ClientSize.Width, body.PreferredSize.Width), Math.Max(ClientSize.Height, body.PreferredSize.Height + TopStrip.Height))
            For Each c As MyComboBox In FieldControls().OfType(Of MyComboBox)()
                c.FillList()
            Next
            ShowRecord()
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Every control of the card, at any depth.</summary>
        Friend Function FieldControls(Optional ByVal parent As Control = Nothing) As List(Of Control)
            Dim list As New List(Of Control)
            For Each c As Control In If(parent, Me).Controls
                list.Add(c)
                list.AddRange(FieldControls(c))
            Next
            Return list
        End Function

        ''' <summary>Reads the record with that key (Nothing: an empty new row) on the menu's connection.</summary>
        Public Sub LoadRecord(ByVal key As Object)
            Dim da = New Core.MyAdapter().GetDbDataAdapter("SELECT * FROM [" & MenuRow.TableName & "] WHERE [" & MenuRow.KeyField & "] = ?", CommandType.Text, MenuRow.ConnectionID, True)
            If da Is Nothing Then Return
            Dim p As Common.DbParameter = da.SelectCommand.CreateParameter()
            p.Value = If(key, DBNull.Value)
            da.SelectCommand.Parameters.Add(p)
            Dim dt As New DataTable(MenuRow.TableName)
            da.Fill(dt)
            If dt.Rows.Count = 0 Then dt.Rows.Add(dt.NewRow)
            Record = dt.Rows(0)
        End Sub

        ''' <summary>Puts the record into the controls named as its columns, and sets the card's grids.</summary>
        Public Sub ShowRecord()
            If Record Is Nothing Then Return
            ' Lists first, filtered ones once the controls they filter by hold the record, then the
            ' other fields again, so that what the lists' handlers write gives way to the record.
            Dim all = FieldControls()
            Dim others = all.Where(Function(x) Not TypeOf x Is ComboBox)
            For Each c As Control In all.Where(Function(x) TypeOf x Is ComboBox AndAlso Not IsFiltered(x)).Concat(others).Concat(all.Where(AddressOf IsFiltered)).Concat(others)
                If IsFiltered(c) Then CType(c, MyComboBox).FillList()
                If Record.Table.Columns.Contains(c.Name) Then
                    Dim v As Object = Record(c.Name)
                    If TypeOf c Is CheckBox Then
                        CType(c, CheckBox).Checked = Core.INIT.nz(v, False)
                    ElseIf TypeOf c Is DateTimePicker Then
                        If Not IsDBNull(v) Then
                            CType(c, DateTimePicker).Value = v
                        ElseIf Not EmptyDates.Contains(c) Then
                            EmptyDates.Add(c)
                            AddHandler CType(c, DateTimePicker).ValueChanged, Sub(sender, e) EmptyDates.Remove(sender)
                        End If
                    ElseIf TypeOf c Is MyComboBox AndAlso CType(c, ComboBox).DataSource IsNot Nothing Then
                        CType(c, MyComboBox).SetValue(v)
                    Else
                        c.Text = v.ToString
                    End If
                End If
                If TypeOf c Is PageDataGrid AndAlso c.Name.StartsWith("PageDataGrid_") Then
                    CType(c, PageDataGrid).Setting("Каталог_" & c.Name.Substring(13), "[" & MenuRow.KeyField & "] = " & CLng(Val(Core.INIT.nz(Record(MenuRow.KeyField), 0).ToString)), MenuRow.ConnectionID, False, True)
                End If
            Next
        End Sub

        Private Shared Function IsFiltered(ByVal c As Control) As Boolean
            Return TypeOf c Is MyComboBox AndAlso CType(c, MyComboBox).My_Filter <> ""
        End Function

        ''' <summary>Copies the controls named as columns into the record, the key column aside.</summary>
        Public Sub ReadControls()
            For Each c As Control In FieldControls()
                If Not Record.Table.Columns.Contains(c.Name) OrElse c.Name = MenuRow.KeyField Then Continue For
                Dim col As DataColumn = Record.Table.Columns(c.Name)
                Dim v As Object
                If TypeOf c Is CheckBox Then
                    v = CType(c, CheckBox).Checked
                ElseIf TypeOf c Is DateTimePicker Then
                    v = If(EmptyDates.Contains(c), DBNull.Value, CType(c, DateTimePicker).Value)
                ElseIf TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DataSource IsNot Nothing Then
                    v = Core.INIT.nz(CType(c, ComboBox).SelectedValue, DBNull.Value)
                Else
                    v = Core.INIT.nz(c.Text, DBNull.Value)
                    Try
                        If col.DataType IsNot GetType(String) AndAlso col.DataType IsNot GetType(Object) AndAlso Not IsDBNull(v) Then v = Convert.ChangeType(v, col.DataType)
                    Catch ex As FormatException
                        Throw New FormatException(col.ColumnName & ": «" & c.Text & "» — " & ex.Message, ex)
                    End Try
                End If
                If Not Record(col).Equals(v) Then Record(col) = v
            Next
        End Sub

        Private Sub ReportButton_Click(sender As Object, e As EventArgs) Handles ReportButton.Click
            DoCmd.TopButtonClick(Me, "Report")
        End Sub
    End Class
End Namespace
