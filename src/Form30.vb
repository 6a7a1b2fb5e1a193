''' <summary>
''' Shows the Right_Scanning_Answers table in an editable grid, writes all pending dataset changes
''' back through the TableAdapterManager and reloads them, and opens Form22 before closing itself.
''' </summary>
Public Class Form30

    Private Sub Right_Scanning_AnswersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Right_Scanning_AnswersBindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits its pending cell edit to its row, or UpdateAll misses the last
        ' change.
        Me.ValidateChildren()
        Me.Right_Scanning_AnswersDataGridView.EndEdit()
        ' Commits the current row's edit from the binding source into the dataset table.
        Me.Right_Scanning_AnswersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Refilling after the save makes the grid show the rows as they are now stored.
        Me.Right_Scanning_AnswersTableAdapter.Fill(Me._MyDatabase_2DataSet.Right_Scanning_Answers)

    End Sub

    Private Sub Form30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The handler is attached before the first Fill, so the list changes from that initial
        ' load also reach it.
        AddHandler Me.Right_Scanning_AnswersBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Navigators.KeepInStep(Me.Right_Scanning_AnswersDataGridView, Me.Right_Scanning_AnswersBindingNavigator)
        Me.Right_Scanning_AnswersTableAdapter.Fill(Me._MyDatabase_2DataSet.Right_Scanning_Answers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form22.Show()
        Close()
    End Sub

End Class
