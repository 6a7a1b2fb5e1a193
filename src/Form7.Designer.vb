<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΠατρώνυμοLabel As System.Windows.Forms.Label
        Dim ΤάξηLabel As System.Windows.Forms.Label
        Dim ΦωτοLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim Lesson_1Label As System.Windows.Forms.Label
        Dim Period_A1Label As System.Windows.Forms.Label
        Dim Period_B1Label As System.Windows.Forms.Label
        Dim Period_C1Label As System.Windows.Forms.Label
        Dim Final_Exams_1Label As System.Windows.Forms.Label
        Dim Final_Grade_1Label As System.Windows.Forms.Label
        Dim Lesson_2Label As System.Windows.Forms.Label
        Dim Period_A2Label As System.Windows.Forms.Label
        Dim Period_B2Label As System.Windows.Forms.Label
        Dim Period_C2Label As System.Windows.Forms.Label
        Dim Final_Exams_2Label As System.Windows.Forms.Label
        Dim Final_Grade_2Label As System.Windows.Forms.Label
        Dim Lesson_3Label As System.Windows.Forms.Label
        Dim Period_A3Label As System.Windows.Forms.Label
        Dim Period_B3Label As System.Windows.Forms.Label
        Dim Period_C3Label As System.Windows.Forms.Label
        Dim Final_Exams_3Label As System.Windows.Forms.Label
        Dim Final_Grade_3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Εισαγωγή_ΜαθητώνBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Εισαγωγή_ΜαθητώνTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_ΜαθητώνTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΠατρώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΤάξηTextBox = New System.Windows.Forms.TextBox()
        Me.PhotoPictureBox = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Εισαγωγή_ΜαθητώνDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lesson_1TextBox = New System.Windows.Forms.TextBox()
        Me.Period_A1TextBox = New System.Windows.Forms.TextBox()
        Me.Period_B1TextBox = New System.Windows.Forms.TextBox()
        Me.Period_C1TextBox = New System.Windows.Forms.TextBox()
        Me.Final_Exams_1TextBox = New System.Windows.Forms.TextBox()
        Me.Final_Grade_1TextBox = New System.Windows.Forms.TextBox()
        Me.Lesson_2TextBox = New System.Windows.Forms.TextBox()
        Me.Period_A2TextBox = New System.Windows.Forms.TextBox()
        Me.Period_B2TextBox = New System.Windows.Forms.TextBox()
        Me.Period_C2TextBox = New System.Windows.Forms.TextBox()
        Me.Final_Exams_2TextBox = New System.Windows.Forms.TextBox()
        Me.Final_Grade_2TextBox = New System.Windows.Forms.TextBox()
        Me.Lesson_3TextBox = New System.Windows.Forms.TextBox()
        Me.Period_A3TextBox = New System.Windows.Forms.TextBox()
        Me.Period_B3TextBox = New System.Windows.Forms.TextBox()
        Me.Period_C3TextBox = New System.Windows.Forms.TextBox()
        Me.Final_Exams_3TextBox = New System.Windows.Forms.TextBox()
        Me.Final_Grade_3TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FillByStudentToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕπώνυμοToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕπώνυμοToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΌνομαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΌνομαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΤάξηToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΤάξηToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByStudentToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΠατρώνυμοLabel = New System.Windows.Forms.Label()
        ΤάξηLabel = New System.Windows.Forms.Label()
        ΦωτοLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        Lesson_1Label = New System.Windows.Forms.Label()
        Period_A1Label = New System.Windows.Forms.Label()
        Period_B1Label = New System.Windows.Forms.Label()
        Period_C1Label = New System.Windows.Forms.Label()
        Final_Exams_1Label = New System.Windows.Forms.Label()
        Final_Grade_1Label = New System.Windows.Forms.Label()
        Lesson_2Label = New System.Windows.Forms.Label()
        Period_A2Label = New System.Windows.Forms.Label()
        Period_B2Label = New System.Windows.Forms.Label()
        Period_C2Label = New System.Windows.Forms.Label()
        Final_Exams_2Label = New System.Windows.Forms.Label()
        Final_Grade_2Label = New System.Windows.Forms.Label()
        Lesson_3Label = New System.Windows.Forms.Label()
        Period_A3Label = New System.Windows.Forms.Label()
        Period_B3Label = New System.Windows.Forms.Label()
        Period_C3Label = New System.Windows.Forms.Label()
        Final_Exams_3Label = New System.Windows.Forms.Label()
        Final_Grade_3Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_ΜαθητώνBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_ΜαθητώνBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.SuspendLayout()
        CType(Me.PhotoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_ΜαθητώνDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByStudentToolStrip.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.DarkRed
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(3, 50)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(135, 25)
        Κωδικός_μαθητήLabel.TabIndex = 1
        Κωδικός_μαθητήLabel.Text = "ID Student:"
        Κωδικός_μαθητήLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.DarkRed
        ΕπώνυμοLabel.Location = New System.Drawing.Point(3, 75)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(135, 25)
        ΕπώνυμοLabel.TabIndex = 3
        ΕπώνυμοLabel.Text = "Surname:"
        ΕπώνυμοLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.DarkRed
        ΌνομαLabel.Location = New System.Drawing.Point(3, 100)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(135, 25)
        ΌνομαLabel.TabIndex = 5
        ΌνομαLabel.Text = "Name:"
        ΌνομαLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΠατρώνυμοLabel
        '
        ΠατρώνυμοLabel.AutoSize = True
        ΠατρώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΠατρώνυμοLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΠατρώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΠατρώνυμοLabel.ForeColor = System.Drawing.Color.DarkRed
        ΠατρώνυμοLabel.Location = New System.Drawing.Point(3, 125)
        ΠατρώνυμοLabel.Name = "ΠατρώνυμοLabel"
        ΠατρώνυμοLabel.Size = New System.Drawing.Size(135, 25)
        ΠατρώνυμοLabel.TabIndex = 7
        ΠατρώνυμοLabel.Text = "Father:"
        ΠατρώνυμοLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΤάξηLabel
        '
        ΤάξηLabel.AutoSize = True
        ΤάξηLabel.BackColor = System.Drawing.Color.Transparent
        ΤάξηLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΤάξηLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΤάξηLabel.ForeColor = System.Drawing.Color.DarkRed
        ΤάξηLabel.Location = New System.Drawing.Point(3, 200)
        ΤάξηLabel.Name = "ΤάξηLabel"
        ΤάξηLabel.Size = New System.Drawing.Size(135, 25)
        ΤάξηLabel.TabIndex = 9
        ΤάξηLabel.Text = "Class:"
        ΤάξηLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΦωτοLabel
        '
        ΦωτοLabel.AutoSize = True
        ΦωτοLabel.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(ΦωτοLabel, 2)
        ΦωτοLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΦωτοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΦωτοLabel.ForeColor = System.Drawing.Color.DarkRed
        ΦωτοLabel.Location = New System.Drawing.Point(3, 225)
        ΦωτοLabel.Name = "ΦωτοLabel"
        ΦωτοLabel.Size = New System.Drawing.Size(330, 25)
        ΦωτοLabel.TabIndex = 22
        ΦωτοLabel.Text = "Student Image:"
        ΦωτοLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.BackColor = System.Drawing.Color.Transparent
        EmailLabel.Dock = System.Windows.Forms.DockStyle.Fill
        EmailLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        EmailLabel.ForeColor = System.Drawing.Color.DarkRed
        EmailLabel.Location = New System.Drawing.Point(3, 150)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(135, 25)
        EmailLabel.TabIndex = 48
        EmailLabel.Text = "Email:"
        EmailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.BackColor = System.Drawing.Color.Transparent
        PhoneLabel.Dock = System.Windows.Forms.DockStyle.Fill
        PhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        PhoneLabel.ForeColor = System.Drawing.Color.DarkRed
        PhoneLabel.Location = New System.Drawing.Point(3, 175)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(135, 25)
        PhoneLabel.TabIndex = 49
        PhoneLabel.Text = "Phone:"
        PhoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lesson_1Label
        '
        Lesson_1Label.AutoSize = True
        Lesson_1Label.BackColor = System.Drawing.Color.Transparent
        Lesson_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Lesson_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Lesson_1Label.ForeColor = System.Drawing.Color.OrangeRed
        Lesson_1Label.Location = New System.Drawing.Point(339, 75)
        Lesson_1Label.Name = "Lesson_1Label"
        Lesson_1Label.Size = New System.Drawing.Size(162, 25)
        Lesson_1Label.TabIndex = 50
        Lesson_1Label.Text = "COURSE 1:"
        Lesson_1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_A1Label
        '
        Period_A1Label.AutoSize = True
        Period_A1Label.BackColor = System.Drawing.Color.Transparent
        Period_A1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_A1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_A1Label.ForeColor = System.Drawing.Color.DarkRed
        Period_A1Label.Location = New System.Drawing.Point(339, 100)
        Period_A1Label.Name = "Period_A1Label"
        Period_A1Label.Size = New System.Drawing.Size(162, 25)
        Period_A1Label.TabIndex = 51
        Period_A1Label.Text = "Period A1:"
        Period_A1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_B1Label
        '
        Period_B1Label.AutoSize = True
        Period_B1Label.BackColor = System.Drawing.Color.Transparent
        Period_B1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_B1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_B1Label.ForeColor = System.Drawing.Color.DarkRed
        Period_B1Label.Location = New System.Drawing.Point(339, 125)
        Period_B1Label.Name = "Period_B1Label"
        Period_B1Label.Size = New System.Drawing.Size(162, 25)
        Period_B1Label.TabIndex = 52
        Period_B1Label.Text = "Period B1:"
        Period_B1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_C1Label
        '
        Period_C1Label.AutoSize = True
        Period_C1Label.BackColor = System.Drawing.Color.Transparent
        Period_C1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_C1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_C1Label.ForeColor = System.Drawing.Color.DarkRed
        Period_C1Label.Location = New System.Drawing.Point(339, 150)
        Period_C1Label.Name = "Period_C1Label"
        Period_C1Label.Size = New System.Drawing.Size(162, 25)
        Period_C1Label.TabIndex = 53
        Period_C1Label.Text = "Period C1:"
        Period_C1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Final_Exams_1Label
        '
        Final_Exams_1Label.AutoSize = True
        Final_Exams_1Label.BackColor = System.Drawing.Color.Transparent
        Final_Exams_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Final_Exams_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Final_Exams_1Label.ForeColor = System.Drawing.Color.DarkRed
        Final_Exams_1Label.Location = New System.Drawing.Point(339, 175)
        Final_Exams_1Label.Name = "Final_Exams_1Label"
        Final_Exams_1Label.Size = New System.Drawing.Size(162, 25)
        Final_Exams_1Label.TabIndex = 54
        Final_Exams_1Label.Text = "Final Exams 1:"
        Final_Exams_1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Final_Grade_1Label
        '
        Final_Grade_1Label.AutoSize = True
        Final_Grade_1Label.BackColor = System.Drawing.Color.Transparent
        Final_Grade_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Final_Grade_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Final_Grade_1Label.ForeColor = System.Drawing.Color.DarkRed
        Final_Grade_1Label.Location = New System.Drawing.Point(339, 200)
        Final_Grade_1Label.Name = "Final_Grade_1Label"
        Final_Grade_1Label.Size = New System.Drawing.Size(162, 25)
        Final_Grade_1Label.TabIndex = 55
        Final_Grade_1Label.Text = "Final Grade 1:"
        Final_Grade_1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lesson_2Label
        '
        Lesson_2Label.AutoSize = True
        Lesson_2Label.BackColor = System.Drawing.Color.Transparent
        Lesson_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Lesson_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Lesson_2Label.ForeColor = System.Drawing.Color.OrangeRed
        Lesson_2Label.Location = New System.Drawing.Point(675, 75)
        Lesson_2Label.Name = "Lesson_2Label"
        Lesson_2Label.Size = New System.Drawing.Size(162, 25)
        Lesson_2Label.TabIndex = 56
        Lesson_2Label.Text = "COURSE 2:"
        Lesson_2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_A2Label
        '
        Period_A2Label.AutoSize = True
        Period_A2Label.BackColor = System.Drawing.Color.Transparent
        Period_A2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_A2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_A2Label.ForeColor = System.Drawing.Color.DarkRed
        Period_A2Label.Location = New System.Drawing.Point(675, 100)
        Period_A2Label.Name = "Period_A2Label"
        Period_A2Label.Size = New System.Drawing.Size(162, 25)
        Period_A2Label.TabIndex = 57
        Period_A2Label.Text = "Period A2:"
        Period_A2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_B2Label
        '
        Period_B2Label.AutoSize = True
        Period_B2Label.BackColor = System.Drawing.Color.Transparent
        Period_B2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_B2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_B2Label.ForeColor = System.Drawing.Color.DarkRed
        Period_B2Label.Location = New System.Drawing.Point(675, 125)
        Period_B2Label.Name = "Period_B2Label"
        Period_B2Label.Size = New System.Drawing.Size(162, 25)
        Period_B2Label.TabIndex = 58
        Period_B2Label.Text = "Period B2:"
        Period_B2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_C2Label
        '
        Period_C2Label.AutoSize = True
        Period_C2Label.BackColor = System.Drawing.Color.Transparent
        Period_C2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_C2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_C2Label.ForeColor = System.Drawing.Color.DarkRed
        Period_C2Label.Location = New System.Drawing.Point(675, 150)
        Period_C2Label.Name = "Period_C2Label"
        Period_C2Label.Size = New System.Drawing.Size(162, 25)
        Period_C2Label.TabIndex = 59
        Period_C2Label.Text = "Period C2:"
        Period_C2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Final_Exams_2Label
        '
        Final_Exams_2Label.AutoSize = True
        Final_Exams_2Label.BackColor = System.Drawing.Color.Transparent
        Final_Exams_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Final_Exams_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Final_Exams_2Label.ForeColor = System.Drawing.Color.DarkRed
        Final_Exams_2Label.Location = New System.Drawing.Point(675, 175)
        Final_Exams_2Label.Name = "Final_Exams_2Label"
        Final_Exams_2Label.Size = New System.Drawing.Size(162, 25)
        Final_Exams_2Label.TabIndex = 60
        Final_Exams_2Label.Text = "Final Exams 2:"
        Final_Exams_2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Final_Grade_2Label
        '
        Final_Grade_2Label.AutoSize = True
        Final_Grade_2Label.BackColor = System.Drawing.Color.Transparent
        Final_Grade_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Final_Grade_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Final_Grade_2Label.ForeColor = System.Drawing.Color.DarkRed
        Final_Grade_2Label.Location = New System.Drawing.Point(675, 200)
        Final_Grade_2Label.Name = "Final_Grade_2Label"
        Final_Grade_2Label.Size = New System.Drawing.Size(162, 25)
        Final_Grade_2Label.TabIndex = 61
        Final_Grade_2Label.Text = "Final Grade 2:"
        Final_Grade_2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lesson_3Label
        '
        Lesson_3Label.AutoSize = True
        Lesson_3Label.BackColor = System.Drawing.Color.Transparent
        Lesson_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Lesson_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Lesson_3Label.ForeColor = System.Drawing.Color.OrangeRed
        Lesson_3Label.Location = New System.Drawing.Point(1011, 75)
        Lesson_3Label.Name = "Lesson_3Label"
        Lesson_3Label.Size = New System.Drawing.Size(162, 25)
        Lesson_3Label.TabIndex = 62
        Lesson_3Label.Text = "COURSE 3:"
        Lesson_3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_A3Label
        '
        Period_A3Label.AutoSize = True
        Period_A3Label.BackColor = System.Drawing.Color.Transparent
        Period_A3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_A3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_A3Label.ForeColor = System.Drawing.Color.DarkRed
        Period_A3Label.Location = New System.Drawing.Point(1011, 100)
        Period_A3Label.Name = "Period_A3Label"
        Period_A3Label.Size = New System.Drawing.Size(162, 25)
        Period_A3Label.TabIndex = 63
        Period_A3Label.Text = "Period A3:"
        Period_A3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_B3Label
        '
        Period_B3Label.AutoSize = True
        Period_B3Label.BackColor = System.Drawing.Color.Transparent
        Period_B3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_B3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_B3Label.ForeColor = System.Drawing.Color.DarkRed
        Period_B3Label.Location = New System.Drawing.Point(1011, 125)
        Period_B3Label.Name = "Period_B3Label"
        Period_B3Label.Size = New System.Drawing.Size(162, 25)
        Period_B3Label.TabIndex = 64
        Period_B3Label.Text = "Period B3:"
        Period_B3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Period_C3Label
        '
        Period_C3Label.AutoSize = True
        Period_C3Label.BackColor = System.Drawing.Color.Transparent
        Period_C3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Period_C3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Period_C3Label.ForeColor = System.Drawing.Color.DarkRed
        Period_C3Label.Location = New System.Drawing.Point(1011, 150)
        Period_C3Label.Name = "Period_C3Label"
        Period_C3Label.Size = New System.Drawing.Size(162, 25)
        Period_C3Label.TabIndex = 65
        Period_C3Label.Text = "Period C3:"
        Period_C3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Final_Exams_3Label
        '
        Final_Exams_3Label.AutoSize = True
        Final_Exams_3Label.BackColor = System.Drawing.Color.Transparent
        Final_Exams_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Final_Exams_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Final_Exams_3Label.ForeColor = System.Drawing.Color.DarkRed
        Final_Exams_3Label.Location = New System.Drawing.Point(1011, 175)
        Final_Exams_3Label.Name = "Final_Exams_3Label"
        Final_Exams_3Label.Size = New System.Drawing.Size(162, 25)
        Final_Exams_3Label.TabIndex = 66
        Final_Exams_3Label.Text = "Final Exams 3:"
        Final_Exams_3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Final_Grade_3Label
        '
        Final_Grade_3Label.AutoSize = True
        Final_Grade_3Label.BackColor = System.Drawing.Color.Transparent
        Final_Grade_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Final_Grade_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Final_Grade_3Label.ForeColor = System.Drawing.Color.DarkRed
        Final_Grade_3Label.Location = New System.Drawing.Point(1011, 200)
        Final_Grade_3Label.Name = "Final_Grade_3Label"
        Final_Grade_3Label.Size = New System.Drawing.Size(162, 25)
        Final_Grade_3Label.TabIndex = 67
        Final_Grade_3Label.Text = "Final Grade 3:"
        Final_Grade_3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Εισαγωγή_ΜαθητώνBindingSource
        '
        Me.Εισαγωγή_ΜαθητώνBindingSource.DataMember = "Εισαγωγή Μαθητών"
        Me.Εισαγωγή_ΜαθητώνBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Εισαγωγή_ΜαθητώνTableAdapter
        '
        Me.Εισαγωγή_ΜαθητώνTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Me.Εισαγωγή_ΜαθητώνTableAdapter
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Εισαγωγή_ΜαθητώνBindingNavigator
        '
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.BindingSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem})
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Name = "Εισαγωγή_ΜαθητώνBindingNavigator"
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Size = New System.Drawing.Size(1350, 25)
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.TabIndex = 0
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Text = "BindingNavigator1"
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
        'Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem
        '
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Image = CType(resources.GetObject("Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Name = "Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem"
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Κωδικός μαθητή", True))
        ' An empty box stands for no ID, as on .NET; Mono cannot parse it as a number and keeps the focus in it.
        AddHandler Me.Κωδικός_μαθητήTextBox.DataBindings("Text").Parse, Sub(sender As Object, e As System.Windows.Forms.ConvertEventArgs) If CStr(e.Value) = "" Then e.Value = System.DBNull.Value
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(144, 53)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(77, 21)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 2
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(144, 78)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(140, 21)
        Me.ΕπώνυμοTextBox.TabIndex = 4
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(144, 103)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(140, 21)
        Me.ΌνομαTextBox.TabIndex = 6
        '
        'ΠατρώνυμοTextBox
        '
        Me.ΠατρώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Πατρώνυμο", True))
        Me.ΠατρώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΠατρώνυμοTextBox.Location = New System.Drawing.Point(144, 128)
        Me.ΠατρώνυμοTextBox.Name = "ΠατρώνυμοTextBox"
        Me.ΠατρώνυμοTextBox.Size = New System.Drawing.Size(140, 21)
        Me.ΠατρώνυμοTextBox.TabIndex = 8
        '
        'ΤάξηTextBox
        '
        Me.ΤάξηTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Τάξη", True))
        Me.ΤάξηTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΤάξηTextBox.Location = New System.Drawing.Point(144, 203)
        Me.ΤάξηTextBox.Name = "ΤάξηTextBox"
        Me.ΤάξηTextBox.Size = New System.Drawing.Size(77, 21)
        Me.ΤάξηTextBox.TabIndex = 10
        '
        'PhotoPictureBox
        '
        Me.PhotoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.PhotoPictureBox, 2)
        Me.PhotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Εισαγωγή_ΜαθητώνBindingSource, "Φωτο", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.PhotoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PhotoPictureBox.Location = New System.Drawing.Point(3, 253)
        Me.PhotoPictureBox.Name = "PhotoPictureBox"
        Me.PhotoPictureBox.Size = New System.Drawing.Size(330, 343)
        Me.PhotoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PhotoPictureBox.TabIndex = 23
        Me.PhotoPictureBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button1, 2)
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(3, 602)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(330, 34)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Add Image"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button3, 2)
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(339, 642)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(246, 34)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "Save New Student"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button2, 2)
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(3, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(330, 44)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "Insert New Student"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button4, 2)
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1011, 642)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(247, 34)
        Me.Button4.TabIndex = 48
        Me.Button4.Text = "Export Table to Excel"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Email", True))
        Me.EmailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.EmailTextBox.Location = New System.Drawing.Point(144, 153)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(140, 21)
        Me.EmailTextBox.TabIndex = 49
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Phone", True))
        Me.PhoneTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.PhoneTextBox.Location = New System.Drawing.Point(144, 178)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(140, 21)
        Me.PhoneTextBox.TabIndex = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Κωδικός μαθητή"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID Student"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Εισαγωγή_ΜαθητώνDataGridView
        '
        Me.Εισαγωγή_ΜαθητώνDataGridView.AllowUserToAddRows = False
        Me.Εισαγωγή_ΜαθητώνDataGridView.AutoGenerateColumns = False
        Me.Εισαγωγή_ΜαθητώνDataGridView.BackgroundColor = System.Drawing.Color.Azure
        Me.Εισαγωγή_ΜαθητώνDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Εισαγωγή_ΜαθητώνDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.TableLayoutPanel1.SetColumnSpan(Me.Εισαγωγή_ΜαθητώνDataGridView, 6)
        Me.Εισαγωγή_ΜαθητώνDataGridView.DataSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        Me.Εισαγωγή_ΜαθητώνDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Εισαγωγή_ΜαθητώνDataGridView.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.Εισαγωγή_ΜαθητώνDataGridView.Location = New System.Drawing.Point(339, 253)
        Me.Εισαγωγή_ΜαθητώνDataGridView.Name = "Εισαγωγή_ΜαθητώνDataGridView"
        Me.TableLayoutPanel1.SetRowSpan(Me.Εισαγωγή_ΜαθητώνDataGridView, 2)
        Me.Εισαγωγή_ΜαθητώνDataGridView.Size = New System.Drawing.Size(1008, 383)
        Me.Εισαγωγή_ΜαθητώνDataGridView.TabIndex = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Κωδικός μαθητή"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ID Student"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Επώνυμο"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Surname"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Όνομα"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Πατρώνυμο"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Father"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Τάξη"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Class"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Lesson 1"
        Me.DataGridViewTextBoxColumn19.HeaderText = "COURSE 1"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Period A1"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Period A1"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Period B1"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Period B1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Period C1"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Period C1"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Final Exams 1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Final Exams 1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Final Grade 1"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Final Grade 1"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Lesson 2"
        Me.DataGridViewTextBoxColumn25.HeaderText = "COURSE 2"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Period A2"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Period A2"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Period B2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Period B2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Period C2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Period C2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Final Exams 2"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Final Exams 2"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Final Grade 2"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Final Grade 2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Lesson 3"
        Me.DataGridViewTextBoxColumn31.HeaderText = "COURSE 3"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Period A3"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Period A3"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Period B3"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Period B3"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Period C3"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Period C3"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Final Exams 3"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Final Exams 3"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Final Grade 3"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Final Grade 3"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'Lesson_1TextBox
        '
        Me.Lesson_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Lesson 1", True))
        Me.Lesson_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Lesson_1TextBox.ForeColor = System.Drawing.Color.OrangeRed
        Me.Lesson_1TextBox.Location = New System.Drawing.Point(507, 78)
        Me.Lesson_1TextBox.Name = "Lesson_1TextBox"
        Me.Lesson_1TextBox.Size = New System.Drawing.Size(120, 21)
        Me.Lesson_1TextBox.TabIndex = 51
        '
        'Period_A1TextBox
        '
        Me.Period_A1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period A1", True))
        Me.Period_A1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_A1TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_A1TextBox.Location = New System.Drawing.Point(507, 103)
        Me.Period_A1TextBox.Name = "Period_A1TextBox"
        Me.Period_A1TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_A1TextBox.TabIndex = 52
        '
        'Period_B1TextBox
        '
        Me.Period_B1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period B1", True))
        Me.Period_B1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_B1TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_B1TextBox.Location = New System.Drawing.Point(507, 128)
        Me.Period_B1TextBox.Name = "Period_B1TextBox"
        Me.Period_B1TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_B1TextBox.TabIndex = 53
        '
        'Period_C1TextBox
        '
        Me.Period_C1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period C1", True))
        Me.Period_C1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_C1TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_C1TextBox.Location = New System.Drawing.Point(507, 153)
        Me.Period_C1TextBox.Name = "Period_C1TextBox"
        Me.Period_C1TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_C1TextBox.TabIndex = 54
        '
        'Final_Exams_1TextBox
        '
        Me.Final_Exams_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Final Exams 1", True))
        Me.Final_Exams_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Final_Exams_1TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Final_Exams_1TextBox.Location = New System.Drawing.Point(507, 178)
        Me.Final_Exams_1TextBox.Name = "Final_Exams_1TextBox"
        Me.Final_Exams_1TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Final_Exams_1TextBox.TabIndex = 55
        '
        'Final_Grade_1TextBox
        '
        Me.Final_Grade_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Final Grade 1", True))
        Me.Final_Grade_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Final_Grade_1TextBox.ForeColor = System.Drawing.Color.Red
        Me.Final_Grade_1TextBox.Location = New System.Drawing.Point(507, 203)
        Me.Final_Grade_1TextBox.Name = "Final_Grade_1TextBox"
        Me.Final_Grade_1TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Final_Grade_1TextBox.TabIndex = 56
        '
        'Lesson_2TextBox
        '
        Me.Lesson_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Lesson 2", True))
        Me.Lesson_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Lesson_2TextBox.ForeColor = System.Drawing.Color.OrangeRed
        Me.Lesson_2TextBox.Location = New System.Drawing.Point(843, 78)
        Me.Lesson_2TextBox.Name = "Lesson_2TextBox"
        Me.Lesson_2TextBox.Size = New System.Drawing.Size(120, 21)
        Me.Lesson_2TextBox.TabIndex = 57
        '
        'Period_A2TextBox
        '
        Me.Period_A2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period A2", True))
        Me.Period_A2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_A2TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_A2TextBox.Location = New System.Drawing.Point(843, 103)
        Me.Period_A2TextBox.Name = "Period_A2TextBox"
        Me.Period_A2TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_A2TextBox.TabIndex = 58
        '
        'Period_B2TextBox
        '
        Me.Period_B2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period B2", True))
        Me.Period_B2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_B2TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_B2TextBox.Location = New System.Drawing.Point(843, 128)
        Me.Period_B2TextBox.Name = "Period_B2TextBox"
        Me.Period_B2TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_B2TextBox.TabIndex = 59
        '
        'Period_C2TextBox
        '
        Me.Period_C2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period C2", True))
        Me.Period_C2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_C2TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_C2TextBox.Location = New System.Drawing.Point(843, 153)
        Me.Period_C2TextBox.Name = "Period_C2TextBox"
        Me.Period_C2TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_C2TextBox.TabIndex = 60
        '
        'Final_Exams_2TextBox
        '
        Me.Final_Exams_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Final Exams 2", True))
        Me.Final_Exams_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Final_Exams_2TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Final_Exams_2TextBox.Location = New System.Drawing.Point(843, 178)
        Me.Final_Exams_2TextBox.Name = "Final_Exams_2TextBox"
        Me.Final_Exams_2TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Final_Exams_2TextBox.TabIndex = 61
        '
        'Final_Grade_2TextBox
        '
        Me.Final_Grade_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Final Grade 2", True))
        Me.Final_Grade_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Final_Grade_2TextBox.ForeColor = System.Drawing.Color.Red
        Me.Final_Grade_2TextBox.Location = New System.Drawing.Point(843, 203)
        Me.Final_Grade_2TextBox.Name = "Final_Grade_2TextBox"
        Me.Final_Grade_2TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Final_Grade_2TextBox.TabIndex = 62
        '
        'Lesson_3TextBox
        '
        Me.Lesson_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Lesson 3", True))
        Me.Lesson_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Lesson_3TextBox.ForeColor = System.Drawing.Color.OrangeRed
        Me.Lesson_3TextBox.Location = New System.Drawing.Point(1179, 78)
        Me.Lesson_3TextBox.Name = "Lesson_3TextBox"
        Me.Lesson_3TextBox.Size = New System.Drawing.Size(121, 21)
        Me.Lesson_3TextBox.TabIndex = 63
        '
        'Period_A3TextBox
        '
        Me.Period_A3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period A3", True))
        Me.Period_A3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_A3TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_A3TextBox.Location = New System.Drawing.Point(1179, 103)
        Me.Period_A3TextBox.Name = "Period_A3TextBox"
        Me.Period_A3TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_A3TextBox.TabIndex = 64
        '
        'Period_B3TextBox
        '
        Me.Period_B3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period B3", True))
        Me.Period_B3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_B3TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_B3TextBox.Location = New System.Drawing.Point(1179, 128)
        Me.Period_B3TextBox.Name = "Period_B3TextBox"
        Me.Period_B3TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_B3TextBox.TabIndex = 65
        '
        'Period_C3TextBox
        '
        Me.Period_C3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Period C3", True))
        Me.Period_C3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Period_C3TextBox.ForeColor = System.Drawing.Color.Green
        Me.Period_C3TextBox.Location = New System.Drawing.Point(1179, 153)
        Me.Period_C3TextBox.Name = "Period_C3TextBox"
        Me.Period_C3TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Period_C3TextBox.TabIndex = 66
        '
        'Final_Exams_3TextBox
        '
        Me.Final_Exams_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Final Exams 3", True))
        Me.Final_Exams_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Final_Exams_3TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Final_Exams_3TextBox.Location = New System.Drawing.Point(1179, 178)
        Me.Final_Exams_3TextBox.Name = "Final_Exams_3TextBox"
        Me.Final_Exams_3TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Final_Exams_3TextBox.TabIndex = 67
        '
        'Final_Grade_3TextBox
        '
        Me.Final_Grade_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Final Grade 3", True))
        Me.Final_Grade_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Final_Grade_3TextBox.ForeColor = System.Drawing.Color.Red
        Me.Final_Grade_3TextBox.Location = New System.Drawing.Point(1179, 203)
        Me.Final_Grade_3TextBox.Name = "Final_Grade_3TextBox"
        Me.Final_Grade_3TextBox.Size = New System.Drawing.Size(51, 21)
        Me.Final_Grade_3TextBox.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 6)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(339, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1008, 50)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "GENERAL STUDENT PERFORMANCE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FillByStudentToolStrip
        '
        Me.FillByStudentToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕπώνυμοToolStripLabel, Me.ΕπώνυμοToolStripTextBox, Me.ΌνομαToolStripLabel, Me.ΌνομαToolStripTextBox, Me.ΤάξηToolStripLabel, Me.ΤάξηToolStripTextBox, Me.FillByStudentToolStripButton})
        Me.FillByStudentToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.FillByStudentToolStrip.Name = "FillByStudentToolStrip"
        Me.FillByStudentToolStrip.Size = New System.Drawing.Size(1350, 25)
        Me.FillByStudentToolStrip.TabIndex = 70
        Me.FillByStudentToolStrip.Text = "FillByStudentToolStrip"
        '
        'ΕπώνυμοToolStripLabel
        '
        Me.ΕπώνυμοToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕπώνυμοToolStripLabel.Name = "ΕπώνυμοToolStripLabel"
        Me.ΕπώνυμοToolStripLabel.Size = New System.Drawing.Size(67, 22)
        Me.ΕπώνυμοToolStripLabel.Text = "Surname:"
        '
        'ΕπώνυμοToolStripTextBox
        '
        Me.ΕπώνυμοToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοToolStripTextBox.Name = "ΕπώνυμοToolStripTextBox"
        Me.ΕπώνυμοToolStripTextBox.Size = New System.Drawing.Size(170, 25)
        Me.ΕπώνυμοToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(170, 0)
        '
        'ΌνομαToolStripLabel
        '
        Me.ΌνομαToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΌνομαToolStripLabel.Name = "ΌνομαToolStripLabel"
        Me.ΌνομαToolStripLabel.Size = New System.Drawing.Size(49, 22)
        Me.ΌνομαToolStripLabel.Text = "Name:"
        '
        'ΌνομαToolStripTextBox
        '
        Me.ΌνομαToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαToolStripTextBox.Name = "ΌνομαToolStripTextBox"
        Me.ΌνομαToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.ΌνομαToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ΤάξηToolStripLabel
        '
        Me.ΤάξηToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΤάξηToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΤάξηToolStripLabel.Name = "ΤάξηToolStripLabel"
        Me.ΤάξηToolStripLabel.Size = New System.Drawing.Size(44, 22)
        Me.ΤάξηToolStripLabel.Text = "Class:"
        '
        'ΤάξηToolStripTextBox
        '
        Me.ΤάξηToolStripTextBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΤάξηToolStripTextBox.Name = "ΤάξηToolStripTextBox"
        Me.ΤάξηToolStripTextBox.Size = New System.Drawing.Size(50, 25)
        Me.ΤάξηToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        '
        'FillByStudentToolStripButton
        '
        Me.FillByStudentToolStripButton.BackColor = System.Drawing.Color.Red
        Me.FillByStudentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByStudentToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.FillByStudentToolStripButton.ForeColor = System.Drawing.Color.Black
        Me.FillByStudentToolStripButton.Name = "FillByStudentToolStripButton"
        Me.FillByStudentToolStripButton.Size = New System.Drawing.Size(105, 22)
        Me.FillByStudentToolStripButton.Text = "Select Student!"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button5, 2)
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(675, 642)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(246, 34)
        Me.Button5.TabIndex = 71
        Me.Button5.Text = "Save Any Change"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackgroundImage = CType(resources.GetObject("TableLayoutPanel1.BackgroundImage"), System.Drawing.Image)
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Final_Grade_3TextBox, 7, 7)
        Me.TableLayoutPanel1.Controls.Add(Final_Grade_3Label, 6, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Final_Exams_3TextBox, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Κωδικός_μαθητήLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_C3TextBox, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(ΕπώνυμοLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_B3TextBox, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Final_Exams_3Label, 6, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_A3TextBox, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Lesson_3TextBox, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(ΌνομαLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Period_C3Label, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(ΠατρώνυμοLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(EmailLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Period_B3Label, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Κωδικός_μαθητήTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕπώνυμοTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Period_A3Label, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΌνομαTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΠατρώνυμοTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Lesson_3Label, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.EmailTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(PhoneLabel, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Final_Grade_2TextBox, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Final_Grade_2Label, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Final_Exams_2TextBox, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(ΤάξηLabel, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_C2TextBox, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PhoneTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_B2TextBox, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Final_Exams_2Label, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_A2TextBox, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΤάξηTextBox, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Lesson_2TextBox, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(ΦωτοLabel, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Period_C2Label, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PhotoPictureBox, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Period_B2Label, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 6, 11)
        Me.TableLayoutPanel1.Controls.Add(Period_A2Label, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Final_Grade_1Label, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Lesson_2Label, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Final_Exams_1Label, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Period_C1Label, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Final_Grade_1TextBox, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Period_B1Label, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Final_Exams_1TextBox, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Period_A1Label, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_C1TextBox, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Lesson_1Label, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_B1TextBox, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Lesson_1TextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Period_A1TextBox, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Εισαγωγή_ΜαθητώνDataGridView, 2, 9)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1350, 679)
        Me.TableLayoutPanel1.TabIndex = 72
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FillByStudentToolStrip)
        Me.Controls.Add(Me.Εισαγωγή_ΜαθητώνBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form7"
        Me.Text = "NEW STUDENT ENTRY"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_ΜαθητώνBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_ΜαθητώνBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.PerformLayout()
        CType(Me.PhotoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_ΜαθητώνDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByStudentToolStrip.ResumeLayout(False)
        Me.FillByStudentToolStrip.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_ΜαθητώνBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_ΜαθητώνTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_ΜαθητώνTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Εισαγωγή_ΜαθητώνBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΠατρώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΤάξηTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhotoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Εισαγωγή_ΜαθητώνDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Lesson_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_A1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_B1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_C1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Final_Exams_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Final_Grade_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lesson_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_A2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_B2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_C2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Final_Exams_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Final_Grade_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lesson_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_A3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_B3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Period_C3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Final_Exams_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Final_Grade_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FillByStudentToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕπώνυμοToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕπώνυμοToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΌνομαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΌνομαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΤάξηToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΤάξηToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByStudentToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
