<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim KωδικόςμαθητήLabel As System.Windows.Forms.Label
        Me.Εισαγωγή_ΜαθητώνBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Εισαγωγή_ΜαθητώνBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Εισαγωγή_ΜαθητώνDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Κωδικός_μαθητήLabel1 = New System.Windows.Forms.Label()
        Me.ΕπώνυμοLabel1 = New System.Windows.Forms.Label()
        Me.ΌνομαLabel1 = New System.Windows.Forms.Label()
        Me.ΠατρώνυμοLabel1 = New System.Windows.Forms.Label()
        Me.ΤάξηLabel1 = New System.Windows.Forms.Label()
        Me.ΦωτοPictureBox = New System.Windows.Forms.PictureBox()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Εισαγωγή_ΜαθητώνTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_ΜαθητώνTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.SelStudToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕπώνυμοToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕπώνυμοToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΌνομαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΌνομαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.SelStudToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Εισαγωγή_εξέτασηςDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Dim EπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΠατρώνυμοLabel As System.Windows.Forms.Label
        Dim ΤάξηLabel As System.Windows.Forms.Label
        Dim ΦωτοLabel As System.Windows.Forms.Label
        KωδικόςμαθητήLabel = New System.Windows.Forms.Label()
        EπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΠατρώνυμοLabel = New System.Windows.Forms.Label()
        ΤάξηLabel = New System.Windows.Forms.Label()
        ΦωτοLabel = New System.Windows.Forms.Label()
        CType(Me.Εισαγωγή_ΜαθητώνBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.SuspendLayout()
        CType(Me.Εισαγωγή_ΜαθητώνBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_ΜαθητώνDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ΦωτοPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SelStudToolStrip.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KωδικόςμαθητήLabel
        '
        KωδικόςμαθητήLabel.AutoSize = True
        KωδικόςμαθητήLabel.BackColor = System.Drawing.Color.Transparent
        KωδικόςμαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        KωδικόςμαθητήLabel.ForeColor = System.Drawing.Color.MidnightBlue
        KωδικόςμαθητήLabel.Location = New System.Drawing.Point(30, 92)
        KωδικόςμαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        KωδικόςμαθητήLabel.Size = New System.Drawing.Size(83, 16)
        KωδικόςμαθητήLabel.TabIndex = 2
        KωδικόςμαθητήLabel.Text = "ID Student:"
        '
        'EπώνυμοLabel
        '
        EπώνυμοLabel.AutoSize = True
        EπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        EπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        EπώνυμοLabel.ForeColor = System.Drawing.Color.MidnightBlue
        EπώνυμοLabel.Location = New System.Drawing.Point(30, 134)
        EπώνυμοLabel.Name = "ΕπώνυμοLabel"
        EπώνυμοLabel.Size = New System.Drawing.Size(73, 16)
        EπώνυμοLabel.TabIndex = 4
        EπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.MidnightBlue
        ΌνομαLabel.Location = New System.Drawing.Point(30, 176)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(53, 16)
        ΌνομαLabel.TabIndex = 6
        ΌνομαLabel.Text = "Name:"
        '
        'ΠατρώνυμοLabel
        '
        ΠατρώνυμοLabel.AutoSize = True
        ΠατρώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΠατρώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΠατρώνυμοLabel.ForeColor = System.Drawing.Color.MidnightBlue
        ΠατρώνυμοLabel.Location = New System.Drawing.Point(30, 218)
        ΠατρώνυμοLabel.Name = "ΠατρώνυμοLabel"
        ΠατρώνυμοLabel.Size = New System.Drawing.Size(56, 16)
        ΠατρώνυμοLabel.TabIndex = 8
        ΠατρώνυμοLabel.Text = "Father:"
        '
        'ΤάξηLabel
        '
        ΤάξηLabel.AutoSize = True
        ΤάξηLabel.BackColor = System.Drawing.Color.Transparent
        ΤάξηLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΤάξηLabel.ForeColor = System.Drawing.Color.MidnightBlue
        ΤάξηLabel.Location = New System.Drawing.Point(30, 260)
        ΤάξηLabel.Name = "ΤάξηLabel"
        ΤάξηLabel.Size = New System.Drawing.Size(51, 16)
        ΤάξηLabel.TabIndex = 10
        ΤάξηLabel.Text = "Class:"
        '
        'ΦωτοLabel
        '
        ΦωτοLabel.AutoSize = True
        ΦωτοLabel.BackColor = System.Drawing.Color.Transparent
        ΦωτοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΦωτοLabel.ForeColor = System.Drawing.Color.MidnightBlue
        ΦωτοLabel.Location = New System.Drawing.Point(30, 300)
        ΦωτοLabel.Name = "ΦωτοLabel"
        ΦωτοLabel.Size = New System.Drawing.Size(111, 16)
        ΦωτοLabel.TabIndex = 12
        ΦωτοLabel.Text = "Student Image:"
        '
        'Εισαγωγή_ΜαθητώνBindingNavigator
        '
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.BindingSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.DeleteItem = Nothing
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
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
        'Εισαγωγή_ΜαθητώνBindingSource
        '
        Me.Εισαγωγή_ΜαθητώνBindingSource.DataMember = "Εισαγωγή Μαθητών"
        Me.Εισαγωγή_ΜαθητώνBindingSource.DataSource = Me._MyDatabase_2DataSet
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
        'Εισαγωγή_ΜαθητώνDataGridView
        '
        Me.Εισαγωγή_ΜαθητώνDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Εισαγωγή_ΜαθητώνDataGridView.AllowUserToAddRows = False
        Me.Εισαγωγή_ΜαθητώνDataGridView.AutoGenerateColumns = False
        Me.Εισαγωγή_ΜαθητώνDataGridView.BackgroundColor = System.Drawing.Color.Linen
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Εισαγωγή_ΜαθητώνDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Εισαγωγή_ΜαθητώνDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Εισαγωγή_ΜαθητώνDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.Εισαγωγή_ΜαθητώνDataGridView.DataSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Εισαγωγή_ΜαθητώνDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.Εισαγωγή_ΜαθητώνDataGridView.Location = New System.Drawing.Point(407, 133)
        Me.Εισαγωγή_ΜαθητώνDataGridView.Name = "Εισαγωγή_ΜαθητώνDataGridView"
        Me.Εισαγωγή_ΜαθητώνDataGridView.Size = New System.Drawing.Size(915, 66)
        Me.Εισαγωγή_ΜαθητώνDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός μαθητή"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Student"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Επώνυμο"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Surname"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Όνομα"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Πατρώνυμο"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Father"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Τάξη"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Class"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Lesson 1"
        Me.DataGridViewTextBoxColumn8.HeaderText = "COURSE 1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Period A1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Period A1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Period B1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Period B1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Period C1"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Period C1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Final Exams 1"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Final Exams 1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Final Grade 1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Final Grade 1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Lesson 2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "COURSE 2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Period A2"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Period A2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Period B2"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Period B2"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Period C2"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Period C2"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Final Exams 2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Final Exams 2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Final Grade 2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Final Grade 2"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Lesson 3"
        Me.DataGridViewTextBoxColumn20.HeaderText = "COURSE 3"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Period A3"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Period A3"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Period B3"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Period B3"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Period C3"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Period C3"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Final Exams 3"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Final Exams 3"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Final Grade 3"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Final Grade 3"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'Κωδικός_μαθητήLabel1
        '
        Me.Κωδικός_μαθητήLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Κωδικός_μαθητήLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κωδικός_μαθητήLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Κωδικός μαθητή", True))
        Me.Κωδικός_μαθητήLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Κωδικός_μαθητήLabel1.Location = New System.Drawing.Point(115, 92)
        Me.Κωδικός_μαθητήLabel1.Name = "Κωδικός_μαθητήLabel1"
        Me.Κωδικός_μαθητήLabel1.Size = New System.Drawing.Size(111, 23)
        Me.Κωδικός_μαθητήLabel1.TabIndex = 3
        '
        'ΕπώνυμοLabel1
        '
        Me.ΕπώνυμοLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕπώνυμοLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕπώνυμοLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ΕπώνυμοLabel1.Location = New System.Drawing.Point(115, 134)
        Me.ΕπώνυμοLabel1.Name = "ΕπώνυμοLabel1"
        Me.ΕπώνυμοLabel1.Size = New System.Drawing.Size(234, 23)
        Me.ΕπώνυμοLabel1.TabIndex = 5
        '
        'ΌνομαLabel1
        '
        Me.ΌνομαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΌνομαLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΌνομαLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Όνομα", True))
        Me.ΌνομαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ΌνομαLabel1.Location = New System.Drawing.Point(115, 176)
        Me.ΌνομαLabel1.Name = "ΌνομαLabel1"
        Me.ΌνομαLabel1.Size = New System.Drawing.Size(234, 23)
        Me.ΌνομαLabel1.TabIndex = 7
        '
        'ΠατρώνυμοLabel1
        '
        Me.ΠατρώνυμοLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΠατρώνυμοLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΠατρώνυμοLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Πατρώνυμο", True))
        Me.ΠατρώνυμοLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΠατρώνυμοLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ΠατρώνυμοLabel1.Location = New System.Drawing.Point(115, 218)
        Me.ΠατρώνυμοLabel1.Name = "ΠατρώνυμοLabel1"
        Me.ΠατρώνυμοLabel1.Size = New System.Drawing.Size(234, 23)
        Me.ΠατρώνυμοLabel1.TabIndex = 9
        '
        'ΤάξηLabel1
        '
        Me.ΤάξηLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΤάξηLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΤάξηLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_ΜαθητώνBindingSource, "Τάξη", True))
        Me.ΤάξηLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΤάξηLabel1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ΤάξηLabel1.Location = New System.Drawing.Point(115, 260)
        Me.ΤάξηLabel1.Name = "ΤάξηLabel1"
        Me.ΤάξηLabel1.Size = New System.Drawing.Size(111, 23)
        Me.ΤάξηLabel1.TabIndex = 11
        '
        'ΦωτοPictureBox
        '
        Me.ΦωτοPictureBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ΦωτοPictureBox.BackColor = System.Drawing.Color.Linen
        Me.ΦωτοPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΦωτοPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Εισαγωγή_ΜαθητώνBindingSource, "Φωτο", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.ΦωτοPictureBox.Location = New System.Drawing.Point(30, 328)
        Me.ΦωτοPictureBox.Name = "ΦωτοPictureBox"
        Me.ΦωτοPictureBox.Size = New System.Drawing.Size(319, 344)
        Me.ΦωτοPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ΦωτοPictureBox.TabIndex = 13
        Me.ΦωτοPictureBox.TabStop = False
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή Μαθητών_Εισαγωγή εξέτασης"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(692, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(413, 25)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "GENERAL STUDENT PERFORMANCE"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(692, 291)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(340, 25)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "ANALYTICAL SCORING TABLE"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(430, 218)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(213, 39)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "Export Table to Excel"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(431, 678)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(212, 39)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Export Table to Excel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(1169, 678)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(132, 39)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Me.Εισαγωγή_ΜαθητώνTableAdapter
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'SelStudToolStrip
        '
        Me.SelStudToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕπώνυμοToolStripLabel, Me.ΕπώνυμοToolStripTextBox, Me.ΌνομαToolStripLabel, Me.ΌνομαToolStripTextBox, Me.SelStudToolStripButton})
        Me.SelStudToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.SelStudToolStrip.Name = "SelStudToolStrip"
        Me.SelStudToolStrip.Size = New System.Drawing.Size(1350, 28)
        Me.SelStudToolStrip.TabIndex = 20
        Me.SelStudToolStrip.Text = "SelStudToolStrip"
        '
        'ΕπώνυμοToolStripLabel
        '
        Me.ΕπώνυμοToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕπώνυμοToolStripLabel.Name = "ΕπώνυμοToolStripLabel"
        Me.ΕπώνυμοToolStripLabel.Size = New System.Drawing.Size(82, 25)
        Me.ΕπώνυμοToolStripLabel.Text = "Surname:"
        '
        'ΕπώνυμοToolStripTextBox
        '
        Me.ΕπώνυμοToolStripTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοToolStripTextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.ΕπώνυμοToolStripTextBox.Name = "ΕπώνυμοToolStripTextBox"
        Me.ΕπώνυμοToolStripTextBox.Size = New System.Drawing.Size(170, 28)
        Me.ΕπώνυμοToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(170, 0)
        '
        'ΌνομαToolStripLabel
        '
        Me.ΌνομαToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΌνομαToolStripLabel.Name = "ΌνομαToolStripLabel"
        Me.ΌνομαToolStripLabel.Size = New System.Drawing.Size(60, 25)
        Me.ΌνομαToolStripLabel.Text = "Name:"
        '
        'ΌνομαToolStripTextBox
        '
        Me.ΌνομαToolStripTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαToolStripTextBox.ForeColor = System.Drawing.Color.DarkRed
        Me.ΌνομαToolStripTextBox.Name = "ΌνομαToolStripTextBox"
        Me.ΌνομαToolStripTextBox.Size = New System.Drawing.Size(100, 28)
        Me.ΌνομαToolStripTextBox.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'SelStudToolStripButton
        '
        Me.SelStudToolStripButton.BackColor = System.Drawing.Color.Red
        Me.SelStudToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SelStudToolStripButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.SelStudToolStripButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelStudToolStripButton.Name = "SelStudToolStripButton"
        Me.SelStudToolStripButton.Size = New System.Drawing.Size(133, 25)
        Me.SelStudToolStripButton.Text = "Select Student !"
        '
        'Εισαγωγή_εξέτασηςDataGridView
        '
        Me.Εισαγωγή_εξέτασηςDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Εισαγωγή_εξέτασηςDataGridView.AllowUserToAddRows = False
        Me.Εισαγωγή_εξέτασηςDataGridView.AutoGenerateColumns = False
        Me.Εισαγωγή_εξέτασηςDataGridView.BackgroundColor = System.Drawing.Color.Linen
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Εισαγωγή_εξέτασηςDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.Εισαγωγή_εξέτασηςDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Εισαγωγή_εξέτασηςDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.Εισαγωγή_εξέτασηςDataGridView.DataSource = Me.Εισαγωγή_εξέτασηςBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Εισαγωγή_εξέτασηςDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.Εισαγωγή_εξέτασηςDataGridView.Location = New System.Drawing.Point(407, 328)
        Me.Εισαγωγή_εξέτασηςDataGridView.Name = "Εισαγωγή_εξέτασηςDataGridView"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Εισαγωγή_εξέτασηςDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Εισαγωγή_εξέτασηςDataGridView.Size = New System.Drawing.Size(915, 344)
        Me.Εισαγωγή_εξέτασηςDataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Κωδικός εξέτασης"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Κωδικός μαθητή"
        Me.DataGridViewTextBoxColumn27.HeaderText = "ID Student"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Επώνυμο"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Surname"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Όνομα"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Ημερομηνία"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Ενότητα"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Course"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Ομάδα"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Chapter"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Φωτοκουίζ 1"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Photoquiz 1"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Φωτοκουίζ 2"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Photoquiz 2"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Σωστό-Λάθος"
        Me.DataGridViewTextBoxColumn31.HeaderText = "True-False"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Αντιστοίχηση"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Matching"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Επιλογή σωστού"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Multiple Choice"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Συμπλήρωση κενού"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Filling Word"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Total Score %"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Total Score %"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Total Score 20"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Total Score 20"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Προφορική εξέταση"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Spoken Exam"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Γραπτό διαγώνισμα"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Written Exam"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Γραπτό τέστ"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Written Test"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςDataGridView)
        Me.Controls.Add(Me.SelStudToolStrip)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(ΦωτοLabel)
        Me.Controls.Add(Me.ΦωτοPictureBox)
        Me.Controls.Add(ΤάξηLabel)
        Me.Controls.Add(Me.ΤάξηLabel1)
        Me.Controls.Add(ΠατρώνυμοLabel)
        Me.Controls.Add(Me.ΠατρώνυμοLabel1)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαLabel1)
        Me.Controls.Add(EπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοLabel1)
        Me.Controls.Add(KωδικόςμαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήLabel1)
        Me.Controls.Add(Me.Εισαγωγή_ΜαθητώνDataGridView)
        Me.Controls.Add(Me.Εισαγωγή_ΜαθητώνBindingNavigator)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form9"
        Me.Text = "STUDENT PERFORMANCE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Εισαγωγή_ΜαθητώνBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.PerformLayout()
        CType(Me.Εισαγωγή_ΜαθητώνBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_ΜαθητώνDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ΦωτοPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SelStudToolStrip.ResumeLayout(False)
        Me.SelStudToolStrip.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_ΜαθητώνBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_ΜαθητώνTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_ΜαθητώνTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Εισαγωγή_ΜαθητώνBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents Εισαγωγή_ΜαθητώνDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Κωδικός_μαθητήLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΕπώνυμοLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΌνομαLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΠατρώνυμοLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΤάξηLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΦωτοPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SelStudToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕπώνυμοToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕπώνυμοToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΌνομαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΌνομαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents SelStudToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Εισαγωγή_εξέτασηςDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
