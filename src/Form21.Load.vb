' On load, wires Navigators.ShowAddedRow to the binding source's list changes, sets the starting
' button states, and copies the track bar's value into sen.
Imports System.Drawing.Imaging
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub Form21_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.Εισαγωγή_ΜαθητώνBindingSource.ListChanged, AddressOf Navigators.ShowAddedRow
        Me.Cursor = Cursors.WaitCursor
        Button1.Enabled = True
        Button3.Enabled = False
        Label11.Text = Format(TrackBar1.Value, "#.00")
        ' The label text is parsed back, so a value of 7 shows "7.00" and sets sen to 7.
        sen = CInt(Label11.Text)
        Me.Cursor = Cursors.Default
    End Sub

End Class
