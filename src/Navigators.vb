' Under Mono a navigator's Add new (BindingSource.AddNew) leaves the row shown current; each
' navigator's BindingSource hands its ListChanged here, and the new row is made current, as in .NET.
Module Navigators
    Public Sub ShowAddedRow(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source = CType(sender, BindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then source.Position = e.NewIndex
    End Sub

    ' Under Mono a grid goes out of step with its BindingSource: a new row, once committed, is added
    ' to the grid a second time (a blank row that the table doesn't have); a row removed while one
    ' of its cells is in edit leaves the grid's current cell on the gone row (the next click ends the
    ' program); and after a row other than the last is removed, the BindingSource stands one row past
    ' the grid's current row, so a second Delete removes a row not shown as current. Each table's
    ' grid is handed here from its form's Load with its navigator: the grid's extra rows are dropped
    ' after each ItemAdded, the BindingSource is moved to the grid's current row after each
    ' ItemDeleted, and the edit is cancelled before the navigator's Delete removes the row (its own
    ' handler is set again so that it runs after).
    Public Sub KeepInStep(ByVal grid As DataGridView, ByVal navigator As BindingNavigator)
        Dim source = CType(grid.DataSource, BindingSource)
        AddHandler source.ListChanged, Sub(sender, e)
                                           Do While e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso grid.RowCount > source.Count
                                               grid.Rows.RemoveAt(grid.RowCount - 1)
                                           Loop
                                           If e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted AndAlso grid.CurrentCell IsNot Nothing Then source.Position = grid.CurrentCell.RowIndex
                                       End Sub
        Dim delete = navigator.DeleteItem
        navigator.DeleteItem = Nothing
        AddHandler delete.Click, Sub() grid.CancelEdit()
        navigator.DeleteItem = delete
    End Sub
End Module
