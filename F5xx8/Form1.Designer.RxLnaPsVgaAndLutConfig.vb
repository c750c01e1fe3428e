Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.chkRxLna1PtatSelectV.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.chkRxLna1PtatSelectV.Size = New System.Drawing.Size(184, 48)
        Me.chkRxLna1PtatSelectV.TabIndex = 9
        '
        'chkLblLnaSwGPIO
        '
        Me.chkLblLnaSwGPIO.BackColor = System.Drawing.Color.White
        Me.chkLblLnaSwGPIO.Checked = True
        Me.chkRxLna1PtatSelectV.SetColumnSpan(Me.chkLblLnaSwGPIO, 2)
        Me.chkLblLnaSwGPIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblLnaSwGPIO.Location = New System.Drawing.Point(126, 36)
        Me.chkLblLnaSwGPIO.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblLnaSwGPIO.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblLnaSwGPIO.Name = "chkLblLnaSwGPIO"
        Me.chkLblLnaSwGPIO.SeparateLabel = True
        Me.chkLblLnaSwGPIO.Size = New System.Drawing.Size(203, 50)
        Me.chkLblLnaSwGPIO.TabIndex = 57
        Me.chkLblLnaSwGPIO.TextCheckbox = ""
        Me.chkLblLnaSwGPIO.TextChecked = "Max Gain (1)"
        Me.chkLblLnaSwGPIO.TextUnchecked = "Linearity Mode (0)"
        Me.chkLblLnaSwGPIO.ToolTipCheckBoxHint = ""
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(335, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1, 1)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "LNA 2 PTAT Select 0 = PTAT  |  1 = PTAT² "
        '
        'Label152
        '
        Me.Label152.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(335, 122)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(1, 1)
        Me.Label152.TabIndex = 8
        Me.Label152.Text = "External Linearity Pin Enable"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(16, 122)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(93, 1)
        Me.Label250.TabIndex = 6
        Me.Label250.Text = "Lin Ext Pin Enable"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label251
        '
        Me.Label251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.Location = New System.Drawing.Point(43, 97)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(39, 13)
        Me.Label251.TabIndex = 0
        Me.Label251.Text = "Name"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.Location = New System.Drawing.Point(151, 97)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(50, 13)
        Me.Label252.TabIndex = 1
        Me.Label252.Text = "Vertical"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label253
        '
        Me.Label253.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.Location = New System.Drawing.Point(335, 97)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(1, 13)
        Me.Label253.TabIndex = 2
        Me.Label253.Text = "Description"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label254.AutoSize = True
        Me.Label254.Location = New System.Drawing.Point(16, 110)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(94, 1)
        Me.Label254.TabIndex = 3
        Me.Label254.Text = "Linearity Mode Sel"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label255
        '
        Me.Label255.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label255.AutoSize = True
        Me.Label255.Location = New System.Drawing.Point(335, 110)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(1, 1)
        Me.Label255.TabIndex = 5
        Me.Label255.Text = "LNA Linearity Control"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkLblRxLinModeExtPinEnV
        '
        Me.chkLblRxLinModeExtPinEnV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLinModeExtPinEnV.Checked = True
        Me.chkLblRxLinModeExtPinEnV.Location = New System.Drawing.Point(129, 125)
        Me.chkLblRxLinModeExtPinEnV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLinModeExtPinEnV.Name = "chkLblRxLinModeExtPinEnV"
        Me.chkLblRxLinModeExtPinEnV.SeparateLabel = True
        Me.chkLblRxLinModeExtPinEnV.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxLinModeExtPinEnV.TabIndex = 15
        Me.chkLblRxLinModeExtPinEnV.TextCheckbox = ""
        Me.chkLblRxLinModeExtPinEnV.TextChecked = "Ext Pin Enabled"
        Me.chkLblRxLinModeExtPinEnV.TextUnchecked = "Ext Pin Disabled"
        Me.chkLblRxLinModeExtPinEnV.ToolTipCheckBoxHint = ""
        '
        'Label256
        '
        Me.Label256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label256.AutoSize = True
        Me.Label256.Location = New System.Drawing.Point(33, 98)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(60, 1)
        Me.Label256.TabIndex = 10
        Me.Label256.Text = "LNA 1 Bias"
        '
        'Label257
        '
        Me.Label257.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label257.AutoSize = True
        Me.Label257.Location = New System.Drawing.Point(335, 98)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(1, 1)
        Me.Label257.TabIndex = 18
        Me.Label257.Text = "LNA 1 Bias Current"
        '
        'Label258
        '
        Me.Label258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label258.AutoSize = True
        Me.Label258.Location = New System.Drawing.Point(12, 86)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(101, 1)
        Me.Label258.TabIndex = 11
        Me.Label258.Text = "LNA 1 PTAT Select"
        '
        'Label259
        '
        Me.Label259.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label259.AutoSize = True
        Me.Label259.Location = New System.Drawing.Point(335, 86)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(1, 1)
        Me.Label259.TabIndex = 20
        Me.Label259.Text = "LNA 1 PTAT Select 0 = PTAT  |  1 = PTAT² "
        '
        'Label260
        '
        Me.Label260.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(33, 74)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(60, 1)
        Me.Label260.TabIndex = 12
        Me.Label260.Text = "LNA 2 Bias"
        '
        'Label261
        '
        Me.Label261.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label261.AutoSize = True
        Me.Label261.Location = New System.Drawing.Point(335, 74)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(1, 1)
        Me.Label261.TabIndex = 22
        Me.Label261.Text = "LNA 2 Bias Current Setting"
        '
        'Label262
        '
        Me.Label262.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label262.AutoSize = True
        Me.Label262.Location = New System.Drawing.Point(12, 62)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(101, 1)
        Me.Label262.TabIndex = 13
        Me.Label262.Text = "LNA 2 PTAT Select"
        '
        'chkRxLna2PtatSelectV
        '
        Me.chkRxLna2PtatSelectV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLna2PtatSelectV.Checked = False
        Me.chkRxLna2PtatSelectV.Location = New System.Drawing.Point(129, 65)
        Me.chkRxLna2PtatSelectV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkRxLna2PtatSelectV.Name = "chkRxLna2PtatSelectV"
        Me.chkRxLna2PtatSelectV.SeparateLabel = True
        Me.chkRxLna2PtatSelectV.Size = New System.Drawing.Size(94, 30)
        Me.chkRxLna2PtatSelectV.TabIndex = 39
        Me.chkRxLna2PtatSelectV.TextCheckbox = ""
        Me.chkRxLna2PtatSelectV.TextChecked = "PTAT²"
        Me.chkRxLna2PtatSelectV.TextUnchecked = "PTAT"
        Me.chkRxLna2PtatSelectV.ToolTipCheckBoxHint = ""
        '
        'nudRxLna2BiasV
        '
        Me.nudRxLna2BiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna2BiasV.Location = New System.Drawing.Point(146, 77)
        Me.nudRxLna2BiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLna2BiasV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLna2BiasV.Name = "nudRxLna2BiasV"
        Me.nudRxLna2BiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLna2BiasV.TabIndex = 38
        Me.nudRxLna2BiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblRxLna1PtatSelectV
        '
        Me.chkLblRxLna1PtatSelectV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLna1PtatSelectV.Checked = False
        Me.chkLblRxLna1PtatSelectV.Location = New System.Drawing.Point(129, 89)
        Me.chkLblRxLna1PtatSelectV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLna1PtatSelectV.Name = "chkLblRxLna1PtatSelectV"
        Me.chkLblRxLna1PtatSelectV.SeparateLabel = True
        Me.chkLblRxLna1PtatSelectV.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxLna1PtatSelectV.TabIndex = 29
        Me.chkLblRxLna1PtatSelectV.TextCheckbox = ""
        Me.chkLblRxLna1PtatSelectV.TextChecked = "PTAT²"
        Me.chkLblRxLna1PtatSelectV.TextUnchecked = "PTAT"
        Me.chkLblRxLna1PtatSelectV.ToolTipCheckBoxHint = ""
        '
        'nudRxLna1BiasV
        '
        Me.nudRxLna1BiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna1BiasV.Location = New System.Drawing.Point(146, 101)
        Me.nudRxLna1BiasV.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudRxLna1BiasV.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLna1BiasV.Name = "nudRxLna1BiasV"
        Me.nudRxLna1BiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLna1BiasV.TabIndex = 40
        Me.nudRxLna1BiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbRxLinModeV
        '
        Me.cmbRxLinModeV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbRxLinModeV.FormattingEnabled = True
        Me.cmbRxLinModeV.Items.AddRange(New Object() {"0: Max Gain", "1: LNA1 Gain (-3dB)", "2: LNA2 Gain (-3dB)", "3: LNA1 & 2 Gain (-6dB)"})
        Me.cmbRxLinModeV.Location = New System.Drawing.Point(129, 113)
        Me.cmbRxLinModeV.Name = "cmbRxLinModeV"
        Me.cmbRxLinModeV.Size = New System.Drawing.Size(94, 21)
        Me.cmbRxLinModeV.TabIndex = 41
        Me.cmbRxLinModeV.Text = "0: Max Gain"
        '
        'chkLblRxLinModeExtPinEnH
        '
        Me.chkLblRxLinModeExtPinEnH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLinModeExtPinEnH.Checked = True
        Me.chkLblRxLinModeExtPinEnH.Location = New System.Drawing.Point(232, 125)
        Me.chkLblRxLinModeExtPinEnH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLinModeExtPinEnH.Name = "chkLblRxLinModeExtPinEnH"
        Me.chkLblRxLinModeExtPinEnH.SeparateLabel = True
        Me.chkLblRxLinModeExtPinEnH.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxLinModeExtPinEnH.TabIndex = 42
        Me.chkLblRxLinModeExtPinEnH.TextCheckbox = ""
        Me.chkLblRxLinModeExtPinEnH.TextChecked = "Ext Pin Enabled"
        Me.chkLblRxLinModeExtPinEnH.TextUnchecked = "Ext Pin Disabled"
        Me.chkLblRxLinModeExtPinEnH.ToolTipCheckBoxHint = ""
        '
        'cmbRxLinModeH
        '
        Me.cmbRxLinModeH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cmbRxLinModeH.FormattingEnabled = True
        Me.cmbRxLinModeH.Items.AddRange(New Object() {"0: Max Gain", "1: LNA1 Gain (-3dB)", "2: LNA2 Gain (-3dB)", "3: LNA1 & 2 Gain (-6dB)"})
        Me.cmbRxLinModeH.Location = New System.Drawing.Point(232, 113)
        Me.cmbRxLinModeH.Name = "cmbRxLinModeH"
        Me.cmbRxLinModeH.Size = New System.Drawing.Size(94, 21)
        Me.cmbRxLinModeH.TabIndex = 43
        Me.cmbRxLinModeH.Text = "0: Max Gain"
        '
        'nudRxLna1BiasH
        '
        Me.nudRxLna1BiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna1BiasH.Location = New System.Drawing.Point(249, 101)
        Me.nudRxLna1BiasH.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudRxLna1BiasH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLna1BiasH.Name = "nudRxLna1BiasH"
        Me.nudRxLna1BiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLna1BiasH.TabIndex = 44
        Me.nudRxLna1BiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblRxLna1PtatSelectH
        '
        Me.chkLblRxLna1PtatSelectH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxLna1PtatSelectH.Checked = False
        Me.chkLblRxLna1PtatSelectH.Location = New System.Drawing.Point(232, 89)
        Me.chkLblRxLna1PtatSelectH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxLna1PtatSelectH.Name = "chkLblRxLna1PtatSelectH"
        Me.chkLblRxLna1PtatSelectH.SeparateLabel = True
        Me.chkLblRxLna1PtatSelectH.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxLna1PtatSelectH.TabIndex = 45
        Me.chkLblRxLna1PtatSelectH.TextCheckbox = ""
        Me.chkLblRxLna1PtatSelectH.TextChecked = "PTAT²"
        Me.chkLblRxLna1PtatSelectH.TextUnchecked = "PTAT"
        Me.chkLblRxLna1PtatSelectH.ToolTipCheckBoxHint = ""
        '
        'nudRxLna2BiasH
        '
        Me.nudRxLna2BiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxLna2BiasH.Location = New System.Drawing.Point(249, 77)
        Me.nudRxLna2BiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxLna2BiasH.MinimumSize = New System.Drawing.Size(60, 0)
        Me.nudRxLna2BiasH.Name = "nudRxLna2BiasH"
        Me.nudRxLna2BiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudRxLna2BiasH.TabIndex = 46
        Me.nudRxLna2BiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkRxLna2PtatSelectH
        '
        Me.chkRxLna2PtatSelectH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkRxLna2PtatSelectH.Checked = False
        Me.chkRxLna2PtatSelectH.Location = New System.Drawing.Point(232, 65)
        Me.chkRxLna2PtatSelectH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkRxLna2PtatSelectH.Name = "chkRxLna2PtatSelectH"
        Me.chkRxLna2PtatSelectH.SeparateLabel = True
        Me.chkRxLna2PtatSelectH.Size = New System.Drawing.Size(94, 30)
        Me.chkRxLna2PtatSelectH.TabIndex = 47
        Me.chkRxLna2PtatSelectH.TextCheckbox = ""
        Me.chkRxLna2PtatSelectH.TextChecked = "PTAT²"
        Me.chkRxLna2PtatSelectH.TextUnchecked = "PTAT"
        Me.chkRxLna2PtatSelectH.ToolTipCheckBoxHint = ""
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(247, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Horizontal"
        '
        'Label456
        '
        Me.Label456.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label456.AutoSize = True
        Me.Label456.Location = New System.Drawing.Point(12, 54)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(102, 13)
        Me.Label456.TabIndex = 52
        Me.Label456.Text = "LNASW PIN (GPIO)"
        '
        'Label457
        '
        Me.Label457.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label457.AutoSize = True
        Me.Label457.Location = New System.Drawing.Point(335, 54)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(1, 13)
        Me.Label457.TabIndex = 53
        Me.Label457.Text = "LNASW GPIO Hardware Linearity Control Pin Enabled/Disabled"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.chkRxLna1PtatSelectV.SetColumnSpan(Me.Panel8, 2)
        Me.Panel8.Controls.Add(Me.Label460)
        Me.Panel8.Location = New System.Drawing.Point(126, 3)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(200, 30)
        Me.Panel8.TabIndex = 54
        '
        'Label460
        '
        Me.Label460.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label460.AutoSize = True
        Me.Label460.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label460.Location = New System.Drawing.Point(75, 10)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(47, 13)
        Me.Label460.TabIndex = 0
        Me.Label460.Text = "Control"
        '
        'Label459
        '
        Me.Label459.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(43, 11)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(39, 13)
        Me.Label459.TabIndex = 55
        Me.Label459.Text = "Name"
        '
        'Label461
        '
        Me.Label461.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label461.AutoSize = True
        Me.Label461.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label461.Location = New System.Drawing.Point(335, 11)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(1, 13)
        Me.Label461.TabIndex = 56
        Me.Label461.Text = "Description"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.TableLayoutPanel9)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(184, 48)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "RX PS/VGA"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.chkLblRxPsPtatSelectH, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.chkLblRxPsPtatSelectV, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label238, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label239, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label240, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label244, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label246, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label249, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.nudRxPsBiasV, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.nudRxPsBiasH, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.nudRxVgaBiasV, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.nudRxVgaBiasH, 2, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.chkLblRxVgaPtatSelectV, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.chkLblRxVgaPtatSelectH, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.Label245, 3, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.Label243, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label247, 3, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.Label7, 3, 4)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 5
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel9.TabIndex = 10
        '
        'chkLblRxPsPtatSelectH
        '
        Me.chkLblRxPsPtatSelectH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxPsPtatSelectH.Checked = False
        Me.chkLblRxPsPtatSelectH.Location = New System.Drawing.Point(232, 42)
        Me.chkLblRxPsPtatSelectH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxPsPtatSelectH.Name = "chkLblRxPsPtatSelectH"
        Me.chkLblRxPsPtatSelectH.SeparateLabel = True
        Me.chkLblRxPsPtatSelectH.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxPsPtatSelectH.TabIndex = 52
        Me.chkLblRxPsPtatSelectH.TextCheckbox = ""
        Me.chkLblRxPsPtatSelectH.TextChecked = "PTAT²"
        Me.chkLblRxPsPtatSelectH.TextUnchecked = "PTAT"
        Me.chkLblRxPsPtatSelectH.ToolTipCheckBoxHint = ""
        '
        'chkLblRxPsPtatSelectV
        '
        Me.chkLblRxPsPtatSelectV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxPsPtatSelectV.Checked = False
        Me.chkLblRxPsPtatSelectV.Location = New System.Drawing.Point(129, 42)
        Me.chkLblRxPsPtatSelectV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxPsPtatSelectV.Name = "chkLblRxPsPtatSelectV"
        Me.chkLblRxPsPtatSelectV.SeparateLabel = True
        Me.chkLblRxPsPtatSelectV.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxPsPtatSelectV.TabIndex = 51
        Me.chkLblRxPsPtatSelectV.TextCheckbox = ""
        Me.chkLblRxPsPtatSelectV.TextChecked = "PTAT²"
        Me.chkLblRxPsPtatSelectV.TextUnchecked = "PTAT"
        Me.chkLblRxPsPtatSelectV.ToolTipCheckBoxHint = ""
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(30, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 1)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "RX PS BIAS"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(43, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Name"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label238
        '
        Me.Label238.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(151, 11)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(50, 13)
        Me.Label238.TabIndex = 1
        Me.Label238.Text = "Vertical"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(335, 11)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(1, 13)
        Me.Label239.TabIndex = 2
        Me.Label239.Text = "Description"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label240
        '
        Me.Label240.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label240.AutoSize = True
        Me.Label240.Location = New System.Drawing.Point(28, 39)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(70, 1)
        Me.Label240.TabIndex = 3
        Me.Label240.Text = "RX PS PTAT"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label244
        '
        Me.Label244.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label244.AutoSize = True
        Me.Label244.Location = New System.Drawing.Point(26, 42)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(74, 1)
        Me.Label244.TabIndex = 11
        Me.Label244.Text = "RX VGA BIAS"
        '
        'Label246
        '
        Me.Label246.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(24, 45)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(78, 1)
        Me.Label246.TabIndex = 12
        Me.Label246.Text = "RX VGA PTAT"
        '
        'Label249
        '
        Me.Label249.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.Location = New System.Drawing.Point(247, 11)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(64, 13)
        Me.Label249.TabIndex = 49
        Me.Label249.Text = "Horizontal"
        '
        'nudRxPsBiasV
        '
        Me.nudRxPsBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxPsBiasV.Location = New System.Drawing.Point(146, 39)
        Me.nudRxPsBiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxPsBiasV.Name = "nudRxPsBiasV"
        Me.nudRxPsBiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudRxPsBiasV.TabIndex = 40
        Me.nudRxPsBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudRxPsBiasH
        '
        Me.nudRxPsBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxPsBiasH.Location = New System.Drawing.Point(249, 39)
        Me.nudRxPsBiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxPsBiasH.Name = "nudRxPsBiasH"
        Me.nudRxPsBiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudRxPsBiasH.TabIndex = 44
        Me.nudRxPsBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudRxVgaBiasV
        '
        Me.nudRxVgaBiasV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxVgaBiasV.Location = New System.Drawing.Point(146, 45)
        Me.nudRxVgaBiasV.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxVgaBiasV.Name = "nudRxVgaBiasV"
        Me.nudRxVgaBiasV.Size = New System.Drawing.Size(60, 20)
        Me.nudRxVgaBiasV.TabIndex = 38
        Me.nudRxVgaBiasV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudRxVgaBiasH
        '
        Me.nudRxVgaBiasH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRxVgaBiasH.Location = New System.Drawing.Point(249, 45)
        Me.nudRxVgaBiasH.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudRxVgaBiasH.Name = "nudRxVgaBiasH"
        Me.nudRxVgaBiasH.Size = New System.Drawing.Size(60, 20)
        Me.nudRxVgaBiasH.TabIndex = 46
        Me.nudRxVgaBiasH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblRxVgaPtatSelectV
        '
        Me.chkLblRxVgaPtatSelectV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxVgaPtatSelectV.Checked = False
        Me.chkLblRxVgaPtatSelectV.Location = New System.Drawing.Point(129, 48)
        Me.chkLblRxVgaPtatSelectV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxVgaPtatSelectV.Name = "chkLblRxVgaPtatSelectV"
        Me.chkLblRxVgaPtatSelectV.SeparateLabel = True
        Me.chkLblRxVgaPtatSelectV.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxVgaPtatSelectV.TabIndex = 39
        Me.chkLblRxVgaPtatSelectV.TextCheckbox = ""
        Me.chkLblRxVgaPtatSelectV.TextChecked = "PTAT²"
        Me.chkLblRxVgaPtatSelectV.TextUnchecked = "PTAT"
        Me.chkLblRxVgaPtatSelectV.ToolTipCheckBoxHint = ""
        '
        'chkLblRxVgaPtatSelectH
        '
        Me.chkLblRxVgaPtatSelectH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblRxVgaPtatSelectH.Checked = False
        Me.chkLblRxVgaPtatSelectH.Location = New System.Drawing.Point(232, 48)
        Me.chkLblRxVgaPtatSelectH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblRxVgaPtatSelectH.Name = "chkLblRxVgaPtatSelectH"
        Me.chkLblRxVgaPtatSelectH.SeparateLabel = True
        Me.chkLblRxVgaPtatSelectH.Size = New System.Drawing.Size(94, 30)
        Me.chkLblRxVgaPtatSelectH.TabIndex = 47
        Me.chkLblRxVgaPtatSelectH.TextCheckbox = ""
        Me.chkLblRxVgaPtatSelectH.TextChecked = "PTAT²"
        Me.chkLblRxVgaPtatSelectH.TextUnchecked = "PTAT"
        Me.chkLblRxVgaPtatSelectH.ToolTipCheckBoxHint = ""
        '
        'Label245
        '
        Me.Label245.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label245.AutoSize = True
        Me.Label245.Location = New System.Drawing.Point(335, 39)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(1, 1)
        Me.Label245.TabIndex = 20
        Me.Label245.Text = "RX Phase Shifter PTAT Select 0 = PTAT  |  1 = PTAT²"
        '
        'Label243
        '
        Me.Label243.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label243.AutoSize = True
        Me.Label243.Location = New System.Drawing.Point(335, 36)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(1, 1)
        Me.Label243.TabIndex = 18
        Me.Label243.Text = "RX Phase Shifter Bias Current"
        '
        'Label247
        '
        Me.Label247.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(335, 42)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(1, 1)
        Me.Label247.TabIndex = 22
        Me.Label247.Text = "RX VGA Bias Current Setting"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(335, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(1, 1)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "RX VGA PTAT Select 0 = PTAT  |  1 = PTAT²"
        '
        'tabPageFastBeamSteering
        '
        Me.tabPageFastBeamSteering.Controls.Add(Me.TabControlFastBeamSteering)
        Me.tabPageFastBeamSteering.Location = New System.Drawing.Point(4, 22)
        Me.tabPageFastBeamSteering.Name = "tabPageFastBeamSteering"
        Me.tabPageFastBeamSteering.Size = New System.Drawing.Size(704, 458)
        Me.tabPageFastBeamSteering.TabIndex = 13
        Me.tabPageFastBeamSteering.Text = "Fast Beam Steering"
        Me.tabPageFastBeamSteering.UseVisualStyleBackColor = True
        '
        'TabControlFastBeamSteering
        '
        Me.TabControlFastBeamSteering.Controls.Add(Me.tabPageLutConfig)
        Me.TabControlFastBeamSteering.Controls.Add(Me.tabPageLutControl)
        Me.TabControlFastBeamSteering.Controls.Add(Me.tabPageLutEditor)
        Me.TabControlFastBeamSteering.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlFastBeamSteering.Location = New System.Drawing.Point(0, 0)
        Me.TabControlFastBeamSteering.Name = "TabControlFastBeamSteering"
        Me.TabControlFastBeamSteering.SelectedIndex = 0
        Me.TabControlFastBeamSteering.Size = New System.Drawing.Size(704, 458)
        Me.TabControlFastBeamSteering.TabIndex = 0
        '
        'tabPageLutConfig
        '
        Me.tabPageLutConfig.Controls.Add(Me.TableLayoutPanel26)
        Me.tabPageLutConfig.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLutConfig.Name = "tabPageLutConfig"
        Me.tabPageLutConfig.Size = New System.Drawing.Size(696, 432)
        Me.tabPageLutConfig.TabIndex = 0
        Me.tabPageLutConfig.Text = "LUT Config"
        Me.tabPageLutConfig.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel26.ColumnCount = 4
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.Label241, 3, 7)
        Me.TableLayoutPanel26.Controls.Add(Me.Label190, 0, 7)
        Me.TableLayoutPanel26.Controls.Add(Me.nudHlutTablePointer, 2, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.Label209, 3, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label210, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label211, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label212, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label213, 3, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label214, 0, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.Label215, 3, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblVlutCh1En, 1, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.Label216, 0, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.Label217, 3, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.Label218, 0, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.Label219, 3, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.Label220, 0, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.Label221, 3, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.Label222, 0, 6)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblVlutCh2En, 1, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblVlutCh3En, 1, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblVlutCh4En, 1, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.nudVlutTablePointer, 1, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblHlutCh1En, 2, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblHlutCh2En, 2, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblHlutCh3En, 2, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblHlutCh4En, 2, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.Label223, 3, 6)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblTrxVlut, 1, 6)
        Me.TableLayoutPanel26.Controls.Add(Me.chkLblTrxHlut, 2, 6)
        Me.TableLayoutPanel26.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Panel10, 1, 7)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 8
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(696, 432)
        Me.TableLayoutPanel26.TabIndex = 6
        '
        'Label241
        '
        Me.Label241.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label241.AutoSize = True
        Me.Label241.Location = New System.Drawing.Point(385, 381)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(298, 39)
        Me.Label241.TabIndex = 51
        Me.Label241.Text = "GUI Control of LUT Pointer.  Gain and phase values stored in LUT indexes 0x3FE-0x" &
    "3FF. Update LUT Pointer with TRx_V and TRx_H"
        '
        'Label190
        '
        Me.Label190.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(20, 387)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(86, 26)
        Me.Label190.TabIndex = 48
        Me.Label190.Text = "GUI LUT Pointer Update"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudHlutTablePointer
        '
        Me.nudHlutTablePointer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudHlutTablePointer.Location = New System.Drawing.Point(286, 276)
        Me.nudHlutTablePointer.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.nudHlutTablePointer.Name = "nudHlutTablePointer"
        Me.nudHlutTablePointer.Size = New System.Drawing.Size(60, 20)
        Me.nudHlutTablePointer.TabIndex = 47
        Me.nudHlutTablePointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label209
        '
        Me.Label209.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label209.AutoSize = True
        Me.Label209.Location = New System.Drawing.Point(385, 56)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(293, 13)
        Me.Label209.TabIndex = 8
        Me.Label209.Text = "Channel 1 Enable when CONTROL V_EN or H_EN is TRUE"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(30, 56)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(65, 13)
        Me.Label210.TabIndex = 6
        Me.Label210.Text = "Ch 1 Enable"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(43, 11)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(39, 13)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "Name"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.Location = New System.Drawing.Point(163, 11)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(50, 13)
        Me.Label212.TabIndex = 1
        Me.Label212.Text = "Vertical"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(502, 11)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(71, 13)
        Me.Label213.TabIndex = 2
        Me.Label213.Text = "Description"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(30, 112)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(65, 13)
        Me.Label214.TabIndex = 3
        Me.Label214.Text = "Ch 2 Enable"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(385, 112)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(293, 13)
        Me.Label215.TabIndex = 5
        Me.Label215.Text = "Channel 2 Enable when CONTROL V_EN or H_EN is TRUE"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkLblVlutCh1En
        '
        Me.chkLblVlutCh1En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblVlutCh1En.Checked = True
        Me.chkLblVlutCh1En.Location = New System.Drawing.Point(161, 47)
        Me.chkLblVlutCh1En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblVlutCh1En.Name = "chkLblVlutCh1En"
        Me.chkLblVlutCh1En.SeparateLabel = True
        Me.chkLblVlutCh1En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblVlutCh1En.TabIndex = 15
        Me.chkLblVlutCh1En.TextCheckbox = ""
        Me.chkLblVlutCh1En.TextChecked = "Enabled"
        Me.chkLblVlutCh1En.TextUnchecked = "Disabled"
        Me.chkLblVlutCh1En.ToolTipCheckBoxHint = ""
        '
        'Label216
        '
        Me.Label216.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(30, 168)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(65, 13)
        Me.Label216.TabIndex = 10
        Me.Label216.Text = "Ch 3 Enable"
        '
        'Label217
        '
        Me.Label217.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(385, 168)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(293, 13)
        Me.Label217.TabIndex = 18
        Me.Label217.Text = "Channel 3 Enable when CONTROL V_EN or H_EN is TRUE"
        '
        'Label218
        '
        Me.Label218.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(30, 224)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(65, 13)
        Me.Label218.TabIndex = 11
        Me.Label218.Text = "Ch 4 Enable"
        '
        'Label219
        '
        Me.Label219.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label219.AutoSize = True
        Me.Label219.Location = New System.Drawing.Point(385, 224)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(293, 13)
        Me.Label219.TabIndex = 20
        Me.Label219.Text = "Channel 4 Enable when CONTROL V_EN or H_EN is TRUE"
        '
        'Label220
        '
        Me.Label220.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label220.AutoSize = True
        Me.Label220.Location = New System.Drawing.Point(31, 280)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(64, 13)
        Me.Label220.TabIndex = 12
        Me.Label220.Text = "LUT Pointer"
        '
        'Label221
        '
        Me.Label221.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(385, 280)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(261, 13)
        Me.Label221.TabIndex = 22
        Me.Label221.Text = "Updates GAIN/PHASE registers with LUT Table Data"
        '
        'Label222
        '
        Me.Label222.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(49, 336)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(27, 13)
        Me.Label222.TabIndex = 13
        Me.Label222.Text = "TRx"
        '
        'chkLblVlutCh2En
        '
        Me.chkLblVlutCh2En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblVlutCh2En.Checked = True
        Me.chkLblVlutCh2En.Location = New System.Drawing.Point(161, 103)
        Me.chkLblVlutCh2En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblVlutCh2En.Name = "chkLblVlutCh2En"
        Me.chkLblVlutCh2En.SeparateLabel = True
        Me.chkLblVlutCh2En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblVlutCh2En.TabIndex = 28
        Me.chkLblVlutCh2En.TextCheckbox = ""
        Me.chkLblVlutCh2En.TextChecked = "Enabled"
        Me.chkLblVlutCh2En.TextUnchecked = "Disabled"
        Me.chkLblVlutCh2En.ToolTipCheckBoxHint = ""
        '
        'chkLblVlutCh3En
        '
        Me.chkLblVlutCh3En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblVlutCh3En.Checked = True
        Me.chkLblVlutCh3En.Location = New System.Drawing.Point(161, 159)
        Me.chkLblVlutCh3En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblVlutCh3En.Name = "chkLblVlutCh3En"
        Me.chkLblVlutCh3En.SeparateLabel = True
        Me.chkLblVlutCh3En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblVlutCh3En.TabIndex = 29
        Me.chkLblVlutCh3En.TextCheckbox = ""
        Me.chkLblVlutCh3En.TextChecked = "Enabled"
        Me.chkLblVlutCh3En.TextUnchecked = "Disabled"
        Me.chkLblVlutCh3En.ToolTipCheckBoxHint = ""
        '
        'chkLblVlutCh4En
        '
        Me.chkLblVlutCh4En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblVlutCh4En.Checked = True
        Me.chkLblVlutCh4En.Location = New System.Drawing.Point(161, 215)
        Me.chkLblVlutCh4En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblVlutCh4En.Name = "chkLblVlutCh4En"
        Me.chkLblVlutCh4En.SeparateLabel = True
        Me.chkLblVlutCh4En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblVlutCh4En.TabIndex = 30
        Me.chkLblVlutCh4En.TextCheckbox = ""
        Me.chkLblVlutCh4En.TextChecked = "Enabled"
        Me.chkLblVlutCh4En.TextUnchecked = "Disabled"
        Me.chkLblVlutCh4En.ToolTipCheckBoxHint = ""
        '
        'nudVlutTablePointer
        '
        Me.nudVlutTablePointer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudVlutTablePointer.Location = New System.Drawing.Point(158, 276)
        Me.nudVlutTablePointer.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.nudVlutTablePointer.Name = "nudVlutTablePointer"
        Me.nudVlutTablePointer.Size = New System.Drawing.Size(60, 20)
        Me.nudVlutTablePointer.TabIndex = 38
        Me.nudVlutTablePointer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblHlutCh1En
        '
        Me.chkLblHlutCh1En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblHlutCh1En.Checked = True
        Me.chkLblHlutCh1En.Location = New System.Drawing.Point(289, 47)
        Me.chkLblHlutCh1En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblHlutCh1En.Name = "chkLblHlutCh1En"
        Me.chkLblHlutCh1En.SeparateLabel = True
        Me.chkLblHlutCh1En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblHlutCh1En.TabIndex = 40
        Me.chkLblHlutCh1En.TextCheckbox = ""
        Me.chkLblHlutCh1En.TextChecked = "Enabled"
        Me.chkLblHlutCh1En.TextUnchecked = "Disabled"
        Me.chkLblHlutCh1En.ToolTipCheckBoxHint = ""
        '
        'chkLblHlutCh2En
        '
        Me.chkLblHlutCh2En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblHlutCh2En.Checked = True
        Me.chkLblHlutCh2En.Location = New System.Drawing.Point(289, 103)
        Me.chkLblHlutCh2En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblHlutCh2En.Name = "chkLblHlutCh2En"
        Me.chkLblHlutCh2En.SeparateLabel = True
        Me.chkLblHlutCh2En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblHlutCh2En.TabIndex = 41
        Me.chkLblHlutCh2En.TextCheckbox = ""
        Me.chkLblHlutCh2En.TextChecked = "Enabled"
        Me.chkLblHlutCh2En.TextUnchecked = "Disabled"
        Me.chkLblHlutCh2En.ToolTipCheckBoxHint = ""
        '
        'chkLblHlutCh3En
        '
        Me.chkLblHlutCh3En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblHlutCh3En.Checked = True
        Me.chkLblHlutCh3En.Location = New System.Drawing.Point(289, 159)
        Me.chkLblHlutCh3En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblHlutCh3En.Name = "chkLblHlutCh3En"
        Me.chkLblHlutCh3En.SeparateLabel = True
        Me.chkLblHlutCh3En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblHlutCh3En.TabIndex = 42
        Me.chkLblHlutCh3En.TextCheckbox = ""
        Me.chkLblHlutCh3En.TextChecked = "Enabled"
        Me.chkLblHlutCh3En.TextUnchecked = "Disabled"
        Me.chkLblHlutCh3En.ToolTipCheckBoxHint = ""
        '
        'chkLblHlutCh4En
        '
        Me.chkLblHlutCh4En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblHlutCh4En.Checked = True
        Me.chkLblHlutCh4En.Location = New System.Drawing.Point(289, 215)
        Me.chkLblHlutCh4En.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblHlutCh4En.Name = "chkLblHlutCh4En"
        Me.chkLblHlutCh4En.SeparateLabel = True
        Me.chkLblHlutCh4En.Size = New System.Drawing.Size(54, 30)
        Me.chkLblHlutCh4En.TabIndex = 43
        Me.chkLblHlutCh4En.TextCheckbox = ""
        Me.chkLblHlutCh4En.TextChecked = "Enabled"
        Me.chkLblHlutCh4En.TextUnchecked = "Disabled"
        Me.chkLblHlutCh4En.ToolTipCheckBoxHint = ""
        '
        'Label223
        '
        Me.Label223.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(385, 336)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(97, 13)
        Me.Label223.TabIndex = 24
        Me.Label223.Text = "Polarization Enable"
        '
        'chkLblTrxVlut
        '
        Me.chkLblTrxVlut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTrxVlut.Checked = False
        Me.chkLblTrxVlut.Location = New System.Drawing.Point(146, 327)
        Me.chkLblTrxVlut.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTrxVlut.Name = "chkLblTrxVlut"
        Me.chkLblTrxVlut.SeparateLabel = True
        Me.chkLblTrxVlut.Size = New System.Drawing.Size(84, 30)
        Me.chkLblTrxVlut.TabIndex = 39
        Me.chkLblTrxVlut.TextCheckbox = ""
        Me.chkLblTrxVlut.TextChecked = "TXV Enabled"
        Me.chkLblTrxVlut.TextUnchecked = "RXV Enabled"
        Me.chkLblTrxVlut.ToolTipCheckBoxHint = ""
        '
        'chkLblTrxHlut
        '
        Me.chkLblTrxHlut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblTrxHlut.Checked = False
        Me.chkLblTrxHlut.Location = New System.Drawing.Point(273, 327)
        Me.chkLblTrxHlut.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTrxHlut.Name = "chkLblTrxHlut"
        Me.chkLblTrxHlut.SeparateLabel = True
        Me.chkLblTrxHlut.Size = New System.Drawing.Size(86, 30)
        Me.chkLblTrxHlut.TabIndex = 45
        Me.chkLblTrxHlut.TextCheckbox = ""
        Me.chkLblTrxHlut.TextChecked = "TXH Enabled"
        Me.chkLblTrxHlut.TextUnchecked = "RXH Enabled"
        Me.chkLblTrxHlut.ToolTipCheckBoxHint = ""
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(284, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Horizontal"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel26.SetColumnSpan(Me.Panel10, 2)
        Me.Panel10.Controls.Add(Me.chkLblTrxLutAutoTrx)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(126, 372)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(253, 57)
        Me.Panel10.TabIndex = 52
        '
        'chkLblTrxLutAutoTrx
        '
        Me.chkLblTrxLutAutoTrx.Checked = True
        Me.chkLblTrxLutAutoTrx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblTrxLutAutoTrx.Location = New System.Drawing.Point(0, 0)
        Me.chkLblTrxLutAutoTrx.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTrxLutAutoTrx.Name = "chkLblTrxLutAutoTrx"
        Me.chkLblTrxLutAutoTrx.SeparateLabel = True
        Me.chkLblTrxLutAutoTrx.Size = New System.Drawing.Size(253, 57)
        Me.chkLblTrxLutAutoTrx.TabIndex = 50
        Me.chkLblTrxLutAutoTrx.TextCheckbox = ""
        Me.chkLblTrxLutAutoTrx.TextChecked = "Automatic LUT Pointer Update"
        Me.chkLblTrxLutAutoTrx.TextUnchecked = "Manual LUT Pointer Update"
        Me.chkLblTrxLutAutoTrx.ToolTipCheckBoxHint = ""
        '
        'tabPageLutControl
        '
        Me.tabPageLutControl.Controls.Add(Me.TableLayoutPanel15)
        Me.tabPageLutControl.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLutControl.Name = "tabPageLutControl"
        Me.tabPageLutControl.Size = New System.Drawing.Size(184, 48)
        Me.tabPageLutControl.TabIndex = 2
        Me.tabPageLutControl.Text = "LUT Entry Select"
        Me.tabPageLutControl.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel15.ColumnCount = 4
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Panel1, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label153, 2, 0)
    End Sub

End Class
