<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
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
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Φωτο1Label As System.Windows.Forms.Label
        Dim Φωτο2Label As System.Windows.Forms.Label
        Dim Φωτο3Label As System.Windows.Forms.Label
        Dim Φωτο4Label As System.Windows.Forms.Label
        Dim Όνομα1Label As System.Windows.Forms.Label
        Dim Όνομα2Label As System.Windows.Forms.Label
        Dim Όνομα3Label As System.Windows.Forms.Label
        Dim Όνομα4Label As System.Windows.Forms.Label
        Dim Απάντηση1Label As System.Windows.Forms.Label
        Dim Απάντηση2Label As System.Windows.Forms.Label
        Dim Απάντηση3Label As System.Windows.Forms.Label
        Dim Απάντηση4Label As System.Windows.Forms.Label
        Dim Απάντηση5Label As System.Windows.Forms.Label
        Dim Φωτο5Label As System.Windows.Forms.Label
        Dim Όνομα5Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form16))
        Me._MyDatabase_2DataSet = New FastQuizSCAN._MyDatabase_2DataSet()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.TableAdapterManager = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter = New FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Φωτοκουίζ_1TableAdapter()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.Φωτο1PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο2PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο3PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο4PictureBox = New System.Windows.Forms.PictureBox()
        Me.Όνομα1Label1 = New System.Windows.Forms.Label()
        Me.Όνομα2Label1 = New System.Windows.Forms.Label()
        Me.Όνομα3Label1 = New System.Windows.Forms.Label()
        Me.Όνομα4Label1 = New System.Windows.Forms.Label()
        Me.Κενό1Label1 = New System.Windows.Forms.Label()
        Me.Κενό2Label1 = New System.Windows.Forms.Label()
        Me.Κενό3Label1 = New System.Windows.Forms.Label()
        Me.Κενό4Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση1Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση2Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση3Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση4Label1 = New System.Windows.Forms.Label()
        Me.Απάντηση5Label1 = New System.Windows.Forms.Label()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip = New System.Windows.Forms.ToolStrip()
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Φωτοκουίζ_1Label1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Me.Φωτο5PictureBox = New System.Windows.Forms.PictureBox()
        Me.Κενό5Label1 = New System.Windows.Forms.Label()
        Me.Όνομα5Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Φωτο1Label = New System.Windows.Forms.Label()
        Φωτο2Label = New System.Windows.Forms.Label()
        Φωτο3Label = New System.Windows.Forms.Label()
        Φωτο4Label = New System.Windows.Forms.Label()
        Όνομα1Label = New System.Windows.Forms.Label()
        Όνομα2Label = New System.Windows.Forms.Label()
        Όνομα3Label = New System.Windows.Forms.Label()
        Όνομα4Label = New System.Windows.Forms.Label()
        Απάντηση1Label = New System.Windows.Forms.Label()
        Απάντηση2Label = New System.Windows.Forms.Label()
        Απάντηση3Label = New System.Windows.Forms.Label()
        Απάντηση4Label = New System.Windows.Forms.Label()
        Απάντηση5Label = New System.Windows.Forms.Label()
        Φωτο5Label = New System.Windows.Forms.Label()
        Όνομα5Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο3PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο4PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Φωτο5PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.Navy
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(437, 54)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(89, 29)
        Κωδικός_μαθητήLabel.TabIndex = 3
        Κωδικός_μαθητήLabel.Text = "ID Student :"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.Navy
        ΕπώνυμοLabel.Location = New System.Drawing.Point(437, 83)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(89, 29)
        ΕπώνυμοLabel.TabIndex = 5
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.Navy
        ΌνομαLabel.Location = New System.Drawing.Point(437, 112)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(89, 28)
        ΌνομαLabel.TabIndex = 7
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΗμερομηνίαLabel.ForeColor = System.Drawing.Color.Navy
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(437, 140)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(89, 25)
        ΗμερομηνίαLabel.TabIndex = 9
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.DarkRed
        ΕνότηταLabel.Location = New System.Drawing.Point(3, 165)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(64, 27)
        ΕνότηταLabel.TabIndex = 28
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Dock = System.Windows.Forms.DockStyle.Fill
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.DarkRed
        ΟμάδαLabel.Location = New System.Drawing.Point(157, 165)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(67, 27)
        ΟμάδαLabel.TabIndex = 30
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Φωτο1Label
        '
        Φωτο1Label.AutoSize = True
        Φωτο1Label.BackColor = System.Drawing.Color.Transparent
        Φωτο1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Φωτο1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο1Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο1Label.Location = New System.Drawing.Point(3, 0)
        Φωτο1Label.Name = "Φωτο1Label"
        Φωτο1Label.Size = New System.Drawing.Size(69, 30)
        Φωτο1Label.TabIndex = 32
        Φωτο1Label.Text = "Photo 1:"
        '
        'Φωτο2Label
        '
        Φωτο2Label.AutoSize = True
        Φωτο2Label.BackColor = System.Drawing.Color.Transparent
        Φωτο2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Φωτο2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο2Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο2Label.Location = New System.Drawing.Point(414, 0)
        Φωτο2Label.Name = "Φωτο2Label"
        Φωτο2Label.Size = New System.Drawing.Size(69, 30)
        Φωτο2Label.TabIndex = 34
        Φωτο2Label.Text = "Photo 2:"
        '
        'Φωτο3Label
        '
        Φωτο3Label.AutoSize = True
        Φωτο3Label.BackColor = System.Drawing.Color.Transparent
        Φωτο3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Φωτο3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο3Label.ForeColor = System.Drawing.Color.Black
        Φωτο3Label.Location = New System.Drawing.Point(825, 0)
        Φωτο3Label.Name = "Φωτο3Label"
        Φωτο3Label.Size = New System.Drawing.Size(69, 30)
        Φωτο3Label.TabIndex = 36
        Φωτο3Label.Text = "Photo 3:"
        '
        'Φωτο4Label
        '
        Φωτο4Label.AutoSize = True
        Φωτο4Label.BackColor = System.Drawing.Color.Transparent
        Φωτο4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Φωτο4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο4Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο4Label.Location = New System.Drawing.Point(3, 347)
        Φωτο4Label.Name = "Φωτο4Label"
        Φωτο4Label.Size = New System.Drawing.Size(69, 30)
        Φωτο4Label.TabIndex = 38
        Φωτο4Label.Text = "Photo 4:"
        '
        'Όνομα1Label
        '
        Όνομα1Label.AutoSize = True
        Όνομα1Label.BackColor = System.Drawing.Color.Transparent
        Όνομα1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα1Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα1Label.Location = New System.Drawing.Point(3, 302)
        Όνομα1Label.Name = "Όνομα1Label"
        Όνομα1Label.Size = New System.Drawing.Size(69, 30)
        Όνομα1Label.TabIndex = 40
        Όνομα1Label.Text = "Title 1:"
        '
        'Όνομα2Label
        '
        Όνομα2Label.AutoSize = True
        Όνομα2Label.BackColor = System.Drawing.Color.Transparent
        Όνομα2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα2Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα2Label.Location = New System.Drawing.Point(414, 302)
        Όνομα2Label.Name = "Όνομα2Label"
        Όνομα2Label.Size = New System.Drawing.Size(69, 30)
        Όνομα2Label.TabIndex = 42
        Όνομα2Label.Text = "Title 2:"
        '
        'Όνομα3Label
        '
        Όνομα3Label.AutoSize = True
        Όνομα3Label.BackColor = System.Drawing.Color.Transparent
        Όνομα3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα3Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα3Label.Location = New System.Drawing.Point(825, 302)
        Όνομα3Label.Name = "Όνομα3Label"
        Όνομα3Label.Size = New System.Drawing.Size(69, 30)
        Όνομα3Label.TabIndex = 44
        Όνομα3Label.Text = "Title 3:"
        '
        'Όνομα4Label
        '
        Όνομα4Label.AutoSize = True
        Όνομα4Label.BackColor = System.Drawing.Color.Transparent
        Όνομα4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα4Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα4Label.Location = New System.Drawing.Point(3, 649)
        Όνομα4Label.Name = "Όνομα4Label"
        Όνομα4Label.Size = New System.Drawing.Size(69, 30)
        Όνομα4Label.TabIndex = 46
        Όνομα4Label.Text = "Title 4:"
        '
        'Απάντηση1Label
        '
        Απάντηση1Label.AutoSize = True
        Απάντηση1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Απάντηση1Label.Location = New System.Drawing.Point(3, 0)
        Απάντηση1Label.Name = "Απάντηση1Label"
        Απάντηση1Label.Size = New System.Drawing.Size(79, 53)
        Απάντηση1Label.TabIndex = 56
        Απάντηση1Label.Text = "Answer A:"
        '
        'Απάντηση2Label
        '
        Απάντηση2Label.AutoSize = True
        Απάντηση2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση2Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Απάντηση2Label.Location = New System.Drawing.Point(3, 53)
        Απάντηση2Label.Name = "Απάντηση2Label"
        Απάντηση2Label.Size = New System.Drawing.Size(79, 53)
        Απάντηση2Label.TabIndex = 58
        Απάντηση2Label.Text = "Answer B:"
        '
        'Απάντηση3Label
        '
        Απάντηση3Label.AutoSize = True
        Απάντηση3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση3Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση3Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Απάντηση3Label.Location = New System.Drawing.Point(3, 106)
        Απάντηση3Label.Name = "Απάντηση3Label"
        Απάντηση3Label.Size = New System.Drawing.Size(79, 53)
        Απάντηση3Label.TabIndex = 60
        Απάντηση3Label.Text = "Answer C:"
        '
        'Απάντηση4Label
        '
        Απάντηση4Label.AutoSize = True
        Απάντηση4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση4Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση4Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Απάντηση4Label.Location = New System.Drawing.Point(3, 159)
        Απάντηση4Label.Name = "Απάντηση4Label"
        Απάντηση4Label.Size = New System.Drawing.Size(79, 53)
        Απάντηση4Label.TabIndex = 62
        Απάντηση4Label.Text = "Answer D:"
        '
        'Απάντηση5Label
        '
        Απάντηση5Label.AutoSize = True
        Απάντηση5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Απάντηση5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση5Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Απάντηση5Label.Location = New System.Drawing.Point(3, 212)
        Απάντηση5Label.Name = "Απάντηση5Label"
        Απάντηση5Label.Size = New System.Drawing.Size(79, 54)
        Απάντηση5Label.TabIndex = 64
        Απάντηση5Label.Text = "Answer E:"
        '
        'Φωτο5Label
        '
        Φωτο5Label.AutoSize = True
        Φωτο5Label.BackColor = System.Drawing.Color.Transparent
        Φωτο5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Φωτο5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο5Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο5Label.Location = New System.Drawing.Point(414, 347)
        Φωτο5Label.Name = "Φωτο5Label"
        Φωτο5Label.Size = New System.Drawing.Size(69, 30)
        Φωτο5Label.TabIndex = 76
        Φωτο5Label.Text = "Photo 5:"
        '
        'Όνομα5Label
        '
        Όνομα5Label.AutoSize = True
        Όνομα5Label.BackColor = System.Drawing.Color.Transparent
        Όνομα5Label.Dock = System.Windows.Forms.DockStyle.Fill
        Όνομα5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα5Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα5Label.Location = New System.Drawing.Point(414, 649)
        Όνομα5Label.Name = "Όνομα5Label"
        Όνομα5Label.Size = New System.Drawing.Size(69, 30)
        Όνομα5Label.TabIndex = 78
        Όνομα5Label.Text = "Title 5:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_Φωτοκουίζ_1TableAdapter
        '
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.ClearBeforeFill = True
        '
        'Εισαγωγή_εξέτασηςBindingNavigator
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.BindingSource = Me.Εισαγωγή_εξέτασηςBindingSource
        Me.Εισαγωγή_εξέτασηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.DeleteItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Name = "Εισαγωγή_εξέτασηςBindingNavigator"
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1333, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 0
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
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
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        ' An empty box stands for no ID, as on .NET; Mono cannot parse it as a number and keeps the focus in it.
        AddHandler Me.Κωδικός_μαθητήTextBox.DataBindings("Text").Parse, Sub(sender As Object, e As System.Windows.Forms.ConvertEventArgs) If CStr(e.Value) = "" Then e.Value = System.DBNull.Value
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(532, 57)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(59, 22)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 4
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(532, 86)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(243, 22)
        Me.ΕπώνυμοTextBox.TabIndex = 6
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(532, 115)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(243, 22)
        Me.ΌνομαTextBox.TabIndex = 8
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(532, 143)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(243, 22)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 10
        '
        'Ασκήσεις_Φωτοκουίζ_1BindingSource
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.DataMember = "Ασκήσεις Φωτοκουίζ 1"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(73, 165)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(78, 27)
        Me.ΕνότηταLabel1.TabIndex = 29
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(230, 165)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(92, 27)
        Me.ΟμάδαLabel1.TabIndex = 31
        '
        'Φωτο1PictureBox
        '
        Me.Φωτο1PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Φωτο1PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Φωτο1PictureBox, 2)
        Me.Φωτο1PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο1", True))
        Me.Φωτο1PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο1PictureBox.Location = New System.Drawing.Point(3, 33)
        Me.Φωτο1PictureBox.Name = "Φωτο1PictureBox"
        Me.Φωτο1PictureBox.Size = New System.Drawing.Size(383, 266)
        Me.Φωτο1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο1PictureBox.TabIndex = 33
        Me.Φωτο1PictureBox.TabStop = False
        '
        'Φωτο2PictureBox
        '
        Me.Φωτο2PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Φωτο2PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Φωτο2PictureBox, 2)
        Me.Φωτο2PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο2", True))
        Me.Φωτο2PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο2PictureBox.Location = New System.Drawing.Point(414, 33)
        Me.Φωτο2PictureBox.Name = "Φωτο2PictureBox"
        Me.Φωτο2PictureBox.Size = New System.Drawing.Size(383, 266)
        Me.Φωτο2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο2PictureBox.TabIndex = 35
        Me.Φωτο2PictureBox.TabStop = False
        '
        'Φωτο3PictureBox
        '
        Me.Φωτο3PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Φωτο3PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Φωτο3PictureBox, 2)
        Me.Φωτο3PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο3", True))
        Me.Φωτο3PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο3PictureBox.Location = New System.Drawing.Point(825, 33)
        Me.Φωτο3PictureBox.Name = "Φωτο3PictureBox"
        Me.Φωτο3PictureBox.Size = New System.Drawing.Size(384, 266)
        Me.Φωτο3PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο3PictureBox.TabIndex = 37
        Me.Φωτο3PictureBox.TabStop = False
        '
        'Φωτο4PictureBox
        '
        Me.Φωτο4PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Φωτο4PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Φωτο4PictureBox, 2)
        Me.Φωτο4PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο4", True))
        Me.Φωτο4PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο4PictureBox.Location = New System.Drawing.Point(3, 380)
        Me.Φωτο4PictureBox.Name = "Φωτο4PictureBox"
        Me.Φωτο4PictureBox.Size = New System.Drawing.Size(383, 266)
        Me.Φωτο4PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο4PictureBox.TabIndex = 39
        Me.Φωτο4PictureBox.TabStop = False
        '
        'Όνομα1Label1
        '
        Me.Όνομα1Label1.BackColor = System.Drawing.Color.Transparent
        Me.Όνομα1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα1", True))
        Me.Όνομα1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα1Label1.Location = New System.Drawing.Point(78, 0)
        Me.Όνομα1Label1.Name = "Όνομα1Label1"
        Me.Όνομα1Label1.Size = New System.Drawing.Size(308, 30)
        Me.Όνομα1Label1.TabIndex = 41
        '
        'Όνομα2Label1
        '
        Me.Όνομα2Label1.BackColor = System.Drawing.Color.Transparent
        Me.Όνομα2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα2", True))
        Me.Όνομα2Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα2Label1.Location = New System.Drawing.Point(489, 0)
        Me.Όνομα2Label1.Name = "Όνομα2Label1"
        Me.Όνομα2Label1.Size = New System.Drawing.Size(308, 30)
        Me.Όνομα2Label1.TabIndex = 43
        '
        'Όνομα3Label1
        '
        Me.Όνομα3Label1.BackColor = System.Drawing.Color.Transparent
        Me.Όνομα3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα3", True))
        Me.Όνομα3Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα3Label1.Location = New System.Drawing.Point(900, 0)
        Me.Όνομα3Label1.Name = "Όνομα3Label1"
        Me.Όνομα3Label1.Size = New System.Drawing.Size(309, 30)
        Me.Όνομα3Label1.TabIndex = 45
        '
        'Όνομα4Label1
        '
        Me.Όνομα4Label1.BackColor = System.Drawing.Color.Transparent
        Me.Όνομα4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα4", True))
        Me.Όνομα4Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα4Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα4Label1.Location = New System.Drawing.Point(78, 347)
        Me.Όνομα4Label1.Name = "Όνομα4Label1"
        Me.Όνομα4Label1.Size = New System.Drawing.Size(308, 30)
        Me.Όνομα4Label1.TabIndex = 47
        '
        'Κενό1Label1
        '
        Me.Κενό1Label1.AllowDrop = True
        Me.Κενό1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Κενό1", True))
        Me.Κενό1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κενό1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό1Label1.Location = New System.Drawing.Point(78, 302)
        Me.Κενό1Label1.Name = "Κενό1Label1"
        Me.Κενό1Label1.Size = New System.Drawing.Size(308, 30)
        Me.Κενό1Label1.TabIndex = 49
        '
        'Κενό2Label1
        '
        Me.Κενό2Label1.AllowDrop = True
        Me.Κενό2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Κενό2", True))
        Me.Κενό2Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κενό2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό2Label1.Location = New System.Drawing.Point(489, 302)
        Me.Κενό2Label1.Name = "Κενό2Label1"
        Me.Κενό2Label1.Size = New System.Drawing.Size(308, 30)
        Me.Κενό2Label1.TabIndex = 51
        '
        'Κενό3Label1
        '
        Me.Κενό3Label1.AllowDrop = True
        Me.Κενό3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Κενό3", True))
        Me.Κενό3Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κενό3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό3Label1.Location = New System.Drawing.Point(900, 302)
        Me.Κενό3Label1.Name = "Κενό3Label1"
        Me.Κενό3Label1.Size = New System.Drawing.Size(309, 30)
        Me.Κενό3Label1.TabIndex = 53
        '
        'Κενό4Label1
        '
        Me.Κενό4Label1.AllowDrop = True
        Me.Κενό4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Κενό4", True))
        Me.Κενό4Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κενό4Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό4Label1.Location = New System.Drawing.Point(78, 649)
        Me.Κενό4Label1.Name = "Κενό4Label1"
        Me.Κενό4Label1.Size = New System.Drawing.Size(308, 30)
        Me.Κενό4Label1.TabIndex = 55
        '
        'Απάντηση1Label1
        '
        Me.Απάντηση1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση1", True))
        Me.Απάντηση1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1Label1.Location = New System.Drawing.Point(88, 0)
        Me.Απάντηση1Label1.Name = "Απάντηση1Label1"
        Me.Απάντηση1Label1.Size = New System.Drawing.Size(293, 53)
        Me.Απάντηση1Label1.TabIndex = 57
        '
        'Απάντηση2Label1
        '
        Me.Απάντηση2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση2", True))
        Me.Απάντηση2Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2Label1.Location = New System.Drawing.Point(88, 53)
        Me.Απάντηση2Label1.Name = "Απάντηση2Label1"
        Me.Απάντηση2Label1.Size = New System.Drawing.Size(293, 53)
        Me.Απάντηση2Label1.TabIndex = 59
        '
        'Απάντηση3Label1
        '
        Me.Απάντηση3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση3", True))
        Me.Απάντηση3Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση3Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3Label1.Location = New System.Drawing.Point(88, 106)
        Me.Απάντηση3Label1.Name = "Απάντηση3Label1"
        Me.Απάντηση3Label1.Size = New System.Drawing.Size(293, 53)
        Me.Απάντηση3Label1.TabIndex = 61
        '
        'Απάντηση4Label1
        '
        Me.Απάντηση4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση4", True))
        Me.Απάντηση4Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση4Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4Label1.Location = New System.Drawing.Point(88, 159)
        Me.Απάντηση4Label1.Name = "Απάντηση4Label1"
        Me.Απάντηση4Label1.Size = New System.Drawing.Size(293, 53)
        Me.Απάντηση4Label1.TabIndex = 63
        '
        'Απάντηση5Label1
        '
        Me.Απάντηση5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση5", True))
        Me.Απάντηση5Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Απάντηση5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5Label1.Location = New System.Drawing.Point(88, 212)
        Me.Απάντηση5Label1.Name = "Απάντηση5Label1"
        Me.Απάντηση5Label1.Size = New System.Drawing.Size(293, 54)
        Me.Απάντηση5Label1.TabIndex = 65
        '
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel, Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripLabel, Me.ΟμάδαToolStripTextBox, Me.Επιλογή_ενότητας_ομάδαςToolStripButton})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1333, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 66
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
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
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(173, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter!"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox1, 4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupBox1, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(317, 132)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(228, 98)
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
        Me.Button1.Location = New System.Drawing.Point(13, 55)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(13, 98)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(206, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change Time"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(113, 56)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "STOP"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(160, 22)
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
        Me.Button3.Location = New System.Drawing.Point(211, 56)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "REFRESH"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(26, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TIMER:"
        '
        'Button5
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button5, 2)
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(437, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(338, 48)
        Me.Button5.TabIndex = 68
        Me.Button5.Text = "Insert New Examination"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Button6, 2)
        Me.Button6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(825, 652)
        Me.Button6.Name = "Button6"
        Me.TableLayoutPanel2.SetRowSpan(Me.Button6, 2)
        Me.Button6.Size = New System.Drawing.Size(384, 44)
        Me.Button6.TabIndex = 69
        Me.Button6.Text = "Save Examination"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.Button7, 2)
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(825, 702)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(384, 30)
        Me.Button7.TabIndex = 70
        Me.Button7.Text = "Exit"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(825, 332)
        Me.Label4.Name = "Label4"
        Me.TableLayoutPanel2.SetRowSpan(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(384, 45)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Drag and drop the proposal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " to the empty field :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(944, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 28)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Score:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(1079, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 28)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "% Percent"
        '
        'Φωτοκουίζ_1Label1
        '
        Me.Φωτοκουίζ_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτοκουίζ_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Φωτοκουίζ 1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Φωτοκουίζ_1Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτοκουίζ_1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτοκουίζ_1Label1.ForeColor = System.Drawing.Color.Red
        Me.Φωτοκουίζ_1Label1.Location = New System.Drawing.Point(1017, 112)
        Me.Φωτοκουίζ_1Label1.Name = "Φωτοκουίζ_1Label1"
        Me.Φωτοκουίζ_1Label1.Size = New System.Drawing.Size(56, 28)
        Me.Φωτοκουίζ_1Label1.TabIndex = 74
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.AutoSize = True
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(944, 54)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(67, 29)
        Me.ΕνότηταLabel2.TabIndex = 74
        Me.ΕνότηταLabel2.Text = "Course:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΕνότηταLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΕνότηταLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel3.ForeColor = System.Drawing.Color.Yellow
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1017, 54)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(56, 29)
        Me.ΕνότηταLabel3.TabIndex = 75
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.AutoSize = True
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel2.ForeColor = System.Drawing.Color.Yellow
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(944, 83)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(67, 29)
        Me.ΟμάδαLabel2.TabIndex = 75
        Me.ΟμάδαLabel2.Text = "Chapter:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ΟμάδαLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ΟμάδαLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel3.ForeColor = System.Drawing.Color.Yellow
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1017, 83)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(56, 29)
        Me.ΟμάδαLabel3.TabIndex = 76
        '
        'Φωτο5PictureBox
        '
        Me.Φωτο5PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Φωτο5PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TableLayoutPanel2.SetColumnSpan(Me.Φωτο5PictureBox, 2)
        Me.Φωτο5PictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο5", True))
        Me.Φωτο5PictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Φωτο5PictureBox.Location = New System.Drawing.Point(414, 380)
        Me.Φωτο5PictureBox.Name = "Φωτο5PictureBox"
        Me.Φωτο5PictureBox.Size = New System.Drawing.Size(383, 266)
        Me.Φωτο5PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο5PictureBox.TabIndex = 77
        Me.Φωτο5PictureBox.TabStop = False
        '
        'Κενό5Label1
        '
        Me.Κενό5Label1.AllowDrop = True
        Me.Κενό5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Κενό5", True))
        Me.Κενό5Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Κενό5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κενό5Label1.Location = New System.Drawing.Point(489, 649)
        Me.Κενό5Label1.Name = "Κενό5Label1"
        Me.Κενό5Label1.Size = New System.Drawing.Size(308, 30)
        Me.Κενό5Label1.TabIndex = 78
        '
        'Όνομα5Label1
        '
        Me.Όνομα5Label1.BackColor = System.Drawing.Color.Transparent
        Me.Όνομα5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα5", True))
        Me.Όνομα5Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Όνομα5Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα5Label1.Location = New System.Drawing.Point(489, 347)
        Me.Όνομα5Label1.Name = "Όνομα5Label1"
        Me.Όνομα5Label1.Size = New System.Drawing.Size(308, 30)
        Me.Όνομα5Label1.TabIndex = 79
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 84.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 249.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(ΕνότηταLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel1, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel1, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Κωδικός_μαθητήLabel, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel3, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ΟμάδαLabel2, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel3, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(ΕπώνυμοLabel, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Φωτοκουίζ_1Label1, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(ΌνομαLabel, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕνότηταLabel2, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(ΗμερομηνίαLabel, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Κωδικός_μαθητήTextBox, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ΌνομαTextBox, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΗμερομηνίαDateTimePicker, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(ΟμάδαLabel, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ΕπώνυμοTextBox, 6, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 53)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1212, 192)
        Me.TableLayoutPanel1.TabIndex = 80
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Φωτο1Label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Όνομα1Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button7, 6, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Κενό5Label1, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Όνομα5Label, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Φωτο1PictureBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Φωτο2PictureBox, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Όνομα2Label1, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Φωτο5PictureBox, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Φωτο5Label, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Φωτο2Label, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Κενό4Label1, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Όνομα4Label, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Φωτο3Label, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Φωτο3PictureBox, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Όνομα3Label1, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Όνομα1Label, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Κενό1Label1, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Φωτο4PictureBox, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Φωτο4Label, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Όνομα2Label, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Κενό2Label1, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Όνομα3Label, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Κενό3Label1, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Όνομα4Label1, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Όνομα5Label1, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 6, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Button6, 6, 6)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 251)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 9
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1212, 735)
        Me.TableLayoutPanel2.TabIndex = 81
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Απάντηση1Label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση1Label1, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Απάντηση2Label, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση2Label1, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Απάντηση3Label, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση5Label1, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση4Label1, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Απάντηση3Label1, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Απάντηση4Label, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Απάντηση5Label, 0, 4)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(825, 380)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(384, 266)
        Me.TableLayoutPanel3.TabIndex = 80
        '
        'Form16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form16"
        Me.Text = "PHOTOQUIZ 1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο3PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο4PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Φωτο5PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizSCAN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1TableAdapter As FastQuizSCAN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Φωτοκουίζ_1TableAdapter
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
    Friend WithEvents Φωτο1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο3PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο4PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Όνομα1Label1 As System.Windows.Forms.Label
    Friend WithEvents Όνομα2Label1 As System.Windows.Forms.Label
    Friend WithEvents Όνομα3Label1 As System.Windows.Forms.Label
    Friend WithEvents Όνομα4Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό1Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό2Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό3Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό4Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση1Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση2Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση3Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση4Label1 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση5Label1 As System.Windows.Forms.Label
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStrip As System.Windows.Forms.ToolStrip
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
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Φωτοκουίζ_1Label1 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
    Friend WithEvents Φωτο5PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Κενό5Label1 As System.Windows.Forms.Label
    Friend WithEvents Όνομα5Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
End Class
