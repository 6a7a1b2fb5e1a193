''' <summary>
''' Exercises the student entry screen (Form7) and the performance screen (Form9). Rows are either
''' entered through the forms or inserted directly with Ui.Db. They are read back through Ui.Db
''' queries, the grids, and the tab-separated lines of the exported files. Dialogs are answered
''' ahead of time by queuing into Ui.FileAnswers and Ui.Answers before the click that raises them.
''' The export test borrows StartTests.RecordingBrowser, set up before the program starts and read
''' after Ui.Run ends.
''' </summary>
Public Class StudentsTests

    ''' <summary>
    ''' Each export path is combined with Ui.Folder where it is read. On a Unix system a path like
    ''' this is not rooted, so Path.Combine appends it whole under the test folder.
    ''' </summary>
    Private Const StudentsExport = "C:\Export Excel Filles\Fast Quiz\Students Entry\Students Entry.xlsx"
    Private Const GeneralExport = "C:\Export Excel Filles\Fast Quiz\General Scoring Table\General Scoring Table.xlsx"
    Private Const AnalyticalExport = "C:\Export Excel Filles\Fast Quiz\Analytical Scoring Table\Analytical Scoring Table.xlsx"

    ''' <summary>
    ''' Button2 starts a new record and the four boxes are filled. Nothing is saved until the caller
    ''' clicks Button3.
    ''' </summary>
    Private Shared Sub NewStudent(ByVal f As FastQuizSCAN.Form7, ByVal id As String, ByVal surname As String, ByVal name As String, ByVal klass As String)
        Click(f.Button2)
        Fill(f.Κωδικός_μαθητήTextBox, id)
        Fill(f.ΕπώνυμοTextBox, surname)
        Fill(f.ΌνομαTextBox, name)
        Fill(f.ΤάξηTextBox, klass)
    End Sub

    ''' <summary>
    ''' Returns the first cell of each grid row as text, which is the student ID in every assert
    ''' that uses it.
    ''' </summary>
    Private Shared Function Shown(ByVal grid As DataGridView) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
    End Function

    ' Job 5: insert a student with a photo and save, search by surname, name and class, save an
    ' edit, export the table to Excel and open the exported file (Yes): xdg-open hands it to $BROWSER.
    <Fact>
    Public Sub Students_InsertSaveSearchEditExport()
        Dim opened = StartTests.RecordingBrowser()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button1.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form7)()

                   NewStudent(f, "1", "Papadopoulos", "Nikos", "A1")
                   Dim photo = Path.Combine(Ui.Folder, "nikos.png")
                   Using b As New Bitmap(8, 8)
                       b.Save(photo, Imaging.ImageFormat.Png)
                   End Using
                   ' Queued before Button1 so that the file dialog it opens picks this picture.
                   Ui.FileAnswers.Enqueue(photo)
                   Click(f.Button1)
                   Assert.NotNull(f.PhotoPictureBox.Image)
                   Click(f.Button3)
                   NewStudent(f, "2", "Papadopoulos", "Maria", "A1")
                   Click(f.Button3)
                   ' Ordered by ID so that Nikos (1) comes before Maria (2). Only Nikos was given
                   ' a photo, so only row 0's photo is checked for bytes.
                   Dim saved = Ui.Db("SELECT * FROM [Εισαγωγή Μαθητών] ORDER BY [Κωδικός μαθητή]")
                   Assert.Equal({"Nikos", "Maria"}, saved.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Όνομα"))))
                   Assert.IsType(Of Byte())(saved.Rows(0)("Φωτο"))

                   ' The search boxes keep their width while empty, so that a user can click into them.
                   Assert.Equal(100, f.ΌνομαToolStripTextBox.Width)
                   ' All three boxes narrow the search. Both students share surname and class, so
                   ' only the name keeps Nikos out, leaving ID 2.
                   f.ΕπώνυμοToolStripTextBox.Text = "Papadopoulos"
                   f.ΌνομαToolStripTextBox.Text = "Maria"
                   f.ΤάξηToolStripTextBox.Text = "A1"
                   f.FillByStudentToolStripButton.PerformClick()
                   Assert.Equal({"2"}, Shown(f.Εισαγωγή_ΜαθητώνDataGridView))

                   ' The search left Maria current, so Button5 stores the phone on ID 2.
                   Fill(f.PhoneTextBox, "2101234567")
                   Click(f.Button5)
                   Assert.Equal("2101234567", Ui.Db("SELECT Phone FROM [Εισαγωγή Μαθητών] WHERE [Κωδικός μαθητή] = @p0", 2).Rows(0)(0))
                   ' The navigator's Save Data with the focus still in the edited box.
                   Dim id = f.Κωδικός_μαθητήTextBox.Text
                   ' The class is changed with the focus still in its box, then checked against
                   ' the ID read just before.
                   Fill(f.ΤάξηTextBox, "B2")
                   f.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("B2", Ui.Db("SELECT Τάξη FROM [Εισαγωγή Μαθητών] WHERE [Κωδικός μαθητή] = @p0", id).Rows(0)(0))

                   ' Yes answers the question raised after the export, so the exported file is
                   ' opened. The check that it reached the browser comes after Ui.Run.
                   Ui.Answers.Enqueue(DialogResult.Yes)
                   Click(f.Button4)
                   Dim lines = File.ReadAllLines(Path.Combine(Ui.Folder, StudentsExport))
                   ' One header line plus one per student. Maria is the second data line and
                   ' carries the phone just saved.
                   Assert.Equal(3, lines.Length)
                   Assert.StartsWith("ID Student" & vbTab & "Surname" & vbTab & "Name", lines(0))
                   Assert.StartsWith("2" & vbTab & "Papadopoulos" & vbTab & "Maria", lines(2))
                   Assert.Contains("2101234567", lines(2))
               End Sub)
        Assert.Equal(Path.Combine(Ui.Folder, StudentsExport), StartTests.Browsed(opened))
    End Sub

    ' Save New Student clicked from the empty ID box: the message, nothing stored, the new student still
    ' pending (only Save New Student enabled) until an ID is typed and it is saved.
    <Fact>
    Public Sub SaveNewStudentWithoutIdStoresNothingUntilAnIdIsTyped()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button1.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form7)()
                   Click(f.Button2)
                   Click(f.Button3)
                   Assert.Equal({"Please enter ID Student!"}, Ui.Messages)
                   Assert.Equal(0, Ui.Db("SELECT * FROM [Εισαγωγή Μαθητών]").Rows.Count)
                   ' Only Button3 stays enabled while the new student is pending. Button4 returns
                   ' once the student is saved with an ID.
                   Assert.True(f.Button3.Enabled)
                   Assert.False(f.Button4.Enabled)
                   Assert.False(f.Button5.Enabled)

                   Fill(f.Κωδικός_μαθητήTextBox, "7")
                   Fill(f.ΕπώνυμοTextBox, "Papadopoulos")
                   Click(f.Button3)
                   Assert.Equal("Papadopoulos", Ui.Db("SELECT Επώνυμο FROM [Εισαγωγή Μαθητών] WHERE [Κωδικός μαθητή] = @p0", 7).Rows(0)(0))
                   Assert.True(f.Button4.Enabled)
               End Sub)
    End Sub

    ' Job 6: select a student, see only that student's exams, export both tables; a search that
    ' finds nobody; exit.
    <Fact>
    Public Sub Performance_SelectStudentSeeExamsExportBoth()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   ' Both students and three exams are inserted directly, filling @p0 onwards from
                   ' each array. Nikos (ID 1) has two exams and Maria one.
                   For Each s In {New Object() {1, "Papadopoulos", "Nikos"}, New Object() {2, "Georgiou", "Maria"}}
                       Ui.Db("INSERT INTO [Εισαγωγή Μαθητών] ([Κωδικός μαθητή], Επώνυμο, Όνομα, Τάξη) VALUES (@p0, @p1, @p2, 'A1')", s)
                   Next
                   For Each x In {New Object() {1, "Papadopoulos", "Nikos", "History", 80}, New Object() {2, "Georgiou", "Maria", "History", 60}, New Object() {1, "Papadopoulos", "Nikos", "Physics", 90}}
                       Ui.Db("INSERT INTO [Εισαγωγή εξέτασης] ([Κωδικός μαθητή], Επώνυμο, Όνομα, Ενότητα, [Total Score %]) VALUES (@p0, @p1, @p2, @p3, @p4)", x)
                   Next
                   menu.Button2.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form9)()

                   f.ΕπώνυμοToolStripTextBox.Text = "Papadopoulos"
                   f.ΌνομαToolStripTextBox.Text = "Nikos"
                   ' Surname and name together select Nikos, so two of the three exams appear in
                   ' the lower grid.
                   f.SelStudToolStripButton.PerformClick()
                   Assert.Equal({"1"}, Shown(f.Εισαγωγή_ΜαθητώνDataGridView))
                   Assert.Equal("Nikos", f.ΌνομαLabel1.Text)
                   Assert.Equal(2, Shown(f.Εισαγωγή_εξέτασηςDataGridView).Count)

                   ' No is queued for each export's question, so neither exported file is opened.
                   Ui.Answers.Enqueue(DialogResult.No)
                   Click(f.Button1)
                   Ui.Answers.Enqueue(DialogResult.No)
                   Click(f.Button2)
                   Dim general = File.ReadAllLines(Path.Combine(Ui.Folder, GeneralExport))
                   ' The header plus Nikos's single row.
                   Assert.Equal(2, general.Length)
                   Assert.StartsWith("1" & vbTab & "Papadopoulos" & vbTab & "Nikos", general(1))
                   Dim analytical = File.ReadAllLines(Path.Combine(Ui.Folder, AnalyticalExport))
                   ' The header plus his two exams, History then Physics in insertion order.
                   Assert.Equal(3, analytical.Length)
                   Assert.StartsWith("ID Exercise" & vbTab & "ID Student", analytical(0))
                   Assert.Contains("History", analytical(1))
                   Assert.Contains("Physics", analytical(2))

                   ' A search that finds nobody shows and exports no exams.
                   f.ΌνομαToolStripTextBox.Text = "Maria"
                   f.SelStudToolStripButton.PerformClick()
                   Assert.Empty(Shown(f.Εισαγωγή_ΜαθητώνDataGridView))
                   Assert.Empty(Shown(f.Εισαγωγή_εξέτασηςDataGridView))
                   Ui.Answers.Enqueue(DialogResult.No)
                   Click(f.Button2)
                   ' The analytical file is still written, but it holds no lines at all, not even
                   ' the header.
                   Assert.Empty(File.ReadAllLines(Path.Combine(Ui.Folder, AnalyticalExport)))

                   Click(f.Button3)
                   ' Ui.Open finds no Form9 afterwards, which shows that Button3 closed the
                   ' screen.
                   Assert.Null(Ui.Open(Of FastQuizSCAN.Form9)())
               End Sub)
    End Sub

    ' A Name typed into the grid's current row, then another cell of that row: Save Data stores it
    ' (the bound boxes no longer write their old values back).
    <Fact>
    Public Sub GridEditOfTheCurrentStudentIsSaved()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   Ui.Db("INSERT INTO [Εισαγωγή Μαθητών] ([Κωδικός μαθητή], Επώνυμο, Όνομα) VALUES (1, 'Papadopoulos', 'Nikos')")
                   ' Form7 is reached here through InsertForm's Button1 rather than through the
                   ' main menu.
                   FastQuizSCAN.My.MyProject.Forms.InsertForm.Button1.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form7)()
                   Dim grid = f.Εισαγωγή_ΜαθητώνDataGridView
                   ' Focus goes to the grid before editing, so the save runs with the grid active
                   ' rather than a bound box.
                   f.ActiveControl = grid
                   grid.CurrentCell = grid.Rows(0).Cells(2)
                   grid.BeginEdit(True)
                   grid.EditingControl.Text = "Kostas"
                   ' Moving to another cell of the same row commits the typed Name to the row
                   ' before Save Data runs.
                   grid.CurrentCell = grid.Rows(0).Cells(3)
                   f.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("Kostas", Ui.Db("SELECT Όνομα FROM [Εισαγωγή Μαθητών]").Rows(0)(0))
               End Sub)
    End Sub

End Class
