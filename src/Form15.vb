' A Windows Forms editor for fill-in-the-gap exercise records bound to a dataset table, with
' buttons that add a record, save it, open another form, export the current record to Word, and
' close the form. Load fills the table, Button1 appends a blank row and Button2 commits and
' reloads it. The Enabled flags on the buttons enforce that order: while a new row is pending,
' Button2 is the only one of buttons 1, 2, 3 and 5 that stays enabled. Button4 reads
' Button2.Enabled to refuse closing during that state.
Imports System.Windows.Forms

Public Class Form15


    ''' <summary>
    ''' Reads every stored row into the dataset table first, so the bound controls show a record.
    ''' Button2 starts disabled because no new row is pending yet.
    ''' </summary>
    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        Button1.Enabled = True
        Button2.Enabled = False
        Button5.Enabled = True
        KeepInView(Me, Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        ' AddNew creates a blank row and MoveLast keeps the bound controls on it. Validate first
        ' pushes any edit in the controls into the current row before the position changes.
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.AddNew()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.MoveLast()
        ' Writes the changes already in the dataset to the database. The new row is only finished
        ' later, in Button2_Click.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Locks out a second add, opening Form25 and the Word export until Button2 saves the row.
        ' Button4_Click treats Button2.Enabled as the sign of an unsaved new row.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False
        Button5.Enabled = False
        ΕνότηταTextBox.Focus()
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        ' EndEdit commits the row being edited into the table so UpdateAll has it to write. The
        ' Fill afterwards reloads the table from the database.
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        ' Returns the buttons to the state Load sets, which ends the pending-row state.
        Button2.Enabled = False
        Button3.Enabled = True
        Button1.Enabled = True
        Button5.Enabled = True
        Button1.Focus()
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Click
        ' Does the same commit, write and reload as Button2, but does not change any button state.
        ' If used after Button1, the form stays locked until Button2 is pressed.
        Me.ValidateChildren()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form25.Show()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The wait cursor covers Word start-up and document building, and is reset once Word is
        ' made visible.
        Me.Cursor = Cursors.WaitCursor
        'Create a new instance of Microsoft Word and do stuff with it
        '=========================================================
        Dim appWord As Microsoft.Office.Interop.Word.Application
        ' Starts a new Word instance through COM and casts it to the interop type so that typed
        ' members can be used.
        appWord = CType(CreateObject("Word.Application"), Microsoft.Office.Interop.Word.Application)

        Dim fileName As String
        Dim myDocument As Microsoft.Office.Interop.Word.Document
        Dim myParagraph As Microsoft.Office.Interop.Word.Paragraph
        myDocument = appWord.Documents.Add
        '--set paragraph collection to a variable-----
        Dim myParagraphs As Microsoft.Office.Interop.Word.Paragraphs
        myParagraphs = myDocument.Content.Paragraphs
        '----add the first paragraph--------
        myParagraph = myParagraphs.Add





        ' Title paragraph. The leading spaces push the heading toward the centre of the line.
        With myParagraph.Range
            .Font.ColorIndex = Microsoft.Office.Interop.Word.WdColorIndex.wdBlack
            .Font.Bold = True
            .Font.Size = 15
            .Text = "                                       FILLING WORD EXERCISE " _
            & Environment.NewLine
        End With
        myParagraph = myParagraphs.Add
        With myParagraph.Range
            .Font.Size = 10
            .Font.Bold = True
            ' Leaves blank Name, Surname and Date lines for the student. It then prints the two
            ' labelled fields of the current record.
            .Text = "NAME:" + Environment.NewLine + "SURNAME:" + Environment.NewLine + "DATE:" + Environment.NewLine + ΕνότηταLabel.Text + " " + ΕνότηταTextBox.Text + "                         " + ΟμάδαLabel.Text + " " + ΟμάδαTextBox.Text & Environment.NewLine & Environment.NewLine

        End With

        myParagraph = myParagraphs.Add
        ' Clears the bold setting carried over from the header paragraphs.
        myParagraph.Range.Font.Bold = 0
        With myParagraph.Range
            ' Writes five question blocks, each with its question and five word lines A to E,
            ' separated by a blank line. Values come from whatever the bound controls show, which
            ' is the current record.
            .Text = Ερώτηση_1Label.Text + "  " + Ερώτηση_1TextBox.Text + Environment.NewLine + _
            Word1ALabel.Text + " " + Word1ATextBox.Text + Environment.NewLine + _
            Word1BLabel.Text + " " + Word1BTextBox.Text + Environment.NewLine + _
            Word1CLabel.Text + " " + Word1CTextBox.Text + Environment.NewLine + _
            Word1DLabel.Text + " " + Word1DTextBox.Text + Environment.NewLine + _
            Word1ELabel.Text + " " + Word1ETextBox.Text + Environment.NewLine + Environment.NewLine + _
            Ερώτηση_2Label.Text + "  " + Ερώτηση_2TextBox.Text + Environment.NewLine + _
            Word2ALabel.Text + " " + Word2ATextBox.Text + Environment.NewLine + _
            Word2BLabel.Text + " " + Word2BTextBox.Text + Environment.NewLine + _
            Word2CLabel.Text + " " + Word2CTextBox.Text + Environment.NewLine + _
            Word2DLabel.Text + " " + Word2DTextBox.Text + Environment.NewLine + _
            Word2ELabel.Text + " " + Word2ETextBox.Text + Environment.NewLine + Environment.NewLine + _
            Ερώτηση_3Label.Text + "  " + Ερώτηση_3TextBox.Text + Environment.NewLine + _
            Word3ALabel.Text + " " + Word3ATextBox.Text + Environment.NewLine + _
            Word3BLabel.Text + " " + Word3BTextBox.Text + Environment.NewLine + _
            Word3CLabel.Text + " " + Word3CTextBox.Text + Environment.NewLine + _
            Word3DLabel.Text + " " + Word3DTextBox.Text + Environment.NewLine + _
            Word3ELabel.Text + " " + Word3ETextBox.Text + Environment.NewLine + Environment.NewLine + _
            Ερώτηση_4Label.Text + "  " + Ερώτηση_4TextBox.Text + Environment.NewLine + _
            Word4ALabel.Text + " " + Word4ATextBox.Text + Environment.NewLine + _
            Word4BLabel.Text + " " + Word4BTextBox.Text + Environment.NewLine + _
            Word4CLabel.Text + " " + Word4CTextBox.Text + Environment.NewLine + _
            Word4DLabel.Text + " " + Word4DTextBox.Text + Environment.NewLine + _
            Word4ELabel.Text + " " + Word4ETextBox.Text + Environment.NewLine + Environment.NewLine + _
            Ερώτηση_5Label.Text + "  " + Ερώτηση_5TextBox.Text + Environment.NewLine + _
            Word5ALabel.Text + " " + Word5ATextBox.Text + Environment.NewLine + _
            Word5BLabel.Text + " " + Word5BTextBox.Text + Environment.NewLine + _
            Word5CLabel.Text + " " + Word5CTextBox.Text + Environment.NewLine + _
            Word5DLabel.Text + " " + Word5DTextBox.Text + Environment.NewLine + _
            Word5ELabel.Text + " " + Word5ETextBox.Text + Environment.NewLine

        End With


        myParagraph.Range.InsertParagraphAfter()

        'Make the Word application visible to the user beyond the scope-------
        'of this procedure, otherwise, Word will automatically close---------
        appWord.Visible = True
        Me.Cursor = Cursors.Default


        'Save document
        '=============
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        fileName = SaveFileDialog1.FileName
        If fileName <> "" Then
            Try
                ' A failure to save is reported, and the cleanup below still runs.
                myDocument.SaveAs(fileName)
            Catch ex As Exception
                MsgBox("Failed to save document" + vbCrLf + ex.Message)
            End Try
        End If

        'Clean up
        '========
        myDocument.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        appWord.Application.Quit() 'This closes word and lets you open a new instance.
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Button2 is enabled only between Button1 and a save, so closing is blocked while a new
        ' row has not been saved.
        If Button2.Enabled = True Then
            MsgBox("Please save new exercise!")
            Exit Sub
        End If
       
        Me.Close()
    End Sub

End Class
