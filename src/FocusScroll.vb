''' <summary>
''' Mono's ScrollControlIntoView, run on each focus change of a form that scrolls itself, measures the
''' focused control against its own parent (a TableLayoutPanel, a GroupBox) and not against the form,
''' ignoring the scroll: each focus on a lower control scrolled the form further away. So each control
''' keeps the form's scroll from before the change and, once focused, scrolls it only as far as needed
''' to show itself.
''' </summary>
Module FocusScroll
    Private kept As Point

    Sub KeepInView(ByVal form As Form, ByVal parent As Control)
        For Each c As Control In parent.Controls
            AddHandler c.Enter, Sub() kept = form.AutoScrollPosition
            AddHandler c.GotFocus, Sub()
                                       form.AutoScrollPosition = New Point(-kept.X, -kept.Y)
                                       Dim r = form.RectangleToClient(c.Parent.RectangleToScreen(c.Bounds))
                                       Dim view = form.ClientRectangle
                                       form.AutoScrollPosition = New Point(-kept.X + Math.Max(0, r.Right - view.Right) + Math.Min(0, r.Left),
                                                                           -kept.Y + Math.Max(0, r.Bottom - view.Bottom) + Math.Min(0, r.Top))
                                   End Sub
            KeepInView(form, c)
        Next
    End Sub
End Module
