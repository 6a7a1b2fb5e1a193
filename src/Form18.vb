''' <summary>
''' A fill-in-the-blank photo quiz form: the student drags five answer labels onto five blank
''' labels, and those blanks are placed from coordinates stored in the quiz table. Load and Select1
''' fill the quiz table, and its current row's bound labels give both the blank positions and the
''' correct answers. Button5 adds and saves an empty exam row, then enables only Button6. Button6
''' checks the student fields and the blanks, scores 20 per correct blank, writes the total into the
''' bound score label and saves again, then enables only Button5. A separate countdown keeps the
''' remaining seconds as text in xrm, while Label3 holds the starting value and Label2 shows the
''' current one.
''' </summary>
Public Class Form18
    ''' <summary>
    ''' Remaining countdown seconds kept as text; the Tick handler converts it to a number and back
    ''' on every tick.
    ''' </summary>
    Dim xrm As String
    ''' <summary>
    ''' Points for each blank, either 0 or 20, set only by Button6.
    ''' </summary>
    Dim ftqz1 As Integer
    Dim ftqz2 As Integer
    Dim ftqz3 As Integer
    Dim ftqz4 As Integer
    Dim ftqz5 As Integer
    ''' <summary>
    ''' Sum of the five blank scores, so it runs from 0 to 100 in steps of 20.
    ''' </summary>
    Dim sumftqz As Integer
    Dim arxpos1X As Integer
    Dim arxpos1Y As Integer
    Dim arxpos2X As Integer
    Dim arxpos2Y As Integer
    Dim arxpos3X As Integer
    Dim arxpos3Y As Integer
    Dim arxpos4X As Integer
    Dim arxpos4Y As Integer
    Dim arxpos5X As Integer
    Dim arxpos5Y As Integer

    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Records where the blank labels sit before the stored coordinates below move them.
        arxpos1X = Κενό1Label1.Location.X
        arxpos1Y = Κενό1Label1.Location.Y
        arxpos2X = Κενό2Label1.Location.X
        arxpos2Y = Κενό2Label1.Location.Y
        arxpos3X = Κενό3Label1.Location.X
        arxpos3Y = Κενό3Label1.Location.Y
        arxpos4X = Κενό4Label1.Location.X
        arxpos4Y = Κενό4Label1.Location.Y
        arxpos5X = Κενό5Label1.Location.X
        arxpos5Y = Κενό5Label1.Location.Y
        ' The quiz table is filled first, so the PosX/PosY, answer and section labels bound to its
        ' current row have values when they are read further down.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        ' Mono's Binding drops the designer's formattingEnabled; without it the empty score and
        ' date of a new exam row throw as they reach the score label and the date picker.
        Φωτοκουίζ_2Label1.DataBindings("Text").FormattingEnabled = True
        ΗμερομηνίαDateTimePicker.DataBindings("Value").FormattingEnabled = True

        Button6.Enabled = False
        Button5.Enabled = True
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        ' The integer is converted implicitly to the text "120". Label3 keeps the starting time
        ' and Label2 shows the countdown.
        Label3.Text = 120
        xrm = Label3.Text
        Label2.Text = xrm
        ' The message appears only when all ten coordinate labels are empty; otherwise their text
        ' is converted to integers and the blanks are moved.
        If String.IsNullOrEmpty(PosX1Label1.Text) And String.IsNullOrEmpty(PosY1Label1.Text) And _
           String.IsNullOrEmpty(PosX2Label1.Text) And String.IsNullOrEmpty(PosY2Label1.Text) And _
           String.IsNullOrEmpty(PosX3Label1.Text) And String.IsNullOrEmpty(PosY3Label1.Text) And _
           String.IsNullOrEmpty(PosX4Label1.Text) And String.IsNullOrEmpty(PosY4Label1.Text) And _
           String.IsNullOrEmpty(PosX5Label1.Text) And String.IsNullOrEmpty(PosY5Label1.Text) Then
            MsgBox("Please create the first exercise.The database is empty.")
        Else
            Κενό1Label1.Left = PosX1Label1.Text
            Κενό1Label1.Top = PosY1Label1.Text + 51

            Κενό2Label1.Left = PosX2Label1.Text
            Κενό2Label1.Top = PosY2Label1.Text + 51

            Κενό3Label1.Left = PosX3Label1.Text
            Κενό3Label1.Top = PosY3Label1.Text + 51

            Κενό4Label1.Left = PosX4Label1.Text
            Κενό4Label1.Top = PosY4Label1.Text + 51

            Κενό5Label1.Left = PosX5Label1.Text
            Κενό5Label1.Top = PosY5Label1.Text + 51
        End If
        Κωδικός_μαθητήTextBox.Focus()
        ' Scrolls the form back to its top-left corner.
        AutoScrollPosition = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Reloads the quiz table filtered by the two toolstrip texts, then repositions the blanks from
    ''' the row that was loaded.
    ''' </summary>
    Private Sub Select1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Select1ToolStripButton.Click
        Try
            Me.Φωτοκουίζ_2TableAdapter.Select1(Me._MyDatabase_2DataSet.Φωτοκουίζ_2, ΕνότηταToolStripTextBox1.Text, ΟμάδαToolStripTextBox1.Text)
            ' When no row matches, the bound coordinate label is left blank, so this empty check
            ' stands for "not found".
            If String.IsNullOrEmpty(PosX1Label1.Text) Then
                MsgBox("The Course or Chapter does not exist.")
                Exit Sub
            End If
        Catch ex As System.Exception
            ' After a query error the handler stops here and leaves the labels where they were.
            System.Windows.Forms.MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Κενό1Label1.Left = PosX1Label1.Text
        Κενό1Label1.Top = PosY1Label1.Text + 51

        Κενό2Label1.Left = PosX2Label1.Text
        Κενό2Label1.Top = PosY2Label1.Text + 51

        Κενό3Label1.Left = PosX3Label1.Text
        Κενό3Label1.Top = PosY3Label1.Text + 51

        Κενό4Label1.Left = PosX4Label1.Text
        Κενό4Label1.Top = PosY4Label1.Text + 51

        Κενό5Label1.Left = PosX5Label1.Text
        Κενό5Label1.Top = PosY5Label1.Text + 51

        ' Hides the correct and wrong marks left over from any earlier scoring.
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        AutoScrollPosition = New Point(0, 0)
    End Sub
    ''' <summary>
    ''' Starts a copy drag that carries the answer text. The answer label keeps its own text, so the
    ''' same answer can be dropped into more than one blank.
    ''' </summary>
    Private Sub Απάντηση1Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση1Label1.MouseDown
        Απάντηση1Label1.DoDragDrop(Απάντηση1Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση2Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση2Label1.MouseDown
        Απάντηση2Label1.DoDragDrop(Απάντηση2Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση3Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση3Label1.MouseDown
        Απάντηση3Label1.DoDragDrop(Απάντηση3Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση4Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση4Label1.MouseDown
        Απάντηση4Label1.DoDragDrop(Απάντηση4Label1.Text, DragDropEffects.Copy)
    End Sub
    Private Sub Απάντηση5Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Απάντηση5Label1.MouseDown
        Απάντηση5Label1.DoDragDrop(Απάντηση5Label1.Text, DragDropEffects.Copy)
    End Sub
    ''' <summary>
    ''' The dropped text replaces whatever the blank held before, so the student can change an
    ''' answer until it is scored.
    ''' </summary>
    Private Sub Κενό1Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragDrop
        Κενό1Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό1Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό1Label1.DragEnter
        ' Accepts the effect the source offers, Copy here, so the drop is allowed.
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό2Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragDrop
        Κενό2Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό2Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό2Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό3Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragDrop
        Κενό3Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό3Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό3Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό4Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragDrop
        Κενό4Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό4Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό4Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Κενό5Label1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό5Label1.DragDrop
        Κενό5Label1.Text = e.Data.GetData(DataFormats.Text)
    End Sub
    Private Sub Κενό5Label1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Κενό5Label1.DragEnter
        e.Effect = e.AllowedEffect
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Validate commits any pending control edit before the new row is added.
        Validate()
        Εισαγωγή_εξέτασηςBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new exam is the last row.
        Εισαγωγή_εξέτασηςBindingSource.MoveLast()
        ' Saving the empty exam row straight away means the scoring save in Button6 updates this
        ' row.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Locks out a second new exam until the current one has been scored.
        Button5.Enabled = False
        Button6.Enabled = True
        ΕνότηταLabel2.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel2.Visible = False
        ΟμάδαLabel3.Visible = False
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
        Try
            ' Runs the same filtered reload as the Select1 button. An error is shown, and the
            ' handler then continues on to scroll and focus.
            Me.Φωτοκουίζ_2TableAdapter.Select1(Me._MyDatabase_2DataSet.Φωτοκουίζ_2, ΕνότηταToolStripTextBox1.Text, ΟμάδαToolStripTextBox1.Text)
            If String.IsNullOrEmpty(PosX1Label1.Text) Then
                MsgBox("The Course or Chapter does not exist.")
                Exit Sub
            End If
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        AutoScrollPosition = New Point(0, 0)
        Κωδικός_μαθητήTextBox.Focus.ToString()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        AutoScrollPosition = New Point(0, 0)
        ' The three student fields are checked in order, and the first empty one stops scoring.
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

        ΕνότηταLabel2.Visible = True
        ΕνότηταLabel3.Visible = True
        ΟμάδαLabel2.Visible = True
        ΟμάδαLabel3.Visible = True

        ' In a VB string comparison Nothing equals the empty string, so a blank that still holds
        ' no text fails here.
        If Κενό1Label1.Text = Nothing Or Κενό2Label1.Text = Nothing Or Κενό3Label1.Text = Nothing Or Κενό4Label1.Text = Nothing Or Κενό5Label1.Text = Nothing Then
            MsgBox("Please fill in the empty fields.")
            Exit Sub
        End If

        ' Together with the three checks that follow, this covers all ten pairs of the five blanks
        ' (4+3+2+1), so any repeated answer stops scoring.
        If Κενό1Label1.Text = Κενό2Label1.Text Or Κενό1Label1.Text = Κενό3Label1.Text Or Κενό1Label1.Text = Κενό4Label1.Text Or _
            Κενό1Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers to the blank fields.")
            Exit Sub
        End If

        If Κενό2Label1.Text = Κενό3Label1.Text Or Κενό2Label1.Text = Κενό4Label1.Text Or Κενό2Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers to the blank fields.")
            Exit Sub
        End If

        If Κενό3Label1.Text = Κενό4Label1.Text Or Κενό3Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers to the blank fields.")
            Exit Sub
        End If

        If Κενό4Label1.Text = Κενό5Label1.Text Then
            MsgBox("Please enter different answers to the blank fields.")
            Exit Sub
        End If
        ' Each blank is compared with the answer label of the same number. An exact text match
        ' shows the odd-numbered picture and scores 20; otherwise the even-numbered picture shows
        ' and it scores 0.
        If (Κενό1Label1.Text = Απάντηση1Label1.Text) = True Then
            ftqz1 = 20
            PictureBox1.Visible = True
        Else
            ftqz1 = 0
            PictureBox2.Visible = True
        End If
        If (Κενό2Label1.Text = Απάντηση2Label1.Text) = True Then
            ftqz2 = 20
            PictureBox3.Visible = True
        Else
            ftqz2 = 0
            PictureBox4.Visible = True
        End If
        If (Κενό3Label1.Text = Απάντηση3Label1.Text) = True Then
            ftqz3 = 20
            PictureBox5.Visible = True
        Else
            ftqz3 = 0
            PictureBox6.Visible = True
        End If
        If (Κενό4Label1.Text = Απάντηση4Label1.Text) = True Then
            ftqz4 = 20
            PictureBox7.Visible = True
        Else
            ftqz4 = 0
            PictureBox8.Visible = True
        End If
        If (Κενό5Label1.Text = Απάντηση5Label1.Text) = True Then
            ftqz5 = 20
            PictureBox9.Visible = True
        Else
            ftqz5 = 0
            PictureBox10.Visible = True
        End If
        ' Example: if blanks 1, 3 and 4 match, the total is 20+0+20+20+0 = 60.
        sumftqz = ftqz1 + ftqz2 + ftqz3 + ftqz4 + ftqz5
        Φωτοκουίζ_2Label1.Text = sumftqz
        ΕνότηταLabel3.Text = ΕνότηταLabel1.Text
        ΟμάδαLabel3.Text = ΟμάδαLabel1.Text
        ' Validate and EndEdit push the score label's bound value into the current exam row, so
        ' UpdateAll saves it.
        Validate()
        Εισαγωγή_εξέτασηςBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Scoring finishes the exam, so a new one can be started again.
        Button5.Enabled = True
        Button6.Enabled = False
        AutoScrollPosition = New Point(0, 0)
        Κωδικός_μαθητήTextBox.Focus.ToString()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' A cancelled InputBox returns an empty string. Button1 then asks again rather than
        ' starting the timer.
        xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
        Label3.Text = xrm
        Label2.Text = xrm
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty or non-numeric time, for example after the InputBox is cancelled, asks again
        ' and does not start. START must be pressed again.
        If Not IsNumeric(xrm) Then
            Timer1.Enabled = False
            MsgBox("Please enter new time.")
            xrm = InputBox("Change Time:", "Introduction New Time", Label2.Text)
            Label2.Text = xrm
            Label3.Text = xrm
            Exit Sub
        Else
            Timer1.Enabled = True
            ' One tick per second, so each tick takes one second off xrm.
            Timer1.Interval = 1000
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Pauses without resetting. xrm keeps its remaining value, so Button1 resumes the count
        ' from there.
        Timer1.Enabled = False
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Restores both the shown and the remaining time to the starting value; the timer keeps
        ' running if it was on.
        xrm = Label3.Text
        Label2.Text = xrm
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The value is shown before it is decremented. Starting from 2: the first tick shows 2 and
        ' leaves 1, the second shows 1 and leaves 0, and the third shows 0 and ends the count.
        Label2.Text = xrm
        ' Text that is not a number, and a value at or below zero, end the countdown.
        Dim remaining As Double
        If Not Double.TryParse(xrm, remaining) OrElse remaining <= 0 Then
            Timer1.Enabled = False
            ' Resets to the starting value so the next run begins from it.
            xrm = Label3.Text

            ' Background mode lets the message box appear while the sound plays.
            My.Computer.Audio.Play(My.Resources.EndTime, AudioPlayMode.Background)
            MsgBox("End Time!")
            Label2.Text = xrm
        Else
            ' The text is converted to a number for the subtraction, and the result is stored back
            ' as text.
            xrm = xrm - 1
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Closing is refused while an exam created by Button5 has not been scored and saved by
        ' Button6.
        If Button6.Enabled = True Then
            MsgBox("Please save examination!")
            Exit Sub
        Else
            Me.Close()
        End If
    End Sub
    Private Sub Form18_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        ' Stops the timer so that no further tick runs after the form has closed.
        Timer1.Enabled = False
    End Sub
End Class
