<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form17))
        Dim Όνομα1Label As System.Windows.Forms.Label
        Dim Όνομα2Label As System.Windows.Forms.Label
        Dim Όνομα3Label As System.Windows.Forms.Label
        Dim Όνομα4Label As System.Windows.Forms.Label
        Dim Όνομα5Label As System.Windows.Forms.Label
        Me.ΕνότηταLabel = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel = New System.Windows.Forms.Label()
        Me.Φωτο1Label = New System.Windows.Forms.Label()
        Me.Φωτο2Label = New System.Windows.Forms.Label()
        Me.Φωτο3Label = New System.Windows.Forms.Label()
        Me.Φωτο4Label = New System.Windows.Forms.Label()
        Me.Απάντηση1Label = New System.Windows.Forms.Label()
        Me.Απάντηση2Label = New System.Windows.Forms.Label()
        Me.Απάντηση3Label = New System.Windows.Forms.Label()
        Me.Απάντηση4Label = New System.Windows.Forms.Label()
        Me.Απάντηση5Label = New System.Windows.Forms.Label()
        Me.Φωτο5Label = New System.Windows.Forms.Label()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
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
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα1TextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα2TextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα3TextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση5TextBox = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Όνομα5TextBox = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog5 = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Φωτο1PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο5PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο2PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο3PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο4PictureBox = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Imloc5Label1 = New System.Windows.Forms.Label()
        Me.Imloc4Label1 = New System.Windows.Forms.Label()
        Me.Imloc3Label1 = New System.Windows.Forms.Label()
        Me.Imloc2Label1 = New System.Windows.Forms.Label()
        Me.Imloc1Label1 = New System.Windows.Forms.Label()
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Φωτοκουίζ_1TableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Όνομα1Label = New System.Windows.Forms.Label()
        Όνομα2Label = New System.Windows.Forms.Label()
        Όνομα3Label = New System.Windows.Forms.Label()
        Όνομα4Label = New System.Windows.Forms.Label()
        Όνομα5Label = New System.Windows.Forms.Label()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Φωτο1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο5PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο3PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο4PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Όνομα1Label
        '
        Όνομα1Label.AutoSize = True
        Όνομα1Label.BackColor = System.Drawing.Color.Transparent
        Όνομα1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα1Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα1Label.Location = New System.Drawing.Point(3, 255)
        Όνομα1Label.Name = "Όνομα1Label"
        Όνομα1Label.Size = New System.Drawing.Size(74, 40)
        Όνομα1Label.TabIndex = 16
        Όνομα1Label.Text = "Title 1:"
        Όνομα1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Όνομα2Label
        '
        Όνομα2Label.AutoSize = True
        Όνομα2Label.BackColor = System.Drawing.Color.Transparent
        Όνομα2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα2Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα2Label.Location = New System.Drawing.Point(462, 255)
        Όνομα2Label.Name = "Όνομα2Label"
        Όνομα2Label.Size = New System.Drawing.Size(74, 40)
        Όνομα2Label.TabIndex = 18
        Όνομα2Label.Text = "Title 2:"
        Όνομα2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Όνομα3Label
        '
        Όνομα3Label.AutoSize = True
        Όνομα3Label.BackColor = System.Drawing.Color.Transparent
        Όνομα3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα3Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα3Label.Location = New System.Drawing.Point(921, 255)
        Όνομα3Label.Name = "Όνομα3Label"
        Όνομα3Label.Size = New System.Drawing.Size(84, 40)
        Όνομα3Label.TabIndex = 20
        Όνομα3Label.Text = "Title 3:"
        Όνομα3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Όνομα4Label
        '
        Όνομα4Label.AutoSize = True
        Όνομα4Label.BackColor = System.Drawing.Color.Transparent
        Όνομα4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα4Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα4Label.Location = New System.Drawing.Point(3, 555)
        Όνομα4Label.Name = "Όνομα4Label"
        Όνομα4Label.Size = New System.Drawing.Size(74, 40)
        Όνομα4Label.TabIndex = 22
        Όνομα4Label.Text = "Title 4:"
        Όνομα4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Όνομα5Label
        '
        Όνομα5Label.AutoSize = True
        Όνομα5Label.BackColor = System.Drawing.Color.Transparent
        Όνομα5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα5Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα5Label.Location = New System.Drawing.Point(462, 555)
        Όνομα5Label.Name = "Όνομα5Label"
        Όνομα5Label.Size = New System.Drawing.Size(74, 40)
        Όνομα5Label.TabIndex = 66
        Όνομα5Label.Text = "Title 5:"
        Όνομα5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΕνότηταLabel
        '
        Me.ΕνότηταLabel.AutoSize = True
        Me.ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.ΕνότηταLabel.Location = New System.Drawing.Point(44, 36)
        Me.ΕνότηταLabel.Name = "ΕνότηταLabel"
        Me.ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel.TabIndex = 4
        Me.ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        Me.ΟμάδαLabel.AutoSize = True
        Me.ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.ΟμάδαLabel.Location = New System.Drawing.Point(44, 59)
        Me.ΟμάδαLabel.Name = "ΟμάδαLabel"
        Me.ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel.TabIndex = 6
        Me.ΟμάδαLabel.Text = "Chapter:"
        '
        'Φωτο1Label
        '
        Me.Φωτο1Label.AutoSize = True
        Me.Φωτο1Label.BackColor = System.Drawing.Color.Transparent
        Me.Φωτο1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτο1Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Φωτο1Label.Location = New System.Drawing.Point(3, 0)
        Me.Φωτο1Label.Name = "Φωτο1Label"
        Me.Φωτο1Label.Size = New System.Drawing.Size(74, 35)
        Me.Φωτο1Label.TabIndex = 8
        Me.Φωτο1Label.Text = "Photo 1:"
        Me.Φωτο1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Φωτο2Label
        '
        Me.Φωτο2Label.AutoSize = True
        Me.Φωτο2Label.BackColor = System.Drawing.Color.Transparent
        Me.Φωτο2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτο2Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Φωτο2Label.Location = New System.Drawing.Point(462, 0)
        Me.Φωτο2Label.Name = "Φωτο2Label"
        Me.Φωτο2Label.Size = New System.Drawing.Size(74, 35)
        Me.Φωτο2Label.TabIndex = 10
        Me.Φωτο2Label.Text = "Photo 2:"
        Me.Φωτο2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Φωτο3Label
        '
        Me.Φωτο3Label.AutoSize = True
        Me.Φωτο3Label.BackColor = System.Drawing.Color.Transparent
        Me.Φωτο3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτο3Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Φωτο3Label.Location = New System.Drawing.Point(921, 0)
        Me.Φωτο3Label.Name = "Φωτο3Label"
        Me.Φωτο3Label.Size = New System.Drawing.Size(84, 35)
        Me.Φωτο3Label.TabIndex = 12
        Me.Φωτο3Label.Text = "Photo 3:"
        Me.Φωτο3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Φωτο4Label
        '
        Me.Φωτο4Label.AutoSize = True
        Me.Φωτο4Label.BackColor = System.Drawing.Color.Transparent
        Me.Φωτο4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτο4Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Φωτο4Label.Location = New System.Drawing.Point(3, 300)
        Me.Φωτο4Label.Name = "Φωτο4Label"
        Me.Φωτο4Label.Size = New System.Drawing.Size(74, 35)
        Me.Φωτο4Label.TabIndex = 14
        Me.Φωτο4Label.Text = "Photo 4:"
        Me.Φωτο4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Απάντηση1Label
        '
        Me.Απάντηση1Label.AutoSize = True
        Me.Απάντηση1Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Απάντηση1Label.Location = New System.Drawing.Point(3, 0)
        Me.Απάντηση1Label.Name = "Απάντηση1Label"
        Me.Απάντηση1Label.Size = New System.Drawing.Size(78, 42)
        Me.Απάντηση1Label.TabIndex = 32
        Me.Απάντηση1Label.Text = "Answer A:"
        '
        'Απάντηση2Label
        '
        Me.Απάντηση2Label.AutoSize = True
        Me.Απάντηση2Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Απάντηση2Label.Location = New System.Drawing.Point(3, 42)
        Me.Απάντηση2Label.Name = "Απάντηση2Label"
        Me.Απάντηση2Label.Size = New System.Drawing.Size(78, 42)
        Me.Απάντηση2Label.TabIndex = 34
        Me.Απάντηση2Label.Text = "Answer B:"
        '
        'Απάντηση3Label
        '
        Me.Απάντηση3Label.AutoSize = True
        Me.Απάντηση3Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Απάντηση3Label.Location = New System.Drawing.Point(3, 84)
        Me.Απάντηση3Label.Name = "Απάντηση3Label"
        Me.Απάντηση3Label.Size = New System.Drawing.Size(78, 42)
        Me.Απάντηση3Label.TabIndex = 36
        Me.Απάντηση3Label.Text = "Answer C:"
        '
        'Απάντηση4Label
        '
        Me.Απάντηση4Label.AutoSize = True
        Me.Απάντηση4Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Απάντηση4Label.Location = New System.Drawing.Point(3, 126)
        Me.Απάντηση4Label.Name = "Απάντηση4Label"
        Me.Απάντηση4Label.Size = New System.Drawing.Size(78, 42)
        Me.Απάντηση4Label.TabIndex = 38
        Me.Απάντηση4Label.Text = "Answer D:"
        '
        'Απάντηση5Label
        '
        Me.Απάντηση5Label.AutoSize = True
        Me.Απάντηση5Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Απάντηση5Label.Location = New System.Drawing.Point(3, 168)
        Me.Απάντηση5Label.Name = "Απάντηση5Label"
        Me.Απάντηση5Label.Size = New System.Drawing.Size(78, 46)
        Me.Απάντηση5Label.TabIndex = 40
        Me.Απάντηση5Label.Text = "Answer E:"
        '
        'Φωτο5Label
        '
        Me.Φωτο5Label.AutoSize = True
        Me.Φωτο5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτο5Label.ForeColor = System.Drawing.Color.DarkRed
        Me.Φωτο5Label.Location = New System.Drawing.Point(462, 300)
        Me.Φωτο5Label.Name = "Φωτο5Label"
        Me.Φωτο5Label.Size = New System.Drawing.Size(74, 35)
        Me.Φωτο5Label.TabIndex = 65
        Me.Φωτο5Label.Text = "Photo 5:"
        Me.Φωτο5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ασκήσεις_Φωτοκουίζ_1BindingNavigator
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.BindingSource = Me.Ασκήσεις_Φωτοκουίζ_1BindingSource
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem})
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Name = "Ασκήσεις_Φωτοκουίζ_1BindingNavigator"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Size = New System.Drawing.Size(1350, 25)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.TabIndex = 0
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Text = "BindingNavigator1"
        '
        'Ασκήσεις_Φωτοκουίζ_1BindingSource
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.DataMember = "Ασκήσεις Φωτοκουίζ 1"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.DataSource = Me._MyDatabase_2DataSet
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(32, 23)
        Me.BindingNavigatorPositionItem.TextBox.MinimumSize = New System.Drawing.Size(32, 0)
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
        'Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Name = "Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(83, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(335, 29)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Enter Image"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(542, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(335, 29)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Enter Image"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(1011, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(336, 29)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Enter Image"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(83, 303)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(335, 29)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Enter Image"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(1011, 598)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(336, 30)
        Me.Button5.TabIndex = 46
        Me.Button5.Text = "Exit"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(921, 295)
        Me.Label1.Name = "Label1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label1, 2)
        Me.Label1.Size = New System.Drawing.Size(426, 40)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Insert the answers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " in random order:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(250, 33)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(264, 41)
        Me.Button6.TabIndex = 48
        Me.Button6.Text = "Insert New Exercise"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(1011, 558)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(336, 34)
        Me.Button7.TabIndex = 49
        Me.Button7.Text = "Save Exercise"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "OpenFileDialog3"
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.FileName = "OpenFileDialog4"
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(112, 33)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ΕνότηταTextBox.TabIndex = 51
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(112, 57)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ΟμάδαTextBox.TabIndex = 52
        '
        'Όνομα1TextBox
        '
        Me.Όνομα1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα1", True))
        Me.Όνομα1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα1TextBox.Location = New System.Drawing.Point(83, 258)
        Me.Όνομα1TextBox.Multiline = True
        Me.Όνομα1TextBox.Name = "Όνομα1TextBox"
        Me.Όνομα1TextBox.Size = New System.Drawing.Size(335, 34)
        Me.Όνομα1TextBox.TabIndex = 53
        '
        'Όνομα2TextBox
        '
        Me.Όνομα2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα2", True))
        Me.Όνομα2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα2TextBox.Location = New System.Drawing.Point(542, 258)
        Me.Όνομα2TextBox.Multiline = True
        Me.Όνομα2TextBox.Name = "Όνομα2TextBox"
        Me.Όνομα2TextBox.Size = New System.Drawing.Size(335, 34)
        Me.Όνομα2TextBox.TabIndex = 54
        '
        'Όνομα3TextBox
        '
        Me.Όνομα3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα3", True))
        Me.Όνομα3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα3TextBox.Location = New System.Drawing.Point(1011, 258)
        Me.Όνομα3TextBox.Multiline = True
        Me.Όνομα3TextBox.Name = "Όνομα3TextBox"
        Me.Όνομα3TextBox.Size = New System.Drawing.Size(336, 34)
        Me.Όνομα3TextBox.TabIndex = 55
        '
        'Όνομα4TextBox
        '
        Me.Όνομα4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα4", True))
        Me.Όνομα4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα4TextBox.Location = New System.Drawing.Point(83, 558)
        Me.Όνομα4TextBox.Multiline = True
        Me.Όνομα4TextBox.Name = "Όνομα4TextBox"
        Me.Όνομα4TextBox.Size = New System.Drawing.Size(335, 34)
        Me.Όνομα4TextBox.TabIndex = 56
        '
        'Απάντηση1TextBox
        '
        Me.Απάντηση1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση1", True))
        Me.Απάντηση1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1TextBox.Location = New System.Drawing.Point(3, 3)
        Me.Απάντηση1TextBox.Multiline = True
        Me.Απάντηση1TextBox.Name = "Απάντηση1TextBox"
        Me.Απάντηση1TextBox.Size = New System.Drawing.Size(330, 36)
        Me.Απάντηση1TextBox.TabIndex = 57
        '
        'Απάντηση2TextBox
        '
        Me.Απάντηση2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση2", True))
        Me.Απάντηση2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2TextBox.Location = New System.Drawing.Point(3, 45)
        Me.Απάντηση2TextBox.Multiline = True
        Me.Απάντηση2TextBox.Name = "Απάντηση2TextBox"
        Me.Απάντηση2TextBox.Size = New System.Drawing.Size(330, 36)
        Me.Απάντηση2TextBox.TabIndex = 58
        '
        'Απάντηση3TextBox
        '
        Me.Απάντηση3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση3", True))
        Me.Απάντηση3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3TextBox.Location = New System.Drawing.Point(3, 87)
        Me.Απάντηση3TextBox.Multiline = True
        Me.Απάντηση3TextBox.Name = "Απάντηση3TextBox"
        Me.Απάντηση3TextBox.Size = New System.Drawing.Size(330, 36)
        Me.Απάντηση3TextBox.TabIndex = 59
        '
        'Απάντηση4TextBox
        '
        Me.Απάντηση4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση4", True))
        Me.Απάντηση4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4TextBox.Location = New System.Drawing.Point(3, 129)
        Me.Απάντηση4TextBox.Multiline = True
        Me.Απάντηση4TextBox.Name = "Απάντηση4TextBox"
        Me.Απάντηση4TextBox.Size = New System.Drawing.Size(330, 36)
        Me.Απάντηση4TextBox.TabIndex = 60
        '
        'Απάντηση5TextBox
        '
        Me.Απάντηση5TextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση5", True))
        Me.Απάντηση5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5TextBox.Location = New System.Drawing.Point(3, 171)
        Me.Απάντηση5TextBox.Multiline = True
        Me.Απάντηση5TextBox.Name = "Απάντηση5TextBox"
        Me.Απάντηση5TextBox.Size = New System.Drawing.Size(330, 40)
        Me.Απάντηση5TextBox.TabIndex = 61
        '
        'Button8
        '
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Red
        Me.Button8.Location = New System.Drawing.Point(542, 303)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(335, 29)
        Me.Button8.TabIndex = 65
        Me.Button8.Text = "Enter Image"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Όνομα5TextBox
        '
        Me.Όνομα5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα5", True))
        Me.Όνομα5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα5TextBox.Location = New System.Drawing.Point(542, 558)
        Me.Όνομα5TextBox.Multiline = True
        Me.Όνομα5TextBox.Name = "Όνομα5TextBox"
        Me.Όνομα5TextBox.Size = New System.Drawing.Size(335, 34)
        Me.Όνομα5TextBox.TabIndex = 67
        '
        'OpenFileDialog5
        '
        Me.OpenFileDialog5.FileName = "OpenFileDialog5"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο1Label, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Όνομα5TextBox, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Όνομα5Label, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο1PictureBox, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο2Label, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο5PictureBox, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button8, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο2PictureBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο3Label, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Όνομα4TextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο3PictureBox, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Όνομα3Label, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Όνομα3TextBox, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Όνομα2TextBox, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Όνομα1TextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Όνομα2Label, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Όνομα4Label, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Όνομα1Label, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο4PictureBox, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο4Label, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτο5Label, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 7, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button9, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 4, 7)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 98)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1350, 631)
        Me.TableLayoutPanel1.TabIndex = 68
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση1TextBox, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση2TextBox, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση5TextBox, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση3TextBox, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση4TextBox, 0, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1011, 338)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(336, 214)
        Me.TableLayoutPanel3.TabIndex = 69
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση1Label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση2Label, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση3Label, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση4Label, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Απάντηση5Label, 0, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(921, 338)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(84, 214)
        Me.TableLayoutPanel2.TabIndex = 69
        '
        'Φωτο1PictureBox
        '
        Me.Φωτο1PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο1PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.Φωτο1PictureBox, 2)
        Me.Φωτο1PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1))
        Me.Φωτο1PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο1PictureBox.Location = New System.Drawing.Point(3, 38)
        Me.Φωτο1PictureBox.Name = "Φωτο1PictureBox"
        Me.Φωτο1PictureBox.Size = New System.Drawing.Size(415, 214)
        Me.Φωτο1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο1PictureBox.TabIndex = 9
        Me.Φωτο1PictureBox.TabStop = False
        Me.Φωτο1PictureBox.WaitOnLoad = True
        '
        'Φωτο5PictureBox
        '
        Me.Φωτο5PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο5PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.Φωτο5PictureBox, 2)
        Me.Φωτο5PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1))
        Me.Φωτο5PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο5PictureBox.Location = New System.Drawing.Point(462, 338)
        Me.Φωτο5PictureBox.Name = "Φωτο5PictureBox"
        Me.Φωτο5PictureBox.Size = New System.Drawing.Size(415, 214)
        Me.Φωτο5PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο5PictureBox.TabIndex = 66
        Me.Φωτο5PictureBox.TabStop = False
        Me.Φωτο5PictureBox.WaitOnLoad = True
        '
        'Φωτο2PictureBox
        '
        Me.Φωτο2PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο2PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.Φωτο2PictureBox, 2)
        Me.Φωτο2PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1))
        Me.Φωτο2PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο2PictureBox.Location = New System.Drawing.Point(462, 38)
        Me.Φωτο2PictureBox.Name = "Φωτο2PictureBox"
        Me.Φωτο2PictureBox.Size = New System.Drawing.Size(415, 214)
        Me.Φωτο2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο2PictureBox.TabIndex = 11
        Me.Φωτο2PictureBox.TabStop = False
        Me.Φωτο2PictureBox.WaitOnLoad = True
        '
        'Φωτο3PictureBox
        '
        Me.Φωτο3PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο3PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.Φωτο3PictureBox, 2)
        Me.Φωτο3PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1))
        Me.Φωτο3PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο3PictureBox.Location = New System.Drawing.Point(921, 38)
        Me.Φωτο3PictureBox.Name = "Φωτο3PictureBox"
        Me.Φωτο3PictureBox.Size = New System.Drawing.Size(426, 214)
        Me.Φωτο3PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο3PictureBox.TabIndex = 13
        Me.Φωτο3PictureBox.TabStop = False
        Me.Φωτο3PictureBox.WaitOnLoad = True
        '
        'Φωτο4PictureBox
        '
        Me.Φωτο4PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο4PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel1.SetColumnSpan(Me.Φωτο4PictureBox, 2)
        Me.Φωτο4PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1))
        Me.Φωτο4PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο4PictureBox.Location = New System.Drawing.Point(3, 338)
        Me.Φωτο4PictureBox.Name = "Φωτο4PictureBox"
        Me.Φωτο4PictureBox.Size = New System.Drawing.Size(415, 214)
        Me.Φωτο4PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο4PictureBox.TabIndex = 15
        Me.Φωτο4PictureBox.TabStop = False
        Me.Φωτο4PictureBox.WaitOnLoad = True
        '
        'Button9
        '
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Red
        Me.Button9.Location = New System.Drawing.Point(83, 598)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(335, 30)
        Me.Button9.TabIndex = 69
        Me.Button9.Text = "Show Data Table"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Imloc5Label1, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Imloc4Label1, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Imloc3Label1, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Imloc2Label1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Imloc1Label1, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(542, 598)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(335, 10)
        Me.TableLayoutPanel4.TabIndex = 70
        '
        'Imloc5Label1
        '
        Me.Imloc5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Imloc5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Imloc5Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imloc5Label1.ForeColor = System.Drawing.Color.MistyRose
        Me.Imloc5Label1.Location = New System.Drawing.Point(3, 8)
        Me.Imloc5Label1.Name = "Imloc5Label1"
        Me.Imloc5Label1.Size = New System.Drawing.Size(329, 2)
        Me.Imloc5Label1.TabIndex = 71
        '
        'Imloc4Label1
        '
        Me.Imloc4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Imloc4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Imloc4Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imloc4Label1.ForeColor = System.Drawing.Color.MistyRose
        Me.Imloc4Label1.Location = New System.Drawing.Point(3, 6)
        Me.Imloc4Label1.Name = "Imloc4Label1"
        Me.Imloc4Label1.Size = New System.Drawing.Size(329, 2)
        Me.Imloc4Label1.TabIndex = 71
        '
        'Imloc3Label1
        '
        Me.Imloc3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Imloc3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Imloc3Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imloc3Label1.ForeColor = System.Drawing.Color.MistyRose
        Me.Imloc3Label1.Location = New System.Drawing.Point(3, 4)
        Me.Imloc3Label1.Name = "Imloc3Label1"
        Me.Imloc3Label1.Size = New System.Drawing.Size(329, 2)
        Me.Imloc3Label1.TabIndex = 71
        '
        'Imloc2Label1
        '
        Me.Imloc2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Imloc2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Imloc2Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imloc2Label1.ForeColor = System.Drawing.Color.MistyRose
        Me.Imloc2Label1.Location = New System.Drawing.Point(3, 2)
        Me.Imloc2Label1.Name = "Imloc2Label1"
        Me.Imloc2Label1.Size = New System.Drawing.Size(329, 2)
        Me.Imloc2Label1.TabIndex = 71
        '
        'Imloc1Label1
        '
        Me.Imloc1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Imloc1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Imloc1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Imloc1Label1.ForeColor = System.Drawing.Color.MistyRose
        Me.Imloc1Label1.Location = New System.Drawing.Point(3, 0)
        Me.Imloc1Label1.Name = "Imloc1Label1"
        Me.Imloc1Label1.Size = New System.Drawing.Size(329, 2)
        Me.Imloc1Label1.TabIndex = 71
        '
        'Ασκήσεις_Φωτοκουίζ_1TableAdapter
        '
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Red
        Me.Button10.Location = New System.Drawing.Point(1045, 34)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(264, 41)
        Me.Button10.TabIndex = 69
        Me.Button10.Text = "Export Test to Word"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Word Document (*.doc)|*.doc|Text files (*.txt)|*.tx" & _
            "t"
        '
        'Form17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ΕνότηταLabel)
        Me.Controls.Add(Me.ΟμάδαLabel)
        Me.Controls.Add(Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form17"
        Me.Text = "PHOTOQUIZ 1 UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.Φωτο1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο5PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο3PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο4PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1TableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Φωτοκουίζ_1TableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Φωτο1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο3PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο4PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents OpenFileDialog3 As OpenFileDialog
    Friend WithEvents OpenFileDialog4 As OpenFileDialog
    Friend WithEvents ΕνότηταTextBox As TextBox
    Friend WithEvents ΟμάδαTextBox As TextBox
    Friend WithEvents Όνομα1TextBox As TextBox
    Friend WithEvents Όνομα2TextBox As TextBox
    Friend WithEvents Όνομα3TextBox As TextBox
    Friend WithEvents Όνομα4TextBox As TextBox
    Friend WithEvents Απάντηση1TextBox As TextBox
    Friend WithEvents Απάντηση2TextBox As TextBox
    Friend WithEvents Απάντηση3TextBox As TextBox
    Friend WithEvents Απάντηση4TextBox As TextBox
    Friend WithEvents Απάντηση5TextBox As TextBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Φωτο5PictureBox As PictureBox
    Friend WithEvents Όνομα5TextBox As TextBox
    Friend WithEvents OpenFileDialog5 As OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents ΕνότηταLabel As Label
    Friend WithEvents ΟμάδαLabel As Label
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Φωτο1Label As Label
    Friend WithEvents Φωτο2Label As Label
    Friend WithEvents Φωτο3Label As Label
    Friend WithEvents Φωτο4Label As Label
    Friend WithEvents Απάντηση1Label As Label
    Friend WithEvents Απάντηση2Label As Label
    Friend WithEvents Απάντηση3Label As Label
    Friend WithEvents Απάντηση4Label As Label
    Friend WithEvents Απάντηση5Label As Label
    Friend WithEvents Φωτο5Label As Label
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents Imloc5Label1 As Label
    Friend WithEvents Imloc4Label1 As Label
    Friend WithEvents Imloc3Label1 As Label
    Friend WithEvents Imloc2Label1 As Label
    Friend WithEvents Imloc1Label1 As Label
End Class
