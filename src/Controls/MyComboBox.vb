Namespace Controls
    ''' <summary>A combo box listing the view My_DataSource (with * replaced by My_Name).</summary>
    Public Class MyComboBox
        Inherits ComboBox

        ''' <summary>
        ''' Of these values, only ComboBox_Const_Array changes what FillList does: it fills plain
        ''' text items instead of binding a table, and every other value takes the bound path.
        ''' </summary>
        Public Enum EnumTypeCombobox
            None = 0
            ComboBox_Const_Array
            DBTable
            My_Должность
            comboBox_CONST_table
            comboBox_Query
            Ввод
            Выбор_значения
            Выпадающий_Список
            Заполнение
            Заполнение2
        End Enum

        Private caption As String = ""
        ''' <summary>
        ''' Place creates this label once and keeps it here, so later caption changes only set its
        ''' text.
        ''' </summary>
        Private captionLabel As Label

        Public Property My_Name As String = ""
        Public Property My_ConnectionID As Integer = -1
        Public Property My_DataSource As String = ""
        Public Property My_Filter As String = ""
        Public Property My_IsAddBlankRow As Boolean
        Public Property My_SQL As String
        Public Property My_Fields As String()
        Public Property My_TypeCombobox As EnumTypeCombobox

        Public Property My_Caption As String
            Get
                Return caption
            End Get
            Set(value As String)
                caption = value
                ' The label can only be made once the box sits in a TableLayoutPanel column past
                ' the first; a caption set before the box has that parent is placed again by
                ' OnParentChanged.
                Place(Me, captionLabel, value)
            End Set
        End Property

        Public Property My_IsAutoComplateMode As Boolean
            Get
                Return AutoCompleteMode <> AutoCompleteMode.None
            End Get
            Set(value As Boolean)
                ' Suggestions come from the list items, so they only appear after FillList has
                ' filled the list.
                AutoCompleteMode = If(value, AutoCompleteMode.SuggestAppend, AutoCompleteMode.None)
                AutoCompleteSource = If(value, AutoCompleteSource.ListItems, AutoCompleteSource.None)
            End Set
        End Property

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            Place(Me, captionLabel, caption)
        End Sub

        ''' <summary>
        ''' Reads the list: text items for a constant array, otherwise bound to the first column as value
        ''' and the second (or first) as display. With My_Filter, only the rows whose column equals the
        ''' form's control of that name. No view, no list.
        ''' </summary>
        Public Sub FillList()
            If My_DataSource = "" Then Return
            ' Each * in the view name becomes My_Name; for example, a view "List_*" with My_Name
            ' "Town" reads [List_Town].
            Dim dt As DataTable = Core.INIT.Dlookup("SELECT * FROM [" & My_DataSource.Replace("*", My_Name) & "]", My_ConnectionID)
            If dt Is Nothing OrElse dt.Columns.Count = 0 Then Return
            Dim frm As Form = FindForm()
            ' The filter works only when the box is on a form and the view has a column named like
            ' the filter; otherwise the whole view is listed.
            If My_Filter <> "" AndAlso frm IsNot Nothing AndAlso dt.Columns.Contains(My_Filter) Then
                Dim found = frm.Controls.Find(My_Filter, True)
                If found.Length > 0 Then
                    Dim ctl As Control = found(0)
                    ' A bound combo gives its SelectedValue and any other control gives its Text;
                    ' a null value compares as "".
                    Dim value As Object = If(TypeOf ctl Is ComboBox AndAlso CType(ctl, ComboBox).ValueMember <> "", CType(ctl, ComboBox).SelectedValue, ctl.Text)
                    ' Looping over the array from Select rather than over Rows lets rows be
                    ' deleted mid-loop, and AcceptChanges then drops them so only the matching
                    ' rows reach the binding.
                    For Each r As DataRow In dt.Select()
                        If r(My_Filter).ToString <> Core.INIT.nz(value, "").ToString Then r.Delete()
                    Next
                    dt.AcceptChanges()
                End If
            End If
            If My_TypeCombobox = EnumTypeCombobox.ComboBox_Const_Array Then
                ' Clearing Items would wipe the typed text, so it is kept and put back.
                Dim text1 As String = Text
                Items.Clear()
                For Each r As DataRow In dt.Rows
                    Items.Add(r(0).ToString)
                Next
                Text = text1
                Return
            End If
            If dt.Columns(0).DataType Is GetType(Long) Then
                ' Ids come back as Long; the list holds Integer values, as the code sets them.
                Dim ids As DataTable = dt.Clone()
                ' A column's DataType can only change while the table is empty, so the empty clone
                ' is retyped first and the rows are imported after.
                ids.Columns(0).DataType = GetType(Integer)
                For Each r As DataRow In dt.Rows
                    ids.ImportRow(r)
                Next
                dt = ids
            End If
            ' The blank row at index 0 lets the user choose nothing; its value is DBNull.
            If My_IsAddBlankRow Then dt.Rows.InsertAt(dt.NewRow, 0)
            ' Rebinding resets the selection, so the value is kept and restored by value; it
            ' survives only if the new list still holds it, and with none kept nothing is selected
            ' rather than the first row.
            Dim selected As Object = SelectedValue
            DisplayMember = dt.Columns(Math.Min(1, dt.Columns.Count - 1)).ColumnName
            ValueMember = dt.Columns(0).ColumnName
            DataSource = dt
            If selected IsNot Nothing Then SelectedValue = selected Else SelectedIndex = -1
        End Sub

        ''' <summary>Selects the item of that value (converted to the list's value type); none for DBNull.</summary>
        Public Sub SetValue(ByVal value As Object)
            ' Both Nothing and DBNull clear the selection.
            If Core.INIT.nz(value, Nothing) Is Nothing Then
                SelectedIndex = -1
            Else
                ' Converting to the list's value type lets a record value be matched; for example,
                ' a Long key 5 becomes Integer 5 after FillList's retyping. This needs DataSource
                ' to be the DataTable that FillList bound.
                SelectedValue = Convert.ChangeType(value, CType(DataSource, DataTable).Columns(0).DataType)
            End If
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            ' A filtered list is read again on each entry, so it follows the current value of the
            ' control it is filtered by.
            If My_Filter <> "" Then FillList()
            MyBase.OnEnter(e)
        End Sub
    End Class
End Namespace
