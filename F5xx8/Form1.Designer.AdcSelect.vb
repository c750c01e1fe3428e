Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseV1, 1, 2)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label387, 2, 16)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label385, 0, 16)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label382, 0, 15)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label379, 0, 14)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label376, 0, 13)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label375, 2, 12)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label373, 0, 12)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label372, 2, 11)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label370, 0, 11)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label369, 2, 10)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label367, 0, 10)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label366, 2, 9)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label364, 0, 9)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label363, 2, 8)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label361, 2, 7)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label359, 2, 6)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label357, 2, 5)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label349, 2, 1)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label89, 0, 0)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label90, 1, 0)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label91, 2, 0)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label341, 0, 1)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label342, 0, 2)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label343, 0, 3)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label344, 0, 4)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label345, 0, 5)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label346, 0, 6)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label347, 0, 7)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label348, 0, 8)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.chkAdcEnTsenseCore, 1, 1)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label351, 2, 15)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label384, 2, 2)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label353, 2, 14)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label355, 2, 13)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label381, 2, 4)
        Me.tlpChipCtrlAdcAdcSelect1.Controls.Add(Me.Label378, 2, 3)
        Me.tlpChipCtrlAdcAdcSelect1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpChipCtrlAdcAdcSelect1.Location = New System.Drawing.Point(3, 3)
        Me.tlpChipCtrlAdcAdcSelect1.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpChipCtrlAdcAdcSelect1.Name = "tlpChipCtrlAdcAdcSelect1"
        Me.tlpChipCtrlAdcAdcSelect1.RowCount = 17
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect1.Size = New System.Drawing.Size(178, 42)
        Me.tlpChipCtrlAdcAdcSelect1.TabIndex = 3
        '
        'chkAdcEnExt7
        '
        Me.chkAdcEnExt7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt7.AutoSize = True
        Me.chkAdcEnExt7.Location = New System.Drawing.Point(163, 51)
        Me.chkAdcEnExt7.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt7.Name = "chkAdcEnExt7"
        Me.chkAdcEnExt7.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt7.TabIndex = 65
        Me.chkAdcEnExt7.UseVisualStyleBackColor = True
        '
        'chkAdcEnExt6
        '
        Me.chkAdcEnExt6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt6.AutoSize = True
        Me.chkAdcEnExt6.Location = New System.Drawing.Point(163, 50)
        Me.chkAdcEnExt6.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt6.Name = "chkAdcEnExt6"
        Me.chkAdcEnExt6.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt6.TabIndex = 64
        Me.chkAdcEnExt6.UseVisualStyleBackColor = True
        '
        'chkAdcEnExt5
        '
        Me.chkAdcEnExt5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt5.AutoSize = True
        Me.chkAdcEnExt5.Location = New System.Drawing.Point(163, 49)
        Me.chkAdcEnExt5.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt5.Name = "chkAdcEnExt5"
        Me.chkAdcEnExt5.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt5.TabIndex = 63
        Me.chkAdcEnExt5.UseVisualStyleBackColor = True
        '
        'chkAdcEnExt4
        '
        Me.chkAdcEnExt4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt4.AutoSize = True
        Me.chkAdcEnExt4.Location = New System.Drawing.Point(163, 48)
        Me.chkAdcEnExt4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt4.Name = "chkAdcEnExt4"
        Me.chkAdcEnExt4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt4.TabIndex = 62
        Me.chkAdcEnExt4.UseVisualStyleBackColor = True
        '
        'chkAdcEnExt3
        '
        Me.chkAdcEnExt3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt3.AutoSize = True
        Me.chkAdcEnExt3.Location = New System.Drawing.Point(163, 47)
        Me.chkAdcEnExt3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt3.Name = "chkAdcEnExt3"
        Me.chkAdcEnExt3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt3.TabIndex = 61
        Me.chkAdcEnExt3.UseVisualStyleBackColor = True
        '
        'chkAdcEnExt2
        '
        Me.chkAdcEnExt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt2.AutoSize = True
        Me.chkAdcEnExt2.Location = New System.Drawing.Point(163, 46)
        Me.chkAdcEnExt2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt2.Name = "chkAdcEnExt2"
        Me.chkAdcEnExt2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt2.TabIndex = 60
        Me.chkAdcEnExt2.UseVisualStyleBackColor = True
        '
        'chkAdcEnExt1
        '
        Me.chkAdcEnExt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnExt1.AutoSize = True
        Me.chkAdcEnExt1.Location = New System.Drawing.Point(163, 45)
        Me.chkAdcEnExt1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnExt1.Name = "chkAdcEnExt1"
        Me.chkAdcEnExt1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnExt1.TabIndex = 59
        Me.chkAdcEnExt1.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseH4
        '
        Me.chkAdcEnTsenseH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseH4.AutoSize = True
        Me.chkAdcEnTsenseH4.Location = New System.Drawing.Point(163, 44)
        Me.chkAdcEnTsenseH4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseH4.Name = "chkAdcEnTsenseH4"
        Me.chkAdcEnTsenseH4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseH4.TabIndex = 58
        Me.chkAdcEnTsenseH4.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseH3
        '
        Me.chkAdcEnTsenseH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseH3.AutoSize = True
        Me.chkAdcEnTsenseH3.Location = New System.Drawing.Point(163, 43)
        Me.chkAdcEnTsenseH3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseH3.Name = "chkAdcEnTsenseH3"
        Me.chkAdcEnTsenseH3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseH3.TabIndex = 57
        Me.chkAdcEnTsenseH3.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseH2
        '
        Me.chkAdcEnTsenseH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseH2.AutoSize = True
        Me.chkAdcEnTsenseH2.Location = New System.Drawing.Point(163, 42)
        Me.chkAdcEnTsenseH2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseH2.Name = "chkAdcEnTsenseH2"
        Me.chkAdcEnTsenseH2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseH2.TabIndex = 56
        Me.chkAdcEnTsenseH2.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseH1
        '
        Me.chkAdcEnTsenseH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseH1.AutoSize = True
        Me.chkAdcEnTsenseH1.Location = New System.Drawing.Point(163, 41)
        Me.chkAdcEnTsenseH1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseH1.Name = "chkAdcEnTsenseH1"
        Me.chkAdcEnTsenseH1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseH1.TabIndex = 55
        Me.chkAdcEnTsenseH1.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseV4
        '
        Me.chkAdcEnTsenseV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseV4.AutoSize = True
        Me.chkAdcEnTsenseV4.Location = New System.Drawing.Point(163, 40)
        Me.chkAdcEnTsenseV4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseV4.Name = "chkAdcEnTsenseV4"
        Me.chkAdcEnTsenseV4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseV4.TabIndex = 54
        Me.chkAdcEnTsenseV4.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseV3
        '
        Me.chkAdcEnTsenseV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseV3.AutoSize = True
        Me.chkAdcEnTsenseV3.Location = New System.Drawing.Point(163, 39)
        Me.chkAdcEnTsenseV3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseV3.Name = "chkAdcEnTsenseV3"
        Me.chkAdcEnTsenseV3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseV3.TabIndex = 53
        Me.chkAdcEnTsenseV3.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseV2
        '
        Me.chkAdcEnTsenseV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseV2.AutoSize = True
        Me.chkAdcEnTsenseV2.Location = New System.Drawing.Point(163, 38)
        Me.chkAdcEnTsenseV2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseV2.Name = "chkAdcEnTsenseV2"
        Me.chkAdcEnTsenseV2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseV2.TabIndex = 52
        Me.chkAdcEnTsenseV2.UseVisualStyleBackColor = True
        '
        'chkAdcEnTsenseV1
        '
        Me.chkAdcEnTsenseV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseV1.AutoSize = True
        Me.chkAdcEnTsenseV1.Location = New System.Drawing.Point(163, 37)
        Me.chkAdcEnTsenseV1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseV1.Name = "chkAdcEnTsenseV1"
        Me.chkAdcEnTsenseV1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseV1.TabIndex = 51
        Me.chkAdcEnTsenseV1.UseVisualStyleBackColor = True
        '
        'Label387
        '
        Me.Label387.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(221, 51)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(1, 1)
        Me.Label387.TabIndex = 50
        Me.Label387.Text = "N/C"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label385
        '
        Me.Label385.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(46, 51)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(34, 1)
        Me.Label385.TabIndex = 48
        Me.Label385.Text = "EXT7"
        '
        'Label382
        '
        Me.Label382.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(46, 50)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(34, 1)
        Me.Label382.TabIndex = 45
        Me.Label382.Text = "EXT6"
        '
        'Label379
        '
        Me.Label379.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(46, 49)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(34, 1)
        Me.Label379.TabIndex = 42
        Me.Label379.Text = "EXT5"
        '
        'Label376
        '
        Me.Label376.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label376.AutoSize = True
        Me.Label376.Location = New System.Drawing.Point(46, 48)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(34, 1)
        Me.Label376.TabIndex = 39
        Me.Label376.Text = "EXT4"
        '
        'Label375
        '
        Me.Label375.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label375.AutoSize = True
        Me.Label375.Location = New System.Drawing.Point(221, 47)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(1, 1)
        Me.Label375.TabIndex = 38
        Me.Label375.Text = "VDD / 2"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label373
        '
        Me.Label373.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label373.AutoSize = True
        Me.Label373.Location = New System.Drawing.Point(46, 47)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(34, 1)
        Me.Label373.TabIndex = 36
        Me.Label373.Text = "EXT3"
        '
        'Label372
        '
        Me.Label372.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label372.AutoSize = True
        Me.Label372.Location = New System.Drawing.Point(221, 46)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(1, 1)
        Me.Label372.TabIndex = 35
        Me.Label372.Text = "IDC TEST set by ADC CTRL: 50uA sent to AOUT Pin"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label370
        '
        Me.Label370.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label370.AutoSize = True
        Me.Label370.Location = New System.Drawing.Point(46, 46)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(34, 1)
        Me.Label370.TabIndex = 33
        Me.Label370.Text = "EXT2"
        '
        'Label369
        '
        Me.Label369.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label369.AutoSize = True
        Me.Label369.Location = New System.Drawing.Point(221, 45)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(1, 1)
        Me.Label369.TabIndex = 32
        Me.Label369.Text = "IDC Test set by ADC CTRL 50uA through internal 10K. Expected 0.5V"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label367
        '
        Me.Label367.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(46, 45)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(34, 1)
        Me.Label367.TabIndex = 30
        Me.Label367.Text = "EXT1"
        '
        'Label366
        '
        Me.Label366.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label366.AutoSize = True
        Me.Label366.Location = New System.Drawing.Point(221, 44)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(1, 1)
        Me.Label366.TabIndex = 29
        Me.Label366.Text = "Temperature Sensor Horizontal Ch 4"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label364
        '
        Me.Label364.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(28, 44)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(70, 1)
        Me.Label364.TabIndex = 27
        Me.Label364.Text = "TSENSE_H4"
        '
        'Label363
        '
        Me.Label363.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(221, 43)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(1, 1)
        Me.Label363.TabIndex = 26
        Me.Label363.Text = "Temperature Sensor Horizontal Ch 3"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(221, 42)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(1, 1)
        Me.Label361.TabIndex = 24
        Me.Label361.Text = "Temperature Sensor Horizontal Ch 2"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(221, 41)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(1, 1)
        Me.Label359.TabIndex = 22
        Me.Label359.Text = "Temperature Sensor Horizontal Ch 1"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label357.AutoSize = True
        Me.Label357.Location = New System.Drawing.Point(221, 40)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(1, 1)
        Me.Label357.TabIndex = 20
        Me.Label357.Text = "Temperature Sensor Vertical Ch 4"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label349
        '
        Me.Label349.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label349.AutoSize = True
        Me.Label349.Location = New System.Drawing.Point(221, 36)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(1, 1)
        Me.Label349.TabIndex = 12
        Me.Label349.Text = "Temperaure Sense Core"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(43, 11)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(39, 13)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "Name"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(147, 11)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(47, 13)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "Control"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(221, 11)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(1, 13)
        Me.Label91.TabIndex = 2
        Me.Label91.Text = "Description"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label341
        '
        Me.Label341.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label341.AutoSize = True
        Me.Label341.Location = New System.Drawing.Point(20, 36)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(86, 1)
        Me.Label341.TabIndex = 3
        Me.Label341.Text = "TSENSE_CORE"
        '
        'Label342
        '
        Me.Label342.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label342.AutoSize = True
        Me.Label342.Location = New System.Drawing.Point(28, 37)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(69, 1)
        Me.Label342.TabIndex = 4
        Me.Label342.Text = "TSENSE_V1"
        '
        'Label343
        '
        Me.Label343.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label343.AutoSize = True
        Me.Label343.Location = New System.Drawing.Point(28, 38)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(69, 1)
        Me.Label343.TabIndex = 5
        Me.Label343.Text = "TSENSE_V2"
        '
        'Label344
        '
        Me.Label344.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label344.AutoSize = True
        Me.Label344.Location = New System.Drawing.Point(28, 39)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(69, 1)
        Me.Label344.TabIndex = 6
        Me.Label344.Text = "TSENSE_V3"
        '
        'Label345
        '
        Me.Label345.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label345.AutoSize = True
        Me.Label345.Location = New System.Drawing.Point(28, 40)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(69, 1)
        Me.Label345.TabIndex = 7
        Me.Label345.Text = "TSENSE_V4"
        '
        'Label346
        '
        Me.Label346.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label346.AutoSize = True
        Me.Label346.Location = New System.Drawing.Point(28, 41)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(70, 1)
        Me.Label346.TabIndex = 8
        Me.Label346.Text = "TSENSE_H1"
        '
        'Label347
        '
        Me.Label347.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(28, 42)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(70, 1)
        Me.Label347.TabIndex = 9
        Me.Label347.Text = "TSENSE_H2"
        '
        'Label348
        '
        Me.Label348.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label348.AutoSize = True
        Me.Label348.Location = New System.Drawing.Point(28, 43)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(70, 1)
        Me.Label348.TabIndex = 10
        Me.Label348.Text = "TSENSE_H3"
        '
        'chkAdcEnTsenseCore
        '
        Me.chkAdcEnTsenseCore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnTsenseCore.AutoSize = True
        Me.chkAdcEnTsenseCore.Location = New System.Drawing.Point(163, 36)
        Me.chkAdcEnTsenseCore.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnTsenseCore.Name = "chkAdcEnTsenseCore"
        Me.chkAdcEnTsenseCore.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnTsenseCore.TabIndex = 11
        Me.chkAdcEnTsenseCore.UseVisualStyleBackColor = True
        '
        'Label351
        '
        Me.Label351.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label351.AutoSize = True
        Me.Label351.Location = New System.Drawing.Point(221, 50)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(1, 1)
        Me.Label351.TabIndex = 14
        Me.Label351.Text = "VBG PTAT"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label384
        '
        Me.Label384.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(221, 37)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(1, 1)
        Me.Label384.TabIndex = 47
        Me.Label384.Text = "Temperature Sensor Vertical Ch 1"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label353
        '
        Me.Label353.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label353.AutoSize = True
        Me.Label353.Location = New System.Drawing.Point(221, 49)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(1, 1)
        Me.Label353.TabIndex = 16
        Me.Label353.Text = "VBG POR"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label355
        '
        Me.Label355.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(221, 48)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(1, 1)
        Me.Label355.TabIndex = 18
        Me.Label355.Text = "DVDD / 2"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label381
        '
        Me.Label381.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label381.AutoSize = True
        Me.Label381.Location = New System.Drawing.Point(221, 39)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(1, 1)
        Me.Label381.TabIndex = 44
        Me.Label381.Text = "Temperature Sensor Vertical Ch 3"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label378
        '
        Me.Label378.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label378.AutoSize = True
        Me.Label378.Location = New System.Drawing.Point(221, 38)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(1, 1)
        Me.Label378.TabIndex = 41
        Me.Label378.Text = "Temperature Sensor Vertical Ch 2"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.tlpChipCtrlAdcAdcSelect2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(184, 48)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "ADC Select 2"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'tlpChipCtrlAdcAdcSelect2
        '
        Me.tlpChipCtrlAdcAdcSelect2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpChipCtrlAdcAdcSelect2.ColumnCount = 3
        Me.tlpChipCtrlAdcAdcSelect2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpChipCtrlAdcAdcSelect2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.tlpChipCtrlAdcAdcSelect2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefH4, 1, 16)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefH3, 1, 15)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefH2, 1, 14)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefH1, 1, 13)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefV4, 1, 12)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefV3, 1, 11)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefV2, 1, 10)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetRefV1, 1, 9)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetH4, 1, 8)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetH3, 1, 7)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetH2, 1, 6)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetH1, 1, 5)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetV4, 1, 4)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetV3, 1, 3)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetV2, 1, 2)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label350, 2, 16)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label352, 0, 16)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label354, 0, 15)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label356, 0, 14)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label358, 0, 13)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label360, 2, 12)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label362, 0, 12)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label365, 2, 11)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label368, 0, 11)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label371, 2, 10)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label374, 0, 10)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label377, 2, 9)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label380, 0, 9)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label383, 2, 8)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label386, 2, 7)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label388, 2, 6)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label389, 2, 5)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label390, 2, 1)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label391, 0, 0)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label392, 1, 0)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label393, 2, 0)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label394, 0, 1)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label395, 0, 2)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label396, 0, 3)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label397, 0, 4)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label398, 0, 5)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label399, 0, 6)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label400, 0, 7)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label401, 0, 8)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.chkAdcEnPdetV1, 1, 1)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label402, 2, 15)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label403, 2, 2)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label404, 2, 14)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label405, 2, 13)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label406, 2, 4)
        Me.tlpChipCtrlAdcAdcSelect2.Controls.Add(Me.Label407, 2, 3)
        Me.tlpChipCtrlAdcAdcSelect2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpChipCtrlAdcAdcSelect2.Location = New System.Drawing.Point(3, 3)
        Me.tlpChipCtrlAdcAdcSelect2.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpChipCtrlAdcAdcSelect2.Name = "tlpChipCtrlAdcAdcSelect2"
        Me.tlpChipCtrlAdcAdcSelect2.RowCount = 17
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.25!))
        Me.tlpChipCtrlAdcAdcSelect2.Size = New System.Drawing.Size(178, 42)
        Me.tlpChipCtrlAdcAdcSelect2.TabIndex = 4
        '
        'chkAdcEnPdetRefH4
        '
        Me.chkAdcEnPdetRefH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefH4.AutoSize = True
        Me.chkAdcEnPdetRefH4.Location = New System.Drawing.Point(163, 51)
        Me.chkAdcEnPdetRefH4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefH4.Name = "chkAdcEnPdetRefH4"
        Me.chkAdcEnPdetRefH4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefH4.TabIndex = 65
        Me.chkAdcEnPdetRefH4.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefH3
        '
        Me.chkAdcEnPdetRefH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefH3.AutoSize = True
        Me.chkAdcEnPdetRefH3.Location = New System.Drawing.Point(163, 50)
        Me.chkAdcEnPdetRefH3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefH3.Name = "chkAdcEnPdetRefH3"
        Me.chkAdcEnPdetRefH3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefH3.TabIndex = 64
        Me.chkAdcEnPdetRefH3.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefH2
        '
        Me.chkAdcEnPdetRefH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefH2.AutoSize = True
        Me.chkAdcEnPdetRefH2.Location = New System.Drawing.Point(163, 49)
        Me.chkAdcEnPdetRefH2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefH2.Name = "chkAdcEnPdetRefH2"
        Me.chkAdcEnPdetRefH2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefH2.TabIndex = 63
        Me.chkAdcEnPdetRefH2.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefH1
        '
        Me.chkAdcEnPdetRefH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefH1.AutoSize = True
        Me.chkAdcEnPdetRefH1.Location = New System.Drawing.Point(163, 48)
        Me.chkAdcEnPdetRefH1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefH1.Name = "chkAdcEnPdetRefH1"
        Me.chkAdcEnPdetRefH1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefH1.TabIndex = 62
        Me.chkAdcEnPdetRefH1.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefV4
        '
        Me.chkAdcEnPdetRefV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefV4.AutoSize = True
        Me.chkAdcEnPdetRefV4.Location = New System.Drawing.Point(163, 47)
        Me.chkAdcEnPdetRefV4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefV4.Name = "chkAdcEnPdetRefV4"
        Me.chkAdcEnPdetRefV4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefV4.TabIndex = 61
        Me.chkAdcEnPdetRefV4.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefV3
        '
        Me.chkAdcEnPdetRefV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefV3.AutoSize = True
        Me.chkAdcEnPdetRefV3.Location = New System.Drawing.Point(163, 46)
        Me.chkAdcEnPdetRefV3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefV3.Name = "chkAdcEnPdetRefV3"
        Me.chkAdcEnPdetRefV3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefV3.TabIndex = 60
        Me.chkAdcEnPdetRefV3.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefV2
        '
        Me.chkAdcEnPdetRefV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefV2.AutoSize = True
        Me.chkAdcEnPdetRefV2.Location = New System.Drawing.Point(163, 45)
        Me.chkAdcEnPdetRefV2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefV2.Name = "chkAdcEnPdetRefV2"
        Me.chkAdcEnPdetRefV2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefV2.TabIndex = 59
        Me.chkAdcEnPdetRefV2.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetRefV1
        '
        Me.chkAdcEnPdetRefV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetRefV1.AutoSize = True
        Me.chkAdcEnPdetRefV1.Location = New System.Drawing.Point(163, 44)
        Me.chkAdcEnPdetRefV1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetRefV1.Name = "chkAdcEnPdetRefV1"
        Me.chkAdcEnPdetRefV1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetRefV1.TabIndex = 58
        Me.chkAdcEnPdetRefV1.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetH4
        '
        Me.chkAdcEnPdetH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetH4.AutoSize = True
        Me.chkAdcEnPdetH4.Location = New System.Drawing.Point(163, 43)
        Me.chkAdcEnPdetH4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetH4.Name = "chkAdcEnPdetH4"
        Me.chkAdcEnPdetH4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetH4.TabIndex = 57
        Me.chkAdcEnPdetH4.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetH3
        '
        Me.chkAdcEnPdetH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetH3.AutoSize = True
        Me.chkAdcEnPdetH3.Location = New System.Drawing.Point(163, 42)
        Me.chkAdcEnPdetH3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetH3.Name = "chkAdcEnPdetH3"
        Me.chkAdcEnPdetH3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetH3.TabIndex = 56
        Me.chkAdcEnPdetH3.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetH2
        '
        Me.chkAdcEnPdetH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetH2.AutoSize = True
        Me.chkAdcEnPdetH2.Location = New System.Drawing.Point(163, 41)
        Me.chkAdcEnPdetH2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetH2.Name = "chkAdcEnPdetH2"
        Me.chkAdcEnPdetH2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetH2.TabIndex = 55
        Me.chkAdcEnPdetH2.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetH1
        '
        Me.chkAdcEnPdetH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetH1.AutoSize = True
        Me.chkAdcEnPdetH1.Location = New System.Drawing.Point(163, 40)
        Me.chkAdcEnPdetH1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetH1.Name = "chkAdcEnPdetH1"
        Me.chkAdcEnPdetH1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetH1.TabIndex = 54
        Me.chkAdcEnPdetH1.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetV4
        '
        Me.chkAdcEnPdetV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetV4.AutoSize = True
        Me.chkAdcEnPdetV4.Location = New System.Drawing.Point(163, 39)
        Me.chkAdcEnPdetV4.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetV4.Name = "chkAdcEnPdetV4"
        Me.chkAdcEnPdetV4.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetV4.TabIndex = 53
        Me.chkAdcEnPdetV4.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetV3
        '
        Me.chkAdcEnPdetV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetV3.AutoSize = True
        Me.chkAdcEnPdetV3.Location = New System.Drawing.Point(163, 38)
        Me.chkAdcEnPdetV3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetV3.Name = "chkAdcEnPdetV3"
        Me.chkAdcEnPdetV3.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetV3.TabIndex = 52
        Me.chkAdcEnPdetV3.UseVisualStyleBackColor = True
        '
        'chkAdcEnPdetV2
        '
        Me.chkAdcEnPdetV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetV2.AutoSize = True
        Me.chkAdcEnPdetV2.Location = New System.Drawing.Point(163, 37)
        Me.chkAdcEnPdetV2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetV2.Name = "chkAdcEnPdetV2"
        Me.chkAdcEnPdetV2.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetV2.TabIndex = 51
        Me.chkAdcEnPdetV2.UseVisualStyleBackColor = True
        '
        'Label350
        '
        Me.Label350.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label350.AutoSize = True
        Me.Label350.Location = New System.Drawing.Point(221, 51)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(1, 1)
        Me.Label350.TabIndex = 50
        Me.Label350.Text = "Power Detector Reference Horizontal Ch 4"
        '
        'Label352
        '
        Me.Label352.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label352.AutoSize = True
        Me.Label352.Location = New System.Drawing.Point(24, 51)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(77, 1)
        Me.Label352.TabIndex = 48
        Me.Label352.Text = "PDET REF H4"
        '
        'Label354
        '
        Me.Label354.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label354.AutoSize = True
        Me.Label354.Location = New System.Drawing.Point(24, 50)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(77, 1)
        Me.Label354.TabIndex = 45
        Me.Label354.Text = "PDET REF H3"
        '
        'Label356
        '
        Me.Label356.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label356.AutoSize = True
        Me.Label356.Location = New System.Drawing.Point(24, 49)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(77, 1)
        Me.Label356.TabIndex = 42
        Me.Label356.Text = "PDET REF H2"
        '
        'Label358
        '
        Me.Label358.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label358.AutoSize = True
        Me.Label358.Location = New System.Drawing.Point(24, 48)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(77, 1)
        Me.Label358.TabIndex = 39
        Me.Label358.Text = "PDET REF H1"
        '
        'Label360
        '
        Me.Label360.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(221, 47)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(1, 1)
        Me.Label360.TabIndex = 38
        Me.Label360.Text = "Power Detector Reference Vertical Ch 4"
        '
        'Label362
        '
        Me.Label362.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(25, 47)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(76, 1)
        Me.Label362.TabIndex = 36
        Me.Label362.Text = "PDET REF V4"
        '
        'Label365
        '
        Me.Label365.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label365.AutoSize = True
        Me.Label365.Location = New System.Drawing.Point(221, 46)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(1, 1)
        Me.Label365.TabIndex = 35
        Me.Label365.Text = "Power Detector Reference Vertical Ch 3"
        '
        'Label368
        '
        Me.Label368.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(25, 46)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(76, 1)
        Me.Label368.TabIndex = 33
        Me.Label368.Text = "PDET REF V3"
        '
        'Label371
        '
        Me.Label371.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(221, 45)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(1, 1)
        Me.Label371.TabIndex = 32
        Me.Label371.Text = "Power Detector Reference Vertical Ch 2"
        '
        'Label374
        '
        Me.Label374.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label374.AutoSize = True
        Me.Label374.Location = New System.Drawing.Point(25, 45)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(76, 1)
        Me.Label374.TabIndex = 30
        Me.Label374.Text = "PDET REF V2"
        '
        'Label377
        '
        Me.Label377.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label377.AutoSize = True
        Me.Label377.Location = New System.Drawing.Point(221, 44)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(1, 1)
        Me.Label377.TabIndex = 29
        Me.Label377.Text = "Power Detector Reference Vertical Ch 1"
        '
        'Label380
        '
        Me.Label380.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label380.AutoSize = True
        Me.Label380.Location = New System.Drawing.Point(25, 44)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(76, 1)
        Me.Label380.TabIndex = 27
        Me.Label380.Text = "PDET REF V1"
        '
        'Label383
        '
        Me.Label383.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label383.AutoSize = True
        Me.Label383.Location = New System.Drawing.Point(221, 43)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(1, 1)
        Me.Label383.TabIndex = 26
        Me.Label383.Text = "Power Detector Horizontal Ch 4"
        '
        'Label386
        '
        Me.Label386.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label386.AutoSize = True
        Me.Label386.Location = New System.Drawing.Point(221, 42)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(1, 1)
        Me.Label386.TabIndex = 24
        Me.Label386.Text = "Power Detector Horizontal Ch 3"
        '
        'Label388
        '
        Me.Label388.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label388.AutoSize = True
        Me.Label388.Location = New System.Drawing.Point(221, 41)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(1, 1)
        Me.Label388.TabIndex = 22
        Me.Label388.Text = "Power Detector Horizontal Ch 2"
        '
        'Label389
        '
        Me.Label389.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label389.AutoSize = True
        Me.Label389.Location = New System.Drawing.Point(221, 40)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(1, 1)
        Me.Label389.TabIndex = 20
        Me.Label389.Text = "Power Detector Horizontal Ch 1"
        '
        'Label390
        '
        Me.Label390.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label390.AutoSize = True
        Me.Label390.Location = New System.Drawing.Point(221, 36)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(1, 1)
        Me.Label390.TabIndex = 12
        Me.Label390.Text = "Power Detector Vertical Ch1"
        '
        'Label391
        '
        Me.Label391.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label391.AutoSize = True
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.Location = New System.Drawing.Point(43, 11)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(39, 13)
        Me.Label391.TabIndex = 0
        Me.Label391.Text = "Name"
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label392
        '
        Me.Label392.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label392.AutoSize = True
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.Location = New System.Drawing.Point(147, 11)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(47, 13)
        Me.Label392.TabIndex = 1
        Me.Label392.Text = "Control"
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label393
        '
        Me.Label393.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label393.AutoSize = True
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(221, 11)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(1, 13)
        Me.Label393.TabIndex = 2
        Me.Label393.Text = "Description"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label394
        '
        Me.Label394.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label394.AutoSize = True
        Me.Label394.Location = New System.Drawing.Point(37, 36)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(52, 1)
        Me.Label394.TabIndex = 3
        Me.Label394.Text = "PDET V1"
        '
        'Label395
        '
        Me.Label395.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(37, 37)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(52, 1)
        Me.Label395.TabIndex = 4
        Me.Label395.Text = "PDET V2"
        '
        'Label396
        '
        Me.Label396.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label396.AutoSize = True
        Me.Label396.Location = New System.Drawing.Point(37, 38)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(52, 1)
        Me.Label396.TabIndex = 5
        Me.Label396.Text = "PDET V3"
        '
        'Label397
        '
        Me.Label397.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label397.AutoSize = True
        Me.Label397.Location = New System.Drawing.Point(37, 39)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(52, 1)
        Me.Label397.TabIndex = 6
        Me.Label397.Text = "PDET V4"
        '
        'Label398
        '
        Me.Label398.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label398.AutoSize = True
        Me.Label398.Location = New System.Drawing.Point(36, 40)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(53, 1)
        Me.Label398.TabIndex = 7
        Me.Label398.Text = "PDET H1"
        '
        'Label399
        '
        Me.Label399.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label399.AutoSize = True
        Me.Label399.Location = New System.Drawing.Point(36, 41)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(53, 1)
        Me.Label399.TabIndex = 8
        Me.Label399.Text = "PDET H2"
        '
        'Label400
        '
        Me.Label400.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(36, 42)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(53, 1)
        Me.Label400.TabIndex = 9
        Me.Label400.Text = "PDET H3"
        '
        'Label401
        '
        Me.Label401.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label401.AutoSize = True
        Me.Label401.Location = New System.Drawing.Point(36, 43)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(53, 1)
        Me.Label401.TabIndex = 10
        Me.Label401.Text = "PDET H4"
        '
        'chkAdcEnPdetV1
        '
        Me.chkAdcEnPdetV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdcEnPdetV1.AutoSize = True
        Me.chkAdcEnPdetV1.Location = New System.Drawing.Point(163, 36)
        Me.chkAdcEnPdetV1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAdcEnPdetV1.Name = "chkAdcEnPdetV1"
        Me.chkAdcEnPdetV1.Size = New System.Drawing.Size(15, 1)
        Me.chkAdcEnPdetV1.TabIndex = 11
        Me.chkAdcEnPdetV1.UseVisualStyleBackColor = True
        '
        'Label402
        '
        Me.Label402.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label402.AutoSize = True
        Me.Label402.Location = New System.Drawing.Point(221, 50)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(1, 1)
        Me.Label402.TabIndex = 14
        Me.Label402.Text = "Power Detector Reference Horizontal Ch 3"
        '
        'Label403
        '
        Me.Label403.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(221, 37)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(1, 1)
        Me.Label403.TabIndex = 47
        Me.Label403.Text = "Power Detector Vertical Ch2"
        '
        'Label404
        '
        Me.Label404.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label404.AutoSize = True
        Me.Label404.Location = New System.Drawing.Point(221, 49)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(1, 1)
        Me.Label404.TabIndex = 16
        Me.Label404.Text = "Power Detector Reference Horizontal Ch 2"
        '
        'Label405
        '
        Me.Label405.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label405.AutoSize = True
        Me.Label405.Location = New System.Drawing.Point(221, 48)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(1, 1)
        Me.Label405.TabIndex = 18
        Me.Label405.Text = "Power Detector Reference Horizontal Ch 1"
        '
        'Label406
        '
        Me.Label406.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label406.AutoSize = True
        Me.Label406.Location = New System.Drawing.Point(221, 39)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(1, 1)
        Me.Label406.TabIndex = 44
        Me.Label406.Text = "Power Detector Vertical Ch 4"
        '
        'Label407
        '
        Me.Label407.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label407.AutoSize = True
        Me.Label407.Location = New System.Drawing.Point(221, 38)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(1, 1)
        Me.Label407.TabIndex = 41
        Me.Label407.Text = "Power Detector Vertical Ch 3"
        '
        'tabPageChipControlChild
        '
        Me.tabPageChipControlChild.BackColor = System.Drawing.Color.White
        Me.tabPageChipControlChild.Controls.Add(Me.TableLayoutPanel17)
        Me.tabPageChipControlChild.Location = New System.Drawing.Point(4, 22)
        Me.tabPageChipControlChild.Name = "tabPageChipControlChild"
        Me.tabPageChipControlChild.Size = New System.Drawing.Size(184, 48)
        Me.tabPageChipControlChild.TabIndex = 3
        Me.tabPageChipControlChild.Text = "SA Control"
    End Sub

End Class
