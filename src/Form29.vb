' Lets a user edit one table's rows through a bound grid, save them back to the database and
' export them to an Excel workbook. Loading fills the DataSet table behind the grid's
' BindingSource. Saving commits pending edits, writes them through the TableAdapterManager and
' then refills the table. Export drives Excel over COM and writes to a fixed path, then closes and
' releases the application, workbook and sheet objects before offering to open the file.
Imports Microsoft.Office.Interop


Public Class Form29

    Private Sub Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Click
        ' The grid's EndEdit commits the cell being edited before EndEdit pushes the row into the
        ' DataTable. UpdateAll then writes only this table, because every other adapter is Nothing.
        Me.ValidateChildren()
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.EndEdit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Refilling reloads the table from the database, so the grid shows the rows as they are
        ' now stored.
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)

    End Sub

    Private Sub Form29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        ' Both calls come before Fill, so they are already in place when loading the rows changes
        ' the list.
        Navigators.KeepInStep(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView, Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor


        Dim i As Integer
        Dim j As Integer
        Dim misValue As Object = System.Reflection.Missing.Value


        Dim oExcel As Excel.Application = Nothing
        Dim oBook As Excel.Workbook = Nothing
        Dim oSheet As Excel.Worksheet = Nothing


        Try
        oExcel = New Excel.Application
        oBook = oExcel.Workbooks.Add(misValue)

        oSheet = oBook.ActiveSheet

        ' Grid cell (column j, row i) goes to sheet row i+2, column j+1, because Excel counts from
        ' 1 and row 1 holds headers; grid cell (0,0) lands in A2.
        For i = 0 To Ασκήσεις_επιλογής_του_σωστούDataGridView.RowCount - 1
            For j = 0 To Ασκήσεις_επιλογής_του_σωστούDataGridView.ColumnCount - 1

                For k As Integer = 1 To Ασκήσεις_επιλογής_του_σωστούDataGridView.Columns.Count
                    ' Headers use each column's HeaderText, not the DataTable column names.
                    oSheet.Cells(1, k) = Ασκήσεις_επιλογής_του_σωστούDataGridView.Columns(k - 1).HeaderText

                    oSheet.Cells(i + 2, j + 1) = Ασκήσεις_επιλογής_του_σωστούDataGridView(j, i).Value

                Next
            Next

        Next


        ' This creates every missing folder on the path and does nothing when they already exist.
        System.IO.Directory.CreateDirectory("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise")


        ' Any earlier export is deleted first, so SaveAs writes to a path with no file there.
        If FileIO.FileSystem.FileExists("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx") Then
            FileIO.FileSystem.DeleteFile("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx")
        End If

        oSheet.SaveAs("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx")

        Finally
        ' Close(False) discards workbook changes without saving again; this cleanup runs even when
        ' a step above throws.
        If oBook IsNot Nothing Then oBook.Close(False)
        If oExcel IsNot Nothing Then oExcel.Quit()

        releaseObject(oExcel)
        releaseObject(oBook)
        releaseObject(oSheet)
        Me.Cursor = Cursors.Default
        End Try

        ' This is reached only when the Try block finished without an exception.
        Dim msg As MsgBoxResult = MsgBox("Export Complete!" & Environment.NewLine & _
                                        "The file was saved in position C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx." & Environment.NewLine & _
                     "Would you like to open this file?", MsgBoxStyle.YesNo)

        If msg = MsgBoxResult.Yes Then
            ' The quotes keep the path, which contains spaces, a single argument.
            Process.Start("xdg-open", """" & IO.Path.GetFullPath("C:\Export Excel Filles\Fast Quiz\Multiple Choice Exercise\Multiple Choice Exercise.xlsx") & """")

        End If
    End Sub
    ''' <summary>
    ''' Any exception from ReleaseComObject is swallowed, and GC.Collect runs on every call; since
    ''' obj is ByVal, setting it to Nothing clears only the parameter.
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
        Form13.Show()
        Me.Close()

    End Sub
End Class
