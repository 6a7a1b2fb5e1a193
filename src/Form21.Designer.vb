Partial Class Form21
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox = New System.Windows.Forms.PictureBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FillByIDToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Param1ToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.Param1ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByIDToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Εισαγωγή_ΜαθητώνBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Εισαγωγή_ΜαθητώνTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_ΜαθητώνTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Right_Scanning_AnswersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Right_Scanning_AnswersTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Right_Scanning_AnswersTableAdapter()
        Me.FillByIDEXERToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Param1ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Param1ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FillByIDEXERToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Capter_PQ1Label1 = New System.Windows.Forms.Label()
        Me.Course_PQ1Label1 = New System.Windows.Forms.Label()
        Me.ID_ExerciseLabel1 = New System.Windows.Forms.Label()
        Me.ΌνομαLabel2 = New System.Windows.Forms.Label()
        Me.ΕπώνυμοLabel2 = New System.Windows.Forms.Label()
        Me.Κωδικός_μαθητήLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxz = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.ΌνομαLabel1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ΕπώνυμοLabel1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel27 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel36 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.PictureBox85 = New System.Windows.Forms.PictureBox()
        Me.PictureBox90 = New System.Windows.Forms.PictureBox()
        Me.PictureBox95 = New System.Windows.Forms.PictureBox()
        Me.PictureBox100 = New System.Windows.Forms.PictureBox()
        Me.PictureBox105 = New System.Windows.Forms.PictureBox()
        Me.PQ2A1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2E5CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2D5CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2C5CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2B5CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2A5CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2A4CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2B4CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2C4CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2D4CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2E4CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2A3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2A2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2B3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2B1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2C3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2C1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2D3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2B2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2E3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2D1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2E1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PQ2C2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox86 = New System.Windows.Forms.PictureBox()
        Me.PictureBox91 = New System.Windows.Forms.PictureBox()
        Me.PQ2D2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox96 = New System.Windows.Forms.PictureBox()
        Me.PictureBox101 = New System.Windows.Forms.PictureBox()
        Me.PQ2E2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox106 = New System.Windows.Forms.PictureBox()
        Me.PictureBox87 = New System.Windows.Forms.PictureBox()
        Me.PictureBox92 = New System.Windows.Forms.PictureBox()
        Me.PictureBox97 = New System.Windows.Forms.PictureBox()
        Me.PictureBox102 = New System.Windows.Forms.PictureBox()
        Me.PictureBox107 = New System.Windows.Forms.PictureBox()
        Me.PictureBox88 = New System.Windows.Forms.PictureBox()
        Me.PictureBox93 = New System.Windows.Forms.PictureBox()
        Me.PictureBox98 = New System.Windows.Forms.PictureBox()
        Me.PictureBox103 = New System.Windows.Forms.PictureBox()
        Me.PictureBox108 = New System.Windows.Forms.PictureBox()
        Me.PictureBox89 = New System.Windows.Forms.PictureBox()
        Me.PictureBox94 = New System.Windows.Forms.PictureBox()
        Me.PictureBox99 = New System.Windows.Forms.PictureBox()
        Me.PictureBox104 = New System.Windows.Forms.PictureBox()
        Me.PictureBox109 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel35 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Φωτοκουίζ_2Label1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Σωστό_ΛάθοςLabel1 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Φωτοκουίζ_1Label1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel31 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel32 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.RBB1CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBC1CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBD1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.RBE5CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBE4CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBE3CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBE2CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBE1CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBD5CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBC5CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBB5CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBA5CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBA4CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBB4CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBC4CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBD4CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBA3CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBA2CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBB3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.RBC3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.RBD3CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBB2CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBC2CheckBox = New System.Windows.Forms.CheckBox()
        Me.RBD2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox72 = New System.Windows.Forms.PictureBox()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.PictureBox80 = New System.Windows.Forms.PictureBox()
        Me.PictureBox81 = New System.Windows.Forms.PictureBox()
        Me.PictureBox82 = New System.Windows.Forms.PictureBox()
        Me.PictureBox83 = New System.Windows.Forms.PictureBox()
        Me.PictureBox84 = New System.Windows.Forms.PictureBox()
        Me.RBA1CheckBox = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel41 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel42 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.PictureBox185 = New System.Windows.Forms.PictureBox()
        Me.PictureBox187 = New System.Windows.Forms.PictureBox()
        Me.PictureBox189 = New System.Windows.Forms.PictureBox()
        Me.PictureBox191 = New System.Windows.Forms.PictureBox()
        Me.PictureBox193 = New System.Windows.Forms.PictureBox()
        Me.TF1TCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF5FCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF4FCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF3FCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF2FCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF1FCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF2TCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF3TCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF4TCheckBox = New System.Windows.Forms.CheckBox()
        Me.TF5TCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox186 = New System.Windows.Forms.PictureBox()
        Me.PictureBox188 = New System.Windows.Forms.PictureBox()
        Me.PictureBox190 = New System.Windows.Forms.PictureBox()
        Me.PictureBox192 = New System.Windows.Forms.PictureBox()
        Me.PictureBox194 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel29 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel40 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.PictureBox160 = New System.Windows.Forms.PictureBox()
        Me.PictureBox165 = New System.Windows.Forms.PictureBox()
        Me.PictureBox170 = New System.Windows.Forms.PictureBox()
        Me.PictureBox175 = New System.Windows.Forms.PictureBox()
        Me.PictureBox180 = New System.Windows.Forms.PictureBox()
        Me.FW1ACheckBox = New System.Windows.Forms.CheckBox()
        Me.FW2ACheckBox = New System.Windows.Forms.CheckBox()
        Me.FW3ACheckBox = New System.Windows.Forms.CheckBox()
        Me.FW4ACheckBox = New System.Windows.Forms.CheckBox()
        Me.FW5ACheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox161 = New System.Windows.Forms.PictureBox()
        Me.PictureBox166 = New System.Windows.Forms.PictureBox()
        Me.PictureBox171 = New System.Windows.Forms.PictureBox()
        Me.PictureBox176 = New System.Windows.Forms.PictureBox()
        Me.PictureBox181 = New System.Windows.Forms.PictureBox()
        Me.FW1BCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW2BCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW3BCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW4BCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW5BCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox162 = New System.Windows.Forms.PictureBox()
        Me.PictureBox167 = New System.Windows.Forms.PictureBox()
        Me.PictureBox172 = New System.Windows.Forms.PictureBox()
        Me.PictureBox177 = New System.Windows.Forms.PictureBox()
        Me.PictureBox182 = New System.Windows.Forms.PictureBox()
        Me.FW1CCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW2CCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW3CCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW4CCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW5CCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW5ECheckBox = New System.Windows.Forms.CheckBox()
        Me.FW4ECheckBox = New System.Windows.Forms.CheckBox()
        Me.FW3ECheckBox = New System.Windows.Forms.CheckBox()
        Me.FW2ECheckBox = New System.Windows.Forms.CheckBox()
        Me.FW1ECheckBox = New System.Windows.Forms.CheckBox()
        Me.FW1DCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW2DCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW3DCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW4DCheckBox = New System.Windows.Forms.CheckBox()
        Me.FW5DCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox163 = New System.Windows.Forms.PictureBox()
        Me.PictureBox168 = New System.Windows.Forms.PictureBox()
        Me.PictureBox173 = New System.Windows.Forms.PictureBox()
        Me.PictureBox178 = New System.Windows.Forms.PictureBox()
        Me.PictureBox183 = New System.Windows.Forms.PictureBox()
        Me.PictureBox164 = New System.Windows.Forms.PictureBox()
        Me.PictureBox169 = New System.Windows.Forms.PictureBox()
        Me.PictureBox174 = New System.Windows.Forms.PictureBox()
        Me.PictureBox179 = New System.Windows.Forms.PictureBox()
        Me.PictureBox184 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel39 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel28 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel38 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.PictureBox135 = New System.Windows.Forms.PictureBox()
        Me.PictureBox140 = New System.Windows.Forms.PictureBox()
        Me.PictureBox145 = New System.Windows.Forms.PictureBox()
        Me.PictureBox150 = New System.Windows.Forms.PictureBox()
        Me.MC5ECheckBox = New System.Windows.Forms.CheckBox()
        Me.MC4ECheckBox = New System.Windows.Forms.CheckBox()
        Me.MC3ECheckBox = New System.Windows.Forms.CheckBox()
        Me.MC2ECheckBox = New System.Windows.Forms.CheckBox()
        Me.MC1ECheckBox = New System.Windows.Forms.CheckBox()
        Me.MC1DCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC2DCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC3DCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC4DCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC5DCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC1CCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC1BCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC2CCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC1ACheckBox = New System.Windows.Forms.CheckBox()
        Me.MC3CCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox155 = New System.Windows.Forms.PictureBox()
        Me.MC4CCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC2BCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC5CCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC2ACheckBox = New System.Windows.Forms.CheckBox()
        Me.MC3ACheckBox = New System.Windows.Forms.CheckBox()
        Me.MC3BCheckBox = New System.Windows.Forms.CheckBox()
        Me.MC4ACheckBox = New System.Windows.Forms.CheckBox()
        Me.MC5ACheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox159 = New System.Windows.Forms.PictureBox()
        Me.PictureBox154 = New System.Windows.Forms.PictureBox()
        Me.PictureBox149 = New System.Windows.Forms.PictureBox()
        Me.PictureBox144 = New System.Windows.Forms.PictureBox()
        Me.PictureBox139 = New System.Windows.Forms.PictureBox()
        Me.MC4BCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox136 = New System.Windows.Forms.PictureBox()
        Me.PictureBox141 = New System.Windows.Forms.PictureBox()
        Me.MC5BCheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox146 = New System.Windows.Forms.PictureBox()
        Me.PictureBox151 = New System.Windows.Forms.PictureBox()
        Me.PictureBox156 = New System.Windows.Forms.PictureBox()
        Me.PictureBox137 = New System.Windows.Forms.PictureBox()
        Me.PictureBox142 = New System.Windows.Forms.PictureBox()
        Me.PictureBox147 = New System.Windows.Forms.PictureBox()
        Me.PictureBox138 = New System.Windows.Forms.PictureBox()
        Me.PictureBox143 = New System.Windows.Forms.PictureBox()
        Me.PictureBox148 = New System.Windows.Forms.PictureBox()
        Me.PictureBox153 = New System.Windows.Forms.PictureBox()
        Me.PictureBox158 = New System.Windows.Forms.PictureBox()
        Me.PictureBox152 = New System.Windows.Forms.PictureBox()
        Me.PictureBox157 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel37 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel34 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.PictureBox110 = New System.Windows.Forms.PictureBox()
        Me.PictureBox115 = New System.Windows.Forms.PictureBox()
        Me.PictureBox120 = New System.Windows.Forms.PictureBox()
        Me.PictureBox125 = New System.Windows.Forms.PictureBox()
        Me.PictureBox130 = New System.Windows.Forms.PictureBox()
        Me.MATCA1CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCB1CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCC1CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCD1CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCE1CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox111 = New System.Windows.Forms.PictureBox()
        Me.PictureBox116 = New System.Windows.Forms.PictureBox()
        Me.PictureBox121 = New System.Windows.Forms.PictureBox()
        Me.PictureBox126 = New System.Windows.Forms.PictureBox()
        Me.PictureBox131 = New System.Windows.Forms.PictureBox()
        Me.MATCA2CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCB2CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCC2CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCD2CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCE2CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox112 = New System.Windows.Forms.PictureBox()
        Me.PictureBox117 = New System.Windows.Forms.PictureBox()
        Me.PictureBox122 = New System.Windows.Forms.PictureBox()
        Me.PictureBox127 = New System.Windows.Forms.PictureBox()
        Me.PictureBox132 = New System.Windows.Forms.PictureBox()
        Me.MATCA3CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCB3CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCC3CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCD3CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCE3CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox113 = New System.Windows.Forms.PictureBox()
        Me.PictureBox118 = New System.Windows.Forms.PictureBox()
        Me.PictureBox123 = New System.Windows.Forms.PictureBox()
        Me.PictureBox128 = New System.Windows.Forms.PictureBox()
        Me.PictureBox133 = New System.Windows.Forms.PictureBox()
        Me.MATCA4CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCB4CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCC4CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCD4CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCE4CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox114 = New System.Windows.Forms.PictureBox()
        Me.PictureBox119 = New System.Windows.Forms.PictureBox()
        Me.PictureBox124 = New System.Windows.Forms.PictureBox()
        Me.MATCE5CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCD5CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCC5CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCB5CheckBox = New System.Windows.Forms.CheckBox()
        Me.MATCA5CheckBox = New System.Windows.Forms.CheckBox()
        Me.PictureBox129 = New System.Windows.Forms.PictureBox()
        Me.PictureBox134 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel33 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Επιλογή_σωστούLabel1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ΑντιστοίχησηLabel1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Συμπλήρωση_κενούLabel1 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Capter_PQ1Label = New System.Windows.Forms.Label()
        Me.Course_PQ1Label = New System.Windows.Forms.Label()
        Me.ΌνομαLabel = New System.Windows.Forms.Label()
        Me.ΕπώνυμοLabel = New System.Windows.Forms.Label()
        Me.Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        Me.ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Total_Score__Label1 = New System.Windows.Forms.Label()
        Me.Total_Score_20Label1 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByIDToolStrip.SuspendLayout()
        CType(Me.Εισαγωγή_ΜαθητώνBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.SuspendLayout()
        CType(Me.Εισαγωγή_ΜαθητώνBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByIDEXERToolStrip.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.Right_Scanning_AnswersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox109, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        CType(Me.PictureBox185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox194, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        CType(Me.PictureBox160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox184, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        CType(Me.PictureBox135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox157, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        CType(Me.PictureBox110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.SuspendLayout()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Total_Score__Label As System.Windows.Forms.Label
        Dim Total_Score_20Label As System.Windows.Forms.Label
        Total_Score__Label = New System.Windows.Forms.Label
        Total_Score_20Label = New System.Windows.Forms.Label
        '
        'Total_Score__Label
        '
        Total_Score__Label.AutoSize = True
        Total_Score__Label.Dock = System.Windows.Forms.DockStyle.Fill
        Total_Score__Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Total_Score__Label.ForeColor = System.Drawing.Color.DarkRed
        Total_Score__Label.Location = New System.Drawing.Point(1029, 0)
        Total_Score__Label.Name = "Total_Score__Label"
        Total_Score__Label.Size = New System.Drawing.Size(114, 25)
        Total_Score__Label.TabIndex = 571
        Total_Score__Label.Text = "Total Score %:"
        Total_Score__Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Total_Score_20Label
        '
        Total_Score_20Label.AutoSize = True
        Total_Score_20Label.Dock = System.Windows.Forms.DockStyle.Fill
        Total_Score_20Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Total_Score_20Label.ForeColor = System.Drawing.Color.DarkRed
        Total_Score_20Label.Location = New System.Drawing.Point(1029, 25)
        Total_Score_20Label.Name = "Total_Score_20Label"
        Total_Score_20Label.Size = New System.Drawing.Size(114, 25)
        Total_Score_20Label.TabIndex = 572
        Total_Score_20Label.Text = "Total Score 20:"
        Total_Score_20Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Capter_PQ1Label
        '
        Me.Capter_PQ1Label.AutoSize = True
        Me.Capter_PQ1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Capter_PQ1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Capter_PQ1Label.ForeColor = System.Drawing.Color.Black
        Me.Capter_PQ1Label.Location = New System.Drawing.Point(406, 25)
        Me.Capter_PQ1Label.Name = "Capter_PQ1Label"
        Me.Capter_PQ1Label.Size = New System.Drawing.Size(90, 25)
        Me.Capter_PQ1Label.TabIndex = 570
        Me.Capter_PQ1Label.Text = "Chapter:"
        Me.Capter_PQ1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Course_PQ1Label
        '
        Me.Course_PQ1Label.AutoSize = True
        Me.Course_PQ1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Course_PQ1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Course_PQ1Label.ForeColor = System.Drawing.Color.Black
        Me.Course_PQ1Label.Location = New System.Drawing.Point(406, 0)
        Me.Course_PQ1Label.Name = "Course_PQ1Label"
        Me.Course_PQ1Label.Size = New System.Drawing.Size(90, 25)
        Me.Course_PQ1Label.TabIndex = 568
        Me.Course_PQ1Label.Text = "Course:"
        Me.Course_PQ1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΌνομαLabel
        '
        Me.ΌνομαLabel.AutoSize = True
        Me.ΌνομαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαLabel.Location = New System.Drawing.Point(3, 50)
        Me.ΌνομαLabel.Name = "ΌνομαLabel"
        Me.ΌνομαLabel.Size = New System.Drawing.Size(86, 25)
        Me.ΌνομαLabel.TabIndex = 439
        Me.ΌνομαLabel.Text = "Name:"
        Me.ΌνομαLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΕπώνυμοLabel
        '
        Me.ΕπώνυμοLabel.AutoSize = True
        Me.ΕπώνυμοLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοLabel.Location = New System.Drawing.Point(3, 25)
        Me.ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        Me.ΕπώνυμοLabel.Size = New System.Drawing.Size(86, 25)
        Me.ΕπώνυμοLabel.TabIndex = 437
        Me.ΕπώνυμοLabel.Text = "Surname:"
        Me.ΕπώνυμοLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Κωδικός_μαθητήLabel
        '
        Me.Κωδικός_μαθητήLabel.AutoSize = True
        Me.Κωδικός_μαθητήLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(3, 0)
        Me.Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Me.Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(86, 25)
        Me.Κωδικός_μαθητήLabel.TabIndex = 435
        Me.Κωδικός_μαθητήLabel.Text = "ID Student:"
        Me.Κωδικός_μαθητήLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ΗμερομηνίαLabel
        '
        Me.ΗμερομηνίαLabel.AutoSize = True
        Me.ΗμερομηνίαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαLabel.Location = New System.Drawing.Point(406, 50)
        Me.ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        Me.ΗμερομηνίαLabel.Size = New System.Drawing.Size(90, 25)
        Me.ΗμερομηνίαLabel.TabIndex = 441
        Me.ΗμερομηνίαLabel.Text = "Date:"
        Me.ΗμερομηνίαLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(16, 10)
        Me.Button2.Name = "Button2"
        Me.TableLayoutPanel1.SetRowSpan(Me.Button2, 2)
        Me.Button2.Size = New System.Drawing.Size(172, 37)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "BACK TO TESTS"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'PictureBox
        '
        Me.PictureBox.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox.Location = New System.Drawing.Point(70, 203)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(30, 12)
        Me.PictureBox.TabIndex = 2
        Me.PictureBox.TabStop = False
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Red
        Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(501, 3)
        Me.TrackBar1.Maximum = 250
        Me.TrackBar1.Minimum = 230
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(373, 31)
        Me.TrackBar1.TabIndex = 75
        Me.TrackBar1.Value = 240
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label11.Location = New System.Drawing.Point(672, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 18)
        Me.Label11.TabIndex = 389
        Me.Label11.Text = "000"
        '
        'FillByIDToolStrip
        '
        Me.FillByIDToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Param1ToolStripLabel, Me.Param1ToolStripTextBox, Me.FillByIDToolStripButton})
        Me.FillByIDToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByIDToolStrip.Name = "FillByIDToolStrip"
        Me.FillByIDToolStrip.Size = New System.Drawing.Size(1354, 25)
        Me.FillByIDToolStrip.TabIndex = 407
        Me.FillByIDToolStrip.Text = "FillByIDToolStrip"
        Me.FillByIDToolStrip.Visible = False
        '
        'Param1ToolStripLabel
        '
        Me.Param1ToolStripLabel.Name = "Param1ToolStripLabel"
        Me.Param1ToolStripLabel.Size = New System.Drawing.Size(50, 22)
        Me.Param1ToolStripLabel.Text = "Param1:"
        '
        'Param1ToolStripTextBox
        '
        Me.Param1ToolStripTextBox.Name = "Param1ToolStripTextBox"
        Me.Param1ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'FillByIDToolStripButton
        '
        Me.FillByIDToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByIDToolStripButton.Name = "FillByIDToolStripButton"
        Me.FillByIDToolStripButton.Size = New System.Drawing.Size(50, 22)
        Me.FillByIDToolStripButton.Text = "FillByID"
        '
        'Εισαγωγή_ΜαθητώνBindingNavigator
        '
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.BindingSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem})
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Name = "Εισαγωγή_ΜαθητώνBindingNavigator"
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Size = New System.Drawing.Size(1354, 25)
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.TabIndex = 422
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Text = "BindingNavigator1"
        Me.Εισαγωγή_ΜαθητώνBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        'Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem
        '
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Name = "Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem"
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Εισαγωγή_ΜαθητώνBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me.Εισαγωγή_ΜαθητώνBindingSource
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή Μαθητών_Εισαγωγή εξέτασης"
        '
        'FillByIDEXERToolStrip
        '
        Me.FillByIDEXERToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Param1ToolStripLabel1, Me.Param1ToolStripTextBox1, Me.FillByIDEXERToolStripButton})
        Me.FillByIDEXERToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillByIDEXERToolStrip.Name = "FillByIDEXERToolStrip"
        Me.FillByIDEXERToolStrip.Size = New System.Drawing.Size(1362, 25)
        Me.FillByIDEXERToolStrip.TabIndex = 842
        Me.FillByIDEXERToolStrip.Text = "FillByIDEXERToolStrip"
        Me.FillByIDEXERToolStrip.Visible = False
        '
        'Param1ToolStripLabel1
        '
        Me.Param1ToolStripLabel1.Name = "Param1ToolStripLabel1"
        Me.Param1ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.Param1ToolStripLabel1.Text = "Param1:"
        '
        'Param1ToolStripTextBox1
        '
        Me.Param1ToolStripTextBox1.Name = "Param1ToolStripTextBox1"
        Me.Param1ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByIDEXERToolStripButton
        '
        Me.FillByIDEXERToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByIDEXERToolStripButton.Name = "FillByIDEXERToolStripButton"
        Me.FillByIDEXERToolStripButton.Size = New System.Drawing.Size(76, 22)
        Me.FillByIDEXERToolStripButton.Text = "FillByIDEXER"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 205.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBar1, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label115, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label116, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 5, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1350, 57)
        Me.TableLayoutPanel1.TabIndex = 849
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(219, 10)
        Me.Button1.Name = "Button1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Button1, 2)
        Me.Button1.Size = New System.Drawing.Size(172, 37)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "RUN CHECK UP"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Navy
        Me.Label115.Location = New System.Drawing.Point(416, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(79, 37)
        Me.Label115.TabIndex = 390
        Me.Label115.Text = "Sensitivity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       -"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Navy
        Me.Label116.Location = New System.Drawing.Point(880, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(79, 37)
        Me.Label116.TabIndex = 391
        Me.Label116.Text = "Sensitivity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       +"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(1086, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(148, 31)
        Me.Button3.TabIndex = 392
        Me.Button3.Text = "SAVE TEST IMAGE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 60)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.21709!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.54311!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.7229!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 31.5169!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1350, 669)
        Me.TableLayoutPanel2.TabIndex = 852
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 8
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 285.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.ΌνομαLabel, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ΕπώνυμοLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Κωδικός_μαθητήLabel, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Κωδικός_μαθητήLabel1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ΕπώνυμοLabel2, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ΌνομαLabel2, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_Score__Label1, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Total_Score_20Label1, 6, 1)
        Me.TableLayoutPanel3.Controls.Add(Total_Score__Label, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Total_Score_20Label, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Course_PQ1Label, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Capter_PQ1Label, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Course_PQ1Label1, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Capter_PQ1Label1, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.ΗμερομηνίαLabel, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.ΗμερομηνίαDateTimePicker, 3, 2)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1350, 75)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Κωδικός_μαθητήLabel1
        '
        Me.Κωδικός_μαθητήLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        Me.Κωδικός_μαθητήLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κωδικός_μαθητήLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήLabel1.Location = New System.Drawing.Point(95, 0)
        Me.Κωδικός_μαθητήLabel1.Name = "Κωδικός_μαθητήLabel1"
        Me.Κωδικός_μαθητήLabel1.Size = New System.Drawing.Size(305, 25)
        Me.Κωδικός_μαθητήLabel1.TabIndex = 436
        Me.Κωδικός_μαθητήLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ΕπώνυμοLabel2
        '
        Me.ΕπώνυμοLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕπώνυμοLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοLabel2.Location = New System.Drawing.Point(95, 25)
        Me.ΕπώνυμοLabel2.Name = "ΕπώνυμοLabel2"
        Me.ΕπώνυμοLabel2.Size = New System.Drawing.Size(305, 25)
        Me.ΕπώνυμοLabel2.TabIndex = 438
        Me.ΕπώνυμοLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ΌνομαLabel2
        '
        Me.ΌνομαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΌνομαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαLabel2.Location = New System.Drawing.Point(95, 50)
        Me.ΌνομαLabel2.Name = "ΌνομαLabel2"
        Me.ΌνομαLabel2.Size = New System.Drawing.Size(305, 25)
        Me.ΌνομαLabel2.TabIndex = 440
        Me.ΌνομαLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Total_Score__Label1
        '
        Me.Total_Score__Label1.BackColor = System.Drawing.Color.White
        Me.Total_Score__Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Total_Score__Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Total Score %", True))
        Me.Total_Score__Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Total_Score__Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Total_Score__Label1.ForeColor = System.Drawing.Color.Red
        Me.Total_Score__Label1.Location = New System.Drawing.Point(1149, 0)
        Me.Total_Score__Label1.Name = "Total_Score__Label1"
        Me.Total_Score__Label1.Size = New System.Drawing.Size(58, 25)
        Me.Total_Score__Label1.TabIndex = 572
        Me.Total_Score__Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Total_Score_20Label1
        '
        Me.Total_Score_20Label1.BackColor = System.Drawing.Color.White
        Me.Total_Score_20Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Total_Score_20Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Total Score 20", True))
        Me.Total_Score_20Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Total_Score_20Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Total_Score_20Label1.ForeColor = System.Drawing.Color.Red
        Me.Total_Score_20Label1.Location = New System.Drawing.Point(1149, 25)
        Me.Total_Score_20Label1.Name = "Total_Score_20Label1"
        Me.Total_Score_20Label1.Size = New System.Drawing.Size(58, 25)
        Me.Total_Score_20Label1.TabIndex = 573
        Me.Total_Score_20Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Course_PQ1Label1
        '
        Me.Course_PQ1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Right_Scanning_AnswersBindingSource, "Course PQ1", True))
        Me.Course_PQ1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Course_PQ1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Course_PQ1Label1.ForeColor = System.Drawing.Color.Black
        Me.Course_PQ1Label1.Location = New System.Drawing.Point(502, 0)
        Me.Course_PQ1Label1.Name = "Course_PQ1Label1"
        Me.Course_PQ1Label1.Size = New System.Drawing.Size(279, 25)
        Me.Course_PQ1Label1.TabIndex = 569
        Me.Course_PQ1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Right_Scanning_AnswersBindingSource
        '
        Me.Right_Scanning_AnswersBindingSource.DataMember = "Right Scanning Answers"
        Me.Right_Scanning_AnswersBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Capter_PQ1Label1
        '
        Me.Capter_PQ1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Right_Scanning_AnswersBindingSource, "Capter PQ1", True))
        Me.Capter_PQ1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Capter_PQ1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Capter_PQ1Label1.ForeColor = System.Drawing.Color.Black
        Me.Capter_PQ1Label1.Location = New System.Drawing.Point(502, 25)
        Me.Capter_PQ1Label1.Name = "Capter_PQ1Label1"
        Me.Capter_PQ1Label1.Size = New System.Drawing.Size(279, 25)
        Me.Capter_PQ1Label1.TabIndex = 571
        Me.Capter_PQ1Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(502, 53)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(279, 21)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 442
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel12, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel11, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel10, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel8, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel9, 0, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 75)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.58064!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 59.67742!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 18.54839!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1350, 170)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(678, 141)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(669, 26)
        Me.TableLayoutPanel12.TabIndex = 5
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 14
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.17439!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.376334!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.133705!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.282323!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.282323!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.282323!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.317788!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.282323!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.282323!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.985085!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.430943!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.282323!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.778964!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.1088485!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label48, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label47, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label46, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label45, 5, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label44, 6, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label43, 7, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label42, 8, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label41, 9, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label40, 10, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label39, 11, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label51, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label50, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox30, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox40, 2, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox31, 3, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox41, 3, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox32, 4, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox42, 4, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox33, 5, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox43, 5, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox34, 6, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox44, 6, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox35, 7, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox45, 7, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox36, 8, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox46, 8, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox37, 9, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox47, 9, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox38, 10, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox48, 10, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox39, 11, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox49, 11, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label49, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox50, 2, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox51, 3, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox52, 4, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox53, 5, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox54, 6, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox55, 7, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox56, 8, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox57, 9, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox58, 10, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.PictureBox59, 11, 3)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(675, 38)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 5
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.06021!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.29667!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 22.28377!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.27087!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.088471!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(675, 100)
        Me.TableLayoutPanel11.TabIndex = 4
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label48.Location = New System.Drawing.Point(154, 3)
        Me.Label48.Margin = New System.Windows.Forms.Padding(3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(42, 23)
        Me.Label48.TabIndex = 496
        Me.Label48.Text = "0"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label47.Location = New System.Drawing.Point(202, 3)
        Me.Label47.Margin = New System.Windows.Forms.Padding(3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(43, 23)
        Me.Label47.TabIndex = 497
        Me.Label47.Text = "1"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label46.Location = New System.Drawing.Point(251, 3)
        Me.Label46.Margin = New System.Windows.Forms.Padding(3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(43, 23)
        Me.Label46.TabIndex = 498
        Me.Label46.Text = "2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label45.Location = New System.Drawing.Point(300, 3)
        Me.Label45.Margin = New System.Windows.Forms.Padding(3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(43, 23)
        Me.Label45.TabIndex = 499
        Me.Label45.Text = "3"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label44.Location = New System.Drawing.Point(349, 3)
        Me.Label44.Margin = New System.Windows.Forms.Padding(3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 23)
        Me.Label44.TabIndex = 500
        Me.Label44.Text = "4"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label43.Location = New System.Drawing.Point(398, 3)
        Me.Label43.Margin = New System.Windows.Forms.Padding(3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 23)
        Me.Label43.TabIndex = 501
        Me.Label43.Text = "5"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label42.Location = New System.Drawing.Point(447, 3)
        Me.Label42.Margin = New System.Windows.Forms.Padding(3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(43, 23)
        Me.Label42.TabIndex = 502
        Me.Label42.Text = "6"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label41.Location = New System.Drawing.Point(496, 3)
        Me.Label41.Margin = New System.Windows.Forms.Padding(3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 23)
        Me.Label41.TabIndex = 503
        Me.Label41.Text = "7"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label40.Location = New System.Drawing.Point(543, 3)
        Me.Label40.Margin = New System.Windows.Forms.Padding(3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(44, 23)
        Me.Label40.TabIndex = 504
        Me.Label40.Text = "8"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label39.Location = New System.Drawing.Point(593, 3)
        Me.Label39.Margin = New System.Windows.Forms.Padding(3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 23)
        Me.Label39.TabIndex = 505
        Me.Label39.Text = "9"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label51.Location = New System.Drawing.Point(116, 30)
        Me.Label51.Margin = New System.Windows.Forms.Padding(1)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 21)
        Me.Label51.TabIndex = 506
        Me.Label51.Text = "1N"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
