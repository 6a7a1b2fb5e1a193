Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the table into the data set first so the bound controls have rows to show; Button2
        ' starts disabled because no new record is open yet.
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)
        Button1.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Validate()
        ' AddNew opens a blank row for the bound controls, and MoveLast keeps it as the current
        ' record so the controls display it.
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.AddNew()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.MoveLast()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' While a record is being entered only Button2 stays enabled, so it must be saved before
        ' another action.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False
        Button5.Enabled = False
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        ΕνότηταTextBox1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Validate()
        ' EndEdit commits the pending new row into the table; without it UpdateAll would not
        ' include it.
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        ' Refilling reloads the rows from the database after saving.
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Button5.Enabled = True
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        Button1.Focus()
    End Sub

    Private Sub Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Click
        ' ValidateChildren validates every child control, not just the focused one.
        Me.ValidateChildren()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens Form29's default instance without blocking this form.
        My.Forms.Form29.Show()
    End Sub

End Class
