Public Class InsertForm

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Form20.Show()
    End Sub

End Class
