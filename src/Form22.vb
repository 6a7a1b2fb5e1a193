''' <summary>
''' Edits the Right_Scanning_Answers table one record at a time through bound boxes and a navigator.
''' Button1 starts a new record, Button2 saves it and Button4 closes the form. Button1 and Button2
''' switch each other on and off, so only one of them is on at a time, and Button3 is off while a
''' new record waits. Button4 checks whether Button2 is on and refuses to close until the new record
''' is saved.
''' </summary>
Public Class Form22

    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The handler is hooked before Fill so that the row made by AddNew becomes the current row
        ' the boxes show.
        AddHandler Me.Right_Scanning_AnswersBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Me.Right_Scanning_AnswersTableAdapter.Fill(Me._MyDatabase_2DataSet.Right_Scanning_Answers)
        Button1.Enabled = True
        Button2.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False
        ' The new row stays uncommitted until Button2 calls EndEdit, so the UpdateAll after it
        ' writes only earlier pending changes.
        Me.Right_Scanning_AnswersBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Course_PQ1TextBox.Focus()
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Me.Right_Scanning_AnswersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Refilling reloads the saved rows from the database.
        Me.Right_Scanning_AnswersTableAdapter.Fill(Me._MyDatabase_2DataSet.Right_Scanning_Answers)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Right_Scanning_AnswersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Right_Scanning_AnswersBindingNavigatorSaveItem.Click
        Me.ValidateChildren()
        Me.Right_Scanning_AnswersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Right_Scanning_AnswersTableAdapter.Fill(Me._MyDatabase_2DataSet.Right_Scanning_Answers)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form30.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button2.Enabled = True Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If
    End Sub

End Class
