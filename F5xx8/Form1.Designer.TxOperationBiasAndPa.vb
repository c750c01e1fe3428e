Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.zalnoriaTrkTxGainSetV1.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetV1.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetV1.SkipValues = False
        Me.zalnoriaTrkTxGainSetV1.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetV1.TabIndex = 86
        Me.zalnoriaTrkTxGainSetV1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetV1.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetV1.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetV1.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetV1.tickInterval = 4
        Me.zalnoriaTrkTxGainSetV1.TickOffset = 3
        Me.zalnoriaTrkTxGainSetV1.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetV1.TickWidth = 7
        Me.zalnoriaTrkTxGainSetV1.Value = 0
        '
        'zalnoriaTrkTxPhaseSetH4
        '
        Me.zalnoriaTrkTxPhaseSetH4.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetH4.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetH4.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetH4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetH4.Location = New System.Drawing.Point(432, 151)
        Me.zalnoriaTrkTxPhaseSetH4.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetH4.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetH4.minValue = 0
        Me.zalnoriaTrkTxPhaseSetH4.Name = "zalnoriaTrkTxPhaseSetH4"
        Me.zalnoriaTrkTxPhaseSetH4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH4.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetH4.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetH4.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetH4.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetH4.TabIndex = 84
        Me.zalnoriaTrkTxPhaseSetH4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetH4.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetH4.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetH4.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetH4.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetH4.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetH4.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetH4.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetH4.Value = 0
        '
        'zalnoriaTrkTxGainSetH4
        '
        Me.zalnoriaTrkTxGainSetH4.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetH4.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetH4.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetH4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetH4.Location = New System.Drawing.Point(169, 151)
        Me.zalnoriaTrkTxGainSetH4.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetH4.maxValue = 63
        Me.zalnoriaTrkTxGainSetH4.minValue = 0
        Me.zalnoriaTrkTxGainSetH4.Name = "zalnoriaTrkTxGainSetH4"
        Me.zalnoriaTrkTxGainSetH4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH4.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetH4.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetH4.SkipValues = False
        Me.zalnoriaTrkTxGainSetH4.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetH4.TabIndex = 83
        Me.zalnoriaTrkTxGainSetH4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetH4.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetH4.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetH4.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetH4.tickInterval = 4
        Me.zalnoriaTrkTxGainSetH4.TickOffset = 3
        Me.zalnoriaTrkTxGainSetH4.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetH4.TickWidth = 7
        Me.zalnoriaTrkTxGainSetH4.Value = 0
        '
        'zalnoriaTrkTxPhaseSetH3
        '
        Me.zalnoriaTrkTxPhaseSetH3.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetH3.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetH3.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetH3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetH3.Location = New System.Drawing.Point(432, 117)
        Me.zalnoriaTrkTxPhaseSetH3.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetH3.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetH3.minValue = 0
        Me.zalnoriaTrkTxPhaseSetH3.Name = "zalnoriaTrkTxPhaseSetH3"
        Me.zalnoriaTrkTxPhaseSetH3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH3.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetH3.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetH3.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetH3.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetH3.TabIndex = 82
        Me.zalnoriaTrkTxPhaseSetH3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetH3.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetH3.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetH3.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetH3.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetH3.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetH3.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetH3.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetH3.Value = 0
        '
        'zalnoriaTrkTxGainSetH3
        '
        Me.zalnoriaTrkTxGainSetH3.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetH3.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetH3.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetH3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetH3.Location = New System.Drawing.Point(169, 117)
        Me.zalnoriaTrkTxGainSetH3.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetH3.maxValue = 63
        Me.zalnoriaTrkTxGainSetH3.minValue = 0
        Me.zalnoriaTrkTxGainSetH3.Name = "zalnoriaTrkTxGainSetH3"
        Me.zalnoriaTrkTxGainSetH3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH3.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetH3.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetH3.SkipValues = False
        Me.zalnoriaTrkTxGainSetH3.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetH3.TabIndex = 81
        Me.zalnoriaTrkTxGainSetH3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetH3.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetH3.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetH3.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetH3.tickInterval = 4
        Me.zalnoriaTrkTxGainSetH3.TickOffset = 3
        Me.zalnoriaTrkTxGainSetH3.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetH3.TickWidth = 7
        Me.zalnoriaTrkTxGainSetH3.Value = 0
        '
        'zalnoriaTrkTxPhaseSetH2
        '
        Me.zalnoriaTrkTxPhaseSetH2.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetH2.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetH2.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetH2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetH2.Location = New System.Drawing.Point(432, 83)
        Me.zalnoriaTrkTxPhaseSetH2.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetH2.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetH2.minValue = 0
        Me.zalnoriaTrkTxPhaseSetH2.Name = "zalnoriaTrkTxPhaseSetH2"
        Me.zalnoriaTrkTxPhaseSetH2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH2.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetH2.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetH2.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetH2.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetH2.TabIndex = 80
        Me.zalnoriaTrkTxPhaseSetH2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetH2.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetH2.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetH2.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetH2.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetH2.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetH2.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetH2.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetH2.Value = 0
        '
        'zalnoriaTrkTxGainSetH2
        '
        Me.zalnoriaTrkTxGainSetH2.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetH2.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetH2.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetH2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetH2.Location = New System.Drawing.Point(169, 83)
        Me.zalnoriaTrkTxGainSetH2.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetH2.maxValue = 63
        Me.zalnoriaTrkTxGainSetH2.minValue = 0
        Me.zalnoriaTrkTxGainSetH2.Name = "zalnoriaTrkTxGainSetH2"
        Me.zalnoriaTrkTxGainSetH2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH2.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetH2.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetH2.SkipValues = False
        Me.zalnoriaTrkTxGainSetH2.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetH2.TabIndex = 79
        Me.zalnoriaTrkTxGainSetH2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetH2.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetH2.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetH2.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetH2.tickInterval = 4
        Me.zalnoriaTrkTxGainSetH2.TickOffset = 3
        Me.zalnoriaTrkTxGainSetH2.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetH2.TickWidth = 7
        Me.zalnoriaTrkTxGainSetH2.Value = 0
        '
        'zalnoriaTrkTxPhaseSetH1
        '
        Me.zalnoriaTrkTxPhaseSetH1.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetH1.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetH1.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetH1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetH1.Location = New System.Drawing.Point(432, 49)
        Me.zalnoriaTrkTxPhaseSetH1.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetH1.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetH1.minValue = 0
        Me.zalnoriaTrkTxPhaseSetH1.Name = "zalnoriaTrkTxPhaseSetH1"
        Me.zalnoriaTrkTxPhaseSetH1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetH1.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetH1.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetH1.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetH1.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetH1.TabIndex = 78
        Me.zalnoriaTrkTxPhaseSetH1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetH1.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetH1.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetH1.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetH1.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetH1.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetH1.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetH1.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetH1.Value = 0
        '
        'cbSyncTxVPhase
        '
        Me.cbSyncTxVPhase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxVPhase.AutoSize = true
        Me.cbSyncTxVPhase.Location = New System.Drawing.Point(478, 186)
        Me.cbSyncTxVPhase.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSyncTxVPhase.Name = "cbSyncTxVPhase"
        Me.cbSyncTxVPhase.Size = New System.Drawing.Size(168, 17)
        Me.cbSyncTxVPhase.TabIndex = 75
        Me.cbSyncTxVPhase.Text = "Sync Phase Vertical Channels"
        Me.cbSyncTxVPhase.UseVisualStyleBackColor = true
        '
        'cbSyncTxVGain
        '
        Me.cbSyncTxVGain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxVGain.AutoSize = true
        Me.cbSyncTxVGain.Location = New System.Drawing.Point(219, 186)
        Me.cbSyncTxVGain.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSyncTxVGain.Name = "cbSyncTxVGain"
        Me.cbSyncTxVGain.Size = New System.Drawing.Size(160, 17)
        Me.cbSyncTxVGain.TabIndex = 74
        Me.cbSyncTxVGain.Text = "Sync Gain Vertical Channels"
        Me.cbSyncTxVGain.UseVisualStyleBackColor = true
        '
        'cbSyncTxHGain
        '
        Me.cbSyncTxHGain.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxHGain.AutoSize = true
        Me.cbSyncTxHGain.Location = New System.Drawing.Point(213, 27)
        Me.cbSyncTxHGain.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSyncTxHGain.Name = "cbSyncTxHGain"
        Me.cbSyncTxHGain.Size = New System.Drawing.Size(172, 17)
        Me.cbSyncTxHGain.TabIndex = 62
        Me.cbSyncTxHGain.Text = "Sync Gain Horizontal Channels"
        Me.cbSyncTxHGain.UseVisualStyleBackColor = true
        '
        'Label68
        '
        Me.Label68.AutoSize = true
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Location = New System.Drawing.Point(6, 310)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(74, 31)
        Me.Label68.TabIndex = 27
        Me.Label68.Text = "V4"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = true
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Location = New System.Drawing.Point(6, 276)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(74, 31)
        Me.Label65.TabIndex = 24
        Me.Label65.Text = "V3"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = true
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Location = New System.Drawing.Point(6, 242)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 31)
        Me.Label62.TabIndex = 21
        Me.Label62.Text = "V2"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = true
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Location = New System.Drawing.Point(6, 208)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(74, 31)
        Me.Label59.TabIndex = 18
        Me.Label59.Text = "V1"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = true
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Location = New System.Drawing.Point(6, 151)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(74, 31)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "H4"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = true
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Location = New System.Drawing.Point(6, 117)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(74, 31)
        Me.Label53.TabIndex = 12
        Me.Label53.Text = "H3"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = true
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Location = New System.Drawing.Point(6, 83)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(74, 31)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "H2"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label47.AutoSize = true
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(526, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 13)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Phase Shift"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(6, 49)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(74, 31)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "H1"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbSyncTxHPhase
        '
        Me.cbSyncTxHPhase.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxHPhase.AutoSize = true
        Me.cbSyncTxHPhase.Location = New System.Drawing.Point(472, 27)
        Me.cbSyncTxHPhase.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSyncTxHPhase.Name = "cbSyncTxHPhase"
        Me.cbSyncTxHPhase.Size = New System.Drawing.Size(180, 17)
        Me.cbSyncTxHPhase.TabIndex = 59
        Me.cbSyncTxHPhase.Text = "Sync Phase Horizontal Channels"
        Me.cbSyncTxHPhase.UseVisualStyleBackColor = true
        '
        'zalnoriaTrkTxGainSetH1
        '
        Me.zalnoriaTrkTxGainSetH1.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetH1.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetH1.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetH1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetH1.Location = New System.Drawing.Point(169, 49)
        Me.zalnoriaTrkTxGainSetH1.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetH1.maxValue = 63
        Me.zalnoriaTrkTxGainSetH1.minValue = 0
        Me.zalnoriaTrkTxGainSetH1.Name = "zalnoriaTrkTxGainSetH1"
        Me.zalnoriaTrkTxGainSetH1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetH1.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetH1.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetH1.SkipValues = False
        Me.zalnoriaTrkTxGainSetH1.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetH1.TabIndex = 76
        Me.zalnoriaTrkTxGainSetH1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetH1.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetH1.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetH1.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetH1.tickInterval = 4
        Me.zalnoriaTrkTxGainSetH1.TickOffset = 3
        Me.zalnoriaTrkTxGainSetH1.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetH1.TickWidth = 7
        Me.zalnoriaTrkTxGainSetH1.Value = 0
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label46.AutoSize = true
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(282, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 13)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "Gain"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label462
        '
        Me.Label462.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label462.AutoSize = true
        Me.Label462.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label462.Location = New System.Drawing.Point(92, 6)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(68, 13)
        Me.Label462.TabIndex = 95
        Me.Label462.Text = "Gain Mode"
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbSyncTxHGainStep
        '
        Me.cbSyncTxHGainStep.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxHGainStep.AutoSize = true
        Me.cbSyncTxHGainStep.Location = New System.Drawing.Point(101, 27)
        Me.cbSyncTxHGainStep.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSyncTxHGainStep.Name = "cbSyncTxHGainStep"
        Me.cbSyncTxHGainStep.Size = New System.Drawing.Size(50, 17)
        Me.cbSyncTxHGainStep.TabIndex = 96
        Me.cbSyncTxHGainStep.Text = "Sync"
        Me.cbSyncTxHGainStep.UseVisualStyleBackColor = true
        '
        'cbSyncTxVGainStep
        '
        Me.cbSyncTxVGainStep.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxVGainStep.AutoSize = true
        Me.cbSyncTxVGainStep.Location = New System.Drawing.Point(101, 186)
        Me.cbSyncTxVGainStep.Margin = New System.Windows.Forms.Padding(0)
        Me.cbSyncTxVGainStep.Name = "cbSyncTxVGainStep"
        Me.cbSyncTxVGainStep.Size = New System.Drawing.Size(50, 17)
        Me.cbSyncTxVGainStep.TabIndex = 97
        Me.cbSyncTxVGainStep.Text = "Sync"
        Me.cbSyncTxVGainStep.UseVisualStyleBackColor = true
        '
        'chkLblTxGainModeH1
        '
        Me.chkLblTxGainModeH1.Checked = false
        Me.chkLblTxGainModeH1.Location = New System.Drawing.Point(86, 51)
        Me.chkLblTxGainModeH1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeH1.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeH1.Name = "chkLblTxGainModeH1"
        Me.chkLblTxGainModeH1.SeparateLabel = true
        Me.chkLblTxGainModeH1.Size = New System.Drawing.Size(80, 29)
        Me.chkLblTxGainModeH1.TabIndex = 98
        Me.chkLblTxGainModeH1.TextCheckbox = ""
        Me.chkLblTxGainModeH1.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeH1.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeH1.ToolTipCheckBoxHint = ""
        '
        'nudTxGainCorrH
        '
        Me.nudTxGainCorrH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxGainCorrH.Location = New System.Drawing.Point(269, 373)
        Me.nudTxGainCorrH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxGainCorrH.Name = "nudTxGainCorrH"
        Me.nudTxGainCorrH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxGainCorrH.TabIndex = 109
        Me.nudTxGainCorrH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudTxGainCorrH.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'nudTxGainCorrV
        '
        Me.nudTxGainCorrV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxGainCorrV.Location = New System.Drawing.Point(269, 404)
        Me.nudTxGainCorrV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxGainCorrV.Name = "nudTxGainCorrV"
        Me.nudTxGainCorrV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxGainCorrV.TabIndex = 111
        Me.nudTxGainCorrV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudTxGainCorrV.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label282
        '
        Me.Label282.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label282.AutoSize = true
        Me.Label282.Location = New System.Drawing.Point(35, 376)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(15, 13)
        Me.Label282.TabIndex = 113
        Me.Label282.Text = "H"
        '
        'Label311
        '
        Me.Label311.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label311.AutoSize = true
        Me.Label311.Location = New System.Drawing.Point(36, 407)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(14, 13)
        Me.Label311.TabIndex = 114
        Me.Label311.Text = "V"
        '
        'Label314
        '
        Me.Label314.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label314.AutoSize = true
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.Location = New System.Drawing.Point(227, 349)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(144, 13)
        Me.Label314.TabIndex = 115
        Me.Label314.Text = "Gain Process Correction"
        '
        'Label506
        '
        Me.Label506.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label506.AutoSize = true
        Me.Label506.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label506.Location = New System.Drawing.Point(10, 6)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(66, 13)
        Me.Label506.TabIndex = 117
        Me.Label506.Text = "LUT Mode"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkTxGainTableEnable
        '
        Me.chkTxGainTableEnable.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkTxGainTableEnable.AutoSize = true
        Me.chkTxGainTableEnable.Checked = true
        Me.chkTxGainTableEnable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTxGainTableEnable.Location = New System.Drawing.Point(11, 27)
        Me.chkTxGainTableEnable.Margin = New System.Windows.Forms.Padding(0)
        Me.chkTxGainTableEnable.Name = "chkTxGainTableEnable"
        Me.chkTxGainTableEnable.Size = New System.Drawing.Size(63, 17)
        Me.chkTxGainTableEnable.TabIndex = 118
        Me.chkTxGainTableEnable.Text = "LUT En"
        Me.chkTxGainTableEnable.UseVisualStyleBackColor = true
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel33)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(184, 48)
        Me.TabPage16.TabIndex = 8
        Me.TabPage16.Text = "TX Bias"
        Me.TabPage16.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel33.ColumnCount = 4
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 136!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label278, 0, 5)
        Me.TableLayoutPanel33.Controls.Add(Me.Label279, 0, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.Label280, 0, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.Label281, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label283, 0, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.cbSyncTxVBias, 1, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasV1, 1, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasV2, 1, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasV3, 1, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasV4, 1, 5)
        Me.TableLayoutPanel33.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label146, 3, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasH1, 2, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasH2, 2, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasH3, 2, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.nudTxBiasH4, 2, 5)
        Me.TableLayoutPanel33.Controls.Add(Me.cbSyncTxHBias, 2, 1)
        Me.TableLayoutPanel33.Controls.Add(Me.Label145, 0, 6)
        Me.TableLayoutPanel33.Controls.Add(Me.nudSwBiasV, 1, 6)
        Me.TableLayoutPanel33.Controls.Add(Me.Label148, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.nudSwBiasH, 2, 6)
        Me.TableLayoutPanel33.Controls.Add(Me.Label248, 3, 2)
        Me.TableLayoutPanel33.Controls.Add(Me.Label263, 3, 3)
        Me.TableLayoutPanel33.Controls.Add(Me.Label274, 3, 4)
        Me.TableLayoutPanel33.Controls.Add(Me.Label275, 3, 5)
        Me.TableLayoutPanel33.Controls.Add(Me.Label276, 3, 6)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel33.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 7
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel33.TabIndex = 5
        '
        'Label278
        '
        Me.Label278.AutoSize = true
        Me.Label278.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label278.Location = New System.Drawing.Point(6, 55)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(130, 1)
        Me.Label278.TabIndex = 15
        Me.Label278.Text = "Channel Bias CH4"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label279
        '
        Me.Label279.AutoSize = true
        Me.Label279.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label279.Location = New System.Drawing.Point(6, 58)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(130, 1)
        Me.Label279.TabIndex = 12
        Me.Label279.Text = "Channel Bias CH3"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label280
        '
        Me.Label280.AutoSize = true
        Me.Label280.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label280.Location = New System.Drawing.Point(6, 61)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(130, 1)
        Me.Label280.TabIndex = 9
        Me.Label280.Text = "Channel Bias CH2"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label281
        '
        Me.Label281.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label281.AutoSize = true
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(145, 3)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(3, 25)
        Me.Label281.TabIndex = 6
        Me.Label281.Text = "Vertical"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label283
        '
        Me.Label283.AutoSize = true
        Me.Label283.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label283.Location = New System.Drawing.Point(6, 64)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(130, 1)
        Me.Label283.TabIndex = 4
        Me.Label283.Text = "Channel Bias CH1"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbSyncTxVBias
        '
        Me.cbSyncTxVBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxVBias.AutoSize = true
        Me.cbSyncTxVBias.Location = New System.Drawing.Point(145, 37)
        Me.cbSyncTxVBias.Name = "cbSyncTxVBias"
        Me.cbSyncTxVBias.Size = New System.Drawing.Size(3, 17)
        Me.cbSyncTxVBias.TabIndex = 59
        Me.cbSyncTxVBias.Text = "Sync Ch Bias Vertical"
        Me.cbSyncTxVBias.UseVisualStyleBackColor = true
        '
        'nudTxBiasV1
        '
        Me.nudTxBiasV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasV1.Location = New System.Drawing.Point(145, 67)
        Me.nudTxBiasV1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasV1.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasV1.Name = "nudTxBiasV1"
        Me.nudTxBiasV1.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasV1.TabIndex = 76
        Me.nudTxBiasV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxBiasV2
        '
        Me.nudTxBiasV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasV2.Location = New System.Drawing.Point(145, 64)
        Me.nudTxBiasV2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasV2.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasV2.Name = "nudTxBiasV2"
        Me.nudTxBiasV2.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasV2.TabIndex = 77
        Me.nudTxBiasV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxBiasV3
        '
        Me.nudTxBiasV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasV3.Location = New System.Drawing.Point(145, 61)
        Me.nudTxBiasV3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasV3.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasV3.Name = "nudTxBiasV3"
        Me.nudTxBiasV3.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasV3.TabIndex = 78
        Me.nudTxBiasV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxBiasV4
        '
        Me.nudTxBiasV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasV4.Location = New System.Drawing.Point(145, 58)
        Me.nudTxBiasV4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasV4.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasV4.Name = "nudTxBiasV4"
        Me.nudTxBiasV4.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasV4.TabIndex = 79
        Me.nudTxBiasV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "Channel"
        '
        'Label146
        '
        Me.Label146.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label146.AutoSize = true
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(169, 3)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(9, 25)
        Me.Label146.TabIndex = 96
        Me.Label146.Text = "Description"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudTxBiasH1
        '
        Me.nudTxBiasH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasH1.Location = New System.Drawing.Point(157, 67)
        Me.nudTxBiasH1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasH1.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasH1.Name = "nudTxBiasH1"
        Me.nudTxBiasH1.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasH1.TabIndex = 80
        Me.nudTxBiasH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxBiasH2
        '
        Me.nudTxBiasH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasH2.Location = New System.Drawing.Point(157, 64)
        Me.nudTxBiasH2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasH2.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasH2.Name = "nudTxBiasH2"
        Me.nudTxBiasH2.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasH2.TabIndex = 81
        Me.nudTxBiasH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxBiasH3
        '
        Me.nudTxBiasH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasH3.Location = New System.Drawing.Point(157, 61)
        Me.nudTxBiasH3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasH3.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasH3.Name = "nudTxBiasH3"
        Me.nudTxBiasH3.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasH3.TabIndex = 82
        Me.nudTxBiasH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxBiasH4
        '
        Me.nudTxBiasH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxBiasH4.Location = New System.Drawing.Point(157, 58)
        Me.nudTxBiasH4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxBiasH4.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxBiasH4.Name = "nudTxBiasH4"
        Me.nudTxBiasH4.Size = New System.Drawing.Size(60, 20)
        Me.nudTxBiasH4.TabIndex = 83
        Me.nudTxBiasH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbSyncTxHBias
        '
        Me.cbSyncTxHBias.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbSyncTxHBias.AutoSize = true
        Me.cbSyncTxHBias.Location = New System.Drawing.Point(157, 37)
        Me.cbSyncTxHBias.Name = "cbSyncTxHBias"
        Me.cbSyncTxHBias.Size = New System.Drawing.Size(3, 17)
        Me.cbSyncTxHBias.TabIndex = 75
        Me.cbSyncTxHBias.Text = "Sync Ch Bias Horizontal"
        Me.cbSyncTxHBias.UseVisualStyleBackColor = true
        '
        'Label145
        '
        Me.Label145.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label145.AutoSize = true
        Me.Label145.Location = New System.Drawing.Point(43, 52)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(55, 1)
        Me.Label145.TabIndex = 94
        Me.Label145.Text = "SW_BIAS"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudSwBiasV
        '
        Me.nudSwBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSwBiasV.Location = New System.Drawing.Point(145, 55)
        Me.nudSwBiasV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudSwBiasV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudSwBiasV.Name = "nudSwBiasV"
        Me.nudSwBiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudSwBiasV.TabIndex = 95
        Me.nudSwBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label148
        '
        Me.Label148.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label148.AutoSize = true
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(157, 3)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(3, 25)
        Me.Label148.TabIndex = 98
        Me.Label148.Text = "Horizontal"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudSwBiasH
        '
        Me.nudSwBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSwBiasH.Location = New System.Drawing.Point(157, 55)
        Me.nudSwBiasH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudSwBiasH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudSwBiasH.Name = "nudSwBiasH"
        Me.nudSwBiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudSwBiasH.TabIndex = 97
        Me.nudSwBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label248
        '
        Me.Label248.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label248.AutoSize = true
        Me.Label248.Location = New System.Drawing.Point(169, 64)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(9, 1)
        Me.Label248.TabIndex = 99
        Me.Label248.Text = "Ch 1 TX Channel Bias"
        '
        'Label263
        '
        Me.Label263.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label263.AutoSize = true
        Me.Label263.Location = New System.Drawing.Point(169, 61)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(9, 1)
        Me.Label263.TabIndex = 100
        Me.Label263.Text = "Ch 2 TX Channel Bias"
        '
        'Label274
        '
        Me.Label274.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label274.AutoSize = true
        Me.Label274.Location = New System.Drawing.Point(169, 58)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(9, 1)
        Me.Label274.TabIndex = 101
        Me.Label274.Text = "Ch 3 TX Channel Bias"
        '
        'Label275
        '
        Me.Label275.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label275.AutoSize = true
        Me.Label275.Location = New System.Drawing.Point(169, 55)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(9, 1)
        Me.Label275.TabIndex = 102
        Me.Label275.Text = "Ch 4 TX Channel Bias"
        '
        'Label276
        '
        Me.Label276.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label276.AutoSize = true
        Me.Label276.Location = New System.Drawing.Point(169, 52)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(9, 1)
        Me.Label276.TabIndex = 103
        Me.Label276.Text = "Antenna Switch Bias"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel31)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(184, 48)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "TX PA"
        Me.TabPage8.UseVisualStyleBackColor = true
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel31.ColumnCount = 4
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.TableLayoutPanel31.Controls.Add(Me.Label268, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label269, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label270, 3, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label284, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.Label41, 0, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label43, 0, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.Label265, 0, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.Label42, 0, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.Label266, 0, 5)
        Me.TableLayoutPanel31.Controls.Add(Me.Label267, 0, 6)
        Me.TableLayoutPanel31.Controls.Add(Me.Label273, 3, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.Label286, 3, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.Label288, 3, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.Label289, 3, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.Label290, 3, 5)
        Me.TableLayoutPanel31.Controls.Add(Me.Label291, 3, 6)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaBiasV, 1, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaBiasH, 2, 1)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaCascadeBiasV, 1, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaCascadeBiasH, 2, 2)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaCascadeCapV, 1, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaCascadeCapH, 2, 4)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaBiasResV, 1, 5)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaBiasResH, 2, 5)
        Me.TableLayoutPanel31.Controls.Add(Me.chkLblTxPaBandgapSelectV, 1, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.chkLblTxPaBandgapSelectH, 2, 3)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaRcFeedbackEnV, 1, 6)
        Me.TableLayoutPanel31.Controls.Add(Me.nudTxPaRcFeedbackEnH, 2, 6)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 7
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel31.TabIndex = 6
        '
        'Label268
        '
        Me.Label268.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label268.AutoSize = true
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(51, 11)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(39, 13)
        Me.Label268.TabIndex = 0
        Me.Label268.Text = "Name"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label269.AutoSize = true
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label269.Location = New System.Drawing.Point(262, 11)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(64, 13)
        Me.Label269.TabIndex = 1
        Me.Label269.Text = "Horizontal"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label270.AutoSize = true
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.Location = New System.Drawing.Point(350, 11)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(1, 13)
        Me.Label270.TabIndex = 2
        Me.Label270.Text = "Description"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label284
        '
        Me.Label284.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label284.AutoSize = true
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(166, 11)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(50, 13)
        Me.Label284.TabIndex = 3
        Me.Label284.Text = "Vertical"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = true
        Me.Label41.Location = New System.Drawing.Point(40, 36)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(61, 1)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "TX PA Bias"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = true
        Me.Label43.Location = New System.Drawing.Point(28, 42)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 1)
        Me.Label43.TabIndex = 6
        Me.Label43.Text = "TX PA Bandgap"
        '
        'Label265
        '
        Me.Label265.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label265.AutoSize = true
        Me.Label265.Location = New System.Drawing.Point(18, 45)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(105, 1)
        Me.Label265.TabIndex = 7
        Me.Label265.Text = "TX PA Cascade Cap"
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label42.AutoSize = true
        Me.Label42.Location = New System.Drawing.Point(17, 39)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(106, 1)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "TX PA Cascade Bias"
        '
        'Label266
        '
        Me.Label266.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label266.AutoSize = true
        Me.Label266.Location = New System.Drawing.Point(29, 48)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(83, 1)
        Me.Label266.TabIndex = 8
        Me.Label266.Text = "TX PA Bias Res"
        '
        'Label267
        '
        Me.Label267.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label267.AutoSize = true
        Me.Label267.Location = New System.Drawing.Point(17, 51)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(107, 1)
        Me.Label267.TabIndex = 9
        Me.Label267.Text = "TX PA RC Feedback"
        '
        'Label273
        '
        Me.Label273.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label273.AutoSize = true
        Me.Label273.Location = New System.Drawing.Point(350, 36)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(1, 1)
        Me.Label273.TabIndex = 12
        Me.Label273.Text = "Transmit PA core bias"
        '
        'Label286
        '
        Me.Label286.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label286.AutoSize = true
        Me.Label286.Location = New System.Drawing.Point(350, 39)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(1, 1)
        Me.Label286.TabIndex = 13
        Me.Label286.Text = "Transmit PA cascase bias"
        '
        'Label288
        '
        Me.Label288.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label288.AutoSize = true
        Me.Label288.Location = New System.Drawing.Point(350, 42)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(1, 1)
        Me.Label288.TabIndex = 14
        Me.Label288.Text = "Transmit PA bandgap select"
        '
        'Label289
        '
        Me.Label289.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label289.AutoSize = true
        Me.Label289.Location = New System.Drawing.Point(350, 45)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(1, 1)
        Me.Label289.TabIndex = 15
        Me.Label289.Text = "Transmit PA cascade capacitor tuning"
        '
        'Label290
        '
        Me.Label290.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label290.AutoSize = true
        Me.Label290.Location = New System.Drawing.Point(350, 48)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(1, 1)
        Me.Label290.TabIndex = 16
        Me.Label290.Text = "Transmit PA bias resistor tuning"
        '
        'Label291
        '
        Me.Label291.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label291.AutoSize = true
        Me.Label291.Location = New System.Drawing.Point(350, 51)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(1, 1)
        Me.Label291.TabIndex = 17
        Me.Label291.Text = "Transmit PA RC feedback control"
        '
        'nudTxPaBiasV
        '
        Me.nudTxPaBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaBiasV.Location = New System.Drawing.Point(161, 39)
        Me.nudTxPaBiasV.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudTxPaBiasV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaBiasV.Name = "nudTxPaBiasV"
        Me.nudTxPaBiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaBiasV.TabIndex = 20
        Me.nudTxPaBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaBiasH
        '
        Me.nudTxPaBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaBiasH.Location = New System.Drawing.Point(264, 39)
        Me.nudTxPaBiasH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudTxPaBiasH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaBiasH.Name = "nudTxPaBiasH"
        Me.nudTxPaBiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaBiasH.TabIndex = 21
        Me.nudTxPaBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaCascadeBiasV
        '
        Me.nudTxPaCascadeBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaCascadeBiasV.Location = New System.Drawing.Point(161, 42)
        Me.nudTxPaCascadeBiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxPaCascadeBiasV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaCascadeBiasV.Name = "nudTxPaCascadeBiasV"
        Me.nudTxPaCascadeBiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaCascadeBiasV.TabIndex = 22
        Me.nudTxPaCascadeBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaCascadeBiasH
        '
        Me.nudTxPaCascadeBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaCascadeBiasH.Location = New System.Drawing.Point(264, 42)
        Me.nudTxPaCascadeBiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudTxPaCascadeBiasH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaCascadeBiasH.Name = "nudTxPaCascadeBiasH"
        Me.nudTxPaCascadeBiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaCascadeBiasH.TabIndex = 23
        Me.nudTxPaCascadeBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaCascadeCapV
        '
        Me.nudTxPaCascadeCapV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaCascadeCapV.Location = New System.Drawing.Point(161, 48)
        Me.nudTxPaCascadeCapV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaCascadeCapV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaCascadeCapV.Name = "nudTxPaCascadeCapV"
        Me.nudTxPaCascadeCapV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaCascadeCapV.TabIndex = 24
        Me.nudTxPaCascadeCapV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaCascadeCapH
        '
        Me.nudTxPaCascadeCapH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaCascadeCapH.Location = New System.Drawing.Point(264, 48)
        Me.nudTxPaCascadeCapH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaCascadeCapH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaCascadeCapH.Name = "nudTxPaCascadeCapH"
        Me.nudTxPaCascadeCapH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaCascadeCapH.TabIndex = 25
        Me.nudTxPaCascadeCapH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaBiasResV
        '
        Me.nudTxPaBiasResV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaBiasResV.Location = New System.Drawing.Point(161, 51)
        Me.nudTxPaBiasResV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaBiasResV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaBiasResV.Name = "nudTxPaBiasResV"
        Me.nudTxPaBiasResV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaBiasResV.TabIndex = 26
        Me.nudTxPaBiasResV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPaBiasResH
        '
        Me.nudTxPaBiasResH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPaBiasResH.Location = New System.Drawing.Point(264, 51)
        Me.nudTxPaBiasResH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPaBiasResH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudTxPaBiasResH.Name = "nudTxPaBiasResH"
        Me.nudTxPaBiasResH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPaBiasResH.TabIndex = 27
        Me.nudTxPaBiasResH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblTxPaBandgapSelectV
        '
        Me.chkLblTxPaBandgapSelectV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTxPaBandgapSelectV.Checked = false
        Me.chkLblTxPaBandgapSelectV.Location = New System.Drawing.Point(154, 45)
        Me.chkLblTxPaBandgapSelectV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTxPaBandgapSelectV.Name = "chkLblTxPaBandgapSelectV"
        Me.chkLblTxPaBandgapSelectV.SeparateLabel = true
        Me.chkLblTxPaBandgapSelectV.Size = New System.Drawing.Size(74, 30)
        Me.chkLblTxPaBandgapSelectV.TabIndex = 28
    End Sub
End Class
