''' <summary>
''' Shows a paged catalog grid set up from the current menu. Load binds the grid to that menu's tag
''' and connection, then attaches the cell-formatting and default-value handlers.
''' </summary>
Public Class FormКаталог
    Public MenuTag As String = ""
    Private Sub PageDataGrid1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageDataGrid1.Load
        ' The formatting handler checks MenuTag on every cell, so it is stored here on Load.
        MenuTag = galdelix.Core.INIT.CurrentMenu.Tag
        PageDataGrid1.Setting(MenuTag, "", galdelix.Core.INIT.CurrentMenu.ConnectionID, False, True)
        PageDataGrid1.PageNavigator1.SetDefaultButtons(galdelix.Controls.PageNavigator.TypeView.[CHECK])
        AddHandler PageDataGrid1.DataGridView1.CellFormatting, AddressOf DataGridView1_CellFormatting

        ' Removing the handler first keeps it attached once even if Load runs again. Removing a
        ' handler that is not attached does nothing.
        RemoveHandler PageDataGrid1.PageNavigator1.OnDefaultValuesNeeded, AddressOf DoCmd.DefaultValuesNeeded_Catalog
        AddHandler PageDataGrid1.PageNavigator1.OnDefaultValuesNeeded, AddressOf DoCmd.DefaultValuesNeeded_Catalog
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' Row index -1 is the header row. In effect only the support catalog is coloured.
        If e.RowIndex <> -1 AndAlso MenuTag <> "Каталог_Сотрудники" AndAlso MenuTag = "Каталог_SUPPORT" Then
            ' Status 2 is gray and status 0 green. Return skips the black reset below.
            If galdelix.Core.INIT.nz(DataGridView1.Rows(e.RowIndex).Cells("StatusID").Value, -1) = 2 Then
                DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Gray
                Return
            End If
            If galdelix.Core.INIT.nz(DataGridView1.Rows(e.RowIndex).Cells("StatusID").Value, -1) = 0 Then
                DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Green
                Return
            End If
            ' Other statuses, and a row just started, reset to black, or the row keeps an earlier colour.
            DataGridView1.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
        End If
    End Sub
End Class
