Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()

        '
        'Label25
        '
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(1, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Coefficient"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(170, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(1, 13)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Constant"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(95, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 26)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Individual Measurement"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(14, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 13)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Channel"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSensorAdcMeasPdetH1
        '
        Me.btnSensorAdcMeasPdetH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetH1.Location = New System.Drawing.Point(96, 40)
        Me.btnSensorAdcMeasPdetH1.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetH1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH1.Name = "btnSensorAdcMeasPdetH1"
        Me.btnSensorAdcMeasPdetH1.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH1.TabIndex = 20
        Me.btnSensorAdcMeasPdetH1.Text = "Measure H1"
        Me.btnSensorAdcMeasPdetH1.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetH2
        '
        Me.btnSensorAdcMeasPdetH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetH2.Location = New System.Drawing.Point(96, 39)
        Me.btnSensorAdcMeasPdetH2.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetH2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH2.Name = "btnSensorAdcMeasPdetH2"
        Me.btnSensorAdcMeasPdetH2.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH2.TabIndex = 21
        Me.btnSensorAdcMeasPdetH2.Text = "Measure H2"
        Me.btnSensorAdcMeasPdetH2.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetH3
        '
        Me.btnSensorAdcMeasPdetH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetH3.Location = New System.Drawing.Point(96, 38)
        Me.btnSensorAdcMeasPdetH3.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetH3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH3.Name = "btnSensorAdcMeasPdetH3"
        Me.btnSensorAdcMeasPdetH3.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH3.TabIndex = 22
        Me.btnSensorAdcMeasPdetH3.Text = "Measure H3"
        Me.btnSensorAdcMeasPdetH3.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetH4
        '
        Me.btnSensorAdcMeasPdetH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetH4.Location = New System.Drawing.Point(96, 37)
        Me.btnSensorAdcMeasPdetH4.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetH4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH4.Name = "btnSensorAdcMeasPdetH4"
        Me.btnSensorAdcMeasPdetH4.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetH4.TabIndex = 23
        Me.btnSensorAdcMeasPdetH4.Text = "Measure H4"
        Me.btnSensorAdcMeasPdetH4.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetV1
        '
        Me.btnSensorAdcMeasPdetV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetV1.Location = New System.Drawing.Point(96, 35)
        Me.btnSensorAdcMeasPdetV1.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetV1.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV1.Name = "btnSensorAdcMeasPdetV1"
        Me.btnSensorAdcMeasPdetV1.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV1.TabIndex = 24
        Me.btnSensorAdcMeasPdetV1.Text = "Measure V1"
        Me.btnSensorAdcMeasPdetV1.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetV2
        '
        Me.btnSensorAdcMeasPdetV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetV2.Location = New System.Drawing.Point(96, 34)
        Me.btnSensorAdcMeasPdetV2.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetV2.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV2.Name = "btnSensorAdcMeasPdetV2"
        Me.btnSensorAdcMeasPdetV2.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV2.TabIndex = 25
        Me.btnSensorAdcMeasPdetV2.Text = "Measure V2"
        Me.btnSensorAdcMeasPdetV2.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetV3
        '
        Me.btnSensorAdcMeasPdetV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetV3.Location = New System.Drawing.Point(96, 33)
        Me.btnSensorAdcMeasPdetV3.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetV3.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV3.Name = "btnSensorAdcMeasPdetV3"
        Me.btnSensorAdcMeasPdetV3.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV3.TabIndex = 26
        Me.btnSensorAdcMeasPdetV3.Text = "Measure V3"
        Me.btnSensorAdcMeasPdetV3.UseVisualStyleBackColor = True
        '
        'btnSensorAdcMeasPdetV4
        '
        Me.btnSensorAdcMeasPdetV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorAdcMeasPdetV4.Location = New System.Drawing.Point(96, 32)
        Me.btnSensorAdcMeasPdetV4.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorAdcMeasPdetV4.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV4.Name = "btnSensorAdcMeasPdetV4"
        Me.btnSensorAdcMeasPdetV4.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorAdcMeasPdetV4.TabIndex = 27
        Me.btnSensorAdcMeasPdetV4.Text = "Measure V4"
        Me.btnSensorAdcMeasPdetV4.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(24, 34)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(33, 1)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "TxH2"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(24, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 1)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "TxH4"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(24, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 1)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "TxH3"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(24, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 1)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "TxV1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(24, 29)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 1)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "TxV2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(24, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(32, 1)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "TxV3"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(24, 27)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 1)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "TxV4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorSlopePDetH1
        '
        Me.txtSensorSlopePDetH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetH1.Location = New System.Drawing.Point(175, 43)
        Me.txtSensorSlopePDetH1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH1.Name = "txtSensorSlopePDetH1"
        Me.txtSensorSlopePDetH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH1.TabIndex = 36
        Me.txtSensorSlopePDetH1.Text = "20.12"
        Me.txtSensorSlopePDetH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetH2
        '
        Me.txtSensorSlopePDetH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetH2.Location = New System.Drawing.Point(175, 42)
        Me.txtSensorSlopePDetH2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH2.Name = "txtSensorSlopePDetH2"
        Me.txtSensorSlopePDetH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH2.TabIndex = 37
        Me.txtSensorSlopePDetH2.Text = "20.12"
        Me.txtSensorSlopePDetH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetH3
        '
        Me.txtSensorSlopePDetH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetH3.Location = New System.Drawing.Point(175, 41)
        Me.txtSensorSlopePDetH3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH3.Name = "txtSensorSlopePDetH3"
        Me.txtSensorSlopePDetH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH3.TabIndex = 38
        Me.txtSensorSlopePDetH3.Text = "20.12"
        Me.txtSensorSlopePDetH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetH4
        '
        Me.txtSensorSlopePDetH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetH4.Location = New System.Drawing.Point(175, 40)
        Me.txtSensorSlopePDetH4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH4.Name = "txtSensorSlopePDetH4"
        Me.txtSensorSlopePDetH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetH4.TabIndex = 39
        Me.txtSensorSlopePDetH4.Text = "20.12"
        Me.txtSensorSlopePDetH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetV1
        '
        Me.txtSensorSlopePDetV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetV1.Location = New System.Drawing.Point(175, 38)
        Me.txtSensorSlopePDetV1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV1.Name = "txtSensorSlopePDetV1"
        Me.txtSensorSlopePDetV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV1.TabIndex = 40
        Me.txtSensorSlopePDetV1.Text = "20.12"
        Me.txtSensorSlopePDetV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetV2
        '
        Me.txtSensorSlopePDetV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetV2.Location = New System.Drawing.Point(175, 37)
        Me.txtSensorSlopePDetV2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV2.Name = "txtSensorSlopePDetV2"
        Me.txtSensorSlopePDetV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV2.TabIndex = 41
        Me.txtSensorSlopePDetV2.Text = "20.12"
        Me.txtSensorSlopePDetV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetV3
        '
        Me.txtSensorSlopePDetV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetV3.Location = New System.Drawing.Point(175, 36)
        Me.txtSensorSlopePDetV3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV3.Name = "txtSensorSlopePDetV3"
        Me.txtSensorSlopePDetV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV3.TabIndex = 42
        Me.txtSensorSlopePDetV3.Text = "20.12"
        Me.txtSensorSlopePDetV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopePDetV4
        '
        Me.txtSensorSlopePDetV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopePDetV4.Location = New System.Drawing.Point(175, 35)
        Me.txtSensorSlopePDetV4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopePDetV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV4.Name = "txtSensorSlopePDetV4"
        Me.txtSensorSlopePDetV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopePDetV4.TabIndex = 43
        Me.txtSensorSlopePDetV4.Text = "20.12"
        Me.txtSensorSlopePDetV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetH2
        '
        Me.txtSensorOffsetPDetH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetH2.Location = New System.Drawing.Point(148, 42)
        Me.txtSensorOffsetPDetH2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH2.Name = "txtSensorOffsetPDetH2"
        Me.txtSensorOffsetPDetH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH2.TabIndex = 44
        Me.txtSensorOffsetPDetH2.Text = "1.005"
        Me.txtSensorOffsetPDetH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetH1
        '
        Me.txtSensorOffsetPDetH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetH1.Location = New System.Drawing.Point(148, 43)
        Me.txtSensorOffsetPDetH1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH1.Name = "txtSensorOffsetPDetH1"
        Me.txtSensorOffsetPDetH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH1.TabIndex = 45
        Me.txtSensorOffsetPDetH1.Text = "1.005"
        Me.txtSensorOffsetPDetH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetH3
        '
        Me.txtSensorOffsetPDetH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetH3.Location = New System.Drawing.Point(148, 41)
        Me.txtSensorOffsetPDetH3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH3.Name = "txtSensorOffsetPDetH3"
        Me.txtSensorOffsetPDetH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH3.TabIndex = 46
        Me.txtSensorOffsetPDetH3.Text = "1.005"
        Me.txtSensorOffsetPDetH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetH4
        '
        Me.txtSensorOffsetPDetH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetH4.Location = New System.Drawing.Point(148, 40)
        Me.txtSensorOffsetPDetH4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH4.Name = "txtSensorOffsetPDetH4"
        Me.txtSensorOffsetPDetH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetH4.TabIndex = 47
        Me.txtSensorOffsetPDetH4.Text = "1.005"
        Me.txtSensorOffsetPDetH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetV1
        '
        Me.txtSensorOffsetPDetV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetV1.Location = New System.Drawing.Point(148, 38)
        Me.txtSensorOffsetPDetV1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV1.Name = "txtSensorOffsetPDetV1"
        Me.txtSensorOffsetPDetV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV1.TabIndex = 48
        Me.txtSensorOffsetPDetV1.Text = "1.005"
        Me.txtSensorOffsetPDetV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetV2
        '
        Me.txtSensorOffsetPDetV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetV2.Location = New System.Drawing.Point(148, 37)
        Me.txtSensorOffsetPDetV2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV2.Name = "txtSensorOffsetPDetV2"
        Me.txtSensorOffsetPDetV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV2.TabIndex = 49
        Me.txtSensorOffsetPDetV2.Text = "1.005"
        Me.txtSensorOffsetPDetV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetV3
        '
        Me.txtSensorOffsetPDetV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetV3.Location = New System.Drawing.Point(148, 36)
        Me.txtSensorOffsetPDetV3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV3.Name = "txtSensorOffsetPDetV3"
        Me.txtSensorOffsetPDetV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV3.TabIndex = 50
        Me.txtSensorOffsetPDetV3.Text = "1.005"
        Me.txtSensorOffsetPDetV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetPDetV4
        '
        Me.txtSensorOffsetPDetV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetPDetV4.Location = New System.Drawing.Point(148, 35)
        Me.txtSensorOffsetPDetV4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetPDetV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV4.Name = "txtSensorOffsetPDetV4"
        Me.txtSensorOffsetPDetV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetPDetV4.TabIndex = 52
        Me.txtSensorOffsetPDetV4.Text = "1.005"
        Me.txtSensorOffsetPDetV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetH3
        '
        Me.txtSensorCalValPDetH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetH3.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetH3.Location = New System.Drawing.Point(121, 41)
        Me.txtSensorCalValPDetH3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH3.Name = "txtSensorCalValPDetH3"
        Me.txtSensorCalValPDetH3.ReadOnly = True
        Me.txtSensorCalValPDetH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH3.TabIndex = 53
        Me.txtSensorCalValPDetH3.Text = "-inf"
        Me.txtSensorCalValPDetH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetH2
        '
        Me.txtSensorCalValPDetH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetH2.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetH2.Location = New System.Drawing.Point(121, 42)
        Me.txtSensorCalValPDetH2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH2.Name = "txtSensorCalValPDetH2"
        Me.txtSensorCalValPDetH2.ReadOnly = True
        Me.txtSensorCalValPDetH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH2.TabIndex = 54
        Me.txtSensorCalValPDetH2.Text = "-inf"
        Me.txtSensorCalValPDetH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetH4
        '
        Me.txtSensorCalValPDetH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetH4.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetH4.Location = New System.Drawing.Point(121, 40)
        Me.txtSensorCalValPDetH4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH4.Name = "txtSensorCalValPDetH4"
        Me.txtSensorCalValPDetH4.ReadOnly = True
        Me.txtSensorCalValPDetH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH4.TabIndex = 55
        Me.txtSensorCalValPDetH4.Text = "-inf"
        Me.txtSensorCalValPDetH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetV1
        '
        Me.txtSensorCalValPDetV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetV1.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetV1.Location = New System.Drawing.Point(121, 38)
        Me.txtSensorCalValPDetV1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV1.Name = "txtSensorCalValPDetV1"
        Me.txtSensorCalValPDetV1.ReadOnly = True
        Me.txtSensorCalValPDetV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV1.TabIndex = 56
        Me.txtSensorCalValPDetV1.Text = "-inf"
        Me.txtSensorCalValPDetV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetV2
        '
        Me.txtSensorCalValPDetV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetV2.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetV2.Location = New System.Drawing.Point(121, 37)
        Me.txtSensorCalValPDetV2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV2.Name = "txtSensorCalValPDetV2"
        Me.txtSensorCalValPDetV2.ReadOnly = True
        Me.txtSensorCalValPDetV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV2.TabIndex = 57
        Me.txtSensorCalValPDetV2.Text = "-inf"
        Me.txtSensorCalValPDetV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetV3
        '
        Me.txtSensorCalValPDetV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetV3.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetV3.Location = New System.Drawing.Point(121, 36)
        Me.txtSensorCalValPDetV3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV3.Name = "txtSensorCalValPDetV3"
        Me.txtSensorCalValPDetV3.ReadOnly = True
        Me.txtSensorCalValPDetV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV3.TabIndex = 58
        Me.txtSensorCalValPDetV3.Text = "-inf"
        Me.txtSensorCalValPDetV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorCalValPDetV4
        '
        Me.txtSensorCalValPDetV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetV4.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetV4.Location = New System.Drawing.Point(121, 35)
        Me.txtSensorCalValPDetV4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorCalValPDetV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV4.Name = "txtSensorCalValPDetV4"
        Me.txtSensorCalValPDetV4.ReadOnly = True
        Me.txtSensorCalValPDetV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetV4.TabIndex = 59
        Me.txtSensorCalValPDetV4.Text = "-inf"
        Me.txtSensorCalValPDetV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(197, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(1, 13)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "ADC Output"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorDigValPDetH1
        '
        Me.txtSensorDigValPDetH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetH1.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetH1.Location = New System.Drawing.Point(202, 43)
        Me.txtSensorDigValPDetH1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH1.Name = "txtSensorDigValPDetH1"
        Me.txtSensorDigValPDetH1.ReadOnly = True
        Me.txtSensorDigValPDetH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH1.TabIndex = 62
        Me.txtSensorDigValPDetH1.Text = "0"
        Me.txtSensorDigValPDetH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetH2
        '
        Me.txtSensorDigValPDetH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetH2.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetH2.Location = New System.Drawing.Point(202, 42)
        Me.txtSensorDigValPDetH2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH2.Name = "txtSensorDigValPDetH2"
        Me.txtSensorDigValPDetH2.ReadOnly = True
        Me.txtSensorDigValPDetH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH2.TabIndex = 63
        Me.txtSensorDigValPDetH2.Text = "0"
        Me.txtSensorDigValPDetH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetH3
        '
        Me.txtSensorDigValPDetH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetH3.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetH3.Location = New System.Drawing.Point(202, 41)
        Me.txtSensorDigValPDetH3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH3.Name = "txtSensorDigValPDetH3"
        Me.txtSensorDigValPDetH3.ReadOnly = True
        Me.txtSensorDigValPDetH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH3.TabIndex = 64
        Me.txtSensorDigValPDetH3.Text = "0"
        Me.txtSensorDigValPDetH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetH4
        '
        Me.txtSensorDigValPDetH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetH4.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetH4.Location = New System.Drawing.Point(202, 40)
        Me.txtSensorDigValPDetH4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH4.Name = "txtSensorDigValPDetH4"
        Me.txtSensorDigValPDetH4.ReadOnly = True
        Me.txtSensorDigValPDetH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetH4.TabIndex = 65
        Me.txtSensorDigValPDetH4.Text = "0"
        Me.txtSensorDigValPDetH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetV1
        '
        Me.txtSensorDigValPDetV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetV1.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetV1.Location = New System.Drawing.Point(202, 38)
        Me.txtSensorDigValPDetV1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV1.Name = "txtSensorDigValPDetV1"
        Me.txtSensorDigValPDetV1.ReadOnly = True
        Me.txtSensorDigValPDetV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV1.TabIndex = 66
        Me.txtSensorDigValPDetV1.Text = "0"
        Me.txtSensorDigValPDetV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetV2
        '
        Me.txtSensorDigValPDetV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetV2.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetV2.Location = New System.Drawing.Point(202, 37)
        Me.txtSensorDigValPDetV2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV2.Name = "txtSensorDigValPDetV2"
        Me.txtSensorDigValPDetV2.ReadOnly = True
        Me.txtSensorDigValPDetV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV2.TabIndex = 67
        Me.txtSensorDigValPDetV2.Text = "0"
        Me.txtSensorDigValPDetV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetV3
        '
        Me.txtSensorDigValPDetV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetV3.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetV3.Location = New System.Drawing.Point(202, 36)
        Me.txtSensorDigValPDetV3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV3.Name = "txtSensorDigValPDetV3"
        Me.txtSensorDigValPDetV3.ReadOnly = True
        Me.txtSensorDigValPDetV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV3.TabIndex = 68
        Me.txtSensorDigValPDetV3.Text = "0"
        Me.txtSensorDigValPDetV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValPDetV4
        '
        Me.txtSensorDigValPDetV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValPDetV4.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValPDetV4.Location = New System.Drawing.Point(202, 35)
        Me.txtSensorDigValPDetV4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValPDetV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV4.Name = "txtSensorDigValPDetV4"
        Me.txtSensorDigValPDetV4.ReadOnly = True
        Me.txtSensorDigValPDetV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValPDetV4.TabIndex = 69
        Me.txtSensorDigValPDetV4.Text = "0"
        Me.txtSensorDigValPDetV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSensorMeasPdetGroupH
        '
        Me.btnSensorMeasPdetGroupH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasPdetGroupH.Location = New System.Drawing.Point(96, 41)
        Me.btnSensorMeasPdetGroupH.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorMeasPdetGroupH.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorMeasPdetGroupH.Name = "btnSensorMeasPdetGroupH"
        Me.btnSensorMeasPdetGroupH.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorMeasPdetGroupH.TabIndex = 71
        Me.btnSensorMeasPdetGroupH.Text = "Measure H"
        Me.btnSensorMeasPdetGroupH.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(116, 11)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(30, 13)
        Me.Label115.TabIndex = 72
        Me.Label115.Text = "Unit"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(117, 35)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(28, 1)
        Me.Label117.TabIndex = 74
        Me.Label117.Text = "dBm"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(117, 34)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(28, 1)
        Me.Label118.TabIndex = 75
        Me.Label118.Text = "dBm"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(117, 33)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(28, 1)
        Me.Label119.TabIndex = 76
        Me.Label119.Text = "dBm"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(117, 32)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(28, 1)
        Me.Label120.TabIndex = 77
        Me.Label120.Text = "dBm"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(117, 30)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(28, 1)
        Me.Label121.TabIndex = 78
        Me.Label121.Text = "dBm"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(117, 29)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(28, 1)
        Me.Label122.TabIndex = 79
        Me.Label122.Text = "dBm"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(117, 28)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(28, 1)
        Me.Label123.TabIndex = 80
        Me.Label123.Text = "dBm"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(117, 27)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(28, 1)
        Me.Label124.TabIndex = 81
        Me.Label124.Text = "dBm"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSensorMeasPdetGroupV
        '
        Me.btnSensorMeasPdetGroupV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasPdetGroupV.Location = New System.Drawing.Point(96, 36)
        Me.btnSensorMeasPdetGroupV.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorMeasPdetGroupV.MinimumSize = New System.Drawing.Size(80, 23)
        Me.btnSensorMeasPdetGroupV.Name = "btnSensorMeasPdetGroupV"
        Me.btnSensorMeasPdetGroupV.Size = New System.Drawing.Size(80, 23)
        Me.btnSensorMeasPdetGroupV.TabIndex = 92
        Me.btnSensorMeasPdetGroupV.Text = "Measure V"
        Me.btnSensorMeasPdetGroupV.UseVisualStyleBackColor = True
        '
        'txtSensorCalValPDetH1
        '
        Me.txtSensorCalValPDetH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorCalValPDetH1.BackColor = System.Drawing.Color.White
        Me.txtSensorCalValPDetH1.Location = New System.Drawing.Point(116, 38)
        Me.txtSensorCalValPDetH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH1.Name = "txtSensorCalValPDetH1"
        Me.txtSensorCalValPDetH1.ReadOnly = True
        Me.txtSensorCalValPDetH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorCalValPDetH1.TabIndex = 93
        Me.txtSensorCalValPDetH1.Text = "-inf"
        Me.txtSensorCalValPDetH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabPageSensorVdd
        '
        Me.tabPageSensorVdd.Controls.Add(Me.TableLayoutPanel43)
        Me.tabPageSensorVdd.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSensorVdd.Name = "tabPageSensorVdd"
        Me.tabPageSensorVdd.Size = New System.Drawing.Size(176, 22)
        Me.tabPageSensorVdd.TabIndex = 2
        Me.tabPageSensorVdd.Text = "Vdd"
        Me.tabPageSensorVdd.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel43.ColumnCount = 7
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.Label497, 5, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label498, 4, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label499, 3, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label500, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label501, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.btnSensorMeasVdd, 1, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.txtSensorSlopeVdd, 3, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.txtSensorOffsetVdd, 4, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.txtSensorValVdd, 5, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label509, 2, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.txtSensorDigValVdd, 2, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label510, 6, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label511, 6, 1)
        Me.TableLayoutPanel43.Controls.Add(Me.Label502, 0, 1)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 11
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(176, 22)
        Me.TableLayoutPanel43.TabIndex = 6
        '
        'Label497
        '
        Me.Label497.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label497.AutoSize = True
        Me.Label497.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label497.Location = New System.Drawing.Point(185, 11)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(1, 13)
        Me.Label497.TabIndex = 2
        Me.Label497.Text = "Calibrated"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label498
        '
        Me.Label498.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label498.AutoSize = True
        Me.Label498.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label498.Location = New System.Drawing.Point(189, 11)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(1, 13)
        Me.Label498.TabIndex = 3
        Me.Label498.Text = "Offset"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label499
        '
        Me.Label499.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label499.AutoSize = True
        Me.Label499.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label499.Location = New System.Drawing.Point(193, 11)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(1, 13)
        Me.Label499.TabIndex = 4
        Me.Label499.Text = "Slope"
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label500
        '
        Me.Label500.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label500.AutoSize = True
        Me.Label500.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label500.Location = New System.Drawing.Point(95, 5)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(82, 26)
        Me.Label500.TabIndex = 5
        Me.Label500.Text = "Individual Measurement"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label501
        '
        Me.Label501.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label501.Location = New System.Drawing.Point(14, 11)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(53, 13)
        Me.Label501.TabIndex = 14
        Me.Label501.Text = "Channel"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSensorMeasVdd
        '
        Me.btnSensorMeasVdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasVdd.Location = New System.Drawing.Point(86, 41)
        Me.btnSensorMeasVdd.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSensorMeasVdd.MinimumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasVdd.Name = "btnSensorMeasVdd"
        Me.btnSensorMeasVdd.Size = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasVdd.TabIndex = 20
        Me.btnSensorMeasVdd.Text = "Measure VDD"
        Me.btnSensorMeasVdd.UseVisualStyleBackColor = True
        '
        'txtSensorSlopeVdd
        '
        Me.txtSensorSlopeVdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeVdd.Location = New System.Drawing.Point(198, 44)
        Me.txtSensorSlopeVdd.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorSlopeVdd.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeVdd.Name = "txtSensorSlopeVdd"
        Me.txtSensorSlopeVdd.ReadOnly = True
        Me.txtSensorSlopeVdd.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeVdd.TabIndex = 36
        Me.txtSensorSlopeVdd.Text = "1.0"
        Me.txtSensorSlopeVdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetVdd
        '
        Me.txtSensorOffsetVdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetVdd.Location = New System.Drawing.Point(194, 44)
        Me.txtSensorOffsetVdd.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorOffsetVdd.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetVdd.Name = "txtSensorOffsetVdd"
        Me.txtSensorOffsetVdd.ReadOnly = True
        Me.txtSensorOffsetVdd.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetVdd.TabIndex = 45
        Me.txtSensorOffsetVdd.Text = "0.0"
        Me.txtSensorOffsetVdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValVdd
        '
        Me.txtSensorValVdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValVdd.Location = New System.Drawing.Point(190, 44)
        Me.txtSensorValVdd.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorValVdd.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValVdd.Name = "txtSensorValVdd"
        Me.txtSensorValVdd.ReadOnly = True
        Me.txtSensorValVdd.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValVdd.TabIndex = 51
        Me.txtSensorValVdd.Text = "0.0"
        Me.txtSensorValVdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label509
        '
        Me.Label509.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label509.AutoSize = True
        Me.Label509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.Location = New System.Drawing.Point(197, 11)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(1, 13)
        Me.Label509.TabIndex = 60
        Me.Label509.Text = "Uncalibrated"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorDigValVdd
        '
        Me.txtSensorDigValVdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValVdd.Location = New System.Drawing.Point(202, 44)
        Me.txtSensorDigValVdd.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.txtSensorDigValVdd.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValVdd.Name = "txtSensorDigValVdd"
        Me.txtSensorDigValVdd.ReadOnly = True
        Me.txtSensorDigValVdd.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValVdd.TabIndex = 62
        Me.txtSensorDigValVdd.Text = "0"
        Me.txtSensorDigValVdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label510
        '
        Me.Label510.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label510.AutoSize = True
        Me.Label510.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label510.Location = New System.Drawing.Point(181, 11)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(1, 13)
        Me.Label510.TabIndex = 72
        Me.Label510.Text = "Unit"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label511
        '
        Me.Label511.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label511.AutoSize = True
        Me.Label511.Location = New System.Drawing.Point(181, 36)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(1, 1)
        Me.Label511.TabIndex = 74
        Me.Label511.Text = "V"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label502
        '
        Me.Label502.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label502.AutoSize = True
        Me.Label502.Location = New System.Drawing.Point(25, 36)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(30, 1)
        Me.Label502.TabIndex = 28
        Me.Label502.Text = "VDD"
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel23)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(184, 48)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "PDET Configuration"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel23.ColumnCount = 4
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label11, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label12, 3, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label87, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label187, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.Label188, 0, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.Label189, 0, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.Label191, 3, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.Label192, 3, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.Label193, 3, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.chkLblTxPdetAmpEnV, 1, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.chkLblTxPdetAmpEnH, 2, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.nudTxPdetRangeV, 1, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.nudTxPdetRangeH, 2, 2)
        Me.TableLayoutPanel23.Controls.Add(Me.nudTxPdetATestV, 1, 3)
        Me.TableLayoutPanel23.Controls.Add(Me.nudTxPdetATestH, 2, 3)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 8
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel23.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(43, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Name"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(245, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Hortizontal"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(335, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(1, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Description"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(151, 11)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(50, 13)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Vertical"
        '
        'Label187
        '
        Me.Label187.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(23, 36)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(80, 1)
        Me.Label187.TabIndex = 5
        Me.Label187.Text = "PDET AMP EN"
        '
        'Label188
        '
        Me.Label188.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(24, 38)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(77, 1)
        Me.Label188.TabIndex = 6
        Me.Label188.Text = "PDET RANGE"
        '
        'Label189
        '
        Me.Label189.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(26, 40)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(74, 1)
        Me.Label189.TabIndex = 7
        Me.Label189.Text = "PDET ATEST"
        '
        'Label191
        '
        Me.Label191.Anchor = System.Windows.Forms.AnchorStyles.Left
    End Sub

End Class
