' Lets a user build photo-quiz exercises by dragging five marker labels over a picture. Each
' marker's position is kept as text in a PosX/PosY label pair, and the placement code reads those
' texts back. Load records each marker's designer position, fills the table, then places the
' markers from the position texts. The navigator MouseUp handlers repeat that placement after each
' move, and PosOrStart sends a marker with no position back to its start point. Button1, Button2
' and Button3 form a cycle: adding a row enables saving and picking an image, and a save that
' passes its check returns to adding. Button6 exports the shown exercise to a Word document
' through COM automation, and Button4 closes the form unless an added exercise is still waiting
' for Button2.
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.ComponentModel
Imports System.Data.SqlServerCe

''' <summary>
''' The drag state and start positions are form fields, so every handler below works on the same
''' five markers.
''' </summary>
Public Class Form19


    ' Declare global variables to store the state of the mouse
    Dim pstA1, pstA2, stoA1, stoA2 As Integer
    ''' <summary>
    ''' For each marker A to E, pst…1/pst…2 hold the point inside the label where the mouse went
    ''' down, and sto…1/sto…2 hold the label's last Left/Top on the form.
    ''' </summary>
    Dim pstB1, pstB2, stoB1, stoB2 As Integer
    Dim pstC1, pstC2, stoC1, stoC2 As Integer
    Dim pstD1, pstD2, stoD1, stoD2 As Integer
    Dim pstE1, pstE2, stoE1, stoE2 As Integer

    'Declare global variables for Label Initial Position
    Dim arxpos1X As Integer
    ''' <summary>
    ''' Set once in Load from the designer layout, before anything moves a marker; PosOrStart falls
    ''' back to these and Button1 resets the markers to them.
    ''' </summary>
    Dim arxpos1Y As Integer
    Dim arxpos2X As Integer
    Dim arxpos2Y As Integer
    Dim arxpos3X As Integer
    Dim arxpos3Y As Integer
    Dim arxpos4X As Integer
    Dim arxpos4Y As Integer
    Dim arxpos5X As Integer
    Dim arxpos5Y As Integer

    ''' <summary>
    ''' One flag for all five markers: any marker's MouseDown sets it and any marker's MouseUp
    ''' clears it, so only one drag is expected at a time.
    ''' </summary>
    Dim isDragging As Boolean = False

    ''' <summary>
    ''' The order matters: start positions must be read before the placement block at the end moves
    ''' the labels, and the table must be filled before the position texts are read.
    ''' </summary>
    Private Sub Form19_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Every change to the binding source's list is handed to Navigators.ShowAddedRow; it is
        ' attached here, so once for each load of the form.
        AddHandler Me.Φωτοκουίζ_2BindingSource.ListChanged, AddressOf Navigators.ShowAddedRow

        ' The labels are still where the designer put them, so these values become the fallback
        ' for any marker without a saved position.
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

        ' Loads the exercise rows from the database into the dataset table that the binding source
        ' shows.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)

        ' Start in browse mode: only adding is allowed, and saving and image picking wait until
        ' Button1 has added a row.
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False


        ' Puts keyboard focus on the ΕνότηταTextBox; the returned value is converted to text and
        ' dropped.
        Me.ΕνότηταTextBox.Focus.ToString()


        '===================== PosX - PosY ============================
        If String.IsNullOrEmpty(PosX1Label1.Text) And String.IsNullOrEmpty(PosY1Label1.Text) And
           String.IsNullOrEmpty(PosX2Label1.Text) And String.IsNullOrEmpty(PosY2Label1.Text) And
           String.IsNullOrEmpty(PosX3Label1.Text) And String.IsNullOrEmpty(PosY3Label1.Text) And
           String.IsNullOrEmpty(PosX4Label1.Text) And String.IsNullOrEmpty(PosY4Label1.Text) And
           String.IsNullOrEmpty(PosX5Label1.Text) And String.IsNullOrEmpty(PosY5Label1.Text) Then
            ' Skip only when all ten positions are empty. A marker whose position is empty stays at
            ' its start point.
            Exit Sub
        Else
            ' Each coordinate comes from its position text or falls back to the start point; for
            ' example an empty PosX1 with a start of 120 gives Left 120.
            stoA1 = PosOrStart(PosX1Label1.Text, arxpos1X)

            stoA2 = PosOrStart(PosY1Label1.Text, arxpos1Y)

            Κενό1Label1.Left = stoA1
            Κενό1Label1.Top = stoA2
            Κενό1Label1.Text = Κενό1TextBox.Text

            stoB1 = PosOrStart(PosX2Label1.Text, arxpos2X)

            stoB2 = PosOrStart(PosY2Label1.Text, arxpos2Y)

            Κενό2Label1.Left = stoB1
            Κενό2Label1.Top = stoB2
            Κενό2Label1.Text = Κενό2TextBox.Text

            stoC1 = PosOrStart(PosX3Label1.Text, arxpos3X)

            stoC2 = PosOrStart(PosY3Label1.Text, arxpos3Y)

            Κενό3Label1.Left = stoC1
            Κενό3Label1.Top = stoC2
            Κενό3Label1.Text = Κενό3TextBox.Text

            stoD1 = PosOrStart(PosX4Label1.Text, arxpos4X)

            stoD2 = PosOrStart(PosY4Label1.Text, arxpos4Y)

            Κενό4Label1.Left = stoD1
            Κενό4Label1.Top = stoD2
            Κενό4Label1.Text = Κενό4TextBox.Text

            stoE1 = PosOrStart(PosX5Label1.Text, arxpos5X)

            stoE2 = PosOrStart(PosY5Label1.Text, arxpos5Y)

            Κενό5Label1.Left = stoE1
            Κενό5Label1.Top = stoE2
            Κενό5Label1.Text = Κενό5TextBox.Text
        End If

    End Sub

    ' Button1 (Insert New Record)
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Validate commits the focused control's pending value, AddNew appends a row and makes it
        ' current, and UpdateAll writes the dataset's pending changes to the database.
        Me.Validate()
        Me.Φωτοκουίζ_2BindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)


        Κενό1Label1.Left = arxpos1X
        Κενό1Label1.Top = arxpos1Y

        Κενό2Label1.Left = arxpos2X
        Κενό2Label1.Top = arxpos2Y

        Κενό3Label1.Left = arxpos3X
        Κενό3Label1.Top = arxpos3Y

        Κενό4Label1.Left = arxpos4X
        Κενό4Label1.Top = arxpos4Y

        Κενό5Label1.Left = arxpos5X
        Κενό5Label1.Top = arxpos5Y

        ' Copy the TextBox's content into the label.
        Κενό1Label1.Text = Κενό1TextBox.Text
        Κενό2Label1.Text = Κενό2TextBox.Text
        Κενό3Label1.Text = Κενό3TextBox.Text
        Κενό4Label1.Text = Κενό4TextBox.Text
        Κενό5Label1.Text = Κενό5TextBox.Text

        ' Enter edit mode: adding is blocked until Button2 saves, and Button4 refuses to close
        ' while Button2 stays enabled.
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True

        ΕνότηταTextBox.Focus()


    End Sub

    ''' <summary>
    ''' Saves the current exercise, but only after every marker has been placed; it then reloads the
    ''' table and redraws the markers for the row now shown.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click


        ' A marker fails the check only when both its X and Y texts are empty; for example X3 "40"
        ' with Y3 empty passes, and that marker's Top later falls back to its start point.
        If (String.IsNullOrEmpty(PosX1Label1.Text) And String.IsNullOrEmpty(PosY1Label1.Text)) Or
           (String.IsNullOrEmpty(PosX2Label1.Text) And String.IsNullOrEmpty(PosY2Label1.Text)) Or
           (String.IsNullOrEmpty(PosX3Label1.Text) And String.IsNullOrEmpty(PosY3Label1.Text)) Or
           (String.IsNullOrEmpty(PosX4Label1.Text) And String.IsNullOrEmpty(PosY4Label1.Text)) Or
           (String.IsNullOrEmpty(PosX5Label1.Text) And String.IsNullOrEmpty(PosY5Label1.Text)) Then

            ' Nothing is saved and the buttons stay in edit mode, so the user can keep dragging.
            MsgBox("Please drag and drop all empty fields in the image")


        Else

            ' EndEdit commits the current row's edits to the dataset before UpdateAll writes them;
            ' without it the last edits could stay outside the save.
            Me.Validate()
            Me.Φωτοκουίζ_2BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

            ' The refill can change which row is shown, so the texts and positions below are read
            ' after it and follow that row.
            Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)

            ' Back to browse mode, the same button state that Load sets.
            Button1.Enabled = True
            Button2.Enabled = False
            Button3.Enabled = False

            ' Copy the TextBox's content into the label.
            Κενό1Label1.Text = Κενό1TextBox.Text
            Κενό2Label1.Text = Κενό2TextBox.Text
            Κενό3Label1.Text = Κενό3TextBox.Text
            Κενό4Label1.Text = Κενό4TextBox.Text
            Κενό5Label1.Text = Κενό5TextBox.Text

            Κενό1Label1.Left = PosOrStart(PosX1Label1.Text, arxpos1X)
            Κενό1Label1.Top = PosOrStart(PosY1Label1.Text, arxpos1Y)

            Κενό2Label1.Left = PosOrStart(PosX2Label1.Text, arxpos2X)
            Κενό2Label1.Top = PosOrStart(PosY2Label1.Text, arxpos2Y)

            Κενό3Label1.Left = PosOrStart(PosX3Label1.Text, arxpos3X)
            Κενό3Label1.Top = PosOrStart(PosY3Label1.Text, arxpos3Y)

            Κενό4Label1.Left = PosOrStart(PosX4Label1.Text, arxpos4X)
            Κενό4Label1.Top = PosOrStart(PosY4Label1.Text, arxpos4Y)

            Κενό5Label1.Left = PosOrStart(PosX5Label1.Text, arxpos5X)
            Κενό5Label1.Top = PosOrStart(PosY5Label1.Text, arxpos5Y)

        End If

    End Sub


    ''' <summary>
    ''' Saves from the navigator's save item; unlike Button2 it makes no check on marker placement
    ''' and leaves the button states as they are.
    ''' </summary>
    Private Sub Φωτοκουίζ_2BindingNavigatorSaveItem1_Click(sender As System.Object, e As System.EventArgs) Handles Φωτοκουίζ_2BindingNavigatorSaveItem1.Click

        ' ValidateChildren validates every child control, not only the focused one, before the row
        ' is committed and written.
        Me.ValidateChildren()
        Me.Φωτοκουίζ_2BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' Reloads from the database so the table matches what was stored.
        Me.Φωτοκουίζ_2TableAdapter.Fill(Me._MyDatabase_2DataSet.Φωτοκουίζ_2)

        ' The refill shows the first exercise; its blanks are placed as a move to it places them.
        BindingNavigatorMoveFirstItem1_MouseUp(sender, Nothing)

    End Sub

    ' An empty position means the marker was never placed, so it goes back to its start point.
    Private Function PosOrStart(text As String, start As Integer) As Integer
        ' Empty or Nothing text falls back to the start point.
        If String.IsNullOrEmpty(text) Then Return start
        ' Numeric text is converted with CInt, for example "250" gives 250; text that is not a
        ' number raises InvalidCastException to the caller.
        Return CInt(text)
    End Function


    ''' <summary>
    ''' Button3 only opens the dialog; the image is taken in the FileOk handler, which does not run
    ''' when the user cancels.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' The chosen path goes into the row here but reaches the database only when Button2 or the
    ''' save item runs UpdateAll.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ΕικόναPictureBox.ImageLocation = OpenFileDialog1.FileName
        ' The picture, loaded before ImageLocation returns (WaitOnLoad), goes into the row at once:
        ' a picture box tells no change, and Mono's EndEdit pulls no bound value.
        ΕικόναPictureBox.DataBindings("Image").WriteValue()
    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to the label itself, so the stored pair is the grab point inside
    ''' the marker, not a form position.
    ''' </summary>
    Private Sub Κενό1Label1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό1Label1.MouseDown

        'Set the global isDragging flag to true so that that the MouseMove event handles mouse drag motion

        isDragging = True


        'Set state variables to current mouse state
        pstA1 = e.X
        ' The MouseMove handler subtracts this Y offset so the grab point stays under the cursor.
        pstA2 = e.Y


    End Sub

    ''' <summary>
    ''' Same grab logic as the first marker, using the B fields.
    ''' </summary>
    Private Sub Κενό2Label1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό2Label1.MouseDown

        'Set the global isDragging flag to true so that that the MouseMove event handles mouse drag motion

        isDragging = True


        'Set state variables to current mouse state
        pstB1 = e.X
        pstB2 = e.Y

    End Sub

    ''' <summary>
    ''' Same grab logic, using the C fields.
    ''' </summary>
    Private Sub Κενό3Label1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό3Label1.MouseDown

        'Set the global isDragging flag to true so that that the MouseMove event handles mouse drag motion

        isDragging = True


        'Set state variables to current mouse state
        pstC1 = e.X
        pstC2 = e.Y
    End Sub

    ''' <summary>
    ''' Same grab logic, using the D fields.
    ''' </summary>
    Private Sub Κενό4Label1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό4Label1.MouseDown

        'Set the global isDragging flag to true so that that the MouseMove event handles mouse drag motion

        isDragging = True


        'Set state variables to current mouse state
        pstD1 = e.X
        pstD2 = e.Y

    End Sub

    ''' <summary>
    ''' Same grab logic, using the E fields.
    ''' </summary>
    Private Sub Κενό5Label1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό5Label1.MouseDown

        'Set the global isDragging flag to true so that that the MouseMove event handles mouse drag motion

        isDragging = True


        'Set state variables to current mouse state
        pstE1 = e.X
        pstE2 = e.Y

    End Sub

    ''' <summary>
    ''' Moves the marker by how far the cursor has drifted from the grab point and records the
    ''' result as position text.
    ''' </summary>
    Private Sub Κενό1Label1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό1Label1.MouseMove

        ' Without the flag, plain hovering over the label would move it.
        If isDragging Then
            'Set the label to the current location of the SELF upper left corner
            Κενό1Label1.Left = e.X + Κενό1Label1.Left - pstA1
            Κενό1Label1.Top = e.Y + Κενό1Label1.Top - pstA2
            ' Example: grabbed at X 10 with Left 100, the cursor now at label X 14 gives Left 14 +
            ' 100 - 10 = 104, a 4-pixel move.
            stoA1 = Κενό1Label1.Left
            stoA2 = Κενό1Label1.Top

            ' These texts are what Button2 checks and what PosOrStart reads back when the row is
            ' shown again.
            PosX1Label1.Text = CType(stoA1, String)
            PosY1Label1.Text = CType(stoA2, String)

        End If


    End Sub

    ''' <summary>
    ''' Same drag arithmetic as the first marker, using the B offsets and the second position pair.
    ''' </summary>
    Private Sub Κενό2Label1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό2Label1.MouseMove

        If isDragging Then

            'Set the label to the current location of the SELF upper left corner

            Κενό2Label1.Left = e.X + Κενό2Label1.Left - pstB1
            Κενό2Label1.Top = e.Y + Κενό2Label1.Top - pstB2
            ' The new Left/Top is kept in the B fields.
            stoB1 = Κενό2Label1.Left
            stoB2 = Κενό2Label1.Top

            ' Written on every move, so the last move before MouseUp gives the stored position.
            PosX2Label1.Text = CType(stoB1, String)
            PosY2Label1.Text = CType(stoB2, String)

        End If


    End Sub

    ''' <summary>
    ''' Same drag arithmetic, using the C offsets and the third position pair.
    ''' </summary>
    Private Sub Κενό3Label1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό3Label1.MouseMove

        If isDragging Then

            'Set the label to the current location of the SELF upper left corner

            Κενό3Label1.Left = e.X + Κενό3Label1.Left - pstC1
            Κενό3Label1.Top = e.Y + Κενό3Label1.Top - pstC2
            ' The new Left/Top is kept in the C fields.
            stoC1 = Κενό3Label1.Left
            stoC2 = Κενό3Label1.Top

            PosX3Label1.Text = CType(stoC1, String)
            PosY3Label1.Text = CType(stoC2, String)

        End If


    End Sub

    ''' <summary>
    ''' Same drag arithmetic, using the D offsets and the fourth position pair.
    ''' </summary>
    Private Sub Κενό4Label1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό4Label1.MouseMove

        If isDragging Then


            'Set the label to the current location of the SELF upper left corner

            Κενό4Label1.Left = e.X + Κενό4Label1.Left - pstD1
            Κενό4Label1.Top = e.Y + Κενό4Label1.Top - pstD2
            ' The new Left/Top is kept in the D fields.
            stoD1 = Κενό4Label1.Left
            stoD2 = Κενό4Label1.Top

            PosX4Label1.Text = CType(stoD1, String)
            PosY4Label1.Text = CType(stoD2, String)

        End If


    End Sub

    ''' <summary>
    ''' Same drag arithmetic, using the E offsets and the fifth position pair.
    ''' </summary>
    Private Sub Κενό5Label1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό5Label1.MouseMove

        If isDragging Then


            'Set the label to the current location of the SELF upper left corner

            Κενό5Label1.Left = e.X + Κενό5Label1.Left - pstE1
            Κενό5Label1.Top = e.Y + Κενό5Label1.Top - pstE2
            ' The new Left/Top is kept in the E fields.
            stoE1 = Κενό5Label1.Left
            stoE2 = Κενό5Label1.Top

            PosX5Label1.Text = CType(stoE1, String)
            PosY5Label1.Text = CType(stoE2, String)

        End If


    End Sub

    ''' <summary>
    ''' Ends the drag for every marker, because the flag is shared.
    ''' </summary>
    Private Sub Κενό1Label1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό1Label1.MouseUp
        isDragging = False
    End Sub

    Private Sub Κενό2Label1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό2Label1.MouseUp
        isDragging = False
    End Sub

    Private Sub Κενό3Label1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό3Label1.MouseUp
        isDragging = False
    End Sub


    Private Sub Κενό4Label1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό4Label1.MouseUp
        isDragging = False
    End Sub

    Private Sub Κενό5Label1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Κενό5Label1.MouseUp
        isDragging = False
    End Sub

    ''' <summary>
    ''' Left empty; the repositioning for this button runs in its MouseUp handler.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem1_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorMoveNextItem1.Click

    End Sub

    ''' <summary>
    ''' Markers are placed from the PosX/PosY labels of the shown record; a marker whose position
    ''' is empty goes back to its start point.
    ''' </summary>
    Private Sub BindingNavigatorMoveNextItem1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveNextItem1.MouseUp

        Κενό1Label1.Left = PosOrStart(PosX1Label1.Text, arxpos1X)
        Κενό1Label1.Top = PosOrStart(PosY1Label1.Text, arxpos1Y)

        Κενό2Label1.Left = PosOrStart(PosX2Label1.Text, arxpos2X)
        Κενό2Label1.Top = PosOrStart(PosY2Label1.Text, arxpos2Y)

        Κενό3Label1.Left = PosOrStart(PosX3Label1.Text, arxpos3X)
        Κενό3Label1.Top = PosOrStart(PosY3Label1.Text, arxpos3Y)

        Κενό4Label1.Left = PosOrStart(PosX4Label1.Text, arxpos4X)
        Κενό4Label1.Top = PosOrStart(PosY4Label1.Text, arxpos4Y)

        Κενό5Label1.Left = PosOrStart(PosX5Label1.Text, arxpos5X)
        Κενό5Label1.Top = PosOrStart(PosY5Label1.Text, arxpos5Y)

        ' Copy the TextBox's content into the label.
        Κενό1Label1.Text = Κενό1TextBox.Text
        Κενό2Label1.Text = Κενό2TextBox.Text
        Κενό3Label1.Text = Κενό3TextBox.Text
        Κενό4Label1.Text = Κενό4TextBox.Text
        Κενό5Label1.Text = Κενό5TextBox.Text

    End Sub

    ''' <summary>
    ''' Left empty; the repositioning runs in the MouseUp handler below.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem1_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorMovePreviousItem1.Click

    End Sub

    ''' <summary>
    ''' Same placement as the other move buttons: markers come from the shown row's position texts
    ''' and fall back to their start points, and labels take the texts of the matching text boxes.
    ''' </summary>
    Private Sub BindingNavigatorMovePreviousItem1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMovePreviousItem1.MouseUp

        Κενό1Label1.Left = PosOrStart(PosX1Label1.Text, arxpos1X)
        Κενό1Label1.Top = PosOrStart(PosY1Label1.Text, arxpos1Y)

        Κενό2Label1.Left = PosOrStart(PosX2Label1.Text, arxpos2X)
        Κενό2Label1.Top = PosOrStart(PosY2Label1.Text, arxpos2Y)

        Κενό3Label1.Left = PosOrStart(PosX3Label1.Text, arxpos3X)
        Κενό3Label1.Top = PosOrStart(PosY3Label1.Text, arxpos3Y)

        Κενό4Label1.Left = PosOrStart(PosX4Label1.Text, arxpos4X)
        Κενό4Label1.Top = PosOrStart(PosY4Label1.Text, arxpos4Y)

        Κενό5Label1.Left = PosOrStart(PosX5Label1.Text, arxpos5X)
        Κενό5Label1.Top = PosOrStart(PosY5Label1.Text, arxpos5Y)

        ' Copy the TextBox's content into the label.
        Κενό1Label1.Text = Κενό1TextBox.Text
        Κενό2Label1.Text = Κενό2TextBox.Text
        Κενό3Label1.Text = Κενό3TextBox.Text
        Κενό4Label1.Text = Κενό4TextBox.Text
        Κενό5Label1.Text = Κενό5TextBox.Text

    End Sub

    ''' <summary>
    ''' Left empty; the repositioning runs in the MouseUp handler below.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem1_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorMoveLastItem1.Click

    End Sub

    ''' <summary>
    ''' Same placement as the other move buttons, for the row the move to the last exercise leaves
    ''' shown.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveLastItem1.MouseUp

        Κενό1Label1.Left = PosOrStart(PosX1Label1.Text, arxpos1X)
        Κενό1Label1.Top = PosOrStart(PosY1Label1.Text, arxpos1Y)

        Κενό2Label1.Left = PosOrStart(PosX2Label1.Text, arxpos2X)
        Κενό2Label1.Top = PosOrStart(PosY2Label1.Text, arxpos2Y)

        Κενό3Label1.Left = PosOrStart(PosX3Label1.Text, arxpos3X)
        Κενό3Label1.Top = PosOrStart(PosY3Label1.Text, arxpos3Y)

        Κενό4Label1.Left = PosOrStart(PosX4Label1.Text, arxpos4X)
        Κενό4Label1.Top = PosOrStart(PosY4Label1.Text, arxpos4Y)

        Κενό5Label1.Left = PosOrStart(PosX5Label1.Text, arxpos5X)
        Κενό5Label1.Top = PosOrStart(PosY5Label1.Text, arxpos5Y)

        ' Copy the TextBox's content into the label.
        Κενό1Label1.Text = Κενό1TextBox.Text
        Κενό2Label1.Text = Κενό2TextBox.Text
        Κενό3Label1.Text = Κενό3TextBox.Text
        Κενό4Label1.Text = Κενό4TextBox.Text
        Κενό5Label1.Text = Κενό5TextBox.Text

    End Sub

    ''' <summary>
    ''' Left empty; the repositioning runs in the MouseUp handler below.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem1_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorMoveFirstItem1.Click

    End Sub

    ''' <summary>
    ''' Reads only the current label and text box values and ignores sender and e, so any caller can
    ''' reuse it for whatever row is shown, as the save item and the navigator MouseUp do.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BindingNavigatorMoveFirstItem1.MouseUp

        Κενό1Label1.Left = PosOrStart(PosX1Label1.Text, arxpos1X)
        Κενό1Label1.Top = PosOrStart(PosY1Label1.Text, arxpos1Y)

        Κενό2Label1.Left = PosOrStart(PosX2Label1.Text, arxpos2X)
        Κενό2Label1.Top = PosOrStart(PosY2Label1.Text, arxpos2Y)

        Κενό3Label1.Left = PosOrStart(PosX3Label1.Text, arxpos3X)
        Κενό3Label1.Top = PosOrStart(PosY3Label1.Text, arxpos3Y)

        Κενό4Label1.Left = PosOrStart(PosX4Label1.Text, arxpos4X)
        Κενό4Label1.Top = PosOrStart(PosY4Label1.Text, arxpos4Y)

        Κενό5Label1.Left = PosOrStart(PosX5Label1.Text, arxpos5X)
        Κενό5Label1.Top = PosOrStart(PosY5Label1.Text, arxpos5Y)


        ' Copy the TextBox's content into the label.
        Κενό1Label1.Text = Κενό1TextBox.Text
        Κενό2Label1.Text = Κενό2TextBox.Text
        Κενό3Label1.Text = Κενό3TextBox.Text
        Κενό4Label1.Text = Κενό4TextBox.Text
        Κενό5Label1.Text = Κενό5TextBox.Text
    End Sub

    ''' <summary>
    ''' Mono raises no MouseUp on a navigator button that its own click has just disabled (at the
    ''' first or last exercise), but the navigator's MouseUp comes all the same.
    ''' </summary>
    Private Sub Φωτοκουίζ_2BindingNavigator_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Φωτοκουίζ_2BindingNavigator.MouseUp
        ' Reuses the shared placement; if a button's own MouseUp also runs, the second pass reads
        ' the same texts and puts the markers in the same place.
        BindingNavigatorMoveFirstItem1_MouseUp(sender, e)
    End Sub

    ''' <summary>
    ''' Shows the form's default Form26 instance, without waiting for it to close.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        Form26.Show()
    End Sub

    ''' <summary>
    ''' Builds a printable sheet for the shown exercise in a new Word document, offers to save it,
    ''' then closes the document and quits Word.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        ' The wait cursor covers starting Word and building the text, and is reset before the save
        ' dialog appears.
        Me.Cursor = Cursors.WaitCursor
        ' CreateObject starts Word through COM, and the result is cast to the interop type so the
        ' calls below are early bound.
        Dim appWord As Microsoft.Office.Interop.Word.Application = CType(CreateObject("Word.Application"), Microsoft.Office.Interop.Word.Application)
        Dim newDoc As Microsoft.Office.Interop.Word.Document = appWord.Documents.Add
        Dim newPara As Microsoft.Office.Interop.Word.Paragraph = newDoc.Content.Paragraphs.Add
        ' An empty path here means the user chose no file, and the save below is skipped.
        Dim thisDoc As String = ""

        newPara.Range.Font.ColorIndex = Microsoft.Office.Interop.Word.WdColorIndex.wdBlack
        newPara.Range.Font.Bold = True
        newPara.Range.Font.Size = 15
        ' The leading spaces push the heading toward the middle of the line.
        newPara.Range.Text = "                                       PHOTOQUIZ 2 EXERCISE " & vbNewLine

        ' Each Paragraphs.Add appends a fresh paragraph at the end, so the font set on its range
        ' applies only to the text written into it.
        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Size = 10
        newPara.Range.Font.Bold = True
        ' Blank NAME, SURNAME and DATE lines for the student, then the unit and group captions
        ' with their values on one line.
        newPara.Range.Text = "NAME:" & vbNewLine & "SURNAME:" & vbNewLine & "DATE:" & vbNewLine & ΕνότηταLabel.Text & " " & ΕνότηταTextBox.Text & "                         " & ΟμάδαLabel.Text & " " & ΟμάδαTextBox.Text & vbNewLine & vbNewLine
        newPara = newDoc.Content.Paragraphs.Add
        newPara.Range.Font.Bold = False
        ' The image carries the letters; each proposal gets a line for the matching letter.
        newPara.Range.Text = Όνομα_εικόναςTextBox.Text & vbNewLine & vbNewLine & _
                             Απάντηση1Label.Text & " " & Απάντηση1TextBox.Text & "  ____" & vbNewLine & _
                             Απάντηση2Label.Text & " " & Απάντηση2TextBox.Text & "  ____" & vbNewLine & _
                             Απάντηση3Label.Text & " " & Απάντηση3TextBox.Text & "  ____" & vbNewLine & _
                             Απάντηση4Label.Text & " " & Απάντηση4TextBox.Text & "  ____" & vbNewLine & _
                             Απάντηση5Label.Text & " " & Απάντηση5TextBox.Text & "  ____" & vbNewLine
        ' Adds a closing paragraph mark after the answer lines.
        newPara.Range.InsertParagraphAfter()

        ' Word is made visible only now, after the content is in place; it stays open while the
        ' save dialog is shown.
        appWord.Visible = True
        Me.Cursor = Cursors.Default
        ' Cancelling leaves thisDoc empty, so the document is discarded unsaved.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            thisDoc = SaveFileDialog1.FileName
        End If

        If thisDoc <> "" Then
            Try
                ' A failed save is reported but does not stop the method, so Word is still closed
                ' below.
                newDoc.SaveAs(thisDoc)
            Catch ex As Exception
                MsgBox("Failed to save document" & vbNewLine & ex.Message)
            End Try
        End If

        ' wdDoNotSaveChanges keeps Word from asking about unsaved changes, so the document closes
        ' whether or not it was saved.
        newDoc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges)
        ' Ends the Word instance started by CreateObject.
        appWord.Application.Quit()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        ' Button2 stays enabled from Button1's click until a Button2 click passes its check, so
        ' closing is refused while an added exercise is not yet saved that way.
        If Button2.Enabled = True Then
            MsgBox("Save new exercise!")
        Else

            Me.Close()

        End If

    End Sub


End Class
