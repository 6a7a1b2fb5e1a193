' A Windows form for editing true/false exercise records bound to a dataset table, saving them to
' the database and exporting the current record as a Word document. Load fills the table. Button1
' adds a row and leaves Button2 as the way to save it. Button2 writes the changes, reloads the
' table and restores the other buttons. Button5 builds the document through Office interop.
' Button4 treats an enabled Button2 as an unsaved new exercise and refuses to close.
Imports Microsoft.Office.Interop
Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Registered before Fill, so list changes raised while the table loads also reach the
        ' handler.
        AddHandler Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)
        ' Button2's enabled state is the flag Button4 reads to detect a pending new exercise.
        Button2.Enabled = False
        Button1.Enabled = True
        Button5.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False
        Button5.Enabled = False
        ' The added row becomes the current record, so the bound text boxes show its empty fields.
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.ΕνότηταTextBox.Focus()
        ' Scrolls back to the top so the first field, which now has focus, is visible.
        Me.AutoScrollPosition = New Drawing.Point(0, 0)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        ' Commits the current row's pending edits into the DataTable; without it the last typed
        ' values would not reach UpdateAll.
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Reloading brings in values the database itself stored for the saved rows.
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Button5.Enabled = True
    End Sub

    Private Sub Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.Click
        Me.ValidateChildren()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Me.Cursor = Cursors.WaitCursor
        ' Starts Word late-bound and casts it to the interop type; the wait cursor covers the
        ' startup delay.
        Dim appWord As Word.Application = CType(CreateObject("Word.Application"), Word.Application)
        Dim newDoc As Word.Document = appWord.Documents.Add
        Dim newPara As Word.Paragraph
        Dim thisDoc As String
        ' Each Paragraphs.Add appends a paragraph at the document end; font settings made before
        ' Text apply to the inserted text.
        newPara = newDoc.Content.Paragraphs.Add

        newPara.Range.Font.ColorIndex = Word.WdColorIndex.wdBlack
        newPara.Range.Font.Bold = True
        newPara.Range.Font.Size = 15
        newPara.Range.Text = "                                       " & _
          "TRUE-FALSE EXERCISE " & vbNewLine

        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Size = 10
        newPara.Range.Font.Bold = True
        ' Header lines pair each label caption with the current record's field value.
        newPara.Range.Text = "NAME:" & vbNewLine & "SURNAME:" & vbNewLine & "DATE:" & vbNewLine & ΕνότηταLabel.Text & " " & ΕνότηταTextBox.Text & "                         " & ΟμάδαLabel.Text & " " & ΟμάδαTextBox.Text & vbNewLine & vbNewLine
        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Bold = False
        newPara.Range.Text = Ερώτηση_1Label.Text & "  " & Ερώτηση_1TextBox.Text & vbNewLine & Ερώτηση_2Label.Text & "  " & Ερώτηση_2TextBox.Text & vbNewLine & Ερώτηση_3Label.Text & "  " & Ερώτηση_3TextBox.Text & vbNewLine & Ερώτηση_4Label.Text & "  " & Ερώτηση_4TextBox.Text & vbNewLine & Ερώτηση_5Label.Text & "  " & Ερώτηση_5TextBox.Text & vbNewLine
        newPara.Range.InsertParagraphAfter()

        'save as:
        appWord.Visible = True
        Me.Cursor = Cursors.Default
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            thisDoc = SaveFileDialog1.FileName
        End If


        ' If the dialog is cancelled, thisDoc stays Nothing, which VB compares equal to an empty
        ' string, so saving is skipped.
        If (Not thisDoc = "") Then
            Try
                newDoc.SaveAs(thisDoc)
            Catch ex As Exception
                MsgBox("Failed to save document" & vbNewLine &
                       ex.Message)
            End Try
        End If


        ' Closing without saving avoids a Word prompt, since SaveAs has already written any chosen
        ' file.
        newDoc.Close(Word.WdSaveOptions.wdDoNotSaveChanges)
        appWord.Application.Quit()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form27.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button2.Enabled Then
            MsgBox("Please Save New Exercise!")
        Else
            Me.Close()
        End If
    End Sub

End Class
