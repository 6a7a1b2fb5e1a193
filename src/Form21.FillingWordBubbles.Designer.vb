Partial Class Form21
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel26, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel22, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel21, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel20, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel19, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel23, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel24, 2, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 457)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.58442!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 66.88312!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 17.08861!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(1350, 212)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 1
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel40, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.TableLayoutPanel39, 0, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(900, 33)
        Me.TableLayoutPanel29.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 2
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.90141!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 83.09859!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(450, 142)
        Me.TableLayoutPanel29.TabIndex = 11
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.ColumnCount = 14
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.33333!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.22222!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.888889!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.111111!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.555556!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.777778!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.555556!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.333333!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.09886209!))
        Me.TableLayoutPanel40.Controls.Add(Me.Label108, 1, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label107, 1, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.Label106, 1, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.Label105, 1, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.Label104, 1, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox160, 2, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox165, 2, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox170, 2, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox175, 2, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox180, 2, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.FW1ACheckBox, 3, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.FW2ACheckBox, 3, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.FW3ACheckBox, 3, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.FW4ACheckBox, 3, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.FW5ACheckBox, 3, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox161, 4, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox166, 4, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox171, 4, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox176, 4, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox181, 4, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.FW1BCheckBox, 5, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.FW2BCheckBox, 5, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.FW3BCheckBox, 5, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.FW4BCheckBox, 5, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.FW5BCheckBox, 5, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox162, 6, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox167, 6, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox172, 6, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox177, 6, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox182, 6, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.FW1CCheckBox, 7, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.FW2CCheckBox, 7, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.FW3CCheckBox, 7, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.FW4CCheckBox, 7, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.FW5CCheckBox, 7, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.FW5ECheckBox, 11, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.FW4ECheckBox, 11, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.FW3ECheckBox, 11, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.FW2ECheckBox, 11, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.FW1ECheckBox, 11, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.FW1DCheckBox, 9, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.FW2DCheckBox, 9, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.FW3DCheckBox, 9, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.FW4DCheckBox, 9, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.FW5DCheckBox, 9, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox163, 8, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox168, 8, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox173, 8, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox178, 8, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox183, 8, 4)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox164, 10, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox169, 10, 1)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox174, 10, 2)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox179, 10, 3)
        Me.TableLayoutPanel40.Controls.Add(Me.PictureBox184, 10, 4)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel40.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 5
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(450, 118)
        Me.TableLayoutPanel40.TabIndex = 4
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label108.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label108.Location = New System.Drawing.Point(117, 3)
        Me.Label108.Margin = New System.Windows.Forms.Padding(3)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(40, 17)
        Me.Label108.TabIndex = 562
        Me.Label108.Text = "1"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label107.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label107.Location = New System.Drawing.Point(117, 26)
        Me.Label107.Margin = New System.Windows.Forms.Padding(3)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(40, 17)
        Me.Label107.TabIndex = 563
        Me.Label107.Text = "2"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label106.Location = New System.Drawing.Point(117, 49)
        Me.Label106.Margin = New System.Windows.Forms.Padding(3)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(40, 17)
        Me.Label106.TabIndex = 564
        Me.Label106.Text = "3"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label105.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label105.Location = New System.Drawing.Point(117, 72)
        Me.Label105.Margin = New System.Windows.Forms.Padding(3)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(40, 17)
        Me.Label105.TabIndex = 565
        Me.Label105.Text = "4"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label104.Location = New System.Drawing.Point(117, 95)
        Me.Label104.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(40, 18)
        Me.Label104.TabIndex = 566
        Me.Label104.Text = "5"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox160
        '
        Me.PictureBox160.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox160.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox160.Location = New System.Drawing.Point(166, 7)
        Me.PictureBox160.Margin = New System.Windows.Forms.Padding(6, 7, 1, 4)
        Me.PictureBox160.Name = "PictureBox160"
        Me.PictureBox160.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox160.TabIndex = 315
        Me.PictureBox160.TabStop = False
        '
        'PictureBox165
        '
        Me.PictureBox165.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox165.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox165.Location = New System.Drawing.Point(166, 29)
        Me.PictureBox165.Margin = New System.Windows.Forms.Padding(6, 6, 1, 5)
        Me.PictureBox165.Name = "PictureBox165"
        Me.PictureBox165.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox165.TabIndex = 335
        Me.PictureBox165.TabStop = False
        '
        'PictureBox170
        '
        Me.PictureBox170.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox170.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox170.Location = New System.Drawing.Point(166, 51)
        Me.PictureBox170.Margin = New System.Windows.Forms.Padding(6, 5, 1, 6)
        Me.PictureBox170.Name = "PictureBox170"
        Me.PictureBox170.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox170.TabIndex = 330
        Me.PictureBox170.TabStop = False
        '
        'PictureBox175
        '
        Me.PictureBox175.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox175.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox175.Location = New System.Drawing.Point(166, 73)
        Me.PictureBox175.Margin = New System.Windows.Forms.Padding(6, 4, 1, 7)
        Me.PictureBox175.Name = "PictureBox175"
        Me.PictureBox175.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox175.TabIndex = 325
        Me.PictureBox175.TabStop = False
        '
        'PictureBox180
        '
        Me.PictureBox180.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox180.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox180.Location = New System.Drawing.Point(166, 96)
        Me.PictureBox180.Margin = New System.Windows.Forms.Padding(6, 4, 1, 10)
        Me.PictureBox180.Name = "PictureBox180"
        Me.PictureBox180.Size = New System.Drawing.Size(33, 12)
        Me.PictureBox180.TabIndex = 320
        Me.PictureBox180.TabStop = False
        '
        'FW1ACheckBox
        '
        Me.FW1ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW1ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW1ACheckBox.Enabled = False
        Me.FW1ACheckBox.Location = New System.Drawing.Point(202, 5)
        Me.FW1ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW1ACheckBox.Name = "FW1ACheckBox"
        Me.FW1ACheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW1ACheckBox.TabIndex = 793
        Me.FW1ACheckBox.UseVisualStyleBackColor = True
        '
        'FW2ACheckBox
        '
        Me.FW2ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW2ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW2ACheckBox.Enabled = False
        Me.FW2ACheckBox.Location = New System.Drawing.Point(202, 28)
        Me.FW2ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW2ACheckBox.Name = "FW2ACheckBox"
        Me.FW2ACheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW2ACheckBox.TabIndex = 803
        Me.FW2ACheckBox.UseVisualStyleBackColor = True
        '
        'FW3ACheckBox
        '
        Me.FW3ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW3ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW3ACheckBox.Enabled = False
        Me.FW3ACheckBox.Location = New System.Drawing.Point(202, 51)
        Me.FW3ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW3ACheckBox.Name = "FW3ACheckBox"
        Me.FW3ACheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW3ACheckBox.TabIndex = 813
        Me.FW3ACheckBox.UseVisualStyleBackColor = True
        '
        'FW4ACheckBox
        '
        Me.FW4ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW4ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW4ACheckBox.Enabled = False
        Me.FW4ACheckBox.Location = New System.Drawing.Point(202, 74)
        Me.FW4ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW4ACheckBox.Name = "FW4ACheckBox"
        Me.FW4ACheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW4ACheckBox.TabIndex = 823
        Me.FW4ACheckBox.UseVisualStyleBackColor = True
        '
        'FW5ACheckBox
        '
        Me.FW5ACheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW5ACheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5A", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW5ACheckBox.Enabled = False
        Me.FW5ACheckBox.Location = New System.Drawing.Point(202, 97)
        Me.FW5ACheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.FW5ACheckBox.Name = "FW5ACheckBox"
        Me.FW5ACheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW5ACheckBox.TabIndex = 833
        Me.FW5ACheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox161
        '
        Me.PictureBox161.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox161.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox161.Location = New System.Drawing.Point(217, 7)
        Me.PictureBox161.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        Me.PictureBox161.Name = "PictureBox161"
        Me.PictureBox161.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox161.TabIndex = 339
        Me.PictureBox161.TabStop = False
        '
        'PictureBox166
        '
        Me.PictureBox166.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox166.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox166.Location = New System.Drawing.Point(217, 29)
        Me.PictureBox166.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        Me.PictureBox166.Name = "PictureBox166"
        Me.PictureBox166.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox166.TabIndex = 334
        Me.PictureBox166.TabStop = False
        '
        'PictureBox171
        '
        Me.PictureBox171.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox171.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox171.Location = New System.Drawing.Point(217, 51)
        Me.PictureBox171.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        Me.PictureBox171.Name = "PictureBox171"
        Me.PictureBox171.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox171.TabIndex = 329
        Me.PictureBox171.TabStop = False
        '
        'PictureBox176
        '
        Me.PictureBox176.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox176.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox176.Location = New System.Drawing.Point(217, 73)
        Me.PictureBox176.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        Me.PictureBox176.Name = "PictureBox176"
        Me.PictureBox176.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox176.TabIndex = 324
        Me.PictureBox176.TabStop = False
        '
        'PictureBox181
        '
        Me.PictureBox181.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox181.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox181.Location = New System.Drawing.Point(217, 96)
        Me.PictureBox181.Margin = New System.Windows.Forms.Padding(0, 4, 1, 10)
        Me.PictureBox181.Name = "PictureBox181"
        Me.PictureBox181.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox181.TabIndex = 319
        Me.PictureBox181.TabStop = False
        '
        'FW1BCheckBox
        '
        Me.FW1BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW1BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW1BCheckBox.Enabled = False
        Me.FW1BCheckBox.Location = New System.Drawing.Point(252, 5)
        Me.FW1BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW1BCheckBox.Name = "FW1BCheckBox"
        Me.FW1BCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW1BCheckBox.TabIndex = 795
        Me.FW1BCheckBox.UseVisualStyleBackColor = True
        '
        'FW2BCheckBox
        '
        Me.FW2BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW2BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW2BCheckBox.Enabled = False
        Me.FW2BCheckBox.Location = New System.Drawing.Point(252, 28)
        Me.FW2BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW2BCheckBox.Name = "FW2BCheckBox"
        Me.FW2BCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW2BCheckBox.TabIndex = 805
        Me.FW2BCheckBox.UseVisualStyleBackColor = True
        '
        'FW3BCheckBox
        '
        Me.FW3BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW3BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW3BCheckBox.Enabled = False
        Me.FW3BCheckBox.Location = New System.Drawing.Point(252, 51)
        Me.FW3BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW3BCheckBox.Name = "FW3BCheckBox"
        Me.FW3BCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW3BCheckBox.TabIndex = 815
        Me.FW3BCheckBox.UseVisualStyleBackColor = True
        '
        'FW4BCheckBox
        '
        Me.FW4BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW4BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW4BCheckBox.Enabled = False
        Me.FW4BCheckBox.Location = New System.Drawing.Point(252, 74)
        Me.FW4BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW4BCheckBox.Name = "FW4BCheckBox"
        Me.FW4BCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW4BCheckBox.TabIndex = 825
        Me.FW4BCheckBox.UseVisualStyleBackColor = True
        '
        'FW5BCheckBox
        '
        Me.FW5BCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW5BCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5B", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW5BCheckBox.Enabled = False
        Me.FW5BCheckBox.Location = New System.Drawing.Point(252, 97)
        Me.FW5BCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.FW5BCheckBox.Name = "FW5BCheckBox"
        Me.FW5BCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW5BCheckBox.TabIndex = 835
        Me.FW5BCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox162
        '
        Me.PictureBox162.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox162.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox162.Location = New System.Drawing.Point(267, 7)
        Me.PictureBox162.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        Me.PictureBox162.Name = "PictureBox162"
        Me.PictureBox162.Size = New System.Drawing.Size(31, 12)
        Me.PictureBox162.TabIndex = 338
        Me.PictureBox162.TabStop = False
        '
        'PictureBox167
        '
        Me.PictureBox167.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox167.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox167.Location = New System.Drawing.Point(267, 29)
        Me.PictureBox167.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        Me.PictureBox167.Name = "PictureBox167"
        Me.PictureBox167.Size = New System.Drawing.Size(31, 12)
        Me.PictureBox167.TabIndex = 333
        Me.PictureBox167.TabStop = False
        '
        'PictureBox172
        '
        Me.PictureBox172.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox172.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox172.Location = New System.Drawing.Point(267, 51)
        Me.PictureBox172.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        Me.PictureBox172.Name = "PictureBox172"
        Me.PictureBox172.Size = New System.Drawing.Size(31, 12)
        Me.PictureBox172.TabIndex = 328
        Me.PictureBox172.TabStop = False
        '
        'PictureBox177
        '
        Me.PictureBox177.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox177.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox177.Location = New System.Drawing.Point(267, 73)
        Me.PictureBox177.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        Me.PictureBox177.Name = "PictureBox177"
        Me.PictureBox177.Size = New System.Drawing.Size(31, 12)
        Me.PictureBox177.TabIndex = 323
        Me.PictureBox177.TabStop = False
        '
        'PictureBox182
        '
        Me.PictureBox182.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox182.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox182.Location = New System.Drawing.Point(267, 96)
        Me.PictureBox182.Margin = New System.Windows.Forms.Padding(0, 4, 1, 10)
        Me.PictureBox182.Name = "PictureBox182"
        Me.PictureBox182.Size = New System.Drawing.Size(31, 12)
        Me.PictureBox182.TabIndex = 318
        Me.PictureBox182.TabStop = False
        '
        'FW1CCheckBox
        '
        Me.FW1CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW1CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW1CCheckBox.Enabled = False
        Me.FW1CCheckBox.Location = New System.Drawing.Point(301, 5)
        Me.FW1CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW1CCheckBox.Name = "FW1CCheckBox"
        Me.FW1CCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW1CCheckBox.TabIndex = 797
        Me.FW1CCheckBox.UseVisualStyleBackColor = True
        '
        'FW2CCheckBox
        '
        Me.FW2CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW2CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW2CCheckBox.Enabled = False
        Me.FW2CCheckBox.Location = New System.Drawing.Point(301, 28)
        Me.FW2CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW2CCheckBox.Name = "FW2CCheckBox"
        Me.FW2CCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW2CCheckBox.TabIndex = 807
        Me.FW2CCheckBox.UseVisualStyleBackColor = True
        '
        'FW3CCheckBox
        '
        Me.FW3CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW3CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW3CCheckBox.Enabled = False
        Me.FW3CCheckBox.Location = New System.Drawing.Point(301, 51)
        Me.FW3CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW3CCheckBox.Name = "FW3CCheckBox"
        Me.FW3CCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW3CCheckBox.TabIndex = 817
        Me.FW3CCheckBox.UseVisualStyleBackColor = True
        '
        'FW4CCheckBox
        '
        Me.FW4CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW4CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW4CCheckBox.Enabled = False
        Me.FW4CCheckBox.Location = New System.Drawing.Point(301, 74)
        Me.FW4CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW4CCheckBox.Name = "FW4CCheckBox"
        Me.FW4CCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW4CCheckBox.TabIndex = 827
        Me.FW4CCheckBox.UseVisualStyleBackColor = True
        '
        'FW5CCheckBox
        '
        Me.FW5CCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW5CCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5C", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW5CCheckBox.Enabled = False
        Me.FW5CCheckBox.Location = New System.Drawing.Point(301, 97)
        Me.FW5CCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.FW5CCheckBox.Name = "FW5CCheckBox"
        Me.FW5CCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW5CCheckBox.TabIndex = 837
        Me.FW5CCheckBox.UseVisualStyleBackColor = True
        '
        'FW5ECheckBox
        '
        Me.FW5ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW5ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW5ECheckBox.Enabled = False
        Me.FW5ECheckBox.Location = New System.Drawing.Point(400, 97)
        Me.FW5ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.FW5ECheckBox.Name = "FW5ECheckBox"
        Me.FW5ECheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW5ECheckBox.TabIndex = 841
        Me.FW5ECheckBox.UseVisualStyleBackColor = True
        '
        'FW4ECheckBox
        '
        Me.FW4ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW4ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW4ECheckBox.Enabled = False
        Me.FW4ECheckBox.Location = New System.Drawing.Point(400, 74)
        Me.FW4ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW4ECheckBox.Name = "FW4ECheckBox"
        Me.FW4ECheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW4ECheckBox.TabIndex = 831
        Me.FW4ECheckBox.UseVisualStyleBackColor = True
        '
        'FW3ECheckBox
        '
        Me.FW3ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW3ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW3ECheckBox.Enabled = False
        Me.FW3ECheckBox.Location = New System.Drawing.Point(400, 51)
        Me.FW3ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW3ECheckBox.Name = "FW3ECheckBox"
        Me.FW3ECheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW3ECheckBox.TabIndex = 821
        Me.FW3ECheckBox.UseVisualStyleBackColor = True
        '
        'FW2ECheckBox
        '
        Me.FW2ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW2ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW2ECheckBox.Enabled = False
        Me.FW2ECheckBox.Location = New System.Drawing.Point(400, 28)
        Me.FW2ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW2ECheckBox.Name = "FW2ECheckBox"
        Me.FW2ECheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW2ECheckBox.TabIndex = 811
        Me.FW2ECheckBox.UseVisualStyleBackColor = True
        '
        'FW1ECheckBox
        '
        Me.FW1ECheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW1ECheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1E", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW1ECheckBox.Enabled = False
        Me.FW1ECheckBox.Location = New System.Drawing.Point(400, 5)
        Me.FW1ECheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW1ECheckBox.Name = "FW1ECheckBox"
        Me.FW1ECheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW1ECheckBox.TabIndex = 801
        Me.FW1ECheckBox.UseVisualStyleBackColor = True
        '
        'FW1DCheckBox
        '
        Me.FW1DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW1DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW1D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW1DCheckBox.Enabled = False
        Me.FW1DCheckBox.Location = New System.Drawing.Point(350, 5)
        Me.FW1DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW1DCheckBox.Name = "FW1DCheckBox"
        Me.FW1DCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW1DCheckBox.TabIndex = 799
        Me.FW1DCheckBox.UseVisualStyleBackColor = True
        '
        'FW2DCheckBox
        '
        Me.FW2DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW2DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW2D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW2DCheckBox.Enabled = False
        Me.FW2DCheckBox.Location = New System.Drawing.Point(350, 28)
        Me.FW2DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW2DCheckBox.Name = "FW2DCheckBox"
        Me.FW2DCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW2DCheckBox.TabIndex = 809
        Me.FW2DCheckBox.UseVisualStyleBackColor = True
        '
        'FW3DCheckBox
        '
        Me.FW3DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW3DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW3D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW3DCheckBox.Enabled = False
        Me.FW3DCheckBox.Location = New System.Drawing.Point(350, 51)
        Me.FW3DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW3DCheckBox.Name = "FW3DCheckBox"
        Me.FW3DCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW3DCheckBox.TabIndex = 819
        Me.FW3DCheckBox.UseVisualStyleBackColor = True
        '
        'FW4DCheckBox
        '
        Me.FW4DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW4DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW4D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW4DCheckBox.Enabled = False
        Me.FW4DCheckBox.Location = New System.Drawing.Point(350, 74)
        Me.FW4DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.FW4DCheckBox.Name = "FW4DCheckBox"
        Me.FW4DCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW4DCheckBox.TabIndex = 829
        Me.FW4DCheckBox.UseVisualStyleBackColor = True
        '
        'FW5DCheckBox
        '
        Me.FW5DCheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FW5DCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Right_Scanning_AnswersBindingSource, "FW5D", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.FW5DCheckBox.Enabled = False
        Me.FW5DCheckBox.Location = New System.Drawing.Point(350, 97)
        Me.FW5DCheckBox.Margin = New System.Windows.Forms.Padding(2, 0, 0, 3)
        Me.FW5DCheckBox.Name = "FW5DCheckBox"
        Me.FW5DCheckBox.Size = New System.Drawing.Size(14, 13)
        Me.FW5DCheckBox.TabIndex = 839
        Me.FW5DCheckBox.UseVisualStyleBackColor = True
        '
        'PictureBox163
        '
        Me.PictureBox163.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox163.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox163.Location = New System.Drawing.Point(315, 7)
        Me.PictureBox163.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        Me.PictureBox163.Name = "PictureBox163"
        Me.PictureBox163.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox163.TabIndex = 337
        Me.PictureBox163.TabStop = False
        '
        'PictureBox168
        '
        Me.PictureBox168.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox168.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox168.Location = New System.Drawing.Point(315, 29)
        Me.PictureBox168.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        Me.PictureBox168.Name = "PictureBox168"
        Me.PictureBox168.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox168.TabIndex = 332
        Me.PictureBox168.TabStop = False
        '
        'PictureBox173
        '
        Me.PictureBox173.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox173.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox173.Location = New System.Drawing.Point(315, 51)
        Me.PictureBox173.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        Me.PictureBox173.Name = "PictureBox173"
        Me.PictureBox173.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox173.TabIndex = 327
        Me.PictureBox173.TabStop = False
        '
        'PictureBox178
        '
        Me.PictureBox178.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox178.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox178.Location = New System.Drawing.Point(315, 73)
        Me.PictureBox178.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        Me.PictureBox178.Name = "PictureBox178"
        Me.PictureBox178.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox178.TabIndex = 322
        Me.PictureBox178.TabStop = False
        '
        'PictureBox183
        '
        Me.PictureBox183.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox183.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox183.Location = New System.Drawing.Point(315, 96)
        Me.PictureBox183.Margin = New System.Windows.Forms.Padding(0, 4, 1, 10)
        Me.PictureBox183.Name = "PictureBox183"
        Me.PictureBox183.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox183.TabIndex = 317
        Me.PictureBox183.TabStop = False
        '
        'PictureBox164
        '
        Me.PictureBox164.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox164.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox164.Location = New System.Drawing.Point(365, 7)
        Me.PictureBox164.Margin = New System.Windows.Forms.Padding(0, 7, 1, 4)
        Me.PictureBox164.Name = "PictureBox164"
        Me.PictureBox164.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox164.TabIndex = 336
        Me.PictureBox164.TabStop = False
        '
        'PictureBox169
        '
        Me.PictureBox169.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox169.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox169.Location = New System.Drawing.Point(365, 29)
        Me.PictureBox169.Margin = New System.Windows.Forms.Padding(0, 6, 1, 5)
        Me.PictureBox169.Name = "PictureBox169"
        Me.PictureBox169.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox169.TabIndex = 331
        Me.PictureBox169.TabStop = False
        '
        'PictureBox174
        '
        Me.PictureBox174.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox174.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox174.Location = New System.Drawing.Point(365, 51)
        Me.PictureBox174.Margin = New System.Windows.Forms.Padding(0, 5, 1, 6)
        Me.PictureBox174.Name = "PictureBox174"
        Me.PictureBox174.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox174.TabIndex = 326
        Me.PictureBox174.TabStop = False
        '
        'PictureBox179
        '
        Me.PictureBox179.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox179.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox179.Location = New System.Drawing.Point(365, 73)
        Me.PictureBox179.Margin = New System.Windows.Forms.Padding(0, 4, 1, 7)
        Me.PictureBox179.Name = "PictureBox179"
        Me.PictureBox179.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox179.TabIndex = 321
        Me.PictureBox179.TabStop = False
        '
        'PictureBox184
        '
        Me.PictureBox184.BackColor = System.Drawing.Color.DeepPink
        Me.PictureBox184.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox184.Location = New System.Drawing.Point(365, 96)
        Me.PictureBox184.Margin = New System.Windows.Forms.Padding(0, 4, 1, 10)
        Me.PictureBox184.Name = "PictureBox184"
        Me.PictureBox184.Size = New System.Drawing.Size(32, 12)
        Me.PictureBox184.TabIndex = 316
        Me.PictureBox184.TabStop = False
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.ColumnCount = 8
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.55556!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.44444!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11111!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.88889!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.88889!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.33333!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.333333!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.02856327!))
        Me.TableLayoutPanel39.Controls.Add(Me.Label76, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label75, 2, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label74, 3, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label73, 4, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label72, 5, 0)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 1
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(450, 24)
        Me.TableLayoutPanel39.TabIndex = 3
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label76.Location = New System.Drawing.Point(163, 3)
        Me.Label76.Margin = New System.Windows.Forms.Padding(3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 18)
        Me.Label76.TabIndex = 530
        Me.Label76.Text = "A"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label75.Location = New System.Drawing.Point(210, 3)
        Me.Label75.Margin = New System.Windows.Forms.Padding(3)
        Me.Label75.Name = "Label75"
    End Sub

End Class
