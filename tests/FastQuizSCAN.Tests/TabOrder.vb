' Under Mono a focus change could scroll the form away from the control it focused.
Public Module TabOrder
    ' Tab from the focused control on to the given one: each control that takes the focus is in the
    ' form's view.
    Public Sub TabInView(ByVal f As Form, ByVal last As Control)
        Dim view = f.RectangleToScreen(f.ClientRectangle)
        For i = 1 To 100
            f.SelectNextControl(f.ActiveControl, True, True, True, True)
            Dim c = f.ActiveControl
            Assert.True(view.Contains(c.Parent.RectangleToScreen(c.Bounds)), c.Name & " is out of view")
            If c Is last Then Exit For
        Next
        Assert.Same(last, f.ActiveControl)
    End Sub
End Module
