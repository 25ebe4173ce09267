Partial Class ResistorValuesform
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    'One tab per output with its resistor values, tolerances and sensitivities; the PowerPacks
    'lines and oval are not drawn.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.RupB1vallabel = New System.Windows.Forms.Label()
        Me.RupB1tollabel = New System.Windows.Forms.Label()
        Me.RupB1senslabel = New System.Windows.Forms.Label()
        Me.RloB1vallabel = New System.Windows.Forms.Label()
        Me.RloB1tollabel = New System.Windows.Forms.Label()
        Me.RloB1senslabel = New System.Windows.Forms.Label()
        Me.SensumB1Label = New System.Windows.Forms.Label()
        Me.RupB1val = New System.Windows.Forms.TextBox()
        Me.RupB1tol = New System.Windows.Forms.TextBox()
        Me.RupB1sens = New System.Windows.Forms.TextBox()
        Me.RloB1val = New System.Windows.Forms.TextBox()
        Me.RloB1tol = New System.Windows.Forms.TextBox()
        Me.RloB1sens = New System.Windows.Forms.TextBox()
        Me.SenssumB1 = New System.Windows.Forms.TextBox()
        Me.RupB2vallabel = New System.Windows.Forms.Label()
        Me.RupB2tollabel = New System.Windows.Forms.Label()
        Me.RupB2senslabel = New System.Windows.Forms.Label()
        Me.RloB2vallabel = New System.Windows.Forms.Label()
        Me.RloB2tollabel = New System.Windows.Forms.Label()
        Me.RloB2senslabel = New System.Windows.Forms.Label()
        Me.SensumB2Label = New System.Windows.Forms.Label()
        Me.RupB2val = New System.Windows.Forms.TextBox()
        Me.RupB2tol = New System.Windows.Forms.TextBox()
        Me.RupB2sens = New System.Windows.Forms.TextBox()
        Me.RloB2val = New System.Windows.Forms.TextBox()
        Me.RloB2tol = New System.Windows.Forms.TextBox()
        Me.RloB2sens = New System.Windows.Forms.TextBox()
        Me.SenssumB2 = New System.Windows.Forms.TextBox()
        Me.CheckSlave2 = New System.Windows.Forms.CheckBox()
        Me.RupB3vallabel = New System.Windows.Forms.Label()
        Me.RupB3tollabel = New System.Windows.Forms.Label()
        Me.RupB3senslabel = New System.Windows.Forms.Label()
        Me.RloB3vallabel = New System.Windows.Forms.Label()
        Me.RloB3tollabel = New System.Windows.Forms.Label()
        Me.RloB3senslabel = New System.Windows.Forms.Label()
        Me.SensumB3Label = New System.Windows.Forms.Label()
        Me.RupB3val = New System.Windows.Forms.TextBox()
        Me.RupB3tol = New System.Windows.Forms.TextBox()
        Me.RupB3sens = New System.Windows.Forms.TextBox()
        Me.RloB3val = New System.Windows.Forms.TextBox()
        Me.RloB3tol = New System.Windows.Forms.TextBox()
        Me.RloB3sens = New System.Windows.Forms.TextBox()
        Me.SenssumB3 = New System.Windows.Forms.TextBox()
        Me.CheckSlave3 = New System.Windows.Forms.CheckBox()
        Me.RupB4vallabel = New System.Windows.Forms.Label()
        Me.RupB4tollabel = New System.Windows.Forms.Label()
        Me.RupB4senslabel = New System.Windows.Forms.Label()
        Me.RloB4vallabel = New System.Windows.Forms.Label()
        Me.RloB4tollabel = New System.Windows.Forms.Label()
        Me.RloB4senslabel = New System.Windows.Forms.Label()
        Me.SensumB4Label = New System.Windows.Forms.Label()
        Me.RupB4val = New System.Windows.Forms.TextBox()
        Me.RupB4tol = New System.Windows.Forms.TextBox()
        Me.RupB4sens = New System.Windows.Forms.TextBox()
        Me.RloB4val = New System.Windows.Forms.TextBox()
        Me.RloB4tol = New System.Windows.Forms.TextBox()
        Me.RloB4sens = New System.Windows.Forms.TextBox()
        Me.SenssumB4 = New System.Windows.Forms.TextBox()
        Me.CheckSlave4 = New System.Windows.Forms.CheckBox()
        Me.RupB5vallabel = New System.Windows.Forms.Label()
        Me.RupB5tollabel = New System.Windows.Forms.Label()
        Me.RupB5senslabel = New System.Windows.Forms.Label()
        Me.RloB5vallabel = New System.Windows.Forms.Label()
        Me.RloB5tollabel = New System.Windows.Forms.Label()
        Me.RloB5senslabel = New System.Windows.Forms.Label()
        Me.SensumB5Label = New System.Windows.Forms.Label()
        Me.RupB5val = New System.Windows.Forms.TextBox()
        Me.RupB5tol = New System.Windows.Forms.TextBox()
        Me.RupB5sens = New System.Windows.Forms.TextBox()
        Me.RloB5val = New System.Windows.Forms.TextBox()
        Me.RloB5tol = New System.Windows.Forms.TextBox()
        Me.RloB5sens = New System.Windows.Forms.TextBox()
        Me.SenssumB5 = New System.Windows.Forms.TextBox()
        Me.CheckSlave5 = New System.Windows.Forms.CheckBox()
        Me.RupB6vallabel = New System.Windows.Forms.Label()
        Me.RupB6tollabel = New System.Windows.Forms.Label()
        Me.RupB6senslabel = New System.Windows.Forms.Label()
        Me.RloB6vallabel = New System.Windows.Forms.Label()
        Me.RloB6tollabel = New System.Windows.Forms.Label()
        Me.RloB6senslabel = New System.Windows.Forms.Label()
        Me.SensumB6Label = New System.Windows.Forms.Label()
        Me.RupB6val = New System.Windows.Forms.TextBox()
        Me.RupB6tol = New System.Windows.Forms.TextBox()
        Me.RupB6sens = New System.Windows.Forms.TextBox()
        Me.RloB6val = New System.Windows.Forms.TextBox()
        Me.RloB6tol = New System.Windows.Forms.TextBox()
        Me.RloB6sens = New System.Windows.Forms.TextBox()
        Me.SenssumB6 = New System.Windows.Forms.TextBox()
        Me.CheckSlave6 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RupB7val = New System.Windows.Forms.TextBox()
        Me.RupB7tol = New System.Windows.Forms.TextBox()
        Me.RupB7sens = New System.Windows.Forms.TextBox()
        Me.RloB7val = New System.Windows.Forms.TextBox()
        Me.RloB7tol = New System.Windows.Forms.TextBox()
        Me.RloB7sens = New System.Windows.Forms.TextBox()
        Me.SenssumB7 = New System.Windows.Forms.TextBox()
        Me.CheckSlave7 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RupB8val = New System.Windows.Forms.TextBox()
        Me.RupB8tol = New System.Windows.Forms.TextBox()
        Me.RupB8sens = New System.Windows.Forms.TextBox()
        Me.RloB8val = New System.Windows.Forms.TextBox()
        Me.RloB8tol = New System.Windows.Forms.TextBox()
        Me.RloB8sens = New System.Windows.Forms.TextBox()
        Me.SenssumB8 = New System.Windows.Forms.TextBox()
        Me.CheckSlave8 = New System.Windows.Forms.CheckBox()
        Me.TxtVOUTx = New System.Windows.Forms.TextBox()
        Me.RestoreRdefaults = New System.Windows.Forms.Button()
        Me.cmdApply = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(384, 210)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RupB1vallabel)
        Me.TabPage1.Controls.Add(Me.RupB1tollabel)
        Me.TabPage1.Controls.Add(Me.RupB1senslabel)
        Me.TabPage1.Controls.Add(Me.RloB1vallabel)
        Me.TabPage1.Controls.Add(Me.RloB1tollabel)
        Me.TabPage1.Controls.Add(Me.RloB1senslabel)
        Me.TabPage1.Controls.Add(Me.SensumB1Label)
        Me.TabPage1.Controls.Add(Me.RupB1val)
        Me.TabPage1.Controls.Add(Me.RupB1tol)
        Me.TabPage1.Controls.Add(Me.RupB1sens)
        Me.TabPage1.Controls.Add(Me.RloB1val)
        Me.TabPage1.Controls.Add(Me.RloB1tol)
        Me.TabPage1.Controls.Add(Me.RloB1sens)
        Me.TabPage1.Controls.Add(Me.SenssumB1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(376, 181)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Output 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RupB1vallabel
        '
        Me.RupB1vallabel.Location = New System.Drawing.Point(10, 12)
        Me.RupB1vallabel.Name = "RupB1vallabel"
        Me.RupB1vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB1vallabel.TabIndex = 20
        Me.RupB1vallabel.Text = "Rup (Ohm)"
        '
        'RupB1tollabel
        '
        Me.RupB1tollabel.Location = New System.Drawing.Point(130, 12)
        Me.RupB1tollabel.Name = "RupB1tollabel"
        Me.RupB1tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB1tollabel.TabIndex = 21
        Me.RupB1tollabel.Text = "Rup Tol (%)"
        '
        'RupB1senslabel
        '
        Me.RupB1senslabel.Location = New System.Drawing.Point(250, 12)
        Me.RupB1senslabel.Name = "RupB1senslabel"
        Me.RupB1senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB1senslabel.TabIndex = 22
        Me.RupB1senslabel.Text = "Rup Sens"
        '
        'RloB1vallabel
        '
        Me.RloB1vallabel.Location = New System.Drawing.Point(10, 68)
        Me.RloB1vallabel.Name = "RloB1vallabel"
        Me.RloB1vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB1vallabel.TabIndex = 23
        Me.RloB1vallabel.Text = "Rlo (Ohm)"
        '
        'RloB1tollabel
        '
        Me.RloB1tollabel.Location = New System.Drawing.Point(130, 68)
        Me.RloB1tollabel.Name = "RloB1tollabel"
        Me.RloB1tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB1tollabel.TabIndex = 24
        Me.RloB1tollabel.Text = "Rlo Tol (%)"
        '
        'RloB1senslabel
        '
        Me.RloB1senslabel.Location = New System.Drawing.Point(250, 68)
        Me.RloB1senslabel.Name = "RloB1senslabel"
        Me.RloB1senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB1senslabel.TabIndex = 25
        Me.RloB1senslabel.Text = "Rlo Sens"
        '
        'SensumB1Label
        '
        Me.SensumB1Label.Location = New System.Drawing.Point(250, 124)
        Me.SensumB1Label.Name = "SensumB1Label"
        Me.SensumB1Label.Size = New System.Drawing.Size(110, 18)
        Me.SensumB1Label.TabIndex = 26
        Me.SensumB1Label.Text = "Sens Sum"
        '
        'RupB1val
        '
        Me.RupB1val.Location = New System.Drawing.Point(10, 32)
        Me.RupB1val.Name = "RupB1val"
        Me.RupB1val.Size = New System.Drawing.Size(100, 22)
        Me.RupB1val.TabIndex = 0
        '
        'RupB1tol
        '
        Me.RupB1tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB1tol.Name = "RupB1tol"
        Me.RupB1tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB1tol.TabIndex = 1
        '
        'RupB1sens
        '
        Me.RupB1sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB1sens.Name = "RupB1sens"
        Me.RupB1sens.ReadOnly = True
        Me.RupB1sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB1sens.TabIndex = 2
        '
        'RloB1val
        '
        Me.RloB1val.Location = New System.Drawing.Point(10, 88)
        Me.RloB1val.Name = "RloB1val"
        Me.RloB1val.Size = New System.Drawing.Size(100, 22)
        Me.RloB1val.TabIndex = 3
        '
        'RloB1tol
        '
        Me.RloB1tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB1tol.Name = "RloB1tol"
        Me.RloB1tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB1tol.TabIndex = 4
        '
        'RloB1sens
        '
        Me.RloB1sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB1sens.Name = "RloB1sens"
        Me.RloB1sens.ReadOnly = True
        Me.RloB1sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB1sens.TabIndex = 5
        '
        'SenssumB1
        '
        Me.SenssumB1.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB1.Name = "SenssumB1"
        Me.SenssumB1.ReadOnly = True
        Me.SenssumB1.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB1.TabIndex = 6
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RupB2vallabel)
        Me.TabPage2.Controls.Add(Me.RupB2tollabel)
        Me.TabPage2.Controls.Add(Me.RupB2senslabel)
        Me.TabPage2.Controls.Add(Me.RloB2vallabel)
        Me.TabPage2.Controls.Add(Me.RloB2tollabel)
        Me.TabPage2.Controls.Add(Me.RloB2senslabel)
        Me.TabPage2.Controls.Add(Me.SensumB2Label)
        Me.TabPage2.Controls.Add(Me.RupB2val)
        Me.TabPage2.Controls.Add(Me.RupB2tol)
        Me.TabPage2.Controls.Add(Me.RupB2sens)
        Me.TabPage2.Controls.Add(Me.RloB2val)
        Me.TabPage2.Controls.Add(Me.RloB2tol)
        Me.TabPage2.Controls.Add(Me.RloB2sens)
        Me.TabPage2.Controls.Add(Me.SenssumB2)
        Me.TabPage2.Controls.Add(Me.CheckSlave2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(376, 181)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Output 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RupB2vallabel
        '
        Me.RupB2vallabel.Location = New System.Drawing.Point(10, 12)
        Me.RupB2vallabel.Name = "RupB2vallabel"
        Me.RupB2vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB2vallabel.TabIndex = 20
        Me.RupB2vallabel.Text = "Rup (Ohm)"
        '
        'RupB2tollabel
        '
        Me.RupB2tollabel.Location = New System.Drawing.Point(130, 12)
        Me.RupB2tollabel.Name = "RupB2tollabel"
        Me.RupB2tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB2tollabel.TabIndex = 21
        Me.RupB2tollabel.Text = "Rup Tol (%)"
        '
        'RupB2senslabel
        '
        Me.RupB2senslabel.Location = New System.Drawing.Point(250, 12)
        Me.RupB2senslabel.Name = "RupB2senslabel"
        Me.RupB2senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB2senslabel.TabIndex = 22
        Me.RupB2senslabel.Text = "Rup Sens"
        '
        'RloB2vallabel
        '
        Me.RloB2vallabel.Location = New System.Drawing.Point(10, 68)
        Me.RloB2vallabel.Name = "RloB2vallabel"
        Me.RloB2vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB2vallabel.TabIndex = 23
        Me.RloB2vallabel.Text = "Rlo (Ohm)"
        '
        'RloB2tollabel
        '
        Me.RloB2tollabel.Location = New System.Drawing.Point(130, 68)
        Me.RloB2tollabel.Name = "RloB2tollabel"
        Me.RloB2tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB2tollabel.TabIndex = 24
        Me.RloB2tollabel.Text = "Rlo Tol (%)"
        '
        'RloB2senslabel
        '
        Me.RloB2senslabel.Location = New System.Drawing.Point(250, 68)
        Me.RloB2senslabel.Name = "RloB2senslabel"
        Me.RloB2senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB2senslabel.TabIndex = 25
        Me.RloB2senslabel.Text = "Rlo Sens"
        '
        'SensumB2Label
        '
        Me.SensumB2Label.Location = New System.Drawing.Point(250, 124)
        Me.SensumB2Label.Name = "SensumB2Label"
        Me.SensumB2Label.Size = New System.Drawing.Size(110, 18)
        Me.SensumB2Label.TabIndex = 26
        Me.SensumB2Label.Text = "Sens Sum"
        '
        'RupB2val
        '
        Me.RupB2val.Location = New System.Drawing.Point(10, 32)
        Me.RupB2val.Name = "RupB2val"
        Me.RupB2val.Size = New System.Drawing.Size(100, 22)
        Me.RupB2val.TabIndex = 0
        '
        'RupB2tol
        '
        Me.RupB2tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB2tol.Name = "RupB2tol"
        Me.RupB2tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB2tol.TabIndex = 1
        '
        'RupB2sens
        '
        Me.RupB2sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB2sens.Name = "RupB2sens"
        Me.RupB2sens.ReadOnly = True
        Me.RupB2sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB2sens.TabIndex = 2
        '
        'RloB2val
        '
        Me.RloB2val.Location = New System.Drawing.Point(10, 88)
        Me.RloB2val.Name = "RloB2val"
        Me.RloB2val.Size = New System.Drawing.Size(100, 22)
        Me.RloB2val.TabIndex = 3
        '
        'RloB2tol
        '
        Me.RloB2tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB2tol.Name = "RloB2tol"
        Me.RloB2tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB2tol.TabIndex = 4
        '
        'RloB2sens
        '
        Me.RloB2sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB2sens.Name = "RloB2sens"
        Me.RloB2sens.ReadOnly = True
        Me.RloB2sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB2sens.TabIndex = 5
        '
        'SenssumB2
        '
        Me.SenssumB2.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB2.Name = "SenssumB2"
        Me.SenssumB2.ReadOnly = True
        Me.SenssumB2.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB2.TabIndex = 6
        '
        'CheckSlave2
        '
        Me.CheckSlave2.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave2.Name = "CheckSlave2"
        Me.CheckSlave2.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave2.TabIndex = 7
        Me.CheckSlave2.Text = "Slave: VOUT2 follows another output"
        Me.CheckSlave2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RupB3vallabel)
        Me.TabPage3.Controls.Add(Me.RupB3tollabel)
        Me.TabPage3.Controls.Add(Me.RupB3senslabel)
        Me.TabPage3.Controls.Add(Me.RloB3vallabel)
        Me.TabPage3.Controls.Add(Me.RloB3tollabel)
        Me.TabPage3.Controls.Add(Me.RloB3senslabel)
        Me.TabPage3.Controls.Add(Me.SensumB3Label)
        Me.TabPage3.Controls.Add(Me.RupB3val)
        Me.TabPage3.Controls.Add(Me.RupB3tol)
        Me.TabPage3.Controls.Add(Me.RupB3sens)
        Me.TabPage3.Controls.Add(Me.RloB3val)
        Me.TabPage3.Controls.Add(Me.RloB3tol)
        Me.TabPage3.Controls.Add(Me.RloB3sens)
        Me.TabPage3.Controls.Add(Me.SenssumB3)
        Me.TabPage3.Controls.Add(Me.CheckSlave3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(376, 181)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Output 3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RupB3vallabel
        '
        Me.RupB3vallabel.Location = New System.Drawing.Point(10, 12)
        Me.RupB3vallabel.Name = "RupB3vallabel"
        Me.RupB3vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB3vallabel.TabIndex = 20
        Me.RupB3vallabel.Text = "Rup (Ohm)"
        '
        'RupB3tollabel
        '
        Me.RupB3tollabel.Location = New System.Drawing.Point(130, 12)
        Me.RupB3tollabel.Name = "RupB3tollabel"
        Me.RupB3tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB3tollabel.TabIndex = 21
        Me.RupB3tollabel.Text = "Rup Tol (%)"
        '
        'RupB3senslabel
        '
        Me.RupB3senslabel.Location = New System.Drawing.Point(250, 12)
        Me.RupB3senslabel.Name = "RupB3senslabel"
        Me.RupB3senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB3senslabel.TabIndex = 22
        Me.RupB3senslabel.Text = "Rup Sens"
        '
        'RloB3vallabel
        '
        Me.RloB3vallabel.Location = New System.Drawing.Point(10, 68)
        Me.RloB3vallabel.Name = "RloB3vallabel"
        Me.RloB3vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB3vallabel.TabIndex = 23
        Me.RloB3vallabel.Text = "Rlo (Ohm)"
        '
        'RloB3tollabel
        '
        Me.RloB3tollabel.Location = New System.Drawing.Point(130, 68)
        Me.RloB3tollabel.Name = "RloB3tollabel"
        Me.RloB3tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB3tollabel.TabIndex = 24
        Me.RloB3tollabel.Text = "Rlo Tol (%)"
        '
        'RloB3senslabel
        '
        Me.RloB3senslabel.Location = New System.Drawing.Point(250, 68)
        Me.RloB3senslabel.Name = "RloB3senslabel"
        Me.RloB3senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB3senslabel.TabIndex = 25
        Me.RloB3senslabel.Text = "Rlo Sens"
        '
        'SensumB3Label
        '
        Me.SensumB3Label.Location = New System.Drawing.Point(250, 124)
        Me.SensumB3Label.Name = "SensumB3Label"
        Me.SensumB3Label.Size = New System.Drawing.Size(110, 18)
        Me.SensumB3Label.TabIndex = 26
        Me.SensumB3Label.Text = "Sens Sum"
        '
        'RupB3val
        '
        Me.RupB3val.Location = New System.Drawing.Point(10, 32)
        Me.RupB3val.Name = "RupB3val"
        Me.RupB3val.Size = New System.Drawing.Size(100, 22)
        Me.RupB3val.TabIndex = 0
        '
        'RupB3tol
        '
        Me.RupB3tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB3tol.Name = "RupB3tol"
        Me.RupB3tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB3tol.TabIndex = 1
        '
        'RupB3sens
        '
        Me.RupB3sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB3sens.Name = "RupB3sens"
        Me.RupB3sens.ReadOnly = True
        Me.RupB3sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB3sens.TabIndex = 2
        '
        'RloB3val
        '
        Me.RloB3val.Location = New System.Drawing.Point(10, 88)
        Me.RloB3val.Name = "RloB3val"
        Me.RloB3val.Size = New System.Drawing.Size(100, 22)
        Me.RloB3val.TabIndex = 3
        '
        'RloB3tol
        '
        Me.RloB3tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB3tol.Name = "RloB3tol"
        Me.RloB3tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB3tol.TabIndex = 4
        '
        'RloB3sens
        '
        Me.RloB3sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB3sens.Name = "RloB3sens"
        Me.RloB3sens.ReadOnly = True
        Me.RloB3sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB3sens.TabIndex = 5
        '
        'SenssumB3
        '
        Me.SenssumB3.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB3.Name = "SenssumB3"
        Me.SenssumB3.ReadOnly = True
        Me.SenssumB3.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB3.TabIndex = 6
        '
        'CheckSlave3
        '
        Me.CheckSlave3.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave3.Name = "CheckSlave3"
        Me.CheckSlave3.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave3.TabIndex = 7
        Me.CheckSlave3.Text = "Slave: VOUT3 follows another output"
        Me.CheckSlave3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RupB4vallabel)
        Me.TabPage4.Controls.Add(Me.RupB4tollabel)
        Me.TabPage4.Controls.Add(Me.RupB4senslabel)
        Me.TabPage4.Controls.Add(Me.RloB4vallabel)
        Me.TabPage4.Controls.Add(Me.RloB4tollabel)
        Me.TabPage4.Controls.Add(Me.RloB4senslabel)
        Me.TabPage4.Controls.Add(Me.SensumB4Label)
        Me.TabPage4.Controls.Add(Me.RupB4val)
        Me.TabPage4.Controls.Add(Me.RupB4tol)
        Me.TabPage4.Controls.Add(Me.RupB4sens)
        Me.TabPage4.Controls.Add(Me.RloB4val)
        Me.TabPage4.Controls.Add(Me.RloB4tol)
        Me.TabPage4.Controls.Add(Me.RloB4sens)
        Me.TabPage4.Controls.Add(Me.SenssumB4)
        Me.TabPage4.Controls.Add(Me.CheckSlave4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(376, 181)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Output 4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RupB4vallabel
        '
        Me.RupB4vallabel.Location = New System.Drawing.Point(10, 12)
        Me.RupB4vallabel.Name = "RupB4vallabel"
        Me.RupB4vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB4vallabel.TabIndex = 20
        Me.RupB4vallabel.Text = "Rup (Ohm)"
        '
        'RupB4tollabel
        '
        Me.RupB4tollabel.Location = New System.Drawing.Point(130, 12)
        Me.RupB4tollabel.Name = "RupB4tollabel"
        Me.RupB4tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB4tollabel.TabIndex = 21
        Me.RupB4tollabel.Text = "Rup Tol (%)"
        '
        'RupB4senslabel
        '
        Me.RupB4senslabel.Location = New System.Drawing.Point(250, 12)
        Me.RupB4senslabel.Name = "RupB4senslabel"
        Me.RupB4senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB4senslabel.TabIndex = 22
        Me.RupB4senslabel.Text = "Rup Sens"
        '
        'RloB4vallabel
        '
        Me.RloB4vallabel.Location = New System.Drawing.Point(10, 68)
        Me.RloB4vallabel.Name = "RloB4vallabel"
        Me.RloB4vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB4vallabel.TabIndex = 23
        Me.RloB4vallabel.Text = "Rlo (Ohm)"
        '
        'RloB4tollabel
        '
        Me.RloB4tollabel.Location = New System.Drawing.Point(130, 68)
        Me.RloB4tollabel.Name = "RloB4tollabel"
        Me.RloB4tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB4tollabel.TabIndex = 24
        Me.RloB4tollabel.Text = "Rlo Tol (%)"
        '
        'RloB4senslabel
        '
        Me.RloB4senslabel.Location = New System.Drawing.Point(250, 68)
        Me.RloB4senslabel.Name = "RloB4senslabel"
        Me.RloB4senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB4senslabel.TabIndex = 25
        Me.RloB4senslabel.Text = "Rlo Sens"
        '
        'SensumB4Label
        '
        Me.SensumB4Label.Location = New System.Drawing.Point(250, 124)
        Me.SensumB4Label.Name = "SensumB4Label"
        Me.SensumB4Label.Size = New System.Drawing.Size(110, 18)
        Me.SensumB4Label.TabIndex = 26
        Me.SensumB4Label.Text = "Sens Sum"
        '
        'RupB4val
        '
        Me.RupB4val.Location = New System.Drawing.Point(10, 32)
        Me.RupB4val.Name = "RupB4val"
        Me.RupB4val.Size = New System.Drawing.Size(100, 22)
        Me.RupB4val.TabIndex = 0
        '
        'RupB4tol
        '
        Me.RupB4tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB4tol.Name = "RupB4tol"
        Me.RupB4tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB4tol.TabIndex = 1
        '
        'RupB4sens
        '
        Me.RupB4sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB4sens.Name = "RupB4sens"
        Me.RupB4sens.ReadOnly = True
        Me.RupB4sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB4sens.TabIndex = 2
        '
        'RloB4val
        '
        Me.RloB4val.Location = New System.Drawing.Point(10, 88)
        Me.RloB4val.Name = "RloB4val"
        Me.RloB4val.Size = New System.Drawing.Size(100, 22)
        Me.RloB4val.TabIndex = 3
        '
        'RloB4tol
        '
        Me.RloB4tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB4tol.Name = "RloB4tol"
        Me.RloB4tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB4tol.TabIndex = 4
        '
        'RloB4sens
        '
        Me.RloB4sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB4sens.Name = "RloB4sens"
        Me.RloB4sens.ReadOnly = True
        Me.RloB4sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB4sens.TabIndex = 5
        '
        'SenssumB4
        '
        Me.SenssumB4.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB4.Name = "SenssumB4"
        Me.SenssumB4.ReadOnly = True
        Me.SenssumB4.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB4.TabIndex = 6
        '
        'CheckSlave4
        '
        Me.CheckSlave4.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave4.Name = "CheckSlave4"
        Me.CheckSlave4.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave4.TabIndex = 7
        Me.CheckSlave4.Text = "Slave: VOUT4 follows another output"
        Me.CheckSlave4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RupB5vallabel)
        Me.TabPage5.Controls.Add(Me.RupB5tollabel)
        Me.TabPage5.Controls.Add(Me.RupB5senslabel)
        Me.TabPage5.Controls.Add(Me.RloB5vallabel)
        Me.TabPage5.Controls.Add(Me.RloB5tollabel)
        Me.TabPage5.Controls.Add(Me.RloB5senslabel)
        Me.TabPage5.Controls.Add(Me.SensumB5Label)
        Me.TabPage5.Controls.Add(Me.RupB5val)
        Me.TabPage5.Controls.Add(Me.RupB5tol)
        Me.TabPage5.Controls.Add(Me.RupB5sens)
        Me.TabPage5.Controls.Add(Me.RloB5val)
        Me.TabPage5.Controls.Add(Me.RloB5tol)
        Me.TabPage5.Controls.Add(Me.RloB5sens)
        Me.TabPage5.Controls.Add(Me.SenssumB5)
        Me.TabPage5.Controls.Add(Me.CheckSlave5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(376, 181)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Output 5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RupB5vallabel
        '
        Me.RupB5vallabel.Location = New System.Drawing.Point(10, 12)
        Me.RupB5vallabel.Name = "RupB5vallabel"
        Me.RupB5vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB5vallabel.TabIndex = 20
        Me.RupB5vallabel.Text = "Rup (Ohm)"
        '
        'RupB5tollabel
        '
        Me.RupB5tollabel.Location = New System.Drawing.Point(130, 12)
        Me.RupB5tollabel.Name = "RupB5tollabel"
        Me.RupB5tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB5tollabel.TabIndex = 21
        Me.RupB5tollabel.Text = "Rup Tol (%)"
        '
        'RupB5senslabel
        '
        Me.RupB5senslabel.Location = New System.Drawing.Point(250, 12)
        Me.RupB5senslabel.Name = "RupB5senslabel"
        Me.RupB5senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB5senslabel.TabIndex = 22
        Me.RupB5senslabel.Text = "Rup Sens"
        '
        'RloB5vallabel
        '
        Me.RloB5vallabel.Location = New System.Drawing.Point(10, 68)
        Me.RloB5vallabel.Name = "RloB5vallabel"
        Me.RloB5vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB5vallabel.TabIndex = 23
        Me.RloB5vallabel.Text = "Rlo (Ohm)"
        '
        'RloB5tollabel
        '
        Me.RloB5tollabel.Location = New System.Drawing.Point(130, 68)
        Me.RloB5tollabel.Name = "RloB5tollabel"
        Me.RloB5tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB5tollabel.TabIndex = 24
        Me.RloB5tollabel.Text = "Rlo Tol (%)"
        '
        'RloB5senslabel
        '
        Me.RloB5senslabel.Location = New System.Drawing.Point(250, 68)
        Me.RloB5senslabel.Name = "RloB5senslabel"
        Me.RloB5senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB5senslabel.TabIndex = 25
        Me.RloB5senslabel.Text = "Rlo Sens"
        '
        'SensumB5Label
        '
        Me.SensumB5Label.Location = New System.Drawing.Point(250, 124)
        Me.SensumB5Label.Name = "SensumB5Label"
        Me.SensumB5Label.Size = New System.Drawing.Size(110, 18)
        Me.SensumB5Label.TabIndex = 26
        Me.SensumB5Label.Text = "Sens Sum"
        '
        'RupB5val
        '
        Me.RupB5val.Location = New System.Drawing.Point(10, 32)
        Me.RupB5val.Name = "RupB5val"
        Me.RupB5val.Size = New System.Drawing.Size(100, 22)
        Me.RupB5val.TabIndex = 0
        '
        'RupB5tol
        '
        Me.RupB5tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB5tol.Name = "RupB5tol"
        Me.RupB5tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB5tol.TabIndex = 1
        '
        'RupB5sens
        '
        Me.RupB5sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB5sens.Name = "RupB5sens"
        Me.RupB5sens.ReadOnly = True
        Me.RupB5sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB5sens.TabIndex = 2
        '
        'RloB5val
        '
        Me.RloB5val.Location = New System.Drawing.Point(10, 88)
        Me.RloB5val.Name = "RloB5val"
        Me.RloB5val.Size = New System.Drawing.Size(100, 22)
        Me.RloB5val.TabIndex = 3
        '
        'RloB5tol
        '
        Me.RloB5tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB5tol.Name = "RloB5tol"
        Me.RloB5tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB5tol.TabIndex = 4
        '
        'RloB5sens
        '
        Me.RloB5sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB5sens.Name = "RloB5sens"
        Me.RloB5sens.ReadOnly = True
        Me.RloB5sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB5sens.TabIndex = 5
        '
        'SenssumB5
        '
        Me.SenssumB5.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB5.Name = "SenssumB5"
        Me.SenssumB5.ReadOnly = True
        Me.SenssumB5.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB5.TabIndex = 6
        '
        'CheckSlave5
        '
        Me.CheckSlave5.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave5.Name = "CheckSlave5"
        Me.CheckSlave5.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave5.TabIndex = 7
        Me.CheckSlave5.Text = "Slave: VOUT5 follows another output"
        Me.CheckSlave5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RupB6vallabel)
        Me.TabPage6.Controls.Add(Me.RupB6tollabel)
        Me.TabPage6.Controls.Add(Me.RupB6senslabel)
        Me.TabPage6.Controls.Add(Me.RloB6vallabel)
        Me.TabPage6.Controls.Add(Me.RloB6tollabel)
        Me.TabPage6.Controls.Add(Me.RloB6senslabel)
        Me.TabPage6.Controls.Add(Me.SensumB6Label)
        Me.TabPage6.Controls.Add(Me.RupB6val)
        Me.TabPage6.Controls.Add(Me.RupB6tol)
        Me.TabPage6.Controls.Add(Me.RupB6sens)
        Me.TabPage6.Controls.Add(Me.RloB6val)
        Me.TabPage6.Controls.Add(Me.RloB6tol)
        Me.TabPage6.Controls.Add(Me.RloB6sens)
        Me.TabPage6.Controls.Add(Me.SenssumB6)
        Me.TabPage6.Controls.Add(Me.CheckSlave6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(376, 181)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Output 6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RupB6vallabel
        '
        Me.RupB6vallabel.Location = New System.Drawing.Point(10, 12)
        Me.RupB6vallabel.Name = "RupB6vallabel"
        Me.RupB6vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB6vallabel.TabIndex = 20
        Me.RupB6vallabel.Text = "Rup (Ohm)"
        '
        'RupB6tollabel
        '
        Me.RupB6tollabel.Location = New System.Drawing.Point(130, 12)
        Me.RupB6tollabel.Name = "RupB6tollabel"
        Me.RupB6tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB6tollabel.TabIndex = 21
        Me.RupB6tollabel.Text = "Rup Tol (%)"
        '
        'RupB6senslabel
        '
        Me.RupB6senslabel.Location = New System.Drawing.Point(250, 12)
        Me.RupB6senslabel.Name = "RupB6senslabel"
        Me.RupB6senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RupB6senslabel.TabIndex = 22
        Me.RupB6senslabel.Text = "Rup Sens"
        '
        'RloB6vallabel
        '
        Me.RloB6vallabel.Location = New System.Drawing.Point(10, 68)
        Me.RloB6vallabel.Name = "RloB6vallabel"
        Me.RloB6vallabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB6vallabel.TabIndex = 23
        Me.RloB6vallabel.Text = "Rlo (Ohm)"
        '
        'RloB6tollabel
        '
        Me.RloB6tollabel.Location = New System.Drawing.Point(130, 68)
        Me.RloB6tollabel.Name = "RloB6tollabel"
        Me.RloB6tollabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB6tollabel.TabIndex = 24
        Me.RloB6tollabel.Text = "Rlo Tol (%)"
        '
        'RloB6senslabel
        '
        Me.RloB6senslabel.Location = New System.Drawing.Point(250, 68)
        Me.RloB6senslabel.Name = "RloB6senslabel"
        Me.RloB6senslabel.Size = New System.Drawing.Size(110, 18)
        Me.RloB6senslabel.TabIndex = 25
        Me.RloB6senslabel.Text = "Rlo Sens"
        '
        'SensumB6Label
        '
        Me.SensumB6Label.Location = New System.Drawing.Point(250, 124)
        Me.SensumB6Label.Name = "SensumB6Label"
        Me.SensumB6Label.Size = New System.Drawing.Size(110, 18)
        Me.SensumB6Label.TabIndex = 26
        Me.SensumB6Label.Text = "Sens Sum"
        '
        'RupB6val
        '
        Me.RupB6val.Location = New System.Drawing.Point(10, 32)
        Me.RupB6val.Name = "RupB6val"
        Me.RupB6val.Size = New System.Drawing.Size(100, 22)
        Me.RupB6val.TabIndex = 0
        '
        'RupB6tol
        '
        Me.RupB6tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB6tol.Name = "RupB6tol"
        Me.RupB6tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB6tol.TabIndex = 1
        '
        'RupB6sens
        '
        Me.RupB6sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB6sens.Name = "RupB6sens"
        Me.RupB6sens.ReadOnly = True
        Me.RupB6sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB6sens.TabIndex = 2
        '
        'RloB6val
        '
        Me.RloB6val.Location = New System.Drawing.Point(10, 88)
        Me.RloB6val.Name = "RloB6val"
        Me.RloB6val.Size = New System.Drawing.Size(100, 22)
        Me.RloB6val.TabIndex = 3
        '
        'RloB6tol
        '
        Me.RloB6tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB6tol.Name = "RloB6tol"
        Me.RloB6tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB6tol.TabIndex = 4
        '
        'RloB6sens
        '
        Me.RloB6sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB6sens.Name = "RloB6sens"
        Me.RloB6sens.ReadOnly = True
        Me.RloB6sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB6sens.TabIndex = 5
        '
        'SenssumB6
        '
        Me.SenssumB6.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB6.Name = "SenssumB6"
        Me.SenssumB6.ReadOnly = True
        Me.SenssumB6.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB6.TabIndex = 6
        '
        'CheckSlave6
        '
        Me.CheckSlave6.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave6.Name = "CheckSlave6"
        Me.CheckSlave6.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave6.TabIndex = 7
        Me.CheckSlave6.Text = "Slave: VOUT6 follows another output"
        Me.CheckSlave6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.TabPage7.Controls.Add(Me.Label3)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.RupB7val)
        Me.TabPage7.Controls.Add(Me.RupB7tol)
        Me.TabPage7.Controls.Add(Me.RupB7sens)
        Me.TabPage7.Controls.Add(Me.RloB7val)
        Me.TabPage7.Controls.Add(Me.RloB7tol)
        Me.TabPage7.Controls.Add(Me.RloB7sens)
        Me.TabPage7.Controls.Add(Me.SenssumB7)
        Me.TabPage7.Controls.Add(Me.CheckSlave7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(376, 181)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Output 7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Rup (Ohm)"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(130, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Rup Tol (%)"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(250, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 18)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Rup Sens"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 18)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Rlo (Ohm)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(130, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 18)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Rlo Tol (%)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(250, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 18)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Rlo Sens"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(250, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 18)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Sens Sum"
        '
        'RupB7val
        '
        Me.RupB7val.Location = New System.Drawing.Point(10, 32)
        Me.RupB7val.Name = "RupB7val"
        Me.RupB7val.Size = New System.Drawing.Size(100, 22)
        Me.RupB7val.TabIndex = 0
        '
        'RupB7tol
        '
        Me.RupB7tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB7tol.Name = "RupB7tol"
        Me.RupB7tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB7tol.TabIndex = 1
        '
        'RupB7sens
        '
        Me.RupB7sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB7sens.Name = "RupB7sens"
        Me.RupB7sens.ReadOnly = True
        Me.RupB7sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB7sens.TabIndex = 2
        '
        'RloB7val
        '
        Me.RloB7val.Location = New System.Drawing.Point(10, 88)
        Me.RloB7val.Name = "RloB7val"
        Me.RloB7val.Size = New System.Drawing.Size(100, 22)
        Me.RloB7val.TabIndex = 3
        '
        'RloB7tol
        '
        Me.RloB7tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB7tol.Name = "RloB7tol"
        Me.RloB7tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB7tol.TabIndex = 4
        '
        'RloB7sens
        '
        Me.RloB7sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB7sens.Name = "RloB7sens"
        Me.RloB7sens.ReadOnly = True
        Me.RloB7sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB7sens.TabIndex = 5
        '
        'SenssumB7
        '
        Me.SenssumB7.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB7.Name = "SenssumB7"
        Me.SenssumB7.ReadOnly = True
        Me.SenssumB7.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB7.TabIndex = 6
        '
        'CheckSlave7
        '
        Me.CheckSlave7.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave7.Name = "CheckSlave7"
        Me.CheckSlave7.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave7.TabIndex = 7
        Me.CheckSlave7.Text = "Slave: VOUT7 follows another output"
        Me.CheckSlave7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label8)
        Me.TabPage8.Controls.Add(Me.Label9)
        Me.TabPage8.Controls.Add(Me.Label10)
        Me.TabPage8.Controls.Add(Me.Label11)
        Me.TabPage8.Controls.Add(Me.Label12)
        Me.TabPage8.Controls.Add(Me.Label13)
        Me.TabPage8.Controls.Add(Me.Label14)
        Me.TabPage8.Controls.Add(Me.RupB8val)
        Me.TabPage8.Controls.Add(Me.RupB8tol)
        Me.TabPage8.Controls.Add(Me.RupB8sens)
        Me.TabPage8.Controls.Add(Me.RloB8val)
        Me.TabPage8.Controls.Add(Me.RloB8tol)
        Me.TabPage8.Controls.Add(Me.RloB8sens)
        Me.TabPage8.Controls.Add(Me.SenssumB8)
        Me.TabPage8.Controls.Add(Me.CheckSlave8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(376, 181)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Output 8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 18)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Rup (Ohm)"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(130, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 18)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Rup Tol (%)"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(250, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 18)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Rup Sens"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 18)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Rlo (Ohm)"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(130, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 18)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Rlo Tol (%)"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(250, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 18)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Rlo Sens"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(250, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 18)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Sens Sum"
        '
        'RupB8val
        '
        Me.RupB8val.Location = New System.Drawing.Point(10, 32)
        Me.RupB8val.Name = "RupB8val"
        Me.RupB8val.Size = New System.Drawing.Size(100, 22)
        Me.RupB8val.TabIndex = 0
        '
        'RupB8tol
        '
        Me.RupB8tol.Location = New System.Drawing.Point(130, 32)
        Me.RupB8tol.Name = "RupB8tol"
        Me.RupB8tol.Size = New System.Drawing.Size(100, 22)
        Me.RupB8tol.TabIndex = 1
        '
        'RupB8sens
        '
        Me.RupB8sens.Location = New System.Drawing.Point(250, 32)
        Me.RupB8sens.Name = "RupB8sens"
        Me.RupB8sens.ReadOnly = True
        Me.RupB8sens.Size = New System.Drawing.Size(100, 22)
        Me.RupB8sens.TabIndex = 2
        '
        'RloB8val
        '
        Me.RloB8val.Location = New System.Drawing.Point(10, 88)
        Me.RloB8val.Name = "RloB8val"
        Me.RloB8val.Size = New System.Drawing.Size(100, 22)
        Me.RloB8val.TabIndex = 3
        '
        'RloB8tol
        '
        Me.RloB8tol.Location = New System.Drawing.Point(130, 88)
        Me.RloB8tol.Name = "RloB8tol"
        Me.RloB8tol.Size = New System.Drawing.Size(100, 22)
        Me.RloB8tol.TabIndex = 4
        '
        'RloB8sens
        '
        Me.RloB8sens.Location = New System.Drawing.Point(250, 88)
        Me.RloB8sens.Name = "RloB8sens"
        Me.RloB8sens.ReadOnly = True
        Me.RloB8sens.Size = New System.Drawing.Size(100, 22)
        Me.RloB8sens.TabIndex = 5
        '
        'SenssumB8
        '
        Me.SenssumB8.Location = New System.Drawing.Point(250, 144)
        Me.SenssumB8.Name = "SenssumB8"
        Me.SenssumB8.ReadOnly = True
        Me.SenssumB8.Size = New System.Drawing.Size(100, 22)
        Me.SenssumB8.TabIndex = 6
        '
        'CheckSlave8
        '
        Me.CheckSlave8.Location = New System.Drawing.Point(10, 144)
        Me.CheckSlave8.Name = "CheckSlave8"
        Me.CheckSlave8.Size = New System.Drawing.Size(220, 22)
        Me.CheckSlave8.TabIndex = 7
        Me.CheckSlave8.Text = "Slave: VOUT8 follows another output"
        Me.CheckSlave8.UseVisualStyleBackColor = True
        '
        'TxtVOUTx
        '
        Me.TxtVOUTx.Location = New System.Drawing.Point(12, 228)
        Me.TxtVOUTx.Name = "TxtVOUTx"
        Me.TxtVOUTx.ReadOnly = True
        Me.TxtVOUTx.Size = New System.Drawing.Size(60, 22)
        Me.TxtVOUTx.TabIndex = 1
        Me.TxtVOUTx.Text = "VOUT1"
        '
        'RestoreRdefaults
        '
        Me.RestoreRdefaults.Location = New System.Drawing.Point(80, 224)
        Me.RestoreRdefaults.Name = "RestoreRdefaults"
        Me.RestoreRdefaults.Size = New System.Drawing.Size(120, 30)
        Me.RestoreRdefaults.TabIndex = 2
        Me.RestoreRdefaults.Text = "Restore Defaults"
        Me.RestoreRdefaults.UseVisualStyleBackColor = True
        '
        'cmdApply
        '
        Me.cmdApply.Location = New System.Drawing.Point(206, 224)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(60, 30)
        Me.cmdApply.TabIndex = 3
        Me.cmdApply.Text = "Apply"
        Me.cmdApply.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(270, 224)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(60, 30)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(334, 224)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(60, 30)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'ResistorValuesform
        '
        Me.AcceptButton = Me.cmdOK
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(400, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TxtVOUTx)
        Me.Controls.Add(Me.RestoreRdefaults)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ResistorValuesform"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Resistor Values"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
