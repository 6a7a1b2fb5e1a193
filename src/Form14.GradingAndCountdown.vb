' Grades a five-question fill-in exam, saves it, and runs a per-second countdown that can be set,
' paused and reset. Button6 gives 20 points per correct answer, puts the total in
' Συμπλήρωση_κενούLabel1, saves the dataset through TableAdapterManager, reveals the answers,
' disables itself and enables Button7. Button5 closes the form only after that save has disabled
' Button6. The toolstrip filter reloads the exercises and hides the answers again. The countdown
' keeps the remaining time as text in xrm, the starting value in Label3 and the shown value in
' Label2, and Timer1 reads and lowers xrm on each tick.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The three checks run in order, so only the first empty field is reported and nothing is
        ' graded until all three are filled.
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text()) Then
            MsgBox("Enter ID Student")
        ElseIf String.IsNullOrEmpty(ΕπώνυμοTextBox.Text()) Then
            MsgBox("Enter Surname Student")
        ElseIf String.IsNullOrEmpty(ΌνομαTextBox.Text()) Then
            MsgBox("Enter Name Student")
        Else
            ' A question scores 20 only when the checked radio button's word label equals the
            ' stored answer text; any other case scores 0. With three correct questions, sumsmk is
            ' 60; the most it can reach is 100.
            If Word1ALabel1.Text = Απάντηση_1Label2.Text And RadioButton1.Checked = True Then
                smk1 = 20
            ElseIf Word1BLabel1.Text = Απάντηση_1Label2.Text And RadioButton2.Checked = True Then
                smk1 = 20
            ElseIf Word1CLabel1.Text = Απάντηση_1Label2.Text And RadioButton3.Checked = True Then
                smk1 = 20
            ElseIf Word1DLabel1.Text = Απάντηση_1Label2.Text And RadioButton4.Checked = True Then
                smk1 = 20
            ElseIf Word1ELabel1.Text = Απάντηση_1Label2.Text And RadioButton5.Checked = True Then
                smk1 = 20
            Else
                smk1 = 0
            End If
            If Word2ALabel1.Text = Απάντηση_2Label2.Text And RadioButton10.Checked = True Then
                smk2 = 20
            ElseIf Word2BLabel1.Text = Απάντηση_2Label2.Text And RadioButton9.Checked = True Then
                smk2 = 20
            ElseIf Word2CLabel1.Text = Απάντηση_2Label2.Text And RadioButton8.Checked = True Then
                smk2 = 20
            ElseIf Word2DLabel1.Text = Απάντηση_2Label2.Text And RadioButton7.Checked = True Then
                smk2 = 20
            ElseIf Word2ELabel1.Text = Απάντηση_2Label2.Text And RadioButton6.Checked = True Then
                smk2 = 20
            Else
                smk2 = 0
            End If
            If Word3ALabel1.Text = Απάντηση_3Label2.Text And RadioButton15.Checked = True Then
                smk3 = 20
            ElseIf Word3BLabel1.Text = Απάντηση_3Label2.Text And RadioButton14.Checked = True Then
                smk3 = 20
            ElseIf Word3CLabel1.Text = Απάντηση_3Label2.Text And RadioButton13.Checked = True Then
                smk3 = 20
            ElseIf Word3DLabel1.Text = Απάντηση_3Label2.Text And RadioButton12.Checked = True Then
                smk3 = 20
            ElseIf Word3ELabel1.Text = Απάντηση_3Label2.Text And RadioButton11.Checked = True Then
                smk3 = 20
            Else
                smk3 = 0
            End If
            If Word4ALabel1.Text = Απάντηση_4Label2.Text And RadioButton20.Checked = True Then
                smk4 = 20
            ElseIf Word4BLabel1.Text = Απάντηση_4Label2.Text And RadioButton19.Checked = True Then
                smk4 = 20
            ElseIf Word4CLabel1.Text = Απάντηση_4Label2.Text And RadioButton18.Checked = True Then
                smk4 = 20
            ElseIf Word4DLabel1.Text = Απάντηση_4Label2.Text And RadioButton17.Checked = True Then
                smk4 = 20
            ElseIf Word4ELabel1.Text = Απάντηση_4Label2.Text And RadioButton16.Checked = True Then
                smk4 = 20
            Else
                smk4 = 0
            End If
            If Word5ALabel1.Text = Απάντηση_5Label2.Text And RadioButton25.Checked = True Then
                smk5 = 20
            ElseIf Word5BLabel1.Text = Απάντηση_5Label2.Text And RadioButton24.Checked = True Then
                smk5 = 20
            ElseIf Word5CLabel1.Text = Απάντηση_5Label2.Text And RadioButton23.Checked = True Then
                smk5 = 20
            ElseIf Word5DLabel1.Text = Απάντηση_5Label2.Text And RadioButton22.Checked = True Then
                smk5 = 20
            ElseIf Word5ELabel1.Text = Απάντηση_5Label2.Text And RadioButton21.Checked = True Then
                smk5 = 20
            Else
                smk5 = 0
            End If
            sumsmk = smk1 + smk2 + smk3 + smk4 + smk5
            Συμπλήρωση_κενούLabel1.Text = CType(sumsmk, String)

            ΕνότηταLabel1.Visible = True
            ΕνότηταLabel3.Visible = True
            ΟμάδαLabel1.Visible = True
            ΟμάδαLabel3.Visible = True
            ΕνότηταLabel3.Text = ΕνότηταLabel2.Text
            ΟμάδαLabel3.Text = ΟμάδαLabel2.Text

            ' Validate and EndEdit first commit pending edits in the bound controls to the current
            ' row, so that UpdateAll sends them to the database.
            Me.Validate()
            Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
            ' Disabling Button6 stops the same exam from being graded and saved twice, and it is
            ' the flag Button5 checks before closing.
            Button6.Enabled = False

            Απάντηση_1Label2.Visible = True
            Απάντηση_2Label2.Visible = True
            Απάντηση_3Label2.Visible = True
            Απάντηση_4Label2.Visible = True
            Απάντηση_5Label2.Visible = True
            Απάντηση_1Label.Visible = True
            Απάντηση_2Label.Visible = True
            Απάντηση_3Label.Visible = True
            Απάντηση_4Label.Visible = True
            Απάντηση_5Label.Visible = True

            Button7.Enabled = True
            ' Scrolls the form back to the top.
            Me.AutoScrollPosition = New System.Drawing.Point(0, 0)
        End If
    End Sub

    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton.Click
        Try
            ' Fills the exercise table with rows matching the two toolstrip values; on failure the
            ' message is shown, but the answers are still hidden below.
            Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού, Me.ΕνότηταToolStripTextBox.Text, Me.ΟμάδαToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Απάντηση_1Label2.Visible = False
        Απάντηση_2Label2.Visible = False
        Απάντηση_3Label2.Visible = False
        Απάντηση_4Label2.Visible = False
        Απάντηση_5Label2.Visible = False
        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Const msg As String = "Change Time:"
        Const title As String = "Introduction New Time"
        ' The current Label2 value is offered as the default. Cancelling returns an empty string,
        ' which Button1 then treats as no time set.
        xrm = InputBox(msg, title, Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With no time set, the timer is kept off and the user is asked for a value; the method
        ' returns without starting, so Button1 must be pressed again.
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            Const msg As String = "Change Time:"
            Const title As String = "Introduction New Time"
            xrm = InputBox(msg, title, Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
            Exit Sub
        End If
        Timer1.Enabled = True
        ' Ticks once per second, so each tick takes one unit off xrm.
        Timer1.Interval = 1000
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pausing keeps xrm as it is, so Button1 resumes from the same value.
        Timer1.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Restores the last entered start value without stopping the timer.
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label is updated before the check, so 0 is shown on the final tick. Starting from 3,
        ' the ticks show 3, 2, 1 and then 0, and the fourth tick ends the countdown.
        Label2.Text = xrm
        ' Text that is not a number, and a value at or below zero, end the countdown.
        Dim remaining As Double
        If Not Double.TryParse(xrm, remaining) OrElse remaining <= 0 Then
            Timer1.Enabled = False
            ' xrm is reset to the start value before the message box appears, so the next start
            ' counts from the full time again.
            xrm = Label3.Text
            ' The sound plays in the background, so the message box shows while it is playing.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("END TIME!")
            Label2.Text = xrm
            Exit Sub
        End If
        ' The text is converted to a number, reduced by one and stored back as text; for example,
        ' 60 becomes 59, which the next tick displays.
        xrm = xrm - 1
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The form can only be closed after the exam has been saved, because saving is what
        ' disables Button6.
        If Button6.Enabled = True Then
            MsgBox("Please save examination!")
            Exit Sub
        End If
        Me.Close()
    End Sub


    Private Sub Form14_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Stopping the timer here means no tick runs after the form has closed.
        Timer1.Enabled = False
    End Sub

End Class
