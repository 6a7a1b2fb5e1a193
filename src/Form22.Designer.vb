<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form22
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form22))
        Dim ID_ExerciseLabel As System.Windows.Forms.Label
        Dim Course_PQ1Label As System.Windows.Forms.Label
        Dim Capter_PQ1Label As System.Windows.Forms.Label
        Me.Right_Scanning_AnswersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Right_Scanning_AnswersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Right_Scanning_AnswersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.FW2ARadioButton = New System.Windows.Forms.RadioButton()
        Me.FW2ERadioButton = New System.Windows.Forms.RadioButton()
        Me.FW2BRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW2DRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW2CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.FW4ARadioButton = New System.Windows.Forms.RadioButton()
        Me.FW4ERadioButton = New System.Windows.Forms.RadioButton()
        Me.FW4BRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW4DRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW4CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.FW5ARadioButton = New System.Windows.Forms.RadioButton()
        Me.FW5ERadioButton = New System.Windows.Forms.RadioButton()
        Me.FW5BRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW5DRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW5CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.FW3ARadioButton = New System.Windows.Forms.RadioButton()
        Me.FW3ERadioButton = New System.Windows.Forms.RadioButton()
        Me.FW3BRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW3DRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW3CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.FW1ARadioButton = New System.Windows.Forms.RadioButton()
        Me.FW1ERadioButton = New System.Windows.Forms.RadioButton()
        Me.FW1BRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW1DRadioButton = New System.Windows.Forms.RadioButton()
        Me.FW1CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.MC2ARadioButton = New System.Windows.Forms.RadioButton()
        Me.MC2ERadioButton = New System.Windows.Forms.RadioButton()
        Me.MC2BRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC2DRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC2CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.MC4ARadioButton = New System.Windows.Forms.RadioButton()
        Me.MC4ERadioButton = New System.Windows.Forms.RadioButton()
        Me.MC4BRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC4DRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC4CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.MC5ARadioButton = New System.Windows.Forms.RadioButton()
        Me.MC5ERadioButton = New System.Windows.Forms.RadioButton()
        Me.MC5BRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC5DRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC5CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.MC3ARadioButton = New System.Windows.Forms.RadioButton()
        Me.MC3ERadioButton = New System.Windows.Forms.RadioButton()
        Me.MC3BRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC3DRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC3CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.MC1ARadioButton = New System.Windows.Forms.RadioButton()
        Me.MC1ERadioButton = New System.Windows.Forms.RadioButton()
        Me.MC1BRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC1DRadioButton = New System.Windows.Forms.RadioButton()
        Me.MC1CRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.MATCB1RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCB5RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCB2RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCB4RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCB3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.MATCD1RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCD5RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCD2RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCD4RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCD3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.MATCE1RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCE5RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCE2RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCE4RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCE3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.MATCC1RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCC5RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCC2RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCC4RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCC3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.MATCA1RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCA5RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCA2RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCA4RadioButton = New System.Windows.Forms.RadioButton()
        Me.MATCA3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ID_ExerciseLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RBD1RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBD5RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBD2RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBD4RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBD3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RBE1RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBE5RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBE2RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBE4RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBE3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RBC1RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBC5RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBC2RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBC4RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBC3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RBB1RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBB5RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBB2RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBB4RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBB3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RBA1RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBA5RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBA2RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBA4RadioButton = New System.Windows.Forms.RadioButton()
        Me.RBA3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PQ2C1RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2C5RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2C2RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2C4RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2C3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PQ2D1RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2D5RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2D2RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2D4RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2D3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.PQ2E1RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2E5RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2E2RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2E4RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2E3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PQ2B1RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2B5RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2B2RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2B4RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2B3RadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PQ2A1RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2A2RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2A5RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2A3RadioButton = New System.Windows.Forms.RadioButton()
        Me.PQ2A4RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TF2TRadioButton = New System.Windows.Forms.RadioButton()
        Me.TF2FRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TF4TRadioButton = New System.Windows.Forms.RadioButton()
        Me.TF4FRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TF3TRadioButton = New System.Windows.Forms.RadioButton()
        Me.TF3FRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TF5TRadioButton = New System.Windows.Forms.RadioButton()
        Me.TF5FRadioButton = New System.Windows.Forms.RadioButton()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TF1TRadioButton = New System.Windows.Forms.RadioButton()
        Me.TF1FRadioButton = New System.Windows.Forms.RadioButton()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Course_PQ1TextBox = New System.Windows.Forms.TextBox()
        Me.Capter_PQ1TextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Right_Scanning_AnswersTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Right_Scanning_AnswersTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        ID_ExerciseLabel = New System.Windows.Forms.Label()
        Course_PQ1Label = New System.Windows.Forms.Label()
        Capter_PQ1Label = New System.Windows.Forms.Label()
        CType(Me.Right_Scanning_AnswersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Right_Scanning_AnswersBindingNavigator.SuspendLayout()
        CType(Me.Right_Scanning_AnswersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_ExerciseLabel
        '
        ID_ExerciseLabel.AutoSize = True
        ID_ExerciseLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ID_ExerciseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ID_ExerciseLabel.ForeColor = System.Drawing.Color.White
        ID_ExerciseLabel.Location = New System.Drawing.Point(3, 0)
        ID_ExerciseLabel.Name = "ID_ExerciseLabel"
        ID_ExerciseLabel.Size = New System.Drawing.Size(218, 25)
        ID_ExerciseLabel.TabIndex = 1
        ID_ExerciseLabel.Text = "ID Exercise:"
        ID_ExerciseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Course_PQ1Label
        '
        Course_PQ1Label.AutoSize = True
        Course_PQ1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Course_PQ1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Course_PQ1Label.ForeColor = System.Drawing.Color.White
        Course_PQ1Label.Location = New System.Drawing.Point(3, 25)
        Course_PQ1Label.Name = "Course_PQ1Label"
        Course_PQ1Label.Size = New System.Drawing.Size(218, 25)
        Course_PQ1Label.TabIndex = 3
        Course_PQ1Label.Text = "Course :"
        Course_PQ1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Capter_PQ1Label
        '
        Capter_PQ1Label.AutoSize = True
        Capter_PQ1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Capter_PQ1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Capter_PQ1Label.ForeColor = System.Drawing.Color.White
        Capter_PQ1Label.Location = New System.Drawing.Point(3, 50)
        Capter_PQ1Label.Name = "Capter_PQ1Label"
        Capter_PQ1Label.Size = New System.Drawing.Size(218, 25)
        Capter_PQ1Label.TabIndex = 5
        Capter_PQ1Label.Text = "Capter :"
        Capter_PQ1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Right_Scanning_AnswersBindingNavigator
        '
        Me.Right_Scanning_AnswersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Right_Scanning_AnswersBindingNavigator.BindingSource = Me.Right_Scanning_AnswersBindingSource
        Me.Right_Scanning_AnswersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Right_Scanning_AnswersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Right_Scanning_AnswersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Right_Scanning_AnswersBindingNavigatorSaveItem})
        Me.Right_Scanning_AnswersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Right_Scanning_AnswersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Right_Scanning_AnswersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Right_Scanning_AnswersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Right_Scanning_AnswersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Right_Scanning_AnswersBindingNavigator.Name = "Right_Scanning_AnswersBindingNavigator"
        Me.Right_Scanning_AnswersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Right_Scanning_AnswersBindingNavigator.Size = New System.Drawing.Size(1350, 25)
        Me.Right_Scanning_AnswersBindingNavigator.TabIndex = 0
        Me.Right_Scanning_AnswersBindingNavigator.Text = "BindingNavigator1"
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
        'Right_Scanning_AnswersBindingSource
        '
        Me.Right_Scanning_AnswersBindingSource.DataMember = "Right Scanning Answers"
        Me.Right_Scanning_AnswersBindingSource.DataSource = Me._MyDatabase_2DataSet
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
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
        'Right_Scanning_AnswersBindingNavigatorSaveItem
        '
        Me.Right_Scanning_AnswersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Right_Scanning_AnswersBindingNavigatorSaveItem.Image = CType(resources.GetObject("Right_Scanning_AnswersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Right_Scanning_AnswersBindingNavigatorSaveItem.Name = "Right_Scanning_AnswersBindingNavigatorSaveItem"
        Me.Right_Scanning_AnswersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Right_Scanning_AnswersBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.BackgroundImage = CType(resources.GetObject("TableLayoutPanel1.BackgroundImage"), System.Drawing.Image)
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33667!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33667!))
        Me.TableLayoutPanel1.Controls.Add(ID_ExerciseLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox36, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox35, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox34, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ID_ExerciseLabel1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox31, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox32, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox33, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Course_PQ1Label, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Capter_PQ1Label, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Course_PQ1TextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Capter_PQ1TextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 3, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1350, 704)
        Me.TableLayoutPanel1.TabIndex = 398
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Panel26)
        Me.GroupBox36.Controls.Add(Me.Panel27)
        Me.GroupBox36.Controls.Add(Me.Panel28)
        Me.GroupBox36.Controls.Add(Me.Panel29)
        Me.GroupBox36.Controls.Add(Me.Panel30)
        Me.GroupBox36.Controls.Add(Me.Label50)
        Me.GroupBox36.Controls.Add(Me.Label49)
        Me.GroupBox36.Controls.Add(Me.Label48)
        Me.GroupBox36.Controls.Add(Me.Label47)
        Me.GroupBox36.Controls.Add(Me.Label46)
        Me.GroupBox36.Controls.Add(Me.Label45)
        Me.GroupBox36.Controls.Add(Me.Label44)
        Me.GroupBox36.Controls.Add(Me.Label43)
        Me.GroupBox36.Controls.Add(Me.Label41)
        Me.GroupBox36.Controls.Add(Me.Label42)
        Me.GroupBox36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox36.Location = New System.Drawing.Point(901, 367)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(446, 283)
        Me.GroupBox36.TabIndex = 397
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "FILLING WORD"
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.FW2ARadioButton)
        Me.Panel26.Controls.Add(Me.FW2ERadioButton)
        Me.Panel26.Controls.Add(Me.FW2BRadioButton)
        Me.Panel26.Controls.Add(Me.FW2DRadioButton)
        Me.Panel26.Controls.Add(Me.FW2CRadioButton)
        Me.Panel26.Location = New System.Drawing.Point(33, 82)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(149, 24)
        Me.Panel26.TabIndex = 374
        '
        'FW2ARadioButton
        '
        Me.FW2ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW2ARadioButton.Location = New System.Drawing.Point(8, 1)
        Me.FW2ARadioButton.Name = "FW2ARadioButton"
        Me.FW2ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW2ARadioButton.TabIndex = 258
        Me.FW2ARadioButton.TabStop = True
        Me.FW2ARadioButton.UseVisualStyleBackColor = True
        '
        'FW2ERadioButton
        '
        Me.FW2ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW2ERadioButton.Location = New System.Drawing.Point(123, 1)
        Me.FW2ERadioButton.Name = "FW2ERadioButton"
        Me.FW2ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW2ERadioButton.TabIndex = 266
        Me.FW2ERadioButton.TabStop = True
        Me.FW2ERadioButton.UseVisualStyleBackColor = True
        '
        'FW2BRadioButton
        '
        Me.FW2BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW2BRadioButton.Location = New System.Drawing.Point(37, 1)
        Me.FW2BRadioButton.Name = "FW2BRadioButton"
        Me.FW2BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW2BRadioButton.TabIndex = 260
        Me.FW2BRadioButton.TabStop = True
        Me.FW2BRadioButton.UseVisualStyleBackColor = True
        '
        'FW2DRadioButton
        '
        Me.FW2DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW2DRadioButton.Location = New System.Drawing.Point(95, 1)
        Me.FW2DRadioButton.Name = "FW2DRadioButton"
        Me.FW2DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW2DRadioButton.TabIndex = 264
        Me.FW2DRadioButton.TabStop = True
        Me.FW2DRadioButton.UseVisualStyleBackColor = True
        '
        'FW2CRadioButton
        '
        Me.FW2CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW2CRadioButton.Location = New System.Drawing.Point(66, 1)
        Me.FW2CRadioButton.Name = "FW2CRadioButton"
        Me.FW2CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW2CRadioButton.TabIndex = 262
        Me.FW2CRadioButton.TabStop = True
        Me.FW2CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.FW4ARadioButton)
        Me.Panel27.Controls.Add(Me.FW4ERadioButton)
        Me.Panel27.Controls.Add(Me.FW4BRadioButton)
        Me.Panel27.Controls.Add(Me.FW4DRadioButton)
        Me.Panel27.Controls.Add(Me.FW4CRadioButton)
        Me.Panel27.Location = New System.Drawing.Point(33, 142)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(149, 24)
        Me.Panel27.TabIndex = 375
        '
        'FW4ARadioButton
        '
        Me.FW4ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW4ARadioButton.Location = New System.Drawing.Point(8, 1)
        Me.FW4ARadioButton.Name = "FW4ARadioButton"
        Me.FW4ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW4ARadioButton.TabIndex = 278
        Me.FW4ARadioButton.TabStop = True
        Me.FW4ARadioButton.UseVisualStyleBackColor = True
        '
        'FW4ERadioButton
        '
        Me.FW4ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW4ERadioButton.Location = New System.Drawing.Point(123, 1)
        Me.FW4ERadioButton.Name = "FW4ERadioButton"
        Me.FW4ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW4ERadioButton.TabIndex = 286
        Me.FW4ERadioButton.TabStop = True
        Me.FW4ERadioButton.UseVisualStyleBackColor = True
        '
        'FW4BRadioButton
        '
        Me.FW4BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW4BRadioButton.Location = New System.Drawing.Point(37, 1)
        Me.FW4BRadioButton.Name = "FW4BRadioButton"
        Me.FW4BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW4BRadioButton.TabIndex = 280
        Me.FW4BRadioButton.TabStop = True
        Me.FW4BRadioButton.UseVisualStyleBackColor = True
        '
        'FW4DRadioButton
        '
        Me.FW4DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW4DRadioButton.Location = New System.Drawing.Point(95, 1)
        Me.FW4DRadioButton.Name = "FW4DRadioButton"
        Me.FW4DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW4DRadioButton.TabIndex = 284
        Me.FW4DRadioButton.TabStop = True
        Me.FW4DRadioButton.UseVisualStyleBackColor = True
        '
        'FW4CRadioButton
        '
        Me.FW4CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW4CRadioButton.Location = New System.Drawing.Point(66, 1)
        Me.FW4CRadioButton.Name = "FW4CRadioButton"
        Me.FW4CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW4CRadioButton.TabIndex = 282
        Me.FW4CRadioButton.TabStop = True
        Me.FW4CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.FW5ARadioButton)
        Me.Panel28.Controls.Add(Me.FW5ERadioButton)
        Me.Panel28.Controls.Add(Me.FW5BRadioButton)
        Me.Panel28.Controls.Add(Me.FW5DRadioButton)
        Me.Panel28.Controls.Add(Me.FW5CRadioButton)
        Me.Panel28.Location = New System.Drawing.Point(33, 172)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(149, 24)
        Me.Panel28.TabIndex = 376
        '
        'FW5ARadioButton
        '
        Me.FW5ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW5ARadioButton.Location = New System.Drawing.Point(8, 2)
        Me.FW5ARadioButton.Name = "FW5ARadioButton"
        Me.FW5ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW5ARadioButton.TabIndex = 288
        Me.FW5ARadioButton.TabStop = True
        Me.FW5ARadioButton.UseVisualStyleBackColor = True
        '
        'FW5ERadioButton
        '
        Me.FW5ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW5ERadioButton.Location = New System.Drawing.Point(123, 2)
        Me.FW5ERadioButton.Name = "FW5ERadioButton"
        Me.FW5ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW5ERadioButton.TabIndex = 296
        Me.FW5ERadioButton.TabStop = True
        Me.FW5ERadioButton.UseVisualStyleBackColor = True
        '
        'FW5BRadioButton
        '
        Me.FW5BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW5BRadioButton.Location = New System.Drawing.Point(37, 2)
        Me.FW5BRadioButton.Name = "FW5BRadioButton"
        Me.FW5BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW5BRadioButton.TabIndex = 290
        Me.FW5BRadioButton.TabStop = True
        Me.FW5BRadioButton.UseVisualStyleBackColor = True
        '
        'FW5DRadioButton
        '
        Me.FW5DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW5DRadioButton.Location = New System.Drawing.Point(95, 2)
        Me.FW5DRadioButton.Name = "FW5DRadioButton"
        Me.FW5DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW5DRadioButton.TabIndex = 294
        Me.FW5DRadioButton.TabStop = True
        Me.FW5DRadioButton.UseVisualStyleBackColor = True
        '
        'FW5CRadioButton
        '
        Me.FW5CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW5CRadioButton.Location = New System.Drawing.Point(66, 2)
        Me.FW5CRadioButton.Name = "FW5CRadioButton"
        Me.FW5CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW5CRadioButton.TabIndex = 292
        Me.FW5CRadioButton.TabStop = True
        Me.FW5CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.FW3ARadioButton)
        Me.Panel29.Controls.Add(Me.FW3ERadioButton)
        Me.Panel29.Controls.Add(Me.FW3BRadioButton)
        Me.Panel29.Controls.Add(Me.FW3DRadioButton)
        Me.Panel29.Controls.Add(Me.FW3CRadioButton)
        Me.Panel29.Location = New System.Drawing.Point(33, 112)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(149, 24)
        Me.Panel29.TabIndex = 373
        '
        'FW3ARadioButton
        '
        Me.FW3ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW3ARadioButton.Location = New System.Drawing.Point(8, 2)
        Me.FW3ARadioButton.Name = "FW3ARadioButton"
        Me.FW3ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW3ARadioButton.TabIndex = 268
        Me.FW3ARadioButton.TabStop = True
        Me.FW3ARadioButton.UseVisualStyleBackColor = True
        '
        'FW3ERadioButton
        '
        Me.FW3ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW3ERadioButton.Location = New System.Drawing.Point(123, 1)
        Me.FW3ERadioButton.Name = "FW3ERadioButton"
        Me.FW3ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW3ERadioButton.TabIndex = 276
        Me.FW3ERadioButton.TabStop = True
        Me.FW3ERadioButton.UseVisualStyleBackColor = True
        '
        'FW3BRadioButton
        '
        Me.FW3BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW3BRadioButton.Location = New System.Drawing.Point(37, 1)
        Me.FW3BRadioButton.Name = "FW3BRadioButton"
        Me.FW3BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW3BRadioButton.TabIndex = 270
        Me.FW3BRadioButton.TabStop = True
        Me.FW3BRadioButton.UseVisualStyleBackColor = True
        '
        'FW3DRadioButton
        '
        Me.FW3DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW3DRadioButton.Location = New System.Drawing.Point(95, 1)
        Me.FW3DRadioButton.Name = "FW3DRadioButton"
        Me.FW3DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW3DRadioButton.TabIndex = 274
        Me.FW3DRadioButton.TabStop = True
        Me.FW3DRadioButton.UseVisualStyleBackColor = True
        '
        'FW3CRadioButton
        '
        Me.FW3CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW3CRadioButton.Location = New System.Drawing.Point(66, 1)
        Me.FW3CRadioButton.Name = "FW3CRadioButton"
        Me.FW3CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW3CRadioButton.TabIndex = 272
        Me.FW3CRadioButton.TabStop = True
        Me.FW3CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.FW1ARadioButton)
        Me.Panel30.Controls.Add(Me.FW1ERadioButton)
        Me.Panel30.Controls.Add(Me.FW1BRadioButton)
        Me.Panel30.Controls.Add(Me.FW1DRadioButton)
        Me.Panel30.Controls.Add(Me.FW1CRadioButton)
        Me.Panel30.Location = New System.Drawing.Point(33, 52)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(149, 24)
        Me.Panel30.TabIndex = 372
        '
        'FW1ARadioButton
        '
        Me.FW1ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW1ARadioButton.Location = New System.Drawing.Point(8, 2)
        Me.FW1ARadioButton.Name = "FW1ARadioButton"
        Me.FW1ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW1ARadioButton.TabIndex = 248
        Me.FW1ARadioButton.TabStop = True
        Me.FW1ARadioButton.UseVisualStyleBackColor = True
        '
        'FW1ERadioButton
        '
        Me.FW1ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW1ERadioButton.Location = New System.Drawing.Point(123, 2)
        Me.FW1ERadioButton.Name = "FW1ERadioButton"
        Me.FW1ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW1ERadioButton.TabIndex = 256
        Me.FW1ERadioButton.TabStop = True
        Me.FW1ERadioButton.UseVisualStyleBackColor = True
        '
        'FW1BRadioButton
        '
        Me.FW1BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW1BRadioButton.Location = New System.Drawing.Point(37, 2)
        Me.FW1BRadioButton.Name = "FW1BRadioButton"
        Me.FW1BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW1BRadioButton.TabIndex = 250
        Me.FW1BRadioButton.TabStop = True
        Me.FW1BRadioButton.UseVisualStyleBackColor = True
        '
        'FW1DRadioButton
        '
        Me.FW1DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW1DRadioButton.Location = New System.Drawing.Point(95, 2)
        Me.FW1DRadioButton.Name = "FW1DRadioButton"
        Me.FW1DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW1DRadioButton.TabIndex = 254
        Me.FW1DRadioButton.TabStop = True
        Me.FW1DRadioButton.UseVisualStyleBackColor = True
        '
        'FW1CRadioButton
        '
        Me.FW1CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.FW1CRadioButton.Location = New System.Drawing.Point(66, 2)
        Me.FW1CRadioButton.Name = "FW1CRadioButton"
        Me.FW1CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.FW1CRadioButton.TabIndex = 252
        Me.FW1CRadioButton.TabStop = True
        Me.FW1CRadioButton.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label50.Location = New System.Drawing.Point(5, 55)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 20)
        Me.Label50.TabIndex = 362
        Me.Label50.Text = "1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label49.Location = New System.Drawing.Point(5, 84)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 20)
        Me.Label49.TabIndex = 363
        Me.Label49.Text = "2"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label48.Location = New System.Drawing.Point(5, 115)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 20)
        Me.Label48.TabIndex = 364
        Me.Label48.Text = "3"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.Location = New System.Drawing.Point(5, 144)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 20)
        Me.Label47.TabIndex = 365
        Me.Label47.Text = "4"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 175)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 20)
        Me.Label46.TabIndex = 366
        Me.Label46.Text = "5"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label45.Location = New System.Drawing.Point(38, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 20)
        Me.Label45.TabIndex = 367
        Me.Label45.Text = "A"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label44.Location = New System.Drawing.Point(67, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 20)
        Me.Label44.TabIndex = 368
        Me.Label44.Text = "B"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label43.Location = New System.Drawing.Point(96, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 20)
        Me.Label43.TabIndex = 369
        Me.Label43.Text = "C"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label41.Location = New System.Drawing.Point(153, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(21, 20)
        Me.Label41.TabIndex = 371
        Me.Label41.Text = "E"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label42.Location = New System.Drawing.Point(125, 26)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 20)
        Me.Label42.TabIndex = 370
        Me.Label42.Text = "D"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(901, 3)
        Me.Button2.Name = "Button2"
        Me.TableLayoutPanel1.SetRowSpan(Me.Button2, 3)
        Me.Button2.Size = New System.Drawing.Size(446, 69)
        Me.Button2.TabIndex = 385
        Me.Button2.Text = "SAVE EXERCISE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Panel21)
        Me.GroupBox35.Controls.Add(Me.Panel22)
        Me.GroupBox35.Controls.Add(Me.Panel23)
        Me.GroupBox35.Controls.Add(Me.Panel24)
        Me.GroupBox35.Controls.Add(Me.Panel25)
        Me.GroupBox35.Controls.Add(Me.Label40)
        Me.GroupBox35.Controls.Add(Me.Label39)
        Me.GroupBox35.Controls.Add(Me.Label38)
        Me.GroupBox35.Controls.Add(Me.Label37)
        Me.GroupBox35.Controls.Add(Me.Label36)
        Me.GroupBox35.Controls.Add(Me.Label35)
        Me.GroupBox35.Controls.Add(Me.Label34)
        Me.GroupBox35.Controls.Add(Me.Label33)
        Me.GroupBox35.Controls.Add(Me.Label32)
        Me.GroupBox35.Controls.Add(Me.Label31)
        Me.GroupBox35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox35.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox35.Location = New System.Drawing.Point(451, 367)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(444, 283)
        Me.GroupBox35.TabIndex = 396
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "MULTIPLE CHOICE"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.MC2ARadioButton)
        Me.Panel21.Controls.Add(Me.MC2ERadioButton)
        Me.Panel21.Controls.Add(Me.MC2BRadioButton)
        Me.Panel21.Controls.Add(Me.MC2DRadioButton)
        Me.Panel21.Controls.Add(Me.MC2CRadioButton)
        Me.Panel21.Location = New System.Drawing.Point(35, 82)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(149, 24)
        Me.Panel21.TabIndex = 359
        '
        'MC2ARadioButton
        '
        Me.MC2ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC2A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC2ARadioButton.Location = New System.Drawing.Point(7, 1)
        Me.MC2ARadioButton.Name = "MC2ARadioButton"
        Me.MC2ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC2ARadioButton.TabIndex = 204
        Me.MC2ARadioButton.TabStop = True
        Me.MC2ARadioButton.UseVisualStyleBackColor = True
        '
        'MC2ERadioButton
        '
        Me.MC2ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC2E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC2ERadioButton.Location = New System.Drawing.Point(123, 1)
        Me.MC2ERadioButton.Name = "MC2ERadioButton"
        Me.MC2ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC2ERadioButton.TabIndex = 212
        Me.MC2ERadioButton.TabStop = True
        Me.MC2ERadioButton.UseVisualStyleBackColor = True
        '
        'MC2BRadioButton
        '
        Me.MC2BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC2B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC2BRadioButton.Location = New System.Drawing.Point(36, 1)
        Me.MC2BRadioButton.Name = "MC2BRadioButton"
        Me.MC2BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC2BRadioButton.TabIndex = 206
        Me.MC2BRadioButton.TabStop = True
        Me.MC2BRadioButton.UseVisualStyleBackColor = True
        '
        'MC2DRadioButton
        '
        Me.MC2DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC2D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC2DRadioButton.Location = New System.Drawing.Point(94, 1)
        Me.MC2DRadioButton.Name = "MC2DRadioButton"
        Me.MC2DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC2DRadioButton.TabIndex = 210
        Me.MC2DRadioButton.TabStop = True
        Me.MC2DRadioButton.UseVisualStyleBackColor = True
        '
        'MC2CRadioButton
        '
        Me.MC2CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC2C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC2CRadioButton.Location = New System.Drawing.Point(65, 1)
        Me.MC2CRadioButton.Name = "MC2CRadioButton"
        Me.MC2CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC2CRadioButton.TabIndex = 208
        Me.MC2CRadioButton.TabStop = True
        Me.MC2CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.MC4ARadioButton)
        Me.Panel22.Controls.Add(Me.MC4ERadioButton)
        Me.Panel22.Controls.Add(Me.MC4BRadioButton)
        Me.Panel22.Controls.Add(Me.MC4DRadioButton)
        Me.Panel22.Controls.Add(Me.MC4CRadioButton)
        Me.Panel22.Location = New System.Drawing.Point(35, 142)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(149, 24)
        Me.Panel22.TabIndex = 360
        '
        'MC4ARadioButton
        '
        Me.MC4ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC4A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC4ARadioButton.Location = New System.Drawing.Point(7, 1)
        Me.MC4ARadioButton.Name = "MC4ARadioButton"
        Me.MC4ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC4ARadioButton.TabIndex = 224
        Me.MC4ARadioButton.TabStop = True
        Me.MC4ARadioButton.UseVisualStyleBackColor = True
        '
        'MC4ERadioButton
        '
        Me.MC4ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC4E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC4ERadioButton.Location = New System.Drawing.Point(123, 1)
        Me.MC4ERadioButton.Name = "MC4ERadioButton"
        Me.MC4ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC4ERadioButton.TabIndex = 232
        Me.MC4ERadioButton.TabStop = True
        Me.MC4ERadioButton.UseVisualStyleBackColor = True
        '
        'MC4BRadioButton
        '
        Me.MC4BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC4B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC4BRadioButton.Location = New System.Drawing.Point(36, 1)
        Me.MC4BRadioButton.Name = "MC4BRadioButton"
        Me.MC4BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC4BRadioButton.TabIndex = 226
        Me.MC4BRadioButton.TabStop = True
        Me.MC4BRadioButton.UseVisualStyleBackColor = True
        '
        'MC4DRadioButton
        '
        Me.MC4DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC4D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC4DRadioButton.Location = New System.Drawing.Point(94, 1)
        Me.MC4DRadioButton.Name = "MC4DRadioButton"
        Me.MC4DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC4DRadioButton.TabIndex = 230
        Me.MC4DRadioButton.TabStop = True
        Me.MC4DRadioButton.UseVisualStyleBackColor = True
        '
        'MC4CRadioButton
        '
        Me.MC4CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC4C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC4CRadioButton.Location = New System.Drawing.Point(65, 1)
        Me.MC4CRadioButton.Name = "MC4CRadioButton"
        Me.MC4CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC4CRadioButton.TabIndex = 228
        Me.MC4CRadioButton.TabStop = True
        Me.MC4CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.MC5ARadioButton)
        Me.Panel23.Controls.Add(Me.MC5ERadioButton)
        Me.Panel23.Controls.Add(Me.MC5BRadioButton)
        Me.Panel23.Controls.Add(Me.MC5DRadioButton)
        Me.Panel23.Controls.Add(Me.MC5CRadioButton)
        Me.Panel23.Location = New System.Drawing.Point(35, 172)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(149, 24)
        Me.Panel23.TabIndex = 361
        '
        'MC5ARadioButton
        '
        Me.MC5ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC5A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC5ARadioButton.Location = New System.Drawing.Point(7, 1)
        Me.MC5ARadioButton.Name = "MC5ARadioButton"
        Me.MC5ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC5ARadioButton.TabIndex = 234
        Me.MC5ARadioButton.TabStop = True
        Me.MC5ARadioButton.UseVisualStyleBackColor = True
        '
        'MC5ERadioButton
        '
        Me.MC5ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC5E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC5ERadioButton.Location = New System.Drawing.Point(123, 1)
        Me.MC5ERadioButton.Name = "MC5ERadioButton"
        Me.MC5ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC5ERadioButton.TabIndex = 242
        Me.MC5ERadioButton.TabStop = True
        Me.MC5ERadioButton.UseVisualStyleBackColor = True
        '
        'MC5BRadioButton
        '
        Me.MC5BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC5B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC5BRadioButton.Location = New System.Drawing.Point(36, 2)
        Me.MC5BRadioButton.Name = "MC5BRadioButton"
        Me.MC5BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC5BRadioButton.TabIndex = 236
        Me.MC5BRadioButton.TabStop = True
        Me.MC5BRadioButton.UseVisualStyleBackColor = True
        '
        'MC5DRadioButton
        '
        Me.MC5DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC5D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC5DRadioButton.Location = New System.Drawing.Point(94, 1)
        Me.MC5DRadioButton.Name = "MC5DRadioButton"
        Me.MC5DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC5DRadioButton.TabIndex = 240
        Me.MC5DRadioButton.TabStop = True
        Me.MC5DRadioButton.UseVisualStyleBackColor = True
        '
        'MC5CRadioButton
        '
        Me.MC5CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC5C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC5CRadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MC5CRadioButton.Name = "MC5CRadioButton"
        Me.MC5CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC5CRadioButton.TabIndex = 238
        Me.MC5CRadioButton.TabStop = True
        Me.MC5CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.MC3ARadioButton)
        Me.Panel24.Controls.Add(Me.MC3ERadioButton)
        Me.Panel24.Controls.Add(Me.MC3BRadioButton)
        Me.Panel24.Controls.Add(Me.MC3DRadioButton)
        Me.Panel24.Controls.Add(Me.MC3CRadioButton)
        Me.Panel24.Location = New System.Drawing.Point(35, 112)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(149, 24)
        Me.Panel24.TabIndex = 358
        '
        'MC3ARadioButton
        '
        Me.MC3ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC3A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC3ARadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MC3ARadioButton.Name = "MC3ARadioButton"
        Me.MC3ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC3ARadioButton.TabIndex = 214
        Me.MC3ARadioButton.TabStop = True
        Me.MC3ARadioButton.UseVisualStyleBackColor = True
        '
        'MC3ERadioButton
        '
        Me.MC3ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC3E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC3ERadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MC3ERadioButton.Name = "MC3ERadioButton"
        Me.MC3ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC3ERadioButton.TabIndex = 222
        Me.MC3ERadioButton.TabStop = True
        Me.MC3ERadioButton.UseVisualStyleBackColor = True
        '
        'MC3BRadioButton
        '
        Me.MC3BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC3B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC3BRadioButton.Location = New System.Drawing.Point(36, 2)
        Me.MC3BRadioButton.Name = "MC3BRadioButton"
        Me.MC3BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC3BRadioButton.TabIndex = 216
        Me.MC3BRadioButton.TabStop = True
        Me.MC3BRadioButton.UseVisualStyleBackColor = True
        '
        'MC3DRadioButton
        '
        Me.MC3DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC3D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC3DRadioButton.Location = New System.Drawing.Point(94, 2)
        Me.MC3DRadioButton.Name = "MC3DRadioButton"
        Me.MC3DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC3DRadioButton.TabIndex = 220
        Me.MC3DRadioButton.TabStop = True
        Me.MC3DRadioButton.UseVisualStyleBackColor = True
        '
        'MC3CRadioButton
        '
        Me.MC3CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC3C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC3CRadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MC3CRadioButton.Name = "MC3CRadioButton"
        Me.MC3CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC3CRadioButton.TabIndex = 218
        Me.MC3CRadioButton.TabStop = True
        Me.MC3CRadioButton.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.MC1ARadioButton)
        Me.Panel25.Controls.Add(Me.MC1ERadioButton)
        Me.Panel25.Controls.Add(Me.MC1BRadioButton)
        Me.Panel25.Controls.Add(Me.MC1DRadioButton)
        Me.Panel25.Controls.Add(Me.MC1CRadioButton)
        Me.Panel25.Location = New System.Drawing.Point(35, 52)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(149, 24)
        Me.Panel25.TabIndex = 357
        '
        'MC1ARadioButton
        '
        Me.MC1ARadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC1A", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC1ARadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MC1ARadioButton.Name = "MC1ARadioButton"
        Me.MC1ARadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC1ARadioButton.TabIndex = 194
        Me.MC1ARadioButton.TabStop = True
        Me.MC1ARadioButton.UseVisualStyleBackColor = True
        '
        'MC1ERadioButton
        '
        Me.MC1ERadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC1E", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC1ERadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MC1ERadioButton.Name = "MC1ERadioButton"
        Me.MC1ERadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC1ERadioButton.TabIndex = 202
        Me.MC1ERadioButton.TabStop = True
        Me.MC1ERadioButton.UseVisualStyleBackColor = True
        '
        'MC1BRadioButton
        '
        Me.MC1BRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC1B", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC1BRadioButton.Location = New System.Drawing.Point(36, 2)
        Me.MC1BRadioButton.Name = "MC1BRadioButton"
        Me.MC1BRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC1BRadioButton.TabIndex = 196
        Me.MC1BRadioButton.TabStop = True
        Me.MC1BRadioButton.UseVisualStyleBackColor = True
        '
        'MC1DRadioButton
        '
        Me.MC1DRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC1D", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC1DRadioButton.Location = New System.Drawing.Point(94, 2)
        Me.MC1DRadioButton.Name = "MC1DRadioButton"
        Me.MC1DRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC1DRadioButton.TabIndex = 200
        Me.MC1DRadioButton.TabStop = True
        Me.MC1DRadioButton.UseVisualStyleBackColor = True
        '
        'MC1CRadioButton
        '
        Me.MC1CRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MC1C", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MC1CRadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MC1CRadioButton.Name = "MC1CRadioButton"
        Me.MC1CRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MC1CRadioButton.TabIndex = 198
        Me.MC1CRadioButton.TabStop = True
        Me.MC1CRadioButton.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 54)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 20)
        Me.Label40.TabIndex = 347
        Me.Label40.Text = "1"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 83)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 20)
        Me.Label39.TabIndex = 348
        Me.Label39.Text = "2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 114)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 20)
        Me.Label38.TabIndex = 349
        Me.Label38.Text = "3"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 143)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 20)
        Me.Label37.TabIndex = 350
        Me.Label37.Text = "4"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 173)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 20)
        Me.Label36.TabIndex = 351
        Me.Label36.Text = "5"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label35.Location = New System.Drawing.Point(39, 26)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(21, 20)
        Me.Label35.TabIndex = 352
        Me.Label35.Text = "A"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label34.Location = New System.Drawing.Point(68, 26)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 20)
        Me.Label34.TabIndex = 353
        Me.Label34.Text = "B"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label33.Location = New System.Drawing.Point(97, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 20)
        Me.Label33.TabIndex = 354
        Me.Label33.Text = "C"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label32.Location = New System.Drawing.Point(126, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 20)
        Me.Label32.TabIndex = 355
        Me.Label32.Text = "D"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label31.Location = New System.Drawing.Point(155, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 20)
        Me.Label31.TabIndex = 356
        Me.Label31.Text = "E"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(451, 3)
        Me.Button1.Name = "Button1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Button1, 3)
        Me.Button1.Size = New System.Drawing.Size(444, 69)
        Me.Button1.TabIndex = 384
        Me.Button1.Text = "ADD NEW EXERCISE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox34
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox34, 2)
        Me.GroupBox34.Controls.Add(Me.Panel17)
        Me.GroupBox34.Controls.Add(Me.Panel19)
        Me.GroupBox34.Controls.Add(Me.Panel20)
        Me.GroupBox34.Controls.Add(Me.Panel18)
        Me.GroupBox34.Controls.Add(Me.Panel16)
        Me.GroupBox34.Controls.Add(Me.Label30)
        Me.GroupBox34.Controls.Add(Me.Label29)
        Me.GroupBox34.Controls.Add(Me.Label28)
        Me.GroupBox34.Controls.Add(Me.Label27)
        Me.GroupBox34.Controls.Add(Me.Label26)
        Me.GroupBox34.Controls.Add(Me.Label25)
        Me.GroupBox34.Controls.Add(Me.Label24)
        Me.GroupBox34.Controls.Add(Me.Label23)
        Me.GroupBox34.Controls.Add(Me.Label22)
        Me.GroupBox34.Controls.Add(Me.Label21)
        Me.GroupBox34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.Black
        Me.GroupBox34.Location = New System.Drawing.Point(3, 367)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(442, 283)
        Me.GroupBox34.TabIndex = 395
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "MATCHING EXERCISE"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.MATCB1RadioButton)
        Me.Panel17.Controls.Add(Me.MATCB5RadioButton)
        Me.Panel17.Controls.Add(Me.MATCB2RadioButton)
        Me.Panel17.Controls.Add(Me.MATCB4RadioButton)
        Me.Panel17.Controls.Add(Me.MATCB3RadioButton)
        Me.Panel17.Location = New System.Drawing.Point(36, 82)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(149, 24)
        Me.Panel17.TabIndex = 343
        '
        'MATCB1RadioButton
        '
        Me.MATCB1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCB1RadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MATCB1RadioButton.Name = "MATCB1RadioButton"
        Me.MATCB1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCB1RadioButton.TabIndex = 150
        Me.MATCB1RadioButton.TabStop = True
        Me.MATCB1RadioButton.UseVisualStyleBackColor = True
        '
        'MATCB5RadioButton
        '
        Me.MATCB5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCB5RadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MATCB5RadioButton.Name = "MATCB5RadioButton"
        Me.MATCB5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCB5RadioButton.TabIndex = 158
        Me.MATCB5RadioButton.TabStop = True
        Me.MATCB5RadioButton.UseVisualStyleBackColor = True
        '
        'MATCB2RadioButton
        '
        Me.MATCB2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCB2RadioButton.Location = New System.Drawing.Point(36, 2)
        Me.MATCB2RadioButton.Name = "MATCB2RadioButton"
        Me.MATCB2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCB2RadioButton.TabIndex = 152
        Me.MATCB2RadioButton.TabStop = True
        Me.MATCB2RadioButton.UseVisualStyleBackColor = True
        '
        'MATCB4RadioButton
        '
        Me.MATCB4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCB4RadioButton.Location = New System.Drawing.Point(94, 2)
        Me.MATCB4RadioButton.Name = "MATCB4RadioButton"
        Me.MATCB4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCB4RadioButton.TabIndex = 156
        Me.MATCB4RadioButton.TabStop = True
        Me.MATCB4RadioButton.UseVisualStyleBackColor = True
        '
        'MATCB3RadioButton
        '
        Me.MATCB3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCB3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCB3RadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MATCB3RadioButton.Name = "MATCB3RadioButton"
        Me.MATCB3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCB3RadioButton.TabIndex = 154
        Me.MATCB3RadioButton.TabStop = True
        Me.MATCB3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.MATCD1RadioButton)
        Me.Panel19.Controls.Add(Me.MATCD5RadioButton)
        Me.Panel19.Controls.Add(Me.MATCD2RadioButton)
        Me.Panel19.Controls.Add(Me.MATCD4RadioButton)
        Me.Panel19.Controls.Add(Me.MATCD3RadioButton)
        Me.Panel19.Location = New System.Drawing.Point(36, 142)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(149, 24)
        Me.Panel19.TabIndex = 343
        '
        'MATCD1RadioButton
        '
        Me.MATCD1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCD1RadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MATCD1RadioButton.Name = "MATCD1RadioButton"
        Me.MATCD1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCD1RadioButton.TabIndex = 170
        Me.MATCD1RadioButton.TabStop = True
        Me.MATCD1RadioButton.UseVisualStyleBackColor = True
        '
        'MATCD5RadioButton
        '
        Me.MATCD5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCD5RadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MATCD5RadioButton.Name = "MATCD5RadioButton"
        Me.MATCD5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCD5RadioButton.TabIndex = 178
        Me.MATCD5RadioButton.TabStop = True
        Me.MATCD5RadioButton.UseVisualStyleBackColor = True
        '
        'MATCD2RadioButton
        '
        Me.MATCD2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCD2RadioButton.Location = New System.Drawing.Point(36, 1)
        Me.MATCD2RadioButton.Name = "MATCD2RadioButton"
        Me.MATCD2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCD2RadioButton.TabIndex = 172
        Me.MATCD2RadioButton.TabStop = True
        Me.MATCD2RadioButton.UseVisualStyleBackColor = True
        '
        'MATCD4RadioButton
        '
        Me.MATCD4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCD4RadioButton.Location = New System.Drawing.Point(94, 1)
        Me.MATCD4RadioButton.Name = "MATCD4RadioButton"
        Me.MATCD4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCD4RadioButton.TabIndex = 176
        Me.MATCD4RadioButton.TabStop = True
        Me.MATCD4RadioButton.UseVisualStyleBackColor = True
        '
        'MATCD3RadioButton
        '
        Me.MATCD3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCD3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCD3RadioButton.Location = New System.Drawing.Point(65, 1)
        Me.MATCD3RadioButton.Name = "MATCD3RadioButton"
        Me.MATCD3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCD3RadioButton.TabIndex = 174
        Me.MATCD3RadioButton.TabStop = True
        Me.MATCD3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.MATCE1RadioButton)
        Me.Panel20.Controls.Add(Me.MATCE5RadioButton)
        Me.Panel20.Controls.Add(Me.MATCE2RadioButton)
        Me.Panel20.Controls.Add(Me.MATCE4RadioButton)
        Me.Panel20.Controls.Add(Me.MATCE3RadioButton)
        Me.Panel20.Location = New System.Drawing.Point(36, 172)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(149, 24)
        Me.Panel20.TabIndex = 343
        '
        'MATCE1RadioButton
        '
        Me.MATCE1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCE1RadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MATCE1RadioButton.Name = "MATCE1RadioButton"
        Me.MATCE1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCE1RadioButton.TabIndex = 180
        Me.MATCE1RadioButton.TabStop = True
        Me.MATCE1RadioButton.UseVisualStyleBackColor = True
        '
        'MATCE5RadioButton
        '
        Me.MATCE5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCE5RadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MATCE5RadioButton.Name = "MATCE5RadioButton"
        Me.MATCE5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCE5RadioButton.TabIndex = 188
        Me.MATCE5RadioButton.TabStop = True
        Me.MATCE5RadioButton.UseVisualStyleBackColor = True
        '
        'MATCE2RadioButton
        '
        Me.MATCE2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCE2RadioButton.Location = New System.Drawing.Point(35, 2)
        Me.MATCE2RadioButton.Name = "MATCE2RadioButton"
        Me.MATCE2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCE2RadioButton.TabIndex = 182
        Me.MATCE2RadioButton.TabStop = True
        Me.MATCE2RadioButton.UseVisualStyleBackColor = True
        '
        'MATCE4RadioButton
        '
        Me.MATCE4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCE4RadioButton.Location = New System.Drawing.Point(94, 2)
        Me.MATCE4RadioButton.Name = "MATCE4RadioButton"
        Me.MATCE4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCE4RadioButton.TabIndex = 186
        Me.MATCE4RadioButton.TabStop = True
        Me.MATCE4RadioButton.UseVisualStyleBackColor = True
        '
        'MATCE3RadioButton
        '
        Me.MATCE3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCE3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCE3RadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MATCE3RadioButton.Name = "MATCE3RadioButton"
        Me.MATCE3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCE3RadioButton.TabIndex = 184
        Me.MATCE3RadioButton.TabStop = True
        Me.MATCE3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.MATCC1RadioButton)
        Me.Panel18.Controls.Add(Me.MATCC5RadioButton)
        Me.Panel18.Controls.Add(Me.MATCC2RadioButton)
        Me.Panel18.Controls.Add(Me.MATCC4RadioButton)
        Me.Panel18.Controls.Add(Me.MATCC3RadioButton)
        Me.Panel18.Location = New System.Drawing.Point(36, 112)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(149, 24)
        Me.Panel18.TabIndex = 343
        '
        'MATCC1RadioButton
        '
        Me.MATCC1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCC1RadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MATCC1RadioButton.Name = "MATCC1RadioButton"
        Me.MATCC1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCC1RadioButton.TabIndex = 160
        Me.MATCC1RadioButton.TabStop = True
        Me.MATCC1RadioButton.UseVisualStyleBackColor = True
        '
        'MATCC5RadioButton
        '
        Me.MATCC5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCC5RadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MATCC5RadioButton.Name = "MATCC5RadioButton"
        Me.MATCC5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCC5RadioButton.TabIndex = 168
        Me.MATCC5RadioButton.TabStop = True
        Me.MATCC5RadioButton.UseVisualStyleBackColor = True
        '
        'MATCC2RadioButton
        '
        Me.MATCC2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCC2RadioButton.Location = New System.Drawing.Point(35, 2)
        Me.MATCC2RadioButton.Name = "MATCC2RadioButton"
        Me.MATCC2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCC2RadioButton.TabIndex = 162
        Me.MATCC2RadioButton.TabStop = True
        Me.MATCC2RadioButton.UseVisualStyleBackColor = True
        '
        'MATCC4RadioButton
        '
        Me.MATCC4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCC4RadioButton.Location = New System.Drawing.Point(94, 2)
        Me.MATCC4RadioButton.Name = "MATCC4RadioButton"
        Me.MATCC4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCC4RadioButton.TabIndex = 166
        Me.MATCC4RadioButton.TabStop = True
        Me.MATCC4RadioButton.UseVisualStyleBackColor = True
        '
        'MATCC3RadioButton
        '
        Me.MATCC3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCC3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCC3RadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MATCC3RadioButton.Name = "MATCC3RadioButton"
        Me.MATCC3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCC3RadioButton.TabIndex = 164
        Me.MATCC3RadioButton.TabStop = True
        Me.MATCC3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.MATCA1RadioButton)
        Me.Panel16.Controls.Add(Me.MATCA5RadioButton)
        Me.Panel16.Controls.Add(Me.MATCA2RadioButton)
        Me.Panel16.Controls.Add(Me.MATCA4RadioButton)
        Me.Panel16.Controls.Add(Me.MATCA3RadioButton)
        Me.Panel16.Location = New System.Drawing.Point(36, 52)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(149, 24)
        Me.Panel16.TabIndex = 342
        '
        'MATCA1RadioButton
        '
        Me.MATCA1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCA1RadioButton.Location = New System.Drawing.Point(7, 2)
        Me.MATCA1RadioButton.Name = "MATCA1RadioButton"
        Me.MATCA1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCA1RadioButton.TabIndex = 140
        Me.MATCA1RadioButton.TabStop = True
        Me.MATCA1RadioButton.UseVisualStyleBackColor = True
        '
        'MATCA5RadioButton
        '
        Me.MATCA5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCA5RadioButton.Location = New System.Drawing.Point(123, 2)
        Me.MATCA5RadioButton.Name = "MATCA5RadioButton"
        Me.MATCA5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCA5RadioButton.TabIndex = 148
        Me.MATCA5RadioButton.TabStop = True
        Me.MATCA5RadioButton.UseVisualStyleBackColor = True
        '
        'MATCA2RadioButton
        '
        Me.MATCA2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCA2RadioButton.Location = New System.Drawing.Point(36, 2)
        Me.MATCA2RadioButton.Name = "MATCA2RadioButton"
        Me.MATCA2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCA2RadioButton.TabIndex = 142
        Me.MATCA2RadioButton.TabStop = True
        Me.MATCA2RadioButton.UseVisualStyleBackColor = True
        '
        'MATCA4RadioButton
        '
        Me.MATCA4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCA4RadioButton.Location = New System.Drawing.Point(94, 2)
        Me.MATCA4RadioButton.Name = "MATCA4RadioButton"
        Me.MATCA4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCA4RadioButton.TabIndex = 146
        Me.MATCA4RadioButton.TabStop = True
        Me.MATCA4RadioButton.UseVisualStyleBackColor = True
        '
        'MATCA3RadioButton
        '
        Me.MATCA3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "MATCA3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.MATCA3RadioButton.Location = New System.Drawing.Point(65, 2)
        Me.MATCA3RadioButton.Name = "MATCA3RadioButton"
        Me.MATCA3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.MATCA3RadioButton.TabIndex = 144
        Me.MATCA3RadioButton.TabStop = True
        Me.MATCA3RadioButton.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 20)
        Me.Label30.TabIndex = 332
        Me.Label30.Text = "1"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 85)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 20)
        Me.Label29.TabIndex = 333
        Me.Label29.Text = "2"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 115)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 20)
        Me.Label28.TabIndex = 334
        Me.Label28.Text = "3"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 144)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 20)
        Me.Label27.TabIndex = 335
        Me.Label27.Text = "4"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 175)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 20)
        Me.Label26.TabIndex = 336
        Me.Label26.Text = "5"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label25.Location = New System.Drawing.Point(40, 28)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 20)
        Me.Label25.TabIndex = 337
        Me.Label25.Text = "A"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label24.Location = New System.Drawing.Point(69, 28)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 20)
        Me.Label24.TabIndex = 338
        Me.Label24.Text = "B"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label23.Location = New System.Drawing.Point(98, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 20)
        Me.Label23.TabIndex = 339
        Me.Label23.Text = "C"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.Location = New System.Drawing.Point(127, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 20)
        Me.Label22.TabIndex = 340
        Me.Label22.Text = "D"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.Location = New System.Drawing.Point(156, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 20)
        Me.Label21.TabIndex = 341
        Me.Label21.Text = "E"
        '
        'ID_ExerciseLabel1
        '
        Me.ID_ExerciseLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ID_ExerciseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Right_Scanning_AnswersBindingSource, "ID Exercise", True))
        Me.ID_ExerciseLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ID_ExerciseLabel1.ForeColor = System.Drawing.Color.White
        Me.ID_ExerciseLabel1.Location = New System.Drawing.Point(227, 0)
        Me.ID_ExerciseLabel1.Name = "ID_ExerciseLabel1"
        Me.ID_ExerciseLabel1.Size = New System.Drawing.Size(72, 25)
        Me.ID_ExerciseLabel1.TabIndex = 2
        Me.ID_ExerciseLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox31
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox31, 2)
        Me.GroupBox31.Controls.Add(Me.Panel4)
        Me.GroupBox31.Controls.Add(Me.Panel5)
        Me.GroupBox31.Controls.Add(Me.Panel3)
        Me.GroupBox31.Controls.Add(Me.Panel2)
        Me.GroupBox31.Controls.Add(Me.Panel1)
        Me.GroupBox31.Controls.Add(Me.Label1)
        Me.GroupBox31.Controls.Add(Me.Label2)
        Me.GroupBox31.Controls.Add(Me.Label3)
        Me.GroupBox31.Controls.Add(Me.Label4)
        Me.GroupBox31.Controls.Add(Me.Label5)
        Me.GroupBox31.Controls.Add(Me.Label6)
        Me.GroupBox31.Controls.Add(Me.Label7)
        Me.GroupBox31.Controls.Add(Me.Label8)
        Me.GroupBox31.Controls.Add(Me.Label9)
        Me.GroupBox31.Controls.Add(Me.Label10)
        Me.GroupBox31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.White
        Me.GroupBox31.Location = New System.Drawing.Point(3, 78)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(442, 283)
        Me.GroupBox31.TabIndex = 392
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "PHOTOQUIZ 1"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.RBD1RadioButton)
        Me.Panel4.Controls.Add(Me.RBD5RadioButton)
        Me.Panel4.Controls.Add(Me.RBD2RadioButton)
        Me.Panel4.Controls.Add(Me.RBD4RadioButton)
        Me.Panel4.Controls.Add(Me.RBD3RadioButton)
        Me.Panel4.Location = New System.Drawing.Point(36, 141)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(149, 24)
        Me.Panel4.TabIndex = 314
        '
        'RBD1RadioButton
        '
        Me.RBD1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBD1RadioButton.Location = New System.Drawing.Point(8, 2)
        Me.RBD1RadioButton.Name = "RBD1RadioButton"
        Me.RBD1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBD1RadioButton.TabIndex = 38
        Me.RBD1RadioButton.TabStop = True
        Me.RBD1RadioButton.UseVisualStyleBackColor = True
        '
        'RBD5RadioButton
        '
        Me.RBD5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBD5RadioButton.Location = New System.Drawing.Point(123, 2)
        Me.RBD5RadioButton.Name = "RBD5RadioButton"
        Me.RBD5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBD5RadioButton.TabIndex = 46
        Me.RBD5RadioButton.TabStop = True
        Me.RBD5RadioButton.UseVisualStyleBackColor = True
        '
        'RBD2RadioButton
        '
        Me.RBD2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBD2RadioButton.Location = New System.Drawing.Point(37, 2)
        Me.RBD2RadioButton.Name = "RBD2RadioButton"
        Me.RBD2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBD2RadioButton.TabIndex = 40
        Me.RBD2RadioButton.TabStop = True
        Me.RBD2RadioButton.UseVisualStyleBackColor = True
        '
        'RBD4RadioButton
        '
        Me.RBD4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBD4RadioButton.Location = New System.Drawing.Point(95, 2)
        Me.RBD4RadioButton.Name = "RBD4RadioButton"
        Me.RBD4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBD4RadioButton.TabIndex = 44
        Me.RBD4RadioButton.TabStop = True
        Me.RBD4RadioButton.UseVisualStyleBackColor = True
        '
        'RBD3RadioButton
        '
        Me.RBD3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBD3RadioButton.Location = New System.Drawing.Point(66, 2)
        Me.RBD3RadioButton.Name = "RBD3RadioButton"
        Me.RBD3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBD3RadioButton.TabIndex = 42
        Me.RBD3RadioButton.TabStop = True
        Me.RBD3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.RBE1RadioButton)
        Me.Panel5.Controls.Add(Me.RBE5RadioButton)
        Me.Panel5.Controls.Add(Me.RBE2RadioButton)
        Me.Panel5.Controls.Add(Me.RBE4RadioButton)
        Me.Panel5.Controls.Add(Me.RBE3RadioButton)
        Me.Panel5.Location = New System.Drawing.Point(36, 171)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(149, 24)
        Me.Panel5.TabIndex = 314
        '
        'RBE1RadioButton
        '
        Me.RBE1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBE1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.RBE1RadioButton.Name = "RBE1RadioButton"
        Me.RBE1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBE1RadioButton.TabIndex = 48
        Me.RBE1RadioButton.TabStop = True
        Me.RBE1RadioButton.UseVisualStyleBackColor = True
        '
        'RBE5RadioButton
        '
        Me.RBE5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBE5RadioButton.Location = New System.Drawing.Point(123, 1)
        Me.RBE5RadioButton.Name = "RBE5RadioButton"
        Me.RBE5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBE5RadioButton.TabIndex = 56
        Me.RBE5RadioButton.TabStop = True
        Me.RBE5RadioButton.UseVisualStyleBackColor = True
        '
        'RBE2RadioButton
        '
        Me.RBE2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBE2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.RBE2RadioButton.Name = "RBE2RadioButton"
        Me.RBE2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBE2RadioButton.TabIndex = 50
        Me.RBE2RadioButton.TabStop = True
        Me.RBE2RadioButton.UseVisualStyleBackColor = True
        '
        'RBE4RadioButton
        '
        Me.RBE4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBE4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.RBE4RadioButton.Name = "RBE4RadioButton"
        Me.RBE4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBE4RadioButton.TabIndex = 54
        Me.RBE4RadioButton.TabStop = True
        Me.RBE4RadioButton.UseVisualStyleBackColor = True
        '
        'RBE3RadioButton
        '
        Me.RBE3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBE3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.RBE3RadioButton.Name = "RBE3RadioButton"
        Me.RBE3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBE3RadioButton.TabIndex = 52
        Me.RBE3RadioButton.TabStop = True
        Me.RBE3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.RBC1RadioButton)
        Me.Panel3.Controls.Add(Me.RBC5RadioButton)
        Me.Panel3.Controls.Add(Me.RBC2RadioButton)
        Me.Panel3.Controls.Add(Me.RBC4RadioButton)
        Me.Panel3.Controls.Add(Me.RBC3RadioButton)
        Me.Panel3.Location = New System.Drawing.Point(36, 111)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(149, 24)
        Me.Panel3.TabIndex = 314
        '
        'RBC1RadioButton
        '
        Me.RBC1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBC1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.RBC1RadioButton.Name = "RBC1RadioButton"
        Me.RBC1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBC1RadioButton.TabIndex = 28
        Me.RBC1RadioButton.TabStop = True
        Me.RBC1RadioButton.UseVisualStyleBackColor = True
        '
        'RBC5RadioButton
        '
        Me.RBC5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBC5RadioButton.Location = New System.Drawing.Point(123, 1)
        Me.RBC5RadioButton.Name = "RBC5RadioButton"
        Me.RBC5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBC5RadioButton.TabIndex = 36
        Me.RBC5RadioButton.TabStop = True
        Me.RBC5RadioButton.UseVisualStyleBackColor = True
        '
        'RBC2RadioButton
        '
        Me.RBC2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBC2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.RBC2RadioButton.Name = "RBC2RadioButton"
        Me.RBC2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBC2RadioButton.TabIndex = 30
        Me.RBC2RadioButton.TabStop = True
        Me.RBC2RadioButton.UseVisualStyleBackColor = True
        '
        'RBC4RadioButton
        '
        Me.RBC4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBC4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.RBC4RadioButton.Name = "RBC4RadioButton"
        Me.RBC4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBC4RadioButton.TabIndex = 34
        Me.RBC4RadioButton.TabStop = True
        Me.RBC4RadioButton.UseVisualStyleBackColor = True
        '
        'RBC3RadioButton
        '
        Me.RBC3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBC3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.RBC3RadioButton.Name = "RBC3RadioButton"
        Me.RBC3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBC3RadioButton.TabIndex = 32
        Me.RBC3RadioButton.TabStop = True
        Me.RBC3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.RBB1RadioButton)
        Me.Panel2.Controls.Add(Me.RBB5RadioButton)
        Me.Panel2.Controls.Add(Me.RBB2RadioButton)
        Me.Panel2.Controls.Add(Me.RBB4RadioButton)
        Me.Panel2.Controls.Add(Me.RBB3RadioButton)
        Me.Panel2.Location = New System.Drawing.Point(36, 81)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(149, 24)
        Me.Panel2.TabIndex = 313
        '
        'RBB1RadioButton
        '
        Me.RBB1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBB1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.RBB1RadioButton.Name = "RBB1RadioButton"
        Me.RBB1RadioButton.Size = New System.Drawing.Size(23, 20)
        Me.RBB1RadioButton.TabIndex = 18
        Me.RBB1RadioButton.TabStop = True
        Me.RBB1RadioButton.UseVisualStyleBackColor = True
        '
        'RBB5RadioButton
        '
        Me.RBB5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBB5RadioButton.Location = New System.Drawing.Point(123, 1)
        Me.RBB5RadioButton.Name = "RBB5RadioButton"
        Me.RBB5RadioButton.Size = New System.Drawing.Size(23, 20)
        Me.RBB5RadioButton.TabIndex = 26
        Me.RBB5RadioButton.TabStop = True
        Me.RBB5RadioButton.UseVisualStyleBackColor = True
        '
        'RBB2RadioButton
        '
        Me.RBB2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBB2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.RBB2RadioButton.Name = "RBB2RadioButton"
        Me.RBB2RadioButton.Size = New System.Drawing.Size(23, 20)
        Me.RBB2RadioButton.TabIndex = 20
        Me.RBB2RadioButton.TabStop = True
        Me.RBB2RadioButton.UseVisualStyleBackColor = True
        '
        'RBB4RadioButton
        '
        Me.RBB4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBB4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.RBB4RadioButton.Name = "RBB4RadioButton"
        Me.RBB4RadioButton.Size = New System.Drawing.Size(23, 20)
        Me.RBB4RadioButton.TabIndex = 24
        Me.RBB4RadioButton.TabStop = True
        Me.RBB4RadioButton.UseVisualStyleBackColor = True
        '
        'RBB3RadioButton
        '
        Me.RBB3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBB3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.RBB3RadioButton.Name = "RBB3RadioButton"
        Me.RBB3RadioButton.Size = New System.Drawing.Size(23, 20)
        Me.RBB3RadioButton.TabIndex = 22
        Me.RBB3RadioButton.TabStop = True
        Me.RBB3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RBA1RadioButton)
        Me.Panel1.Controls.Add(Me.RBA5RadioButton)
        Me.Panel1.Controls.Add(Me.RBA2RadioButton)
        Me.Panel1.Controls.Add(Me.RBA4RadioButton)
        Me.Panel1.Controls.Add(Me.RBA3RadioButton)
        Me.Panel1.Location = New System.Drawing.Point(35, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 24)
        Me.Panel1.TabIndex = 312
        '
        'RBA1RadioButton
        '
        Me.RBA1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBA1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.RBA1RadioButton.Name = "RBA1RadioButton"
        Me.RBA1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBA1RadioButton.TabIndex = 8
        Me.RBA1RadioButton.TabStop = True
        Me.RBA1RadioButton.UseVisualStyleBackColor = True
        '
        'RBA5RadioButton
        '
        Me.RBA5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBA5RadioButton.Location = New System.Drawing.Point(124, 1)
        Me.RBA5RadioButton.Name = "RBA5RadioButton"
        Me.RBA5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBA5RadioButton.TabIndex = 16
        Me.RBA5RadioButton.TabStop = True
        Me.RBA5RadioButton.UseVisualStyleBackColor = True
        '
        'RBA2RadioButton
        '
        Me.RBA2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBA2RadioButton.Location = New System.Drawing.Point(37, 2)
        Me.RBA2RadioButton.Name = "RBA2RadioButton"
        Me.RBA2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBA2RadioButton.TabIndex = 10
        Me.RBA2RadioButton.TabStop = True
        Me.RBA2RadioButton.UseVisualStyleBackColor = True
        '
        'RBA4RadioButton
        '
        Me.RBA4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBA4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.RBA4RadioButton.Name = "RBA4RadioButton"
        Me.RBA4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBA4RadioButton.TabIndex = 14
        Me.RBA4RadioButton.TabStop = True
        Me.RBA4RadioButton.UseVisualStyleBackColor = True
        '
        'RBA3RadioButton
        '
        Me.RBA3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.RBA3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.RBA3RadioButton.Name = "RBA3RadioButton"
        Me.RBA3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.RBA3RadioButton.TabIndex = 12
        Me.RBA3RadioButton.TabStop = True
        Me.RBA3RadioButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 20)
        Me.Label1.TabIndex = 302
        Me.Label1.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 20)
        Me.Label2.TabIndex = 303
        Me.Label2.Text = "2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 20)
        Me.Label3.TabIndex = 304
        Me.Label3.Text = "3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 20)
        Me.Label4.TabIndex = 305
        Me.Label4.Text = "4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 20)
        Me.Label5.TabIndex = 306
        Me.Label5.Text = "5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 20)
        Me.Label6.TabIndex = 307
        Me.Label6.Text = "A"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.Location = New System.Drawing.Point(69, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 20)
        Me.Label7.TabIndex = 308
        Me.Label7.Text = "B"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label8.Location = New System.Drawing.Point(98, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 20)
        Me.Label8.TabIndex = 309
        Me.Label8.Text = "C"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label9.Location = New System.Drawing.Point(127, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 20)
        Me.Label9.TabIndex = 310
        Me.Label9.Text = "D"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label10.Location = New System.Drawing.Point(156, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 20)
        Me.Label10.TabIndex = 311
        Me.Label10.Text = "E"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Panel8)
        Me.GroupBox32.Controls.Add(Me.Panel9)
        Me.GroupBox32.Controls.Add(Me.Panel10)
        Me.GroupBox32.Controls.Add(Me.Panel7)
        Me.GroupBox32.Controls.Add(Me.Panel6)
        Me.GroupBox32.Controls.Add(Me.Label20)
        Me.GroupBox32.Controls.Add(Me.Label19)
        Me.GroupBox32.Controls.Add(Me.Label18)
        Me.GroupBox32.Controls.Add(Me.Label17)
        Me.GroupBox32.Controls.Add(Me.Label16)
        Me.GroupBox32.Controls.Add(Me.Label15)
        Me.GroupBox32.Controls.Add(Me.Label14)
        Me.GroupBox32.Controls.Add(Me.Label13)
        Me.GroupBox32.Controls.Add(Me.Label12)
        Me.GroupBox32.Controls.Add(Me.Label11)
        Me.GroupBox32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.Black
        Me.GroupBox32.Location = New System.Drawing.Point(451, 78)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(444, 283)
        Me.GroupBox32.TabIndex = 393
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "PHOTOQUIZ 2"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.PQ2C1RadioButton)
        Me.Panel8.Controls.Add(Me.PQ2C5RadioButton)
        Me.Panel8.Controls.Add(Me.PQ2C2RadioButton)
        Me.Panel8.Controls.Add(Me.PQ2C4RadioButton)
        Me.Panel8.Controls.Add(Me.PQ2C3RadioButton)
        Me.Panel8.Location = New System.Drawing.Point(35, 111)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(150, 24)
        Me.Panel8.TabIndex = 328
        '
        'PQ2C1RadioButton
        '
        Me.PQ2C1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2C1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.PQ2C1RadioButton.Name = "PQ2C1RadioButton"
        Me.PQ2C1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2C1RadioButton.TabIndex = 82
        Me.PQ2C1RadioButton.TabStop = True
        Me.PQ2C1RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2C5RadioButton
        '
        Me.PQ2C5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2C5RadioButton.Location = New System.Drawing.Point(124, 1)
        Me.PQ2C5RadioButton.Name = "PQ2C5RadioButton"
        Me.PQ2C5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2C5RadioButton.TabIndex = 90
        Me.PQ2C5RadioButton.TabStop = True
        Me.PQ2C5RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2C2RadioButton
        '
        Me.PQ2C2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2C2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.PQ2C2RadioButton.Name = "PQ2C2RadioButton"
        Me.PQ2C2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2C2RadioButton.TabIndex = 84
        Me.PQ2C2RadioButton.TabStop = True
        Me.PQ2C2RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2C4RadioButton
        '
        Me.PQ2C4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2C4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.PQ2C4RadioButton.Name = "PQ2C4RadioButton"
        Me.PQ2C4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2C4RadioButton.TabIndex = 88
        Me.PQ2C4RadioButton.TabStop = True
        Me.PQ2C4RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2C3RadioButton
        '
        Me.PQ2C3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2C3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2C3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.PQ2C3RadioButton.Name = "PQ2C3RadioButton"
        Me.PQ2C3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2C3RadioButton.TabIndex = 86
        Me.PQ2C3RadioButton.TabStop = True
        Me.PQ2C3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.PQ2D1RadioButton)
        Me.Panel9.Controls.Add(Me.PQ2D5RadioButton)
        Me.Panel9.Controls.Add(Me.PQ2D2RadioButton)
        Me.Panel9.Controls.Add(Me.PQ2D4RadioButton)
        Me.Panel9.Controls.Add(Me.PQ2D3RadioButton)
        Me.Panel9.Location = New System.Drawing.Point(35, 141)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(150, 24)
        Me.Panel9.TabIndex = 328
        '
        'PQ2D1RadioButton
        '
        Me.PQ2D1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2D1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.PQ2D1RadioButton.Name = "PQ2D1RadioButton"
        Me.PQ2D1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2D1RadioButton.TabIndex = 92
        Me.PQ2D1RadioButton.TabStop = True
        Me.PQ2D1RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2D5RadioButton
        '
        Me.PQ2D5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2D5RadioButton.Location = New System.Drawing.Point(124, 1)
        Me.PQ2D5RadioButton.Name = "PQ2D5RadioButton"
        Me.PQ2D5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2D5RadioButton.TabIndex = 100
        Me.PQ2D5RadioButton.TabStop = True
        Me.PQ2D5RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2D2RadioButton
        '
        Me.PQ2D2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2D2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.PQ2D2RadioButton.Name = "PQ2D2RadioButton"
        Me.PQ2D2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2D2RadioButton.TabIndex = 94
        Me.PQ2D2RadioButton.TabStop = True
        Me.PQ2D2RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2D4RadioButton
        '
        Me.PQ2D4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2D4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.PQ2D4RadioButton.Name = "PQ2D4RadioButton"
        Me.PQ2D4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2D4RadioButton.TabIndex = 98
        Me.PQ2D4RadioButton.TabStop = True
        Me.PQ2D4RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2D3RadioButton
        '
        Me.PQ2D3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2D3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2D3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.PQ2D3RadioButton.Name = "PQ2D3RadioButton"
        Me.PQ2D3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2D3RadioButton.TabIndex = 96
        Me.PQ2D3RadioButton.TabStop = True
        Me.PQ2D3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.PQ2E1RadioButton)
        Me.Panel10.Controls.Add(Me.PQ2E5RadioButton)
        Me.Panel10.Controls.Add(Me.PQ2E2RadioButton)
        Me.Panel10.Controls.Add(Me.PQ2E4RadioButton)
        Me.Panel10.Controls.Add(Me.PQ2E3RadioButton)
        Me.Panel10.Location = New System.Drawing.Point(35, 171)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(150, 24)
        Me.Panel10.TabIndex = 328
        '
        'PQ2E1RadioButton
        '
        Me.PQ2E1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2E1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.PQ2E1RadioButton.Name = "PQ2E1RadioButton"
        Me.PQ2E1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2E1RadioButton.TabIndex = 102
        Me.PQ2E1RadioButton.TabStop = True
        Me.PQ2E1RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2E5RadioButton
        '
        Me.PQ2E5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2E5RadioButton.Location = New System.Drawing.Point(125, 1)
        Me.PQ2E5RadioButton.Name = "PQ2E5RadioButton"
        Me.PQ2E5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2E5RadioButton.TabIndex = 110
        Me.PQ2E5RadioButton.TabStop = True
        Me.PQ2E5RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2E2RadioButton
        '
        Me.PQ2E2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2E2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.PQ2E2RadioButton.Name = "PQ2E2RadioButton"
        Me.PQ2E2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2E2RadioButton.TabIndex = 104
        Me.PQ2E2RadioButton.TabStop = True
        Me.PQ2E2RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2E4RadioButton
        '
        Me.PQ2E4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2E4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.PQ2E4RadioButton.Name = "PQ2E4RadioButton"
        Me.PQ2E4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2E4RadioButton.TabIndex = 108
        Me.PQ2E4RadioButton.TabStop = True
        Me.PQ2E4RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2E3RadioButton
        '
        Me.PQ2E3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2E3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2E3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.PQ2E3RadioButton.Name = "PQ2E3RadioButton"
        Me.PQ2E3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2E3RadioButton.TabIndex = 106
        Me.PQ2E3RadioButton.TabStop = True
        Me.PQ2E3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.PQ2B1RadioButton)
        Me.Panel7.Controls.Add(Me.PQ2B5RadioButton)
        Me.Panel7.Controls.Add(Me.PQ2B2RadioButton)
        Me.Panel7.Controls.Add(Me.PQ2B4RadioButton)
        Me.Panel7.Controls.Add(Me.PQ2B3RadioButton)
        Me.Panel7.Location = New System.Drawing.Point(35, 81)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(150, 24)
        Me.Panel7.TabIndex = 328
        '
        'PQ2B1RadioButton
        '
        Me.PQ2B1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2B1RadioButton.Location = New System.Drawing.Point(8, 1)
        Me.PQ2B1RadioButton.Name = "PQ2B1RadioButton"
        Me.PQ2B1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2B1RadioButton.TabIndex = 72
        Me.PQ2B1RadioButton.TabStop = True
        Me.PQ2B1RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2B5RadioButton
        '
        Me.PQ2B5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2B5RadioButton.Location = New System.Drawing.Point(124, 1)
        Me.PQ2B5RadioButton.Name = "PQ2B5RadioButton"
        Me.PQ2B5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2B5RadioButton.TabIndex = 80
        Me.PQ2B5RadioButton.TabStop = True
        Me.PQ2B5RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2B2RadioButton
        '
        Me.PQ2B2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2B2RadioButton.Location = New System.Drawing.Point(37, 1)
        Me.PQ2B2RadioButton.Name = "PQ2B2RadioButton"
        Me.PQ2B2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2B2RadioButton.TabIndex = 74
        Me.PQ2B2RadioButton.TabStop = True
        Me.PQ2B2RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2B4RadioButton
        '
        Me.PQ2B4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2B4RadioButton.Location = New System.Drawing.Point(95, 1)
        Me.PQ2B4RadioButton.Name = "PQ2B4RadioButton"
        Me.PQ2B4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2B4RadioButton.TabIndex = 78
        Me.PQ2B4RadioButton.TabStop = True
        Me.PQ2B4RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2B3RadioButton
        '
        Me.PQ2B3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2B3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2B3RadioButton.Location = New System.Drawing.Point(66, 1)
        Me.PQ2B3RadioButton.Name = "PQ2B3RadioButton"
        Me.PQ2B3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2B3RadioButton.TabIndex = 76
        Me.PQ2B3RadioButton.TabStop = True
        Me.PQ2B3RadioButton.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.PQ2A1RadioButton)
        Me.Panel6.Controls.Add(Me.PQ2A2RadioButton)
        Me.Panel6.Controls.Add(Me.PQ2A5RadioButton)
        Me.Panel6.Controls.Add(Me.PQ2A3RadioButton)
        Me.Panel6.Controls.Add(Me.PQ2A4RadioButton)
        Me.Panel6.Location = New System.Drawing.Point(35, 51)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(150, 24)
        Me.Panel6.TabIndex = 327
        '
        'PQ2A1RadioButton
        '
        Me.PQ2A1RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2A1RadioButton.Location = New System.Drawing.Point(10, 1)
        Me.PQ2A1RadioButton.Name = "PQ2A1RadioButton"
        Me.PQ2A1RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2A1RadioButton.TabIndex = 62
        Me.PQ2A1RadioButton.TabStop = True
        Me.PQ2A1RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2A2RadioButton
        '
        Me.PQ2A2RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2A2RadioButton.Location = New System.Drawing.Point(39, 1)
        Me.PQ2A2RadioButton.Name = "PQ2A2RadioButton"
        Me.PQ2A2RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2A2RadioButton.TabIndex = 64
        Me.PQ2A2RadioButton.TabStop = True
        Me.PQ2A2RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2A5RadioButton
        '
        Me.PQ2A5RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2A5RadioButton.Location = New System.Drawing.Point(126, 1)
        Me.PQ2A5RadioButton.Name = "PQ2A5RadioButton"
        Me.PQ2A5RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2A5RadioButton.TabIndex = 70
        Me.PQ2A5RadioButton.TabStop = True
        Me.PQ2A5RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2A3RadioButton
        '
        Me.PQ2A3RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2A3RadioButton.Location = New System.Drawing.Point(68, 1)
        Me.PQ2A3RadioButton.Name = "PQ2A3RadioButton"
        Me.PQ2A3RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2A3RadioButton.TabIndex = 66
        Me.PQ2A3RadioButton.TabStop = True
        Me.PQ2A3RadioButton.UseVisualStyleBackColor = True
        '
        'PQ2A4RadioButton
        '
        Me.PQ2A4RadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "PQ2A4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.PQ2A4RadioButton.Location = New System.Drawing.Point(97, 1)
        Me.PQ2A4RadioButton.Name = "PQ2A4RadioButton"
        Me.PQ2A4RadioButton.Size = New System.Drawing.Size(23, 21)
        Me.PQ2A4RadioButton.TabIndex = 68
        Me.PQ2A4RadioButton.TabStop = True
        Me.PQ2A4RadioButton.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 20)
        Me.Label20.TabIndex = 317
        Me.Label20.Text = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 83)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 20)
        Me.Label19.TabIndex = 318
        Me.Label19.Text = "2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 113)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(19, 20)
        Me.Label18.TabIndex = 319
        Me.Label18.Text = "3"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 143)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 20)
        Me.Label17.TabIndex = 320
        Me.Label17.Text = "4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 173)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 20)
        Me.Label16.TabIndex = 321
        Me.Label16.Text = "5"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label15.Location = New System.Drawing.Point(42, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 20)
        Me.Label15.TabIndex = 322
        Me.Label15.Text = "A"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label14.Location = New System.Drawing.Point(71, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 20)
        Me.Label14.TabIndex = 323
        Me.Label14.Text = "B"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label13.Location = New System.Drawing.Point(100, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(21, 20)
        Me.Label13.TabIndex = 324
        Me.Label13.Text = "C"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label12.Location = New System.Drawing.Point(129, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 20)
        Me.Label12.TabIndex = 325
        Me.Label12.Text = "D"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.Location = New System.Drawing.Point(158, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 20)
        Me.Label11.TabIndex = 326
        Me.Label11.Text = "E"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Panel12)
        Me.GroupBox33.Controls.Add(Me.Panel14)
        Me.GroupBox33.Controls.Add(Me.Panel13)
        Me.GroupBox33.Controls.Add(Me.Panel15)
        Me.GroupBox33.Controls.Add(Me.Panel11)
        Me.GroupBox33.Controls.Add(Me.Label58)
        Me.GroupBox33.Controls.Add(Me.Label55)
        Me.GroupBox33.Controls.Add(Me.Label56)
        Me.GroupBox33.Controls.Add(Me.Label54)
        Me.GroupBox33.Controls.Add(Me.Label57)
        Me.GroupBox33.Controls.Add(Me.Label59)
        Me.GroupBox33.Controls.Add(Me.Label60)
        Me.GroupBox33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.GroupBox33.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox33.Location = New System.Drawing.Point(901, 78)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(446, 283)
        Me.GroupBox33.TabIndex = 394
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "TRUE-FALSE"
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.TF2TRadioButton)
        Me.Panel12.Controls.Add(Me.TF2FRadioButton)
        Me.Panel12.Location = New System.Drawing.Point(33, 81)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(83, 24)
        Me.Panel12.TabIndex = 385
        '
        'TF2TRadioButton
        '
        Me.TF2TRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF2T", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF2TRadioButton.Location = New System.Drawing.Point(10, 2)
        Me.TF2TRadioButton.Name = "TF2TRadioButton"
        Me.TF2TRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF2TRadioButton.TabIndex = 120
        Me.TF2TRadioButton.TabStop = True
        Me.TF2TRadioButton.UseVisualStyleBackColor = True
        '
        'TF2FRadioButton
        '
        Me.TF2FRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF2F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF2FRadioButton.Location = New System.Drawing.Point(53, 2)
        Me.TF2FRadioButton.Name = "TF2FRadioButton"
        Me.TF2FRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF2FRadioButton.TabIndex = 122
        Me.TF2FRadioButton.TabStop = True
        Me.TF2FRadioButton.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.TF4TRadioButton)
        Me.Panel14.Controls.Add(Me.TF4FRadioButton)
        Me.Panel14.Location = New System.Drawing.Point(33, 141)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(83, 24)
        Me.Panel14.TabIndex = 385
        '
        'TF4TRadioButton
        '
        Me.TF4TRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF4T", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF4TRadioButton.Location = New System.Drawing.Point(10, 2)
        Me.TF4TRadioButton.Name = "TF4TRadioButton"
        Me.TF4TRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF4TRadioButton.TabIndex = 128
        Me.TF4TRadioButton.TabStop = True
        Me.TF4TRadioButton.UseVisualStyleBackColor = True
        '
        'TF4FRadioButton
        '
        Me.TF4FRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF4F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF4FRadioButton.Location = New System.Drawing.Point(53, 1)
        Me.TF4FRadioButton.Name = "TF4FRadioButton"
        Me.TF4FRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF4FRadioButton.TabIndex = 130
        Me.TF4FRadioButton.TabStop = True
        Me.TF4FRadioButton.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.TF3TRadioButton)
        Me.Panel13.Controls.Add(Me.TF3FRadioButton)
        Me.Panel13.Location = New System.Drawing.Point(33, 111)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(83, 24)
        Me.Panel13.TabIndex = 385
        '
        'TF3TRadioButton
        '
        Me.TF3TRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF3T", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF3TRadioButton.Location = New System.Drawing.Point(10, 1)
        Me.TF3TRadioButton.Name = "TF3TRadioButton"
        Me.TF3TRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF3TRadioButton.TabIndex = 124
        Me.TF3TRadioButton.TabStop = True
        Me.TF3TRadioButton.UseVisualStyleBackColor = True
        '
        'TF3FRadioButton
        '
        Me.TF3FRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF3F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF3FRadioButton.Location = New System.Drawing.Point(53, 2)
        Me.TF3FRadioButton.Name = "TF3FRadioButton"
        Me.TF3FRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF3FRadioButton.TabIndex = 126
        Me.TF3FRadioButton.TabStop = True
        Me.TF3FRadioButton.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.TF5TRadioButton)
        Me.Panel15.Controls.Add(Me.TF5FRadioButton)
        Me.Panel15.Location = New System.Drawing.Point(33, 171)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(83, 24)
        Me.Panel15.TabIndex = 385
        '
        'TF5TRadioButton
        '
        Me.TF5TRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF5T", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF5TRadioButton.Location = New System.Drawing.Point(10, 1)
        Me.TF5TRadioButton.Name = "TF5TRadioButton"
        Me.TF5TRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF5TRadioButton.TabIndex = 132
        Me.TF5TRadioButton.TabStop = True
        Me.TF5TRadioButton.UseVisualStyleBackColor = True
        '
        'TF5FRadioButton
        '
        Me.TF5FRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF5F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF5FRadioButton.Location = New System.Drawing.Point(53, 1)
        Me.TF5FRadioButton.Name = "TF5FRadioButton"
        Me.TF5FRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF5FRadioButton.TabIndex = 134
        Me.TF5FRadioButton.TabStop = True
        Me.TF5FRadioButton.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.TF1TRadioButton)
        Me.Panel11.Controls.Add(Me.TF1FRadioButton)
        Me.Panel11.Location = New System.Drawing.Point(33, 51)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(83, 24)
        Me.Panel11.TabIndex = 384
        '
        'TF1TRadioButton
        '
        Me.TF1TRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF1T", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF1TRadioButton.Location = New System.Drawing.Point(10, 2)
        Me.TF1TRadioButton.Name = "TF1TRadioButton"
        Me.TF1TRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF1TRadioButton.TabIndex = 116
        Me.TF1TRadioButton.TabStop = True
        Me.TF1TRadioButton.UseVisualStyleBackColor = True
        '
        'TF1FRadioButton
        '
        Me.TF1FRadioButton.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF1F", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.TF1FRadioButton.Location = New System.Drawing.Point(53, 2)
        Me.TF1FRadioButton.Name = "TF1FRadioButton"
        Me.TF1FRadioButton.Size = New System.Drawing.Size(23, 21)
        Me.TF1FRadioButton.TabIndex = 118
        Me.TF1FRadioButton.TabStop = True
        Me.TF1FRadioButton.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 112)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(19, 20)
        Me.Label58.TabIndex = 379
        Me.Label58.Text = "3"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label55.Location = New System.Drawing.Point(40, 28)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(19, 20)
        Me.Label55.TabIndex = 382
        Me.Label55.Text = "T"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label56.Location = New System.Drawing.Point(5, 172)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(19, 20)
        Me.Label56.TabIndex = 381
        Me.Label56.Text = "5"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label54.Location = New System.Drawing.Point(83, 28)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 20)
        Me.Label54.TabIndex = 383
        Me.Label54.Text = "F"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label57.Location = New System.Drawing.Point(5, 142)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(19, 20)
        Me.Label57.TabIndex = 380
        Me.Label57.Text = "4"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label59.Location = New System.Drawing.Point(5, 83)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(19, 20)
        Me.Label59.TabIndex = 378
        Me.Label59.Text = "2"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label60.Location = New System.Drawing.Point(5, 53)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(19, 20)
        Me.Label60.TabIndex = 377
        Me.Label60.Text = "1"
        '
        'Course_PQ1TextBox
        '
        Me.Course_PQ1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Right_Scanning_AnswersBindingSource, "Course PQ1", True))
        Me.Course_PQ1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Course_PQ1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Course_PQ1TextBox.Location = New System.Drawing.Point(227, 28)
        Me.Course_PQ1TextBox.Name = "Course_PQ1TextBox"
        Me.Course_PQ1TextBox.Size = New System.Drawing.Size(218, 22)
        Me.Course_PQ1TextBox.TabIndex = 4
        '
        'Capter_PQ1TextBox
        '
        Me.Capter_PQ1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Right_Scanning_AnswersBindingSource, "Capter PQ1", True))
        Me.Capter_PQ1TextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Capter_PQ1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Capter_PQ1TextBox.Location = New System.Drawing.Point(227, 53)
        Me.Capter_PQ1TextBox.Name = "Capter_PQ1TextBox"
        Me.Capter_PQ1TextBox.Size = New System.Drawing.Size(218, 22)
        Me.Capter_PQ1TextBox.TabIndex = 6
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button3, 2)
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(3, 656)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(442, 45)
        Me.Button3.TabIndex = 398
        Me.Button3.Text = "SHOW DATA TABLE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(901, 656)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(446, 45)
        Me.Button4.TabIndex = 399
        Me.Button4.Text = "EXIT"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Right_Scanning_AnswersTableAdapter
        '
        Me.Right_Scanning_AnswersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Me.Right_Scanning_AnswersTableAdapter
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Form22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Right_Scanning_AnswersBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form22"
        Me.Text = "RIGHT ANSWERS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Right_Scanning_AnswersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Right_Scanning_AnswersBindingNavigator.ResumeLayout(False)
        Me.Right_Scanning_AnswersBindingNavigator.PerformLayout()
        CType(Me.Right_Scanning_AnswersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Right_Scanning_AnswersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Right_Scanning_AnswersTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Right_Scanning_AnswersTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Right_Scanning_AnswersBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Right_Scanning_AnswersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ID_ExerciseLabel1 As System.Windows.Forms.Label
    Friend WithEvents Course_PQ1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Capter_PQ1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RBA1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBA2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBA3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBA4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBA5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBB1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBB2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBB3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBB4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBB5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBC1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBC2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBC3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBC4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBC5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBD1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBD2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBD3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBD4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBD5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBE1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBE2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBE3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBE4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RBE5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2A1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2A2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2A3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2A4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2A5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2B1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2B2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2B3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2B4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2B5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2C1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2C2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2C3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2C4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2C5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2D1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2D2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2D3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2D4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2D5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2E1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2E2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2E3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2E4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PQ2E5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF1TRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF1FRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF2TRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF2FRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF3TRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF3FRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF4TRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF4FRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF5TRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TF5FRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCA1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCA2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCA3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCA4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCA5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCB1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCB2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCB3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCB4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCB5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCC1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCC2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCC3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCC4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCC5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCD1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCD2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCD3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCD4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCD5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCE1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCE2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCE3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCE4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MATCE5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC1ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC1BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC1CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC1DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC1ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC2ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC2BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC2CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC2DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC2ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC3ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC3BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC3CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC3DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC3ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC4ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC4BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC4CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC4DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC4ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC5ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC5BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC5CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC5DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MC5ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW1ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW1BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW1CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW1DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW1ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW2ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW2BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW2CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW2DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW2ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW3ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW3BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW3CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW3DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW3ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW4ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW4BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW4CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW4DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW4ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW5ARadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW5BRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW5CRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW5DRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FW5ERadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
