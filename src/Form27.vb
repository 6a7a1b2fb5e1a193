' Shows the true/false exercise table in a data-bound grid, saves its edits to the database, and
' exports the grid to an Excel file. Load attaches the shared navigation helpers and then fills
' the table. Save commits pending edits, writes them with UpdateAll and refills. Export builds a
' workbook through Excel interop, saves it over a fixed path, releases the COM objects in Finally
' and then offers to open the file.
Imports Excel = Microsoft.Office.Interop.Excel

Public Class Form27

    Private Sub Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits the value still being typed or ticked in a cell, so the
        ' BindingSource's EndEdit and UpdateAll see it; otherwise that last edit is not saved.
        Me.ValidateChildren()
        Me.Ασκήσεις_Σωστού_ΛάθουςDataGridView.EndEdit()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Refilling after UpdateAll reloads the grid with the rows the database now holds.
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)

    End Sub

    Private Sub Form27_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attached before the Fill below, so the list changes raised by that fill also reach this
        ' handler.
        AddHandler Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Navigators.KeepInStep(Me.Ασκήσεις_Σωστού_ΛάθουςDataGridView, Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator)
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cursor = Cursors.WaitCursor
        ' Missing.Value stands in for omitted optional interop arguments, so Add creates a default
        ' workbook.
        Dim misValue As Object = System.Reflection.Missing.Value
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Add(misValue)
        Dim xlWorkSheet1 As Excel.Worksheet = CType(xlWorkBook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
        Dim r As Integer
        Dim c As Integer
        ' Headers.
        For r = 0 To Ασκήσεις_Σωστού_ΛάθουςDataGridView.RowCount - 1
            For c = 0 To Ασκήσεις_Σωστού_ΛάθουςDataGridView.ColumnCount - 1
                For i As Integer = 1 To Ασκήσεις_Σωστού_ΛάθουςDataGridView.Columns.Count
                    xlWorkSheet1.Cells(1, i) = Ασκήσεις_Σωστού_ΛάθουςDataGridView.Columns(i - 1).HeaderText
                    ' Excel cells are 1-based and row 1 holds headers, so grid cell (c=0, r=0)
                    ' lands in Excel row 2, column 1. With zero grid rows the loops never run, and
                    ' not even the headers are written.
                    xlWorkSheet1.Cells(r + 2, c + 1) = Ασκήσεις_Σωστού_ΛάθουςDataGridView.Item(c, r).Value
                Next
            Next
        Next
        ' CreateDirectory creates every missing folder on the path and does nothing if it already
        ' exists.
        System.IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\True-False Exercise")

        Dim myFileExist As Boolean = My.Computer.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\True-False Exercise\True-False Exercise.xlsx")
        'Αν υπάρχει το off γίνεται delete
        Try
            ' Deleting first means SaveAs writes a fresh file rather than meeting an existing one.
            If myFileExist Then My.Computer.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\True-False Exercise\True-False Exercise.xlsx")
            xlWorkSheet1.SaveAs("C:\Export Excel Filles\Fast Quiz\True-False Exercise\True-False Exercise.xlsx")
        Finally
            ' Release object references.
            xlWorkBook.Close(False)
            xlApp.Quit()
            releaseObject(xlApp)
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet1)
            Cursor = Cursors.Default
        End Try
        ' Reached only if SaveAs succeeded; an exception leaves after the Finally cleanup, with no
        ' message.
        Dim messageBoxVB As New System.Text.StringBuilder()

        messageBoxVB.Append("Export Complete!" + Environment.NewLine)
        messageBoxVB.Append("The file was saved in position C:\Export Excel Filles\Fast Quiz\True-False Exercise\True-False Exercise.xlsx" + Environment.NewLine)
        messageBoxVB.Append("Would you like to open this file?")
        Dim result As MsgBoxResult = MsgBox(messageBoxVB.ToString, MsgBoxStyle.YesNo)
        If result = MsgBoxResult.Yes Then
            ' The path contains spaces, so it is wrapped in quotes to reach the opener as one
            ' argument.
            Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\True-False Exercise\True-False Exercise.xlsx") & """")
        End If


    End Sub
    ''' <summary>
    ''' Any release error is swallowed. Because obj is passed ByVal, setting it to Nothing clears
    ''' only this local copy. GC.Collect in Finally runs whether or not the release succeeded.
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
        ' The default Form5 instance is shown before this form closes.
        Form5.Show()
        Me.Close()

    End Sub
End Class
