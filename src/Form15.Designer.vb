<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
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
        Me.Word1ALabel = New System.Windows.Forms.Label()
        Me.Word1BLabel = New System.Windows.Forms.Label()
        Me.Word1CLabel = New System.Windows.Forms.Label()
        Me.Word1DLabel = New System.Windows.Forms.Label()
        Me.Word1ELabel = New System.Windows.Forms.Label()
        Me.Word2ALabel = New System.Windows.Forms.Label()
        Me.Word2BLabel = New System.Windows.Forms.Label()
        Me.Word2CLabel = New System.Windows.Forms.Label()
        Me.Word2DLabel = New System.Windows.Forms.Label()
        Me.Word2ELabel = New System.Windows.Forms.Label()
        Me.Word3ALabel = New System.Windows.Forms.Label()
        Me.Word3BLabel = New System.Windows.Forms.Label()
        Me.Word3CLabel = New System.Windows.Forms.Label()
        Me.Word3DLabel = New System.Windows.Forms.Label()
        Me.Word3ELabel = New System.Windows.Forms.Label()
        Me.Word4ALabel = New System.Windows.Forms.Label()
        Me.Word4BLabel = New System.Windows.Forms.Label()
        Me.Word4CLabel = New System.Windows.Forms.Label()
        Me.Word4DLabel = New System.Windows.Forms.Label()
        Me.Word4ELabel = New System.Windows.Forms.Label()
        Me.Word5ALabel = New System.Windows.Forms.Label()
        Me.Word5BLabel = New System.Windows.Forms.Label()
        Me.Word5CLabel = New System.Windows.Forms.Label()
        Me.Word5DLabel = New System.Windows.Forms.Label()
        Me.Word5ELabel = New System.Windows.Forms.Label()
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Word5ETextBox = New System.Windows.Forms.TextBox()
        Me.Word5DTextBox = New System.Windows.Forms.TextBox()
        Me.Word5CTextBox = New System.Windows.Forms.TextBox()
        Me.Word5BTextBox = New System.Windows.Forms.TextBox()
        Me.Word5ATextBox = New System.Windows.Forms.TextBox()
        Me.Word4ETextBox = New System.Windows.Forms.TextBox()
        Me.Word4DTextBox = New System.Windows.Forms.TextBox()
        Me.Word4CTextBox = New System.Windows.Forms.TextBox()
        Me.Word4BTextBox = New System.Windows.Forms.TextBox()
        Me.Word4ATextBox = New System.Windows.Forms.TextBox()
        Me.Word3ETextBox = New System.Windows.Forms.TextBox()
        Me.Word3DTextBox = New System.Windows.Forms.TextBox()
        Me.Word3CTextBox = New System.Windows.Forms.TextBox()
        Me.Word3BTextBox = New System.Windows.Forms.TextBox()
        Me.Word3ATextBox = New System.Windows.Forms.TextBox()
        Me.Word2DTextBox = New System.Windows.Forms.TextBox()
        Me.Word2CTextBox = New System.Windows.Forms.TextBox()
        Me.Word2BTextBox = New System.Windows.Forms.TextBox()
        Me.Word2ATextBox = New System.Windows.Forms.TextBox()
        Me.Word1ETextBox = New System.Windows.Forms.TextBox()
        Me.Word1CTextBox = New System.Windows.Forms.TextBox()
        Me.Word1BTextBox = New System.Windows.Forms.TextBox()
        Me.Word1ATextBox = New System.Windows.Forms.TextBox()
        Me.Word1DTextBox = New System.Windows.Forms.TextBox()
        Me.Word2ETextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Απάντηση_1Label = New System.Windows.Forms.Label()
        Απάντηση_2Label = New System.Windows.Forms.Label()
        Απάντηση_3Label = New System.Windows.Forms.Label()
        Απάντηση_4Label = New System.Windows.Forms.Label()
        Απάντηση_5Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Απάντηση_1Label
        '
        Απάντηση_1Label.AutoSize = True
        Απάντηση_1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_1Label.Location = New System.Drawing.Point(637, 235)
        Απάντηση_1Label.Name = "Απάντηση_1Label"
        Απάντηση_1Label.Size = New System.Drawing.Size(85, 35)
        Απάντηση_1Label.TabIndex = 9
        Απάντηση_1Label.Text = "Answer 1:"
        Απάντηση_1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_2Label
        '
        Απάντηση_2Label.AutoSize = True
        Απάντηση_2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_2Label.Location = New System.Drawing.Point(637, 485)
        Απάντηση_2Label.Name = "Απάντηση_2Label"
        Απάντηση_2Label.Size = New System.Drawing.Size(85, 35)
        Απάντηση_2Label.TabIndex = 13
        Απάντηση_2Label.Text = "Answer 2:"
        Απάντηση_2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_3Label
        '
        Απάντηση_3Label.AutoSize = True
        Απάντηση_3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_3Label.Location = New System.Drawing.Point(637, 735)
        Απάντηση_3Label.Name = "Απάντηση_3Label"
        Απάντηση_3Label.Size = New System.Drawing.Size(85, 35)
        Απάντηση_3Label.TabIndex = 17
        Απάντηση_3Label.Text = "Answer 3:"
        Απάντηση_3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_4Label
        '
        Απάντηση_4Label.AutoSize = True
        Απάντηση_4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_4Label.Location = New System.Drawing.Point(637, 985)
        Απάντηση_4Label.Name = "Απάντηση_4Label"
        Απάντηση_4Label.Size = New System.Drawing.Size(85, 35)
        Απάντηση_4Label.TabIndex = 21
        Απάντηση_4Label.Text = "Answer 4:"
        Απάντηση_4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Απάντηση_5Label
        '
        Απάντηση_5Label.AutoSize = True
        Απάντηση_5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_5Label.Location = New System.Drawing.Point(637, 1235)
        Απάντηση_5Label.Name = "Απάντηση_5Label"
        Απάντηση_5Label.Size = New System.Drawing.Size(85, 35)
        Απάντηση_5Label.TabIndex = 25
        Απάντηση_5Label.Text = "Answer 5:"
        Απάντηση_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.Navy
        ΕνότηταLabel.Location = New System.Drawing.Point(3, 55)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(128, 35)
        ΕνότηταLabel.TabIndex = 3
        ΕνότηταLabel.Text = "Course:"
        ΕνότηταLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.Navy
        ΟμάδαLabel.Location = New System.Drawing.Point(3, 90)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(128, 35)
        ΟμάδαLabel.TabIndex = 5
        ΟμάδαLabel.Text = "Chapter:"
        ΟμάδαLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ερώτηση_1Label
        '
        Ερώτηση_1Label.AutoSize = True
        Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_1Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_1Label.Location = New System.Drawing.Point(3, 145)
        Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Ερώτηση_1Label.Size = New System.Drawing.Size(128, 55)
        Ερώτηση_1Label.TabIndex = 7
        Ερώτηση_1Label.Text = "Question 1:"
        Ερώτηση_1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ερώτηση_2Label
        '
        Ερώτηση_2Label.AutoSize = True
        Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_2Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_2Label.Location = New System.Drawing.Point(3, 395)
        Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Ερώτηση_2Label.Size = New System.Drawing.Size(128, 55)
        Ερώτηση_2Label.TabIndex = 11
        Ερώτηση_2Label.Text = "Question 2:"
        Ερώτηση_2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ερώτηση_3Label
        '
        Ερώτηση_3Label.AutoSize = True
        Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_3Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_3Label.Location = New System.Drawing.Point(3, 645)
        Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Ερώτηση_3Label.Size = New System.Drawing.Size(128, 55)
        Ερώτηση_3Label.TabIndex = 15
        Ερώτηση_3Label.Text = "Question 3:"
        Ερώτηση_3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ερώτηση_4Label
        '
        Ερώτηση_4Label.AutoSize = True
        Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_4Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_4Label.Location = New System.Drawing.Point(3, 895)
        Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Ερώτηση_4Label.Size = New System.Drawing.Size(128, 55)
        Ερώτηση_4Label.TabIndex = 19
        Ερώτηση_4Label.Text = "Question 4:"
        Ερώτηση_4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ερώτηση_5Label
        '
        Ερώτηση_5Label.AutoSize = True
        Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Ερώτηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_5Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_5Label.Location = New System.Drawing.Point(3, 1145)
        Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Ερώτηση_5Label.Size = New System.Drawing.Size(128, 55)
        Ερώτηση_5Label.TabIndex = 23
        Ερώτηση_5Label.Text = "Question 5:"
        Ερώτηση_5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1ALabel
        '
        Word1ALabel.AutoSize = True
        Word1ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word1ALabel.ForeColor = System.Drawing.Color.DarkRed
        Word1ALabel.Location = New System.Drawing.Point(3, 200)
        Word1ALabel.Name = "Word1ALabel"
        Word1ALabel.Size = New System.Drawing.Size(128, 35)
        Word1ALabel.TabIndex = 47
        Word1ALabel.Text = "Word1A:"
        Word1ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1BLabel
        '
        Word1BLabel.AutoSize = True
        Word1BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1BLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word1BLabel.ForeColor = System.Drawing.Color.DarkRed
        Word1BLabel.Location = New System.Drawing.Point(3, 235)
        Word1BLabel.Name = "Word1BLabel"
        Word1BLabel.Size = New System.Drawing.Size(128, 35)
        Word1BLabel.TabIndex = 47
        Word1BLabel.Text = "Word1B:"
        Word1BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1CLabel
        '
        Word1CLabel.AutoSize = True
        Word1CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1CLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word1CLabel.ForeColor = System.Drawing.Color.DarkRed
        Word1CLabel.Location = New System.Drawing.Point(3, 270)
        Word1CLabel.Name = "Word1CLabel"
        Word1CLabel.Size = New System.Drawing.Size(128, 35)
        Word1CLabel.TabIndex = 47
        Word1CLabel.Text = "Word1C:"
        Word1CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1DLabel
        '
        Word1DLabel.AutoSize = True
        Word1DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1DLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word1DLabel.ForeColor = System.Drawing.Color.DarkRed
        Word1DLabel.Location = New System.Drawing.Point(3, 305)
        Word1DLabel.Name = "Word1DLabel"
        Word1DLabel.Size = New System.Drawing.Size(128, 35)
        Word1DLabel.TabIndex = 47
        Word1DLabel.Text = "Word1D:"
        Word1DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word1ELabel
        '
        Word1ELabel.AutoSize = True
        Word1ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word1ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word1ELabel.ForeColor = System.Drawing.Color.DarkRed
        Word1ELabel.Location = New System.Drawing.Point(3, 340)
        Word1ELabel.Name = "Word1ELabel"
        Word1ELabel.Size = New System.Drawing.Size(128, 35)
        Word1ELabel.TabIndex = 47
        Word1ELabel.Text = "Word1E:"
        Word1ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2ALabel
        '
        Word2ALabel.AutoSize = True
        Word2ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word2ALabel.ForeColor = System.Drawing.Color.DarkRed
        Word2ALabel.Location = New System.Drawing.Point(3, 450)
        Word2ALabel.Name = "Word2ALabel"
        Word2ALabel.Size = New System.Drawing.Size(128, 35)
        Word2ALabel.TabIndex = 48
        Word2ALabel.Text = "Word2A:"
        Word2ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2BLabel
        '
        Word2BLabel.AutoSize = True
        Word2BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2BLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word2BLabel.ForeColor = System.Drawing.Color.DarkRed
        Word2BLabel.Location = New System.Drawing.Point(3, 485)
        Word2BLabel.Name = "Word2BLabel"
        Word2BLabel.Size = New System.Drawing.Size(128, 35)
        Word2BLabel.TabIndex = 49
        Word2BLabel.Text = "Word2B:"
        Word2BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2CLabel
        '
        Word2CLabel.AutoSize = True
        Word2CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2CLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word2CLabel.ForeColor = System.Drawing.Color.DarkRed
        Word2CLabel.Location = New System.Drawing.Point(3, 520)
        Word2CLabel.Name = "Word2CLabel"
        Word2CLabel.Size = New System.Drawing.Size(128, 35)
        Word2CLabel.TabIndex = 50
        Word2CLabel.Text = "Word2C:"
        Word2CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2DLabel
        '
        Word2DLabel.AutoSize = True
        Word2DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2DLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word2DLabel.ForeColor = System.Drawing.Color.DarkRed
        Word2DLabel.Location = New System.Drawing.Point(3, 555)
        Word2DLabel.Name = "Word2DLabel"
        Word2DLabel.Size = New System.Drawing.Size(128, 35)
        Word2DLabel.TabIndex = 51
        Word2DLabel.Text = "Word2D:"
        Word2DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word2ELabel
        '
        Word2ELabel.AutoSize = True
        Word2ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word2ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word2ELabel.ForeColor = System.Drawing.Color.DarkRed
        Word2ELabel.Location = New System.Drawing.Point(3, 590)
        Word2ELabel.Name = "Word2ELabel"
        Word2ELabel.Size = New System.Drawing.Size(128, 35)
        Word2ELabel.TabIndex = 52
        Word2ELabel.Text = "Word2E:"
        Word2ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3ALabel
        '
        Word3ALabel.AutoSize = True
        Word3ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word3ALabel.ForeColor = System.Drawing.Color.DarkRed
        Word3ALabel.Location = New System.Drawing.Point(3, 700)
        Word3ALabel.Name = "Word3ALabel"
        Word3ALabel.Size = New System.Drawing.Size(128, 35)
        Word3ALabel.TabIndex = 53
        Word3ALabel.Text = "Word3A:"
        Word3ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3BLabel
        '
        Word3BLabel.AutoSize = True
        Word3BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3BLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word3BLabel.ForeColor = System.Drawing.Color.DarkRed
        Word3BLabel.Location = New System.Drawing.Point(3, 735)
        Word3BLabel.Name = "Word3BLabel"
        Word3BLabel.Size = New System.Drawing.Size(128, 35)
        Word3BLabel.TabIndex = 54
        Word3BLabel.Text = "Word3B:"
        Word3BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3CLabel
        '
        Word3CLabel.AutoSize = True
        Word3CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3CLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word3CLabel.ForeColor = System.Drawing.Color.DarkRed
        Word3CLabel.Location = New System.Drawing.Point(3, 770)
        Word3CLabel.Name = "Word3CLabel"
        Word3CLabel.Size = New System.Drawing.Size(128, 35)
        Word3CLabel.TabIndex = 55
        Word3CLabel.Text = "Word3C:"
        Word3CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3DLabel
        '
        Word3DLabel.AutoSize = True
        Word3DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3DLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word3DLabel.ForeColor = System.Drawing.Color.DarkRed
        Word3DLabel.Location = New System.Drawing.Point(3, 805)
        Word3DLabel.Name = "Word3DLabel"
        Word3DLabel.Size = New System.Drawing.Size(128, 35)
        Word3DLabel.TabIndex = 56
        Word3DLabel.Text = "Word3D:"
        Word3DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word3ELabel
        '
        Word3ELabel.AutoSize = True
        Word3ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word3ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word3ELabel.ForeColor = System.Drawing.Color.DarkRed
        Word3ELabel.Location = New System.Drawing.Point(3, 840)
        Word3ELabel.Name = "Word3ELabel"
        Word3ELabel.Size = New System.Drawing.Size(128, 35)
        Word3ELabel.TabIndex = 57
        Word3ELabel.Text = "Word3E:"
        Word3ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4ALabel
        '
        Word4ALabel.AutoSize = True
        Word4ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word4ALabel.ForeColor = System.Drawing.Color.DarkRed
        Word4ALabel.Location = New System.Drawing.Point(3, 950)
        Word4ALabel.Name = "Word4ALabel"
        Word4ALabel.Size = New System.Drawing.Size(128, 35)
        Word4ALabel.TabIndex = 58
        Word4ALabel.Text = "Word4A:"
        Word4ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4BLabel
        '
        Word4BLabel.AutoSize = True
        Word4BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4BLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word4BLabel.ForeColor = System.Drawing.Color.DarkRed
        Word4BLabel.Location = New System.Drawing.Point(3, 985)
        Word4BLabel.Name = "Word4BLabel"
        Word4BLabel.Size = New System.Drawing.Size(128, 35)
        Word4BLabel.TabIndex = 60
        Word4BLabel.Text = "Word4B:"
        Word4BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4CLabel
        '
        Word4CLabel.AutoSize = True
        Word4CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4CLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word4CLabel.ForeColor = System.Drawing.Color.DarkRed
        Word4CLabel.Location = New System.Drawing.Point(3, 1020)
        Word4CLabel.Name = "Word4CLabel"
        Word4CLabel.Size = New System.Drawing.Size(128, 35)
        Word4CLabel.TabIndex = 62
        Word4CLabel.Text = "Word4C:"
        Word4CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4DLabel
        '
        Word4DLabel.AutoSize = True
        Word4DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4DLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word4DLabel.ForeColor = System.Drawing.Color.DarkRed
        Word4DLabel.Location = New System.Drawing.Point(3, 1055)
        Word4DLabel.Name = "Word4DLabel"
        Word4DLabel.Size = New System.Drawing.Size(128, 35)
        Word4DLabel.TabIndex = 64
        Word4DLabel.Text = "Word4D:"
        Word4DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word4ELabel
        '
        Word4ELabel.AutoSize = True
        Word4ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word4ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word4ELabel.ForeColor = System.Drawing.Color.DarkRed
        Word4ELabel.Location = New System.Drawing.Point(3, 1090)
        Word4ELabel.Name = "Word4ELabel"
        Word4ELabel.Size = New System.Drawing.Size(128, 35)
        Word4ELabel.TabIndex = 66
        Word4ELabel.Text = "Word4E:"
        Word4ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5ALabel
        '
        Word5ALabel.AutoSize = True
        Word5ALabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5ALabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word5ALabel.ForeColor = System.Drawing.Color.DarkRed
        Word5ALabel.Location = New System.Drawing.Point(3, 1200)
        Word5ALabel.Name = "Word5ALabel"
        Word5ALabel.Size = New System.Drawing.Size(128, 35)
        Word5ALabel.TabIndex = 68
        Word5ALabel.Text = "Word5A:"
        Word5ALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5BLabel
        '
        Word5BLabel.AutoSize = True
        Word5BLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5BLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word5BLabel.ForeColor = System.Drawing.Color.DarkRed
        Word5BLabel.Location = New System.Drawing.Point(3, 1235)
        Word5BLabel.Name = "Word5BLabel"
        Word5BLabel.Size = New System.Drawing.Size(128, 35)
        Word5BLabel.TabIndex = 70
        Word5BLabel.Text = "Word5B:"
        Word5BLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5CLabel
        '
        Word5CLabel.AutoSize = True
        Word5CLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5CLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word5CLabel.ForeColor = System.Drawing.Color.DarkRed
        Word5CLabel.Location = New System.Drawing.Point(3, 1270)
        Word5CLabel.Name = "Word5CLabel"
        Word5CLabel.Size = New System.Drawing.Size(128, 35)
        Word5CLabel.TabIndex = 72
        Word5CLabel.Text = "Word5C:"
        Word5CLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5DLabel
        '
        Word5DLabel.AutoSize = True
        Word5DLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5DLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word5DLabel.ForeColor = System.Drawing.Color.DarkRed
        Word5DLabel.Location = New System.Drawing.Point(3, 1305)
        Word5DLabel.Name = "Word5DLabel"
        Word5DLabel.Size = New System.Drawing.Size(128, 35)
        Word5DLabel.TabIndex = 74
        Word5DLabel.Text = "Word5D:"
        Word5DLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Word5ELabel
        '
        Word5ELabel.AutoSize = True
        Word5ELabel.Dock = System.Windows.Forms.DockStyle.Fill
        Word5ELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Word5ELabel.ForeColor = System.Drawing.Color.DarkRed
        Word5ELabel.Location = New System.Drawing.Point(3, 1340)
        Word5ELabel.Name = "Word5ELabel"
        Word5ELabel.Size = New System.Drawing.Size(128, 35)
        Word5ELabel.TabIndex = 76
        Word5ELabel.Text = "Word5E:"
        Word5ELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_συμπλήρωσης_κενούBindingSource
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataMember = "Ασκήσεις συμπλήρωσης κενού"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_συμπλήρωσης_κενούBindingNavigator
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.BindingSource = Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem})
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Name = "Ασκήσεις_συμπλήρωσης_κενούBindingNavigator"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Size = New System.Drawing.Size(1333, 25)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.TabIndex = 0
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Text = "BindingNavigator1"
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
        'Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Name = "Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.ForeColor = System.Drawing.Color.Navy
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(137, 58)
        Me.ΕνότηταTextBox.Multiline = True
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(143, 29)
        Me.ΕνότηταTextBox.TabIndex = 4
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.ForeColor = System.Drawing.Color.Navy
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(137, 93)
        Me.ΟμάδαTextBox.Multiline = True
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(143, 29)
        Me.ΟμάδαTextBox.TabIndex = 6
        '
        'Ερώτηση_1TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_1TextBox, 4)
        Me.Ερώτηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_1TextBox.Location = New System.Drawing.Point(137, 148)
        Me.Ερώτηση_1TextBox.Multiline = True
        Me.Ερώτηση_1TextBox.Name = "Ερώτηση_1TextBox"
        Me.Ερώτηση_1TextBox.Size = New System.Drawing.Size(1077, 49)
        Me.Ερώτηση_1TextBox.TabIndex = 8
        '
        'Απάντηση_1TextBox
        '
        Me.Απάντηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 1", True))
        Me.Απάντηση_1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_1TextBox.Location = New System.Drawing.Point(728, 238)
        Me.Απάντηση_1TextBox.Multiline = True
        Me.Απάντηση_1TextBox.Name = "Απάντηση_1TextBox"
        Me.Απάντηση_1TextBox.Size = New System.Drawing.Size(486, 29)
        Me.Απάντηση_1TextBox.TabIndex = 10
        '
        'Ερώτηση_2TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_2TextBox, 4)
        Me.Ερώτηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_2TextBox.Location = New System.Drawing.Point(137, 398)
        Me.Ερώτηση_2TextBox.Multiline = True
        Me.Ερώτηση_2TextBox.Name = "Ερώτηση_2TextBox"
        Me.Ερώτηση_2TextBox.Size = New System.Drawing.Size(1077, 49)
        Me.Ερώτηση_2TextBox.TabIndex = 12
        '
        'Απάντηση_2TextBox
        '
        Me.Απάντηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 2", True))
        Me.Απάντηση_2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_2TextBox.Location = New System.Drawing.Point(728, 488)
        Me.Απάντηση_2TextBox.Multiline = True
        Me.Απάντηση_2TextBox.Name = "Απάντηση_2TextBox"
        Me.Απάντηση_2TextBox.Size = New System.Drawing.Size(486, 29)
        Me.Απάντηση_2TextBox.TabIndex = 14
        '
        'Ερώτηση_3TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_3TextBox, 4)
        Me.Ερώτηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_3TextBox.Location = New System.Drawing.Point(137, 648)
        Me.Ερώτηση_3TextBox.Multiline = True
        Me.Ερώτηση_3TextBox.Name = "Ερώτηση_3TextBox"
        Me.Ερώτηση_3TextBox.Size = New System.Drawing.Size(1077, 49)
        Me.Ερώτηση_3TextBox.TabIndex = 16
        '
        'Απάντηση_3TextBox
        '
        Me.Απάντηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 3", True))
        Me.Απάντηση_3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_3TextBox.Location = New System.Drawing.Point(728, 738)
        Me.Απάντηση_3TextBox.Multiline = True
        Me.Απάντηση_3TextBox.Name = "Απάντηση_3TextBox"
        Me.Απάντηση_3TextBox.Size = New System.Drawing.Size(486, 29)
        Me.Απάντηση_3TextBox.TabIndex = 18
        '
        'Ερώτηση_4TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_4TextBox, 4)
        Me.Ερώτηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_4TextBox.Location = New System.Drawing.Point(137, 898)
        Me.Ερώτηση_4TextBox.Multiline = True
        Me.Ερώτηση_4TextBox.Name = "Ερώτηση_4TextBox"
        Me.Ερώτηση_4TextBox.Size = New System.Drawing.Size(1077, 49)
        Me.Ερώτηση_4TextBox.TabIndex = 20
        '
        'Απάντηση_4TextBox
        '
        Me.Απάντηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 4", True))
        Me.Απάντηση_4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_4TextBox.Location = New System.Drawing.Point(728, 988)
        Me.Απάντηση_4TextBox.Multiline = True
        Me.Απάντηση_4TextBox.Name = "Απάντηση_4TextBox"
        Me.Απάντηση_4TextBox.Size = New System.Drawing.Size(486, 29)
        Me.Απάντηση_4TextBox.TabIndex = 22
        '
        'Ερώτηση_5TextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Ερώτηση_5TextBox, 4)
        Me.Ερώτηση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ερώτηση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_5TextBox.Location = New System.Drawing.Point(137, 1148)
        Me.Ερώτηση_5TextBox.Multiline = True
        Me.Ερώτηση_5TextBox.Name = "Ερώτηση_5TextBox"
        Me.Ερώτηση_5TextBox.Size = New System.Drawing.Size(1077, 49)
        Me.Ερώτηση_5TextBox.TabIndex = 24
        '
        'Απάντηση_5TextBox
        '
        Me.Απάντηση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 5", True))
        Me.Απάντηση_5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_5TextBox.Location = New System.Drawing.Point(728, 1238)
        Me.Απάντηση_5TextBox.Multiline = True
        Me.Απάντηση_5TextBox.Name = "Απάντηση_5TextBox"
        Me.Απάντηση_5TextBox.Size = New System.Drawing.Size(486, 29)
        Me.Απάντηση_5TextBox.TabIndex = 26
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(728, 1398)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(486, 50)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Save New Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button1, 2)
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(137, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(494, 49)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button3, 2)
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(137, 1398)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(494, 50)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "Show Data Table "
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(728, 1462)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(486, 48)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 149.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 91.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 56.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Word5ELabel, 0, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5ETextBox, 1, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5DLabel, 0, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5DTextBox, 1, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5CLabel, 0, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5CTextBox, 1, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5BLabel, 0, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5BTextBox, 1, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5ALabel, 0, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Word5ATextBox, 1, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4ELabel, 0, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4ETextBox, 1, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4DLabel, 0, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4DTextBox, 1, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4CLabel, 0, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4CTextBox, 1, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4BLabel, 0, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4BTextBox, 1, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4ALabel, 0, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Word4ATextBox, 1, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3ELabel, 0, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3ETextBox, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3DLabel, 0, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3DTextBox, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3CLabel, 0, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3CTextBox, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3BLabel, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3BTextBox, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3ALabel, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Word3ATextBox, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2ELabel, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2DLabel, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2DTextBox, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2CLabel, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2CTextBox, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2BLabel, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2BTextBox, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2ALabel, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2ATextBox, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1ETextBox, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 4, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1ELabel, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 4, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1DLabel, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1CTextBox, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_5TextBox, 4, 34)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_5Label, 3, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_5TextBox, 1, 32)
        Me.TableLayoutPanel1.Controls.Add(Ερώτηση_5Label, 0, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_4TextBox, 4, 27)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_4Label, 3, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_4TextBox, 1, 25)
        Me.TableLayoutPanel1.Controls.Add(Ερώτηση_4Label, 0, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_3TextBox, 4, 20)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_3Label, 3, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_3TextBox, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Ερώτηση_3Label, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_2TextBox, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_2Label, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_2TextBox, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Ερώτηση_2Label, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_1TextBox, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_1Label, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Word1CLabel, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1BTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Word1BLabel, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1ATextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Word1ALabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(ΕνότηταLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(ΟμάδαLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Ερώτηση_1TextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Ερώτηση_1Label, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Word1DTextBox, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 1, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Word2ETextBox, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 28)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 42
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1253, 1513)
        Me.TableLayoutPanel1.TabIndex = 47
        '
        'Word5ETextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word5ETextBox, 2)
        Me.Word5ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5E", True))
        Me.Word5ETextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word5ETextBox.Location = New System.Drawing.Point(137, 1343)
        Me.Word5ETextBox.Multiline = True
        Me.Word5ETextBox.Name = "Word5ETextBox"
        Me.Word5ETextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word5ETextBox.TabIndex = 77
        '
        'Word5DTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word5DTextBox, 2)
        Me.Word5DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5D", True))
        Me.Word5DTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word5DTextBox.Location = New System.Drawing.Point(137, 1308)
        Me.Word5DTextBox.Multiline = True
        Me.Word5DTextBox.Name = "Word5DTextBox"
        Me.Word5DTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word5DTextBox.TabIndex = 75
        '
        'Word5CTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word5CTextBox, 2)
        Me.Word5CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5C", True))
        Me.Word5CTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word5CTextBox.Location = New System.Drawing.Point(137, 1273)
        Me.Word5CTextBox.Multiline = True
        Me.Word5CTextBox.Name = "Word5CTextBox"
        Me.Word5CTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word5CTextBox.TabIndex = 73
        '
        'Word5BTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word5BTextBox, 2)
        Me.Word5BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5B", True))
        Me.Word5BTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word5BTextBox.Location = New System.Drawing.Point(137, 1238)
        Me.Word5BTextBox.Multiline = True
        Me.Word5BTextBox.Name = "Word5BTextBox"
        Me.Word5BTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word5BTextBox.TabIndex = 71
        '
        'Word5ATextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word5ATextBox, 2)
        Me.Word5ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word5A", True))
        Me.Word5ATextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word5ATextBox.Location = New System.Drawing.Point(137, 1203)
        Me.Word5ATextBox.Multiline = True
        Me.Word5ATextBox.Name = "Word5ATextBox"
        Me.Word5ATextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word5ATextBox.TabIndex = 69
        '
        'Word4ETextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word4ETextBox, 2)
        Me.Word4ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4E", True))
        Me.Word4ETextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word4ETextBox.Location = New System.Drawing.Point(137, 1093)
        Me.Word4ETextBox.Multiline = True
        Me.Word4ETextBox.Name = "Word4ETextBox"
        Me.Word4ETextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word4ETextBox.TabIndex = 67
        '
        'Word4DTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word4DTextBox, 2)
        Me.Word4DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4D", True))
        Me.Word4DTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word4DTextBox.Location = New System.Drawing.Point(137, 1058)
        Me.Word4DTextBox.Multiline = True
        Me.Word4DTextBox.Name = "Word4DTextBox"
        Me.Word4DTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word4DTextBox.TabIndex = 65
        '
        'Word4CTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word4CTextBox, 2)
        Me.Word4CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4C", True))
        Me.Word4CTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word4CTextBox.Location = New System.Drawing.Point(137, 1023)
        Me.Word4CTextBox.Multiline = True
        Me.Word4CTextBox.Name = "Word4CTextBox"
        Me.Word4CTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word4CTextBox.TabIndex = 63
        '
        'Word4BTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word4BTextBox, 2)
        Me.Word4BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4B", True))
        Me.Word4BTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word4BTextBox.Location = New System.Drawing.Point(137, 988)
        Me.Word4BTextBox.Multiline = True
        Me.Word4BTextBox.Name = "Word4BTextBox"
        Me.Word4BTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word4BTextBox.TabIndex = 61
        '
        'Word4ATextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word4ATextBox, 2)
        Me.Word4ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word4A", True))
        Me.Word4ATextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word4ATextBox.Location = New System.Drawing.Point(137, 953)
        Me.Word4ATextBox.Multiline = True
        Me.Word4ATextBox.Name = "Word4ATextBox"
        Me.Word4ATextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word4ATextBox.TabIndex = 59
        '
        'Word3ETextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word3ETextBox, 2)
        Me.Word3ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3E", True))
        Me.Word3ETextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word3ETextBox.Location = New System.Drawing.Point(137, 843)
        Me.Word3ETextBox.Multiline = True
        Me.Word3ETextBox.Name = "Word3ETextBox"
        Me.Word3ETextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word3ETextBox.TabIndex = 58
        '
        'Word3DTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word3DTextBox, 2)
        Me.Word3DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3D", True))
        Me.Word3DTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word3DTextBox.Location = New System.Drawing.Point(137, 808)
        Me.Word3DTextBox.Multiline = True
        Me.Word3DTextBox.Name = "Word3DTextBox"
        Me.Word3DTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word3DTextBox.TabIndex = 57
        '
        'Word3CTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word3CTextBox, 2)
        Me.Word3CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3C", True))
        Me.Word3CTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word3CTextBox.Location = New System.Drawing.Point(137, 773)
        Me.Word3CTextBox.Multiline = True
        Me.Word3CTextBox.Name = "Word3CTextBox"
        Me.Word3CTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word3CTextBox.TabIndex = 56
        '
        'Word3BTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word3BTextBox, 2)
        Me.Word3BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3B", True))
        Me.Word3BTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word3BTextBox.Location = New System.Drawing.Point(137, 738)
        Me.Word3BTextBox.Multiline = True
        Me.Word3BTextBox.Name = "Word3BTextBox"
        Me.Word3BTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word3BTextBox.TabIndex = 55
        '
        'Word3ATextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word3ATextBox, 2)
        Me.Word3ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word3A", True))
        Me.Word3ATextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word3ATextBox.Location = New System.Drawing.Point(137, 703)
        Me.Word3ATextBox.Multiline = True
        Me.Word3ATextBox.Name = "Word3ATextBox"
        Me.Word3ATextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word3ATextBox.TabIndex = 54
        '
        'Word2DTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word2DTextBox, 2)
        Me.Word2DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2D", True))
        Me.Word2DTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word2DTextBox.Location = New System.Drawing.Point(137, 558)
        Me.Word2DTextBox.Multiline = True
        Me.Word2DTextBox.Name = "Word2DTextBox"
        Me.Word2DTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word2DTextBox.TabIndex = 52
        '
        'Word2CTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word2CTextBox, 2)
        Me.Word2CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2C", True))
        Me.Word2CTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word2CTextBox.Location = New System.Drawing.Point(137, 523)
        Me.Word2CTextBox.Multiline = True
        Me.Word2CTextBox.Name = "Word2CTextBox"
        Me.Word2CTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word2CTextBox.TabIndex = 51
        '
        'Word2BTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word2BTextBox, 2)
        Me.Word2BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2B", True))
        Me.Word2BTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word2BTextBox.Location = New System.Drawing.Point(137, 488)
        Me.Word2BTextBox.Multiline = True
        Me.Word2BTextBox.Name = "Word2BTextBox"
        Me.Word2BTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word2BTextBox.TabIndex = 50
        '
        'Word2ATextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word2ATextBox, 2)
        Me.Word2ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2A", True))
        Me.Word2ATextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word2ATextBox.Location = New System.Drawing.Point(137, 453)
        Me.Word2ATextBox.Multiline = True
        Me.Word2ATextBox.Name = "Word2ATextBox"
        Me.Word2ATextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word2ATextBox.TabIndex = 49
        '
        'Word1ETextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word1ETextBox, 2)
        Me.Word1ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1E", True))
        Me.Word1ETextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word1ETextBox.Location = New System.Drawing.Point(137, 343)
        Me.Word1ETextBox.Multiline = True
        Me.Word1ETextBox.Name = "Word1ETextBox"
        Me.Word1ETextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word1ETextBox.TabIndex = 48
        '
        'Word1CTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word1CTextBox, 2)
        Me.Word1CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1C", True))
        Me.Word1CTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word1CTextBox.Location = New System.Drawing.Point(137, 273)
        Me.Word1CTextBox.Multiline = True
        Me.Word1CTextBox.Name = "Word1CTextBox"
        Me.Word1CTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word1CTextBox.TabIndex = 48
        '
        'Word1BTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word1BTextBox, 2)
        Me.Word1BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1B", True))
        Me.Word1BTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word1BTextBox.Location = New System.Drawing.Point(137, 238)
        Me.Word1BTextBox.Multiline = True
        Me.Word1BTextBox.Name = "Word1BTextBox"
        Me.Word1BTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word1BTextBox.TabIndex = 48
        '
        'Word1ATextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word1ATextBox, 2)
        Me.Word1ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1A", True))
        Me.Word1ATextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word1ATextBox.Location = New System.Drawing.Point(137, 203)
        Me.Word1ATextBox.Multiline = True
        Me.Word1ATextBox.Name = "Word1ATextBox"
        Me.Word1ATextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word1ATextBox.TabIndex = 48
        '
        'Word1DTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word1DTextBox, 2)
        Me.Word1DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word1D", True))
        Me.Word1DTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word1DTextBox.Location = New System.Drawing.Point(137, 308)
        Me.Word1DTextBox.Multiline = True
        Me.Word1DTextBox.Name = "Word1DTextBox"
        Me.Word1DTextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word1DTextBox.TabIndex = 48
        '
        'Word2ETextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Word2ETextBox, 2)
        Me.Word2ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Word2E", True))
        Me.Word2ETextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Word2ETextBox.Location = New System.Drawing.Point(137, 593)
        Me.Word2ETextBox.Multiline = True
        Me.Word2ETextBox.Name = "Word2ETextBox"
        Me.Word2ETextBox.Size = New System.Drawing.Size(494, 29)
        Me.Word2ETextBox.TabIndex = 53
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(728, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(486, 49)
        Me.Button5.TabIndex = 78
        Me.Button5.Text = "Export Test To Word"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Word Document (*.doc)|*.doc|Text files (*.txt)|*.tx" & _
            "t"
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form15"
        Me.Text = "FILLING WORD EXERCISES UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Word1ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word1CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word1BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word1ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word1DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word5ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word5DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word5CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word5BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word5ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word4ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word4DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word4CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word4BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word4ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word3ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word3DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word3CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word3BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word3ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word2DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word2CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word2BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word2ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Word2ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ΕνότηταLabel As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_5Label As System.Windows.Forms.Label
    Friend WithEvents Word1ALabel As System.Windows.Forms.Label
    Friend WithEvents Word1BLabel As System.Windows.Forms.Label
    Friend WithEvents Word1CLabel As System.Windows.Forms.Label
    Friend WithEvents Word1DLabel As System.Windows.Forms.Label
    Friend WithEvents Word1ELabel As System.Windows.Forms.Label
    Friend WithEvents Word2ALabel As System.Windows.Forms.Label
    Friend WithEvents Word2BLabel As System.Windows.Forms.Label
    Friend WithEvents Word2CLabel As System.Windows.Forms.Label
    Friend WithEvents Word2DLabel As System.Windows.Forms.Label
    Friend WithEvents Word2ELabel As System.Windows.Forms.Label
    Friend WithEvents Word3ALabel As System.Windows.Forms.Label
    Friend WithEvents Word3BLabel As System.Windows.Forms.Label
    Friend WithEvents Word3CLabel As System.Windows.Forms.Label
    Friend WithEvents Word3DLabel As System.Windows.Forms.Label
    Friend WithEvents Word3ELabel As System.Windows.Forms.Label
    Friend WithEvents Word4ALabel As System.Windows.Forms.Label
    Friend WithEvents Word4BLabel As System.Windows.Forms.Label
    Friend WithEvents Word4CLabel As System.Windows.Forms.Label
    Friend WithEvents Word4DLabel As System.Windows.Forms.Label
    Friend WithEvents Word4ELabel As System.Windows.Forms.Label
    Friend WithEvents Word5ALabel As System.Windows.Forms.Label
    Friend WithEvents Word5BLabel As System.Windows.Forms.Label
    Friend WithEvents Word5CLabel As System.Windows.Forms.Label
    Friend WithEvents Word5DLabel As System.Windows.Forms.Label
    Friend WithEvents Word5ELabel As System.Windows.Forms.Label
End Class
