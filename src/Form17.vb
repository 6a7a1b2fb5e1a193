' Edits the rows of a photo-quiz exercise table through a binding source and table adapter, lets
' the user attach five pictures to the current row, and exports that row to a Word document. Load
' fills the table. Button6 appends and saves an empty row, then leaves Button7 as the only way to
' commit it, and Button5 refuses to close until that commit happens. Each picture has its own
' button, file dialog and FileOk handler, which loads the image, shows its path in a label and
' writes it into the bound row. The Word export reads the on-screen labels and text boxes, so it
' shows the displayed row as it stands, including unsaved edits.
Option Strict On
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing

Partial Public Class Form17
    Public Sub New()
        InitializeComponent()
        ' Button10 is wired here rather than with Handles. Adding Handles as well would attach the
        ' handler twice and run the export twice per click.
        AddHandler Button10.Click, AddressOf Button10_Click
    End Sub

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled from the database, and the buttons start with no new row pending:
        ' adding is allowed and committing is not.
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)

        Button6.Enabled = True
        Button7.Enabled = False

        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        ' The form scrolls back to the top and puts the cursor in the unit field.
        Me.ΕνότηταTextBox.Focus().ToString()

    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Form24.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Validate pushes any pending edit from the focused control before the new row is added.
        Me.Validate()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new exercise is the last row.
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.MoveLast()
        ' The empty row is written to the database at once, before any field is filled in. Button5
        ' and Button6 stay disabled until Button7 commits, which forces the order add, then
        ' commit.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = True

        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Validate()
        ' EndEdit ends the current row's edit in the DataTable before UpdateAll writes it. The
        ' following Fill reloads the table from the database.
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)

        Button6.Enabled = True
        Button7.Enabled = False
        Button5.Enabled = True


        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    Private Sub Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Click
        ' This runs the same commit-and-reload sequence as Button7, but it leaves the button
        ' states alone. After Button6, only Button7 re-enables adding and closing.
        Me.ValidateChildren()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Buttons 1 to 4 and Button8 each only open a dialog, and Button8 opens the fifth one. The
        ' real work is in the matching FileOk handler, which runs only when the user confirms a
        ' file.
        OpenFileDialog1.ShowDialog()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        OpenFileDialog2.ShowDialog()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFileDialog3.ShowDialog()
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        OpenFileDialog4.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        OpenFileDialog5.ShowDialog()
    End Sub


    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Φωτο1PictureBox.ImageLocation = OpenFileDialog1.FileName

        ' The label keeps the chosen path, and the Word export later prints it as the photo's
        ' name.
        Imloc1Label1.Text = Φωτο1PictureBox.ImageLocation
        ' The picture, loaded before ImageLocation returns (WaitOnLoad), goes into the row at once:
        ' a picture box tells no change, and Mono's EndEdit pulls no bound value.
        Φωτο1PictureBox.DataBindings("Image").WriteValue()
    End Sub


    ''' <summary>
    ''' Second photo slot, with the same steps as the first.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Φωτο2PictureBox.ImageLocation = OpenFileDialog2.FileName

        Imloc2Label1.Text = Φωτο2PictureBox.ImageLocation
        Φωτο2PictureBox.DataBindings("Image").WriteValue()
    End Sub

    ''' <summary>
    ''' Third photo slot, with the same steps as the first.
    ''' </summary>
    Private Sub OpenFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
        Φωτο3PictureBox.ImageLocation = OpenFileDialog3.FileName

        Imloc3Label1.Text = Φωτο3PictureBox.ImageLocation
        Φωτο3PictureBox.DataBindings("Image").WriteValue()
    End Sub

    ''' <summary>
    ''' Fourth photo slot, with the same steps as the first.
    ''' </summary>
    Private Sub OpenFileDialog4_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog4.FileOk
        Φωτο4PictureBox.ImageLocation = OpenFileDialog4.FileName

        Imloc4Label1.Text = Φωτο4PictureBox.ImageLocation
        Φωτο4PictureBox.DataBindings("Image").WriteValue()
    End Sub

    ''' <summary>
    ''' Fifth photo slot, filled through Button8, with the same steps as the first.
    ''' </summary>
    Private Sub OpenFileDialog5_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog5.FileOk
        Φωτο5PictureBox.ImageLocation = OpenFileDialog5.FileName

        Imloc5Label1.Text = Φωτο5PictureBox.ImageLocation
        Φωτο5PictureBox.DataBindings("Image").WriteValue()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Cursor = Cursors.WaitCursor
        ' Word is started through CreateObject and cast to the interop type. The document is built
        ' from three appended paragraphs: a title, a header block, then the photos and answers.
        Dim appWord As Microsoft.Office.Interop.Word.Application = CType(CreateObject("Word.Application"), Microsoft.Office.Interop.Word.Application)
        Dim newDoc As Microsoft.Office.Interop.Word.Document = appWord.Documents.Add
        Dim newPara As Microsoft.Office.Interop.Word.Paragraph = newDoc.Content.Paragraphs.Add
        Dim thisDoc As String = ""

        newPara.Range.Font.ColorIndex = Microsoft.Office.Interop.Word.WdColorIndex.wdBlack
        newPara.Range.Font.Bold = 1
        newPara.Range.Font.Size = 15
        newPara.Range.Text = "                                       PHOTOQUIZ 1 EXERCISE " & vbNewLine

        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Size = 10
        newPara.Range.Font.Bold = 1
        ' The header leaves NAME, SURNAME and DATE blank for filling by hand, then puts the unit
        ' and group values from the form on one line.
        newPara.Range.Text = "NAME:" & vbNewLine & "SURNAME:" & vbNewLine & "DATE:" & vbNewLine & ΕνότηταLabel.Text & " " & ΕνότηταTextBox.Text & "                         " & ΟμάδαLabel.Text & " " & ΟμάδαTextBox.Text & vbNewLine & vbNewLine
        newPara = newDoc.Content.Paragraphs.Add
        ' Bold is turned off here so the photo and answer lines come out plain, unlike the two
        ' bold paragraphs above.
        newPara.Range.Font.Bold = 0
        ' Each photo is named by its file and gets a line for its title; the answers follow as
        ' they stand on screen.
        newPara.Range.Text = Φωτο1Label.Text & " " & Imloc1Label1.Text & "  ____________________" & vbNewLine & _
                             Φωτο2Label.Text & " " & Imloc2Label1.Text & "  ____________________" & vbNewLine & _
                             Φωτο3Label.Text & " " & Imloc3Label1.Text & "  ____________________" & vbNewLine & _
                             Φωτο4Label.Text & " " & Imloc4Label1.Text & "  ____________________" & vbNewLine & _
                             Φωτο5Label.Text & " " & Imloc5Label1.Text & "  ____________________" & vbNewLine & vbNewLine & _
                             Απάντηση1Label.Text & " " & Απάντηση1TextBox.Text & vbNewLine & _
                             Απάντηση2Label.Text & " " & Απάντηση2TextBox.Text & vbNewLine & _
                             Απάντηση3Label.Text & " " & Απάντηση3TextBox.Text & vbNewLine & _
                             Απάντηση4Label.Text & " " & Απάντηση4TextBox.Text & vbNewLine & _
                             Απάντηση5Label.Text & " " & Απάντηση5TextBox.Text & vbNewLine
        newPara.Range.InsertParagraphAfter()

        ' Word is shown before the save dialog so the user can see the document while choosing a
        ' file name.
        appWord.Visible = True
        Me.Cursor = Cursors.Default
        ' If the dialog is cancelled, thisDoc stays empty and no save is attempted.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            thisDoc = SaveFileDialog1.FileName
        End If

        If thisDoc <> "" Then
            Try
                newDoc.SaveAs(thisDoc)
            Catch ex As Exception
                MsgBox("Failed to save document" & vbNewLine & ex.Message)
            End Try
        End If

        ' The document is closed without a save prompt and Word quits, so an export that was not
        ' saved above is lost.
        newDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        appWord.Application.Quit()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Button7 is enabled only between Button6 adding a row and Button7 committing it, so
        ' closing is refused during that window.
        If Button7.Enabled = True Then
            MsgBox("Please save new exercise!")
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub

End Class
