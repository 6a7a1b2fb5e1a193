Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'PictureBox93
        '
        Me.PictureBox93.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox93.TabIndex = 257
        Me.PictureBox93.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox98.Location = New System.Drawing.Point(285, 54)
        Me.PictureBox98.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox98.TabIndex = 252
        Me.PictureBox98.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox103.Location = New System.Drawing.Point(285, 77)
        Me.PictureBox103.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox103.TabIndex = 247
        Me.PictureBox103.TabStop = False
        '
        'PictureBox108
        '
        Me.PictureBox108.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox108.Location = New System.Drawing.Point(285, 99)
        Me.PictureBox108.Margin = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.PictureBox108.Name = "PictureBox108"
        Me.PictureBox108.Size = New System.Drawing.Size(32, 10)
        Me.PictureBox108.TabIndex = 242
        Me.PictureBox108.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox89.Location = New System.Drawing.Point(334, 9)
        Me.PictureBox89.Margin = New System.Windows.Forms.Padding(0, 9, 1, 2)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox89.TabIndex = 261
        Me.PictureBox89.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox94.Location = New System.Drawing.Point(334, 31)
        Me.PictureBox94.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox94.TabIndex = 256
        Me.PictureBox94.TabStop = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox99.Location = New System.Drawing.Point(334, 54)
        Me.PictureBox99.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox99.TabIndex = 251
        Me.PictureBox99.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox104.Location = New System.Drawing.Point(334, 77)
        Me.PictureBox104.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox104.TabIndex = 246
        Me.PictureBox104.TabStop = False
        '
        'PictureBox109
        '
        Me.PictureBox109.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox109.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox109.Location = New System.Drawing.Point(334, 99)
        Me.PictureBox109.Margin = New System.Windows.Forms.Padding(0, 7, 1, 7)
        Me.PictureBox109.Name = "PictureBox109"
        Me.PictureBox109.Size = New System.Drawing.Size(32, 10)
        Me.PictureBox109.TabIndex = 241
        Me.PictureBox109.TabStop = False
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.ColumnCount = 8
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.66667!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.66667!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.88889!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.88889!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.22222!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.02856327!))
        Me.TableLayoutPanel35.Controls.Add(Me.Label61, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label60, 2, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label59, 3, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label58, 4, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label57, 5, 0)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(450, 25)
        Me.TableLayoutPanel35.TabIndex = 1
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label61.Location = New System.Drawing.Point(132, 3)
        Me.Label61.Margin = New System.Windows.Forms.Padding(3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(42, 19)
        Me.Label61.TabIndex = 515
        Me.Label61.Text = "A"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label60.Location = New System.Drawing.Point(180, 3)
        Me.Label60.Margin = New System.Windows.Forms.Padding(3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 19)
        Me.Label60.TabIndex = 516
        Me.Label60.Text = "B"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label59.Location = New System.Drawing.Point(230, 3)
        Me.Label59.Margin = New System.Windows.Forms.Padding(3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(43, 19)
        Me.Label59.TabIndex = 517
        Me.Label59.Text = "C"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label58.Location = New System.Drawing.Point(279, 3)
        Me.Label58.Margin = New System.Windows.Forms.Padding(3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(43, 19)
        Me.Label58.TabIndex = 518
        Me.Label58.Text = "D"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label57.Location = New System.Drawing.Point(328, 3)
        Me.Label57.Margin = New System.Windows.Forms.Padding(3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(44, 19)
        Me.Label57.TabIndex = 519
        Me.Label57.Text = "E"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 3
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.17117!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.96396!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.09009!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Φωτοκουίζ_2Label1, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label27, 2, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(453, 180)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(444, 29)
        Me.TableLayoutPanel16.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label21.Location = New System.Drawing.Point(123, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 20)
        Me.Label21.TabIndex = 472
        Me.Label21.Text = "GRADE:"
        '
        'Φωτοκουίζ_2Label1
        '
        Me.Φωτοκουίζ_2Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Φωτοκουίζ_2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτοκουίζ_2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Φωτοκουίζ 2", True))
        Me.Φωτοκουίζ_2Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτοκουίζ_2Label1.ForeColor = System.Drawing.Color.Red
        Me.Φωτοκουίζ_2Label1.Location = New System.Drawing.Point(207, 0)
        Me.Φωτοκουίζ_2Label1.Name = "Φωτοκουίζ_2Label1"
        Me.Φωτοκουίζ_2Label1.Size = New System.Drawing.Size(55, 21)
        Me.Φωτοκουίζ_2Label1.TabIndex = 460
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label27.Location = New System.Drawing.Point(268, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 21)
        Me.Label27.TabIndex = 478
        Me.Label27.Text = "%"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.89189!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.18919!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.14415!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Σωστό_ΛάθοςLabel1, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label28, 2, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(903, 180)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(444, 29)
        Me.TableLayoutPanel15.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label22.Location = New System.Drawing.Point(104, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 20)
        Me.Label22.TabIndex = 473
        Me.Label22.Text = "GRADE:"
        '
        'Σωστό_ΛάθοςLabel1
        '
        Me.Σωστό_ΛάθοςLabel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Σωστό_ΛάθοςLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Σωστό_ΛάθοςLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Σωστό-Λάθος", True))
        Me.Σωστό_ΛάθοςLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Σωστό_ΛάθοςLabel1.ForeColor = System.Drawing.Color.Red
        Me.Σωστό_ΛάθοςLabel1.Location = New System.Drawing.Point(188, 0)
        Me.Σωστό_ΛάθοςLabel1.Name = "Σωστό_ΛάθοςLabel1"
        Me.Σωστό_ΛάθοςLabel1.Size = New System.Drawing.Size(56, 21)
        Me.Σωστό_ΛάθοςLabel1.TabIndex = 444
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label28.Location = New System.Drawing.Point(250, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 21)
        Me.Label28.TabIndex = 479
        Me.Label28.Text = "%"
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.48649!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.73874!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.77478!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label20, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Φωτοκουίζ_1Label1, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label26, 2, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 180)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(444, 29)
        Me.TableLayoutPanel14.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label20.Location = New System.Drawing.Point(80, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 20)
        Me.Label20.TabIndex = 471
        Me.Label20.Text = "GRADE:"
        '
        'Φωτοκουίζ_1Label1
        '
        Me.Φωτοκουίζ_1Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Φωτοκουίζ_1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτοκουίζ_1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Φωτοκουίζ 1", True))
        Me.Φωτοκουίζ_1Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Φωτοκουίζ_1Label1.ForeColor = System.Drawing.Color.Red
        Me.Φωτοκουίζ_1Label1.Location = New System.Drawing.Point(164, 0)
        Me.Φωτοκουίζ_1Label1.Name = "Φωτοκουίζ_1Label1"
        Me.Φωτοκουίζ_1Label1.Size = New System.Drawing.Size(55, 21)
        Me.Φωτοκουίζ_1Label1.TabIndex = 458
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label26.Location = New System.Drawing.Point(225, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 21)
        Me.Label26.TabIndex = 477
        Me.Label26.Text = "%"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 4
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 141.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label5, 1, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(444, 30)
        Me.TableLayoutPanel13.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.Location = New System.Drawing.Point(53, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 20)
        Me.Label5.TabIndex = 353
        Me.Label5.Text = "PHOTOQUIZ 1:"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 4
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 143.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(453, 3)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(444, 30)
        Me.TableLayoutPanel17.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.Location = New System.Drawing.Point(102, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 20)
        Me.Label6.TabIndex = 354
        Me.Label6.Text = "PHOTOQUIZ 2:"
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 4
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(903, 3)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(444, 30)
        Me.TableLayoutPanel18.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.Location = New System.Drawing.Point(103, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 20)
        Me.Label7.TabIndex = 355
        Me.Label7.Text = "TRUE-FALSE:"
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 1
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel31, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.TableLayoutPanel32, 0, 1)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(0, 36)
        Me.TableLayoutPanel25.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.7305!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 82.2695!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(450, 141)
        Me.TableLayoutPanel25.TabIndex = 8
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.ColumnCount = 8
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.63722!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.60382!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.71122!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.60382!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.26491!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.71122!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.43912!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.02868255!))
        Me.TableLayoutPanel31.Controls.Add(Me.Label56, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label55, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label54, 3, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label53, 4, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label52, 5, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(450, 25)
        Me.TableLayoutPanel31.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label56.Location = New System.Drawing.Point(91, 3)
        Me.Label56.Margin = New System.Windows.Forms.Padding(3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(46, 19)
        Me.Label56.TabIndex = 510
        Me.Label56.Text = "A"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label55.Location = New System.Drawing.Point(143, 3)
        Me.Label55.Margin = New System.Windows.Forms.Padding(3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(42, 19)
        Me.Label55.TabIndex = 511
        Me.Label55.Text = "B"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label54.Location = New System.Drawing.Point(191, 3)
        Me.Label54.Margin = New System.Windows.Forms.Padding(3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 19)
        Me.Label54.TabIndex = 512
        Me.Label54.Text = "C"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label53.Location = New System.Drawing.Point(243, 3)
        Me.Label53.Margin = New System.Windows.Forms.Padding(3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(40, 19)
        Me.Label53.TabIndex = 513
        Me.Label53.Text = "D"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label52.Location = New System.Drawing.Point(289, 3)
        Me.Label52.Margin = New System.Windows.Forms.Padding(3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(42, 19)
        Me.Label52.TabIndex = 514
        Me.Label52.Text = "E"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.ColumnCount = 14
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.223109!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.57283!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.373347!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.5708!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.587947!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.599262!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.364772!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.5708!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.364772!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.5708!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.364772!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.017148!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.72035!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.09928592!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label83, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label82, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label81, 1, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.Label80, 1, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox60, 2, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox65, 2, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox70, 2, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox75, 2, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.RBB1CheckBox, 3, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.RBC1CheckBox, 3, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.RBD1CheckBox, 3, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox61, 4, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox66, 4, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.RBE5CheckBox, 11, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.RBE4CheckBox, 9, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.RBE3CheckBox, 7, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.RBE2CheckBox, 5, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.RBE1CheckBox, 3, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.RBD5CheckBox, 11, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.RBC5CheckBox, 11, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.RBB5CheckBox, 11, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.RBA5CheckBox, 11, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.RBA4CheckBox, 9, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.RBB4CheckBox, 9, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.RBC4CheckBox, 9, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.RBD4CheckBox, 9, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.RBA3CheckBox, 7, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.RBA2CheckBox, 5, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.RBB3CheckBox, 7, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox71, 4, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.RBC3CheckBox, 7, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox76, 4, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.RBD3CheckBox, 7, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.RBB2CheckBox, 5, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.RBC2CheckBox, 5, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.RBD2CheckBox, 5, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox62, 6, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox67, 6, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox72, 6, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox77, 6, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox63, 8, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox68, 8, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox73, 8, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox78, 8, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox64, 10, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox69, 10, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox74, 10, 2)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox79, 10, 3)
        Me.TableLayoutPanel32.Controls.Add(Me.Label79, 1, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox80, 2, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox81, 4, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox82, 6, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox83, 8, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.PictureBox84, 10, 4)
        Me.TableLayoutPanel32.Controls.Add(Me.RBA1CheckBox, 3, 0)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 5
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(450, 116)
        Me.TableLayoutPanel32.TabIndex = 1
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label83.Location = New System.Drawing.Point(44, 3)
        Me.Label83.Margin = New System.Windows.Forms.Padding(3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(41, 17)
        Me.Label83.TabIndex = 537
        Me.Label83.Text = "1"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label82.Location = New System.Drawing.Point(44, 26)
        Me.Label82.Margin = New System.Windows.Forms.Padding(3)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(41, 17)
        Me.Label82.TabIndex = 538
        Me.Label82.Text = "2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label81.Location = New System.Drawing.Point(44, 49)
        Me.Label81.Margin = New System.Windows.Forms.Padding(3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(41, 17)
        Me.Label81.TabIndex = 539
        Me.Label81.Text = "3"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label80.Location = New System.Drawing.Point(44, 72)
        Me.Label80.Margin = New System.Windows.Forms.Padding(3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(41, 17)
        Me.Label80.TabIndex = 540
        Me.Label80.Text = "4"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox60
        '
        Me.PictureBox60.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox60.Location = New System.Drawing.Point(96, 8)
        Me.PictureBox60.Margin = New System.Windows.Forms.Padding(8, 8, 1, 3)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox60.TabIndex = 62
        Me.PictureBox60.TabStop = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox65.Location = New System.Drawing.Point(96, 31)
        Me.PictureBox65.Margin = New System.Windows.Forms.Padding(8, 8, 1, 3)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox65.TabIndex = 67
        Me.PictureBox65.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox70.Location = New System.Drawing.Point(96, 54)
        Me.PictureBox70.Margin = New System.Windows.Forms.Padding(8, 8, 1, 3)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox70.TabIndex = 72
        Me.PictureBox70.TabStop = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox75.Location = New System.Drawing.Point(96, 77)
        Me.PictureBox75.Margin = New System.Windows.Forms.Padding(8, 8, 1, 3)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox75.TabIndex = 77
        Me.PictureBox75.TabStop = False
        '
        'RBB1CheckBox
        '
        Me.RBB1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBB1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBB1CheckBox.Enabled = False
        Me.RBB1CheckBox.Location = New System.Drawing.Point(132, 30)
        Me.RBB1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBB1CheckBox.Name = "RBB1CheckBox"
        Me.RBB1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBB1CheckBox.TabIndex = 583
        Me.RBB1CheckBox.UseVisualStyleBackColor = True
        '
        'RBC1CheckBox
        '
        Me.RBC1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBC1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBC1CheckBox.Enabled = False
        Me.RBC1CheckBox.Location = New System.Drawing.Point(132, 53)
        Me.RBC1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBC1CheckBox.Name = "RBC1CheckBox"
        Me.RBC1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBC1CheckBox.TabIndex = 593
        Me.RBC1CheckBox.UseVisualStyleBackColor = True
        '
        'RBD1CheckBox
        '
        Me.RBD1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBD1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBD1CheckBox.Enabled = False
        Me.RBD1CheckBox.Location = New System.Drawing.Point(132, 76)
        Me.RBD1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBD1CheckBox.Name = "RBD1CheckBox"
        Me.RBD1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBD1CheckBox.TabIndex = 603
        Me.RBD1CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox61
        '
        Me.PictureBox61.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox61.Location = New System.Drawing.Point(146, 8)
        Me.PictureBox61.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox61.TabIndex = 63
        Me.PictureBox61.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox66.Location = New System.Drawing.Point(146, 31)
        Me.PictureBox66.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox66.TabIndex = 68
        Me.PictureBox66.TabStop = False
        '
        'RBE5CheckBox
        '
        Me.RBE5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBE5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBE5CheckBox.Enabled = False
        Me.RBE5CheckBox.Location = New System.Drawing.Point(329, 98)
        Me.RBE5CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.RBE5CheckBox.Name = "RBE5CheckBox"
        Me.RBE5CheckBox.Size = New System.Drawing.Size(16, 13)
        Me.RBE5CheckBox.TabIndex = 621
        Me.RBE5CheckBox.UseVisualStyleBackColor = True
        '
        'RBE4CheckBox
        '
        Me.RBE4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBE4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBE4CheckBox.Enabled = False
        Me.RBE4CheckBox.Location = New System.Drawing.Point(280, 98)
        Me.RBE4CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.RBE4CheckBox.Name = "RBE4CheckBox"
        Me.RBE4CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBE4CheckBox.TabIndex = 619
        Me.RBE4CheckBox.UseVisualStyleBackColor = True
        '
        'RBE3CheckBox
        '
        Me.RBE3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBE3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBE3CheckBox.Enabled = False
        Me.RBE3CheckBox.Location = New System.Drawing.Point(231, 98)
        Me.RBE3CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.RBE3CheckBox.Name = "RBE3CheckBox"
        Me.RBE3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBE3CheckBox.TabIndex = 617
        Me.RBE3CheckBox.UseVisualStyleBackColor = True
        '
        'RBE2CheckBox
        '
        Me.RBE2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBE2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBE2CheckBox.Enabled = False
        Me.RBE2CheckBox.Location = New System.Drawing.Point(182, 98)
        Me.RBE2CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.RBE2CheckBox.Name = "RBE2CheckBox"
        Me.RBE2CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBE2CheckBox.TabIndex = 615
        Me.RBE2CheckBox.UseVisualStyleBackColor = True
        '
        'RBE1CheckBox
        '
        Me.RBE1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBE1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBE1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBE1CheckBox.Enabled = False
        Me.RBE1CheckBox.Location = New System.Drawing.Point(132, 98)
    End Sub

End Class
