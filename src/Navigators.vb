' Under Mono a navigator's Add new (BindingSource.AddNew) leaves the row shown current; each
' navigator's BindingSource hands its ListChanged here, and the new row is made current, as in .NET.
Module Navigators
    Public Sub ShowAddedRow(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source = CType(sender, BindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then source.Position = e.NewIndex
    End Sub

    ' Under Mono a grid goes out of step with its BindingSource; each table's grid is handed here
    ' from its form's Load with its navigator.
    ' - A committed new row is added to the grid a second time: the extra rows go after ItemAdded.
    ' - A Delete with a cell in edit leaves the current cell on the gone row, and the keyboard with
    '   the gone edit box: the edit is cancelled first and the grid takes the focus (the navigator's
    '   own handler is set again so that it runs after).
    ' - After a Delete the grid's own place and the BindingSource stand a row past the grid's current
    '   row (past the end after the row before the last, so Tab ends the program): both are set again.
    ' - A row moved in a sorted list makes the grid rebuild in mid-move, end the program or commit an
    '   edit into other rows: no list change is passed on while a row is stored, the grid repaints.
    ' - Bound boxes keep the old values of a row edited in the grid and write them back: they read
    '   their row again after each change.
    Public Sub KeepInStep(ByVal grid As DataGridView, ByVal navigator As BindingNavigator)
        Dim source = CType(grid.DataSource, BindingSource)
        AddHandler source.ListChanged, Sub(sender, e)
                                           Do While e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso grid.RowCount > source.Count
                                               grid.Rows.RemoveAt(grid.RowCount - 1)
                                           Loop
                                           If e.ListChangedType = System.ComponentModel.ListChangedType.ItemDeleted AndAlso grid.CurrentCell IsNot Nothing Then
                                               grid.CurrentCell = grid.CurrentCell
                                               source.Position = grid.CurrentCell.RowIndex
                                           End If
                                       End Sub
        Dim readBoxes = Sub()
                            For Each b As Binding In source.CurrencyManager.Bindings
                                b.ReadValue()
                            Next
                        End Sub
        Dim table = CType(source.List, DataView).Table
        AddHandler table.RowChanging, Sub() source.RaiseListChangedEvents = Not source.IsSorted
        AddHandler table.RowChanged, Sub()
                                         If source.RaiseListChangedEvents Then Return
                                         source.RaiseListChangedEvents = True
                                         grid.Invalidate()
                                         readBoxes()
                                     End Sub
        AddHandler grid.CellValueChanged, Sub() readBoxes()
        Dim delete = navigator.DeleteItem
        navigator.DeleteItem = Nothing
        AddHandler delete.Click, Sub() If grid.IsCurrentCellInEditMode Then grid.CancelEdit() : grid.Focus()
        navigator.DeleteItem = delete
    End Sub
End Module
