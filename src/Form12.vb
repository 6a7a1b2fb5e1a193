' Declares controls for a form and the Load handler that prepares them. Load first fills two
' tables of _MyDatabase_2DataSet through their table adapters, before it adjusts the controls
' bound to them. It then turns on formatting for two bindings and hides twenty-five check boxes,
' in five groups of five, plus four labels. It also disables Button2 and writes 120 to Label3.
' That value is copied through xrm into Label2, so both labels start equal.
Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses attach event handlers to these controls, and Friend
    ''' lets any code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Load neither sets an interval for this timer nor starts it, so it raises no Tick events
    ''' until other code enables it.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' Load turns on FormattingEnabled for this label's Text binding, as it does for the date
    ''' picker's Value binding. An empty value from a new row is then formatted instead of throwing
    ''' when it reaches the control.
    ''' </summary>
    Friend WithEvents Επιλογή_σωστούLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1δLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2δLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3δLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4αLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4βLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4γLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4δLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents Απάντηση_1εLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ε check box completes a group of five with its α to δ siblings, and Load hides every
    ''' one of them together.
    ''' </summary>
    Friend WithEvents Έλεγχος_1εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2εLabel1 As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_2εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3εLabel1 As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_3εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4εLabel1 As System.Windows.Forms.Label
    Friend WithEvents Έλεγχος_4εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_5Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5αLabel1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5βLabel1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5γLabel1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5δLabel1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5εLabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Load hides these five along with the other twenty, so none of the twenty-five check boxes is
    ''' visible when the form first shows.
    ''' </summary>
    Friend WithEvents Έλεγχος_5αCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' This name has an extra underscore before CheckBox, unlike its siblings. Every reference,
    ''' including the one in Load, must spell it exactly this way or the build fails.
    ''' </summary>
    Friend WithEvents Έλεγχος_5β_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_5γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_5δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_5εCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Runs on the form's Load event: fills both tables, hides the answer key and sets the timer.
    ''' </summary>
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Εισαγωγή_εξέτασηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Εισαγωγή_εξέτασης)
        Ασκήσεις_επιλογής_του_σωστούTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_επιλογής_του_σωστού)
        ' Mono's Binding drops the designer's formattingEnabled; without it the empty score and
        ' date of a new exam row throw as they reach the score label and the date picker.
        Επιλογή_σωστούLabel2.DataBindings("Text").FormattingEnabled = True
        ΗμερομηνίαDateTimePicker.DataBindings("Value").FormattingEnabled = True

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


        ΕνότηταLabel1.Visible = False
        ΕνότηταLabel3.Visible = False
        ΟμάδαLabel1.Visible = False
        ΟμάδαLabel3.Visible = False
        ' Button2 starts disabled and Load never enables it, so it cannot be clicked until other
        ' code sets Enabled back to True.
        Button2.Enabled = False

        ' The integer 120 becomes the string "120" through implicit conversion, which compiles
        ' only with Option Strict Off.
        Label3.Text = 120  'επαναφορά χρονομετρητή στο 2''

        ' xrm reads its value back from the label text rather than from a second literal. Changing
        ' the number above therefore also changes xrm and Label2.
        xrm = Label3.Text
        ' Label2 gets the same value, so after Load both Label2 and Label3 read 120.
        Label2.Text = xrm
    End Sub

End Class
