' Loads the gap-fill exercises and the exam records into the dataset when the form opens, hides
' the answer, section and group labels, and puts 120 into Label3, xrm and Label2. Button6 starts
' disabled; Button7 adds and saves a new exam row, clears the same labels, enables Button6 and
' then disables itself.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Private Sub Form14_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_συμπλήρωσης_κενού)
        Me.Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        ' Mono's Binding drops the designer's formattingEnabled; without it the empty score and
        ' date of a new exam row throw as they reach the score label and the date picker.
        Συμπλήρωση_κενούLabel1.DataBindings("Text").FormattingEnabled = True
        ΗμερομηνίαDateTimePicker.DataBindings("Value").FormattingEnabled = True
        KeepInView(Me, Me)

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

        Συμπλήρωση_κενούLabel1.Text = Nothing

        ' Button6 stays off until Button7 has created an exam row.
        Button6.Enabled = False
        Button7.Enabled = True

        ' 2 * 60 gives the Integer 120, stored as the text "120"; xrm takes that text and Label2
        ' shows it, so all three hold the same value.
        Label3.Text = 2 * 60
        xrm = Label3.Text
        Label2.Text = xrm

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' Validate commits edits pending in the focused bound control before the row is added, so
        ' UpdateAll saves them too.
        Me.Validate()
        Me.Εισαγωγή_εξέτασηςBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was; the new exam is the last row.
        Me.Εισαγωγή_εξέτασηςBindingSource.MoveLast()

        ' The new, still empty exam row is written to the database at once.
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)

        Button6.Enabled = True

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

        Συμπλήρωση_κενούLabel1.Text = Nothing

        ' With Button7 off, each opening of the form can add only one exam.
        Button7.Enabled = False

    End Sub

End Class
