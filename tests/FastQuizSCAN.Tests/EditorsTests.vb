' Jobs 7 to 10: the exercise editors (true-false Form5, matching Form11, multiple choice Form13,
' fill-word Form15) with their data tables (Form27, Form28, Form29, Form25), each from the program's
' start through the main menu.
Public Class EditorsTests

    ' Saves the exercise on screen to Word through the save dialog and returns the file's text.
    Private Shared Function ExportToWord(ByVal button As Button, ByVal name As String) As String
        ' The path is queued before the click because the save dialog opens during that click. The
        ' file sits under the test's folder, so ReadAllText reads back exactly what the export
        ' wrote there.
        Dim doc = Path.Combine(Ui.Folder, name)
        Ui.FileAnswers.Enqueue(doc)
        Click(button)
        Return File.ReadAllText(doc)
    End Function

    ' Exports a data table to Excel, answers No to opening it, and returns the sheet's rows.
    Private Shared Function ExportToExcel(ByVal button As Button, ByVal name As String) As String()
        ' The No answer is queued ahead of the click, for the question whether to open the
        ' exported file. The completion message must then be the last one shown.
        Ui.Answers.Enqueue(DialogResult.No)
        Click(button)
        ' The path is fixed by the name. For "True-False Exercise" it is C:\Export Excel
        ' Filles\Fast Quiz\True-False Exercise\True-False Exercise.xlsx.
        Dim file = "C:\Export Excel Filles\Fast Quiz\" & name & "\" & name & ".xlsx"
        Assert.Contains("Export Complete!" & Environment.NewLine & "The file was saved in position " & file, Ui.Messages.Last())
        ' Path.Combine returns the second path alone where that path is rooted, as it is on
        ' Windows. Where it is not rooted, as a "C:\..." path is on Linux, the file is looked for
        ' under Ui.Folder. The sheet is read as lines whose cells the callers split on tabs.
        Return IO.File.ReadAllLines(Path.Combine(Ui.Folder, file))
    End Function

    ' Go Back closes the data table and leaves the editor on screen.
    Private Shared Sub GoBack(ByVal table As Form, ByVal button As Button, ByVal editor As Form)
        Click(button)
        ' Messages are pumped so that a close caused by the click has taken effect before
        ' IsDisposed is checked.
        Ui.Pump()
        Assert.True(table.IsDisposed)
        Assert.True(editor.Visible)
    End Sub

    ' Insert New Exercise after a save: the second exercise goes into a row of its own after the first.
    Private Shared Sub SecondExercise(ByVal insert As Button, ByVal save As Button, ByVal course As TextBox, ByVal table As String, ByVal first As String)
        ' This is the same course as each test's first exercise: Insert New Exercise, then one
        ' field filled, then Save.
        Click(insert)
        Fill(course, "Second")
        Click(save)
        ' The table name is bracketed because it holds spaces and Greek letters. ORDER BY rowid
        ' gives the order of insertion, so for a first course "Physics" the expected list is
        ' {"Physics", "Second"}.
        Assert.Equal({first, "Second"}, Ui.Db("SELECT Ενότητα FROM [" & table & "] ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
    End Sub

    <Fact>
    Public Sub TrueFalse_InsertSaveExportAndTable()
        Ui.Run(Sub()
                   ' Button3 of the main menu leads to the true-false editor, which is then taken
                   ' as the open Form5.
                   Ui.StartProgram().Button3.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form5)()
                   ' Button1 starts a new exercise. Fill is then given control and value pairs,
                   ' with a Boolean for each check box.
                   Click(f.Button1)
                   ' Answers 2 and 4 are left unticked, so the stored row must show False for them
                   ' and True for 1, 3 and 5.
                   Fill(f.ΕνότηταTextBox, "Physics", f.ΟμάδαTextBox, "2",
                        f.Ερώτηση_1TextBox, "The earth is round", f.Απάντηση_1CheckBox, True,
                        f.Ερώτηση_2TextBox, "Water boils at 50 C",
                        f.Ερώτηση_3TextBox, "Ice floats", f.Απάντηση_3CheckBox, True,
                        f.Ερώτηση_4TextBox, "Sound is faster than light",
                        f.Ερώτηση_5TextBox, "Iron is a metal", f.Απάντηση_5CheckBox, True)
                   Click(f.Button2)
                   ' Single also proves that exactly one row was saved.
                   Dim row = Ui.Db("SELECT * FROM [Ασκήσεις Σωστού-Λάθους]").Rows.Cast(Of DataRow)().Single()
                   Assert.Equal({"Physics", "2", "The earth is round", "Ice floats", "Iron is a metal"},
                                {"Ενότητα", "Ομάδα", "Ερώτηση 1", "Ερώτηση 3", "Ερώτηση 5"}.Select(Function(c) CStr(row(c))))
                   ' An unticked answer may be stored as NULL or as false. Both read as False here
                   ' because the IsDBNull test runs before CBool.
                   Assert.Equal({True, False, True, False, True}, {1, 2, 3, 4, 5}.Select(Function(i) Not IsDBNull(row("Απάντηση " & i)) AndAlso CBool(row("Απάντηση " & i))))

                   Dim doc = ExportToWord(f.Button5, "truefalse.doc")
                   Assert.Contains("TRUE-FALSE EXERCISE", doc)
                   ' The header keeps a fixed run of spaces between the course and the chapter,
                   ' and the assertion depends on that exact spacing.
                   Assert.Contains("Course: Physics                         Chapter: 2", doc)
                   Assert.Contains("Question 4:  Sound is faster than light", doc)

                   Click(f.Button3)
                   Dim table = Ui.Open(Of FastQuizSCAN.Form27)()
                   Dim grid = table.Ασκήσεις_Σωστού_ΛάθουςDataGridView
                   Assert.Equal("Physics", grid.Rows(0).Cells(1).Value)
                   ' Save Data with the cell still in edit: a typed text, then a tick just given.
                   table.ActiveControl = grid
                   ' Column 2 is Ομάδα. The typed "3" is never committed with EndEdit, so Save
                   ' Data itself must commit the pending edit for the check that follows.
                   grid.CurrentCell = grid.Rows(0).Cells(2)
                   grid.BeginEdit(True)
                   grid.EditingControl.Text = "3"
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("3", Ui.Db("SELECT Ομάδα FROM [Ασκήσεις Σωστού-Λάθους]").Rows(0)(0))
                   ' The column is found by DataPropertyName because its index in the grid is not
                   ' fixed by the test.
                   grid.CurrentCell = grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.DataPropertyName = "Απάντηση 2").Index)
                   grid.BeginEdit(True)
                   ' Setting the editing value and marking the cell dirty stands in for a tick,
                   ' and that tick must reach the store without leaving the cell first.
                   CType(grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = True
                   grid.NotifyCurrentCellDirty(True)
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   ' Assert.Equal(Of Object) compares a boxed True with whatever the database
                   ' returns.
                   Assert.Equal(Of Object)(True, Ui.Db("SELECT [Απάντηση 2] FROM [Ασκήσεις Σωστού-Λάθους]").Rows(0)(0))
                   ' Add new makes its blank row current (2 of 2), and Delete right after removes only it.
                   table.BindingNavigatorAddNewItem.PerformClick()
                   ' The position is 1-based and the row index is 0-based. The new row is second
                   ' of two, so the expected values are "2", "of 2" and row index 1.
                   Assert.Equal({"2", "of 2", "1"}, {table.BindingNavigatorPositionItem.Text, table.BindingNavigatorCountItem.Text, CStr(grid.CurrentCell.RowIndex)})
                   table.BindingNavigatorDeleteItem.PerformClick()
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   ' After the save only Physics is left, so the blank row never reached the
                   ' database.
                   Assert.Equal({"Physics"}, Ui.Db("SELECT Ενότητα FROM [Ασκήσεις Σωστού-Λάθους]").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
                   ' A row added and saved shows its stored key, and a change to it, then its Delete, are stored.
                   table.BindingNavigatorAddNewItem.PerformClick()
                   ' Rows(1) is the row just added. The first save inserts it, and the second save
                   ' must update that same row rather than insert it again.
                   grid.Rows(1).Cells(1).Value = "Chemistry"
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   grid.Rows(1).Cells(1).Value = "Biology"
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   Dim stored = Ui.Db("SELECT [Κωδικός άσκησης], Ενότητα FROM [Ασκήσεις Σωστού-Λάθους] ORDER BY rowid").Rows.Cast(Of DataRow)()
                   Assert.Equal({"Physics", "Biology"}, stored.Select(Function(r) CStr(r(1))))
                   ' The grid's key column must equal the stored keys row by row. That shows the
                   ' key the database gave the inserted row has reached the grid.
                   Assert.Equal(stored.Select(Function(r) CInt(r(0))), grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CInt(r.Cells(0).Value)))
                   grid.CurrentCell = grid.Rows(1).Cells(1)
                   ' With the added row current, Delete and Save remove it from the store, leaving
                   ' only the first exercise.
                   table.BindingNavigatorDeleteItem.PerformClick()
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal({"Physics"}, Ui.Db("SELECT Ενότητα FROM [Ασκήσεις Σωστού-Λάθους]").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
                   ' On this table Button2 exports. Row 0 of the sheet holds the English headers
                   ' and row 1 holds the exercise.
                   Dim sheet = ExportToExcel(table.Button2, "True-False Exercise")
                   Assert.StartsWith("ID Exercise" & vbTab & "Course" & vbTab & "Chapter" & vbTab & "Question 1", sheet(0))
                   ' row(0) is the key read right after the first save. The chapter is "3" because
                   ' of the earlier grid edit, and answer 1 is exported as the text True.
                   Assert.StartsWith(row(0) & vbTab & "Physics" & vbTab & "3" & vbTab & "The earth is round" & vbTab & "True", sheet(1))
                   GoBack(table, table.Button1, f)
                   SecondExercise(f.Button1, f.Button2, f.ΕνότηταTextBox, "Ασκήσεις Σωστού-Λάθους", "Physics")
               End Sub)
    End Sub

    <Fact>
    Public Sub Matching_InsertSaveExportAndTable()
        Ui.Run(Sub()
                   ' Button4 of the main menu opens the matching editor.
                   Ui.StartProgram().Button4.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form11)()
                   Click(f.Button1)
                   Fill(f.ΕνότηταTextBox, "Geography", f.ΟμάδαTextBox, "1",
                        f.Πρόταση_ΑTextBox, "France", f.Απάντηση_ΑTextBox, "C",
                        f.Πρόταση_ΒTextBox, "Italy", f.Απάντηση_ΒTextBox, "A",
                        f.Πρόταση_ΓTextBox, "Spain", f.Απάντηση_ΓTextBox, "E",
                        f.Πρόταση_ΔTextBox, "Greece", f.Απάντηση_ΔTextBox, "B",
                        f.Πρόταση_ΕTextBox, "Norway", f.Απάντηση_ΕTextBox, "D",
                        f.Πρόταση_1TextBox, "Rome", f.Πρόταση_2TextBox, "Athens", f.Πρόταση_3TextBox, "Paris",
                        f.Πρόταση_4TextBox, "Oslo", f.Πρόταση_5TextBox, "Madrid")
                   Click(f.Button2)
                   Dim row = Ui.Db("SELECT * FROM [Ασκήσεις αντιστοίχησης]").Rows.Cast(Of DataRow)().Single()
                   Assert.Equal({"Geography", "1", "France", "C", "Norway", "D", "Rome", "Madrid"},
                                {"Ενότητα", "Ομάδα", "Πρόταση Α", "Απάντηση Α", "Πρόταση Ε", "Απάντηση Ε", "Πρόταση 1", "Πρόταση 5"}.Select(Function(c) CStr(row(c))))

                   Dim doc = ExportToWord(f.Button5, "matching.doc")
                   Assert.Contains("MATCHING EXERCISE", doc)
                   Assert.Contains("Course: Geography                         Chapter: 1", doc)
                   ' The export swaps the labels. France, stored as Πρόταση Α, is written as
                   ' Proposal 1, and Rome, stored as Πρόταση 1, is written as Proposal A under
                   ' COLUMN II.
                   Assert.Contains("COLUMN I" & vbCrLf & "Proposal 1:  France" & vbCrLf, doc)
                   Assert.Contains("COLUMN II" & vbCrLf & "Proposal A:  Rome" & vbCrLf, doc)
                   Assert.Contains("Proposal E:  Madrid", doc)
                   ' The lines are laid out with spaces only; no tab may appear anywhere in the
                   ' document.
                   Assert.DoesNotContain(vbTab, doc)

                   Click(f.Button3)
                   Dim table = Ui.Open(Of FastQuizSCAN.Form28)()
                   Dim grid = table.Ασκήσεις_αντιστοίχησηςDataGridView
                   ' The grid's placeholder row for new entries is left out, so exactly one stored
                   ' exercise must show.
                   Assert.Equal(1, grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
                   Dim course = grid.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.DataPropertyName = "Ενότητα").Index
                   Assert.Equal("Geography", grid.Rows(0).Cells(course).Value)
                   ' Setting Value directly, with no edit mode, must still be picked up by Save
                   ' Data.
                   grid.Rows(0).Cells(course).Value = "History"
                   table.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("History", Ui.Db("SELECT Ενότητα FROM [Ασκήσεις αντιστοίχησης]").Rows(0)(0))
                   ' On this table the export is Button3, not Button2. The sheet must hold only
                   ' the header line and one row.
                   Dim sheet = ExportToExcel(table.Button3, "Pairing Exercises")
                   Assert.Equal(2, sheet.Length)
                   Assert.Contains(vbTab & "History" & vbTab, sheet(1))
                   GoBack(table, table.Button1, f)
                   SecondExercise(f.Button1, f.Button2, f.ΕνότηταTextBox, "Ασκήσεις αντιστοίχησης", "History")
               End Sub)
    End Sub

    <Fact>
    Public Sub MultipleChoice_InsertSaveExportAndTable()
        Ui.Run(Sub()
                   ' Button5 of the main menu opens the multiple-choice editor. Its course and
                   ' chapter boxes are the ones ending in 1.
                   Ui.StartProgram().Button5.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form13)()
                   Click(f.Button1)
                   ' Only questions 1 and 5 are filled, and answers 1β and 5ε are ticked as
                   ' correct.
                   Fill(f.ΕνότηταTextBox1, "Maths", f.ΟμάδαTextBox1, "4",
                        f.Ερώτηση_1TextBox, "2 + 2 =", f.Απάντηση_1αTextBox, "3", f.Απάντηση_1βTextBox, "4", f.Έλεγχος_1βCheckBox, True,
                        f.Απάντηση_1γTextBox, "5", f.Απάντηση_1δTextBox, "22", f.Απάντηση_1εTextBox, "0",
                        f.Ερώτηση_5TextBox, "3 x 3 =", f.Απάντηση_5εTextBox, "9", f.Έλεγχος_5εCheckBox, True)
                   Click(f.Button2)
                   Dim row = Ui.Db("SELECT * FROM [Ασκήσεις επιλογής του σωστού]").Rows.Cast(Of DataRow)().Single()
                   Assert.Equal({"Maths", "4", "2 + 2 =", "4", "0", "3 x 3 =", "9"},
                                {"Ενότητα", "Ομάδα", "Ερώτηση 1", "Απάντηση 1β", "Απάντηση 1ε", "Ερώτηση 5", "Απάντηση 5ε"}.Select(Function(c) CStr(row(c))))
                   Assert.True(CBool(row("Έλεγχος 1β")))
                   Assert.True(CBool(row("Έλεγχος 5ε")))

                   Dim doc = ExportToWord(f.Button5, "choice.doc")
                   Assert.Contains("MULTIPLE CHOICE EXERCISE", doc)
                   Assert.Contains("Course: Maths                         Chapter: 4", doc)
                   ' The Greek answer letters become Latin ones in the export, so 1β is written as
                   ' "Answer 1B".
                   Assert.Contains("Question 1:  2 + 2 =" & Environment.NewLine & "Answer 1A: 3" & Environment.NewLine & "Answer 1B: 4", doc)
                   Assert.Contains("Answer 5E: 9", doc)
                   ' A second export whose save dialog is cancelled leaves the file as it is.
                   File.WriteAllText(Path.Combine(Ui.Folder, "choice.doc"), "kept")
                   ' No file answer is queued before this click.
                   Click(f.Button5)
                   Assert.Equal("kept", File.ReadAllText(Path.Combine(Ui.Folder, "choice.doc")))

                   Click(f.Button3)
                   Dim table = Ui.Open(Of FastQuizSCAN.Form29)()
                   Dim grid = table.Ασκήσεις_επιλογής_του_σωστούDataGridView
                   Assert.Equal("Maths", grid.Rows(0).Cells(1).Value)
                   ' The course is column 1. The changed value must be stored and then show up in
                   ' the Excel export.
                   grid.Rows(0).Cells(1).Value = "Algebra"
                   table.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("Algebra", Ui.Db("SELECT Ενότητα FROM [Ασκήσεις επιλογής του σωστού]").Rows(0)(0))
                   Dim sheet = ExportToExcel(table.Button2, "Multiple Choice Exercise")
                   Assert.Equal(2, sheet.Length)
                   Assert.StartsWith(row(0) & vbTab & "Algebra" & vbTab & "4" & vbTab & "2 + 2 =", sheet(1))
                   GoBack(table, table.Button1, f)
                   SecondExercise(f.Button1, f.Button2, f.ΕνότηταTextBox1, "Ασκήσεις επιλογής του σωστού", "Algebra")
               End Sub)
    End Sub

    <Fact>
    Public Sub FillWord_InsertSaveExportAndTable()
        Ui.Run(Sub()
                   ' Button6 of the main menu opens the fill-word editor.
                   Ui.StartProgram().Button6.PerformClick()
                   Dim f = Ui.Open(Of FastQuizSCAN.Form15)()
                   Click(f.Button1)
                   TabInView(f, f.Button2)
                   ' Question 1 gets its answer and five word choices, A to E. Question 5 gets its
                   ' answer and only choice E.
                   Fill(f.ΕνότηταTextBox, "Language", f.ΟμάδαTextBox, "B",
                        f.Ερώτηση_1TextBox, "The cat ___ on the mat", f.Απάντηση_1TextBox, "sat",
                        f.Word1ATextBox, "sat", f.Word1BTextBox, "ran", f.Word1CTextBox, "flew", f.Word1DTextBox, "sang", f.Word1ETextBox, "swam",
                        f.Ερώτηση_5TextBox, "Birds ___", f.Απάντηση_5TextBox, "fly", f.Word5ETextBox, "fly")
                   Click(f.Button2)
                   Dim row = Ui.Db("SELECT * FROM [Ασκήσεις συμπλήρωσης κενού]").Rows.Cast(Of DataRow)().Single()
                   Assert.Equal({"Language", "B", "The cat ___ on the mat", "sat", "swam", "Birds ___", "fly", "fly"},
                                {"Ενότητα", "Ομάδα", "Ερώτηση 1", "Απάντηση 1", "Word1E", "Ερώτηση 5", "Απάντηση 5", "Word5E"}.Select(Function(c) CStr(row(c))))

                   Dim doc = ExportToWord(f.Button5, "fillword.doc")
                   Assert.Contains("FILLING WORD EXERCISE", doc)
                   Assert.Contains("Course: Language                         Chapter: B", doc)
                   Assert.Contains("Question 1:  The cat ___ on the mat" & Environment.NewLine & "Word1A: sat" & Environment.NewLine & "Word1B: ran", doc)
                   Assert.Contains("Word5E: fly", doc)

                   Click(f.Button3)
                   Dim table = Ui.Open(Of FastQuizSCAN.Form25)()
                   Dim grid = table.Ασκήσεις_συμπλήρωσης_κενούDataGridView
                   Assert.Equal("Language", grid.Rows(0).Cells(1).Value)
                   grid.Rows(0).Cells(1).Value = "English"
                   table.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal("English", Ui.Db("SELECT Ενότητα FROM [Ασκήσεις συμπλήρωσης κενού]").Rows(0)(0))
                   ' As on the matching table, Button3 exports here.
                   Dim sheet = ExportToExcel(table.Button3, "Word Completion Exercise")
                   Assert.Equal(2, sheet.Length)
                   Assert.StartsWith(row(0) & vbTab & "English" & vbTab & "B" & vbTab & "The cat ___ on the mat", sheet(1))
                   GoBack(table, table.Button1, f)
                   SecondExercise(f.Button1, f.Button2, f.ΕνότηταTextBox, "Ασκήσεις συμπλήρωσης κενού", "English")
               End Sub)
    End Sub

    ' Each editor is no taller than the screen. While a new exercise is unsaved, Show Data Table and Export are
    ' off and Exit refuses with its message, leaving the editor open; once saved, Exit closes it.
    <Fact>
    Public Sub EditorsRefuseExitWhileNewExerciseIsUnsaved()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   ' Each tuple holds a menu button, the editor type it opens and that editor's
                   ' exact refusal text. The text for Form5 differs from the others in its
                   ' capitals.
                   Dim editors = {
                       Tuple.Create(menu.Button3, GetType(FastQuizSCAN.Form5), "Please Save New Exercise!"),
                       Tuple.Create(menu.Button4, GetType(FastQuizSCAN.Form11), "Please save new exercise!"),
                       Tuple.Create(menu.Button5, GetType(FastQuizSCAN.Form13), "Please save new exercise!"),
                       Tuple.Create(menu.Button6, GetType(FastQuizSCAN.Form15), "Please save new exercise!")}
                   For Each e In editors
                       e.Item1.PerformClick()
                       ' The editor is found among the open forms by its type, and Single also
                       ' proves that only one form of that type is open.
                       Dim f = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.GetType() Is e.Item2)
                       Assert.InRange(f.Height, 0, Screen.FromControl(f).Bounds.Height)
                       ' Buttons are found by name among all nested controls, so each editor must
                       ' have exactly one control of each name.
                       Dim button = Function(name As String) CType(f.Controls.Find(name, True).Single(), Button)
                       Click(button("Button1"))
                       Assert.False(button("Button3").Enabled)
                       Assert.False(button("Button5").Enabled)
                       ' The earlier messages are cleared so that only the one Exit gives is
                       ' compared.
                       Ui.Messages.Clear()
                       Click(button("Button4"))
                       Ui.Pump()
                       Assert.Equal({e.Item3}, Ui.Messages)
                       Assert.True(f.Visible)
                       ' After Save, the same Exit click must close the editor. The pump lets that
                       ' close finish before IsDisposed is read.
                       Click(button("Button2"))
                       Click(button("Button4"))
                       Ui.Pump()
                       Assert.True(f.IsDisposed)
                   Next
               End Sub)
    End Sub

    ' An editor opened on stored exercises shows the first one, check boxes left unticked (stored
    ' empty) included.
    <Fact>
    Public Sub EditorsShowTheStoredExerciseWhenOpened()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   menu.Button3.PerformClick()
                   Dim tf = Ui.Open(Of FastQuizSCAN.Form5)()
                   Click(tf.Button1)
                   ' Only answer 2 is ticked, so answers 1 and 3 are stored empty.
                   Fill(tf.ΕνότηταTextBox, "Physics", tf.Απάντηση_2CheckBox, True, tf.Ερώτηση_5TextBox, "Iron is a metal")
                   Click(tf.Button2)
                   ' Button4 exits the editor, which is allowed once the exercise is saved.
                   Click(tf.Button4)
                   menu.Button5.PerformClick()
                   Dim mc = Ui.Open(Of FastQuizSCAN.Form13)()
                   Click(mc.Button1)
                   Fill(mc.ΕνότηταTextBox1, "Maths", mc.Έλεγχος_3γCheckBox, True, mc.Απάντηση_5εTextBox, "9")
                   Click(mc.Button2)
                   Click(mc.Button4)
                   ' The pump lets the second editor close before the first editor is opened
                   ' again.
                   Ui.Pump()

                   menu.Button3.PerformClick()
                   tf = Ui.Open(Of FastQuizSCAN.Form5)()
                   Assert.Equal({"Physics", "Iron is a metal"}, {tf.ΕνότηταTextBox.Text, tf.Ερώτηση_5TextBox.Text})
                   ' Answers 1 and 3 were stored empty, yet they must show as unticked.
                   Assert.Equal({False, True, False}, {tf.Απάντηση_1CheckBox.Checked, tf.Απάντηση_2CheckBox.Checked, tf.Απάντηση_3CheckBox.Checked})
                   menu.Button5.PerformClick()
                   mc = Ui.Open(Of FastQuizSCAN.Form13)()
                   Assert.Equal({"Maths", "9"}, {mc.ΕνότηταTextBox1.Text, mc.Απάντηση_5εTextBox.Text})
                   ' Only 3γ was ticked, so 3β must come back unticked.
                   Assert.Equal({False, True}, {mc.Έλεγχος_3βCheckBox.Checked, mc.Έλεγχος_3γCheckBox.Checked})
               End Sub)
    End Sub

    ' A table under Mono: a second Add new leaves no blank row beyond the table's, Delete with a cell
    ' still in edit of the row before the last removes just that row, the grid keeping the keyboard
    ' and its current cell on the next row, and a second Delete removes the row that the first one
    ' left current.
    <Fact>
    Public Sub TableKeepsItsGridInStepWithItsRows()
        Ui.Run(Sub()
                   Ui.StartProgram().Button3.PerformClick()
                   ' The data table is opened from an editor with nothing stored, so the table
                   ' starts empty.
                   Click(Ui.Open(Of FastQuizSCAN.Form5)().Button3)
                   Dim table = Ui.Open(Of FastQuizSCAN.Form27)()
                   Dim grid = table.Ασκήσεις_Σωστού_ΛάθουςDataGridView
                   For Each course In {"Physics", "Chemistry", "Biology", "Maths"}
                       table.BindingNavigatorAddNewItem.PerformClick()
                       ' Each value goes to the row at the BindingSource position, which is the
                       ' row Add new has just made current.
                       grid.Rows(table.Ασκήσεις_Σωστού_ΛάθουςBindingSource.Position).Cells(1).Value = course
                   Next
                   table.BindingNavigatorAddNewItem.PerformClick()
                   ' After four filled rows and one blank row, the grid and the binding source
                   ' must both count 5.
                   Assert.Equal({5, 5}, {grid.RowCount, table.Ασκήσεις_Σωστού_ΛάθουςBindingSource.Count})
                   ' Delete right after Add new removes the blank row. That leaves Physics,
                   ' Chemistry, Biology and Maths, with Biology at index 2.
                   table.BindingNavigatorDeleteItem.PerformClick()
                   table.ActiveControl = grid
                   grid.CurrentCell = grid.Rows(2).Cells(1)
                   grid.BeginEdit(True)
                   grid.EditingControl.Text = "Del me"
                   ' Biology is deleted with its edit still pending. That leaves Physics,
                   ' Chemistry and Maths, and the current cell (1, 2) is now on Maths.
                   table.BindingNavigatorDeleteItem.PerformClick()
                   Assert.True(grid.Focused)
                   Assert.Equal(New Point(1, 2), grid.CurrentCellAddress)
                   grid.CurrentCell = grid.Rows(0).Cells(2)
                   ' The first Delete removes Physics, which leaves Chemistry current at row 0.
                   ' The second Delete removes Chemistry, so only Maths remains.
                   table.BindingNavigatorDeleteItem.PerformClick()
                   table.BindingNavigatorDeleteItem.PerformClick()
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   Assert.Equal({"Maths"}, Ui.Db("SELECT Ενότητα FROM [Ασκήσεις Σωστού-Λάθους]").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
                   Assert.Equal(1, grid.RowCount)
               End Sub)
    End Sub

    ' A table sorted by a header under Mono: an edit of the sorted column that moves its row, then
    ' another current cell and Save Data, stores the value in that row alone and the program goes on.
    <Fact>
    Public Sub SortedTableStoresAnEditThatMovesItsRowInThatRowAlone()
        Ui.Run(Sub()
                   Ui.StartProgram()
                   For Each chapter In {"A1", "B2", "C3", "D4", "E5"}
                       ' Five rows are inserted in rowid order. Each row's chapter matches the
                       ' suffix of its course, so a changed row is easy to see.
                       Ui.Db("INSERT INTO [Ασκήσεις Σωστού-Λάθους] (Ενότητα, Ομάδα) VALUES (@p0, @p1)", "Course " & chapter, chapter)
                   Next
                   ' The same main menu as in the other tests is reached through the My.Forms
                   ' instance, because the menu that StartProgram returns is not kept here.
                   FastQuizSCAN.My.MyProject.Forms.InsertForm.Button3.PerformClick()
                   Click(Ui.Open(Of FastQuizSCAN.Form5)().Button3)
                   Dim table = Ui.Open(Of FastQuizSCAN.Form27)()
                   Dim grid = table.Ασκήσεις_Σωστού_ΛάθουςDataGridView
                   ' Column 2 is Ομάδα. Sorted ascending, the rows keep the order A1 to E5, so
                   ' Rows(3) is the D4 row.
                   grid.Sort(grid.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
                   table.ActiveControl = grid
                   grid.CurrentCell = grid.Rows(3).Cells(2)
                   grid.BeginEdit(True)
                   ' The value A0 sorts ahead of A1, so committing it can move the row to the top
                   ' of the sorted grid.
                   grid.EditingControl.Text = "A0"
                   ' Changing the current cell commits the edit. The next current cell is then
                   ' chosen after that possible move.
                   grid.CurrentCell = grid.Rows(1).Cells(1)
                   grid.CurrentCell = grid.Rows(4).Cells(2)
                   table.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.PerformClick()
                   ' Only the D4 row may hold A0, and every other row must keep its own chapter.
                   Assert.Equal({"Course A1 A1", "Course B2 B2", "Course C3 C3", "Course D4 A0", "Course E5 E5"},
                                Ui.Db("SELECT Ενότητα || ' ' || Ομάδα FROM [Ασκήσεις Σωστού-Λάθους] ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
               End Sub)
    End Sub

End Class
