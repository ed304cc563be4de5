''' <summary>The catalogues, opened from the main menu.</summary>
Public Class CatalogTests
    Inherits DataTest

    ''' <summary>
    ''' Opens the entry through the main menu, pumps, and takes the newest catalogue window. Each
    ''' catalogue window is expected to hold exactly one grid.
    ''' </summary>
    Private Function Catalog(ByVal tag As String) As PageDataGrid
        MyForm_Menu.OpenMenu(Menus.Find(tag))
        Pump()
        Return Application.OpenForms.OfType(Of FormКаталог).Last.Controls.OfType(Of PageDataGrid).Single
    End Function

    ''' <summary>
    ''' Returns the text of one column for the rows on the current page only; DBNull becomes an
    ''' empty string.
    ''' </summary>
    Private Shared Function Column(ByVal grid As PageDataGrid, ByVal name As String) As String()
        Return grid.Table.Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString).ToArray
    End Function

    Private Shared Sub Click(ByVal grid As PageDataGrid, ByVal name As String)
        CType(grid.PageNavigator1.Controls.Find(name, True)(0), Button).PerformClick()
        Pump()
    End Sub

    ''' <summary>
    ''' All eight documents fit the default page. With three to a page there are ceil(8 / 3) = 3
    ''' pages, and the last holds only 7 and 8.
    ''' </summary>
    <Test> Public Sub CatalogueShowsItsTableAPageAtATime()
        Dim grid = Catalog("Каталог_КассовыеДокументы")
        Assert.That(Column(grid, "NДок"), [Is].EqualTo({"1", "2", "3", "4", "5", "6", "7", "8"}))
        grid.PageSize = 3
        Click(grid, "Last")
        Assert.That(Column(grid, "NДок"), [Is].EqualTo({"7", "8"}))
        Assert.That(grid.PageNavigator1.PageLabel.Text, [Is].EqualTo("3 / 3"))
        Click(grid, "Previous")
        Assert.That(Column(grid, "NДок"), [Is].EqualTo({"4", "5", "6"}))
        ' Two clicks of Next from page 2 reach page 3 and then must stop there.
        Click(grid, "Next") : Click(grid, "Next")
        Assert.That(grid.PageNavigator1.PageLabel.Text, [Is].EqualTo("3 / 3"), "no page past the last")
    End Sub

    <Test> Public Sub SaveWritesEditedAndAddedRowsAndDeleteRemovesTheSelectedOne()
        Dim grid = Catalog("Каталог_SUPPORT")
        Dim started As New List(Of DataRow)
        ' The handler's row parameter is ByRef, as the navigator's event declares it. The lambda
        ' only records which rows were handed on for defaults.
        AddHandler grid.PageNavigator1.OnDefaultValuesNeeded, Sub(sender As Object, ByRef row As DataRow) started.Add(row)
        grid.Table.Rows(0)("Тема") = "Изменена"
        Dim added = grid.Table.NewRow
        added("Тема") = "Добавлена" : added("StatusID") = 0
        grid.Table.Rows.Add(added)
        ' One save must write both the edited first row and the added row. The added row gets key
        ' 4 after the three seeded rows, and that key is copied back into the DataRow.
        Click(grid, "Save")
        Assert.That(INIT.Dlookup("SELECT Тема FROM [SUPPORT] ORDER BY idSupport", -1).Rows.Cast(Of DataRow).Select(Function(r) r(0)),
                    [Is].EqualTo({"Изменена", "Проверить шаблоны ордеров", "Перенести старые документы", "Добавлена"}))
        Assert.That(added("idSupport"), [Is].EqualTo(4))

        ' With row 0 edited, grid row 1 holds the seeded row with key 2, which is the one Delete
        ' removes.
        grid.DataGridView1.CurrentCell = grid.DataGridView1.Rows(1).Cells(0)
        Click(grid, "Delete")
        Assert.That(Scalar("SELECT Count(*) FROM [SUPPORT] WHERE idSupport = 2"), [Is].EqualTo(0))

        ' SUPPORT has no card, so New starts a row in the grid and hands that row to
        ' OnDefaultValuesNeeded. It must still be in the Added state.
        Click(grid, "New")
        Assert.That(CType(grid.DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row, [Is].SameAs(started.Single), "SUPPORT has no card: New starts a row in the grid, handed on for its defaults")
        Assert.That(started.Single.RowState, [Is].EqualTo(DataRowState.Added))
    End Sub

    <Test> Public Sub DeletingTheLastRowOfAPageRemovesOnlyThatRow()
        Dim grid = Catalog("Каталог_SUPPORT")
        ' Two rows to a page puts keys 1 and 2 on page 0. Deleting the second row leaves 1 and 3
        ' stored, and the page must be refilled from the table rather than left short.
        grid.PageSize = 2
        grid.ShowPage(0)
        grid.DataGridView1.CurrentCell = grid.DataGridView1.Rows(1).Cells(1)
        Click(grid, "Delete")
        Assert.That(INIT.Dlookup("SELECT idSupport FROM [SUPPORT] ORDER BY idSupport", -1).Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))).ToArray, [Is].EqualTo({1, 3}))
        Assert.That(Column(grid, "idSupport"), [Is].EqualTo({"1", "3"}), "the page as the table holds it")
        ' These moves carry no assertion. The test fails at this point only if moving the current
        ' cell over the refilled page throws.
        grid.DataGridView1.CurrentCell = grid.DataGridView1.Rows(0).Cells(1)
        grid.DataGridView1.CurrentCell = grid.DataGridView1.Rows(1).Cells(2)
        Pump()
    End Sub

    <Test> Public Sub ARowStartedButLeftEmptyIsNotSaved()
        Dim grid = Catalog("Каталог_SUPPORT")
        Click(grid, "New")
        ' Moving off the new row without typing anything must leave it unsaved, so the table keeps
        ' its three seeded rows.
        grid.DataGridView1.CurrentCell = grid.DataGridView1.Rows(grid.DataGridView1.Rows.Count - 1).Cells(2)
        Pump()
        Click(grid, "Save")
        Assert.That(Scalar("SELECT Count(*) FROM [SUPPORT]"), [Is].EqualTo(3))
    End Sub

    <Test> Public Sub SupportRowsAreColouredByStatus()
        Dim grid = Catalog("Каталог_SUPPORT")
        Dim colours = grid.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(
            Function(r)
                ' Reading FormattedValue makes the grid raise CellFormatting for that cell. Any
                ' per-row colouring done in that event has therefore run before ForeColor is read.
                Dim shown = r.Cells(0).FormattedValue
                Return r.DefaultCellStyle.ForeColor
            End Function)
        Assert.That(colours, [Is].EqualTo({Color.Green, Color.Black, Color.Gray}))
    End Sub

    <Test> Public Sub DoubleClickOpensTheRowsCardAndNewAnEmptyOne()
        Dim grid = Catalog("Каталог_КассовыеДокументы")
        ' OnCellDoubleClick is protected, so it is invoked by reflection. Column 1, row 2 is the
        ' third document, key 3.
        grid.DataGridView1.GetType.GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid.DataGridView1, {New DataGridViewCellEventArgs(1, 2)})
        Pump()
        Dim card = Application.OpenForms.OfType(Of formКассовыеДокументы).Single
        Assert.That({card.idДокумент.Text, card.Nдок.Text, card.Назначение.Text}, [Is].EqualTo({"3", "3", "ЗАО Ромашка"}))
        ' New from the catalogue opens an empty card numbered one past the eight stored documents.
        Click(grid, "New")
        Assert.That(Application.OpenForms.OfType(Of formКассовыеДокументы).Last.Nдок.Text, [Is].EqualTo("9"))
    End Sub
End Class
