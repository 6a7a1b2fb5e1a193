<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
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

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PosX1Label As System.Windows.Forms.Label
        Dim PosX2Label As System.Windows.Forms.Label
        Dim PosX3Label As System.Windows.Forms.Label
        Dim PosX4Label As System.Windows.Forms.Label
        Dim PosX5Label As System.Windows.Forms.Label
        Dim PosY1Label As System.Windows.Forms.Label
        Dim PosY2Label As System.Windows.Forms.Label
        Dim PosY3Label As System.Windows.Forms.Label
        Dim PosY4Label As System.Windows.Forms.Label
        Dim PosY5Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form19))
        Dim Κενό1Label As System.Windows.Forms.Label
        Dim Κενό2Label As System.Windows.Forms.Label
        Dim Κενό3Label As System.Windows.Forms.Label
        Dim Κενό4Label As System.Windows.Forms.Label
        Dim Κενό5Label As System.Windows.Forms.Label
        Dim Όνομα_εικόναςLabel As System.Windows.Forms.Label
        Me.Απάντηση1Label = New System.Windows.Forms.Label()
        Me.Απάντηση2Label = New System.Windows.Forms.Label()
        Me.Απάντηση3Label = New System.Windows.Forms.Label()
        Me.Απάντηση4Label = New System.Windows.Forms.Label()
        Me.Απάντηση5Label = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel = New System.Windows.Forms.Label()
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
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Φωτοκουίζ_2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Όνομα_εικόναςTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση5TextBox = New System.Windows.Forms.TextBox()
        Me.Κενό1Label1 = New System.Windows.Forms.Label()
        Me.Κενό2Label1 = New System.Windows.Forms.Label()
        Me.Κενό3Label1 = New System.Windows.Forms.Label()
        Me.Κενό4Label1 = New System.Windows.Forms.Label()
        Me.Κενό5Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PosY5Label1 = New System.Windows.Forms.Label()
        Me.PosX5Label1 = New System.Windows.Forms.Label()
        Me.PosY4Label1 = New System.Windows.Forms.Label()
        Me.PosX4Label1 = New System.Windows.Forms.Label()
        Me.PosY3Label1 = New System.Windows.Forms.Label()
        Me.PosX3Label1 = New System.Windows.Forms.Label()
        Me.PosY2Label1 = New System.Windows.Forms.Label()
        Me.PosX2Label1 = New System.Windows.Forms.Label()
        Me.PosY1Label1 = New System.Windows.Forms.Label()
        Me.PosX1Label1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.Κενό1TextBox = New System.Windows.Forms.TextBox()
        Me.Κενό2TextBox = New System.Windows.Forms.TextBox()
        Me.Κενό3TextBox = New System.Windows.Forms.TextBox()
        Me.Κενό4TextBox = New System.Windows.Forms.TextBox()
        Me.Κενό5TextBox = New System.Windows.Forms.TextBox()
        Me.ΕικόναPictureBox = New System.Windows.Forms.PictureBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ΕνότηταLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Φωτοκουίζ_2BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem1 = New System.Windows.Forms.ToolStripButton()
        Me.Φωτοκουίζ_2TableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Φωτοκουίζ_2TableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Κενό1Label = New System.Windows.Forms.Label()
        Κενό2Label = New System.Windows.Forms.Label()
        Κενό3Label = New System.Windows.Forms.Label()
        Κενό4Label = New System.Windows.Forms.Label()
        Κενό5Label = New System.Windows.Forms.Label()
        PosY5Label = New System.Windows.Forms.Label()
        PosX5Label = New System.Windows.Forms.Label()
        PosY4Label = New System.Windows.Forms.Label()
        PosX4Label = New System.Windows.Forms.Label()
        PosY3Label = New System.Windows.Forms.Label()
        PosX3Label = New System.Windows.Forms.Label()
        PosY2Label = New System.Windows.Forms.Label()
        PosX2Label = New System.Windows.Forms.Label()
        PosY1Label = New System.Windows.Forms.Label()
        PosX1Label = New System.Windows.Forms.Label()
        Όνομα_εικόναςLabel = New System.Windows.Forms.Label()
        CType(Me.Φωτοκουίζ_2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ΕικόναPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.Φωτοκουίζ_2BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Φωτοκουίζ_2BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Κενό1Label
        '
        Κενό1Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Κενό1Label.AutoSize = True
        Κενό1Label.BackColor = System.Drawing.Color.Transparent
        Κενό1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό1Label.ForeColor = System.Drawing.Color.Crimson
        Κενό1Label.Location = New System.Drawing.Point(995, 181)
        Κενό1Label.Name = "Κενό1Label"
        Κενό1Label.Size = New System.Drawing.Size(106, 16)
        Κενό1Label.TabIndex = 22
        Κενό1Label.Text = "Empty Field 1:"
        Κενό1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Κενό2Label
        '
        Κενό2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Κενό2Label.AutoSize = True
        Κενό2Label.BackColor = System.Drawing.Color.Transparent
        Κενό2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό2Label.ForeColor = System.Drawing.Color.Crimson
        Κενό2Label.Location = New System.Drawing.Point(995, 212)
        Κενό2Label.Name = "Κενό2Label"
        Κενό2Label.Size = New System.Drawing.Size(106, 16)
        Κενό2Label.TabIndex = 28
        Κενό2Label.Text = "Empty Field 2:"
        Κενό2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Κενό3Label
        '
        Κενό3Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Κενό3Label.AutoSize = True
        Κενό3Label.BackColor = System.Drawing.Color.Transparent
        Κενό3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό3Label.ForeColor = System.Drawing.Color.Crimson
        Κενό3Label.Location = New System.Drawing.Point(995, 242)
        Κενό3Label.Name = "Κενό3Label"
        Κενό3Label.Size = New System.Drawing.Size(106, 16)
        Κενό3Label.TabIndex = 34
        Κενό3Label.Text = "Empty Field 3:"
        Κενό3Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Κενό4Label
        '
        Κενό4Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Κενό4Label.AutoSize = True
        Κενό4Label.BackColor = System.Drawing.Color.Transparent
        Κενό4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό4Label.ForeColor = System.Drawing.Color.Crimson
        Κενό4Label.Location = New System.Drawing.Point(995, 272)
        Κενό4Label.Name = "Κενό4Label"
        Κενό4Label.Size = New System.Drawing.Size(106, 16)
        Κενό4Label.TabIndex = 40
        Κενό4Label.Text = "Empty Field 4:"
        Κενό4Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Κενό5Label
        '
        Κενό5Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Κενό5Label.AutoSize = True
        Κενό5Label.BackColor = System.Drawing.Color.Transparent
        Κενό5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό5Label.ForeColor = System.Drawing.Color.Crimson
        Κενό5Label.Location = New System.Drawing.Point(995, 302)
        Κενό5Label.Name = "Κενό5Label"
        Κενό5Label.Size = New System.Drawing.Size(106, 16)
        Κενό5Label.TabIndex = 46
        Κενό5Label.Text = "Empty Field 5:"
        Κενό5Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PosY5Label
        '
        PosY5Label.AutoSize = True
        PosY5Label.BackColor = System.Drawing.Color.Transparent
        PosY5Label.ForeColor = System.Drawing.Color.Black
        PosY5Label.Location = New System.Drawing.Point(351, 303)
        PosY5Label.Name = "PosY5Label"
        PosY5Label.Size = New System.Drawing.Size(44, 13)
        PosY5Label.TabIndex = 50
        PosY5Label.Text = "Pos Y5:"
        '
        'PosX5Label
        '
        PosX5Label.AutoSize = True
        PosX5Label.BackColor = System.Drawing.Color.Transparent
        PosX5Label.ForeColor = System.Drawing.Color.Black
        PosX5Label.Location = New System.Drawing.Point(251, 305)
        PosX5Label.Name = "PosX5Label"
        PosX5Label.Size = New System.Drawing.Size(44, 13)
        PosX5Label.TabIndex = 48
        PosX5Label.Text = "Pos X5:"
        '
        'PosY4Label
        '
        PosY4Label.AutoSize = True
        PosY4Label.BackColor = System.Drawing.Color.Transparent
        PosY4Label.ForeColor = System.Drawing.Color.Black
        PosY4Label.Location = New System.Drawing.Point(351, 280)
        PosY4Label.Name = "PosY4Label"
        PosY4Label.Size = New System.Drawing.Size(44, 13)
        PosY4Label.TabIndex = 44
        PosY4Label.Text = "Pos Y4:"
        '
        'PosX4Label
        '
        PosX4Label.AutoSize = True
        PosX4Label.BackColor = System.Drawing.Color.Transparent
        PosX4Label.ForeColor = System.Drawing.Color.Black
        PosX4Label.Location = New System.Drawing.Point(251, 280)
        PosX4Label.Name = "PosX4Label"
        PosX4Label.Size = New System.Drawing.Size(44, 13)
        PosX4Label.TabIndex = 42
        PosX4Label.Text = "Pos X4:"
        '
        'PosY3Label
        '
        PosY3Label.AutoSize = True
        PosY3Label.BackColor = System.Drawing.Color.Transparent
        PosY3Label.ForeColor = System.Drawing.Color.Black
        PosY3Label.Location = New System.Drawing.Point(351, 258)
        PosY3Label.Name = "PosY3Label"
        PosY3Label.Size = New System.Drawing.Size(44, 13)
        PosY3Label.TabIndex = 38
        PosY3Label.Text = "Pos Y3:"
        '
        'PosX3Label
        '
        PosX3Label.AutoSize = True
        PosX3Label.BackColor = System.Drawing.Color.Transparent
        PosX3Label.ForeColor = System.Drawing.Color.Black
        PosX3Label.Location = New System.Drawing.Point(251, 258)
        PosX3Label.Name = "PosX3Label"
        PosX3Label.Size = New System.Drawing.Size(44, 13)
        PosX3Label.TabIndex = 36
        PosX3Label.Text = "Pos X3:"
        '
        'PosY2Label
        '
        PosY2Label.AutoSize = True
        PosY2Label.BackColor = System.Drawing.Color.Transparent
        PosY2Label.ForeColor = System.Drawing.Color.Black
        PosY2Label.Location = New System.Drawing.Point(351, 235)
        PosY2Label.Name = "PosY2Label"
        PosY2Label.Size = New System.Drawing.Size(44, 13)
        PosY2Label.TabIndex = 32
        PosY2Label.Text = "Pos Y2:"
        '
        'PosX2Label
        '
        PosX2Label.AutoSize = True
        PosX2Label.BackColor = System.Drawing.Color.Transparent
        PosX2Label.ForeColor = System.Drawing.Color.Black
        PosX2Label.Location = New System.Drawing.Point(251, 236)
        PosX2Label.Name = "PosX2Label"
        PosX2Label.Size = New System.Drawing.Size(44, 13)
        PosX2Label.TabIndex = 30
        PosX2Label.Text = "Pos X2:"
        '
        'PosY1Label
        '
        PosY1Label.AutoSize = True
        PosY1Label.BackColor = System.Drawing.Color.Transparent
        PosY1Label.ForeColor = System.Drawing.Color.Black
        PosY1Label.Location = New System.Drawing.Point(351, 214)
        PosY1Label.Name = "PosY1Label"
        PosY1Label.Size = New System.Drawing.Size(44, 13)
        PosY1Label.TabIndex = 26
        PosY1Label.Text = "Pos Y1:"
        '
        'PosX1Label
        '
        PosX1Label.AutoSize = True
        PosX1Label.BackColor = System.Drawing.Color.Transparent
        PosX1Label.ForeColor = System.Drawing.Color.Black
        PosX1Label.Location = New System.Drawing.Point(251, 214)
        PosX1Label.Name = "PosX1Label"
        PosX1Label.Size = New System.Drawing.Size(44, 13)
        PosX1Label.TabIndex = 24
        PosX1Label.Text = "Pos X1:"
        '
        'Όνομα_εικόναςLabel
        '
        Όνομα_εικόναςLabel.AutoSize = True
        Όνομα_εικόναςLabel.BackColor = System.Drawing.Color.Transparent
        Όνομα_εικόναςLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα_εικόναςLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα_εικόναςLabel.ForeColor = System.Drawing.Color.DarkBlue
        Όνομα_εικόναςLabel.Location = New System.Drawing.Point(3, 25)
        Όνομα_εικόναςLabel.Name = "Όνομα_εικόναςLabel"
        Όνομα_εικόναςLabel.Size = New System.Drawing.Size(79, 51)
        Όνομα_εικόναςLabel.TabIndex = 10
        Όνομα_εικόναςLabel.Text = "Image" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Question:"
        Όνομα_εικόναςLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Απάντηση1Label
        '
        Me.Απάντηση1Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση1Label.AutoSize = True
        Me.Απάντηση1Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Απάντηση1Label.Location = New System.Drawing.Point(4, 0)
        Me.Απάντηση1Label.Name = "Απάντηση1Label"
        Me.Απάντηση1Label.Size = New System.Drawing.Size(87, 16)
        Me.Απάντηση1Label.TabIndex = 12
        Me.Απάντηση1Label.Text = "Proposal 1:"
        Me.Απάντηση1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Απάντηση2Label
        '
        Me.Απάντηση2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση2Label.AutoSize = True
        Me.Απάντηση2Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Απάντηση2Label.Location = New System.Drawing.Point(4, 61)
        Me.Απάντηση2Label.Name = "Απάντηση2Label"
        Me.Απάντηση2Label.Size = New System.Drawing.Size(87, 16)
        Me.Απάντηση2Label.TabIndex = 14
        Me.Απάντηση2Label.Text = "Proposal 2:"
        Me.Απάντηση2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Απάντηση3Label
        '
        Me.Απάντηση3Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση3Label.AutoSize = True
        Me.Απάντηση3Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Απάντηση3Label.Location = New System.Drawing.Point(4, 122)
        Me.Απάντηση3Label.Name = "Απάντηση3Label"
        Me.Απάντηση3Label.Size = New System.Drawing.Size(87, 16)
        Me.Απάντηση3Label.TabIndex = 16
        Me.Απάντηση3Label.Text = "Proposal 3:"
        Me.Απάντηση3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Απάντηση4Label
        '
        Me.Απάντηση4Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση4Label.AutoSize = True
        Me.Απάντηση4Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Απάντηση4Label.Location = New System.Drawing.Point(4, 183)
        Me.Απάντηση4Label.Name = "Απάντηση4Label"
        Me.Απάντηση4Label.Size = New System.Drawing.Size(87, 16)
        Me.Απάντηση4Label.TabIndex = 18
        Me.Απάντηση4Label.Text = "Proposal 4:"
        Me.Απάντηση4Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Απάντηση5Label
        '
        Me.Απάντηση5Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση5Label.AutoSize = True
        Me.Απάντηση5Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Απάντηση5Label.Location = New System.Drawing.Point(4, 244)
        Me.Απάντηση5Label.Name = "Απάντηση5Label"
        Me.Απάντηση5Label.Size = New System.Drawing.Size(87, 16)
        Me.Απάντηση5Label.TabIndex = 20
        Me.Απάντηση5Label.Text = "Proposal 5:"
        Me.Απάντηση5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ΟμάδαLabel
        '
        Me.ΟμάδαLabel.AutoSize = True
        Me.ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ΟμάδαLabel.Location = New System.Drawing.Point(312, 0)
        Me.ΟμάδαLabel.Name = "ΟμάδαLabel"
        Me.ΟμάδαLabel.Size = New System.Drawing.Size(70, 25)
        Me.ΟμάδαLabel.TabIndex = 6
        Me.ΟμάδαLabel.Text = "Chapter:"
        Me.ΟμάδαLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Φωτοκουίζ_2BindingNavigatorSaveItem
        '
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Image = CType(resources.GetObject("Φωτοκουίζ_2BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Name = "Φωτοκουίζ_2BindingNavigatorSaveItem"
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(388, 3)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(218, 22)
        Me.ΟμάδαTextBox.TabIndex = 7
        '
        'Φωτοκουίζ_2BindingSource
        '
        Me.Φωτοκουίζ_2BindingSource.DataMember = "Φωτοκουίζ 2"
        Me.Φωτοκουίζ_2BindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Όνομα_εικόναςTextBox
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Όνομα_εικόναςTextBox, 3)
        Me.Όνομα_εικόναςTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Όνομα εικόνας", True))
        Me.Όνομα_εικόναςTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα_εικόναςTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα_εικόναςTextBox.Location = New System.Drawing.Point(88, 28)
        Me.Όνομα_εικόναςTextBox.Multiline = True
        Me.Όνομα_εικόναςTextBox.Name = "Όνομα_εικόναςTextBox"
        Me.Όνομα_εικόναςTextBox.Size = New System.Drawing.Size(871, 45)
        Me.Όνομα_εικόναςTextBox.TabIndex = 11
        Me.Όνομα_εικόναςTextBox.Text = "Make the correct matching of the following proposals, with the letters on the ima" & _
    "ge."
        '
        'Απάντηση1TextBox
        '
        Me.Απάντηση1TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση1", True))
        Me.Απάντηση1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1TextBox.Location = New System.Drawing.Point(97, 3)
        Me.Απάντηση1TextBox.Multiline = True
        Me.Απάντηση1TextBox.Name = "Απάντηση1TextBox"
        Me.Απάντηση1TextBox.Size = New System.Drawing.Size(255, 22)
        Me.Απάντηση1TextBox.TabIndex = 13
        '
        'Απάντηση2TextBox
        '
        Me.Απάντηση2TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση2", True))
        Me.Απάντηση2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2TextBox.Location = New System.Drawing.Point(97, 64)
        Me.Απάντηση2TextBox.Multiline = True
        Me.Απάντηση2TextBox.Name = "Απάντηση2TextBox"
        Me.Απάντηση2TextBox.Size = New System.Drawing.Size(255, 22)
        Me.Απάντηση2TextBox.TabIndex = 15
        '
        'Απάντηση3TextBox
        '
        Me.Απάντηση3TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση3", True))
        Me.Απάντηση3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3TextBox.Location = New System.Drawing.Point(97, 125)
        Me.Απάντηση3TextBox.Multiline = True
        Me.Απάντηση3TextBox.Name = "Απάντηση3TextBox"
        Me.Απάντηση3TextBox.Size = New System.Drawing.Size(255, 22)
        Me.Απάντηση3TextBox.TabIndex = 17
        '
        'Απάντηση4TextBox
        '
        Me.Απάντηση4TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση4", True))
        Me.Απάντηση4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4TextBox.Location = New System.Drawing.Point(97, 186)
        Me.Απάντηση4TextBox.Multiline = True
        Me.Απάντηση4TextBox.Name = "Απάντηση4TextBox"
        Me.Απάντηση4TextBox.Size = New System.Drawing.Size(255, 22)
        Me.Απάντηση4TextBox.TabIndex = 19
        '
        'Απάντηση5TextBox
        '
        Me.Απάντηση5TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση5", True))
        Me.Απάντηση5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5TextBox.Location = New System.Drawing.Point(97, 247)
        Me.Απάντηση5TextBox.Multiline = True
        Me.Απάντηση5TextBox.Name = "Απάντηση5TextBox"
        Me.Απάντηση5TextBox.Size = New System.Drawing.Size(255, 22)
        Me.Απάντηση5TextBox.TabIndex = 21
        '
        'Κενό1Label1
        '
        Me.Κενό1Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό1Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό1Label1.Location = New System.Drawing.Point(1157, 177)
        Me.Κενό1Label1.Name = "Κενό1Label1"
        Me.Κενό1Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό1Label1.TabIndex = 23
        '
        'Κενό2Label1
        '
        Me.Κενό2Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό2Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό2Label1.Location = New System.Drawing.Point(1157, 207)
        Me.Κενό2Label1.Name = "Κενό2Label1"
        Me.Κενό2Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό2Label1.TabIndex = 29
        '
        'Κενό3Label1
        '
        Me.Κενό3Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό3Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό3Label1.Location = New System.Drawing.Point(1157, 237)
        Me.Κενό3Label1.Name = "Κενό3Label1"
        Me.Κενό3Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό3Label1.TabIndex = 35
        '
        'Κενό4Label1
        '
        Me.Κενό4Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό4Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό4Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό4Label1.Location = New System.Drawing.Point(1157, 267)
        Me.Κενό4Label1.Name = "Κενό4Label1"
        Me.Κενό4Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό4Label1.TabIndex = 41
        '
        'Κενό5Label1
        '
        Me.Κενό5Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό5Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό5Label1.Location = New System.Drawing.Point(1157, 298)
        Me.Κενό5Label1.Name = "Κενό5Label1"
        Me.Κενό5Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό5Label1.TabIndex = 47
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(70, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 42)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(720, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(161, 42)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "Save Exercise"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(412, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 42)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "Enter Image"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(733, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(136, 41)
        Me.Button4.TabIndex = 55
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PosY5Label1
        '
        Me.PosY5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY5Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosY5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosY5Label1.Location = New System.Drawing.Point(401, 303)
        Me.PosY5Label1.Name = "PosY5Label1"
        Me.PosY5Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosY5Label1.TabIndex = 51
        '
        'PosX5Label1
        '
        Me.PosX5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX5Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosX5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosX5Label1.Location = New System.Drawing.Point(301, 302)
        Me.PosX5Label1.Name = "PosX5Label1"
        Me.PosX5Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosX5Label1.TabIndex = 49
        '
        'PosY4Label1
        '
        Me.PosY4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY4Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosY4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosY4Label1.Location = New System.Drawing.Point(401, 280)
        Me.PosY4Label1.Name = "PosY4Label1"
        Me.PosY4Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosY4Label1.TabIndex = 45
        '
        'PosX4Label1
        '
        Me.PosX4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX4Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosX4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosX4Label1.Location = New System.Drawing.Point(301, 280)
        Me.PosX4Label1.Name = "PosX4Label1"
        Me.PosX4Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosX4Label1.TabIndex = 43
        '
        'PosY3Label1
        '
        Me.PosY3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY3Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosY3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosY3Label1.Location = New System.Drawing.Point(401, 258)
        Me.PosY3Label1.Name = "PosY3Label1"
        Me.PosY3Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosY3Label1.TabIndex = 39
        '
        'PosX3Label1
        '
        Me.PosX3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX3Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosX3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosX3Label1.Location = New System.Drawing.Point(301, 258)
        Me.PosX3Label1.Name = "PosX3Label1"
        Me.PosX3Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosX3Label1.TabIndex = 37
        '
        'PosY2Label1
        '
        Me.PosY2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY2Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosY2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosY2Label1.Location = New System.Drawing.Point(401, 235)
        Me.PosY2Label1.Name = "PosY2Label1"
        Me.PosY2Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosY2Label1.TabIndex = 33
        '
        'PosX2Label1
        '
        Me.PosX2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX2Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosX2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosX2Label1.Location = New System.Drawing.Point(301, 235)
        Me.PosX2Label1.Name = "PosX2Label1"
        Me.PosX2Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosX2Label1.TabIndex = 31
        '
        'PosY1Label1
        '
        Me.PosY1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY1Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosY1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosY1Label1.Location = New System.Drawing.Point(401, 214)
        Me.PosY1Label1.Name = "PosY1Label1"
        Me.PosY1Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosY1Label1.TabIndex = 27
        '
        'PosX1Label1
        '
        Me.PosX1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX1Label1.DataBindings.Add("Text", Me.Φωτοκουίζ_2BindingSource, "PosX1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged)
        Me.PosX1Label1.Location = New System.Drawing.Point(301, 214)
        Me.PosX1Label1.Name = "PosX1Label1"
        Me.PosX1Label1.Size = New System.Drawing.Size(44, 15)
        Me.PosX1Label1.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(980, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(381, 54)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "The Empty Field 1 corresponds in Proposal 1 etc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set A,B,C,D,E in left field in random order" & _
    "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag and drop the right field in the image." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(88, 3)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(218, 22)
        Me.ΕνότηταTextBox.TabIndex = 58
        '
        'Κενό1TextBox
        '
        Me.Κενό1TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό1", True))
        Me.Κενό1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό1TextBox.Location = New System.Drawing.Point(1107, 178)
        Me.Κενό1TextBox.Name = "Κενό1TextBox"
        Me.Κενό1TextBox.Size = New System.Drawing.Size(33, 22)
        Me.Κενό1TextBox.TabIndex = 61
        '
        'Κενό2TextBox
        '
        Me.Κενό2TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό2", True))
        Me.Κενό2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό2TextBox.Location = New System.Drawing.Point(1107, 208)
        Me.Κενό2TextBox.Name = "Κενό2TextBox"
        Me.Κενό2TextBox.Size = New System.Drawing.Size(33, 22)
        Me.Κενό2TextBox.TabIndex = 62
        '
        'Κενό3TextBox
        '
        Me.Κενό3TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό3", True))
        Me.Κενό3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό3TextBox.Location = New System.Drawing.Point(1107, 238)
        Me.Κενό3TextBox.Name = "Κενό3TextBox"
        Me.Κενό3TextBox.Size = New System.Drawing.Size(33, 22)
        Me.Κενό3TextBox.TabIndex = 63
        '
        'Κενό4TextBox
        '
        Me.Κενό4TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό4", True))
        Me.Κενό4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό4TextBox.Location = New System.Drawing.Point(1107, 268)
        Me.Κενό4TextBox.Name = "Κενό4TextBox"
        Me.Κενό4TextBox.Size = New System.Drawing.Size(33, 22)
        Me.Κενό4TextBox.TabIndex = 64
        '
        'Κενό5TextBox
        '
        Me.Κενό5TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό5", True))
        Me.Κενό5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό5TextBox.Location = New System.Drawing.Point(1107, 299)
        Me.Κενό5TextBox.Name = "Κενό5TextBox"
        Me.Κενό5TextBox.Size = New System.Drawing.Size(33, 22)
        Me.Κενό5TextBox.TabIndex = 65
        '
        'ΕικόναPictureBox
        '
        Me.ΕικόναPictureBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕικόναPictureBox.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ΕικόναPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕικόναPictureBox.DataBindings.Add("Image", Me.Φωτοκουίζ_2BindingSource, "Εικόνα", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1))
        Me.ΕικόναPictureBox.Location = New System.Drawing.Point(15, 160)
        Me.ΕικόναPictureBox.Name = "ΕικόναPictureBox"
        Me.ΕικόναPictureBox.Size = New System.Drawing.Size(959, 522)
        Me.ΕικόναPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ΕικόναPictureBox.TabIndex = 9
        Me.ΕικόναPictureBox.TabStop = False
        Me.ΕικόναPictureBox.WaitOnLoad = True
        '
        'Button5
        '
        Me.Button5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(392, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(176, 41)
        Me.Button5.TabIndex = 66
        Me.Button5.Text = "Show Data Table"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(70, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 41)
        Me.Button6.TabIndex = 67
        Me.Button6.Text = "Export To Word"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Word Document (*.doc)|*.doc|Text files (*.txt)|*.tx" & _
    "t"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 224.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Όνομα_εικόναςLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Όνομα_εικόναςTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαTextBox, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(15, 82)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(962, 76)
        Me.TableLayoutPanel1.TabIndex = 68
        '
        'ΕνότηταLabel
        '
        Me.ΕνότηταLabel.AutoSize = True
        Me.ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.ΕνότηταLabel.Location = New System.Drawing.Point(3, 0)
        Me.ΕνότηταLabel.Name = "ΕνότηταLabel"
        Me.ΕνότηταLabel.Size = New System.Drawing.Size(79, 25)
        Me.ΕνότηταLabel.TabIndex = 4
        Me.ΕνότηταLabel.Text = "Course:"
        Me.ΕνότηταLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button6, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button5, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button4, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(15, 689)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(962, 47)
        Me.TableLayoutPanel2.TabIndex = 69
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Controls.Add(Me.Button2, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button3, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(15, 28)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(962, 50)
        Me.TableLayoutPanel3.TabIndex = 70
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(1135, 341)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 20)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Set your proposals:"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση1Label, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση2Label, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση1TextBox, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση2TextBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση3Label, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση3TextBox, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση4Label, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση5Label, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση4TextBox, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Απάντηση5TextBox, 1, 4)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(995, 374)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 5
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(355, 309)
        Me.TableLayoutPanel4.TabIndex = 72
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Crimson
        Me.Label3.Location = New System.Drawing.Point(1103, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 20)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "DRAG AND DROP"
        '
        'Φωτοκουίζ_2BindingNavigator
        '
        Me.Φωτοκουίζ_2BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Φωτοκουίζ_2BindingNavigator.BindingSource = Me.Φωτοκουίζ_2BindingSource
        Me.Φωτοκουίζ_2BindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Φωτοκουίζ_2BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.Φωτοκουίζ_2BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem1, Me.Φωτοκουίζ_2BindingNavigatorSaveItem1})
        Me.Φωτοκουίζ_2BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Φωτοκουίζ_2BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Φωτοκουίζ_2BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Φωτοκουίζ_2BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Φωτοκουίζ_2BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Φωτοκουίζ_2BindingNavigator.Name = "Φωτοκουίζ_2BindingNavigator"
        Me.Φωτοκουίζ_2BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Φωτοκουίζ_2BindingNavigator.Size = New System.Drawing.Size(1362, 25)
        Me.Φωτοκουίζ_2BindingNavigator.TabIndex = 74
        Me.Φωτοκουίζ_2BindingNavigator.Text = "BindingNavigator1"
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
        'Φωτοκουίζ_2BindingNavigatorSaveItem1
        '
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem1.Image = CType(resources.GetObject("Φωτοκουίζ_2BindingNavigatorSaveItem1.Image"), System.Drawing.Image)
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem1.Name = "Φωτοκουίζ_2BindingNavigatorSaveItem1"
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem1.Size = New System.Drawing.Size(23, 22)
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem1.Text = "Save Data"
        '
        'Φωτοκουίζ_2TableAdapter
        '
        Me.Φωτοκουίζ_2TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Me.Φωτοκουίζ_2TableAdapter
        '
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Φωτοκουίζ_2BindingNavigator)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Κενό5Label1)
        Me.Controls.Add(Me.Κενό4Label1)
        Me.Controls.Add(Me.Κενό3Label1)
        Me.Controls.Add(Me.Κενό2Label1)
        Me.Controls.Add(Me.Κενό1Label1)
        Me.Controls.Add(Me.ΕικόναPictureBox)
        Me.Controls.Add(PosY4Label)
        Me.Controls.Add(Me.PosX4Label1)
        Me.Controls.Add(Me.PosY3Label1)
        Me.Controls.Add(PosY3Label)
        Me.Controls.Add(Me.PosX3Label1)
        Me.Controls.Add(Me.PosY2Label1)
        Me.Controls.Add(PosY2Label)
        Me.Controls.Add(Me.PosX2Label1)
        Me.Controls.Add(Me.PosY1Label1)
        Me.Controls.Add(PosY1Label)
        Me.Controls.Add(Me.PosX1Label1)
        Me.Controls.Add(PosX1Label)
        Me.Controls.Add(PosX2Label)
        Me.Controls.Add(Me.Κενό5TextBox)
        Me.Controls.Add(PosX3Label)
        Me.Controls.Add(Me.Κενό4TextBox)
        Me.Controls.Add(PosX4Label)
        Me.Controls.Add(Me.Κενό3TextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Κενό2TextBox)
        Me.Controls.Add(Κενό5Label)
        Me.Controls.Add(Me.Κενό1TextBox)
        Me.Controls.Add(Κενό4Label)
        Me.Controls.Add(Κενό3Label)
        Me.Controls.Add(Κενό1Label)
        Me.Controls.Add(Κενό2Label)
        Me.Controls.Add(PosX5Label)
        Me.Controls.Add(Me.PosX5Label1)
        Me.Controls.Add(Me.PosY5Label1)
        Me.Controls.Add(PosY5Label)
        Me.Controls.Add(Me.PosY4Label1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form19"
        Me.Text = "PHOTOQUIZ 2 UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Φωτοκουίζ_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ΕικόναPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.Φωτοκουίζ_2BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Φωτοκουίζ_2BindingNavigator.ResumeLayout(False)
        Me.Φωτοκουίζ_2BindingNavigator.PerformLayout()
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
    Friend WithEvents Φωτοκουίζ_2BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕικόναPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Όνομα_εικόναςTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό1Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό2Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό3Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό4Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό5Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PosY5Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX5Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY4Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX4Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY3Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX3Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY2Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX2Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY1Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX1Label1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ΟμάδαLabel As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Απάντηση1Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση2Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση3Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση4Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση5Label As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ΕνότηταLabel As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Φωτοκουίζ_2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Φωτοκουίζ_2TableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Φωτοκουίζ_2TableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Φωτοκουίζ_2BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Φωτοκουίζ_2BindingNavigatorSaveItem1 As System.Windows.Forms.ToolStripButton
End Class
