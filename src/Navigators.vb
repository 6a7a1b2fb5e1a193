' Under Mono a navigator's Add new (BindingSource.AddNew) leaves the row shown current; each
' navigator's BindingSource hands its ListChanged here, and the new row is made current, as in .NET.
Module Navigators
    Public Sub ShowAddedRow(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        Dim source = CType(sender, BindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(source(e.NewIndex), DataRowView).IsNew Then source.Position = e.NewIndex
    End Sub
End Module
