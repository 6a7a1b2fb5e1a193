' Stand-in for Microsoft Excel, reached through its interop assembly Microsoft.Office.Interop.Excel.
' Excel is a host program and is not rebuilt here: this keeps only the members the forms call, and
' a worksheet's SaveAs writes its cells as tab-separated rows to the file named.

''' <summary>Excel itself; the forms start it with New Excel.Application.</summary>
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks
    Public Property DisplayAlerts As Boolean

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    Public Function Add(Optional Template As Object = Nothing) As Workbook
        Return New Workbook
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property ActiveSheet As Object = New Worksheet

    Public Sub Close(Optional SaveChanges As Object = Nothing)
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly values As New Dictionary(Of Integer, Dictionary(Of Integer, Object))

    ''' <summary>The cell at a row and a column, both counted from 1.</summary>
    Public Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Object
        Get
            Dim row As Dictionary(Of Integer, Object) = Nothing
            Dim value As Object = Nothing
            If values.TryGetValue(RowIndex, row) Then row.TryGetValue(ColumnIndex, value)
            Return value
        End Get
        Set(value As Object)
            If Not values.ContainsKey(RowIndex) Then values(RowIndex) = New Dictionary(Of Integer, Object)
            values(RowIndex)(ColumnIndex) = value
        End Set
    End Property

    ''' <summary>
    ''' Writes rows 1 to the last one used, each with columns 1 to the last one used; as in Excel,
    ''' a cell given Nothing, DBNull or "" stays empty.
    ''' </summary>
    Public Sub SaveAs(Filename As String)
        Dim lastRow = 0, lastColumn = 0
        For Each row In values
            For Each cell In row.Value
                If Convert.ToString(cell.Value) <> "" Then
                    lastRow = Math.Max(lastRow, row.Key)
                    lastColumn = Math.Max(lastColumn, cell.Key)
                End If
            Next
        Next
        Dim text As New System.Text.StringBuilder
        For r = 1 To lastRow
            Dim cellsText As New List(Of String)
            For c = 1 To lastColumn
                cellsText.Add(Convert.ToString(Cells(r, c)))
            Next
            text.Append(String.Join(vbTab, cellsText)).Append(vbCrLf)
        Next
        System.IO.File.WriteAllText(Filename, text.ToString())
    End Sub
End Class
