Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
    zalnoriaTrkRxPhaseSetV3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetV3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetV3.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetV3.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetV3.SkipValues = False
    zalnoriaTrkRxPhaseSetV3.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetV3.TabIndex = 91
    zalnoriaTrkRxPhaseSetV3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetV3.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetV3.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetV3.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetV3.tickInterval = 4
    zalnoriaTrkRxPhaseSetV3.TickOffset = 3
    zalnoriaTrkRxPhaseSetV3.TickThickness = 1!
    zalnoriaTrkRxPhaseSetV3.TickWidth = 7
    zalnoriaTrkRxPhaseSetV3.Value = 0
    '
    'zalnoriaTrkRxGainSetV3
    '
    zalnoriaTrkRxGainSetV3.ChangeIncrement = 1
    zalnoriaTrkRxGainSetV3.ChangeLarge = 4
    zalnoriaTrkRxGainSetV3.ChangeSmall = 1
    zalnoriaTrkRxGainSetV3.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetV3.Location = New System.Drawing.Point(169, 276)
    zalnoriaTrkRxGainSetV3.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetV3.maxValue = 31
    zalnoriaTrkRxGainSetV3.minValue = 0
    zalnoriaTrkRxGainSetV3.Name = "zalnoriaTrkRxGainSetV3"
    zalnoriaTrkRxGainSetV3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetV3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetV3.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetV3.SkippedValues = Nothing
    zalnoriaTrkRxGainSetV3.SkipValues = False
    zalnoriaTrkRxGainSetV3.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetV3.TabIndex = 90
    zalnoriaTrkRxGainSetV3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetV3.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetV3.textBoxformatString = ""
    zalnoriaTrkRxGainSetV3.textBoxName = Nothing
    zalnoriaTrkRxGainSetV3.tickInterval = 4
    zalnoriaTrkRxGainSetV3.TickOffset = 3
    zalnoriaTrkRxGainSetV3.TickThickness = 1!
    zalnoriaTrkRxGainSetV3.TickWidth = 7
    zalnoriaTrkRxGainSetV3.Value = 0
    '
    'zalnoriaTrkRxPhaseSetV2
    '
    zalnoriaTrkRxPhaseSetV2.ChangeIncrement = 4
    zalnoriaTrkRxPhaseSetV2.ChangeLarge = 4
    zalnoriaTrkRxPhaseSetV2.ChangeSmall = 1
    zalnoriaTrkRxPhaseSetV2.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxPhaseSetV2.Location = New System.Drawing.Point(432, 242)
    zalnoriaTrkRxPhaseSetV2.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxPhaseSetV2.maxValue = 60
    zalnoriaTrkRxPhaseSetV2.minValue = 0
    zalnoriaTrkRxPhaseSetV2.Name = "zalnoriaTrkRxPhaseSetV2"
    zalnoriaTrkRxPhaseSetV2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetV2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetV2.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetV2.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetV2.SkipValues = False
    zalnoriaTrkRxPhaseSetV2.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetV2.TabIndex = 89
    zalnoriaTrkRxPhaseSetV2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetV2.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetV2.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetV2.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetV2.tickInterval = 4
    zalnoriaTrkRxPhaseSetV2.TickOffset = 3
    zalnoriaTrkRxPhaseSetV2.TickThickness = 1!
    zalnoriaTrkRxPhaseSetV2.TickWidth = 7
    zalnoriaTrkRxPhaseSetV2.Value = 0
    '
    'zalnoriaTrkRxGainSetV2
    '
    zalnoriaTrkRxGainSetV2.ChangeIncrement = 1
    zalnoriaTrkRxGainSetV2.ChangeLarge = 4
    zalnoriaTrkRxGainSetV2.ChangeSmall = 1
    zalnoriaTrkRxGainSetV2.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetV2.Location = New System.Drawing.Point(169, 242)
    zalnoriaTrkRxGainSetV2.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetV2.maxValue = 31
    zalnoriaTrkRxGainSetV2.minValue = 0
    zalnoriaTrkRxGainSetV2.Name = "zalnoriaTrkRxGainSetV2"
    zalnoriaTrkRxGainSetV2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetV2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetV2.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetV2.SkippedValues = Nothing
    zalnoriaTrkRxGainSetV2.SkipValues = False
    zalnoriaTrkRxGainSetV2.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetV2.TabIndex = 88
    zalnoriaTrkRxGainSetV2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetV2.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetV2.textBoxformatString = ""
    zalnoriaTrkRxGainSetV2.textBoxName = Nothing
    zalnoriaTrkRxGainSetV2.tickInterval = 4
    zalnoriaTrkRxGainSetV2.TickOffset = 3
    zalnoriaTrkRxGainSetV2.TickThickness = 1!
    zalnoriaTrkRxGainSetV2.TickWidth = 7
    zalnoriaTrkRxGainSetV2.Value = 0
    '
    'zalnoriaTrkRxPhaseSetV1
    '
    zalnoriaTrkRxPhaseSetV1.ChangeIncrement = 4
    zalnoriaTrkRxPhaseSetV1.ChangeLarge = 4
    zalnoriaTrkRxPhaseSetV1.ChangeSmall = 1
    zalnoriaTrkRxPhaseSetV1.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxPhaseSetV1.Location = New System.Drawing.Point(432, 208)
    zalnoriaTrkRxPhaseSetV1.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxPhaseSetV1.maxValue = 60
    zalnoriaTrkRxPhaseSetV1.minValue = 0
    zalnoriaTrkRxPhaseSetV1.Name = "zalnoriaTrkRxPhaseSetV1"
    zalnoriaTrkRxPhaseSetV1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetV1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetV1.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetV1.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetV1.SkipValues = False
    zalnoriaTrkRxPhaseSetV1.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetV1.TabIndex = 87
    zalnoriaTrkRxPhaseSetV1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetV1.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetV1.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetV1.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetV1.tickInterval = 4
    zalnoriaTrkRxPhaseSetV1.TickOffset = 3
    zalnoriaTrkRxPhaseSetV1.TickThickness = 1!
    zalnoriaTrkRxPhaseSetV1.TickWidth = 7
    zalnoriaTrkRxPhaseSetV1.Value = 0
    '
    'zalnoriaTrkRxGainSetV1
    '
    zalnoriaTrkRxGainSetV1.ChangeIncrement = 1
    zalnoriaTrkRxGainSetV1.ChangeLarge = 4
    zalnoriaTrkRxGainSetV1.ChangeSmall = 1
    zalnoriaTrkRxGainSetV1.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetV1.Location = New System.Drawing.Point(169, 208)
    zalnoriaTrkRxGainSetV1.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetV1.maxValue = 31
    zalnoriaTrkRxGainSetV1.minValue = 0
    zalnoriaTrkRxGainSetV1.Name = "zalnoriaTrkRxGainSetV1"
    zalnoriaTrkRxGainSetV1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetV1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetV1.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetV1.SkippedValues = Nothing
    zalnoriaTrkRxGainSetV1.SkipValues = False
    zalnoriaTrkRxGainSetV1.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetV1.TabIndex = 86
    zalnoriaTrkRxGainSetV1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetV1.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetV1.textBoxformatString = ""
    zalnoriaTrkRxGainSetV1.textBoxName = Nothing
    zalnoriaTrkRxGainSetV1.tickInterval = 4
    zalnoriaTrkRxGainSetV1.TickOffset = 3
    zalnoriaTrkRxGainSetV1.TickThickness = 1!
    zalnoriaTrkRxGainSetV1.TickWidth = 7
    zalnoriaTrkRxGainSetV1.Value = 0
    '
    'zalnoriaTrkRxPhaseSetH4
    '
    zalnoriaTrkRxPhaseSetH4.ChangeIncrement = 4
    zalnoriaTrkRxPhaseSetH4.ChangeLarge = 4
    zalnoriaTrkRxPhaseSetH4.ChangeSmall = 1
    zalnoriaTrkRxPhaseSetH4.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxPhaseSetH4.Location = New System.Drawing.Point(432, 151)
    zalnoriaTrkRxPhaseSetH4.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxPhaseSetH4.maxValue = 60
    zalnoriaTrkRxPhaseSetH4.minValue = 0
    zalnoriaTrkRxPhaseSetH4.Name = "zalnoriaTrkRxPhaseSetH4"
    zalnoriaTrkRxPhaseSetH4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH4.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetH4.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetH4.SkipValues = False
    zalnoriaTrkRxPhaseSetH4.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetH4.TabIndex = 84
    zalnoriaTrkRxPhaseSetH4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetH4.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetH4.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetH4.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetH4.tickInterval = 4
    zalnoriaTrkRxPhaseSetH4.TickOffset = 3
    zalnoriaTrkRxPhaseSetH4.TickThickness = 1!
    zalnoriaTrkRxPhaseSetH4.TickWidth = 7
    zalnoriaTrkRxPhaseSetH4.Value = 0
    '
    'zalnoriaTrkRxGainSetH4
    '
    zalnoriaTrkRxGainSetH4.ChangeIncrement = 1
    zalnoriaTrkRxGainSetH4.ChangeLarge = 4
    zalnoriaTrkRxGainSetH4.ChangeSmall = 1
    zalnoriaTrkRxGainSetH4.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetH4.Location = New System.Drawing.Point(169, 151)
    zalnoriaTrkRxGainSetH4.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetH4.maxValue = 31
    zalnoriaTrkRxGainSetH4.minValue = 0
    zalnoriaTrkRxGainSetH4.Name = "zalnoriaTrkRxGainSetH4"
    zalnoriaTrkRxGainSetH4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetH4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetH4.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetH4.SkippedValues = Nothing
    zalnoriaTrkRxGainSetH4.SkipValues = False
    zalnoriaTrkRxGainSetH4.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetH4.TabIndex = 83
    zalnoriaTrkRxGainSetH4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetH4.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetH4.textBoxformatString = ""
    zalnoriaTrkRxGainSetH4.textBoxName = Nothing
    zalnoriaTrkRxGainSetH4.tickInterval = 4
    zalnoriaTrkRxGainSetH4.TickOffset = 3
    zalnoriaTrkRxGainSetH4.TickThickness = 1!
    zalnoriaTrkRxGainSetH4.TickWidth = 7
    zalnoriaTrkRxGainSetH4.Value = 0
    '
    'zalnoriaTrkRxPhaseSetH3
    '
    zalnoriaTrkRxPhaseSetH3.ChangeIncrement = 4
    zalnoriaTrkRxPhaseSetH3.ChangeLarge = 4
    zalnoriaTrkRxPhaseSetH3.ChangeSmall = 1
    zalnoriaTrkRxPhaseSetH3.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxPhaseSetH3.Location = New System.Drawing.Point(432, 117)
    zalnoriaTrkRxPhaseSetH3.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxPhaseSetH3.maxValue = 60
    zalnoriaTrkRxPhaseSetH3.minValue = 0
    zalnoriaTrkRxPhaseSetH3.Name = "zalnoriaTrkRxPhaseSetH3"
    zalnoriaTrkRxPhaseSetH3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH3.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetH3.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetH3.SkipValues = False
    zalnoriaTrkRxPhaseSetH3.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetH3.TabIndex = 82
    zalnoriaTrkRxPhaseSetH3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetH3.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetH3.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetH3.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetH3.tickInterval = 4
    zalnoriaTrkRxPhaseSetH3.TickOffset = 3
    zalnoriaTrkRxPhaseSetH3.TickThickness = 1!
    zalnoriaTrkRxPhaseSetH3.TickWidth = 7
    zalnoriaTrkRxPhaseSetH3.Value = 0
    '
    'zalnoriaTrkRxGainSetH3
    '
    zalnoriaTrkRxGainSetH3.ChangeIncrement = 1
    zalnoriaTrkRxGainSetH3.ChangeLarge = 4
    zalnoriaTrkRxGainSetH3.ChangeSmall = 1
    zalnoriaTrkRxGainSetH3.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetH3.Location = New System.Drawing.Point(169, 117)
    zalnoriaTrkRxGainSetH3.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetH3.maxValue = 31
    zalnoriaTrkRxGainSetH3.minValue = 0
    zalnoriaTrkRxGainSetH3.Name = "zalnoriaTrkRxGainSetH3"
    zalnoriaTrkRxGainSetH3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetH3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetH3.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetH3.SkippedValues = Nothing
    zalnoriaTrkRxGainSetH3.SkipValues = False
    zalnoriaTrkRxGainSetH3.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetH3.TabIndex = 81
    zalnoriaTrkRxGainSetH3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetH3.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetH3.textBoxformatString = ""
    zalnoriaTrkRxGainSetH3.textBoxName = Nothing
    zalnoriaTrkRxGainSetH3.tickInterval = 4
    zalnoriaTrkRxGainSetH3.TickOffset = 3
    zalnoriaTrkRxGainSetH3.TickThickness = 1!
    zalnoriaTrkRxGainSetH3.TickWidth = 7
    zalnoriaTrkRxGainSetH3.Value = 0
    '
    'zalnoriaTrkRxPhaseSetH2
    '
    zalnoriaTrkRxPhaseSetH2.ChangeIncrement = 4
    zalnoriaTrkRxPhaseSetH2.ChangeLarge = 4
    zalnoriaTrkRxPhaseSetH2.ChangeSmall = 1
    zalnoriaTrkRxPhaseSetH2.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxPhaseSetH2.Location = New System.Drawing.Point(432, 83)
    zalnoriaTrkRxPhaseSetH2.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxPhaseSetH2.maxValue = 60
    zalnoriaTrkRxPhaseSetH2.minValue = 0
    zalnoriaTrkRxPhaseSetH2.Name = "zalnoriaTrkRxPhaseSetH2"
    zalnoriaTrkRxPhaseSetH2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH2.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetH2.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetH2.SkipValues = False
    zalnoriaTrkRxPhaseSetH2.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetH2.TabIndex = 80
    zalnoriaTrkRxPhaseSetH2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetH2.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetH2.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetH2.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetH2.tickInterval = 4
    zalnoriaTrkRxPhaseSetH2.TickOffset = 3
    zalnoriaTrkRxPhaseSetH2.TickThickness = 1!
    zalnoriaTrkRxPhaseSetH2.TickWidth = 7
    zalnoriaTrkRxPhaseSetH2.Value = 0
    '
    'zalnoriaTrkRxGainSetH2
    '
    zalnoriaTrkRxGainSetH2.ChangeIncrement = 1
    zalnoriaTrkRxGainSetH2.ChangeLarge = 4
    zalnoriaTrkRxGainSetH2.ChangeSmall = 1
    zalnoriaTrkRxGainSetH2.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetH2.Location = New System.Drawing.Point(169, 83)
    zalnoriaTrkRxGainSetH2.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetH2.maxValue = 31
    zalnoriaTrkRxGainSetH2.minValue = 0
    zalnoriaTrkRxGainSetH2.Name = "zalnoriaTrkRxGainSetH2"
    zalnoriaTrkRxGainSetH2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetH2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetH2.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetH2.SkippedValues = Nothing
    zalnoriaTrkRxGainSetH2.SkipValues = False
    zalnoriaTrkRxGainSetH2.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetH2.TabIndex = 79
    zalnoriaTrkRxGainSetH2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetH2.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetH2.textBoxformatString = ""
    zalnoriaTrkRxGainSetH2.textBoxName = Nothing
    zalnoriaTrkRxGainSetH2.tickInterval = 4
    zalnoriaTrkRxGainSetH2.TickOffset = 3
    zalnoriaTrkRxGainSetH2.TickThickness = 1!
    zalnoriaTrkRxGainSetH2.TickWidth = 7
    zalnoriaTrkRxGainSetH2.Value = 0
    '
    'zalnoriaTrkRxPhaseSetH1
    '
    zalnoriaTrkRxPhaseSetH1.ChangeIncrement = 4
    zalnoriaTrkRxPhaseSetH1.ChangeLarge = 4
    zalnoriaTrkRxPhaseSetH1.ChangeSmall = 1
    zalnoriaTrkRxPhaseSetH1.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxPhaseSetH1.Location = New System.Drawing.Point(432, 49)
    zalnoriaTrkRxPhaseSetH1.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxPhaseSetH1.maxValue = 60
    zalnoriaTrkRxPhaseSetH1.minValue = 0
    zalnoriaTrkRxPhaseSetH1.Name = "zalnoriaTrkRxPhaseSetH1"
    zalnoriaTrkRxPhaseSetH1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxPhaseSetH1.Size = New System.Drawing.Size(261, 31)
    zalnoriaTrkRxPhaseSetH1.SkippedValues = Nothing
    zalnoriaTrkRxPhaseSetH1.SkipValues = False
    zalnoriaTrkRxPhaseSetH1.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxPhaseSetH1.TabIndex = 78
    zalnoriaTrkRxPhaseSetH1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxPhaseSetH1.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxPhaseSetH1.textBoxformatString = ""
    zalnoriaTrkRxPhaseSetH1.textBoxName = Nothing
    zalnoriaTrkRxPhaseSetH1.tickInterval = 4
    zalnoriaTrkRxPhaseSetH1.TickOffset = 3
    zalnoriaTrkRxPhaseSetH1.TickThickness = 1!
    zalnoriaTrkRxPhaseSetH1.TickWidth = 7
    zalnoriaTrkRxPhaseSetH1.Value = 0
    '
    'cbSyncRxVPhase
    '
    cbSyncRxVPhase.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxVPhase.AutoSize = True
    cbSyncRxVPhase.Location = New System.Drawing.Point(478, 186)
    cbSyncRxVPhase.Margin = New System.Windows.Forms.Padding(0)
    cbSyncRxVPhase.Name = "cbSyncRxVPhase"
    cbSyncRxVPhase.Size = New System.Drawing.Size(168, 17)
    cbSyncRxVPhase.TabIndex = 75
    cbSyncRxVPhase.Text = "Sync Phase Vertical Channels"
    cbSyncRxVPhase.UseVisualStyleBackColor = True
    '
    'cbSyncRxVGain
    '
    cbSyncRxVGain.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxVGain.AutoSize = True
    cbSyncRxVGain.Location = New System.Drawing.Point(219, 186)
    cbSyncRxVGain.Margin = New System.Windows.Forms.Padding(0)
    cbSyncRxVGain.Name = "cbSyncRxVGain"
    cbSyncRxVGain.Size = New System.Drawing.Size(160, 17)
    cbSyncRxVGain.TabIndex = 74
    cbSyncRxVGain.Text = "Sync Gain Vertical Channels"
    cbSyncRxVGain.UseVisualStyleBackColor = True
    '
    'cbSyncRxHGain
    '
    cbSyncRxHGain.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxHGain.AutoSize = True
    cbSyncRxHGain.Location = New System.Drawing.Point(213, 27)
    cbSyncRxHGain.Margin = New System.Windows.Forms.Padding(0)
    cbSyncRxHGain.Name = "cbSyncRxHGain"
    cbSyncRxHGain.Size = New System.Drawing.Size(172, 17)
    cbSyncRxHGain.TabIndex = 62
    cbSyncRxHGain.Text = "Sync Gain Horizontal Channels"
    cbSyncRxHGain.UseVisualStyleBackColor = True
    '
    'Label163
    '
    Label163.AutoSize = True
    Label163.Dock = System.Windows.Forms.DockStyle.Fill
    Label163.Location = New System.Drawing.Point(6, 310)
    Label163.Name = "Label163"
    Label163.Size = New System.Drawing.Size(74, 31)
    Label163.TabIndex = 27
    Label163.Text = "V4"
    Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label164
    '
    Label164.AutoSize = True
    Label164.Dock = System.Windows.Forms.DockStyle.Fill
    Label164.Location = New System.Drawing.Point(6, 276)
    Label164.Name = "Label164"
    Label164.Size = New System.Drawing.Size(74, 31)
    Label164.TabIndex = 24
    Label164.Text = "V3"
    Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label165
    '
    Label165.AutoSize = True
    Label165.Dock = System.Windows.Forms.DockStyle.Fill
    Label165.Location = New System.Drawing.Point(6, 242)
    Label165.Name = "Label165"
    Label165.Size = New System.Drawing.Size(74, 31)
    Label165.TabIndex = 21
    Label165.Text = "V2"
    Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label166
    '
    Label166.AutoSize = True
    Label166.Dock = System.Windows.Forms.DockStyle.Fill
    Label166.Location = New System.Drawing.Point(6, 208)
    Label166.Name = "Label166"
    Label166.Size = New System.Drawing.Size(74, 31)
    Label166.TabIndex = 18
    Label166.Text = "V1"
    Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label167
    '
    Label167.AutoSize = True
    Label167.Dock = System.Windows.Forms.DockStyle.Fill
    Label167.Location = New System.Drawing.Point(6, 151)
    Label167.Name = "Label167"
    Label167.Size = New System.Drawing.Size(74, 31)
    Label167.TabIndex = 15
    Label167.Text = "H4"
    Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label168
    '
    Label168.AutoSize = True
    Label168.Dock = System.Windows.Forms.DockStyle.Fill
    Label168.Location = New System.Drawing.Point(6, 117)
    Label168.Name = "Label168"
    Label168.Size = New System.Drawing.Size(74, 31)
    Label168.TabIndex = 12
    Label168.Text = "H3"
    Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label169
    '
    Label169.AutoSize = True
    Label169.Dock = System.Windows.Forms.DockStyle.Fill
    Label169.Location = New System.Drawing.Point(6, 83)
    Label169.Name = "Label169"
    Label169.Size = New System.Drawing.Size(74, 31)
    Label169.TabIndex = 9
    Label169.Text = "H2"
    Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label170
    '
    Label170.Anchor = System.Windows.Forms.AnchorStyles.None
    Label170.AutoSize = True
    Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label170.Location = New System.Drawing.Point(526, 6)
    Label170.Name = "Label170"
    Label170.Size = New System.Drawing.Size(72, 13)
    Label170.TabIndex = 6
    Label170.Text = "Phase Shift"
    Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label171
    '
    Label171.AutoSize = True
    Label171.Dock = System.Windows.Forms.DockStyle.Fill
    Label171.Location = New System.Drawing.Point(6, 49)
    Label171.Name = "Label171"
    Label171.Size = New System.Drawing.Size(74, 31)
    Label171.TabIndex = 4
    Label171.Text = "H1"
    Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cbSyncRxHPhase
    '
    cbSyncRxHPhase.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxHPhase.AutoSize = True
    cbSyncRxHPhase.Location = New System.Drawing.Point(472, 27)
    cbSyncRxHPhase.Margin = New System.Windows.Forms.Padding(0)
    cbSyncRxHPhase.Name = "cbSyncRxHPhase"
    cbSyncRxHPhase.Size = New System.Drawing.Size(180, 17)
    cbSyncRxHPhase.TabIndex = 59
    cbSyncRxHPhase.Text = "Sync Phase Horizontal Channels"
    cbSyncRxHPhase.UseVisualStyleBackColor = True
    '
    'zalnoriaTrkRxGainSetH1
    '
    zalnoriaTrkRxGainSetH1.ChangeIncrement = 1
    zalnoriaTrkRxGainSetH1.ChangeLarge = 4
    zalnoriaTrkRxGainSetH1.ChangeSmall = 1
    zalnoriaTrkRxGainSetH1.Dock = System.Windows.Forms.DockStyle.Fill
    zalnoriaTrkRxGainSetH1.Location = New System.Drawing.Point(169, 49)
    zalnoriaTrkRxGainSetH1.Margin = New System.Windows.Forms.Padding(0)
    zalnoriaTrkRxGainSetH1.maxValue = 31
    zalnoriaTrkRxGainSetH1.minValue = 0
    zalnoriaTrkRxGainSetH1.Name = "zalnoriaTrkRxGainSetH1"
    zalnoriaTrkRxGainSetH1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
    zalnoriaTrkRxGainSetH1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    zalnoriaTrkRxGainSetH1.Size = New System.Drawing.Size(260, 31)
    zalnoriaTrkRxGainSetH1.SkippedValues = Nothing
    zalnoriaTrkRxGainSetH1.SkipValues = False
    zalnoriaTrkRxGainSetH1.SliderSize = New System.Drawing.Size(10, 20)
    zalnoriaTrkRxGainSetH1.TabIndex = 76
    zalnoriaTrkRxGainSetH1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
    zalnoriaTrkRxGainSetH1.textBoxForeColor = System.Drawing.Color.Black
    zalnoriaTrkRxGainSetH1.textBoxformatString = ""
    zalnoriaTrkRxGainSetH1.textBoxName = Nothing
    zalnoriaTrkRxGainSetH1.tickInterval = 4
    zalnoriaTrkRxGainSetH1.TickOffset = 3
    zalnoriaTrkRxGainSetH1.TickThickness = 1!
    zalnoriaTrkRxGainSetH1.TickWidth = 7
    zalnoriaTrkRxGainSetH1.Value = 0
    '
    'Label172
    '
    Label172.Anchor = System.Windows.Forms.AnchorStyles.None
    Label172.AutoSize = True
    Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label172.Location = New System.Drawing.Point(282, 6)
    Label172.Name = "Label172"
    Label172.Size = New System.Drawing.Size(33, 13)
    Label172.TabIndex = 94
    Label172.Text = "Gain"
    Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label464
    '
    Label464.Anchor = System.Windows.Forms.AnchorStyles.None
    Label464.AutoSize = True
    Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label464.Location = New System.Drawing.Point(92, 6)
    Label464.Name = "Label464"
    Label464.Size = New System.Drawing.Size(68, 13)
    Label464.TabIndex = 95
    Label464.Text = "Gain Mode"
    Label464.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cbSyncRxHGainStep
    '
    cbSyncRxHGainStep.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxHGainStep.AutoSize = True
    cbSyncRxHGainStep.Location = New System.Drawing.Point(101, 27)
    cbSyncRxHGainStep.Margin = New System.Windows.Forms.Padding(0)
    cbSyncRxHGainStep.Name = "cbSyncRxHGainStep"
    cbSyncRxHGainStep.Size = New System.Drawing.Size(50, 17)
    cbSyncRxHGainStep.TabIndex = 96
    cbSyncRxHGainStep.Text = "Sync"
    cbSyncRxHGainStep.UseVisualStyleBackColor = True
    '
    'cbSyncRxVGainStep
    '
    cbSyncRxVGainStep.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxVGainStep.AutoSize = True
    cbSyncRxVGainStep.Location = New System.Drawing.Point(101, 186)
    cbSyncRxVGainStep.Margin = New System.Windows.Forms.Padding(0)
    cbSyncRxVGainStep.Name = "cbSyncRxVGainStep"
    cbSyncRxVGainStep.Size = New System.Drawing.Size(50, 17)
    cbSyncRxVGainStep.TabIndex = 97
    cbSyncRxVGainStep.Text = "Sync"
    cbSyncRxVGainStep.UseVisualStyleBackColor = True
    '
    'chkLblRxGainModeH1
    '
    chkLblRxGainModeH1.Checked = False
    chkLblRxGainModeH1.Location = New System.Drawing.Point(86, 51)
    chkLblRxGainModeH1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
    chkLblRxGainModeH1.MinimumSize = New System.Drawing.Size(50, 25)
    chkLblRxGainModeH1.Name = "chkLblRxGainModeH1"
    chkLblRxGainModeH1.SeparateLabel = True
    chkLblRxGainModeH1.Size = New System.Drawing.Size(80, 29)
    chkLblRxGainModeH1.TabIndex = 98
    chkLblRxGainModeH1.TextCheckbox = ""
    chkLblRxGainModeH1.TextChecked = "Low Gain"
    chkLblRxGainModeH1.TextUnchecked = "Max Gain"
    chkLblRxGainModeH1.ToolTipCheckBoxHint = ""
    '
    'nudRxGainCorrH
    '
    nudRxGainCorrH.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxGainCorrH.Location = New System.Drawing.Point(269, 373)
    nudRxGainCorrH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
    nudRxGainCorrH.Name = "nudRxGainCorrH"
    nudRxGainCorrH.Size = New System.Drawing.Size(60, 20)
    nudRxGainCorrH.TabIndex = 109
    nudRxGainCorrH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxGainCorrV
    '
    nudRxGainCorrV.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxGainCorrV.Location = New System.Drawing.Point(269, 404)
    nudRxGainCorrV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
    nudRxGainCorrV.Name = "nudRxGainCorrV"
    nudRxGainCorrV.Size = New System.Drawing.Size(60, 20)
    nudRxGainCorrV.TabIndex = 111
    nudRxGainCorrV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label465
    '
    Label465.Anchor = System.Windows.Forms.AnchorStyles.None
    Label465.AutoSize = True
    Label465.Location = New System.Drawing.Point(35, 376)
    Label465.Name = "Label465"
    Label465.Size = New System.Drawing.Size(15, 13)
    Label465.TabIndex = 113
    Label465.Text = "H"
    '
    'Label466
    '
    Label466.Anchor = System.Windows.Forms.AnchorStyles.None
    Label466.AutoSize = True
    Label466.Location = New System.Drawing.Point(36, 407)
    Label466.Name = "Label466"
    Label466.Size = New System.Drawing.Size(14, 13)
    Label466.TabIndex = 114
    Label466.Text = "V"
    '
    'Label467
    '
    Label467.Anchor = System.Windows.Forms.AnchorStyles.None
    Label467.AutoSize = True
    Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label467.Location = New System.Drawing.Point(227, 349)
    Label467.Name = "Label467"
    Label467.Size = New System.Drawing.Size(144, 13)
    Label467.TabIndex = 115
    Label467.Text = "Gain Process Correction"
    '
    'chkRxGainTableEnable
    '
    chkRxGainTableEnable.Anchor = System.Windows.Forms.AnchorStyles.None
    chkRxGainTableEnable.AutoSize = True
    chkRxGainTableEnable.Checked = True
    chkRxGainTableEnable.CheckState = System.Windows.Forms.CheckState.Checked
    chkRxGainTableEnable.Location = New System.Drawing.Point(11, 27)
    chkRxGainTableEnable.Margin = New System.Windows.Forms.Padding(0)
    chkRxGainTableEnable.Name = "chkRxGainTableEnable"
    chkRxGainTableEnable.Size = New System.Drawing.Size(63, 17)
    chkRxGainTableEnable.TabIndex = 120
    chkRxGainTableEnable.Text = "LUT En"
    chkRxGainTableEnable.UseVisualStyleBackColor = True
    '
    'Label507
    '
    Label507.Anchor = System.Windows.Forms.AnchorStyles.None
    Label507.AutoSize = True
    Label507.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label507.Location = New System.Drawing.Point(10, 6)
    Label507.Name = "Label507"
    Label507.Size = New System.Drawing.Size(66, 13)
    Label507.TabIndex = 121
    Label507.Text = "LUT Mode"
    Label507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TableLayoutPanel21
    '
    TableLayoutPanel21.BackColor = System.Drawing.Color.White
    TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
    TableLayoutPanel21.ColumnCount = 2
    TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
    TableLayoutPanel21.Controls.Add(nudRxVgaPsCorrV, 1, 2)
    TableLayoutPanel21.Controls.Add(Label80, 1, 0)
    TableLayoutPanel21.Controls.Add(Label468, 0, 0)
    TableLayoutPanel21.Controls.Add(nudRxPhaseSetCorrH, 0, 1)
    TableLayoutPanel21.Controls.Add(nudRxPhaseSetCorrV, 0, 2)
    TableLayoutPanel21.Controls.Add(nudRxVgaPsCorrH, 1, 1)
    TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
    TableLayoutPanel21.Location = New System.Drawing.Point(432, 344)
    TableLayoutPanel21.Margin = New System.Windows.Forms.Padding(0)
    TableLayoutPanel21.Name = "TableLayoutPanel21"
    TableLayoutPanel21.RowCount = 3
    TableLayoutPanel40.SetRowSpan(TableLayoutPanel21, 3)
    TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    TableLayoutPanel21.Size = New System.Drawing.Size(261, 85)
    TableLayoutPanel21.TabIndex = 124
    '
    'nudRxVgaPsCorrV
    '
    nudRxVgaPsCorrV.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxVgaPsCorrV.Location = New System.Drawing.Point(165, 58)
    nudRxVgaPsCorrV.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
    nudRxVgaPsCorrV.Name = "nudRxVgaPsCorrV"
    nudRxVgaPsCorrV.Size = New System.Drawing.Size(60, 20)
    nudRxVgaPsCorrV.TabIndex = 124
    nudRxVgaPsCorrV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label80
    '
    Label80.Anchor = System.Windows.Forms.AnchorStyles.None
    Label80.AutoSize = True
    Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label80.Location = New System.Drawing.Point(156, 6)
    Label80.Name = "Label80"
    Label80.Size = New System.Drawing.Size(78, 13)
    Label80.TabIndex = 117
    Label80.Text = "Ph VGA Corr"
    '
    'Label468
    '
    Label468.Anchor = System.Windows.Forms.AnchorStyles.None
    Label468.AutoSize = True
    Label468.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label468.Location = New System.Drawing.Point(26, 6)
    Label468.Name = "Label468"
    Label468.Size = New System.Drawing.Size(79, 13)
    Label468.TabIndex = 116
    Label468.Text = "Ph Proc Corr"
    '
    'nudRxPhaseSetCorrH
    '
    nudRxPhaseSetCorrH.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxPhaseSetCorrH.Location = New System.Drawing.Point(36, 29)
    nudRxPhaseSetCorrH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
    nudRxPhaseSetCorrH.Name = "nudRxPhaseSetCorrH"
    nudRxPhaseSetCorrH.Size = New System.Drawing.Size(60, 20)
    nudRxPhaseSetCorrH.TabIndex = 110
    nudRxPhaseSetCorrH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxPhaseSetCorrV
    '
    nudRxPhaseSetCorrV.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxPhaseSetCorrV.Location = New System.Drawing.Point(36, 58)
    nudRxPhaseSetCorrV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
    nudRxPhaseSetCorrV.Name = "nudRxPhaseSetCorrV"
    nudRxPhaseSetCorrV.Size = New System.Drawing.Size(60, 20)
    nudRxPhaseSetCorrV.TabIndex = 112
    nudRxPhaseSetCorrV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxVgaPsCorrH
    '
    nudRxVgaPsCorrH.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxVgaPsCorrH.Location = New System.Drawing.Point(165, 29)
    nudRxVgaPsCorrH.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
    nudRxVgaPsCorrH.Name = "nudRxVgaPsCorrH"
    nudRxVgaPsCorrH.Size = New System.Drawing.Size(60, 20)
    nudRxVgaPsCorrH.TabIndex = 123
    nudRxVgaPsCorrH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TabPage4
    '
    TabPage4.Controls.Add(TableLayoutPanel24)
    TabPage4.Location = New System.Drawing.Point(4, 22)
    TabPage4.Name = "TabPage4"
    TabPage4.Size = New System.Drawing.Size(184, 48)
    TabPage4.TabIndex = 4
    TabPage4.Text = "RX Bias"
    TabPage4.UseVisualStyleBackColor = True
    '
    'TableLayoutPanel24
    '
    TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
    TableLayoutPanel24.ColumnCount = 4
    TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 136.0!))
    TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
    TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
    TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
    TableLayoutPanel24.Controls.Add(Label317, 0, 5)
    TableLayoutPanel24.Controls.Add(Label318, 0, 4)
    TableLayoutPanel24.Controls.Add(Label319, 0, 3)
    TableLayoutPanel24.Controls.Add(Label322, 0, 2)
    TableLayoutPanel24.Controls.Add(cbSyncRxHRxChannelBias, 2, 1)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasH1, 2, 2)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasH2, 2, 3)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasH3, 2, 4)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasH4, 2, 5)
    TableLayoutPanel24.Controls.Add(cbSyncRxVRxChannelBias, 1, 1)
    TableLayoutPanel24.Controls.Add(Label320, 0, 0)
    TableLayoutPanel24.Controls.Add(Label8, 1, 0)
    TableLayoutPanel24.Controls.Add(Label88, 2, 0)
    TableLayoutPanel24.Controls.Add(Label144, 3, 0)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasV1, 1, 2)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasV2, 1, 3)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasV3, 1, 4)
    TableLayoutPanel24.Controls.Add(nudRxChannelBiasV4, 1, 5)
    TableLayoutPanel24.Controls.Add(Label277, 3, 2)
    TableLayoutPanel24.Controls.Add(Label316, 3, 3)
    TableLayoutPanel24.Controls.Add(Label321, 3, 4)
    TableLayoutPanel24.Controls.Add(Label504, 3, 5)
    TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
    TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
    TableLayoutPanel24.Margin = New System.Windows.Forms.Padding(0)
    TableLayoutPanel24.Name = "TableLayoutPanel24"
    TableLayoutPanel24.RowCount = 6
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    TableLayoutPanel24.Size = New System.Drawing.Size(184, 48)
    TableLayoutPanel24.TabIndex = 6
    '
    'Label317
    '
    Label317.AutoSize = True
    Label317.Dock = System.Windows.Forms.DockStyle.Fill
    Label317.Location = New System.Drawing.Point(6, 52)
    Label317.Name = "Label317"
    Label317.Size = New System.Drawing.Size(130, 1)
    Label317.TabIndex = 15
    Label317.Text = "Channel Bias CH4"
    Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label318
    '
    Label318.AutoSize = True
    Label318.Dock = System.Windows.Forms.DockStyle.Fill
    Label318.Location = New System.Drawing.Point(6, 56)
    Label318.Name = "Label318"
    Label318.Size = New System.Drawing.Size(130, 1)
    Label318.TabIndex = 12
    Label318.Text = "Channel Bias CH3"
    Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label319
    '
    Label319.AutoSize = True
    Label319.Dock = System.Windows.Forms.DockStyle.Fill
    Label319.Location = New System.Drawing.Point(6, 60)
    Label319.Name = "Label319"
    Label319.Size = New System.Drawing.Size(130, 1)
    Label319.TabIndex = 9
    Label319.Text = "Channel Bias CH2"
    Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label322
    '
    Label322.AutoSize = True
    Label322.Dock = System.Windows.Forms.DockStyle.Fill
    Label322.Location = New System.Drawing.Point(6, 64)
    Label322.Name = "Label322"
    Label322.Size = New System.Drawing.Size(130, 1)
    Label322.TabIndex = 4
    Label322.Text = "Channel Bias CH1"
    Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cbSyncRxHRxChannelBias
    '
    cbSyncRxHRxChannelBias.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxHRxChannelBias.AutoSize = True
    cbSyncRxHRxChannelBias.Location = New System.Drawing.Point(157, 37)
    cbSyncRxHRxChannelBias.Name = "cbSyncRxHRxChannelBias"
    cbSyncRxHRxChannelBias.Size = New System.Drawing.Size(3, 17)
    cbSyncRxHRxChannelBias.TabIndex = 59
    cbSyncRxHRxChannelBias.Text = "Sync Ch Bias Horizontal"
    cbSyncRxHRxChannelBias.UseVisualStyleBackColor = True
    '
    'nudRxChannelBiasH1
    '
    nudRxChannelBiasH1.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasH1.Location = New System.Drawing.Point(157, 67)
    nudRxChannelBiasH1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasH1.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasH1.Name = "nudRxChannelBiasH1"
    nudRxChannelBiasH1.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasH1.TabIndex = 76
    nudRxChannelBiasH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxChannelBiasH2
    '
    nudRxChannelBiasH2.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasH2.Location = New System.Drawing.Point(157, 63)
    nudRxChannelBiasH2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasH2.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasH2.Name = "nudRxChannelBiasH2"
    nudRxChannelBiasH2.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasH2.TabIndex = 77
    nudRxChannelBiasH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxChannelBiasH3
    '
    nudRxChannelBiasH3.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasH3.Location = New System.Drawing.Point(157, 59)
    nudRxChannelBiasH3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasH3.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasH3.Name = "nudRxChannelBiasH3"
    nudRxChannelBiasH3.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasH3.TabIndex = 78
    nudRxChannelBiasH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxChannelBiasH4
    '
    nudRxChannelBiasH4.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasH4.Location = New System.Drawing.Point(157, 55)
    nudRxChannelBiasH4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasH4.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasH4.Name = "nudRxChannelBiasH4"
    nudRxChannelBiasH4.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasH4.TabIndex = 79
    nudRxChannelBiasH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'cbSyncRxVRxChannelBias
    '
    cbSyncRxVRxChannelBias.Anchor = System.Windows.Forms.AnchorStyles.None
    cbSyncRxVRxChannelBias.AutoSize = True
    cbSyncRxVRxChannelBias.Location = New System.Drawing.Point(145, 37)
    cbSyncRxVRxChannelBias.Name = "cbSyncRxVRxChannelBias"
    cbSyncRxVRxChannelBias.Size = New System.Drawing.Size(3, 17)
    cbSyncRxVRxChannelBias.TabIndex = 75
    cbSyncRxVRxChannelBias.Text = "Sync Ch Bias Vertical"
    cbSyncRxVRxChannelBias.UseVisualStyleBackColor = True
    '
    'Label320
    '
    Label320.Anchor = System.Windows.Forms.AnchorStyles.None
    Label320.AutoSize = True
    Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label320.Location = New System.Drawing.Point(44, 9)
    Label320.Name = "Label320"
    Label320.Size = New System.Drawing.Size(53, 13)
    Label320.TabIndex = 6
    Label320.Text = "Channel"
    Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label8
    '
    Label8.Anchor = System.Windows.Forms.AnchorStyles.None
    Label8.AutoSize = True
    Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label8.Location = New System.Drawing.Point(145, 3)
    Label8.Name = "Label8"
    Label8.Size = New System.Drawing.Size(3, 25)
    Label8.TabIndex = 84
    Label8.Text = "Vertical"
    Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label88
    '
    Label88.Anchor = System.Windows.Forms.AnchorStyles.None
    Label88.AutoSize = True
    Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label88.Location = New System.Drawing.Point(157, 3)
    Label88.Name = "Label88"
    Label88.Size = New System.Drawing.Size(3, 25)
    Label88.TabIndex = 85
    Label88.Text = "Horizontal"
    Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label144
    '
    Label144.Anchor = System.Windows.Forms.AnchorStyles.Left
    Label144.AutoSize = True
    Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label144.Location = New System.Drawing.Point(169, 3)
    Label144.Name = "Label144"
    Label144.Size = New System.Drawing.Size(9, 25)
    Label144.TabIndex = 97
    Label144.Text = "Description"
    Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'nudRxChannelBiasV1
    '
    nudRxChannelBiasV1.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasV1.Location = New System.Drawing.Point(145, 67)
    nudRxChannelBiasV1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasV1.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasV1.Name = "nudRxChannelBiasV1"
    nudRxChannelBiasV1.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasV1.TabIndex = 80
    nudRxChannelBiasV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxChannelBiasV2
    '
    nudRxChannelBiasV2.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasV2.Location = New System.Drawing.Point(145, 63)
    nudRxChannelBiasV2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasV2.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasV2.Name = "nudRxChannelBiasV2"
    nudRxChannelBiasV2.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasV2.TabIndex = 81
    nudRxChannelBiasV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxChannelBiasV3
    '
    nudRxChannelBiasV3.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasV3.Location = New System.Drawing.Point(145, 59)
    nudRxChannelBiasV3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasV3.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasV3.Name = "nudRxChannelBiasV3"
    nudRxChannelBiasV3.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasV3.TabIndex = 82
    nudRxChannelBiasV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'nudRxChannelBiasV4
    '
    nudRxChannelBiasV4.Anchor = System.Windows.Forms.AnchorStyles.None
    nudRxChannelBiasV4.Location = New System.Drawing.Point(145, 55)
    nudRxChannelBiasV4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
    nudRxChannelBiasV4.MinimumSize = New System.Drawing.Size(60, 0)
    nudRxChannelBiasV4.Name = "nudRxChannelBiasV4"
    nudRxChannelBiasV4.Size = New System.Drawing.Size(60, 20)
    nudRxChannelBiasV4.TabIndex = 83
    nudRxChannelBiasV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label277
    '
    Label277.Anchor = System.Windows.Forms.AnchorStyles.Left
    Label277.AutoSize = True
    Label277.Location = New System.Drawing.Point(169, 64)
    Label277.Name = "Label277"
    Label277.Size = New System.Drawing.Size(9, 1)
    Label277.TabIndex = 98
    Label277.Text = "Ch 1 RX Channel Bias"
    '
    'Label316
    '
    Label316.Anchor = System.Windows.Forms.AnchorStyles.Left
    Label316.AutoSize = True
    Label316.Location = New System.Drawing.Point(169, 60)
    Label316.Name = "Label316"
    Label316.Size = New System.Drawing.Size(9, 1)
    Label316.TabIndex = 99
    Label316.Text = "Ch 2 RX Channel Bias"
    '
    'Label321
    '
    Label321.Anchor = System.Windows.Forms.AnchorStyles.Left
    Label321.AutoSize = True
    Label321.Location = New System.Drawing.Point(169, 56)
    Label321.Name = "Label321"
    Label321.Size = New System.Drawing.Size(9, 1)
    Label321.TabIndex = 100
    Label321.Text = "Ch 3 RX Channel Bias"
    '
    'Label504
    '
    Label504.Anchor = System.Windows.Forms.AnchorStyles.Left
    Label504.AutoSize = True
    Label504.Location = New System.Drawing.Point(169, 52)
    Label504.Name = "Label504"
    Label504.Size = New System.Drawing.Size(9, 1)
    Label504.TabIndex = 101
    Label504.Text = "Ch 4 RX Channel Bias"
    '
    'TabPage13
    '
    TabPage13.Controls.Add(chkRxLna1PtatSelectV)
    TabPage13.Location = New System.Drawing.Point(4, 22)
    TabPage13.Name = "TabPage13"
    TabPage13.Size = New System.Drawing.Size(184, 48)
    TabPage13.TabIndex = 2
    TabPage13.Text = "RX LNA"
    TabPage13.UseVisualStyleBackColor = True
    '
    'chkRxLna1PtatSelectV
    '
    chkRxLna1PtatSelectV.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
    chkRxLna1PtatSelectV.ColumnCount = 4
    chkRxLna1PtatSelectV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
    chkRxLna1PtatSelectV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    chkRxLna1PtatSelectV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
    chkRxLna1PtatSelectV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    chkRxLna1PtatSelectV.Controls.Add(chkLblLnaSwGPIO, 1, 1)
    chkRxLna1PtatSelectV.Controls.Add(Label6, 3, 8)
    chkRxLna1PtatSelectV.Controls.Add(Label152, 3, 3)
    chkRxLna1PtatSelectV.Controls.Add(Label250, 0, 3)
    chkRxLna1PtatSelectV.Controls.Add(Label251, 0, 2)
    chkRxLna1PtatSelectV.Controls.Add(Label252, 1, 2)
    chkRxLna1PtatSelectV.Controls.Add(Label253, 3, 2)
    chkRxLna1PtatSelectV.Controls.Add(Label254, 0, 4)
    chkRxLna1PtatSelectV.Controls.Add(Label255, 3, 4)
    chkRxLna1PtatSelectV.Controls.Add(chkLblRxLinModeExtPinEnV, 1, 3)
    chkRxLna1PtatSelectV.Controls.Add(Label256, 0, 5)
    chkRxLna1PtatSelectV.Controls.Add(Label257, 3, 5)
    chkRxLna1PtatSelectV.Controls.Add(Label258, 0, 6)
    chkRxLna1PtatSelectV.Controls.Add(Label259, 3, 6)
    chkRxLna1PtatSelectV.Controls.Add(Label260, 0, 7)
    chkRxLna1PtatSelectV.Controls.Add(Label261, 3, 7)
    chkRxLna1PtatSelectV.Controls.Add(Label262, 0, 8)
    chkRxLna1PtatSelectV.Controls.Add(chkRxLna2PtatSelectV, 1, 8)
    chkRxLna1PtatSelectV.Controls.Add(nudRxLna2BiasV, 1, 7)
    chkRxLna1PtatSelectV.Controls.Add(chkLblRxLna1PtatSelectV, 1, 6)
    chkRxLna1PtatSelectV.Controls.Add(nudRxLna1BiasV, 1, 5)
    chkRxLna1PtatSelectV.Controls.Add(cmbRxLinModeV, 1, 4)
    chkRxLna1PtatSelectV.Controls.Add(chkLblRxLinModeExtPinEnH, 2, 3)
    chkRxLna1PtatSelectV.Controls.Add(cmbRxLinModeH, 2, 4)
    chkRxLna1PtatSelectV.Controls.Add(nudRxLna1BiasH, 2, 5)
    chkRxLna1PtatSelectV.Controls.Add(chkLblRxLna1PtatSelectH, 2, 6)
    chkRxLna1PtatSelectV.Controls.Add(nudRxLna2BiasH, 2, 7)
    chkRxLna1PtatSelectV.Controls.Add(chkRxLna2PtatSelectH, 2, 8)
    chkRxLna1PtatSelectV.Controls.Add(Label14, 2, 2)
    chkRxLna1PtatSelectV.Controls.Add(Label456, 0, 1)
    chkRxLna1PtatSelectV.Controls.Add(Label457, 3, 1)
    chkRxLna1PtatSelectV.Controls.Add(Panel8, 1, 0)
    chkRxLna1PtatSelectV.Controls.Add(Label459, 0, 0)
    chkRxLna1PtatSelectV.Controls.Add(Label461, 3, 0)
    chkRxLna1PtatSelectV.Dock = System.Windows.Forms.DockStyle.Fill
    chkRxLna1PtatSelectV.Location = New System.Drawing.Point(0, 0)
    chkRxLna1PtatSelectV.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
    chkRxLna1PtatSelectV.Name = "chkRxLna1PtatSelectV"
    chkRxLna1PtatSelectV.RowCount = 9
    chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
    chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
    chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
    End Sub

End Class
