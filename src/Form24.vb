''' <summary>
''' Shows the Ασκήσεις_Φωτοκουίζ_1 table in a grid with a navigator, saves grid edits to the
''' database and goes back to Form17 through Button1. Load wires the shared Navigators handlers to
''' the grid's BindingSource and table before the first Fill. The navigator's save commits the grid,
''' then the BindingSource, then writes the data and refills the table.
''' </summary>
Public Class Form24

    Private Sub Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Click
        Me.ValidateChildren()
        ' The grid's cell edit is ended first so its value reaches the row before the
        ' BindingSource commits it and UpdateAll writes it.
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.EndEdit()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)

    End Sub

    Private Sub Form24_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Navigators.KeepInStep(Me.Ασκήσεις_Φωτοκουίζ_1DataGridView, Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator)
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)

    End Sub

    ' Mono's grid cannot draw an image cell of an exercise without its picture (it throws); the
    ' cell is drawn empty.
    Private Sub Ασκήσεις_Φωτοκουίζ_1DataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles Ασκήσεις_Φωτοκουίζ_1DataGridView.CellFormatting
        If (e.Value Is Nothing OrElse IsDBNull(e.Value)) AndAlso e.DesiredType Is GetType(Image) Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form17.Show()
        Me.Close()
    End Sub
End Class
