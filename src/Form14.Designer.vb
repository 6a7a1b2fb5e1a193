Partial Class Form14
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Me.ΕνότηταLabel = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label = New System.Windows.Forms.Label()
        Me.Απάντηση_1Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label = New System.Windows.Forms.Label()
        Me.Απάντηση_2Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label = New System.Windows.Forms.Label()
        Me.Απάντηση_3Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label = New System.Windows.Forms.Label()
        Me.Απάντηση_4Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label = New System.Windows.Forms.Label()
        Me.Απάντηση_5Label = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕνότηταToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Συμπλήρωση_κενούLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_5Label2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Me.Word1ALabel1 = New System.Windows.Forms.Label()
        Me.Word1BLabel1 = New System.Windows.Forms.Label()
        Me.Word1CLabel1 = New System.Windows.Forms.Label()
        Me.Word1DLabel1 = New System.Windows.Forms.Label()
        Me.Word1ELabel1 = New System.Windows.Forms.Label()
        Me.Word2ALabel1 = New System.Windows.Forms.Label()
        Me.Word2BLabel1 = New System.Windows.Forms.Label()
        Me.Word2CLabel1 = New System.Windows.Forms.Label()
        Me.Word2DLabel1 = New System.Windows.Forms.Label()
        Me.Word2ELabel1 = New System.Windows.Forms.Label()
        Me.Word3ALabel1 = New System.Windows.Forms.Label()
        Me.Word3BLabel1 = New System.Windows.Forms.Label()
        Me.Word3CLabel1 = New System.Windows.Forms.Label()
        Me.Word3DLabel1 = New System.Windows.Forms.Label()
        Me.Word3ELabel1 = New System.Windows.Forms.Label()
        Me.Word4ALabel1 = New System.Windows.Forms.Label()
        Me.Word4BLabel1 = New System.Windows.Forms.Label()
        Me.Word4CLabel1 = New System.Windows.Forms.Label()
        Me.Word4DLabel1 = New System.Windows.Forms.Label()
        Me.Word4ELabel1 = New System.Windows.Forms.Label()
        Me.Word5ALabel1 = New System.Windows.Forms.Label()
        Me.Word5BLabel1 = New System.Windows.Forms.Label()
        Me.Word5CLabel1 = New System.Windows.Forms.Label()
        Me.Word5DLabel1 = New System.Windows.Forms.Label()
        Me.Word5ELabel1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Dim ΚωδικόςΜαθητήLabel1 As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel1 As System.Windows.Forms.Label
        Dim ΌνομαLabel1 As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel1 As System.Windows.Forms.Label
        Dim Word1ALabel As System.Windows.Forms.Label
        Dim Word1BLabel As System.Windows.Forms.Label
        Dim Word1CLabel As System.Windows.Forms.Label
        Dim Word1DLabel As System.Windows.Forms.Label
        Dim Word1ELabel As System.Windows.Forms.Label
        Dim Word2ALabel As System.Windows.Forms.Label
        Dim Word2BLabel As System.Windows.Forms.Label
        Dim Word2CLabel As System.Windows.Forms.Label
        Dim Word2DLabel As System.Windows.Forms.Label
        Dim Word2ELabel As System.Windows.Forms.Label
        Dim Word3ALabel As System.Windows.Forms.Label
        Dim Word3BLabel As System.Windows.Forms.Label
        Dim Word3CLabel As System.Windows.Forms.Label
        Dim Word3DLabel As System.Windows.Forms.Label
        Dim Word3ELabel As System.Windows.Forms.Label
        Dim Word4ALabel As System.Windows.Forms.Label
        Dim Word4BLabel As System.Windows.Forms.Label
        Dim Word4CLabel As System.Windows.Forms.Label
        Dim Word4DLabel As System.Windows.Forms.Label
        Dim Word4ELabel As System.Windows.Forms.Label
        Dim Word5ALabel As System.Windows.Forms.Label
        Dim Word5BLabel As System.Windows.Forms.Label
        Dim Word5CLabel As System.Windows.Forms.Label
        Dim Word5DLabel As System.Windows.Forms.Label
        Dim Word5ELabel As System.Windows.Forms.Label
        ΚωδικόςΜαθητήLabel1 = New System.Windows.Forms.Label()
        ΕπώνυμοLabel1 = New System.Windows.Forms.Label()
        ΌνομαLabel1 = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel1 = New System.Windows.Forms.Label()
        Word1ALabel = New System.Windows.Forms.Label()
        Word1BLabel = New System.Windows.Forms.Label()
        Word1CLabel = New System.Windows.Forms.Label()
        Word1DLabel = New System.Windows.Forms.Label()
        Word1ELabel = New System.Windows.Forms.Label()
        Word2ALabel = New System.Windows.Forms.Label()
        Word2BLabel = New System.Windows.Forms.Label()
        Word2CLabel = New System.Windows.Forms.Label()
        Word2DLabel = New System.Windows.Forms.Label()
        Word2ELabel = New System.Windows.Forms.Label()
        Word3ALabel = New System.Windows.Forms.Label()
        Word3BLabel = New System.Windows.Forms.Label()
        Word3CLabel = New System.Windows.Forms.Label()
        Word3DLabel = New System.Windows.Forms.Label()
        Word3ELabel = New System.Windows.Forms.Label()
        Word4ALabel = New System.Windows.Forms.Label()
        Word4BLabel = New System.Windows.Forms.Label()
        Word4CLabel = New System.Windows.Forms.Label()
        Word4DLabel = New System.Windows.Forms.Label()
        Word4ELabel = New System.Windows.Forms.Label()
        Word5ALabel = New System.Windows.Forms.Label()
        Word5BLabel = New System.Windows.Forms.Label()
        Word5CLabel = New System.Windows.Forms.Label()
        Word5DLabel = New System.Windows.Forms.Label()
        Word5ELabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ΚωδικόςΜαθητήLabel
        '
        ΚωδικόςΜαθητήLabel1.AutoSize = True
        ΚωδικόςΜαθητήLabel1.BackColor = System.Drawing.Color.Transparent
        ΚωδικόςΜαθητήLabel1.Location = New System.Drawing.Point(492, 55)
        ΚωδικόςΜαθητήLabel1.Name = "Κωδικός_μαθητήLabel"
        ΚωδικόςΜαθητήLabel1.Size = New System.Drawing.Size(83, 16)
        ΚωδικόςΜαθητήLabel1.TabIndex = 110
        ΚωδικόςΜαθητήLabel1.Text = "ID Student:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel1.AutoSize = True
        ΕπώνυμοLabel1.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel1.Location = New System.Drawing.Point(492, 83)
        ΕπώνυμοLabel1.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel1.Size = New System.Drawing.Size(73, 16)
        ΕπώνυμοLabel1.TabIndex = 112
        ΕπώνυμοLabel1.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel1.AutoSize = True
        ΌνομαLabel1.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel1.Location = New System.Drawing.Point(492, 111)
        ΌνομαLabel1.Name = "ΌνομαLabel"
        ΌνομαLabel1.Size = New System.Drawing.Size(53, 16)
        ΌνομαLabel1.TabIndex = 114
        ΌνομαLabel1.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel1.AutoSize = True
        ΗμερομηνίαLabel1.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel1.Location = New System.Drawing.Point(492, 139)
        ΗμερομηνίαLabel1.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel1.Size = New System.Drawing.Size(45, 16)
        ΗμερομηνίαLabel1.TabIndex = 116
        ΗμερομηνίαLabel1.Text = "Date:"
        '
        'Word1ALabel
        '
        Word1ALabel.AutoSize = True
        Word1ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1ALabel.Location = New System.Drawing.Point(40, 65)
        Word1ALabel.Name = "Word1ALabel"
        Word1ALabel.Size = New System.Drawing.Size(89, 35)
        Word1ALabel.TabIndex = 178
        Word1ALabel.Text = "Word1A:"
        Word1ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1BLabel
        '
        Word1BLabel.AutoSize = True
        Word1BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1BLabel.Location = New System.Drawing.Point(40, 100)
        Word1BLabel.Name = "Word1BLabel"
        Word1BLabel.Size = New System.Drawing.Size(89, 35)
        Word1BLabel.TabIndex = 179
        Word1BLabel.Text = "Word1B:"
        Word1BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1CLabel
        '
        Word1CLabel.AutoSize = True
        Word1CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1CLabel.Location = New System.Drawing.Point(40, 135)
        Word1CLabel.Name = "Word1CLabel"
        Word1CLabel.Size = New System.Drawing.Size(89, 35)
        Word1CLabel.TabIndex = 180
        Word1CLabel.Text = "Word1C:"
        Word1CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1DLabel
        '
        Word1DLabel.AutoSize = True
        Word1DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1DLabel.Location = New System.Drawing.Point(40, 170)
        Word1DLabel.Name = "Word1DLabel"
        Word1DLabel.Size = New System.Drawing.Size(89, 35)
        Word1DLabel.TabIndex = 181
        Word1DLabel.Text = "Word1D:"
        Word1DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1ELabel
        '
        Word1ELabel.AutoSize = True
        Word1ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1ELabel.Location = New System.Drawing.Point(40, 205)
        Word1ELabel.Name = "Word1ELabel"
        Word1ELabel.Size = New System.Drawing.Size(89, 35)
        Word1ELabel.TabIndex = 182
        Word1ELabel.Text = "Word1E:"
        Word1ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2ALabel
        '
        Word2ALabel.AutoSize = True
        Word2ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2ALabel.Location = New System.Drawing.Point(40, 325)
        Word2ALabel.Name = "Word2ALabel"
        Word2ALabel.Size = New System.Drawing.Size(89, 35)
        Word2ALabel.TabIndex = 183
        Word2ALabel.Text = "Word2A:"
        Word2ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2BLabel
        '
        Word2BLabel.AutoSize = True
        Word2BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2BLabel.Location = New System.Drawing.Point(40, 360)
        Word2BLabel.Name = "Word2BLabel"
        Word2BLabel.Size = New System.Drawing.Size(89, 35)
        Word2BLabel.TabIndex = 184
        Word2BLabel.Text = "Word2B:"
        Word2BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2CLabel
        '
        Word2CLabel.AutoSize = True
        Word2CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2CLabel.Location = New System.Drawing.Point(40, 395)
        Word2CLabel.Name = "Word2CLabel"
        Word2CLabel.Size = New System.Drawing.Size(89, 35)
        Word2CLabel.TabIndex = 185
        Word2CLabel.Text = "Word2C:"
        Word2CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2DLabel
        '
        Word2DLabel.AutoSize = True
        Word2DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2DLabel.Location = New System.Drawing.Point(40, 430)
        Word2DLabel.Name = "Word2DLabel"
        Word2DLabel.Size = New System.Drawing.Size(89, 35)
        Word2DLabel.TabIndex = 186
        Word2DLabel.Text = "Word2D:"
        Word2DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2ELabel
        '
        Word2ELabel.AutoSize = True
        Word2ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2ELabel.Location = New System.Drawing.Point(40, 465)
        Word2ELabel.Name = "Word2ELabel"
        Word2ELabel.Size = New System.Drawing.Size(89, 35)
        Word2ELabel.TabIndex = 187
        Word2ELabel.Text = "Word2E:"
        Word2ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3ALabel
        '
        Word3ALabel.AutoSize = True
        Word3ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3ALabel.Location = New System.Drawing.Point(40, 585)
        Word3ALabel.Name = "Word3ALabel"
        Word3ALabel.Size = New System.Drawing.Size(89, 35)
        Word3ALabel.TabIndex = 188
        Word3ALabel.Text = "Word3A:"
        Word3ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3BLabel
        '
        Word3BLabel.AutoSize = True
        Word3BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3BLabel.Location = New System.Drawing.Point(40, 620)
        Word3BLabel.Name = "Word3BLabel"
        Word3BLabel.Size = New System.Drawing.Size(89, 35)
        Word3BLabel.TabIndex = 189
        Word3BLabel.Text = "Word3B:"
        Word3BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3CLabel
        '
        Word3CLabel.AutoSize = True
        Word3CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3CLabel.Location = New System.Drawing.Point(40, 655)
        Word3CLabel.Name = "Word3CLabel"
        Word3CLabel.Size = New System.Drawing.Size(89, 35)
        Word3CLabel.TabIndex = 190
        Word3CLabel.Text = "Word3C:"
        Word3CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3DLabel
        '
        Word3DLabel.AutoSize = True
        Word3DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3DLabel.Location = New System.Drawing.Point(40, 690)
        Word3DLabel.Name = "Word3DLabel"
        Word3DLabel.Size = New System.Drawing.Size(89, 35)
        Word3DLabel.TabIndex = 191
        Word3DLabel.Text = "Word3D:"
        Word3DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3ELabel
        '
        Word3ELabel.AutoSize = True
        Word3ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3ELabel.Location = New System.Drawing.Point(40, 725)
        Word3ELabel.Name = "Word3ELabel"
        Word3ELabel.Size = New System.Drawing.Size(89, 35)
        Word3ELabel.TabIndex = 192
        Word3ELabel.Text = "Word3E:"
        Word3ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4ALabel
        '
        Word4ALabel.AutoSize = True
        Word4ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4ALabel.Location = New System.Drawing.Point(40, 845)
        Word4ALabel.Name = "Word4ALabel"
        Word4ALabel.Size = New System.Drawing.Size(89, 35)
        Word4ALabel.TabIndex = 193
        Word4ALabel.Text = "Word4A:"
        Word4ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4BLabel
        '
        Word4BLabel.AutoSize = True
        Word4BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4BLabel.Location = New System.Drawing.Point(40, 880)
        Word4BLabel.Name = "Word4BLabel"
        Word4BLabel.Size = New System.Drawing.Size(89, 35)
        Word4BLabel.TabIndex = 194
        Word4BLabel.Text = "Word4B:"
        Word4BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4CLabel
        '
        Word4CLabel.AutoSize = True
        Word4CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4CLabel.Location = New System.Drawing.Point(40, 915)
        Word4CLabel.Name = "Word4CLabel"
        Word4CLabel.Size = New System.Drawing.Size(89, 35)
        Word4CLabel.TabIndex = 195
        Word4CLabel.Text = "Word4C:"
        Word4CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4DLabel
        '
        Word4DLabel.AutoSize = True
        Word4DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4DLabel.Location = New System.Drawing.Point(40, 950)
        Word4DLabel.Name = "Word4DLabel"
        Word4DLabel.Size = New System.Drawing.Size(89, 35)
        Word4DLabel.TabIndex = 196
        Word4DLabel.Text = "Word4D:"
        Word4DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4ELabel
        '
        Word4ELabel.AutoSize = True
        Word4ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4ELabel.Location = New System.Drawing.Point(40, 985)
        Word4ELabel.Name = "Word4ELabel"
        Word4ELabel.Size = New System.Drawing.Size(89, 35)
        Word4ELabel.TabIndex = 197
        Word4ELabel.Text = "Word4E:"
        Word4ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5ALabel
        '
        Word5ALabel.AutoSize = True
        Word5ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5ALabel.Location = New System.Drawing.Point(40, 1105)
        Word5ALabel.Name = "Word5ALabel"
        Word5ALabel.Size = New System.Drawing.Size(89, 35)
        Word5ALabel.TabIndex = 198
        Word5ALabel.Text = "Word5A:"
        Word5ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5BLabel
        '
        Word5BLabel.AutoSize = True
        Word5BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5BLabel.Location = New System.Drawing.Point(40, 1140)
        Word5BLabel.Name = "Word5BLabel"
        Word5BLabel.Size = New System.Drawing.Size(89, 35)
        Word5BLabel.TabIndex = 199
        Word5BLabel.Text = "Word5B:"
        Word5BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5CLabel
        '
        Word5CLabel.AutoSize = True
        Word5CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5CLabel.Location = New System.Drawing.Point(40, 1175)
        Word5CLabel.Name = "Word5CLabel"
        Word5CLabel.Size = New System.Drawing.Size(89, 35)
        Word5CLabel.TabIndex = 200
        Word5CLabel.Text = "Word5C:"
        Word5CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5DLabel
        '
        Word5DLabel.AutoSize = True
        Word5DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5DLabel.Location = New System.Drawing.Point(40, 1210)
        Word5DLabel.Name = "Word5DLabel"
        Word5DLabel.Size = New System.Drawing.Size(89, 35)
        Word5DLabel.TabIndex = 201
        Word5DLabel.Text = "Word5D:"
        Word5DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5ELabel
        '
        Word5ELabel.AutoSize = True
        Word5ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5ELabel.Location = New System.Drawing.Point(40, 1245)
        Word5ELabel.Name = "Word5ELabel"
        Word5ELabel.Size = New System.Drawing.Size(89, 35)
        Word5ELabel.TabIndex = 202
        Word5ELabel.Text = "Word5E:"
        Word5ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΕνότηταLabel
        '
        Me.ΕνότηταLabel.AutoSize = True
        Me.ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel.Location = New System.Drawing.Point(3, 139)
        Me.ΕνότηταLabel.Name = "ΕνότηταLabel"
        Me.ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel.TabIndex = 127
        Me.ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        Me.ΟμάδαLabel.AutoSize = True
        Me.ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel.Location = New System.Drawing.Point(3, 167)
        Me.ΟμάδαLabel.Name = "ΟμάδαLabel"
        Me.ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel.TabIndex = 129
        Me.ΟμάδαLabel.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Me.Ερώτηση_1Label.AutoSize = True
        Me.Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_1Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label.Location = New System.Drawing.Point(40, 0)
        Me.Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Me.Ερώτηση_1Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_1Label.TabIndex = 131
        Me.Ερώτηση_1Label.Text = "Question 1:"
        '
        'Απάντηση_1Label
        '
        Me.Απάντηση_1Label.AutoSize = True
        Me.Απάντηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_1Label.Location = New System.Drawing.Point(687, 100)
        Me.Απάντηση_1Label.Name = "Απάντηση_1Label"
        Me.Απάντηση_1Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_1Label.TabIndex = 133
        Me.Απάντηση_1Label.Text = "Answer 1:"
        '
        'Ερώτηση_2Label
        '
        Me.Ερώτηση_2Label.AutoSize = True
        Me.Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_2Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label.Location = New System.Drawing.Point(40, 260)
        Me.Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Me.Ερώτηση_2Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_2Label.TabIndex = 135
        Me.Ερώτηση_2Label.Text = "Question 2:"
        '
        'Απάντηση_2Label
        '
        Me.Απάντηση_2Label.AutoSize = True
        Me.Απάντηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_2Label.Location = New System.Drawing.Point(687, 360)
        Me.Απάντηση_2Label.Name = "Απάντηση_2Label"
        Me.Απάντηση_2Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_2Label.TabIndex = 137
        Me.Απάντηση_2Label.Text = "Answer 2:"
        '
        'Ερώτηση_3Label
        '
        Me.Ερώτηση_3Label.AutoSize = True
        Me.Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_3Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label.Location = New System.Drawing.Point(40, 520)
        Me.Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Me.Ερώτηση_3Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_3Label.TabIndex = 139
        Me.Ερώτηση_3Label.Text = "Question 3:"
        '
        'Απάντηση_3Label
        '
        Me.Απάντηση_3Label.AutoSize = True
        Me.Απάντηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_3Label.Location = New System.Drawing.Point(687, 620)
        Me.Απάντηση_3Label.Name = "Απάντηση_3Label"
        Me.Απάντηση_3Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_3Label.TabIndex = 141
        Me.Απάντηση_3Label.Text = "Answer 3:"
        '
        'Ερώτηση_4Label
        '
        Me.Ερώτηση_4Label.AutoSize = True
        Me.Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_4Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label.Location = New System.Drawing.Point(40, 780)
        Me.Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Me.Ερώτηση_4Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_4Label.TabIndex = 143
        Me.Ερώτηση_4Label.Text = "Question 4:"
        '
        'Απάντηση_4Label
        '
        Me.Απάντηση_4Label.AutoSize = True
        Me.Απάντηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_4Label.Location = New System.Drawing.Point(687, 880)
        Me.Απάντηση_4Label.Name = "Απάντηση_4Label"
        Me.Απάντηση_4Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_4Label.TabIndex = 145
        Me.Απάντηση_4Label.Text = "Answer 4:"
        '
        'Ερώτηση_5Label
        '
        Me.Ερώτηση_5Label.AutoSize = True
        Me.Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_5Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_5Label.Location = New System.Drawing.Point(40, 1040)
        Me.Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Me.Ερώτηση_5Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_5Label.TabIndex = 147
        Me.Ερώτηση_5Label.Text = "Question 5:"
        '
        'Απάντηση_5Label
        '
        Me.Απάντηση_5Label.AutoSize = True
        Me.Απάντηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_5Label.Location = New System.Drawing.Point(687, 1140)
        Me.Απάντηση_5Label.Name = "Απάντηση_5Label"
        Me.Απάντηση_5Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_5Label.TabIndex = 149
        Me.Απάντηση_5Label.Text = "Answer 5:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(9, 50)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.Location = New System.Drawing.Point(106, 50)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 28)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "STOP"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(203, 50)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(89, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "REFRESH"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(14, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TIMER:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(133, 19)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sec"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.Location = New System.Drawing.Point(9, 93)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(183, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change Time"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 94)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "sec"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupBox1, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(299, 131)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer"
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.Location = New System.Drawing.Point(770, 1304)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(515, 37)
        Me.Button5.TabIndex = 35
        Me.Button5.Text = "Exit"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(769, 1213)
        Me.Button6.Name = "Button6"
        Me.TableLayoutPanel2.SetRowSpan(Me.Button6, 2)
        Me.Button6.Size = New System.Drawing.Size(517, 64)
        Me.Button6.TabIndex = 104
        Me.Button6.Text = "Save Examination"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button7, 2)
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(492, 3)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(347, 49)
        Me.Button7.TabIndex = 103
        Me.Button7.Text = "Insert New Examination"
        Me.Button7.UseVisualStyleBackColor = True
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
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1339, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 108
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        ' An empty box stands for no ID, as on .NET; Mono cannot parse it as a number and keeps the focus in it.
        AddHandler Me.Κωδικός_μαθητήTextBox.DataBindings("Text").Parse, Sub(sender As Object, e As System.Windows.Forms.ConvertEventArgs) If CStr(e.Value) = "" Then e.Value = System.DBNull.Value
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(584, 58)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(65, 22)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 111
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(584, 86)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(255, 22)
        Me.ΕπώνυμοTextBox.TabIndex = 113
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(584, 114)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(255, 22)
        Me.ΌνομαTextBox.TabIndex = 115
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(584, 142)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(255, 22)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 117
        '
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel, Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripLabel, Me.ΟμάδαToolStripTextBox, Me.Επιλογή_ενότητας_ομάδαςToolStripButton})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1339, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 161
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(56, 22)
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
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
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
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.ForeColor = System.Drawing.Color.Black
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(186, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter!"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(1027, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 16)
        Me.Label9.TabIndex = 162
        Me.Label9.Text = "Score:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(1160, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 16)
        Me.Label10.TabIndex = 163
        Me.Label10.Text = "% Percent"
        '
        'Συμπλήρωση_κενούLabel1
        '
        Me.Συμπλήρωση_κενούLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Συμπλήρωση_κενούLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Συμπλήρωση κενού", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Συμπλήρωση_κενούLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Συμπλήρωση_κενούLabel1.Location = New System.Drawing.Point(1099, 139)
        Me.Συμπλήρωση_κενούLabel1.Name = "Συμπλήρωση_κενούLabel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Συμπλήρωση_κενούLabel1, 2)
        Me.Συμπλήρωση_κενούLabel1.Size = New System.Drawing.Size(55, 29)
        Me.Συμπλήρωση_κενούLabel1.TabIndex = 164
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(78, 139)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(226, 28)
        Me.ΕνότηταLabel2.TabIndex = 165
        '
        'Ασκήσεις_συμπλήρωσης_κενούBindingSource
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataMember = "Ασκήσεις συμπλήρωσης κενού"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(78, 167)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(226, 28)
        Me.ΟμάδαLabel2.TabIndex = 166
        '
        'Ερώτηση_1Label2
        '
        Me.Ερώτηση_1Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Ερώτηση_1Label2, 4)
        Me.Ερώτηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_1Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label2.Location = New System.Drawing.Point(135, 0)
        Me.Ερώτηση_1Label2.Name = "Ερώτηση_1Label2"
        Me.Ερώτηση_1Label2.Size = New System.Drawing.Size(1151, 65)
        Me.Ερώτηση_1Label2.TabIndex = 167
        '
        'Ερώτηση_2Label2
        '
        Me.Ερώτηση_2Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Ερώτηση_2Label2, 4)
        Me.Ερώτηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_2Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label2.Location = New System.Drawing.Point(135, 260)
        Me.Ερώτηση_2Label2.Name = "Ερώτηση_2Label2"
        Me.Ερώτηση_2Label2.Size = New System.Drawing.Size(1151, 65)
        Me.Ερώτηση_2Label2.TabIndex = 168
        '
        'Ερώτηση_3Label2
        '
        Me.Ερώτηση_3Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Ερώτηση_3Label2, 4)
        Me.Ερώτηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_3Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label2.Location = New System.Drawing.Point(135, 520)
        Me.Ερώτηση_3Label2.Name = "Ερώτηση_3Label2"
        Me.Ερώτηση_3Label2.Size = New System.Drawing.Size(1151, 65)
        Me.Ερώτηση_3Label2.TabIndex = 169
        '
        'Ερώτηση_4Label2
        '
        Me.Ερώτηση_4Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Ερώτηση_4Label2, 4)
        Me.Ερώτηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_4Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label2.Location = New System.Drawing.Point(135, 780)
        Me.Ερώτηση_4Label2.Name = "Ερώτηση_4Label2"
        Me.Ερώτηση_4Label2.Size = New System.Drawing.Size(1151, 65)
        Me.Ερώτηση_4Label2.TabIndex = 170
        '
        'Ερώτηση_5Label2
        '
        Me.Ερώτηση_5Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_5Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Ερώτηση_5Label2, 4)
        Me.Ερώτηση_5Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_5Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_5Label2.Location = New System.Drawing.Point(135, 1040)
        Me.Ερώτηση_5Label2.Name = "Ερώτηση_5Label2"
        Me.Ερώτηση_5Label2.Size = New System.Drawing.Size(1151, 65)
        Me.Ερώτηση_5Label2.TabIndex = 171
        '
        'Απάντηση_1Label2
        '
        Me.Απάντηση_1Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 1", True))
        Me.Απάντηση_1Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_1Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_1Label2.Location = New System.Drawing.Point(769, 100)
        Me.Απάντηση_1Label2.Name = "Απάντηση_1Label2"
        Me.Απάντηση_1Label2.Size = New System.Drawing.Size(517, 35)
        Me.Απάντηση_1Label2.TabIndex = 172
        '
        'Απάντηση_2Label2
        '
        Me.Απάντηση_2Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 2", True))
        Me.Απάντηση_2Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_2Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_2Label2.Location = New System.Drawing.Point(769, 360)
        Me.Απάντηση_2Label2.Name = "Απάντηση_2Label2"
        Me.Απάντηση_2Label2.Size = New System.Drawing.Size(517, 35)
        Me.Απάντηση_2Label2.TabIndex = 173
        '
        'Απάντηση_3Label2
        '
        Me.Απάντηση_3Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 3", True))
        Me.Απάντηση_3Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_3Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_3Label2.Location = New System.Drawing.Point(769, 620)
        Me.Απάντηση_3Label2.Name = "Απάντηση_3Label2"
        Me.Απάντηση_3Label2.Size = New System.Drawing.Size(517, 35)
        Me.Απάντηση_3Label2.TabIndex = 174
        '
        'Απάντηση_4Label2
        '
        Me.Απάντηση_4Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 4", True))
        Me.Απάντηση_4Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_4Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_4Label2.Location = New System.Drawing.Point(769, 880)
        Me.Απάντηση_4Label2.Name = "Απάντηση_4Label2"
        Me.Απάντηση_4Label2.Size = New System.Drawing.Size(517, 35)
        Me.Απάντηση_4Label2.TabIndex = 175
        '
        'Απάντηση_5Label2
        '
        Me.Απάντηση_5Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_5Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 5", True))
        Me.Απάντηση_5Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_5Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_5Label2.Location = New System.Drawing.Point(769, 1140)
        Me.Απάντηση_5Label2.Name = "Απάντηση_5Label2"
        Me.Απάντηση_5Label2.Size = New System.Drawing.Size(517, 35)
        Me.Απάντηση_5Label2.TabIndex = 176
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(1027, 55)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel1.TabIndex = 176
        Me.ΕνότηταLabel1.Text = "Course:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.ΕνότηταLabel3, 2)
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΕνότηταLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1099, 55)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(143, 28)
        Me.ΕνότηταLabel3.TabIndex = 177
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(1027, 83)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel1.TabIndex = 177
        Me.ΟμάδαLabel1.Text = "Chapter:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.ΟμάδαLabel3, 2)
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΟμάδαLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1099, 83)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(143, 28)
        Me.ΟμάδαLabel3.TabIndex = 178
        '
        'Word1ALabel1
        '
        Me.Word1ALabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word1ALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1A", True))
        Me.Word1ALabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word1ALabel1.Location = New System.Drawing.Point(135, 73)
        Me.Word1ALabel1.Name = "Word1ALabel1"
        Me.Word1ALabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word1ALabel1.TabIndex = 179
        '
        'Word1BLabel1
        '
        Me.Word1BLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word1BLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1B", True))
        Me.Word1BLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word1BLabel1.Location = New System.Drawing.Point(135, 108)
        Me.Word1BLabel1.Name = "Word1BLabel1"
        Me.Word1BLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word1BLabel1.TabIndex = 180
        '
        'Word1CLabel1
        '
        Me.Word1CLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word1CLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1C", True))
        Me.Word1CLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word1CLabel1.Location = New System.Drawing.Point(135, 143)
        Me.Word1CLabel1.Name = "Word1CLabel1"
        Me.Word1CLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word1CLabel1.TabIndex = 181
        '
        'Word1DLabel1
        '
        Me.Word1DLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word1DLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1D", True))
        Me.Word1DLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word1DLabel1.Location = New System.Drawing.Point(135, 178)
        Me.Word1DLabel1.Name = "Word1DLabel1"
        Me.Word1DLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word1DLabel1.TabIndex = 182
        '
        'Word1ELabel1
        '
        Me.Word1ELabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word1ELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1E", True))
        Me.Word1ELabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word1ELabel1.Location = New System.Drawing.Point(135, 213)
        Me.Word1ELabel1.Name = "Word1ELabel1"
        Me.Word1ELabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word1ELabel1.TabIndex = 183
        '
        'Word2ALabel1
        '
        Me.Word2ALabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word2ALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2A", True))
        Me.Word2ALabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word2ALabel1.Location = New System.Drawing.Point(135, 333)
        Me.Word2ALabel1.Name = "Word2ALabel1"
        Me.Word2ALabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word2ALabel1.TabIndex = 184
        '
        'Word2BLabel1
        '
        Me.Word2BLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word2BLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2B", True))
        Me.Word2BLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word2BLabel1.Location = New System.Drawing.Point(135, 368)
        Me.Word2BLabel1.Name = "Word2BLabel1"
        Me.Word2BLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word2BLabel1.TabIndex = 185
        '
        'Word2CLabel1
        '
        Me.Word2CLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word2CLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2C", True))
        Me.Word2CLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word2CLabel1.Location = New System.Drawing.Point(135, 403)
        Me.Word2CLabel1.Name = "Word2CLabel1"
        Me.Word2CLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word2CLabel1.TabIndex = 186
        '
        'Word2DLabel1
        '
        Me.Word2DLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word2DLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2D", True))
        Me.Word2DLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word2DLabel1.Location = New System.Drawing.Point(135, 438)
        Me.Word2DLabel1.Name = "Word2DLabel1"
        Me.Word2DLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word2DLabel1.TabIndex = 187
        '
        'Word2ELabel1
        '
        Me.Word2ELabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word2ELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2E", True))
        Me.Word2ELabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word2ELabel1.Location = New System.Drawing.Point(135, 473)
        Me.Word2ELabel1.Name = "Word2ELabel1"
        Me.Word2ELabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word2ELabel1.TabIndex = 188
        '
        'Word3ALabel1
        '
        Me.Word3ALabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word3ALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3A", True))
        Me.Word3ALabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word3ALabel1.Location = New System.Drawing.Point(135, 593)
        Me.Word3ALabel1.Name = "Word3ALabel1"
        Me.Word3ALabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word3ALabel1.TabIndex = 189
        '
        'Word3BLabel1
        '
        Me.Word3BLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word3BLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3B", True))
        Me.Word3BLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word3BLabel1.Location = New System.Drawing.Point(135, 628)
        Me.Word3BLabel1.Name = "Word3BLabel1"
        Me.Word3BLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word3BLabel1.TabIndex = 190
        '
        'Word3CLabel1
        '
        Me.Word3CLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word3CLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3C", True))
        Me.Word3CLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word3CLabel1.Location = New System.Drawing.Point(135, 663)
        Me.Word3CLabel1.Name = "Word3CLabel1"
        Me.Word3CLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word3CLabel1.TabIndex = 191
        '
        'Word3DLabel1
        '
        Me.Word3DLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word3DLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3D", True))
        Me.Word3DLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word3DLabel1.Location = New System.Drawing.Point(135, 698)
        Me.Word3DLabel1.Name = "Word3DLabel1"
        Me.Word3DLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word3DLabel1.TabIndex = 192
        '
        'Word3ELabel1
        '
        Me.Word3ELabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word3ELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3E", True))
        Me.Word3ELabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word3ELabel1.Location = New System.Drawing.Point(135, 733)
        Me.Word3ELabel1.Name = "Word3ELabel1"
        Me.Word3ELabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word3ELabel1.TabIndex = 193
        '
        'Word4ALabel1
        '
        Me.Word4ALabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word4ALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4A", True))
        Me.Word4ALabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word4ALabel1.Location = New System.Drawing.Point(135, 853)
        Me.Word4ALabel1.Name = "Word4ALabel1"
        Me.Word4ALabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word4ALabel1.TabIndex = 194
        '
        'Word4BLabel1
        '
        Me.Word4BLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word4BLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4B", True))
        Me.Word4BLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word4BLabel1.Location = New System.Drawing.Point(135, 888)
        Me.Word4BLabel1.Name = "Word4BLabel1"
        Me.Word4BLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word4BLabel1.TabIndex = 195
        '
        'Word4CLabel1
        '
        Me.Word4CLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word4CLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4C", True))
        Me.Word4CLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word4CLabel1.Location = New System.Drawing.Point(135, 923)
        Me.Word4CLabel1.Name = "Word4CLabel1"
        Me.Word4CLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word4CLabel1.TabIndex = 196
        '
        'Word4DLabel1
        '
        Me.Word4DLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word4DLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4D", True))
        Me.Word4DLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word4DLabel1.Location = New System.Drawing.Point(135, 958)
        Me.Word4DLabel1.Name = "Word4DLabel1"
        Me.Word4DLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word4DLabel1.TabIndex = 197
        '
        'Word4ELabel1
        '
        Me.Word4ELabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word4ELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4E", True))
        Me.Word4ELabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word4ELabel1.Location = New System.Drawing.Point(135, 993)
        Me.Word4ELabel1.Name = "Word4ELabel1"
        Me.Word4ELabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word4ELabel1.TabIndex = 198
        '
        'Word5ALabel1
        '
        Me.Word5ALabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word5ALabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5A", True))
        Me.Word5ALabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word5ALabel1.Location = New System.Drawing.Point(135, 1113)
        Me.Word5ALabel1.Name = "Word5ALabel1"
        Me.Word5ALabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word5ALabel1.TabIndex = 199
        '
        'Word5BLabel1
        '
        Me.Word5BLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word5BLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5B", True))
        Me.Word5BLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word5BLabel1.Location = New System.Drawing.Point(135, 1148)
        Me.Word5BLabel1.Name = "Word5BLabel1"
        Me.Word5BLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word5BLabel1.TabIndex = 200
        '
        'Word5CLabel1
        '
        Me.Word5CLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word5CLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5C", True))
        Me.Word5CLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word5CLabel1.Location = New System.Drawing.Point(135, 1183)
        Me.Word5CLabel1.Name = "Word5CLabel1"
        Me.Word5CLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word5CLabel1.TabIndex = 201
        '
        'Word5DLabel1
        '
        Me.Word5DLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word5DLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5D", True))
        Me.Word5DLabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word5DLabel1.Location = New System.Drawing.Point(135, 1218)
        Me.Word5DLabel1.Name = "Word5DLabel1"
        Me.Word5DLabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word5DLabel1.TabIndex = 202
        '
        'Word5ELabel1
        '
        Me.Word5ELabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Word5ELabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5E", True))
        Me.Word5ELabel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Word5ELabel1.Location = New System.Drawing.Point(135, 1253)
        Me.Word5ELabel1.Name = "Word5ELabel1"
        Me.Word5ELabel1.Size = New System.Drawing.Size(516, 27)
        Me.Word5ELabel1.TabIndex = 203
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 65)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.TableLayoutPanel2.SetRowSpan(Me.GroupBox2, 6)
        Me.GroupBox2.Size = New System.Drawing.Size(37, 175)
        Me.GroupBox2.TabIndex = 204
        Me.GroupBox2.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(11, 151)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(11, 116)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(11, 81)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(11, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(11, 11)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Controls.Add(Me.RadioButton7)
        Me.GroupBox3.Controls.Add(Me.RadioButton8)
        Me.GroupBox3.Controls.Add(Me.RadioButton9)
        Me.GroupBox3.Controls.Add(Me.RadioButton10)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 325)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.TableLayoutPanel2.SetRowSpan(Me.GroupBox3, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(37, 175)
        Me.GroupBox3.TabIndex = 205
        Me.GroupBox3.TabStop = False
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(11, 151)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 4
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(11, 116)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(11, 81)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(11, 46)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(11, 11)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton11)
        Me.GroupBox4.Controls.Add(Me.RadioButton12)
        Me.GroupBox4.Controls.Add(Me.RadioButton13)
        Me.GroupBox4.Controls.Add(Me.RadioButton14)
        Me.GroupBox4.Controls.Add(Me.RadioButton15)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(0, 585)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.TableLayoutPanel2.SetRowSpan(Me.GroupBox4, 5)
        Me.GroupBox4.Size = New System.Drawing.Size(37, 175)
        Me.GroupBox4.TabIndex = 206
        Me.GroupBox4.TabStop = False
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(11, 153)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 4
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(11, 118)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 3
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(11, 83)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 2
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(11, 48)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(11, 13)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton15.TabIndex = 0
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton16)
        Me.GroupBox5.Controls.Add(Me.RadioButton17)
        Me.GroupBox5.Controls.Add(Me.RadioButton18)
        Me.GroupBox5.Controls.Add(Me.RadioButton19)
        Me.GroupBox5.Controls.Add(Me.RadioButton20)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Location = New System.Drawing.Point(0, 845)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.TableLayoutPanel2.SetRowSpan(Me.GroupBox5, 5)
        Me.GroupBox5.Size = New System.Drawing.Size(37, 175)
        Me.GroupBox5.TabIndex = 207
        Me.GroupBox5.TabStop = False
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(11, 151)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 4
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(11, 116)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton17.TabIndex = 3
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(11, 81)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton18.TabIndex = 2
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(11, 46)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton19.TabIndex = 1
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(11, 11)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton20.TabIndex = 0
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton21)
        Me.GroupBox6.Controls.Add(Me.RadioButton22)
        Me.GroupBox6.Controls.Add(Me.RadioButton23)
        Me.GroupBox6.Controls.Add(Me.RadioButton24)
        Me.GroupBox6.Controls.Add(Me.RadioButton25)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Location = New System.Drawing.Point(0, 1105)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.TableLayoutPanel2.SetRowSpan(Me.GroupBox6, 5)
        Me.GroupBox6.Size = New System.Drawing.Size(37, 175)
        Me.GroupBox6.TabIndex = 208
        Me.GroupBox6.TabStop = False
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(11, 149)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton21.TabIndex = 4
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(11, 115)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton22.TabIndex = 3
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(11, 81)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton23.TabIndex = 2
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(11, 47)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton24.TabIndex = 1
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(11, 13)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton25.TabIndex = 0
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 232.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 261.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Συμπλήρωση_κενούLabel1, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Κωδικός_μαθητήTextBox, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(ΚωδικόςΜαθητήLabel1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(ΕπώνυμοLabel1, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕπώνυμοTextBox, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(ΌνομαLabel1, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΌνομαTextBox, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(ΗμερομηνίαLabel1, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ΗμερομηνίαDateTimePicker, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel2, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel2, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel1, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel3, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel1, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel3, 7, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 66)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1286, 206)
        Me.TableLayoutPanel1.TabIndex = 209
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_1Label2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_1Label, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Word5ELabel1, 2, 33)
        Me.TableLayoutPanel2.Controls.Add(Word5ELabel, 1, 33)
        Me.TableLayoutPanel2.Controls.Add(Me.Button6, 5, 32)
        Me.TableLayoutPanel2.Controls.Add(Me.Word5DLabel1, 2, 32)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox6, 0, 29)
        Me.TableLayoutPanel2.Controls.Add(Me.Word5CLabel1, 2, 31)
        Me.TableLayoutPanel2.Controls.Add(Word1ALabel, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Word5DLabel, 1, 32)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox5, 0, 22)
        Me.TableLayoutPanel2.Controls.Add(Word1BLabel, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Word5CLabel, 1, 31)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox4, 0, 15)
        Me.TableLayoutPanel2.Controls.Add(Word1CLabel, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_5Label2, 5, 30)
        Me.TableLayoutPanel2.Controls.Add(Me.Word5BLabel1, 2, 30)
        Me.TableLayoutPanel2.Controls.Add(Word5BLabel, 1, 30)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_5Label, 4, 30)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox3, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Word1DLabel, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Word5ALabel1, 2, 29)
        Me.TableLayoutPanel2.Controls.Add(Word5ALabel, 1, 29)
        Me.TableLayoutPanel2.Controls.Add(Word1ELabel, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Word1ALabel1, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Word1BLabel1, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Word1DLabel1, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Word4ELabel1, 2, 26)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_5Label2, 2, 28)
        Me.TableLayoutPanel2.Controls.Add(Word4ELabel, 1, 26)
        Me.TableLayoutPanel2.Controls.Add(Me.Word4DLabel1, 2, 25)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_5Label, 1, 28)
        Me.TableLayoutPanel2.Controls.Add(Me.Word1ELabel1, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Word4CLabel1, 2, 24)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_1Label, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Word4DLabel, 1, 25)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_1Label2, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Word1CLabel1, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Word4CLabel, 1, 24)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_2Label, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Word4BLabel1, 2, 23)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_4Label2, 5, 23)
        Me.TableLayoutPanel2.Controls.Add(Word4BLabel, 1, 23)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_2Label2, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Word2ALabel, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_4Label, 4, 23)
        Me.TableLayoutPanel2.Controls.Add(Me.Word4ALabel1, 2, 22)
        Me.TableLayoutPanel2.Controls.Add(Word4ALabel, 1, 22)
        Me.TableLayoutPanel2.Controls.Add(Word2BLabel, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Word2CLabel, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Word2ALabel1, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Word2BLabel1, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Word3ELabel1, 2, 19)
        Me.TableLayoutPanel2.Controls.Add(Word3ELabel, 1, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Word2CLabel1, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_4Label2, 2, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_2Label, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Word3DLabel1, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_4Label, 1, 21)
        Me.TableLayoutPanel2.Controls.Add(Word3DLabel, 1, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_2Label2, 5, 9)
        Me.TableLayoutPanel2.Controls.Add(Word2DLabel, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Word2ELabel, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Word2DLabel1, 2, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Word3CLabel1, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Word3CLabel, 1, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_3Label2, 5, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Word2ELabel1, 2, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_3Label, 1, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Word3BLabel1, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Word3BLabel, 1, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση_3Label, 4, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Ερώτηση_3Label2, 2, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Word3ALabel1, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Word3ALabel, 1, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Button5, 5, 35)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 278)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 36
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1289, 1345)
        Me.TableLayoutPanel2.TabIndex = 210
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.ClearBeforeFill = True
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'Form14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1356, 735)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form14"
        Me.Text = "FILLING WORD EXAMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
