<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Dim Σωστό_ΛάθοςLabel As System.Windows.Forms.Label
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Ερώτηση_1Label As System.Windows.Forms.Label
        Dim Ερώτηση_2Label As System.Windows.Forms.Label
        Dim Ερώτηση_3Label As System.Windows.Forms.Label
        Dim Ερώτηση_4Label As System.Windows.Forms.Label
        Dim Ερώτηση_5Label As System.Windows.Forms.Label
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ΕνότηταToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Σωστού_ΛάθουςTableAdapter()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Απάντηση_1Label = New System.Windows.Forms.Label()
        Me.Απάντηση_1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2Label = New System.Windows.Forms.Label()
        Me.Απάντηση_2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3Label = New System.Windows.Forms.Label()
        Me.Απάντηση_3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4Label = New System.Windows.Forms.Label()
        Me.Απάντηση_4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕνότηταToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Σωστό_ΛάθοςLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label1 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.Απάντηση_5Label = New System.Windows.Forms.Label()
        Me.Απάντηση_5CheckBox = New System.Windows.Forms.CheckBox()
        Σωστό_ΛάθοςLabel = New System.Windows.Forms.Label()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Ερώτηση_1Label = New System.Windows.Forms.Label()
        Ερώτηση_2Label = New System.Windows.Forms.Label()
        Ερώτηση_3Label = New System.Windows.Forms.Label()
        Ερώτηση_4Label = New System.Windows.Forms.Label()
        Ερώτηση_5Label = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Σωστό_ΛάθοςLabel
        '
        Σωστό_ΛάθοςLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Σωστό_ΛάθοςLabel.AutoSize = True
        Σωστό_ΛάθοςLabel.BackColor = System.Drawing.Color.Transparent
        Σωστό_ΛάθοςLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Σωστό_ΛάθοςLabel.ForeColor = System.Drawing.Color.Gold
        Σωστό_ΛάθοςLabel.Location = New System.Drawing.Point(971, 223)
        Σωστό_ΛάθοςLabel.Name = "Σωστό_ΛάθοςLabel"
        Σωστό_ΛάθοςLabel.Size = New System.Drawing.Size(61, 20)
        Σωστό_ΛάθοςLabel.TabIndex = 11
        Σωστό_ΛάθοςLabel.Text = "Score:"
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.Navy
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(290, 193)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(83, 16)
        Κωδικός_μαθητήLabel.TabIndex = 66
        Κωδικός_μαθητήLabel.Text = "ID Student:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.Navy
        ΕπώνυμοLabel.Location = New System.Drawing.Point(290, 219)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(73, 16)
        ΕπώνυμοLabel.TabIndex = 68
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.Navy
        ΌνομαLabel.Location = New System.Drawing.Point(290, 245)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(53, 16)
        ΌνομαLabel.TabIndex = 70
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΗμερομηνίαLabel.ForeColor = System.Drawing.Color.Navy
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(290, 272)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(45, 16)
        ΗμερομηνίαLabel.TabIndex = 72
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.Yellow
        ΕνότηταLabel.Location = New System.Drawing.Point(39, 231)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel.TabIndex = 77
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.Yellow
        ΟμάδαLabel.Location = New System.Drawing.Point(39, 263)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 79
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Ερώτηση_1Label.AutoSize = True
        Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_1Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_1Label.Location = New System.Drawing.Point(11, 308)
        Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Ερώτηση_1Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_1Label.TabIndex = 81
        Ερώτηση_1Label.Text = "Question 1:"
        '
        'Ερώτηση_2Label
        '
        Ερώτηση_2Label.AutoSize = True
        Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_2Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_2Label.Location = New System.Drawing.Point(11, 397)
        Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Ερώτηση_2Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_2Label.TabIndex = 85
        Ερώτηση_2Label.Text = "Question 2:"
        '
        'Ερώτηση_3Label
        '
        Ερώτηση_3Label.AutoSize = True
        Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_3Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_3Label.Location = New System.Drawing.Point(11, 485)
        Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Ερώτηση_3Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_3Label.TabIndex = 89
        Ερώτηση_3Label.Text = "Question 3:"
        '
        'Ερώτηση_4Label
        '
        Ερώτηση_4Label.AutoSize = True
        Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_4Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_4Label.Location = New System.Drawing.Point(11, 574)
        Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Ερώτηση_4Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_4Label.TabIndex = 93
        Ερώτηση_4Label.Text = "Question 4:"
        '
        'Ερώτηση_5Label
        '
        Ερώτηση_5Label.AutoSize = True
        Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_5Label.ForeColor = System.Drawing.Color.Red
        Ερώτηση_5Label.Location = New System.Drawing.Point(15, 664)
        Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Ερώτηση_5Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_5Label.TabIndex = 106
        Ερώτηση_5Label.Text = "Question 5:"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Enabled = False
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of 0"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Enabled = False
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Enabled = False
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Enabled = False
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Enabled = False
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Εισαγωγή_εξέτασηςBindingNavigatorSaveItem
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Image = CType(resources.GetObject("Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Name = "Εισαγωγή_εξέτασηςBindingNavigatorSaveItem"
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Text = "Save Data"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(944, 317)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(134, 39)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(24, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(94, 13)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(944, 406)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(134, 39)
        Me.GroupBox2.TabIndex = 46
        Me.GroupBox2.TabStop = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(24, 14)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(94, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RadioButton5)
        Me.GroupBox3.Controls.Add(Me.RadioButton6)
        Me.GroupBox3.Location = New System.Drawing.Point(944, 494)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(134, 39)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(24, 15)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(96, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.RadioButton7)
        Me.GroupBox4.Controls.Add(Me.RadioButton8)
        Me.GroupBox4.Location = New System.Drawing.Point(946, 583)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(134, 39)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(24, 13)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(94, 14)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(947, 288)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 20)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "True"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(1013, 288)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 20)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "False"
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.ΕνότηταToolStripLabel.Text = "Ενότητα:"
        '
        'ΕνότηταToolStripTextBox
        '
        Me.ΕνότηταToolStripTextBox.Name = "ΕνότηταToolStripTextBox"
        Me.ΕνότηταToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.ΕνότηταToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ΟμάδαToolStripLabel
        '
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripLabel.Name = "ΟμάδαToolStripLabel"
        Me.ΟμάδαToolStripLabel.Size = New System.Drawing.Size(49, 22)
        Me.ΟμάδαToolStripLabel.Text = "Ομάδα:"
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
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(161, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Επιλογή_ενότητας_ομάδας"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(1069, 789)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(134, 34)
        Me.Button3.TabIndex = 50
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(1112, 223)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 20)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "% Percent"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(948, 76)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(260, 44)
        Me.Button2.TabIndex = 62
        Me.Button2.Text = "Save Examination"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(406, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(234, 44)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Insert New Examination"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(12, 66)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(265, 120)
        Me.GroupBox5.TabIndex = 63
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Timer"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.Location = New System.Drawing.Point(154, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "sec"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(11, 46)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "START"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.Location = New System.Drawing.Point(11, 81)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(137, 28)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Change Time"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.Location = New System.Drawing.Point(92, 46)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "STOP"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.Location = New System.Drawing.Point(105, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 24)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "sec"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Yellow
        Me.Button7.Location = New System.Drawing.Point(173, 46)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(86, 23)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "REFRESH"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(7, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 24)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "TIMER:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_Σωστού_ΛάθουςTableAdapter
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.ClearBeforeFill = True
        '
        'Εισαγωγή_εξέτασηςBindingNavigator
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.BindingSource = Me.Εισαγωγή_εξέτασηςBindingSource
        Me.Εισαγωγή_εξέτασηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Εισαγωγή_εξέτασηςBindingNavigator.DeleteItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5})
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Name = "Εισαγωγή_εξέτασηςBindingNavigator"
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1333, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 64
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem1.TextBox.MinimumSize = New System.Drawing.Size(50, 0)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        ' An empty box stands for no ID, as on .NET; Mono cannot parse it as a number and keeps the focus in it.
        AddHandler Me.Κωδικός_μαθητήTextBox.DataBindings("Text").Parse, Sub(sender As Object, e As System.Windows.Forms.ConvertEventArgs) If CStr(e.Value) = "" Then e.Value = System.DBNull.Value
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(379, 192)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(75, 21)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 67
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(379, 218)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(261, 21)
        Me.ΕπώνυμοTextBox.TabIndex = 69
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(379, 244)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(261, 21)
        Me.ΌνομαTextBox.TabIndex = 71
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(379, 270)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(261, 21)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 73
        '
        'Ασκήσεις_Σωστού_ΛάθουςBindingSource
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.DataMember = "Ασκήσεις Σωστού-Λάθους"
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Απάντηση_1Label
        '
        Me.Απάντηση_1Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_1Label.AutoSize = True
        Me.Απάντηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1Label.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_1Label.Location = New System.Drawing.Point(1112, 295)
        Me.Απάντηση_1Label.Name = "Απάντηση_1Label"
        Me.Απάντηση_1Label.Size = New System.Drawing.Size(69, 15)
        Me.Απάντηση_1Label.TabIndex = 83
        Me.Απάντηση_1Label.Text = "Answer 1:"
        '
        'Απάντηση_1CheckBox
        '
        Me.Απάντηση_1CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_1CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 1", True))
        Me.Απάντηση_1CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_1CheckBox.Location = New System.Drawing.Point(1106, 324)
        Me.Απάντηση_1CheckBox.Name = "Απάντηση_1CheckBox"
        Me.Απάντηση_1CheckBox.Size = New System.Drawing.Size(100, 32)
        Me.Απάντηση_1CheckBox.TabIndex = 84
        Me.Απάντηση_1CheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2Label
        '
        Me.Απάντηση_2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_2Label.AutoSize = True
        Me.Απάντηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2Label.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_2Label.Location = New System.Drawing.Point(1112, 396)
        Me.Απάντηση_2Label.Name = "Απάντηση_2Label"
        Me.Απάντηση_2Label.Size = New System.Drawing.Size(69, 15)
        Me.Απάντηση_2Label.TabIndex = 87
        Me.Απάντηση_2Label.Text = "Answer 2:"
        '
        'Απάντηση_2CheckBox
        '
        Me.Απάντηση_2CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_2CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 2", True))
        Me.Απάντηση_2CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_2CheckBox.Location = New System.Drawing.Point(1106, 415)
        Me.Απάντηση_2CheckBox.Name = "Απάντηση_2CheckBox"
        Me.Απάντηση_2CheckBox.Size = New System.Drawing.Size(100, 24)
        Me.Απάντηση_2CheckBox.TabIndex = 88
        Me.Απάντηση_2CheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3Label
        '
        Me.Απάντηση_3Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_3Label.AutoSize = True
        Me.Απάντηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3Label.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_3Label.Location = New System.Drawing.Point(1114, 482)
        Me.Απάντηση_3Label.Name = "Απάντηση_3Label"
        Me.Απάντηση_3Label.Size = New System.Drawing.Size(69, 15)
        Me.Απάντηση_3Label.TabIndex = 91
        Me.Απάντηση_3Label.Text = "Answer 3:"
        '
        'Απάντηση_3CheckBox
        '
        Me.Απάντηση_3CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_3CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 3", True))
        Me.Απάντηση_3CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_3CheckBox.Location = New System.Drawing.Point(1108, 504)
        Me.Απάντηση_3CheckBox.Name = "Απάντηση_3CheckBox"
        Me.Απάντηση_3CheckBox.Size = New System.Drawing.Size(100, 24)
        Me.Απάντηση_3CheckBox.TabIndex = 92
        Me.Απάντηση_3CheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4Label
        '
        Me.Απάντηση_4Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_4Label.AutoSize = True
        Me.Απάντηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4Label.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_4Label.Location = New System.Drawing.Point(1114, 571)
        Me.Απάντηση_4Label.Name = "Απάντηση_4Label"
        Me.Απάντηση_4Label.Size = New System.Drawing.Size(69, 15)
        Me.Απάντηση_4Label.TabIndex = 95
        Me.Απάντηση_4Label.Text = "Answer 4:"
        '
        'Απάντηση_4CheckBox
        '
        Me.Απάντηση_4CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_4CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 4", True))
        Me.Απάντηση_4CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_4CheckBox.Location = New System.Drawing.Point(1108, 591)
        Me.Απάντηση_4CheckBox.Name = "Απάντηση_4CheckBox"
        Me.Απάντηση_4CheckBox.Size = New System.Drawing.Size(100, 24)
        Me.Απάντηση_4CheckBox.TabIndex = 96
        Me.Απάντηση_4CheckBox.UseVisualStyleBackColor = False
        '
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel1, Me.ΕνότηταToolStripTextBox1, Me.ΟμάδαToolStripLabel1, Me.ΟμάδαToolStripTextBox1, Me.Επιλογή_ενότητας_ομάδαςToolStripButton1})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1333, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 97
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
        '
        'ΕνότηταToolStripLabel1
        '
        Me.ΕνότηταToolStripLabel1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel1.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel1.Name = "ΕνότηταToolStripLabel1"
        Me.ΕνότηταToolStripLabel1.Size = New System.Drawing.Size(51, 22)
        Me.ΕνότηταToolStripLabel1.Text = "Course:"
        '
        'ΕνότηταToolStripTextBox1
        '
        Me.ΕνότηταToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταToolStripTextBox1.Name = "ΕνότηταToolStripTextBox1"
        Me.ΕνότηταToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ΕνότηταToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ΟμάδαToolStripLabel1
        '
        Me.ΟμάδαToolStripLabel1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripLabel1.ForeColor = System.Drawing.Color.Red
        Me.ΟμάδαToolStripLabel1.Name = "ΟμάδαToolStripLabel1"
        Me.ΟμάδαToolStripLabel1.Size = New System.Drawing.Size(58, 22)
        Me.ΟμάδαToolStripLabel1.Text = "Chapter:"
        '
        'ΟμάδαToolStripTextBox1
        '
        Me.ΟμάδαToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαToolStripTextBox1.Name = "ΟμάδαToolStripTextBox1"
        Me.ΟμάδαToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ΟμάδαToolStripTextBox1.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'Επιλογή_ενότητας_ομάδαςToolStripButton1
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1.BackColor = System.Drawing.Color.Red
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton1"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1.Size = New System.Drawing.Size(173, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton1.Text = "Select Course and Chapter!"
        '
        'Σωστό_ΛάθοςLabel2
        '
        Me.Σωστό_ΛάθοςLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Σωστό_ΛάθοςLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Σωστό_ΛάθοςLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Σωστό-Λάθος", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Σωστό_ΛάθοςLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Σωστό_ΛάθοςLabel2.ForeColor = System.Drawing.Color.Red
        Me.Σωστό_ΛάθοςLabel2.Location = New System.Drawing.Point(1038, 220)
        Me.Σωστό_ΛάθοςLabel2.Name = "Σωστό_ΛάθοςLabel2"
        Me.Σωστό_ΛάθοςLabel2.Size = New System.Drawing.Size(59, 31)
        Me.Σωστό_ΛάθοςLabel2.TabIndex = 98
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(106, 230)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel2.TabIndex = 99
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(106, 264)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel2.TabIndex = 100
        '
        'Ερώτηση_1Label2
        '
        Me.Ερώτηση_1Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ερώτηση_1Label2.Location = New System.Drawing.Point(109, 308)
        Me.Ερώτηση_1Label2.Name = "Ερώτηση_1Label2"
        Me.Ερώτηση_1Label2.Size = New System.Drawing.Size(831, 69)
        Me.Ερώτηση_1Label2.TabIndex = 101
        '
        'Ερώτηση_2Label2
        '
        Me.Ερώτηση_2Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ερώτηση_2Label2.Location = New System.Drawing.Point(109, 397)
        Me.Ερώτηση_2Label2.Name = "Ερώτηση_2Label2"
        Me.Ερώτηση_2Label2.Size = New System.Drawing.Size(831, 69)
        Me.Ερώτηση_2Label2.TabIndex = 102
        '
        'Ερώτηση_3Label2
        '
        Me.Ερώτηση_3Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ερώτηση_3Label2.Location = New System.Drawing.Point(109, 485)
        Me.Ερώτηση_3Label2.Name = "Ερώτηση_3Label2"
        Me.Ερώτηση_3Label2.Size = New System.Drawing.Size(831, 69)
        Me.Ερώτηση_3Label2.TabIndex = 103
        '
        'Ερώτηση_4Label2
        '
        Me.Ερώτηση_4Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ερώτηση_4Label2.Location = New System.Drawing.Point(109, 574)
        Me.Ερώτηση_4Label2.Name = "Ερώτηση_4Label2"
        Me.Ερώτηση_4Label2.Size = New System.Drawing.Size(831, 69)
        Me.Ερώτηση_4Label2.TabIndex = 104
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.ForeColor = System.Drawing.Color.Gold
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(962, 148)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel1.TabIndex = 104
        Me.ΕνότηταLabel1.Text = "Course:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΕνότηταLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel3.ForeColor = System.Drawing.Color.Gold
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1035, 148)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel3.TabIndex = 105
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.ForeColor = System.Drawing.Color.Gold
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(962, 182)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel1.TabIndex = 105
        Me.ΟμάδαLabel1.Text = "Chapter:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΟμάδαLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel3.ForeColor = System.Drawing.Color.Gold
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1035, 182)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel3.TabIndex = 106
        '
        'Ερώτηση_5Label1
        '
        Me.Ερώτηση_5Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ερώτηση_5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ερώτηση_5Label1.Location = New System.Drawing.Point(109, 664)
        Me.Ερώτηση_5Label1.Name = "Ερώτηση_5Label1"
        Me.Ερώτηση_5Label1.Size = New System.Drawing.Size(831, 69)
        Me.Ερώτηση_5Label1.TabIndex = 107
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.RadioButton9)
        Me.GroupBox6.Controls.Add(Me.RadioButton10)
        Me.GroupBox6.Location = New System.Drawing.Point(946, 673)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(134, 39)
        Me.GroupBox6.TabIndex = 108
        Me.GroupBox6.TabStop = False
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(24, 13)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 6
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(94, 15)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 7
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'Απάντηση_5Label
        '
        Me.Απάντηση_5Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_5Label.AutoSize = True
        Me.Απάντηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5Label.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_5Label.Location = New System.Drawing.Point(1114, 659)
        Me.Απάντηση_5Label.Name = "Απάντηση_5Label"
        Me.Απάντηση_5Label.Size = New System.Drawing.Size(69, 15)
        Me.Απάντηση_5Label.TabIndex = 108
        Me.Απάντηση_5Label.Text = "Answer 5:"
        '
        'Απάντηση_5CheckBox
        '
        Me.Απάντηση_5CheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση_5CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 5", True))
        Me.Απάντηση_5CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5CheckBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_5CheckBox.Location = New System.Drawing.Point(1108, 683)
        Me.Απάντηση_5CheckBox.Name = "Απάντηση_5CheckBox"
        Me.Απάντηση_5CheckBox.Size = New System.Drawing.Size(100, 24)
        Me.Απάντηση_5CheckBox.TabIndex = 109
        Me.Απάντηση_5CheckBox.UseVisualStyleBackColor = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Linen
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Απάντηση_5Label)
        Me.Controls.Add(Me.Απάντηση_5CheckBox)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Ερώτηση_5Label)
        Me.Controls.Add(Me.Ερώτηση_5Label1)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Me.ΟμάδαLabel3)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(Me.ΕνότηταLabel3)
        Me.Controls.Add(Me.Ερώτηση_4Label2)
        Me.Controls.Add(Me.Ερώτηση_3Label2)
        Me.Controls.Add(Me.Ερώτηση_2Label2)
        Me.Controls.Add(Me.Ερώτηση_1Label2)
        Me.Controls.Add(Me.ΟμάδαLabel2)
        Me.Controls.Add(Me.ΕνότηταLabel2)
        Me.Controls.Add(Me.Σωστό_ΛάθοςLabel2)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Ερώτηση_1Label)
        Me.Controls.Add(Me.Απάντηση_1Label)
        Me.Controls.Add(Me.Απάντηση_1CheckBox)
        Me.Controls.Add(Ερώτηση_2Label)
        Me.Controls.Add(Me.Απάντηση_2Label)
        Me.Controls.Add(Me.Απάντηση_2CheckBox)
        Me.Controls.Add(Ερώτηση_3Label)
        Me.Controls.Add(Me.Απάντηση_3Label)
        Me.Controls.Add(Me.Απάντηση_3CheckBox)
        Me.Controls.Add(Ερώτηση_4Label)
        Me.Controls.Add(Me.Απάντηση_4Label)
        Me.Controls.Add(Me.Απάντηση_4CheckBox)
        Me.Controls.Add(Κωδικός_μαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(ΕπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(ΗμερομηνίαLabel)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Σωστό_ΛάθοςLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.Text = "TRUE-FALSE EXAMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΗμερομηνίαDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Σωστού_ΛάθουςTableAdapter
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Απάντηση_1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4Label As System.Windows.Forms.Label
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕνότηταToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Σωστό_ΛάθοςLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_5Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents Απάντηση_5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_5Label As System.Windows.Forms.Label

End Class
