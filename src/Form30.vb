Public Class Form30

    Private Sub Right_Scanning_AnswersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Right_Scanning_AnswersBindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits its pending cell edit to its row, or UpdateAll misses the last
        ' change.
        Me.ValidateChildren()
        Me.Right_Scanning_AnswersDataGridView.EndEdit()
        Me.Right_Scanning_AnswersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    Private Sub Form30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so Fill replaces existing rows rather than appending.
        Me.Right_Scanning_AnswersTableAdapter.Fill(Me._MyDatabase_2DataSet.Right_Scanning_Answers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form22.Show()
        Close()
    End Sub

    ' Under Mono the navigator's Add new (BindingSource.AddNew) leaves the row shown current; the new row is made current.
    Private Sub Right_Scanning_AnswersBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles Right_Scanning_AnswersBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.Right_Scanning_AnswersBindingSource(e.NewIndex), DataRowView).IsNew Then Me.Right_Scanning_AnswersBindingSource.Position = e.NewIndex
    End Sub

End Class
