' Keeps a student table in step with the database, with a grid, bound detail controls and a
' navigator over the same binding source. Load fills the table and sets the buttons for browsing.
' Button2 opens a new row and Button3 saves it, each switching the enabled buttons over to the
' other mode. The save item and Button5 commit edits, write them to the database and reload.
' Button4 copies the grid into an Excel workbook saved at a fixed path and can open it afterwards.
Imports System.Data.SqlServerCe
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Navigators.KeepInStep(Me.Εισαγωγή_ΜαθητώνDataGridView, Me.Εισαγωγή_ΜαθητώνBindingNavigator)
        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False

    End Sub

    ''' <summary>
    ''' The three toolbar text boxes are passed in order as the query's parameters, and any failure
    ''' is only shown as its message.
    ''' </summary>
    Private Sub FillByStudentToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByStudentToolStripButton.Click
        Try
            Me.Εισαγωγή_ΜαθητώνTableAdapter.FillByStudent(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών, ΕπώνυμοToolStripTextBox.Text, ΌνομαToolStripTextBox.Text, ΤάξηToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs only when the user accepts a file in the dialog that Button1 opens, so a cancelled
    ''' dialog leaves the photo unchanged.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        PhotoPictureBox.Load(OpenFileDialog1.FileName)
        ' The picture goes into the row's Φωτο at once: Mono does not take it from the picture box
        ' when the row is saved.
        PhotoPictureBox.DataBindings("Image").WriteValue()
    End Sub

    ''' <summary>
    ''' Add mode: only the photo button and Button3 stay usable, so the new row is finished through
    ''' Button3 before export or a plain save.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Ενεργοποιεί το Button Add Image για να μπορεί να εισαγωγή η φωτογραφία για την περίπτωση που 
        'δεν προστεθεί
        Me.Validate()
        Button1.Enabled = True
        Εισαγωγή_ΜαθητώνBindingSource.AddNew()
        ' Mono's AddNew leaves the current row where it was; the new student is the last row.
        Εισαγωγή_ΜαθητώνBindingSource.MoveLast()
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Button2.Enabled = False
        Button3.Enabled = True
        Button4.Enabled = False
        Button5.Enabled = False
        Κωδικός_μαθητήTextBox.Focus.ToString()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' In Visual Basic an empty string equals Nothing, so both a blank and an unset ID block
        ' the save.
        If Κωδικός_μαθητήTextBox.Text = Nothing Then
            MsgBox("Please enter ID Student!")
        Else
            Me.Validate()
            Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
            TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            ' Reloading replaces the table with the stored rows, so the grid shows what the
            ' database now holds.
            Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)
            Button1.Enabled = False
            Button2.Enabled = True
            Button3.Enabled = False
            Button4.Enabled = True
            Button5.Enabled = True
        End If
    End Sub

    Private Sub Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Click
        ' The grid's cell edit is ended before the binding source's row edit, so a value still
        ' being typed reaches the row before UpdateAll.
        Me.ValidateChildren()
        Me.Εισαγωγή_ΜαθητώνDataGridView.EndEdit()
        Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Validate()
        Εισαγωγή_ΜαθητώνBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        'Εξαγωγή πίνακα στο Excel
        Cursor = Cursors.WaitCursor

        Dim MissVal As Object = System.Reflection.Missing.Value
        Dim AppEXCL As Microsoft.Office.Interop.Excel.Application
        AppEXCL = New Microsoft.Office.Interop.Excel.Application()
        Try

        Dim WKBKEXCL As Microsoft.Office.Interop.Excel.Workbook
        WKBKEXCL = AppEXCL.Workbooks.Add(MissVal)

        Dim WKSHTEXCL As Microsoft.Office.Interop.Excel.Worksheet
        WKSHTEXCL = WKBKEXCL.ActiveSheet     'The problem with Me.ActiveSheet is simply that Me refers to the form with the code, and it cannot access the ActiveSheet property of a form object.

        Dim RWCNT As Integer
        Dim CLCNT As Integer
        ' Grid cells map to 1-based sheet cells shifted down one row: grid row 0, column 0 goes to
        ' cell (2, 1), and row 1 holds the column headers.
        For RWCNT = 0 To Εισαγωγή_ΜαθητώνDataGridView.RowCount - 1
            For CLCNT = 0 To Εισαγωγή_ΜαθητώνDataGridView.ColumnCount - 1
                For Indx As Integer = 1 To Εισαγωγή_ΜαθητώνDataGridView.Columns.Count
                    ' The header row is written again inside every cell's loop; it keeps the same
                    ' values each time.
                    WKSHTEXCL.Cells(1, Indx) = Εισαγωγή_ΜαθητώνDataGridView.Columns(Indx - 1).HeaderText

                    WKSHTEXCL.Cells(RWCNT + 2, CLCNT + 1) = Εισαγωγή_ΜαθητώνDataGridView.Item(CLCNT, RWCNT).Value

                Next
            Next
        Next

        'Διαγράφουμε το αρχείο, αν αυτό υπάρχει ώστε να εξασφαλίσουμε ότι πάντα θα εγγράφεται το ίδιο αρχείο
        System.IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Students Entry")
        ' The old file is removed first, so SaveAs never finds an existing file at the fixed path.
        If (FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx") = True) Then
            FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx")
        End If

        WKSHTEXCL.SaveAs("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx")

        WKBKEXCL.Close()
        AppEXCL.Quit()

        releaseObject(AppEXCL)
        releaseObject(WKBKEXCL)
        releaseObject(WKSHTEXCL)
        Catch
            AppEXCL.DisplayAlerts = False
            AppEXCL.Quit()
            releaseObject(AppEXCL)
            Cursor = Cursors.Default
            Throw
        End Try

        Cursor = Cursors.Default
        Dim Msg As String, Style As MsgBoxStyle, Response As MsgBoxResult
        Msg = "Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx" & Environment.NewLine & "Would you like to open this file?"
        Style = MsgBoxStyle.YesNo
        Response = MsgBox(Msg, Style)
        If Response = MsgBoxResult.Yes Then
            ' The full path goes to xdg-open in quotes, because the folder and file names contain
            ' spaces.
            System.Diagnostics.Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx") & """")
        End If

    End Sub
    ''' <summary>
    ''' Errors from ReleaseComObject are swallowed, and GC.Collect runs in Finally on both the
    ''' success and failure paths.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        'Αποδέσμευσε COM αντικείμενα για να έχεις πρόσβαση στο αρχείο και αργότερα

        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try

    End Sub
End Class
