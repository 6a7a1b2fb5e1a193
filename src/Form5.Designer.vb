<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Dim Απάντηση_1Label As System.Windows.Forms.Label
        Dim Απάντηση_2Label As System.Windows.Forms.Label
        Dim Απάντηση_3Label As System.Windows.Forms.Label
        Dim Απάντηση_4Label As System.Windows.Forms.Label
        Dim Απάντηση_5Label As System.Windows.Forms.Label
        Me.ΕνότηταLabel = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label = New System.Windows.Forms.Label()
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
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Ερώτηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ερώτηση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_5CheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Σωστού_ΛάθουςTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1 = New System.Windows.Forms.ToolStripButton()
        Απάντηση_1Label = New System.Windows.Forms.Label()
        Απάντηση_2Label = New System.Windows.Forms.Label()
        Απάντηση_3Label = New System.Windows.Forms.Label()
        Απάντηση_4Label = New System.Windows.Forms.Label()
        Απάντηση_5Label = New System.Windows.Forms.Label()
        CType(Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Απάντηση_1Label
        '
        Απάντηση_1Label.AutoSize = True
        Απάντηση_1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1Label.ForeColor = System.Drawing.Color.Red
        Απάντηση_1Label.Location = New System.Drawing.Point(3, 198)
        Απάντηση_1Label.Name = "Απάντηση_1Label"
        Απάντηση_1Label.Size = New System.Drawing.Size(94, 30)
        Απάντηση_1Label.TabIndex = 9
        Απάντηση_1Label.Text = "Answer 1:"
        Απάντηση_1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_2Label
        '
        Απάντηση_2Label.AutoSize = True
        Απάντηση_2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2Label.ForeColor = System.Drawing.Color.Red
        Απάντηση_2Label.Location = New System.Drawing.Point(3, 295)
        Απάντηση_2Label.Name = "Απάντηση_2Label"
        Απάντηση_2Label.Size = New System.Drawing.Size(94, 30)
        Απάντηση_2Label.TabIndex = 13
        Απάντηση_2Label.Text = "Answer 2:"
        Απάντηση_2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_3Label
        '
        Απάντηση_3Label.AutoSize = True
        Απάντηση_3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3Label.ForeColor = System.Drawing.Color.Red
        Απάντηση_3Label.Location = New System.Drawing.Point(3, 392)
        Απάντηση_3Label.Name = "Απάντηση_3Label"
        Απάντηση_3Label.Size = New System.Drawing.Size(94, 30)
        Απάντηση_3Label.TabIndex = 17
        Απάντηση_3Label.Text = "Answer 3:"
        Απάντηση_3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_4Label
        '
        Απάντηση_4Label.AutoSize = True
        Απάντηση_4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4Label.ForeColor = System.Drawing.Color.Red
        Απάντηση_4Label.Location = New System.Drawing.Point(3, 489)
        Απάντηση_4Label.Name = "Απάντηση_4Label"
        Απάντηση_4Label.Size = New System.Drawing.Size(94, 30)
        Απάντηση_4Label.TabIndex = 21
        Απάντηση_4Label.Text = "Answer 4:"
        Απάντηση_4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_5Label
        '
        Απάντηση_5Label.AutoSize = True
        Απάντηση_5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5Label.ForeColor = System.Drawing.Color.Red
        Απάντηση_5Label.Location = New System.Drawing.Point(3, 586)
        Απάντηση_5Label.Name = "Απάντηση_5Label"
        Απάντηση_5Label.Size = New System.Drawing.Size(94, 30)
        Απάντηση_5Label.TabIndex = 47
        Απάντηση_5Label.Text = "Answer 5:"
        Απάντηση_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΕνότηταLabel
        '
        Me.ΕνότηταLabel.AutoSize = True
        Me.ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel.Location = New System.Drawing.Point(3, 57)
        Me.ΕνότηταLabel.Name = "ΕνότηταLabel"
        Me.ΕνότηταLabel.Size = New System.Drawing.Size(94, 28)
        Me.ΕνότηταLabel.TabIndex = 3
        Me.ΕνότηταLabel.Text = "Course:"
        Me.ΕνότηταLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ΟμάδαLabel
        '
        Me.ΟμάδαLabel.AutoSize = True
        Me.ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel.Location = New System.Drawing.Point(3, 85)
        Me.ΟμάδαLabel.Name = "ΟμάδαLabel"
        Me.ΟμάδαLabel.Size = New System.Drawing.Size(94, 29)
        Me.ΟμάδαLabel.TabIndex = 5
        Me.ΟμάδαLabel.Text = "Chapter:"
        Me.ΟμάδαLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ερώτηση_1Label
        '
        Me.Ερώτηση_1Label.AutoSize = True
        Me.Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Ερώτηση_1Label.Location = New System.Drawing.Point(3, 131)
        Me.Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Me.Ερώτηση_1Label.Size = New System.Drawing.Size(94, 67)
        Me.Ερώτηση_1Label.TabIndex = 7
        Me.Ερώτηση_1Label.Text = "Question 1:"
        Me.Ερώτηση_1Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ερώτηση_2Label
        '
        Me.Ερώτηση_2Label.AutoSize = True
        Me.Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Ερώτηση_2Label.Location = New System.Drawing.Point(3, 228)
        Me.Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Me.Ερώτηση_2Label.Size = New System.Drawing.Size(94, 67)
        Me.Ερώτηση_2Label.TabIndex = 11
        Me.Ερώτηση_2Label.Text = "Question 2:"
        Me.Ερώτηση_2Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ερώτηση_3Label
        '
        Me.Ερώτηση_3Label.AutoSize = True
        Me.Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Ερώτηση_3Label.Location = New System.Drawing.Point(3, 325)
        Me.Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Me.Ερώτηση_3Label.Size = New System.Drawing.Size(94, 67)
        Me.Ερώτηση_3Label.TabIndex = 15
        Me.Ερώτηση_3Label.Text = "Question 3:"
        Me.Ερώτηση_3Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ερώτηση_4Label
        '
        Me.Ερώτηση_4Label.AutoSize = True
        Me.Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Ερώτηση_4Label.Location = New System.Drawing.Point(3, 422)
        Me.Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Me.Ερώτηση_4Label.Size = New System.Drawing.Size(94, 67)
        Me.Ερώτηση_4Label.TabIndex = 19
        Me.Ερώτηση_4Label.Text = "Question 4:"
        Me.Ερώτηση_4Label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Ερώτηση_5Label
        '
        Me.Ερώτηση_5Label.AutoSize = True
        Me.Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Ερώτηση_5Label.Location = New System.Drawing.Point(3, 519)
        Me.Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Me.Ερώτηση_5Label.Size = New System.Drawing.Size(94, 67)
        Me.Ερώτηση_5Label.TabIndex = 46
        Me.Ερώτηση_5Label.Text = "Question 5:"
        Me.Ερώτηση_5Label.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 23)
        Me.BindingNavigatorPositionItem.TextBox.MinimumSize = New System.Drawing.Size(58, 0)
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
        'Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.Name = "Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem"
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(103, 88)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(121, 21)
        Me.ΟμάδαTextBox.TabIndex = 6
        '
        'Ασκήσεις_Σωστού_ΛάθουςBindingSource
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.DataMember = "Ασκήσεις Σωστού-Λάθους"
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ερώτηση_1TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_1TextBox, 3)
        Me.Ερώτηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1TextBox.Location = New System.Drawing.Point(103, 134)
        Me.Ερώτηση_1TextBox.Multiline = True
        Me.Ερώτηση_1TextBox.Name = "Ερώτηση_1TextBox"
        Me.Ερώτηση_1TextBox.Size = New System.Drawing.Size(1181, 61)
        Me.Ερώτηση_1TextBox.TabIndex = 8
        '
        'Απάντηση_1CheckBox
        '
        Me.Απάντηση_1CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Απάντηση_1CheckBox.Location = New System.Drawing.Point(103, 201)
        Me.Απάντηση_1CheckBox.Name = "Απάντηση_1CheckBox"
        Me.Απάντηση_1CheckBox.Size = New System.Drawing.Size(148, 24)
        Me.Απάντηση_1CheckBox.TabIndex = 10
        Me.Απάντηση_1CheckBox.Text = "Check If True"
        Me.Απάντηση_1CheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_2TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_2TextBox, 3)
        Me.Ερώτηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2TextBox.Location = New System.Drawing.Point(103, 231)
        Me.Ερώτηση_2TextBox.Multiline = True
        Me.Ερώτηση_2TextBox.Name = "Ερώτηση_2TextBox"
        Me.Ερώτηση_2TextBox.Size = New System.Drawing.Size(1181, 61)
        Me.Ερώτηση_2TextBox.TabIndex = 12
        '
        'Απάντηση_2CheckBox
        '
        Me.Απάντηση_2CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Απάντηση_2CheckBox.Location = New System.Drawing.Point(103, 298)
        Me.Απάντηση_2CheckBox.Name = "Απάντηση_2CheckBox"
        Me.Απάντηση_2CheckBox.Size = New System.Drawing.Size(148, 24)
        Me.Απάντηση_2CheckBox.TabIndex = 14
        Me.Απάντηση_2CheckBox.Text = "Check If True"
        Me.Απάντηση_2CheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_3TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_3TextBox, 3)
        Me.Ερώτηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3TextBox.Location = New System.Drawing.Point(103, 328)
        Me.Ερώτηση_3TextBox.Multiline = True
        Me.Ερώτηση_3TextBox.Name = "Ερώτηση_3TextBox"
        Me.Ερώτηση_3TextBox.Size = New System.Drawing.Size(1181, 61)
        Me.Ερώτηση_3TextBox.TabIndex = 16
        '
        'Απάντηση_3CheckBox
        '
        Me.Απάντηση_3CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Απάντηση_3CheckBox.Location = New System.Drawing.Point(103, 395)
        Me.Απάντηση_3CheckBox.Name = "Απάντηση_3CheckBox"
        Me.Απάντηση_3CheckBox.Size = New System.Drawing.Size(148, 24)
        Me.Απάντηση_3CheckBox.TabIndex = 18
        Me.Απάντηση_3CheckBox.Text = "Check If True"
        Me.Απάντηση_3CheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_4TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_4TextBox, 3)
        Me.Ερώτηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4TextBox.Location = New System.Drawing.Point(103, 425)
        Me.Ερώτηση_4TextBox.Multiline = True
        Me.Ερώτηση_4TextBox.Name = "Ερώτηση_4TextBox"
        Me.Ερώτηση_4TextBox.Size = New System.Drawing.Size(1181, 61)
        Me.Ερώτηση_4TextBox.TabIndex = 20
        '
        'Απάντηση_4CheckBox
        '
        Me.Απάντηση_4CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Απάντηση_4CheckBox.Location = New System.Drawing.Point(103, 492)
        Me.Απάντηση_4CheckBox.Name = "Απάντηση_4CheckBox"
        Me.Απάντηση_4CheckBox.Size = New System.Drawing.Size(148, 24)
        Me.Απάντηση_4CheckBox.TabIndex = 22
        Me.Απάντηση_4CheckBox.Text = "Check If True"
        Me.Απάντηση_4CheckBox.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(103, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(494, 39)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ενότητα"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Course"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ομάδα"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Chapter"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Ερώτηση 1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Question 1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Απάντηση 1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Answer 1"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ερώτηση 2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Question 2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Απάντηση 2"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Answer 2"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ερώτηση 3"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Question 3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Απάντηση 3"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Answer 3"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Ερώτηση 4"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Question 4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Απάντηση 4"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Answer 4"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός άσκησης"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Ερώτηση_5TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_5TextBox, 3)
        Me.Ερώτηση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5TextBox.Location = New System.Drawing.Point(103, 522)
        Me.Ερώτηση_5TextBox.Multiline = True
        Me.Ερώτηση_5TextBox.Name = "Ερώτηση_5TextBox"
        Me.Ερώτηση_5TextBox.Size = New System.Drawing.Size(1181, 61)
        Me.Ερώτηση_5TextBox.TabIndex = 47
        '
        'Απάντηση_5CheckBox
        '
        Me.Απάντηση_5CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Απάντηση 5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Απάντηση_5CheckBox.Location = New System.Drawing.Point(103, 589)
        Me.Απάντηση_5CheckBox.Name = "Απάντηση_5CheckBox"
        Me.Απάντηση_5CheckBox.Size = New System.Drawing.Size(131, 22)
        Me.Απάντηση_5CheckBox.TabIndex = 48
        Me.Απάντηση_5CheckBox.Text = "Check If True"
        Me.Απάντηση_5CheckBox.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_5CheckBox, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_5Label, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_5TextBox, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_5Label, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_1Label, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_1Label, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_1TextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_4CheckBox, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_4Label, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_4TextBox, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_4Label, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_3CheckBox, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_3Label, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_3TextBox, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_3Label, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_2CheckBox, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_2Label, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_2TextBox, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_2Label, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_1CheckBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 3, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 17
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1350, 700)
        Me.TableLayoutPanel1.TabIndex = 50
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(103, 60)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(121, 21)
        Me.ΕνότηταTextBox.TabIndex = 4
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(103, 619)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(494, 40)
        Me.Button3.TabIndex = 49
        Me.Button3.Text = "Show Data Table"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(790, 619)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(494, 40)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Save Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(917, 665)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(239, 31)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(790, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(494, 39)
        Me.Button5.TabIndex = 50
        Me.Button5.Text = "Export Test To Word"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Word Document (*.doc)|*.doc|Text files (*.txt)|*.t" & _
            "xt"
        '
        'Ασκήσεις_Σωστού_ΛάθουςTableAdapter
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_Σωστού_ΛάθουςBindingNavigator
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.BindingSource = Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem1, Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1})
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.Name = "Ασκήσεις_Σωστού_ΛάθουςBindingNavigator"
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.Size = New System.Drawing.Size(1350, 25)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.TabIndex = 51
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem1.Text = "Delete"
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
        'Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1
        '
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.Image = CType(resources.GetObject("Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.Image"), System.Drawing.Image)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.Name = "Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1"
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1.Text = "Save Data"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.Text = "TRUE-FALSE EXERCISES UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Ασκήσεις_Σωστού_ΛάθουςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_Σωστού_ΛάθουςBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ερώτηση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_5CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Ερώτηση_1Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_5Label As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Σωστού_ΛάθουςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Ασκήσεις_Σωστού_ΛάθουςBindingNavigatorSaveItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
End Class
