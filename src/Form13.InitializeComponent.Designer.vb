Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Me.Απάντηση_4αLabel = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label = New System.Windows.Forms.Label()
        Me.Απάντηση_1αLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_1αLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_1βLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_1βLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_1γLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_1γLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_1δLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_1δLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label = New System.Windows.Forms.Label()
        Me.Απάντηση_2αLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_2αLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_2βLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_2βLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_2γLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_2γLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_2δLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_2δLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label = New System.Windows.Forms.Label()
        Me.Απάντηση_3αLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_3αLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_3βLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_3βLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_3γLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_3γLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_3δLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_3δLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label = New System.Windows.Forms.Label()
        Me.Έλεγχος_4αLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_4βLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_4βLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_4γLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_4γLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_4δLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_4δLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_1εLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_1εLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_2εLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_2εLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_3εLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_3εLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_4εLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_4εLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label = New System.Windows.Forms.Label()
        Me.Απάντηση_5αLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_5αLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_5βLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_5β_Label = New System.Windows.Forms.Label()
        Me.Απάντηση_5γLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_5γLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_5δLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_5δLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_5εLabel = New System.Windows.Forms.Label()
        Me.Έλεγχος_5εLabel = New System.Windows.Forms.Label()
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΕνότηταTextBox1 = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox1 = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_1αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_1βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_1γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_1δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_2αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_3αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_4αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Απάντηση_1εTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2εTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3εTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4εTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_5αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_5αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_5βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_5β_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_5γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_5γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_5δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_5δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_5εTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_5εCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Απάντηση_4αLabel
        '
        Me.Απάντηση_4αLabel.AutoSize = True
        Me.Απάντηση_4αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4αLabel.Location = New System.Drawing.Point(57, 1416)
        Me.Απάντηση_4αLabel.Name = "Απάντηση_4αLabel"
        Me.Απάντηση_4αLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_4αLabel.TabIndex = 69
        Me.Απάντηση_4αLabel.Text = "Answer 4A:"
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(34, 131)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel1.TabIndex = 9
        Me.ΕνότηταLabel1.Text = "Course:"
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(34, 157)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel1.TabIndex = 11
        Me.ΟμάδαLabel1.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Me.Ερώτηση_1Label.AutoSize = True
        Me.Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label.Location = New System.Drawing.Point(34, 221)
        Me.Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Me.Ερώτηση_1Label.Size = New System.Drawing.Size(101, 20)
        Me.Ερώτηση_1Label.TabIndex = 13
        Me.Ερώτηση_1Label.Text = "Question 1:"
        '
        'Απάντηση_1αLabel
        '
        Me.Απάντηση_1αLabel.AutoSize = True
        Me.Απάντηση_1αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1αLabel.Location = New System.Drawing.Point(64, 298)
        Me.Απάντηση_1αLabel.Name = "Απάντηση_1αLabel"
        Me.Απάντηση_1αLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_1αLabel.TabIndex = 15
        Me.Απάντηση_1αLabel.Text = "Answer 1A:"
        '
        'Έλεγχος_1αLabel
        '
        Me.Έλεγχος_1αLabel.AutoSize = True
        Me.Έλεγχος_1αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_1αLabel.Location = New System.Drawing.Point(64, 328)
        Me.Έλεγχος_1αLabel.Name = "Έλεγχος_1αLabel"
        Me.Έλεγχος_1αLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_1αLabel.TabIndex = 17
        Me.Έλεγχος_1αLabel.Text = "Control 1A:"
        '
        'Απάντηση_1βLabel
        '
        Me.Απάντηση_1βLabel.AutoSize = True
        Me.Απάντηση_1βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1βLabel.Location = New System.Drawing.Point(64, 354)
        Me.Απάντηση_1βLabel.Name = "Απάντηση_1βLabel"
        Me.Απάντηση_1βLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_1βLabel.TabIndex = 19
        Me.Απάντηση_1βLabel.Text = "Answer 1B:"
        '
        'Έλεγχος_1βLabel
        '
        Me.Έλεγχος_1βLabel.AutoSize = True
        Me.Έλεγχος_1βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_1βLabel.Location = New System.Drawing.Point(64, 384)
        Me.Έλεγχος_1βLabel.Name = "Έλεγχος_1βLabel"
        Me.Έλεγχος_1βLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_1βLabel.TabIndex = 21
        Me.Έλεγχος_1βLabel.Text = "Control 1B:"
        '
        'Απάντηση_1γLabel
        '
        Me.Απάντηση_1γLabel.AutoSize = True
        Me.Απάντηση_1γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1γLabel.Location = New System.Drawing.Point(64, 411)
        Me.Απάντηση_1γLabel.Name = "Απάντηση_1γLabel"
        Me.Απάντηση_1γLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_1γLabel.TabIndex = 23
        Me.Απάντηση_1γLabel.Text = "Answer 1C:"
        '
        'Έλεγχος_1γLabel
        '
        Me.Έλεγχος_1γLabel.AutoSize = True
        Me.Έλεγχος_1γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_1γLabel.Location = New System.Drawing.Point(64, 440)
        Me.Έλεγχος_1γLabel.Name = "Έλεγχος_1γLabel"
        Me.Έλεγχος_1γLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_1γLabel.TabIndex = 25
        Me.Έλεγχος_1γLabel.Text = "Control 1C:"
        '
        'Απάντηση_1δLabel
        '
        Me.Απάντηση_1δLabel.AutoSize = True
        Me.Απάντηση_1δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1δLabel.Location = New System.Drawing.Point(64, 467)
        Me.Απάντηση_1δLabel.Name = "Απάντηση_1δLabel"
        Me.Απάντηση_1δLabel.Size = New System.Drawing.Size(72, 13)
        Me.Απάντηση_1δLabel.TabIndex = 27
        Me.Απάντηση_1δLabel.Text = "Answer 1D:"
        '
        'Έλεγχος_1δLabel
        '
        Me.Έλεγχος_1δLabel.AutoSize = True
        Me.Έλεγχος_1δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_1δLabel.Location = New System.Drawing.Point(64, 496)
        Me.Έλεγχος_1δLabel.Name = "Έλεγχος_1δLabel"
        Me.Έλεγχος_1δLabel.Size = New System.Drawing.Size(71, 13)
        Me.Έλεγχος_1δLabel.TabIndex = 29
        Me.Έλεγχος_1δLabel.Text = "Control 1D:"
        '
        'Ερώτηση_2Label
        '
        Me.Ερώτηση_2Label.AutoSize = True
        Me.Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label.Location = New System.Drawing.Point(36, 599)
        Me.Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Me.Ερώτηση_2Label.Size = New System.Drawing.Size(101, 20)
        Me.Ερώτηση_2Label.TabIndex = 31
        Me.Ερώτηση_2Label.Text = "Question 2:"
        '
        'Απάντηση_2αLabel
        '
        Me.Απάντηση_2αLabel.AutoSize = True
        Me.Απάντηση_2αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2αLabel.Location = New System.Drawing.Point(64, 671)
        Me.Απάντηση_2αLabel.Name = "Απάντηση_2αLabel"
        Me.Απάντηση_2αLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_2αLabel.TabIndex = 33
        Me.Απάντηση_2αLabel.Text = "Answer 2A:"
        '
        'Έλεγχος_2αLabel
        '
        Me.Έλεγχος_2αLabel.AutoSize = True
        Me.Έλεγχος_2αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_2αLabel.Location = New System.Drawing.Point(64, 704)
        Me.Έλεγχος_2αLabel.Name = "Έλεγχος_2αLabel"
        Me.Έλεγχος_2αLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_2αLabel.TabIndex = 35
        Me.Έλεγχος_2αLabel.Text = "Control 2A:"
        '
        'Απάντηση_2βLabel
        '
        Me.Απάντηση_2βLabel.AutoSize = True
        Me.Απάντηση_2βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2βLabel.Location = New System.Drawing.Point(64, 727)
        Me.Απάντηση_2βLabel.Name = "Απάντηση_2βLabel"
        Me.Απάντηση_2βLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_2βLabel.TabIndex = 37
        Me.Απάντηση_2βLabel.Text = "Answer 2B:"
        '
        'Έλεγχος_2βLabel
        '
        Me.Έλεγχος_2βLabel.AutoSize = True
        Me.Έλεγχος_2βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_2βLabel.Location = New System.Drawing.Point(64, 757)
        Me.Έλεγχος_2βLabel.Name = "Έλεγχος_2βLabel"
        Me.Έλεγχος_2βLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_2βLabel.TabIndex = 39
        Me.Έλεγχος_2βLabel.Text = "Control 2B:"
        '
        'Απάντηση_2γLabel
        '
        Me.Απάντηση_2γLabel.AutoSize = True
        Me.Απάντηση_2γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2γLabel.Location = New System.Drawing.Point(64, 782)
        Me.Απάντηση_2γLabel.Name = "Απάντηση_2γLabel"
        Me.Απάντηση_2γLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_2γLabel.TabIndex = 41
        Me.Απάντηση_2γLabel.Text = "Answer 2C:"
        '
        'Έλεγχος_2γLabel
        '
        Me.Έλεγχος_2γLabel.AutoSize = True
        Me.Έλεγχος_2γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_2γLabel.Location = New System.Drawing.Point(64, 813)
        Me.Έλεγχος_2γLabel.Name = "Έλεγχος_2γLabel"
        Me.Έλεγχος_2γLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_2γLabel.TabIndex = 43
        Me.Έλεγχος_2γLabel.Text = "Control 2C:"
        '
        'Απάντηση_2δLabel
        '
        Me.Απάντηση_2δLabel.AutoSize = True
        Me.Απάντηση_2δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2δLabel.Location = New System.Drawing.Point(64, 838)
        Me.Απάντηση_2δLabel.Name = "Απάντηση_2δLabel"
        Me.Απάντηση_2δLabel.Size = New System.Drawing.Size(72, 13)
        Me.Απάντηση_2δLabel.TabIndex = 45
        Me.Απάντηση_2δLabel.Text = "Answer 2D:"
        '
        'Έλεγχος_2δLabel
        '
        Me.Έλεγχος_2δLabel.AutoSize = True
        Me.Έλεγχος_2δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_2δLabel.Location = New System.Drawing.Point(65, 869)
        Me.Έλεγχος_2δLabel.Name = "Έλεγχος_2δLabel"
        Me.Έλεγχος_2δLabel.Size = New System.Drawing.Size(71, 13)
        Me.Έλεγχος_2δLabel.TabIndex = 47
        Me.Έλεγχος_2δLabel.Text = "Control 2D:"
        '
        'Ερώτηση_3Label
        '
        Me.Ερώτηση_3Label.AutoSize = True
        Me.Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label.Location = New System.Drawing.Point(28, 966)
        Me.Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Me.Ερώτηση_3Label.Size = New System.Drawing.Size(101, 20)
        Me.Ερώτηση_3Label.TabIndex = 49
        Me.Ερώτηση_3Label.Text = "Question 3:"
        '
        'Απάντηση_3αLabel
        '
        Me.Απάντηση_3αLabel.AutoSize = True
        Me.Απάντηση_3αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3αLabel.Location = New System.Drawing.Point(58, 1044)
        Me.Απάντηση_3αLabel.Name = "Απάντηση_3αLabel"
        Me.Απάντηση_3αLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_3αLabel.TabIndex = 51
        Me.Απάντηση_3αLabel.Text = "Answer 3A:"
        '
        'Έλεγχος_3αLabel
        '
        Me.Έλεγχος_3αLabel.AutoSize = True
        Me.Έλεγχος_3αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_3αLabel.Location = New System.Drawing.Point(58, 1075)
        Me.Έλεγχος_3αLabel.Name = "Έλεγχος_3αLabel"
        Me.Έλεγχος_3αLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_3αLabel.TabIndex = 53
        Me.Έλεγχος_3αLabel.Text = "Control 3A:"
        '
        'Απάντηση_3βLabel
        '
        Me.Απάντηση_3βLabel.AutoSize = True
        Me.Απάντηση_3βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3βLabel.Location = New System.Drawing.Point(58, 1101)
        Me.Απάντηση_3βLabel.Name = "Απάντηση_3βLabel"
        Me.Απάντηση_3βLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_3βLabel.TabIndex = 55
        Me.Απάντηση_3βLabel.Text = "Answer 3B:"
        '
        'Έλεγχος_3βLabel
        '
        Me.Έλεγχος_3βLabel.AutoSize = True
        Me.Έλεγχος_3βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_3βLabel.Location = New System.Drawing.Point(58, 1131)
        Me.Έλεγχος_3βLabel.Name = "Έλεγχος_3βLabel"
        Me.Έλεγχος_3βLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_3βLabel.TabIndex = 57
        Me.Έλεγχος_3βLabel.Text = "Control 3B:"
        '
        'Απάντηση_3γLabel
        '
        Me.Απάντηση_3γLabel.AutoSize = True
        Me.Απάντηση_3γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3γLabel.Location = New System.Drawing.Point(58, 1157)
        Me.Απάντηση_3γLabel.Name = "Απάντηση_3γLabel"
        Me.Απάντηση_3γLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_3γLabel.TabIndex = 59
        Me.Απάντηση_3γLabel.Text = "Answer 3C:"
        '
        'Έλεγχος_3γLabel
        '
        Me.Έλεγχος_3γLabel.AutoSize = True
        Me.Έλεγχος_3γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_3γLabel.Location = New System.Drawing.Point(58, 1188)
        Me.Έλεγχος_3γLabel.Name = "Έλεγχος_3γLabel"
        Me.Έλεγχος_3γLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_3γLabel.TabIndex = 61
        Me.Έλεγχος_3γLabel.Text = "Control 3C:"
        '
        'Απάντηση_3δLabel
        '
        Me.Απάντηση_3δLabel.AutoSize = True
        Me.Απάντηση_3δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3δLabel.Location = New System.Drawing.Point(58, 1213)
        Me.Απάντηση_3δLabel.Name = "Απάντηση_3δLabel"
        Me.Απάντηση_3δLabel.Size = New System.Drawing.Size(72, 13)
        Me.Απάντηση_3δLabel.TabIndex = 63
        Me.Απάντηση_3δLabel.Text = "Answer 3D:"
        '
        'Έλεγχος_3δLabel
        '
        Me.Έλεγχος_3δLabel.AutoSize = True
        Me.Έλεγχος_3δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_3δLabel.Location = New System.Drawing.Point(58, 1243)
        Me.Έλεγχος_3δLabel.Name = "Έλεγχος_3δLabel"
        Me.Έλεγχος_3δLabel.Size = New System.Drawing.Size(71, 13)
        Me.Έλεγχος_3δLabel.TabIndex = 65
        Me.Έλεγχος_3δLabel.Text = "Control 3D:"
        '
        'Ερώτηση_4Label
        '
        Me.Ερώτηση_4Label.AutoSize = True
        Me.Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label.Location = New System.Drawing.Point(27, 1336)
        Me.Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Me.Ερώτηση_4Label.Size = New System.Drawing.Size(101, 20)
        Me.Ερώτηση_4Label.TabIndex = 67
        Me.Ερώτηση_4Label.Text = "Question 4:"
        '
        'Έλεγχος_4αLabel
        '
        Me.Έλεγχος_4αLabel.AutoSize = True
        Me.Έλεγχος_4αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_4αLabel.Location = New System.Drawing.Point(57, 1444)
        Me.Έλεγχος_4αLabel.Name = "Έλεγχος_4αLabel"
        Me.Έλεγχος_4αLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_4αLabel.TabIndex = 71
        Me.Έλεγχος_4αLabel.Text = "Control 4A:"
        '
        'Απάντηση_4βLabel
        '
        Me.Απάντηση_4βLabel.AutoSize = True
        Me.Απάντηση_4βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4βLabel.Location = New System.Drawing.Point(57, 1473)
        Me.Απάντηση_4βLabel.Name = "Απάντηση_4βLabel"
        Me.Απάντηση_4βLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_4βLabel.TabIndex = 73
        Me.Απάντηση_4βLabel.Text = "Answer 4B:"
        '
        'Έλεγχος_4βLabel
        '
        Me.Έλεγχος_4βLabel.AutoSize = True
        Me.Έλεγχος_4βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_4βLabel.Location = New System.Drawing.Point(57, 1504)
        Me.Έλεγχος_4βLabel.Name = "Έλεγχος_4βLabel"
        Me.Έλεγχος_4βLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_4βLabel.TabIndex = 75
        Me.Έλεγχος_4βLabel.Text = "Control 4B:"
        '
        'Απάντηση_4γLabel
        '
        Me.Απάντηση_4γLabel.AutoSize = True
        Me.Απάντηση_4γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4γLabel.Location = New System.Drawing.Point(57, 1529)
        Me.Απάντηση_4γLabel.Name = "Απάντηση_4γLabel"
        Me.Απάντηση_4γLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_4γLabel.TabIndex = 77
        Me.Απάντηση_4γLabel.Text = "Answer 4C:"
        '
        'Έλεγχος_4γLabel
        '
        Me.Έλεγχος_4γLabel.AutoSize = True
        Me.Έλεγχος_4γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_4γLabel.Location = New System.Drawing.Point(57, 1560)
        Me.Έλεγχος_4γLabel.Name = "Έλεγχος_4γLabel"
        Me.Έλεγχος_4γLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_4γLabel.TabIndex = 79
        Me.Έλεγχος_4γLabel.Text = "Control 4C:"
        '
        'Απάντηση_4δLabel
        '
        Me.Απάντηση_4δLabel.AutoSize = True
        Me.Απάντηση_4δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4δLabel.Location = New System.Drawing.Point(57, 1585)
        Me.Απάντηση_4δLabel.Name = "Απάντηση_4δLabel"
        Me.Απάντηση_4δLabel.Size = New System.Drawing.Size(72, 13)
        Me.Απάντηση_4δLabel.TabIndex = 81
        Me.Απάντηση_4δLabel.Text = "Answer 4D:"
        '
        'Έλεγχος_4δLabel
        '
        Me.Έλεγχος_4δLabel.AutoSize = True
        Me.Έλεγχος_4δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_4δLabel.Location = New System.Drawing.Point(57, 1617)
        Me.Έλεγχος_4δLabel.Name = "Έλεγχος_4δLabel"
        Me.Έλεγχος_4δLabel.Size = New System.Drawing.Size(71, 13)
        Me.Έλεγχος_4δLabel.TabIndex = 83
        Me.Έλεγχος_4δLabel.Text = "Control 4D:"
        '
        'Απάντηση_1εLabel
        '
        Me.Απάντηση_1εLabel.AutoSize = True
        Me.Απάντηση_1εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1εLabel.Location = New System.Drawing.Point(66, 526)
        Me.Απάντηση_1εLabel.Name = "Απάντηση_1εLabel"
        Me.Απάντηση_1εLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_1εLabel.TabIndex = 89
        Me.Απάντηση_1εLabel.Text = "Answer 1E:"
        '
        'Έλεγχος_1εLabel
        '
        Me.Έλεγχος_1εLabel.AutoSize = True
        Me.Έλεγχος_1εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_1εLabel.Location = New System.Drawing.Point(65, 557)
        Me.Έλεγχος_1εLabel.Name = "Έλεγχος_1εLabel"
        Me.Έλεγχος_1εLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_1εLabel.TabIndex = 90
        Me.Έλεγχος_1εLabel.Text = "Control 1E:"
        '
        'Απάντηση_2εLabel
        '
        Me.Απάντηση_2εLabel.AutoSize = True
        Me.Απάντηση_2εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2εLabel.Location = New System.Drawing.Point(64, 893)
        Me.Απάντηση_2εLabel.Name = "Απάντηση_2εLabel"
        Me.Απάντηση_2εLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_2εLabel.TabIndex = 91
        Me.Απάντηση_2εLabel.Text = "Answer 2E:"
        '
        'Έλεγχος_2εLabel
        '
        Me.Έλεγχος_2εLabel.AutoSize = True
        Me.Έλεγχος_2εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_2εLabel.Location = New System.Drawing.Point(64, 926)
        Me.Έλεγχος_2εLabel.Name = "Έλεγχος_2εLabel"
        Me.Έλεγχος_2εLabel.Size = New System.Drawing.Size(66, 13)
        Me.Έλεγχος_2εLabel.TabIndex = 92
        Me.Έλεγχος_2εLabel.Text = "Control2E:"
        '
        'Απάντηση_3εLabel
        '
        Me.Απάντηση_3εLabel.AutoSize = True
        Me.Απάντηση_3εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3εLabel.Location = New System.Drawing.Point(58, 1268)
        Me.Απάντηση_3εLabel.Name = "Απάντηση_3εLabel"
        Me.Απάντηση_3εLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_3εLabel.TabIndex = 93
        Me.Απάντηση_3εLabel.Text = "Answer 3E:"
        '
        'Έλεγχος_3εLabel
        '
        Me.Έλεγχος_3εLabel.AutoSize = True
        Me.Έλεγχος_3εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_3εLabel.Location = New System.Drawing.Point(58, 1301)
        Me.Έλεγχος_3εLabel.Name = "Έλεγχος_3εLabel"
        Me.Έλεγχος_3εLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_3εLabel.TabIndex = 94
        Me.Έλεγχος_3εLabel.Text = "Control 3E:"
        '
        'Απάντηση_4εLabel
        '
        Me.Απάντηση_4εLabel.AutoSize = True
        Me.Απάντηση_4εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4εLabel.Location = New System.Drawing.Point(58, 1639)
        Me.Απάντηση_4εLabel.Name = "Απάντηση_4εLabel"
        Me.Απάντηση_4εLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_4εLabel.TabIndex = 95
        Me.Απάντηση_4εLabel.Text = "Answer 4E:"
        '
        'Έλεγχος_4εLabel
        '
        Me.Έλεγχος_4εLabel.AutoSize = True
        Me.Έλεγχος_4εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_4εLabel.Location = New System.Drawing.Point(58, 1670)
        Me.Έλεγχος_4εLabel.Name = "Έλεγχος_4εLabel"
        Me.Έλεγχος_4εLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_4εLabel.TabIndex = 96
        Me.Έλεγχος_4εLabel.Text = "Control 4E:"
        '
        'Ερώτηση_5Label
        '
        Me.Ερώτηση_5Label.AutoSize = True
        Me.Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_5Label.Location = New System.Drawing.Point(28, 1712)
        Me.Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Me.Ερώτηση_5Label.Size = New System.Drawing.Size(101, 20)
        Me.Ερώτηση_5Label.TabIndex = 97
        Me.Ερώτηση_5Label.Text = "Question 5:"
        '
        'Απάντηση_5αLabel
        '
        Me.Απάντηση_5αLabel.AutoSize = True
        Me.Απάντηση_5αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5αLabel.Location = New System.Drawing.Point(56, 1789)
        Me.Απάντηση_5αLabel.Name = "Απάντηση_5αLabel"
        Me.Απάντηση_5αLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_5αLabel.TabIndex = 99
        Me.Απάντηση_5αLabel.Text = "Answer 5A:"
        '
        'Έλεγχος_5αLabel
        '
        Me.Έλεγχος_5αLabel.AutoSize = True
        Me.Έλεγχος_5αLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5αLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_5αLabel.Location = New System.Drawing.Point(56, 1821)
        Me.Έλεγχος_5αLabel.Name = "Έλεγχος_5αLabel"
        Me.Έλεγχος_5αLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_5αLabel.TabIndex = 101
        Me.Έλεγχος_5αLabel.Text = "Control 5A:"
        '
        'Απάντηση_5βLabel
        '
        Me.Απάντηση_5βLabel.AutoSize = True
        Me.Απάντηση_5βLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5βLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5βLabel.Location = New System.Drawing.Point(56, 1849)
        Me.Απάντηση_5βLabel.Name = "Απάντηση_5βLabel"
        Me.Απάντηση_5βLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_5βLabel.TabIndex = 103
        Me.Απάντηση_5βLabel.Text = "Answer 5B:"
        '
        'Έλεγχος_5β_Label
        '
        Me.Έλεγχος_5β_Label.AutoSize = True
        Me.Έλεγχος_5β_Label.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5β_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5β_Label.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_5β_Label.Location = New System.Drawing.Point(56, 1881)
        Me.Έλεγχος_5β_Label.Name = "Έλεγχος_5β_Label"
        Me.Έλεγχος_5β_Label.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_5β_Label.TabIndex = 105
        Me.Έλεγχος_5β_Label.Text = "Control 5B:"
        '
        'Απάντηση_5γLabel
        '
        Me.Απάντηση_5γLabel.AutoSize = True
        Me.Απάντηση_5γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5γLabel.Location = New System.Drawing.Point(56, 1910)
        Me.Απάντηση_5γLabel.Name = "Απάντηση_5γLabel"
        Me.Απάντηση_5γLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_5γLabel.TabIndex = 107
        Me.Απάντηση_5γLabel.Text = "Answer 5C:"
        '
        'Έλεγχος_5γLabel
        '
        Me.Έλεγχος_5γLabel.AutoSize = True
        Me.Έλεγχος_5γLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5γLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_5γLabel.Location = New System.Drawing.Point(56, 1943)
        Me.Έλεγχος_5γLabel.Name = "Έλεγχος_5γLabel"
        Me.Έλεγχος_5γLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_5γLabel.TabIndex = 109
        Me.Έλεγχος_5γLabel.Text = "Control 5C:"
        '
        'Απάντηση_5δLabel
        '
        Me.Απάντηση_5δLabel.AutoSize = True
        Me.Απάντηση_5δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5δLabel.Location = New System.Drawing.Point(56, 1971)
        Me.Απάντηση_5δLabel.Name = "Απάντηση_5δLabel"
        Me.Απάντηση_5δLabel.Size = New System.Drawing.Size(72, 13)
        Me.Απάντηση_5δLabel.TabIndex = 111
        Me.Απάντηση_5δLabel.Text = "Answer 5D:"
        '
        'Έλεγχος_5δLabel
        '
        Me.Έλεγχος_5δLabel.AutoSize = True
        Me.Έλεγχος_5δLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5δLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_5δLabel.Location = New System.Drawing.Point(56, 2008)
        Me.Έλεγχος_5δLabel.Name = "Έλεγχος_5δLabel"
        Me.Έλεγχος_5δLabel.Size = New System.Drawing.Size(71, 13)
        Me.Έλεγχος_5δLabel.TabIndex = 113
        Me.Έλεγχος_5δLabel.Text = "Control 5D:"
        '
        'Απάντηση_5εLabel
        '
        Me.Απάντηση_5εLabel.AutoSize = True
        Me.Απάντηση_5εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_5εLabel.Location = New System.Drawing.Point(56, 2034)
        Me.Απάντηση_5εLabel.Name = "Απάντηση_5εLabel"
        Me.Απάντηση_5εLabel.Size = New System.Drawing.Size(71, 13)
        Me.Απάντηση_5εLabel.TabIndex = 115
        Me.Απάντηση_5εLabel.Text = "Answer 5E:"
        '
        'Έλεγχος_5εLabel
        '
        Me.Έλεγχος_5εLabel.AutoSize = True
        Me.Έλεγχος_5εLabel.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5εLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5εLabel.ForeColor = System.Drawing.Color.Maroon
        Me.Έλεγχος_5εLabel.Location = New System.Drawing.Point(56, 2069)
        Me.Έλεγχος_5εLabel.Name = "Έλεγχος_5εLabel"
        Me.Έλεγχος_5εLabel.Size = New System.Drawing.Size(70, 13)
        Me.Έλεγχος_5εLabel.TabIndex = 117
        Me.Έλεγχος_5εLabel.Text = "Control 5E:"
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_επιλογής_του_σωστούBindingNavigator
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.BindingSource = Me.Ασκήσεις_επιλογής_του_σωστούBindingSource
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem})
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Name = "Ασκήσεις_επιλογής_του_σωστούBindingNavigator"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Size = New System.Drawing.Size(1333, 25)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.TabIndex = 0
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Name = "Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΕνότηταTextBox1
        '
        Me.ΕνότηταTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταTextBox1.Location = New System.Drawing.Point(147, 127)
        Me.ΕνότηταTextBox1.Name = "ΕνότηταTextBox1"
        Me.ΕνότηταTextBox1.Size = New System.Drawing.Size(104, 22)
        Me.ΕνότηταTextBox1.TabIndex = 10
        '
        'ΟμάδαTextBox1
        '
        Me.ΟμάδαTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαTextBox1.Location = New System.Drawing.Point(147, 153)
        Me.ΟμάδαTextBox1.Name = "ΟμάδαTextBox1"
        Me.ΟμάδαTextBox1.Size = New System.Drawing.Size(104, 22)
        Me.ΟμάδαTextBox1.TabIndex = 12
        '
        'Ερώτηση_1TextBox
        '
        Me.Ερώτηση_1TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1TextBox.Location = New System.Drawing.Point(147, 218)
        Me.Ερώτηση_1TextBox.Multiline = True
        Me.Ερώτηση_1TextBox.Name = "Ερώτηση_1TextBox"
        Me.Ερώτηση_1TextBox.Size = New System.Drawing.Size(1129, 61)
        Me.Ερώτηση_1TextBox.TabIndex = 14
        '
        'Απάντηση_1αTextBox
        '
        Me.Απάντηση_1αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1α", True))
        Me.Απάντηση_1αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1αTextBox.Location = New System.Drawing.Point(147, 294)
        Me.Απάντηση_1αTextBox.Multiline = True
        Me.Απάντηση_1αTextBox.Name = "Απάντηση_1αTextBox"
        Me.Απάντηση_1αTextBox.Size = New System.Drawing.Size(298, 30)
        Me.Απάντηση_1αTextBox.TabIndex = 16
        '
        'Έλεγχος_1αCheckBox
        '
        Me.Έλεγχος_1αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1α", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_1αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1αCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1αCheckBox.Location = New System.Drawing.Point(147, 323)
        Me.Έλεγχος_1αCheckBox.Name = "Έλεγχος_1αCheckBox"
        Me.Έλεγχος_1αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1αCheckBox.TabIndex = 18
        Me.Έλεγχος_1αCheckBox.Text = "Check If True"
        Me.Έλεγχος_1αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_1βTextBox
        '
        Me.Απάντηση_1βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1β", True))
        Me.Απάντηση_1βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1βTextBox.Location = New System.Drawing.Point(147, 350)
        Me.Απάντηση_1βTextBox.Multiline = True
        Me.Απάντηση_1βTextBox.Name = "Απάντηση_1βTextBox"
        Me.Απάντηση_1βTextBox.Size = New System.Drawing.Size(298, 30)
        Me.Απάντηση_1βTextBox.TabIndex = 20
        '
        'Έλεγχος_1βCheckBox
        '
        Me.Έλεγχος_1βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1β", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_1βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1βCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1βCheckBox.Location = New System.Drawing.Point(147, 379)
        Me.Έλεγχος_1βCheckBox.Name = "Έλεγχος_1βCheckBox"
        Me.Έλεγχος_1βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1βCheckBox.TabIndex = 22
        Me.Έλεγχος_1βCheckBox.Text = "Check If True"
        Me.Έλεγχος_1βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_1γTextBox
        '
        Me.Απάντηση_1γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1γ", True))
        Me.Απάντηση_1γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1γTextBox.Location = New System.Drawing.Point(147, 406)
        Me.Απάντηση_1γTextBox.Multiline = True
        Me.Απάντηση_1γTextBox.Name = "Απάντηση_1γTextBox"
        Me.Απάντηση_1γTextBox.Size = New System.Drawing.Size(298, 30)
        Me.Απάντηση_1γTextBox.TabIndex = 24
        '
        'Έλεγχος_1γCheckBox
        '
        Me.Έλεγχος_1γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1γ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_1γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1γCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1γCheckBox.Location = New System.Drawing.Point(147, 435)
        Me.Έλεγχος_1γCheckBox.Name = "Έλεγχος_1γCheckBox"
        Me.Έλεγχος_1γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1γCheckBox.TabIndex = 26
        Me.Έλεγχος_1γCheckBox.Text = "Check If True"
        Me.Έλεγχος_1γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_1δTextBox
        '
        Me.Απάντηση_1δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1δ", True))
        Me.Απάντηση_1δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1δTextBox.Location = New System.Drawing.Point(147, 462)
        Me.Απάντηση_1δTextBox.Multiline = True
        Me.Απάντηση_1δTextBox.Name = "Απάντηση_1δTextBox"
        Me.Απάντηση_1δTextBox.Size = New System.Drawing.Size(298, 30)
        Me.Απάντηση_1δTextBox.TabIndex = 28
        '
        'Έλεγχος_1δCheckBox
        '
        Me.Έλεγχος_1δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1δ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_1δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1δCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1δCheckBox.Location = New System.Drawing.Point(147, 491)
        Me.Έλεγχος_1δCheckBox.Name = "Έλεγχος_1δCheckBox"
        Me.Έλεγχος_1δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1δCheckBox.TabIndex = 30
        Me.Έλεγχος_1δCheckBox.Text = "Check If True"
        Me.Έλεγχος_1δCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_2TextBox
        '
        Me.Ερώτηση_2TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2TextBox.Location = New System.Drawing.Point(149, 596)
        Me.Ερώτηση_2TextBox.Multiline = True
        Me.Ερώτηση_2TextBox.Name = "Ερώτηση_2TextBox"
        Me.Ερώτηση_2TextBox.Size = New System.Drawing.Size(1127, 61)
        Me.Ερώτηση_2TextBox.TabIndex = 32
        '
        'Απάντηση_2αTextBox
        '
        Me.Απάντηση_2αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2α", True))
        Me.Απάντηση_2αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2αTextBox.Location = New System.Drawing.Point(147, 672)
        Me.Απάντηση_2αTextBox.Multiline = True
        Me.Απάντηση_2αTextBox.Name = "Απάντηση_2αTextBox"
        Me.Απάντηση_2αTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_2αTextBox.TabIndex = 34
        '
        'Έλεγχος_2αCheckBox
        '
        Me.Έλεγχος_2αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2α", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_2αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2αCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_2αCheckBox.Location = New System.Drawing.Point(147, 704)
        Me.Έλεγχος_2αCheckBox.Name = "Έλεγχος_2αCheckBox"
        Me.Έλεγχος_2αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2αCheckBox.TabIndex = 36
        Me.Έλεγχος_2αCheckBox.Text = "Check If True"
        Me.Έλεγχος_2αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2βTextBox
        '
        Me.Απάντηση_2βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2β", True))
        Me.Απάντηση_2βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2βTextBox.Location = New System.Drawing.Point(147, 728)
        Me.Απάντηση_2βTextBox.Multiline = True
        Me.Απάντηση_2βTextBox.Name = "Απάντηση_2βTextBox"
        Me.Απάντηση_2βTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_2βTextBox.TabIndex = 38
        '
        'Έλεγχος_2βCheckBox
        '
        Me.Έλεγχος_2βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2β", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_2βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2βCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_2βCheckBox.Location = New System.Drawing.Point(147, 757)
        Me.Έλεγχος_2βCheckBox.Name = "Έλεγχος_2βCheckBox"
        Me.Έλεγχος_2βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2βCheckBox.TabIndex = 40
        Me.Έλεγχος_2βCheckBox.Text = "Check If True"
        Me.Έλεγχος_2βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2γTextBox
        '
        Me.Απάντηση_2γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2γ", True))
        Me.Απάντηση_2γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2γTextBox.Location = New System.Drawing.Point(147, 784)
        Me.Απάντηση_2γTextBox.Multiline = True
        Me.Απάντηση_2γTextBox.Name = "Απάντηση_2γTextBox"
        Me.Απάντηση_2γTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_2γTextBox.TabIndex = 42
        '
        'Έλεγχος_2γCheckBox
        '
        Me.Έλεγχος_2γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2γ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_2γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2γCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_2γCheckBox.Location = New System.Drawing.Point(147, 813)
        Me.Έλεγχος_2γCheckBox.Name = "Έλεγχος_2γCheckBox"
        Me.Έλεγχος_2γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2γCheckBox.TabIndex = 44
        Me.Έλεγχος_2γCheckBox.Text = "Check If True"
        Me.Έλεγχος_2γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2δTextBox
        '
        Me.Απάντηση_2δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2δ", True))
        Me.Απάντηση_2δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2δTextBox.Location = New System.Drawing.Point(147, 840)
        Me.Απάντηση_2δTextBox.Multiline = True
        Me.Απάντηση_2δTextBox.Name = "Απάντηση_2δTextBox"
        Me.Απάντηση_2δTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_2δTextBox.TabIndex = 46
        '
        'Έλεγχος_2δCheckBox
        '
        Me.Έλεγχος_2δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2δ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_2δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2δCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_2δCheckBox.Location = New System.Drawing.Point(147, 869)
        Me.Έλεγχος_2δCheckBox.Name = "Έλεγχος_2δCheckBox"
        Me.Έλεγχος_2δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2δCheckBox.TabIndex = 48
        Me.Έλεγχος_2δCheckBox.Text = "Check If True"
        Me.Έλεγχος_2δCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_3TextBox
        '
        Me.Ερώτηση_3TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3TextBox.Location = New System.Drawing.Point(141, 963)
        Me.Ερώτηση_3TextBox.Multiline = True
        Me.Ερώτηση_3TextBox.Name = "Ερώτηση_3TextBox"
        Me.Ερώτηση_3TextBox.Size = New System.Drawing.Size(1135, 61)
        Me.Ερώτηση_3TextBox.TabIndex = 50
        '
        'Απάντηση_3αTextBox
        '
        Me.Απάντηση_3αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3α", True))
        Me.Απάντηση_3αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3αTextBox.Location = New System.Drawing.Point(141, 1041)
        Me.Απάντηση_3αTextBox.Multiline = True
        Me.Απάντηση_3αTextBox.Name = "Απάντηση_3αTextBox"
        Me.Απάντηση_3αTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_3αTextBox.TabIndex = 52
        '
        'Έλεγχος_3αCheckBox
        '
        Me.Έλεγχος_3αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3α", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_3αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3αCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3αCheckBox.Location = New System.Drawing.Point(141, 1070)
        Me.Έλεγχος_3αCheckBox.Name = "Έλεγχος_3αCheckBox"
        Me.Έλεγχος_3αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3αCheckBox.TabIndex = 54
        Me.Έλεγχος_3αCheckBox.Text = "Check If True"
        Me.Έλεγχος_3αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3βTextBox
        '
        Me.Απάντηση_3βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3β", True))
        Me.Απάντηση_3βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3βTextBox.Location = New System.Drawing.Point(141, 1097)
        Me.Απάντηση_3βTextBox.Multiline = True
        Me.Απάντηση_3βTextBox.Name = "Απάντηση_3βTextBox"
        Me.Απάντηση_3βTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_3βTextBox.TabIndex = 56
        '
        'Έλεγχος_3βCheckBox
        '
        Me.Έλεγχος_3βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3β", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_3βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3βCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3βCheckBox.Location = New System.Drawing.Point(141, 1126)
        Me.Έλεγχος_3βCheckBox.Name = "Έλεγχος_3βCheckBox"
        Me.Έλεγχος_3βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3βCheckBox.TabIndex = 58
        Me.Έλεγχος_3βCheckBox.Text = "Check If True"
        Me.Έλεγχος_3βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3γTextBox
        '
        Me.Απάντηση_3γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3γ", True))
        Me.Απάντηση_3γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3γTextBox.Location = New System.Drawing.Point(141, 1153)
        Me.Απάντηση_3γTextBox.Multiline = True
        Me.Απάντηση_3γTextBox.Name = "Απάντηση_3γTextBox"
        Me.Απάντηση_3γTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_3γTextBox.TabIndex = 60
        '
        'Έλεγχος_3γCheckBox
        '
        Me.Έλεγχος_3γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3γ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_3γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3γCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3γCheckBox.Location = New System.Drawing.Point(141, 1183)
        Me.Έλεγχος_3γCheckBox.Name = "Έλεγχος_3γCheckBox"
        Me.Έλεγχος_3γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3γCheckBox.TabIndex = 62
        Me.Έλεγχος_3γCheckBox.Text = "Check If True"
        Me.Έλεγχος_3γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3δTextBox
        '
        Me.Απάντηση_3δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3δ", True))
        Me.Απάντηση_3δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3δTextBox.Location = New System.Drawing.Point(141, 1209)
        Me.Απάντηση_3δTextBox.Multiline = True
        Me.Απάντηση_3δTextBox.Name = "Απάντηση_3δTextBox"
        Me.Απάντηση_3δTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_3δTextBox.TabIndex = 64
        '
        'Έλεγχος_3δCheckBox
        '
        Me.Έλεγχος_3δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3δ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_3δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3δCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3δCheckBox.Location = New System.Drawing.Point(141, 1238)
        Me.Έλεγχος_3δCheckBox.Name = "Έλεγχος_3δCheckBox"
        Me.Έλεγχος_3δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3δCheckBox.TabIndex = 66
        Me.Έλεγχος_3δCheckBox.Text = "Check If True"
        Me.Έλεγχος_3δCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_4TextBox
        '
        Me.Ερώτηση_4TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4TextBox.Location = New System.Drawing.Point(141, 1336)
        Me.Ερώτηση_4TextBox.Multiline = True
        Me.Ερώτηση_4TextBox.Name = "Ερώτηση_4TextBox"
        Me.Ερώτηση_4TextBox.Size = New System.Drawing.Size(1135, 61)
        Me.Ερώτηση_4TextBox.TabIndex = 68
        '
        'Απάντηση_4αTextBox
        '
        Me.Απάντηση_4αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4α", True))
        Me.Απάντηση_4αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4αTextBox.Location = New System.Drawing.Point(141, 1413)
        Me.Απάντηση_4αTextBox.Multiline = True
        Me.Απάντηση_4αTextBox.Name = "Απάντηση_4αTextBox"
        Me.Απάντηση_4αTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_4αTextBox.TabIndex = 70
        '
        'Έλεγχος_4αCheckBox
        '
        Me.Έλεγχος_4αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4α", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_4αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4αCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_4αCheckBox.Location = New System.Drawing.Point(141, 1442)
        Me.Έλεγχος_4αCheckBox.Name = "Έλεγχος_4αCheckBox"
        Me.Έλεγχος_4αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4αCheckBox.TabIndex = 72
        Me.Έλεγχος_4αCheckBox.Text = "Check If True"
        Me.Έλεγχος_4αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4βTextBox
        '
        Me.Απάντηση_4βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4β", True))
        Me.Απάντηση_4βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4βTextBox.Location = New System.Drawing.Point(141, 1469)
        Me.Απάντηση_4βTextBox.Multiline = True
        Me.Απάντηση_4βTextBox.Name = "Απάντηση_4βTextBox"
        Me.Απάντηση_4βTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_4βTextBox.TabIndex = 74
        '
        'Έλεγχος_4βCheckBox
        '
        Me.Έλεγχος_4βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4β", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_4βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4βCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_4βCheckBox.Location = New System.Drawing.Point(141, 1499)
        Me.Έλεγχος_4βCheckBox.Name = "Έλεγχος_4βCheckBox"
        Me.Έλεγχος_4βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4βCheckBox.TabIndex = 76
        Me.Έλεγχος_4βCheckBox.Text = "Check If True"
        Me.Έλεγχος_4βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4γTextBox
        '
        Me.Απάντηση_4γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4γ", True))
        Me.Απάντηση_4γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4γTextBox.Location = New System.Drawing.Point(141, 1525)
        Me.Απάντηση_4γTextBox.Multiline = True
        Me.Απάντηση_4γTextBox.Name = "Απάντηση_4γTextBox"
        Me.Απάντηση_4γTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_4γTextBox.TabIndex = 78
        '
        'Έλεγχος_4γCheckBox
        '
        Me.Έλεγχος_4γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4γ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_4γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4γCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_4γCheckBox.Location = New System.Drawing.Point(141, 1555)
        Me.Έλεγχος_4γCheckBox.Name = "Έλεγχος_4γCheckBox"
        Me.Έλεγχος_4γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4γCheckBox.TabIndex = 80
        Me.Έλεγχος_4γCheckBox.Text = "Check If True"
        Me.Έλεγχος_4γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4δTextBox
        '
        Me.Απάντηση_4δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4δ", True))
        Me.Απάντηση_4δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4δTextBox.Location = New System.Drawing.Point(141, 1581)
        Me.Απάντηση_4δTextBox.Multiline = True
        Me.Απάντηση_4δTextBox.Name = "Απάντηση_4δTextBox"
        Me.Απάντηση_4δTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_4δTextBox.TabIndex = 82
        '
        'Έλεγχος_4δCheckBox
        '
        Me.Έλεγχος_4δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4δ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_4δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4δCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_4δCheckBox.Location = New System.Drawing.Point(141, 1612)
        Me.Έλεγχος_4δCheckBox.Name = "Έλεγχος_4δCheckBox"
        Me.Έλεγχος_4δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4δCheckBox.TabIndex = 84
        Me.Έλεγχος_4δCheckBox.Text = "Check If True"
        Me.Έλεγχος_4δCheckBox.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(141, 2114)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "Save New Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(147, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 85
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1040, 2150)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(157, 42)
        Me.Button4.TabIndex = 88
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(921, 127)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(298, 42)
        Me.Button3.TabIndex = 89
        Me.Button3.Text = "Show Data Table"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Απάντηση_1εTextBox
        '
        Me.Απάντηση_1εTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1ε", True))
        Me.Απάντηση_1εTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1εTextBox.Location = New System.Drawing.Point(147, 521)
        Me.Απάντηση_1εTextBox.Multiline = True
        Me.Απάντηση_1εTextBox.Name = "Απάντηση_1εTextBox"
        Me.Απάντηση_1εTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_1εTextBox.TabIndex = 90
        '
        'Έλεγχος_1εCheckBox
        '
        Me.Έλεγχος_1εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1ε", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_1εCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1εCheckBox.Location = New System.Drawing.Point(147, 552)
        Me.Έλεγχος_1εCheckBox.Name = "Έλεγχος_1εCheckBox"
        Me.Έλεγχος_1εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1εCheckBox.TabIndex = 91
        Me.Έλεγχος_1εCheckBox.Text = "Check If True"
        Me.Έλεγχος_1εCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2εTextBox
        '
        Me.Απάντηση_2εTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2ε", True))
        Me.Απάντηση_2εTextBox.Location = New System.Drawing.Point(147, 895)
        Me.Απάντηση_2εTextBox.Multiline = True
        Me.Απάντηση_2εTextBox.Name = "Απάντηση_2εTextBox"
        Me.Απάντηση_2εTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_2εTextBox.TabIndex = 92
        '
        'Έλεγχος_2εCheckBox
        '
        Me.Έλεγχος_2εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2ε", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_2εCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2εCheckBox.Location = New System.Drawing.Point(147, 926)
        Me.Έλεγχος_2εCheckBox.Name = "Έλεγχος_2εCheckBox"
        Me.Έλεγχος_2εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2εCheckBox.TabIndex = 93
        Me.Έλεγχος_2εCheckBox.Text = "Check If True"
        Me.Έλεγχος_2εCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3εTextBox
        '
        Me.Απάντηση_3εTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3ε", True))
        Me.Απάντηση_3εTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3εTextBox.Location = New System.Drawing.Point(141, 1265)
        Me.Απάντηση_3εTextBox.Multiline = True
        Me.Απάντηση_3εTextBox.Name = "Απάντηση_3εTextBox"
        Me.Απάντηση_3εTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_3εTextBox.TabIndex = 94
        '
        'Έλεγχος_3εCheckBox
        '
        Me.Έλεγχος_3εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3ε", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_3εCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3εCheckBox.Location = New System.Drawing.Point(141, 1296)
        Me.Έλεγχος_3εCheckBox.Name = "Έλεγχος_3εCheckBox"
        Me.Έλεγχος_3εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3εCheckBox.TabIndex = 95
        Me.Έλεγχος_3εCheckBox.Text = "Check If True"
        Me.Έλεγχος_3εCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4εTextBox
        '
        Me.Απάντηση_4εTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4ε", True))
        Me.Απάντηση_4εTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4εTextBox.Location = New System.Drawing.Point(141, 1639)
        Me.Απάντηση_4εTextBox.Multiline = True
        Me.Απάντηση_4εTextBox.Name = "Απάντηση_4εTextBox"
        Me.Απάντηση_4εTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_4εTextBox.TabIndex = 96
        '
        'Έλεγχος_4εCheckBox
        '
        Me.Έλεγχος_4εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4ε", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_4εCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4εCheckBox.Location = New System.Drawing.Point(141, 1670)
        Me.Έλεγχος_4εCheckBox.Name = "Έλεγχος_4εCheckBox"
        Me.Έλεγχος_4εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4εCheckBox.TabIndex = 97
        Me.Έλεγχος_4εCheckBox.Text = "Check If True"
        Me.Έλεγχος_4εCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_5TextBox
        '
        Me.Ερώτηση_5TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5TextBox.Location = New System.Drawing.Point(141, 1712)
        Me.Ερώτηση_5TextBox.Multiline = True
        Me.Ερώτηση_5TextBox.Name = "Ερώτηση_5TextBox"
        Me.Ερώτηση_5TextBox.Size = New System.Drawing.Size(1135, 61)
        Me.Ερώτηση_5TextBox.TabIndex = 98
        '
        'Απάντηση_5αTextBox
        '
        Me.Απάντηση_5αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5α", True))
        Me.Απάντηση_5αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5αTextBox.Location = New System.Drawing.Point(141, 1789)
        Me.Απάντηση_5αTextBox.Multiline = True
        Me.Απάντηση_5αTextBox.Name = "Απάντηση_5αTextBox"
        Me.Απάντηση_5αTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_5αTextBox.TabIndex = 100
        '
        'Έλεγχος_5αCheckBox
        '
        Me.Έλεγχος_5αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5α", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_5αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5αCheckBox.Location = New System.Drawing.Point(141, 1819)
        Me.Έλεγχος_5αCheckBox.Name = "Έλεγχος_5αCheckBox"
        Me.Έλεγχος_5αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5αCheckBox.TabIndex = 102
        Me.Έλεγχος_5αCheckBox.Text = "CheckBox1"
        Me.Έλεγχος_5αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_5βTextBox
        '
        Me.Απάντηση_5βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5β", True))
        Me.Απάντηση_5βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5βTextBox.Location = New System.Drawing.Point(141, 1849)
        Me.Απάντηση_5βTextBox.Multiline = True
        Me.Απάντηση_5βTextBox.Name = "Απάντηση_5βTextBox"
        Me.Απάντηση_5βTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_5βTextBox.TabIndex = 104
        '
        'Έλεγχος_5β_CheckBox
        '
        Me.Έλεγχος_5β_CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5β_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5β ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_5β_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5β_CheckBox.Location = New System.Drawing.Point(141, 1879)
        Me.Έλεγχος_5β_CheckBox.Name = "Έλεγχος_5β_CheckBox"
        Me.Έλεγχος_5β_CheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5β_CheckBox.TabIndex = 106
        Me.Έλεγχος_5β_CheckBox.Text = "CheckBox1"
        Me.Έλεγχος_5β_CheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_5γTextBox
        '
        Me.Απάντηση_5γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5γ", True))
        Me.Απάντηση_5γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5γTextBox.Location = New System.Drawing.Point(141, 1910)
        Me.Απάντηση_5γTextBox.Multiline = True
        Me.Απάντηση_5γTextBox.Name = "Απάντηση_5γTextBox"
        Me.Απάντηση_5γTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_5γTextBox.TabIndex = 108
        '
        'Έλεγχος_5γCheckBox
        '
        Me.Έλεγχος_5γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5γ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_5γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5γCheckBox.Location = New System.Drawing.Point(141, 1941)
        Me.Έλεγχος_5γCheckBox.Name = "Έλεγχος_5γCheckBox"
        Me.Έλεγχος_5γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5γCheckBox.TabIndex = 110
        Me.Έλεγχος_5γCheckBox.Text = "CheckBox1"
        Me.Έλεγχος_5γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_5δTextBox
        '
        Me.Απάντηση_5δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5δ", True))
        Me.Απάντηση_5δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5δTextBox.Location = New System.Drawing.Point(141, 1971)
        Me.Απάντηση_5δTextBox.Multiline = True
        Me.Απάντηση_5δTextBox.Name = "Απάντηση_5δTextBox"
        Me.Απάντηση_5δTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_5δTextBox.TabIndex = 112
        '
        'Έλεγχος_5δCheckBox
        '
        Me.Έλεγχος_5δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5δ", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_5δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5δCheckBox.Location = New System.Drawing.Point(141, 2003)
        Me.Έλεγχος_5δCheckBox.Name = "Έλεγχος_5δCheckBox"
        Me.Έλεγχος_5δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5δCheckBox.TabIndex = 114
        Me.Έλεγχος_5δCheckBox.Text = "CheckBox1"
        Me.Έλεγχος_5δCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_5εTextBox
        '
        Me.Απάντηση_5εTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 5ε", True))
        Me.Απάντηση_5εTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5εTextBox.Location = New System.Drawing.Point(141, 2034)
        Me.Απάντηση_5εTextBox.Multiline = True
        Me.Απάντηση_5εTextBox.Name = "Απάντηση_5εTextBox"
        Me.Απάντηση_5εTextBox.Size = New System.Drawing.Size(298, 31)
        Me.Απάντηση_5εTextBox.TabIndex = 116
        '
        'Έλεγχος_5εCheckBox
        '
        Me.Έλεγχος_5εCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_5εCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 5ε", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Έλεγχος_5εCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_5εCheckBox.Location = New System.Drawing.Point(141, 2067)
        Me.Έλεγχος_5εCheckBox.Name = "Έλεγχος_5εCheckBox"
        Me.Έλεγχος_5εCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_5εCheckBox.TabIndex = 118
        Me.Έλεγχος_5εCheckBox.Text = "CheckBox1"
        Me.Έλεγχος_5εCheckBox.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(921, 61)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(298, 42)
        Me.Button5.TabIndex = 119
        Me.Button5.Text = "Export Test To Word"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Word Document (*.doc)|*.doc|Text files (*.txt)|*.txt"
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Έλεγχος_5εLabel)
        Me.Controls.Add(Me.Έλεγχος_5εCheckBox)
        Me.Controls.Add(Me.Απάντηση_5εLabel)
        Me.Controls.Add(Me.Απάντηση_5εTextBox)
        Me.Controls.Add(Me.Έλεγχος_5δLabel)
        Me.Controls.Add(Me.Έλεγχος_5δCheckBox)
        Me.Controls.Add(Me.Απάντηση_5δLabel)
        Me.Controls.Add(Me.Απάντηση_5δTextBox)
        Me.Controls.Add(Me.Έλεγχος_5γLabel)
        Me.Controls.Add(Me.Έλεγχος_5γCheckBox)
        Me.Controls.Add(Me.Απάντηση_5γLabel)
        Me.Controls.Add(Me.Απάντηση_5γTextBox)
        Me.Controls.Add(Me.Έλεγχος_5β_Label)
        Me.Controls.Add(Me.Έλεγχος_5β_CheckBox)
        Me.Controls.Add(Me.Απάντηση_5βLabel)
        Me.Controls.Add(Me.Απάντηση_5βTextBox)
        Me.Controls.Add(Me.Έλεγχος_5αLabel)
        Me.Controls.Add(Me.Έλεγχος_5αCheckBox)
        Me.Controls.Add(Me.Απάντηση_5αLabel)
        Me.Controls.Add(Me.Απάντηση_5αTextBox)
        Me.Controls.Add(Me.Ερώτηση_5Label)
        Me.Controls.Add(Me.Ερώτηση_5TextBox)
        Me.Controls.Add(Me.Έλεγχος_4εLabel)
        Me.Controls.Add(Me.Έλεγχος_4εCheckBox)
        Me.Controls.Add(Me.Απάντηση_4εLabel)
        Me.Controls.Add(Me.Απάντηση_4εTextBox)
        Me.Controls.Add(Me.Έλεγχος_3εLabel)
        Me.Controls.Add(Me.Έλεγχος_3εCheckBox)
        Me.Controls.Add(Me.Απάντηση_3εLabel)
        Me.Controls.Add(Me.Απάντηση_3εTextBox)
        Me.Controls.Add(Me.Έλεγχος_2εLabel)
        Me.Controls.Add(Me.Έλεγχος_2εCheckBox)
        Me.Controls.Add(Me.Απάντηση_2εLabel)
        Me.Controls.Add(Me.Απάντηση_2εTextBox)
        Me.Controls.Add(Me.Έλεγχος_1εLabel)
        Me.Controls.Add(Me.Έλεγχος_1εCheckBox)
        Me.Controls.Add(Me.Απάντηση_1εLabel)
        Me.Controls.Add(Me.Απάντηση_1εTextBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(Me.ΕνότηταTextBox1)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Me.ΟμάδαTextBox1)
        Me.Controls.Add(Me.Ερώτηση_1Label)
        Me.Controls.Add(Me.Ερώτηση_1TextBox)
        Me.Controls.Add(Me.Απάντηση_1αLabel)
        Me.Controls.Add(Me.Απάντηση_1αTextBox)
        Me.Controls.Add(Me.Έλεγχος_1αLabel)
        Me.Controls.Add(Me.Έλεγχος_1αCheckBox)
        Me.Controls.Add(Me.Απάντηση_1βLabel)
        Me.Controls.Add(Me.Απάντηση_1βTextBox)
        Me.Controls.Add(Me.Έλεγχος_1βLabel)
        Me.Controls.Add(Me.Έλεγχος_1βCheckBox)
        Me.Controls.Add(Me.Απάντηση_1γLabel)
        Me.Controls.Add(Me.Απάντηση_1γTextBox)
        Me.Controls.Add(Me.Έλεγχος_1γLabel)
        Me.Controls.Add(Me.Έλεγχος_1γCheckBox)
        Me.Controls.Add(Me.Απάντηση_1δLabel)
        Me.Controls.Add(Me.Απάντηση_1δTextBox)
        Me.Controls.Add(Me.Έλεγχος_1δLabel)
        Me.Controls.Add(Me.Έλεγχος_1δCheckBox)
        Me.Controls.Add(Me.Ερώτηση_2Label)
        Me.Controls.Add(Me.Ερώτηση_2TextBox)
        Me.Controls.Add(Me.Απάντηση_2αLabel)
        Me.Controls.Add(Me.Απάντηση_2αTextBox)
        Me.Controls.Add(Me.Έλεγχος_2αLabel)
        Me.Controls.Add(Me.Έλεγχος_2αCheckBox)
        Me.Controls.Add(Me.Απάντηση_2βLabel)
        Me.Controls.Add(Me.Απάντηση_2βTextBox)
        Me.Controls.Add(Me.Έλεγχος_2βLabel)
        Me.Controls.Add(Me.Έλεγχος_2βCheckBox)
        Me.Controls.Add(Me.Απάντηση_2γLabel)
        Me.Controls.Add(Me.Απάντηση_2γTextBox)
        Me.Controls.Add(Me.Έλεγχος_2γLabel)
        Me.Controls.Add(Me.Έλεγχος_2γCheckBox)
        Me.Controls.Add(Me.Απάντηση_2δLabel)
        Me.Controls.Add(Me.Απάντηση_2δTextBox)
        Me.Controls.Add(Me.Έλεγχος_2δLabel)
        Me.Controls.Add(Me.Έλεγχος_2δCheckBox)
        Me.Controls.Add(Me.Ερώτηση_3Label)
        Me.Controls.Add(Me.Ερώτηση_3TextBox)
        Me.Controls.Add(Me.Απάντηση_3αLabel)
        Me.Controls.Add(Me.Απάντηση_3αTextBox)
        Me.Controls.Add(Me.Έλεγχος_3αLabel)
        Me.Controls.Add(Me.Έλεγχος_3αCheckBox)
        Me.Controls.Add(Me.Απάντηση_3βLabel)
        Me.Controls.Add(Me.Απάντηση_3βTextBox)
        Me.Controls.Add(Me.Έλεγχος_3βLabel)
        Me.Controls.Add(Me.Έλεγχος_3βCheckBox)
        Me.Controls.Add(Me.Απάντηση_3γLabel)
        Me.Controls.Add(Me.Απάντηση_3γTextBox)
        Me.Controls.Add(Me.Έλεγχος_3γLabel)
        Me.Controls.Add(Me.Έλεγχος_3γCheckBox)
        Me.Controls.Add(Me.Απάντηση_3δLabel)
        Me.Controls.Add(Me.Απάντηση_3δTextBox)
        Me.Controls.Add(Me.Έλεγχος_3δLabel)
        Me.Controls.Add(Me.Έλεγχος_3δCheckBox)
        Me.Controls.Add(Me.Ερώτηση_4Label)
        Me.Controls.Add(Me.Ερώτηση_4TextBox)
        Me.Controls.Add(Me.Απάντηση_4αLabel)
        Me.Controls.Add(Me.Απάντηση_4αTextBox)
        Me.Controls.Add(Me.Έλεγχος_4αLabel)
        Me.Controls.Add(Me.Έλεγχος_4αCheckBox)
        Me.Controls.Add(Me.Απάντηση_4βLabel)
        Me.Controls.Add(Me.Απάντηση_4βTextBox)
        Me.Controls.Add(Me.Έλεγχος_4βLabel)
        Me.Controls.Add(Me.Έλεγχος_4βCheckBox)
        Me.Controls.Add(Me.Απάντηση_4γLabel)
        Me.Controls.Add(Me.Απάντηση_4γTextBox)
        Me.Controls.Add(Me.Έλεγχος_4γLabel)
        Me.Controls.Add(Me.Έλεγχος_4γCheckBox)
        Me.Controls.Add(Me.Απάντηση_4δLabel)
        Me.Controls.Add(Me.Απάντηση_4δTextBox)
        Me.Controls.Add(Me.Έλεγχος_4δLabel)
        Me.Controls.Add(Me.Έλεγχος_4δCheckBox)
        Me.Controls.Add(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form13"
        Me.Text = "MULTIPLE CHOICE EXERCISES UPDATE "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
