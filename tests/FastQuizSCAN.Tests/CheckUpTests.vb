Public Class CheckUpTests

    ' Job 18: the right answers of a paper test are ticked (a change of mind included), saved,
    ' listed in the data table and edited there. A box takes the focus as the user reaches it.
    <Fact>
    Public Sub RightAnswersAreSavedAndEditedInTheDataTable()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button9.PerformClick()
                   Ui.Open(Of FastQuizSCAN.Form20)().Button6.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form22)()
                   f.Button1.PerformClick()
                   f.ActiveControl = f.Course_PQ1TextBox
                   f.Course_PQ1TextBox.Text = "History"
                   f.ActiveControl = f.Capter_PQ1TextBox
                   f.Capter_PQ1TextBox.Text = "3"
                   For Each r In {f.TF1FRadioButton, f.TF1TRadioButton, f.TF2FRadioButton, f.MC1CRadioButton}
                       f.ActiveControl = r
                       r.PerformClick()
                   Next
                   f.ActiveControl = f.Button2
                   f.Button2.PerformClick()
                   Dim t = Ui.Db("SELECT * FROM [Right Scanning Answers]")
                   Assert.Equal(1, t.Rows.Count)
                   Assert.Equal({"History", "3"}, {t.Rows(0)("Course PQ1"), t.Rows(0)("Capter PQ1")})
                   Assert.Equal({True, False, True, True}, {t.Rows(0)("TF1T"), t.Rows(0)("TF1F"), t.Rows(0)("TF2F"), t.Rows(0)("MC1C")})
                   Assert.True(IsDBNull(t.Rows(0)("TF2T")) OrElse Not CBool(t.Rows(0)("TF2T")))

                   f.Button3.PerformClick()
                   Dim table = Ui.Open(Of FastQuizSCAN.Form30)()
                   Ui.Pump()
                   Dim grid = table.Right_Scanning_AnswersDataGridView
                   Assert.Equal(1, grid.Rows.Count)
                   grid.CurrentCell = grid.Rows(0).Cells(table.DataGridViewTextBoxColumn2.Index)
                   grid.BeginEdit(True)
                   grid.EditingControl.Text = "Geography"
                   grid.EndEdit()
                   table.Right_Scanning_AnswersBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("Geography", Ui.Db("SELECT [Course PQ1] FROM [Right Scanning Answers]").Rows(0)(0))
                   table.Button1.PerformClick()
                   Ui.Pump()
                   Assert.True(table.IsDisposed)
                   Assert.True(Ui.Open(Of FastQuizSCAN.Form22)().Visible)

                   ' A second paper test goes into a row of its own.
                   Click(f.Button1)
                   Fill(f.Course_PQ1TextBox, "Maths")
                   f.ActiveControl = f.TF2TRadioButton
                   f.TF2TRadioButton.PerformClick()
                   Click(f.Button2)
                   t = Ui.Db("SELECT [Course PQ1], TF2T FROM [Right Scanning Answers] ORDER BY rowid")
                   Assert.Equal({"Geography", "Maths"}, t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
                   Assert.True(CBool(t.Rows(1)("TF2T")))
               End Sub)
    End Sub

    <Fact>
    Public Sub RightAnswersExitIsRefusedWhileUnsaved()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button9.PerformClick()
                   Ui.Open(Of FastQuizSCAN.Form20)().Button6.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form22)()
                   f.Button1.PerformClick()
                   f.Button4.PerformClick()
                   Assert.Equal({"Please save new exercise!"}, Ui.Messages)
                   Assert.False(f.IsDisposed)
                   f.Button2.PerformClick()
                   f.Button4.PerformClick()
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    ' Job 19: student 007 answers exercise 001 (true-false and multiple choice) on the sheet. The
    ' check-up window is first moved partly off the screen for a while, and the program goes on.
    <Fact>
    Public Sub CheckUpScoresTheMarkedSheetAndStoresTheExam()
        Ui.Run(Sub()
                   Dim f = OpenCheckUp()
                   f.Location = New Point(900, 300)
                   Ui.Pump(500)
                   f.Location = Point.Empty
                   Using Sheet(f, Numbers(f).Concat({f.PictureBox185, f.PictureBox188, f.PictureBox189, f.PictureBox192, f.PictureBox194,
                                                     f.PictureBox135, f.PictureBox141, f.PictureBox147, f.PictureBox155}).ToArray())
                       f.Button1.PerformClick()
                   End Using
                   Dim t = Ui.Db("SELECT * FROM [Εισαγωγή εξέτασης]")
                   Assert.Equal(1, t.Rows.Count)
                   Dim r = t.Rows(0)
                   Assert.Equal({"7", "Papadaki", "Maria", "History", "3"}, {CStr(r("Κωδικός μαθητή")), r("Επώνυμο"), r("Όνομα"), r("Ενότητα"), r("Ομάδα")})
                   Assert.Equal(DateTime.Today, CDate(r("Ημερομηνία")).Date)
                   Assert.Equal({80L, 60L}, {CLng(r("Σωστό-Λάθος")), CLng(r("Επιλογή σωστού"))})
                   Assert.True(IsDBNull(r("Αντιστοίχηση")) AndAlso IsDBNull(r("Φωτοκουίζ 1")))
                   Assert.Equal({70.0, 14.0}, {CDbl(r("Total Score %")), CDbl(r("Total Score 20"))})
                   Assert.Equal("70", f.Total_Score__Label1.Text)
               End Sub)
    End Sub

    ' A light grey mark counts at the slider's middle (240) and not at its low end (230). Between
    ' the two checks the date box is clicked into, which under Mono marks the stored exam changed.
    <Fact>
    Public Sub SensitivityDecidesWhichMarksCount()
        Ui.Run(Sub()
                   Dim f = OpenCheckUp()
                   Using Sheet(f, Numbers(f).Concat({f.PictureBox188, f.PictureBox189, f.PictureBox191, f.PictureBox194}).ToArray(), f.PictureBox185)
                       f.Button1.PerformClick()
                       Assert.Equal("100", f.Σωστό_ΛάθοςLabel1.Text)
                       f.TrackBar1.Value = 230
                       f.ActiveControl = f.ΗμερομηνίαDateTimePicker
                       Click(f.Button1)
                       ' The student's second sheet shows its own result.
                       Assert.Equal("80", f.Σωστό_ΛάθοςLabel1.Text)
                   End Using
                   Dim t = Ui.Db("SELECT [Σωστό-Λάθος] FROM [Εισαγωγή εξέτασης] ORDER BY [Κωδικός εξέτασης]")
                   Assert.Equal({100L, 80L}, t.Rows.Cast(Of DataRow)().Select(Function(x) CLng(x(0))).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveTestImageWritesAPng()
        Ui.Run(Sub()
                   Dim f = OpenCheckUp()
                   Using Sheet(f, Numbers(f))
                       f.Button1.PerformClick()
                   End Using
                   Ui.FileAnswers.Enqueue(Path.Combine(Ui.Folder, "sheet.png"))
                   f.Button3.PerformClick()
                   Using png = Image.FromFile(Path.Combine(Ui.Folder, "sheet.png"))
                       Assert.Equal(Imaging.ImageFormat.Png.Guid, png.RawFormat.Guid)
                       Assert.Equal(Screen.FromHandle(f.Handle).WorkingArea.Size, png.Size)
                   End Using
               End Sub)
    End Sub

    ' Student 7 and the right answers of exercise 1 (true-false 1T 2F 3T 4T 5F, multiple choice
    ' 1A 2B 3C 4D 5E) are stored; the check-up screen is opened from the tests screen and put at
    ' the top left of the screen, where maximized it would stand (Xvfb has no window manager to
    ' maximize it, and a bubble off the screen can't be read).
    Private Function OpenCheckUp() As FastQuizSCAN.Form21
        Dim menu = Ui.StartProgram()
        Ui.Db("INSERT INTO [Εισαγωγή Μαθητών] ([Κωδικός μαθητή], Επώνυμο, Όνομα) VALUES (@p0, @p1, @p2)", 7, "Papadaki", "Maria")
        Ui.Db("INSERT INTO [Right Scanning Answers] ([Course PQ1], [Capter PQ1], TF1T, TF1F, TF2T, TF2F, TF3T, TF3F, TF4T, TF4F, TF5T, TF5F, MC1A, MC2B, MC3C, MC4D, MC5E) " &
              "VALUES (@p0, @p1, 1, 0, 0, 1, 1, 0, 1, 0, 0, 1, 1, 1, 1, 1, 1)", "History", "3")
        menu.Button9.PerformClick()
        Ui.Open(Of FastQuizSCAN.Form20)().Button7.PerformClick()
        Dim f = Ui.Open(Of FastQuizSCAN.Form21)()
        f.Location = Point.Empty
        Return f
    End Function

    ' The bubbles of student number 007 and exercise number 001.
    Private Function Numbers(ByVal f As FastQuizSCAN.Form21) As Control()
        Return {f.PictureBoxz, f.PictureBox10, f.PictureBox27, f.PictureBox30, f.PictureBox40, f.PictureBox51}
    End Function

    ' The marked sheet behind the form: under Xvfb Mono does not honour TransparencyKey, so it is
    ' shown in a window of its own over the bubbles where they stand on the screen, white, with a
    ' black mark on each bubble given and a light grey one on the faint bubble; then Timer1 reads
    ' it twice.
    Private Function Sheet(ByVal f As FastQuizSCAN.Form21, ByVal marks() As Control, Optional ByVal faint As Control = Nothing) As Form
        Dim s As New Form With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual, .TopMost = True,
                                .ShowInTaskbar = False, .BackColor = Color.White, .Bounds = Screen.PrimaryScreen.Bounds}
        Dim drawn = False, ticks = 0
        AddHandler s.Paint, Sub(sender, e)
                                For Each b In marks.Concat({faint}).Where(Function(x) x IsNot Nothing)
                                    Using brush As New SolidBrush(If(b Is faint, Color.FromArgb(236, 236, 236), Color.Black))
                                        e.Graphics.FillRectangle(brush, New Rectangle(s.PointToClient(b.PointToScreen(Point.Empty)), New Size(33, 12)))
                                    End Using
                                Next
                                drawn = True
                            End Sub
        Dim counter As EventHandler = Sub(sender, e) If drawn Then ticks += 1
        AddHandler f.Timer1.Tick, counter
        s.Show()
        Dim until = DateTime.Now.AddSeconds(60)
        Do While ticks < 2 AndAlso DateTime.Now < until
            Ui.Pump()
        Loop
        RemoveHandler f.Timer1.Tick, counter
        Return s
    End Function

End Class
