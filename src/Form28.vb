' Edits one table of a typed DataSet through a grid and binding navigator, and exports the grid to
' an Excel workbook. On load, the navigator helpers are hooked up and the table adapter fills the
' table. The save button commits pending edits, writes the DataSet through the
' TableAdapterManager, then refills the table. The export button drives Excel through COM interop,
' closes Excel and releases its objects in a Finally block, then offers to open the saved file.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Reflection

Public Class Form28

    Private Sub Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits the cell being edited and EndEdit pushes the current row into the
        ' DataSet; without both, the last edit would not reach UpdateAll.
        Me.ValidateChildren()
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.EndEdit()
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Refilling after UpdateAll reloads the table, so the grid shows the rows as the database
        ' now holds them.
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)

    End Sub

    Private Sub Form28_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The handler is attached before Fill, so it is already in place when the first fill
        ' changes the bound list.
        AddHandler Me.Ασκήσεις_αντιστοίχησηςBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Navigators.KeepInStep(Me.Ασκήσεις_αντιστοίχησηςDataGridView, Me.Ασκήσεις_αντιστοίχησηςBindingNavigator)
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Cursor = Cursors.WaitCursor

        Dim misValue As Object = System.Reflection.Missing.Value
        ' Excel starts as a separate COM process; the Finally block below closes and releases
        ' every object created here.
        Dim xlApp As New Excel.Application()
        Dim xlWorkBook As Excel.Workbook = xlApp.Workbooks.Add(misValue)
        Dim xlWorkSheet As Excel.Worksheet = CType(xlWorkBook.ActiveSheet, Excel.Worksheet)
        Try

        ' Grid row i goes to sheet row i + 2 and grid column y to sheet column y + 1, because
        ' Excel cells are 1-based and row 1 holds the headers; grid cell (0, 0) lands in cell A2.
        For i As Integer = 0 To Ασκήσεις_αντιστοίχησηςDataGridView.RowCount - 1
            For y As Integer = 0 To Ασκήσεις_αντιστοίχησηςDataGridView.ColumnCount - 1
                For a As Integer = 1 To Ασκήσεις_αντιστοίχησηςDataGridView.Columns.Count
                    xlWorkSheet.Cells(1, a) = Ασκήσεις_αντιστοίχησηςDataGridView.Columns(a - 1).HeaderText
                    xlWorkSheet.Cells(i + 2, y + 1) = Ασκήσεις_αντιστοίχησηςDataGridView.Item(y, i).Value
                Next
            Next
        Next

        ' CreateDirectory builds every missing folder level and does nothing when the folder
        ' already exists.
        IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Pairing Exercises")

        ' Any earlier export is deleted first so SaveAs writes a fresh file at the fixed path.
        If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx") Then
            FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx")
        End If

        xlWorkSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx")

        Finally
            ' Close(False) discards the workbook without a save prompt; Quit and the releases run
            ' even when the export throws.
            xlWorkBook.Close(False)
            xlApp.Quit()
            releaseObject(xlApp)
            releaseObject(xlWorkBook)
            releaseObject(xlWorkSheet)

            Me.Cursor = Cursors.Default
        End Try

        ' This is reached only after a successful export, because an exception in the Try block
        ' propagates once the Finally block has run.
        Select Case MsgBox("Export Complete!" & Environment.NewLine & "The file was saved in position C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx." & Environment.NewLine & "Would you like to open this file?", vbYesNo)

            Case vbYes
                ' The full path is wrapped in quotes so that the spaces in the folder names stay
                ' one argument.
                System.Diagnostics.Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\Pairing Exercises\Pairing Exercises.xlsx") & """")
            Case vbNo
                Exit Sub

        End Select

    End Sub
    ''' <summary>
    ''' ReleaseComObject drops the runtime's reference to the Excel object; GC.Collect in the
    ''' Finally block runs whether or not the release throws.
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
        ' Form11 is shown before this form closes.
        Form11.Show()
        Me.Close()
    End Sub
End Class
