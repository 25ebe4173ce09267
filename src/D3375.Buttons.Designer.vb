Partial Class D3375
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(D3375))
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 24)
        Me.Label97.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(76, 34)
        Me.Label97.TabIndex = 131
        Me.Label97.Text = "Die Temp Warning"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ReadAllButton)
        Me.GroupBox11.Controls.Add(Me.ReadSelectedButton)
        Me.GroupBox11.Controls.Add(Me.UpdateButton)
        Me.GroupBox11.Controls.Add(Me.WriteNoStopButton)
        Me.GroupBox11.Controls.Add(Me.WriteStopButton)
        Me.GroupBox11.Controls.Add(Me.CheckUpdateEN)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox11.Location = New System.Drawing.Point(731, 538)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(275, 131)
        Me.GroupBox11.TabIndex = 143
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Command Registers"
        '
        'ReadAllButton
        '
        Me.ReadAllButton.Location = New System.Drawing.Point(184, 75)
        Me.ReadAllButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadAllButton.Name = "ReadAllButton"
        Me.ReadAllButton.Size = New System.Drawing.Size(86, 44)
        Me.ReadAllButton.TabIndex = 152
        Me.ReadAllButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " All"
        Me.ReadAllButton.UseVisualStyleBackColor = True
        '
        'ReadSelectedButton
        '
        Me.ReadSelectedButton.BackColor = System.Drawing.Color.Silver
        Me.ReadSelectedButton.Location = New System.Drawing.Point(184, 20)
        Me.ReadSelectedButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadSelectedButton.Name = "ReadSelectedButton"
        Me.ReadSelectedButton.Size = New System.Drawing.Size(86, 44)
        Me.ReadSelectedButton.TabIndex = 151
        Me.ReadSelectedButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selected"
        Me.ReadSelectedButton.UseVisualStyleBackColor = True
        '
        'UpdateButton
        '
        Me.UpdateButton.Location = New System.Drawing.Point(95, 20)
        Me.UpdateButton.Margin = New System.Windows.Forms.Padding(2)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(86, 44)
        Me.UpdateButton.TabIndex = 150
        Me.UpdateButton.Text = "Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All"
        Me.UpdateButton.UseVisualStyleBackColor = True
        '
        'WriteNoStopButton
        '
        Me.WriteNoStopButton.Location = New System.Drawing.Point(5, 68)
        Me.WriteNoStopButton.Margin = New System.Windows.Forms.Padding(2)
        Me.WriteNoStopButton.Name = "WriteNoStopButton"
        Me.WriteNoStopButton.Size = New System.Drawing.Size(86, 58)
        Me.WriteNoStopButton.TabIndex = 149
        Me.WriteNoStopButton.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "without Stop"
        Me.WriteNoStopButton.UseVisualStyleBackColor = True
        '
        'WriteStopButton
        '
        Me.WriteStopButton.Location = New System.Drawing.Point(5, 20)
        Me.WriteStopButton.Margin = New System.Windows.Forms.Padding(2)
        Me.WriteStopButton.Name = "WriteStopButton"
        Me.WriteStopButton.Size = New System.Drawing.Size(86, 44)
        Me.WriteStopButton.TabIndex = 148
        Me.WriteStopButton.Text = "Write" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with Stop"
        Me.WriteStopButton.UseVisualStyleBackColor = True
        '
        'CheckUpdateEN
        '
        Me.CheckUpdateEN.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckUpdateEN.BackColor = System.Drawing.Color.Salmon
        Me.CheckUpdateEN.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckUpdateEN.Location = New System.Drawing.Point(95, 75)
        Me.CheckUpdateEN.Name = "CheckUpdateEN"
        Me.CheckUpdateEN.Size = New System.Drawing.Size(86, 44)
        Me.CheckUpdateEN.TabIndex = 146
        Me.CheckUpdateEN.Text = "Auto Update Disabled"
        Me.CheckUpdateEN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckUpdateEN.UseVisualStyleBackColor = False
        Me.CheckUpdateEN.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ReadStatButton)
        Me.GroupBox12.Controls.Add(Me.CheckReadStatus)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox12.Location = New System.Drawing.Point(731, 459)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(191, 73)
        Me.GroupBox12.TabIndex = 144
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Status Registers"
        '
        'ReadStatButton
        '
        Me.ReadStatButton.Location = New System.Drawing.Point(5, 22)
        Me.ReadStatButton.Margin = New System.Windows.Forms.Padding(2)
        Me.ReadStatButton.Name = "ReadStatButton"
        Me.ReadStatButton.Size = New System.Drawing.Size(86, 44)
        Me.ReadStatButton.TabIndex = 147
        Me.ReadStatButton.Text = "Read" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Status"
        Me.ReadStatButton.UseVisualStyleBackColor = True
        '
        'CheckReadStatus
        '
        Me.CheckReadStatus.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckReadStatus.BackColor = System.Drawing.Color.LightGreen
        Me.CheckReadStatus.Checked = True
        Me.CheckReadStatus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckReadStatus.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckReadStatus.Location = New System.Drawing.Point(95, 22)
        Me.CheckReadStatus.Name = "CheckReadStatus"
        Me.CheckReadStatus.Size = New System.Drawing.Size(86, 44)
        Me.CheckReadStatus.TabIndex = 146
        Me.CheckReadStatus.Text = "Auto Read Enabled"
        Me.CheckReadStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckReadStatus.UseVisualStyleBackColor = False
        '
        'CheckKill
        '
        Me.CheckKill.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckKill.BackColor = System.Drawing.Color.LightGreen
        Me.CheckKill.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CheckKill.Checked = True
        Me.CheckKill.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckKill.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckKill.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.CheckKill.Location = New System.Drawing.Point(641, 618)
        Me.CheckKill.Name = "CheckKill"
        Me.CheckKill.Size = New System.Drawing.Size(86, 44)
        Me.CheckKill.TabIndex = 147
        Me.CheckKill.Text = "/KILL HI"
        Me.CheckKill.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckKill.UseVisualStyleBackColor = False
        '
        'CheckPollIRQB
        '
        Me.CheckPollIRQB.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckPollIRQB.BackColor = System.Drawing.Color.LightGreen
        Me.CheckPollIRQB.Checked = True
        Me.CheckPollIRQB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPollIRQB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPollIRQB.Location = New System.Drawing.Point(595, 10)
        Me.CheckPollIRQB.Name = "CheckPollIRQB"
        Me.CheckPollIRQB.Size = New System.Drawing.Size(104, 49)
        Me.CheckPollIRQB.TabIndex = 148
        Me.CheckPollIRQB.Text = "Poll IRQ Enabled"
        Me.CheckPollIRQB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckPollIRQB.UseVisualStyleBackColor = False
        '
        'Logo
        '
        Me.Logo.BackColor = System.Drawing.Color.Silver
        Me.Logo.Cursor = System.Windows.Forms.Cursors.Default
        Me.Logo.Image = CType(resources.GetObject("Logo.Image"), System.Drawing.Image)
        Me.Logo.Location = New System.Drawing.Point(5, 11)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(253, 50)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo.TabIndex = 84
        Me.Logo.TabStop = False
        '
        'D3375
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 681)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.CheckPollIRQB)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupGlobal)
        Me.Controls.Add(Me.GroupBuck8)
        Me.Controls.Add(Me.GroupBuck7)
        Me.Controls.Add(Me.GroupBuck6)
        Me.Controls.Add(Me.GroupBuck5)
        Me.Controls.Add(Me.GroupBuck4)
        Me.Controls.Add(Me.GroupBuck3)
        Me.Controls.Add(Me.GroupBuck2)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.comClearInterrupt)
        Me.Controls.Add(Me.InterruptFlag)
        Me.Controls.Add(Me.ResistorValuesButton)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBuck1)
        Me.Controls.Add(Me.CheckKill)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 25)
        Me.MaximumSize = New System.Drawing.Size(1026, 829)
        Me.Name = "D3375"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OBDEREN3375"
        Me.GroupBuck1.ResumeLayout(False)
        Me.GroupBuck1.PerformLayout()
        Me.GroupBuck2.ResumeLayout(False)
        Me.GroupBuck2.PerformLayout()
        Me.GroupBuck3.ResumeLayout(False)
        Me.GroupBuck3.PerformLayout()
        Me.GroupBuck4.ResumeLayout(False)
        Me.GroupBuck4.PerformLayout()
        Me.GroupBuck5.ResumeLayout(False)
        Me.GroupBuck5.PerformLayout()
        Me.GroupBuck6.ResumeLayout(False)
        Me.GroupBuck6.PerformLayout()
        Me.GroupBuck7.ResumeLayout(False)
        Me.GroupBuck7.PerformLayout()
        Me.GroupBuck8.ResumeLayout(False)
        Me.GroupBuck8.PerformLayout()
        Me.GroupGlobal.ResumeLayout(False)
        Me.GroupGlobal.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
