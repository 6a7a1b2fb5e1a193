<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form29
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form29))
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ΕνότηταDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ΟμάδαDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ερώτηση1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Απάντηση1αDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος1αDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση1βDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος1βDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση1γDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος1γDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση1δDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος1δDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ερώτηση2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Απάντηση2αDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος2αDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση2βDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος2βDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση2γDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος2γDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση2δDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος2δDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ερώτηση3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Απάντηση3αDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος3αDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση3βDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος3βDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση3γDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος3γDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση3δDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος3δDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ερώτηση4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Απάντηση4αDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος4αDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση4βDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος4βDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση4γDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος4γDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση4δDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος4δDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση4εDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος4εDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ερώτηση5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Απάντηση5αDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος5αDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση5βDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος5βDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση5γDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος5γDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση5δDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος5δDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση5εDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος5εDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση1εDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος1εDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση2εDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος2εDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Απάντηση3εDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Έλεγχος3εDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_επιλογής_του_σωστούBindingSource
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.DataMember = "Ασκήσεις επιλογής του σωστού"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_επιλογής_του_σωστούTableAdapter
        '
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Right_Scanning_AnswersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_επιλογής_του_σωστούBindingNavigator
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.BindingSource = Me.Ασκήσεις_επιλογής_του_σωστούBindingSource
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem})
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Name = "Ασκήσεις_επιλογής_του_σωστούBindingNavigator"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Size = New System.Drawing.Size(1350, 25)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.TabIndex = 0
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Text = "BindingNavigator1"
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
        'Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Name = "Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(1006, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 88
        Me.Button2.Text = "Export Table to Excel"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(124, 50)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 89
        Me.Button1.Text = "Go Back"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn
        '
        Me.ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn.DataPropertyName = "Κωδικός  ερώτησης"
        Me.ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn.HeaderText = "Κωδικός  ερώτησης"
        Me.ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn.Name = "ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn"
        Me.ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ΕνότηταDataGridViewTextBoxColumn
        '
        Me.ΕνότηταDataGridViewTextBoxColumn.DataPropertyName = "Ενότητα"
        Me.ΕνότηταDataGridViewTextBoxColumn.HeaderText = "Ενότητα"
        Me.ΕνότηταDataGridViewTextBoxColumn.Name = "ΕνότηταDataGridViewTextBoxColumn"
        '
        'ΟμάδαDataGridViewTextBoxColumn
        '
        Me.ΟμάδαDataGridViewTextBoxColumn.DataPropertyName = "Ομάδα"
        Me.ΟμάδαDataGridViewTextBoxColumn.HeaderText = "Ομάδα"
        Me.ΟμάδαDataGridViewTextBoxColumn.Name = "ΟμάδαDataGridViewTextBoxColumn"
        '
        'Ερώτηση1DataGridViewTextBoxColumn
        '
        Me.Ερώτηση1DataGridViewTextBoxColumn.DataPropertyName = "Ερώτηση 1"
        Me.Ερώτηση1DataGridViewTextBoxColumn.HeaderText = "Ερώτηση 1"
        Me.Ερώτηση1DataGridViewTextBoxColumn.Name = "Ερώτηση1DataGridViewTextBoxColumn"
        '
        'Απάντηση1αDataGridViewTextBoxColumn
        '
        Me.Απάντηση1αDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 1α"
        Me.Απάντηση1αDataGridViewTextBoxColumn.HeaderText = "Απάντηση 1α"
        Me.Απάντηση1αDataGridViewTextBoxColumn.Name = "Απάντηση1αDataGridViewTextBoxColumn"
        '
        'Έλεγχος1αDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος1αDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 1α"
        Me.Έλεγχος1αDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 1α"
        Me.Έλεγχος1αDataGridViewCheckBoxColumn.Name = "Έλεγχος1αDataGridViewCheckBoxColumn"
        '
        'Απάντηση1βDataGridViewTextBoxColumn
        '
        Me.Απάντηση1βDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 1β"
        Me.Απάντηση1βDataGridViewTextBoxColumn.HeaderText = "Απάντηση 1β"
        Me.Απάντηση1βDataGridViewTextBoxColumn.Name = "Απάντηση1βDataGridViewTextBoxColumn"
        '
        'Έλεγχος1βDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος1βDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 1β"
        Me.Έλεγχος1βDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 1β"
        Me.Έλεγχος1βDataGridViewCheckBoxColumn.Name = "Έλεγχος1βDataGridViewCheckBoxColumn"
        '
        'Απάντηση1γDataGridViewTextBoxColumn
        '
        Me.Απάντηση1γDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 1γ"
        Me.Απάντηση1γDataGridViewTextBoxColumn.HeaderText = "Απάντηση 1γ"
        Me.Απάντηση1γDataGridViewTextBoxColumn.Name = "Απάντηση1γDataGridViewTextBoxColumn"
        '
        'Έλεγχος1γDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος1γDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 1γ"
        Me.Έλεγχος1γDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 1γ"
        Me.Έλεγχος1γDataGridViewCheckBoxColumn.Name = "Έλεγχος1γDataGridViewCheckBoxColumn"
        '
        'Απάντηση1δDataGridViewTextBoxColumn
        '
        Me.Απάντηση1δDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 1δ"
        Me.Απάντηση1δDataGridViewTextBoxColumn.HeaderText = "Απάντηση 1δ"
        Me.Απάντηση1δDataGridViewTextBoxColumn.Name = "Απάντηση1δDataGridViewTextBoxColumn"
        '
        'Έλεγχος1δDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος1δDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 1δ"
        Me.Έλεγχος1δDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 1δ"
        Me.Έλεγχος1δDataGridViewCheckBoxColumn.Name = "Έλεγχος1δDataGridViewCheckBoxColumn"
        '
        'Ερώτηση2DataGridViewTextBoxColumn
        '
        Me.Ερώτηση2DataGridViewTextBoxColumn.DataPropertyName = "Ερώτηση 2"
        Me.Ερώτηση2DataGridViewTextBoxColumn.HeaderText = "Ερώτηση 2"
        Me.Ερώτηση2DataGridViewTextBoxColumn.Name = "Ερώτηση2DataGridViewTextBoxColumn"
        '
        'Απάντηση2αDataGridViewTextBoxColumn
        '
        Me.Απάντηση2αDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 2α"
        Me.Απάντηση2αDataGridViewTextBoxColumn.HeaderText = "Απάντηση 2α"
        Me.Απάντηση2αDataGridViewTextBoxColumn.Name = "Απάντηση2αDataGridViewTextBoxColumn"
        '
        'Έλεγχος2αDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος2αDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 2α"
        Me.Έλεγχος2αDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 2α"
        Me.Έλεγχος2αDataGridViewCheckBoxColumn.Name = "Έλεγχος2αDataGridViewCheckBoxColumn"
        '
        'Απάντηση2βDataGridViewTextBoxColumn
        '
        Me.Απάντηση2βDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 2β"
        Me.Απάντηση2βDataGridViewTextBoxColumn.HeaderText = "Απάντηση 2β"
        Me.Απάντηση2βDataGridViewTextBoxColumn.Name = "Απάντηση2βDataGridViewTextBoxColumn"
        '
        'Έλεγχος2βDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος2βDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 2β"
        Me.Έλεγχος2βDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 2β"
        Me.Έλεγχος2βDataGridViewCheckBoxColumn.Name = "Έλεγχος2βDataGridViewCheckBoxColumn"
        '
        'Απάντηση2γDataGridViewTextBoxColumn
        '
        Me.Απάντηση2γDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 2γ"
        Me.Απάντηση2γDataGridViewTextBoxColumn.HeaderText = "Απάντηση 2γ"
        Me.Απάντηση2γDataGridViewTextBoxColumn.Name = "Απάντηση2γDataGridViewTextBoxColumn"
        '
        'Έλεγχος2γDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος2γDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 2γ"
        Me.Έλεγχος2γDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 2γ"
        Me.Έλεγχος2γDataGridViewCheckBoxColumn.Name = "Έλεγχος2γDataGridViewCheckBoxColumn"
        '
        'Απάντηση2δDataGridViewTextBoxColumn
        '
        Me.Απάντηση2δDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 2δ"
        Me.Απάντηση2δDataGridViewTextBoxColumn.HeaderText = "Απάντηση 2δ"
        Me.Απάντηση2δDataGridViewTextBoxColumn.Name = "Απάντηση2δDataGridViewTextBoxColumn"
        '
        'Έλεγχος2δDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος2δDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 2δ"
        Me.Έλεγχος2δDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 2δ"
        Me.Έλεγχος2δDataGridViewCheckBoxColumn.Name = "Έλεγχος2δDataGridViewCheckBoxColumn"
        '
        'Ερώτηση3DataGridViewTextBoxColumn
        '
        Me.Ερώτηση3DataGridViewTextBoxColumn.DataPropertyName = "Ερώτηση 3"
        Me.Ερώτηση3DataGridViewTextBoxColumn.HeaderText = "Ερώτηση 3"
        Me.Ερώτηση3DataGridViewTextBoxColumn.Name = "Ερώτηση3DataGridViewTextBoxColumn"
        '
        'Απάντηση3αDataGridViewTextBoxColumn
        '
        Me.Απάντηση3αDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 3α"
        Me.Απάντηση3αDataGridViewTextBoxColumn.HeaderText = "Απάντηση 3α"
        Me.Απάντηση3αDataGridViewTextBoxColumn.Name = "Απάντηση3αDataGridViewTextBoxColumn"
        '
        'Έλεγχος3αDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος3αDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 3α"
        Me.Έλεγχος3αDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 3α"
        Me.Έλεγχος3αDataGridViewCheckBoxColumn.Name = "Έλεγχος3αDataGridViewCheckBoxColumn"
        '
        'Απάντηση3βDataGridViewTextBoxColumn
        '
        Me.Απάντηση3βDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 3β"
        Me.Απάντηση3βDataGridViewTextBoxColumn.HeaderText = "Απάντηση 3β"
        Me.Απάντηση3βDataGridViewTextBoxColumn.Name = "Απάντηση3βDataGridViewTextBoxColumn"
        '
        'Έλεγχος3βDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος3βDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 3β"
        Me.Έλεγχος3βDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 3β"
        Me.Έλεγχος3βDataGridViewCheckBoxColumn.Name = "Έλεγχος3βDataGridViewCheckBoxColumn"
        '
        'Απάντηση3γDataGridViewTextBoxColumn
        '
        Me.Απάντηση3γDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 3γ"
        Me.Απάντηση3γDataGridViewTextBoxColumn.HeaderText = "Απάντηση 3γ"
        Me.Απάντηση3γDataGridViewTextBoxColumn.Name = "Απάντηση3γDataGridViewTextBoxColumn"
        '
        'Έλεγχος3γDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος3γDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 3γ"
        Me.Έλεγχος3γDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 3γ"
        Me.Έλεγχος3γDataGridViewCheckBoxColumn.Name = "Έλεγχος3γDataGridViewCheckBoxColumn"
        '
        'Απάντηση3δDataGridViewTextBoxColumn
        '
        Me.Απάντηση3δDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 3δ"
        Me.Απάντηση3δDataGridViewTextBoxColumn.HeaderText = "Απάντηση 3δ"
        Me.Απάντηση3δDataGridViewTextBoxColumn.Name = "Απάντηση3δDataGridViewTextBoxColumn"
        '
        'Έλεγχος3δDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος3δDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 3δ"
        Me.Έλεγχος3δDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 3δ"
        Me.Έλεγχος3δDataGridViewCheckBoxColumn.Name = "Έλεγχος3δDataGridViewCheckBoxColumn"
        '
        'Ερώτηση4DataGridViewTextBoxColumn
        '
        Me.Ερώτηση4DataGridViewTextBoxColumn.DataPropertyName = "Ερώτηση 4"
        Me.Ερώτηση4DataGridViewTextBoxColumn.HeaderText = "Ερώτηση 4"
        Me.Ερώτηση4DataGridViewTextBoxColumn.Name = "Ερώτηση4DataGridViewTextBoxColumn"
        '
        'Απάντηση4αDataGridViewTextBoxColumn
        '
        Me.Απάντηση4αDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 4α"
        Me.Απάντηση4αDataGridViewTextBoxColumn.HeaderText = "Απάντηση 4α"
        Me.Απάντηση4αDataGridViewTextBoxColumn.Name = "Απάντηση4αDataGridViewTextBoxColumn"
        '
        'Έλεγχος4αDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος4αDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 4α"
        Me.Έλεγχος4αDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 4α"
        Me.Έλεγχος4αDataGridViewCheckBoxColumn.Name = "Έλεγχος4αDataGridViewCheckBoxColumn"
        '
        'Απάντηση4βDataGridViewTextBoxColumn
        '
        Me.Απάντηση4βDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 4β"
        Me.Απάντηση4βDataGridViewTextBoxColumn.HeaderText = "Απάντηση 4β"
        Me.Απάντηση4βDataGridViewTextBoxColumn.Name = "Απάντηση4βDataGridViewTextBoxColumn"
        '
        'Έλεγχος4βDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος4βDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 4β"
        Me.Έλεγχος4βDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 4β"
        Me.Έλεγχος4βDataGridViewCheckBoxColumn.Name = "Έλεγχος4βDataGridViewCheckBoxColumn"
        '
        'Απάντηση4γDataGridViewTextBoxColumn
        '
        Me.Απάντηση4γDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 4γ"
        Me.Απάντηση4γDataGridViewTextBoxColumn.HeaderText = "Απάντηση 4γ"
        Me.Απάντηση4γDataGridViewTextBoxColumn.Name = "Απάντηση4γDataGridViewTextBoxColumn"
        '
        'Έλεγχος4γDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος4γDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 4γ"
        Me.Έλεγχος4γDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 4γ"
        Me.Έλεγχος4γDataGridViewCheckBoxColumn.Name = "Έλεγχος4γDataGridViewCheckBoxColumn"
        '
        'Απάντηση4δDataGridViewTextBoxColumn
        '
        Me.Απάντηση4δDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 4δ"
        Me.Απάντηση4δDataGridViewTextBoxColumn.HeaderText = "Απάντηση 4δ"
        Me.Απάντηση4δDataGridViewTextBoxColumn.Name = "Απάντηση4δDataGridViewTextBoxColumn"
        '
        'Έλεγχος4δDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος4δDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 4δ"
        Me.Έλεγχος4δDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 4δ"
        Me.Έλεγχος4δDataGridViewCheckBoxColumn.Name = "Έλεγχος4δDataGridViewCheckBoxColumn"
        '
        'Απάντηση4εDataGridViewTextBoxColumn
        '
        Me.Απάντηση4εDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 4ε"
        Me.Απάντηση4εDataGridViewTextBoxColumn.HeaderText = "Απάντηση 4ε"
        Me.Απάντηση4εDataGridViewTextBoxColumn.Name = "Απάντηση4εDataGridViewTextBoxColumn"
        '
        'Έλεγχος4εDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος4εDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 4ε"
        Me.Έλεγχος4εDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 4ε"
        Me.Έλεγχος4εDataGridViewCheckBoxColumn.Name = "Έλεγχος4εDataGridViewCheckBoxColumn"
        '
        'Ερώτηση5DataGridViewTextBoxColumn
        '
        Me.Ερώτηση5DataGridViewTextBoxColumn.DataPropertyName = "Ερώτηση 5"
        Me.Ερώτηση5DataGridViewTextBoxColumn.HeaderText = "Ερώτηση 5"
        Me.Ερώτηση5DataGridViewTextBoxColumn.Name = "Ερώτηση5DataGridViewTextBoxColumn"
        '
        'Απάντηση5αDataGridViewTextBoxColumn
        '
        Me.Απάντηση5αDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 5α"
        Me.Απάντηση5αDataGridViewTextBoxColumn.HeaderText = "Απάντηση 5α"
        Me.Απάντηση5αDataGridViewTextBoxColumn.Name = "Απάντηση5αDataGridViewTextBoxColumn"
        '
        'Έλεγχος5αDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος5αDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 5α"
        Me.Έλεγχος5αDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 5α"
        Me.Έλεγχος5αDataGridViewCheckBoxColumn.Name = "Έλεγχος5αDataGridViewCheckBoxColumn"
        '
        'Απάντηση5βDataGridViewTextBoxColumn
        '
        Me.Απάντηση5βDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 5β"
        Me.Απάντηση5βDataGridViewTextBoxColumn.HeaderText = "Απάντηση 5β"
        Me.Απάντηση5βDataGridViewTextBoxColumn.Name = "Απάντηση5βDataGridViewTextBoxColumn"
        '
        'Έλεγχος5βDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος5βDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 5β "
        Me.Έλεγχος5βDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 5β "
        Me.Έλεγχος5βDataGridViewCheckBoxColumn.Name = "Έλεγχος5βDataGridViewCheckBoxColumn"
        '
        'Απάντηση5γDataGridViewTextBoxColumn
        '
        Me.Απάντηση5γDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 5γ"
        Me.Απάντηση5γDataGridViewTextBoxColumn.HeaderText = "Απάντηση 5γ"
        Me.Απάντηση5γDataGridViewTextBoxColumn.Name = "Απάντηση5γDataGridViewTextBoxColumn"
        '
        'Έλεγχος5γDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος5γDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 5γ"
        Me.Έλεγχος5γDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 5γ"
        Me.Έλεγχος5γDataGridViewCheckBoxColumn.Name = "Έλεγχος5γDataGridViewCheckBoxColumn"
        '
        'Απάντηση5δDataGridViewTextBoxColumn
        '
        Me.Απάντηση5δDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 5δ"
        Me.Απάντηση5δDataGridViewTextBoxColumn.HeaderText = "Απάντηση 5δ"
        Me.Απάντηση5δDataGridViewTextBoxColumn.Name = "Απάντηση5δDataGridViewTextBoxColumn"
        '
        'Έλεγχος5δDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος5δDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 5δ"
        Me.Έλεγχος5δDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 5δ"
        Me.Έλεγχος5δDataGridViewCheckBoxColumn.Name = "Έλεγχος5δDataGridViewCheckBoxColumn"
        '
        'Απάντηση5εDataGridViewTextBoxColumn
        '
        Me.Απάντηση5εDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 5ε"
        Me.Απάντηση5εDataGridViewTextBoxColumn.HeaderText = "Απάντηση 5ε"
        Me.Απάντηση5εDataGridViewTextBoxColumn.Name = "Απάντηση5εDataGridViewTextBoxColumn"
        '
        'Έλεγχος5εDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος5εDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 5ε"
        Me.Έλεγχος5εDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 5ε"
        Me.Έλεγχος5εDataGridViewCheckBoxColumn.Name = "Έλεγχος5εDataGridViewCheckBoxColumn"
        '
        'Απάντηση1εDataGridViewTextBoxColumn
        '
        Me.Απάντηση1εDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 1ε"
        Me.Απάντηση1εDataGridViewTextBoxColumn.HeaderText = "Απάντηση 1ε"
        Me.Απάντηση1εDataGridViewTextBoxColumn.Name = "Απάντηση1εDataGridViewTextBoxColumn"
        '
        'Έλεγχος1εDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος1εDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 1ε"
        Me.Έλεγχος1εDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 1ε"
        Me.Έλεγχος1εDataGridViewCheckBoxColumn.Name = "Έλεγχος1εDataGridViewCheckBoxColumn"
        '
        'Απάντηση2εDataGridViewTextBoxColumn
        '
        Me.Απάντηση2εDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 2ε"
        Me.Απάντηση2εDataGridViewTextBoxColumn.HeaderText = "Απάντηση 2ε"
        Me.Απάντηση2εDataGridViewTextBoxColumn.Name = "Απάντηση2εDataGridViewTextBoxColumn"
        '
        'Έλεγχος2εDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος2εDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 2ε"
        Me.Έλεγχος2εDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 2ε"
        Me.Έλεγχος2εDataGridViewCheckBoxColumn.Name = "Έλεγχος2εDataGridViewCheckBoxColumn"
        '
        'Απάντηση3εDataGridViewTextBoxColumn
        '
        Me.Απάντηση3εDataGridViewTextBoxColumn.DataPropertyName = "Απάντηση 3ε"
        Me.Απάντηση3εDataGridViewTextBoxColumn.HeaderText = "Απάντηση 3ε"
        Me.Απάντηση3εDataGridViewTextBoxColumn.Name = "Απάντηση3εDataGridViewTextBoxColumn"
        '
        'Έλεγχος3εDataGridViewCheckBoxColumn
        '
        Me.Έλεγχος3εDataGridViewCheckBoxColumn.DataPropertyName = "Έλεγχος 3ε"
        Me.Έλεγχος3εDataGridViewCheckBoxColumn.HeaderText = "Έλεγχος 3ε"
        Me.Έλεγχος3εDataGridViewCheckBoxColumn.Name = "Έλεγχος3εDataGridViewCheckBoxColumn"
        '
        'Ασκήσεις_επιλογής_του_σωστούDataGridView
        '
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.AllowUserToAddRows = False
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.AutoGenerateColumns = False
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.BackgroundColor = System.Drawing.Color.DarkOrange
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn31, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn32, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn17, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewTextBoxColumn33, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewTextBoxColumn23, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewTextBoxColumn24, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewTextBoxColumn27, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewTextBoxColumn28, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewTextBoxColumn29, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewTextBoxColumn30, Me.DataGridViewCheckBoxColumn22})
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.DataSource = Me.Ασκήσεις_επιλογής_του_σωστούBindingSource
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Location = New System.Drawing.Point(12, 111)
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Name = "Ασκήσεις_επιλογής_του_σωστούDataGridView"
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Size = New System.Drawing.Size(1326, 606)
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.TabIndex = 89
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός  ερώτησης"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Απάντηση 1α"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Answer 1A"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Έλεγχος 1α"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Control 1A"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Απάντηση 1β"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Answer 1B"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Έλεγχος 1β"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Control 1B"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Απάντηση 1γ"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Answer 1C"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Έλεγχος 1γ"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Control 1C"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Απάντηση 1δ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Answer 1D"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Έλεγχος 1δ"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Control 1D"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Απάντηση 1ε"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Answer 1E"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "Έλεγχος 1ε"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "Control 1E"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Ερώτηση 2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Question 2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Απάντηση 2α"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Answer 2A"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Έλεγχος 2α"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Control 2A"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Απάντηση 2β"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Answer 2B"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Έλεγχος 2β"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Control 2B"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Απάντηση 2γ"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Answer 2C"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "Έλεγχος 2γ"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Control 2C"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Απάντηση 2δ"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Answer 2D"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "Έλεγχος 2δ"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Control 2D"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Απάντηση 2ε"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Answer 2E"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "Έλεγχος 2ε"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "Control 2E"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Ερώτηση 3"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Question 3"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Απάντηση 3α"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Answer 3A"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "Έλεγχος 3α"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "Control 3A"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Απάντηση 3β"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Answer 3B"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "Έλεγχος 3β"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Control 3B"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Απάντηση 3γ"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Answer 3C"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "Έλεγχος 3γ"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Control 3C"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Απάντηση 3δ"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Answer 3D"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "Έλεγχος 3δ"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "Control 3D"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Απάντηση 3ε"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Answer 3E"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "Έλεγχος 3ε"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "Control 3E"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ερώτηση 4"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Question 4"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Απάντηση 4α"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Answer 4A"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "Έλεγχος 4α"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Control 4A"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Απάντηση 4β"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Answer 4B"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "Έλεγχος 4β"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Control 4B"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Απάντηση 4γ"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Answer 4C"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "Έλεγχος 4γ"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "Control 4C"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Απάντηση 4δ"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Answer 4D"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "Έλεγχος 4δ"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "Control 4D"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Απάντηση 4ε"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Answer 4E"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "Έλεγχος 4ε"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "Control 4E"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Ερώτηση 5"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Question 5"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Απάντηση 5α"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Answer 5A"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "Έλεγχος 5α"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "Control 5A"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Απάντηση 5β"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Answer 5B"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "Έλεγχος 5β "
        Me.DataGridViewCheckBoxColumn19.HeaderText = "Control 5B "
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Απάντηση 5γ"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Answer 5C"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "Έλεγχος 5γ"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "Control 5C"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Απάντηση 5δ"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Answer 5D"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "Έλεγχος 5δ"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "Control 5D"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Απάντηση 5ε"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Answer 5E"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "Έλεγχος 5ε"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "Control 5E"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'Form29
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form29"
        Me.Text = "MULTIPLE CHOICE DATA TABLE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ΚωδικόςΕρώτησηςDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ΕνότηταDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ΟμάδαDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ερώτηση1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Απάντηση1αDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος1αDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση1βDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος1βDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση1γDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος1γDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση1δDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος1δDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ερώτηση2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Απάντηση2αDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος2αDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση2βDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος2βDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση2γDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος2γDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση2δDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος2δDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ερώτηση3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Απάντηση3αDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος3αDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση3βDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος3βDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση3γDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος3γDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση3δDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος3δDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ερώτηση4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Απάντηση4αDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος4αDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση4βDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος4βDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση4γDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος4γDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση4δDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος4δDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση4εDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος4εDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ερώτηση5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Απάντηση5αDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος5αDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση5βDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος5βDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση5γDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος5γDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση5δDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος5δDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση5εDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος5εDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση1εDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος1εDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση2εDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος2εDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Απάντηση3εDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Έλεγχος3εDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
