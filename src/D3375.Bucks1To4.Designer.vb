Partial Class D3375
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.IRQBPGReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRQBPGReadBox.ForeColor = System.Drawing.Color.Black
        Me.IRQBPGReadBox.Location = New System.Drawing.Point(111, 354)
        Me.IRQBPGReadBox.MaxLength = 0
        Me.IRQBPGReadBox.Name = "IRQBPGReadBox"
        Me.IRQBPGReadBox.ReadOnly = True
        Me.IRQBPGReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IRQBPGReadBox.Size = New System.Drawing.Size(42, 22)
        Me.IRQBPGReadBox.TabIndex = 173
        Me.IRQBPGReadBox.TabStop = False
        Me.IRQBPGReadBox.Text = "00"
        Me.IRQBPGReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.IRQBPGReadBox, "IRQB power good mask read back.")
        '
        'IRQBPGWriteBox
        '
        Me.IRQBPGWriteBox.AcceptsReturn = True
        Me.IRQBPGWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.IRQBPGWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IRQBPGWriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRQBPGWriteBox.ForeColor = System.Drawing.Color.Black
        Me.IRQBPGWriteBox.Location = New System.Drawing.Point(111, 307)
        Me.IRQBPGWriteBox.MaxLength = 0
        Me.IRQBPGWriteBox.Name = "IRQBPGWriteBox"
        Me.IRQBPGWriteBox.ReadOnly = True
        Me.IRQBPGWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IRQBPGWriteBox.Size = New System.Drawing.Size(41, 22)
        Me.IRQBPGWriteBox.TabIndex = 172
        Me.IRQBPGWriteBox.TabStop = False
        Me.IRQBPGWriteBox.Text = "00"
        Me.IRQBPGWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.IRQBPGWriteBox, "IRQB power good mask to write.")
        '
        'UVLOStatBox
        '
        Me.UVLOStatBox.AcceptsReturn = True
        Me.UVLOStatBox.BackColor = System.Drawing.Color.LightGray
        Me.UVLOStatBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UVLOStatBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UVLOStatBox.ForeColor = System.Drawing.Color.Black
        Me.UVLOStatBox.Location = New System.Drawing.Point(59, 354)
        Me.UVLOStatBox.MaxLength = 0
        Me.UVLOStatBox.Name = "UVLOStatBox"
        Me.UVLOStatBox.ReadOnly = True
        Me.UVLOStatBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UVLOStatBox.Size = New System.Drawing.Size(42, 22)
        Me.UVLOStatBox.TabIndex = 177
        Me.UVLOStatBox.TabStop = False
        Me.UVLOStatBox.Text = "00"
        Me.UVLOStatBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.UVLOStatBox, "UVLO status read back.")
        '
        'IRQBUVReadBox
        '
        Me.IRQBUVReadBox.AcceptsReturn = True
        Me.IRQBUVReadBox.BackColor = System.Drawing.Color.LightGray
        Me.IRQBUVReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IRQBUVReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRQBUVReadBox.ForeColor = System.Drawing.Color.Black
        Me.IRQBUVReadBox.Location = New System.Drawing.Point(3, 354)
        Me.IRQBUVReadBox.MaxLength = 0
        Me.IRQBUVReadBox.Name = "IRQBUVReadBox"
        Me.IRQBUVReadBox.ReadOnly = True
        Me.IRQBUVReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IRQBUVReadBox.Size = New System.Drawing.Size(42, 22)
        Me.IRQBUVReadBox.TabIndex = 179
        Me.IRQBUVReadBox.TabStop = False
        Me.IRQBUVReadBox.Text = "00"
        Me.IRQBUVReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.IRQBUVReadBox, "IRQB undervoltage mask read back.")
        '
        'IRQBUVWriteBox
        '
        Me.IRQBUVWriteBox.AcceptsReturn = True
        Me.IRQBUVWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.IRQBUVWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IRQBUVWriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRQBUVWriteBox.ForeColor = System.Drawing.Color.Black
        Me.IRQBUVWriteBox.Location = New System.Drawing.Point(3, 307)
        Me.IRQBUVWriteBox.MaxLength = 0
        Me.IRQBUVWriteBox.Name = "IRQBUVWriteBox"
        Me.IRQBUVWriteBox.ReadOnly = True
        Me.IRQBUVWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IRQBUVWriteBox.Size = New System.Drawing.Size(41, 22)
        Me.IRQBUVWriteBox.TabIndex = 178
        Me.IRQBUVWriteBox.TabStop = False
        Me.IRQBUVWriteBox.Text = "00"
        Me.IRQBUVWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.IRQBUVWriteBox, "IRQB undervoltage mask to write.")
        '
        'TempWarnReadBox
        '
        Me.TempWarnReadBox.AcceptsReturn = True
        Me.TempWarnReadBox.BackColor = System.Drawing.Color.LightGray
        Me.TempWarnReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TempWarnReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempWarnReadBox.ForeColor = System.Drawing.Color.Black
        Me.TempWarnReadBox.Location = New System.Drawing.Point(18, 156)
        Me.TempWarnReadBox.MaxLength = 0
        Me.TempWarnReadBox.Name = "TempWarnReadBox"
        Me.TempWarnReadBox.ReadOnly = True
        Me.TempWarnReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TempWarnReadBox.Size = New System.Drawing.Size(42, 22)
        Me.TempWarnReadBox.TabIndex = 139
        Me.TempWarnReadBox.TabStop = False
        Me.TempWarnReadBox.Text = "00"
        Me.TempWarnReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TempWarnReadBox, "Temperature register read back.")
        '
        'TempWarnBox
        '
        Me.TempWarnBox.AcceptsReturn = True
        Me.TempWarnBox.BackColor = System.Drawing.Color.LightGray
        Me.TempWarnBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TempWarnBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempWarnBox.ForeColor = System.Drawing.Color.Black
        Me.TempWarnBox.Location = New System.Drawing.Point(18, 110)
        Me.TempWarnBox.MaxLength = 0
        Me.TempWarnBox.Name = "TempWarnBox"
        Me.TempWarnBox.ReadOnly = True
        Me.TempWarnBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TempWarnBox.Size = New System.Drawing.Size(42, 22)
        Me.TempWarnBox.TabIndex = 138
        Me.TempWarnBox.TabStop = False
        Me.TempWarnBox.Text = "0"
        Me.TempWarnBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TempWarnBox, "Die temperature reading.")
        '
        'GroupBuck1
        '
        Me.GroupBuck1.Controls.Add(Me.Label1)
        Me.GroupBuck1.Controls.Add(Me.Buck1ReadBox)
        Me.GroupBuck1.Controls.Add(Me.Buck1WriteBox)
        Me.GroupBuck1.Controls.Add(Me.Label47)
        Me.GroupBuck1.Controls.Add(Me.Label48)
        Me.GroupBuck1.Controls.Add(Me.Label18)
        Me.GroupBuck1.Controls.Add(Me.Label13)
        Me.GroupBuck1.Controls.Add(Me.Buck1VOUTBox)
        Me.GroupBuck1.Controls.Add(Me.Buck1RefBox)
        Me.GroupBuck1.Controls.Add(Me.RadioPhase1_0)
        Me.GroupBuck1.Controls.Add(Me.B1NormVrefLabel)
        Me.GroupBuck1.Controls.Add(Me.CheckBoxMode1)
        Me.GroupBuck1.Controls.Add(Me.RadioPhase1_90)
        Me.GroupBuck1.Controls.Add(Me.RadioPhase1_180)
        Me.GroupBuck1.Controls.Add(Me.Buck1DACSlider)
        Me.GroupBuck1.Controls.Add(Me.B1NormNomLabel)
        Me.GroupBuck1.Controls.Add(Me.RadioPhase1_270)
        Me.GroupBuck1.Controls.Add(Me.CheckBoxEN1)
        Me.GroupBuck1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck1.Location = New System.Drawing.Point(85, 70)
        Me.GroupBuck1.Name = "GroupBuck1"
        Me.GroupBuck1.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck1.TabIndex = 127
        Me.GroupBuck1.TabStop = False
        Me.GroupBuck1.Text = "Buck1"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 75)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "Mode"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Silver
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(4, 509)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(52, 18)
        Me.Label47.TabIndex = 134
        Me.Label47.Text = "Write"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Silver
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(4, 554)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(55, 17)
        Me.Label48.TabIndex = 133
        Me.Label48.Text = "Read"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(5, 262)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 20)
        Me.Label18.TabIndex = 130
        Me.Label18.Text = "V1 Adj"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(5, 117)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 30)
        Me.Label13.TabIndex = 129
        Me.Label13.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase1_0
        '
        Me.RadioPhase1_0.Checked = True
        Me.RadioPhase1_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase1_0.Name = "RadioPhase1_0"
        Me.RadioPhase1_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase1_0.TabIndex = 1
        Me.RadioPhase1_0.TabStop = True
        Me.RadioPhase1_0.Text = "0"
        Me.RadioPhase1_0.UseVisualStyleBackColor = True
        '
        'B1NormVrefLabel
        '
        Me.B1NormVrefLabel.BackColor = System.Drawing.Color.Silver
        Me.B1NormVrefLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.B1NormVrefLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1NormVrefLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B1NormVrefLabel.Location = New System.Drawing.Point(4, 418)
        Me.B1NormVrefLabel.Name = "B1NormVrefLabel"
        Me.B1NormVrefLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B1NormVrefLabel.Size = New System.Drawing.Size(52, 18)
        Me.B1NormVrefLabel.TabIndex = 128
        Me.B1NormVrefLabel.Text = "VRef1"
        Me.B1NormVrefLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode1
        '
        Me.CheckBoxMode1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode1.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode1.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode1.Name = "CheckBoxMode1"
        Me.CheckBoxMode1.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode1.TabIndex = 124
        Me.CheckBoxMode1.Text = "BURST"
        Me.CheckBoxMode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode1.UseVisualStyleBackColor = False
        '
        'RadioPhase1_90
        '
        Me.RadioPhase1_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase1_90.Name = "RadioPhase1_90"
        Me.RadioPhase1_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase1_90.TabIndex = 0
        Me.RadioPhase1_90.Text = "90"
        Me.RadioPhase1_90.UseVisualStyleBackColor = True
        '
        'RadioPhase1_180
        '
        Me.RadioPhase1_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase1_180.Name = "RadioPhase1_180"
        Me.RadioPhase1_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase1_180.TabIndex = 2
        Me.RadioPhase1_180.Text = "180"
        Me.RadioPhase1_180.UseVisualStyleBackColor = True
        '
        'Buck1DACSlider
        '
        Me.Buck1DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck1DACSlider.LargeChange = 1
        Me.Buck1DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck1DACSlider.Maximum = 0
        Me.Buck1DACSlider.Minimum = -15
        Me.Buck1DACSlider.Name = "Buck1DACSlider"
        Me.Buck1DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck1DACSlider.TabIndex = 123
        Me.Buck1DACSlider.TabStop = True
        Me.Buck1DACSlider.Value = -12
        '
        'B1NormNomLabel
        '
        Me.B1NormNomLabel.BackColor = System.Drawing.Color.Silver
        Me.B1NormNomLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.B1NormNomLabel.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1NormNomLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.B1NormNomLabel.Location = New System.Drawing.Point(4, 463)
        Me.B1NormNomLabel.Name = "B1NormNomLabel"
        Me.B1NormNomLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.B1NormNomLabel.Size = New System.Drawing.Size(55, 17)
        Me.B1NormNomLabel.TabIndex = 127
        Me.B1NormNomLabel.Text = "VOUT1"
        Me.B1NormNomLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase1_270
        '
        Me.RadioPhase1_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase1_270.Name = "RadioPhase1_270"
        Me.RadioPhase1_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase1_270.TabIndex = 3
        Me.RadioPhase1_270.Text = "270"
        Me.RadioPhase1_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN1
        '
        Me.CheckBoxEN1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN1.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN1.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN1.Name = "CheckBoxEN1"
        Me.CheckBoxEN1.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN1.TabIndex = 11
        Me.CheckBoxEN1.Text = "Disabled"
        Me.CheckBoxEN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN1.UseVisualStyleBackColor = False
        '
        'ResistorValuesButton
        '
        Me.ResistorValuesButton.Location = New System.Drawing.Point(380, 11)
        Me.ResistorValuesButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ResistorValuesButton.Name = "ResistorValuesButton"
        Me.ResistorValuesButton.Size = New System.Drawing.Size(100, 50)
        Me.ResistorValuesButton.TabIndex = 85
        Me.ResistorValuesButton.Text = "Resistor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Values"
        Me.ToolTip1.SetToolTip(Me.ResistorValuesButton, "Opens the feedback resistor values of the eight outputs.")
        Me.ResistorValuesButton.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(264, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(110, 50)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "DC1921A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I2C Control"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'comClearInterrupt
        '
        Me.comClearInterrupt.Location = New System.Drawing.Point(705, 11)
        Me.comClearInterrupt.Margin = New System.Windows.Forms.Padding(2)
        Me.comClearInterrupt.Name = "comClearInterrupt"
        Me.comClearInterrupt.Size = New System.Drawing.Size(100, 50)
        Me.comClearInterrupt.TabIndex = 88
        Me.comClearInterrupt.Text = "Clear" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interrupt"
        Me.ToolTip1.SetToolTip(Me.comClearInterrupt, "Clears the interrupt pending on the chip.")
        Me.comClearInterrupt.UseVisualStyleBackColor = True
        '
        'InterruptFlag
        '
        Me.InterruptFlag.BackColor = System.Drawing.Color.LightGreen
        Me.InterruptFlag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.InterruptFlag.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterruptFlag.Location = New System.Drawing.Point(810, 11)
        Me.InterruptFlag.Name = "InterruptFlag"
        Me.InterruptFlag.Size = New System.Drawing.Size(112, 50)
        Me.InterruptFlag.TabIndex = 89
        Me.InterruptFlag.Text = "NO INTERRUPT"
        Me.InterruptFlag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(485, 11)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(2)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(100, 50)
        Me.SaveButton.TabIndex = 87
        Me.SaveButton.Text = "Save" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resistor Values"
        Me.ToolTip1.SetToolTip(Me.SaveButton, "Saves the resistor values for the next start.")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'GroupBuck2
        '
        Me.GroupBuck2.Controls.Add(Me.Label2)
        Me.GroupBuck2.Controls.Add(Me.Buck2ReadBox)
        Me.GroupBuck2.Controls.Add(Me.Buck2WriteBox)
        Me.GroupBuck2.Controls.Add(Me.Label49)
        Me.GroupBuck2.Controls.Add(Me.Label50)
        Me.GroupBuck2.Controls.Add(Me.Label22)
        Me.GroupBuck2.Controls.Add(Me.Label8)
        Me.GroupBuck2.Controls.Add(Me.Buck2VOUTBox)
        Me.GroupBuck2.Controls.Add(Me.Buck2RefBox)
        Me.GroupBuck2.Controls.Add(Me.RadioPhase2_0)
        Me.GroupBuck2.Controls.Add(Me.Label9)
        Me.GroupBuck2.Controls.Add(Me.CheckBoxMode2)
        Me.GroupBuck2.Controls.Add(Me.RadioPhase2_90)
        Me.GroupBuck2.Controls.Add(Me.RadioPhase2_180)
        Me.GroupBuck2.Controls.Add(Me.Buck2DACSlider)
        Me.GroupBuck2.Controls.Add(Me.Label10)
        Me.GroupBuck2.Controls.Add(Me.RadioPhase2_270)
        Me.GroupBuck2.Controls.Add(Me.CheckBoxEN2)
        Me.GroupBuck2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck2.Location = New System.Drawing.Point(155, 70)
        Me.GroupBuck2.Name = "GroupBuck2"
        Me.GroupBuck2.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck2.TabIndex = 128
        Me.GroupBuck2.TabStop = False
        Me.GroupBuck2.Text = "Buck2"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 75)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 135
        Me.Label2.Text = "Mode"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Silver
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(4, 509)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(52, 18)
        Me.Label49.TabIndex = 134
        Me.Label49.Text = "Write"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Silver
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(4, 554)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(55, 17)
        Me.Label50.TabIndex = 133
        Me.Label50.Text = "Read"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 262)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 20)
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "V2 Adj"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 117)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 30)
        Me.Label8.TabIndex = 129
        Me.Label8.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase2_0
        '
        Me.RadioPhase2_0.Checked = True
        Me.RadioPhase2_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase2_0.Name = "RadioPhase2_0"
        Me.RadioPhase2_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase2_0.TabIndex = 1
        Me.RadioPhase2_0.TabStop = True
        Me.RadioPhase2_0.Text = "0"
        Me.RadioPhase2_0.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(4, 418)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(52, 18)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "VRef2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode2
        '
        Me.CheckBoxMode2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode2.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode2.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode2.Name = "CheckBoxMode2"
        Me.CheckBoxMode2.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode2.TabIndex = 124
        Me.CheckBoxMode2.Text = "BURST"
        Me.CheckBoxMode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode2.UseVisualStyleBackColor = False
        '
        'RadioPhase2_90
        '
        Me.RadioPhase2_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase2_90.Name = "RadioPhase2_90"
        Me.RadioPhase2_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase2_90.TabIndex = 0
        Me.RadioPhase2_90.Text = "90"
        Me.RadioPhase2_90.UseVisualStyleBackColor = True
        '
        'RadioPhase2_180
        '
        Me.RadioPhase2_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase2_180.Name = "RadioPhase2_180"
        Me.RadioPhase2_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase2_180.TabIndex = 2
        Me.RadioPhase2_180.Text = "180"
        Me.RadioPhase2_180.UseVisualStyleBackColor = True
        '
        'Buck2DACSlider
        '
        Me.Buck2DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck2DACSlider.LargeChange = 1
        Me.Buck2DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck2DACSlider.Maximum = 0
        Me.Buck2DACSlider.Minimum = -15
        Me.Buck2DACSlider.Name = "Buck2DACSlider"
        Me.Buck2DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck2DACSlider.TabIndex = 123
        Me.Buck2DACSlider.TabStop = True
        Me.Buck2DACSlider.Value = -12
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(4, 463)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(55, 17)
        Me.Label10.TabIndex = 127
        Me.Label10.Text = "VOUT2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase2_270
        '
        Me.RadioPhase2_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase2_270.Name = "RadioPhase2_270"
        Me.RadioPhase2_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase2_270.TabIndex = 3
        Me.RadioPhase2_270.Text = "270"
        Me.RadioPhase2_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN2
        '
        Me.CheckBoxEN2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN2.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN2.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN2.Name = "CheckBoxEN2"
        Me.CheckBoxEN2.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN2.TabIndex = 11
        Me.CheckBoxEN2.Text = "Disabled"
        Me.CheckBoxEN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN2.UseVisualStyleBackColor = False
        '
        'GroupBuck3
        '
        Me.GroupBuck3.Controls.Add(Me.Label4)
        Me.GroupBuck3.Controls.Add(Me.Buck3ReadBox)
        Me.GroupBuck3.Controls.Add(Me.Buck3WriteBox)
        Me.GroupBuck3.Controls.Add(Me.Label51)
        Me.GroupBuck3.Controls.Add(Me.Label52)
        Me.GroupBuck3.Controls.Add(Me.Label23)
        Me.GroupBuck3.Controls.Add(Me.Label24)
        Me.GroupBuck3.Controls.Add(Me.Buck3VOUTBox)
        Me.GroupBuck3.Controls.Add(Me.Buck3RefBox)
        Me.GroupBuck3.Controls.Add(Me.RadioPhase3_0)
        Me.GroupBuck3.Controls.Add(Me.Label25)
        Me.GroupBuck3.Controls.Add(Me.CheckBoxMode3)
        Me.GroupBuck3.Controls.Add(Me.RadioPhase3_90)
        Me.GroupBuck3.Controls.Add(Me.RadioPhase3_180)
        Me.GroupBuck3.Controls.Add(Me.Buck3DACSlider)
        Me.GroupBuck3.Controls.Add(Me.Label26)
        Me.GroupBuck3.Controls.Add(Me.RadioPhase3_270)
        Me.GroupBuck3.Controls.Add(Me.CheckBoxEN3)
        Me.GroupBuck3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck3.Location = New System.Drawing.Point(225, 70)
        Me.GroupBuck3.Name = "GroupBuck3"
        Me.GroupBuck3.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck3.TabIndex = 129
        Me.GroupBuck3.TabStop = False
        Me.GroupBuck3.Text = "Buck3"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 75)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "Mode"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Silver
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(4, 509)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(52, 18)
        Me.Label51.TabIndex = 134
        Me.Label51.Text = "Write"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Silver
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(4, 554)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(55, 17)
        Me.Label52.TabIndex = 133
        Me.Label52.Text = "Read"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 262)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 20)
        Me.Label23.TabIndex = 130
        Me.Label23.Text = "V3 Adj"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 117)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(43, 30)
        Me.Label24.TabIndex = 129
        Me.Label24.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase3_0
        '
        Me.RadioPhase3_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase3_0.Name = "RadioPhase3_0"
        Me.RadioPhase3_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase3_0.TabIndex = 1
        Me.RadioPhase3_0.Text = "0"
        Me.RadioPhase3_0.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(4, 418)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(52, 18)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "VRef3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode3
        '
        Me.CheckBoxMode3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode3.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode3.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode3.Name = "CheckBoxMode3"
        Me.CheckBoxMode3.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode3.TabIndex = 124
        Me.CheckBoxMode3.Text = "BURST"
        Me.CheckBoxMode3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode3.UseVisualStyleBackColor = False
        '
        'RadioPhase3_90
        '
        Me.RadioPhase3_90.Checked = True
        Me.RadioPhase3_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase3_90.Name = "RadioPhase3_90"
        Me.RadioPhase3_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase3_90.TabIndex = 0
        Me.RadioPhase3_90.TabStop = True
        Me.RadioPhase3_90.Text = "90"
        Me.RadioPhase3_90.UseVisualStyleBackColor = True
        '
        'RadioPhase3_180
        '
        Me.RadioPhase3_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase3_180.Name = "RadioPhase3_180"
        Me.RadioPhase3_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase3_180.TabIndex = 2
        Me.RadioPhase3_180.Text = "180"
        Me.RadioPhase3_180.UseVisualStyleBackColor = True
        '
        'Buck3DACSlider
        '
        Me.Buck3DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck3DACSlider.LargeChange = 1
        Me.Buck3DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck3DACSlider.Maximum = 0
        Me.Buck3DACSlider.Minimum = -15
        Me.Buck3DACSlider.Name = "Buck3DACSlider"
        Me.Buck3DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck3DACSlider.TabIndex = 123
        Me.Buck3DACSlider.TabStop = True
        Me.Buck3DACSlider.Value = -12
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(4, 463)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(55, 17)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "VOUT3"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase3_270
        '
        Me.RadioPhase3_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase3_270.Name = "RadioPhase3_270"
        Me.RadioPhase3_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase3_270.TabIndex = 3
        Me.RadioPhase3_270.Text = "270"
        Me.RadioPhase3_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN3
        '
        Me.CheckBoxEN3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN3.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN3.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN3.Name = "CheckBoxEN3"
        Me.CheckBoxEN3.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN3.TabIndex = 11
        Me.CheckBoxEN3.Text = "Disabled"
        Me.CheckBoxEN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN3.UseVisualStyleBackColor = False
        '
        'GroupBuck4
        '
        Me.GroupBuck4.Controls.Add(Me.Label7)
        Me.GroupBuck4.Controls.Add(Me.Buck4ReadBox)
        Me.GroupBuck4.Controls.Add(Me.Buck4WriteBox)
        Me.GroupBuck4.Controls.Add(Me.Label53)
        Me.GroupBuck4.Controls.Add(Me.Label54)
        Me.GroupBuck4.Controls.Add(Me.Label27)
        Me.GroupBuck4.Controls.Add(Me.Label28)
        Me.GroupBuck4.Controls.Add(Me.Buck4VOUTBox)
        Me.GroupBuck4.Controls.Add(Me.Buck4RefBox)
        Me.GroupBuck4.Controls.Add(Me.RadioPhase4_0)
        Me.GroupBuck4.Controls.Add(Me.Label29)
        Me.GroupBuck4.Controls.Add(Me.CheckBoxMode4)
        Me.GroupBuck4.Controls.Add(Me.RadioPhase4_90)
        Me.GroupBuck4.Controls.Add(Me.RadioPhase4_180)
        Me.GroupBuck4.Controls.Add(Me.Buck4DACSlider)
        Me.GroupBuck4.Controls.Add(Me.Label30)
        Me.GroupBuck4.Controls.Add(Me.RadioPhase4_270)
        Me.GroupBuck4.Controls.Add(Me.CheckBoxEN4)
        Me.GroupBuck4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBuck4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBuck4.Location = New System.Drawing.Point(295, 70)
        Me.GroupBuck4.Name = "GroupBuck4"
        Me.GroupBuck4.Size = New System.Drawing.Size(64, 599)
        Me.GroupBuck4.TabIndex = 130
        Me.GroupBuck4.TabStop = False
        Me.GroupBuck4.Text = "Buck4"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 75)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "Mode"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Silver
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(4, 509)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(52, 18)
        Me.Label53.TabIndex = 134
        Me.Label53.Text = "Write"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Silver
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(4, 554)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(55, 17)
        Me.Label54.TabIndex = 133
        Me.Label54.Text = "Read"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 262)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 20)
        Me.Label27.TabIndex = 130
        Me.Label27.Text = "V4 Adj"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 117)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 30)
        Me.Label28.TabIndex = 129
        Me.Label28.Text = "Phase" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Deg)"
        '
        'RadioPhase4_0
        '
        Me.RadioPhase4_0.Location = New System.Drawing.Point(8, 164)
        Me.RadioPhase4_0.Name = "RadioPhase4_0"
        Me.RadioPhase4_0.Size = New System.Drawing.Size(33, 20)
        Me.RadioPhase4_0.TabIndex = 1
        Me.RadioPhase4_0.Text = "0"
        Me.RadioPhase4_0.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Silver
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(4, 418)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(52, 18)
        Me.Label29.TabIndex = 128
        Me.Label29.Text = "VRef4"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CheckBoxMode4
        '
        Me.CheckBoxMode4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxMode4.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxMode4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMode4.Location = New System.Drawing.Point(0, 88)
        Me.CheckBoxMode4.Name = "CheckBoxMode4"
        Me.CheckBoxMode4.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxMode4.TabIndex = 124
        Me.CheckBoxMode4.Text = "BURST"
        Me.CheckBoxMode4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxMode4.UseVisualStyleBackColor = False
        '
        'RadioPhase4_90
        '
        Me.RadioPhase4_90.Checked = True
        Me.RadioPhase4_90.Location = New System.Drawing.Point(8, 189)
        Me.RadioPhase4_90.Name = "RadioPhase4_90"
        Me.RadioPhase4_90.Size = New System.Drawing.Size(40, 20)
        Me.RadioPhase4_90.TabIndex = 0
        Me.RadioPhase4_90.TabStop = True
        Me.RadioPhase4_90.Text = "90"
        Me.RadioPhase4_90.UseVisualStyleBackColor = True
        '
        'RadioPhase4_180
        '
        Me.RadioPhase4_180.Location = New System.Drawing.Point(8, 214)
        Me.RadioPhase4_180.Name = "RadioPhase4_180"
        Me.RadioPhase4_180.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase4_180.TabIndex = 2
        Me.RadioPhase4_180.Text = "180"
        Me.RadioPhase4_180.UseVisualStyleBackColor = True
        '
        'Buck4DACSlider
        '
        Me.Buck4DACSlider.Cursor = System.Windows.Forms.Cursors.Default
        Me.Buck4DACSlider.LargeChange = 1
        Me.Buck4DACSlider.Location = New System.Drawing.Point(21, 285)
        Me.Buck4DACSlider.Maximum = 0
        Me.Buck4DACSlider.Minimum = -15
        Me.Buck4DACSlider.Name = "Buck4DACSlider"
        Me.Buck4DACSlider.Size = New System.Drawing.Size(18, 126)
        Me.Buck4DACSlider.TabIndex = 123
        Me.Buck4DACSlider.TabStop = True
        Me.Buck4DACSlider.Value = -12
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Silver
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.4!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(4, 463)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(55, 17)
        Me.Label30.TabIndex = 127
        Me.Label30.Text = "VOUT4"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RadioPhase4_270
        '
        Me.RadioPhase4_270.Location = New System.Drawing.Point(8, 239)
        Me.RadioPhase4_270.Name = "RadioPhase4_270"
        Me.RadioPhase4_270.Size = New System.Drawing.Size(47, 20)
        Me.RadioPhase4_270.TabIndex = 3
        Me.RadioPhase4_270.Text = "270"
        Me.RadioPhase4_270.UseVisualStyleBackColor = True
        '
        'CheckBoxEN4
        '
        Me.CheckBoxEN4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBoxEN4.BackColor = System.Drawing.Color.Salmon
        Me.CheckBoxEN4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxEN4.Location = New System.Drawing.Point(0, 37)
        Me.CheckBoxEN4.Name = "CheckBoxEN4"
        Me.CheckBoxEN4.Size = New System.Drawing.Size(64, 27)
        Me.CheckBoxEN4.TabIndex = 11
        Me.CheckBoxEN4.Text = "Disabled"
        Me.CheckBoxEN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxEN4.UseVisualStyleBackColor = False
        '
        'GroupBuck5
        '
        Me.GroupBuck5.Controls.Add(Me.Label11)
        Me.GroupBuck5.Controls.Add(Me.Buck5ReadBox)
        Me.GroupBuck5.Controls.Add(Me.Buck5WriteBox)
        Me.GroupBuck5.Controls.Add(Me.Label55)
        Me.GroupBuck5.Controls.Add(Me.Label56)
        Me.GroupBuck5.Controls.Add(Me.Label31)
        Me.GroupBuck5.Controls.Add(Me.Label32)
        Me.GroupBuck5.Controls.Add(Me.Buck5VOUTBox)
        Me.GroupBuck5.Controls.Add(Me.Buck5RefBox)
        Me.GroupBuck5.Controls.Add(Me.RadioPhase5_0)
        Me.GroupBuck5.Controls.Add(Me.Label33)

    End Sub
End Class
