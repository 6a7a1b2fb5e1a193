Imports System.Drawing.Imaging
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    Private Sub Form21_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Button1.Enabled = True
        Button3.Enabled = False
        ' The "#" drops a leading zero, so a slider value of 0 shows as ".00".
        Label11.Text = Format(TrackBar1.Value, "#.00")
        ' Parsing the label text gives back the slider's whole value, since it has no fractional
        ' part.
        sen = CInt(Label11.Text)
        Me.Cursor = Cursors.Default
    End Sub

    ' Under Mono the navigator's Add new (BindingSource.AddNew) leaves the row shown current; the new row is made current.
    Private Sub Εισαγωγή_ΜαθητώνBindingSource_ListChanged(sender As System.Object, e As System.ComponentModel.ListChangedEventArgs) Handles Εισαγωγή_ΜαθητώνBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.Εισαγωγή_ΜαθητώνBindingSource(e.NewIndex), DataRowView).IsNew Then Me.Εισαγωγή_ΜαθητώνBindingSource.Position = e.NewIndex
    End Sub

End Class
