<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Dim Απάντηση_ΑLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΒLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΓLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΔLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΕLabel As System.Windows.Forms.Label
        Me.ΟμάδαLabel = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel = New System.Windows.Forms.Label()
        Me.Πρόταση_ΑLabel = New System.Windows.Forms.Label()
        Me.Πρόταση_ΒLabel = New System.Windows.Forms.Label()
        Me.Πρόταση_ΓLabel = New System.Windows.Forms.Label()
        Me.Πρόταση_ΔLabel = New System.Windows.Forms.Label()
        Me.Πρόταση_ΕLabel = New System.Windows.Forms.Label()
        Me.Πρόταση_1Label = New System.Windows.Forms.Label()
        Me.Πρόταση_2Label = New System.Windows.Forms.Label()
        Me.Πρόταση_3Label = New System.Windows.Forms.Label()
        Me.Πρόταση_4Label = New System.Windows.Forms.Label()
        Me.Πρόταση_5Label = New System.Windows.Forms.Label()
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
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Ασκήσεις_αντιστοίχησηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Πρόταση_ΑTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΒTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΓTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΔTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΕTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Απάντηση_ΕTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΔTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΓTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΒTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΑTextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_αντιστοίχησηςTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1 = New System.Windows.Forms.ToolStripButton()
        Απάντηση_ΑLabel = New System.Windows.Forms.Label()
        Απάντηση_ΒLabel = New System.Windows.Forms.Label()
        Απάντηση_ΓLabel = New System.Windows.Forms.Label()
        Απάντηση_ΔLabel = New System.Windows.Forms.Label()
        Απάντηση_ΕLabel = New System.Windows.Forms.Label()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Απάντηση_ΑLabel
        '
        Απάντηση_ΑLabel.AutoSize = True
        Απάντηση_ΑLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΑLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΑLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΑLabel.Location = New System.Drawing.Point(609, 50)
        Απάντηση_ΑLabel.Name = "Απάντηση_ΑLabel"
        Απάντηση_ΑLabel.Size = New System.Drawing.Size(74, 16)
        Απάντηση_ΑLabel.TabIndex = 9
        Απάντηση_ΑLabel.Text = "Answer 1:"
        '
        'Απάντηση_ΒLabel
        '
        Απάντηση_ΒLabel.AutoSize = True
        Απάντηση_ΒLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΒLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΒLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΒLabel.Location = New System.Drawing.Point(609, 140)
        Απάντηση_ΒLabel.Name = "Απάντηση_ΒLabel"
        Απάντηση_ΒLabel.Size = New System.Drawing.Size(74, 16)
        Απάντηση_ΒLabel.TabIndex = 13
        Απάντηση_ΒLabel.Text = "Answer 2:"
        '
        'Απάντηση_ΓLabel
        '
        Απάντηση_ΓLabel.AutoSize = True
        Απάντηση_ΓLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΓLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΓLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΓLabel.Location = New System.Drawing.Point(609, 230)
        Απάντηση_ΓLabel.Name = "Απάντηση_ΓLabel"
        Απάντηση_ΓLabel.Size = New System.Drawing.Size(74, 16)
        Απάντηση_ΓLabel.TabIndex = 17
        Απάντηση_ΓLabel.Text = "Answer 3:"
        '
        'Απάντηση_ΔLabel
        '
        Απάντηση_ΔLabel.AutoSize = True
        Απάντηση_ΔLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΔLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΔLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΔLabel.Location = New System.Drawing.Point(609, 320)
        Απάντηση_ΔLabel.Name = "Απάντηση_ΔLabel"
        Απάντηση_ΔLabel.Size = New System.Drawing.Size(74, 16)
        Απάντηση_ΔLabel.TabIndex = 21
        Απάντηση_ΔLabel.Text = "Answer 4:"
        '
        'Απάντηση_ΕLabel
        '
        Απάντηση_ΕLabel.AutoSize = True
        Απάντηση_ΕLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΕLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΕLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΕLabel.Location = New System.Drawing.Point(609, 410)
        Απάντηση_ΕLabel.Name = "Απάντηση_ΕLabel"
        Απάντηση_ΕLabel.Size = New System.Drawing.Size(74, 16)
        Απάντηση_ΕLabel.TabIndex = 25
        Απάντηση_ΕLabel.Text = "Answer 5:"
        '
        'ΟμάδαLabel
        '
        Me.ΟμάδαLabel.AutoSize = True
        Me.ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel.ForeColor = System.Drawing.Color.Gold
        Me.ΟμάδαLabel.Location = New System.Drawing.Point(43, 118)
        Me.ΟμάδαLabel.Name = "ΟμάδαLabel"
        Me.ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel.TabIndex = 5
        Me.ΟμάδαLabel.Text = "Chapter:"
        '
        'ΕνότηταLabel
        '
        Me.ΕνότηταLabel.AutoSize = True
        Me.ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel.ForeColor = System.Drawing.Color.Gold
        Me.ΕνότηταLabel.Location = New System.Drawing.Point(43, 90)
        Me.ΕνότηταLabel.Name = "ΕνότηταLabel"
        Me.ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel.TabIndex = 42
        Me.ΕνότηταLabel.Text = "Course:"
        '
        'Πρόταση_ΑLabel
        '
        Me.Πρόταση_ΑLabel.AutoSize = True
        Me.Πρόταση_ΑLabel.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_ΑLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΑLabel.ForeColor = System.Drawing.Color.Gold
        Me.Πρόταση_ΑLabel.Location = New System.Drawing.Point(3, 50)
        Me.Πρόταση_ΑLabel.Name = "Πρόταση_ΑLabel"
        Me.Πρόταση_ΑLabel.Size = New System.Drawing.Size(87, 16)
        Me.Πρόταση_ΑLabel.TabIndex = 7
        Me.Πρόταση_ΑLabel.Text = "Proposal 1:"
        '
        'Πρόταση_ΒLabel
        '
        Me.Πρόταση_ΒLabel.AutoSize = True
        Me.Πρόταση_ΒLabel.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_ΒLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΒLabel.ForeColor = System.Drawing.Color.Gold
        Me.Πρόταση_ΒLabel.Location = New System.Drawing.Point(3, 140)
        Me.Πρόταση_ΒLabel.Name = "Πρόταση_ΒLabel"
        Me.Πρόταση_ΒLabel.Size = New System.Drawing.Size(87, 16)
        Me.Πρόταση_ΒLabel.TabIndex = 11
        Me.Πρόταση_ΒLabel.Text = "Proposal 2:"
        '
        'Πρόταση_ΓLabel
        '
        Me.Πρόταση_ΓLabel.AutoSize = True
        Me.Πρόταση_ΓLabel.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_ΓLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΓLabel.ForeColor = System.Drawing.Color.Gold
        Me.Πρόταση_ΓLabel.Location = New System.Drawing.Point(3, 230)
        Me.Πρόταση_ΓLabel.Name = "Πρόταση_ΓLabel"
        Me.Πρόταση_ΓLabel.Size = New System.Drawing.Size(87, 16)
        Me.Πρόταση_ΓLabel.TabIndex = 15
        Me.Πρόταση_ΓLabel.Text = "Proposal 3:"
        '
        'Πρόταση_ΔLabel
        '
        Me.Πρόταση_ΔLabel.AutoSize = True
        Me.Πρόταση_ΔLabel.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_ΔLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΔLabel.ForeColor = System.Drawing.Color.Gold
        Me.Πρόταση_ΔLabel.Location = New System.Drawing.Point(3, 320)
        Me.Πρόταση_ΔLabel.Name = "Πρόταση_ΔLabel"
        Me.Πρόταση_ΔLabel.Size = New System.Drawing.Size(87, 16)
        Me.Πρόταση_ΔLabel.TabIndex = 19
        Me.Πρόταση_ΔLabel.Text = "Proposal 4:"
        '
        'Πρόταση_ΕLabel
        '
        Me.Πρόταση_ΕLabel.AutoSize = True
        Me.Πρόταση_ΕLabel.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_ΕLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΕLabel.ForeColor = System.Drawing.Color.Gold
        Me.Πρόταση_ΕLabel.Location = New System.Drawing.Point(3, 410)
        Me.Πρόταση_ΕLabel.Name = "Πρόταση_ΕLabel"
        Me.Πρόταση_ΕLabel.Size = New System.Drawing.Size(87, 16)
        Me.Πρόταση_ΕLabel.TabIndex = 23
        Me.Πρόταση_ΕLabel.Text = "Proposal 5:"
        '
        'Πρόταση_1Label
        '
        Me.Πρόταση_1Label.AutoSize = True
        Me.Πρόταση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_1Label.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_1Label.Location = New System.Drawing.Point(737, 50)
        Me.Πρόταση_1Label.Name = "Πρόταση_1Label"
        Me.Πρόταση_1Label.Size = New System.Drawing.Size(89, 16)
        Me.Πρόταση_1Label.TabIndex = 27
        Me.Πρόταση_1Label.Text = "Proposal A:"
        '
        'Πρόταση_2Label
        '
        Me.Πρόταση_2Label.AutoSize = True
        Me.Πρόταση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_2Label.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_2Label.Location = New System.Drawing.Point(737, 140)
        Me.Πρόταση_2Label.Name = "Πρόταση_2Label"
        Me.Πρόταση_2Label.Size = New System.Drawing.Size(89, 16)
        Me.Πρόταση_2Label.TabIndex = 29
        Me.Πρόταση_2Label.Text = "Proposal B:"
        '
        'Πρόταση_3Label
        '
        Me.Πρόταση_3Label.AutoSize = True
        Me.Πρόταση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_3Label.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_3Label.Location = New System.Drawing.Point(737, 230)
        Me.Πρόταση_3Label.Name = "Πρόταση_3Label"
        Me.Πρόταση_3Label.Size = New System.Drawing.Size(89, 16)
        Me.Πρόταση_3Label.TabIndex = 31
        Me.Πρόταση_3Label.Text = "Proposal C:"
        '
        'Πρόταση_4Label
        '
        Me.Πρόταση_4Label.AutoSize = True
        Me.Πρόταση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_4Label.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_4Label.Location = New System.Drawing.Point(737, 320)
        Me.Πρόταση_4Label.Name = "Πρόταση_4Label"
        Me.Πρόταση_4Label.Size = New System.Drawing.Size(90, 16)
        Me.Πρόταση_4Label.TabIndex = 33
        Me.Πρόταση_4Label.Text = "Proposal D:"
        '
        'Πρόταση_5Label
        '
        Me.Πρόταση_5Label.AutoSize = True
        Me.Πρόταση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Πρόταση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_5Label.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_5Label.Location = New System.Drawing.Point(737, 410)
        Me.Πρόταση_5Label.Name = "Πρόταση_5Label"
        Me.Πρόταση_5Label.Size = New System.Drawing.Size(89, 16)
        Me.Πρόταση_5Label.TabIndex = 35
        Me.Πρόταση_5Label.Text = "Proposal E:"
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
        'Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Name = "Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem"
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(113, 115)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(120, 22)
        Me.ΟμάδαTextBox.TabIndex = 6
        '
        'Ασκήσεις_αντιστοίχησηςBindingSource
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.DataMember = "Ασκήσεις αντιστοίχησης"
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Πρόταση_ΑTextBox
        '
        Me.Πρόταση_ΑTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Α", True))
        Me.Πρόταση_ΑTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_ΑTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΑTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΑTextBox.Location = New System.Drawing.Point(101, 53)
        Me.Πρόταση_ΑTextBox.Multiline = True
        Me.Πρόταση_ΑTextBox.Name = "Πρόταση_ΑTextBox"
        Me.Πρόταση_ΑTextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_ΑTextBox.TabIndex = 8
        '
        'Πρόταση_ΒTextBox
        '
        Me.Πρόταση_ΒTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Β", True))
        Me.Πρόταση_ΒTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_ΒTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΒTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΒTextBox.Location = New System.Drawing.Point(101, 143)
        Me.Πρόταση_ΒTextBox.Multiline = True
        Me.Πρόταση_ΒTextBox.Name = "Πρόταση_ΒTextBox"
        Me.Πρόταση_ΒTextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_ΒTextBox.TabIndex = 12
        '
        'Πρόταση_ΓTextBox
        '
        Me.Πρόταση_ΓTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Γ", True))
        Me.Πρόταση_ΓTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_ΓTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΓTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΓTextBox.Location = New System.Drawing.Point(101, 233)
        Me.Πρόταση_ΓTextBox.Multiline = True
        Me.Πρόταση_ΓTextBox.Name = "Πρόταση_ΓTextBox"
        Me.Πρόταση_ΓTextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_ΓTextBox.TabIndex = 16
        '
        'Πρόταση_ΔTextBox
        '
        Me.Πρόταση_ΔTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Δ", True))
        Me.Πρόταση_ΔTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_ΔTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΔTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΔTextBox.Location = New System.Drawing.Point(101, 323)
        Me.Πρόταση_ΔTextBox.Multiline = True
        Me.Πρόταση_ΔTextBox.Name = "Πρόταση_ΔTextBox"
        Me.Πρόταση_ΔTextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_ΔTextBox.TabIndex = 20
        '
        'Πρόταση_ΕTextBox
        '
        Me.Πρόταση_ΕTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Ε", True))
        Me.Πρόταση_ΕTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_ΕTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΕTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΕTextBox.Location = New System.Drawing.Point(101, 413)
        Me.Πρόταση_ΕTextBox.Multiline = True
        Me.Πρόταση_ΕTextBox.Name = "Πρόταση_ΕTextBox"
        Me.Πρόταση_ΕTextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_ΕTextBox.TabIndex = 24
        '
        'Πρόταση_1TextBox
        '
        Me.Πρόταση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 1", True))
        Me.Πρόταση_1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_1TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_1TextBox.Location = New System.Drawing.Point(833, 53)
        Me.Πρόταση_1TextBox.Multiline = True
        Me.Πρόταση_1TextBox.Name = "Πρόταση_1TextBox"
        Me.Πρόταση_1TextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_1TextBox.TabIndex = 28
        '
        'Πρόταση_2TextBox
        '
        Me.Πρόταση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 2", True))
        Me.Πρόταση_2TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_2TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_2TextBox.Location = New System.Drawing.Point(833, 143)
        Me.Πρόταση_2TextBox.Multiline = True
        Me.Πρόταση_2TextBox.Name = "Πρόταση_2TextBox"
        Me.Πρόταση_2TextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_2TextBox.TabIndex = 30
        '
        'Πρόταση_3TextBox
        '
        Me.Πρόταση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 3", True))
        Me.Πρόταση_3TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_3TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_3TextBox.Location = New System.Drawing.Point(833, 233)
        Me.Πρόταση_3TextBox.Multiline = True
        Me.Πρόταση_3TextBox.Name = "Πρόταση_3TextBox"
        Me.Πρόταση_3TextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_3TextBox.TabIndex = 32
        '
        'Πρόταση_4TextBox
        '
        Me.Πρόταση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 4", True))
        Me.Πρόταση_4TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_4TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_4TextBox.Location = New System.Drawing.Point(833, 323)
        Me.Πρόταση_4TextBox.Multiline = True
        Me.Πρόταση_4TextBox.Name = "Πρόταση_4TextBox"
        Me.Πρόταση_4TextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_4TextBox.TabIndex = 34
        '
        'Πρόταση_5TextBox
        '
        Me.Πρόταση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 5", True))
        Me.Πρόταση_5TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Πρόταση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_5TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_5TextBox.Location = New System.Drawing.Point(833, 413)
        Me.Πρόταση_5TextBox.Multiline = True
        Me.Πρόταση_5TextBox.Name = "Πρόταση_5TextBox"
        Me.Πρόταση_5TextBox.Size = New System.Drawing.Size(502, 84)
        Me.Πρόταση_5TextBox.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(101, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(502, 50)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "COLUMN I"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(609, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 32)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "        Correct Answer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      (Select A,B,C,D E) "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(833, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(502, 50)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "COLUMN II"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(935, 504)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "Save Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(113, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(113, 87)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(120, 22)
        Me.ΕνότηταTextBox.TabIndex = 43
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(203, 504)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(298, 42)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Show Data Table"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1005, 553)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(157, 35)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_ΕTextBox, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_ΔTextBox, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_ΓTextBox, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΑLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_ΒTextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Απάντηση_ΑTextBox, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΒLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΓLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΔLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΕLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΑTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΒTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΓTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_5TextBox, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_4TextBox, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_3TextBox, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_2TextBox, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_1TextBox, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΔTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_ΕTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_1Label, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_2Label, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_4Label, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_5Label, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_ΑLabel, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_ΒLabel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_ΓLabel, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_ΔLabel, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Απάντηση_ΕLabel, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Πρόταση_3Label, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 5, 7)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 147)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1338, 591)
        Me.TableLayoutPanel1.TabIndex = 46
        '
        'Απάντηση_ΕTextBox
        '
        Me.Απάντηση_ΕTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Ε", True))
        Me.Απάντηση_ΕTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΕTextBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_ΕTextBox.Location = New System.Drawing.Point(696, 413)
        Me.Απάντηση_ΕTextBox.Name = "Απάντηση_ΕTextBox"
        Me.Απάντηση_ΕTextBox.Size = New System.Drawing.Size(35, 22)
        Me.Απάντηση_ΕTextBox.TabIndex = 48
        Me.Απάντηση_ΕTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Απάντηση_ΔTextBox
        '
        Me.Απάντηση_ΔTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Δ", True))
        Me.Απάντηση_ΔTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΔTextBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_ΔTextBox.Location = New System.Drawing.Point(696, 323)
        Me.Απάντηση_ΔTextBox.Name = "Απάντηση_ΔTextBox"
        Me.Απάντηση_ΔTextBox.Size = New System.Drawing.Size(35, 22)
        Me.Απάντηση_ΔTextBox.TabIndex = 48
        Me.Απάντηση_ΔTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Απάντηση_ΓTextBox
        '
        Me.Απάντηση_ΓTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Γ", True))
        Me.Απάντηση_ΓTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΓTextBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_ΓTextBox.Location = New System.Drawing.Point(696, 233)
        Me.Απάντηση_ΓTextBox.Name = "Απάντηση_ΓTextBox"
        Me.Απάντηση_ΓTextBox.Size = New System.Drawing.Size(35, 22)
        Me.Απάντηση_ΓTextBox.TabIndex = 48
        Me.Απάντηση_ΓTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Απάντηση_ΒTextBox
        '
        Me.Απάντηση_ΒTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Β", True))
        Me.Απάντηση_ΒTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΒTextBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_ΒTextBox.Location = New System.Drawing.Point(696, 143)
        Me.Απάντηση_ΒTextBox.Name = "Απάντηση_ΒTextBox"
        Me.Απάντηση_ΒTextBox.Size = New System.Drawing.Size(35, 22)
        Me.Απάντηση_ΒTextBox.TabIndex = 48
        Me.Απάντηση_ΒTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Απάντηση_ΑTextBox
        '
        Me.Απάντηση_ΑTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Α", True))
        Me.Απάντηση_ΑTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΑTextBox.ForeColor = System.Drawing.Color.Red
        Me.Απάντηση_ΑTextBox.Location = New System.Drawing.Point(696, 53)
        Me.Απάντηση_ΑTextBox.Name = "Απάντηση_ΑTextBox"
        Me.Απάντηση_ΑTextBox.Size = New System.Drawing.Size(35, 22)
        Me.Απάντηση_ΑTextBox.TabIndex = 48
        Me.Απάντηση_ΑTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(950, 39)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(298, 42)
        Me.Button5.TabIndex = 47
        Me.Button5.Text = "Export Test To Word"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Word Document (*.doc)|*.doc|Text files (*.txt)|*.t" & _
    "xt"
        '
        'Ασκήσεις_αντιστοίχησηςTableAdapter
        '
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Me.Ασκήσεις_αντιστοίχησηςTableAdapter
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_αντιστοίχησηςBindingNavigator
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.BindingSource = Me.Ασκήσεις_αντιστοίχησηςBindingSource
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem1, Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1})
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Name = "Ασκήσεις_αντιστοίχησηςBindingNavigator"
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Size = New System.Drawing.Size(1362, 25)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.TabIndex = 48
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Text = "BindingNavigator1"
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
        'Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Image = CType(resources.GetObject("Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Image"), System.Drawing.Image)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Name = "Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1"
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Text = "Save Data"
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.OldLace
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Ασκήσεις_αντιστοίχησηςBindingNavigator)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ΕνότηταLabel)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ΟμάδαLabel)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form11"
        Me.Text = "MATCHING EXERCISES UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.PerformLayout()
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
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΑTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΒTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΓTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΔTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΕTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Πρόταση_ΑLabel As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΒLabel As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΓLabel As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΔLabel As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΕLabel As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_1Label As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_2Label As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_3Label As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_4Label As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_5Label As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Απάντηση_ΕTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΔTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΓTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΒTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΑTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_αντιστοίχησηςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_αντιστοίχησηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1 As System.Windows.Forms.ToolStripButton
End Class
