Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Label75.Size = New System.Drawing.Size(44, 18)
        Label75.TabIndex = 531
        Label75.Text = "B"
        Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Label74.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label74.Location = New System.Drawing.Point(260, 3)
        Label74.Margin = New System.Windows.Forms.Padding(3)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(43, 18)
        Label74.TabIndex = 532
        Label74.Text = "C"
        Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Label73.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label73.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label73.Location = New System.Drawing.Point(309, 3)
        Label73.Margin = New System.Windows.Forms.Padding(3)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(43, 18)
        Label73.TabIndex = 533
        Label73.Text = "D"
        Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Label72.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label72.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label72.Location = New System.Drawing.Point(358, 3)
        Label72.Margin = New System.Windows.Forms.Padding(3)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(45, 18)
        Label72.TabIndex = 534
        Label72.Text = "E"
        Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel28
        '
        TableLayoutPanel28.ColumnCount = 1
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.Controls.Add(TableLayoutPanel38, 0, 1)
        TableLayoutPanel28.Controls.Add(TableLayoutPanel37, 0, 0)
        TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel28.Location = New System.Drawing.Point(450, 33)
        TableLayoutPanel28.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel28.Name = "TableLayoutPanel28"
        TableLayoutPanel28.RowCount = 2
        TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.90141!))
        TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.09859!))
        TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel28.Size = New System.Drawing.Size(450, 142)
        TableLayoutPanel28.TabIndex = 10
        '
        'TableLayoutPanel38
        '
        TableLayoutPanel38.ColumnCount = 14
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.22222!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.66667!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.888889!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.555556!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.555556!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.77778!))
        TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.09886207!))
        TableLayoutPanel38.Controls.Add(Label98, 1, 0)
        TableLayoutPanel38.Controls.Add(Label97, 1, 1)
        TableLayoutPanel38.Controls.Add(Label96, 1, 2)
        TableLayoutPanel38.Controls.Add(Label95, 1, 3)
        TableLayoutPanel38.Controls.Add(Label94, 1, 4)
        TableLayoutPanel38.Controls.Add(PictureBox135, 2, 0)
        TableLayoutPanel38.Controls.Add(PictureBox140, 2, 1)
        TableLayoutPanel38.Controls.Add(PictureBox145, 2, 2)
        TableLayoutPanel38.Controls.Add(PictureBox150, 2, 3)
        TableLayoutPanel38.Controls.Add(MC5ECheckBox, 11, 4)
        TableLayoutPanel38.Controls.Add(MC4ECheckBox, 11, 3)
        TableLayoutPanel38.Controls.Add(MC3ECheckBox, 11, 2)
        TableLayoutPanel38.Controls.Add(MC2ECheckBox, 11, 1)
        TableLayoutPanel38.Controls.Add(MC1ECheckBox, 11, 0)
        TableLayoutPanel38.Controls.Add(MC1DCheckBox, 9, 0)
        TableLayoutPanel38.Controls.Add(MC2DCheckBox, 9, 1)
        TableLayoutPanel38.Controls.Add(MC3DCheckBox, 9, 2)
        TableLayoutPanel38.Controls.Add(MC4DCheckBox, 9, 3)
        TableLayoutPanel38.Controls.Add(MC5DCheckBox, 9, 4)
        TableLayoutPanel38.Controls.Add(MC1CCheckBox, 7, 0)
        TableLayoutPanel38.Controls.Add(MC1BCheckBox, 5, 0)
        TableLayoutPanel38.Controls.Add(MC2CCheckBox, 7, 1)
        TableLayoutPanel38.Controls.Add(MC1ACheckBox, 3, 0)
        TableLayoutPanel38.Controls.Add(MC3CCheckBox, 7, 2)
        TableLayoutPanel38.Controls.Add(PictureBox155, 2, 4)
        TableLayoutPanel38.Controls.Add(MC4CCheckBox, 7, 3)
        TableLayoutPanel38.Controls.Add(MC2BCheckBox, 5, 1)
        TableLayoutPanel38.Controls.Add(MC5CCheckBox, 7, 4)
        TableLayoutPanel38.Controls.Add(MC2ACheckBox, 3, 1)
        TableLayoutPanel38.Controls.Add(MC3ACheckBox, 3, 2)
        TableLayoutPanel38.Controls.Add(MC3BCheckBox, 5, 2)
        TableLayoutPanel38.Controls.Add(MC4ACheckBox, 3, 3)
        TableLayoutPanel38.Controls.Add(MC5ACheckBox, 3, 4)
        TableLayoutPanel38.Controls.Add(PictureBox159, 10, 4)
        TableLayoutPanel38.Controls.Add(PictureBox154, 10, 3)
        TableLayoutPanel38.Controls.Add(PictureBox149, 10, 2)
        TableLayoutPanel38.Controls.Add(PictureBox144, 10, 1)
        TableLayoutPanel38.Controls.Add(PictureBox139, 10, 0)
        TableLayoutPanel38.Controls.Add(MC4BCheckBox, 5, 3)
        TableLayoutPanel38.Controls.Add(PictureBox136, 4, 0)
        TableLayoutPanel38.Controls.Add(PictureBox141, 4, 1)
        TableLayoutPanel38.Controls.Add(MC5BCheckBox, 5, 4)
        TableLayoutPanel38.Controls.Add(PictureBox146, 4, 2)
        TableLayoutPanel38.Controls.Add(PictureBox151, 4, 3)
        TableLayoutPanel38.Controls.Add(PictureBox156, 4, 4)
        TableLayoutPanel38.Controls.Add(PictureBox137, 6, 0)
        TableLayoutPanel38.Controls.Add(PictureBox142, 6, 1)
        TableLayoutPanel38.Controls.Add(PictureBox147, 6, 2)
        TableLayoutPanel38.Controls.Add(PictureBox138, 8, 0)
        TableLayoutPanel38.Controls.Add(PictureBox143, 8, 1)
        TableLayoutPanel38.Controls.Add(PictureBox148, 8, 2)
        TableLayoutPanel38.Controls.Add(PictureBox153, 8, 3)
        TableLayoutPanel38.Controls.Add(PictureBox158, 8, 4)
        TableLayoutPanel38.Controls.Add(PictureBox152, 6, 3)
        TableLayoutPanel38.Controls.Add(PictureBox157, 6, 4)
        TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel38.Location = New System.Drawing.Point(0, 24)
        TableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel38.Name = "TableLayoutPanel38"
        TableLayoutPanel38.RowCount = 5
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        TableLayoutPanel38.Size = New System.Drawing.Size(450, 118)
        TableLayoutPanel38.TabIndex = 3
        '
        'Label98
        '
        Label98.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label98.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label98.Location = New System.Drawing.Point(85, 3)
        Label98.Margin = New System.Windows.Forms.Padding(3)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(42, 17)
        Label98.TabIndex = 552
        Label98.Text = "1"
        Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Label97.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label97.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label97.Location = New System.Drawing.Point(85, 26)
        Label97.Margin = New System.Windows.Forms.Padding(3)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(42, 17)
        Label97.TabIndex = 553
        Label97.Text = "2"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Label96.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label96.Location = New System.Drawing.Point(85, 49)
        Label96.Margin = New System.Windows.Forms.Padding(3)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(42, 17)
        Label96.TabIndex = 554
        Label96.Text = "3"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Label95.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label95.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label95.Location = New System.Drawing.Point(85, 72)
        Label95.Margin = New System.Windows.Forms.Padding(3)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(42, 17)
        Label95.TabIndex = 555
        Label95.Text = "4"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Label94.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label94.Dock = System.Windows.Forms.DockStyle.Fill
        Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label94.Location = New System.Drawing.Point(85, 95)
        Label94.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(42, 18)
        Label94.TabIndex = 556
        Label94.Text = "5"
        Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox135
        '
        PictureBox135.BackColor = System.Drawing.Color.DeepPink
        PictureBox135.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox135.Location = New System.Drawing.Point(136, 7)
        PictureBox135.Margin = New System.Windows.Forms.Padding(6, 7, 1, 4)
        PictureBox135.Name = "PictureBox135"
        PictureBox135.Size = New System.Drawing.Size(33, 12)
        PictureBox135.TabIndex = 290
        PictureBox135.TabStop = False
        '
        'PictureBox140
        '
        PictureBox140.BackColor = System.Drawing.Color.DeepPink
        PictureBox140.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox140.Location = New System.Drawing.Point(136, 29)
        PictureBox140.Margin = New System.Windows.Forms.Padding(6, 6, 1, 5)
        PictureBox140.Name = "PictureBox140"
        PictureBox140.Size = New System.Drawing.Size(33, 12)
        PictureBox140.TabIndex = 310
        PictureBox140.TabStop = False
        '
        'PictureBox145
        '
        PictureBox145.BackColor = System.Drawing.Color.DeepPink
        PictureBox145.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox145.Location = New System.Drawing.Point(136, 51)
        PictureBox145.Margin = New System.Windows.Forms.Padding(6, 5, 1, 6)
        PictureBox145.Name = "PictureBox145"
        PictureBox145.Size = New System.Drawing.Size(33, 12)
        PictureBox145.TabIndex = 305
        PictureBox145.TabStop = False
        '
        'PictureBox150
        '
        PictureBox150.BackColor = System.Drawing.Color.DeepPink
        PictureBox150.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox150.Location = New System.Drawing.Point(136, 73)
        PictureBox150.Margin = New System.Windows.Forms.Padding(6, 4, 1, 7)
        PictureBox150.Name = "PictureBox150"
        PictureBox150.Size = New System.Drawing.Size(33, 12)
        PictureBox150.TabIndex = 300
        PictureBox150.TabStop = False
        '
        'MC5ECheckBox
        '
        MC5ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC5ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC5E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC5ECheckBox.Enabled = False
        MC5ECheckBox.Location = New System.Drawing.Point(370, 97)
        MC5ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        MC5ECheckBox.Name = "MC5ECheckBox"
        MC5ECheckBox.Size = New System.Drawing.Size(15, 13)
        MC5ECheckBox.TabIndex = 791
        MC5ECheckBox.UseVisualStyleBackColor = True
        '
        'MC4ECheckBox
        '
        MC4ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC4ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC4E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC4ECheckBox.Enabled = False
        MC4ECheckBox.Location = New System.Drawing.Point(370, 74)
        MC4ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC4ECheckBox.Name = "MC4ECheckBox"
        MC4ECheckBox.Size = New System.Drawing.Size(15, 13)
        MC4ECheckBox.TabIndex = 781
        MC4ECheckBox.UseVisualStyleBackColor = True
        '
        'MC3ECheckBox
        '
        MC3ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC3ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC3E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC3ECheckBox.Enabled = False
        MC3ECheckBox.Location = New System.Drawing.Point(370, 51)
        MC3ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC3ECheckBox.Name = "MC3ECheckBox"
        MC3ECheckBox.Size = New System.Drawing.Size(15, 13)
        MC3ECheckBox.TabIndex = 771
        MC3ECheckBox.UseVisualStyleBackColor = True
        '
        'MC2ECheckBox
        '
        MC2ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC2ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC2E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC2ECheckBox.Enabled = False
        MC2ECheckBox.Location = New System.Drawing.Point(370, 28)
        MC2ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC2ECheckBox.Name = "MC2ECheckBox"
        MC2ECheckBox.Size = New System.Drawing.Size(15, 13)
        MC2ECheckBox.TabIndex = 761
        MC2ECheckBox.UseVisualStyleBackColor = True
        '
        'MC1ECheckBox
        '
        MC1ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC1ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC1E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC1ECheckBox.Enabled = False
        MC1ECheckBox.Location = New System.Drawing.Point(370, 5)
        MC1ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC1ECheckBox.Name = "MC1ECheckBox"
        MC1ECheckBox.Size = New System.Drawing.Size(15, 13)
        MC1ECheckBox.TabIndex = 751
        MC1ECheckBox.UseVisualStyleBackColor = True
        '
        'MC1DCheckBox
        '
        MC1DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC1DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC1D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC1DCheckBox.Enabled = False
        MC1DCheckBox.Location = New System.Drawing.Point(320, 5)
        MC1DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC1DCheckBox.Name = "MC1DCheckBox"
        MC1DCheckBox.Size = New System.Drawing.Size(13, 13)
        MC1DCheckBox.TabIndex = 749
        MC1DCheckBox.UseVisualStyleBackColor = True
        '
        'MC2DCheckBox
        '
        MC2DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC2DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC2D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC2DCheckBox.Enabled = False
        MC2DCheckBox.Location = New System.Drawing.Point(320, 28)
        MC2DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC2DCheckBox.Name = "MC2DCheckBox"
        MC2DCheckBox.Size = New System.Drawing.Size(13, 13)
        MC2DCheckBox.TabIndex = 759
        MC2DCheckBox.UseVisualStyleBackColor = True
        '
        'MC3DCheckBox
        '
        MC3DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC3DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC3D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC3DCheckBox.Enabled = False
        MC3DCheckBox.Location = New System.Drawing.Point(320, 51)
        MC3DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC3DCheckBox.Name = "MC3DCheckBox"
        MC3DCheckBox.Size = New System.Drawing.Size(13, 13)
        MC3DCheckBox.TabIndex = 769
        MC3DCheckBox.UseVisualStyleBackColor = True
        '
        'MC4DCheckBox
        '
        MC4DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC4DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC4D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC4DCheckBox.Enabled = False
        MC4DCheckBox.Location = New System.Drawing.Point(320, 74)
        MC4DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC4DCheckBox.Name = "MC4DCheckBox"
        MC4DCheckBox.Size = New System.Drawing.Size(13, 13)
        MC4DCheckBox.TabIndex = 779
        MC4DCheckBox.UseVisualStyleBackColor = True
        '
        'MC5DCheckBox
        '
        MC5DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC5DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC5D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC5DCheckBox.Enabled = False
        MC5DCheckBox.Location = New System.Drawing.Point(320, 97)
        MC5DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        MC5DCheckBox.Name = "MC5DCheckBox"
        MC5DCheckBox.Size = New System.Drawing.Size(13, 13)
        MC5DCheckBox.TabIndex = 789
        MC5DCheckBox.UseVisualStyleBackColor = True
        '
        'MC1CCheckBox
        '
        MC1CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC1CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC1C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC1CCheckBox.Enabled = False
        MC1CCheckBox.Location = New System.Drawing.Point(271, 5)
        MC1CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC1CCheckBox.Name = "MC1CCheckBox"
        MC1CCheckBox.Size = New System.Drawing.Size(14, 13)
        MC1CCheckBox.TabIndex = 747
        MC1CCheckBox.UseVisualStyleBackColor = True
        '
        'MC1BCheckBox
        '
        MC1BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC1BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC1B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC1BCheckBox.Enabled = False
        MC1BCheckBox.Location = New System.Drawing.Point(221, 5)
        MC1BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC1BCheckBox.Name = "MC1BCheckBox"
        MC1BCheckBox.Size = New System.Drawing.Size(14, 13)
        MC1BCheckBox.TabIndex = 745
        MC1BCheckBox.UseVisualStyleBackColor = True
        '
        'MC2CCheckBox
        '
        MC2CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC2CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC2C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC2CCheckBox.Enabled = False
        MC2CCheckBox.Location = New System.Drawing.Point(271, 28)
        MC2CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC2CCheckBox.Name = "MC2CCheckBox"
        MC2CCheckBox.Size = New System.Drawing.Size(14, 13)
        MC2CCheckBox.TabIndex = 757
        MC2CCheckBox.UseVisualStyleBackColor = True
        '
        'MC1ACheckBox
        '
        MC1ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC1ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC1A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC1ACheckBox.Enabled = False
        MC1ACheckBox.Location = New System.Drawing.Point(172, 5)
        MC1ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC1ACheckBox.Name = "MC1ACheckBox"
        MC1ACheckBox.Size = New System.Drawing.Size(13, 13)
        MC1ACheckBox.TabIndex = 743
        MC1ACheckBox.UseVisualStyleBackColor = True
        '
        'MC3CCheckBox
        '
        MC3CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC3CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC3C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC3CCheckBox.Enabled = False
        MC3CCheckBox.Location = New System.Drawing.Point(271, 51)
        MC3CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC3CCheckBox.Name = "MC3CCheckBox"
        MC3CCheckBox.Size = New System.Drawing.Size(14, 13)
        MC3CCheckBox.TabIndex = 767
        MC3CCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox155
        '
        PictureBox155.BackColor = System.Drawing.Color.DeepPink
        PictureBox155.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox155.Location = New System.Drawing.Point(136, 95)
        PictureBox155.Margin = New System.Windows.Forms.Padding(6, 3, 1, 11)
        PictureBox155.Name = "PictureBox155"
        PictureBox155.Size = New System.Drawing.Size(33, 12)
        PictureBox155.TabIndex = 295
        PictureBox155.TabStop = False
        '
        'MC4CCheckBox
        '
        MC4CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC4CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC4C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC4CCheckBox.Enabled = False
        MC4CCheckBox.Location = New System.Drawing.Point(271, 74)
        MC4CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC4CCheckBox.Name = "MC4CCheckBox"
        MC4CCheckBox.Size = New System.Drawing.Size(14, 13)
        MC4CCheckBox.TabIndex = 777
        MC4CCheckBox.UseVisualStyleBackColor = True
        '
        'MC2BCheckBox
        '
        MC2BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC2BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC2B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC2BCheckBox.Enabled = False
        MC2BCheckBox.Location = New System.Drawing.Point(221, 28)
        MC2BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC2BCheckBox.Name = "MC2BCheckBox"
        MC2BCheckBox.Size = New System.Drawing.Size(14, 13)
        MC2BCheckBox.TabIndex = 755
        MC2BCheckBox.UseVisualStyleBackColor = True
        '
        'MC5CCheckBox
        '
        MC5CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC5CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC5C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC5CCheckBox.Enabled = False
        MC5CCheckBox.Location = New System.Drawing.Point(271, 97)
        MC5CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        MC5CCheckBox.Name = "MC5CCheckBox"
        MC5CCheckBox.Size = New System.Drawing.Size(14, 13)
        MC5CCheckBox.TabIndex = 787
        MC5CCheckBox.UseVisualStyleBackColor = True
        '
        'MC2ACheckBox
        '
        MC2ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC2ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC2A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC2ACheckBox.Enabled = False
        MC2ACheckBox.Location = New System.Drawing.Point(172, 28)
        MC2ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC2ACheckBox.Name = "MC2ACheckBox"
        MC2ACheckBox.Size = New System.Drawing.Size(13, 13)
        MC2ACheckBox.TabIndex = 753
        MC2ACheckBox.UseVisualStyleBackColor = True
        '
        'MC3ACheckBox
        '
        MC3ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC3ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC3A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC3ACheckBox.Enabled = False
        MC3ACheckBox.Location = New System.Drawing.Point(172, 51)
        MC3ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC3ACheckBox.Name = "MC3ACheckBox"
        MC3ACheckBox.Size = New System.Drawing.Size(13, 13)
        MC3ACheckBox.TabIndex = 763
        MC3ACheckBox.UseVisualStyleBackColor = True
        '
        'MC3BCheckBox
        '
        MC3BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC3BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC3B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC3BCheckBox.Enabled = False
        MC3BCheckBox.Location = New System.Drawing.Point(221, 51)
        MC3BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC3BCheckBox.Name = "MC3BCheckBox"
        MC3BCheckBox.Size = New System.Drawing.Size(14, 13)
        MC3BCheckBox.TabIndex = 765
        MC3BCheckBox.UseVisualStyleBackColor = True
        '
        'MC4ACheckBox
        '
        MC4ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC4ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC4A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC4ACheckBox.Enabled = False
        MC4ACheckBox.Location = New System.Drawing.Point(172, 74)
        MC4ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC4ACheckBox.Name = "MC4ACheckBox"
        MC4ACheckBox.Size = New System.Drawing.Size(13, 13)
        MC4ACheckBox.TabIndex = 773
        MC4ACheckBox.UseVisualStyleBackColor = True
        '
        'MC5ACheckBox
        '
        MC5ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC5ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC5A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC5ACheckBox.Enabled = False
        MC5ACheckBox.Location = New System.Drawing.Point(172, 97)
        MC5ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        MC5ACheckBox.Name = "MC5ACheckBox"
        MC5ACheckBox.Size = New System.Drawing.Size(13, 13)
        MC5ACheckBox.TabIndex = 783
        MC5ACheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox159
        '
        PictureBox159.BackColor = System.Drawing.Color.DeepPink
        PictureBox159.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox159.Location = New System.Drawing.Point(335, 95)
        PictureBox159.Margin = New System.Windows.Forms.Padding(0, 3, 1, 11)
        PictureBox159.Name = "PictureBox159"
        PictureBox159.Size = New System.Drawing.Size(32, 12)
        PictureBox159.TabIndex = 291
        PictureBox159.TabStop = False
        '
        'PictureBox154
        '
        PictureBox154.BackColor = System.Drawing.Color.DeepPink
        PictureBox154.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox154.Location = New System.Drawing.Point(335, 73)
        PictureBox154.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        PictureBox154.Name = "PictureBox154"
        PictureBox154.Size = New System.Drawing.Size(32, 12)
        PictureBox154.TabIndex = 296
        PictureBox154.TabStop = False
        '
        'PictureBox149
        '
        PictureBox149.BackColor = System.Drawing.Color.DeepPink
        PictureBox149.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox149.Location = New System.Drawing.Point(335, 51)
        PictureBox149.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        PictureBox149.Name = "PictureBox149"
        PictureBox149.Size = New System.Drawing.Size(32, 12)
        PictureBox149.TabIndex = 301
        PictureBox149.TabStop = False
        '
        'PictureBox144
        '
        PictureBox144.BackColor = System.Drawing.Color.DeepPink
        PictureBox144.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox144.Location = New System.Drawing.Point(335, 29)
        PictureBox144.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        PictureBox144.Name = "PictureBox144"
        PictureBox144.Size = New System.Drawing.Size(32, 12)
        PictureBox144.TabIndex = 306
        PictureBox144.TabStop = False
        '
        'PictureBox139
        '
        PictureBox139.BackColor = System.Drawing.Color.DeepPink
        PictureBox139.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox139.Location = New System.Drawing.Point(335, 7)
        PictureBox139.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        PictureBox139.Name = "PictureBox139"
        PictureBox139.Size = New System.Drawing.Size(32, 12)
        PictureBox139.TabIndex = 311
        PictureBox139.TabStop = False
        '
        'MC4BCheckBox
        '
        MC4BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC4BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC4B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC4BCheckBox.Enabled = False
        MC4BCheckBox.Location = New System.Drawing.Point(221, 74)
        MC4BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        MC4BCheckBox.Name = "MC4BCheckBox"
        MC4BCheckBox.Size = New System.Drawing.Size(14, 13)
        MC4BCheckBox.TabIndex = 775
        MC4BCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox136
        '
        PictureBox136.BackColor = System.Drawing.Color.DeepPink
        PictureBox136.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox136.Location = New System.Drawing.Point(186, 7)
        PictureBox136.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        PictureBox136.Name = "PictureBox136"
        PictureBox136.Size = New System.Drawing.Size(32, 12)
        PictureBox136.TabIndex = 314
        PictureBox136.TabStop = False
        '
        'PictureBox141
        '
        PictureBox141.BackColor = System.Drawing.Color.DeepPink
        PictureBox141.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox141.Location = New System.Drawing.Point(186, 29)
        PictureBox141.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        PictureBox141.Name = "PictureBox141"
        PictureBox141.Size = New System.Drawing.Size(32, 12)
        PictureBox141.TabIndex = 309
        PictureBox141.TabStop = False
        '
        'MC5BCheckBox
        '
        MC5BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        MC5BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Right_Scanning_AnswersBindingSource, "MC5B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        MC5BCheckBox.Enabled = False
        MC5BCheckBox.Location = New System.Drawing.Point(221, 97)
        MC5BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        MC5BCheckBox.Name = "MC5BCheckBox"
        MC5BCheckBox.Size = New System.Drawing.Size(14, 13)
        MC5BCheckBox.TabIndex = 785
        MC5BCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox146
        '
        PictureBox146.BackColor = System.Drawing.Color.DeepPink
        PictureBox146.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox146.Location = New System.Drawing.Point(186, 51)
        PictureBox146.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        PictureBox146.Name = "PictureBox146"
        PictureBox146.Size = New System.Drawing.Size(32, 12)
        PictureBox146.TabIndex = 304
        PictureBox146.TabStop = False
        '
        'PictureBox151
        '
        PictureBox151.BackColor = System.Drawing.Color.DeepPink
        PictureBox151.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox151.Location = New System.Drawing.Point(186, 73)
        PictureBox151.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        PictureBox151.Name = "PictureBox151"
        PictureBox151.Size = New System.Drawing.Size(32, 12)
        PictureBox151.TabIndex = 299
        PictureBox151.TabStop = False
        '
        'PictureBox156
        '
        PictureBox156.BackColor = System.Drawing.Color.DeepPink
        PictureBox156.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox156.Location = New System.Drawing.Point(186, 95)
        PictureBox156.Margin = New System.Windows.Forms.Padding(0, 3, 1, 11)
        PictureBox156.Name = "PictureBox156"
        PictureBox156.Size = New System.Drawing.Size(32, 12)
        PictureBox156.TabIndex = 294
        PictureBox156.TabStop = False
        '
        'PictureBox137
        '
        PictureBox137.BackColor = System.Drawing.Color.DeepPink
        PictureBox137.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox137.Location = New System.Drawing.Point(236, 7)
        PictureBox137.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        PictureBox137.Name = "PictureBox137"
        PictureBox137.Size = New System.Drawing.Size(32, 12)
        PictureBox137.TabIndex = 313
        PictureBox137.TabStop = False
        '
        'PictureBox142
        '
        PictureBox142.BackColor = System.Drawing.Color.DeepPink
        PictureBox142.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox142.Location = New System.Drawing.Point(236, 29)
        PictureBox142.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        PictureBox142.Name = "PictureBox142"
        PictureBox142.Size = New System.Drawing.Size(32, 12)
        PictureBox142.TabIndex = 308
        PictureBox142.TabStop = False
        '
        'PictureBox147
        '
        PictureBox147.BackColor = System.Drawing.Color.DeepPink
        PictureBox147.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox147.Location = New System.Drawing.Point(236, 51)
        PictureBox147.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        PictureBox147.Name = "PictureBox147"
        PictureBox147.Size = New System.Drawing.Size(32, 12)
        PictureBox147.TabIndex = 303
        PictureBox147.TabStop = False
        '
        'PictureBox138
        '
        PictureBox138.BackColor = System.Drawing.Color.DeepPink
        PictureBox138.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox138.Location = New System.Drawing.Point(285, 7)
        PictureBox138.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        PictureBox138.Name = "PictureBox138"
        PictureBox138.Size = New System.Drawing.Size(31, 12)
        PictureBox138.TabIndex = 312
        PictureBox138.TabStop = False
        '
        'PictureBox143
        '
        PictureBox143.BackColor = System.Drawing.Color.DeepPink
        PictureBox143.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox143.Location = New System.Drawing.Point(285, 29)
        PictureBox143.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        PictureBox143.Name = "PictureBox143"
        PictureBox143.Size = New System.Drawing.Size(31, 12)
        PictureBox143.TabIndex = 307
        PictureBox143.TabStop = False
        '
        'PictureBox148
        '
        PictureBox148.BackColor = System.Drawing.Color.DeepPink
        PictureBox148.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox148.Location = New System.Drawing.Point(285, 51)
        PictureBox148.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        PictureBox148.Name = "PictureBox148"
        PictureBox148.Size = New System.Drawing.Size(31, 12)
        PictureBox148.TabIndex = 302
        PictureBox148.TabStop = False
        '
        'PictureBox153
        '
        PictureBox153.BackColor = System.Drawing.Color.DeepPink
        PictureBox153.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox153.Location = New System.Drawing.Point(285, 73)
        PictureBox153.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        PictureBox153.Name = "PictureBox153"
        PictureBox153.Size = New System.Drawing.Size(31, 12)
        PictureBox153.TabIndex = 297
        PictureBox153.TabStop = False
        '
        'PictureBox158
        '
        PictureBox158.BackColor = System.Drawing.Color.DeepPink
        PictureBox158.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox158.Location = New System.Drawing.Point(285, 95)
        PictureBox158.Margin = New System.Windows.Forms.Padding(0, 3, 1, 11)
        PictureBox158.Name = "PictureBox158"
        PictureBox158.Size = New System.Drawing.Size(31, 12)
        PictureBox158.TabIndex = 292
        PictureBox158.TabStop = False
        '
        'PictureBox152
        '
        PictureBox152.BackColor = System.Drawing.Color.DeepPink
        PictureBox152.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox152.Location = New System.Drawing.Point(236, 73)
        PictureBox152.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        PictureBox152.Name = "PictureBox152"
        PictureBox152.Size = New System.Drawing.Size(32, 12)
        PictureBox152.TabIndex = 298
        PictureBox152.TabStop = False
        '
        'PictureBox157
        '
        PictureBox157.BackColor = System.Drawing.Color.DeepPink
        PictureBox157.Dock = System.Windows.Forms.DockStyle.Fill
        PictureBox157.Location = New System.Drawing.Point(236, 95)
        PictureBox157.Margin = New System.Windows.Forms.Padding(0, 3, 1, 11)
        PictureBox157.Name = "PictureBox157"
        PictureBox157.Size = New System.Drawing.Size(32, 12)
        PictureBox157.TabIndex = 293
        PictureBox157.TabStop = False
        '
        'TableLayoutPanel37
        '
        TableLayoutPanel37.ColumnCount = 8
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.88889!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.66667!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.88889!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.77778!))
        TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.02856327!))
        TableLayoutPanel37.Controls.Add(Label71, 1, 0)
        TableLayoutPanel37.Controls.Add(Label70, 2, 0)
        TableLayoutPanel37.Controls.Add(Label69, 3, 0)
        TableLayoutPanel37.Controls.Add(Label68, 4, 0)
        TableLayoutPanel37.Controls.Add(Label67, 5, 0)
        TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel37.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel37.Name = "TableLayoutPanel37"
        TableLayoutPanel37.RowCount = 1
        TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel37.Size = New System.Drawing.Size(450, 24)
        TableLayoutPanel37.TabIndex = 2
        '
        'Label71
        '
        Label71.BackColor = System.Drawing.SystemColors.ActiveBorder
        Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
    End Sub

End Class
