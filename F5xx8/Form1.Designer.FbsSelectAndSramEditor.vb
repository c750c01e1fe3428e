Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()

        Me.TableLayoutPanel15.Controls.Add(Me.Label154, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel16, 3, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label38, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label143, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Panel3, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.zalnoriaTrkFbsSelectIndex, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.Panel4, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.Panel5, 0, 4)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 5
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel15.TabIndex = 72
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbFbsSelectGlobal)
        Me.Panel1.Controls.Add(Me.rbFbsSelectLocal)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(59, 36)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(25, 1)
        Me.Panel1.TabIndex = 34
        '
        'rbFbsSelectGlobal
        '
        Me.rbFbsSelectGlobal.AutoSize = True
        Me.rbFbsSelectGlobal.Location = New System.Drawing.Point(18, 37)
        Me.rbFbsSelectGlobal.Name = "rbFbsSelectGlobal"
        Me.rbFbsSelectGlobal.Size = New System.Drawing.Size(55, 17)
        Me.rbFbsSelectGlobal.TabIndex = 1
        Me.rbFbsSelectGlobal.Text = "Global"
        Me.rbFbsSelectGlobal.UseVisualStyleBackColor = True
        '
        'rbFbsSelectLocal
        '
        Me.rbFbsSelectLocal.AutoSize = True
        Me.rbFbsSelectLocal.Checked = True
        Me.rbFbsSelectLocal.Location = New System.Drawing.Point(18, 13)
        Me.rbFbsSelectLocal.Name = "rbFbsSelectLocal"
        Me.rbFbsSelectLocal.Size = New System.Drawing.Size(54, 17)
        Me.rbFbsSelectLocal.TabIndex = 0
        Me.rbFbsSelectLocal.TabStop = True
        Me.rbFbsSelectLocal.Text = "Local "
        Me.rbFbsSelectLocal.UseVisualStyleBackColor = True
        '
        'Label153
        '
        Me.Label153.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(62, 3)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(19, 30)
        Me.Label153.TabIndex = 38
        Me.Label153.Text = " Prog Mode"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(90, 3)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(88, 30)
        Me.Label154.TabIndex = 39
        Me.Label154.Text = "FBS Programmming | FBS Buffer | Toggle Enable | SA Enable"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 4
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.btnFbsSelectUpdateNow, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.chkLblFbsImmediateEnable, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.chkFbsSelectAutoUpdate, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.chkLblToggleEnable, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.chkLblFbsSaEnable, 3, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.nudFbsSaIndex, 3, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.btnFbsToggleNow, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.btnFbsToggleEnd, 2, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(87, 36)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(94, 1)
        Me.TableLayoutPanel16.TabIndex = 40
        '
        'btnFbsSelectUpdateNow
        '
        Me.btnFbsSelectUpdateNow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFbsSelectUpdateNow.Location = New System.Drawing.Point(3, 3)
        Me.btnFbsSelectUpdateNow.MinimumSize = New System.Drawing.Size(75, 23)
        Me.btnFbsSelectUpdateNow.Name = "btnFbsSelectUpdateNow"
        Me.btnFbsSelectUpdateNow.Size = New System.Drawing.Size(75, 23)
        Me.btnFbsSelectUpdateNow.TabIndex = 1
        Me.btnFbsSelectUpdateNow.Text = "Update Now"
        Me.btnFbsSelectUpdateNow.UseVisualStyleBackColor = True
        '
        'chkLblFbsImmediateEnable
        '
        Me.chkLblFbsImmediateEnable.Checked = True
        Me.chkLblFbsImmediateEnable.Location = New System.Drawing.Point(26, 3)
        Me.chkLblFbsImmediateEnable.MinimumSize = New System.Drawing.Size(90, 30)
        Me.chkLblFbsImmediateEnable.Name = "chkLblFbsImmediateEnable"
        Me.chkLblFbsImmediateEnable.SeparateLabel = True
        Me.chkLblFbsImmediateEnable.Size = New System.Drawing.Size(90, 30)
        Me.chkLblFbsImmediateEnable.TabIndex = 2
        Me.chkLblFbsImmediateEnable.TextCheckbox = ""
        Me.chkLblFbsImmediateEnable.TextChecked = "FBS Immediate"
        Me.chkLblFbsImmediateEnable.TextUnchecked = "FBS Buffered"
        Me.chkLblFbsImmediateEnable.ToolTipCheckBoxHint = ""
        '
        'chkFbsSelectAutoUpdate
        '
        Me.chkFbsSelectAutoUpdate.Checked = True
        Me.chkFbsSelectAutoUpdate.Location = New System.Drawing.Point(3, 3)
        Me.chkFbsSelectAutoUpdate.MinimumSize = New System.Drawing.Size(90, 30)
        Me.chkFbsSelectAutoUpdate.Name = "chkFbsSelectAutoUpdate"
        Me.chkFbsSelectAutoUpdate.SeparateLabel = True
        Me.chkFbsSelectAutoUpdate.Size = New System.Drawing.Size(90, 30)
        Me.chkFbsSelectAutoUpdate.TabIndex = 3
        Me.chkFbsSelectAutoUpdate.TextCheckbox = ""
        Me.chkFbsSelectAutoUpdate.TextChecked = "Auto Send"
        Me.chkFbsSelectAutoUpdate.TextUnchecked = "Manual Send"
        Me.chkFbsSelectAutoUpdate.ToolTipCheckBoxHint = ""
        '
        'chkLblToggleEnable
        '
        Me.chkLblToggleEnable.Checked = False
        Me.chkLblToggleEnable.Enabled = False
        Me.chkLblToggleEnable.Location = New System.Drawing.Point(49, 3)
        Me.chkLblToggleEnable.MinimumSize = New System.Drawing.Size(90, 30)
        Me.chkLblToggleEnable.Name = "chkLblToggleEnable"
        Me.chkLblToggleEnable.SeparateLabel = True
        Me.chkLblToggleEnable.Size = New System.Drawing.Size(90, 30)
        Me.chkLblToggleEnable.TabIndex = 4
        Me.chkLblToggleEnable.TextCheckbox = ""
        Me.chkLblToggleEnable.TextChecked = "Toggle Enabled"
        Me.chkLblToggleEnable.TextUnchecked = "Toggle Disabled"
        Me.chkLblToggleEnable.ToolTipCheckBoxHint = ""
        '
        'chkLblFbsSaEnable
        '
        Me.chkLblFbsSaEnable.Checked = False
        Me.chkLblFbsSaEnable.Enabled = False
        Me.chkLblFbsSaEnable.Location = New System.Drawing.Point(72, 3)
        Me.chkLblFbsSaEnable.MinimumSize = New System.Drawing.Size(90, 30)
        Me.chkLblFbsSaEnable.Name = "chkLblFbsSaEnable"
        Me.chkLblFbsSaEnable.SeparateLabel = True
        Me.chkLblFbsSaEnable.Size = New System.Drawing.Size(90, 30)
        Me.chkLblFbsSaEnable.TabIndex = 5
        Me.chkLblFbsSaEnable.TextCheckbox = ""
        Me.chkLblFbsSaEnable.TextChecked = "SubArray"
        Me.chkLblFbsSaEnable.TextUnchecked = "Global"
        Me.chkLblFbsSaEnable.ToolTipCheckBoxHint = ""
        '
        'nudFbsSaIndex
        '
        Me.nudFbsSaIndex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFbsSaIndex.Enabled = False
        Me.nudFbsSaIndex.Location = New System.Drawing.Point(72, 3)
        Me.nudFbsSaIndex.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudFbsSaIndex.MinimumSize = New System.Drawing.Size(57, 0)
        Me.nudFbsSaIndex.Name = "nudFbsSaIndex"
        Me.nudFbsSaIndex.Size = New System.Drawing.Size(57, 20)
        Me.nudFbsSaIndex.TabIndex = 6
        Me.nudFbsSaIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnFbsToggleNow
        '
        Me.btnFbsToggleNow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFbsToggleNow.Enabled = False
        Me.btnFbsToggleNow.Location = New System.Drawing.Point(26, 3)
        Me.btnFbsToggleNow.MinimumSize = New System.Drawing.Size(75, 23)
        Me.btnFbsToggleNow.Name = "btnFbsToggleNow"
        Me.btnFbsToggleNow.Size = New System.Drawing.Size(75, 23)
        Me.btnFbsToggleNow.TabIndex = 0
        Me.btnFbsToggleNow.Text = "Toggle Now"
        Me.btnFbsToggleNow.UseVisualStyleBackColor = True
        '
        'btnFbsToggleEnd
        '
        Me.btnFbsToggleEnd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFbsToggleEnd.Enabled = False
        Me.btnFbsToggleEnd.Location = New System.Drawing.Point(49, 3)
        Me.btnFbsToggleEnd.MinimumSize = New System.Drawing.Size(75, 23)
        Me.btnFbsToggleEnd.Name = "btnFbsToggleEnd"
        Me.btnFbsToggleEnd.Size = New System.Drawing.Size(75, 23)
        Me.btnFbsToggleEnd.TabIndex = 7
        Me.btnFbsToggleEnd.Text = "End Toggle"
        Me.btnFbsToggleEnd.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 30)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "TRX Sel"
        '
        'Label143
        '
        Me.Label143.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(34, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(19, 30)
        Me.Label143.TabIndex = 42
        Me.Label143.Text = "HV Sel"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbFbsSelectRx)
        Me.Panel2.Controls.Add(Me.rbFbsSelectTx)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(6, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(19, 1)
        Me.Panel2.TabIndex = 43
        '
        'rbFbsSelectRx
        '
        Me.rbFbsSelectRx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rbFbsSelectRx.AutoSize = True
        Me.rbFbsSelectRx.Location = New System.Drawing.Point(-25, 3)
        Me.rbFbsSelectRx.Name = "rbFbsSelectRx"
        Me.rbFbsSelectRx.Size = New System.Drawing.Size(65, 17)
        Me.rbFbsSelectRx.TabIndex = 1
        Me.rbFbsSelectRx.Text = "Receive"
        Me.rbFbsSelectRx.UseVisualStyleBackColor = True
        '
        'rbFbsSelectTx
        '
        Me.rbFbsSelectTx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.rbFbsSelectTx.AutoSize = True
        Me.rbFbsSelectTx.Checked = True
        Me.rbFbsSelectTx.Location = New System.Drawing.Point(-25, -22)
        Me.rbFbsSelectTx.Name = "rbFbsSelectTx"
        Me.rbFbsSelectTx.Size = New System.Drawing.Size(65, 17)
        Me.rbFbsSelectTx.TabIndex = 0
        Me.rbFbsSelectTx.TabStop = True
        Me.rbFbsSelectTx.Text = "Transmit"
        Me.rbFbsSelectTx.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbFbsSelectVertical)
        Me.Panel3.Controls.Add(Me.rbFbsSelectHorizontal)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(34, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(19, 1)
        Me.Panel3.TabIndex = 44
        '
        'rbFbsSelectVertical
        '
        Me.rbFbsSelectVertical.AutoSize = True
        Me.rbFbsSelectVertical.Location = New System.Drawing.Point(10, 34)
        Me.rbFbsSelectVertical.Name = "rbFbsSelectVertical"
        Me.rbFbsSelectVertical.Size = New System.Drawing.Size(60, 17)
        Me.rbFbsSelectVertical.TabIndex = 1
        Me.rbFbsSelectVertical.Text = "Vertical"
        Me.rbFbsSelectVertical.UseVisualStyleBackColor = True
        '
        'rbFbsSelectHorizontal
        '
        Me.rbFbsSelectHorizontal.AutoSize = True
        Me.rbFbsSelectHorizontal.Checked = True
        Me.rbFbsSelectHorizontal.Location = New System.Drawing.Point(9, 10)
        Me.rbFbsSelectHorizontal.Name = "rbFbsSelectHorizontal"
        Me.rbFbsSelectHorizontal.Size = New System.Drawing.Size(75, 17)
        Me.rbFbsSelectHorizontal.TabIndex = 0
        Me.rbFbsSelectHorizontal.TabStop = True
        Me.rbFbsSelectHorizontal.Text = "Horizontal "
        Me.rbFbsSelectHorizontal.UseVisualStyleBackColor = True
        '
        'zalnoriaTrkFbsSelectIndex
        '
        Me.zalnoriaTrkFbsSelectIndex.ChangeIncrement = 1
        Me.zalnoriaTrkFbsSelectIndex.ChangeLarge = 4
        Me.zalnoriaTrkFbsSelectIndex.ChangeSmall = 1
        Me.TableLayoutPanel15.SetColumnSpan(Me.zalnoriaTrkFbsSelectIndex, 4)
        Me.zalnoriaTrkFbsSelectIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.zalnoriaTrkFbsSelectIndex.Location = New System.Drawing.Point(3, 66)
        Me.zalnoriaTrkFbsSelectIndex.Margin = New System.Windows.Forms.Padding(0)
        Me.zalnoriaTrkFbsSelectIndex.maxValue = 1023
        Me.zalnoriaTrkFbsSelectIndex.minValue = 0
        Me.zalnoriaTrkFbsSelectIndex.Name = "zalnoriaTrkFbsSelectIndex"
        Me.zalnoriaTrkFbsSelectIndex.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.zalnoriaTrkFbsSelectIndex.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zalnoriaTrkFbsSelectIndex.Size = New System.Drawing.Size(178, 1)
        Me.zalnoriaTrkFbsSelectIndex.SkippedValues = Nothing
        Me.zalnoriaTrkFbsSelectIndex.SkipValues = False
        Me.zalnoriaTrkFbsSelectIndex.SliderSize = New System.Drawing.Size(10, 20)
        Me.zalnoriaTrkFbsSelectIndex.TabIndex = 45
        Me.zalnoriaTrkFbsSelectIndex.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.zalnoriaTrkFbsSelectIndex.textBoxForeColor = System.Drawing.Color.Black
        Me.zalnoriaTrkFbsSelectIndex.textBoxformatString = ""
        Me.zalnoriaTrkFbsSelectIndex.textBoxName = Nothing
        Me.zalnoriaTrkFbsSelectIndex.tickInterval = 32
        Me.zalnoriaTrkFbsSelectIndex.TickOffset = 3
        Me.zalnoriaTrkFbsSelectIndex.TickThickness = 1.0!
        Me.zalnoriaTrkFbsSelectIndex.TickWidth = 7
        Me.zalnoriaTrkFbsSelectIndex.Value = 0
        '
        'Panel4
        '
        Me.TableLayoutPanel15.SetColumnSpan(Me.Panel4, 4)
        Me.Panel4.Controls.Add(Me.Label151)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 33)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(178, 30)
        Me.Panel4.TabIndex = 47
        '
        'Label151
        '
        Me.Label151.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(4, 10)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(123, 13)
        Me.Label151.TabIndex = 46
        Me.Label151.Text = "LUT Index Selection"
        '
        'Panel5
        '
        Me.TableLayoutPanel15.SetColumnSpan(Me.Panel5, 4)
        Me.Panel5.Controls.Add(Me.TableLayoutPanel41)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 62)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(178, 1)
        Me.Panel5.TabIndex = 48
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel41.ColumnCount = 5
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.Label469, 1, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label470, 2, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label471, 3, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label472, 4, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label473, 0, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.Label474, 0, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectPhaseCh1, 1, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectPhaseCh2, 2, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectPhaseCh3, 3, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectPhaseCh4, 4, 2)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectGainCh2, 2, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectGainCh1, 1, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectGainCh3, 3, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.txtFbsSelectGainCh4, 4, 3)
        Me.TableLayoutPanel41.Controls.Add(Me.Label475, 0, 1)
        Me.TableLayoutPanel41.Controls.Add(Me.Label242, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.chkFbsReadSRAM, 0, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 4
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(178, 1)
        Me.TableLayoutPanel41.TabIndex = 4
        '
        'Label469
        '
        Me.Label469.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label469.AutoSize = True
        Me.Label469.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label469.Location = New System.Drawing.Point(99, 26)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(11, 20)
        Me.Label469.TabIndex = 0
        Me.Label469.Text = "Chan 1"
        '
        'Label470
        '
        Me.Label470.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label470.AutoSize = True
        Me.Label470.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label470.Location = New System.Drawing.Point(119, 26)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(11, 20)
        Me.Label470.TabIndex = 1
        Me.Label470.Text = "Chan 2"
        '
        'Label471
        '
        Me.Label471.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label471.AutoSize = True
        Me.Label471.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label471.Location = New System.Drawing.Point(139, 26)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(11, 20)
        Me.Label471.TabIndex = 2
        Me.Label471.Text = "Chan 3"
        '
        'Label472
        '
        Me.Label472.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label472.AutoSize = True
        Me.Label472.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label472.Location = New System.Drawing.Point(159, 26)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(13, 20)
        Me.Label472.TabIndex = 3
        Me.Label472.Text = "Chan 4"
        '
        'Label473
        '
        Me.Label473.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label473.AutoSize = True
        Me.Label473.Location = New System.Drawing.Point(24, 49)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(48, 1)
        Me.Label473.TabIndex = 8
        Me.Label473.Text = "PS_SET"
        '
        'Label474
        '
        Me.Label474.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label474.AutoSize = True
        Me.Label474.Location = New System.Drawing.Point(20, 27)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(56, 1)
        Me.Label474.TabIndex = 10
        Me.Label474.Text = "VGA_SET"
        '
        'txtFbsSelectPhaseCh1
        '
        Me.txtFbsSelectPhaseCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectPhaseCh1.Location = New System.Drawing.Point(99, 52)
        Me.txtFbsSelectPhaseCh1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh1.Name = "txtFbsSelectPhaseCh1"
        Me.txtFbsSelectPhaseCh1.ReadOnly = True
        Me.txtFbsSelectPhaseCh1.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh1.TabIndex = 34
        Me.txtFbsSelectPhaseCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectPhaseCh2
        '
        Me.txtFbsSelectPhaseCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectPhaseCh2.Location = New System.Drawing.Point(119, 52)
        Me.txtFbsSelectPhaseCh2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh2.Name = "txtFbsSelectPhaseCh2"
        Me.txtFbsSelectPhaseCh2.ReadOnly = True
        Me.txtFbsSelectPhaseCh2.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh2.TabIndex = 37
        Me.txtFbsSelectPhaseCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectPhaseCh3
        '
        Me.txtFbsSelectPhaseCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectPhaseCh3.Location = New System.Drawing.Point(139, 52)
        Me.txtFbsSelectPhaseCh3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh3.Name = "txtFbsSelectPhaseCh3"
        Me.txtFbsSelectPhaseCh3.ReadOnly = True
        Me.txtFbsSelectPhaseCh3.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh3.TabIndex = 38
        Me.txtFbsSelectPhaseCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectPhaseCh4
        '
        Me.txtFbsSelectPhaseCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectPhaseCh4.Location = New System.Drawing.Point(159, 52)
        Me.txtFbsSelectPhaseCh4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh4.Name = "txtFbsSelectPhaseCh4"
        Me.txtFbsSelectPhaseCh4.ReadOnly = True
        Me.txtFbsSelectPhaseCh4.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectPhaseCh4.TabIndex = 39
        Me.txtFbsSelectPhaseCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectGainCh2
        '
        Me.txtFbsSelectGainCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectGainCh2.Location = New System.Drawing.Point(119, 30)
        Me.txtFbsSelectGainCh2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh2.Name = "txtFbsSelectGainCh2"
        Me.txtFbsSelectGainCh2.ReadOnly = True
        Me.txtFbsSelectGainCh2.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh2.TabIndex = 51
        Me.txtFbsSelectGainCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectGainCh1
        '
        Me.txtFbsSelectGainCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectGainCh1.Location = New System.Drawing.Point(99, 30)
        Me.txtFbsSelectGainCh1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh1.Name = "txtFbsSelectGainCh1"
        Me.txtFbsSelectGainCh1.ReadOnly = True
        Me.txtFbsSelectGainCh1.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh1.TabIndex = 53
        Me.txtFbsSelectGainCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectGainCh3
        '
        Me.txtFbsSelectGainCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectGainCh3.Location = New System.Drawing.Point(139, 30)
        Me.txtFbsSelectGainCh3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh3.Name = "txtFbsSelectGainCh3"
        Me.txtFbsSelectGainCh3.ReadOnly = True
        Me.txtFbsSelectGainCh3.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh3.TabIndex = 54
        Me.txtFbsSelectGainCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsSelectGainCh4
        '
        Me.txtFbsSelectGainCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsSelectGainCh4.Location = New System.Drawing.Point(159, 30)
        Me.txtFbsSelectGainCh4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh4.Name = "txtFbsSelectGainCh4"
        Me.txtFbsSelectGainCh4.ReadOnly = True
        Me.txtFbsSelectGainCh4.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsSelectGainCh4.TabIndex = 55
        Me.txtFbsSelectGainCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label475
        '
        Me.Label475.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label475.AutoSize = True
        Me.Label475.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label475.Location = New System.Drawing.Point(31, 29)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(34, 13)
        Me.Label475.TabIndex = 69
        Me.Label475.Text = "Field"
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.TableLayoutPanel41.SetColumnSpan(Me.Label242, 4)
        Me.Label242.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(99, 3)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(73, 20)
        Me.Label242.TabIndex = 70
        Me.Label242.Text = "Values Read Back From SRAM After Activation"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkFbsReadSRAM
        '
        Me.chkFbsReadSRAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkFbsReadSRAM.AutoSize = True
        Me.chkFbsReadSRAM.Location = New System.Drawing.Point(5, 4)
        Me.chkFbsReadSRAM.Margin = New System.Windows.Forms.Padding(0)
        Me.chkFbsReadSRAM.Name = "chkFbsReadSRAM"
        Me.chkFbsReadSRAM.Size = New System.Drawing.Size(86, 17)
        Me.chkFbsReadSRAM.TabIndex = 71
        Me.chkFbsReadSRAM.Text = "Read SRAM"
        Me.chkFbsReadSRAM.UseVisualStyleBackColor = True
        '
        'tabPageLutEditor
        '
        Me.tabPageLutEditor.Controls.Add(Me.TableLayoutPanel14)
        Me.tabPageLutEditor.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLutEditor.Name = "tabPageLutEditor"
        Me.tabPageLutEditor.Size = New System.Drawing.Size(184, 48)
        Me.tabPageLutEditor.TabIndex = 3
        Me.tabPageLutEditor.Text = "SRAM Editor"
        Me.tabPageLutEditor.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel14.ColumnCount = 6
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label139, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label140, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label141, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label142, 5, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label147, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label149, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditPhaseCh1, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditPhaseCh2, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditPhaseCh3, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditPhaseCh4, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditGainCh2, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditGainCh1, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditGainCh3, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtFbsEditGainCh4, 5, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label155, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label156, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel18, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel19, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Panel6, 0, 3)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 4
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(184, 48)
        Me.TableLayoutPanel14.TabIndex = 3
        '
        'Label139
        '
        Me.Label139.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(232, 6)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(1, 13)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "Chan 1"
        '
        'Label140
        '
        Me.Label140.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(221, 6)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(1, 13)
        Me.Label140.TabIndex = 1
        Me.Label140.Text = "Chan 2"
        '
        'Label141
        '
        Me.Label141.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(210, 6)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(1, 13)
        Me.Label141.TabIndex = 2
        Me.Label141.Text = "Chan 3"
        '
        'Label142
        '
        Me.Label142.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(199, 6)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(1, 13)
        Me.Label142.TabIndex = 3
        Me.Label142.Text = "Chan 4"
        '
        'Label147
        '
        Me.Label147.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(167, 26)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 3)
        Me.Label147.TabIndex = 8
        Me.Label147.Text = "PS_SET"
        '
        'Label149
        '
        Me.Label149.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(163, 32)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(56, 3)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "VGA_SET"
        '
        'txtFbsEditPhaseCh1
        '
        Me.txtFbsEditPhaseCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditPhaseCh1.Enabled = False
        Me.txtFbsEditPhaseCh1.Location = New System.Drawing.Point(232, 29)
        Me.txtFbsEditPhaseCh1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh1.Name = "txtFbsEditPhaseCh1"
        Me.txtFbsEditPhaseCh1.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh1.TabIndex = 34
        Me.txtFbsEditPhaseCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditPhaseCh2
        '
        Me.txtFbsEditPhaseCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditPhaseCh2.Enabled = False
        Me.txtFbsEditPhaseCh2.Location = New System.Drawing.Point(221, 29)
        Me.txtFbsEditPhaseCh2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh2.Name = "txtFbsEditPhaseCh2"
        Me.txtFbsEditPhaseCh2.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh2.TabIndex = 37
        Me.txtFbsEditPhaseCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditPhaseCh3
        '
        Me.txtFbsEditPhaseCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditPhaseCh3.Enabled = False
        Me.txtFbsEditPhaseCh3.Location = New System.Drawing.Point(210, 29)
        Me.txtFbsEditPhaseCh3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh3.Name = "txtFbsEditPhaseCh3"
        Me.txtFbsEditPhaseCh3.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh3.TabIndex = 38
        Me.txtFbsEditPhaseCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditPhaseCh4
        '
        Me.txtFbsEditPhaseCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditPhaseCh4.Enabled = False
        Me.txtFbsEditPhaseCh4.Location = New System.Drawing.Point(199, 29)
        Me.txtFbsEditPhaseCh4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh4.Name = "txtFbsEditPhaseCh4"
        Me.txtFbsEditPhaseCh4.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditPhaseCh4.TabIndex = 39
        Me.txtFbsEditPhaseCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditGainCh2
        '
        Me.txtFbsEditGainCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditGainCh2.Enabled = False
        Me.txtFbsEditGainCh2.Location = New System.Drawing.Point(221, 35)
        Me.txtFbsEditGainCh2.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh2.Name = "txtFbsEditGainCh2"
        Me.txtFbsEditGainCh2.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh2.TabIndex = 51
        Me.txtFbsEditGainCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditGainCh1
        '
        Me.txtFbsEditGainCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditGainCh1.Enabled = False
        Me.txtFbsEditGainCh1.Location = New System.Drawing.Point(232, 35)
        Me.txtFbsEditGainCh1.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh1.Name = "txtFbsEditGainCh1"
        Me.txtFbsEditGainCh1.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh1.TabIndex = 53
        Me.txtFbsEditGainCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditGainCh3
        '
        Me.txtFbsEditGainCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditGainCh3.Enabled = False
        Me.txtFbsEditGainCh3.Location = New System.Drawing.Point(210, 35)
        Me.txtFbsEditGainCh3.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh3.Name = "txtFbsEditGainCh3"
        Me.txtFbsEditGainCh3.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh3.TabIndex = 54
        Me.txtFbsEditGainCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFbsEditGainCh4
        '
        Me.txtFbsEditGainCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFbsEditGainCh4.Enabled = False
        Me.txtFbsEditGainCh4.Location = New System.Drawing.Point(199, 35)
        Me.txtFbsEditGainCh4.MinimumSize = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh4.Name = "txtFbsEditGainCh4"
        Me.txtFbsEditGainCh4.Size = New System.Drawing.Size(60, 20)
        Me.txtFbsEditGainCh4.TabIndex = 55
        Me.txtFbsEditGainCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(174, 6)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(34, 13)
        Me.Label155.TabIndex = 69
        Me.Label155.Text = "Field"
        '
        'Label156
        '
        Me.Label156.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(59, 6)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(38, 13)
        Me.Label156.TabIndex = 71
        Me.Label156.Text = "Index"
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.btnFbsEditCancel, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.chkFbsEditEn, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.pnlFbsHorVertSelect, 0, 2)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(3, 26)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 3
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(150, 3)
        Me.TableLayoutPanel18.TabIndex = 75
        '
        'btnFbsEditCancel
        '
        Me.btnFbsEditCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFbsEditCancel.Location = New System.Drawing.Point(37, 5)
        Me.btnFbsEditCancel.MinimumSize = New System.Drawing.Size(60, 25)
        Me.btnFbsEditCancel.Name = "btnFbsEditCancel"
        Me.btnFbsEditCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnFbsEditCancel.TabIndex = 73
        Me.btnFbsEditCancel.Text = "Cancel Edit"
        Me.btnFbsEditCancel.UseVisualStyleBackColor = True
        '
        'chkFbsEditEn
        '
        Me.chkFbsEditEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkFbsEditEn.AutoSize = True
        Me.chkFbsEditEn.Location = New System.Drawing.Point(35, 4)
        Me.chkFbsEditEn.Name = "chkFbsEditEn"
        Me.chkFbsEditEn.Size = New System.Drawing.Size(80, 1)
        Me.chkFbsEditEn.TabIndex = 72
        Me.chkFbsEditEn.Text = "Enable Edit"
        Me.chkFbsEditEn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFbsEditEn.UseVisualStyleBackColor = True
        '
        'pnlFbsHorVertSelect
        '
        Me.pnlFbsHorVertSelect.Controls.Add(Me.rbFbsEditVertical)
        Me.pnlFbsHorVertSelect.Controls.Add(Me.rbFbsEditHorizontal)
        Me.pnlFbsHorVertSelect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFbsHorVertSelect.Location = New System.Drawing.Point(1, 3)
        Me.pnlFbsHorVertSelect.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlFbsHorVertSelect.Name = "pnlFbsHorVertSelect"
        Me.pnlFbsHorVertSelect.Size = New System.Drawing.Size(148, 1)
        Me.pnlFbsHorVertSelect.TabIndex = 75
        '
        'rbFbsEditVertical
        '
        Me.rbFbsEditVertical.AutoSize = True
        Me.rbFbsEditVertical.Location = New System.Drawing.Point(4, 25)
        Me.rbFbsEditVertical.Name = "rbFbsEditVertical"
        Me.rbFbsEditVertical.Size = New System.Drawing.Size(117, 17)
        Me.rbFbsEditVertical.TabIndex = 3
        Me.rbFbsEditVertical.Text = "Vertical Polarization"
        Me.rbFbsEditVertical.UseVisualStyleBackColor = True
        '
        'rbFbsEditHorizontal
        '
        Me.rbFbsEditHorizontal.AutoSize = True
        Me.rbFbsEditHorizontal.Checked = True
        Me.rbFbsEditHorizontal.Location = New System.Drawing.Point(4, 5)
        Me.rbFbsEditHorizontal.Name = "rbFbsEditHorizontal"
        Me.rbFbsEditHorizontal.Size = New System.Drawing.Size(129, 17)
        Me.rbFbsEditHorizontal.TabIndex = 2
        Me.rbFbsEditHorizontal.TabStop = True
        Me.rbFbsEditHorizontal.Text = "Horizontal Polarization"
        Me.rbFbsEditHorizontal.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel19.ColumnCount = 1
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.btnFbsEditProgramSend, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.nudFbsEditIdx, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(3, 32)
        Me.TableLayoutPanel19.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 3
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(150, 3)
        Me.TableLayoutPanel19.TabIndex = 76
        '
        'btnFbsEditProgramSend
        '
        Me.btnFbsEditProgramSend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnFbsEditProgramSend.Location = New System.Drawing.Point(30, 19)
        Me.btnFbsEditProgramSend.MinimumSize = New System.Drawing.Size(90, 35)
        Me.btnFbsEditProgramSend.Name = "btnFbsEditProgramSend"
        Me.btnFbsEditProgramSend.Size = New System.Drawing.Size(90, 35)
        Me.btnFbsEditProgramSend.TabIndex = 74
        Me.btnFbsEditProgramSend.Text = "Program Index To Device"
        Me.btnFbsEditProgramSend.UseVisualStyleBackColor = True
        '
        'nudFbsEditIdx
        '
        Me.nudFbsEditIdx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudFbsEditIdx.Location = New System.Drawing.Point(36, 25)
        Me.nudFbsEditIdx.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.nudFbsEditIdx.Name = "nudFbsEditIdx"
        Me.nudFbsEditIdx.Size = New System.Drawing.Size(78, 20)
        Me.nudFbsEditIdx.TabIndex = 70
        Me.nudFbsEditIdx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(30, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "LUT Index Select"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel14.SetColumnSpan(Me.Panel6, 6)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 38)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(179, 7)
        Me.Panel6.TabIndex = 77
        '
        'tabPageSensors
        '
        Me.tabPageSensors.Controls.Add(Me.TabControlSensors)
        Me.tabPageSensors.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSensors.Name = "tabPageSensors"
        Me.tabPageSensors.Size = New System.Drawing.Size(704, 458)
        Me.tabPageSensors.TabIndex = 14
        Me.tabPageSensors.Text = "Sensors"
        Me.tabPageSensors.UseVisualStyleBackColor = True
        '
        'TabControlSensors
        '
        Me.TabControlSensors.Controls.Add(Me.TabPage1)
        Me.TabControlSensors.Controls.Add(Me.TabPage2)
        Me.TabControlSensors.Controls.Add(Me.TabPage6)
        Me.TabControlSensors.Controls.Add(Me.TabPage9)
        Me.TabControlSensors.Controls.Add(Me.TabPage19)
        Me.TabControlSensors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlSensors.Location = New System.Drawing.Point(0, 0)
        Me.TabControlSensors.Name = "TabControlSensors"
        Me.TabControlSensors.SelectedIndex = 0
        Me.TabControlSensors.Size = New System.Drawing.Size(704, 458)
        Me.TabControlSensors.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControlSensorMacros)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(696, 432)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Sensor Macros"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControlSensorMacros
        '
        Me.TabControlSensorMacros.Controls.Add(Me.tabPageSensorTemp)
        Me.TabControlSensorMacros.Controls.Add(Me.tabPageSensorPDet)
        Me.TabControlSensorMacros.Controls.Add(Me.tabPageSensorVdd)
        Me.TabControlSensorMacros.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlSensorMacros.Location = New System.Drawing.Point(0, 0)
        Me.TabControlSensorMacros.Name = "TabControlSensorMacros"
        Me.TabControlSensorMacros.Padding = New System.Drawing.Point(0, 0)
        Me.TabControlSensorMacros.SelectedIndex = 0
        Me.TabControlSensorMacros.Size = New System.Drawing.Size(696, 432)
        Me.TabControlSensorMacros.TabIndex = 0
        '
        'tabPageSensorTemp
        '
        Me.tabPageSensorTemp.Controls.Add(Me.TableLayoutPanel42)
        Me.tabPageSensorTemp.Location = New System.Drawing.Point(4, 22)
        Me.tabPageSensorTemp.Name = "tabPageSensorTemp"
        Me.tabPageSensorTemp.Size = New System.Drawing.Size(688, 406)
        Me.tabPageSensorTemp.TabIndex = 1
        Me.tabPageSensorTemp.Text = "Temperature"
        Me.tabPageSensorTemp.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel42.ColumnCount = 7
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.5!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempCore, 1, 1)
        Me.TableLayoutPanel42.Controls.Add(Me.Label116, 5, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label138, 4, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label476, 3, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label477, 1, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label478, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempH1, 1, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempH2, 1, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempH3, 1, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempH4, 1, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempV1, 1, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempV2, 1, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempV3, 1, 10)
        Me.TableLayoutPanel42.Controls.Add(Me.btnSensorMeasTempV4, 1, 11)
        Me.TableLayoutPanel42.Controls.Add(Me.Label479, 0, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.Label480, 0, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.Label481, 0, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.Label482, 0, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.Label483, 0, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.Label484, 0, 10)
        Me.TableLayoutPanel42.Controls.Add(Me.Label485, 0, 11)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempH1, 3, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempH2, 3, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempH3, 3, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempH4, 3, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempV1, 3, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempV2, 3, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorSlopeTempV3, 3, 10)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempH2, 4, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempH1, 4, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempH3, 4, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempH4, 4, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempV1, 4, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempV2, 4, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorOffsetTempV3, 4, 10)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempH1, 5, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempH3, 5, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempH2, 5, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempH4, 5, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempV1, 5, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempV2, 5, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorValTempV3, 5, 10)
        Me.TableLayoutPanel42.Controls.Add(Me.Label486, 2, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempH1, 2, 3)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempH2, 2, 4)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempH3, 2, 5)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempH4, 2, 6)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempV1, 2, 8)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempV2, 2, 9)
        Me.TableLayoutPanel42.Controls.Add(Me.txtSensorDigValTempV3, 2, 10)
    End Sub

End Class
