<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form18))
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Όνομα_εικόναςLabel As System.Windows.Forms.Label
        Dim Απάντηση1Label As System.Windows.Forms.Label
        Dim Απάντηση2Label As System.Windows.Forms.Label
        Dim Απάντηση3Label As System.Windows.Forms.Label
        Dim Απάντηση4Label As System.Windows.Forms.Label
        Dim Απάντηση5Label As System.Windows.Forms.Label
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.Φωτοκουίζ_2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΕικόναPictureBox = New System.Windows.Forms.PictureBox()
        Me.Όνομα_εικόναςLabel1 = New System.Windows.Forms.Label()
        Me.Απάντηση1Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση2Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση3Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση4Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση5Label1 = New System.Windows.Forms.Label()
        Me.Κενό1Label1 = New System.Windows.Forms.Label()
        Me.Κενό2Label1 = New System.Windows.Forms.Label()
        Me.Κενό3Label1 = New System.Windows.Forms.Label()
        Me.Κενό4Label1 = New System.Windows.Forms.Label()
        Me.Κενό5Label1 = New System.Windows.Forms.Label()
        Me.ΕνότηταToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.PosX1Label1 = New System.Windows.Forms.Label()
        Me.PosY1Label1 = New System.Windows.Forms.Label()
        Me.PosX2Label1 = New System.Windows.Forms.Label()
        Me.PosY2Label1 = New System.Windows.Forms.Label()
        Me.PosX3Label1 = New System.Windows.Forms.Label()
        Me.PosY3Label1 = New System.Windows.Forms.Label()
        Me.PosX4Label1 = New System.Windows.Forms.Label()
        Me.PosY4Label1 = New System.Windows.Forms.Label()
        Me.PosX5Label1 = New System.Windows.Forms.Label()
        Me.PosY5Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Φωτοκουίζ_2Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.Φωτοκουίζ_2TableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Φωτοκουίζ_2TableAdapter()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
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
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Select1ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕνότηταToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.Select1ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Όνομα_εικόναςLabel = New System.Windows.Forms.Label()
        Απάντηση1Label = New System.Windows.Forms.Label()
        Απάντηση2Label = New System.Windows.Forms.Label()
        Απάντηση3Label = New System.Windows.Forms.Label()
        Απάντηση4Label = New System.Windows.Forms.Label()
        Απάντηση5Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτοκουίζ_2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ΕικόναPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        Me.Select1ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.DarkRed
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(349, 121)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(83, 16)
        Κωδικός_μαθητήLabel.TabIndex = 3
        Κωδικός_μαθητήLabel.Text = "ID Student:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.DarkRed
        ΕπώνυμοLabel.Location = New System.Drawing.Point(349, 147)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(73, 16)
        ΕπώνυμοLabel.TabIndex = 5
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.DarkRed
        ΌνομαLabel.Location = New System.Drawing.Point(349, 173)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(53, 16)
        ΌνομαLabel.TabIndex = 7
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΗμερομηνίαLabel.ForeColor = System.Drawing.Color.DarkRed
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(1017, 172)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(45, 16)
        ΗμερομηνίαLabel.TabIndex = 9
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.DarkBlue
        ΕνότηταLabel.Location = New System.Drawing.Point(1065, 114)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel.TabIndex = 30
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.DarkBlue
        ΟμάδαLabel.Location = New System.Drawing.Point(1065, 142)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 32
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Όνομα_εικόναςLabel
        '
        Όνομα_εικόναςLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Όνομα_εικόναςLabel.AutoSize = True
        Όνομα_εικόναςLabel.BackColor = System.Drawing.Color.Transparent
        Όνομα_εικόναςLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα_εικόναςLabel.ForeColor = System.Drawing.Color.DarkBlue
        Όνομα_εικόναςLabel.Location = New System.Drawing.Point(995, 236)
        Όνομα_εικόναςLabel.Name = "Όνομα_εικόναςLabel"
        Όνομα_εικόναςLabel.Size = New System.Drawing.Size(120, 16)
        Όνομα_εικόναςLabel.TabIndex = 36
        Όνομα_εικόναςLabel.Text = "Image Question:"
        '
        'Απάντηση1Label
        '
        Απάντηση1Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Απάντηση1Label.AutoSize = True
        Απάντηση1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση1Label.ForeColor = System.Drawing.Color.Red
        Απάντηση1Label.Location = New System.Drawing.Point(992, 369)
        Απάντηση1Label.Name = "Απάντηση1Label"
        Απάντηση1Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση1Label.TabIndex = 38
        Απάντηση1Label.Text = "Answer 1:"
        '
        'Απάντηση2Label
        '
        Απάντηση2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Απάντηση2Label.AutoSize = True
        Απάντηση2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση2Label.ForeColor = System.Drawing.Color.Red
        Απάντηση2Label.Location = New System.Drawing.Point(992, 425)
        Απάντηση2Label.Name = "Απάντηση2Label"
        Απάντηση2Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση2Label.TabIndex = 40
        Απάντηση2Label.Text = "Answer 2:"
        '
        'Απάντηση3Label
        '
        Απάντηση3Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Απάντηση3Label.AutoSize = True
        Απάντηση3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση3Label.ForeColor = System.Drawing.Color.Red
        Απάντηση3Label.Location = New System.Drawing.Point(992, 482)
        Απάντηση3Label.Name = "Απάντηση3Label"
        Απάντηση3Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση3Label.TabIndex = 42
        Απάντηση3Label.Text = "Answer 3:"
        '
        'Απάντηση4Label
        '
        Απάντηση4Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Απάντηση4Label.AutoSize = True
        Απάντηση4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση4Label.ForeColor = System.Drawing.Color.Red
        Απάντηση4Label.Location = New System.Drawing.Point(992, 541)
        Απάντηση4Label.Name = "Απάντηση4Label"
        Απάντηση4Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση4Label.TabIndex = 44
        Απάντηση4Label.Text = "Answer 4:"
        '
        'Απάντηση5Label
        '
        Απάντηση5Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Απάντηση5Label.AutoSize = True
        Απάντηση5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση5Label.ForeColor = System.Drawing.Color.Red
        Απάντηση5Label.Location = New System.Drawing.Point(992, 598)
        Απάντηση5Label.Name = "Απάντηση5Label"
        Απάντηση5Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση5Label.TabIndex = 46
        Απάντηση5Label.Text = "Answer 5:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Enabled = False
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of 0"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        ' An empty box stands for no ID, as on .NET; Mono cannot parse it as a number and keeps the focus in it.
        AddHandler Me.Κωδικός_μαθητήTextBox.DataBindings("Text").Parse, Sub(sender As Object, e As System.Windows.Forms.ConvertEventArgs) If CStr(e.Value) = "" Then e.Value = System.DBNull.Value
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(437, 118)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(52, 22)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 4
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(437, 143)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(197, 22)
        Me.ΕπώνυμοTextBox.TabIndex = 6
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(437, 169)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(197, 22)
        Me.ΌνομαTextBox.TabIndex = 8
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(1068, 169)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(226, 22)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 10
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(1142, 114)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(115, 23)
        Me.ΕνότηταLabel1.TabIndex = 31
        '
        'Φωτοκουίζ_2BindingSource
        '
        Me.Φωτοκουίζ_2BindingSource.DataMember = "Φωτοκουίζ 2"
        Me.Φωτοκουίζ_2BindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(1142, 142)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(115, 23)
        Me.ΟμάδαLabel1.TabIndex = 33
        '
        'ΕικόναPictureBox
        '
        Me.ΕικόναPictureBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ΕικόναPictureBox.BackColor = System.Drawing.SystemColors.Control
        Me.ΕικόναPictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ΕικόναPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕικόναPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Φωτοκουίζ_2BindingSource, "Εικόνα", True))
        Me.ΕικόναPictureBox.Location = New System.Drawing.Point(15, 211)
        Me.ΕικόναPictureBox.Name = "ΕικόναPictureBox"
        Me.ΕικόναPictureBox.Size = New System.Drawing.Size(947, 510)
        Me.ΕικόναPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ΕικόναPictureBox.TabIndex = 35
        Me.ΕικόναPictureBox.TabStop = False
        '
        'Όνομα_εικόναςLabel1
        '
        Me.Όνομα_εικόναςLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Όνομα_εικόναςLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Όνομα_εικόναςLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Όνομα_εικόναςLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Όνομα εικόνας", True))
        Me.Όνομα_εικόναςLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα_εικόναςLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Όνομα_εικόναςLabel1.Location = New System.Drawing.Point(998, 256)
        Me.Όνομα_εικόναςLabel1.Name = "Όνομα_εικόναςLabel1"
        Me.Όνομα_εικόναςLabel1.Size = New System.Drawing.Size(340, 71)
        Me.Όνομα_εικόναςLabel1.TabIndex = 37
        '
        'Απάντηση1Label1
        '
        Me.Απάντηση1Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση1", True))
        Me.Απάντηση1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1Label1.Location = New System.Drawing.Point(1072, 368)
        Me.Απάντηση1Label1.Name = "Απάντηση1Label1"
        Me.Απάντηση1Label1.Size = New System.Drawing.Size(250, 23)
        Me.Απάντηση1Label1.TabIndex = 39
        '
        'Απάντηση2Label1
        '
        Me.Απάντηση2Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση2", True))
        Me.Απάντηση2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2Label1.Location = New System.Drawing.Point(1072, 424)
        Me.Απάντηση2Label1.Name = "Απάντηση2Label1"
        Me.Απάντηση2Label1.Size = New System.Drawing.Size(250, 23)
        Me.Απάντηση2Label1.TabIndex = 41
        '
        'Απάντηση3Label1
        '
        Me.Απάντηση3Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση3", True))
        Me.Απάντηση3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3Label1.Location = New System.Drawing.Point(1072, 481)
        Me.Απάντηση3Label1.Name = "Απάντηση3Label1"
        Me.Απάντηση3Label1.Size = New System.Drawing.Size(250, 23)
        Me.Απάντηση3Label1.TabIndex = 43
        '
        'Απάντηση4Label1
        '
        Me.Απάντηση4Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση4", True))
        Me.Απάντηση4Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4Label1.Location = New System.Drawing.Point(1072, 539)
        Me.Απάντηση4Label1.Name = "Απάντηση4Label1"
        Me.Απάντηση4Label1.Size = New System.Drawing.Size(250, 23)
        Me.Απάντηση4Label1.TabIndex = 45
        '
        'Απάντηση5Label1
        '
        Me.Απάντηση5Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Απάντηση5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση5", True))
        Me.Απάντηση5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5Label1.Location = New System.Drawing.Point(1072, 597)
        Me.Απάντηση5Label1.Name = "Απάντηση5Label1"
        Me.Απάντηση5Label1.Size = New System.Drawing.Size(250, 23)
        Me.Απάντηση5Label1.TabIndex = 47
        '
        'Κενό1Label1
        '
        Me.Κενό1Label1.AllowDrop = True
        Me.Κενό1Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό1", True))
        Me.Κενό1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό1Label1.Location = New System.Drawing.Point(998, 396)
        Me.Κενό1Label1.Name = "Κενό1Label1"
        Me.Κενό1Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό1Label1.TabIndex = 49
        '
        'Κενό2Label1
        '
        Me.Κενό2Label1.AllowDrop = True
        Me.Κενό2Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό2", True))
        Me.Κενό2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό2Label1.Location = New System.Drawing.Point(996, 453)
        Me.Κενό2Label1.Name = "Κενό2Label1"
        Me.Κενό2Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό2Label1.TabIndex = 55
        '
        'Κενό3Label1
        '
        Me.Κενό3Label1.AllowDrop = True
        Me.Κενό3Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό3", True))
        Me.Κενό3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό3Label1.Location = New System.Drawing.Point(998, 511)
        Me.Κενό3Label1.Name = "Κενό3Label1"
        Me.Κενό3Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό3Label1.TabIndex = 61
        '
        'Κενό4Label1
        '
        Me.Κενό4Label1.AllowDrop = True
        Me.Κενό4Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό4", True))
        Me.Κενό4Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό4Label1.Location = New System.Drawing.Point(996, 569)
        Me.Κενό4Label1.Name = "Κενό4Label1"
        Me.Κενό4Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό4Label1.TabIndex = 67
        '
        'Κενό5Label1
        '
        Me.Κενό5Label1.AllowDrop = True
        Me.Κενό5Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Κενό5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό5", True))
        Me.Κενό5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό5Label1.Location = New System.Drawing.Point(996, 628)
        Me.Κενό5Label1.Name = "Κενό5Label1"
        Me.Κενό5Label1.Size = New System.Drawing.Size(193, 23)
        Me.Κενό5Label1.TabIndex = 73
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(51, 22)
        Me.ΕνότηταToolStripLabel.Text = "Course:"
        '
        'ΕνότηταToolStripTextBox
        '
        Me.ΕνότηταToolStripTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripTextBox.Name = "ΕνότηταToolStripTextBox"
        Me.ΕνότηταToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.ΕνότηταToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'ΟμάδαToolStripLabel
        '
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΟμάδαToolStripLabel.Name = "ΟμάδαToolStripLabel"
        Me.ΟμάδαToolStripLabel.Size = New System.Drawing.Size(58, 22)
        Me.ΟμάδαToolStripLabel.Text = "Chapter:"
        '
        'ΟμάδαToolStripTextBox
        '
        Me.ΟμάδαToolStripTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripTextBox.Name = "ΟμάδαToolStripTextBox"
        Me.ΟμάδαToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.ΟμάδαToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'Επιλογή_ενότητας_ομάδαςToolStripButton
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.BackColor = System.Drawing.Color.Red
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(169, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 58)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(292, 130)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(221, 88)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "sec"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.LimeGreen
        Me.Button1.Location = New System.Drawing.Point(6, 45)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(6, 88)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(183, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change Time"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(103, 44)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 28)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "STOP"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(124, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sec"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(200, 44)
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
        Me.Label1.Location = New System.Drawing.Point(25, 12)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TIMER:"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(390, 64)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(244, 42)
        Me.Button5.TabIndex = 75
        Me.Button5.Text = "Insert New Examination"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(1042, 62)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(244, 42)
        Me.Button6.TabIndex = 76
        Me.Button6.Text = "Save Examination"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(1087, 675)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(170, 35)
        Me.Button7.TabIndex = 77
        Me.Button7.Text = "Exit"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'PosX1Label1
        '
        Me.PosX1Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosX1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX1", True))
        Me.PosX1Label1.ForeColor = System.Drawing.Color.Black
        Me.PosX1Label1.Location = New System.Drawing.Point(236, 347)
        Me.PosX1Label1.Name = "PosX1Label1"
        Me.PosX1Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosX1Label1.TabIndex = 78
        '
        'PosY1Label1
        '
        Me.PosY1Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosY1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY1", True))
        Me.PosY1Label1.ForeColor = System.Drawing.Color.Black
        Me.PosY1Label1.Location = New System.Drawing.Point(282, 347)
        Me.PosY1Label1.Name = "PosY1Label1"
        Me.PosY1Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosY1Label1.TabIndex = 79
        '
        'PosX2Label1
        '
        Me.PosX2Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosX2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX2", True))
        Me.PosX2Label1.ForeColor = System.Drawing.Color.Black
        Me.PosX2Label1.Location = New System.Drawing.Point(327, 347)
        Me.PosX2Label1.Name = "PosX2Label1"
        Me.PosX2Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosX2Label1.TabIndex = 80
        '
        'PosY2Label1
        '
        Me.PosY2Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosY2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY2", True))
        Me.PosY2Label1.ForeColor = System.Drawing.Color.Black
        Me.PosY2Label1.Location = New System.Drawing.Point(373, 347)
        Me.PosY2Label1.Name = "PosY2Label1"
        Me.PosY2Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosY2Label1.TabIndex = 81
        '
        'PosX3Label1
        '
        Me.PosX3Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosX3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX3", True))
        Me.PosX3Label1.ForeColor = System.Drawing.Color.Black
        Me.PosX3Label1.Location = New System.Drawing.Point(418, 347)
        Me.PosX3Label1.Name = "PosX3Label1"
        Me.PosX3Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosX3Label1.TabIndex = 82
        '
        'PosY3Label1
        '
        Me.PosY3Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosY3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY3", True))
        Me.PosY3Label1.ForeColor = System.Drawing.Color.Black
        Me.PosY3Label1.Location = New System.Drawing.Point(236, 373)
        Me.PosY3Label1.Name = "PosY3Label1"
        Me.PosY3Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosY3Label1.TabIndex = 83
        '
        'PosX4Label1
        '
        Me.PosX4Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosX4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX4", True))
        Me.PosX4Label1.ForeColor = System.Drawing.Color.Black
        Me.PosX4Label1.Location = New System.Drawing.Point(281, 373)
        Me.PosX4Label1.Name = "PosX4Label1"
        Me.PosX4Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosX4Label1.TabIndex = 84
        '
        'PosY4Label1
        '
        Me.PosY4Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosY4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY4", True))
        Me.PosY4Label1.ForeColor = System.Drawing.Color.Black
        Me.PosY4Label1.Location = New System.Drawing.Point(327, 373)
        Me.PosY4Label1.Name = "PosY4Label1"
        Me.PosY4Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosY4Label1.TabIndex = 85
        '
        'PosX5Label1
        '
        Me.PosX5Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosX5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX5", True))
        Me.PosX5Label1.ForeColor = System.Drawing.Color.Black
        Me.PosX5Label1.Location = New System.Drawing.Point(373, 373)
        Me.PosX5Label1.Name = "PosX5Label1"
        Me.PosX5Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosX5Label1.TabIndex = 86
        '
        'PosY5Label1
        '
        Me.PosY5Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.PosY5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY5", True))
        Me.PosY5Label1.ForeColor = System.Drawing.Color.Black
        Me.PosY5Label1.Location = New System.Drawing.Point(418, 373)
        Me.PosY5Label1.Name = "PosY5Label1"
        Me.PosY5Label1.Size = New System.Drawing.Size(39, 23)
        Me.PosY5Label1.TabIndex = 87
        '
        'Timer1
        '
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(1075, 202)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 20)
        Me.Label4.TabIndex = 88
        Me.Label4.Text = "Score:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(1203, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 20)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "% Percent"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(1072, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(213, 36)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "Drag the correct answer in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " an empty field in the image"
        '
        'Φωτοκουίζ_2Label1
        '
        Me.Φωτοκουίζ_2Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Φωτοκουίζ_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτοκουίζ_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Φωτοκουίζ 2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Φωτοκουίζ_2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτοκουίζ_2Label1.ForeColor = System.Drawing.Color.Red
        Me.Φωτοκουίζ_2Label1.Location = New System.Drawing.Point(1142, 198)
        Me.Φωτοκουίζ_2Label1.Name = "Φωτοκουίζ_2Label1"
        Me.Φωτοκουίζ_2Label1.Size = New System.Drawing.Size(58, 27)
        Me.Φωτοκουίζ_2Label1.TabIndex = 91
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(1208, 391)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 92
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(1265, 391)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 93
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(1208, 448)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 94
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(1265, 448)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 95
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(1208, 506)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 96
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(1265, 506)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 97
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(1208, 564)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 98
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Location = New System.Drawing.Point(1265, 564)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 99
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox9.Location = New System.Drawing.Point(1208, 623)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 100
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox10.Location = New System.Drawing.Point(1265, 623)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(49, 30)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 101
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'Φωτοκουίζ_2TableAdapter
        '
        Me.Φωτοκουίζ_2TableAdapter.ClearBeforeFill = True
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.AutoSize = True
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel2.ForeColor = System.Drawing.Color.DarkRed
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(281, 456)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(71, 16)
        Me.ΕνότηταLabel2.TabIndex = 101
        Me.ΕνότηταLabel2.Text = "Ενότητα:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΕνότηταLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel3.ForeColor = System.Drawing.Color.DarkRed
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(355, 456)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel3.TabIndex = 102
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.AutoSize = True
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel2.ForeColor = System.Drawing.Color.DarkRed
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(291, 487)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(55, 16)
        Me.ΟμάδαLabel2.TabIndex = 102
        Me.ΟμάδαLabel2.Text = "Ομάδα:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΟμάδαLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel3.ForeColor = System.Drawing.Color.DarkRed
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(355, 487)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel3.TabIndex = 103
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
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1350, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 104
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Me.Φωτοκουίζ_2TableAdapter
        '
        'Select1ToolStrip
        '
        Me.Select1ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel1, Me.ΕνότηταToolStripTextBox1, Me.ΟμάδαToolStripLabel1, Me.ΟμάδαToolStripTextBox1, Me.Select1ToolStripButton})
        Me.Select1ToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Select1ToolStrip.Name = "Select1ToolStrip"
        Me.Select1ToolStrip.Size = New System.Drawing.Size(1350, 25)
        Me.Select1ToolStrip.TabIndex = 105
        Me.Select1ToolStrip.Text = "Select1ToolStrip"
        '
        'ΕνότηταToolStripLabel1
        '
        Me.ΕνότηταToolStripLabel1.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ΕνότηταToolStripLabel1.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel1.Name = "ΕνότηταToolStripLabel1"
        Me.ΕνότηταToolStripLabel1.Size = New System.Drawing.Size(59, 22)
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
        Me.ΟμάδαToolStripLabel1.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ΟμάδαToolStripLabel1.ForeColor = System.Drawing.Color.Red
        Me.ΟμάδαToolStripLabel1.Name = "ΟμάδαToolStripLabel1"
        Me.ΟμάδαToolStripLabel1.Size = New System.Drawing.Size(65, 22)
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
        'Select1ToolStripButton
        '
        Me.Select1ToolStripButton.BackColor = System.Drawing.Color.Red
        Me.Select1ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Select1ToolStripButton.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Select1ToolStripButton.Name = "Select1ToolStripButton"
        Me.Select1ToolStripButton.Size = New System.Drawing.Size(197, 22)
        Me.Select1ToolStripButton.Text = "Select Course and Chapter!"
        '
        'Form18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Select1ToolStrip)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Controls.Add(Me.Κενό3Label1)
        Me.Controls.Add(Me.Κενό2Label1)
        Me.Controls.Add(Me.Κενό4Label1)
        Me.Controls.Add(Me.Κενό5Label1)
        Me.Controls.Add(Me.Κενό1Label1)
        Me.Controls.Add(Me.ΕικόναPictureBox)
        Me.Controls.Add(Me.PosY5Label1)
        Me.Controls.Add(Me.PosX5Label1)
        Me.Controls.Add(Me.PosY4Label1)
        Me.Controls.Add(Me.PosX4Label1)
        Me.Controls.Add(Me.PosY3Label1)
        Me.Controls.Add(Me.PosX3Label1)
        Me.Controls.Add(Me.PosY2Label1)
        Me.Controls.Add(Me.PosX2Label1)
        Me.Controls.Add(Me.PosY1Label1)
        Me.Controls.Add(Me.PosX1Label1)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Φωτοκουίζ_2Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Όνομα_εικόναςLabel)
        Me.Controls.Add(Me.Όνομα_εικόναςLabel1)
        Me.Controls.Add(Απάντηση1Label)
        Me.Controls.Add(Me.Απάντηση1Label1)
        Me.Controls.Add(Απάντηση2Label)
        Me.Controls.Add(Me.Απάντηση2Label1)
        Me.Controls.Add(Απάντηση3Label)
        Me.Controls.Add(Me.Απάντηση3Label1)
        Me.Controls.Add(Απάντηση4Label)
        Me.Controls.Add(Me.Απάντηση4Label1)
        Me.Controls.Add(Απάντηση5Label)
        Me.Controls.Add(Me.Απάντηση5Label1)
        Me.Controls.Add(Κωδικός_μαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(ΕπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(ΗμερομηνίαLabel)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(Me.ΟμάδαLabel2)
        Me.Controls.Add(Me.ΟμάδαLabel3)
        Me.Controls.Add(Me.ΕνότηταLabel2)
        Me.Controls.Add(Me.ΕνότηταLabel3)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form18"
        Me.Text = "PHOTOQUIZ 2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτοκουίζ_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ΕικόναPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        Me.Select1ToolStrip.ResumeLayout(False)
        Me.Select1ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΗμερομηνίαDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Φωτοκουίζ_2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Φωτοκουίζ_2TableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Φωτοκουίζ_2TableAdapter
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΕικόναPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Όνομα_εικόναςLabel1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση1Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση2Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση3Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση4Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση5Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό1Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό2Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό3Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό4Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό5Label1 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents PosX1Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY1Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX2Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY2Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX3Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY3Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX4Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY4Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX5Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY5Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Φωτοκουίζ_2Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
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
    Friend WithEvents Select1ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕνότηταToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Select1ToolStripButton As System.Windows.Forms.ToolStripButton
End Class
