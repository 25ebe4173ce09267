Partial Class D3375
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()


        '
        'GroupBuck5
        '
        Me.GroupBuck5.Controls.Add(Me.CheckBoxMode5)
        Me.GroupBuck5.Controls.Add(Me.RadioPhase5_90)
        Me.GroupBuck5.Controls.Add(Me.RadioPhase5_180)
        Me.GroupBuck5.Controls.Add(Me.Buck5DACSlider)
        Me.GroupBuck5.Controls.Add(Me.Label34)
        Me.GroupBuck5.Controls.Add(Me.RadioPhase5_270)
        Me.GroupBuck5.Controls.Add(Me.CheckBoxEN5)
        Me.GroupBuck5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck5.Location = New System.Drawing.Point(365, 70)
        Me.GroupBuck5.Name = "GroupBuck5"
        Me.GroupBuck5.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck5.TabIndex = 126
        Me.GroupBuck5.TabStop = False
        Me.GroupBuck5.Text = "Buck5"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 75)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 135
        Me.Label11.Text = "Mode"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Silver
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(4, 508)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(52, 18)
        Me.Label55.TabIndex = 134
        Me.Label55.Text = "Write"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Silver
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(4, 553)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(55, 17)
        Me.Label56.TabIndex = 133
        Me.Label56.Text = "Read"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(5, 260)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 20)
        Me.Label31.TabIndex = 130
        Me.Label31.Text = "V5 Adj"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(5, 117)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(43, 30)
        Me.Label32.TabIndex = 129
        Me.Label32.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase5_0
        '
        Me.RadioPhase5_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase5_0.Name = "RadioPhase5_0"
        Me.RadioPhase5_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase5_0.TabIndex = 1
        Me.RadioPhase5_0.Text = "0"
        Me.RadioPhase5_0.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(4, 417)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(52, 18)
        Me.Label33.TabIndex = 128
        Me.Label33.Text = "VRef5"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode5
        '
        Me.CheckBoxMode5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode5.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode5.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode5.Name = "CheckBoxMode5"
        Me.CheckBoxMode5.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode5.TabIndex = 124
        Me.CheckBoxMode5.Text = "BURST"
        Me.CheckBoxMode5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode5.UseVisualStyleBackColor = False
        '
        'RadioPhase5_90
        '
        Me.RadioPhase5_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase5_90.Name = "RadioPhase5_90"
        Me.RadioPhase5_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase5_90.TabIndex = 0
        Me.RadioPhase5_90.Text = "90"
        Me.RadioPhase5_90.UseVisualStyleBackColor = True
        '
        'RadioPhase5_180
        '
        Me.RadioPhase5_180.Checked = True
        Me.RadioPhase5_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase5_180.Name = "RadioPhase5_180"
        Me.RadioPhase5_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase5_180.TabIndex = 2
        Me.RadioPhase5_180.TabStop = True
        Me.RadioPhase5_180.Text = "180"
        Me.RadioPhase5_180.UseVisualStyleBackColor = True
        '
        'Buck5DACSlider
        '
        Me.Buck5DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck5DACSlider.LargeChange = 1
        Me.Buck5DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck5DACSlider.Maximum = 0
        Me.Buck5DACSlider.Minimum = -15
        Me.Buck5DACSlider.Name = "Buck5DACSlider"
        Me.Buck5DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck5DACSlider.TabIndex = 123
        Me.Buck5DACSlider.TabStop = True
        Me.Buck5DACSlider.Value = -12
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Silver
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(4, 462)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(55, 17)
        Me.Label34.TabIndex = 127
        Me.Label34.Text = "VOUT5"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase5_270
        '
        Me.RadioPhase5_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase5_270.Name = "RadioPhase5_270"
        Me.RadioPhase5_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase5_270.TabIndex = 3
        Me.RadioPhase5_270.Text = "270"
        Me.RadioPhase5_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN5
        '
        Me.CheckBoxEN5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN5.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN5.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN5.Name = "CheckBoxEN5"
        Me.CheckBoxEN5.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN5.TabIndex = 11
        Me.CheckBoxEN5.Text = "Disabled"
        Me.CheckBoxEN5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN5.UseVisualStyleBackColor = False
        '
        'GroupBuck6
        '
        Me.GroupBuck6.Controls.Add(Me.Label12)
        Me.GroupBuck6.Controls.Add(Me.Buck6ReadBox)
        Me.GroupBuck6.Controls.Add(Me.Buck6WriteBox)
        Me.GroupBuck6.Controls.Add(Me.Label57)
        Me.GroupBuck6.Controls.Add(Me.Label58)
        Me.GroupBuck6.Controls.Add(Me.Label35)
        Me.GroupBuck6.Controls.Add(Me.Label36)
        Me.GroupBuck6.Controls.Add(Me.Buck6VOUTBox)
        Me.GroupBuck6.Controls.Add(Me.Buck6RefBox)
        Me.GroupBuck6.Controls.Add(Me.RadioPhase6_0)
        Me.GroupBuck6.Controls.Add(Me.Label37)
        Me.GroupBuck6.Controls.Add(Me.CheckBoxMode6)
        Me.GroupBuck6.Controls.Add(Me.RadioPhase6_90)
        Me.GroupBuck6.Controls.Add(Me.RadioPhase6_180)
        Me.GroupBuck6.Controls.Add(Me.Buck6DACSlider)
        Me.GroupBuck6.Controls.Add(Me.Label38)
        Me.GroupBuck6.Controls.Add(Me.RadioPhase6_270)
        Me.GroupBuck6.Controls.Add(Me.CheckBoxEN6)
        Me.GroupBuck6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck6.Location = New System.Drawing.Point(435, 70)
        Me.GroupBuck6.Name = "GroupBuck6"
        Me.GroupBuck6.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck6.TabIndex = 131
        Me.GroupBuck6.TabStop = False
        Me.GroupBuck6.Text = "Buck6"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 75)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 135
        Me.Label12.Text = "Mode"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Silver
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(4, 509)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(52, 18)
        Me.Label57.TabIndex = 134
        Me.Label57.Text = "Write"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Silver
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(4, 554)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(55, 17)
        Me.Label58.TabIndex = 133
        Me.Label58.Text = "Read"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(5, 262)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 20)
        Me.Label35.TabIndex = 130
        Me.Label35.Text = "V6 Adj"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(5, 117)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 30)
        Me.Label36.TabIndex = 129
        Me.Label36.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase6_0
        '
        Me.RadioPhase6_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase6_0.Name = "RadioPhase6_0"
        Me.RadioPhase6_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase6_0.TabIndex = 1
        Me.RadioPhase6_0.Text = "0"
        Me.RadioPhase6_0.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Silver
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(4, 418)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(52, 18)
        Me.Label37.TabIndex = 128
        Me.Label37.Text = "VRef6"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode6
        '
        Me.CheckBoxMode6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode6.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode6.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode6.Name = "CheckBoxMode6"
        Me.CheckBoxMode6.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode6.TabIndex = 124
        Me.CheckBoxMode6.Text = "BURST"
        Me.CheckBoxMode6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode6.UseVisualStyleBackColor = False
        '
        'RadioPhase6_90
        '
        Me.RadioPhase6_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase6_90.Name = "RadioPhase6_90"
        Me.RadioPhase6_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase6_90.TabIndex = 0
        Me.RadioPhase6_90.Text = "90"
        Me.RadioPhase6_90.UseVisualStyleBackColor = True
        '
        'RadioPhase6_180
        '
        Me.RadioPhase6_180.Checked = True
        Me.RadioPhase6_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase6_180.Name = "RadioPhase6_180"
        Me.RadioPhase6_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase6_180.TabIndex = 2
        Me.RadioPhase6_180.TabStop = True
        Me.RadioPhase6_180.Text = "180"
        Me.RadioPhase6_180.UseVisualStyleBackColor = True
        '
        'Buck6DACSlider
        '
        Me.Buck6DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck6DACSlider.LargeChange = 1
        Me.Buck6DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck6DACSlider.Maximum = 0
        Me.Buck6DACSlider.Minimum = -15
        Me.Buck6DACSlider.Name = "Buck6DACSlider"
        Me.Buck6DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck6DACSlider.TabIndex = 123
        Me.Buck6DACSlider.TabStop = True
        Me.Buck6DACSlider.Value = -12
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Silver
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(4, 463)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(55, 17)
        Me.Label38.TabIndex = 127
        Me.Label38.Text = "VOUT6"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase6_270
        '
        Me.RadioPhase6_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase6_270.Name = "RadioPhase6_270"
        Me.RadioPhase6_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase6_270.TabIndex = 3
        Me.RadioPhase6_270.Text = "270"
        Me.RadioPhase6_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN6
        '
        Me.CheckBoxEN6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN6.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN6.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN6.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN6.Name = "CheckBoxEN6"
        Me.CheckBoxEN6.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN6.TabIndex = 11
        Me.CheckBoxEN6.Text = "Disabled"
        Me.CheckBoxEN6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN6.UseVisualStyleBackColor = False
        '
        'GroupBuck7
        '
        Me.GroupBuck7.Controls.Add(Me.Label17)
        Me.GroupBuck7.Controls.Add(Me.Buck7ReadBox)
        Me.GroupBuck7.Controls.Add(Me.Buck7WriteBox)
        Me.GroupBuck7.Controls.Add(Me.Label59)
        Me.GroupBuck7.Controls.Add(Me.Label60)
        Me.GroupBuck7.Controls.Add(Me.Label39)
        Me.GroupBuck7.Controls.Add(Me.Label40)
        Me.GroupBuck7.Controls.Add(Me.Buck7VOUTBox)
        Me.GroupBuck7.Controls.Add(Me.Buck7RefBox)
        Me.GroupBuck7.Controls.Add(Me.RadioPhase7_0)
        Me.GroupBuck7.Controls.Add(Me.Label41)
        Me.GroupBuck7.Controls.Add(Me.CheckBoxMode7)
        Me.GroupBuck7.Controls.Add(Me.RadioPhase7_90)
        Me.GroupBuck7.Controls.Add(Me.RadioPhase7_180)
        Me.GroupBuck7.Controls.Add(Me.Buck7DACSlider)
        Me.GroupBuck7.Controls.Add(Me.Label42)
        Me.GroupBuck7.Controls.Add(Me.RadioPhase7_270)
        Me.GroupBuck7.Controls.Add(Me.CheckBoxEN7)
        Me.GroupBuck7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck7.Location = New System.Drawing.Point(505, 70)
        Me.GroupBuck7.Name = "GroupBuck7"
        Me.GroupBuck7.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck7.TabIndex = 132
        Me.GroupBuck7.TabStop = False
        Me.GroupBuck7.Text = "Buck7"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 75)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 12)
        Me.Label17.TabIndex = 135
        Me.Label17.Text = "Mode"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Silver
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(4, 508)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(52, 18)
        Me.Label59.TabIndex = 134
        Me.Label59.Text = "Write"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Silver
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(4, 553)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(55, 17)
        Me.Label60.TabIndex = 133
        Me.Label60.Text = "Read"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(5, 262)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(55, 20)
        Me.Label39.TabIndex = 130
        Me.Label39.Text = "V7 Adj"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 117)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(43, 30)
        Me.Label40.TabIndex = 129
        Me.Label40.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase7_0
        '
        Me.RadioPhase7_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase7_0.Name = "RadioPhase7_0"
        Me.RadioPhase7_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase7_0.TabIndex = 1
        Me.RadioPhase7_0.Text = "0"
        Me.RadioPhase7_0.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Silver
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(4, 417)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(52, 18)
        Me.Label41.TabIndex = 128
        Me.Label41.Text = "VRef7"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode7
        '
        Me.CheckBoxMode7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode7.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode7.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode7.Name = "CheckBoxMode7"
        Me.CheckBoxMode7.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode7.TabIndex = 124
        Me.CheckBoxMode7.Text = "BURST"
        Me.CheckBoxMode7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode7.UseVisualStyleBackColor = False
        '
        'RadioPhase7_90
        '
        Me.RadioPhase7_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase7_90.Name = "RadioPhase7_90"
        Me.RadioPhase7_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase7_90.TabIndex = 0
        Me.RadioPhase7_90.Text = "90"
        Me.RadioPhase7_90.UseVisualStyleBackColor = True
        '
        'RadioPhase7_180
        '
        Me.RadioPhase7_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase7_180.Name = "RadioPhase7_180"
        Me.RadioPhase7_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase7_180.TabIndex = 2
        Me.RadioPhase7_180.Text = "180"
        Me.RadioPhase7_180.UseVisualStyleBackColor = True
        '
        'Buck7DACSlider
        '
        Me.Buck7DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck7DACSlider.LargeChange = 1
        Me.Buck7DACSlider.Location = New System.Drawing.Point(20, 285)
        Me.Buck7DACSlider.Maximum = 0
        Me.Buck7DACSlider.Minimum = -15
        Me.Buck7DACSlider.Name = "Buck7DACSlider"
        Me.Buck7DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck7DACSlider.TabIndex = 123
        Me.Buck7DACSlider.TabStop = True
        Me.Buck7DACSlider.Value = -12
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Silver
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(4, 462)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(55, 17)
        Me.Label42.TabIndex = 127
        Me.Label42.Text = "VOUT7"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase7_270
        '
        Me.RadioPhase7_270.Checked = True
        Me.RadioPhase7_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase7_270.Name = "RadioPhase7_270"
        Me.RadioPhase7_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase7_270.TabIndex = 3
        Me.RadioPhase7_270.TabStop = True
        Me.RadioPhase7_270.Text = "270"
        Me.RadioPhase7_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN7
        '
        Me.CheckBoxEN7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN7.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN7.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN7.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN7.Name = "CheckBoxEN7"
        Me.CheckBoxEN7.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN7.TabIndex = 11
        Me.CheckBoxEN7.Text = "Disabled"
        Me.CheckBoxEN7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN7.UseVisualStyleBackColor = False
        '
        'GroupBuck8
        '
        Me.GroupBuck8.Controls.Add(Me.Label19)
        Me.GroupBuck8.Controls.Add(Me.Buck8ReadBox)
        Me.GroupBuck8.Controls.Add(Me.Buck8WriteBox)
        Me.GroupBuck8.Controls.Add(Me.Label61)
        Me.GroupBuck8.Controls.Add(Me.Label62)
        Me.GroupBuck8.Controls.Add(Me.Label43)
        Me.GroupBuck8.Controls.Add(Me.Label44)
        Me.GroupBuck8.Controls.Add(Me.Buck8VOUTBox)
        Me.GroupBuck8.Controls.Add(Me.Buck8RefBox)
        Me.GroupBuck8.Controls.Add(Me.RadioPhase8_0)
        Me.GroupBuck8.Controls.Add(Me.Label45)
        Me.GroupBuck8.Controls.Add(Me.CheckBoxMode8)
        Me.GroupBuck8.Controls.Add(Me.RadioPhase8_90)
        Me.GroupBuck8.Controls.Add(Me.RadioPhase8_180)
        Me.GroupBuck8.Controls.Add(Me.Buck8DACSlider)
        Me.GroupBuck8.Controls.Add(Me.Label46)
        Me.GroupBuck8.Controls.Add(Me.RadioPhase8_270)
        Me.GroupBuck8.Controls.Add(Me.CheckBoxEN8)
        Me.GroupBuck8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck8.Location = New System.Drawing.Point(575, 70)
        Me.GroupBuck8.Name = "GroupBuck8"
        Me.GroupBuck8.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck8.TabIndex = 133
        Me.GroupBuck8.TabStop = False
        Me.GroupBuck8.Text = "Buck8"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 75)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 135
        Me.Label19.Text = "Mode"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Silver
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(5, 508)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(52, 18)
        Me.Label61.TabIndex = 134
        Me.Label61.Text = "Write"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Silver
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(5, 553)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(55, 17)
        Me.Label62.TabIndex = 133
        Me.Label62.Text = "Read"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(6, 261)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 20)
        Me.Label43.TabIndex = 130
        Me.Label43.Text = "V8 Adj"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(6, 117)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 30)
        Me.Label44.TabIndex = 129
        Me.Label44.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase8_0
        '
        Me.RadioPhase8_0.Location = New System.Drawing.Point(9, 164)
        Me.RadioPhase8_0.Name = "RadioPhase8_0"
        Me.RadioPhase8_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase8_0.TabIndex = 1
        Me.RadioPhase8_0.Text = "0"
        Me.RadioPhase8_0.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Silver
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(4, 417)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(52, 18)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "VRef8"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode8
        '
        Me.CheckBoxMode8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode8.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode8.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode8.Name = "CheckBoxMode8"
        Me.CheckBoxMode8.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode8.TabIndex = 124
        Me.CheckBoxMode8.Text = "BURST"
        Me.CheckBoxMode8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode8.UseVisualStyleBackColor = False
        '
        'RadioPhase8_90
        '
        Me.RadioPhase8_90.Location = New System.Drawing.Point(9, 189)
        Me.RadioPhase8_90.Name = "RadioPhase8_90"
        Me.RadioPhase8_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase8_90.TabIndex = 0
        Me.RadioPhase8_90.Text = "90"
        Me.RadioPhase8_90.UseVisualStyleBackColor = True
        '
        'RadioPhase8_180
        '
        Me.RadioPhase8_180.Location = New System.Drawing.Point(9, 214)
        Me.RadioPhase8_180.Name = "RadioPhase8_180"
        Me.RadioPhase8_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase8_180.TabIndex = 2
        Me.RadioPhase8_180.Text = "180"
        Me.RadioPhase8_180.UseVisualStyleBackColor = True
        '
        'Buck8DACSlider
        '
        Me.Buck8DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck8DACSlider.LargeChange = 1
        Me.Buck8DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck8DACSlider.Maximum = 0
        Me.Buck8DACSlider.Minimum = -15
        Me.Buck8DACSlider.Name = "Buck8DACSlider"
        Me.Buck8DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck8DACSlider.TabIndex = 123
        Me.Buck8DACSlider.TabStop = True
        Me.Buck8DACSlider.Value = -12
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Silver
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(4, 462)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(55, 17)
        Me.Label46.TabIndex = 127
        Me.Label46.Text = "VOUT8"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase8_270
        '
        Me.RadioPhase8_270.Checked = True
        Me.RadioPhase8_270.Location = New System.Drawing.Point(9, 239)
        Me.RadioPhase8_270.Name = "RadioPhase8_270"
        Me.RadioPhase8_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase8_270.TabIndex = 3
        Me.RadioPhase8_270.TabStop = True
        Me.RadioPhase8_270.Text = "270"
        Me.RadioPhase8_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN8
        '
        Me.CheckBoxEN8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN8.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN8.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN8.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN8.Name = "CheckBoxEN8"
        Me.CheckBoxEN8.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN8.TabIndex = 11
        Me.CheckBoxEN8.Text = "Disabled"
        Me.CheckBoxEN8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN8.UseVisualStyleBackColor = False
        '
        'GroupGlobal
        '
        Me.GroupGlobal.Controls.Add(Me.Label67)
        Me.GroupGlobal.Controls.Add(Me.GlobalReadBox)
        Me.GroupGlobal.Controls.Add(Me.GlobalWriteBox)
        Me.GroupGlobal.Controls.Add(Me.Label14)
        Me.GroupGlobal.Controls.Add(Me.CheckBoxResetAll)
        Me.GroupGlobal.Controls.Add(Me.Label16)
        Me.GroupGlobal.Controls.Add(Me.CheckReadTemp)
        Me.GroupGlobal.Controls.Add(Me.Label65)
        Me.GroupGlobal.Controls.Add(Me.CheckSlowEdge)
        Me.GroupGlobal.Controls.Add(Me.Label64)
        Me.GroupGlobal.Controls.Add(Me.Check1kPD)
        Me.GroupGlobal.Controls.Add(Me.Label68)
        Me.GroupGlobal.Controls.Add(Me.RadioTemp15)
        Me.GroupGlobal.Controls.Add(Me.RadioTemp40)
        Me.GroupGlobal.Controls.Add(Me.RadioTemp55)
        Me.GroupGlobal.Controls.Add(Me.CheckIgnoreEN)
        Me.GroupGlobal.Controls.Add(Me.RadioTemp65)
        Me.GroupGlobal.Controls.Add(Me.Label66)
        Me.GroupGlobal.Controls.Add(Me.Label63)
        Me.GroupGlobal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupGlobal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupGlobal.Location = New System.Drawing.Point(6, 70)
        Me.GroupGlobal.Name = "GroupGlobal"
        Me.GroupGlobal.Size = New System.Drawing.Size(76, 599)
        Me.GroupGlobal.TabIndex = 139
        Me.GroupGlobal.TabStop = False
        Me.GroupGlobal.Text = "Global"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(10, 21)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(57, 18)
        Me.Label67.TabIndex = 144
        Me.Label67.Text = "Reset All"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(15, 510)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(47, 18)
        Me.Label14.TabIndex = 143
        Me.Label14.Text = "Write"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxResetAll
        '
        Me.CheckBoxResetAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxResetAll.BackColor = System.Drawing.Color.LightGreen
        Me.CheckBoxResetAll.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxResetAll.Location = New System.Drawing.Point(6, 38)
        Me.CheckBoxResetAll.Name = "CheckBoxResetAll"
        Me.CheckBoxResetAll.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxResetAll.TabIndex = 11
        Me.CheckBoxResetAll.Text = "LO"
        Me.CheckBoxResetAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxResetAll.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(13, 555)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(50, 17)
        Me.Label16.TabIndex = 142
        Me.Label16.Text = "Read"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckReadTemp
        '
        Me.CheckReadTemp.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckReadTemp.BackColor = System.Drawing.Color.Salmon
        Me.CheckReadTemp.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckReadTemp.Location = New System.Drawing.Point(6, 450)
        Me.CheckReadTemp.Name = "CheckReadTemp"
        Me.CheckReadTemp.Size = New System.Drawing.Size(64, 27)
        Me.CheckReadTemp.TabIndex = 136
        Me.CheckReadTemp.Text = "OFF"
        Me.CheckReadTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckReadTemp.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(11, 350)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 18)
        Me.Label65.TabIndex = 135
        Me.Label65.Text = "Edge"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckSlowEdge
        '
        Me.CheckSlowEdge.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckSlowEdge.BackColor = System.Drawing.Color.LightGreen
        Me.CheckSlowEdge.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSlowEdge.Location = New System.Drawing.Point(6, 368)
        Me.CheckSlowEdge.Name = "CheckSlowEdge"
        Me.CheckSlowEdge.Size = New System.Drawing.Size(64, 27)
        Me.CheckSlowEdge.TabIndex = 134
        Me.CheckSlowEdge.Text = "FAST"
        Me.CheckSlowEdge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckSlowEdge.UseVisualStyleBackColor = False
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(11, 272)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(55, 30)
        Me.Label64.TabIndex = 133
        Me.Label64.Text = "1K Pull Down"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Check1kPD
        '
        Me.Check1kPD.Appearance = System.Windows.Forms.Appearance.Button
        Me.Check1kPD.BackColor = System.Drawing.Color.Salmon
        Me.Check1kPD.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1kPD.Location = New System.Drawing.Point(6, 305)
        Me.Check1kPD.Name = "Check1kPD"
        Me.Check1kPD.Size = New System.Drawing.Size(64, 27)
        Me.Check1kPD.TabIndex = 132
        Me.Check1kPD.Text = "OFF"
        Me.Check1kPD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Check1kPD.UseVisualStyleBackColor = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(6, 117)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(66, 49)
        Me.Label68.TabIndex = 129
        Me.Label68.Text = "Die Temp Warning (Deg C)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioTemp15
        '
        Me.RadioTemp15.Checked = True
        Me.RadioTemp15.Location = New System.Drawing.Point(10, 164)
        Me.RadioTemp15.Name = "RadioTemp15"
        Me.RadioTemp15.Size = New System.Drawing.Size(59, 20)
        Me.RadioTemp15.TabIndex = 1
        Me.RadioTemp15.TabStop = True
        Me.RadioTemp15.Text = "None"
        Me.RadioTemp15.UseVisualStyleBackColor = True
        '
        'RadioTemp40
        '
        Me.RadioTemp40.Location = New System.Drawing.Point(10, 189)
        Me.RadioTemp40.Name = "RadioTemp40"
        Me.RadioTemp40.Size = New System.Drawing.Size(55, 20)
        Me.RadioTemp40.TabIndex = 0
        Me.RadioTemp40.Text = "140"
        Me.RadioTemp40.UseVisualStyleBackColor = True
        '
        'RadioTemp55
        '
        Me.RadioTemp55.Location = New System.Drawing.Point(10, 213)
        Me.RadioTemp55.Name = "RadioTemp55"
        Me.RadioTemp55.Size = New System.Drawing.Size(55, 20)
        Me.RadioTemp55.TabIndex = 2
        Me.RadioTemp55.Text = "125"
        Me.RadioTemp55.UseVisualStyleBackColor = True
        '
        'CheckIgnoreEN
        '
        Me.CheckIgnoreEN.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckIgnoreEN.BackColor = System.Drawing.Color.LightGreen
        Me.CheckIgnoreEN.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckIgnoreEN.Location = New System.Drawing.Point(5, 88)
        Me.CheckIgnoreEN.Name = "CheckIgnoreEN"
        Me.CheckIgnoreEN.Size = New System.Drawing.Size(66, 27)
        Me.CheckIgnoreEN.TabIndex = 124
        Me.CheckIgnoreEN.Text = "USE"
        Me.CheckIgnoreEN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckIgnoreEN.UseVisualStyleBackColor = False
        '
        'RadioTemp65
        '
        Me.RadioTemp65.Location = New System.Drawing.Point(10, 239)
        Me.RadioTemp65.Name = "RadioTemp65"
        Me.RadioTemp65.Size = New System.Drawing.Size(55, 20)
        Me.RadioTemp65.TabIndex = 3
        Me.RadioTemp65.Text = "110"
        Me.RadioTemp65.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(11, 416)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(55, 32)
        Me.Label66.TabIndex = 137
        Me.Label66.Text = "Read Temp"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(11, 72)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(55, 18)
        Me.Label63.TabIndex = 131
        Me.Label63.Text = "Enables"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.IRQBPGReadBox)
        Me.GroupBox8.Controls.Add(Me.IRQBPGWriteBox)

    End Sub
End Class
