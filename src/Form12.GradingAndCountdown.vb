' Form12 runs a five-question multiple-choice exam with a countdown timer. Choosing a unit and
' group fills the question table and clears the answer sheet. Button1 adds a new exam record and
' hides the per-option checkboxes. Button2 checks the student fields and that each question has
' one answer, scores 20 points per question, saves through the TableAdapterManager and shows the
' checkboxes again. Button1 and Button2 enable each other in turn, and Button7 closes the form
' only while Button2 is disabled. The countdown keeps the remaining time as text in xrm, Label2
' shows the running value, and Label3 keeps the start value that Button6 and the end of the
' countdown restore.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three work together: the adapter's query fills the questions table in the dataset, and
    ''' UpdateAll in Button1 and Button2 writes the dataset's pending changes back to the database.
    ''' </summary>
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' There is one checkbox per question and option. Button2 awards a question's points only when
    ''' the checkbox for the chosen option is checked. They are hidden while an exam is being
    ''' answered and shown again after it is saved.
    ''' </summary>
    Friend WithEvents Έλεγχος_1αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_1βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_1γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_1δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4δCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The radio buttons hold the student's answers. Button2 treats them as five groups, listed in
    ''' option order α to ε: 1–4 with 17, 5–8 with 18, 9–12 with 19, 13–16 with 20, and 21–25.
    ''' </summary>
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Button1 starts an exam and Button2 saves it. Each one disables itself and enables the other,
    ''' so only one of them is usable at a time.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The texts of these two boxes are passed as the two parameters of the unit-and-group query.
    ''' </summary>
    Friend WithEvents ΕνότηταToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' Label3 keeps the countdown's start value, which Button6 and the end of the countdown copy
    ''' back into xrm and Label2.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label

#Region " Examination2 "


    ''' <summary>
    ''' Reloads the questions for the typed unit and group, then puts the sheet in the same
    ''' answering state that Button1 sets up.
    ''' </summary>
    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click_1(sender As Object, e As EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            ' If the query fails, the error text is shown and the reset below still runs, so the
            ' sheet is cleared even though the table was not refilled.
            Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού, ΕνότηταToolStripTextBox.Text, ΟμάδαToolStripTextBox.Text)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Έλεγχος_1αCheckBox.Visible = False
        Έλεγχος_1βCheckBox.Visible = False
        Έλεγχος_1γCheckBox.Visible = False
        Έλεγχος_1δCheckBox.Visible = False
        Έλεγχος_1εCheckBox.Visible = False
        Έλεγχος_2αCheckBox.Visible = False
        Έλεγχος_2βCheckBox.Visible = False
        Έλεγχος_2γCheckBox.Visible = False
        Έλεγχος_2δCheckBox.Visible = False
        Έλεγχος_2εCheckBox.Visible = False
        Έλεγχος_3αCheckBox.Visible = False
        Έλεγχος_3βCheckBox.Visible = False
        Έλεγχος_3γCheckBox.Visible = False
        Έλεγχος_3δCheckBox.Visible = False
        Έλεγχος_3εCheckBox.Visible = False
        Έλεγχος_4αCheckBox.Visible = False
        Έλεγχος_4βCheckBox.Visible = False
        Έλεγχος_4γCheckBox.Visible = False
        Έλεγχος_4δCheckBox.Visible = False
        Έλεγχος_4εCheckBox.Visible = False
        Έλεγχος_5αCheckBox.Visible = False
        Έλεγχος_5β_CheckBox.Visible = False
        Έλεγχος_5γCheckBox.Visible = False
        Έλεγχος_5δCheckBox.Visible = False
        Έλεγχος_5εCheckBox.Visible = False


        ' Clearing every answer forces a fresh choice in each group, because Button2 refuses to
        ' score a group with no option selected.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False
        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False
        RadioButton17.Checked = False
        RadioButton18.Checked = False
        RadioButton19.Checked = False
        RadioButton20.Checked = False
        RadioButton21.Checked = False
        RadioButton22.Checked = False
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton25.Checked = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False


    End Sub
  
