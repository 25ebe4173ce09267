Partial Class D3375
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Buck1VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck1RefBox = New System.Windows.Forms.TextBox()
        Me.Buck2VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck2RefBox = New System.Windows.Forms.TextBox()
        Me.Buck3VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck3RefBox = New System.Windows.Forms.TextBox()
        Me.Buck4VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck4RefBox = New System.Windows.Forms.TextBox()
        Me.Buck5VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck5RefBox = New System.Windows.Forms.TextBox()
        Me.Buck6VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck6RefBox = New System.Windows.Forms.TextBox()
        Me.Buck7VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck7RefBox = New System.Windows.Forms.TextBox()
        Me.Buck8VOUTBox = New System.Windows.Forms.TextBox()
        Me.Buck8RefBox = New System.Windows.Forms.TextBox()
        Me.Buck1ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck1WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck2ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck2WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck3ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck3WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck4ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck4WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck5ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck5WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck6ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck6WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck7ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck7WriteBox = New System.Windows.Forms.TextBox()
        Me.Buck8ReadBox = New System.Windows.Forms.TextBox()
        Me.Buck8WriteBox = New System.Windows.Forms.TextBox()
        Me.GlobalReadBox = New System.Windows.Forms.TextBox()
        Me.GlobalWriteBox = New System.Windows.Forms.TextBox()
        Me.RSTBReadBox = New System.Windows.Forms.TextBox()
        Me.RSTBWriteBox = New System.Windows.Forms.TextBox()
        Me.PGOODStatBox = New System.Windows.Forms.TextBox()
        Me.IRQBPGReadBox = New System.Windows.Forms.TextBox()
        Me.IRQBPGWriteBox = New System.Windows.Forms.TextBox()
        Me.UVLOStatBox = New System.Windows.Forms.TextBox()
        Me.IRQBUVReadBox = New System.Windows.Forms.TextBox()
        Me.IRQBUVWriteBox = New System.Windows.Forms.TextBox()
        Me.TempWarnReadBox = New System.Windows.Forms.TextBox()
        Me.TempWarnBox = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBuck1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RadioPhase1_0 = New System.Windows.Forms.RadioButton()
        Me.B1NormVrefLabel = New System.Windows.Forms.Label()
        Me.CheckBoxMode1 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase1_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase1_180 = New System.Windows.Forms.RadioButton()
        Me.Buck1DACSlider = New System.Windows.Forms.VScrollBar()
        Me.B1NormNomLabel = New System.Windows.Forms.Label()
        Me.RadioPhase1_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN1 = New System.Windows.Forms.CheckBox()
        Me.ResistorValuesButton = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.comClearInterrupt = New System.Windows.Forms.Button()
        Me.InterruptFlag = New System.Windows.Forms.Label()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.GroupBuck2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioPhase2_0 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBoxMode2 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase2_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase2_180 = New System.Windows.Forms.RadioButton()
        Me.Buck2DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadioPhase2_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN2 = New System.Windows.Forms.CheckBox()
        Me.GroupBuck3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RadioPhase3_0 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CheckBoxMode3 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase3_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase3_180 = New System.Windows.Forms.RadioButton()
        Me.Buck3DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.RadioPhase3_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN3 = New System.Windows.Forms.CheckBox()
        Me.GroupBuck4 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RadioPhase4_0 = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBoxMode4 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase4_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase4_180 = New System.Windows.Forms.RadioButton()
        Me.Buck4DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RadioPhase4_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN4 = New System.Windows.Forms.CheckBox()
        Me.GroupBuck5 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RadioPhase5_0 = New System.Windows.Forms.RadioButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.CheckBoxMode5 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase5_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase5_180 = New System.Windows.Forms.RadioButton()
        Me.Buck5DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.RadioPhase5_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN5 = New System.Windows.Forms.CheckBox()
        Me.GroupBuck6 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.RadioPhase6_0 = New System.Windows.Forms.RadioButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CheckBoxMode6 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase6_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase6_180 = New System.Windows.Forms.RadioButton()
        Me.Buck6DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RadioPhase6_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN6 = New System.Windows.Forms.CheckBox()
        Me.GroupBuck7 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RadioPhase7_0 = New System.Windows.Forms.RadioButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.CheckBoxMode7 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase7_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase7_180 = New System.Windows.Forms.RadioButton()
        Me.Buck7DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.RadioPhase7_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN7 = New System.Windows.Forms.CheckBox()
        Me.GroupBuck8 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.RadioPhase8_0 = New System.Windows.Forms.RadioButton()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.CheckBoxMode8 = New System.Windows.Forms.CheckBox()
        Me.RadioPhase8_90 = New System.Windows.Forms.RadioButton()
        Me.RadioPhase8_180 = New System.Windows.Forms.RadioButton()
        Me.Buck8DACSlider = New System.Windows.Forms.VScrollBar()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.RadioPhase8_270 = New System.Windows.Forms.RadioButton()
        Me.CheckBoxEN8 = New System.Windows.Forms.CheckBox()
        Me.GroupGlobal = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBoxResetAll = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckReadTemp = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.CheckSlowEdge = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Check1kPD = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.RadioTemp15 = New System.Windows.Forms.RadioButton()
        Me.RadioTemp40 = New System.Windows.Forms.RadioButton()
        Me.RadioTemp55 = New System.Windows.Forms.RadioButton()
        Me.CheckIgnoreEN = New System.Windows.Forms.CheckBox()
        Me.RadioTemp65 = New System.Windows.Forms.RadioButton()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckIRQBPG8 = New System.Windows.Forms.CheckBox()
        Me.LabelPG8 = New System.Windows.Forms.Label()
        Me.CheckRSTB8 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG7 = New System.Windows.Forms.CheckBox()
        Me.LabelPG7 = New System.Windows.Forms.Label()
        Me.CheckRSTB7 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG6 = New System.Windows.Forms.CheckBox()
        Me.LabelPG6 = New System.Windows.Forms.Label()
        Me.CheckRSTB6 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG5 = New System.Windows.Forms.CheckBox()
        Me.LabelPG5 = New System.Windows.Forms.Label()
        Me.CheckRSTB5 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG4 = New System.Windows.Forms.CheckBox()
        Me.LabelPG4 = New System.Windows.Forms.Label()
        Me.CheckRSTB4 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG3 = New System.Windows.Forms.CheckBox()
        Me.LabelPG3 = New System.Windows.Forms.Label()
        Me.CheckRSTB3 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG2 = New System.Windows.Forms.CheckBox()
        Me.LabelPG2 = New System.Windows.Forms.Label()
        Me.CheckRSTB2 = New System.Windows.Forms.CheckBox()
        Me.CheckIRQBPG1 = New System.Windows.Forms.CheckBox()
        Me.LabelPG1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckRSTB1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.LabelUV8 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV8 = New System.Windows.Forms.CheckBox()
        Me.LabelUV7 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV7 = New System.Windows.Forms.CheckBox()
        Me.LabelUV6 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV6 = New System.Windows.Forms.CheckBox()
        Me.LabelUV5 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV5 = New System.Windows.Forms.CheckBox()
        Me.LabelUV4 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV4 = New System.Windows.Forms.CheckBox()
        Me.LabelUV3 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV3 = New System.Windows.Forms.CheckBox()
        Me.LabelUV2 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV2 = New System.Windows.Forms.CheckBox()
        Me.LabelUV1 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.CheckIRQBUV1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ReadTempButton = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.LabelOTWarn = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ReadAllButton = New System.Windows.Forms.Button()
        Me.ReadSelectedButton = New System.Windows.Forms.Button()
        Me.UpdateButton = New System.Windows.Forms.Button()
        Me.WriteNoStopButton = New System.Windows.Forms.Button()
        Me.WriteStopButton = New System.Windows.Forms.Button()
        Me.CheckUpdateEN = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ReadStatButton = New System.Windows.Forms.Button()
        Me.CheckReadStatus = New System.Windows.Forms.CheckBox()
        Me.CheckKill = New System.Windows.Forms.CheckBox()
        Me.CheckPollIRQB = New System.Windows.Forms.CheckBox()
        Me.Logo = New System.Windows.Forms.PictureBox()
        Me.GroupBuck1.SuspendLayout()
        Me.GroupBuck2.SuspendLayout()
        Me.GroupBuck3.SuspendLayout()
        Me.GroupBuck4.SuspendLayout()
        Me.GroupBuck5.SuspendLayout()
        Me.GroupBuck6.SuspendLayout()
        Me.GroupBuck7.SuspendLayout()
        Me.GroupBuck8.SuspendLayout()
        Me.GroupGlobal.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Buck1VOUTBox
        '
        Me.Buck1VOUTBox.AcceptsReturn = True
        Me.Buck1VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck1VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1VOUTBox.Location = New System.Drawing.Point(10, 482)
        Me.Buck1VOUTBox.MaxLength = 0
        Me.Buck1VOUTBox.Name = "Buck1VOUTBox"
        Me.Buck1VOUTBox.ReadOnly = True
        Me.Buck1VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck1VOUTBox.TabIndex = 126
        Me.Buck1VOUTBox.TabStop = False
        Me.Buck1VOUTBox.Text = "3.30"
        Me.Buck1VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck1VOUTBox, "Buck 1 output voltage setting.")
        '
        'Buck1RefBox
        '
        Me.Buck1RefBox.AcceptsReturn = True
        Me.Buck1RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck1RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1RefBox.Location = New System.Drawing.Point(10, 435)
        Me.Buck1RefBox.MaxLength = 0
        Me.Buck1RefBox.Name = "Buck1RefBox"
        Me.Buck1RefBox.ReadOnly = True
        Me.Buck1RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck1RefBox.TabIndex = 125
        Me.Buck1RefBox.TabStop = False
        Me.Buck1RefBox.Text = "725"
        Me.Buck1RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck1RefBox, "Buck 1 feedBack voltage setting.")
        '
        'Buck2VOUTBox
        '
        Me.Buck2VOUTBox.AcceptsReturn = True
        Me.Buck2VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck2VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2VOUTBox.Location = New System.Drawing.Point(6, 482)
        Me.Buck2VOUTBox.MaxLength = 0
        Me.Buck2VOUTBox.Name = "Buck2VOUTBox"
        Me.Buck2VOUTBox.ReadOnly = True
        Me.Buck2VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck2VOUTBox.TabIndex = 126
        Me.Buck2VOUTBox.TabStop = False
        Me.Buck2VOUTBox.Text = "3.00"
        Me.Buck2VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck2VOUTBox, "Buck 2 output voltage setting.")
        '
        'Buck2RefBox
        '
        Me.Buck2RefBox.AcceptsReturn = True
        Me.Buck2RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck2RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2RefBox.Location = New System.Drawing.Point(6, 435)
        Me.Buck2RefBox.MaxLength = 0
        Me.Buck2RefBox.Name = "Buck2RefBox"
        Me.Buck2RefBox.ReadOnly = True
        Me.Buck2RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck2RefBox.TabIndex = 125
        Me.Buck2RefBox.TabStop = False
        Me.Buck2RefBox.Text = "725"
        Me.Buck2RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck2RefBox, "Buck 2  feedBack voltage setting.")
        '
        'Buck3VOUTBox
        '
        Me.Buck3VOUTBox.AcceptsReturn = True
        Me.Buck3VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck3VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3VOUTBox.Location = New System.Drawing.Point(8, 480)
        Me.Buck3VOUTBox.MaxLength = 0
        Me.Buck3VOUTBox.Name = "Buck3VOUTBox"
        Me.Buck3VOUTBox.ReadOnly = True
        Me.Buck3VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck3VOUTBox.TabIndex = 126
        Me.Buck3VOUTBox.TabStop = False
        Me.Buck3VOUTBox.Text = "2.50"
        Me.Buck3VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck3VOUTBox, "Buck 3 output voltage setting.")
        '
        'Buck3RefBox
        '
        Me.Buck3RefBox.AcceptsReturn = True
        Me.Buck3RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck3RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3RefBox.Location = New System.Drawing.Point(8, 433)
        Me.Buck3RefBox.MaxLength = 0
        Me.Buck3RefBox.Name = "Buck3RefBox"
        Me.Buck3RefBox.ReadOnly = True
        Me.Buck3RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck3RefBox.TabIndex = 125
        Me.Buck3RefBox.TabStop = False
        Me.Buck3RefBox.Text = "725"
        Me.Buck3RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck3RefBox, "Buck 3 feedBack voltage setting.")
        '
        'Buck4VOUTBox
        '
        Me.Buck4VOUTBox.AcceptsReturn = True
        Me.Buck4VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck4VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck4VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck4VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck4VOUTBox.Location = New System.Drawing.Point(8, 480)
        Me.Buck4VOUTBox.MaxLength = 0
        Me.Buck4VOUTBox.Name = "Buck4VOUTBox"
        Me.Buck4VOUTBox.ReadOnly = True
        Me.Buck4VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck4VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck4VOUTBox.TabIndex = 126
        Me.Buck4VOUTBox.TabStop = False
        Me.Buck4VOUTBox.Text = "2.00"
        Me.Buck4VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck4VOUTBox, "Buck 4 output voltage setting.")
        '
        'Buck4RefBox
        '
        Me.Buck4RefBox.AcceptsReturn = True
        Me.Buck4RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck4RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck4RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck4RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck4RefBox.Location = New System.Drawing.Point(8, 433)
        Me.Buck4RefBox.MaxLength = 0
        Me.Buck4RefBox.Name = "Buck4RefBox"
        Me.Buck4RefBox.ReadOnly = True
        Me.Buck4RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck4RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck4RefBox.TabIndex = 125
        Me.Buck4RefBox.TabStop = False
        Me.Buck4RefBox.Text = "725"
        Me.Buck4RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck4RefBox, "Buck 4 feedBack voltage setting.")
        '
        'Buck5VOUTBox
        '
        Me.Buck5VOUTBox.AcceptsReturn = True
        Me.Buck5VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck5VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck5VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck5VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck5VOUTBox.Location = New System.Drawing.Point(6, 480)
        Me.Buck5VOUTBox.MaxLength = 0
        Me.Buck5VOUTBox.Name = "Buck5VOUTBox"
        Me.Buck5VOUTBox.ReadOnly = True
        Me.Buck5VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck5VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck5VOUTBox.TabIndex = 126
        Me.Buck5VOUTBox.TabStop = False
        Me.Buck5VOUTBox.Text = "1.80"
        Me.Buck5VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck5VOUTBox, "Buck 5 output voltage setting.")
        '
        'Buck5RefBox
        '
        Me.Buck5RefBox.AcceptsReturn = True
        Me.Buck5RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck5RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck5RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck5RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck5RefBox.Location = New System.Drawing.Point(6, 433)
        Me.Buck5RefBox.MaxLength = 0
        Me.Buck5RefBox.Name = "Buck5RefBox"
        Me.Buck5RefBox.ReadOnly = True
        Me.Buck5RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck5RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck5RefBox.TabIndex = 125
        Me.Buck5RefBox.TabStop = False
        Me.Buck5RefBox.Text = "725"
        Me.Buck5RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck5RefBox, "Buck 5  feedBack voltage setting.")
        '
        'Buck6VOUTBox
        '
        Me.Buck6VOUTBox.AcceptsReturn = True
        Me.Buck6VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck6VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck6VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck6VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck6VOUTBox.Location = New System.Drawing.Point(6, 481)
        Me.Buck6VOUTBox.MaxLength = 0
        Me.Buck6VOUTBox.Name = "Buck6VOUTBox"
        Me.Buck6VOUTBox.ReadOnly = True
        Me.Buck6VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck6VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck6VOUTBox.TabIndex = 126
        Me.Buck6VOUTBox.TabStop = False
        Me.Buck6VOUTBox.Text = "1.50"
        Me.Buck6VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck6VOUTBox, "Buck 6 output voltage setting.")
        '
        'Buck6RefBox
        '
        Me.Buck6RefBox.AcceptsReturn = True
        Me.Buck6RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck6RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck6RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck6RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck6RefBox.Location = New System.Drawing.Point(6, 434)
        Me.Buck6RefBox.MaxLength = 0
        Me.Buck6RefBox.Name = "Buck6RefBox"
        Me.Buck6RefBox.ReadOnly = True
        Me.Buck6RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck6RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck6RefBox.TabIndex = 125
        Me.Buck6RefBox.TabStop = False
        Me.Buck6RefBox.Text = "725"
        Me.Buck6RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck6RefBox, "Buck 6 feedBack voltage setting.")
        '
        'Buck7VOUTBox
        '
        Me.Buck7VOUTBox.AcceptsReturn = True
        Me.Buck7VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck7VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck7VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck7VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck7VOUTBox.Location = New System.Drawing.Point(6, 480)
        Me.Buck7VOUTBox.MaxLength = 0
        Me.Buck7VOUTBox.Name = "Buck7VOUTBox"
        Me.Buck7VOUTBox.ReadOnly = True
        Me.Buck7VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck7VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck7VOUTBox.TabIndex = 126
        Me.Buck7VOUTBox.TabStop = False
        Me.Buck7VOUTBox.Text = "1.20"
        Me.Buck7VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck7VOUTBox, "Buck 7 output voltage setting.")
        '
        'Buck7RefBox
        '
        Me.Buck7RefBox.AcceptsReturn = True
        Me.Buck7RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck7RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck7RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck7RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck7RefBox.Location = New System.Drawing.Point(6, 433)
        Me.Buck7RefBox.MaxLength = 0
        Me.Buck7RefBox.Name = "Buck7RefBox"
        Me.Buck7RefBox.ReadOnly = True
        Me.Buck7RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck7RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck7RefBox.TabIndex = 125
        Me.Buck7RefBox.TabStop = False
        Me.Buck7RefBox.Text = "725"
        Me.Buck7RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck7RefBox, "Buck 7 feedback voltage setting.")
        '
        'Buck8VOUTBox
        '
        Me.Buck8VOUTBox.AcceptsReturn = True
        Me.Buck8VOUTBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck8VOUTBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck8VOUTBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck8VOUTBox.ForeColor = System.Drawing.Color.Black
        Me.Buck8VOUTBox.Location = New System.Drawing.Point(6, 480)
        Me.Buck8VOUTBox.MaxLength = 0
        Me.Buck8VOUTBox.Name = "Buck8VOUTBox"
        Me.Buck8VOUTBox.ReadOnly = True
        Me.Buck8VOUTBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck8VOUTBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck8VOUTBox.TabIndex = 126
        Me.Buck8VOUTBox.TabStop = False
        Me.Buck8VOUTBox.Text = "1.00"
        Me.Buck8VOUTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck8VOUTBox, "Buck8 output voltage setting.")
        '
        'Buck8RefBox
        '
        Me.Buck8RefBox.AcceptsReturn = True
        Me.Buck8RefBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck8RefBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck8RefBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck8RefBox.ForeColor = System.Drawing.Color.Black
        Me.Buck8RefBox.Location = New System.Drawing.Point(6, 433)
        Me.Buck8RefBox.MaxLength = 0
        Me.Buck8RefBox.Name = "Buck8RefBox"
        Me.Buck8RefBox.ReadOnly = True
        Me.Buck8RefBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck8RefBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck8RefBox.TabIndex = 125
        Me.Buck8RefBox.TabStop = False
        Me.Buck8RefBox.Text = "725"
        Me.Buck8RefBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck8RefBox, "Buck 8 feedBack voltage setting.")
        '
        'Buck1ReadBox
        '
        Me.Buck1ReadBox.AcceptsReturn = True
        Me.Buck1ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck1ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1ReadBox.Location = New System.Drawing.Point(9, 571)
        Me.Buck1ReadBox.MaxLength = 0
        Me.Buck1ReadBox.Name = "Buck1ReadBox"
        Me.Buck1ReadBox.ReadOnly = True
        Me.Buck1ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck1ReadBox.TabIndex = 131
        Me.Buck1ReadBox.TabStop = False
        Me.Buck1ReadBox.Text = "0C"
        Me.Buck1ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck1ReadBox, "Buck 1 output voltage setting.")
        '
        'Buck1WriteBox
        '
        Me.Buck1WriteBox.AcceptsReturn = True
        Me.Buck1WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck1WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck1WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck1WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck1WriteBox.Location = New System.Drawing.Point(9, 524)
        Me.Buck1WriteBox.MaxLength = 0
        Me.Buck1WriteBox.Name = "Buck1WriteBox"
        Me.Buck1WriteBox.ReadOnly = True
        Me.Buck1WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck1WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck1WriteBox.TabIndex = 130
        Me.Buck1WriteBox.TabStop = False
        Me.Buck1WriteBox.Text = "0C"
        Me.Buck1WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck1WriteBox, "Buck 1 feedBack voltage setting.")
        '
        'Buck2ReadBox
        '
        Me.Buck2ReadBox.AcceptsReturn = True
        Me.Buck2ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck2ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2ReadBox.Location = New System.Drawing.Point(4, 571)
        Me.Buck2ReadBox.MaxLength = 0
        Me.Buck2ReadBox.Name = "Buck2ReadBox"
        Me.Buck2ReadBox.ReadOnly = True
        Me.Buck2ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck2ReadBox.TabIndex = 132
        Me.Buck2ReadBox.TabStop = False
        Me.Buck2ReadBox.Text = "0C"
        Me.Buck2ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck2ReadBox, "Buck 2 output voltage setting.")
        '
        'Buck2WriteBox
        '
        Me.Buck2WriteBox.AcceptsReturn = True
        Me.Buck2WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck2WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck2WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck2WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck2WriteBox.Location = New System.Drawing.Point(6, 524)
        Me.Buck2WriteBox.MaxLength = 0
        Me.Buck2WriteBox.Name = "Buck2WriteBox"
        Me.Buck2WriteBox.ReadOnly = True
        Me.Buck2WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck2WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck2WriteBox.TabIndex = 131
        Me.Buck2WriteBox.TabStop = False
        Me.Buck2WriteBox.Text = "0C"
        Me.Buck2WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck2WriteBox, "Buck 2  feedBack voltage setting.")
        '
        'Buck3ReadBox
        '
        Me.Buck3ReadBox.AcceptsReturn = True
        Me.Buck3ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck3ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3ReadBox.Location = New System.Drawing.Point(8, 571)
        Me.Buck3ReadBox.MaxLength = 0
        Me.Buck3ReadBox.Name = "Buck3ReadBox"
        Me.Buck3ReadBox.ReadOnly = True
        Me.Buck3ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck3ReadBox.TabIndex = 132
        Me.Buck3ReadBox.TabStop = False
        Me.Buck3ReadBox.Text = "1C"
        Me.Buck3ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck3ReadBox, "Buck 3 output voltage setting.")
        '
        'Buck3WriteBox
        '
        Me.Buck3WriteBox.AcceptsReturn = True
        Me.Buck3WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck3WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck3WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck3WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck3WriteBox.Location = New System.Drawing.Point(8, 524)
        Me.Buck3WriteBox.MaxLength = 0
        Me.Buck3WriteBox.Name = "Buck3WriteBox"
        Me.Buck3WriteBox.ReadOnly = True
        Me.Buck3WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck3WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck3WriteBox.TabIndex = 131
        Me.Buck3WriteBox.TabStop = False
        Me.Buck3WriteBox.Text = "1C"
        Me.Buck3WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck3WriteBox, "Buck 3 feedBack voltage setting.")
        '
        'Buck4ReadBox
        '
        Me.Buck4ReadBox.AcceptsReturn = True
        Me.Buck4ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck4ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck4ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck4ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck4ReadBox.Location = New System.Drawing.Point(8, 571)
        Me.Buck4ReadBox.MaxLength = 0
        Me.Buck4ReadBox.Name = "Buck4ReadBox"
        Me.Buck4ReadBox.ReadOnly = True
        Me.Buck4ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck4ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck4ReadBox.TabIndex = 132
        Me.Buck4ReadBox.TabStop = False
        Me.Buck4ReadBox.Text = "1C"
        Me.Buck4ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck4ReadBox, "Buck 4 output voltage setting.")
        '
        'Buck4WriteBox
        '
        Me.Buck4WriteBox.AcceptsReturn = True
        Me.Buck4WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck4WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck4WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck4WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck4WriteBox.Location = New System.Drawing.Point(8, 524)
        Me.Buck4WriteBox.MaxLength = 0
        Me.Buck4WriteBox.Name = "Buck4WriteBox"
        Me.Buck4WriteBox.ReadOnly = True
        Me.Buck4WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck4WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck4WriteBox.TabIndex = 131
        Me.Buck4WriteBox.TabStop = False
        Me.Buck4WriteBox.Text = "1C"
        Me.Buck4WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck4WriteBox, "Buck 4 feedBack voltage setting.")
        '
        'Buck5ReadBox
        '
        Me.Buck5ReadBox.AcceptsReturn = True
        Me.Buck5ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck5ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck5ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck5ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck5ReadBox.Location = New System.Drawing.Point(6, 571)
        Me.Buck5ReadBox.MaxLength = 0
        Me.Buck5ReadBox.Name = "Buck5ReadBox"
        Me.Buck5ReadBox.ReadOnly = True
        Me.Buck5ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck5ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck5ReadBox.TabIndex = 132
        Me.Buck5ReadBox.TabStop = False
        Me.Buck5ReadBox.Text = "2C"
        Me.Buck5ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck5ReadBox, "Buck 5 output voltage setting.")
        '
        'Buck5WriteBox
        '
        Me.Buck5WriteBox.AcceptsReturn = True
        Me.Buck5WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck5WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck5WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck5WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck5WriteBox.Location = New System.Drawing.Point(6, 524)
        Me.Buck5WriteBox.MaxLength = 0
        Me.Buck5WriteBox.Name = "Buck5WriteBox"
        Me.Buck5WriteBox.ReadOnly = True
        Me.Buck5WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck5WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck5WriteBox.TabIndex = 131
        Me.Buck5WriteBox.TabStop = False
        Me.Buck5WriteBox.Text = "2C"
        Me.Buck5WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck5WriteBox, "Buck 5  feedBack voltage setting.")
        '
        'Buck6ReadBox
        '
        Me.Buck6ReadBox.AcceptsReturn = True
        Me.Buck6ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck6ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck6ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck6ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck6ReadBox.Location = New System.Drawing.Point(6, 572)
        Me.Buck6ReadBox.MaxLength = 0
        Me.Buck6ReadBox.Name = "Buck6ReadBox"
        Me.Buck6ReadBox.ReadOnly = True
        Me.Buck6ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck6ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck6ReadBox.TabIndex = 132
        Me.Buck6ReadBox.TabStop = False
        Me.Buck6ReadBox.Text = "2C"
        Me.Buck6ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck6ReadBox, "Buck 6 output voltage setting.")
        '
        'Buck6WriteBox
        '
        Me.Buck6WriteBox.AcceptsReturn = True
        Me.Buck6WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck6WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck6WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck6WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck6WriteBox.Location = New System.Drawing.Point(6, 525)
        Me.Buck6WriteBox.MaxLength = 0
        Me.Buck6WriteBox.Name = "Buck6WriteBox"
        Me.Buck6WriteBox.ReadOnly = True
        Me.Buck6WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck6WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck6WriteBox.TabIndex = 131
        Me.Buck6WriteBox.TabStop = False
        Me.Buck6WriteBox.Text = "2C"
        Me.Buck6WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck6WriteBox, "Buck 6 feedBack voltage setting.")
        '
        'Buck7ReadBox
        '
        Me.Buck7ReadBox.AcceptsReturn = True
        Me.Buck7ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck7ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck7ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck7ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck7ReadBox.Location = New System.Drawing.Point(6, 571)
        Me.Buck7ReadBox.MaxLength = 0
        Me.Buck7ReadBox.Name = "Buck7ReadBox"
        Me.Buck7ReadBox.ReadOnly = True
        Me.Buck7ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck7ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck7ReadBox.TabIndex = 132
        Me.Buck7ReadBox.TabStop = False
        Me.Buck7ReadBox.Text = "3C"
        Me.Buck7ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck7ReadBox, "Buck 7 output voltage setting.")
        '
        'Buck7WriteBox
        '
        Me.Buck7WriteBox.AcceptsReturn = True
        Me.Buck7WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck7WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck7WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck7WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck7WriteBox.Location = New System.Drawing.Point(6, 524)
        Me.Buck7WriteBox.MaxLength = 0
        Me.Buck7WriteBox.Name = "Buck7WriteBox"
        Me.Buck7WriteBox.ReadOnly = True
        Me.Buck7WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck7WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck7WriteBox.TabIndex = 131
        Me.Buck7WriteBox.TabStop = False
        Me.Buck7WriteBox.Text = "3C"
        Me.Buck7WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck7WriteBox, "Buck 7 feedback voltage setting.")
        '
        'Buck8ReadBox
        '
        Me.Buck8ReadBox.AcceptsReturn = True
        Me.Buck8ReadBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck8ReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck8ReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck8ReadBox.ForeColor = System.Drawing.Color.Black
        Me.Buck8ReadBox.Location = New System.Drawing.Point(7, 571)
        Me.Buck8ReadBox.MaxLength = 0
        Me.Buck8ReadBox.Name = "Buck8ReadBox"
        Me.Buck8ReadBox.ReadOnly = True
        Me.Buck8ReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck8ReadBox.Size = New System.Drawing.Size(42, 22)
        Me.Buck8ReadBox.TabIndex = 132
        Me.Buck8ReadBox.TabStop = False
        Me.Buck8ReadBox.Text = "3C"
        Me.Buck8ReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck8ReadBox, "Buck8 output voltage setting.")
        '
        'Buck8WriteBox
        '
        Me.Buck8WriteBox.AcceptsReturn = True
        Me.Buck8WriteBox.BackColor = System.Drawing.Color.LightGray
        Me.Buck8WriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Buck8WriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buck8WriteBox.ForeColor = System.Drawing.Color.Black
        Me.Buck8WriteBox.Location = New System.Drawing.Point(7, 524)
        Me.Buck8WriteBox.MaxLength = 0
        Me.Buck8WriteBox.Name = "Buck8WriteBox"
        Me.Buck8WriteBox.ReadOnly = True
        Me.Buck8WriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Buck8WriteBox.Size = New System.Drawing.Size(41, 22)
        Me.Buck8WriteBox.TabIndex = 131
        Me.Buck8WriteBox.TabStop = False
        Me.Buck8WriteBox.Text = "3C"
        Me.Buck8WriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.Buck8WriteBox, "Buck 8 feedBack voltage setting.")
        '
        'GlobalReadBox
        '
        Me.GlobalReadBox.AcceptsReturn = True
        Me.GlobalReadBox.BackColor = System.Drawing.Color.LightGray
        Me.GlobalReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GlobalReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlobalReadBox.ForeColor = System.Drawing.Color.Black
        Me.GlobalReadBox.Location = New System.Drawing.Point(17, 573)
        Me.GlobalReadBox.MaxLength = 0
        Me.GlobalReadBox.Name = "GlobalReadBox"
        Me.GlobalReadBox.ReadOnly = True
        Me.GlobalReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GlobalReadBox.Size = New System.Drawing.Size(42, 22)
        Me.GlobalReadBox.TabIndex = 141
        Me.GlobalReadBox.TabStop = False
        Me.GlobalReadBox.Text = "00"
        Me.GlobalReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.GlobalReadBox, "Buck 1 output voltage setting.")
        '
        'GlobalWriteBox
        '
        Me.GlobalWriteBox.AcceptsReturn = True
        Me.GlobalWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.GlobalWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GlobalWriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlobalWriteBox.ForeColor = System.Drawing.Color.Black
        Me.GlobalWriteBox.Location = New System.Drawing.Point(18, 526)
        Me.GlobalWriteBox.MaxLength = 0
        Me.GlobalWriteBox.Name = "GlobalWriteBox"
        Me.GlobalWriteBox.ReadOnly = True
        Me.GlobalWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GlobalWriteBox.Size = New System.Drawing.Size(41, 22)
        Me.GlobalWriteBox.TabIndex = 140
        Me.GlobalWriteBox.TabStop = False
        Me.GlobalWriteBox.Text = "00"
        Me.GlobalWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.GlobalWriteBox, "Buck 1 feedBack voltage setting.")
        '
        'RSTBReadBox
        '
        Me.RSTBReadBox.AcceptsReturn = True
        Me.RSTBReadBox.BackColor = System.Drawing.Color.LightGray
        Me.RSTBReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RSTBReadBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSTBReadBox.ForeColor = System.Drawing.Color.Black
        Me.RSTBReadBox.Location = New System.Drawing.Point(3, 354)
        Me.RSTBReadBox.MaxLength = 0
        Me.RSTBReadBox.Name = "RSTBReadBox"
        Me.RSTBReadBox.ReadOnly = True
        Me.RSTBReadBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RSTBReadBox.Size = New System.Drawing.Size(42, 22)
        Me.RSTBReadBox.TabIndex = 165
        Me.RSTBReadBox.TabStop = False
        Me.RSTBReadBox.Text = "00"
        Me.RSTBReadBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.RSTBReadBox, "Buck8 output voltage setting.")
        '
        'RSTBWriteBox
        '
        Me.RSTBWriteBox.AcceptsReturn = True
        Me.RSTBWriteBox.BackColor = System.Drawing.Color.LightGray
        Me.RSTBWriteBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RSTBWriteBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSTBWriteBox.ForeColor = System.Drawing.Color.Black
        Me.RSTBWriteBox.Location = New System.Drawing.Point(3, 307)
        Me.RSTBWriteBox.MaxLength = 0
        Me.RSTBWriteBox.Name = "RSTBWriteBox"
        Me.RSTBWriteBox.ReadOnly = True
        Me.RSTBWriteBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RSTBWriteBox.Size = New System.Drawing.Size(41, 22)
        Me.RSTBWriteBox.TabIndex = 164
        Me.RSTBWriteBox.TabStop = False
        Me.RSTBWriteBox.Text = "00"
        Me.RSTBWriteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.RSTBWriteBox, "Buck 8 feedBack voltage setting.")
        '
        'PGOODStatBox
        '
        Me.PGOODStatBox.AcceptsReturn = True
        Me.PGOODStatBox.BackColor = System.Drawing.Color.LightGray
        Me.PGOODStatBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PGOODStatBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PGOODStatBox.ForeColor = System.Drawing.Color.Black
        Me.PGOODStatBox.Location = New System.Drawing.Point(58, 354)
        Me.PGOODStatBox.MaxLength = 0
        Me.PGOODStatBox.Name = "PGOODStatBox"
        Me.PGOODStatBox.ReadOnly = True
        Me.PGOODStatBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PGOODStatBox.Size = New System.Drawing.Size(42, 22)
        Me.PGOODStatBox.TabIndex = 169
        Me.PGOODStatBox.TabStop = False
        Me.PGOODStatBox.Text = "00"
        Me.PGOODStatBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PGOODStatBox, "Buck8 output voltage setting.")
        '
        'IRQBPGReadBox
        '
        Me.IRQBPGReadBox.AcceptsReturn = True
        Me.IRQBPGReadBox.BackColor = System.Drawing.Color.LightGray
        Me.IRQBPGReadBox.Cursor = System.Windows.Forms.Cursors.IBeam
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
