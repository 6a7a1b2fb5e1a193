<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form30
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form30))
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Right_Scanning_AnswersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Right_Scanning_AnswersTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Right_Scanning_AnswersTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Right_Scanning_AnswersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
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
        Me.Right_Scanning_AnswersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn29 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn30 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn31 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn32 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn33 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn34 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn35 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn36 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn37 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn38 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn39 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn40 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn41 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn42 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn43 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn44 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn45 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn46 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn47 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn48 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn49 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn50 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn51 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn52 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn53 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn54 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn55 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn56 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn57 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn58 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn59 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn60 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn61 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn62 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn63 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn64 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn65 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn66 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn67 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn68 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn69 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn70 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn71 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn72 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn73 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn74 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn75 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn76 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn77 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn78 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn79 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn80 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn81 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn82 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn83 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn84 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn85 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn86 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn87 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn88 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn89 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn90 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn91 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn92 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn93 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn94 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn95 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn96 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn97 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn98 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn99 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn100 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn101 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn102 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn103 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn104 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn105 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn106 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn107 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn108 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn109 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn110 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn111 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn112 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn113 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn114 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn115 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn116 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn117 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn118 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn119 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn120 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn121 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn122 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn123 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn124 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn125 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn126 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn127 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn128 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn129 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn130 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn131 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn132 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn133 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn134 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn135 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Right_Scanning_AnswersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Right_Scanning_AnswersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Right_Scanning_AnswersBindingNavigator.SuspendLayout()
        CType(Me.Right_Scanning_AnswersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Right_Scanning_AnswersBindingSource
        '
        Me.Right_Scanning_AnswersBindingSource.DataMember = "Right Scanning Answers"
        Me.Right_Scanning_AnswersBindingSource.DataSource = Me._MyDatabase_2DataSet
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
        'Right_Scanning_AnswersDataGridView
        '
        Me.Right_Scanning_AnswersDataGridView.AllowUserToAddRows = False
        Me.Right_Scanning_AnswersDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Right_Scanning_AnswersDataGridView.AutoGenerateColumns = False
        Me.Right_Scanning_AnswersDataGridView.BackgroundColor = System.Drawing.Color.Pink
        Me.Right_Scanning_AnswersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Right_Scanning_AnswersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewCheckBoxColumn26, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28, Me.DataGridViewCheckBoxColumn29, Me.DataGridViewCheckBoxColumn30, Me.DataGridViewCheckBoxColumn31, Me.DataGridViewCheckBoxColumn32, Me.DataGridViewCheckBoxColumn33, Me.DataGridViewCheckBoxColumn34, Me.DataGridViewCheckBoxColumn35, Me.DataGridViewCheckBoxColumn36, Me.DataGridViewCheckBoxColumn37, Me.DataGridViewCheckBoxColumn38, Me.DataGridViewCheckBoxColumn39, Me.DataGridViewCheckBoxColumn40, Me.DataGridViewCheckBoxColumn41, Me.DataGridViewCheckBoxColumn42, Me.DataGridViewCheckBoxColumn43, Me.DataGridViewCheckBoxColumn44, Me.DataGridViewCheckBoxColumn45, Me.DataGridViewCheckBoxColumn46, Me.DataGridViewCheckBoxColumn47, Me.DataGridViewCheckBoxColumn48, Me.DataGridViewCheckBoxColumn49, Me.DataGridViewCheckBoxColumn50, Me.DataGridViewCheckBoxColumn51, Me.DataGridViewCheckBoxColumn52, Me.DataGridViewCheckBoxColumn53, Me.DataGridViewCheckBoxColumn54, Me.DataGridViewCheckBoxColumn55, Me.DataGridViewCheckBoxColumn56, Me.DataGridViewCheckBoxColumn57, Me.DataGridViewCheckBoxColumn58, Me.DataGridViewCheckBoxColumn59, Me.DataGridViewCheckBoxColumn60, Me.DataGridViewCheckBoxColumn61, Me.DataGridViewCheckBoxColumn62, Me.DataGridViewCheckBoxColumn63, Me.DataGridViewCheckBoxColumn64, Me.DataGridViewCheckBoxColumn65, Me.DataGridViewCheckBoxColumn66, Me.DataGridViewCheckBoxColumn67, Me.DataGridViewCheckBoxColumn68, Me.DataGridViewCheckBoxColumn69, Me.DataGridViewCheckBoxColumn70, Me.DataGridViewCheckBoxColumn71, Me.DataGridViewCheckBoxColumn72, Me.DataGridViewCheckBoxColumn73, Me.DataGridViewCheckBoxColumn74, Me.DataGridViewCheckBoxColumn75, Me.DataGridViewCheckBoxColumn76, Me.DataGridViewCheckBoxColumn77, Me.DataGridViewCheckBoxColumn78, Me.DataGridViewCheckBoxColumn79, Me.DataGridViewCheckBoxColumn80, Me.DataGridViewCheckBoxColumn81, Me.DataGridViewCheckBoxColumn82, Me.DataGridViewCheckBoxColumn83, Me.DataGridViewCheckBoxColumn84, Me.DataGridViewCheckBoxColumn85, Me.DataGridViewCheckBoxColumn86, Me.DataGridViewCheckBoxColumn87, Me.DataGridViewCheckBoxColumn88, Me.DataGridViewCheckBoxColumn89, Me.DataGridViewCheckBoxColumn90, Me.DataGridViewCheckBoxColumn91, Me.DataGridViewCheckBoxColumn92, Me.DataGridViewCheckBoxColumn93, Me.DataGridViewCheckBoxColumn94, Me.DataGridViewCheckBoxColumn95, Me.DataGridViewCheckBoxColumn96, Me.DataGridViewCheckBoxColumn97, Me.DataGridViewCheckBoxColumn98, Me.DataGridViewCheckBoxColumn99, Me.DataGridViewCheckBoxColumn100, Me.DataGridViewCheckBoxColumn101, Me.DataGridViewCheckBoxColumn102, Me.DataGridViewCheckBoxColumn103, Me.DataGridViewCheckBoxColumn104, Me.DataGridViewCheckBoxColumn105, Me.DataGridViewCheckBoxColumn106, Me.DataGridViewCheckBoxColumn107, Me.DataGridViewCheckBoxColumn108, Me.DataGridViewCheckBoxColumn109, Me.DataGridViewCheckBoxColumn110, Me.DataGridViewCheckBoxColumn111, Me.DataGridViewCheckBoxColumn112, Me.DataGridViewCheckBoxColumn113, Me.DataGridViewCheckBoxColumn114, Me.DataGridViewCheckBoxColumn115, Me.DataGridViewCheckBoxColumn116, Me.DataGridViewCheckBoxColumn117, Me.DataGridViewCheckBoxColumn118, Me.DataGridViewCheckBoxColumn119, Me.DataGridViewCheckBoxColumn120, Me.DataGridViewCheckBoxColumn121, Me.DataGridViewCheckBoxColumn122, Me.DataGridViewCheckBoxColumn123, Me.DataGridViewCheckBoxColumn124, Me.DataGridViewCheckBoxColumn125, Me.DataGridViewCheckBoxColumn126, Me.DataGridViewCheckBoxColumn127, Me.DataGridViewCheckBoxColumn128, Me.DataGridViewCheckBoxColumn129, Me.DataGridViewCheckBoxColumn130, Me.DataGridViewCheckBoxColumn131, Me.DataGridViewCheckBoxColumn132, Me.DataGridViewCheckBoxColumn133, Me.DataGridViewCheckBoxColumn134, Me.DataGridViewCheckBoxColumn135})
        Me.Right_Scanning_AnswersDataGridView.DataSource = Me.Right_Scanning_AnswersBindingSource
        Me.Right_Scanning_AnswersDataGridView.Location = New System.Drawing.Point(12, 99)
        Me.Right_Scanning_AnswersDataGridView.Name = "Right_Scanning_AnswersDataGridView"
        Me.Right_Scanning_AnswersDataGridView.Size = New System.Drawing.Size(1326, 618)
        Me.Right_Scanning_AnswersDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Course PQ1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Course "
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Capter PQ1"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Chapter "
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "RBA1"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "PQ1A1"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "RBA2"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "PQ1A2"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "RBA3"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "PQ1A3"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "RBA4"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "PQ1A4"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "RBA5"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "PQ1A5"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "RBB1"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "PQ1B1"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "RBB2"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "PQ1B2"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "RBB3"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "PQ1B3"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "RBB4"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "PQ1B4"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "RBB5"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "PQ1B5"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "RBC1"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "PQ1C1"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "RBC2"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "PQ1C2"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "RBC3"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "PQ1C3"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "RBC4"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "PQ1C4"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "RBC5"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "PQ1C5"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "RBD1"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "PQ1D1"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "RBD2"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "PQ1D2"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "RBD3"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "PQ1D3"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "RBD4"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "PQ1D4"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "RBD5"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "PQ1D5"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "RBE1"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "PQ1E1"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "RBE2"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "PQ1E2"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "RBE3"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "PQ1E3"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "RBE4"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "PQ1E4"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "RBE5"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "PQ1E5"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "PQ2A1"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "PQ2A1"
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "PQ2A2"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "PQ2A2"
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "PQ2A3"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "PQ2A3"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.DataPropertyName = "PQ2A4"
        Me.DataGridViewCheckBoxColumn29.HeaderText = "PQ2A4"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.DataPropertyName = "PQ2A5"
        Me.DataGridViewCheckBoxColumn30.HeaderText = "PQ2A5"
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.DataPropertyName = "PQ2B1"
        Me.DataGridViewCheckBoxColumn31.HeaderText = "PQ2B1"
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.DataPropertyName = "PQ2B2"
        Me.DataGridViewCheckBoxColumn32.HeaderText = "PQ2B2"
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.DataPropertyName = "PQ2B3"
        Me.DataGridViewCheckBoxColumn33.HeaderText = "PQ2B3"
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.DataPropertyName = "PQ2B4"
        Me.DataGridViewCheckBoxColumn34.HeaderText = "PQ2B4"
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.DataPropertyName = "PQ2B5"
        Me.DataGridViewCheckBoxColumn35.HeaderText = "PQ2B5"
        Me.DataGridViewCheckBoxColumn35.Name = "DataGridViewCheckBoxColumn35"
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.DataPropertyName = "PQ2C1"
        Me.DataGridViewCheckBoxColumn36.HeaderText = "PQ2C1"
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.DataPropertyName = "PQ2C2"
        Me.DataGridViewCheckBoxColumn37.HeaderText = "PQ2C2"
        Me.DataGridViewCheckBoxColumn37.Name = "DataGridViewCheckBoxColumn37"
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.DataPropertyName = "PQ2C3"
        Me.DataGridViewCheckBoxColumn38.HeaderText = "PQ2C3"
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.DataPropertyName = "PQ2C4"
        Me.DataGridViewCheckBoxColumn39.HeaderText = "PQ2C4"
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.DataPropertyName = "PQ2C5"
        Me.DataGridViewCheckBoxColumn40.HeaderText = "PQ2C5"
        Me.DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.DataPropertyName = "PQ2D1"
        Me.DataGridViewCheckBoxColumn41.HeaderText = "PQ2D1"
        Me.DataGridViewCheckBoxColumn41.Name = "DataGridViewCheckBoxColumn41"
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.DataPropertyName = "PQ2D2"
        Me.DataGridViewCheckBoxColumn42.HeaderText = "PQ2D2"
        Me.DataGridViewCheckBoxColumn42.Name = "DataGridViewCheckBoxColumn42"
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.DataPropertyName = "PQ2D3"
        Me.DataGridViewCheckBoxColumn43.HeaderText = "PQ2D3"
        Me.DataGridViewCheckBoxColumn43.Name = "DataGridViewCheckBoxColumn43"
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.DataPropertyName = "PQ2D4"
        Me.DataGridViewCheckBoxColumn44.HeaderText = "PQ2D4"
        Me.DataGridViewCheckBoxColumn44.Name = "DataGridViewCheckBoxColumn44"
        '
        'DataGridViewCheckBoxColumn45
        '
        Me.DataGridViewCheckBoxColumn45.DataPropertyName = "PQ2D5"
        Me.DataGridViewCheckBoxColumn45.HeaderText = "PQ2D5"
        Me.DataGridViewCheckBoxColumn45.Name = "DataGridViewCheckBoxColumn45"
        '
        'DataGridViewCheckBoxColumn46
        '
        Me.DataGridViewCheckBoxColumn46.DataPropertyName = "PQ2E1"
        Me.DataGridViewCheckBoxColumn46.HeaderText = "PQ2E1"
        Me.DataGridViewCheckBoxColumn46.Name = "DataGridViewCheckBoxColumn46"
        '
        'DataGridViewCheckBoxColumn47
        '
        Me.DataGridViewCheckBoxColumn47.DataPropertyName = "PQ2E2"
        Me.DataGridViewCheckBoxColumn47.HeaderText = "PQ2E2"
        Me.DataGridViewCheckBoxColumn47.Name = "DataGridViewCheckBoxColumn47"
        '
        'DataGridViewCheckBoxColumn48
        '
        Me.DataGridViewCheckBoxColumn48.DataPropertyName = "PQ2E3"
        Me.DataGridViewCheckBoxColumn48.HeaderText = "PQ2E3"
        Me.DataGridViewCheckBoxColumn48.Name = "DataGridViewCheckBoxColumn48"
        '
        'DataGridViewCheckBoxColumn49
        '
        Me.DataGridViewCheckBoxColumn49.DataPropertyName = "PQ2E4"
        Me.DataGridViewCheckBoxColumn49.HeaderText = "PQ2E4"
        Me.DataGridViewCheckBoxColumn49.Name = "DataGridViewCheckBoxColumn49"
        '
        'DataGridViewCheckBoxColumn50
        '
        Me.DataGridViewCheckBoxColumn50.DataPropertyName = "PQ2E5"
        Me.DataGridViewCheckBoxColumn50.HeaderText = "PQ2E5"
        Me.DataGridViewCheckBoxColumn50.Name = "DataGridViewCheckBoxColumn50"
        '
        'DataGridViewCheckBoxColumn51
        '
        Me.DataGridViewCheckBoxColumn51.DataPropertyName = "TF1T"
        Me.DataGridViewCheckBoxColumn51.HeaderText = "TF1T"
        Me.DataGridViewCheckBoxColumn51.Name = "DataGridViewCheckBoxColumn51"
        '
        'DataGridViewCheckBoxColumn52
        '
        Me.DataGridViewCheckBoxColumn52.DataPropertyName = "TF1F"
        Me.DataGridViewCheckBoxColumn52.HeaderText = "TF1F"
        Me.DataGridViewCheckBoxColumn52.Name = "DataGridViewCheckBoxColumn52"
        '
        'DataGridViewCheckBoxColumn53
        '
        Me.DataGridViewCheckBoxColumn53.DataPropertyName = "TF2T"
        Me.DataGridViewCheckBoxColumn53.HeaderText = "TF2T"
        Me.DataGridViewCheckBoxColumn53.Name = "DataGridViewCheckBoxColumn53"
        '
        'DataGridViewCheckBoxColumn54
        '
        Me.DataGridViewCheckBoxColumn54.DataPropertyName = "TF2F"
        Me.DataGridViewCheckBoxColumn54.HeaderText = "TF2F"
        Me.DataGridViewCheckBoxColumn54.Name = "DataGridViewCheckBoxColumn54"
        '
        'DataGridViewCheckBoxColumn55
        '
        Me.DataGridViewCheckBoxColumn55.DataPropertyName = "TF3T"
        Me.DataGridViewCheckBoxColumn55.HeaderText = "TF3T"
        Me.DataGridViewCheckBoxColumn55.Name = "DataGridViewCheckBoxColumn55"
        '
        'DataGridViewCheckBoxColumn56
        '
        Me.DataGridViewCheckBoxColumn56.DataPropertyName = "TF3F"
        Me.DataGridViewCheckBoxColumn56.HeaderText = "TF3F"
        Me.DataGridViewCheckBoxColumn56.Name = "DataGridViewCheckBoxColumn56"
        '
        'DataGridViewCheckBoxColumn57
        '
        Me.DataGridViewCheckBoxColumn57.DataPropertyName = "TF4T"
        Me.DataGridViewCheckBoxColumn57.HeaderText = "TF4T"
        Me.DataGridViewCheckBoxColumn57.Name = "DataGridViewCheckBoxColumn57"
        '
        'DataGridViewCheckBoxColumn58
        '
        Me.DataGridViewCheckBoxColumn58.DataPropertyName = "TF4F"
        Me.DataGridViewCheckBoxColumn58.HeaderText = "TF4F"
        Me.DataGridViewCheckBoxColumn58.Name = "DataGridViewCheckBoxColumn58"
        '
        'DataGridViewCheckBoxColumn59
        '
        Me.DataGridViewCheckBoxColumn59.DataPropertyName = "TF5T"
        Me.DataGridViewCheckBoxColumn59.HeaderText = "TF5T"
        Me.DataGridViewCheckBoxColumn59.Name = "DataGridViewCheckBoxColumn59"
        '
        'DataGridViewCheckBoxColumn60
        '
        Me.DataGridViewCheckBoxColumn60.DataPropertyName = "TF5F"
        Me.DataGridViewCheckBoxColumn60.HeaderText = "TF5F"
        Me.DataGridViewCheckBoxColumn60.Name = "DataGridViewCheckBoxColumn60"
        '
        'DataGridViewCheckBoxColumn61
        '
        Me.DataGridViewCheckBoxColumn61.DataPropertyName = "MATCA1"
        Me.DataGridViewCheckBoxColumn61.HeaderText = "MATCA1"
        Me.DataGridViewCheckBoxColumn61.Name = "DataGridViewCheckBoxColumn61"
        '
        'DataGridViewCheckBoxColumn62
        '
        Me.DataGridViewCheckBoxColumn62.DataPropertyName = "MATCA2"
        Me.DataGridViewCheckBoxColumn62.HeaderText = "MATCA2"
        Me.DataGridViewCheckBoxColumn62.Name = "DataGridViewCheckBoxColumn62"
        '
        'DataGridViewCheckBoxColumn63
        '
        Me.DataGridViewCheckBoxColumn63.DataPropertyName = "MATCA3"
        Me.DataGridViewCheckBoxColumn63.HeaderText = "MATCA3"
        Me.DataGridViewCheckBoxColumn63.Name = "DataGridViewCheckBoxColumn63"
        '
        'DataGridViewCheckBoxColumn64
        '
        Me.DataGridViewCheckBoxColumn64.DataPropertyName = "MATCA4"
        Me.DataGridViewCheckBoxColumn64.HeaderText = "MATCA4"
        Me.DataGridViewCheckBoxColumn64.Name = "DataGridViewCheckBoxColumn64"
        '
        'DataGridViewCheckBoxColumn65
        '
        Me.DataGridViewCheckBoxColumn65.DataPropertyName = "MATCA5"
        Me.DataGridViewCheckBoxColumn65.HeaderText = "MATCA5"
        Me.DataGridViewCheckBoxColumn65.Name = "DataGridViewCheckBoxColumn65"
        '
        'DataGridViewCheckBoxColumn66
        '
        Me.DataGridViewCheckBoxColumn66.DataPropertyName = "MATCB1"
        Me.DataGridViewCheckBoxColumn66.HeaderText = "MATCB1"
        Me.DataGridViewCheckBoxColumn66.Name = "DataGridViewCheckBoxColumn66"
        '
        'DataGridViewCheckBoxColumn67
        '
        Me.DataGridViewCheckBoxColumn67.DataPropertyName = "MATCB2"
        Me.DataGridViewCheckBoxColumn67.HeaderText = "MATCB2"
        Me.DataGridViewCheckBoxColumn67.Name = "DataGridViewCheckBoxColumn67"
        '
        'DataGridViewCheckBoxColumn68
        '
        Me.DataGridViewCheckBoxColumn68.DataPropertyName = "MATCB3"
        Me.DataGridViewCheckBoxColumn68.HeaderText = "MATCB3"
        Me.DataGridViewCheckBoxColumn68.Name = "DataGridViewCheckBoxColumn68"
        '
        'DataGridViewCheckBoxColumn69
        '
        Me.DataGridViewCheckBoxColumn69.DataPropertyName = "MATCB4"
        Me.DataGridViewCheckBoxColumn69.HeaderText = "MATCB4"
        Me.DataGridViewCheckBoxColumn69.Name = "DataGridViewCheckBoxColumn69"
        '
        'DataGridViewCheckBoxColumn70
        '
        Me.DataGridViewCheckBoxColumn70.DataPropertyName = "MATCB5"
        Me.DataGridViewCheckBoxColumn70.HeaderText = "MATCB5"
        Me.DataGridViewCheckBoxColumn70.Name = "DataGridViewCheckBoxColumn70"
        '
        'DataGridViewCheckBoxColumn71
        '
        Me.DataGridViewCheckBoxColumn71.DataPropertyName = "MATCC1"
        Me.DataGridViewCheckBoxColumn71.HeaderText = "MATCC1"
        Me.DataGridViewCheckBoxColumn71.Name = "DataGridViewCheckBoxColumn71"
        '
        'DataGridViewCheckBoxColumn72
        '
        Me.DataGridViewCheckBoxColumn72.DataPropertyName = "MATCC2"
        Me.DataGridViewCheckBoxColumn72.HeaderText = "MATCC2"
        Me.DataGridViewCheckBoxColumn72.Name = "DataGridViewCheckBoxColumn72"
        '
        'DataGridViewCheckBoxColumn73
        '
        Me.DataGridViewCheckBoxColumn73.DataPropertyName = "MATCC3"
        Me.DataGridViewCheckBoxColumn73.HeaderText = "MATCC3"
        Me.DataGridViewCheckBoxColumn73.Name = "DataGridViewCheckBoxColumn73"
        '
        'DataGridViewCheckBoxColumn74
        '
        Me.DataGridViewCheckBoxColumn74.DataPropertyName = "MATCC4"
        Me.DataGridViewCheckBoxColumn74.HeaderText = "MATCC4"
        Me.DataGridViewCheckBoxColumn74.Name = "DataGridViewCheckBoxColumn74"
        '
        'DataGridViewCheckBoxColumn75
        '
        Me.DataGridViewCheckBoxColumn75.DataPropertyName = "MATCC5"
        Me.DataGridViewCheckBoxColumn75.HeaderText = "MATCC5"
        Me.DataGridViewCheckBoxColumn75.Name = "DataGridViewCheckBoxColumn75"
        '
        'DataGridViewCheckBoxColumn76
        '
        Me.DataGridViewCheckBoxColumn76.DataPropertyName = "MATCD1"
        Me.DataGridViewCheckBoxColumn76.HeaderText = "MATCD1"
        Me.DataGridViewCheckBoxColumn76.Name = "DataGridViewCheckBoxColumn76"
        '
        'DataGridViewCheckBoxColumn77
        '
        Me.DataGridViewCheckBoxColumn77.DataPropertyName = "MATCD2"
        Me.DataGridViewCheckBoxColumn77.HeaderText = "MATCD2"
        Me.DataGridViewCheckBoxColumn77.Name = "DataGridViewCheckBoxColumn77"
        '
        'DataGridViewCheckBoxColumn78
        '
        Me.DataGridViewCheckBoxColumn78.DataPropertyName = "MATCD3"
        Me.DataGridViewCheckBoxColumn78.HeaderText = "MATCD3"
        Me.DataGridViewCheckBoxColumn78.Name = "DataGridViewCheckBoxColumn78"
        '
        'DataGridViewCheckBoxColumn79
        '
        Me.DataGridViewCheckBoxColumn79.DataPropertyName = "MATCD4"
        Me.DataGridViewCheckBoxColumn79.HeaderText = "MATCD4"
        Me.DataGridViewCheckBoxColumn79.Name = "DataGridViewCheckBoxColumn79"
        '
        'DataGridViewCheckBoxColumn80
        '
        Me.DataGridViewCheckBoxColumn80.DataPropertyName = "MATCD5"
        Me.DataGridViewCheckBoxColumn80.HeaderText = "MATCD5"
        Me.DataGridViewCheckBoxColumn80.Name = "DataGridViewCheckBoxColumn80"
        '
        'DataGridViewCheckBoxColumn81
        '
        Me.DataGridViewCheckBoxColumn81.DataPropertyName = "MATCE1"
        Me.DataGridViewCheckBoxColumn81.HeaderText = "MATCE1"
        Me.DataGridViewCheckBoxColumn81.Name = "DataGridViewCheckBoxColumn81"
        '
        'DataGridViewCheckBoxColumn82
        '
        Me.DataGridViewCheckBoxColumn82.DataPropertyName = "MATCE2"
        Me.DataGridViewCheckBoxColumn82.HeaderText = "MATCE2"
        Me.DataGridViewCheckBoxColumn82.Name = "DataGridViewCheckBoxColumn82"
        '
        'DataGridViewCheckBoxColumn83
        '
        Me.DataGridViewCheckBoxColumn83.DataPropertyName = "MATCE3"
        Me.DataGridViewCheckBoxColumn83.HeaderText = "MATCE3"
        Me.DataGridViewCheckBoxColumn83.Name = "DataGridViewCheckBoxColumn83"
        '
        'DataGridViewCheckBoxColumn84
        '
        Me.DataGridViewCheckBoxColumn84.DataPropertyName = "MATCE4"
        Me.DataGridViewCheckBoxColumn84.HeaderText = "MATCE4"
        Me.DataGridViewCheckBoxColumn84.Name = "DataGridViewCheckBoxColumn84"
        '
        'DataGridViewCheckBoxColumn85
        '
        Me.DataGridViewCheckBoxColumn85.DataPropertyName = "MATCE5"
        Me.DataGridViewCheckBoxColumn85.HeaderText = "MATCE5"
        Me.DataGridViewCheckBoxColumn85.Name = "DataGridViewCheckBoxColumn85"
        '
        'DataGridViewCheckBoxColumn86
        '
        Me.DataGridViewCheckBoxColumn86.DataPropertyName = "MC1A"
        Me.DataGridViewCheckBoxColumn86.HeaderText = "MC1A"
        Me.DataGridViewCheckBoxColumn86.Name = "DataGridViewCheckBoxColumn86"
        '
        'DataGridViewCheckBoxColumn87
        '
        Me.DataGridViewCheckBoxColumn87.DataPropertyName = "MC1B"
        Me.DataGridViewCheckBoxColumn87.HeaderText = "MC1B"
        Me.DataGridViewCheckBoxColumn87.Name = "DataGridViewCheckBoxColumn87"
        '
        'DataGridViewCheckBoxColumn88
        '
        Me.DataGridViewCheckBoxColumn88.DataPropertyName = "MC1C"
        Me.DataGridViewCheckBoxColumn88.HeaderText = "MC1C"
        Me.DataGridViewCheckBoxColumn88.Name = "DataGridViewCheckBoxColumn88"
        '
        'DataGridViewCheckBoxColumn89
        '
        Me.DataGridViewCheckBoxColumn89.DataPropertyName = "MC1D"
        Me.DataGridViewCheckBoxColumn89.HeaderText = "MC1D"
        Me.DataGridViewCheckBoxColumn89.Name = "DataGridViewCheckBoxColumn89"
        '
        'DataGridViewCheckBoxColumn90
        '
        Me.DataGridViewCheckBoxColumn90.DataPropertyName = "MC1E"
        Me.DataGridViewCheckBoxColumn90.HeaderText = "MC1E"
        Me.DataGridViewCheckBoxColumn90.Name = "DataGridViewCheckBoxColumn90"
        '
        'DataGridViewCheckBoxColumn91
        '
        Me.DataGridViewCheckBoxColumn91.DataPropertyName = "MC2A"
        Me.DataGridViewCheckBoxColumn91.HeaderText = "MC2A"
        Me.DataGridViewCheckBoxColumn91.Name = "DataGridViewCheckBoxColumn91"
        '
        'DataGridViewCheckBoxColumn92
        '
        Me.DataGridViewCheckBoxColumn92.DataPropertyName = "MC2B"
        Me.DataGridViewCheckBoxColumn92.HeaderText = "MC2B"
        Me.DataGridViewCheckBoxColumn92.Name = "DataGridViewCheckBoxColumn92"
        '
        'DataGridViewCheckBoxColumn93
        '
        Me.DataGridViewCheckBoxColumn93.DataPropertyName = "MC2C"
        Me.DataGridViewCheckBoxColumn93.HeaderText = "MC2C"
        Me.DataGridViewCheckBoxColumn93.Name = "DataGridViewCheckBoxColumn93"
        '
        'DataGridViewCheckBoxColumn94
        '
        Me.DataGridViewCheckBoxColumn94.DataPropertyName = "MC2D"
        Me.DataGridViewCheckBoxColumn94.HeaderText = "MC2D"
        Me.DataGridViewCheckBoxColumn94.Name = "DataGridViewCheckBoxColumn94"
        '
        'DataGridViewCheckBoxColumn95
        '
        Me.DataGridViewCheckBoxColumn95.DataPropertyName = "MC2E"
        Me.DataGridViewCheckBoxColumn95.HeaderText = "MC2E"
        Me.DataGridViewCheckBoxColumn95.Name = "DataGridViewCheckBoxColumn95"
        '
        'DataGridViewCheckBoxColumn96
        '
        Me.DataGridViewCheckBoxColumn96.DataPropertyName = "MC3A"
        Me.DataGridViewCheckBoxColumn96.HeaderText = "MC3A"
        Me.DataGridViewCheckBoxColumn96.Name = "DataGridViewCheckBoxColumn96"
        '
        'DataGridViewCheckBoxColumn97
        '
        Me.DataGridViewCheckBoxColumn97.DataPropertyName = "MC3B"
        Me.DataGridViewCheckBoxColumn97.HeaderText = "MC3B"
        Me.DataGridViewCheckBoxColumn97.Name = "DataGridViewCheckBoxColumn97"
        '
        'DataGridViewCheckBoxColumn98
        '
        Me.DataGridViewCheckBoxColumn98.DataPropertyName = "MC3C"
        Me.DataGridViewCheckBoxColumn98.HeaderText = "MC3C"
        Me.DataGridViewCheckBoxColumn98.Name = "DataGridViewCheckBoxColumn98"
        '
        'DataGridViewCheckBoxColumn99
        '
        Me.DataGridViewCheckBoxColumn99.DataPropertyName = "MC3D"
        Me.DataGridViewCheckBoxColumn99.HeaderText = "MC3D"
        Me.DataGridViewCheckBoxColumn99.Name = "DataGridViewCheckBoxColumn99"
        '
        'DataGridViewCheckBoxColumn100
        '
        Me.DataGridViewCheckBoxColumn100.DataPropertyName = "MC3E"
        Me.DataGridViewCheckBoxColumn100.HeaderText = "MC3E"
        Me.DataGridViewCheckBoxColumn100.Name = "DataGridViewCheckBoxColumn100"
        '
        'DataGridViewCheckBoxColumn101
        '
        Me.DataGridViewCheckBoxColumn101.DataPropertyName = "MC4A"
        Me.DataGridViewCheckBoxColumn101.HeaderText = "MC4A"
        Me.DataGridViewCheckBoxColumn101.Name = "DataGridViewCheckBoxColumn101"
        '
        'DataGridViewCheckBoxColumn102
        '
        Me.DataGridViewCheckBoxColumn102.DataPropertyName = "MC4B"
        Me.DataGridViewCheckBoxColumn102.HeaderText = "MC4B"
        Me.DataGridViewCheckBoxColumn102.Name = "DataGridViewCheckBoxColumn102"
        '
        'DataGridViewCheckBoxColumn103
        '
        Me.DataGridViewCheckBoxColumn103.DataPropertyName = "MC4C"
        Me.DataGridViewCheckBoxColumn103.HeaderText = "MC4C"
        Me.DataGridViewCheckBoxColumn103.Name = "DataGridViewCheckBoxColumn103"
        '
        'DataGridViewCheckBoxColumn104
        '
        Me.DataGridViewCheckBoxColumn104.DataPropertyName = "MC4D"
        Me.DataGridViewCheckBoxColumn104.HeaderText = "MC4D"
        Me.DataGridViewCheckBoxColumn104.Name = "DataGridViewCheckBoxColumn104"
        '
        'DataGridViewCheckBoxColumn105
        '
        Me.DataGridViewCheckBoxColumn105.DataPropertyName = "MC4E"
        Me.DataGridViewCheckBoxColumn105.HeaderText = "MC4E"
        Me.DataGridViewCheckBoxColumn105.Name = "DataGridViewCheckBoxColumn105"
        '
        'DataGridViewCheckBoxColumn106
        '
        Me.DataGridViewCheckBoxColumn106.DataPropertyName = "MC5A"
        Me.DataGridViewCheckBoxColumn106.HeaderText = "MC5A"
        Me.DataGridViewCheckBoxColumn106.Name = "DataGridViewCheckBoxColumn106"
        '
        'DataGridViewCheckBoxColumn107
        '
        Me.DataGridViewCheckBoxColumn107.DataPropertyName = "MC5B"
        Me.DataGridViewCheckBoxColumn107.HeaderText = "MC5B"
        Me.DataGridViewCheckBoxColumn107.Name = "DataGridViewCheckBoxColumn107"
        '
        'DataGridViewCheckBoxColumn108
        '
        Me.DataGridViewCheckBoxColumn108.DataPropertyName = "MC5C"
        Me.DataGridViewCheckBoxColumn108.HeaderText = "MC5C"
        Me.DataGridViewCheckBoxColumn108.Name = "DataGridViewCheckBoxColumn108"
        '
        'DataGridViewCheckBoxColumn109
        '
        Me.DataGridViewCheckBoxColumn109.DataPropertyName = "MC5D"
        Me.DataGridViewCheckBoxColumn109.HeaderText = "MC5D"
        Me.DataGridViewCheckBoxColumn109.Name = "DataGridViewCheckBoxColumn109"
        '
        'DataGridViewCheckBoxColumn110
        '
        Me.DataGridViewCheckBoxColumn110.DataPropertyName = "MC5E"
        Me.DataGridViewCheckBoxColumn110.HeaderText = "MC5E"
        Me.DataGridViewCheckBoxColumn110.Name = "DataGridViewCheckBoxColumn110"
        '
        'DataGridViewCheckBoxColumn111
        '
        Me.DataGridViewCheckBoxColumn111.DataPropertyName = "FW1A"
        Me.DataGridViewCheckBoxColumn111.HeaderText = "FW1A"
        Me.DataGridViewCheckBoxColumn111.Name = "DataGridViewCheckBoxColumn111"
        '
        'DataGridViewCheckBoxColumn112
        '
        Me.DataGridViewCheckBoxColumn112.DataPropertyName = "FW1B"
        Me.DataGridViewCheckBoxColumn112.HeaderText = "FW1B"
        Me.DataGridViewCheckBoxColumn112.Name = "DataGridViewCheckBoxColumn112"
        '
        'DataGridViewCheckBoxColumn113
        '
        Me.DataGridViewCheckBoxColumn113.DataPropertyName = "FW1C"
        Me.DataGridViewCheckBoxColumn113.HeaderText = "FW1C"
        Me.DataGridViewCheckBoxColumn113.Name = "DataGridViewCheckBoxColumn113"
        '
        'DataGridViewCheckBoxColumn114
        '
        Me.DataGridViewCheckBoxColumn114.DataPropertyName = "FW1D"
        Me.DataGridViewCheckBoxColumn114.HeaderText = "FW1D"
        Me.DataGridViewCheckBoxColumn114.Name = "DataGridViewCheckBoxColumn114"
        '
        'DataGridViewCheckBoxColumn115
        '
        Me.DataGridViewCheckBoxColumn115.DataPropertyName = "FW1E"
        Me.DataGridViewCheckBoxColumn115.HeaderText = "FW1E"
        Me.DataGridViewCheckBoxColumn115.Name = "DataGridViewCheckBoxColumn115"
        '
        'DataGridViewCheckBoxColumn116
        '
        Me.DataGridViewCheckBoxColumn116.DataPropertyName = "FW2A"
        Me.DataGridViewCheckBoxColumn116.HeaderText = "FW2A"
        Me.DataGridViewCheckBoxColumn116.Name = "DataGridViewCheckBoxColumn116"
        '
        'DataGridViewCheckBoxColumn117
        '
        Me.DataGridViewCheckBoxColumn117.DataPropertyName = "FW2B"
        Me.DataGridViewCheckBoxColumn117.HeaderText = "FW2B"
        Me.DataGridViewCheckBoxColumn117.Name = "DataGridViewCheckBoxColumn117"
        '
        'DataGridViewCheckBoxColumn118
        '
        Me.DataGridViewCheckBoxColumn118.DataPropertyName = "FW2C"
        Me.DataGridViewCheckBoxColumn118.HeaderText = "FW2C"
        Me.DataGridViewCheckBoxColumn118.Name = "DataGridViewCheckBoxColumn118"
        '
        'DataGridViewCheckBoxColumn119
        '
        Me.DataGridViewCheckBoxColumn119.DataPropertyName = "FW2D"
        Me.DataGridViewCheckBoxColumn119.HeaderText = "FW2D"
        Me.DataGridViewCheckBoxColumn119.Name = "DataGridViewCheckBoxColumn119"
        '
        'DataGridViewCheckBoxColumn120
        '
        Me.DataGridViewCheckBoxColumn120.DataPropertyName = "FW2E"
        Me.DataGridViewCheckBoxColumn120.HeaderText = "FW2E"
        Me.DataGridViewCheckBoxColumn120.Name = "DataGridViewCheckBoxColumn120"
        '
        'DataGridViewCheckBoxColumn121
        '
        Me.DataGridViewCheckBoxColumn121.DataPropertyName = "FW3A"
        Me.DataGridViewCheckBoxColumn121.HeaderText = "FW3A"
        Me.DataGridViewCheckBoxColumn121.Name = "DataGridViewCheckBoxColumn121"
        '
        'DataGridViewCheckBoxColumn122
        '
        Me.DataGridViewCheckBoxColumn122.DataPropertyName = "FW3B"
        Me.DataGridViewCheckBoxColumn122.HeaderText = "FW3B"
        Me.DataGridViewCheckBoxColumn122.Name = "DataGridViewCheckBoxColumn122"
        '
        'DataGridViewCheckBoxColumn123
        '
        Me.DataGridViewCheckBoxColumn123.DataPropertyName = "FW3C"
        Me.DataGridViewCheckBoxColumn123.HeaderText = "FW3C"
        Me.DataGridViewCheckBoxColumn123.Name = "DataGridViewCheckBoxColumn123"
        '
        'DataGridViewCheckBoxColumn124
        '
        Me.DataGridViewCheckBoxColumn124.DataPropertyName = "FW3D"
        Me.DataGridViewCheckBoxColumn124.HeaderText = "FW3D"
        Me.DataGridViewCheckBoxColumn124.Name = "DataGridViewCheckBoxColumn124"
        '
        'DataGridViewCheckBoxColumn125
        '
        Me.DataGridViewCheckBoxColumn125.DataPropertyName = "FW3E"
        Me.DataGridViewCheckBoxColumn125.HeaderText = "FW3E"
        Me.DataGridViewCheckBoxColumn125.Name = "DataGridViewCheckBoxColumn125"
        '
        'DataGridViewCheckBoxColumn126
        '
        Me.DataGridViewCheckBoxColumn126.DataPropertyName = "FW4A"
        Me.DataGridViewCheckBoxColumn126.HeaderText = "FW4A"
        Me.DataGridViewCheckBoxColumn126.Name = "DataGridViewCheckBoxColumn126"
        '
        'DataGridViewCheckBoxColumn127
        '
        Me.DataGridViewCheckBoxColumn127.DataPropertyName = "FW4B"
        Me.DataGridViewCheckBoxColumn127.HeaderText = "FW4B"
        Me.DataGridViewCheckBoxColumn127.Name = "DataGridViewCheckBoxColumn127"
        '
        'DataGridViewCheckBoxColumn128
        '
        Me.DataGridViewCheckBoxColumn128.DataPropertyName = "FW4C"
        Me.DataGridViewCheckBoxColumn128.HeaderText = "FW4C"
        Me.DataGridViewCheckBoxColumn128.Name = "DataGridViewCheckBoxColumn128"
        '
        'DataGridViewCheckBoxColumn129
        '
        Me.DataGridViewCheckBoxColumn129.DataPropertyName = "FW4D"
        Me.DataGridViewCheckBoxColumn129.HeaderText = "FW4D"
        Me.DataGridViewCheckBoxColumn129.Name = "DataGridViewCheckBoxColumn129"
        '
        'DataGridViewCheckBoxColumn130
        '
        Me.DataGridViewCheckBoxColumn130.DataPropertyName = "FW4E"
        Me.DataGridViewCheckBoxColumn130.HeaderText = "FW4E"
        Me.DataGridViewCheckBoxColumn130.Name = "DataGridViewCheckBoxColumn130"
        '
        'DataGridViewCheckBoxColumn131
        '
        Me.DataGridViewCheckBoxColumn131.DataPropertyName = "FW5A"
        Me.DataGridViewCheckBoxColumn131.HeaderText = "FW5A"
        Me.DataGridViewCheckBoxColumn131.Name = "DataGridViewCheckBoxColumn131"
        '
        'DataGridViewCheckBoxColumn132
        '
        Me.DataGridViewCheckBoxColumn132.DataPropertyName = "FW5B"
        Me.DataGridViewCheckBoxColumn132.HeaderText = "FW5B"
        Me.DataGridViewCheckBoxColumn132.Name = "DataGridViewCheckBoxColumn132"
        '
        'DataGridViewCheckBoxColumn133
        '
        Me.DataGridViewCheckBoxColumn133.DataPropertyName = "FW5C"
        Me.DataGridViewCheckBoxColumn133.HeaderText = "FW5C"
        Me.DataGridViewCheckBoxColumn133.Name = "DataGridViewCheckBoxColumn133"
        '
        'DataGridViewCheckBoxColumn134
        '
        Me.DataGridViewCheckBoxColumn134.DataPropertyName = "FW5D"
        Me.DataGridViewCheckBoxColumn134.HeaderText = "FW5D"
        Me.DataGridViewCheckBoxColumn134.Name = "DataGridViewCheckBoxColumn134"
        '
        'DataGridViewCheckBoxColumn135
        '
        Me.DataGridViewCheckBoxColumn135.DataPropertyName = "FW5E"
        Me.DataGridViewCheckBoxColumn135.HeaderText = "FW5E"
        Me.DataGridViewCheckBoxColumn135.Name = "DataGridViewCheckBoxColumn135"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(102, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(224, 41)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Go Back"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Form30
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Crimson
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Right_Scanning_AnswersDataGridView)
        Me.Controls.Add(Me.Right_Scanning_AnswersBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form30"
        Me.Text = "RIGHT ANSWERS DATA TABLE"
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Right_Scanning_AnswersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Right_Scanning_AnswersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Right_Scanning_AnswersBindingNavigator.ResumeLayout(False)
        Me.Right_Scanning_AnswersBindingNavigator.PerformLayout()
        CType(Me.Right_Scanning_AnswersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Right_Scanning_AnswersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn26 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn27 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn28 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn29 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn30 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn31 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn32 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn33 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn34 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn35 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn36 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn37 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn38 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn39 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn40 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn41 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn42 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn43 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn44 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn45 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn46 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn47 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn48 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn49 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn50 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn51 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn52 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn53 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn54 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn55 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn56 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn57 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn58 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn59 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn60 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn61 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn62 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn63 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn64 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn65 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn66 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn67 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn68 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn69 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn70 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn71 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn72 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn73 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn74 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn75 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn76 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn77 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn78 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn79 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn80 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn81 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn82 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn83 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn84 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn85 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn86 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn87 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn88 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn89 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn90 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn91 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn92 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn93 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn94 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn95 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn96 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn97 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn98 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn99 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn100 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn101 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn102 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn103 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn104 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn105 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn106 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn107 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn108 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn109 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn110 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn111 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn112 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn113 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn114 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn115 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn116 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn117 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn118 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn119 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn120 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn121 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn122 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn123 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn124 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn125 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn126 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn127 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn128 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn129 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn130 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn131 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn132 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn133 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn134 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn135 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
