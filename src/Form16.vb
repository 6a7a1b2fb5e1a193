''' <summary>
''' A photo quiz in which a student drags five answer labels into five blank labels, is scored, and
''' has the result saved as an exam record, with a separate countdown timer beside it. Load fills
''' the quiz and exam tables, hides the answer-key labels and sets the timer start to 120. Button5
''' adds and saves a new exam row and enables Button6. Button6 checks the student fields and the
''' blanks, shows the key, scores 20 per match, saves, and hands control back to Button5. The timer
''' buttons and Timer1_Tick share xrm as the remaining time, with Label3 holding the start value and
''' Label2 showing the countdown.
''' </summary>
Public Class Form16
    ''' <summary>
    ''' Remaining time kept as text, because InputBox and the labels supply it; only Timer1_Tick
    ''' parses it as a number.
    ''' </summary>
    Dim xrm As String
    ''' <summary>
    ''' Each of ftq1 to ftq5 is set only in Button6_Click, to 20 when its blank matches the key and
    ''' to 0 otherwise.
    ''' </summary>
    Dim ftq1 As Integer
    Dim ftq2 As Integer
    Dim ftq3 As Integer
    Dim ftq4 As Integer
    Dim ftq5 As Integer
    ''' <summary>
    ''' Total score, always a multiple of 20 from 0 to 100.
    ''' </summary>
    Dim sumftq As Integer
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled here so the bound question, key and exam controls have rows to
        ' show when the form opens.
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        ' Mono's Binding drops the designer's formattingEnabled; without it the empty score and
        ' date of a new exam row throw as they reach the score label and the date picker.
        Φωτοκουίζ_1Label1.DataBindings("Text").FormattingEnabled = True
        ΗμερομηνίαDateTimePicker.DataBindings("Value").FormattingEnabled = True

        Όνομα1Label1.Visible = False
        Όνομα2Label1.Visible = False
        Όνομα3Label1.Visible = False
        Όνομα4Label1.Visible = False
        Όνομα5Label1.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        ' Scoring stays disabled until Button5 has added an exam row, and the two buttons swap
        ' states after each step.
        Button6.Enabled = False
        Button5.Enabled = True
        ' The Integer 120 becomes the text "120"; Label3 keeps this start value for Button3 and
        ' for the reset when the countdown ends.
        Label3.Text = 120
        xrm = Label3.Text
        Label2.Text = xrm
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub


    ''' <summary>
    ''' Re-queries the quiz rows for the section and group typed in the toolbar, then hides the key
    ''' and clears the blanks for the new question.
    ''' </summary>
    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            ' A failed query only shows its message, and the hiding and clearing below still run.
            Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_Φωτοκουίζ_1, ΕνότηταToolStripTextBox.Text, ΟμάδαToolStripTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Όνομα1Label1.Visible = False
        Όνομα2Label1.Visible = False
        Όνομα3Label1.Visible = False
        Όνομα4Label1.Visible = False
        Όνομα5Label1.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        Κενό1Label1.Text = Nothing
        Κενό2Label1.Text = Nothing
        Κενό3Label1.Text = Nothing
        Κενό4Label1.Text = Nothing
        Κενό5Label1.Text = Nothing
        ' Scrolls back to the top so the new question is in view.
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' Starts a new attempt by creating the exam row that Button6 will later fill and save.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Validate commits any pending edit in the focused control before the new row is added.
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new exam is the last row.
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast()
        ' The empty row is written at once, and Button6's later UpdateAll saves the score and
        ' student data into it.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Όνομα1Label1.Visible = False
        Όνομα2Label1.Visible = False
        Όνομα3Label1.Visible = False
        Όνομα4Label1.Visible = False
        Όνομα5Label1.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        Κενό1Label1.Text = Nothing
        Κενό2Label1.Text = Nothing
        Κενό3Label1.Text = Nothing
        Κενό4Label1.Text = Nothing
        Κενό5Label1.Text = Nothing
        ' Blocks a second new row until this one is scored.
        Button5.Enabled = False
        Button6.Enabled = True
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        Κωδικός_μαθητήTextBox.Focus().ToString()
    End Sub

    ''' <summary>
    ''' Each answer label starts a copy drag that carries its text, and only the blank labels handle
    ''' the drop.
    ''' </summary>
    Private Sub Απάντηση1Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση1Label1.MouseDown
        Απάντηση1Label1.DoDragDrop(Απάντηση1Label1.Text, DragDropEffects.Copy)
    End Sub

    Private Sub Απάντηση2Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση2Label1.MouseDown
        Απάντηση2Label1.DoDragDrop(Απάντηση2Label1.Text, DragDropEffects.Copy)
    End Sub

    Private Sub Απάντηση3Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση3Label1.MouseDown
        Απάντηση3Label1.DoDragDrop(Απάντηση3Label1.Text, DragDropEffects.Copy)
    End Sub

    Private Sub Απάντηση4Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση4Label1.MouseDown
        Απάντηση4Label1.DoDragDrop(Απάντηση4Label1.Text, DragDropEffects.Copy)
    End Sub

    Private Sub Απάντηση5Label1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση5Label1.MouseDown
        Απάντηση5Label1.DoDragDrop(Απάντηση5Label1.Text, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' A drop replaces whatever the blank held, so an answer can be moved by dropping another over
    ''' it. The same answer can also land in two blanks, which Button6 rejects.
    ''' </summary>
    Private Sub Κενό1Label1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragDrop
        Κενό1Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub Κενό1Label1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragEnter
        ' Accepting the source's allowed effect (Copy) is what lets the drop happen at all.
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub Κενό2Label1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragDrop
        Κενό2Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub Κενό2Label1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub Κενό3Label1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragDrop
        Κενό3Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub Κενό3Label1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub Κενό4Label1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragDrop
        Κενό4Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub Κενό4Label1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub Κενό5Label1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό5Label1.DragDrop
        Κενό5Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub

    Private Sub Κενό5Label1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό5Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first failure shows a message and returns without scoring
    ''' or saving.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Please enter ID Student")
        ElseIf String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then
            MsgBox("Please enter Surname Student")
        ElseIf String.IsNullOrEmpty(ΌνομαTextBox.Text) Then
            MsgBox("Please enter Name Student")
        ElseIf Κενό1Label1.Text = Nothing Or Κενό2Label1.Text = Nothing Or Κενό3Label1.Text = Nothing Or Κενό4Label1.Text = Nothing Or Κενό5Label1.Text = Nothing Then
            MsgBox("Please fill in the empty fields.")
        ElseIf Κενό1Label1.Text = Κενό2Label1.Text Or Κενό1Label1.Text = Κενό3Label1.Text Or Κενό1Label1.Text = Κενό4Label1.Text Or Κενό1Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")
        ElseIf Κενό2Label1.Text = Κενό3Label1.Text Or Κενό2Label1.Text = Κενό4Label1.Text Or Κενό2Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")
        ElseIf Κενό3Label1.Text = Κενό4Label1.Text Or Κενό3Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")
        ElseIf Κενό4Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers in empty fields.")
        Else
            Όνομα1Label1.Visible = True
            Όνομα2Label1.Visible = True
            Όνομα3Label1.Visible = True
            Όνομα4Label1.Visible = True
            Όνομα5Label1.Visible = True
            ΕνότηταLabel2.Visible = True
            ΕνότηταLabel3.Visible = True
            ΟμάδαLabel2.Visible = True
            ΟμάδαLabel3.Visible = True

            ' Each blank is compared with the key label at the same position, so a right answer in
            ' the wrong blank scores 0.
            If Κενό1Label1.Text = Όνομα1Label1.Text Then
                ftq1 = 20
            Else
                ftq1 = 0
            End If
            If Κενό2Label1.Text = Όνομα2Label1.Text Then
                ftq2 = 20
            Else
                ftq2 = 0
            End If
            If Κενό3Label1.Text = Όνομα3Label1.Text Then
                ftq3 = 20
            Else
                ftq3 = 0
            End If
            If Κενό4Label1.Text = Όνομα4Label1.Text Then
                ftq4 = 20
            Else
                ftq4 = 0
            End If
            If Κενό5Label1.Text = Όνομα5Label1.Text Then
                ftq5 = 20
            Else
                ftq5 = 0
            End If

            ' Example: blanks 1, 2 and 4 match, so 20+20+0+20+0 = 60.
            sumftq = ftq1 + ftq2 + ftq3 + ftq4 + ftq5
            Φωτοκουίζ_1Label1.Text = sumftq
            ΕνότηταLabel3.Text = ΕνότηταLabel1.Text
            ΟμάδαLabel3.Text = ΟμάδαLabel1.Text

            ' Validate and EndEdit push the score label and student fields into the current exam
            ' row before UpdateAll writes it.
            Me.Validate()
            Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            ' Button5 is needed again for the next student, and this keeps one save per row.
            Button6.Enabled = False
            Button5.Enabled = True
            Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
            Κωδικός_μαθητήTextBox.Focus().ToString()
        End If
    End Sub

    ''' <summary>
    ''' InputBox returns "" on Cancel, which makes Button1 ask again and Timer1_Tick stop. Both
    ''' labels are set so that Button3 resets to this new value.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub

    ''' <summary>
    ''' Starts or resumes the countdown. With no time set, it asks for one instead, and the user
    ''' must press Button1 again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
        Else
            Timer1.Enabled = True
            ' One tick per second, each taking one off xrm.
            Timer1.Interval = 1000
        End If
    End Sub

    ''' <summary>
    ''' Pauses only; xrm keeps the remaining time so Button1 resumes from it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Restores the start value without stopping the timer.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub

    ''' <summary>
    ''' Label2 shows the value before the decrement, so a start of 120 shows 120 down to 0 and ends
    ''' on the 121st tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = xrm
        ' xrm is a String, so it is parsed first. Text that is not a whole number stops the timer
        ' and asks for a new time, and a value at or below zero ends the countdown.
        Dim remaining As Integer
        If Not Integer.TryParse(xrm, remaining) Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            Return
        End If
        If remaining <= 0 Then
            Timer1.Enabled = False
            xrm = Label3.Text
            ' Background playback lets the message box appear while the sound plays.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label2.Text = xrm
        Else
            ' Subtracting 1 from a String converts it to a number, and the result is stored back
            ' as text, e.g. "120" becomes "119".
            xrm = xrm - 1
        End If
    End Sub

    ''' <summary>
    ''' While Button6 is enabled, the row added by Button5 is unscored, so closing is refused until
    ''' it is saved.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Button6.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Stops the timer so no tick runs after the form has closed.
    ''' </summary>
    Private Sub Form16_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
    End Sub

End Class
