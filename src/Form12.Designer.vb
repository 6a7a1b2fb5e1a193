<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Ερώτηση_1Label As System.Windows.Forms.Label
        Dim Απάντηση_1αLabel As System.Windows.Forms.Label
        Dim Απάντηση_1βLabel As System.Windows.Forms.Label
        Dim Απάντηση_1γLabel As System.Windows.Forms.Label
        Dim Απάντηση_1δLabel As System.Windows.Forms.Label
        Dim Ερώτηση_2Label As System.Windows.Forms.Label
        Dim Απάντηση_2αLabel As System.Windows.Forms.Label
        Dim Απάντηση_2βLabel As System.Windows.Forms.Label
        Dim Απάντηση_2γLabel As System.Windows.Forms.Label
        Dim Απάντηση_2δLabel As System.Windows.Forms.Label
        Dim Ερώτηση_3Label As System.Windows.Forms.Label
        Dim Απάντηση_3αLabel As System.Windows.Forms.Label
        Dim Απάντηση_3βLabel As System.Windows.Forms.Label
        Dim Απάντηση_3γLabel As System.Windows.Forms.Label
        Dim Απάντηση_3δLabel As System.Windows.Forms.Label
        Dim Ερώτηση_4Label As System.Windows.Forms.Label
        Dim Απάντηση_4αLabel As System.Windows.Forms.Label
        Dim Απάντηση_4βLabel As System.Windows.Forms.Label
        Dim Απάντηση_4γLabel As System.Windows.Forms.Label
        Dim Απάντηση_4δLabel As System.Windows.Forms.Label
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim Επιλογή_σωστούLabel As System.Windows.Forms.Label
        Dim Απάντηση_1εLabel As System.Windows.Forms.Label
        Dim Απάντηση_2εLabel As System.Windows.Forms.Label
        Dim Απάντηση_3εLabel As System.Windows.Forms.Label
        Dim Απάντηση_4εLabel As System.Windows.Forms.Label
        Dim Ερώτηση_5Label As System.Windows.Forms.Label
        Dim Απάντηση_5αLabel As System.Windows.Forms.Label
        Dim Απάντηση_5βLabel As System.Windows.Forms.Label
        Dim Απάντηση_5γLabel As System.Windows.Forms.Label
        Dim Απάντηση_5δLabel As System.Windows.Forms.Label
        Dim Απάντηση_5εLabel As System.Windows.Forms.Label
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.Έλεγχος_1αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_1βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_1γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_1δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4δCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕνότηταToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Επιλογή_σωστούLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1δLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2δLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3δLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4δLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Me.Απάντηση_1εLabel1 = New System.Windows.Forms.Label()
        Me.Έλεγχος_1εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2εLabel1 = New System.Windows.Forms.Label()
        Me.Έλεγχος_2εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3εLabel1 = New System.Windows.Forms.Label()
        Me.Έλεγχος_3εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4εLabel1 = New System.Windows.Forms.Label()
        Me.Έλεγχος_4εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_5Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση_5αLabel1 = New System.Windows.Forms.Label()
        Me.Απάντηση_5βLabel1 = New System.Windows.Forms.Label()
        Me.Απάντηση_5γLabel1 = New System.Windows.Forms.Label()
        Me.Απάντηση_5δLabel1 = New System.Windows.Forms.Label()
        Me.Απάντηση_5εLabel1 = New System.Windows.Forms.Label()
        Me.Έλεγχος_5αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_5β_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_5γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_5δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_5εCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Ερώτηση_1Label = New System.Windows.Forms.Label()
        Απάντηση_1αLabel = New System.Windows.Forms.Label()
        Απάντηση_1βLabel = New System.Windows.Forms.Label()
        Απάντηση_1γLabel = New System.Windows.Forms.Label()
        Απάντηση_1δLabel = New System.Windows.Forms.Label()
        Ερώτηση_2Label = New System.Windows.Forms.Label()
        Απάντηση_2αLabel = New System.Windows.Forms.Label()
        Απάντηση_2βLabel = New System.Windows.Forms.Label()
        Απάντηση_2γLabel = New System.Windows.Forms.Label()
        Απάντηση_2δLabel = New System.Windows.Forms.Label()
        Ερώτηση_3Label = New System.Windows.Forms.Label()
        Απάντηση_3αLabel = New System.Windows.Forms.Label()
        Απάντηση_3βLabel = New System.Windows.Forms.Label()
        Απάντηση_3γLabel = New System.Windows.Forms.Label()
        Απάντηση_3δLabel = New System.Windows.Forms.Label()
        Ερώτηση_4Label = New System.Windows.Forms.Label()
        Απάντηση_4αLabel = New System.Windows.Forms.Label()
        Απάντηση_4βLabel = New System.Windows.Forms.Label()
        Απάντηση_4γLabel = New System.Windows.Forms.Label()
        Απάντηση_4δLabel = New System.Windows.Forms.Label()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        Επιλογή_σωστούLabel = New System.Windows.Forms.Label()
        Απάντηση_1εLabel = New System.Windows.Forms.Label()
        Απάντηση_2εLabel = New System.Windows.Forms.Label()
        Απάντηση_3εLabel = New System.Windows.Forms.Label()
        Απάντηση_4εLabel = New System.Windows.Forms.Label()
        Ερώτηση_5Label = New System.Windows.Forms.Label()
        Απάντηση_5αLabel = New System.Windows.Forms.Label()
        Απάντηση_5βLabel = New System.Windows.Forms.Label()
        Απάντηση_5γLabel = New System.Windows.Forms.Label()
        Απάντηση_5δLabel = New System.Windows.Forms.Label()
        Απάντηση_5εLabel = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ΕνότηταLabel.Location = New System.Drawing.Point(81, 205)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(56, 15)
        ΕνότηταLabel.TabIndex = 3
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ΟμάδαLabel.Location = New System.Drawing.Point(81, 231)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(61, 15)
        ΟμάδαLabel.TabIndex = 5
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Ερώτηση_1Label.AutoSize = True
        Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_1Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_1Label.Location = New System.Drawing.Point(39, 292)
        Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Ερώτηση_1Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_1Label.TabIndex = 7
        Ερώτηση_1Label.Text = "Question 1:"
        '
        'Απάντηση_1αLabel
        '
        Απάντηση_1αLabel.AutoSize = True
        Απάντηση_1αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1αLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_1αLabel.Location = New System.Drawing.Point(54, 378)
        Απάντηση_1αLabel.Name = "Απάντηση_1αLabel"
        Απάντηση_1αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1αLabel.TabIndex = 9
        Απάντηση_1αLabel.Text = "Answer 1A:"
        '
        'Απάντηση_1βLabel
        '
        Απάντηση_1βLabel.AutoSize = True
        Απάντηση_1βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1βLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_1βLabel.Location = New System.Drawing.Point(54, 434)
        Απάντηση_1βLabel.Name = "Απάντηση_1βLabel"
        Απάντηση_1βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1βLabel.TabIndex = 13
        Απάντηση_1βLabel.Text = "Answer 1B:"
        '
        'Απάντηση_1γLabel
        '
        Απάντηση_1γLabel.AutoSize = True
        Απάντηση_1γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1γLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_1γLabel.Location = New System.Drawing.Point(54, 490)
        Απάντηση_1γLabel.Name = "Απάντηση_1γLabel"
        Απάντηση_1γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1γLabel.TabIndex = 17
        Απάντηση_1γLabel.Text = "Answer 1C:"
        '
        'Απάντηση_1δLabel
        '
        Απάντηση_1δLabel.AutoSize = True
        Απάντηση_1δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1δLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_1δLabel.Location = New System.Drawing.Point(54, 546)
        Απάντηση_1δLabel.Name = "Απάντηση_1δLabel"
        Απάντηση_1δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_1δLabel.TabIndex = 21
        Απάντηση_1δLabel.Text = "Answer 1D:"
        '
        'Ερώτηση_2Label
        '
        Ερώτηση_2Label.AutoSize = True
        Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_2Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_2Label.Location = New System.Drawing.Point(33, 694)
        Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Ερώτηση_2Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_2Label.TabIndex = 25
        Ερώτηση_2Label.Text = "Question 2:"
        '
        'Απάντηση_2αLabel
        '
        Απάντηση_2αLabel.AutoSize = True
        Απάντηση_2αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2αLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_2αLabel.Location = New System.Drawing.Point(51, 780)
        Απάντηση_2αLabel.Name = "Απάντηση_2αLabel"
        Απάντηση_2αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2αLabel.TabIndex = 27
        Απάντηση_2αLabel.Text = "Answer 2A:"
        '
        'Απάντηση_2βLabel
        '
        Απάντηση_2βLabel.AutoSize = True
        Απάντηση_2βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2βLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_2βLabel.Location = New System.Drawing.Point(51, 836)
        Απάντηση_2βLabel.Name = "Απάντηση_2βLabel"
        Απάντηση_2βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2βLabel.TabIndex = 31
        Απάντηση_2βLabel.Text = "Answer 2B:"
        '
        'Απάντηση_2γLabel
        '
        Απάντηση_2γLabel.AutoSize = True
        Απάντηση_2γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2γLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_2γLabel.Location = New System.Drawing.Point(51, 892)
        Απάντηση_2γLabel.Name = "Απάντηση_2γLabel"
        Απάντηση_2γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2γLabel.TabIndex = 35
        Απάντηση_2γLabel.Text = "Answer 2C:"
        '
        'Απάντηση_2δLabel
        '
        Απάντηση_2δLabel.AutoSize = True
        Απάντηση_2δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2δLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_2δLabel.Location = New System.Drawing.Point(51, 948)
        Απάντηση_2δLabel.Name = "Απάντηση_2δLabel"
        Απάντηση_2δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_2δLabel.TabIndex = 39
        Απάντηση_2δLabel.Text = "Answer 2D:"
        '
        'Ερώτηση_3Label
        '
        Ερώτηση_3Label.AutoSize = True
        Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_3Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_3Label.Location = New System.Drawing.Point(37, 1088)
        Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Ερώτηση_3Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_3Label.TabIndex = 43
        Ερώτηση_3Label.Text = "Question 3:"
        '
        'Απάντηση_3αLabel
        '
        Απάντηση_3αLabel.AutoSize = True
        Απάντηση_3αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3αLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_3αLabel.Location = New System.Drawing.Point(51, 1174)
        Απάντηση_3αLabel.Name = "Απάντηση_3αLabel"
        Απάντηση_3αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3αLabel.TabIndex = 45
        Απάντηση_3αLabel.Text = "Answer 3A:"
        '
        'Απάντηση_3βLabel
        '
        Απάντηση_3βLabel.AutoSize = True
        Απάντηση_3βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3βLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_3βLabel.Location = New System.Drawing.Point(51, 1230)
        Απάντηση_3βLabel.Name = "Απάντηση_3βLabel"
        Απάντηση_3βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3βLabel.TabIndex = 49
        Απάντηση_3βLabel.Text = "Answer 3B:"
        '
        'Απάντηση_3γLabel
        '
        Απάντηση_3γLabel.AutoSize = True
        Απάντηση_3γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3γLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_3γLabel.Location = New System.Drawing.Point(51, 1286)
        Απάντηση_3γLabel.Name = "Απάντηση_3γLabel"
        Απάντηση_3γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3γLabel.TabIndex = 53
        Απάντηση_3γLabel.Text = "Answer 3C:"
        '
        'Απάντηση_3δLabel
        '
        Απάντηση_3δLabel.AutoSize = True
        Απάντηση_3δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3δLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_3δLabel.Location = New System.Drawing.Point(51, 1342)
        Απάντηση_3δLabel.Name = "Απάντηση_3δLabel"
        Απάντηση_3δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_3δLabel.TabIndex = 57
        Απάντηση_3δLabel.Text = "Answer 3D:"
        '
        'Ερώτηση_4Label
        '
        Ερώτηση_4Label.AutoSize = True
        Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_4Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_4Label.Location = New System.Drawing.Point(33, 1489)
        Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Ερώτηση_4Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_4Label.TabIndex = 61
        Ερώτηση_4Label.Text = "Question 4:"
        '
        'Απάντηση_4αLabel
        '
        Απάντηση_4αLabel.AutoSize = True
        Απάντηση_4αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4αLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_4αLabel.Location = New System.Drawing.Point(50, 1575)
        Απάντηση_4αLabel.Name = "Απάντηση_4αLabel"
        Απάντηση_4αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4αLabel.TabIndex = 63
        Απάντηση_4αLabel.Text = "Answer 4A:"
        '
        'Απάντηση_4βLabel
        '
        Απάντηση_4βLabel.AutoSize = True
        Απάντηση_4βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4βLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_4βLabel.Location = New System.Drawing.Point(50, 1631)
        Απάντηση_4βLabel.Name = "Απάντηση_4βLabel"
        Απάντηση_4βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4βLabel.TabIndex = 67
        Απάντηση_4βLabel.Text = "Answer 4B:"
        '
        'Απάντηση_4γLabel
        '
        Απάντηση_4γLabel.AutoSize = True
        Απάντηση_4γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4γLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_4γLabel.Location = New System.Drawing.Point(50, 1687)
        Απάντηση_4γLabel.Name = "Απάντηση_4γLabel"
        Απάντηση_4γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4γLabel.TabIndex = 71
        Απάντηση_4γLabel.Text = "Answer 4C:"
        '
        'Απάντηση_4δLabel
        '
        Απάντηση_4δLabel.AutoSize = True
        Απάντηση_4δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4δLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_4δLabel.Location = New System.Drawing.Point(50, 1743)
        Απάντηση_4δLabel.Name = "Απάντηση_4δLabel"
        Απάντηση_4δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_4δLabel.TabIndex = 75
        Απάντηση_4δLabel.Text = "Answer 4D:"
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(353, 148)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(78, 15)
        Κωδικός_μαθητήLabel.TabIndex = 86
        Κωδικός_μαθητήLabel.Text = "ID Student:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ΕπώνυμοLabel.Location = New System.Drawing.Point(353, 178)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(69, 15)
        ΕπώνυμοLabel.TabIndex = 88
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ΌνομαLabel.Location = New System.Drawing.Point(353, 204)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(49, 15)
        ΌνομαLabel.TabIndex = 90
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΗμερομηνίαLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(353, 231)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(41, 15)
        ΗμερομηνίαLabel.TabIndex = 92
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'Επιλογή_σωστούLabel
        '
        Επιλογή_σωστούLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Επιλογή_σωστούLabel.AutoSize = True
        Επιλογή_σωστούLabel.BackColor = System.Drawing.Color.Transparent
        Επιλογή_σωστούLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Επιλογή_σωστούLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Επιλογή_σωστούLabel.Location = New System.Drawing.Point(1015, 215)
        Επιλογή_σωστούLabel.Name = "Επιλογή_σωστούLabel"
        Επιλογή_σωστούLabel.Size = New System.Drawing.Size(61, 20)
        Επιλογή_σωστούLabel.TabIndex = 98
        Επιλογή_σωστούLabel.Text = "Score:"
        '
        'Απάντηση_1εLabel
        '
        Απάντηση_1εLabel.AutoSize = True
        Απάντηση_1εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1εLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_1εLabel.Location = New System.Drawing.Point(54, 600)
        Απάντηση_1εLabel.Name = "Απάντηση_1εLabel"
        Απάντηση_1εLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1εLabel.TabIndex = 129
        Απάντηση_1εLabel.Text = "Answer 1E:"
        '
        'Απάντηση_2εLabel
        '
        Απάντηση_2εLabel.AutoSize = True
        Απάντηση_2εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2εLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_2εLabel.Location = New System.Drawing.Point(54, 1008)
        Απάντηση_2εLabel.Name = "Απάντηση_2εLabel"
        Απάντηση_2εLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2εLabel.TabIndex = 131
        Απάντηση_2εLabel.Text = "Answer 2E:"
        '
        'Απάντηση_3εLabel
        '
        Απάντηση_3εLabel.AutoSize = True
        Απάντηση_3εLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3εLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Απάντηση_3εLabel.Location = New System.Drawing.Point(51, 1401)
        Απάντηση_3εLabel.Name = "Απάντηση_3εLabel"
        Απάντηση_3εLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3εLabel.TabIndex = 133
        Απάντηση_3εLabel.Text = "Answer 3E:"
        '
        'Απάντηση_4εLabel
        '
        Απάντηση_4εLabel.AutoSize = True
        Απάντηση_4εLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4εLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_4εLabel.Location = New System.Drawing.Point(50, 1801)
        Απάντηση_4εLabel.Name = "Απάντηση_4εLabel"
        Απάντηση_4εLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4εLabel.TabIndex = 135
        Απάντηση_4εLabel.Text = "Answer 4E:"
        '
        'Ερώτηση_5Label
        '
        Ερώτηση_5Label.AutoSize = True
        Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_5Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_5Label.Location = New System.Drawing.Point(33, 1875)
        Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Ερώτηση_5Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_5Label.TabIndex = 137
        Ερώτηση_5Label.Text = "Question 5:"
        '
        'Απάντηση_5αLabel
        '
        Απάντηση_5αLabel.AutoSize = True
        Απάντηση_5αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5αLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_5αLabel.Location = New System.Drawing.Point(54, 1949)
        Απάντηση_5αLabel.Name = "Απάντηση_5αLabel"
        Απάντηση_5αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_5αLabel.TabIndex = 138
        Απάντηση_5αLabel.Text = "Answer 5A:"
        '
        'Απάντηση_5βLabel
        '
        Απάντηση_5βLabel.AutoSize = True
        Απάντηση_5βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5βLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_5βLabel.Location = New System.Drawing.Point(54, 2004)
        Απάντηση_5βLabel.Name = "Απάντηση_5βLabel"
        Απάντηση_5βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_5βLabel.TabIndex = 139
        Απάντηση_5βLabel.Text = "Answer 5B:"
        '
        'Απάντηση_5γLabel
        '
        Απάντηση_5γLabel.AutoSize = True
        Απάντηση_5γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5γLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_5γLabel.Location = New System.Drawing.Point(54, 2058)
        Απάντηση_5γLabel.Name = "Απάντηση_5γLabel"
        Απάντηση_5γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_5γLabel.TabIndex = 140
        Απάντηση_5γLabel.Text = "Answer 5C:"
        '
        'Απάντηση_5δLabel
        '
        Απάντηση_5δLabel.AutoSize = True
        Απάντηση_5δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5δLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_5δLabel.Location = New System.Drawing.Point(54, 2114)
        Απάντηση_5δLabel.Name = "Απάντηση_5δLabel"
        Απάντηση_5δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_5δLabel.TabIndex = 141
        Απάντηση_5δLabel.Text = "Answer 5D:"
        '
        'Απάντηση_5εLabel
        '
        Απάντηση_5εLabel.AutoSize = True
        Απάντηση_5εLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5εLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_5εLabel.Location = New System.Drawing.Point(54, 2169)
        Απάντηση_5εLabel.Name = "Απάντηση_5εLabel"
        Απάντηση_5εLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_5εLabel.TabIndex = 142
        Απάντηση_5εLabel.Text = "Answer 5E:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_επιλογής_του_σωστούBindingSource
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.DataMember = "Ασκήσεις επιλογής του σωστού"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_επιλογής_του_σωστούTableAdapter
        '
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'Έλεγχος_1αCheckBox
        '
        Me.Έλεγχος_1αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1α", True))
        Me.Έλεγχος_1αCheckBox.Location = New System.Drawing.Point(509, 379)
        Me.Έλεγχος_1αCheckBox.Name = "Έλεγχος_1αCheckBox"
        Me.Έλεγχος_1αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1αCheckBox.TabIndex = 12
        Me.Έλεγχος_1αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_1βCheckBox
        '
        Me.Έλεγχος_1βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1β", True))
        Me.Έλεγχος_1βCheckBox.Location = New System.Drawing.Point(509, 435)
        Me.Έλεγχος_1βCheckBox.Name = "Έλεγχος_1βCheckBox"
        Me.Έλεγχος_1βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1βCheckBox.TabIndex = 16
        Me.Έλεγχος_1βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_1γCheckBox
        '
        Me.Έλεγχος_1γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1γ", True))
        Me.Έλεγχος_1γCheckBox.Location = New System.Drawing.Point(509, 491)
        Me.Έλεγχος_1γCheckBox.Name = "Έλεγχος_1γCheckBox"
        Me.Έλεγχος_1γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1γCheckBox.TabIndex = 20
        Me.Έλεγχος_1γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_1δCheckBox
        '
        Me.Έλεγχος_1δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1δ", True))
        Me.Έλεγχος_1δCheckBox.Location = New System.Drawing.Point(509, 547)
        Me.Έλεγχος_1δCheckBox.Name = "Έλεγχος_1δCheckBox"
        Me.Έλεγχος_1δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1δCheckBox.TabIndex = 24
        Me.Έλεγχος_1δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2αCheckBox
        '
        Me.Έλεγχος_2αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2α", True))
        Me.Έλεγχος_2αCheckBox.Location = New System.Drawing.Point(512, 781)
        Me.Έλεγχος_2αCheckBox.Name = "Έλεγχος_2αCheckBox"
        Me.Έλεγχος_2αCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2αCheckBox.TabIndex = 30
        Me.Έλεγχος_2αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2βCheckBox
        '
        Me.Έλεγχος_2βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2β", True))
        Me.Έλεγχος_2βCheckBox.Location = New System.Drawing.Point(512, 837)
        Me.Έλεγχος_2βCheckBox.Name = "Έλεγχος_2βCheckBox"
        Me.Έλεγχος_2βCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2βCheckBox.TabIndex = 34
        Me.Έλεγχος_2βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2γCheckBox
        '
        Me.Έλεγχος_2γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2γ", True))
        Me.Έλεγχος_2γCheckBox.Location = New System.Drawing.Point(512, 893)
        Me.Έλεγχος_2γCheckBox.Name = "Έλεγχος_2γCheckBox"
        Me.Έλεγχος_2γCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2γCheckBox.TabIndex = 38
        Me.Έλεγχος_2γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2δCheckBox
        '
        Me.Έλεγχος_2δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2δ", True))
        Me.Έλεγχος_2δCheckBox.Location = New System.Drawing.Point(512, 949)
        Me.Έλεγχος_2δCheckBox.Name = "Έλεγχος_2δCheckBox"
        Me.Έλεγχος_2δCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2δCheckBox.TabIndex = 42
        Me.Έλεγχος_2δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3αCheckBox
        '
        Me.Έλεγχος_3αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3α", True))
        Me.Έλεγχος_3αCheckBox.Location = New System.Drawing.Point(507, 1174)
        Me.Έλεγχος_3αCheckBox.Name = "Έλεγχος_3αCheckBox"
        Me.Έλεγχος_3αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3αCheckBox.TabIndex = 48
        Me.Έλεγχος_3αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3βCheckBox
        '
        Me.Έλεγχος_3βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3β", True))
        Me.Έλεγχος_3βCheckBox.Location = New System.Drawing.Point(507, 1230)
        Me.Έλεγχος_3βCheckBox.Name = "Έλεγχος_3βCheckBox"
        Me.Έλεγχος_3βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3βCheckBox.TabIndex = 52
        Me.Έλεγχος_3βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3γCheckBox
        '
        Me.Έλεγχος_3γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3γ", True))
        Me.Έλεγχος_3γCheckBox.Location = New System.Drawing.Point(507, 1286)
        Me.Έλεγχος_3γCheckBox.Name = "Έλεγχος_3γCheckBox"
        Me.Έλεγχος_3γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3γCheckBox.TabIndex = 56
        Me.Έλεγχος_3γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3δCheckBox
        '
        Me.Έλεγχος_3δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3δ", True))
        Me.Έλεγχος_3δCheckBox.Location = New System.Drawing.Point(507, 1342)
        Me.Έλεγχος_3δCheckBox.Name = "Έλεγχος_3δCheckBox"
        Me.Έλεγχος_3δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3δCheckBox.TabIndex = 60
        Me.Έλεγχος_3δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4αCheckBox
        '
        Me.Έλεγχος_4αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4α", True))
        Me.Έλεγχος_4αCheckBox.Location = New System.Drawing.Point(512, 1577)
        Me.Έλεγχος_4αCheckBox.Name = "Έλεγχος_4αCheckBox"
        Me.Έλεγχος_4αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4αCheckBox.TabIndex = 66
        Me.Έλεγχος_4αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4βCheckBox
        '
        Me.Έλεγχος_4βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4β", True))
        Me.Έλεγχος_4βCheckBox.Location = New System.Drawing.Point(512, 1633)
        Me.Έλεγχος_4βCheckBox.Name = "Έλεγχος_4βCheckBox"
        Me.Έλεγχος_4βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4βCheckBox.TabIndex = 70
        Me.Έλεγχος_4βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4γCheckBox
        '
        Me.Έλεγχος_4γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4γ", True))
        Me.Έλεγχος_4γCheckBox.Location = New System.Drawing.Point(512, 1689)
        Me.Έλεγχος_4γCheckBox.Name = "Έλεγχος_4γCheckBox"
        Me.Έλεγχος_4γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4γCheckBox.TabIndex = 74
        Me.Έλεγχος_4γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4δCheckBox
        '
        Me.Έλεγχος_4δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4δ", True))
        Me.Έλεγχος_4δCheckBox.Location = New System.Drawing.Point(512, 1745)
        Me.Έλεγχος_4δCheckBox.Name = "Έλεγχος_4δCheckBox"
        Me.Έλεγχος_4δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4δCheckBox.TabIndex = 78
        Me.Έλεγχος_4δCheckBox.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton17)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(452, 365)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(37, 276)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(14, 243)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton17.TabIndex = 4
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(14, 187)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(14, 131)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(14, 75)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(14, 75)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(14, 131)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(14, 187)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButton18)
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Location = New System.Drawing.Point(455, 767)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(40, 277)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(14, 247)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton18.TabIndex = 4
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(14, 21)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(14, 77)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 2
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(14, 131)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 0
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(14, 187)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RadioButton19)
        Me.GroupBox3.Controls.Add(Me.RadioButton9)
        Me.GroupBox3.Controls.Add(Me.RadioButton10)
        Me.GroupBox3.Controls.Add(Me.RadioButton12)
        Me.GroupBox3.Controls.Add(Me.RadioButton11)
        Me.GroupBox3.Location = New System.Drawing.Point(450, 1160)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(37, 277)
        Me.GroupBox3.TabIndex = 81
        Me.GroupBox3.TabStop = False
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(14, 241)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton19.TabIndex = 4
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(14, 21)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 3
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(14, 77)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(14, 133)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton15.TabIndex = 0
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(14, 189)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 1
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.RadioButton20)
        Me.GroupBox4.Controls.Add(Me.RadioButton13)
        Me.GroupBox4.Controls.Add(Me.RadioButton14)
        Me.GroupBox4.Controls.Add(Me.RadioButton16)
        Me.GroupBox4.Controls.Add(Me.RadioButton15)
        Me.GroupBox4.Location = New System.Drawing.Point(455, 1561)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(37, 276)
        Me.GroupBox4.TabIndex = 82
        Me.GroupBox4.TabStop = False
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(14, 242)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton20.TabIndex = 4
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(911, 2166)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(321, 44)
        Me.Button2.TabIndex = 84
        Me.Button2.Text = "Save New Examination"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(356, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(349, 44)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "Insert New Examination"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        ' An empty box stands for no ID, as on .NET; Mono cannot parse it as a number and keeps the focus in it.
        AddHandler Me.Κωδικός_μαθητήTextBox.DataBindings("Text").Parse, Sub(sender As Object, e As System.Windows.Forms.ConvertEventArgs) If CStr(e.Value) = "" Then e.Value = System.DBNull.Value
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(441, 145)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(98, 21)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 87
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(441, 175)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(264, 21)
        Me.ΕπώνυμοTextBox.TabIndex = 89
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(441, 201)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(264, 21)
        Me.ΌνομαTextBox.TabIndex = 91
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.CalendarTitleBackColor = System.Drawing.SystemColors.ControlText
        Me.ΗμερομηνίαDateTimePicker.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(441, 227)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(264, 21)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 93
        '
        'Εισαγωγή_εξέτασηςBindingNavigator
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.BindingSource = Me.Εισαγωγή_εξέτασηςBindingSource
        Me.Εισαγωγή_εξέτασηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.DeleteItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Name = "Εισαγωγή_εξέτασηςBindingNavigator"
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1333, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 100
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel, Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripLabel, Me.ΟμάδαToolStripTextBox, Me.Επιλογή_ενότητας_ομάδαςToolStripButton})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1333, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 101
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.ΕνότηταToolStripLabel.Text = "Course:"
        '
        'ΕνότηταToolStripTextBox
        '
        Me.ΕνότηταToolStripTextBox.Name = "ΕνότηταToolStripTextBox"
        Me.ΕνότηταToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.ΕνότηταToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ΟμάδαToolStripLabel
        '
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΟμάδαToolStripLabel.Name = "ΟμάδαToolStripLabel"
        Me.ΟμάδαToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.ΟμάδαToolStripLabel.Text = "Chapter:"
        '
        'ΟμάδαToolStripTextBox
        '
        Me.ΟμάδαToolStripTextBox.Name = "ΟμάδαToolStripTextBox"
        Me.ΟμάδαToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.ΟμάδαToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'Επιλογή_ενότητας_ομάδαςToolStripButton
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.BackColor = System.Drawing.Color.Red
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(174, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1142, 215)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "% Percent"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(38, 65)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(265, 120)
        Me.GroupBox5.TabIndex = 103
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Timer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(158, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "sec"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(15, 46)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "START"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.Location = New System.Drawing.Point(15, 81)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change Time"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.Location = New System.Drawing.Point(96, 46)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "STOP"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(109, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sec"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Yellow
        Me.Button6.Location = New System.Drawing.Point(177, 46)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(82, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "REFRESH"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(11, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "TIMER:"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(949, 2236)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(257, 44)
        Me.Button7.TabIndex = 104
        Me.Button7.Text = "Exit"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Επιλογή_σωστούLabel2
        '
        Me.Επιλογή_σωστούLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Επιλογή_σωστούLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.Επιλογή_σωστούLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Επιλογή_σωστούLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επιλογή σωστού", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Επιλογή_σωστούLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_σωστούLabel2.ForeColor = System.Drawing.Color.Red
        Me.Επιλογή_σωστούLabel2.Location = New System.Drawing.Point(1082, 214)
        Me.Επιλογή_σωστούLabel2.Name = "Επιλογή_σωστούLabel2"
        Me.Επιλογή_σωστούLabel2.Size = New System.Drawing.Size(54, 27)
        Me.Επιλογή_σωστούLabel2.TabIndex = 105
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(143, 203)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel2.TabIndex = 106
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(143, 230)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel2.TabIndex = 107
        '
        'Ερώτηση_1Label2
        '
        Me.Ερώτηση_1Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label2.Location = New System.Drawing.Point(140, 292)
        Me.Ερώτηση_1Label2.Name = "Ερώτηση_1Label2"
        Me.Ερώτηση_1Label2.Size = New System.Drawing.Size(1110, 61)
        Me.Ερώτηση_1Label2.TabIndex = 108
        '
        'Ερώτηση_2Label2
        '
        Me.Ερώτηση_2Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label2.Location = New System.Drawing.Point(138, 694)
        Me.Ερώτηση_2Label2.Name = "Ερώτηση_2Label2"
        Me.Ερώτηση_2Label2.Size = New System.Drawing.Size(1112, 61)
        Me.Ερώτηση_2Label2.TabIndex = 109
        '
        'Ερώτηση_4Label2
        '
        Me.Ερώτηση_4Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label2.Location = New System.Drawing.Point(138, 1489)
        Me.Ερώτηση_4Label2.Name = "Ερώτηση_4Label2"
        Me.Ερώτηση_4Label2.Size = New System.Drawing.Size(1112, 61)
        Me.Ερώτηση_4Label2.TabIndex = 110
        '
        'Ερώτηση_3Label2
        '
        Me.Ερώτηση_3Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label2.Location = New System.Drawing.Point(138, 1088)
        Me.Ερώτηση_3Label2.Name = "Ερώτηση_3Label2"
        Me.Ερώτηση_3Label2.Size = New System.Drawing.Size(1112, 61)
        Me.Ερώτηση_3Label2.TabIndex = 111
        '
        'Απάντηση_1αLabel2
        '
        Me.Απάντηση_1αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1α", True))
        Me.Απάντηση_1αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1αLabel2.Location = New System.Drawing.Point(140, 375)
        Me.Απάντηση_1αLabel2.Name = "Απάντηση_1αLabel2"
        Me.Απάντηση_1αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1αLabel2.TabIndex = 112
        '
        'Απάντηση_1βLabel2
        '
        Me.Απάντηση_1βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1β", True))
        Me.Απάντηση_1βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1βLabel2.Location = New System.Drawing.Point(140, 431)
        Me.Απάντηση_1βLabel2.Name = "Απάντηση_1βLabel2"
        Me.Απάντηση_1βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1βLabel2.TabIndex = 113
        '
        'Απάντηση_1γLabel2
        '
        Me.Απάντηση_1γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1γ", True))
        Me.Απάντηση_1γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1γLabel2.Location = New System.Drawing.Point(140, 487)
        Me.Απάντηση_1γLabel2.Name = "Απάντηση_1γLabel2"
        Me.Απάντηση_1γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1γLabel2.TabIndex = 114
        '
        'Απάντηση_1δLabel2
        '
        Me.Απάντηση_1δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1δ", True))
        Me.Απάντηση_1δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1δLabel2.Location = New System.Drawing.Point(140, 543)
        Me.Απάντηση_1δLabel2.Name = "Απάντηση_1δLabel2"
        Me.Απάντηση_1δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1δLabel2.TabIndex = 115
        '
        'Απάντηση_2αLabel2
        '
        Me.Απάντηση_2αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2α", True))
        Me.Απάντηση_2αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2αLabel2.Location = New System.Drawing.Point(138, 777)
        Me.Απάντηση_2αLabel2.Name = "Απάντηση_2αLabel2"
        Me.Απάντηση_2αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2αLabel2.TabIndex = 116
        '
        'Απάντηση_2βLabel2
        '
        Me.Απάντηση_2βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2β", True))
        Me.Απάντηση_2βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2βLabel2.Location = New System.Drawing.Point(138, 833)
        Me.Απάντηση_2βLabel2.Name = "Απάντηση_2βLabel2"
        Me.Απάντηση_2βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2βLabel2.TabIndex = 117
        '
        'Απάντηση_2γLabel2
        '
        Me.Απάντηση_2γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2γ", True))
        Me.Απάντηση_2γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2γLabel2.Location = New System.Drawing.Point(138, 889)
        Me.Απάντηση_2γLabel2.Name = "Απάντηση_2γLabel2"
        Me.Απάντηση_2γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2γLabel2.TabIndex = 118
        '
        'Απάντηση_2δLabel2
        '
        Me.Απάντηση_2δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2δ", True))
        Me.Απάντηση_2δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2δLabel2.Location = New System.Drawing.Point(138, 945)
        Me.Απάντηση_2δLabel2.Name = "Απάντηση_2δLabel2"
        Me.Απάντηση_2δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2δLabel2.TabIndex = 119
        '
        'Απάντηση_3αLabel2
        '
        Me.Απάντηση_3αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3α", True))
        Me.Απάντηση_3αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3αLabel2.Location = New System.Drawing.Point(138, 1170)
        Me.Απάντηση_3αLabel2.Name = "Απάντηση_3αLabel2"
        Me.Απάντηση_3αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3αLabel2.TabIndex = 120
        '
        'Απάντηση_3βLabel2
        '
        Me.Απάντηση_3βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3β", True))
        Me.Απάντηση_3βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3βLabel2.Location = New System.Drawing.Point(138, 1226)
        Me.Απάντηση_3βLabel2.Name = "Απάντηση_3βLabel2"
        Me.Απάντηση_3βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3βLabel2.TabIndex = 121
        '
        'Απάντηση_3γLabel2
        '
        Me.Απάντηση_3γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3γ", True))
        Me.Απάντηση_3γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3γLabel2.Location = New System.Drawing.Point(138, 1282)
        Me.Απάντηση_3γLabel2.Name = "Απάντηση_3γLabel2"
        Me.Απάντηση_3γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3γLabel2.TabIndex = 122
        '
        'Απάντηση_3δLabel2
        '
        Me.Απάντηση_3δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3δ", True))
        Me.Απάντηση_3δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3δLabel2.Location = New System.Drawing.Point(138, 1338)
        Me.Απάντηση_3δLabel2.Name = "Απάντηση_3δLabel2"
        Me.Απάντηση_3δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3δLabel2.TabIndex = 123
        '
        'Απάντηση_4αLabel2
        '
        Me.Απάντηση_4αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4α", True))
        Me.Απάντηση_4αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4αLabel2.Location = New System.Drawing.Point(138, 1572)
        Me.Απάντηση_4αLabel2.Name = "Απάντηση_4αLabel2"
        Me.Απάντηση_4αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4αLabel2.TabIndex = 124
        '
        'Απάντηση_4βLabel2
        '
        Me.Απάντηση_4βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4β", True))
        Me.Απάντηση_4βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4βLabel2.Location = New System.Drawing.Point(138, 1628)
        Me.Απάντηση_4βLabel2.Name = "Απάντηση_4βLabel2"
        Me.Απάντηση_4βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4βLabel2.TabIndex = 125
        '
        'Απάντηση_4γLabel2
        '
        Me.Απάντηση_4γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4γ", True))
        Me.Απάντηση_4γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4γLabel2.Location = New System.Drawing.Point(138, 1685)
        Me.Απάντηση_4γLabel2.Name = "Απάντηση_4γLabel2"
        Me.Απάντηση_4γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4γLabel2.TabIndex = 126
        '
        'Απάντηση_4δLabel2
        '
        Me.Απάντηση_4δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4δ", True))
        Me.Απάντηση_4δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4δLabel2.Location = New System.Drawing.Point(138, 1740)
        Me.Απάντηση_4δLabel2.Name = "Απάντηση_4δLabel2"
        Me.Απάντηση_4δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4δLabel2.TabIndex = 127
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(1010, 145)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 13)
        Me.ΕνότηταLabel1.TabIndex = 127
        Me.ΕνότηταLabel1.Text = "Ενότητα:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΕνότηταLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1071, 145)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel3.TabIndex = 128
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(1010, 176)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(49, 13)
        Me.ΟμάδαLabel1.TabIndex = 128
        Me.ΟμάδαLabel1.Text = "Ομάδα:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΟμάδαLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1071, 176)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel3.TabIndex = 129
        '
        'Απάντηση_1εLabel1
        '
        Me.Απάντηση_1εLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1εLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1ε", True))
        Me.Απάντηση_1εLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1εLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1εLabel1.Location = New System.Drawing.Point(140, 600)
        Me.Απάντηση_1εLabel1.Name = "Απάντηση_1εLabel1"
        Me.Απάντηση_1εLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1εLabel1.TabIndex = 130
        '
        'Έλεγχος_1εCheckBox
        '
        Me.Έλεγχος_1εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1ε", True))
        Me.Έλεγχος_1εCheckBox.Location = New System.Drawing.Point(509, 603)
        Me.Έλεγχος_1εCheckBox.Name = "Έλεγχος_1εCheckBox"
        Me.Έλεγχος_1εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1εCheckBox.TabIndex = 131
        Me.Έλεγχος_1εCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2εLabel1
        '
        Me.Απάντηση_2εLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2εLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2ε", True))
        Me.Απάντηση_2εLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2εLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2εLabel1.Location = New System.Drawing.Point(138, 1003)
        Me.Απάντηση_2εLabel1.Name = "Απάντηση_2εLabel1"
        Me.Απάντηση_2εLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2εLabel1.TabIndex = 132
        '
        'Έλεγχος_2εCheckBox
        '
        Me.Έλεγχος_2εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2ε", True))
        Me.Έλεγχος_2εCheckBox.Location = New System.Drawing.Point(512, 1009)
        Me.Έλεγχος_2εCheckBox.Name = "Έλεγχος_2εCheckBox"
        Me.Έλεγχος_2εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2εCheckBox.TabIndex = 133
        Me.Έλεγχος_2εCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3εLabel1
        '
        Me.Απάντηση_3εLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3εLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3ε", True))
        Me.Απάντηση_3εLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3εLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3εLabel1.Location = New System.Drawing.Point(138, 1396)
        Me.Απάντηση_3εLabel1.Name = "Απάντηση_3εLabel1"
        Me.Απάντηση_3εLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3εLabel1.TabIndex = 134
        '
        'Έλεγχος_3εCheckBox
        '
        Me.Έλεγχος_3εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3ε", True))
        Me.Έλεγχος_3εCheckBox.Location = New System.Drawing.Point(507, 1396)
        Me.Έλεγχος_3εCheckBox.Name = "Έλεγχος_3εCheckBox"
        Me.Έλεγχος_3εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3εCheckBox.TabIndex = 135
        Me.Έλεγχος_3εCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4εLabel1
        '
        Me.Απάντηση_4εLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4εLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4ε", True))
        Me.Απάντηση_4εLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4εLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4εLabel1.Location = New System.Drawing.Point(138, 1796)
        Me.Απάντηση_4εLabel1.Name = "Απάντηση_4εLabel1"
        Me.Απάντηση_4εLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4εLabel1.TabIndex = 136
        '
        'Έλεγχος_4εCheckBox
        '
        Me.Έλεγχος_4εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4ε", True))
        Me.Έλεγχος_4εCheckBox.Location = New System.Drawing.Point(512, 1798)
        Me.Έλεγχος_4εCheckBox.Name = "Έλεγχος_4εCheckBox"
        Me.Έλεγχος_4εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4εCheckBox.TabIndex = 137
        Me.Έλεγχος_4εCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_5Label1
        '
        Me.Ερώτηση_5Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_5Label1.Location = New System.Drawing.Point(138, 1871)
        Me.Ερώτηση_5Label1.Name = "Ερώτηση_5Label1"
        Me.Ερώτηση_5Label1.Size = New System.Drawing.Size(1112, 61)
        Me.Ερώτηση_5Label1.TabIndex = 138
        '
        'Απάντηση_5αLabel1
        '
        Me.Απάντηση_5αLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5αLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5α", True))
        Me.Απάντηση_5αLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5αLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5αLabel1.Location = New System.Drawing.Point(138, 1949)
        Me.Απάντηση_5αLabel1.Name = "Απάντηση_5αLabel1"
        Me.Απάντηση_5αLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_5αLabel1.TabIndex = 139
        '
        'Απάντηση_5βLabel1
        '
        Me.Απάντηση_5βLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5βLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5β", True))
        Me.Απάντηση_5βLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5βLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5βLabel1.Location = New System.Drawing.Point(138, 2004)
        Me.Απάντηση_5βLabel1.Name = "Απάντηση_5βLabel1"
        Me.Απάντηση_5βLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_5βLabel1.TabIndex = 140
        '
        'Απάντηση_5γLabel1
        '
        Me.Απάντηση_5γLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5γLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5γ", True))
        Me.Απάντηση_5γLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5γLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5γLabel1.Location = New System.Drawing.Point(138, 2059)
        Me.Απάντηση_5γLabel1.Name = "Απάντηση_5γLabel1"
        Me.Απάντηση_5γLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_5γLabel1.TabIndex = 141
        '
        'Απάντηση_5δLabel1
        '
        Me.Απάντηση_5δLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5δLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5δ", True))
        Me.Απάντηση_5δLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5δLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5δLabel1.Location = New System.Drawing.Point(138, 2114)
        Me.Απάντηση_5δLabel1.Name = "Απάντηση_5δLabel1"
        Me.Απάντηση_5δLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_5δLabel1.TabIndex = 142
        '
        'Απάντηση_5εLabel1
        '
        Me.Απάντηση_5εLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5εLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5ε", True))
        Me.Απάντηση_5εLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5εLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5εLabel1.Location = New System.Drawing.Point(138, 2169)
        Me.Απάντηση_5εLabel1.Name = "Απάντηση_5εLabel1"
        Me.Απάντηση_5εLabel1.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_5εLabel1.TabIndex = 143
        '
        'Έλεγχος_5αCheckBox
        '
        Me.Έλεγχος_5αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5α", True))
        Me.Έλεγχος_5αCheckBox.Location = New System.Drawing.Point(512, 1955)
        Me.Έλεγχος_5αCheckBox.Name = "Έλεγχος_5αCheckBox"
        Me.Έλεγχος_5αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5αCheckBox.TabIndex = 144
        Me.Έλεγχος_5αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_5β_CheckBox
        '
        Me.Έλεγχος_5β_CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5β_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5β ", True))
        Me.Έλεγχος_5β_CheckBox.Location = New System.Drawing.Point(512, 2008)
        Me.Έλεγχος_5β_CheckBox.Name = "Έλεγχος_5β_CheckBox"
        Me.Έλεγχος_5β_CheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5β_CheckBox.TabIndex = 145
        Me.Έλεγχος_5β_CheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_5γCheckBox
        '
        Me.Έλεγχος_5γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5γ", True))
        Me.Έλεγχος_5γCheckBox.Location = New System.Drawing.Point(512, 2065)
        Me.Έλεγχος_5γCheckBox.Name = "Έλεγχος_5γCheckBox"
        Me.Έλεγχος_5γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5γCheckBox.TabIndex = 146
        Me.Έλεγχος_5γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_5δCheckBox
        '
        Me.Έλεγχος_5δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5δ", True))
        Me.Έλεγχος_5δCheckBox.Location = New System.Drawing.Point(512, 2118)
        Me.Έλεγχος_5δCheckBox.Name = "Έλεγχος_5δCheckBox"
        Me.Έλεγχος_5δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5δCheckBox.TabIndex = 147
        Me.Έλεγχος_5δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_5εCheckBox
        '
        Me.Έλεγχος_5εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5ε", True))
        Me.Έλεγχος_5εCheckBox.Location = New System.Drawing.Point(512, 2171)
        Me.Έλεγχος_5εCheckBox.Name = "Έλεγχος_5εCheckBox"
        Me.Έλεγχος_5εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5εCheckBox.TabIndex = 148
        Me.Έλεγχος_5εCheckBox.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.RadioButton25)
        Me.GroupBox6.Controls.Add(Me.RadioButton24)
        Me.GroupBox6.Controls.Add(Me.RadioButton23)
        Me.GroupBox6.Controls.Add(Me.RadioButton22)
        Me.GroupBox6.Controls.Add(Me.RadioButton21)
        Me.GroupBox6.Location = New System.Drawing.Point(455, 1935)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(37, 275)
        Me.GroupBox6.TabIndex = 149
        Me.GroupBox6.TabStop = False
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(14, 241)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton25.TabIndex = 4
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(14, 188)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton24.TabIndex = 3
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(14, 135)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton23.TabIndex = 2
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(14, 78)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton22.TabIndex = 1
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(14, 25)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton21.TabIndex = 0
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Έλεγχος_5εCheckBox)
        Me.Controls.Add(Me.Έλεγχος_5δCheckBox)
        Me.Controls.Add(Me.Έλεγχος_5γCheckBox)
        Me.Controls.Add(Me.Έλεγχος_5β_CheckBox)
        Me.Controls.Add(Me.Έλεγχος_5αCheckBox)
        Me.Controls.Add(Απάντηση_5εLabel)
        Me.Controls.Add(Me.Απάντηση_5εLabel1)
        Me.Controls.Add(Απάντηση_5δLabel)
        Me.Controls.Add(Me.Απάντηση_5δLabel1)
        Me.Controls.Add(Απάντηση_5γLabel)
        Me.Controls.Add(Me.Απάντηση_5γLabel1)
        Me.Controls.Add(Απάντηση_5βLabel)
        Me.Controls.Add(Me.Απάντηση_5βLabel1)
        Me.Controls.Add(Απάντηση_5αLabel)
        Me.Controls.Add(Me.Απάντηση_5αLabel1)
        Me.Controls.Add(Ερώτηση_5Label)
        Me.Controls.Add(Me.Ερώτηση_5Label1)
        Me.Controls.Add(Me.Έλεγχος_4εCheckBox)
        Me.Controls.Add(Απάντηση_4εLabel)
        Me.Controls.Add(Me.Απάντηση_4εLabel1)
        Me.Controls.Add(Me.Έλεγχος_3εCheckBox)
        Me.Controls.Add(Απάντηση_3εLabel)
        Me.Controls.Add(Me.Απάντηση_3εLabel1)
        Me.Controls.Add(Me.Έλεγχος_2εCheckBox)
        Me.Controls.Add(Απάντηση_2εLabel)
        Me.Controls.Add(Me.Απάντηση_2εLabel1)
        Me.Controls.Add(Me.Έλεγχος_1εCheckBox)
        Me.Controls.Add(Απάντηση_1εLabel)
        Me.Controls.Add(Me.Απάντηση_1εLabel1)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Me.ΟμάδαLabel3)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(Me.ΕνότηταLabel3)
        Me.Controls.Add(Me.Απάντηση_4δLabel2)
        Me.Controls.Add(Me.Απάντηση_4γLabel2)
        Me.Controls.Add(Me.Απάντηση_4βLabel2)
        Me.Controls.Add(Me.Απάντηση_4αLabel2)
        Me.Controls.Add(Me.Απάντηση_3δLabel2)
        Me.Controls.Add(Me.Απάντηση_3γLabel2)
        Me.Controls.Add(Me.Απάντηση_3βLabel2)
        Me.Controls.Add(Me.Απάντηση_3αLabel2)
        Me.Controls.Add(Me.Απάντηση_2δLabel2)
        Me.Controls.Add(Me.Απάντηση_2γLabel2)
        Me.Controls.Add(Me.Απάντηση_2βLabel2)
        Me.Controls.Add(Me.Απάντηση_2αLabel2)
        Me.Controls.Add(Me.Απάντηση_1δLabel2)
        Me.Controls.Add(Me.Απάντηση_1γLabel2)
        Me.Controls.Add(Me.Απάντηση_1βLabel2)
        Me.Controls.Add(Me.Απάντηση_1αLabel2)
        Me.Controls.Add(Me.Ερώτηση_3Label2)
        Me.Controls.Add(Me.Ερώτηση_4Label2)
        Me.Controls.Add(Me.Ερώτηση_2Label2)
        Me.Controls.Add(Me.Ερώτηση_1Label2)
        Me.Controls.Add(Me.ΟμάδαLabel2)
        Me.Controls.Add(Me.ΕνότηταLabel2)
        Me.Controls.Add(Me.Επιλογή_σωστούLabel2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Controls.Add(Κωδικός_μαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(ΕπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(ΗμερομηνίαLabel)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(Επιλογή_σωστούLabel)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Ερώτηση_1Label)
        Me.Controls.Add(Απάντηση_1αLabel)
        Me.Controls.Add(Me.Έλεγχος_1αCheckBox)
        Me.Controls.Add(Απάντηση_1βLabel)
        Me.Controls.Add(Me.Έλεγχος_1βCheckBox)
        Me.Controls.Add(Απάντηση_1γLabel)
        Me.Controls.Add(Me.Έλεγχος_1γCheckBox)
        Me.Controls.Add(Απάντηση_1δLabel)
        Me.Controls.Add(Me.Έλεγχος_1δCheckBox)
        Me.Controls.Add(Ερώτηση_2Label)
        Me.Controls.Add(Απάντηση_2αLabel)
        Me.Controls.Add(Me.Έλεγχος_2αCheckBox)
        Me.Controls.Add(Απάντηση_2βLabel)
        Me.Controls.Add(Me.Έλεγχος_2βCheckBox)
        Me.Controls.Add(Απάντηση_2γLabel)
        Me.Controls.Add(Me.Έλεγχος_2γCheckBox)
        Me.Controls.Add(Απάντηση_2δLabel)
        Me.Controls.Add(Me.Έλεγχος_2δCheckBox)
        Me.Controls.Add(Ερώτηση_3Label)
        Me.Controls.Add(Απάντηση_3αLabel)
        Me.Controls.Add(Me.Έλεγχος_3αCheckBox)
        Me.Controls.Add(Απάντηση_3βLabel)
        Me.Controls.Add(Me.Έλεγχος_3βCheckBox)
        Me.Controls.Add(Απάντηση_3γLabel)
        Me.Controls.Add(Me.Έλεγχος_3γCheckBox)
        Me.Controls.Add(Απάντηση_3δLabel)
        Me.Controls.Add(Me.Έλεγχος_3δCheckBox)
        Me.Controls.Add(Ερώτηση_4Label)
        Me.Controls.Add(Απάντηση_4αLabel)
        Me.Controls.Add(Me.Έλεγχος_4αCheckBox)
        Me.Controls.Add(Απάντηση_4βLabel)
        Me.Controls.Add(Me.Έλεγχος_4βCheckBox)
        Me.Controls.Add(Απάντηση_4γLabel)
        Me.Controls.Add(Me.Έλεγχος_4γCheckBox)
        Me.Controls.Add(Απάντηση_4δLabel)
        Me.Controls.Add(Me.Έλεγχος_4δCheckBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form12"
        Me.Text = "MULTIPLE CHOICE EXAMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕνότηταToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΗμερομηνίαDateTimePicker As System.Windows.Forms.DateTimePicker
End Class
