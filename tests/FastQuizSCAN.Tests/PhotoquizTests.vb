' Jobs 11 and 12: the photoquiz editors (Form17, Form19) with their data tables (Form24, Form26),
' each from the program's start through the main menu.
Public Class PhotoquizTests

    ' A small picture file, as a user would pick with Enter Image.
    Private Shared Function Picture(ByVal name As String, ByVal colour As Color) As String
        Dim file = Path.Combine(Ui.Folder, name)
        Using b As New Bitmap(16, 12)
            Using g = Graphics.FromImage(b)
                g.Clear(colour)
            End Using
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ' The size of a picture as the database holds it.
    Private Shared Function Stored(ByVal bytes As Object) As Size
        Using ms As New MemoryStream(CType(bytes, Byte())), b As New Bitmap(ms)
            Return b.Size
        End Using
    End Function

    ' Whether a picture box shows a picture (an empty one shows none or a single dot).
    Private Shared Function Shown(ByVal box As PictureBox) As Boolean
        Return box.Image IsNot Nothing AndAlso box.Image.Width > 1
    End Function

    ' Raises a mouse event on a control as the mouse would (OnMouseDown, OnMouseMove, OnMouseUp).
    Private Shared Sub Mouse(ByVal target As Control, ByVal name As String, ByVal x As Integer, ByVal y As Integer)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ' Drags a label by (dx, dy): the button goes down inside it, the mouse moves, the button comes up.
    Private Shared Sub Drag(ByVal label As Label, ByVal dx As Integer, ByVal dy As Integer)
        Mouse(label, "OnMouseDown", 5, 5)
        Mouse(label, "OnMouseMove", 5 + dx, 5 + dy)
        Mouse(label, "OnMouseUp", 5 + dx, 5 + dy)
    End Sub

    ' A mouse click on a navigator button: the strip sees the mouse move over it, go down and up.
    Private Shared Sub Press(ByVal item As ToolStripItem)
        Dim strip = item.Owner
        Dim x = item.Bounds.X + item.Bounds.Width \ 2
        Dim y = item.Bounds.Y + item.Bounds.Height \ 2
        Mouse(strip, "OnMouseMove", x, y)
        Mouse(strip, "OnMouseDown", x, y)
        Mouse(strip, "OnMouseUp", x, y)
    End Sub

    ' Types into a cell of the first row (the last with one exercise) and presses Enter, as a user does.
    Private Shared Sub Edit(ByVal grid As DataGridView, ByVal column As Integer, ByVal text As String)
        grid.CurrentCell = grid.Rows(0).Cells(column)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        Dim m = Message.Create(grid.EditingControl.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        grid.EditingControl.PreProcessMessage(m)
    End Sub

    ' Job 11: insert a photoquiz 1 exercise with its five pictures and save it, export it to Word,
    ' see and edit it in the data table, and go back.
    <Fact>
    Public Sub Photoquiz1_InsertSaveExportTable()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button7.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form17)()

                   Click(f.Button6)
                   Fill(f.ΕνότηταTextBox, "Biology", f.ΟμάδαTextBox, "A",
                        f.Όνομα1TextBox, "Cat", f.Όνομα2TextBox, "Dog", f.Όνομα3TextBox, "Owl", f.Όνομα4TextBox, "Fox", f.Όνομα5TextBox, "Bee",
                        f.Απάντηση1TextBox, "Owl", f.Απάντηση2TextBox, "Bee", f.Απάντηση3TextBox, "Cat", f.Απάντηση4TextBox, "Fox", f.Απάντηση5TextBox, "Dog")
                   Dim pictures As New List(Of String)
                   Dim boxes = {f.Φωτο1PictureBox, f.Φωτο2PictureBox, f.Φωτο3PictureBox, f.Φωτο4PictureBox, f.Φωτο5PictureBox}
                   Dim places = {f.Imloc1Label1, f.Imloc2Label1, f.Imloc3Label1, f.Imloc4Label1, f.Imloc5Label1}
                   Dim buttons = {f.Button1, f.Button2, f.Button3, f.Button4, f.Button8}
                   For i = 0 To 4
                       pictures.Add(Picture("photo" & i & ".png", Color.FromArgb(40 * i, 100, 200)))
                       Ui.FileAnswers.Enqueue(pictures(i))
                       Click(buttons(i))
                       Assert.NotNull(boxes(i).Image)
                       Assert.Equal(pictures(i), places(i).Text)
                   Next
                   Click(f.Button7)

                   Dim rows = Ui.Db("SELECT * FROM [Ασκήσεις Φωτοκουίζ 1]")
                   Assert.Equal(1, rows.Rows.Count)
                   Dim row = rows.Rows(0)
                   Assert.Equal({"Biology", "A", "Cat", "Dog", "Owl", "Fox", "Bee", "Owl", "Bee", "Cat", "Fox", "Dog"},
                                {"Ενότητα", "Ομάδα", "Όνομα1", "Όνομα2", "Όνομα3", "Όνομα4", "Όνομα5", "Απάντηση1", "Απάντηση2", "Απάντηση3", "Απάντηση4", "Απάντηση5"}.Select(Function(c) CStr(row(c))))
                   Assert.Equal(pictures, {"Imloc1", "Imloc2", "Imloc3", "Imloc4", "Imloc5"}.Select(Function(c) CStr(row(c))))
                   For Each c In {"Φωτο1", "Φωτο2", "Φωτο3", "Φωτο4", "Φωτο5"}
                       Assert.Equal(New Size(16, 12), Stored(row(c)))
                   Next

                   Dim doc = Path.Combine(Ui.Folder, "photoquiz1.doc")
                   Ui.FileAnswers.Enqueue(doc)
                   Click(f.Button10)
                   Dim text = File.ReadAllText(doc)
                   Assert.Contains("PHOTOQUIZ 1 EXERCISE", text)
                   Assert.Contains("Course: Biology", text)
                   Assert.Contains("Photo 3: " & pictures(2), text)
                   Assert.Contains("Answer E: Dog", text)

                   Click(f.Button9)
                   Ui.Pump()
                   Dim table = Ui.Open(Of FastQuizSCAN.Form24)()
                   Dim grid = table.Ασκήσεις_Φωτοκουίζ_1DataGridView
                   Assert.Equal("Biology", grid.Rows(0).Cells(1).Value)
                   Edit(grid, 2, "B")
                   table.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.PerformClick()
                   Assert.Equal({"B"}, Ui.Db("SELECT Ομάδα FROM [Ασκήσεις Φωτοκουίζ 1]").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
                   table.Button1.PerformClick()
                   Ui.Pump()
                   Assert.True(table.IsDisposed)
                   Assert.True(f.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ' Exit is off while a new exercise is unsaved; a second new exercise goes into a row of its own,
    ' with empty picture boxes, and leaves the first as saved; browsing shows each its own pictures.
    <Fact>
    Public Sub Photoquiz1_ExitOffUntilSavedAndEachNewExerciseInItsOwnRow()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button7.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form17)()
                   Click(f.Button6)
                   Fill(f.ΕνότηταTextBox, "Biology", f.Όνομα1TextBox, "Cat")
                   Ui.FileAnswers.Enqueue(Picture("cat.png", Color.Gray))
                   Click(f.Button1)
                   Assert.False(f.Button5.Enabled)
                   Click(f.Button7)
                   Assert.True(f.Button5.Enabled)
                   Click(f.Button6)
                   Assert.False(Shown(f.Φωτο1PictureBox))
                   Fill(f.ΕνότηταTextBox, "Physics", f.Όνομα1TextBox, "Lens")
                   Click(f.Button7)
                   Dim rows = Ui.Db("SELECT Ενότητα, Όνομα1 FROM [Ασκήσεις Φωτοκουίζ 1] ORDER BY Κωδικός").Rows.Cast(Of DataRow)()
                   Assert.Equal({"Biology Cat", "Physics Lens"}, rows.Select(Function(r) r(0) & " " & r(1)))
                   Press(f.BindingNavigatorMoveFirstItem)
                   Assert.True(Shown(f.Φωτο1PictureBox))
                   Press(f.BindingNavigatorMoveNextItem)
                   Assert.Equal("Physics", f.ΕνότηταTextBox.Text)
                   Assert.False(Shown(f.Φωτο1PictureBox))
                   Click(f.Button5)
                   Assert.True(f.IsDisposed)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ' Save Exercise is refused until all five blanks are dragged onto the picture, and Exit while
    ' the new exercise is unsaved.
    <Fact>
    Public Sub Photoquiz2_SaveRefusedUntilEveryBlankIsPlacedAndExitUntilSaved()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button8.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form19)()
                   Click(f.Button1)
                   Fill(f.ΕνότηταTextBox, "Houses", f.Κενό1TextBox, "A")
                   Dim labels = Blanks(f)
                   For i = 0 To 3
                       Drag(labels(i), -600, 30 * i)
                   Next
                   Click(f.Button2)
                   Click(f.Button4)
                   Assert.Equal({"Please drag and drop all empty fields in the image", "Save new exercise!"}, Ui.Messages)
                   Assert.Equal(0, Ui.Db("SELECT * FROM [Φωτοκουίζ 2]").Rows.Count)
                   Assert.True(f.Visible)
                   Drag(labels(4), -600, 120)
                   Click(f.Button2)
                   Assert.Equal("Houses", Ui.Db("SELECT Ενότητα FROM [Φωτοκουίζ 2]").Rows(0)(0))
                   Click(f.Button4)
                   Assert.True(f.IsDisposed)
                   Assert.Equal(2, Ui.Messages.Count)
               End Sub)
    End Sub

    ' The data tables list exercises saved without their pictures.
    <Fact>
    Public Sub PhotoquizTables_ShowExercisesWithoutPictures()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button7.PerformClick()
                   Dim f1 = Ui.Open(Of FastQuizSCAN.Form17)()
                   Click(f1.Button6)
                   Fill(f1.ΕνότηταTextBox, "Biology")
                   Click(f1.Button7)
                   Click(f1.Button9)
                   Ui.Pump(300)
                   Dim table1 = Ui.Open(Of FastQuizSCAN.Form24)()
                   Assert.Equal("Biology", table1.Ασκήσεις_Φωτοκουίζ_1DataGridView.Rows(0).Cells(1).Value)

                   menu.Button8.PerformClick()
                   Dim f2 = Ui.Open(Of FastQuizSCAN.Form19)()
                   Click(f2.Button1)
                   Fill(f2.ΕνότηταTextBox, "Houses")
                   For Each l In Blanks(f2)
                       Drag(l, -600, 0)
                   Next
                   Click(f2.Button2)
                   Click(f2.Button5)
                   Ui.Pump(300)
                   Dim table2 = Ui.Open(Of FastQuizSCAN.Form26)()
                   Assert.Equal("Houses", table2.Φωτοκουίζ_2DataGridView.Rows(0).Cells(1).Value)
                   Ui.Pump(300)
               End Sub)
    End Sub

    ' A photoquiz 2 exercise as a user enters it: Insert New Exercise (an empty picture box), the
    ' boxes, Enter Image (cancelled without a picture), and the five blank labels dragged onto the
    ' picture, each by (dx, dy) plus 30 down for the next.
    Private Shared Sub NewExercise2(ByVal f As FastQuizSCAN.Form19, ByVal course As String, ByVal dx As Integer, ByVal dy As Integer, Optional ByVal withPicture As Boolean = True)
        Click(f.Button1)
        Assert.False(Shown(f.ΕικόναPictureBox))
        Fill(f.ΕνότηταTextBox, course, f.ΟμάδαTextBox, "1",
             f.Κενό1TextBox, "C", f.Κενό2TextBox, "A", f.Κενό3TextBox, "E", f.Κενό4TextBox, "B", f.Κενό5TextBox, "D",
             f.Απάντηση1TextBox, "Roof", f.Απάντηση2TextBox, "Door", f.Απάντηση3TextBox, "Window", f.Απάντηση4TextBox, "Chimney", f.Απάντηση5TextBox, "Garden")
        If withPicture Then Ui.FileAnswers.Enqueue(Picture(course & ".png", Color.Green))
        Click(f.Button3)
        Dim labels = Blanks(f)
        For i = 0 To 4
            Drag(labels(i), dx, dy + 30 * i)
        Next
    End Sub

    Private Shared Function Blanks(ByVal f As FastQuizSCAN.Form19) As Label()
        Return {f.Κενό1Label1, f.Κενό2Label1, f.Κενό3Label1, f.Κενό4Label1, f.Κενό5Label1}
    End Function

    Private Shared Function Places(ByVal f As FastQuizSCAN.Form19) As Point()
        Return Blanks(f).Select(Function(l) l.Location).ToArray()
    End Function

    ' Job 12: insert a photoquiz 2 exercise with its picture and the blanks dragged onto it, save
    ' it, export it to Word, see and edit it in the data table, and go back.
    <Fact>
    Public Sub Photoquiz2_InsertDragSaveExportTable()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button8.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form19)()

                   NewExercise2(f, "Houses", -700, 40)
                   Assert.NotNull(f.ΕικόναPictureBox.Image)
                   Dim placed = Places(f)
                   Click(f.Button2)

                   Dim rows = Ui.Db("SELECT * FROM [Φωτοκουίζ 2]")
                   Assert.Equal(1, rows.Rows.Count)
                   Dim row = rows.Rows(0)
                   Assert.Equal({"Houses", "1", "C", "A", "E", "B", "D", "Roof", "Door", "Window", "Chimney", "Garden"},
                                {"Ενότητα", "Ομάδα", "Κενό1", "Κενό2", "Κενό3", "Κενό4", "Κενό5", "Απάντηση1", "Απάντηση2", "Απάντηση3", "Απάντηση4", "Απάντηση5"}.Select(Function(c) CStr(row(c))))
                   Assert.Equal(placed, Enumerable.Range(1, 5).Select(Function(i) New Point(CInt(row("PosX" & i)), CInt(row("PosY" & i)))))
                   Assert.Equal(New Size(16, 12), Stored(row("Εικόνα")))
                   Assert.Equal(placed, Places(f))
                   Assert.Equal({"C", "A", "E", "B", "D"}, Blanks(f).Select(Function(l) l.Text))

                   Dim doc = Path.Combine(Ui.Folder, "photoquiz2.doc")
                   Ui.FileAnswers.Enqueue(doc)
                   Click(f.Button6)
                   Dim text = File.ReadAllText(doc)
                   Assert.Contains("PHOTOQUIZ 2 EXERCISE", text)
                   Assert.Contains("Course: Houses", text)
                   Assert.Contains("Proposal 4: Chimney", text)

                   Click(f.Button5)
                   Ui.Pump()
                   Dim table = Ui.Open(Of FastQuizSCAN.Form26)()
                   Dim grid = table.Φωτοκουίζ_2DataGridView
                   Assert.Equal("Houses", grid.Rows(0).Cells(1).Value)
                   Edit(grid, 4, "Match the proposals with the letters")
                   table.Φωτοκουίζ_2BindingNavigatorSaveItem.PerformClick()
                   Assert.Equal({"Match the proposals with the letters"}, Ui.Db("SELECT [Όνομα εικόνας] FROM [Φωτοκουίζ 2]").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
                   table.Button1.PerformClick()
                   Ui.Pump()
                   Assert.True(table.IsDisposed)
                   Assert.True(f.Visible)
                   Assert.Empty(Ui.Messages)
               End Sub)
    End Sub

    ' The blanks stand where each exercise stored them: after a second exercise (without a picture)
    ' is saved, after moving to it and back with the navigator, and when the screen is opened again;
    ' the picture box shows each exercise's own picture. A third one saved from the navigator with
    ' one blank placed keeps the others at their start.
    <Fact>
    Public Sub Photoquiz2_BlanksBackAtTheirStoredPlaces()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button8.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form19)()
                   NewExercise2(f, "Houses", -700, 40)
                   Dim first = Places(f)
                   Click(f.Button2)
                   NewExercise2(f, "Streets", -500, 200, False)
                   Dim second = Places(f)
                   Click(f.Button2)

                   Assert.Equal({"Houses", "Streets"}, Ui.Db("SELECT Ενότητα FROM [Φωτοκουίζ 2] ORDER BY Κωδικός").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
                   Assert.Equal(first, Places(f))
                   Press(f.BindingNavigatorMoveNextItem1)
                   Assert.Equal("Streets", f.ΕνότηταTextBox.Text)
                   Assert.Equal(second, Places(f))
                   Assert.False(Shown(f.ΕικόναPictureBox))
                   Press(f.BindingNavigatorMovePreviousItem1)
                   Assert.Equal(first, Places(f))
                   Assert.True(Shown(f.ΕικόναPictureBox))
                   Press(f.BindingNavigatorMoveLastItem1)
                   Assert.Equal(second, Places(f))
                   Press(f.BindingNavigatorMoveFirstItem1)
                   Assert.Equal(first, Places(f))

                   Click(f.Button4)
                   menu.Button8.PerformClick()
                   Ui.Pump()
                   f = Ui.Open(Of FastQuizSCAN.Form19)()
                   Assert.Equal(first, Places(f))

                   Click(f.Button1)
                   Drag(f.Κενό1Label1, -600, 0)
                   Dim third = Places(f)
                   Press(f.Φωτοκουίζ_2BindingNavigatorSaveItem1)
                   Assert.Equal(first, Places(f))
                   Press(f.BindingNavigatorMoveLastItem1)
                   Assert.Equal(third, Places(f))
               End Sub)
    End Sub

End Class
