
' Jobs 13-17: the five exams, each from the program's start through the tests screen.
Public Class ExamsTests

    ' Opens the tests screen from the main menu and clicks its button for the exam.
    Private Shared Function OpenExam(Of T As Form)(ByVal menu As FastQuizSCAN.InsertForm, ByVal button As Integer) As T
        ' Open finds the form by the type T itself, so the cast narrows the returned Form to the
        ' requested type. For example, OpenExam(Of Form12)(menu, 2) clicks Button2 on the tests
        ' screen and returns the open Form12.
        Return CType(Open(menu, button, GetType(T)), T)
    End Function

    ' Stores one exercise row through its table adapter, as the editor forms save it.
    Private Shared Sub Store(ByVal table As DataTable, ByVal adapter As Object, ByVal ParamArray values() As Object)
        ' The values alternate between a column name and its value, so index i is a name and i + 1
        ' is its value. ("Ενότητα", "1", "Ομάδα", "A") takes two passes, i = 0 and i = 2. An odd
        ' count throws on the last pair. Columns that are not named keep the new row's defaults.
        Dim row = table.NewRow()
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        ' The row must be added to the table before Update, because the adapter writes the table's
        ' added rows. The adapter is typed Object, so the Update call is late-bound and works with
        ' any of the generated table adapters.
        table.Rows.Add(row)
        adapter.Update(table)
    End Sub

    ' A drag of a proposal onto a blank, as the form sees it: the blank's DragEnter, then its DragDrop.
    Private Shared Sub Drag(ByVal source As Label, ByVal target As Label)
        ' The data object carries the source label's text, as a real drag would. The effect starts
        ' at None, so afterwards the test can tell whether the target's DragEnter handler accepted
        ' the drag by setting an effect.
        Dim e As New DragEventArgs(New DataObject(DataFormats.Text, source.Text), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        ' OnDragEnter and OnDragDrop are protected members of Control, so they are raised through
        ' reflection with NonPublic and Instance. The same event args go to both calls, so the
        ' effect that DragEnter sets is still there for the check before the drop.
        Dim raise = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {e})
        raise("OnDragEnter")
        ' The drop happens only when DragEnter allowed an effect, as with a real drag. A target
        ' that refuses the drag keeps its text.
        If e.Effect <> DragDropEffects.None Then raise("OnDragDrop")
    End Sub

    ' A small picture, stored as the editors store a photo.
    Private Shared Function Photo() As Byte()
        ' A blank 8 by 8 bitmap is saved as PNG, and its bytes fill the photo columns. Both the
        ' bitmap and the stream are disposed when the Using block ends.
        Using bmp As New Bitmap(8, 8), ms As New MemoryStream()
            bmp.Save(ms, Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Function Exam(ByVal id As Integer) As DataRow
        Dim t = Ui.Db("SELECT * FROM [Εισαγωγή εξέτασης] WHERE [Κωδικός μαθητή] = @p0", id)
        Assert.Equal(1, t.Rows.Count)
        Return t.Rows(0)
    End Function

    ' A second exam in the same window: the first exam's student-ID box clicked into (under Mono
    ' leaving it marks the saved row changed), Insert New Examination, another student, all answers
    ' right, Save Examination. It gets a row of its own, shown on the screen, and the first exam keeps its row.
    Private Shared Sub SecondExam(ByVal insert As Button, ByVal save As Button, ByVal column As String, ByVal answer As Action)
        ' The form is reached through the button, so the same helper serves all five exam forms.
        Dim f = insert.FindForm()
        ' The first student's score is read before the second exam, so the test can prove later
        ' that saving student 8 did not overwrite it.
        Dim first = Exam(7)(column)
        ' Focusing the ID box means the Insert click then takes the focus away from it, which is
        ' the case the comment above describes.
        f.ActiveControl = Control(Of TextBox)(f, "Κωδικός_μαθητήTextBox")
        Click(insert)
        Fill(Control(Of TextBox)(f, "Κωδικός_μαθητήTextBox"), "8", Control(Of TextBox)(f, "ΕπώνυμοTextBox"), "Georgiou", Control(Of TextBox)(f, "ΌνομαTextBox"), "Maria")
        answer()
        Click(save)
        ' After the save, the ID box still shows 8, so the new record stays the current one on the
        ' form.
        Assert.Equal("8", Control(Of TextBox)(f, "Κωδικός_μαθητήTextBox").Text)
        Assert.Equal(first, Exam(7)(column))
        ' The answer delegate gives every question its right answer, so the score must be 100.
        ' CLng converts the stored score so it compares with the Long 100.
        Assert.Equal({"Georgiou", "Maria", 100L}, {Exam(8)("Επώνυμο"), Exam(8)("Όνομα"), CLng(Exam(8)(column))})
        ' No message box may appear anywhere in the second exam.
        Assert.Empty(Ui.Messages)
    End Sub

    <Fact>
    Public Sub TrueFalseExamScoresAndStores()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   Dim ds As New FastQuizSCAN._MyDatabase_2DataSet
                   ' The stored answers are True, False, True, False, True for Ενότητα 1 and Ομάδα
                   ' A. The first statement is checked later on the form's label.
                   Store(ds.Tables("Ασκήσεις Σωστού-Λάθους"), New Ασκήσεις_Σωστού_ΛάθουςTableAdapter(), "Ενότητα", "1", "Ομάδα", "A",
                         "Ερώτηση 1", "Water boils at 100 C", "Απάντηση 1", True, "Ερώτηση 2", "Q2", "Απάντηση 2", False,
                         "Ερώτηση 3", "Q3", "Απάντηση 3", True, "Ερώτηση 4", "Q4", "Απάντηση 4", False, "Ερώτηση 5", "Q5", "Απάντηση 5", True)
                   Dim f = OpenExam(Of FastQuizSCAN.Form6)(menu, 1)
                   f.ΕνότηταToolStripTextBox1.Text = "1"
                   f.ΟμάδαToolStripTextBox1.Text = "A"
                   ' Selecting the unit and group loads the stored row into the form. The
                   ' assertion on the next line proves that the first question's text arrived.
                   f.Επιλογή_ενότητας_ομάδαςToolStripButton1.PerformClick()
                   Assert.Equal("Water boils at 100 C", f.Ερώτηση_1Label2.Text)
                   ' On Form6, Button1 is Insert New Examination and Button2 is Save Examination.
                   f.Button1.PerformClick()
                   Fill(f.Κωδικός_μαθητήTextBox, "7", f.ΕπώνυμοTextBox, "Papadopoulos", f.ΌνομαTextBox, "Nikos")
                   ' True, False, True, True (wrong), True.
                   f.RadioButton1.Checked = True
                   f.RadioButton4.Checked = True
                   f.RadioButton5.Checked = True
                   f.RadioButton7.Checked = True
                   f.RadioButton9.Checked = True
                   ' Only question 4 differs from the stored answers, so 4 of 5 are right. At 20
                   ' points each, that gives 80 on the label and in the stored row.
                   Click(f.Button2)
                   Assert.Equal("80", f.Σωστό_ΛάθοςLabel2.Text)
                   Dim r = Exam(7)
                   Assert.Equal(80L, CLng(r("Σωστό-Λάθος")))
                   ' Besides the score, the row keeps the student's names and the Ενότητα and
                   ' Ομάδα that were selected on the form.
                   Assert.Equal({"Papadopoulos", "Nikos", "1", "A"}, {r("Επώνυμο"), r("Όνομα"), r("Ενότητα"), r("Ομάδα")})
                   ' RadioButton8 replaces RadioButton7, which gives question 4 the stored False.
                   ' All five then match, for the 100 that SecondExam expects.
                   SecondExam(f.Button1, f.Button2, "Σωστό-Λάθος", Sub()
                       f.RadioButton1.Checked = True
                       f.RadioButton4.Checked = True
                       f.RadioButton5.Checked = True
                       f.RadioButton8.Checked = True
                       f.RadioButton9.Checked = True
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub MultipleChoiceExamScoresAndStores()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   Dim ds As New FastQuizSCAN._MyDatabase_2DataSet
                   Dim values As New List(Of Object) From {"Ενότητα", "2", "Ομάδα", "B"}
                   ' Each question adds its text and then five options α to ε. Each option gets an
                   ' answer text and an Έλεγχος flag that is True only for γ. For q = 1 and c =
                   ' "α", that is "Απάντηση 1α" = "Answer 1α" and "Έλεγχος 1α" = False.
                   For q = 1 To 5
                       values.AddRange({"Ερώτηση " & q, "Question " & q})
                       For Each c In "αβγδε"
                           ' Only the Έλεγχος column for question 5, option β, gets a trailing
                           ' space appended to its name. Every other name is built plainly.
                           values.AddRange({"Απάντηση " & q & c, "Answer " & q & c, "Έλεγχος " & q & c & If(q = 5 AndAlso c = "β"c, " ", ""), c = "γ"c})
                       Next
                   Next
                   ' The list holds 4 + 5 × (2 + 5 × 4) = 114 items, which is 57 column and value
                   ' pairs for one row.
                   Store(ds.Tables("Ασκήσεις επιλογής του σωστού"), New Ασκήσεις_επιλογής_του_σωστούTableAdapter(), values.ToArray())
                   Dim f = OpenExam(Of FastQuizSCAN.Form12)(menu, 2)
                   f.ΕνότηταToolStripTextBox.Text = "2"
                   f.ΟμάδαToolStripTextBox.Text = "B"
                   f.Επιλογή_ενότητας_ομάδαςToolStripButton.PerformClick()
                   Assert.Equal("Question 1", f.Ερώτηση_1Label2.Text)
                   f.Button1.PerformClick()
                   Fill(f.Κωδικός_μαθητήTextBox, "7", f.ΕπώνυμοTextBox, "Papadopoulos", f.ΌνομαTextBox, "Nikos")
                   ' γ is right: questions 1, 2 and 5 right, 3 and 4 wrong.
                   f.RadioButton3.Checked = True
                   f.RadioButton7.Checked = True
                   f.RadioButton9.Checked = True
                   f.RadioButton20.Checked = True
                   f.RadioButton23.Checked = True
                   ' Three of the five answers pick γ, so the score is 3 × 20 = 60.
                   Click(f.Button2)
                   Assert.Equal("60", f.Επιλογή_σωστούLabel2.Text)
                   Dim r = Exam(7)
                   Assert.Equal(60L, CLng(r("Επιλογή σωστού")))
                   Assert.Equal({"Papadopoulos", "Nikos", "2", "B"}, {r("Επώνυμο"), r("Όνομα"), r("Ενότητα"), r("Ομάδα")})
                   ' This set of buttons, which differs from the first exam in questions 3 and 4,
                   ' must score 100 according to SecondExam.
                   SecondExam(f.Button1, f.Button2, "Επιλογή σωστού", Sub()
                       f.RadioButton3.Checked = True
                       f.RadioButton7.Checked = True
                       f.RadioButton11.Checked = True
                       f.RadioButton15.Checked = True
                       f.RadioButton23.Checked = True
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub FillWordExamScoresAndStores()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   Dim ds As New FastQuizSCAN._MyDatabase_2DataSet
                   Dim values As New List(Of Object) From {"Ενότητα", "3", "Ομάδα", "C"}
                   For q = 1 To 5
                       ' The right answer to each question is "word" & q & "B". For q = 2 it is
                       ' "word2B", and the options stored with it are word2A to word2E.
                       values.AddRange({"Ερώτηση " & q, "Sentence " & q & " with a ___", "Απάντηση " & q, "word" & q & "B"})
                       For Each c In "ABCDE"
                           values.AddRange({"Word" & q & c, "word" & q & c})
                       Next
                   Next
                   Store(ds.Tables("Ασκήσεις συμπλήρωσης κενού"), New Ασκήσεις_συμπλήρωσης_κενούTableAdapter(), values.ToArray())
                   ' On Form14, Button7 is Insert New Examination and Button6 is Save Examination,
                   ' unlike the other forms.
                   Dim f = OpenExam(Of FastQuizSCAN.Form14)(menu, 3)
                   f.ΕνότηταToolStripTextBox.Text = "3"
                   f.ΟμάδαToolStripTextBox.Text = "C"
                   f.Επιλογή_ενότητας_ομάδαςToolStripButton.PerformClick()
                   Assert.Equal("Sentence 1 with a ___", f.Ερώτηση_1Label2.Text)
                   f.Button7.PerformClick()
                   Fill(f.Κωδικός_μαθητήTextBox, "7", f.ΕπώνυμοTextBox, "Papadopoulos", f.ΌνομαTextBox, "Nikos")
                   TabInView(f, f.Button6)
                   ' B is right: option B is RadioButton2 in question 1, then 9, 14, 19, 24; question 5 gets D.
                   f.RadioButton2.Checked = True
                   f.RadioButton9.Checked = True
                   f.RadioButton14.Checked = True
                   f.RadioButton19.Checked = True
                   f.RadioButton22.Checked = True
                   ' Question 5 was given D instead of B, so 4 × 20 = 80.
                   Click(f.Button6)
                   Assert.Equal("80", f.Συμπλήρωση_κενούLabel1.Text)
                   Dim r = Exam(7)
                   Assert.Equal(80L, CLng(r("Συμπλήρωση κενού")))
                   Assert.Equal({"Papadopoulos", "Nikos", "3", "C"}, {r("Επώνυμο"), r("Όνομα"), r("Ενότητα"), r("Ομάδα")})
                   ' Only question 5 is answered again, yet 100 is expected. This relies on the
                   ' first exam's choices for questions 1 to 4 still being checked after Insert.
                   SecondExam(f.Button7, f.Button6, "Συμπλήρωση κενού", Sub() f.RadioButton24.Checked = True)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoQuiz1ExamTakesDraggedAnswersScoresAndStores()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   Dim ds As New FastQuizSCAN._MyDatabase_2DataSet
                   Store(ds.Tables("Ασκήσεις Φωτοκουίζ 1"), New Ασκήσεις_Φωτοκουίζ_1TableAdapter(), "Ενότητα", "4", "Ομάδα", "D",
                         "Φωτο1", Photo(), "Φωτο2", Photo(), "Φωτο3", Photo(), "Φωτο4", Photo(), "Φωτο5", Photo(),
                         "Όνομα1", "Athens", "Όνομα2", "Rome", "Όνομα3", "Paris", "Όνομα4", "Madrid", "Όνομα5", "Berlin",
                         "Απάντηση1", "Paris", "Απάντηση2", "Berlin", "Απάντηση3", "Athens", "Απάντηση4", "Madrid", "Απάντηση5", "Rome")
                   Dim f = OpenExam(Of FastQuizSCAN.Form16)(menu, 4)
                   f.ΕνότηταToolStripTextBox.Text = "4"
                   f.ΟμάδαToolStripTextBox.Text = "D"
                   f.Επιλογή_ενότητας_ομάδαςToolStripButton.PerformClick()
                   ' The first proposal label shows Απάντηση1, "Paris", so the proposals appear in
                   ' their stored order, not in the order of the names.
                   Assert.Equal("Paris", f.Απάντηση1Label1.Text)
                   f.Button5.PerformClick()
                   Fill(f.Κωδικός_μαθητήTextBox, "7", f.ΕπώνυμοTextBox, "Papadopoulos", f.ΌνομαTextBox, "Nikos")
                   ' Athens, Rome, Paris right; Berlin and Madrid swapped.
                   Drag(f.Απάντηση3Label1, f.Κενό1Label1)
                   Drag(f.Απάντηση5Label1, f.Κενό2Label1)
                   Drag(f.Απάντηση1Label1, f.Κενό3Label1)
                   Drag(f.Απάντηση2Label1, f.Κενό4Label1)
                   Drag(f.Απάντηση4Label1, f.Κενό5Label1)
                   ' The blank takes the dropped text, which is what scoring compares.
                   Assert.Equal("Athens", f.Κενό1Label1.Text)
                   Click(f.Button6)
                   ' Three matching blanks out of five give 60.
                   Assert.Equal("60", f.Φωτοκουίζ_1Label1.Text)
                   Dim r = Exam(7)
                   Assert.Equal(60L, CLng(r("Φωτοκουίζ 1")))
                   Assert.Equal({"Papadopoulos", "Nikos", "4", "D"}, {r("Επώνυμο"), r("Όνομα"), r("Ενότητα"), r("Ομάδα")})
                   ' Κενό4 now gets Madrid and Κενό5 gets Berlin, so all five match.
                   SecondExam(f.Button5, f.Button6, "Φωτοκουίζ 1", Sub()
                       Drag(f.Απάντηση3Label1, f.Κενό1Label1)
                       Drag(f.Απάντηση5Label1, f.Κενό2Label1)
                       Drag(f.Απάντηση1Label1, f.Κενό3Label1)
                       Drag(f.Απάντηση4Label1, f.Κενό4Label1)
                       Drag(f.Απάντηση2Label1, f.Κενό5Label1)
                   End Sub)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotoQuiz2ExamTakesDraggedAnswersScoresAndStores()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   Dim ds As New FastQuizSCAN._MyDatabase_2DataSet
                   Store(ds.Tables("Φωτοκουίζ 2"), New Φωτοκουίζ_2TableAdapter(), "Ενότητα", "5", "Ομάδα", "E", "Εικόνα", Photo(), "Όνομα εικόνας", "Heart",
                         "Απάντηση1", "aorta", "Απάντηση2", "atrium", "Απάντηση3", "ventricle", "Απάντηση4", "valve", "Απάντηση5", "vein",
                         "PosX1", 100, "PosY1", 100, "PosX2", 300, "PosY2", 100, "PosX3", 100, "PosY3", 300, "PosX4", 300, "PosY4", 300, "PosX5", 500, "PosY5", 200)
                   Dim f = OpenExam(Of FastQuizSCAN.Form18)(menu, 5)
                   f.ΕνότηταToolStripTextBox1.Text = "5"
                   f.ΟμάδαToolStripTextBox1.Text = "E"
                   f.Select1ToolStripButton.PerformClick()
                   ' The stored PosX4 and PosY4 are 300 and 300, and the blank sits at (300, 351).
                   ' So the form keeps X and shows the blank 51 below the stored Y.
                   Assert.Equal(New Point(300, 351), f.Κενό4Label1.Location)
                   f.Button5.PerformClick()
                   Fill(f.Κωδικός_μαθητήTextBox, "7", f.ΕπώνυμοTextBox, "Papadopoulos", f.ΌνομαTextBox, "Nikos")
                   ' All right but the last two, swapped.
                   Drag(f.Απάντηση1Label1, f.Κενό1Label1)
                   Drag(f.Απάντηση2Label1, f.Κενό2Label1)
                   Drag(f.Απάντηση3Label1, f.Κενό3Label1)
                   ' Κενό4 receives "vein" and Κενό5 receives "valve", so two of the five are
                   ' wrong and the score is 60.
                   Drag(f.Απάντηση5Label1, f.Κενό4Label1)
                   Drag(f.Απάντηση4Label1, f.Κενό5Label1)
                   Click(f.Button6)
                   Assert.Equal("60", f.Φωτοκουίζ_2Label1.Text)
                   ' The three visibility checks share one assertion, so a failure here doesn't
                   ' say which picture box was wrong.
                   Assert.True(f.PictureBox1.Visible AndAlso f.PictureBox8.Visible AndAlso Not f.PictureBox7.Visible)
                   Dim r = Exam(7)
                   Assert.Equal(60L, CLng(r("Φωτοκουίζ 2")))
                   Assert.Equal({"Papadopoulos", "Nikos", "5", "E"}, {r("Επώνυμο"), r("Όνομα"), r("Ενότητα"), r("Ομάδα")})
                   SecondExam(f.Button5, f.Button6, "Φωτοκουίζ 2", Sub()
                       Drag(f.Απάντηση1Label1, f.Κενό1Label1)
                       Drag(f.Απάντηση2Label1, f.Κενό2Label1)
                       Drag(f.Απάντηση3Label1, f.Κενό3Label1)
                       Drag(f.Απάντηση4Label1, f.Κενό4Label1)
                       Drag(f.Απάντηση5Label1, f.Κενό5Label1)
                   End Sub)
               End Sub)
    End Sub

    ' Each exam: its button on the tests screen, its form, and its buttons Insert New Examination,
    ' Save Examination, Exit, Change Time and START, its running time label and its messages.
    Private Shared ReadOnly Exams() As Object = {
        New Object() {1, GetType(FastQuizSCAN.Form6), "Button1", "Button2", "Button3", "Button5", "Button4", "Label5", "Enter ID Student", "End Time!"},
        New Object() {2, GetType(FastQuizSCAN.Form12), "Button1", "Button2", "Button7", "Button4", "Button3", "Label2", "Please enter ID student!", "End Time!"},
        New Object() {3, GetType(FastQuizSCAN.Form14), "Button7", "Button6", "Button5", "Button4", "Button1", "Label2", "Enter ID Student", "END TIME!"},
        New Object() {4, GetType(FastQuizSCAN.Form16), "Button5", "Button6", "Button7", "Button4", "Button1", "Label2", "Please enter ID Student", "End Time!"},
        New Object() {5, GetType(FastQuizSCAN.Form18), "Button5", "Button6", "Button7", "Button4", "Button1", "Label2", "Enter ID Student", "End Time!"}}

    Private Shared Function Open(ByVal menu As FastQuizSCAN.InsertForm, ByVal button As Integer, ByVal kind As Type) As Form
        ' Button9 on the main menu opens the tests screen. On that screen, the button named
        ' "Button" & button opens the exam.
        menu.Button9.PerformClick()
        Ui.Open(Of FastQuizSCAN.Form20)().Controls.OfType(Of Button)().First(Function(b) b.Name = "Button" & button).PerformClick()
        ' Messages are pumped between the click and the search, so that a form opened by the click
        ' can be listed in Application.OpenForms. If several forms of the type are open, the first
        ' one listed is returned.
        Ui.Pump()
        Return Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType() Is kind)
    End Function

    Private Shared Function Control(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        ' The search includes nested containers. Single throws when no control or more than one
        ' control has the name, so a mistyped name fails at once. The cast fails if the control is
        ' not of type T.
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    ' An exam begun and not saved: the student's ID box left empty lets the focus go, Save shows
    ' the form's message and stores nothing, and Exit is refused.
    <Fact>
    Public Sub UnsavedExamIsNeitherSavedWithoutIdNorClosed()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   For Each exam As Object() In Exams
                       Dim f = Open(menu, exam(0), exam(1))
                       ' Columns 2, 3 and 4 of each Exams entry are the names of the Insert, Save
                       ' and Exit buttons.
                       Click(Control(Of Button)(f, exam(2)))
                       Fill(Control(Of TextBox)(f, "Κωδικός_μαθητήTextBox"), "", Control(Of TextBox)(f, "ΕπώνυμοTextBox"), "Papadopoulos", Control(Of TextBox)(f, "ΌνομαTextBox"), "Nikos")
                       ' The list is cleared so that only the Save and Exit messages are counted.
                       Ui.Messages.Clear()
                       Click(Control(Of Button)(f, exam(3)))
                       Click(Control(Of Button)(f, exam(4)))
                       ' Save must show the form's own ID message, from column 8, and then Exit
                       ' must show the unsaved-exam message, in that order and nothing more.
                       Assert.Equal({CStr(exam(8)), "Please save examination!"}, Ui.Messages)
                       ' The form's title is the assertion message, so a failure names the exam
                       ' form that closed.
                       Assert.True(f.Visible, f.Text)
                   Next
                   ' This check runs only after all five exams, so it proves that none of them
                   ' stored a row.
                   Assert.Equal(0, Ui.Db("SELECT * FROM [Εισαγωγή εξέτασης]").Rows.Count)
               End Sub)
    End Sub

    ' Change Time sets the time (its input box answered with 1 second), START counts it down, and
    ' at zero the EndTime sound plays, the form says so once (the timer stops) and the time is set back.
    ' A time that is not a number, set while the countdown runs, stops it with one message.
    <Fact>
    Public Sub TimerReachingZeroShowsEndTime()
        Ui.Run(Sub()
                   Dim menu = Ui.StartProgram()
                   ' The Tick lambda captures this variable, so setting time to a new value
                   ' changes what the next input box receives.
                   Dim time = "1"
                   ' Change Time shows a modal box, so PerformClick does not return until the box
                   ' closes. This Windows Forms timer, which is ticked by the modal box's message
                   ' loop, finds the box by its title, types in the time and clicks OK.
                   Dim answer As New Timer With {.Interval = 100}
                   AddHandler answer.Tick, Sub()
                                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal AndAlso x.Text = "Introduction New Time")
                                               If box Is Nothing Then Return
                                               box.Controls.OfType(Of TextBox)().Single().Text = time
                                               box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                           End Sub
                   answer.Start()
                   For Each exam As Object() In Exams
                       Dim f = Open(menu, exam(0), exam(1))
                       Control(Of Button)(f, exam(5)).PerformClick()
                       Ui.Messages.Clear()
                       Control(Of Button)(f, exam(6)).PerformClick()
                       ' The loop pumps for up to five seconds until the countdown's message
                       ' appears. The extra 1200 ms then gives a timer that failed to stop the
                       ' chance to show a second message, which the assertion would catch.
                       Dim until = DateTime.Now.AddSeconds(5)
                       Do While Ui.Messages.Count = 0 AndAlso DateTime.Now < until
                           Ui.Pump()
                       Loop
                       Ui.Pump(1200)
                       Assert.Equal({CStr(exam(9))}, Ui.Messages)
                       ' Column 7 names the time label, which must show the set time of 1 again
                       ' after reaching zero.
                       Assert.Equal("1", Control(Of Label)(f, exam(7)).Text)

                       ' The countdown is restarted at 5 seconds, which is longer than the 2.5
                       ' seconds pumped below, so reaching zero cannot be the source of the single
                       ' message expected there.
                       time = "5"
                       Control(Of Button)(f, exam(5)).PerformClick()
                       Control(Of Button)(f, exam(6)).PerformClick()
                       Ui.Messages.Clear()
                       time = "x"
                       Control(Of Button)(f, exam(5)).PerformClick()
                       Ui.Pump(2500)
                       Assert.Single(Ui.Messages)
                       ' Setting time back to "1" means the next exam's first Change Time again
                       ' sets one second.
                       time = "1"
                   Next
                   ' The answering timer is stopped so it stops ticking once all five exams are
                   ' done.
                   answer.Stop()
               End Sub)
    End Sub

End Class
