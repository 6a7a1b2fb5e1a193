' Two button handlers on the exercise form. The first one builds a Word document through COM
' automation from the form's label and text box pairs. It writes a title, then a header with blank
' name, surname and date lines and two label and value pairs, then five questions with five answer
' lines each. It then shows Word, offers a save dialog, saves if a path was given, and closes the
' document and Word in every case. The second handler closes the form only when Button2 is
' disabled.
Imports System.Data.SqlServerCe


Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Word is only visible while the save dialog is open, because the document is closed and Word
    ''' quits right after the dialog returns.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        ' change cursor shape
        Me.Cursor = Cursors.WaitCursor

        'Create Word application and get word document parameters
        Dim newWord As Microsoft.Office.Interop.Word.Application = CType(CreateObject("Word.Application"), Microsoft.Office.Interop.Word.Application)
        ' Documents.Add returns a new blank document. All later paragraphs are appended to its
        ' content.
        Dim newDoc As Microsoft.Office.Interop.Word.Document = newWord.Documents.Add
        ' The title, the header and the questions are each written through a new paragraph's range.
        ' The font settings are made on the range before each text assignment, so changing their
        ' order changes which text gets which font.
        Dim newPara As Microsoft.Office.Interop.Word.Paragraph = newDoc.Content.Paragraphs.Add

        'set title whole document
        newPara.Range.Font.ColorIndex = Microsoft.Office.Interop.Word.WdColorIndex.wdBlack
        newPara.Range.Font.Bold = True
        newPara.Range.Font.Size = 15
        ' The leading spaces push the title toward the middle of the line, because no paragraph
        ' alignment is set.
        newPara.Range.Text = "                                       MULTIPLE CHOICE EXERCISE " & Environment.NewLine
        ' Each Paragraphs.Add appends a new paragraph at the end of the document's content. It
        ' does not replace the title.
        newPara = newDoc.Content.Paragraphs.Add
        ' This size is not set again for the question paragraph, so only Bold is changed there.
        newPara.Range.Font.Size = 10
        newPara.Range.Font.Bold = True
        ' Each label and text box value is joined with a space. The two trailing newlines leave an
        ' empty line before the questions.
        newPara.Range.Text = "NAME:" & Environment.NewLine & "SURNAME:" & Environment.NewLine & "DATE:" & Environment.NewLine & _
                             ΕνότηταLabel1.Text & " " & ΕνότηταTextBox1.Text & "                         " & _
                             ΟμάδαLabel1.Text & " " & ΟμάδαTextBox1.Text & _
                             Environment.NewLine & Environment.NewLine
        newPara = newDoc.Content.Paragraphs.Add
        ' Turning Bold off here is what sets the question text apart from the bold header.
        newPara.Range.Font.Bold = False
        ' print entire text paragraph
        newPara.Range.Text = Ερώτηση_1Label.Text & "  " & Ερώτηση_1TextBox.Text & Environment.NewLine & _
                  Απάντηση_1αLabel.Text & " " & Απάντηση_1αTextBox.Text & Environment.NewLine & _
                  Απάντηση_1βLabel.Text & " " & Απάντηση_1βTextBox.Text & Environment.NewLine & _
                  Απάντηση_1γLabel.Text & " " & Απάντηση_1γTextBox.Text & Environment.NewLine & _
                  Απάντηση_1δLabel.Text & " " & Απάντηση_1δTextBox.Text & Environment.NewLine & _
                  Απάντηση_1εLabel.Text & " " & Απάντηση_1εTextBox.Text & Environment.NewLine & Environment.NewLine & _
                  Ερώτηση_2Label.Text & "  " & Ερώτηση_2TextBox.Text & Environment.NewLine & _
                  Απάντηση_2αLabel.Text & " " & Απάντηση_2αTextBox.Text & Environment.NewLine & _
                  Απάντηση_2βLabel.Text & " " & Απάντηση_2βTextBox.Text & Environment.NewLine & _
                  Απάντηση_2γLabel.Text & " " & Απάντηση_2γTextBox.Text & Environment.NewLine & _
                  Απάντηση_2δLabel.Text & " " & Απάντηση_2δTextBox.Text & Environment.NewLine & _
                  Απάντηση_2εLabel.Text & " " & Απάντηση_2εTextBox.Text & Environment.NewLine & _
                  Environment.NewLine & _
                  Ερώτηση_3Label.Text & "  " & Ερώτηση_3TextBox.Text & Environment.NewLine & _
                  Απάντηση_3αLabel.Text & " " & Απάντηση_3αTextBox.Text & Environment.NewLine & _
                  Απάντηση_3βLabel.Text & " " & Απάντηση_3βTextBox.Text & Environment.NewLine & _
                  Απάντηση_3γLabel.Text & " " & Απάντηση_3γTextBox.Text & Environment.NewLine & _
                  Απάντηση_3δLabel.Text & " " & Απάντηση_3δTextBox.Text & Environment.NewLine & _
                  Απάντηση_3εLabel.Text & " " & Απάντηση_3εTextBox.Text & Environment.NewLine & Environment.NewLine & _
                  Ερώτηση_4Label.Text & "  " & Ερώτηση_4TextBox.Text & Environment.NewLine & _
                  Απάντηση_4αLabel.Text & " " & Απάντηση_4αTextBox.Text & Environment.NewLine & _
                  Απάντηση_4βLabel.Text & " " & Απάντηση_4βTextBox.Text & Environment.NewLine & _
                  Απάντηση_4γLabel.Text & " " & Απάντηση_4γTextBox.Text & Environment.NewLine & _
                  Απάντηση_4δLabel.Text & " " & Απάντηση_4δTextBox.Text & Environment.NewLine & _
                  Απάντηση_4εLabel.Text & " " & Απάντηση_4εTextBox.Text & Environment.NewLine & Environment.NewLine & _
                  Ερώτηση_5Label.Text & "  " & Ερώτηση_5TextBox.Text & Environment.NewLine & _
                  Απάντηση_5αLabel.Text & " " & Απάντηση_5αTextBox.Text & Environment.NewLine & _
                  Απάντηση_5βLabel.Text & " " & Απάντηση_5βTextBox.Text & Environment.NewLine & _
                  Απάντηση_5γLabel.Text & " " & Απάντηση_5γTextBox.Text & Environment.NewLine & _
                  Απάντηση_5δLabel.Text & " " & Απάντηση_5δTextBox.Text & Environment.NewLine & _
                  Απάντηση_5εLabel.Text & " " & Απάντηση_5εTextBox.Text & Environment.NewLine

        ' This adds a closing paragraph mark after the last answer line.
        newPara.Range.InsertParagraphAfter()

        'Display document
        newWord.Visible = True

        ' return mouse cursor to default (Arrow)
        Me.Cursor = Cursors.Default

        'save document as user input name
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        ' Clearing FileName on cancel makes the empty string below the single signal to skip
        ' saving.
        Dim filepathUser As String = SaveFileDialog1.FileName
        If filepathUser <> "" Then

            ' SaveAs is given only a path, so Word picks the file format itself.
            Try
                'Save the document under the name chosen by the user
                newDoc.SaveAs(filepathUser)
            Catch ex As Exception
                ' After a failed save the code still goes on to close, so the document is
                ' discarded without being saved.
                MsgBox("Failed to save document" & vbCrLf & ex.Message)
            End Try

        End If

        'Close the document without saving further changes and quit Word
        newDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        ' wdDoNotSaveChanges on the Close call above stops Word from prompting the user again
        ' before it quits.
        newWord.Application.Quit()

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Button2 being enabled is read as a new exercise that has not been saved yet. The form
        ' stays open until it is disabled.
        If Button2.Enabled = True Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If
    End Sub

End Class
