Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label20, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.Label51, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.nudSaIndex, 1, 1)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 3
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel17.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(43, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(171, 11)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Control"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(262, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Description"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(41, 47)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "SA IDX"
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(262, 47)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(81, 13)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Sub-Array Index"
        '
        'nudSaIndex
        '
        Me.nudSaIndex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSaIndex.Location = New System.Drawing.Point(164, 44)
        Me.nudSaIndex.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudSaIndex.Name = "nudSaIndex"
        Me.nudSaIndex.Size = New System.Drawing.Size(60, 20)
        Me.nudSaIndex.TabIndex = 4
        Me.nudSaIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabPageSram
        '
        Me.tabPageSram.Controls.Add(Me.tlpChipCtrlSRAM)
        Me.tabPageSram.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSram.Name = "tabPageSram"
        Me.tabPageSram.Size = New System.Drawing.Size(184, 48)
        Me.tabPageSram.TabIndex = 4
        Me.tabPageSram.Text = "SRAM"
        Me.tabPageSram.UseVisualStyleBackColor = True
        '
        'tlpChipCtrlSRAM
        '
        Me.tlpChipCtrlSRAM.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpChipCtrlSRAM.ColumnCount = 3
        Me.tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tlpChipCtrlSRAM.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpChipCtrlSRAM.Controls.Add(Me.TableLayoutPanel39, 1, 7)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.TableLayoutPanel38, 1, 6)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.TableLayoutPanel37, 1, 5)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label340, 0, 7)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label339, 2, 7)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label203, 0, 0)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label204, 1, 0)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label205, 2, 0)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label206, 0, 1)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label207, 0, 2)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label208, 0, 3)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label224, 0, 4)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label227, 2, 1)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label325, 2, 2)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label328, 2, 3)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label329, 2, 4)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label330, 0, 5)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label331, 0, 6)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label332, 2, 5)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label333, 2, 6)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.chkLblSramInit, 1, 1)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.chkLblSramBist, 1, 2)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.chkLblSramCRC, 1, 3)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.chkLblSramSelect, 1, 4)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.chkLblOscEn2, 1, 8)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label83, 0, 8)
        Me.tlpChipCtrlSRAM.Controls.Add(Me.Label82, 2, 8)
        Me.tlpChipCtrlSRAM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpChipCtrlSRAM.Location = New System.Drawing.Point(0, 0)
        Me.tlpChipCtrlSRAM.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpChipCtrlSRAM.Name = "tlpChipCtrlSRAM"
        Me.tlpChipCtrlSRAM.RowCount = 9
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpChipCtrlSRAM.Size = New System.Drawing.Size(184, 48)
        Me.tlpChipCtrlSRAM.TabIndex = 0
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.ColumnCount = 1
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.btnReadSramCRC, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.nudSramResult, 0, 1)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(126, 45)
        Me.TableLayoutPanel39.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 2
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(130, 1)
        Me.TableLayoutPanel39.TabIndex = 26
        '
        'btnReadSramCRC
        '
        Me.btnReadSramCRC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadSramCRC.Location = New System.Drawing.Point(27, 3)
        Me.btnReadSramCRC.MinimumSize = New System.Drawing.Size(75, 23)
        Me.btnReadSramCRC.Name = "btnReadSramCRC"
        Me.btnReadSramCRC.Size = New System.Drawing.Size(75, 23)
        Me.btnReadSramCRC.TabIndex = 0
        Me.btnReadSramCRC.Text = "Read"
        Me.btnReadSramCRC.UseVisualStyleBackColor = True
        '
        'nudSramResult
        '
        Me.nudSramResult.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramResult.Hexadecimal = True
        Me.nudSramResult.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSramResult.Location = New System.Drawing.Point(35, 3)
        Me.nudSramResult.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudSramResult.Name = "nudSramResult"
        Me.nudSramResult.ReadOnly = True
        Me.nudSramResult.Size = New System.Drawing.Size(60, 20)
        Me.nudSramResult.TabIndex = 1
        Me.nudSramResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.ColumnCount = 1
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.btnReadSramDone, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.nudSramDone, 0, 1)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(126, 44)
        Me.TableLayoutPanel38.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 2
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(130, 1)
        Me.TableLayoutPanel38.TabIndex = 25
        '
        'btnReadSramDone
        '
        Me.btnReadSramDone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadSramDone.Location = New System.Drawing.Point(27, 3)
        Me.btnReadSramDone.MinimumSize = New System.Drawing.Size(75, 23)
        Me.btnReadSramDone.Name = "btnReadSramDone"
        Me.btnReadSramDone.Size = New System.Drawing.Size(75, 23)
        Me.btnReadSramDone.TabIndex = 0
        Me.btnReadSramDone.Text = "Read"
        Me.btnReadSramDone.UseVisualStyleBackColor = True
        '
        'nudSramDone
        '
        Me.nudSramDone.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramDone.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSramDone.Location = New System.Drawing.Point(35, 3)
        Me.nudSramDone.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudSramDone.Name = "nudSramDone"
        Me.nudSramDone.ReadOnly = True
        Me.nudSramDone.Size = New System.Drawing.Size(60, 20)
        Me.nudSramDone.TabIndex = 1
        Me.nudSramDone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.ColumnCount = 1
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.btnReadSramError, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.nudSramErrors, 0, 1)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(126, 43)
        Me.TableLayoutPanel37.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 2
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(130, 1)
        Me.TableLayoutPanel37.TabIndex = 24
        '
        'btnReadSramError
        '
        Me.btnReadSramError.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadSramError.Location = New System.Drawing.Point(27, 3)
        Me.btnReadSramError.MinimumSize = New System.Drawing.Size(75, 23)
        Me.btnReadSramError.Name = "btnReadSramError"
        Me.btnReadSramError.Size = New System.Drawing.Size(75, 23)
        Me.btnReadSramError.TabIndex = 0
        Me.btnReadSramError.Text = "Read"
        Me.btnReadSramError.UseVisualStyleBackColor = True
        '
        'nudSramErrors
        '
        Me.nudSramErrors.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudSramErrors.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudSramErrors.Location = New System.Drawing.Point(35, 3)
        Me.nudSramErrors.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudSramErrors.Name = "nudSramErrors"
        Me.nudSramErrors.ReadOnly = True
        Me.nudSramErrors.Size = New System.Drawing.Size(60, 20)
        Me.nudSramErrors.TabIndex = 1
        Me.nudSramErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label340
        '
        Me.Label340.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label340.AutoSize = True
        Me.Label340.Location = New System.Drawing.Point(24, 45)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(77, 13)
        Me.Label340.TabIndex = 20
        Me.Label340.Text = "CRC RESULT"
        '
        'Label339
        '
        Me.Label339.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(262, 45)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(104, 13)
        Me.Label339.TabIndex = 23
        Me.Label339.Text = "CRC Result Register"
        '
        'Label203
        '
        Me.Label203.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(43, 11)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(39, 13)
        Me.Label203.TabIndex = 0
        Me.Label203.Text = "Name"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label204
        '
        Me.Label204.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.Location = New System.Drawing.Point(171, 11)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(47, 13)
        Me.Label204.TabIndex = 1
        Me.Label204.Text = "Control"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(262, 11)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(71, 13)
        Me.Label205.TabIndex = 2
        Me.Label205.Text = "Description"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label206
        '
        Me.Label206.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label206.AutoSize = True
        Me.Label206.Location = New System.Drawing.Point(31, 36)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(63, 13)
        Me.Label206.TabIndex = 3
        Me.Label206.Text = "SRAM INIT"
        '
        'Label207
        '
        Me.Label207.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label207.AutoSize = True
        Me.Label207.Location = New System.Drawing.Point(30, 37)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(64, 13)
        Me.Label207.TabIndex = 4
        Me.Label207.Text = "SRAM BIST"
        '
        'Label208
        '
        Me.Label208.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label208.AutoSize = True
        Me.Label208.Location = New System.Drawing.Point(32, 38)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(61, 13)
        Me.Label208.TabIndex = 5
        Me.Label208.Text = "SRAM CRC"
        '
        'Label224
        '
        Me.Label224.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label224.AutoSize = True
        Me.Label224.Location = New System.Drawing.Point(33, 39)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(60, 13)
        Me.Label224.TabIndex = 6
        Me.Label224.Text = "SRAM SEL"
        '
        'Label227
        '
        Me.Label227.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label227.AutoSize = True
        Me.Label227.Location = New System.Drawing.Point(262, 36)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(183, 13)
        Me.Label227.TabIndex = 7
        Me.Label227.Text = "Initializer Block Input Selection MUX"
        '
        'Label325
        '
        Me.Label325.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label325.AutoSize = True
        Me.Label325.Location = New System.Drawing.Point(262, 37)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(216, 13)
        Me.Label325.TabIndex = 8
        Me.Label325.Text = "Built-In Self-Test Block Input Selection MUX"
        '
        'Label328
        '
        Me.Label328.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(262, 38)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(252, 13)
        Me.Label328.TabIndex = 9
        Me.Label328.Text = "Cyclic Redundancy Check Block Input Selection MUX"
        '
        'Label329
        '
        Me.Label329.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label329.AutoSize = True
        Me.Label329.Location = New System.Drawing.Point(262, 39)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(103, 13)
        Me.Label329.TabIndex = 10
        Me.Label329.Text = "SRAM Selection MUX"
        '
        'Label330
        '
        Me.Label330.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label330.AutoSize = True
        Me.Label330.Location = New System.Drawing.Point(33, 43)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(60, 13)
        Me.Label330.TabIndex = 11
        Me.Label330.Text = "SRAM ERR"
        '
        'Label331
        '
        Me.Label331.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(29, 44)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(67, 13)
        Me.Label331.TabIndex = 12
        Me.Label331.Text = "SRAM DONE"
        '
        'Label332
        '
        Me.Label332.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(262, 43)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(103, 13)
        Me.Label332.TabIndex = 13
        Me.Label332.Text = "SRAM Self-Test Error"
        '
        'Label333
        '
        Me.Label333.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label333.AutoSize = True
        Me.Label333.Location = New System.Drawing.Point(262, 44)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(104, 13)
        Me.Label333.TabIndex = 14
        Me.Label333.Text = "SRAM Self-Test Done"
        '
        'chkLblSramInit
        '
        Me.chkLblSramInit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblSramInit.Checked = False
        Me.chkLblSramInit.Location = New System.Drawing.Point(146, 33)
        Me.chkLblSramInit.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblSramInit.Name = "chkLblSramInit"
        Me.chkLblSramInit.SeparateLabel = True
        Me.chkLblSramInit.Size = New System.Drawing.Size(89, 30)
        Me.chkLblSramInit.TabIndex = 15
        Me.chkLblSramInit.TextCheckbox = ""
        Me.chkLblSramInit.TextChecked = "Enabled"
        Me.chkLblSramInit.TextUnchecked = "Disabled"
        Me.chkLblSramInit.ToolTipCheckBoxHint = ""
        '
        'chkLblSramBist
        '
        Me.chkLblSramBist.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblSramBist.Checked = False
        Me.chkLblSramBist.Location = New System.Drawing.Point(146, 34)
        Me.chkLblSramBist.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblSramBist.Name = "chkLblSramBist"
        Me.chkLblSramBist.SeparateLabel = True
        Me.chkLblSramBist.Size = New System.Drawing.Size(89, 30)
        Me.chkLblSramBist.TabIndex = 16
        Me.chkLblSramBist.TextCheckbox = ""
        Me.chkLblSramBist.TextChecked = "Enabled"
        Me.chkLblSramBist.TextUnchecked = "Disabled"
        Me.chkLblSramBist.ToolTipCheckBoxHint = ""
        '
        'chkLblSramCRC
        '
        Me.chkLblSramCRC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblSramCRC.Checked = False
        Me.chkLblSramCRC.Location = New System.Drawing.Point(146, 35)
        Me.chkLblSramCRC.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblSramCRC.Name = "chkLblSramCRC"
        Me.chkLblSramCRC.SeparateLabel = True
        Me.chkLblSramCRC.Size = New System.Drawing.Size(89, 30)
        Me.chkLblSramCRC.TabIndex = 17
        Me.chkLblSramCRC.TextCheckbox = ""
        Me.chkLblSramCRC.TextChecked = "Enabled"
        Me.chkLblSramCRC.TextUnchecked = "Disabled"
        Me.chkLblSramCRC.ToolTipCheckBoxHint = ""
        '
        'chkLblSramSelect
        '
        Me.chkLblSramSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblSramSelect.Checked = False
        Me.chkLblSramSelect.Location = New System.Drawing.Point(146, 36)
        Me.chkLblSramSelect.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblSramSelect.Name = "chkLblSramSelect"
        Me.chkLblSramSelect.SeparateLabel = True
        Me.chkLblSramSelect.Size = New System.Drawing.Size(89, 30)
        Me.chkLblSramSelect.TabIndex = 18
        Me.chkLblSramSelect.TextCheckbox = ""
        Me.chkLblSramSelect.TextChecked = "Selected"
        Me.chkLblSramSelect.TextUnchecked = "Not Selected"
        Me.chkLblSramSelect.ToolTipCheckBoxHint = ""
        '
        'chkLblOscEn2
        '
        Me.chkLblOscEn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkLblOscEn2.Checked = False
        Me.chkLblOscEn2.Location = New System.Drawing.Point(146, 46)
        Me.chkLblOscEn2.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblOscEn2.Name = "chkLblOscEn2"
        Me.chkLblOscEn2.SeparateLabel = True
        Me.chkLblOscEn2.Size = New System.Drawing.Size(89, 30)
        Me.chkLblOscEn2.TabIndex = 19
        Me.chkLblOscEn2.TextCheckbox = ""
        Me.chkLblOscEn2.TextChecked = "Enabled"
        Me.chkLblOscEn2.TextUnchecked = "Disabled"
        Me.chkLblOscEn2.ToolTipCheckBoxHint = ""
        '
        'Label83
        '
        Me.Label83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(39, 47)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(47, 13)
        Me.Label83.TabIndex = 21
        Me.Label83.Text = "OSC EN"
        '
        'Label82
        '
        Me.Label82.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(262, 47)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(87, 13)
        Me.Label82.TabIndex = 22
        Me.Label82.Text = "Oscillator Enable"
        '
        'tabPageTransmit
        '
        Me.tabPageTransmit.Controls.Add(Me.TabControlTransmit)
        Me.tabPageTransmit.Location = New System.Drawing.Point(4, 22)
        Me.tabPageTransmit.Name = "tabPageTransmit"
        Me.tabPageTransmit.Size = New System.Drawing.Size(704, 458)
        Me.tabPageTransmit.TabIndex = 10
        Me.tabPageTransmit.Text = "Transmit"
        Me.tabPageTransmit.UseVisualStyleBackColor = True
        '
        'TabControlTransmit
        '
        Me.TabControlTransmit.Controls.Add(Me.TabPage3)
        Me.TabControlTransmit.Controls.Add(Me.TabPage16)
        Me.TabControlTransmit.Controls.Add(Me.TabPage8)
        Me.TabControlTransmit.Controls.Add(Me.TabPage10)
        Me.TabControlTransmit.Controls.Add(Me.TabPage7)
        Me.TabControlTransmit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlTransmit.Location = New System.Drawing.Point(0, 0)
        Me.TabControlTransmit.Name = "TabControlTransmit"
        Me.TabControlTransmit.SelectedIndex = 0
        Me.TabControlTransmit.Size = New System.Drawing.Size(704, 458)
        Me.TabControlTransmit.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.tlpBasicGainPhase)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(696, 432)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "TX Operation"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'tlpBasicGainPhase
        '
        Me.tlpBasicGainPhase.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpBasicGainPhase.ColumnCount = 4
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBasicGainPhase.Controls.Add(Me.TableLayoutPanel27, 3, 11)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeV4, 1, 10)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeV3, 1, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeV2, 1, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeV1, 1, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeH4, 1, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeH3, 1, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeH2, 1, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetV4, 3, 10)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetV4, 2, 10)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetV3, 3, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetV3, 2, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetV2, 3, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetV2, 2, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetV1, 3, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetV1, 2, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetH4, 3, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetH4, 2, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetH3, 3, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetH3, 2, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetH2, 3, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetH2, 2, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxPhaseSetH1, 3, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.cbSyncTxVPhase, 3, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.cbSyncTxVGain, 2, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.cbSyncTxHGain, 2, 1)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label68, 0, 10)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label65, 0, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label62, 0, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label59, 0, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label56, 0, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label53, 0, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label50, 0, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label47, 3, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label45, 0, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.cbSyncTxHPhase, 3, 1)
        Me.tlpBasicGainPhase.Controls.Add(Me.zalnoriaTrkTxGainSetH1, 2, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label46, 2, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label462, 1, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.cbSyncTxHGainStep, 1, 1)
        Me.tlpBasicGainPhase.Controls.Add(Me.cbSyncTxVGainStep, 1, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkLblTxGainModeH1, 1, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.nudTxGainCorrH, 2, 12)
        Me.tlpBasicGainPhase.Controls.Add(Me.nudTxGainCorrV, 2, 13)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label282, 0, 12)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label311, 0, 13)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label314, 2, 11)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label506, 0, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkTxGainTableEnable, 0, 1)
        Me.tlpBasicGainPhase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpBasicGainPhase.Location = New System.Drawing.Point(0, 0)
        Me.tlpBasicGainPhase.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpBasicGainPhase.Name = "tlpBasicGainPhase"
        Me.tlpBasicGainPhase.RowCount = 14
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.tlpBasicGainPhase.Size = New System.Drawing.Size(696, 432)
        Me.tlpBasicGainPhase.TabIndex = 5
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel27.ColumnCount = 2
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.nudTxVgaPsCorrV, 1, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.Label52, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.Label55, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.nudTxVgaPsCorrH, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.nudTxPhaseSetCorrH, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.nudTxPhaseSetCorrV, 0, 2)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(432, 344)
        Me.TableLayoutPanel27.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 3
        Me.tlpBasicGainPhase.SetRowSpan(Me.TableLayoutPanel27, 3)
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(261, 85)
        Me.TableLayoutPanel27.TabIndex = 124
        '
        'nudTxVgaPsCorrV
        '
        Me.nudTxVgaPsCorrV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVgaPsCorrV.Location = New System.Drawing.Point(165, 58)
        Me.nudTxVgaPsCorrV.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxVgaPsCorrV.Name = "nudTxVgaPsCorrV"
        Me.nudTxVgaPsCorrV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxVgaPsCorrV.TabIndex = 124
        Me.nudTxVgaPsCorrV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(156, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(78, 13)
        Me.Label52.TabIndex = 117
        Me.Label52.Text = "Ph VGA Corr"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(26, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(79, 13)
        Me.Label55.TabIndex = 116
        Me.Label55.Text = "Ph Proc Corr"
        '
        'nudTxVgaPsCorrH
        '
        Me.nudTxVgaPsCorrH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxVgaPsCorrH.Location = New System.Drawing.Point(165, 29)
        Me.nudTxVgaPsCorrH.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTxVgaPsCorrH.Name = "nudTxVgaPsCorrH"
        Me.nudTxVgaPsCorrH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxVgaPsCorrH.TabIndex = 123
        Me.nudTxVgaPsCorrH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPhaseSetCorrH
        '
        Me.nudTxPhaseSetCorrH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPhaseSetCorrH.Location = New System.Drawing.Point(36, 29)
        Me.nudTxPhaseSetCorrH.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPhaseSetCorrH.Name = "nudTxPhaseSetCorrH"
        Me.nudTxPhaseSetCorrH.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPhaseSetCorrH.TabIndex = 110
        Me.nudTxPhaseSetCorrH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudTxPhaseSetCorrV
        '
        Me.nudTxPhaseSetCorrV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudTxPhaseSetCorrV.Location = New System.Drawing.Point(36, 58)
        Me.nudTxPhaseSetCorrV.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudTxPhaseSetCorrV.Name = "nudTxPhaseSetCorrV"
        Me.nudTxPhaseSetCorrV.Size = New System.Drawing.Size(60, 20)
        Me.nudTxPhaseSetCorrV.TabIndex = 112
        Me.nudTxPhaseSetCorrV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkLblTxGainModeV4
        '
        Me.chkLblTxGainModeV4.Checked = False
        Me.chkLblTxGainModeV4.Location = New System.Drawing.Point(86, 312)
        Me.chkLblTxGainModeV4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeV4.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeV4.Name = "chkLblTxGainModeV4"
        Me.chkLblTxGainModeV4.SeparateLabel = True
        Me.chkLblTxGainModeV4.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeV4.TabIndex = 108
        Me.chkLblTxGainModeV4.TextCheckbox = ""
        Me.chkLblTxGainModeV4.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeV4.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeV4.ToolTipCheckBoxHint = ""
        '
        'chkLblTxGainModeV3
        '
        Me.chkLblTxGainModeV3.Checked = False
        Me.chkLblTxGainModeV3.Location = New System.Drawing.Point(86, 278)
        Me.chkLblTxGainModeV3.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeV3.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeV3.Name = "chkLblTxGainModeV3"
        Me.chkLblTxGainModeV3.SeparateLabel = True
        Me.chkLblTxGainModeV3.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeV3.TabIndex = 107
        Me.chkLblTxGainModeV3.TextCheckbox = ""
        Me.chkLblTxGainModeV3.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeV3.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeV3.ToolTipCheckBoxHint = ""
        '
        'chkLblTxGainModeV2
        '
        Me.chkLblTxGainModeV2.Checked = False
        Me.chkLblTxGainModeV2.Location = New System.Drawing.Point(86, 244)
        Me.chkLblTxGainModeV2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeV2.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeV2.Name = "chkLblTxGainModeV2"
        Me.chkLblTxGainModeV2.SeparateLabel = True
        Me.chkLblTxGainModeV2.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeV2.TabIndex = 106
        Me.chkLblTxGainModeV2.TextCheckbox = ""
        Me.chkLblTxGainModeV2.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeV2.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeV2.ToolTipCheckBoxHint = ""
        '
        'chkLblTxGainModeV1
        '
        Me.chkLblTxGainModeV1.Checked = False
        Me.chkLblTxGainModeV1.Location = New System.Drawing.Point(86, 210)
        Me.chkLblTxGainModeV1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeV1.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeV1.Name = "chkLblTxGainModeV1"
        Me.chkLblTxGainModeV1.SeparateLabel = True
        Me.chkLblTxGainModeV1.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeV1.TabIndex = 105
        Me.chkLblTxGainModeV1.TextCheckbox = ""
        Me.chkLblTxGainModeV1.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeV1.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeV1.ToolTipCheckBoxHint = ""
        '
        'chkLblTxGainModeH4
        '
        Me.chkLblTxGainModeH4.Checked = False
        Me.chkLblTxGainModeH4.Location = New System.Drawing.Point(86, 153)
        Me.chkLblTxGainModeH4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeH4.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeH4.Name = "chkLblTxGainModeH4"
        Me.chkLblTxGainModeH4.SeparateLabel = True
        Me.chkLblTxGainModeH4.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeH4.TabIndex = 103
        Me.chkLblTxGainModeH4.TextCheckbox = ""
        Me.chkLblTxGainModeH4.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeH4.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeH4.ToolTipCheckBoxHint = ""
        '
        'chkLblTxGainModeH3
        '
        Me.chkLblTxGainModeH3.Checked = False
        Me.chkLblTxGainModeH3.Location = New System.Drawing.Point(86, 119)
        Me.chkLblTxGainModeH3.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeH3.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeH3.Name = "chkLblTxGainModeH3"
        Me.chkLblTxGainModeH3.SeparateLabel = True
        Me.chkLblTxGainModeH3.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeH3.TabIndex = 102
        Me.chkLblTxGainModeH3.TextCheckbox = ""
        Me.chkLblTxGainModeH3.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeH3.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeH3.ToolTipCheckBoxHint = ""
        '
        'chkLblTxGainModeH2
        '
        Me.chkLblTxGainModeH2.Checked = False
        Me.chkLblTxGainModeH2.Location = New System.Drawing.Point(86, 85)
        Me.chkLblTxGainModeH2.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.chkLblTxGainModeH2.MinimumSize = New System.Drawing.Size(50, 25)
        Me.chkLblTxGainModeH2.Name = "chkLblTxGainModeH2"
        Me.chkLblTxGainModeH2.SeparateLabel = True
        Me.chkLblTxGainModeH2.Size = New System.Drawing.Size(74, 29)
        Me.chkLblTxGainModeH2.TabIndex = 101
        Me.chkLblTxGainModeH2.TextCheckbox = ""
        Me.chkLblTxGainModeH2.TextChecked = "0.50dB LSB"
        Me.chkLblTxGainModeH2.TextUnchecked = "0.25dB LSB"
        Me.chkLblTxGainModeH2.ToolTipCheckBoxHint = ""
        '
        'zalnoriaTrkTxPhaseSetV4
        '
        Me.zalnoriaTrkTxPhaseSetV4.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetV4.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetV4.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetV4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetV4.Location = New System.Drawing.Point(432, 310)
        Me.zalnoriaTrkTxPhaseSetV4.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetV4.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetV4.minValue = 0
        Me.zalnoriaTrkTxPhaseSetV4.Name = "zalnoriaTrkTxPhaseSetV4"
        Me.zalnoriaTrkTxPhaseSetV4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV4.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetV4.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetV4.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetV4.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetV4.TabIndex = 93
        Me.zalnoriaTrkTxPhaseSetV4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetV4.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetV4.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetV4.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetV4.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetV4.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetV4.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetV4.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetV4.Value = 0
        '
        'zalnoriaTrkTxGainSetV4
        '
        Me.zalnoriaTrkTxGainSetV4.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetV4.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetV4.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetV4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetV4.Location = New System.Drawing.Point(169, 310)
        Me.zalnoriaTrkTxGainSetV4.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetV4.maxValue = 63
        Me.zalnoriaTrkTxGainSetV4.minValue = 0
        Me.zalnoriaTrkTxGainSetV4.Name = "zalnoriaTrkTxGainSetV4"
        Me.zalnoriaTrkTxGainSetV4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV4.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetV4.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetV4.SkipValues = False
        Me.zalnoriaTrkTxGainSetV4.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetV4.TabIndex = 92
        Me.zalnoriaTrkTxGainSetV4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetV4.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetV4.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetV4.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetV4.tickInterval = 4
        Me.zalnoriaTrkTxGainSetV4.TickOffset = 3
        Me.zalnoriaTrkTxGainSetV4.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetV4.TickWidth = 7
        Me.zalnoriaTrkTxGainSetV4.Value = 0
        '
        'zalnoriaTrkTxPhaseSetV3
        '
        Me.zalnoriaTrkTxPhaseSetV3.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetV3.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetV3.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetV3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetV3.Location = New System.Drawing.Point(432, 276)
        Me.zalnoriaTrkTxPhaseSetV3.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetV3.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetV3.minValue = 0
        Me.zalnoriaTrkTxPhaseSetV3.Name = "zalnoriaTrkTxPhaseSetV3"
        Me.zalnoriaTrkTxPhaseSetV3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV3.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetV3.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetV3.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetV3.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetV3.TabIndex = 91
        Me.zalnoriaTrkTxPhaseSetV3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetV3.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetV3.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetV3.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetV3.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetV3.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetV3.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetV3.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetV3.Value = 0
        '
        'zalnoriaTrkTxGainSetV3
        '
        Me.zalnoriaTrkTxGainSetV3.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetV3.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetV3.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetV3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetV3.Location = New System.Drawing.Point(169, 276)
        Me.zalnoriaTrkTxGainSetV3.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetV3.maxValue = 63
        Me.zalnoriaTrkTxGainSetV3.minValue = 0
        Me.zalnoriaTrkTxGainSetV3.Name = "zalnoriaTrkTxGainSetV3"
        Me.zalnoriaTrkTxGainSetV3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV3.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetV3.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetV3.SkipValues = False
        Me.zalnoriaTrkTxGainSetV3.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetV3.TabIndex = 90
        Me.zalnoriaTrkTxGainSetV3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetV3.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetV3.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetV3.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetV3.tickInterval = 4
        Me.zalnoriaTrkTxGainSetV3.TickOffset = 3
        Me.zalnoriaTrkTxGainSetV3.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetV3.TickWidth = 7
        Me.zalnoriaTrkTxGainSetV3.Value = 0
        '
        'zalnoriaTrkTxPhaseSetV2
        '
        Me.zalnoriaTrkTxPhaseSetV2.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetV2.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetV2.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetV2.Location = New System.Drawing.Point(432, 242)
        Me.zalnoriaTrkTxPhaseSetV2.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetV2.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetV2.minValue = 0
        Me.zalnoriaTrkTxPhaseSetV2.Name = "zalnoriaTrkTxPhaseSetV2"
        Me.zalnoriaTrkTxPhaseSetV2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV2.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetV2.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetV2.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetV2.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetV2.TabIndex = 89
        Me.zalnoriaTrkTxPhaseSetV2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetV2.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetV2.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetV2.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetV2.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetV2.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetV2.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetV2.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetV2.Value = 0
        '
        'zalnoriaTrkTxGainSetV2
        '
        Me.zalnoriaTrkTxGainSetV2.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetV2.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetV2.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetV2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetV2.Location = New System.Drawing.Point(169, 242)
        Me.zalnoriaTrkTxGainSetV2.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetV2.maxValue = 63
        Me.zalnoriaTrkTxGainSetV2.minValue = 0
        Me.zalnoriaTrkTxGainSetV2.Name = "zalnoriaTrkTxGainSetV2"
        Me.zalnoriaTrkTxGainSetV2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV2.Size = New System.Drawing.Size(260, 31)
        Me.zalnoriaTrkTxGainSetV2.SkippedValues = Nothing
        Me.zalnoriaTrkTxGainSetV2.SkipValues = False
        Me.zalnoriaTrkTxGainSetV2.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxGainSetV2.TabIndex = 88
        Me.zalnoriaTrkTxGainSetV2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxGainSetV2.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxGainSetV2.textBoxformatString = ""
        Me.zalnoriaTrkTxGainSetV2.textBoxName = Nothing
        Me.zalnoriaTrkTxGainSetV2.tickInterval = 4
        Me.zalnoriaTrkTxGainSetV2.TickOffset = 3
        Me.zalnoriaTrkTxGainSetV2.TickThickness = 1.0!
        Me.zalnoriaTrkTxGainSetV2.TickWidth = 7
        Me.zalnoriaTrkTxGainSetV2.Value = 0
        '
        'zalnoriaTrkTxPhaseSetV1
        '
        Me.zalnoriaTrkTxPhaseSetV1.ChangeIncrement = 4
        Me.zalnoriaTrkTxPhaseSetV1.ChangeLarge = 16
        Me.zalnoriaTrkTxPhaseSetV1.ChangeSmall = 4
        Me.zalnoriaTrkTxPhaseSetV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxPhaseSetV1.Location = New System.Drawing.Point(432, 208)
        Me.zalnoriaTrkTxPhaseSetV1.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxPhaseSetV1.maxValue = 252
        Me.zalnoriaTrkTxPhaseSetV1.minValue = 0
        Me.zalnoriaTrkTxPhaseSetV1.Name = "zalnoriaTrkTxPhaseSetV1"
        Me.zalnoriaTrkTxPhaseSetV1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkTxPhaseSetV1.Size = New System.Drawing.Size(261, 31)
        Me.zalnoriaTrkTxPhaseSetV1.SkippedValues = Nothing
        Me.zalnoriaTrkTxPhaseSetV1.SkipValues = False
        Me.zalnoriaTrkTxPhaseSetV1.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkTxPhaseSetV1.TabIndex = 87
        Me.zalnoriaTrkTxPhaseSetV1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkTxPhaseSetV1.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkTxPhaseSetV1.textBoxformatString = ""
        Me.zalnoriaTrkTxPhaseSetV1.textBoxName = Nothing
        Me.zalnoriaTrkTxPhaseSetV1.tickInterval = 16
        Me.zalnoriaTrkTxPhaseSetV1.TickOffset = 3
        Me.zalnoriaTrkTxPhaseSetV1.TickThickness = 1.0!
        Me.zalnoriaTrkTxPhaseSetV1.TickWidth = 7
        Me.zalnoriaTrkTxPhaseSetV1.Value = 0
        '
        'zalnoriaTrkTxGainSetV1
        '
        Me.zalnoriaTrkTxGainSetV1.ChangeIncrement = 1
        Me.zalnoriaTrkTxGainSetV1.ChangeLarge = 4
        Me.zalnoriaTrkTxGainSetV1.ChangeSmall = 1
        Me.zalnoriaTrkTxGainSetV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkTxGainSetV1.Location = New System.Drawing.Point(169, 208)
        Me.zalnoriaTrkTxGainSetV1.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkTxGainSetV1.maxValue = 63
        Me.zalnoriaTrkTxGainSetV1.minValue = 0
        Me.zalnoriaTrkTxGainSetV1.Name = "zalnoriaTrkTxGainSetV1"
        Me.zalnoriaTrkTxGainSetV1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkTxGainSetV1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
    End Sub

End Class
