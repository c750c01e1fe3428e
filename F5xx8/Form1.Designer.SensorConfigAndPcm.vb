Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        '
        'Label191
        '
        Label191.AutoSize = True
        Label191.Location = New System.Drawing.Point(335, 36)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(1, 1)
        Label191.TabIndex = 9
        Label191.Text = "PDET Differential Amplifier Enable"
        '
        'Label192
        '
        Label192.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label192.AutoSize = True
        Label192.Location = New System.Drawing.Point(335, 38)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(1, 1)
        Label192.TabIndex = 10
        Label192.Text = "Power Range"
        '
        'Label193
        '
        Label193.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label193.AutoSize = True
        Label193.Location = New System.Drawing.Point(335, 40)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(1, 1)
        Label193.TabIndex = 11
        Label193.Text = "PDET ATEST Control"
        '
        'chkLblTxPdetAmpEnV
        '
        chkLblTxPdetAmpEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetAmpEnV.Checked = False
        chkLblTxPdetAmpEnV.Location = New System.Drawing.Point(131, 39)
        chkLblTxPdetAmpEnV.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetAmpEnV.Name = "chkLblTxPdetAmpEnV"
        chkLblTxPdetAmpEnV.SeparateLabel = True
        chkLblTxPdetAmpEnV.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetAmpEnV.TabIndex = 14
        chkLblTxPdetAmpEnV.TextCheckbox = ""
        chkLblTxPdetAmpEnV.TextChecked = "Enabled"
        chkLblTxPdetAmpEnV.TextUnchecked = "Disabled"
        chkLblTxPdetAmpEnV.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetAmpEnH
        '
        chkLblTxPdetAmpEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetAmpEnH.Checked = False
        chkLblTxPdetAmpEnH.Location = New System.Drawing.Point(234, 39)
        chkLblTxPdetAmpEnH.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetAmpEnH.Name = "chkLblTxPdetAmpEnH"
        chkLblTxPdetAmpEnH.SeparateLabel = True
        chkLblTxPdetAmpEnH.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetAmpEnH.TabIndex = 15
        chkLblTxPdetAmpEnH.TextCheckbox = ""
        chkLblTxPdetAmpEnH.TextChecked = "Enabled"
        chkLblTxPdetAmpEnH.TextUnchecked = "Disabled"
        chkLblTxPdetAmpEnH.ToolTipCheckBoxHint = ""
        '
        'nudTxPdetRangeV
        '
        nudTxPdetRangeV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPdetRangeV.Location = New System.Drawing.Point(146, 41)
        nudTxPdetRangeV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudTxPdetRangeV.Name = "nudTxPdetRangeV"
        nudTxPdetRangeV.Size = New System.Drawing.Size(60, 20)
        nudTxPdetRangeV.TabIndex = 16
        nudTxPdetRangeV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPdetRangeH
        '
        nudTxPdetRangeH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPdetRangeH.Location = New System.Drawing.Point(249, 41)
        nudTxPdetRangeH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudTxPdetRangeH.Name = "nudTxPdetRangeH"
        nudTxPdetRangeH.Size = New System.Drawing.Size(60, 20)
        nudTxPdetRangeH.TabIndex = 17
        nudTxPdetRangeH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPdetATestV
        '
        nudTxPdetATestV.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPdetATestV.Location = New System.Drawing.Point(146, 43)
        nudTxPdetATestV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxPdetATestV.Name = "nudTxPdetATestV"
        nudTxPdetATestV.Size = New System.Drawing.Size(60, 20)
        nudTxPdetATestV.TabIndex = 18
        nudTxPdetATestV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPdetATestH
        '
        nudTxPdetATestH.Anchor = System.Windows.Forms.AnchorStyles.None
        nudTxPdetATestH.Location = New System.Drawing.Point(249, 43)
        nudTxPdetATestH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudTxPdetATestH.Name = "nudTxPdetATestH"
        nudTxPdetATestH.Size = New System.Drawing.Size(60, 20)
        nudTxPdetATestH.TabIndex = 19
        nudTxPdetATestH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage6
        '
        TabPage6.Controls.Add(TableLayoutPanel7)
        TabPage6.Location = New System.Drawing.Point(4, 22)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New System.Drawing.Size(184, 48)
        TabPage6.TabIndex = 2
        TabPage6.Text = "Enable"
        TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        TableLayoutPanel7.CellBorderStyle = TableLayoutPanelCellBorderStyle.OutsetDouble
        TableLayoutPanel7.ColumnCount = 3
        TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel7.Controls.Add(Label202, 2, 10)
        TableLayoutPanel7.Controls.Add(Label201, 2, 9)
        TableLayoutPanel7.Controls.Add(Label200, 2, 8)
        TableLayoutPanel7.Controls.Add(Label199, 2, 7)
        TableLayoutPanel7.Controls.Add(Label198, 2, 6)
        TableLayoutPanel7.Controls.Add(Label66, 2, 5)
        TableLayoutPanel7.Controls.Add(Label197, 0, 10)
        TableLayoutPanel7.Controls.Add(Label64, 0, 0)
        TableLayoutPanel7.Controls.Add(Label67, 2, 0)
        TableLayoutPanel7.Controls.Add(Label69, 1, 0)
        TableLayoutPanel7.Controls.Add(Label70, 0, 1)
        TableLayoutPanel7.Controls.Add(Label71, 0, 2)
        TableLayoutPanel7.Controls.Add(Label72, 0, 3)
        TableLayoutPanel7.Controls.Add(Label73, 0, 4)
        TableLayoutPanel7.Controls.Add(Label74, 2, 1)
        TableLayoutPanel7.Controls.Add(Label75, 2, 2)
        TableLayoutPanel7.Controls.Add(Label76, 2, 3)
        TableLayoutPanel7.Controls.Add(Label77, 2, 4)
        TableLayoutPanel7.Controls.Add(Label78, 0, 5)
        TableLayoutPanel7.Controls.Add(Label79, 0, 6)
        TableLayoutPanel7.Controls.Add(Label194, 0, 7)
        TableLayoutPanel7.Controls.Add(Label195, 0, 8)
        TableLayoutPanel7.Controls.Add(Label196, 0, 9)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnV1, 1, 1)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnV2, 1, 2)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnV3, 1, 3)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnV4, 1, 4)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnH1, 1, 5)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnH2, 1, 6)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnH3, 1, 7)
        TableLayoutPanel7.Controls.Add(chkLblTxPdetEnH4, 1, 8)
        TableLayoutPanel7.Controls.Add(chkLblTxTempSensEn, 1, 9)
        TableLayoutPanel7.Controls.Add(cmbTempSenseCoreEnable, 1, 10)
        TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel7.Name = "TableLayoutPanel7"
        TableLayoutPanel7.RowCount = 11
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        TableLayoutPanel7.Size = New System.Drawing.Size(184, 48)
        TableLayoutPanel7.TabIndex = 5
        '
        'Label202
        '
        Label202.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label202.AutoSize = True
        Label202.Location = New System.Drawing.Point(232, 54)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(1, 1)
        Label202.TabIndex = 40
        Label202.Text = "Temp Sensor Core Enable"
        '
        'Label201
        '
        Label201.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label201.AutoSize = True
        Label201.Location = New System.Drawing.Point(232, 52)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(1, 1)
        Label201.TabIndex = 39
        Label201.Text = "Temp Sensor Engine Enable"
        '
        'Label200
        '
        Label200.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label200.AutoSize = True
        Label200.Location = New System.Drawing.Point(232, 50)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(1, 1)
        Label200.TabIndex = 38
        Label200.Text = "H4 PDET Enable"
        '
        'Label199
        '
        Label199.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label199.AutoSize = True
        Label199.Location = New System.Drawing.Point(232, 48)
        Label199.Name = "Label199"
        Label199.Size = New System.Drawing.Size(1, 1)
        Label199.TabIndex = 37
        Label199.Text = "H3 PDET Enable"
        '
        'Label198
        '
        Label198.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label198.AutoSize = True
        Label198.Location = New System.Drawing.Point(232, 46)
        Label198.Name = "Label198"
        Label198.Size = New System.Drawing.Size(1, 1)
        Label198.TabIndex = 36
        Label198.Text = "H2 PDET Enable"
        '
        'Label66
        '
        Label66.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label66.AutoSize = True
        Label66.Location = New System.Drawing.Point(232, 44)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(1, 1)
        Label66.TabIndex = 35
        Label66.Text = "H1 PDET Enable"
        '
        'Label197
        '
        Label197.Anchor = System.Windows.Forms.AnchorStyles.None
        Label197.AutoSize = True
        Label197.Location = New System.Drawing.Point(28, 54)
        Label197.Name = "Label197"
        Label197.Size = New System.Drawing.Size(69, 1)
        Label197.TabIndex = 25
        Label197.Text = "TSENS_SEL"
        '
        'Label64
        '
        Label64.Anchor = System.Windows.Forms.AnchorStyles.None
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.Location = New System.Drawing.Point(43, 11)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(39, 13)
        Label64.TabIndex = 0
        Label64.Text = "Name"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Label67.Anchor = System.Windows.Forms.AnchorStyles.None
        Label67.AutoSize = True
        Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label67.Location = New System.Drawing.Point(232, 11)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(1, 13)
        Label67.TabIndex = 2
        Label67.Text = "Description"
        Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Label69.Anchor = System.Windows.Forms.AnchorStyles.None
        Label69.AutoSize = True
        Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label69.Location = New System.Drawing.Point(152, 11)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(47, 13)
        Label69.TabIndex = 3
        Label69.Text = "Control"
        '
        'Label70
        '
        Label70.Anchor = System.Windows.Forms.AnchorStyles.None
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(18, 36)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(90, 1)
        Label70.TabIndex = 4
        Label70.Text = "VTX1_PDET_EN"
        '
        'Label71
        '
        Label71.Anchor = System.Windows.Forms.AnchorStyles.None
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(18, 38)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(90, 1)
        Label71.TabIndex = 5
        Label71.Text = "VTX2_PDET_EN"
        '
        'Label72
        '
        Label72.Anchor = System.Windows.Forms.AnchorStyles.None
        Label72.AutoSize = True
        Label72.Location = New System.Drawing.Point(18, 40)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(90, 1)
        Label72.TabIndex = 6
        Label72.Text = "VTX3_PDET_EN"
        '
        'Label73
        '
        Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Label73.AutoSize = True
        Label73.Location = New System.Drawing.Point(18, 42)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(90, 1)
        Label73.TabIndex = 7
        Label73.Text = "VTX4_PDET_EN"
        '
        'Label74
        '
        Label74.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label74.AutoSize = True
        Label74.Location = New System.Drawing.Point(232, 36)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(1, 1)
        Label74.TabIndex = 8
        Label74.Text = "V1 PDET Enable"
        '
        'Label75
        '
        Label75.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(232, 38)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(1, 1)
        Label75.TabIndex = 9
        Label75.Text = "V2 PDET Enable"
        '
        'Label76
        '
        Label76.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label76.AutoSize = True
        Label76.Location = New System.Drawing.Point(232, 40)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(1, 1)
        Label76.TabIndex = 10
        Label76.Text = "V3 PDET Enable"
        '
        'Label77
        '
        Label77.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label77.AutoSize = True
        Label77.Location = New System.Drawing.Point(232, 42)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(1, 1)
        Label77.TabIndex = 11
        Label77.Text = "V4 PDET Enable"
        '
        'Label78
        '
        Label78.Anchor = System.Windows.Forms.AnchorStyles.None
        Label78.AutoSize = True
        Label78.Location = New System.Drawing.Point(17, 44)
        Label78.Name = "Label78"
        Label78.Size = New System.Drawing.Size(91, 1)
        Label78.TabIndex = 20
        Label78.Text = "HTX1_PDET_EN"
        '
        'Label79
        '
        Label79.Anchor = System.Windows.Forms.AnchorStyles.None
        Label79.AutoSize = True
        Label79.Location = New System.Drawing.Point(17, 46)
        Label79.Name = "Label79"
        Label79.Size = New System.Drawing.Size(91, 1)
        Label79.TabIndex = 21
        Label79.Text = "HTX2_PDET_EN"
        '
        'Label194
        '
        Label194.Anchor = System.Windows.Forms.AnchorStyles.None
        Label194.AutoSize = True
        Label194.Location = New System.Drawing.Point(17, 48)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(91, 1)
        Label194.TabIndex = 22
        Label194.Text = "HTX3_PDET_EN"
        '
        'Label195
        '
        Label195.Anchor = System.Windows.Forms.AnchorStyles.None
        Label195.AutoSize = True
        Label195.Location = New System.Drawing.Point(17, 50)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(91, 1)
        Label195.TabIndex = 23
        Label195.Text = "HTX4_PDET_EN"
        '
        'Label196
        '
        Label196.Anchor = System.Windows.Forms.AnchorStyles.None
        Label196.AutoSize = True
        Label196.Location = New System.Drawing.Point(31, 52)
        Label196.Name = "Label196"
        Label196.Size = New System.Drawing.Size(64, 1)
        Label196.TabIndex = 24
        Label196.Text = "TSENS_EN"
        '
        'chkLblTxPdetEnV1
        '
        chkLblTxPdetEnV1.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnV1.Checked = False
        chkLblTxPdetEnV1.Location = New System.Drawing.Point(131, 39)
        chkLblTxPdetEnV1.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnV1.Name = "chkLblTxPdetEnV1"
        chkLblTxPdetEnV1.SeparateLabel = True
        chkLblTxPdetEnV1.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnV1.TabIndex = 14
        chkLblTxPdetEnV1.TextCheckbox = ""
        chkLblTxPdetEnV1.TextChecked = "Enabled"
        chkLblTxPdetEnV1.TextUnchecked = "Disabled"
        chkLblTxPdetEnV1.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnV2
        '
        chkLblTxPdetEnV2.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnV2.Checked = False
        chkLblTxPdetEnV2.Location = New System.Drawing.Point(131, 41)
        chkLblTxPdetEnV2.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnV2.Name = "chkLblTxPdetEnV2"
        chkLblTxPdetEnV2.SeparateLabel = True
        chkLblTxPdetEnV2.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnV2.TabIndex = 26
        chkLblTxPdetEnV2.TextCheckbox = ""
        chkLblTxPdetEnV2.TextChecked = "Enabled"
        chkLblTxPdetEnV2.TextUnchecked = "Disabled"
        chkLblTxPdetEnV2.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnV3
        '
        chkLblTxPdetEnV3.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnV3.Checked = False
        chkLblTxPdetEnV3.Location = New System.Drawing.Point(131, 43)
        chkLblTxPdetEnV3.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnV3.Name = "chkLblTxPdetEnV3"
        chkLblTxPdetEnV3.SeparateLabel = True
        chkLblTxPdetEnV3.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnV3.TabIndex = 27
        chkLblTxPdetEnV3.TextCheckbox = ""
        chkLblTxPdetEnV3.TextChecked = "Enabled"
        chkLblTxPdetEnV3.TextUnchecked = "Disabled"
        chkLblTxPdetEnV3.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnV4
        '
        chkLblTxPdetEnV4.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnV4.Checked = False
        chkLblTxPdetEnV4.Location = New System.Drawing.Point(131, 45)
        chkLblTxPdetEnV4.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnV4.Name = "chkLblTxPdetEnV4"
        chkLblTxPdetEnV4.SeparateLabel = True
        chkLblTxPdetEnV4.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnV4.TabIndex = 28
        chkLblTxPdetEnV4.TextCheckbox = ""
        chkLblTxPdetEnV4.TextChecked = "Enabled"
        chkLblTxPdetEnV4.TextUnchecked = "Disabled"
        chkLblTxPdetEnV4.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnH1
        '
        chkLblTxPdetEnH1.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnH1.Checked = False
        chkLblTxPdetEnH1.Location = New System.Drawing.Point(131, 47)
        chkLblTxPdetEnH1.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnH1.Name = "chkLblTxPdetEnH1"
        chkLblTxPdetEnH1.SeparateLabel = True
        chkLblTxPdetEnH1.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnH1.TabIndex = 29
        chkLblTxPdetEnH1.TextCheckbox = ""
        chkLblTxPdetEnH1.TextChecked = "Enabled"
        chkLblTxPdetEnH1.TextUnchecked = "Disabled"
        chkLblTxPdetEnH1.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnH2
        '
        chkLblTxPdetEnH2.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnH2.Checked = False
        chkLblTxPdetEnH2.Location = New System.Drawing.Point(131, 49)
        chkLblTxPdetEnH2.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnH2.Name = "chkLblTxPdetEnH2"
        chkLblTxPdetEnH2.SeparateLabel = True
        chkLblTxPdetEnH2.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnH2.TabIndex = 30
        chkLblTxPdetEnH2.TextCheckbox = ""
        chkLblTxPdetEnH2.TextChecked = "Enabled"
        chkLblTxPdetEnH2.TextUnchecked = "Disabled"
        chkLblTxPdetEnH2.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnH3
        '
        chkLblTxPdetEnH3.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnH3.Checked = False
        chkLblTxPdetEnH3.Location = New System.Drawing.Point(131, 51)
        chkLblTxPdetEnH3.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnH3.Name = "chkLblTxPdetEnH3"
        chkLblTxPdetEnH3.SeparateLabel = True
        chkLblTxPdetEnH3.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnH3.TabIndex = 31
        chkLblTxPdetEnH3.TextCheckbox = ""
        chkLblTxPdetEnH3.TextChecked = "Enabled"
        chkLblTxPdetEnH3.TextUnchecked = "Disabled"
        chkLblTxPdetEnH3.ToolTipCheckBoxHint = ""
        '
        'chkLblTxPdetEnH4
        '
        chkLblTxPdetEnH4.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxPdetEnH4.Checked = False
        chkLblTxPdetEnH4.Location = New System.Drawing.Point(131, 53)
        chkLblTxPdetEnH4.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxPdetEnH4.Name = "chkLblTxPdetEnH4"
        chkLblTxPdetEnH4.SeparateLabel = True
        chkLblTxPdetEnH4.Size = New System.Drawing.Size(89, 30)
        chkLblTxPdetEnH4.TabIndex = 32
        chkLblTxPdetEnH4.TextCheckbox = ""
        chkLblTxPdetEnH4.TextChecked = "Enabled"
        chkLblTxPdetEnH4.TextUnchecked = "Disabled"
        chkLblTxPdetEnH4.ToolTipCheckBoxHint = ""
        '
        'chkLblTxTempSensEn
        '
        chkLblTxTempSensEn.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTxTempSensEn.Checked = False
        chkLblTxTempSensEn.Location = New System.Drawing.Point(131, 55)
        chkLblTxTempSensEn.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTxTempSensEn.Name = "chkLblTxTempSensEn"
        chkLblTxTempSensEn.SeparateLabel = True
        chkLblTxTempSensEn.Size = New System.Drawing.Size(89, 30)
        chkLblTxTempSensEn.TabIndex = 33
        chkLblTxTempSensEn.TextCheckbox = ""
        chkLblTxTempSensEn.TextChecked = "Enabled"
        chkLblTxTempSensEn.TextUnchecked = "Disabled"
        chkLblTxTempSensEn.ToolTipCheckBoxHint = ""
        '
        'cmbTempSenseCoreEnable
        '
        cmbTempSenseCoreEnable.Anchor = System.Windows.Forms.AnchorStyles.None
        cmbTempSenseCoreEnable.FormattingEnabled = True
        cmbTempSenseCoreEnable.Items.AddRange(New Object() {"0 : V1", "1 : V2", "2 : V3", "3 : V4", "4 : H1", "5 : H2", "6 : H3", "7 : H4", "8 : CORE"})
        cmbTempSenseCoreEnable.Location = New System.Drawing.Point(129, 57)
        cmbTempSenseCoreEnable.Name = "cmbTempSenseCoreEnable"
        cmbTempSenseCoreEnable.Size = New System.Drawing.Size(94, 21)
        cmbTempSenseCoreEnable.TabIndex = 34
        cmbTempSenseCoreEnable.Text = "0 : V1"
        '
        'TabPage9
        '
        TabPage9.Controls.Add(TableLayoutPanel22)
        TabPage9.Location = New System.Drawing.Point(4, 22)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New System.Drawing.Size(184, 48)
        TabPage9.TabIndex = 3
        TabPage9.Text = "Bias"
        TabPage9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel22
        '
        TableLayoutPanel22.CellBorderStyle = TableLayoutPanelCellBorderStyle.OutsetDouble
        TableLayoutPanel22.ColumnCount = 3
        TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 147.0!))
        TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 92.0!))
        TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel22.Controls.Add(Label225, 2, 6)
        TableLayoutPanel22.Controls.Add(Label226, 2, 5)
        TableLayoutPanel22.Controls.Add(Label228, 0, 0)
        TableLayoutPanel22.Controls.Add(Label229, 2, 0)
        TableLayoutPanel22.Controls.Add(Label230, 1, 0)
        TableLayoutPanel22.Controls.Add(Label231, 0, 1)
        TableLayoutPanel22.Controls.Add(Label232, 0, 2)
        TableLayoutPanel22.Controls.Add(Label233, 0, 3)
        TableLayoutPanel22.Controls.Add(Label234, 0, 4)
        TableLayoutPanel22.Controls.Add(Label235, 2, 1)
        TableLayoutPanel22.Controls.Add(Label236, 2, 2)
        TableLayoutPanel22.Controls.Add(Label237, 2, 3)
        TableLayoutPanel22.Controls.Add(Label264, 2, 4)
        TableLayoutPanel22.Controls.Add(Label323, 0, 5)
        TableLayoutPanel22.Controls.Add(Label324, 0, 6)
        TableLayoutPanel22.Controls.Add(chkLblTsensChopperEn, 1, 1)
        TableLayoutPanel22.Controls.Add(chkLblPdetBiasEn, 1, 2)
        TableLayoutPanel22.Controls.Add(nudPdetPdetBiasCtrl, 1, 3)
        TableLayoutPanel22.Controls.Add(nudPdetBiasProfile, 1, 4)
        TableLayoutPanel22.Controls.Add(nudPdetBiasBufCtrl, 1, 5)
        TableLayoutPanel22.Controls.Add(nudPdetBiasBufProfile, 1, 6)
        TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel22.Name = "TableLayoutPanel22"
        TableLayoutPanel22.RowCount = 7
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel22.Size = New System.Drawing.Size(184, 48)
        TableLayoutPanel22.TabIndex = 6
        '
        'Label225
        '
        Label225.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label225.AutoSize = True
        Label225.Location = New System.Drawing.Point(251, 51)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(1, 1)
        Label225.TabIndex = 36
        Label225.Text = "Power Detector Bias Buffer Profile"
        '
        'Label226
        '
        Label226.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label226.AutoSize = True
        Label226.Location = New System.Drawing.Point(251, 48)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(1, 1)
        Label226.TabIndex = 35
        Label226.Text = "Power Detector Bias Buffer Control"
        '
        'Label228
        '
        Label228.Anchor = System.Windows.Forms.AnchorStyles.None
        Label228.AutoSize = True
        Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label228.Location = New System.Drawing.Point(57, 11)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(39, 13)
        Label228.TabIndex = 0
        Label228.Text = "Name"
        Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label229
        '
        Label229.Anchor = System.Windows.Forms.AnchorStyles.None
        Label229.AutoSize = True
        Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label229.Location = New System.Drawing.Point(251, 11)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(1, 13)
        Label229.TabIndex = 2
        Label229.Text = "Description"
        Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label230
        '
        Label230.Anchor = System.Windows.Forms.AnchorStyles.None
        Label230.AutoSize = True
        Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label230.Location = New System.Drawing.Point(175, 11)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(47, 13)
        Label230.TabIndex = 3
        Label230.Text = "Control"
        '
        'Label231
        '
        Label231.Anchor = System.Windows.Forms.AnchorStyles.None
        Label231.AutoSize = True
        Label231.Location = New System.Drawing.Point(15, 36)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(122, 1)
        Label231.TabIndex = 4
        Label231.Text = "TSENS_CHOPPER_EN"
        '
        'Label232
        '
        Label232.Anchor = System.Windows.Forms.AnchorStyles.None
        Label232.AutoSize = True
        Label232.Location = New System.Drawing.Point(33, 39)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(87, 1)
        Label232.TabIndex = 5
        Label232.Text = "PDET_BIAS_EN"
        '
        'Label233
        '
        Label233.Anchor = System.Windows.Forms.AnchorStyles.None
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(26, 42)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(100, 1)
        Label233.TabIndex = 6
        Label233.Text = "PDET_BIAS_CTRL"
        '
        'Label234
        '
        Label234.Anchor = System.Windows.Forms.AnchorStyles.None
        Label234.AutoSize = True
        Label234.Location = New System.Drawing.Point(26, 45)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(101, 1)
        Label234.TabIndex = 7
        Label234.Text = "PDET_BIAS_PROF"
        '
        'Label235
        '
        Label235.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label235.AutoSize = True
        Label235.Location = New System.Drawing.Point(251, 36)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(1, 1)
        Label235.TabIndex = 8
        Label235.Text = "Temp Sensor Chopper Enable"
        '
        'Label236
        '
        Label236.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label236.AutoSize = True
        Label236.Location = New System.Drawing.Point(251, 39)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(1, 1)
        Label236.TabIndex = 9
        Label236.Text = "Power Detector Bias Enable"
        '
        'Label237
        '
        Label237.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label237.AutoSize = True
        Label237.Location = New System.Drawing.Point(251, 42)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(1, 1)
        Label237.TabIndex = 10
        Label237.Text = "Power Detector Bias Control"
        '
        'Label264
        '
        Label264.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label264.AutoSize = True
        Label264.Location = New System.Drawing.Point(251, 45)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(1, 1)
        Label264.TabIndex = 11
        Label264.Text = "Power Detector Bias Profile"
        '
        'Label323
        '
        Label323.Anchor = System.Windows.Forms.AnchorStyles.None
        Label323.AutoSize = True
        Label323.Location = New System.Drawing.Point(13, 48)
        Label323.Name = "Label323"
        Label323.Size = New System.Drawing.Size(127, 1)
        Label323.TabIndex = 20
        Label323.Text = "PDET_BIAS_BUF_CTRL"
        '
        'Label324
        '
        Label324.Anchor = System.Windows.Forms.AnchorStyles.None
        Label324.AutoSize = True
        Label324.Location = New System.Drawing.Point(12, 51)
        Label324.Name = "Label324"
        Label324.Size = New System.Drawing.Size(128, 1)
        Label324.TabIndex = 21
        Label324.Text = "PDET_BIAS_BUF_PROF"
        '
        'chkLblTsensChopperEn
        '
        chkLblTsensChopperEn.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblTsensChopperEn.Checked = False
        chkLblTsensChopperEn.Location = New System.Drawing.Point(165, 39)
        chkLblTsensChopperEn.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblTsensChopperEn.Name = "chkLblTsensChopperEn"
        chkLblTsensChopperEn.SeparateLabel = True
        chkLblTsensChopperEn.Size = New System.Drawing.Size(67, 30)
        chkLblTsensChopperEn.TabIndex = 14
        chkLblTsensChopperEn.TextCheckbox = ""
        chkLblTsensChopperEn.TextChecked = "Enabled"
        chkLblTsensChopperEn.TextUnchecked = "Disabled"
        chkLblTsensChopperEn.ToolTipCheckBoxHint = ""
        '
        'chkLblPdetBiasEn
        '
        chkLblPdetBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblPdetBiasEn.Checked = False
        chkLblPdetBiasEn.Location = New System.Drawing.Point(165, 42)
        chkLblPdetBiasEn.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblPdetBiasEn.Name = "chkLblPdetBiasEn"
        chkLblPdetBiasEn.SeparateLabel = True
        chkLblPdetBiasEn.Size = New System.Drawing.Size(67, 30)
        chkLblPdetBiasEn.TabIndex = 26
        chkLblPdetBiasEn.TextCheckbox = ""
        chkLblPdetBiasEn.TextChecked = "Enabled"
        chkLblPdetBiasEn.TextUnchecked = "Disabled"
        chkLblPdetBiasEn.ToolTipCheckBoxHint = ""
        '
        'nudPdetPdetBiasCtrl
        '
        nudPdetPdetBiasCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPdetPdetBiasCtrl.Location = New System.Drawing.Point(165, 45)
        nudPdetPdetBiasCtrl.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudPdetPdetBiasCtrl.Name = "nudPdetPdetBiasCtrl"
        nudPdetPdetBiasCtrl.Size = New System.Drawing.Size(67, 20)
        nudPdetPdetBiasCtrl.TabIndex = 37
        nudPdetPdetBiasCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudPdetBiasProfile
        '
        nudPdetBiasProfile.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPdetBiasProfile.Location = New System.Drawing.Point(165, 48)
        nudPdetBiasProfile.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        nudPdetBiasProfile.Name = "nudPdetBiasProfile"
        nudPdetBiasProfile.Size = New System.Drawing.Size(67, 20)
        nudPdetBiasProfile.TabIndex = 38
        nudPdetBiasProfile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudPdetBiasBufCtrl
        '
        nudPdetBiasBufCtrl.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPdetBiasBufCtrl.Location = New System.Drawing.Point(165, 51)
        nudPdetBiasBufCtrl.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        nudPdetBiasBufCtrl.Name = "nudPdetBiasBufCtrl"
        nudPdetBiasBufCtrl.Size = New System.Drawing.Size(67, 20)
        nudPdetBiasBufCtrl.TabIndex = 39
        nudPdetBiasBufCtrl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudPdetBiasBufProfile
        '
        nudPdetBiasBufProfile.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPdetBiasBufProfile.Location = New System.Drawing.Point(165, 54)
        nudPdetBiasBufProfile.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        nudPdetBiasBufProfile.Name = "nudPdetBiasBufProfile"
        nudPdetBiasBufProfile.Size = New System.Drawing.Size(67, 20)
        nudPdetBiasBufProfile.TabIndex = 40
        nudPdetBiasBufProfile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage19
        '
        TabPage19.Controls.Add(TableLayoutPanel32)
        TabPage19.Location = New System.Drawing.Point(4, 22)
        TabPage19.Name = "TabPage19"
        TabPage19.Size = New System.Drawing.Size(184, 48)
        TabPage19.TabIndex = 4
        TabPage19.Text = "PCM"
        TabPage19.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel32
        '
        TableLayoutPanel32.CellBorderStyle = TableLayoutPanelCellBorderStyle.OutsetDouble
        TableLayoutPanel32.ColumnCount = 3
        TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel32.Controls.Add(TableLayoutPanel36, 1, 6)
        TableLayoutPanel32.Controls.Add(TableLayoutPanel35, 1, 5)
        TableLayoutPanel32.Controls.Add(Label437, 0, 0)
        TableLayoutPanel32.Controls.Add(Label442, 1, 0)
        TableLayoutPanel32.Controls.Add(Label443, 2, 0)
        TableLayoutPanel32.Controls.Add(Label444, 0, 1)
        TableLayoutPanel32.Controls.Add(Label458, 2, 1)
        TableLayoutPanel32.Controls.Add(chkLblPcmStart, 1, 1)
        TableLayoutPanel32.Controls.Add(Label454, 2, 2)
        TableLayoutPanel32.Controls.Add(Label453, 2, 3)
        TableLayoutPanel32.Controls.Add(cmbPcmChSelect, 1, 2)
        TableLayoutPanel32.Controls.Add(Label452, 0, 2)
        TableLayoutPanel32.Controls.Add(Label451, 0, 3)
        TableLayoutPanel32.Controls.Add(nudPcmClkDiv, 1, 3)
        TableLayoutPanel32.Controls.Add(Label436, 0, 4)
        TableLayoutPanel32.Controls.Add(Label426, 0, 5)
        TableLayoutPanel32.Controls.Add(Label448, 0, 6)
        TableLayoutPanel32.Controls.Add(Label449, 2, 4)
        TableLayoutPanel32.Controls.Add(Label450, 2, 5)
        TableLayoutPanel32.Controls.Add(Label455, 2, 6)
        TableLayoutPanel32.Controls.Add(TableLayoutPanel34, 1, 4)
        TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel32.Location = New System.Drawing.Point(0, 0)
        TableLayoutPanel32.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel32.Name = "TableLayoutPanel32"
        TableLayoutPanel32.RowCount = 7
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel32.Size = New System.Drawing.Size(184, 48)
        TableLayoutPanel32.TabIndex = 5
        '
        'TableLayoutPanel36
        '
        TableLayoutPanel36.ColumnCount = 1
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel36.Controls.Add(btnReadPcmData3, 0, 0)
        TableLayoutPanel36.Controls.Add(nudPcmData3, 0, 1)
        TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel36.Location = New System.Drawing.Point(126, 51)
        TableLayoutPanel36.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel36.Name = "TableLayoutPanel36"
        TableLayoutPanel36.RowCount = 2
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel36.Size = New System.Drawing.Size(154, 1)
        TableLayoutPanel36.TabIndex = 51
        '
        'btnReadPcmData3
        '
        btnReadPcmData3.Anchor = System.Windows.Forms.AnchorStyles.None
        btnReadPcmData3.Location = New System.Drawing.Point(39, 3)
        btnReadPcmData3.MinimumSize = New System.Drawing.Size(75, 23)
        btnReadPcmData3.Name = "btnReadPcmData3"
        btnReadPcmData3.Size = New System.Drawing.Size(75, 23)
        btnReadPcmData3.TabIndex = 0
        btnReadPcmData3.Text = "Read"
        btnReadPcmData3.UseVisualStyleBackColor = True
        '
        'nudPcmData3
        '
        nudPcmData3.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPcmData3.Hexadecimal = True
        nudPcmData3.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        nudPcmData3.Location = New System.Drawing.Point(47, 3)
        nudPcmData3.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        nudPcmData3.Name = "nudPcmData3"
        nudPcmData3.ReadOnly = True
        nudPcmData3.Size = New System.Drawing.Size(60, 20)
        nudPcmData3.TabIndex = 1
        nudPcmData3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel35
        '
        TableLayoutPanel35.ColumnCount = 1
        TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel35.Controls.Add(btnReadPcmData2, 0, 0)
        TableLayoutPanel35.Controls.Add(nudPcmData2, 0, 1)
        TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel35.Location = New System.Drawing.Point(126, 48)
        TableLayoutPanel35.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel35.Name = "TableLayoutPanel35"
        TableLayoutPanel35.RowCount = 2
        TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel35.Size = New System.Drawing.Size(154, 1)
        TableLayoutPanel35.TabIndex = 50
        '
        'btnReadPcmData2
        '
        btnReadPcmData2.Anchor = System.Windows.Forms.AnchorStyles.None
        btnReadPcmData2.Location = New System.Drawing.Point(39, 3)
        btnReadPcmData2.MinimumSize = New System.Drawing.Size(75, 23)
        btnReadPcmData2.Name = "btnReadPcmData2"
        btnReadPcmData2.Size = New System.Drawing.Size(75, 23)
        btnReadPcmData2.TabIndex = 0
        btnReadPcmData2.Text = "Read"
        btnReadPcmData2.UseVisualStyleBackColor = True
        '
        'nudPcmData2
        '
        nudPcmData2.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPcmData2.Hexadecimal = True
        nudPcmData2.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        nudPcmData2.Location = New System.Drawing.Point(47, 3)
        nudPcmData2.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        nudPcmData2.Name = "nudPcmData2"
        nudPcmData2.ReadOnly = True
        nudPcmData2.Size = New System.Drawing.Size(60, 20)
        nudPcmData2.TabIndex = 1
        nudPcmData2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label437
        '
        Label437.Anchor = System.Windows.Forms.AnchorStyles.None
        Label437.AutoSize = True
        Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label437.Location = New System.Drawing.Point(43, 11)
        Label437.Name = "Label437"
        Label437.Size = New System.Drawing.Size(39, 13)
        Label437.TabIndex = 0
        Label437.Text = "Name"
        Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label442
        '
        Label442.Anchor = System.Windows.Forms.AnchorStyles.None
        Label442.AutoSize = True
        Label442.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label442.Location = New System.Drawing.Point(179, 11)
        Label442.Name = "Label442"
        Label442.Size = New System.Drawing.Size(47, 13)
        Label442.TabIndex = 1
        Label442.Text = "Control"
        Label442.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label443
        '
        Label443.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label443.AutoSize = True
        Label443.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label443.Location = New System.Drawing.Point(286, 11)
        Label443.Name = "Label443"
        Label443.Size = New System.Drawing.Size(1, 13)
        Label443.TabIndex = 2
        Label443.Text = "Description"
        Label443.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label444
        '
        Label444.Anchor = System.Windows.Forms.AnchorStyles.None
        Label444.AutoSize = True
        Label444.Location = New System.Drawing.Point(28, 36)
        Label444.Name = "Label444"
        Label444.Size = New System.Drawing.Size(69, 1)
        Label444.TabIndex = 3
        Label444.Text = "PCM START"
        '
        'Label458
        '
        Label458.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label458.AutoSize = True
        Label458.Location = New System.Drawing.Point(286, 36)
        Label458.Name = "Label458"
        Label458.Size = New System.Drawing.Size(1, 1)
        Label458.TabIndex = 16
        Label458.Text = "PCM Start"
        '
        'chkLblPcmStart
        '
        chkLblPcmStart.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLblPcmStart.Checked = False
        chkLblPcmStart.Location = New System.Drawing.Point(158, 39)
        chkLblPcmStart.MinimumSize = New System.Drawing.Size(50, 30)
        chkLblPcmStart.Name = "chkLblPcmStart"
        chkLblPcmStart.SeparateLabel = True
        chkLblPcmStart.Size = New System.Drawing.Size(89, 30)
        chkLblPcmStart.TabIndex = 17
        chkLblPcmStart.TextCheckbox = ""
        chkLblPcmStart.TextChecked = "Start PCM"
        chkLblPcmStart.TextUnchecked = "Idle"
        chkLblPcmStart.ToolTipCheckBoxHint = ""
        '
        'Label454
        '
        Label454.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label454.AutoSize = True
        Label454.Location = New System.Drawing.Point(286, 39)
        Label454.Name = "Label454"
        Label454.Size = New System.Drawing.Size(1, 1)
        Label454.TabIndex = 12
        Label454.Text = "PCM Channel Selection"
        '
        'Label453
        '
        Label453.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label453.AutoSize = True
        Label453.Location = New System.Drawing.Point(286, 42)
        Label453.Name = "Label453"
        Label453.Size = New System.Drawing.Size(1, 1)
        Label453.TabIndex = 11
        Label453.Text = "PCM Clock Divider : Duration = Tspi_clk / (PCM CLK DIV + 1)"
        '
        'cmbPcmChSelect
        '
        cmbPcmChSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        cmbPcmChSelect.FormattingEnabled = True
        cmbPcmChSelect.Items.AddRange(New Object() {"0 : BJT Ring Oscillator", "1 : R Ring Oscillator", "2 : RC Ring Oscillator"})
        cmbPcmChSelect.Location = New System.Drawing.Point(133, 42)
        cmbPcmChSelect.Name = "cmbPcmChSelect"
        cmbPcmChSelect.Size = New System.Drawing.Size(140, 21)
        cmbPcmChSelect.TabIndex = 43
        cmbPcmChSelect.Text = "0 : BJT Ring Oscillator"
        '
        'Label452
        '
        Label452.Anchor = System.Windows.Forms.AnchorStyles.None
        Label452.AutoSize = True
        Label452.Location = New System.Drawing.Point(27, 39)
        Label452.Name = "Label452"
        Label452.Size = New System.Drawing.Size(71, 1)
        Label452.TabIndex = 8
        Label452.Text = "PCM CH SEL"
        '
        'Label451
        '
        Label451.Anchor = System.Windows.Forms.AnchorStyles.None
        Label451.AutoSize = True
        Label451.Location = New System.Drawing.Point(26, 42)
        Label451.Name = "Label451"
        Label451.Size = New System.Drawing.Size(74, 1)
        Label451.TabIndex = 7
        Label451.Text = "PCM CLK DIV"
        '
        'nudPcmClkDiv
        '
        nudPcmClkDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPcmClkDiv.Location = New System.Drawing.Point(173, 45)
        nudPcmClkDiv.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        nudPcmClkDiv.Name = "nudPcmClkDiv"
        nudPcmClkDiv.Size = New System.Drawing.Size(60, 20)
        nudPcmClkDiv.TabIndex = 21
        nudPcmClkDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label436
        '
        Label436.Anchor = System.Windows.Forms.AnchorStyles.None
        Label436.AutoSize = True
        Label436.Location = New System.Drawing.Point(29, 45)
        Label436.Name = "Label436"
        Label436.Size = New System.Drawing.Size(68, 1)
        Label436.TabIndex = 23
        Label436.Text = "DATA PCM1"
        '
        'Label426
        '
        Label426.Anchor = System.Windows.Forms.AnchorStyles.None
        Label426.AutoSize = True
        Label426.Location = New System.Drawing.Point(29, 48)
        Label426.Name = "Label426"
        Label426.Size = New System.Drawing.Size(68, 1)
        Label426.TabIndex = 44
        Label426.Text = "DATA PCM2"
        '
        'Label448
        '
        Label448.Anchor = System.Windows.Forms.AnchorStyles.None
        Label448.AutoSize = True
        Label448.Location = New System.Drawing.Point(29, 51)
        Label448.Name = "Label448"
        Label448.Size = New System.Drawing.Size(68, 1)
        Label448.TabIndex = 45
        Label448.Text = "DATA PCM3"
        '
        'Label449
        '
        Label449.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label449.AutoSize = True
        Label449.Location = New System.Drawing.Point(286, 45)
        Label449.Name = "Label449"
        Label449.Size = New System.Drawing.Size(1, 1)
        Label449.TabIndex = 46
        Label449.Text = "PCM Data Register 1"
        '
        'Label450
        '
        Label450.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label450.AutoSize = True
        Label450.Location = New System.Drawing.Point(286, 48)
        Label450.Name = "Label450"
        Label450.Size = New System.Drawing.Size(1, 1)
        Label450.TabIndex = 47
        Label450.Text = "PCM Data Register 2"
        '
        'Label455
        '
        Label455.Anchor = System.Windows.Forms.AnchorStyles.Left
        Label455.AutoSize = True
        Label455.Location = New System.Drawing.Point(286, 51)
        Label455.Name = "Label455"
        Label455.Size = New System.Drawing.Size(1, 1)
        Label455.TabIndex = 48
        Label455.Text = "PCM Data Register 3"
        '
        'TableLayoutPanel34
        '
        TableLayoutPanel34.ColumnCount = 1
        TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        TableLayoutPanel34.Controls.Add(btnReadPcmData1, 0, 0)
        TableLayoutPanel34.Controls.Add(nudPcmData1, 0, 1)
        TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        TableLayoutPanel34.Location = New System.Drawing.Point(126, 45)
        TableLayoutPanel34.Margin = New System.Windows.Forms.Padding(0)
        TableLayoutPanel34.Name = "TableLayoutPanel34"
        TableLayoutPanel34.RowCount = 2
        TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        TableLayoutPanel34.Size = New System.Drawing.Size(154, 1)
        TableLayoutPanel34.TabIndex = 49
        '
        'btnReadPcmData1
        '
        btnReadPcmData1.Anchor = System.Windows.Forms.AnchorStyles.None
        btnReadPcmData1.Location = New System.Drawing.Point(39, 3)
        btnReadPcmData1.MinimumSize = New System.Drawing.Size(75, 23)
        btnReadPcmData1.Name = "btnReadPcmData1"
        btnReadPcmData1.Size = New System.Drawing.Size(75, 23)
        btnReadPcmData1.TabIndex = 0
        btnReadPcmData1.Text = "Read"
        btnReadPcmData1.UseVisualStyleBackColor = True
        '
        'nudPcmData1
        '
        nudPcmData1.Anchor = System.Windows.Forms.AnchorStyles.None
        nudPcmData1.Hexadecimal = True
        nudPcmData1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        nudPcmData1.Location = New System.Drawing.Point(47, 3)
        nudPcmData1.Maximum = New Decimal(New Integer() {4095, 0, 0, 0})
        nudPcmData1.Name = "nudPcmData1"
        nudPcmData1.ReadOnly = True
        nudPcmData1.Size = New System.Drawing.Size(60, 20)
        nudPcmData1.TabIndex = 1
        nudPcmData1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabPageLog
        '
        tabPageLog.Controls.Add(TableLayoutPanel10)
        tabPageLog.Location = New System.Drawing.Point(4, 22)
        tabPageLog.Name = "tabPageLog"
    End Sub
End Class
