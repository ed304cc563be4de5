Namespace Controls
    ''' <summary>A [Menu] row's table shown a page at a time in a grid, with its navigator.</summary>
    Public Class PageDataGrid
        Inherits UserControl

        ''' <summary>Rows are added with New: Mono's grid starts a row whenever its new-row line is entered, and ends the program when one typed into is left.</summary>
        Public WithEvents DataGridView1 As New DataGridView With {.Dock = DockStyle.Fill, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .AllowUserToAddRows = False}
        Public WithEvents PageNavigator1 As New PageNavigator With {.Dock = DockStyle.Bottom, .AutoSize = True}
        Public PageSize As Integer = 20
        Public Page As Integer
        Public Menu As Core.Menus
        Private Filter As String = ""
        Private ConnectionID As Integer

        Public Sub New()
            Controls.Add(DataGridView1)
            Controls.Add(PageNavigator1)
            PageNavigator1.PageDataGrid1 = Me
            PageNavigator1.DataGridView1 = DataGridView1
            PageNavigator1.SetDefaultButtons(PageNavigator.TypeView.CHECK)
        End Sub

        ''' <summary>Shows the table of the [Menu] row with that Tag, WHERE filter when one is given.</summary>
        Public Sub Setting(ByVal MenuTag As String, ByVal Filter As String, ByVal ConnectionID As Integer, ByVal [ReadOnly] As Boolean, ByVal Pager As Boolean)
            Menu = Core.Menus.Find(MenuTag)
            Me.Filter = Filter
            Me.ConnectionID = ConnectionID
            DataGridView1.ReadOnly = [ReadOnly]
            PageNavigator1.Pager_Exists = Pager
            If Not Pager Then PageSize = Integer.MaxValue
            ShowPage(0)
        End Sub

        Private Function RowCount() As Integer
            Dim dt = Core.INIT.Dlookup("SELECT Count(*) FROM [" & Menu.TableName & "]" & If(Filter = "", "", " WHERE " & Filter), ConnectionID)
            Return If(dt Is Nothing, 0, CInt(dt.Rows(0)(0)))
        End Function

        ''' <summary>Reads page n (counted from 0, kept within the pages there are).</summary>
        Public Sub ShowPage(ByVal n As Integer)
            If Menu Is Nothing Then Return
            Dim pages As Integer = Math.Max(1, CInt(Math.Ceiling(RowCount() / PageSize)))
            Page = Math.Max(0, Math.Min(n, pages - 1))
            Dim da As Common.DbDataAdapter = New Core.MyAdapter().GetDbDataAdapter("SELECT * FROM [" & Menu.TableName & "]" & If(Filter = "", "", " WHERE " & Filter) & " ORDER BY [" & Menu.KeyField & "]", CommandType.Text, ConnectionID, True)
            If da Is Nothing Then Return
            Dim dt As New DataTable(Menu.TableName)
            da.Fill(Page * PageSize, PageSize, dt)
            DataGridView1.DataSource = dt
            PageNavigator1.PageLabel.Text = String.Format("{0} / {1}", Page + 1, pages)
        End Sub

        Public ReadOnly Property Table As DataTable
            Get
                Return TryCast(DataGridView1.DataSource, DataTable)
            End Get
        End Property

        ''' <summary>Writes the rows added, changed or deleted in the grid; a row started and left empty is not written.</summary>
        Public Function SaveRows() As Boolean
            DataGridView1.EndEdit()
            BindingContext(Table).EndCurrentEdit()
            For Each r As DataRow In Table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                If r.RowState = DataRowState.Added AndAlso r.ItemArray.All(Function(v) Core.INIT.nz(v, Nothing) Is Nothing) Then Continue For
                If Not Core.MyAdapter.SaveRow(r, Menu.TableName, Menu.KeyField, ConnectionID) Then
                    MsgBox(Core.INIT.ErrorText, MsgBoxStyle.Critical, Menu.Caption)
                    Return False
                End If
            Next
            Return True
        End Function

        ''' <summary>Opens an empty card, or starts a new row where the table has no card.</summary>
        Public Sub NewRecord()
            If OpenCard(Nothing) OrElse DataGridView1.ReadOnly Then Return
            Dim row As DataRow = Table.NewRow
            PageNavigator1.RaiseDefaultValuesNeeded(row)
            Table.Rows.Add(row)
            DataGridView1.CurrentCell = DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.DataBoundItem IsNot Nothing AndAlso CType(r.DataBoundItem, DataRowView).Row Is row).Cells(0)
        End Sub

        Public Sub DeleteRow()
            Dim row = DataGridView1.CurrentRow
            If row Is Nothing Then Return
            CType(row.DataBoundItem, DataRowView).Row.Delete()
            If SaveRows() Then ShowPage(Page)
        End Sub

        ''' <summary>Opens the key's record (Nothing: a new one) in the menu row's card; False when it has none.</summary>
        Public Function OpenCard(ByVal key As Object) As Boolean
            Dim t As Type = GetType(PageDataGrid).Assembly.GetType("galdelix." & Menu.CardForm)
            If Menu.CardForm = "" OrElse t Is Nothing Then Return False
            CType(Activator.CreateInstance(t), FormDefault).Open(Menu, key)
            Return True
        End Function

        Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
            If e.RowIndex < 0 Then Return
            OpenCard(CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row(Menu.KeyField))
        End Sub
    End Class

    ''' <summary>A form filled by one catalogue grid.</summary>
    Public Class FormCatalog
        Inherits Form

        Protected WithEvents PageDataGrid1 As New PageDataGrid With {.Dock = DockStyle.Fill}

        Public Sub New()
            Controls.Add(PageDataGrid1)
        End Sub

        Protected ReadOnly Property DataGridView1 As DataGridView
            Get
                Return PageDataGrid1.DataGridView1
            End Get
        End Property
    End Class
End Namespace
