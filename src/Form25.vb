''' <summary>
''' Shows one dataset table in a grid with a navigator, saves grid edits back to the database and
''' exports the grid to an Excel workbook. Load first attaches the shared navigator helpers and then
''' fills the table. Save commits pending edits, writes every changed table through the
''' TableAdapterManager and then reloads. Export drives Excel through COM interop, saves to a fixed
''' path, releases the COM objects and offers to open the file.
''' </summary>
Public Class Form25

    Private Sub Form25_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ListChanged handler is attached before Fill, so it also receives the list changes
        ' that loading the rows raises.
        AddHandler Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Navigators.KeepInStep(Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView, Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)

    End Sub

    Private Sub Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Click
        ' The grid's and the BindingSource's EndEdit push the pending cell and row edit into the
        ' dataset; otherwise UpdateAll would miss it.
        Me.ValidateChildren()
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.EndEdit()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.EndEdit()
        ' The Fill after UpdateAll reloads the table, so the grid shows the database's values for
        ' the rows just written.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Cursor = Cursors.WaitCursor
        Dim objApp As Microsoft.Office.Interop.Excel.Application
        Dim objBook As Microsoft.Office.Interop.Excel.Workbook
        Dim objSheet As Microsoft.Office.Interop.Excel.Worksheet

        objApp = New Microsoft.Office.Interop.Excel.Application
        objBook = objApp.Workbooks.Add
        objSheet = objBook.ActiveSheet

        ' Grid row i goes to sheet row i+2 and column j to sheet column j+1, because Excel cells
        ' are 1-based and row 1 holds the headers; grid cell (0,0) lands in A2.
        For i As Integer = 0 To Ασκήσεις_συμπλήρωσης_κενούDataGridView.RowCount - 1
            For j As Integer = 0 To Ασκήσεις_συμπλήρωσης_κενούDataGridView.ColumnCount - 1
                For k As Integer = 1 To Ασκήσεις_συμπλήρωσης_κενούDataGridView.Columns.Count
                    objSheet.Cells(1, k) = Ασκήσεις_συμπλήρωσης_κενούDataGridView.Columns(k - 1).HeaderText
                    objSheet.Cells(i + 2, j + 1) = Ασκήσεις_συμπλήρωσης_κενούDataGridView(j, i).Value
                Next
            Next
        Next
        ' Finally closes the workbook without a save prompt, quits Excel and releases the COM
        ' objects even when CreateDirectory, DeleteFile or SaveAs throws.
        Try
        IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise")
        ' Deleting an existing file first keeps SaveAs from stopping to ask about overwriting it.
        If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx") Then
            FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx")
        End If
        objSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx")
        Finally
        objBook.Close(False)
        objApp.Quit()
        releaseObject(objApp)
        releaseObject(objBook)
        releaseObject(objSheet)
        Me.Cursor = Cursors.Default
        End Try

        Dim myButton As MsgBoxResult
        myButton = MsgBox("Export Complete!" & System.Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx" & System.Environment.NewLine & "Would you like to open this file?", vbYesNo)

        If myButton = vbYes Then
            System.Diagnostics.Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\Word Completion Exercise\Word Completion Exercise.xlsx") & """")
        End If

    End Sub


    ''' <summary>
    ''' Releases a COM wrapper, swallows any failure and always forces a garbage collection.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Uses the default instance of Form15, then closes this form.
        Form15.Show()
        Me.Close()

    End Sub

End Class
