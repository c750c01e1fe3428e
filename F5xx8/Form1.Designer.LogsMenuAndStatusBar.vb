Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Initialization - Form Designer Generated Items"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'tabPageLog
        '
        Me.tabPageLog.Size = New System.Drawing.Size(704, 458)
        Me.tabPageLog.TabIndex = 8
        Me.tabPageLog.Text = "BitField Log"
        Me.tabPageLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 7
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.btnReadAllBitField, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnUpdateAllBitField, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnSaveFieldLog, 6, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnClearFieldLog, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label126, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label127, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label128, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label129, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label130, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.txtBitFieldLog, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.chkEnableBitFieldLog, 3, 2)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(704, 458)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'btnReadAllBitField
        '
        Me.TableLayoutPanel10.SetColumnSpan(Me.btnReadAllBitField, 2)
        Me.btnReadAllBitField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReadAllBitField.Location = New System.Drawing.Point(150, 426)
        Me.btnReadAllBitField.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnReadAllBitField.Name = "btnReadAllBitField"
        Me.btnReadAllBitField.Size = New System.Drawing.Size(120, 29)
        Me.btnReadAllBitField.TabIndex = 10
        Me.btnReadAllBitField.Text = "Read All From Device"
        Me.btnReadAllBitField.UseVisualStyleBackColor = True
        '
        'btnUpdateAllBitField
        '
        Me.btnUpdateAllBitField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdateAllBitField.Location = New System.Drawing.Point(10, 426)
        Me.btnUpdateAllBitField.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnUpdateAllBitField.Name = "btnUpdateAllBitField"
        Me.btnUpdateAllBitField.Size = New System.Drawing.Size(120, 29)
        Me.btnUpdateAllBitField.TabIndex = 9
        Me.btnUpdateAllBitField.Text = "Write All To Device"
        Me.btnUpdateAllBitField.UseVisualStyleBackColor = True
        '
        'btnSaveFieldLog
        '
        Me.btnSaveFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveFieldLog.Location = New System.Drawing.Point(592, 426)
        Me.btnSaveFieldLog.Name = "btnSaveFieldLog"
        Me.btnSaveFieldLog.Size = New System.Drawing.Size(109, 29)
        Me.btnSaveFieldLog.TabIndex = 0
        Me.btnSaveFieldLog.Text = "Save Log"
        Me.btnSaveFieldLog.UseVisualStyleBackColor = True
        '
        'btnClearFieldLog
        '
        Me.btnClearFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearFieldLog.Location = New System.Drawing.Point(478, 426)
        Me.btnClearFieldLog.Name = "btnClearFieldLog"
        Me.btnClearFieldLog.Size = New System.Drawing.Size(108, 29)
        Me.btnClearFieldLog.TabIndex = 1
        Me.btnClearFieldLog.Text = "Clear Log"
        Me.btnClearFieldLog.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Location = New System.Drawing.Point(3, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(134, 17)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "Time Stamp"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label127.Location = New System.Drawing.Point(213, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(64, 17)
        Me.Label127.TabIndex = 4
        Me.Label127.Text = "SPI Addr"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label128.Location = New System.Drawing.Point(283, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(144, 17)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "Device Field Name"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label129.Location = New System.Drawing.Point(433, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 17)
        Me.Label129.TabIndex = 6
        Me.Label129.Text = "Value"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label130.Location = New System.Drawing.Point(143, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(64, 17)
        Me.Label130.TabIndex = 7
        Me.Label130.Text = "RD/ WR"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBitFieldLog
        '
        Me.txtBitFieldLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel10.SetColumnSpan(Me.txtBitFieldLog, 7)
        Me.txtBitFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBitFieldLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBitFieldLog.HideSelection = False
        Me.txtBitFieldLog.Location = New System.Drawing.Point(3, 20)
        Me.txtBitFieldLog.MaxLength = 25000
        Me.txtBitFieldLog.Name = "txtBitFieldLog"
        Me.txtBitFieldLog.ReadOnly = True
        Me.txtBitFieldLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtBitFieldLog.Size = New System.Drawing.Size(698, 400)
        Me.txtBitFieldLog.TabIndex = 8
        Me.txtBitFieldLog.Text = ""
        '
        'chkEnableBitFieldLog
        '
        Me.chkEnableBitFieldLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableBitFieldLog.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.chkEnableBitFieldLog, 2)
        Me.chkEnableBitFieldLog.Location = New System.Drawing.Point(319, 432)
        Me.chkEnableBitFieldLog.Name = "chkEnableBitFieldLog"
        Me.chkEnableBitFieldLog.Size = New System.Drawing.Size(117, 17)
        Me.chkEnableBitFieldLog.TabIndex = 11
        Me.chkEnableBitFieldLog.Text = "Enable BitField Log"
        Me.chkEnableBitFieldLog.UseVisualStyleBackColor = True
        '
        'tabPageRegisterLog
        '
        Me.tabPageRegisterLog.Controls.Add(Me.TableLayoutPanel11)
        Me.tabPageRegisterLog.Location = New System.Drawing.Point(4, 22)
        Me.tabPageRegisterLog.Name = "tabPageRegisterLog"
        Me.tabPageRegisterLog.Size = New System.Drawing.Size(704, 458)
        Me.tabPageRegisterLog.TabIndex = 9
        Me.tabPageRegisterLog.Text = "Register Log"
        Me.tabPageRegisterLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 7
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.btnReadAllRegister, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnUpdateAllRegister, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnSaveRegisterLog, 6, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnClearRegisterLog, 5, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label106, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label131, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label132, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label133, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label134, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.txtRegisterLog, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.chkEnableRegLog, 3, 2)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 3
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(704, 458)
        Me.TableLayoutPanel11.TabIndex = 1
        '
        'btnReadAllRegister
        '
        Me.TableLayoutPanel11.SetColumnSpan(Me.btnReadAllRegister, 2)
        Me.btnReadAllRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReadAllRegister.Location = New System.Drawing.Point(150, 426)
        Me.btnReadAllRegister.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnReadAllRegister.Name = "btnReadAllRegister"
        Me.btnReadAllRegister.Size = New System.Drawing.Size(120, 29)
        Me.btnReadAllRegister.TabIndex = 9
        Me.btnReadAllRegister.Text = "Read All From Device"
        Me.btnReadAllRegister.UseVisualStyleBackColor = True
        '
        'btnUpdateAllRegister
        '
        Me.btnUpdateAllRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdateAllRegister.Location = New System.Drawing.Point(10, 426)
        Me.btnUpdateAllRegister.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnUpdateAllRegister.Name = "btnUpdateAllRegister"
        Me.btnUpdateAllRegister.Size = New System.Drawing.Size(120, 29)
        Me.btnUpdateAllRegister.TabIndex = 8
        Me.btnUpdateAllRegister.Text = "Write All To Device"
        Me.btnUpdateAllRegister.UseVisualStyleBackColor = True
        '
        'btnSaveRegisterLog
        '
        Me.btnSaveRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveRegisterLog.Location = New System.Drawing.Point(592, 426)
        Me.btnSaveRegisterLog.Name = "btnSaveRegisterLog"
        Me.btnSaveRegisterLog.Size = New System.Drawing.Size(109, 29)
        Me.btnSaveRegisterLog.TabIndex = 0
        Me.btnSaveRegisterLog.Text = "Save Log"
        Me.btnSaveRegisterLog.UseVisualStyleBackColor = True
        '
        'btnClearRegisterLog
        '
        Me.btnClearRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearRegisterLog.Location = New System.Drawing.Point(478, 426)
        Me.btnClearRegisterLog.Name = "btnClearRegisterLog"
        Me.btnClearRegisterLog.Size = New System.Drawing.Size(108, 29)
        Me.btnClearRegisterLog.TabIndex = 1
        Me.btnClearRegisterLog.Text = "Clear Log"
        Me.btnClearRegisterLog.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Location = New System.Drawing.Point(3, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(134, 17)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "Time Stamp"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label131.Location = New System.Drawing.Point(213, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 17)
        Me.Label131.TabIndex = 4
        Me.Label131.Text = "SPI Addr"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label132.Location = New System.Drawing.Point(283, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(144, 17)
        Me.Label132.TabIndex = 5
        Me.Label132.Text = "Register Address"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label133.Location = New System.Drawing.Point(433, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(39, 17)
        Me.Label133.TabIndex = 6
        Me.Label133.Text = "Value"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.Location = New System.Drawing.Point(143, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 17)
        Me.Label134.TabIndex = 7
        Me.Label134.Text = "RD/ WR"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRegisterLog
        '
        Me.txtRegisterLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel11.SetColumnSpan(Me.txtRegisterLog, 7)
        Me.txtRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRegisterLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisterLog.HideSelection = False
        Me.txtRegisterLog.Location = New System.Drawing.Point(3, 20)
        Me.txtRegisterLog.MaxLength = 25000
        Me.txtRegisterLog.Name = "txtRegisterLog"
        Me.txtRegisterLog.ReadOnly = True
        Me.txtRegisterLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtRegisterLog.Size = New System.Drawing.Size(698, 400)
        Me.txtRegisterLog.TabIndex = 10
        Me.txtRegisterLog.Text = ""
        '
        'chkEnableRegLog
        '
        Me.chkEnableRegLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableRegLog.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.chkEnableRegLog, 2)
        Me.chkEnableRegLog.Location = New System.Drawing.Point(316, 432)
        Me.chkEnableRegLog.Name = "chkEnableRegLog"
        Me.chkEnableRegLog.Size = New System.Drawing.Size(122, 17)
        Me.chkEnableRegLog.TabIndex = 11
        Me.chkEnableRegLog.Text = "Enable Register Log"
        Me.chkEnableRegLog.UseVisualStyleBackColor = True
        '
        'tabAdvRegRw
        '
        Me.tabAdvRegRw.Controls.Add(Me.TableLayoutPanel25)
        Me.tabAdvRegRw.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvRegRw.Name = "tabAdvRegRw"
        Me.tabAdvRegRw.Size = New System.Drawing.Size(704, 458)
        Me.tabAdvRegRw.TabIndex = 15
        Me.tabAdvRegRw.Text = "Register R/W"
        Me.tabAdvRegRw.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel25.ColumnCount = 7
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.txtRegisterRdWrLog, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.cbRegisterNames, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label326, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label327, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.nudRegValue, 2, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label334, 2, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.btnReadRegister, 3, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.nudRegAddr, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label335, 3, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label336, 5, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.btnWriteRegister, 5, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.Label337, 4, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label338, 6, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.btnReadAllRawRegisters, 4, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.btnClearDebugRegLog, 6, 1)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 3
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.389671!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.61033!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(704, 458)
        Me.TableLayoutPanel25.TabIndex = 2
        '
        'txtRegisterRdWrLog
        '
        Me.txtRegisterRdWrLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel25.SetColumnSpan(Me.txtRegisterRdWrLog, 7)
        Me.txtRegisterRdWrLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRegisterRdWrLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisterRdWrLog.HideSelection = False
        Me.txtRegisterRdWrLog.Location = New System.Drawing.Point(3, 68)
        Me.txtRegisterRdWrLog.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRegisterRdWrLog.MaxLength = 25000
        Me.txtRegisterRdWrLog.Name = "txtRegisterRdWrLog"
        Me.txtRegisterRdWrLog.ReadOnly = True
        Me.txtRegisterRdWrLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtRegisterRdWrLog.Size = New System.Drawing.Size(698, 387)
        Me.txtRegisterRdWrLog.TabIndex = 18
        Me.txtRegisterRdWrLog.Text = ""
        '
        'cbRegisterNames
        '
        Me.cbRegisterNames.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRegisterNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRegisterNames.FormattingEnabled = True
        Me.cbRegisterNames.Location = New System.Drawing.Point(6, 35)
        Me.cbRegisterNames.Name = "cbRegisterNames"
        Me.cbRegisterNames.Size = New System.Drawing.Size(144, 21)
        Me.cbRegisterNames.TabIndex = 0
        '
        'Label326
        '
        Me.Label326.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label326.Location = New System.Drawing.Point(37, 6)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(82, 13)
        Me.Label326.TabIndex = 2
        Me.Label326.Text = "Register Names"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label327
        '
        Me.Label327.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label327.Location = New System.Drawing.Point(159, 3)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(104, 20)
        Me.Label327.TabIndex = 3
        Me.Label327.Text = "Register Addr (0x)"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudRegValue
        '
        Me.nudRegValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRegValue.Hexadecimal = True
        Me.nudRegValue.Location = New System.Drawing.Point(283, 35)
        Me.nudRegValue.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudRegValue.Name = "nudRegValue"
        Me.nudRegValue.Size = New System.Drawing.Size(81, 20)
        Me.nudRegValue.TabIndex = 4
        Me.nudRegValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label334
        '
        Me.Label334.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label334.Location = New System.Drawing.Point(272, 6)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(104, 13)
        Me.Label334.TabIndex = 5
        Me.Label334.Text = "Register Value (0x)"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReadRegister
        '
        Me.btnReadRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadRegister.Location = New System.Drawing.Point(385, 33)
        Me.btnReadRegister.Name = "btnReadRegister"
        Me.btnReadRegister.Size = New System.Drawing.Size(70, 24)
        Me.btnReadRegister.TabIndex = 6
        Me.btnReadRegister.Text = "Read"
        Me.btnReadRegister.UseVisualStyleBackColor = True
        '
        'nudRegAddr
        '
        Me.nudRegAddr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRegAddr.Hexadecimal = True
        Me.nudRegAddr.Location = New System.Drawing.Point(172, 35)
        Me.nudRegAddr.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudRegAddr.Name = "nudRegAddr"
        Me.nudRegAddr.Size = New System.Drawing.Size(77, 20)
        Me.nudRegAddr.TabIndex = 8
        Me.nudRegAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label335
        '
        Me.Label335.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label335.Location = New System.Drawing.Point(404, 6)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(33, 13)
        Me.Label335.TabIndex = 9
        Me.Label335.Text = "Read"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label336
        '
        Me.Label336.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label336.Location = New System.Drawing.Point(564, 6)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(32, 13)
        Me.Label336.TabIndex = 10
        Me.Label336.Text = "Write"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnWriteRegister
        '
        Me.btnWriteRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnWriteRegister.Location = New System.Drawing.Point(545, 34)
        Me.btnWriteRegister.Name = "btnWriteRegister"
        Me.btnWriteRegister.Size = New System.Drawing.Size(70, 23)
        Me.btnWriteRegister.TabIndex = 7
        Me.btnWriteRegister.Text = "Write"
        Me.btnWriteRegister.UseVisualStyleBackColor = True
        '
        'Label337
        '
        Me.Label337.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label337.Location = New System.Drawing.Point(477, 6)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(47, 13)
        Me.Label337.TabIndex = 11
        Me.Label337.Text = "Read All"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label338
        '
        Me.Label338.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label338.Location = New System.Drawing.Point(646, 6)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(31, 13)
        Me.Label338.TabIndex = 15
        Me.Label338.Text = "Clear"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReadAllRawRegisters
        '
        Me.btnReadAllRawRegisters.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadAllRawRegisters.Location = New System.Drawing.Point(468, 33)
        Me.btnReadAllRawRegisters.Name = "btnReadAllRawRegisters"
        Me.btnReadAllRawRegisters.Size = New System.Drawing.Size(65, 24)
        Me.btnReadAllRawRegisters.TabIndex = 16
        Me.btnReadAllRawRegisters.Text = "Read All"
        Me.btnReadAllRawRegisters.UseVisualStyleBackColor = True
        '
        'btnClearDebugRegLog
        '
        Me.btnClearDebugRegLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClearDebugRegLog.Location = New System.Drawing.Point(629, 33)
        Me.btnClearDebugRegLog.Name = "btnClearDebugRegLog"
        Me.btnClearDebugRegLog.Size = New System.Drawing.Size(65, 24)
        Me.btnClearDebugRegLog.TabIndex = 17
        Me.btnClearDebugRegLog.Text = "Clear"
        Me.btnClearDebugRegLog.UseVisualStyleBackColor = True
        '
        'chkIncludeGainLUT
        '
        Me.chkIncludeGainLUT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkIncludeGainLUT.AutoSize = True
        Me.chkIncludeGainLUT.Location = New System.Drawing.Point(615, 490)
        Me.chkIncludeGainLUT.Margin = New System.Windows.Forms.Padding(0)
        Me.chkIncludeGainLUT.Name = "chkIncludeGainLUT"
        Me.chkIncludeGainLUT.Size = New System.Drawing.Size(100, 15)
        Me.chkIncludeGainLUT.TabIndex = 95
        Me.chkIncludeGainLUT.Text = "Send FBS Data"
        Me.chkIncludeGainLUT.UseVisualStyleBackColor = True
        '
        'btnToggleResetGPIO
        '
        Me.btnToggleResetGPIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggleResetGPIO.Location = New System.Drawing.Point(531, 508)
        Me.btnToggleResetGPIO.Name = "btnToggleResetGPIO"
        Me.btnToggleResetGPIO.Size = New System.Drawing.Size(79, 24)
        Me.btnToggleResetGPIO.TabIndex = 8
        Me.btnToggleResetGPIO.Text = "Reset"
        Me.btnToggleResetGPIO.UseVisualStyleBackColor = True
        '
        'chkLblTrxV
        '
        Me.chkLblTrxV.Checked = False
        Me.chkLblTrxV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblTrxV.Location = New System.Drawing.Point(463, 490)
        Me.chkLblTrxV.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblTrxV.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTrxV.Name = "chkLblTrxV"
        Me.TableLayoutPanel3.SetRowSpan(Me.chkLblTrxV, 2)
        Me.chkLblTrxV.SeparateLabel = True
        Me.chkLblTrxV.Size = New System.Drawing.Size(65, 45)
        Me.chkLblTrxV.TabIndex = 23
        Me.chkLblTrxV.TextCheckbox = "TRxV"
        Me.chkLblTrxV.TextChecked = "TX Enabled"
        Me.chkLblTrxV.TextUnchecked = "RX Enabled"
        Me.chkLblTrxV.ToolTipCheckBoxHint = ""
        '
        'cmbStrobeProg
        '
        Me.cmbStrobeProg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbStrobeProg.FormattingEnabled = True
        Me.cmbStrobeProg.Items.AddRange(New Object() {"0 - Latch Buffers", "1 - V TRX Toggle", "2 - H TRX Toggle", "3 - H & V TRX Toggle", "4 - V LUT Increment", "5 - H LUT Increment", "6 - H & V LUT Increment"})
        Me.cmbStrobeProg.Location = New System.Drawing.Point(73, 508)
        Me.cmbStrobeProg.Name = "cmbStrobeProg"
        Me.cmbStrobeProg.Size = New System.Drawing.Size(137, 21)
        Me.cmbStrobeProg.TabIndex = 97
        Me.cmbStrobeProg.Text = "0 - Latch Buffers"
        '
        'btnToggleStrobeGPIO
        '
        Me.btnToggleStrobeGPIO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggleStrobeGPIO.Location = New System.Drawing.Point(216, 493)
        Me.btnToggleStrobeGPIO.Name = "btnToggleStrobeGPIO"
        Me.TableLayoutPanel3.SetRowSpan(Me.btnToggleStrobeGPIO, 2)
        Me.btnToggleStrobeGPIO.Size = New System.Drawing.Size(49, 39)
        Me.btnToggleStrobeGPIO.TabIndex = 9
        Me.btnToggleStrobeGPIO.Text = "Toggle Strobe"
        Me.btnToggleStrobeGPIO.UseVisualStyleBackColor = True
        '
        'chkLblHEn
        '
        Me.chkLblHEn.Checked = False
        Me.chkLblHEn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblHEn.Location = New System.Drawing.Point(268, 490)
        Me.chkLblHEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblHEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblHEn.Name = "chkLblHEn"
        Me.TableLayoutPanel3.SetRowSpan(Me.chkLblHEn, 2)
        Me.chkLblHEn.SeparateLabel = True
        Me.chkLblHEn.Size = New System.Drawing.Size(65, 45)
        Me.chkLblHEn.TabIndex = 25
        Me.chkLblHEn.TextCheckbox = "H EN"
        Me.chkLblHEn.TextChecked = "H Enabled"
        Me.chkLblHEn.TextUnchecked = "H Disabled"
        Me.chkLblHEn.ToolTipCheckBoxHint = ""
        '
        'chkLblTrxH
        '
        Me.chkLblTrxH.Checked = False
        Me.chkLblTrxH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblTrxH.Location = New System.Drawing.Point(333, 490)
        Me.chkLblTrxH.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblTrxH.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblTrxH.Name = "chkLblTrxH"
        Me.TableLayoutPanel3.SetRowSpan(Me.chkLblTrxH, 2)
        Me.chkLblTrxH.SeparateLabel = True
        Me.chkLblTrxH.Size = New System.Drawing.Size(65, 45)
        Me.chkLblTrxH.TabIndex = 24
        Me.chkLblTrxH.TextCheckbox = "TRxH"
        Me.chkLblTrxH.TextChecked = "TX Enabled"
        Me.chkLblTrxH.TextUnchecked = "RX Enabled"
        Me.chkLblTrxH.ToolTipCheckBoxHint = ""
        '
        'chkLblVEn
        '
        Me.chkLblVEn.Checked = False
        Me.chkLblVEn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkLblVEn.Location = New System.Drawing.Point(398, 490)
        Me.chkLblVEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblVEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblVEn.Name = "chkLblVEn"
        Me.TableLayoutPanel3.SetRowSpan(Me.chkLblVEn, 2)
        Me.chkLblVEn.SeparateLabel = True
        Me.chkLblVEn.Size = New System.Drawing.Size(65, 45)
        Me.chkLblVEn.TabIndex = 26
        Me.chkLblVEn.TextCheckbox = "V EN"
        Me.chkLblVEn.TextChecked = "V Enabled"
        Me.chkLblVEn.TextUnchecked = "V Disabled"
        Me.chkLblVEn.ToolTipCheckBoxHint = ""
        '
        'Label176
        '
        Me.Label176.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(100, 491)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(82, 13)
        Me.Label176.TabIndex = 98
        Me.Label176.Text = "Strobe Function"
        '
        'chkLblImmWriteEn
        '
        Me.chkLblImmWriteEn.Checked = True
        Me.chkLblImmWriteEn.Location = New System.Drawing.Point(0, 490)
        Me.chkLblImmWriteEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkLblImmWriteEn.MinimumSize = New System.Drawing.Size(50, 30)
        Me.chkLblImmWriteEn.Name = "chkLblImmWriteEn"
        Me.TableLayoutPanel3.SetRowSpan(Me.chkLblImmWriteEn, 2)
        Me.chkLblImmWriteEn.SeparateLabel = True
        Me.chkLblImmWriteEn.Size = New System.Drawing.Size(69, 34)
        Me.chkLblImmWriteEn.TabIndex = 99
        Me.chkLblImmWriteEn.TextCheckbox = "RF Load"
        Me.chkLblImmWriteEn.TextChecked = "Buf + Set"
        Me.chkLblImmWriteEn.TextUnchecked = "Buf Only"
        Me.chkLblImmWriteEn.ToolTipCheckBoxHint = ""
        '
        'chkMasterBiasEn
        '
        Me.chkMasterBiasEn.Checked = False
        Me.chkMasterBiasEn.Location = New System.Drawing.Point(528, 490)
        Me.chkMasterBiasEn.Margin = New System.Windows.Forms.Padding(0)
        Me.chkMasterBiasEn.MinimumSize = New System.Drawing.Size(50, 15)
        Me.chkMasterBiasEn.Name = "chkMasterBiasEn"
        Me.chkMasterBiasEn.SeparateLabel = False
        Me.chkMasterBiasEn.Size = New System.Drawing.Size(85, 15)
        Me.chkMasterBiasEn.TabIndex = 100
        Me.chkMasterBiasEn.TextCheckbox = "Master Bias"
        Me.chkMasterBiasEn.TextChecked = "Master Bias"
        Me.chkMasterBiasEn.TextUnchecked = "Master Bias"
        Me.chkMasterBiasEn.ToolTipCheckBoxHint = ""
        '
        'mainStatusStrip
        '
        Me.mainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStrLblWebLink, Me.toolStrLblConnectionStatus, Me.ToolStripSentLabel, Me.ToolStripProgressBar})
        Me.mainStatusStrip.Location = New System.Drawing.Point(0, 559)
        Me.mainStatusStrip.Name = "mainStatusStrip"
        Me.mainStatusStrip.Size = New System.Drawing.Size(938, 22)
        Me.mainStatusStrip.TabIndex = 6
        Me.mainStatusStrip.Text = "StatusStrip1"
        '
        'toolStrLblWebLink
        '
        Me.toolStrLblWebLink.IsLink = True
        Me.toolStrLblWebLink.Name = "toolStrLblWebLink"
        Me.toolStrLblWebLink.Size = New System.Drawing.Size(138, 17)
        Me.toolStrLblWebLink.Text = COMPANY_URL
        '
        'toolStrLblConnectionStatus
        '
        Me.toolStrLblConnectionStatus.Name = "toolStrLblConnectionStatus"
        Me.toolStrLblConnectionStatus.Size = New System.Drawing.Size(596, 17)
        Me.toolStrLblConnectionStatus.Spring = True
        Me.toolStrLblConnectionStatus.Text = "Application starting up... please wait..."
        '
        'ToolStripSentLabel
        '
        Me.ToolStripSentLabel.Name = "ToolStripSentLabel"
        Me.ToolStripSentLabel.Size = New System.Drawing.Size(87, 17)
        Me.ToolStripSentLabel.Text = "Value Updated!"
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.MarqueeAnimationSpeed = 1
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.PresetsToolStripMenuItem, Me.ControlToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(938, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSettingsFileMenuItem, Me.ToolStripSeparator4, Me.SaveSettingsFileMenuItem, Me.ToolStripSeparator3, Me.SaveRegistersMenuItem, Me.ToolStripSeparator10, Me.OpenFastBeamSteeringLutMenuItem, Me.ToolStripSeparator7, Me.OpenTxGainLutMenuItem, Me.OpenRxGainLutMenuItem, Me.ToolStripSeparator6, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenSettingsFileMenuItem
        '
        Me.OpenSettingsFileMenuItem.Name = "OpenSettingsFileMenuItem"
        Me.OpenSettingsFileMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.OpenSettingsFileMenuItem.Text = "&Load Device Settings File ..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(287, 6)
        '
        'SaveSettingsFileMenuItem
        '
        Me.SaveSettingsFileMenuItem.Name = "SaveSettingsFileMenuItem"
        Me.SaveSettingsFileMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.SaveSettingsFileMenuItem.Text = "&Save Device Settings File ..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(287, 6)
        '
        'SaveRegistersMenuItem
        '
        Me.SaveRegistersMenuItem.Name = "SaveRegistersMenuItem"
        Me.SaveRegistersMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.SaveRegistersMenuItem.Text = "Save &Registers To File ..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(287, 6)
        '
        'OpenFastBeamSteeringLutMenuItem
        '
        Me.OpenFastBeamSteeringLutMenuItem.Name = "OpenFastBeamSteeringLutMenuItem"
        Me.OpenFastBeamSteeringLutMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.OpenFastBeamSteeringLutMenuItem.Text = "Load &Fast Beam Steering Lookup Table ..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(287, 6)
        '
        'OpenTxGainLutMenuItem
        '
        Me.OpenTxGainLutMenuItem.Name = "OpenTxGainLutMenuItem"
        Me.OpenTxGainLutMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.OpenTxGainLutMenuItem.Text = "Load &Tx Gain Lookup Table ..."
        '
        'OpenRxGainLutMenuItem
        '
        Me.OpenRxGainLutMenuItem.Name = "OpenRxGainLutMenuItem"
        Me.OpenRxGainLutMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.OpenRxGainLutMenuItem.Text = "Load &Rx Gain Lookup Table ..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(287, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(290, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'PresetsToolStripMenuItem
        '
        Me.PresetsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StandbyToolStripMenuItem, Me.ToolStripSeparator5, Me.TransmitToolStripMenuItem, Me.ToolStripSeparator9, Me.ReceiveStripMenuItem})
        Me.PresetsToolStripMenuItem.Name = "PresetsToolStripMenuItem"
        Me.PresetsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.PresetsToolStripMenuItem.Text = "&Presets"
        '
        'StandbyToolStripMenuItem
        '
        Me.StandbyToolStripMenuItem.Name = "StandbyToolStripMenuItem"
        Me.StandbyToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.StandbyToolStripMenuItem.Text = "&Standby"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(118, 6)
        '
        'TransmitToolStripMenuItem
        '
        Me.TransmitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableTxH1H4MaxGainToolStripMenuItem, Me.EnableTxV1V4MaxGainToolStripMenuItem, Me.EnableTxHV14MaxGainToolStripMenuItem})
        Me.TransmitToolStripMenuItem.Name = "TransmitToolStripMenuItem"
        Me.TransmitToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.TransmitToolStripMenuItem.Text = "&Transmit"
        '
        'EnableTxH1H4MaxGainToolStripMenuItem
        '
        Me.EnableTxH1H4MaxGainToolStripMenuItem.Name = "EnableTxH1H4MaxGainToolStripMenuItem"
        Me.EnableTxH1H4MaxGainToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EnableTxH1H4MaxGainToolStripMenuItem.Text = "Enable &H1-H4 Max Gain : PS0"
        '
        'EnableTxV1V4MaxGainToolStripMenuItem
        '
        Me.EnableTxV1V4MaxGainToolStripMenuItem.Name = "EnableTxV1V4MaxGainToolStripMenuItem"
        Me.EnableTxV1V4MaxGainToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EnableTxV1V4MaxGainToolStripMenuItem.Text = "Enable &V1-V4 Max Gain : PS0"
        '
        'EnableTxHV14MaxGainToolStripMenuItem
        '
        Me.EnableTxHV14MaxGainToolStripMenuItem.Name = "EnableTxHV14MaxGainToolStripMenuItem"
        Me.EnableTxHV14MaxGainToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EnableTxHV14MaxGainToolStripMenuItem.Text = "Enable &All HV Max Gain : PS0"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(118, 6)
        '
        'ReceiveStripMenuItem
        '
        Me.ReceiveStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableRxH1H4MaxGainToolStripMenuItem, Me.EnableRxV1V4MaxGainToolStripMenuItem, Me.EnableRxAllHVMaxGainToolStripMenuItem})
        Me.ReceiveStripMenuItem.Name = "ReceiveStripMenuItem"
        Me.ReceiveStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.ReceiveStripMenuItem.Text = "&Receive"
        '
        'EnableRxH1H4MaxGainToolStripMenuItem
        '
        Me.EnableRxH1H4MaxGainToolStripMenuItem.Name = "EnableRxH1H4MaxGainToolStripMenuItem"
        Me.EnableRxH1H4MaxGainToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EnableRxH1H4MaxGainToolStripMenuItem.Text = "Enable &H1-H4 Max Gain : PS0"
        '
        'EnableRxV1V4MaxGainToolStripMenuItem
        '
        Me.EnableRxV1V4MaxGainToolStripMenuItem.Name = "EnableRxV1V4MaxGainToolStripMenuItem"
        Me.EnableRxV1V4MaxGainToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EnableRxV1V4MaxGainToolStripMenuItem.Text = "Enable &V1-V4 Max Gain : PS0"
        '
        'EnableRxAllHVMaxGainToolStripMenuItem
        '
        Me.EnableRxAllHVMaxGainToolStripMenuItem.Name = "EnableRxAllHVMaxGainToolStripMenuItem"
        Me.EnableRxAllHVMaxGainToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EnableRxAllHVMaxGainToolStripMenuItem.Text = "Enable &All HV Max Gain : PS0"
        '
        'ControlToolStripMenuItem
        '
        Me.ControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ReadModifyWriteMenuItem, Me.VerifyEveryWriteToolStripMenuItem, Me.ToolStripSeparator8, Me.SyncDutOnSpiAddrChangeMenuItem, Me.ToolStripSeparator11, Me.globalWriteEn, Me.ProgramFbsLutToolStripMenuItem, Me.UpdateControlsFromDeviceToolStripMenuItem})
        Me.ControlToolStripMenuItem.Name = "ControlToolStripMenuItem"
        Me.ControlToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ControlToolStripMenuItem.Text = "&Control"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.ResetToolStripMenuItem.Text = "&Reset"
        Me.ResetToolStripMenuItem.Visible = False
        '
        'ReadModifyWriteMenuItem
        '
        Me.ReadModifyWriteMenuItem.CheckOnClick = True
        Me.ReadModifyWriteMenuItem.Name = "ReadModifyWriteMenuItem"
        Me.ReadModifyWriteMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.ReadModifyWriteMenuItem.Text = "Read-&Modify-Write SPI Writes"
        '
        'VerifyEveryWriteToolStripMenuItem
        '
        Me.VerifyEveryWriteToolStripMenuItem.CheckOnClick = True
        Me.VerifyEveryWriteToolStripMenuItem.Name = "VerifyEveryWriteToolStripMenuItem"
        Me.VerifyEveryWriteToolStripMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.VerifyEveryWriteToolStripMenuItem.Text = "&Verify SPI Writes with Readback"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(295, 6)
        '
        'SyncDutOnSpiAddrChangeMenuItem
        '
        Me.SyncDutOnSpiAddrChangeMenuItem.CheckOnClick = True
        Me.SyncDutOnSpiAddrChangeMenuItem.Name = "SyncDutOnSpiAddrChangeMenuItem"
        Me.SyncDutOnSpiAddrChangeMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.SyncDutOnSpiAddrChangeMenuItem.Text = "Sync DUT on SPI Addr Change"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(295, 6)
        '
        'globalWriteEn
        '
        Me.globalWriteEn.CheckOnClick = True
        Me.globalWriteEn.Name = "globalWriteEn"
        Me.globalWriteEn.Size = New System.Drawing.Size(298, 22)
        Me.globalWriteEn.Text = "Global SPI Write"
        Me.globalWriteEn.Visible = False
        '
        'ProgramFbsLutToolStripMenuItem
        '
        Me.ProgramFbsLutToolStripMenuItem.Name = "ProgramFbsLutToolStripMenuItem"
        Me.ProgramFbsLutToolStripMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.ProgramFbsLutToolStripMenuItem.Text = "Program &Fast Beam Steering Lookup Table"
        '
        'UpdateControlsFromDeviceToolStripMenuItem
        '
        Me.UpdateControlsFromDeviceToolStripMenuItem.Name = "UpdateControlsFromDeviceToolStripMenuItem"
        Me.UpdateControlsFromDeviceToolStripMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.UpdateControlsFromDeviceToolStripMenuItem.Text = "&Update Controls from Device"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.InstallIODriversToolStripMenuItem, Me.ToolStripSeparator2, Me.EVBConnectionsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'InstallIODriversToolStripMenuItem
        '
        Me.InstallIODriversToolStripMenuItem.Name = "InstallIODriversToolStripMenuItem"
        Me.InstallIODriversToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.InstallIODriversToolStripMenuItem.Text = "&Install IO Drivers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'EVBConnectionsToolStripMenuItem
        '
        Me.EVBConnectionsToolStripMenuItem.Name = "EVBConnectionsToolStripMenuItem"
        Me.EVBConnectionsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EVBConnectionsToolStripMenuItem.Text = "EVB &Connections"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.pbCompanyLogo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel12, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(220, 535)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'pbCompanyLogo
        '
        Me.pbCompanyLogo.BackColor = System.Drawing.Color.White
        Me.pbCompanyLogo.BackgroundImage = My.Resources.Resources.elmerex_logo
        Me.pbCompanyLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbCompanyLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbCompanyLogo.InitialImage = My.Resources.Resources.elmerex_logomark_l_clearspace
        Me.pbCompanyLogo.Location = New System.Drawing.Point(3, 3)
        Me.pbCompanyLogo.Name = "pbCompanyLogo"
        Me.pbCompanyLogo.Size = New System.Drawing.Size(214, 44)
        Me.pbCompanyLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbCompanyLogo.TabIndex = 0
        Me.pbCompanyLogo.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 129)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Communication Configuration"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipAddress, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipWriteMHz, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipReadMHz, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label97, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblAdapterSn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbAdapterSerialNumbers, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label98, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label135, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label136, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(208, 110)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'cbChipAddress
        '
        Me.cbChipAddress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipAddress.FormattingEnabled = True
        Me.cbChipAddress.Location = New System.Drawing.Point(141, 81)
        Me.cbChipAddress.Name = "cbChipAddress"
        Me.cbChipAddress.Size = New System.Drawing.Size(63, 24)
        Me.cbChipAddress.TabIndex = 11
        '
        'cbChipWriteMHz
        '
        Me.cbChipWriteMHz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipWriteMHz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipWriteMHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipWriteMHz.FormattingEnabled = True
        Me.cbChipWriteMHz.Location = New System.Drawing.Point(3, 81)
        Me.cbChipWriteMHz.Name = "cbChipWriteMHz"
        Me.cbChipWriteMHz.Size = New System.Drawing.Size(63, 24)
        Me.cbChipWriteMHz.TabIndex = 8
        '
        'cbChipReadMHz
        '
        Me.cbChipReadMHz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipReadMHz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipReadMHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipReadMHz.FormattingEnabled = True
        Me.cbChipReadMHz.Location = New System.Drawing.Point(72, 81)
        Me.cbChipReadMHz.Name = "cbChipReadMHz"
        Me.cbChipReadMHz.Size = New System.Drawing.Size(63, 24)
        Me.cbChipReadMHz.TabIndex = 7
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Location = New System.Drawing.Point(3, 61)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 16)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Write Spd"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdapterSn
        '
        Me.lblAdapterSn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblAdapterSn.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblAdapterSn, 3)
        Me.lblAdapterSn.Location = New System.Drawing.Point(32, 1)
        Me.lblAdapterSn.Name = "lblAdapterSn"
        Me.lblAdapterSn.Size = New System.Drawing.Size(143, 13)
        Me.lblAdapterSn.TabIndex = 0
        Me.lblAdapterSn.Text = "USB Interface Serial Number"
        '
        'cbAdapterSerialNumbers
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbAdapterSerialNumbers, 3)
        Me.cbAdapterSerialNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbAdapterSerialNumbers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAdapterSerialNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAdapterSerialNumbers.FormattingEnabled = True
        Me.cbAdapterSerialNumbers.Items.AddRange(New Object() {"None"})
        Me.cbAdapterSerialNumbers.Location = New System.Drawing.Point(3, 18)
        Me.cbAdapterSerialNumbers.Name = "cbAdapterSerialNumbers"
        Me.cbAdapterSerialNumbers.Size = New System.Drawing.Size(202, 24)
        Me.cbAdapterSerialNumbers.TabIndex = 1
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Location = New System.Drawing.Point(141, 61)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(64, 16)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Chip Addr"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(76, 62)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(55, 13)
        Me.Label135.TabIndex = 9
        Me.Label135.Text = "Read Spd"
        '
        'Label136
        '
        Me.Label136.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label136.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label136, 3)
        Me.Label136.Location = New System.Drawing.Point(21, 45)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(166, 16)
        Me.Label136.TabIndex = 10
        Me.Label136.Text = "SPI Communication Programming Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rtbDeviceInfo)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(3, 238)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 294)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Device Description"
        '
        'rtbDeviceInfo
        '
        Me.rtbDeviceInfo.BackColor = System.Drawing.SystemColors.Window
        Me.rtbDeviceInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbDeviceInfo.Location = New System.Drawing.Point(3, 16)
        Me.rtbDeviceInfo.Name = "rtbDeviceInfo"
        Me.rtbDeviceInfo.ReadOnly = True
        Me.rtbDeviceInfo.Size = New System.Drawing.Size(208, 275)
        Me.rtbDeviceInfo.TabIndex = 3
        Me.rtbDeviceInfo.Text = resources.GetString("rtbDeviceInfo.Text")
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.cbChipDeviceType, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label105, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.btnAutoDetectDevice, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label137, 1, 0)
    End Sub

#End Region



End Class
