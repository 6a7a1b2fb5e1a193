''' <summary>
''' Runs a timed true/false exam on a form bound to a question table and an exam table. Loading
''' fills both tables and hides the answer checkboxes, the answer labels and the section and group
''' labels. Button1 adds and saves an empty exam row and enables Button2. Button2 checks the student
''' fields and the five radio pairs, then reveals the stored answers and scores them. It writes the
''' total into the bound score label and saves, so the two buttons must alternate. A one-second
''' countdown is kept as a string in xrm, which the time buttons and Timer1 share.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Points earned for statement 1, either 20 or 0; sl2 to sl5 do the same for statements 2 to 5.
    ''' </summary>
    Dim sl1 As Integer
    Dim sl2 As Integer
    Dim sl3 As Integer
    Dim sl4 As Integer
    Dim sl5 As Integer
    ''' <summary>
    ''' Total of sl1 to sl5, from 0 to 100 in steps of 20.
    ''' </summary>
    Dim sumsl As Integer

    ''' <summary>
    ''' Remaining countdown seconds held as text, so a cancelled InputBox can leave it empty; Label4
    ''' keeps the starting value.
    ''' </summary>
    Dim xrm As String

    ''Load table
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Fill(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        ' Mono's Binding drops the designer's formattingEnabled; without it the empty score and
        ' date of a new exam row throw as they reach the score label and the date picker.
        Σωστό_ΛάθοςLabel2.DataBindings("Text").FormattingEnabled = True
        ΗμερομηνίαDateTimePicker.DataBindings("Value").FormattingEnabled = True

        ' Submitting stays off until Button1 has created an exam row to write into.
        Button2.Enabled = False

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

        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False

        Απάντηση_1CheckBox.Visible = False
        Απάντηση_2CheckBox.Visible = False
        Απάντηση_3CheckBox.Visible = False
        Απάντηση_4CheckBox.Visible = False
        Απάντηση_5CheckBox.Visible = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

        ' The integer is converted to the text "120", which becomes the default starting time.
        Label4.Text = 120
        xrm = Label4.Text
        Label5.Text = xrm
    End Sub

#Region "ToolStrip"

    ''Fill by ToolStrip 
    Private Sub Επιλογή_ενότητας_ομάδαςToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Επιλογή_ενότητας_ομάδαςToolStripButton1.Click
        Try
            ' Reloads the question table with only the rows matching the two toolbar texts; a
            ' failed query just shows its message, and the resets below still run.
            Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.Επιλογή_ενότητας_ομάδας(Me._MyDatabase_2DataSet._Ασκήσεις_Σωστού_Λάθους, ΕνότηταToolStripTextBox1.Text, ΟμάδαToolStripTextBox1.Text)

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False

        Απάντηση_1CheckBox.Visible = False
        Απάντηση_2CheckBox.Visible = False
        Απάντηση_3CheckBox.Visible = False
        Απάντηση_4CheckBox.Visible = False
        Απάντηση_5CheckBox.Visible = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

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
    End Sub
#End Region

    ''New records
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Validate commits any pending edit before the new row is added and the whole dataset is
        ' saved.
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new exam is the last row.
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast()
        ' Saves the blank exam row at once, so the later UpdateAll in Button2 writes changes to an
        ' existing row.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        Απάντηση_1Label.Visible = False
        Απάντηση_2Label.Visible = False
        Απάντηση_3Label.Visible = False
        Απάντηση_4Label.Visible = False
        Απάντηση_5Label.Visible = False

        Απάντηση_1CheckBox.Visible = False
        Απάντηση_2CheckBox.Visible = False
        Απάντηση_3CheckBox.Visible = False
        Απάντηση_4CheckBox.Visible = False
        Απάντηση_5CheckBox.Visible = False

        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False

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

        ' Swapping the two buttons forces the order new exam, then submit, then new exam again.
        Button2.Enabled = True
        Button1.Enabled = False

        Κωδικός_μαθητήTextBox.Focus()
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The three student fields are checked in order and only the first empty one is reported.
        If String.IsNullOrEmpty(Κωδικός_μαθητήTextBox.Text) Then
            MsgBox("Enter ID Student")
            Exit Sub
        End If
        If String.IsNullOrEmpty(ΕπώνυμοTextBox.Text) Then
            MsgBox("Enter Surname Student")
            Exit Sub
        End If

        If String.IsNullOrEmpty(ΌνομαTextBox.Text) Then
            MsgBox("Enter Name Student")
            Exit Sub
        End If

        ' Each statement has a pair of radio buttons, and the test fails if any pair has neither
        ' one checked; nothing is scored or saved then.
        If (RadioButton1.Checked = False And RadioButton2.Checked = False) Or (RadioButton3.Checked = False And RadioButton4.Checked = False) Or (RadioButton5.Checked = False And RadioButton6.Checked = False) Or (RadioButton7.Checked = False And RadioButton8.Checked = False) Or (RadioButton9.Checked = False And RadioButton10.Checked = False) Then
            MessageBox.Show("Please fill in the empty fields.")
            Exit Sub
        End If

        Απάντηση_1Label.Visible = True
        Απάντηση_2Label.Visible = True
        Απάντηση_3Label.Visible = True
        Απάντηση_4Label.Visible = True
        Απάντηση_5Label.Visible = True


        Απάντηση_1CheckBox.Visible = True
        ' Each answer checkbox is shown with its text set to its checked state, so the stored
        ' answer becomes readable only after submitting.
        If Απάντηση_1CheckBox.Checked = True Then
            Απάντηση_1CheckBox.Text = "TRUE"
        Else
            Απάντηση_1CheckBox.Text = "FALSE"
        End If

        Απάντηση_2CheckBox.Visible = True
        If Απάντηση_2CheckBox.Checked = True Then
            Απάντηση_2CheckBox.Text = "TRUE"
        Else
            Απάντηση_2CheckBox.Text = "FALSE"
        End If

        Απάντηση_3CheckBox.Visible = True
        If Απάντηση_3CheckBox.Checked = True Then
            Απάντηση_3CheckBox.Text = "TRUE"
        Else
            Απάντηση_3CheckBox.Text = "FALSE"
        End If

        Απάντηση_4CheckBox.Visible = True
        If Απάντηση_4CheckBox.Checked = True Then
            Απάντηση_4CheckBox.Text = "TRUE"
        Else
            Απάντηση_4CheckBox.Text = "FALSE"
        End If

        Απάντηση_5CheckBox.Visible = True
        If Απάντηση_5CheckBox.Checked = True Then
            Απάντηση_5CheckBox.Text = "TRUE"
        Else
            Απάντηση_5CheckBox.Text = "FALSE"
        End If

        ' The odd radio of a pair matches a checked answer and the even radio matches an unchecked
        ' one. For example, choosing RadioButton1 when Απάντηση_1CheckBox is unchecked gives 0.
        If RadioButton1.Checked = True And Απάντηση_1CheckBox.Checked = True Then
            sl1 = 20
        ElseIf RadioButton2.Checked = True And Απάντηση_1CheckBox.Checked = False Then
            sl1 = 20
        Else
            sl1 = 0
        End If

        If RadioButton3.Checked = True And Απάντηση_2CheckBox.Checked = True Then
            sl2 = 20
        ElseIf RadioButton4.Checked = True And Απάντηση_2CheckBox.Checked = False Then
            sl2 = 20
        Else
            sl2 = 0
        End If

        If RadioButton5.Checked = True And Απάντηση_3CheckBox.Checked = True Then
            sl3 = 20
        ElseIf RadioButton6.Checked = True And Απάντηση_3CheckBox.Checked = False Then
            sl3 = 20
        Else
            sl3 = 0
        End If

        If RadioButton7.Checked = True And Απάντηση_4CheckBox.Checked = True Then
            sl4 = 20
        ElseIf RadioButton8.Checked = True And Απάντηση_4CheckBox.Checked = False Then
            sl4 = 20
        Else
            sl4 = 0
        End If

        If RadioButton9.Checked = True And Απάντηση_5CheckBox.Checked = True Then
            sl5 = 20
        ElseIf RadioButton10.Checked = True And Απάντηση_5CheckBox.Checked = False Then
            sl5 = 20
        Else
            sl5 = 0
        End If

        ' For example, if statements 1, 3 and 4 are right, the total is 20 + 20 + 20 = 60, and the
        ' Integer is shown as the text "60".
        sumsl = sl1 + sl2 + sl3 + sl4 + sl5
        Σωστό_ΛάθοςLabel2.Text = sumsl

        ΕνότηταLabel1.Visible = True
        ΕνότηταLabel3.Visible = True
        ΟμάδαLabel1.Visible = True
        ΟμάδαLabel3.Visible = True

        ΕνότηταLabel3.Text = ΕνότηταLabel2.Text
        ΟμάδαLabel3.Text = ΟμάδαLabel2.Text

        ' EndEdit pushes the score and other bound values into the current exam row before
        ' UpdateAll writes it.
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        ' Re-enabling Button1 also lets Button3 close the form again.
        Button2.Enabled = False
        Button1.Enabled = True
    End Sub

    ''Time procedures
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Cancelling the prompt returns an empty string, which Button4 then treats as having no
        ' time set.
        xrm = InputBox("Change Time:", "Introduction New Time", Label4.Text)
        Label4.Text = xrm
        Label5.Text = xrm
    End Sub

    ''' <summary>
    ''' Starting resumes from the current xrm and does not reset it, so this button also continues
    ''' after Button6 has paused the timer.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' With no time set, the timer stays off after the prompt, and the user has to press start
        ' again.
        If xrm = "" Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label4.Text)
            Label4.Text = xrm
            Label5.Text = xrm
        Else
            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Timer1.Enabled = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Resets the countdown to the starting value without changing whether Timer1 is running.
        xrm = Label4.Text
        Label5.Text = xrm
    End Sub

    ''' <summary>
    ''' Each tick shows the value first and then decrements it. Starting from "120", the display
    ''' reads 120 down to 0, and the 121st tick (reading "0") ends the countdown.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Label5.Text = xrm
        ' xrm is a String, so it is parsed first. A value that is not a number, or is below 1,
        ' ends the countdown.
        Dim remaining As Double
        If Not Double.TryParse(xrm, remaining) OrElse Not (remaining >= 1) Then
            Timer1.Enabled = False
            ' Restores the starting value so the next start runs the full time again.
            xrm = Label4.Text
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label5.Text = xrm
        Else
            ' The Double result is implicitly converted back to text for the next tick.
            xrm = remaining - 1
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' An enabled Button2 means a blank exam row was saved and is not yet submitted, so closing
        ' is refused.
        If Button2.Enabled = True Then
            MsgBox("Please save examination!")
            Exit Sub
        Else
            Me.Close()
        End If

    End Sub


    Private Sub Form6_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Stops the countdown so no tick runs against the closed form.
        Timer1.Enabled = False
    End Sub

End Class