#End Region


    ''' <summary>
    ''' These hold the per-question points, which are either 0 or 20, so sumeps ranges from 0 to 100
    ''' in steps of 20. They are recomputed on every successful Button2 click.
    ''' </summary>
    Dim eps1 As Integer
    Dim eps2 As Integer
    Dim eps3 As Integer
    Dim eps4 As Integer
    Dim eps5 As Integer
    Dim sumeps As Integer

    ''' <summary>
    ''' Holds the remaining countdown time as text. Button3, Button4, Button6 and Timer1_Tick all
    ''' read or rewrite it.
    ''' </summary>
    Dim xrm As String

    ''' <summary>
    ''' Starts a new exam: it adds a record, saves, hides the scoring checkboxes, clears the answers
    ''' and moves focus to the student ID box.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Validate commits any pending edit in the focused control before the new row is added.
        Me.Validate()

        Εισαγωγή_εξέτασηςBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new exam is the last row.
        Εισαγωγή_εξέτασηςBindingSource.MoveLast()
        ' UpdateAll writes the dataset's pending changes to the database.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        Έλεγχος_1αCheckBox.Visible = False
        Έλεγχος_1βCheckBox.Visible = False
        Έλεγχος_1γCheckBox.Visible = False
        Έλεγχος_1δCheckBox.Visible = False
        Έλεγχος_1εCheckBox.Visible = False
        Έλεγχος_2αCheckBox.Visible = False
        Έλεγχος_2βCheckBox.Visible = False
        Έλεγχος_2γCheckBox.Visible = False
        Έλεγχος_2δCheckBox.Visible = False
        Έλεγχος_2εCheckBox.Visible = False
        Έλεγχος_3αCheckBox.Visible = False
        Έλεγχος_3βCheckBox.Visible = False
        Έλεγχος_3γCheckBox.Visible = False
        Έλεγχος_3δCheckBox.Visible = False
        Έλεγχος_3εCheckBox.Visible = False
        Έλεγχος_4αCheckBox.Visible = False
        Έλεγχος_4βCheckBox.Visible = False
        Έλεγχος_4γCheckBox.Visible = False
        Έλεγχος_4δCheckBox.Visible = False
        Έλεγχος_4εCheckBox.Visible = False
        Έλεγχος_5αCheckBox.Visible = False
        Έλεγχος_5β_CheckBox.Visible = False
        Έλεγχος_5γCheckBox.Visible = False
        Έλεγχος_5δCheckBox.Visible = False
        Έλεγχος_5εCheckBox.Visible = False


        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton8.Checked = False
        RadioButton9.Checked = False
        RadioButton10.Checked = False
        RadioButton11.Checked = False
        RadioButton12.Checked = False
        RadioButton13.Checked = False
        RadioButton14.Checked = False
        RadioButton15.Checked = False
        RadioButton16.Checked = False
        RadioButton17.Checked = False
        RadioButton18.Checked = False
        RadioButton19.Checked = False
        RadioButton20.Checked = False
        RadioButton21.Checked = False
        RadioButton22.Checked = False
        RadioButton23.Checked = False
        RadioButton24.Checked = False
        RadioButton25.Checked = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False


        ' From this point until a successful save, Button7 refuses to close the form.
        Button2.Enabled = True
        Button1.Enabled = False

        Κωδικός_μαθητήTextBox.Focus()
        ' Scrolls the form back to its top so the student fields are in view.
        Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
    End Sub

    ''' <summary>
    ''' Each ElseIf in the chain below stops at the first missing field or unanswered question and
    ''' shows one message. In that case nothing is scored, saved or re-enabled, and the student can
    ''' correct the entry and click again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Please enter ID student!")
        ElseIf String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then
            MsgBox("Please enter Surname student!")

        ElseIf String.IsNullOrEmpty(ΌνομαTextBox.Text) Then
            MsgBox("Please enter Name student!")
        ElseIf Not (RadioButton1.Checked Or RadioButton2.Checked Or _
        RadioButton3.Checked Or RadioButton4.Checked Or RadioButton17.Checked) Then
            MessageBox.Show("Please select a answer in first(1) question!")
        ElseIf Not (RadioButton5.Checked Or RadioButton6.Checked Or _
    RadioButton7.Checked Or RadioButton8.Checked Or RadioButton18.Checked) Then
            MessageBox.Show("Please select a answer in second(2) question!")
        ElseIf Not (RadioButton9.Checked Or RadioButton10.Checked Or _
 RadioButton11.Checked Or RadioButton12.Checked Or RadioButton19.Checked) Then
            MessageBox.Show("Please select a answer in third(3) question!")
        ElseIf Not (RadioButton13.Checked Or RadioButton14.Checked Or _
RadioButton15.Checked Or RadioButton16.Checked Or RadioButton20.Checked) Then
            MessageBox.Show("Please select a answer in fourth(4) question!")

        ElseIf Not (RadioButton21.Checked Or RadioButton22.Checked Or _
RadioButton23.Checked Or RadioButton24.Checked Or RadioButton25.Checked) Then
            MessageBox.Show("Please select a answer in fifth(5) question!")

        Else


            'Ερώτηση 1
            If RadioButton1.Checked = True And Έλεγχος_1αCheckBox.Checked = True Then
                ' Each question is scored the same way. For example, if RadioButton2 is chosen and
                ' Έλεγχος_1βCheckBox is checked, eps1 is 20. If only Έλεγχος_1αCheckBox were
                ' checked, that same choice would give 0.
                eps1 = 20
            ElseIf RadioButton2.Checked = True And Έλεγχος_1βCheckBox.Checked = True Then
                eps1 = 20
            ElseIf RadioButton3.Checked = True And Έλεγχος_1γCheckBox.Checked = True Then
                eps1 = 20
            ElseIf RadioButton4.Checked = True And Έλεγχος_1δCheckBox.Checked = True Then
                eps1 = 20
            ElseIf RadioButton17.Checked = True And Έλεγχος_1εCheckBox.Checked = True Then
                eps1 = 20
            Else
                eps1 = 0
            End If

            'Ερώτηση 2
            If RadioButton5.Checked = True And Έλεγχος_2αCheckBox.Checked = True Then
                eps2 = 20
            ElseIf RadioButton6.Checked = True And Έλεγχος_2βCheckBox.Checked = True Then
                eps2 = 20
            ElseIf RadioButton7.Checked = True And Έλεγχος_2γCheckBox.Checked = True Then
                eps2 = 20
            ElseIf RadioButton8.Checked = True And Έλεγχος_2δCheckBox.Checked = True Then
                eps2 = 20
            ElseIf RadioButton18.Checked = True And Έλεγχος_2εCheckBox.Checked = True Then
                eps2 = 20
            Else
                eps2 = 0
            End If
            'Ερώτηση 3
            If RadioButton9.Checked = True And Έλεγχος_3αCheckBox.Checked = True Then
                eps3 = 20
            ElseIf RadioButton10.Checked = True And Έλεγχος_3βCheckBox.Checked = True Then
                eps3 = 20
            ElseIf RadioButton11.Checked = True And Έλεγχος_3γCheckBox.Checked = True Then
                eps3 = 20
            ElseIf RadioButton12.Checked = True And Έλεγχος_3δCheckBox.Checked = True Then
                eps3 = 20
            ElseIf RadioButton19.Checked = True And Έλεγχος_3εCheckBox.Checked = True Then
                eps3 = 20
            Else
                eps3 = 0
            End If

            'Ερώτηση 4
            If RadioButton13.Checked = True And Έλεγχος_4αCheckBox.Checked = True Then
                eps4 = 20
            ElseIf RadioButton14.Checked = True And Έλεγχος_4βCheckBox.Checked = True Then
                eps4 = 20
            ElseIf RadioButton15.Checked = True And Έλεγχος_4γCheckBox.Checked = True Then
                eps4 = 20
            ElseIf RadioButton16.Checked = True And Έλεγχος_4δCheckBox.Checked = True Then
                eps4 = 20
            ElseIf RadioButton20.Checked = True And Έλεγχος_4εCheckBox.Checked = True Then
                eps4 = 20
            Else
                eps4 = 0
            End If

            'Ερώτηση 5
            If RadioButton21.Checked = True And Έλεγχος_5αCheckBox.Checked = True Then
                eps5 = 20
            ElseIf RadioButton22.Checked = True And Έλεγχος_5β_CheckBox.Checked = True Then
                eps5 = 20
            ElseIf RadioButton23.Checked = True And Έλεγχος_5γCheckBox.Checked = True Then
                eps5 = 20
            ElseIf RadioButton24.Checked = True And Έλεγχος_5δCheckBox.Checked = True Then
                eps5 = 20
            ElseIf RadioButton25.Checked = True And Έλεγχος_5εCheckBox.Checked = True Then
                eps5 = 20
            Else
                eps5 = 0
            End If

            ' For example, with three of the five questions scored correct, sumeps is 20+20+20+0+0
            ' = 60. The Integer is converted to text when it is assigned to the label.
            sumeps = eps1 + eps2 + eps3 + eps4 + eps5

            Επιλογή_σωστούLabel2.Text = sumeps
            ΕνότηταLabel3.Text = ΕνότηταLabel2.Text
            ΟμάδαLabel3.Text = ΟμάδαLabel2.Text

           
            ' The score and the copied unit and group labels are set before Validate, EndEdit and
            ' UpdateAll, so the save runs with them already in place. EndEdit commits the current
            ' record's edit before the manager writes it.
            Me.Validate()
            Εισαγωγή_εξέτασηςBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)


            ' Disabling Button2 stops the same exam from being scored and saved again until
            ' Button1 starts a new one.
            Button2.Enabled = False

            Έλεγχος_1αCheckBox.Visible = True
            Έλεγχος_1βCheckBox.Visible = True
            Έλεγχος_1γCheckBox.Visible = True
            Έλεγχος_1δCheckBox.Visible = True
            Έλεγχος_1εCheckBox.Visible = True
            Έλεγχος_2αCheckBox.Visible = True
            Έλεγχος_2βCheckBox.Visible = True
            Έλεγχος_2γCheckBox.Visible = True
            Έλεγχος_2δCheckBox.Visible = True
            Έλεγχος_2εCheckBox.Visible = True

            Έλεγχος_3αCheckBox.Visible = True
            Έλεγχος_3βCheckBox.Visible = True
            Έλεγχος_3γCheckBox.Visible = True
            Έλεγχος_3δCheckBox.Visible = True
            Έλεγχος_3εCheckBox.Visible = True

            Έλεγχος_4αCheckBox.Visible = True
            Έλεγχος_4βCheckBox.Visible = True
            Έλεγχος_4γCheckBox.Visible = True
            Έλεγχος_4δCheckBox.Visible = True
            Έλεγχος_4εCheckBox.Visible = True

            Έλεγχος_5αCheckBox.Visible = True
            Έλεγχος_5β_CheckBox.Visible = True
            Έλεγχος_5γCheckBox.Visible = True
            Έλεγχος_5δCheckBox.Visible = True
            Έλεγχος_5εCheckBox.Visible = True


            ΕνότηταLabel1.Visible = True
            ΕνότηταLabel3.Visible = True
            ΟμάδαLabel1.Visible = True
            ΟμάδαLabel3.Visible = True


            ' Re-enabling Button1 lets the next exam begin. Because Button2 is now disabled,
            ' Button7 can also close the form.
            Button1.Enabled = True
            Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        End If

    End Sub


    ''' <summary>
    ''' Asks for a new time. If the timer is running, the next tick displays the new value and
    ''' counts down from it. Cancelling the prompt leaves xrm and both labels blank.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub
    ''' <summary>
    ''' Starts the countdown, with a tick every 1000 ms.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' A blank xrm stops the timer and asks for a time instead of starting. This covers the
        ' case where no time has been set yet and the case where the prompt was cancelled. Start
        ' must then be clicked again.
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time!")
            xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
        Else

            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If
    End Sub
    ''' <summary>
    ''' Pauses the countdown without changing xrm, so Start resumes from the value that was showing.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets the countdown to the start value in Label3. The timer is not stopped, so if it is
    ''' running it carries on from the full time.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub

    ''' <summary>
    ''' Runs once per timer interval. It shows the current value, then either ends the countdown or
    ''' lowers the value by one.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Label2.Text = xrm

        ' xrm is a String, so it is parsed as a number first, and text that is not a number or a
        ' value at or below zero ends the countdown. Label2 shows the value before it is lowered.
        ' A start time of "3" therefore shows 3, 2, 1, 0 and ends on the fourth tick, about four
        ' seconds in at 1000 ms.
        Dim remaining As Double
        If Not Double.TryParse(xrm, remaining) OrElse remaining <= 0 Then
            ' The timer is stopped before the modal message box appears, so no further ticks are
            ' handled while the box is open.
            Timer1.Enabled = False
            ' xrm is reset to the start value so the next Start counts down the full time again.
            xrm = Label3.Text
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            ' Label2 keeps showing the last value until the message box is dismissed, and only
            ' then shows the restored start value.
            Label2.Text = xrm
        Else
            ' The String minus Integer expression converts xrm to a number and then converts the
            ' result back to text. For example, "3" becomes "2", and "2.5" becomes "1.5".
            xrm = xrm - 1
        End If

    End Sub

    ''' <summary>
    ''' Stopping the timer here means the Tick handler does not keep running after the form has
    ''' closed.
    ''' </summary>
    Private Sub Form12_Close(sender As Object, e As EventArgs) Handles MyBase.FormClosed
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Refuses to close while an exam has been started but not yet saved, which is the only time
    ''' Button2 is enabled.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click


        If Button2.Enabled = True Then
            MsgBox("Please save examination!")
        Else
            Me.Close()
        End If
    End Sub


End Class
