Public Class Form26

    Private Sub Φωτοκουίζ_2BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Φωτοκουίζ_2BindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits the cell still being edited, so UpdateAll also saves it.
        Me.ValidateChildren()
        Me.Φωτοκουίζ_2DataGridView.EndEdit()
        Me.Φωτοκουίζ_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)

    End Sub

    Private Sub Form26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.Φωτοκουίζ_2BindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Navigators.KeepInStep(Me.Φωτοκουίζ_2DataGridView, Me.Φωτοκουίζ_2BindingNavigator)
        ' ClearBeforeFill is set, so this replaces rows instead of appending.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)

    End Sub

    ' Mono's grid cannot draw an image cell of an exercise without its picture (it throws); the
    ' cell is drawn empty.
    Private Sub Φωτοκουίζ_2DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Φωτοκουίζ_2DataGridView.CellFormatting
        If (e.Value Is Nothing OrElse IsDBNull(e.Value)) AndAlso e.DesiredType Is GetType(Image) Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form19.Show()
        Me.Close()
    End Sub
End Class
