Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Designer Code"
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempGroupH, 1, 2)
        Me.TableLayoutPanel42.Controls.Add(Me.Label487, 6, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label488, 6, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.Label489, 6, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.Label490, 6, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.Label491, 6, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.Label492, 6, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.Label493, 6, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.Label494, 6, 10)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempGroupV, 1, 7)
        Me.TableLayoutPanel42.Controls.Add(Me.Label22, 0, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.Label496, 0, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempCore, 2, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempCore, 3, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempCore, 4, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempCore, 5, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.Label495, 6, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempV4, 2, 11)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempV4, 3, 11)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempV4, 5, 11)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempV4, 4, 11)
        Me.TableLayoutPanel42.Controls.Add(Me.Label503, 6, 11)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 12
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090909!))
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(688, 406)
        Me.TableLayoutPanel42.TabIndex = 5
        '
        'btnSensorMeasTempCore
        '
        Me.btnSensorMeasTempCore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempCore.Location = New System.Drawing.Point(101, 39)
        Me.btnSensorMeasTempCore.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempCore.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempCore.Name = "btnSensorMeasTempCore"
        Me.btnSensorMeasTempCore.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempCore.TabIndex = 94
        Me.btnSensorMeasTempCore.Text = "Measure"
        Me.btnSensorMeasTempCore.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(565, 11)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(25, 13)
        Me.Label116.TabIndex = 2
        Me.Label116.Text = "f(x)"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(460, 11)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(14, 13)
        Me.Label138.TabIndex = 3
        Me.Label138.Text = "b"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label476
        '
        Me.Label476.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label476.AutoSize = True
        Me.Label476.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label476.Location = New System.Drawing.Point(349, 11)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(16, 13)
        Me.Label476.TabIndex = 4
        Me.Label476.Text = "m"
        Me.Label476.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label477
        '
        Me.Label477.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label477.AutoSize = True
        Me.Label477.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label477.Location = New System.Drawing.Point(95, 5)
        Me.Label477.Name = "Label477"
        Me.Label477.Size = New System.Drawing.Size(82, 26)
        Me.Label477.TabIndex = 5
        Me.Label477.Text = "Individual Measurement"
        Me.Label477.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label478
        '
        Me.Label478.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label478.AutoSize = True
        Me.Label478.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label478.Location = New System.Drawing.Point(14, 11)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(53, 13)
        Me.Label478.TabIndex = 14
        Me.Label478.Text = "Channel"
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSensorMeasTempH1
        '
        Me.btnSensorMeasTempH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempH1.Location = New System.Drawing.Point(101, 105)
        Me.btnSensorMeasTempH1.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempH1.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH1.Name = "btnSensorMeasTempH1"
        Me.btnSensorMeasTempH1.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH1.TabIndex = 20
        Me.btnSensorMeasTempH1.Text = "Measure"
        Me.btnSensorMeasTempH1.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempH2
        '
        Me.btnSensorMeasTempH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempH2.Location = New System.Drawing.Point(101, 138)
        Me.btnSensorMeasTempH2.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempH2.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH2.Name = "btnSensorMeasTempH2"
        Me.btnSensorMeasTempH2.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH2.TabIndex = 21
        Me.btnSensorMeasTempH2.Text = "Measure"
        Me.btnSensorMeasTempH2.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempH3
        '
        Me.btnSensorMeasTempH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempH3.Location = New System.Drawing.Point(101, 171)
        Me.btnSensorMeasTempH3.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempH3.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH3.Name = "btnSensorMeasTempH3"
        Me.btnSensorMeasTempH3.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH3.TabIndex = 22
        Me.btnSensorMeasTempH3.Text = "Measure"
        Me.btnSensorMeasTempH3.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempH4
        '
        Me.btnSensorMeasTempH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempH4.Location = New System.Drawing.Point(101, 204)
        Me.btnSensorMeasTempH4.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempH4.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH4.Name = "btnSensorMeasTempH4"
        Me.btnSensorMeasTempH4.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempH4.TabIndex = 23
        Me.btnSensorMeasTempH4.Text = "Measure"
        Me.btnSensorMeasTempH4.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempV1
        '
        Me.btnSensorMeasTempV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempV1.Location = New System.Drawing.Point(101, 270)
        Me.btnSensorMeasTempV1.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempV1.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV1.Name = "btnSensorMeasTempV1"
        Me.btnSensorMeasTempV1.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV1.TabIndex = 24
        Me.btnSensorMeasTempV1.Text = "Measure"
        Me.btnSensorMeasTempV1.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempV2
        '
        Me.btnSensorMeasTempV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempV2.Location = New System.Drawing.Point(101, 303)
        Me.btnSensorMeasTempV2.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempV2.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV2.Name = "btnSensorMeasTempV2"
        Me.btnSensorMeasTempV2.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV2.TabIndex = 25
        Me.btnSensorMeasTempV2.Text = "Measure"
        Me.btnSensorMeasTempV2.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempV3
        '
        Me.btnSensorMeasTempV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempV3.Location = New System.Drawing.Point(101, 336)
        Me.btnSensorMeasTempV3.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempV3.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV3.Name = "btnSensorMeasTempV3"
        Me.btnSensorMeasTempV3.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV3.TabIndex = 26
        Me.btnSensorMeasTempV3.Text = "Measure"
        Me.btnSensorMeasTempV3.UseVisualStyleBackColor = True
        '
        'btnSensorMeasTempV4
        '
        Me.btnSensorMeasTempV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempV4.Location = New System.Drawing.Point(101, 373)
        Me.btnSensorMeasTempV4.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempV4.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV4.Name = "btnSensorMeasTempV4"
        Me.btnSensorMeasTempV4.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempV4.TabIndex = 27
        Me.btnSensorMeasTempV4.Text = "Measure"
        Me.btnSensorMeasTempV4.UseVisualStyleBackColor = True
        '
        'Label479
        '
        Me.Label479.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label479.AutoSize = True
        Me.Label479.Location = New System.Drawing.Point(24, 143)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(33, 13)
        Me.Label479.TabIndex = 28
        Me.Label479.Text = "TxH2"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label480
        '
        Me.Label480.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label480.AutoSize = True
        Me.Label480.Location = New System.Drawing.Point(24, 209)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(33, 13)
        Me.Label480.TabIndex = 29
        Me.Label480.Text = "TxH4"
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label481
        '
        Me.Label481.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label481.AutoSize = True
        Me.Label481.Location = New System.Drawing.Point(24, 176)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(33, 13)
        Me.Label481.TabIndex = 30
        Me.Label481.Text = "TxH3"
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label482
        '
        Me.Label482.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label482.AutoSize = True
        Me.Label482.Location = New System.Drawing.Point(24, 275)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(32, 13)
        Me.Label482.TabIndex = 31
        Me.Label482.Text = "TxV1"
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label483
        '
        Me.Label483.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label483.AutoSize = True
        Me.Label483.Location = New System.Drawing.Point(24, 308)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(32, 13)
        Me.Label483.TabIndex = 32
        Me.Label483.Text = "TxV2"
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label484
        '
        Me.Label484.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label484.AutoSize = True
        Me.Label484.Location = New System.Drawing.Point(24, 341)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(32, 13)
        Me.Label484.TabIndex = 33
        Me.Label484.Text = "TxV3"
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label485
        '
        Me.Label485.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label485.AutoSize = True
        Me.Label485.Location = New System.Drawing.Point(24, 378)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(32, 13)
        Me.Label485.TabIndex = 34
        Me.Label485.Text = "TxV4"
        Me.Label485.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorSlopeTempH1
        '
        Me.txtSensorSlopeTempH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempH1.Location = New System.Drawing.Point(327, 107)
        Me.txtSensorSlopeTempH1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH1.Name = "txtSensorSlopeTempH1"
        Me.txtSensorSlopeTempH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH1.TabIndex = 36
        Me.txtSensorSlopeTempH1.Text = "0.8245"
        Me.txtSensorSlopeTempH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempH2
        '
        Me.txtSensorSlopeTempH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempH2.Location = New System.Drawing.Point(327, 140)
        Me.txtSensorSlopeTempH2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH2.Name = "txtSensorSlopeTempH2"
        Me.txtSensorSlopeTempH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH2.TabIndex = 37
        Me.txtSensorSlopeTempH2.Text = "0.8245"
        Me.txtSensorSlopeTempH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempH3
        '
        Me.txtSensorSlopeTempH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempH3.Location = New System.Drawing.Point(327, 173)
        Me.txtSensorSlopeTempH3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH3.Name = "txtSensorSlopeTempH3"
        Me.txtSensorSlopeTempH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH3.TabIndex = 38
        Me.txtSensorSlopeTempH3.Text = "0.8245"
        Me.txtSensorSlopeTempH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempH4
        '
        Me.txtSensorSlopeTempH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempH4.Location = New System.Drawing.Point(327, 206)
        Me.txtSensorSlopeTempH4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH4.Name = "txtSensorSlopeTempH4"
        Me.txtSensorSlopeTempH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempH4.TabIndex = 39
        Me.txtSensorSlopeTempH4.Text = "0.8245"
        Me.txtSensorSlopeTempH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempV1
        '
        Me.txtSensorSlopeTempV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempV1.Location = New System.Drawing.Point(327, 272)
        Me.txtSensorSlopeTempV1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV1.Name = "txtSensorSlopeTempV1"
        Me.txtSensorSlopeTempV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV1.TabIndex = 40
        Me.txtSensorSlopeTempV1.Text = "0.8245"
        Me.txtSensorSlopeTempV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempV2
        '
        Me.txtSensorSlopeTempV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempV2.Location = New System.Drawing.Point(327, 305)
        Me.txtSensorSlopeTempV2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV2.Name = "txtSensorSlopeTempV2"
        Me.txtSensorSlopeTempV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV2.TabIndex = 41
        Me.txtSensorSlopeTempV2.Text = "0.8245"
        Me.txtSensorSlopeTempV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempV3
        '
        Me.txtSensorSlopeTempV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempV3.Location = New System.Drawing.Point(327, 338)
        Me.txtSensorSlopeTempV3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV3.Name = "txtSensorSlopeTempV3"
        Me.txtSensorSlopeTempV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV3.TabIndex = 42
        Me.txtSensorSlopeTempV3.Text = "0.8245"
        Me.txtSensorSlopeTempV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempH2
        '
        Me.txtSensorOffsetTempH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempH2.Location = New System.Drawing.Point(437, 140)
        Me.txtSensorOffsetTempH2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH2.Name = "txtSensorOffsetTempH2"
        Me.txtSensorOffsetTempH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH2.TabIndex = 44
        Me.txtSensorOffsetTempH2.Text = "-300.0"
        Me.txtSensorOffsetTempH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempH1
        '
        Me.txtSensorOffsetTempH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempH1.Location = New System.Drawing.Point(437, 107)
        Me.txtSensorOffsetTempH1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH1.Name = "txtSensorOffsetTempH1"
        Me.txtSensorOffsetTempH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH1.TabIndex = 45
        Me.txtSensorOffsetTempH1.Text = "-300.0"
        Me.txtSensorOffsetTempH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempH3
        '
        Me.txtSensorOffsetTempH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempH3.Location = New System.Drawing.Point(437, 173)
        Me.txtSensorOffsetTempH3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH3.Name = "txtSensorOffsetTempH3"
        Me.txtSensorOffsetTempH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH3.TabIndex = 46
        Me.txtSensorOffsetTempH3.Text = "-300.0"
        Me.txtSensorOffsetTempH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempH4
        '
        Me.txtSensorOffsetTempH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempH4.Location = New System.Drawing.Point(437, 206)
        Me.txtSensorOffsetTempH4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH4.Name = "txtSensorOffsetTempH4"
        Me.txtSensorOffsetTempH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempH4.TabIndex = 47
        Me.txtSensorOffsetTempH4.Text = "-300.0"
        Me.txtSensorOffsetTempH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempV1
        '
        Me.txtSensorOffsetTempV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempV1.Location = New System.Drawing.Point(437, 272)
        Me.txtSensorOffsetTempV1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV1.Name = "txtSensorOffsetTempV1"
        Me.txtSensorOffsetTempV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV1.TabIndex = 48
        Me.txtSensorOffsetTempV1.Text = "-300.0"
        Me.txtSensorOffsetTempV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempV2
        '
        Me.txtSensorOffsetTempV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempV2.Location = New System.Drawing.Point(437, 305)
        Me.txtSensorOffsetTempV2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV2.Name = "txtSensorOffsetTempV2"
        Me.txtSensorOffsetTempV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV2.TabIndex = 49
        Me.txtSensorOffsetTempV2.Text = "-300.0"
        Me.txtSensorOffsetTempV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempV3
        '
        Me.txtSensorOffsetTempV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempV3.Location = New System.Drawing.Point(437, 338)
        Me.txtSensorOffsetTempV3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV3.Name = "txtSensorOffsetTempV3"
        Me.txtSensorOffsetTempV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV3.TabIndex = 50
        Me.txtSensorOffsetTempV3.Text = "-300.0"
        Me.txtSensorOffsetTempV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempH1
        '
        Me.txtSensorValTempH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempH1.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempH1.Location = New System.Drawing.Point(547, 107)
        Me.txtSensorValTempH1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH1.Name = "txtSensorValTempH1"
        Me.txtSensorValTempH1.ReadOnly = True
        Me.txtSensorValTempH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH1.TabIndex = 51
        Me.txtSensorValTempH1.Text = "0.0"
        Me.txtSensorValTempH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempH3
        '
        Me.txtSensorValTempH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempH3.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempH3.Location = New System.Drawing.Point(547, 173)
        Me.txtSensorValTempH3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH3.Name = "txtSensorValTempH3"
        Me.txtSensorValTempH3.ReadOnly = True
        Me.txtSensorValTempH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH3.TabIndex = 53
        Me.txtSensorValTempH3.Text = "0.0"
        Me.txtSensorValTempH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempH2
        '
        Me.txtSensorValTempH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempH2.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempH2.Location = New System.Drawing.Point(547, 140)
        Me.txtSensorValTempH2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH2.Name = "txtSensorValTempH2"
        Me.txtSensorValTempH2.ReadOnly = True
        Me.txtSensorValTempH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH2.TabIndex = 54
        Me.txtSensorValTempH2.Text = "0.0"
        Me.txtSensorValTempH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempH4
        '
        Me.txtSensorValTempH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempH4.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempH4.Location = New System.Drawing.Point(547, 206)
        Me.txtSensorValTempH4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH4.Name = "txtSensorValTempH4"
        Me.txtSensorValTempH4.ReadOnly = True
        Me.txtSensorValTempH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempH4.TabIndex = 55
        Me.txtSensorValTempH4.Text = "0.0"
        Me.txtSensorValTempH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempV1
        '
        Me.txtSensorValTempV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempV1.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempV1.Location = New System.Drawing.Point(547, 272)
        Me.txtSensorValTempV1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV1.Name = "txtSensorValTempV1"
        Me.txtSensorValTempV1.ReadOnly = True
        Me.txtSensorValTempV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV1.TabIndex = 56
        Me.txtSensorValTempV1.Text = "0.0"
        Me.txtSensorValTempV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempV2
        '
        Me.txtSensorValTempV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempV2.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempV2.Location = New System.Drawing.Point(547, 305)
        Me.txtSensorValTempV2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV2.Name = "txtSensorValTempV2"
        Me.txtSensorValTempV2.ReadOnly = True
        Me.txtSensorValTempV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV2.TabIndex = 57
        Me.txtSensorValTempV2.Text = "0.0"
        Me.txtSensorValTempV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempV3
        '
        Me.txtSensorValTempV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempV3.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempV3.Location = New System.Drawing.Point(547, 338)
        Me.txtSensorValTempV3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV3.Name = "txtSensorValTempV3"
        Me.txtSensorValTempV3.ReadOnly = True
        Me.txtSensorValTempV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV3.TabIndex = 58
        Me.txtSensorValTempV3.Text = "0.0"
        Me.txtSensorValTempV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label486
        '
        Me.Label486.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label486.AutoSize = True
        Me.Label486.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label486.Location = New System.Drawing.Point(201, 11)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(92, 13)
        Me.Label486.TabIndex = 60
        Me.Label486.Text = "ADC Output (x)"
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorDigValTempH1
        '
        Me.txtSensorDigValTempH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempH1.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempH1.Location = New System.Drawing.Point(217, 107)
        Me.txtSensorDigValTempH1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempH1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH1.Name = "txtSensorDigValTempH1"
        Me.txtSensorDigValTempH1.ReadOnly = True
        Me.txtSensorDigValTempH1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH1.TabIndex = 62
        Me.txtSensorDigValTempH1.Text = "0"
        Me.txtSensorDigValTempH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValTempH2
        '
        Me.txtSensorDigValTempH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempH2.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempH2.Location = New System.Drawing.Point(217, 140)
        Me.txtSensorDigValTempH2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempH2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH2.Name = "txtSensorDigValTempH2"
        Me.txtSensorDigValTempH2.ReadOnly = True
        Me.txtSensorDigValTempH2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH2.TabIndex = 63
        Me.txtSensorDigValTempH2.Text = "0"
        Me.txtSensorDigValTempH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValTempH3
        '
        Me.txtSensorDigValTempH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempH3.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempH3.Location = New System.Drawing.Point(217, 173)
        Me.txtSensorDigValTempH3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempH3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH3.Name = "txtSensorDigValTempH3"
        Me.txtSensorDigValTempH3.ReadOnly = True
        Me.txtSensorDigValTempH3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH3.TabIndex = 64
        Me.txtSensorDigValTempH3.Text = "0"
        Me.txtSensorDigValTempH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValTempH4
        '
        Me.txtSensorDigValTempH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempH4.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempH4.Location = New System.Drawing.Point(217, 206)
        Me.txtSensorDigValTempH4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempH4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH4.Name = "txtSensorDigValTempH4"
        Me.txtSensorDigValTempH4.ReadOnly = True
        Me.txtSensorDigValTempH4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempH4.TabIndex = 65
        Me.txtSensorDigValTempH4.Text = "0"
        Me.txtSensorDigValTempH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValTempV1
        '
        Me.txtSensorDigValTempV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempV1.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempV1.Location = New System.Drawing.Point(217, 272)
        Me.txtSensorDigValTempV1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempV1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV1.Name = "txtSensorDigValTempV1"
        Me.txtSensorDigValTempV1.ReadOnly = True
        Me.txtSensorDigValTempV1.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV1.TabIndex = 66
        Me.txtSensorDigValTempV1.Text = "0"
        Me.txtSensorDigValTempV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValTempV2
        '
        Me.txtSensorDigValTempV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempV2.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempV2.Location = New System.Drawing.Point(217, 305)
        Me.txtSensorDigValTempV2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempV2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV2.Name = "txtSensorDigValTempV2"
        Me.txtSensorDigValTempV2.ReadOnly = True
        Me.txtSensorDigValTempV2.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV2.TabIndex = 67
        Me.txtSensorDigValTempV2.Text = "0"
        Me.txtSensorDigValTempV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorDigValTempV3
        '
        Me.txtSensorDigValTempV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempV3.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempV3.Location = New System.Drawing.Point(217, 338)
        Me.txtSensorDigValTempV3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempV3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV3.Name = "txtSensorDigValTempV3"
        Me.txtSensorDigValTempV3.ReadOnly = True
        Me.txtSensorDigValTempV3.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV3.TabIndex = 68
        Me.txtSensorDigValTempV3.Text = "0"
        Me.txtSensorDigValTempV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnSensorMeasTempGroupH
        '
        Me.btnSensorMeasTempGroupH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempGroupH.Location = New System.Drawing.Point(101, 72)
        Me.btnSensorMeasTempGroupH.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempGroupH.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempGroupH.Name = "btnSensorMeasTempGroupH"
        Me.btnSensorMeasTempGroupH.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempGroupH.TabIndex = 71
        Me.btnSensorMeasTempGroupH.Text = "Measure H"
        Me.btnSensorMeasTempGroupH.UseVisualStyleBackColor = True
        '
        'Label487
        '
        Me.Label487.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label487.AutoSize = True
        Me.Label487.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label487.Location = New System.Drawing.Point(644, 11)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(30, 13)
        Me.Label487.TabIndex = 72
        Me.Label487.Text = "Unit"
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label488
        '
        Me.Label488.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label488.AutoSize = True
        Me.Label488.Location = New System.Drawing.Point(650, 110)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(18, 13)
        Me.Label488.TabIndex = 74
        Me.Label488.Text = "°C"
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label489
        '
        Me.Label489.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label489.AutoSize = True
        Me.Label489.Location = New System.Drawing.Point(650, 143)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(18, 13)
        Me.Label489.TabIndex = 75
        Me.Label489.Text = "°C"
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label490
        '
        Me.Label490.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label490.AutoSize = True
        Me.Label490.Location = New System.Drawing.Point(650, 176)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(18, 13)
        Me.Label490.TabIndex = 76
        Me.Label490.Text = "°C"
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label491
        '
        Me.Label491.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label491.AutoSize = True
        Me.Label491.Location = New System.Drawing.Point(650, 209)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(18, 13)
        Me.Label491.TabIndex = 77
        Me.Label491.Text = "°C"
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label492
        '
        Me.Label492.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label492.AutoSize = True
        Me.Label492.Location = New System.Drawing.Point(650, 275)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(18, 13)
        Me.Label492.TabIndex = 78
        Me.Label492.Text = "°C"
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label493
        '
        Me.Label493.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label493.AutoSize = True
        Me.Label493.Location = New System.Drawing.Point(650, 308)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(18, 13)
        Me.Label493.TabIndex = 79
        Me.Label493.Text = "°C"
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label494
        '
        Me.Label494.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label494.AutoSize = True
        Me.Label494.Location = New System.Drawing.Point(650, 341)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(18, 13)
        Me.Label494.TabIndex = 80
        Me.Label494.Text = "°C"
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSensorMeasTempGroupV
        '
        Me.btnSensorMeasTempGroupV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSensorMeasTempGroupV.Location = New System.Drawing.Point(101, 237)
        Me.btnSensorMeasTempGroupV.MaximumSize = New System.Drawing.Size(100, 23)
        Me.btnSensorMeasTempGroupV.MinimumSize = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempGroupV.Name = "btnSensorMeasTempGroupV"
        Me.btnSensorMeasTempGroupV.Size = New System.Drawing.Size(70, 23)
        Me.btnSensorMeasTempGroupV.TabIndex = 92
        Me.btnSensorMeasTempGroupV.Text = "Measure V"
        Me.btnSensorMeasTempGroupV.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(24, 110)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "TxH1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label496
        '
        Me.Label496.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label496.AutoSize = True
        Me.Label496.Location = New System.Drawing.Point(22, 44)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(37, 13)
        Me.Label496.TabIndex = 93
        Me.Label496.Text = "CORE"
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorDigValTempCore
        '
        Me.txtSensorDigValTempCore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempCore.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempCore.Location = New System.Drawing.Point(217, 41)
        Me.txtSensorDigValTempCore.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempCore.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempCore.Name = "txtSensorDigValTempCore"
        Me.txtSensorDigValTempCore.ReadOnly = True
        Me.txtSensorDigValTempCore.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempCore.TabIndex = 69
        Me.txtSensorDigValTempCore.Text = "0"
        Me.txtSensorDigValTempCore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempCore
        '
        Me.txtSensorSlopeTempCore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempCore.Location = New System.Drawing.Point(327, 41)
        Me.txtSensorSlopeTempCore.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempCore.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempCore.Name = "txtSensorSlopeTempCore"
        Me.txtSensorSlopeTempCore.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempCore.TabIndex = 43
        Me.txtSensorSlopeTempCore.Text = "0.8245"
        Me.txtSensorSlopeTempCore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempCore
        '
        Me.txtSensorOffsetTempCore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempCore.Location = New System.Drawing.Point(437, 41)
        Me.txtSensorOffsetTempCore.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempCore.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempCore.Name = "txtSensorOffsetTempCore"
        Me.txtSensorOffsetTempCore.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempCore.TabIndex = 52
        Me.txtSensorOffsetTempCore.Text = "-300.0"
        Me.txtSensorOffsetTempCore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempCore
        '
        Me.txtSensorValTempCore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempCore.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempCore.Location = New System.Drawing.Point(547, 41)
        Me.txtSensorValTempCore.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempCore.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempCore.Name = "txtSensorValTempCore"
        Me.txtSensorValTempCore.ReadOnly = True
        Me.txtSensorValTempCore.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempCore.TabIndex = 59
        Me.txtSensorValTempCore.Text = "0.0"
        Me.txtSensorValTempCore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label495
        '
        Me.Label495.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label495.AutoSize = True
        Me.Label495.Location = New System.Drawing.Point(650, 44)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(18, 13)
        Me.Label495.TabIndex = 81
        Me.Label495.Text = "°C"
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSensorDigValTempV4
        '
        Me.txtSensorDigValTempV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorDigValTempV4.BackColor = System.Drawing.Color.White
        Me.txtSensorDigValTempV4.Location = New System.Drawing.Point(217, 374)
        Me.txtSensorDigValTempV4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorDigValTempV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV4.Name = "txtSensorDigValTempV4"
        Me.txtSensorDigValTempV4.ReadOnly = True
        Me.txtSensorDigValTempV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorDigValTempV4.TabIndex = 95
        Me.txtSensorDigValTempV4.Text = "0"
        Me.txtSensorDigValTempV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorSlopeTempV4
        '
        Me.txtSensorSlopeTempV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorSlopeTempV4.Location = New System.Drawing.Point(327, 374)
        Me.txtSensorSlopeTempV4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorSlopeTempV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV4.Name = "txtSensorSlopeTempV4"
        Me.txtSensorSlopeTempV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorSlopeTempV4.TabIndex = 96
        Me.txtSensorSlopeTempV4.Text = "0.8245"
        Me.txtSensorSlopeTempV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorValTempV4
        '
        Me.txtSensorValTempV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorValTempV4.BackColor = System.Drawing.Color.White
        Me.txtSensorValTempV4.Location = New System.Drawing.Point(547, 374)
        Me.txtSensorValTempV4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorValTempV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV4.Name = "txtSensorValTempV4"
        Me.txtSensorValTempV4.ReadOnly = True
        Me.txtSensorValTempV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorValTempV4.TabIndex = 97
        Me.txtSensorValTempV4.Text = "0.0"
        Me.txtSensorValTempV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSensorOffsetTempV4
        '
        Me.txtSensorOffsetTempV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSensorOffsetTempV4.Location = New System.Drawing.Point(437, 374)
        Me.txtSensorOffsetTempV4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSensorOffsetTempV4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV4.Name = "txtSensorOffsetTempV4"
        Me.txtSensorOffsetTempV4.Size = New System.Drawing.Size(60, 20)
        Me.txtSensorOffsetTempV4.TabIndex = 98
        Me.txtSensorOffsetTempV4.Text = "-300.0"
        Me.txtSensorOffsetTempV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label503
        '
        Me.Label503.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label503.AutoSize = True
        Me.Label503.Location = New System.Drawing.Point(650, 378)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(18, 13)
        Me.Label503.TabIndex = 99
        Me.Label503.Text = "°C"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabPageSensorPDet
        '
        Me.tabPageSensorPDet.Controls.Add(Me.TableLayoutPanel5)
        Me.tabPageSensorPDet.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSensorPDet.Name = "tabPageSensorPDet"
        Me.tabPageSensorPDet.Size = New System.Drawing.Size(176, 22)
        Me.tabPageSensorPDet.TabIndex = 0
        Me.tabPageSensorPDet.Text = "Power Detector"
        Me.tabPageSensorPDet.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel5.ColumnCount = 7
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label23, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label24, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetH1, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetH2, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetH3, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetH4, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetV1, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetV2, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetV3, 1, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorAdcMeasPdetV4, 1, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.Label30, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label31, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label32, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label33, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label34, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.Label35, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label36, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetH1, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetH2, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetH3, 3, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetH4, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetV1, 3, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetV2, 3, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetV3, 3, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorSlopePDetV4, 3, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetH2, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetH1, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetH3, 4, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetH4, 4, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetV1, 4, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetV2, 4, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetV3, 4, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorOffsetPDetV4, 4, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetH3, 5, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetH2, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetH4, 5, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetV1, 5, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetV2, 5, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetV3, 5, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetV4, 5, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.Label37, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetH1, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetH2, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetH3, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetH4, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetV1, 2, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetV2, 2, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetV3, 2, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorDigValPDetV4, 2, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorMeasPdetGroupH, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label115, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label117, 6, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label118, 6, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label119, 6, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label120, 6, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label121, 6, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label122, 6, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.Label123, 6, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label124, 6, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSensorMeasPdetGroupV, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSensorCalValPDetH1, 5, 2)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 11
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(176, 22)
        Me.TableLayoutPanel5.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(24, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 1)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "TxH1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(116, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(1, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Log Result"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(143, 11)
    End Sub
#End Region

End Class
