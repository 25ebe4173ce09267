Partial Class D3375
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.PGOODStatBox)
        Me.GroupBox8.Controls.Add(Me.Label70)
        Me.GroupBox8.Controls.Add(Me.RSTBReadBox)
        Me.GroupBox8.Controls.Add(Me.RSTBWriteBox)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG8)
        Me.GroupBox8.Controls.Add(Me.LabelPG8)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB8)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG7)
        Me.GroupBox8.Controls.Add(Me.LabelPG7)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB7)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG6)
        Me.GroupBox8.Controls.Add(Me.LabelPG6)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB6)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG5)
        Me.GroupBox8.Controls.Add(Me.LabelPG5)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB5)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG4)
        Me.GroupBox8.Controls.Add(Me.LabelPG4)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB4)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG3)
        Me.GroupBox8.Controls.Add(Me.LabelPG3)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB3)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG2)
        Me.GroupBox8.Controls.Add(Me.LabelPG2)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB2)
        Me.GroupBox8.Controls.Add(Me.CheckIRQBPG1)
        Me.GroupBox8.Controls.Add(Me.LabelPG1)
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.CheckRSTB1)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox8.Location = New System.Drawing.Point(643, 70)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(162, 383)
        Me.GroupBox8.TabIndex = 140
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "PGOOD"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Silver
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(109, 291)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(52, 18)
        Me.Label71.TabIndex = 175
        Me.Label71.Text = "Write"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Silver
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(109, 336)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(44, 17)
        Me.Label72.TabIndex = 174
        Me.Label72.Text = "Read"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Silver
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(58, 336)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(45, 17)
        Me.Label70.TabIndex = 170
        Me.Label70.Text = "Read"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Silver
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(1, 291)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(52, 18)
        Me.Label20.TabIndex = 167
        Me.Label20.Text = "Write"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(1, 336)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(55, 17)
        Me.Label21.TabIndex = 166
        Me.Label21.Text = "Read"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckIRQBPG8
        '
        Me.CheckIRQBPG8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG8.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG8.Location = New System.Drawing.Point(111, 250)
        Me.CheckIRQBPG8.Name = "CheckIRQBPG8"
        Me.CheckIRQBPG8.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG8.TabIndex = 163
        Me.CheckIRQBPG8.Text = "LO"
        Me.CheckIRQBPG8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG8.UseVisualStyleBackColor = False
        '
        'LabelPG8
        '
        Me.LabelPG8.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG8.Location = New System.Drawing.Point(52, 250)
        Me.LabelPG8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG8.Name = "LabelPG8"
        Me.LabelPG8.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG8.TabIndex = 162
        Me.LabelPG8.Text = "PG8 LO"
        Me.LabelPG8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB8
        '
        Me.CheckRSTB8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB8.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB8.Checked = True
        Me.CheckRSTB8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB8.Location = New System.Drawing.Point(0, 250)
        Me.CheckRSTB8.Name = "CheckRSTB8"
        Me.CheckRSTB8.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB8.TabIndex = 161
        Me.CheckRSTB8.Text = "HI"
        Me.CheckRSTB8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB8.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG7
        '
        Me.CheckIRQBPG7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG7.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG7.Location = New System.Drawing.Point(111, 223)
        Me.CheckIRQBPG7.Name = "CheckIRQBPG7"
        Me.CheckIRQBPG7.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG7.TabIndex = 160
        Me.CheckIRQBPG7.Text = "LO"
        Me.CheckIRQBPG7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG7.UseVisualStyleBackColor = False
        '
        'LabelPG7
        '
        Me.LabelPG7.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG7.Location = New System.Drawing.Point(52, 223)
        Me.LabelPG7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG7.Name = "LabelPG7"
        Me.LabelPG7.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG7.TabIndex = 159
        Me.LabelPG7.Text = "PG7 LO"
        Me.LabelPG7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB7
        '
        Me.CheckRSTB7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB7.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB7.Checked = True
        Me.CheckRSTB7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB7.Location = New System.Drawing.Point(0, 223)
        Me.CheckRSTB7.Name = "CheckRSTB7"
        Me.CheckRSTB7.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB7.TabIndex = 158
        Me.CheckRSTB7.Text = "HI"
        Me.CheckRSTB7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB7.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG6
        '
        Me.CheckIRQBPG6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG6.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG6.Location = New System.Drawing.Point(111, 196)
        Me.CheckIRQBPG6.Name = "CheckIRQBPG6"
        Me.CheckIRQBPG6.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG6.TabIndex = 157
        Me.CheckIRQBPG6.Text = "LO"
        Me.CheckIRQBPG6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG6.UseVisualStyleBackColor = False
        '
        'LabelPG6
        '
        Me.LabelPG6.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG6.Location = New System.Drawing.Point(52, 196)
        Me.LabelPG6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG6.Name = "LabelPG6"
        Me.LabelPG6.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG6.TabIndex = 156
        Me.LabelPG6.Text = "PG6 LO"
        Me.LabelPG6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB6
        '
        Me.CheckRSTB6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB6.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB6.Checked = True
        Me.CheckRSTB6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB6.Location = New System.Drawing.Point(0, 196)
        Me.CheckRSTB6.Name = "CheckRSTB6"
        Me.CheckRSTB6.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB6.TabIndex = 155
        Me.CheckRSTB6.Text = "HI"
        Me.CheckRSTB6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB6.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG5
        '
        Me.CheckIRQBPG5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG5.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG5.Location = New System.Drawing.Point(111, 169)
        Me.CheckIRQBPG5.Name = "CheckIRQBPG5"
        Me.CheckIRQBPG5.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG5.TabIndex = 154
        Me.CheckIRQBPG5.Text = "LO"
        Me.CheckIRQBPG5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG5.UseVisualStyleBackColor = False
        '
        'LabelPG5
        '
        Me.LabelPG5.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG5.Location = New System.Drawing.Point(52, 169)
        Me.LabelPG5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG5.Name = "LabelPG5"
        Me.LabelPG5.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG5.TabIndex = 153
        Me.LabelPG5.Text = "PG5 LO"
        Me.LabelPG5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB5
        '
        Me.CheckRSTB5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB5.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB5.Checked = True
        Me.CheckRSTB5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB5.Location = New System.Drawing.Point(0, 169)
        Me.CheckRSTB5.Name = "CheckRSTB5"
        Me.CheckRSTB5.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB5.TabIndex = 152
        Me.CheckRSTB5.Text = "HI"
        Me.CheckRSTB5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB5.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG4
        '
        Me.CheckIRQBPG4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG4.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG4.Location = New System.Drawing.Point(111, 142)
        Me.CheckIRQBPG4.Name = "CheckIRQBPG4"
        Me.CheckIRQBPG4.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG4.TabIndex = 151
        Me.CheckIRQBPG4.Text = "LO"
        Me.CheckIRQBPG4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG4.UseVisualStyleBackColor = False
        '
        'LabelPG4
        '
        Me.LabelPG4.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG4.Location = New System.Drawing.Point(52, 142)
        Me.LabelPG4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG4.Name = "LabelPG4"
        Me.LabelPG4.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG4.TabIndex = 150
        Me.LabelPG4.Text = "PG4 LO"
        Me.LabelPG4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB4
        '
        Me.CheckRSTB4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB4.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB4.Checked = True
        Me.CheckRSTB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB4.Location = New System.Drawing.Point(0, 142)
        Me.CheckRSTB4.Name = "CheckRSTB4"
        Me.CheckRSTB4.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB4.TabIndex = 149
        Me.CheckRSTB4.Text = "HI"
        Me.CheckRSTB4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB4.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG3
        '
        Me.CheckIRQBPG3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG3.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG3.Location = New System.Drawing.Point(111, 115)
        Me.CheckIRQBPG3.Name = "CheckIRQBPG3"
        Me.CheckIRQBPG3.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG3.TabIndex = 148
        Me.CheckIRQBPG3.Text = "LO"
        Me.CheckIRQBPG3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG3.UseVisualStyleBackColor = False
        '
        'LabelPG3
        '
        Me.LabelPG3.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG3.Location = New System.Drawing.Point(52, 115)
        Me.LabelPG3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG3.Name = "LabelPG3"
        Me.LabelPG3.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG3.TabIndex = 147
        Me.LabelPG3.Text = "PG3 LO"
        Me.LabelPG3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB3
        '
        Me.CheckRSTB3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB3.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB3.Checked = True
        Me.CheckRSTB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB3.Location = New System.Drawing.Point(0, 115)
        Me.CheckRSTB3.Name = "CheckRSTB3"
        Me.CheckRSTB3.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB3.TabIndex = 146
        Me.CheckRSTB3.Text = "HI"
        Me.CheckRSTB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB3.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG2
        '
        Me.CheckIRQBPG2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG2.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG2.Location = New System.Drawing.Point(111, 88)
        Me.CheckIRQBPG2.Name = "CheckIRQBPG2"
        Me.CheckIRQBPG2.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG2.TabIndex = 145
        Me.CheckIRQBPG2.Text = "LO"
        Me.CheckIRQBPG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG2.UseVisualStyleBackColor = False
        '
        'LabelPG2
        '
        Me.LabelPG2.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG2.Location = New System.Drawing.Point(52, 88)
        Me.LabelPG2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG2.Name = "LabelPG2"
        Me.LabelPG2.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG2.TabIndex = 144
        Me.LabelPG2.Text = "PG2 LO"
        Me.LabelPG2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckRSTB2
        '
        Me.CheckRSTB2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB2.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB2.Checked = True
        Me.CheckRSTB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB2.Location = New System.Drawing.Point(0, 88)
        Me.CheckRSTB2.Name = "CheckRSTB2"
        Me.CheckRSTB2.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB2.TabIndex = 143
        Me.CheckRSTB2.Text = "HI"
        Me.CheckRSTB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB2.UseVisualStyleBackColor = False
        '
        'CheckIRQBPG1
        '
        Me.CheckIRQBPG1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBPG1.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBPG1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBPG1.Location = New System.Drawing.Point(111, 61)
        Me.CheckIRQBPG1.Name = "CheckIRQBPG1"
        Me.CheckIRQBPG1.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBPG1.TabIndex = 142
        Me.CheckIRQBPG1.Text = "LO"
        Me.CheckIRQBPG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBPG1.UseVisualStyleBackColor = False
        '
        'LabelPG1
        '
        Me.LabelPG1.BackColor = System.Drawing.Color.Salmon
        Me.LabelPG1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelPG1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPG1.Location = New System.Drawing.Point(52, 61)
        Me.LabelPG1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPG1.Name = "LabelPG1"
        Me.LabelPG1.Size = New System.Drawing.Size(59, 27)
        Me.LabelPG1.TabIndex = 141
        Me.LabelPG1.Text = "PG1 LO"
        Me.LabelPG1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(111, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 46)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "___" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IRQ MASK"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(49, 40)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 18)
        Me.Label5.TabIndex = 131
        Me.Label5.Text = "STATUS"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckRSTB1
        '
        Me.CheckRSTB1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckRSTB1.BackColor = System.Drawing.Color.LightGreen
        Me.CheckRSTB1.Checked = True
        Me.CheckRSTB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRSTB1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRSTB1.Location = New System.Drawing.Point(0, 61)
        Me.CheckRSTB1.Name = "CheckRSTB1"
        Me.CheckRSTB1.Size = New System.Drawing.Size(51, 27)
        Me.CheckRSTB1.TabIndex = 11
        Me.CheckRSTB1.Text = "HI"
        Me.CheckRSTB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckRSTB1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 9)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 47)
        Me.Label6.TabIndex = 140
        Me.Label6.Text = "___" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RST MASK"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.UVLOStatBox)
        Me.GroupBox9.Controls.Add(Me.Label74)
        Me.GroupBox9.Controls.Add(Me.IRQBUVReadBox)
        Me.GroupBox9.Controls.Add(Me.IRQBUVWriteBox)
        Me.GroupBox9.Controls.Add(Me.Label75)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.LabelUV8)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV8)
        Me.GroupBox9.Controls.Add(Me.LabelUV7)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV7)
        Me.GroupBox9.Controls.Add(Me.LabelUV6)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV6)
        Me.GroupBox9.Controls.Add(Me.LabelUV5)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV5)
        Me.GroupBox9.Controls.Add(Me.LabelUV4)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV4)
        Me.GroupBox9.Controls.Add(Me.LabelUV3)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV3)
        Me.GroupBox9.Controls.Add(Me.LabelUV2)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV2)
        Me.GroupBox9.Controls.Add(Me.LabelUV1)
        Me.GroupBox9.Controls.Add(Me.Label86)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.CheckIRQBUV1)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox9.Location = New System.Drawing.Point(810, 70)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(112, 383)
        Me.GroupBox9.TabIndex = 141
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "UVLO"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Silver
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(59, 336)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(44, 17)
        Me.Label74.TabIndex = 170
        Me.Label74.Text = "Read"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Silver
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(1, 291)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(52, 18)
        Me.Label75.TabIndex = 167
        Me.Label75.Text = "Write"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Silver
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(1, 336)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(43, 17)
        Me.Label76.TabIndex = 166
        Me.Label76.Text = "Read"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelUV8
        '
        Me.LabelUV8.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV8.Location = New System.Drawing.Point(51, 250)
        Me.LabelUV8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV8.Name = "LabelUV8"
        Me.LabelUV8.Size = New System.Drawing.Size(59, 27)
        Me.LabelUV8.TabIndex = 162
        Me.LabelUV8.Text = "UV8 LO"
        Me.LabelUV8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV8
        '
        Me.CheckIRQBUV8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV8.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV8.Location = New System.Drawing.Point(0, 250)
        Me.CheckIRQBUV8.Name = "CheckIRQBUV8"
        Me.CheckIRQBUV8.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV8.TabIndex = 161
        Me.CheckIRQBUV8.Text = "LO"
        Me.CheckIRQBUV8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV8.UseVisualStyleBackColor = False
        '
        'LabelUV7
        '
        Me.LabelUV7.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV7.Location = New System.Drawing.Point(52, 223)
        Me.LabelUV7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV7.Name = "LabelUV7"
        Me.LabelUV7.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV7.TabIndex = 159
        Me.LabelUV7.Text = "UV7 LO"
        Me.LabelUV7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV7
        '
        Me.CheckIRQBUV7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV7.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV7.Location = New System.Drawing.Point(0, 223)
        Me.CheckIRQBUV7.Name = "CheckIRQBUV7"
        Me.CheckIRQBUV7.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV7.TabIndex = 158
        Me.CheckIRQBUV7.Text = "LO"
        Me.CheckIRQBUV7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV7.UseVisualStyleBackColor = False
        '
        'LabelUV6
        '
        Me.LabelUV6.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV6.Location = New System.Drawing.Point(52, 196)
        Me.LabelUV6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV6.Name = "LabelUV6"
        Me.LabelUV6.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV6.TabIndex = 156
        Me.LabelUV6.Text = "UV6 LO"
        Me.LabelUV6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV6
        '
        Me.CheckIRQBUV6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV6.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV6.Location = New System.Drawing.Point(0, 196)
        Me.CheckIRQBUV6.Name = "CheckIRQBUV6"
        Me.CheckIRQBUV6.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV6.TabIndex = 155
        Me.CheckIRQBUV6.Text = "LO"
        Me.CheckIRQBUV6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV6.UseVisualStyleBackColor = False
        '
        'LabelUV5
        '
        Me.LabelUV5.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV5.Location = New System.Drawing.Point(52, 169)
        Me.LabelUV5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV5.Name = "LabelUV5"
        Me.LabelUV5.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV5.TabIndex = 153
        Me.LabelUV5.Text = "UV5 LO"
        Me.LabelUV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV5
        '
        Me.CheckIRQBUV5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV5.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV5.Location = New System.Drawing.Point(0, 169)
        Me.CheckIRQBUV5.Name = "CheckIRQBUV5"
        Me.CheckIRQBUV5.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV5.TabIndex = 152
        Me.CheckIRQBUV5.Text = "LO"
        Me.CheckIRQBUV5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV5.UseVisualStyleBackColor = False
        '
        'LabelUV4
        '
        Me.LabelUV4.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV4.Location = New System.Drawing.Point(52, 142)
        Me.LabelUV4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV4.Name = "LabelUV4"
        Me.LabelUV4.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV4.TabIndex = 150
        Me.LabelUV4.Text = "UV4 LO"
        Me.LabelUV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV4
        '
        Me.CheckIRQBUV4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV4.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV4.Location = New System.Drawing.Point(0, 142)
        Me.CheckIRQBUV4.Name = "CheckIRQBUV4"
        Me.CheckIRQBUV4.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV4.TabIndex = 149
        Me.CheckIRQBUV4.Text = "LO"
        Me.CheckIRQBUV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV4.UseVisualStyleBackColor = False
        '
        'LabelUV3
        '
        Me.LabelUV3.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV3.Location = New System.Drawing.Point(52, 115)
        Me.LabelUV3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV3.Name = "LabelUV3"
        Me.LabelUV3.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV3.TabIndex = 147
        Me.LabelUV3.Text = "UV3 LO"
        Me.LabelUV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV3
        '
        Me.CheckIRQBUV3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV3.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV3.Location = New System.Drawing.Point(0, 115)
        Me.CheckIRQBUV3.Name = "CheckIRQBUV3"
        Me.CheckIRQBUV3.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV3.TabIndex = 146
        Me.CheckIRQBUV3.Text = "LO"
        Me.CheckIRQBUV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV3.UseVisualStyleBackColor = False
        '
        'LabelUV2
        '
        Me.LabelUV2.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV2.Location = New System.Drawing.Point(52, 88)
        Me.LabelUV2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV2.Name = "LabelUV2"
        Me.LabelUV2.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV2.TabIndex = 144
        Me.LabelUV2.Text = "UV2 LO"
        Me.LabelUV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckIRQBUV2
        '
        Me.CheckIRQBUV2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV2.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV2.Location = New System.Drawing.Point(0, 88)
        Me.CheckIRQBUV2.Name = "CheckIRQBUV2"
        Me.CheckIRQBUV2.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV2.TabIndex = 143
        Me.CheckIRQBUV2.Text = "LO"
        Me.CheckIRQBUV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV2.UseVisualStyleBackColor = False
        '
        'LabelUV1
        '
        Me.LabelUV1.BackColor = System.Drawing.Color.LightGreen
        Me.LabelUV1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelUV1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUV1.Location = New System.Drawing.Point(52, 61)
        Me.LabelUV1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelUV1.Name = "LabelUV1"
        Me.LabelUV1.Size = New System.Drawing.Size(58, 27)
        Me.LabelUV1.TabIndex = 141
        Me.LabelUV1.Text = "UV1 LO"
        Me.LabelUV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(1, 9)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(50, 46)
        Me.Label86.TabIndex = 135
        Me.Label86.Text = "___" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IRQ MASK"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Silver
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(52, 40)
        Me.Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(55, 18)
        Me.Label87.TabIndex = 131
        Me.Label87.Text = "STATUS"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckIRQBUV1
        '
        Me.CheckIRQBUV1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIRQBUV1.BackColor = System.Drawing.Color.Salmon
        Me.CheckIRQBUV1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIRQBUV1.Location = New System.Drawing.Point(0, 61)
        Me.CheckIRQBUV1.Name = "CheckIRQBUV1"
        Me.CheckIRQBUV1.Size = New System.Drawing.Size(51, 27)
        Me.CheckIRQBUV1.TabIndex = 11
        Me.CheckIRQBUV1.Text = "LO"
        Me.CheckIRQBUV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIRQBUV1.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ReadTempButton)
        Me.GroupBox10.Controls.Add(Me.TempWarnReadBox)
        Me.GroupBox10.Controls.Add(Me.TempWarnBox)
        Me.GroupBox10.Controls.Add(Me.Label73)
        Me.GroupBox10.Controls.Add(Me.Label85)
        Me.GroupBox10.Controls.Add(Me.LabelOTWarn)
        Me.GroupBox10.Controls.Add(Me.Label97)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox10.Location = New System.Drawing.Point(930, 70)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(81, 250)
        Me.GroupBox10.TabIndex = 142
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "TEMP"
        '
        'ReadTempButton
        '
        Me.ReadTempButton.Location = New System.Drawing.Point(5, 195)
        Me.ReadTempButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadTempButton.Name = "ReadTempButton"
        Me.ReadTempButton.Size = New System.Drawing.Size(71, 44)
        Me.ReadTempButton.TabIndex = 148
        Me.ReadTempButton.Text = "Meas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temp"
        Me.ReadTempButton.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Silver
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(6, 92)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(65, 18)
        Me.Label73.TabIndex = 167
        Me.Label73.Text = "TEMP (C)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Silver
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(16, 138)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(55, 17)
        Me.Label85.TabIndex = 166
        Me.Label85.Text = "Read"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelOTWarn
        '
        Me.LabelOTWarn.BackColor = System.Drawing.Color.LightGreen
        Me.LabelOTWarn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelOTWarn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOTWarn.Location = New System.Drawing.Point(19, 61)
        Me.LabelOTWarn.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelOTWarn.Name = "LabelOTWarn"
        Me.LabelOTWarn.Size = New System.Drawing.Size(42, 23)
        Me.LabelOTWarn.TabIndex = 141
        Me.LabelOTWarn.Text = "OK"
        Me.LabelOTWarn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Silver
    End Sub

End Class
