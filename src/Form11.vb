' Edits the rows of a matching-exercise table through a binding source and table adapter, and
' exports the current record to a Word document. Load fills the dataset. Button1 adds a row and
' locks the other actions until Button2 commits, saves and refills. The navigator save item runs
' the same save-and-refill steps. The enabled state of Button2 acts as the shared flag for an
' unsaved new row, which Button4 checks before closing.
Option Explicit On
Imports System.Data.SqlServerCe

Public Class Form11

    Public Sub New()
        InitializeComponent()
        ' Button5 has no Handles clause, so this is its only subscription; adding Handles as well
        ' would run the export twice per click.
        AddHandler Button5.Click, AddressOf Button5_Click
    End Sub

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Subscribed before Fill, so the list changes raised by the fill also reach this handler.
        AddHandler Me.Ασκήσεις_αντιστοίχησηςBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        ' Button2 starts disabled because no new row is pending yet.
        Button2.Enabled = False
        Button5.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False
        ' Export is disabled while a new row is being typed, so a half-entered record cannot be
        ' sent to Word.
        Button5.Enabled = False
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub
    
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        ' EndEdit commits the pending edit into the DataTable so UpdateAll sees the row as added
        ' or changed.
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Reloads the table from the database after saving, and the buttons return to browse mode.
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Button5.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Click
        Me.ValidateChildren()
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Cursor = Cursors.WaitCursor
        ' Starts a separate Word instance on every click; it is quit at the end of this method.
        Dim appWord As Microsoft.Office.Interop.Word.Application = CType(CreateObject("Word.Application"), Microsoft.Office.Interop.Word.Application)
        Dim newDoc As Microsoft.Office.Interop.Word.Document = appWord.Documents.Add
        Dim newPara As Microsoft.Office.Interop.Word.Paragraph
        Dim thisDoc As String
        newPara = newDoc.Content.Paragraphs.Add

        newPara.Range.Font.ColorIndex = Microsoft.Office.Interop.Word.WdColorIndex.wdBlack
        newPara.Range.Font.Bold = True
        newPara.Range.Font.Size = 15
        newPara.Range.Text = "                                       " & _
          "MATCHING EXERCISE " & vbNewLine

        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Size = 10
        newPara.Range.Font.Bold = True
        ' Name, surname and date are left blank for the student, followed by the unit and group of
        ' the current record.
        newPara.Range.Text = "NAME:" & vbNewLine & "SURNAME:" & vbNewLine & "DATE:" & vbNewLine & ΕνότηταLabel.Text & " " & ΕνότηταTextBox.Text & "                         " & ΟμάδαLabel.Text & " " & ΟμάδαTextBox.Text & vbNewLine & vbNewLine
        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Bold = False
        ' Two blocks, each a heading label and five lines of label text, two spaces and field
        ' value: sentences Α to Ε, then 1 to 5.
        newPara.Range.Text = Label1.Text & vbNewLine & Πρόταση_ΑLabel.Text & "  " & Πρόταση_ΑTextBox.Text & vbNewLine & Πρόταση_ΒLabel.Text & "  " & Πρόταση_ΒTextBox.Text & vbNewLine & Πρόταση_ΓLabel.Text & "  " & Πρόταση_ΓTextBox.Text & vbNewLine & Πρόταση_ΔLabel.Text & "  " & Πρόταση_ΔTextBox.Text & vbNewLine & Πρόταση_ΕLabel.Text & "  " & Πρόταση_ΕTextBox.Text & vbNewLine & vbNewLine & _
          Label3.Text & vbNewLine & Πρόταση_1Label.Text & "  " & Πρόταση_1TextBox.Text & vbNewLine & Πρόταση_2Label.Text & "  " & Πρόταση_2TextBox.Text & vbNewLine & Πρόταση_3Label.Text & "  " & Πρόταση_3TextBox.Text & vbNewLine & Πρόταση_4Label.Text & "  " & Πρόταση_4TextBox.Text & vbNewLine & Πρόταση_5Label.Text & "  " & Πρόταση_5TextBox.Text & vbNewLine
        newPara.Range.InsertParagraphAfter()

        'save as:
        appWord.Visible = True
        Me.Cursor = Cursors.Default
        ' If the dialog is cancelled, thisDoc stays Nothing.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            thisDoc = SaveFileDialog1.FileName
        End If

        ' In VB, Nothing compares equal to "", so a cancelled dialog skips the save.
        If (Not thisDoc = "") Then
            Try
                newDoc.SaveAs(thisDoc)
            Catch ex As Exception
                MsgBox("Failed to save document" & vbNewLine &
                       ex.Message)
            End Try
        End If

        ' Runs whether or not the save succeeded; any unsaved document is discarded when Word
        ' quits.
        newDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        appWord.Application.Quit()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form28.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' An enabled Button2 means a row added by Button1 has not been saved, so closing is
        ' refused.
        If Button2.Enabled = True Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If
       
    End Sub
End Class
