Imports System.IO
Imports Microsoft.Office.Interop

Public Class Form9
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The exam binding source is bound to the student-to-exam relation, so its grid shows only
        ' the current student's exams.
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        Me.Εισαγωγή_ΜαθητώνTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών)
        ' Under Mono the exam grid binds its columns before the relation gives it a list, so it is
        ' bound again once the student has exams to show.
        Me.Εισαγωγή_εξέτασηςDataGridView.DataSource = Nothing
        Me.Εισαγωγή_εξέτασηςDataGridView.DataSource = Me.Εισαγωγή_εξέτασηςBindingSource

    End Sub
    Private Sub SelStudToolStripButton_Click(sender As Object, e As EventArgs) Handles SelStudToolStripButton.Click
        Try
            ' The students table is refilled through the SelStud query using both text boxes. The
            ' exam grid then follows the current student through the binding relation.
            Me.Εισαγωγή_ΜαθητώνTableAdapter.SelStud(Me._MyDatabase_2DataSet.Εισαγωγή_Μαθητών,
             ΕπώνυμοToolStripTextBox.Text, ΌνομαToolStripTextBox.Text)
            ' Under Mono the exams follow the student only when the current student changes, so a
            ' search that finds nobody would keep showing the last student's exams.
            Me.Εισαγωγή_ΜαθητώνBindingSource.ResetCurrentItem()
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Cursor = Cursors.WaitCursor

        Dim m_XlApp As Excel.Application
        Dim m_XlBook As Excel.Workbook
        Dim m_XlSheet As Excel.Worksheet

        ' This starts a new Excel instance, as Form7 does.
        m_XlApp = New Excel.Application()

        m_XlBook = m_XlApp.Workbooks.Add()
        m_XlSheet = m_XlBook.ActiveSheet()

        'Loop through the Datagridview now and put the individual cells in the Excel Object
        For i As Integer = 0 To Εισαγωγή_ΜαθητώνDataGridView.RowCount - 1
            For j As Integer = 0 To Εισαγωγή_ΜαθητώνDataGridView.ColumnCount - 1
                ' The header row is rewritten for every cell, so it only appears in the sheet when
                ' the grid has at least one row.
                For k As Integer = 1 To Εισαγωγή_ΜαθητώνDataGridView.Columns.Count

                    'Set the header text in the Excel file.
                    m_XlSheet.Cells(1, k) = Εισαγωγή_ΜαθητώνDataGridView.Columns(k - 1).HeaderText

                    'Loop through the rows and get the values into the DatagridView
                    m_XlSheet.Cells(i + 2, j + 1) = Εισαγωγή_ΜαθητώνDataGridView(j, i).Value

                Next
            Next
        Next

        Try
        Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\General Scoring Table")
        ' The old file is deleted first so that SaveAs does not stop on Excel's overwrite prompt.
        If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\General Scoring Table\" & "General Scoring Table" & ".xlsx") Then
            FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\General Scoring Table\" & "General Scoring Table" & ".xlsx")
        End If
        m_XlSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\General Scoring Table\" & "General Scoring Table" & ".xlsx")
        Finally
        m_XlBook.Close(False)
        m_XlApp.Quit()

        ' Releasing each COM reference lets the Excel process end after Quit.
        releaseObject(m_XlApp)
        releaseObject(m_XlBook)
        releaseObject(m_XlSheet)

        Cursor = Cursors.Default
        End Try

        Dim result As MsgBoxResult
        ' This path must stay the same as the one used by SaveAs and Process.Start.
        result = MsgBox("Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\General Scoring Table\" & "General Scoring Table" & ".xlsx" & Environment.NewLine & "Would you like to open this file?", MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then
            Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\General Scoring Table\" & "General Scoring Table" & ".xlsx") & """")
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Cursor = Cursors.WaitCursor

        Dim m_XlApp As Excel.Application
        Dim m_XlBook As Excel.Workbook
        Dim m_XlSheet As Excel.Worksheet

        m_XlApp = New Excel.Application()

        m_XlBook = m_XlApp.Workbooks.Add()
        m_XlSheet = m_XlBook.ActiveSheet()

        'Loop through the Datagridview now and put the individual cells in the Excel Object
        For i As Integer = 0 To Εισαγωγή_εξέτασηςDataGridView.RowCount - 1
            For j As Integer = 0 To Εισαγωγή_εξέτασηςDataGridView.ColumnCount - 1
                For k As Integer = 1 To Εισαγωγή_εξέτασηςDataGridView.Columns.Count

                    'Set the header text in the Excel file.
                    m_XlSheet.Cells(1, k) = Εισαγωγή_εξέτασηςDataGridView.Columns(k - 1).HeaderText

                    'Loop through the rows and get the values into the DatagridView
                    m_XlSheet.Cells(i + 2, j + 1) = Εισαγωγή_εξέτασηςDataGridView(j, i).Value

                Next
            Next
        Next

        Try
        Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table")
        If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table\" & "Analytical Scoring Table" & ".xlsx") Then
            FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table\" & "Analytical Scoring Table" & ".xlsx")
        End If
        m_XlSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table\" & "Analytical Scoring Table" & ".xlsx")
        Finally
        m_XlBook.Close(False)
        m_XlApp.Quit()

        releaseObject(m_XlApp)
        releaseObject(m_XlBook)
        releaseObject(m_XlSheet)

        Cursor = Cursors.Default
        End Try

        Dim result As MsgBoxResult
        result = MsgBox("Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table\" & "Analytical Scoring Table" & ".xlsx" & Environment.NewLine & "Would you like to open this file?", MsgBoxStyle.YesNo)

        If result = MsgBoxResult.Yes Then
            Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table\" & "Analytical Scoring Table" & ".xlsx") & """")
        End If
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Collecting here finalizes the wrappers left by calls such as Cells and Workbooks,
            ' which are never released by name.
            GC.Collect()
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
