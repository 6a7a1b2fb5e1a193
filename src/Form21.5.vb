Imports System
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll, TrackBar1.ValueChanged
        ' Both Scroll and ValueChanged run this handler, so code that sets Value also updates the
        ' label and sen. "#.00" shows a value of 7 as "7.00", and zero as ".00".
        Label11.Text = Format(TrackBar1.Value, "#.00")
        ' sen is read back from the label text, so a value of 7 gives sen = 7 and ".00" gives 0.
        sen = CInt(Label11.Text)

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form20.Show()
        Me.Close()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The bitmap is the size of the working area, which leaves out the taskbar of the monitor
        ' holding this form.
        Dim area As Rectangle = Screen.FromHandle(Me.Handle).WorkingArea
        Using bmp As New Bitmap(area.Width, area.Height)
            Using graph As Graphics = Graphics.FromImage(bmp)
                graph.CopyFromScreen(New Point(0, 0), New Point(0, 0), area.Size)
            End Using
            Using sfd As New SaveFileDialog With {.FileName = ΕπώνυμοLabel1.Text + " " + ΌνομαLabel1.Text,
                                                  .Filter = "PNG Image|*.png",
                                                  .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop}
                ' If the dialog is cancelled, nothing is written and the Using block still
                ' disposes the bitmap.
                If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    bmp.Save(sfd.FileName, System.Drawing.Imaging.ImageFormat.Png)
                End If
            End Using
        End Using
    End Sub

    Private Sub FillByIDToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByIDToolStripButton.Click
        Try
            ' CInt runs before FillByID, so empty or non-numeric text throws before the query and
            ' only shows the message.
            Me.Εισαγωγή_ΜαθητώνTableAdapter.FillByID(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών, CInt(Me.Param1ToolStripTextBox.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Εισαγωγή_εξέτασηςBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    Private Sub Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the pending edit of the current row first. Without them,
        ' UpdateAll would miss that edit.
        Me.Validate()
        Me.Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

    End Sub

    Private Sub FillByIDEXERToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByIDEXERToolStripButton.Click
        Try
            Me.Right_Scanning_AnswersTableAdapter.FillByIDEXER(Me._MyDatabase_2DataSet.Right_Scanning_Answers, CInt(Me.Param1ToolStripTextBox1.Text))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
