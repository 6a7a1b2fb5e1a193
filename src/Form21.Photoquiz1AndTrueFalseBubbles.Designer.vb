Partial Class Form21
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'RBE1CheckBox
        '
        Me.RBE1CheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.RBE1CheckBox.Name = "RBE1CheckBox"
        Me.RBE1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBE1CheckBox.TabIndex = 613
        Me.RBE1CheckBox.UseVisualStyleBackColor = True
        '
        'RBD5CheckBox
        '
        Me.RBD5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBD5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBD5CheckBox.Enabled = False
        Me.RBD5CheckBox.Location = New System.Drawing.Point(329, 76)
        Me.RBD5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBD5CheckBox.Name = "RBD5CheckBox"
        Me.RBD5CheckBox.Size = New System.Drawing.Size(16, 13)
        Me.RBD5CheckBox.TabIndex = 611
        Me.RBD5CheckBox.UseVisualStyleBackColor = True
        '
        'RBC5CheckBox
        '
        Me.RBC5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBC5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBC5CheckBox.Enabled = False
        Me.RBC5CheckBox.Location = New System.Drawing.Point(329, 53)
        Me.RBC5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBC5CheckBox.Name = "RBC5CheckBox"
        Me.RBC5CheckBox.Size = New System.Drawing.Size(16, 13)
        Me.RBC5CheckBox.TabIndex = 601
        Me.RBC5CheckBox.UseVisualStyleBackColor = True
        '
        'RBB5CheckBox
        '
        Me.RBB5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBB5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBB5CheckBox.Enabled = False
        Me.RBB5CheckBox.Location = New System.Drawing.Point(329, 30)
        Me.RBB5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBB5CheckBox.Name = "RBB5CheckBox"
        Me.RBB5CheckBox.Size = New System.Drawing.Size(16, 13)
        Me.RBB5CheckBox.TabIndex = 591
        Me.RBB5CheckBox.UseVisualStyleBackColor = True
        '
        'RBA5CheckBox
        '
        Me.RBA5CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBA5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA5", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBA5CheckBox.Enabled = False
        Me.RBA5CheckBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBA5CheckBox.Location = New System.Drawing.Point(329, 7)
        Me.RBA5CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBA5CheckBox.Name = "RBA5CheckBox"
        Me.RBA5CheckBox.Size = New System.Drawing.Size(16, 13)
        Me.RBA5CheckBox.TabIndex = 581
        Me.RBA5CheckBox.UseVisualStyleBackColor = True
        '
        'RBA4CheckBox
        '
        Me.RBA4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBA4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBA4CheckBox.Enabled = False
        Me.RBA4CheckBox.Location = New System.Drawing.Point(280, 7)
        Me.RBA4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBA4CheckBox.Name = "RBA4CheckBox"
        Me.RBA4CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBA4CheckBox.TabIndex = 579
        Me.RBA4CheckBox.UseVisualStyleBackColor = True
        '
        'RBB4CheckBox
        '
        Me.RBB4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBB4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBB4CheckBox.Enabled = False
        Me.RBB4CheckBox.Location = New System.Drawing.Point(280, 30)
        Me.RBB4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBB4CheckBox.Name = "RBB4CheckBox"
        Me.RBB4CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBB4CheckBox.TabIndex = 589
        Me.RBB4CheckBox.UseVisualStyleBackColor = True
        '
        'RBC4CheckBox
        '
        Me.RBC4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBC4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBC4CheckBox.Enabled = False
        Me.RBC4CheckBox.Location = New System.Drawing.Point(280, 53)
        Me.RBC4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBC4CheckBox.Name = "RBC4CheckBox"
        Me.RBC4CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBC4CheckBox.TabIndex = 599
        Me.RBC4CheckBox.UseVisualStyleBackColor = True
        '
        'RBD4CheckBox
        '
        Me.RBD4CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBD4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD4", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBD4CheckBox.Enabled = False
        Me.RBD4CheckBox.Location = New System.Drawing.Point(280, 76)
        Me.RBD4CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBD4CheckBox.Name = "RBD4CheckBox"
        Me.RBD4CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBD4CheckBox.TabIndex = 609
        Me.RBD4CheckBox.UseVisualStyleBackColor = True
        '
        'RBA3CheckBox
        '
        Me.RBA3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBA3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBA3CheckBox.Enabled = False
        Me.RBA3CheckBox.Location = New System.Drawing.Point(231, 7)
        Me.RBA3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBA3CheckBox.Name = "RBA3CheckBox"
        Me.RBA3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBA3CheckBox.TabIndex = 577
        Me.RBA3CheckBox.UseVisualStyleBackColor = True
        '
        'RBA2CheckBox
        '
        Me.RBA2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBA2CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.RBA2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBA2CheckBox.Enabled = False
        Me.RBA2CheckBox.Location = New System.Drawing.Point(182, 7)
        Me.RBA2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBA2CheckBox.Name = "RBA2CheckBox"
        Me.RBA2CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBA2CheckBox.TabIndex = 575
        Me.RBA2CheckBox.UseVisualStyleBackColor = False
        '
        'RBB3CheckBox
        '
        Me.RBB3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBB3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBB3CheckBox.Enabled = False
        Me.RBB3CheckBox.Location = New System.Drawing.Point(231, 30)
        Me.RBB3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBB3CheckBox.Name = "RBB3CheckBox"
        Me.RBB3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBB3CheckBox.TabIndex = 587
        Me.RBB3CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox71
        '
        Me.PictureBox71.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox71.Location = New System.Drawing.Point(146, 54)
        Me.PictureBox71.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox71.TabIndex = 73
        Me.PictureBox71.TabStop = False
        '
        'RBC3CheckBox
        '
        Me.RBC3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBC3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBC3CheckBox.Enabled = False
        Me.RBC3CheckBox.Location = New System.Drawing.Point(231, 53)
        Me.RBC3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBC3CheckBox.Name = "RBC3CheckBox"
        Me.RBC3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBC3CheckBox.TabIndex = 597
        Me.RBC3CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox76
        '
        Me.PictureBox76.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox76.Location = New System.Drawing.Point(146, 77)
        Me.PictureBox76.Margin = New System.Windows.Forms.Padding(0, 8, 1, 3)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox76.TabIndex = 78
        Me.PictureBox76.TabStop = False
        '
        'RBD3CheckBox
        '
        Me.RBD3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBD3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD3", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBD3CheckBox.Enabled = False
        Me.RBD3CheckBox.Location = New System.Drawing.Point(231, 76)
        Me.RBD3CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBD3CheckBox.Name = "RBD3CheckBox"
        Me.RBD3CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBD3CheckBox.TabIndex = 607
        Me.RBD3CheckBox.UseVisualStyleBackColor = True
        '
        'RBB2CheckBox
        '
        Me.RBB2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBB2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBB2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBB2CheckBox.Enabled = False
        Me.RBB2CheckBox.Location = New System.Drawing.Point(182, 30)
        Me.RBB2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBB2CheckBox.Name = "RBB2CheckBox"
        Me.RBB2CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBB2CheckBox.TabIndex = 585
        Me.RBB2CheckBox.UseVisualStyleBackColor = True
        '
        'RBC2CheckBox
        '
        Me.RBC2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBC2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBC2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBC2CheckBox.Enabled = False
        Me.RBC2CheckBox.Location = New System.Drawing.Point(182, 53)
        Me.RBC2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBC2CheckBox.Name = "RBC2CheckBox"
        Me.RBC2CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBC2CheckBox.TabIndex = 595
        Me.RBC2CheckBox.UseVisualStyleBackColor = True
        '
        'RBD2CheckBox
        '
        Me.RBD2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBD2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBD2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBD2CheckBox.Enabled = False
        Me.RBD2CheckBox.Location = New System.Drawing.Point(182, 76)
        Me.RBD2CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBD2CheckBox.Name = "RBD2CheckBox"
        Me.RBD2CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBD2CheckBox.TabIndex = 605
        Me.RBD2CheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox62
        '
        Me.PictureBox62.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox62.Location = New System.Drawing.Point(196, 8)
        Me.PictureBox62.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox62.TabIndex = 64
        Me.PictureBox62.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox67.Location = New System.Drawing.Point(196, 31)
        Me.PictureBox67.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox67.TabIndex = 69
        Me.PictureBox67.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox72.Location = New System.Drawing.Point(196, 54)
        Me.PictureBox72.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox72.TabIndex = 74
        Me.PictureBox72.TabStop = False
        '
        'PictureBox77
        '
        Me.PictureBox77.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox77.Location = New System.Drawing.Point(196, 77)
        Me.PictureBox77.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox77.TabIndex = 79
        Me.PictureBox77.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox63.Location = New System.Drawing.Point(245, 8)
        Me.PictureBox63.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox63.TabIndex = 65
        Me.PictureBox63.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox68.Location = New System.Drawing.Point(245, 31)
        Me.PictureBox68.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox68.TabIndex = 70
        Me.PictureBox68.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox73.Location = New System.Drawing.Point(245, 54)
        Me.PictureBox73.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox73.TabIndex = 75
        Me.PictureBox73.TabStop = False
        '
        'PictureBox78
        '
        Me.PictureBox78.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox78.Location = New System.Drawing.Point(245, 77)
        Me.PictureBox78.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox78.TabIndex = 80
        Me.PictureBox78.TabStop = False
        '
        'PictureBox64
        '
        Me.PictureBox64.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox64.Location = New System.Drawing.Point(294, 8)
        Me.PictureBox64.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox64.TabIndex = 66
        Me.PictureBox64.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox69.Location = New System.Drawing.Point(294, 31)
        Me.PictureBox69.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox69.TabIndex = 71
        Me.PictureBox69.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox74.Location = New System.Drawing.Point(294, 54)
        Me.PictureBox74.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox74.TabIndex = 76
        Me.PictureBox74.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox79.Location = New System.Drawing.Point(294, 77)
        Me.PictureBox79.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox79.TabIndex = 81
        Me.PictureBox79.TabStop = False
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label79.Location = New System.Drawing.Point(44, 95)
        Me.Label79.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 17)
        Me.Label79.TabIndex = 541
        Me.Label79.Text = "5"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox80
        '
        Me.PictureBox80.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox80.Location = New System.Drawing.Point(96, 99)
        Me.PictureBox80.Margin = New System.Windows.Forms.Padding(8, 7, 1, 7)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(33, 10)
        Me.PictureBox80.TabIndex = 82
        Me.PictureBox80.TabStop = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox81.Location = New System.Drawing.Point(146, 99)
        Me.PictureBox81.Margin = New System.Windows.Forms.Padding(0, 7, 1, 7)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(33, 10)
        Me.PictureBox81.TabIndex = 83
        Me.PictureBox81.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox82.Location = New System.Drawing.Point(196, 99)
        Me.PictureBox82.Margin = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(33, 10)
        Me.PictureBox82.TabIndex = 84
        Me.PictureBox82.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox83.Location = New System.Drawing.Point(245, 99)
        Me.PictureBox83.Margin = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(33, 10)
        Me.PictureBox83.TabIndex = 85
        Me.PictureBox83.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox84.Location = New System.Drawing.Point(294, 99)
        Me.PictureBox84.Margin = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(33, 10)
        Me.PictureBox84.TabIndex = 86
        Me.PictureBox84.TabStop = False
        '
        'RBA1CheckBox
        '
        Me.RBA1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RBA1CheckBox.BackColor = System.Drawing.Color.Transparent
        Me.RBA1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "RBA1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.RBA1CheckBox.Enabled = False
        Me.RBA1CheckBox.ForeColor = System.Drawing.Color.Black
        Me.RBA1CheckBox.Location = New System.Drawing.Point(132, 7)
        Me.RBA1CheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.RBA1CheckBox.Name = "RBA1CheckBox"
        Me.RBA1CheckBox.Size = New System.Drawing.Size(14, 13)
        Me.RBA1CheckBox.TabIndex = 573
        Me.RBA1CheckBox.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnCount = 1
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel41, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.TableLayoutPanel42, 0, 1)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(900, 36)
        Me.TableLayoutPanel30.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 2
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.7305!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 82.2695!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(450, 141)
        Me.TableLayoutPanel30.TabIndex = 10
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.ColumnCount = 5
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.11111!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.33333!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.33333!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.33333!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.4975124!))
        Me.TableLayoutPanel41.Controls.Add(Me.Label78, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label77, 2, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel41.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 1
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(450, 25)
        Me.TableLayoutPanel41.TabIndex = 0
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label78.Location = New System.Drawing.Point(161, 3)
        Me.Label78.Margin = New System.Windows.Forms.Padding(3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 19)
        Me.Label78.TabIndex = 535
        Me.Label78.Text = "T"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label77.Location = New System.Drawing.Point(212, 3)
        Me.Label77.Margin = New System.Windows.Forms.Padding(3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(45, 19)
        Me.Label77.TabIndex = 536
        Me.Label77.Text = "F"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.ColumnCount = 8
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.33333!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.777778!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.111111!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.222222!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.22222!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.02870653!))
        Me.TableLayoutPanel42.Controls.Add(Me.Label103, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label102, 1, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.Label101, 1, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.Label100, 1, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.Label99, 1, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox185, 2, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox187, 2, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox189, 2, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox191, 2, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox193, 2, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.TF1TCheckBox, 3, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.TF5FCheckBox, 5, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.TF4FCheckBox, 5, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.TF3FCheckBox, 5, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.TF2FCheckBox, 5, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.TF1FCheckBox, 5, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.TF2TCheckBox, 3, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.TF3TCheckBox, 3, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.TF4TCheckBox, 3, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.TF5TCheckBox, 3, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox186, 4, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox188, 4, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox190, 4, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox192, 4, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.PictureBox194, 4, 4)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(0, 25)
        Me.TableLayoutPanel42.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 5
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(450, 116)
        Me.TableLayoutPanel42.TabIndex = 1
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label103.Location = New System.Drawing.Point(117, 3)
        Me.Label103.Margin = New System.Windows.Forms.Padding(3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(38, 17)
        Me.Label103.TabIndex = 557
        Me.Label103.Text = "1"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label102.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label102.Location = New System.Drawing.Point(117, 26)
        Me.Label102.Margin = New System.Windows.Forms.Padding(3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(38, 17)
        Me.Label102.TabIndex = 558
        Me.Label102.Text = "2"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label101.Location = New System.Drawing.Point(117, 49)
        Me.Label101.Margin = New System.Windows.Forms.Padding(3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(38, 17)
        Me.Label101.TabIndex = 559
        Me.Label101.Text = "3"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label100.Location = New System.Drawing.Point(117, 72)
        Me.Label100.Margin = New System.Windows.Forms.Padding(3)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(38, 17)
        Me.Label100.TabIndex = 560
        Me.Label100.Text = "4"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label99.Location = New System.Drawing.Point(117, 95)
        Me.Label99.Margin = New System.Windows.Forms.Padding(3, 3, 3, 4)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(38, 17)
        Me.Label99.TabIndex = 561
        Me.Label99.Text = "5"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox185
        '
        Me.PictureBox185.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox185.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox185.Location = New System.Drawing.Point(166, 9)
        Me.PictureBox185.Margin = New System.Windows.Forms.Padding(8, 9, 1, 2)
        Me.PictureBox185.Name = "PictureBox185"
        Me.PictureBox185.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox185.TabIndex = 340
        Me.PictureBox185.TabStop = False
        '
        'PictureBox187
        '
        Me.PictureBox187.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox187.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox187.Location = New System.Drawing.Point(166, 32)
        Me.PictureBox187.Margin = New System.Windows.Forms.Padding(8, 9, 1, 2)
        Me.PictureBox187.Name = "PictureBox187"
        Me.PictureBox187.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox187.TabIndex = 348
        Me.PictureBox187.TabStop = False
        '
        'PictureBox189
        '
        Me.PictureBox189.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox189.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox189.Location = New System.Drawing.Point(166, 55)
        Me.PictureBox189.Margin = New System.Windows.Forms.Padding(8, 9, 1, 2)
        Me.PictureBox189.Name = "PictureBox189"
        Me.PictureBox189.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox189.TabIndex = 346
        Me.PictureBox189.TabStop = False
        '
        'PictureBox191
        '
        Me.PictureBox191.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox191.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox191.Location = New System.Drawing.Point(166, 77)
        Me.PictureBox191.Margin = New System.Windows.Forms.Padding(8, 8, 1, 3)
        Me.PictureBox191.Name = "PictureBox191"
        Me.PictureBox191.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox191.TabIndex = 344
        Me.PictureBox191.TabStop = False
        '
        'PictureBox193
        '
        Me.PictureBox193.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox193.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox193.Location = New System.Drawing.Point(166, 99)
        Me.PictureBox193.Margin = New System.Windows.Forms.Padding(8, 7, 1, 7)
        Me.PictureBox193.Name = "PictureBox193"
        Me.PictureBox193.Size = New System.Drawing.Size(32, 10)
        Me.PictureBox193.TabIndex = 342
        Me.PictureBox193.TabStop = False
        '
        'TF1TCheckBox
        '
        Me.TF1TCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF1TCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF1T", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF1TCheckBox.Enabled = False
        Me.TF1TCheckBox.Location = New System.Drawing.Point(202, 7)
        Me.TF1TCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF1TCheckBox.Name = "TF1TCheckBox"
        Me.TF1TCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF1TCheckBox.TabIndex = 673
        Me.TF1TCheckBox.UseVisualStyleBackColor = True
        '
        'TF5FCheckBox
        '
        Me.TF5FCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF5FCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF5F", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF5FCheckBox.Enabled = False
        Me.TF5FCheckBox.Location = New System.Drawing.Point(253, 98)
        Me.TF5FCheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.TF5FCheckBox.Name = "TF5FCheckBox"
        Me.TF5FCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF5FCheckBox.TabIndex = 691
        Me.TF5FCheckBox.UseVisualStyleBackColor = True
        '
        'TF4FCheckBox
        '
        Me.TF4FCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF4FCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF4F", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF4FCheckBox.Enabled = False
        Me.TF4FCheckBox.Location = New System.Drawing.Point(253, 76)
        Me.TF4FCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF4FCheckBox.Name = "TF4FCheckBox"
        Me.TF4FCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF4FCheckBox.TabIndex = 687
        Me.TF4FCheckBox.UseVisualStyleBackColor = True
        '
        'TF3FCheckBox
        '
        Me.TF3FCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF3FCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF3F", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF3FCheckBox.Enabled = False
        Me.TF3FCheckBox.Location = New System.Drawing.Point(253, 53)
        Me.TF3FCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF3FCheckBox.Name = "TF3FCheckBox"
        Me.TF3FCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF3FCheckBox.TabIndex = 683
        Me.TF3FCheckBox.UseVisualStyleBackColor = True
        '
        'TF2FCheckBox
        '
        Me.TF2FCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF2FCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF2F", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF2FCheckBox.Enabled = False
        Me.TF2FCheckBox.Location = New System.Drawing.Point(253, 30)
        Me.TF2FCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF2FCheckBox.Name = "TF2FCheckBox"
        Me.TF2FCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF2FCheckBox.TabIndex = 679
        Me.TF2FCheckBox.UseVisualStyleBackColor = True
        '
        'TF1FCheckBox
        '
        Me.TF1FCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF1FCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF1F", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF1FCheckBox.Enabled = False
        Me.TF1FCheckBox.Location = New System.Drawing.Point(253, 7)
        Me.TF1FCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF1FCheckBox.Name = "TF1FCheckBox"
        Me.TF1FCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF1FCheckBox.TabIndex = 675
        Me.TF1FCheckBox.UseVisualStyleBackColor = True
        '
        'TF2TCheckBox
        '
        Me.TF2TCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF2TCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF2T", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF2TCheckBox.Enabled = False
        Me.TF2TCheckBox.Location = New System.Drawing.Point(202, 30)
        Me.TF2TCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF2TCheckBox.Name = "TF2TCheckBox"
        Me.TF2TCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF2TCheckBox.TabIndex = 677
        Me.TF2TCheckBox.UseVisualStyleBackColor = True
        '
        'TF3TCheckBox
        '
        Me.TF3TCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF3TCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF3T", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF3TCheckBox.Enabled = False
        Me.TF3TCheckBox.Location = New System.Drawing.Point(202, 53)
        Me.TF3TCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF3TCheckBox.Name = "TF3TCheckBox"
        Me.TF3TCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF3TCheckBox.TabIndex = 681
        Me.TF3TCheckBox.UseVisualStyleBackColor = True
        '
        'TF4TCheckBox
        '
        Me.TF4TCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF4TCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF4T", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF4TCheckBox.Enabled = False
        Me.TF4TCheckBox.Location = New System.Drawing.Point(202, 76)
        Me.TF4TCheckBox.Margin = New System.Windows.Forms.Padding(2, 4, 0, 0)
        Me.TF4TCheckBox.Name = "TF4TCheckBox"
        Me.TF4TCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF4TCheckBox.TabIndex = 685
        Me.TF4TCheckBox.UseVisualStyleBackColor = True
        '
        'TF5TCheckBox
        '
        Me.TF5TCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TF5TCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "TF5T", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.TF5TCheckBox.Enabled = False
        Me.TF5TCheckBox.Location = New System.Drawing.Point(202, 98)
        Me.TF5TCheckBox.Margin = New System.Windows.Forms.Padding(2, 3, 0, 1)
        Me.TF5TCheckBox.Name = "TF5TCheckBox"
        Me.TF5TCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.TF5TCheckBox.TabIndex = 689
        Me.TF5TCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox186
        '
        Me.PictureBox186.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox186.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox186.Location = New System.Drawing.Point(218, 9)
        Me.PictureBox186.Margin = New System.Windows.Forms.Padding(0, 9, 0, 2)
        Me.PictureBox186.Name = "PictureBox186"
        Me.PictureBox186.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox186.TabIndex = 349
        Me.PictureBox186.TabStop = False
        '
        'PictureBox188
        '
        Me.PictureBox188.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox188.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox188.Location = New System.Drawing.Point(218, 32)
        Me.PictureBox188.Margin = New System.Windows.Forms.Padding(0, 9, 0, 2)
        Me.PictureBox188.Name = "PictureBox188"
        Me.PictureBox188.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox188.TabIndex = 347
        Me.PictureBox188.TabStop = False
        '
        'PictureBox190
        '
        Me.PictureBox190.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox190.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox190.Location = New System.Drawing.Point(218, 54)
        Me.PictureBox190.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox190.Name = "PictureBox190"
        Me.PictureBox190.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox190.TabIndex = 345
        Me.PictureBox190.TabStop = False
        '
        'PictureBox192
        '
        Me.PictureBox192.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox192.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox192.Location = New System.Drawing.Point(218, 77)
        Me.PictureBox192.Margin = New System.Windows.Forms.Padding(0, 8, 0, 3)
        Me.PictureBox192.Name = "PictureBox192"
        Me.PictureBox192.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox192.TabIndex = 343
        Me.PictureBox192.TabStop = False
        '
        'PictureBox194
        '
        Me.PictureBox194.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox194.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox194.Location = New System.Drawing.Point(218, 99)
        Me.PictureBox194.Margin = New System.Windows.Forms.Padding(0, 7, 0, 7)
        Me.PictureBox194.Name = "PictureBox194"
        Me.PictureBox194.Size = New System.Drawing.Size(32, 10)
        Me.PictureBox194.TabIndex = 341
        Me.PictureBox194.TabStop = False
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel29, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel28, 1, 1)
    End Sub

End Class
